Partial Class Rpt_Devloper
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip57 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem57 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem57 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip58 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem58 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem58 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip59 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem59 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem59 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip60 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem60 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem60 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem61 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem61 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem62 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem62 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem63 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem63 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip64 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem64 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem64 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip65 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem65 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem65 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip66 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem66 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem66 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip67 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem67 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem67 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip68 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem68 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem68 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip69 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem69 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem69 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip70 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem70 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem70 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip71 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem71 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem71 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip72 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem72 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem72 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip73 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem73 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem73 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip74 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem74 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem74 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip75 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem75 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem75 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip76 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem76 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem76 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip77 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem77 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem77 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip78 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem78 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem78 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip79 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem79 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem79 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip80 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem80 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem80 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip81 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem81 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem81 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip82 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem82 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem82 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip83 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem83 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem83 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip84 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem84 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem84 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip85 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem85 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem85 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip86 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem86 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem86 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip87 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem87 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem87 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip88 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem88 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem88 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip89 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem89 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem89 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip90 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem90 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem90 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip91 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem91 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem91 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip92 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem92 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem92 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip93 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem93 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem93 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip94 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem94 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem94 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip95 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem95 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem95 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip96 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem96 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem96 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rpt_Devloper))
        Dim SuperToolTip97 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem97 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem97 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim XRDesignPanelListener1 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener2 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener3 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener4 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener5 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener6 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener7 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener8 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Me.XrDesignRibbonController1 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonController(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.CommandBarItem2 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem3 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem4 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem5 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem6 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem7 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem13 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem20 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem21 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem22 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem23 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem24 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem25 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem26 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandColorBarItem1 = New DevExpress.XtraReports.UserDesigner.CommandColorBarItem()
        Me.CommandColorBarItem2 = New DevExpress.XtraReports.UserDesigner.CommandColorBarItem()
        Me.CommandBarItem27 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem28 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem29 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem30 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem31 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem32 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem33 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem34 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem35 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem36 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem37 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem38 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem39 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem40 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem41 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem42 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem43 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem44 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem45 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem46 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RecentlyUsedItemsComboBox1 = New DevExpress.XtraReports.UserDesigner.RecentlyUsedItemsComboBox()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.DesignRepositoryItemComboBox1 = New DevExpress.XtraReports.UserDesigner.DesignRepositoryItemComboBox()
        Me.BarDockPanelsListItem1 = New DevExpress.XtraReports.UserDesigner.BarDockPanelsListItem()
        Me.ScriptsCommandBarItem1 = New DevExpress.XtraReports.UserDesigner.ScriptsCommandBarItem()
        Me.CommandBarItem47 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem48 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem49 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem50 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem51 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem52 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem53 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.XrDesignBarButtonGroup2 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup4 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup5 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.PrintPreviewBarItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem16 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem17 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem18 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem19 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem20 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem21 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem22 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem23 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem24 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem25 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem26 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem27 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem28 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem29 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem30 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem31 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem32 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem33 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem34 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem35 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem36 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem37 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem38 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem39 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem40 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem41 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem42 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem43 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem44 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem45 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem46 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem47 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem48 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem49 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewStaticItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.ProgressBarEditItem1 = New DevExpress.XtraPrinting.Preview.ProgressBarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.PrintPreviewBarItem50 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintPreviewStaticItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem()
        Me.ZoomTrackBarEditItem1 = New DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem()
        Me.RepositoryItemZoomTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.RibbonPage1 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage()
        Me.XrDesignRibbonPageGroup2 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup3 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup4 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup5 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup6 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.XrDesignRibbonPageGroup8 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup7 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage()
        Me.PrintPreviewRibbonPageGroup1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup2 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup3 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup4 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup5 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup6 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup7 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup8 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraReports.UserDesigner.XRHtmlRibbonPage()
        Me.XrDesignRibbonPageGroup9 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.XrDesignDockManager1 = New DevExpress.XtraReports.UserDesigner.XRDesignDockManager(Me.components)
        Me.ErrorListDockPanel1 = New DevExpress.XtraReports.UserDesigner.ErrorListDockPanel()
        Me.ErrorListDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.PropertyGridDockPanel1 = New DevExpress.XtraReports.UserDesigner.PropertyGridDockPanel()
        Me.PropertyGridDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.GroupAndSortDockPanel1 = New DevExpress.XtraReports.UserDesigner.GroupAndSortDockPanel()
        Me.GroupAndSortDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.FieldListDockPanel1 = New DevExpress.XtraReports.UserDesigner.FieldListDockPanel()
        Me.FieldListDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ToolBoxDockPanel1 = New DevExpress.XtraReports.UserDesigner.ToolBoxDockPanel()
        Me.ToolBoxDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.ReportExplorerDockPanel1 = New DevExpress.XtraReports.UserDesigner.ReportExplorerDockPanel()
        Me.ReportExplorerDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.ReportDesigner1 = New DevExpress.XtraReports.UserDesigner.XRDesignMdiController(Me.components)
        Me.XrDesignBarButtonGroup6 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        CType(Me.XrDesignRibbonController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecentlyUsedItemsComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrDesignDockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ErrorListDockPanel1.SuspendLayout()
        Me.panelContainer1.SuspendLayout()
        Me.PropertyGridDockPanel1.SuspendLayout()
        Me.GroupAndSortDockPanel1.SuspendLayout()
        Me.FieldListDockPanel1.SuspendLayout()
        Me.panelContainer2.SuspendLayout()
        Me.ToolBoxDockPanel1.SuspendLayout()
        Me.ReportExplorerDockPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XrDesignRibbonController1
        '
        Me.XrDesignRibbonController1.RibbonControl = Me.RibbonControl1
        Me.XrDesignRibbonController1.RibbonStatusBar = Me.RibbonStatusBar1
        Me.XrDesignRibbonController1.XRDesignDockManager = Me.XrDesignDockManager1
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AutoHideEmptyItems = True
        Me.RibbonControl1.ColorScheme = CType(8, DevExpress.XtraBars.Ribbon.RibbonControlColorScheme)
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.CommandBarItem2, Me.CommandBarItem3, Me.CommandBarItem4, Me.CommandBarItem5, Me.CommandBarItem6, Me.CommandBarItem7, Me.CommandBarItem13, Me.CommandBarItem20, Me.CommandBarItem21, Me.CommandBarItem22, Me.CommandBarItem23, Me.CommandBarItem24, Me.CommandBarItem25, Me.CommandBarItem26, Me.CommandColorBarItem1, Me.CommandColorBarItem2, Me.CommandBarItem27, Me.CommandBarItem28, Me.CommandBarItem29, Me.CommandBarItem30, Me.CommandBarItem31, Me.CommandBarItem32, Me.CommandBarItem33, Me.CommandBarItem34, Me.CommandBarItem35, Me.CommandBarItem36, Me.CommandBarItem37, Me.CommandBarItem38, Me.CommandBarItem39, Me.CommandBarItem40, Me.CommandBarItem41, Me.CommandBarItem42, Me.CommandBarItem43, Me.CommandBarItem44, Me.CommandBarItem45, Me.CommandBarItem46, Me.BarEditItem1, Me.BarEditItem2, Me.BarDockPanelsListItem1, Me.ScriptsCommandBarItem1, Me.CommandBarItem47, Me.CommandBarItem48, Me.CommandBarItem49, Me.CommandBarItem50, Me.CommandBarItem51, Me.CommandBarItem52, Me.CommandBarItem53, Me.XrDesignBarButtonGroup2, Me.XrDesignBarButtonGroup4, Me.XrDesignBarButtonGroup5, Me.PrintPreviewBarItem1, Me.PrintPreviewBarItem2, Me.PrintPreviewBarItem3, Me.PrintPreviewBarItem4, Me.PrintPreviewBarItem5, Me.PrintPreviewBarItem6, Me.PrintPreviewBarItem7, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem9, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem11, Me.PrintPreviewBarItem12, Me.PrintPreviewBarItem13, Me.PrintPreviewBarItem14, Me.PrintPreviewBarItem15, Me.PrintPreviewBarItem16, Me.PrintPreviewBarItem17, Me.PrintPreviewBarItem18, Me.PrintPreviewBarItem19, Me.PrintPreviewBarItem20, Me.PrintPreviewBarItem21, Me.PrintPreviewBarItem22, Me.PrintPreviewBarItem23, Me.PrintPreviewBarItem24, Me.PrintPreviewBarItem25, Me.PrintPreviewBarItem26, Me.PrintPreviewBarItem27, Me.PrintPreviewBarItem28, Me.PrintPreviewBarItem29, Me.PrintPreviewBarItem30, Me.PrintPreviewBarItem31, Me.PrintPreviewBarItem32, Me.PrintPreviewBarItem33, Me.PrintPreviewBarItem34, Me.PrintPreviewBarItem35, Me.PrintPreviewBarItem36, Me.PrintPreviewBarItem37, Me.PrintPreviewBarItem38, Me.PrintPreviewBarItem39, Me.PrintPreviewBarItem40, Me.PrintPreviewBarItem41, Me.PrintPreviewBarItem42, Me.PrintPreviewBarItem43, Me.PrintPreviewBarItem44, Me.PrintPreviewBarItem45, Me.PrintPreviewBarItem46, Me.PrintPreviewBarItem47, Me.PrintPreviewBarItem48, Me.PrintPreviewBarItem49, Me.PrintPreviewStaticItem1, Me.BarStaticItem1, Me.ProgressBarEditItem1, Me.PrintPreviewBarItem50, Me.BarButtonItem1, Me.PrintPreviewStaticItem2, Me.ZoomTrackBarEditItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarSubItem1, Me.BarSubItem2})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 142
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage2, Me.RibbonPage4, Me.RibbonPage3})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RecentlyUsedItemsComboBox1, Me.DesignRepositoryItemComboBox1, Me.RepositoryItemProgressBar1, Me.RepositoryItemZoomTrackBar1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(957, 147)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.TransparentEditors = True
        '
        'CommandBarItem2
        '
        Me.CommandBarItem2.Caption = "Align Lefts"
        Me.CommandBarItem2.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignLefts
        Me.CommandBarItem2.Enabled = False
        Me.CommandBarItem2.Id = 2
        Me.CommandBarItem2.Name = "CommandBarItem2"
        SuperToolTip1.FixedTooltipWidth = True
        ToolTipTitleItem1.Text = "Align Lefts"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Left align the selected controls."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.MaxWidth = 210
        Me.CommandBarItem2.SuperTip = SuperToolTip1
        '
        'CommandBarItem3
        '
        Me.CommandBarItem3.Caption = "Align Centers"
        Me.CommandBarItem3.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignVerticalCenters
        Me.CommandBarItem3.Enabled = False
        Me.CommandBarItem3.Id = 3
        Me.CommandBarItem3.Name = "CommandBarItem3"
        SuperToolTip2.FixedTooltipWidth = True
        ToolTipTitleItem2.Text = "Align Centers"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Align the centers of the selected controls vertically."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.MaxWidth = 210
        Me.CommandBarItem3.SuperTip = SuperToolTip2
        '
        'CommandBarItem4
        '
        Me.CommandBarItem4.Caption = "Align Rights"
        Me.CommandBarItem4.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignRights
        Me.CommandBarItem4.Enabled = False
        Me.CommandBarItem4.Id = 4
        Me.CommandBarItem4.Name = "CommandBarItem4"
        SuperToolTip3.FixedTooltipWidth = True
        ToolTipTitleItem3.Text = "Align Rights"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Right align the selected controls."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.MaxWidth = 210
        Me.CommandBarItem4.SuperTip = SuperToolTip3
        '
        'CommandBarItem5
        '
        Me.CommandBarItem5.Caption = "Align Tops"
        Me.CommandBarItem5.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignTops
        Me.CommandBarItem5.Enabled = False
        Me.CommandBarItem5.Id = 5
        Me.CommandBarItem5.Name = "CommandBarItem5"
        SuperToolTip4.FixedTooltipWidth = True
        ToolTipTitleItem4.Text = "Align Tops"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Align the tops of the selected controls."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.MaxWidth = 210
        Me.CommandBarItem5.SuperTip = SuperToolTip4
        '
        'CommandBarItem6
        '
        Me.CommandBarItem6.Caption = "Align Middles"
        Me.CommandBarItem6.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignHorizontalCenters
        Me.CommandBarItem6.Enabled = False
        Me.CommandBarItem6.Id = 6
        Me.CommandBarItem6.Name = "CommandBarItem6"
        SuperToolTip5.FixedTooltipWidth = True
        ToolTipTitleItem5.Text = "Align Middles"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Align the centers of the selected controls horizontally."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        SuperToolTip5.MaxWidth = 210
        Me.CommandBarItem6.SuperTip = SuperToolTip5
        '
        'CommandBarItem7
        '
        Me.CommandBarItem7.Caption = "Align Bottoms"
        Me.CommandBarItem7.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignBottoms
        Me.CommandBarItem7.Enabled = False
        Me.CommandBarItem7.Id = 7
        Me.CommandBarItem7.Name = "CommandBarItem7"
        SuperToolTip6.FixedTooltipWidth = True
        ToolTipTitleItem6.Text = "Align Bottoms"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Align the bottoms of the selected controls."
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        SuperToolTip6.MaxWidth = 210
        Me.CommandBarItem7.SuperTip = SuperToolTip6
        '
        'CommandBarItem13
        '
        Me.CommandBarItem13.Caption = "Increase Horizontal Spacing"
        Me.CommandBarItem13.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HorizSpaceIncrease
        Me.CommandBarItem13.Enabled = False
        Me.CommandBarItem13.Id = 13
        Me.CommandBarItem13.Name = "CommandBarItem13"
        SuperToolTip7.FixedTooltipWidth = True
        ToolTipTitleItem7.Text = "Increase Horizontal Spacing"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Increase the horizontal spacing between the selected controls."
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        SuperToolTip7.MaxWidth = 210
        Me.CommandBarItem13.SuperTip = SuperToolTip7
        '
        'CommandBarItem20
        '
        Me.CommandBarItem20.Caption = "Center Horizontally"
        Me.CommandBarItem20.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.CenterHorizontally
        Me.CommandBarItem20.Enabled = False
        Me.CommandBarItem20.Id = 20
        Me.CommandBarItem20.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommandBarItem20.Name = "CommandBarItem20"
        SuperToolTip8.FixedTooltipWidth = True
        ToolTipTitleItem8.Text = "Center Horizontally"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Horizontally center the selected controls within a band."
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        SuperToolTip8.MaxWidth = 210
        Me.CommandBarItem20.SuperTip = SuperToolTip8
        '
        'CommandBarItem21
        '
        Me.CommandBarItem21.Caption = "Center Vertically"
        Me.CommandBarItem21.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.CenterVertically
        Me.CommandBarItem21.Enabled = False
        Me.CommandBarItem21.Id = 21
        Me.CommandBarItem21.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommandBarItem21.Name = "CommandBarItem21"
        SuperToolTip9.FixedTooltipWidth = True
        ToolTipTitleItem9.Text = "Center Vertically"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Vertically center the selected controls within a band."
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        SuperToolTip9.MaxWidth = 210
        Me.CommandBarItem21.SuperTip = SuperToolTip9
        '
        'CommandBarItem22
        '
        Me.CommandBarItem22.Caption = "Bring to Front"
        Me.CommandBarItem22.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.BringToFront
        Me.CommandBarItem22.Enabled = False
        Me.CommandBarItem22.Id = 22
        Me.CommandBarItem22.Name = "CommandBarItem22"
        SuperToolTip10.FixedTooltipWidth = True
        ToolTipTitleItem10.Text = "Bring to Front"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Bring the selected controls to the front."
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        SuperToolTip10.MaxWidth = 210
        Me.CommandBarItem22.SuperTip = SuperToolTip10
        '
        'CommandBarItem23
        '
        Me.CommandBarItem23.Caption = "Send to Back"
        Me.CommandBarItem23.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SendToBack
        Me.CommandBarItem23.Enabled = False
        Me.CommandBarItem23.Id = 23
        Me.CommandBarItem23.Name = "CommandBarItem23"
        SuperToolTip11.FixedTooltipWidth = True
        ToolTipTitleItem11.Text = "Send to Back"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Move the selected controls to the back."
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        SuperToolTip11.MaxWidth = 210
        Me.CommandBarItem23.SuperTip = SuperToolTip11
        '
        'CommandBarItem24
        '
        Me.CommandBarItem24.Caption = "Bold"
        Me.CommandBarItem24.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontBold
        Me.CommandBarItem24.Enabled = False
        Me.CommandBarItem24.Id = 24
        Me.CommandBarItem24.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys))
        Me.CommandBarItem24.Name = "CommandBarItem24"
        SuperToolTip12.FixedTooltipWidth = True
        ToolTipTitleItem12.Text = "Bold (Ctrl+B)"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Make the selected text bold."
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        SuperToolTip12.MaxWidth = 210
        Me.CommandBarItem24.SuperTip = SuperToolTip12
        '
        'CommandBarItem25
        '
        Me.CommandBarItem25.Caption = "Italic"
        Me.CommandBarItem25.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontItalic
        Me.CommandBarItem25.Enabled = False
        Me.CommandBarItem25.Id = 25
        Me.CommandBarItem25.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys))
        Me.CommandBarItem25.Name = "CommandBarItem25"
        SuperToolTip13.FixedTooltipWidth = True
        ToolTipTitleItem13.Text = "Italic (Ctrl+I)"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Italicize the text."
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        SuperToolTip13.MaxWidth = 210
        Me.CommandBarItem25.SuperTip = SuperToolTip13
        '
        'CommandBarItem26
        '
        Me.CommandBarItem26.Caption = "Underline"
        Me.CommandBarItem26.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontUnderline
        Me.CommandBarItem26.Enabled = False
        Me.CommandBarItem26.Id = 26
        Me.CommandBarItem26.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys))
        Me.CommandBarItem26.Name = "CommandBarItem26"
        SuperToolTip14.FixedTooltipWidth = True
        ToolTipTitleItem14.Text = "Underline (Ctrl+U)"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Underline the selected text."
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        SuperToolTip14.MaxWidth = 210
        Me.CommandBarItem26.SuperTip = SuperToolTip14
        '
        'CommandColorBarItem1
        '
        Me.CommandColorBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandColorBarItem1.Caption = "Foreground Color"
        Me.CommandColorBarItem1.CloseSubMenuOnClick = False
        Me.CommandColorBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ForeColor
        Me.CommandColorBarItem1.Enabled = False
        Me.CommandColorBarItem1.Id = 27
        Me.CommandColorBarItem1.Name = "CommandColorBarItem1"
        SuperToolTip15.FixedTooltipWidth = True
        ToolTipTitleItem15.Text = "Foreground Color"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Change the text foreground color."
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        SuperToolTip15.MaxWidth = 210
        Me.CommandColorBarItem1.SuperTip = SuperToolTip15
        '
        'CommandColorBarItem2
        '
        Me.CommandColorBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandColorBarItem2.Caption = "Background Color"
        Me.CommandColorBarItem2.CloseSubMenuOnClick = False
        Me.CommandColorBarItem2.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.BackColor
        Me.CommandColorBarItem2.Enabled = False
        Me.CommandColorBarItem2.Id = 28
        Me.CommandColorBarItem2.Name = "CommandColorBarItem2"
        SuperToolTip16.FixedTooltipWidth = True
        ToolTipTitleItem16.Text = "Background Color"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Change the text background color."
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        SuperToolTip16.MaxWidth = 210
        Me.CommandColorBarItem2.SuperTip = SuperToolTip16
        '
        'CommandBarItem27
        '
        Me.CommandBarItem27.Caption = "Align Text Left"
        Me.CommandBarItem27.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyLeft
        Me.CommandBarItem27.Enabled = False
        Me.CommandBarItem27.Id = 29
        Me.CommandBarItem27.Name = "CommandBarItem27"
        SuperToolTip17.FixedTooltipWidth = True
        ToolTipTitleItem17.Text = "Align Text Left"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Align text to the left."
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        SuperToolTip17.MaxWidth = 210
        Me.CommandBarItem27.SuperTip = SuperToolTip17
        '
        'CommandBarItem28
        '
        Me.CommandBarItem28.Caption = "Center Text"
        Me.CommandBarItem28.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyCenter
        Me.CommandBarItem28.Enabled = False
        Me.CommandBarItem28.Id = 30
        Me.CommandBarItem28.Name = "CommandBarItem28"
        SuperToolTip18.FixedTooltipWidth = True
        ToolTipTitleItem18.Text = "Center Text"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Center text."
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        SuperToolTip18.MaxWidth = 210
        Me.CommandBarItem28.SuperTip = SuperToolTip18
        '
        'CommandBarItem29
        '
        Me.CommandBarItem29.Caption = "Align Text Right"
        Me.CommandBarItem29.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyRight
        Me.CommandBarItem29.Enabled = False
        Me.CommandBarItem29.Id = 31
        Me.CommandBarItem29.Name = "CommandBarItem29"
        SuperToolTip19.FixedTooltipWidth = True
        ToolTipTitleItem19.Text = "Align Text Right"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Align text to the right."
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        SuperToolTip19.MaxWidth = 210
        Me.CommandBarItem29.SuperTip = SuperToolTip19
        '
        'CommandBarItem30
        '
        Me.CommandBarItem30.Caption = "Justify"
        Me.CommandBarItem30.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyJustify
        Me.CommandBarItem30.Enabled = False
        Me.CommandBarItem30.Id = 32
        Me.CommandBarItem30.Name = "CommandBarItem30"
        SuperToolTip20.FixedTooltipWidth = True
        ToolTipTitleItem20.Text = "Justify"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Align text to both the left and right sides, adding extra space between words as " & _
    "necessary."
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        SuperToolTip20.MaxWidth = 210
        Me.CommandBarItem30.SuperTip = SuperToolTip20
        '
        'CommandBarItem31
        '
        Me.CommandBarItem31.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandBarItem31.Caption = "New Report"
        Me.CommandBarItem31.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.NewReport
        Me.CommandBarItem31.Description = "Create a new blank report."
        Me.CommandBarItem31.Enabled = False
        Me.CommandBarItem31.Id = 33
        Me.CommandBarItem31.Name = "CommandBarItem31"
        SuperToolTip21.FixedTooltipWidth = True
        ToolTipTitleItem21.Text = "New Blank Report"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Create a new blank report."
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        SuperToolTip21.MaxWidth = 210
        Me.CommandBarItem31.SuperTip = SuperToolTip21
        '
        'CommandBarItem32
        '
        Me.CommandBarItem32.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandBarItem32.Caption = "Save"
        Me.CommandBarItem32.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile
        Me.CommandBarItem32.Description = "Save the current report."
        Me.CommandBarItem32.Enabled = False
        Me.CommandBarItem32.Id = 34
        Me.CommandBarItem32.Name = "CommandBarItem32"
        SuperToolTip22.FixedTooltipWidth = True
        ToolTipTitleItem22.Text = "Save Report"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Save the current report."
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        SuperToolTip22.MaxWidth = 210
        Me.CommandBarItem32.SuperTip = SuperToolTip22
        '
        'CommandBarItem33
        '
        Me.CommandBarItem33.Caption = "Save All"
        Me.CommandBarItem33.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveAll
        Me.CommandBarItem33.Enabled = False
        Me.CommandBarItem33.Id = 35
        Me.CommandBarItem33.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys))
        Me.CommandBarItem33.Name = "CommandBarItem33"
        SuperToolTip23.FixedTooltipWidth = True
        ToolTipTitleItem23.Text = "Save All Reports (Ctrl+L)"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Save all modified reports."
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        SuperToolTip23.MaxWidth = 210
        Me.CommandBarItem33.SuperTip = SuperToolTip23
        '
        'CommandBarItem34
        '
        Me.CommandBarItem34.Caption = "Open..."
        Me.CommandBarItem34.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.OpenFile
        Me.CommandBarItem34.Enabled = False
        Me.CommandBarItem34.Id = 36
        Me.CommandBarItem34.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys))
        Me.CommandBarItem34.Name = "CommandBarItem34"
        SuperToolTip24.FixedTooltipWidth = True
        ToolTipTitleItem24.Text = "Open Report (Ctrl+O)"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Open a report."
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        SuperToolTip24.MaxWidth = 210
        Me.CommandBarItem34.SuperTip = SuperToolTip24
        '
        'CommandBarItem35
        '
        Me.CommandBarItem35.Caption = "New Report"
        Me.CommandBarItem35.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.NewReport
        Me.CommandBarItem35.Description = "Create a new blank report."
        Me.CommandBarItem35.Enabled = False
        Me.CommandBarItem35.Id = 37
        Me.CommandBarItem35.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys))
        Me.CommandBarItem35.Name = "CommandBarItem35"
        SuperToolTip25.FixedTooltipWidth = True
        ToolTipTitleItem25.Text = "New Blank Report (Ctrl+N)"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Create a new blank report."
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        SuperToolTip25.MaxWidth = 210
        Me.CommandBarItem35.SuperTip = SuperToolTip25
        '
        'CommandBarItem36
        '
        Me.CommandBarItem36.Caption = "New Report via Wizard..."
        Me.CommandBarItem36.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.NewReportWizard
        Me.CommandBarItem36.Description = "Launch the report wizard to create a new report."
        Me.CommandBarItem36.Enabled = False
        Me.CommandBarItem36.Id = 38
        Me.CommandBarItem36.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys))
        Me.CommandBarItem36.Name = "CommandBarItem36"
        SuperToolTip26.FixedTooltipWidth = True
        ToolTipTitleItem26.Text = "New Report via Wizard (Ctrl+W)"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Launch the report wizard to create a new report."
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        SuperToolTip26.MaxWidth = 210
        Me.CommandBarItem36.SuperTip = SuperToolTip26
        '
        'CommandBarItem37
        '
        Me.CommandBarItem37.Caption = "Save"
        Me.CommandBarItem37.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile
        Me.CommandBarItem37.Description = "Save the current report."
        Me.CommandBarItem37.Enabled = False
        Me.CommandBarItem37.Id = 39
        Me.CommandBarItem37.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys))
        Me.CommandBarItem37.Name = "CommandBarItem37"
        SuperToolTip27.FixedTooltipWidth = True
        ToolTipTitleItem27.Text = "Save Report (Ctrl+S)"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Save the current report."
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        SuperToolTip27.MaxWidth = 210
        Me.CommandBarItem37.SuperTip = SuperToolTip27
        '
        'CommandBarItem38
        '
        Me.CommandBarItem38.Caption = "Save As..."
        Me.CommandBarItem38.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFileAs
        Me.CommandBarItem38.Description = "Save the current report with a new name."
        Me.CommandBarItem38.Enabled = False
        Me.CommandBarItem38.Id = 40
        Me.CommandBarItem38.Name = "CommandBarItem38"
        SuperToolTip28.FixedTooltipWidth = True
        ToolTipTitleItem28.Text = "Save Report As"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Save the current report with a new name."
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        SuperToolTip28.MaxWidth = 210
        Me.CommandBarItem38.SuperTip = SuperToolTip28
        '
        'CommandBarItem39
        '
        Me.CommandBarItem39.Caption = "Cut"
        Me.CommandBarItem39.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Cut
        Me.CommandBarItem39.Enabled = False
        Me.CommandBarItem39.Id = 41
        Me.CommandBarItem39.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys))
        Me.CommandBarItem39.Name = "CommandBarItem39"
        Me.CommandBarItem39.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        SuperToolTip29.FixedTooltipWidth = True
        ToolTipTitleItem29.Text = "Cut (Ctrl+X)"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Cut the selected controls from the report and put them on the Clipboard."
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        SuperToolTip29.MaxWidth = 210
        Me.CommandBarItem39.SuperTip = SuperToolTip29
        '
        'CommandBarItem40
        '
        Me.CommandBarItem40.Caption = "Copy"
        Me.CommandBarItem40.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Copy
        Me.CommandBarItem40.Enabled = False
        Me.CommandBarItem40.Id = 42
        Me.CommandBarItem40.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys))
        Me.CommandBarItem40.Name = "CommandBarItem40"
        Me.CommandBarItem40.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        SuperToolTip30.FixedTooltipWidth = True
        ToolTipTitleItem30.Text = "Copy (Ctrl+C)"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Copy the selected controls and put them on the Clipboard."
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        SuperToolTip30.MaxWidth = 210
        Me.CommandBarItem40.SuperTip = SuperToolTip30
        '
        'CommandBarItem41
        '
        Me.CommandBarItem41.Caption = "Paste"
        Me.CommandBarItem41.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Paste
        Me.CommandBarItem41.Enabled = False
        Me.CommandBarItem41.Id = 43
        Me.CommandBarItem41.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys))
        Me.CommandBarItem41.Name = "CommandBarItem41"
        SuperToolTip31.FixedTooltipWidth = True
        ToolTipTitleItem31.Text = "Paste (Ctrl+V)"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Paste the contents of the Clipboard."
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        SuperToolTip31.MaxWidth = 210
        Me.CommandBarItem41.SuperTip = SuperToolTip31
        '
        'CommandBarItem42
        '
        Me.CommandBarItem42.Caption = "Undo"
        Me.CommandBarItem42.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Undo
        Me.CommandBarItem42.Enabled = False
        Me.CommandBarItem42.Id = 44
        Me.CommandBarItem42.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys))
        Me.CommandBarItem42.Name = "CommandBarItem42"
        SuperToolTip32.FixedTooltipWidth = True
        ToolTipTitleItem32.Text = "Undo (Ctrl+Z)"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Undo the last operation."
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        SuperToolTip32.MaxWidth = 210
        Me.CommandBarItem42.SuperTip = SuperToolTip32
        '
        'CommandBarItem43
        '
        Me.CommandBarItem43.Caption = "Redo"
        Me.CommandBarItem43.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Redo
        Me.CommandBarItem43.Enabled = False
        Me.CommandBarItem43.Id = 45
        Me.CommandBarItem43.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys))
        Me.CommandBarItem43.Name = "CommandBarItem43"
        SuperToolTip33.FixedTooltipWidth = True
        ToolTipTitleItem33.Text = "Redo (Ctrl+Y)"
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Redo the last operation."
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        SuperToolTip33.MaxWidth = 210
        Me.CommandBarItem43.SuperTip = SuperToolTip33
        '
        'CommandBarItem44
        '
        Me.CommandBarItem44.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandBarItem44.Caption = "Zoom"
        Me.CommandBarItem44.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Zoom
        Me.CommandBarItem44.Enabled = False
        Me.CommandBarItem44.Id = 46
        Me.CommandBarItem44.Name = "CommandBarItem44"
        Me.CommandBarItem44.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        SuperToolTip34.FixedTooltipWidth = True
        ToolTipTitleItem34.Text = "Zoom"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Change the zoom level of the document designer."
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        SuperToolTip34.Items.Add(ToolTipItem34)
        SuperToolTip34.MaxWidth = 210
        Me.CommandBarItem44.SuperTip = SuperToolTip34
        '
        'CommandBarItem45
        '
        Me.CommandBarItem45.Caption = "Zoom In"
        Me.CommandBarItem45.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ZoomIn
        Me.CommandBarItem45.Enabled = False
        Me.CommandBarItem45.Id = 47
        Me.CommandBarItem45.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Add), System.Windows.Forms.Keys))
        Me.CommandBarItem45.Name = "CommandBarItem45"
        Me.CommandBarItem45.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        SuperToolTip35.FixedTooltipWidth = True
        ToolTipTitleItem35.Text = "Zoom In (Ctrl+Add)"
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Zoom in to get a close-up view of the report."
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        SuperToolTip35.Items.Add(ToolTipItem35)
        SuperToolTip35.MaxWidth = 210
        Me.CommandBarItem45.SuperTip = SuperToolTip35
        '
        'CommandBarItem46
        '
        Me.CommandBarItem46.Caption = "Zoom Out"
        Me.CommandBarItem46.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ZoomOut
        Me.CommandBarItem46.Enabled = False
        Me.CommandBarItem46.Id = 48
        Me.CommandBarItem46.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Subtract), System.Windows.Forms.Keys))
        Me.CommandBarItem46.Name = "CommandBarItem46"
        Me.CommandBarItem46.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        SuperToolTip36.FixedTooltipWidth = True
        ToolTipTitleItem36.Text = "Zoom Out (Ctrl+Subtract)"
        ToolTipItem36.LeftIndent = 6
        ToolTipItem36.Text = "Zoom out to see more of the report at a reduced size."
        SuperToolTip36.Items.Add(ToolTipTitleItem36)
        SuperToolTip36.Items.Add(ToolTipItem36)
        SuperToolTip36.MaxWidth = 210
        Me.CommandBarItem46.SuperTip = SuperToolTip36
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Edit = Me.RecentlyUsedItemsComboBox1
        Me.BarEditItem1.EditWidth = 140
        Me.BarEditItem1.Id = 49
        Me.BarEditItem1.Name = "BarEditItem1"
        SuperToolTip37.FixedTooltipWidth = True
        ToolTipTitleItem37.Text = "Font"
        ToolTipItem37.LeftIndent = 6
        ToolTipItem37.Text = "Change the font face."
        SuperToolTip37.Items.Add(ToolTipTitleItem37)
        SuperToolTip37.Items.Add(ToolTipItem37)
        SuperToolTip37.MaxWidth = 210
        Me.BarEditItem1.SuperTip = SuperToolTip37
        '
        'RecentlyUsedItemsComboBox1
        '
        Me.RecentlyUsedItemsComboBox1.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.RecentlyUsedItemsComboBox1.AppearanceDropDown.Options.UseFont = True
        Me.RecentlyUsedItemsComboBox1.AutoHeight = False
        Me.RecentlyUsedItemsComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RecentlyUsedItemsComboBox1.Name = "RecentlyUsedItemsComboBox1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Edit = Me.DesignRepositoryItemComboBox1
        Me.BarEditItem2.EditWidth = 66
        Me.BarEditItem2.Id = 50
        Me.BarEditItem2.Name = "BarEditItem2"
        SuperToolTip38.FixedTooltipWidth = True
        ToolTipTitleItem38.Text = "Font Size"
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = "Change the font size."
        SuperToolTip38.Items.Add(ToolTipTitleItem38)
        SuperToolTip38.Items.Add(ToolTipItem38)
        SuperToolTip38.MaxWidth = 210
        Me.BarEditItem2.SuperTip = SuperToolTip38
        '
        'DesignRepositoryItemComboBox1
        '
        Me.DesignRepositoryItemComboBox1.AutoHeight = False
        Me.DesignRepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DesignRepositoryItemComboBox1.Name = "DesignRepositoryItemComboBox1"
        '
        'BarDockPanelsListItem1
        '
        Me.BarDockPanelsListItem1.Caption = "Windows"
        Me.BarDockPanelsListItem1.Id = 51
        Me.BarDockPanelsListItem1.Name = "BarDockPanelsListItem1"
        Me.BarDockPanelsListItem1.ShowCustomizationItem = False
        Me.BarDockPanelsListItem1.ShowDockPanels = True
        Me.BarDockPanelsListItem1.ShowToolbars = False
        SuperToolTip39.FixedTooltipWidth = True
        ToolTipTitleItem39.Text = "Show/Hide Windows"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Show or hide the Toolbox, Report Explorer, Field List and Property Grid windows."
        SuperToolTip39.Items.Add(ToolTipTitleItem39)
        SuperToolTip39.Items.Add(ToolTipItem39)
        SuperToolTip39.MaxWidth = 210
        Me.BarDockPanelsListItem1.SuperTip = SuperToolTip39
        '
        'ScriptsCommandBarItem1
        '
        Me.ScriptsCommandBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.ScriptsCommandBarItem1.Caption = "Scripts"
        Me.ScriptsCommandBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ShowScriptsTab
        Me.ScriptsCommandBarItem1.Enabled = False
        Me.ScriptsCommandBarItem1.Id = 52
        Me.ScriptsCommandBarItem1.Name = "ScriptsCommandBarItem1"
        SuperToolTip40.FixedTooltipWidth = True
        ToolTipTitleItem40.Text = "Show/Hide Scripts"
        ToolTipItem40.LeftIndent = 6
        ToolTipItem40.Text = "Show or hide the Scripts Editor."
        SuperToolTip40.Items.Add(ToolTipTitleItem40)
        SuperToolTip40.Items.Add(ToolTipItem40)
        SuperToolTip40.MaxWidth = 210
        Me.ScriptsCommandBarItem1.SuperTip = SuperToolTip40
        '
        'CommandBarItem47
        '
        Me.CommandBarItem47.Caption = "Back"
        Me.CommandBarItem47.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlBackward
        Me.CommandBarItem47.Enabled = False
        Me.CommandBarItem47.Id = 53
        Me.CommandBarItem47.Name = "CommandBarItem47"
        SuperToolTip41.FixedTooltipWidth = True
        ToolTipTitleItem41.Text = "Back"
        ToolTipItem41.LeftIndent = 6
        ToolTipItem41.Text = "Move back to the previous page."
        SuperToolTip41.Items.Add(ToolTipTitleItem41)
        SuperToolTip41.Items.Add(ToolTipItem41)
        SuperToolTip41.MaxWidth = 210
        Me.CommandBarItem47.SuperTip = SuperToolTip41
        '
        'CommandBarItem48
        '
        Me.CommandBarItem48.Caption = "Forward"
        Me.CommandBarItem48.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlForward
        Me.CommandBarItem48.Enabled = False
        Me.CommandBarItem48.Id = 54
        Me.CommandBarItem48.Name = "CommandBarItem48"
        SuperToolTip42.FixedTooltipWidth = True
        ToolTipTitleItem42.Text = "Forward"
        ToolTipItem42.LeftIndent = 6
        ToolTipItem42.Text = "Move forward to the next page."
        SuperToolTip42.Items.Add(ToolTipTitleItem42)
        SuperToolTip42.Items.Add(ToolTipItem42)
        SuperToolTip42.MaxWidth = 210
        Me.CommandBarItem48.SuperTip = SuperToolTip42
        '
        'CommandBarItem49
        '
        Me.CommandBarItem49.Caption = "Home"
        Me.CommandBarItem49.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlHome
        Me.CommandBarItem49.Enabled = False
        Me.CommandBarItem49.Id = 55
        Me.CommandBarItem49.Name = "CommandBarItem49"
        SuperToolTip43.FixedTooltipWidth = True
        ToolTipTitleItem43.Text = "Home"
        ToolTipItem43.LeftIndent = 6
        ToolTipItem43.Text = "Display the home page."
        SuperToolTip43.Items.Add(ToolTipTitleItem43)
        SuperToolTip43.Items.Add(ToolTipItem43)
        SuperToolTip43.MaxWidth = 210
        Me.CommandBarItem49.SuperTip = SuperToolTip43
        '
        'CommandBarItem50
        '
        Me.CommandBarItem50.Caption = "Refresh"
        Me.CommandBarItem50.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlRefresh
        Me.CommandBarItem50.Enabled = False
        Me.CommandBarItem50.Id = 56
        Me.CommandBarItem50.Name = "CommandBarItem50"
        SuperToolTip44.FixedTooltipWidth = True
        ToolTipTitleItem44.Text = "Refresh"
        ToolTipItem44.LeftIndent = 6
        ToolTipItem44.Text = "Refresh this page."
        SuperToolTip44.Items.Add(ToolTipTitleItem44)
        SuperToolTip44.Items.Add(ToolTipItem44)
        SuperToolTip44.MaxWidth = 210
        Me.CommandBarItem50.SuperTip = SuperToolTip44
        '
        'CommandBarItem51
        '
        Me.CommandBarItem51.Caption = "Find"
        Me.CommandBarItem51.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlFind
        Me.CommandBarItem51.Enabled = False
        Me.CommandBarItem51.Id = 57
        Me.CommandBarItem51.Name = "CommandBarItem51"
        SuperToolTip45.FixedTooltipWidth = True
        ToolTipTitleItem45.Text = "Find"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Find the text on this page."
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        SuperToolTip45.Items.Add(ToolTipItem45)
        SuperToolTip45.MaxWidth = 210
        Me.CommandBarItem51.SuperTip = SuperToolTip45
        '
        'CommandBarItem52
        '
        Me.CommandBarItem52.Caption = "Close"
        Me.CommandBarItem52.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Close
        Me.CommandBarItem52.Enabled = False
        Me.CommandBarItem52.Id = 58
        Me.CommandBarItem52.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys))
        Me.CommandBarItem52.Name = "CommandBarItem52"
        SuperToolTip46.FixedTooltipWidth = True
        ToolTipTitleItem46.Text = "Close (Ctrl+F4)"
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "Close the current report."
        SuperToolTip46.Items.Add(ToolTipTitleItem46)
        SuperToolTip46.Items.Add(ToolTipItem46)
        SuperToolTip46.MaxWidth = 210
        Me.CommandBarItem52.SuperTip = SuperToolTip46
        '
        'CommandBarItem53
        '
        Me.CommandBarItem53.Caption = "Exit"
        Me.CommandBarItem53.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.[Exit]
        Me.CommandBarItem53.Enabled = False
        Me.CommandBarItem53.Id = 59
        Me.CommandBarItem53.Name = "CommandBarItem53"
        SuperToolTip47.FixedTooltipWidth = True
        ToolTipTitleItem47.Text = "Exit"
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Close the report designer."
        SuperToolTip47.Items.Add(ToolTipTitleItem47)
        SuperToolTip47.Items.Add(ToolTipItem47)
        SuperToolTip47.MaxWidth = 210
        Me.CommandBarItem53.SuperTip = SuperToolTip47
        '
        'XrDesignBarButtonGroup2
        '
        Me.XrDesignBarButtonGroup2.Id = 61
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.BarEditItem2)
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem24)
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem25)
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem26)
        Me.XrDesignBarButtonGroup2.Name = "XrDesignBarButtonGroup2"
        '
        'XrDesignBarButtonGroup4
        '
        Me.XrDesignBarButtonGroup4.Id = 63
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem2)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem3)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem4)
        Me.XrDesignBarButtonGroup4.Name = "XrDesignBarButtonGroup4"
        '
        'XrDesignBarButtonGroup5
        '
        Me.XrDesignBarButtonGroup5.Id = 64
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem5)
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem6)
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem7)
        Me.XrDesignBarButtonGroup5.Name = "XrDesignBarButtonGroup5"
        '
        'PrintPreviewBarItem1
        '
        Me.PrintPreviewBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem1.Caption = "Editing Fields"
        Me.PrintPreviewBarItem1.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HighlightEditingFields
        Me.PrintPreviewBarItem1.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem1.Enabled = False
        Me.PrintPreviewBarItem1.Id = 69
        Me.PrintPreviewBarItem1.Name = "PrintPreviewBarItem1"
        SuperToolTip48.FixedTooltipWidth = True
        ToolTipTitleItem48.Text = "Highlight Editing Fields"
        ToolTipItem48.LeftIndent = 6
        ToolTipItem48.Text = "Highlight all editing fields to quickly discover which of the document elements a" & _
    "re editable."
        SuperToolTip48.Items.Add(ToolTipTitleItem48)
        SuperToolTip48.Items.Add(ToolTipItem48)
        SuperToolTip48.MaxWidth = 210
        Me.PrintPreviewBarItem1.SuperTip = SuperToolTip48
        '
        'PrintPreviewBarItem2
        '
        Me.PrintPreviewBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem2.Caption = "Bookmarks"
        Me.PrintPreviewBarItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap
        Me.PrintPreviewBarItem2.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem2.Enabled = False
        Me.PrintPreviewBarItem2.Id = 70
        Me.PrintPreviewBarItem2.Name = "PrintPreviewBarItem2"
        SuperToolTip49.FixedTooltipWidth = True
        ToolTipTitleItem49.Text = "Document Map"
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Open the Document Map, which allows you to navigate through a structural view of " & _
    "the document."
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        SuperToolTip49.Items.Add(ToolTipItem49)
        SuperToolTip49.MaxWidth = 210
        Me.PrintPreviewBarItem2.SuperTip = SuperToolTip49
        '
        'PrintPreviewBarItem3
        '
        Me.PrintPreviewBarItem3.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem3.Caption = "Parameters"
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Parameters
        Me.PrintPreviewBarItem3.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem3.Enabled = False
        Me.PrintPreviewBarItem3.Id = 71
        Me.PrintPreviewBarItem3.Name = "PrintPreviewBarItem3"
        SuperToolTip50.FixedTooltipWidth = True
        ToolTipTitleItem50.Text = "Parameters"
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Open the Parameters pane, which allows you to enter values for report parameters."
        SuperToolTip50.Items.Add(ToolTipTitleItem50)
        SuperToolTip50.Items.Add(ToolTipItem50)
        SuperToolTip50.MaxWidth = 210
        Me.PrintPreviewBarItem3.SuperTip = SuperToolTip50
        '
        'PrintPreviewBarItem4
        '
        Me.PrintPreviewBarItem4.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem4.Caption = "Find"
        Me.PrintPreviewBarItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem4.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem4.Enabled = False
        Me.PrintPreviewBarItem4.Id = 72
        Me.PrintPreviewBarItem4.Name = "PrintPreviewBarItem4"
        SuperToolTip51.FixedTooltipWidth = True
        ToolTipTitleItem51.Text = "Find"
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Show the Find dialog to find text in the document."
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        SuperToolTip51.Items.Add(ToolTipItem51)
        SuperToolTip51.MaxWidth = 210
        Me.PrintPreviewBarItem4.SuperTip = SuperToolTip51
        '
        'PrintPreviewBarItem5
        '
        Me.PrintPreviewBarItem5.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem5.Caption = "Thumbnails"
        Me.PrintPreviewBarItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Thumbnails
        Me.PrintPreviewBarItem5.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem5.Enabled = False
        Me.PrintPreviewBarItem5.Id = 73
        Me.PrintPreviewBarItem5.Name = "PrintPreviewBarItem5"
        SuperToolTip52.FixedTooltipWidth = True
        ToolTipTitleItem52.Text = "Thumbnails"
        ToolTipItem52.LeftIndent = 6
        ToolTipItem52.Text = "Open the Thumbnails, which allows you to navigate through the document."
        SuperToolTip52.Items.Add(ToolTipTitleItem52)
        SuperToolTip52.Items.Add(ToolTipItem52)
        SuperToolTip52.MaxWidth = 210
        Me.PrintPreviewBarItem5.SuperTip = SuperToolTip52
        '
        'PrintPreviewBarItem6
        '
        Me.PrintPreviewBarItem6.Caption = "Options"
        Me.PrintPreviewBarItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Customize
        Me.PrintPreviewBarItem6.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem6.Enabled = False
        Me.PrintPreviewBarItem6.Id = 74
        Me.PrintPreviewBarItem6.Name = "PrintPreviewBarItem6"
        SuperToolTip53.FixedTooltipWidth = True
        ToolTipTitleItem53.Text = "Options"
        ToolTipItem53.LeftIndent = 6
        ToolTipItem53.Text = "Open the Print Options dialog, in which you can change printing options."
        SuperToolTip53.Items.Add(ToolTipTitleItem53)
        SuperToolTip53.Items.Add(ToolTipItem53)
        SuperToolTip53.MaxWidth = 210
        Me.PrintPreviewBarItem6.SuperTip = SuperToolTip53
        '
        'PrintPreviewBarItem7
        '
        Me.PrintPreviewBarItem7.Caption = "Print"
        Me.PrintPreviewBarItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem7.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem7.Enabled = False
        Me.PrintPreviewBarItem7.Id = 75
        Me.PrintPreviewBarItem7.Name = "PrintPreviewBarItem7"
        SuperToolTip54.FixedTooltipWidth = True
        ToolTipTitleItem54.Text = "Print (Ctrl+P)"
        ToolTipItem54.LeftIndent = 6
        ToolTipItem54.Text = "Select a printer, number of copies and other printing options before printing."
        SuperToolTip54.Items.Add(ToolTipTitleItem54)
        SuperToolTip54.Items.Add(ToolTipItem54)
        SuperToolTip54.MaxWidth = 210
        Me.PrintPreviewBarItem7.SuperTip = SuperToolTip54
        '
        'PrintPreviewBarItem8
        '
        Me.PrintPreviewBarItem8.Caption = "Quick Print"
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        Me.PrintPreviewBarItem8.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem8.Enabled = False
        Me.PrintPreviewBarItem8.Id = 76
        Me.PrintPreviewBarItem8.Name = "PrintPreviewBarItem8"
        SuperToolTip55.FixedTooltipWidth = True
        ToolTipTitleItem55.Text = "Quick Print"
        ToolTipItem55.LeftIndent = 6
        ToolTipItem55.Text = "Send the document directly to the default printer without making changes."
        SuperToolTip55.Items.Add(ToolTipTitleItem55)
        SuperToolTip55.Items.Add(ToolTipItem55)
        SuperToolTip55.MaxWidth = 210
        Me.PrintPreviewBarItem8.SuperTip = SuperToolTip55
        '
        'PrintPreviewBarItem9
        '
        Me.PrintPreviewBarItem9.Caption = "Custom Margins..."
        Me.PrintPreviewBarItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem9.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem9.Enabled = False
        Me.PrintPreviewBarItem9.Id = 77
        Me.PrintPreviewBarItem9.Name = "PrintPreviewBarItem9"
        SuperToolTip56.FixedTooltipWidth = True
        ToolTipTitleItem56.Text = "Page Setup"
        ToolTipItem56.LeftIndent = 6
        ToolTipItem56.Text = "Show the Page Setup dialog."
        SuperToolTip56.Items.Add(ToolTipTitleItem56)
        SuperToolTip56.Items.Add(ToolTipItem56)
        SuperToolTip56.MaxWidth = 210
        Me.PrintPreviewBarItem9.SuperTip = SuperToolTip56
        '
        'PrintPreviewBarItem10
        '
        Me.PrintPreviewBarItem10.Caption = "Header/Footer"
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageHF
        Me.PrintPreviewBarItem10.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem10.Enabled = False
        Me.PrintPreviewBarItem10.Id = 78
        Me.PrintPreviewBarItem10.Name = "PrintPreviewBarItem10"
        SuperToolTip57.FixedTooltipWidth = True
        ToolTipTitleItem57.Text = "Header and Footer"
        ToolTipItem57.LeftIndent = 6
        ToolTipItem57.Text = "Edit the header and footer of the document."
        SuperToolTip57.Items.Add(ToolTipTitleItem57)
        SuperToolTip57.Items.Add(ToolTipItem57)
        SuperToolTip57.MaxWidth = 210
        Me.PrintPreviewBarItem10.SuperTip = SuperToolTip57
        '
        'PrintPreviewBarItem11
        '
        Me.PrintPreviewBarItem11.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem11.Caption = "Scale"
        Me.PrintPreviewBarItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem11.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem11.Enabled = False
        Me.PrintPreviewBarItem11.Id = 79
        Me.PrintPreviewBarItem11.Name = "PrintPreviewBarItem11"
        SuperToolTip58.FixedTooltipWidth = True
        ToolTipTitleItem58.Text = "Scale"
        ToolTipItem58.LeftIndent = 6
        ToolTipItem58.Text = "Stretch or shrink the printed output to a percentage of its actual size."
        SuperToolTip58.Items.Add(ToolTipTitleItem58)
        SuperToolTip58.Items.Add(ToolTipItem58)
        SuperToolTip58.MaxWidth = 210
        Me.PrintPreviewBarItem11.SuperTip = SuperToolTip58
        '
        'PrintPreviewBarItem12
        '
        Me.PrintPreviewBarItem12.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem12.Caption = "Pointer"
        Me.PrintPreviewBarItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Pointer
        Me.PrintPreviewBarItem12.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem12.Enabled = False
        Me.PrintPreviewBarItem12.GroupIndex = 1
        Me.PrintPreviewBarItem12.Id = 80
        Me.PrintPreviewBarItem12.Name = "PrintPreviewBarItem12"
        Me.PrintPreviewBarItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip59.FixedTooltipWidth = True
        ToolTipTitleItem59.Text = "Mouse Pointer"
        ToolTipItem59.LeftIndent = 6
        ToolTipItem59.Text = "Show the mouse pointer."
        SuperToolTip59.Items.Add(ToolTipTitleItem59)
        SuperToolTip59.Items.Add(ToolTipItem59)
        SuperToolTip59.MaxWidth = 210
        Me.PrintPreviewBarItem12.SuperTip = SuperToolTip59
        '
        'PrintPreviewBarItem13
        '
        Me.PrintPreviewBarItem13.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem13.Caption = "Hand Tool"
        Me.PrintPreviewBarItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HandTool
        Me.PrintPreviewBarItem13.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem13.Enabled = False
        Me.PrintPreviewBarItem13.GroupIndex = 1
        Me.PrintPreviewBarItem13.Id = 81
        Me.PrintPreviewBarItem13.Name = "PrintPreviewBarItem13"
        Me.PrintPreviewBarItem13.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip60.FixedTooltipWidth = True
        ToolTipTitleItem60.Text = "Hand Tool"
        ToolTipItem60.LeftIndent = 6
        ToolTipItem60.Text = "Invoke the Hand tool to manually scroll through pages."
        SuperToolTip60.Items.Add(ToolTipTitleItem60)
        SuperToolTip60.Items.Add(ToolTipItem60)
        SuperToolTip60.MaxWidth = 210
        Me.PrintPreviewBarItem13.SuperTip = SuperToolTip60
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem14.Caption = "Magnifier"
        Me.PrintPreviewBarItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Magnifier
        Me.PrintPreviewBarItem14.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem14.Enabled = False
        Me.PrintPreviewBarItem14.GroupIndex = 1
        Me.PrintPreviewBarItem14.Id = 82
        Me.PrintPreviewBarItem14.Name = "PrintPreviewBarItem14"
        Me.PrintPreviewBarItem14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip61.FixedTooltipWidth = True
        ToolTipTitleItem61.Text = "Magnifier"
        ToolTipItem61.LeftIndent = 6
        ToolTipItem61.Text = "Invoke the Magnifier tool." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking once on a document zooms it so that a single page becomes entir" & _
    "ely visible, while clicking another time zooms it to 100% of the normal size."
        SuperToolTip61.Items.Add(ToolTipTitleItem61)
        SuperToolTip61.Items.Add(ToolTipItem61)
        SuperToolTip61.MaxWidth = 210
        Me.PrintPreviewBarItem14.SuperTip = SuperToolTip61
        '
        'PrintPreviewBarItem15
        '
        Me.PrintPreviewBarItem15.Caption = "Zoom Out"
        Me.PrintPreviewBarItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem15.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem15.Enabled = False
        Me.PrintPreviewBarItem15.Id = 83
        Me.PrintPreviewBarItem15.Name = "PrintPreviewBarItem15"
        SuperToolTip62.FixedTooltipWidth = True
        ToolTipTitleItem62.Text = "Zoom Out"
        ToolTipItem62.LeftIndent = 6
        ToolTipItem62.Text = "Zoom out to see more of the page at a reduced size."
        SuperToolTip62.Items.Add(ToolTipTitleItem62)
        SuperToolTip62.Items.Add(ToolTipItem62)
        SuperToolTip62.MaxWidth = 210
        Me.PrintPreviewBarItem15.SuperTip = SuperToolTip62
        '
        'PrintPreviewBarItem16
        '
        Me.PrintPreviewBarItem16.Caption = "Zoom In"
        Me.PrintPreviewBarItem16.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem16.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem16.Enabled = False
        Me.PrintPreviewBarItem16.Id = 84
        Me.PrintPreviewBarItem16.Name = "PrintPreviewBarItem16"
        SuperToolTip63.FixedTooltipWidth = True
        ToolTipTitleItem63.Text = "Zoom In"
        ToolTipItem63.LeftIndent = 6
        ToolTipItem63.Text = "Zoom in to get a close-up view of the document."
        SuperToolTip63.Items.Add(ToolTipTitleItem63)
        SuperToolTip63.Items.Add(ToolTipItem63)
        SuperToolTip63.MaxWidth = 210
        Me.PrintPreviewBarItem16.SuperTip = SuperToolTip63
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem17.Caption = "Zoom"
        Me.PrintPreviewBarItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Zoom
        Me.PrintPreviewBarItem17.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem17.Enabled = False
        Me.PrintPreviewBarItem17.Id = 85
        Me.PrintPreviewBarItem17.Name = "PrintPreviewBarItem17"
        SuperToolTip64.FixedTooltipWidth = True
        ToolTipTitleItem64.Text = "Zoom"
        ToolTipItem64.LeftIndent = 6
        ToolTipItem64.Text = "Change the zoom level of the document preview."
        SuperToolTip64.Items.Add(ToolTipTitleItem64)
        SuperToolTip64.Items.Add(ToolTipItem64)
        SuperToolTip64.MaxWidth = 210
        Me.PrintPreviewBarItem17.SuperTip = SuperToolTip64
        '
        'PrintPreviewBarItem18
        '
        Me.PrintPreviewBarItem18.Caption = "First Page"
        Me.PrintPreviewBarItem18.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        Me.PrintPreviewBarItem18.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem18.Enabled = False
        Me.PrintPreviewBarItem18.Id = 86
        Me.PrintPreviewBarItem18.Name = "PrintPreviewBarItem18"
        SuperToolTip65.FixedTooltipWidth = True
        ToolTipTitleItem65.Text = "First Page (Ctrl+Home)"
        ToolTipItem65.LeftIndent = 6
        ToolTipItem65.Text = "Navigate to the first page of the document."
        SuperToolTip65.Items.Add(ToolTipTitleItem65)
        SuperToolTip65.Items.Add(ToolTipItem65)
        SuperToolTip65.MaxWidth = 210
        Me.PrintPreviewBarItem18.SuperTip = SuperToolTip65
        '
        'PrintPreviewBarItem19
        '
        Me.PrintPreviewBarItem19.Caption = "Previous Page"
        Me.PrintPreviewBarItem19.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowPrevPage
        Me.PrintPreviewBarItem19.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem19.Enabled = False
        Me.PrintPreviewBarItem19.Id = 87
        Me.PrintPreviewBarItem19.Name = "PrintPreviewBarItem19"
        SuperToolTip66.FixedTooltipWidth = True
        ToolTipTitleItem66.Text = "Previous Page (PageUp)"
        ToolTipItem66.LeftIndent = 6
        ToolTipItem66.Text = "Navigate to the previous page of the document."
        SuperToolTip66.Items.Add(ToolTipTitleItem66)
        SuperToolTip66.Items.Add(ToolTipItem66)
        SuperToolTip66.MaxWidth = 210
        Me.PrintPreviewBarItem19.SuperTip = SuperToolTip66
        '
        'PrintPreviewBarItem20
        '
        Me.PrintPreviewBarItem20.Caption = "Next  Page "
        Me.PrintPreviewBarItem20.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowNextPage
        Me.PrintPreviewBarItem20.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem20.Enabled = False
        Me.PrintPreviewBarItem20.Id = 88
        Me.PrintPreviewBarItem20.Name = "PrintPreviewBarItem20"
        SuperToolTip67.FixedTooltipWidth = True
        ToolTipTitleItem67.Text = "Next Page (PageDown)"
        ToolTipItem67.LeftIndent = 6
        ToolTipItem67.Text = "Navigate to the next page of the document."
        SuperToolTip67.Items.Add(ToolTipTitleItem67)
        SuperToolTip67.Items.Add(ToolTipItem67)
        SuperToolTip67.MaxWidth = 210
        Me.PrintPreviewBarItem20.SuperTip = SuperToolTip67
        '
        'PrintPreviewBarItem21
        '
        Me.PrintPreviewBarItem21.Caption = "Last  Page "
        Me.PrintPreviewBarItem21.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowLastPage
        Me.PrintPreviewBarItem21.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem21.Enabled = False
        Me.PrintPreviewBarItem21.Id = 89
        Me.PrintPreviewBarItem21.Name = "PrintPreviewBarItem21"
        SuperToolTip68.FixedTooltipWidth = True
        ToolTipTitleItem68.Text = "Last Page (Ctrl+End)"
        ToolTipItem68.LeftIndent = 6
        ToolTipItem68.Text = "Navigate to the last page of the document."
        SuperToolTip68.Items.Add(ToolTipTitleItem68)
        SuperToolTip68.Items.Add(ToolTipItem68)
        SuperToolTip68.MaxWidth = 210
        Me.PrintPreviewBarItem21.SuperTip = SuperToolTip68
        '
        'PrintPreviewBarItem22
        '
        Me.PrintPreviewBarItem22.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem22.Caption = "Many Pages"
        Me.PrintPreviewBarItem22.Command = DevExpress.XtraPrinting.PrintingSystemCommand.MultiplePages
        Me.PrintPreviewBarItem22.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem22.Enabled = False
        Me.PrintPreviewBarItem22.Id = 90
        Me.PrintPreviewBarItem22.Name = "PrintPreviewBarItem22"
        SuperToolTip69.FixedTooltipWidth = True
        ToolTipTitleItem69.Text = "View Many Pages"
        ToolTipItem69.LeftIndent = 6
        ToolTipItem69.Text = "Choose the page layout to arrange the document pages in preview."
        SuperToolTip69.Items.Add(ToolTipTitleItem69)
        SuperToolTip69.Items.Add(ToolTipItem69)
        SuperToolTip69.MaxWidth = 210
        Me.PrintPreviewBarItem22.SuperTip = SuperToolTip69
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem23.Caption = "Page Color"
        Me.PrintPreviewBarItem23.Command = DevExpress.XtraPrinting.PrintingSystemCommand.FillBackground
        Me.PrintPreviewBarItem23.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem23.Enabled = False
        Me.PrintPreviewBarItem23.Id = 91
        Me.PrintPreviewBarItem23.Name = "PrintPreviewBarItem23"
        SuperToolTip70.FixedTooltipWidth = True
        ToolTipTitleItem70.Text = "Background Color"
        ToolTipItem70.LeftIndent = 6
        ToolTipItem70.Text = "Choose a color for the background of the document pages."
        SuperToolTip70.Items.Add(ToolTipTitleItem70)
        SuperToolTip70.Items.Add(ToolTipItem70)
        SuperToolTip70.MaxWidth = 210
        Me.PrintPreviewBarItem23.SuperTip = SuperToolTip70
        '
        'PrintPreviewBarItem24
        '
        Me.PrintPreviewBarItem24.Caption = "Watermark"
        Me.PrintPreviewBarItem24.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        Me.PrintPreviewBarItem24.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem24.Enabled = False
        Me.PrintPreviewBarItem24.Id = 92
        Me.PrintPreviewBarItem24.Name = "PrintPreviewBarItem24"
        SuperToolTip71.FixedTooltipWidth = True
        ToolTipTitleItem71.Text = "Watermark"
        ToolTipItem71.LeftIndent = 6
        ToolTipItem71.Text = "Insert ghosted text or image behind the content of a page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is often used to indicate that a document is to be treated specially."
        SuperToolTip71.Items.Add(ToolTipTitleItem71)
        SuperToolTip71.Items.Add(ToolTipItem71)
        SuperToolTip71.MaxWidth = 210
        Me.PrintPreviewBarItem24.SuperTip = SuperToolTip71
        '
        'PrintPreviewBarItem25
        '
        Me.PrintPreviewBarItem25.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem25.Caption = "Export To"
        Me.PrintPreviewBarItem25.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile
        Me.PrintPreviewBarItem25.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem25.Enabled = False
        Me.PrintPreviewBarItem25.Id = 93
        Me.PrintPreviewBarItem25.Name = "PrintPreviewBarItem25"
        SuperToolTip72.FixedTooltipWidth = True
        ToolTipTitleItem72.Text = "Export To..."
        ToolTipItem72.LeftIndent = 6
        ToolTipItem72.Text = "Export the current document in one of the available formats, and save it to the f" & _
    "ile on a disk."
        SuperToolTip72.Items.Add(ToolTipTitleItem72)
        SuperToolTip72.Items.Add(ToolTipItem72)
        SuperToolTip72.MaxWidth = 210
        Me.PrintPreviewBarItem25.SuperTip = SuperToolTip72
        '
        'PrintPreviewBarItem26
        '
        Me.PrintPreviewBarItem26.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem26.Caption = "E-Mail As"
        Me.PrintPreviewBarItem26.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendFile
        Me.PrintPreviewBarItem26.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem26.Enabled = False
        Me.PrintPreviewBarItem26.Id = 94
        Me.PrintPreviewBarItem26.Name = "PrintPreviewBarItem26"
        SuperToolTip73.FixedTooltipWidth = True
        ToolTipTitleItem73.Text = "E-Mail As..."
        ToolTipItem73.LeftIndent = 6
        ToolTipItem73.Text = "Export the current document in one of the available formats, and attach it to the" & _
    " e-mail."
        SuperToolTip73.Items.Add(ToolTipTitleItem73)
        SuperToolTip73.Items.Add(ToolTipItem73)
        SuperToolTip73.MaxWidth = 210
        Me.PrintPreviewBarItem26.SuperTip = SuperToolTip73
        '
        'PrintPreviewBarItem27
        '
        Me.PrintPreviewBarItem27.Caption = "Close"
        Me.PrintPreviewBarItem27.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        Me.PrintPreviewBarItem27.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem27.Enabled = False
        Me.PrintPreviewBarItem27.Id = 95
        Me.PrintPreviewBarItem27.Name = "PrintPreviewBarItem27"
        SuperToolTip74.FixedTooltipWidth = True
        ToolTipTitleItem74.Text = "Close Print Preview"
        ToolTipItem74.LeftIndent = 6
        ToolTipItem74.Text = "Close Print Preview of the document."
        SuperToolTip74.Items.Add(ToolTipTitleItem74)
        SuperToolTip74.Items.Add(ToolTipItem74)
        SuperToolTip74.MaxWidth = 210
        Me.PrintPreviewBarItem27.SuperTip = SuperToolTip74
        '
        'PrintPreviewBarItem28
        '
        Me.PrintPreviewBarItem28.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem28.Caption = "Orientation"
        Me.PrintPreviewBarItem28.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageOrientation
        Me.PrintPreviewBarItem28.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem28.Enabled = False
        Me.PrintPreviewBarItem28.Id = 96
        Me.PrintPreviewBarItem28.Name = "PrintPreviewBarItem28"
        SuperToolTip75.FixedTooltipWidth = True
        ToolTipTitleItem75.Text = "Page Orientation"
        ToolTipItem75.LeftIndent = 6
        ToolTipItem75.Text = "Switch the pages between portrait and landscape layouts."
        SuperToolTip75.Items.Add(ToolTipTitleItem75)
        SuperToolTip75.Items.Add(ToolTipItem75)
        SuperToolTip75.MaxWidth = 210
        Me.PrintPreviewBarItem28.SuperTip = SuperToolTip75
        '
        'PrintPreviewBarItem29
        '
        Me.PrintPreviewBarItem29.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem29.Caption = "Size"
        Me.PrintPreviewBarItem29.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PaperSize
        Me.PrintPreviewBarItem29.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem29.Enabled = False
        Me.PrintPreviewBarItem29.Id = 97
        Me.PrintPreviewBarItem29.Name = "PrintPreviewBarItem29"
        SuperToolTip76.FixedTooltipWidth = True
        ToolTipTitleItem76.Text = "Page Size"
        ToolTipItem76.LeftIndent = 6
        ToolTipItem76.Text = "Choose the paper size of the document."
        SuperToolTip76.Items.Add(ToolTipTitleItem76)
        SuperToolTip76.Items.Add(ToolTipItem76)
        SuperToolTip76.MaxWidth = 210
        Me.PrintPreviewBarItem29.SuperTip = SuperToolTip76
        '
        'PrintPreviewBarItem30
        '
        Me.PrintPreviewBarItem30.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem30.Caption = "Margins"
        Me.PrintPreviewBarItem30.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageMargins
        Me.PrintPreviewBarItem30.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem30.Enabled = False
        Me.PrintPreviewBarItem30.Id = 98
        Me.PrintPreviewBarItem30.Name = "PrintPreviewBarItem30"
        SuperToolTip77.FixedTooltipWidth = True
        ToolTipTitleItem77.Text = "Page Margins"
        ToolTipItem77.LeftIndent = 6
        ToolTipItem77.Text = "Select the margin sizes for the entire document." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To apply specific margin sizes to the document, click Custom Margins."
        SuperToolTip77.Items.Add(ToolTipTitleItem77)
        SuperToolTip77.Items.Add(ToolTipItem77)
        SuperToolTip77.MaxWidth = 210
        Me.PrintPreviewBarItem30.SuperTip = SuperToolTip77
        '
        'PrintPreviewBarItem31
        '
        Me.PrintPreviewBarItem31.Caption = "PDF File"
        Me.PrintPreviewBarItem31.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf
        Me.PrintPreviewBarItem31.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem31.Description = "Adobe Portable Document Format"
        Me.PrintPreviewBarItem31.Enabled = False
        Me.PrintPreviewBarItem31.Id = 99
        Me.PrintPreviewBarItem31.Name = "PrintPreviewBarItem31"
        SuperToolTip78.FixedTooltipWidth = True
        ToolTipTitleItem78.Text = "E-Mail As PDF"
        ToolTipItem78.LeftIndent = 6
        ToolTipItem78.Text = "Export the document to PDF and attach it to the e-mail."
        SuperToolTip78.Items.Add(ToolTipTitleItem78)
        SuperToolTip78.Items.Add(ToolTipItem78)
        SuperToolTip78.MaxWidth = 210
        Me.PrintPreviewBarItem31.SuperTip = SuperToolTip78
        '
        'PrintPreviewBarItem32
        '
        Me.PrintPreviewBarItem32.Caption = "Text File"
        Me.PrintPreviewBarItem32.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendTxt
        Me.PrintPreviewBarItem32.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem32.Description = "Plain Text"
        Me.PrintPreviewBarItem32.Enabled = False
        Me.PrintPreviewBarItem32.Id = 100
        Me.PrintPreviewBarItem32.Name = "PrintPreviewBarItem32"
        SuperToolTip79.FixedTooltipWidth = True
        ToolTipTitleItem79.Text = "E-Mail As Text"
        ToolTipItem79.LeftIndent = 6
        ToolTipItem79.Text = "Export the document to Text and attach it to the e-mail."
        SuperToolTip79.Items.Add(ToolTipTitleItem79)
        SuperToolTip79.Items.Add(ToolTipItem79)
        SuperToolTip79.MaxWidth = 210
        Me.PrintPreviewBarItem32.SuperTip = SuperToolTip79
        '
        'PrintPreviewBarItem33
        '
        Me.PrintPreviewBarItem33.Caption = "CSV File"
        Me.PrintPreviewBarItem33.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv
        Me.PrintPreviewBarItem33.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem33.Description = "Comma-Separated Values Text"
        Me.PrintPreviewBarItem33.Enabled = False
        Me.PrintPreviewBarItem33.Id = 101
        Me.PrintPreviewBarItem33.Name = "PrintPreviewBarItem33"
        SuperToolTip80.FixedTooltipWidth = True
        ToolTipTitleItem80.Text = "E-Mail As CSV"
        ToolTipItem80.LeftIndent = 6
        ToolTipItem80.Text = "Export the document to CSV and attach it to the e-mail."
        SuperToolTip80.Items.Add(ToolTipTitleItem80)
        SuperToolTip80.Items.Add(ToolTipItem80)
        SuperToolTip80.MaxWidth = 210
        Me.PrintPreviewBarItem33.SuperTip = SuperToolTip80
        '
        'PrintPreviewBarItem34
        '
        Me.PrintPreviewBarItem34.Caption = "MHT File"
        Me.PrintPreviewBarItem34.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMht
        Me.PrintPreviewBarItem34.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem34.Description = "Single File Web Page"
        Me.PrintPreviewBarItem34.Enabled = False
        Me.PrintPreviewBarItem34.Id = 102
        Me.PrintPreviewBarItem34.Name = "PrintPreviewBarItem34"
        SuperToolTip81.FixedTooltipWidth = True
        ToolTipTitleItem81.Text = "E-Mail As MHT"
        ToolTipItem81.LeftIndent = 6
        ToolTipItem81.Text = "Export the document to MHT and attach it to the e-mail."
        SuperToolTip81.Items.Add(ToolTipTitleItem81)
        SuperToolTip81.Items.Add(ToolTipItem81)
        SuperToolTip81.MaxWidth = 210
        Me.PrintPreviewBarItem34.SuperTip = SuperToolTip81
        '
        'PrintPreviewBarItem35
        '
        Me.PrintPreviewBarItem35.Caption = "XLS File"
        Me.PrintPreviewBarItem35.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXls
        Me.PrintPreviewBarItem35.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem35.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.PrintPreviewBarItem35.Enabled = False
        Me.PrintPreviewBarItem35.Id = 103
        Me.PrintPreviewBarItem35.Name = "PrintPreviewBarItem35"
        SuperToolTip82.FixedTooltipWidth = True
        ToolTipTitleItem82.Text = "E-Mail As XLS"
        ToolTipItem82.LeftIndent = 6
        ToolTipItem82.Text = "Export the document to XLS and attach it to the e-mail."
        SuperToolTip82.Items.Add(ToolTipTitleItem82)
        SuperToolTip82.Items.Add(ToolTipItem82)
        SuperToolTip82.MaxWidth = 210
        Me.PrintPreviewBarItem35.SuperTip = SuperToolTip82
        '
        'PrintPreviewBarItem36
        '
        Me.PrintPreviewBarItem36.Caption = "XLSX File"
        Me.PrintPreviewBarItem36.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXlsx
        Me.PrintPreviewBarItem36.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem36.Description = "Microsoft Excel 2007 Workbook"
        Me.PrintPreviewBarItem36.Enabled = False
        Me.PrintPreviewBarItem36.Id = 104
        Me.PrintPreviewBarItem36.Name = "PrintPreviewBarItem36"
        SuperToolTip83.FixedTooltipWidth = True
        ToolTipTitleItem83.Text = "E-Mail As XLSX"
        ToolTipItem83.LeftIndent = 6
        ToolTipItem83.Text = "Export the document to XLSX and attach it to the e-mail."
        SuperToolTip83.Items.Add(ToolTipTitleItem83)
        SuperToolTip83.Items.Add(ToolTipItem83)
        SuperToolTip83.MaxWidth = 210
        Me.PrintPreviewBarItem36.SuperTip = SuperToolTip83
        '
        'PrintPreviewBarItem37
        '
        Me.PrintPreviewBarItem37.Caption = "RTF File"
        Me.PrintPreviewBarItem37.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendRtf
        Me.PrintPreviewBarItem37.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem37.Description = "Rich Text Format"
        Me.PrintPreviewBarItem37.Enabled = False
        Me.PrintPreviewBarItem37.Id = 105
        Me.PrintPreviewBarItem37.Name = "PrintPreviewBarItem37"
        SuperToolTip84.FixedTooltipWidth = True
        ToolTipTitleItem84.Text = "E-Mail As RTF"
        ToolTipItem84.LeftIndent = 6
        ToolTipItem84.Text = "Export the document to RTF and attach it to the e-mail."
        SuperToolTip84.Items.Add(ToolTipTitleItem84)
        SuperToolTip84.Items.Add(ToolTipItem84)
        SuperToolTip84.MaxWidth = 210
        Me.PrintPreviewBarItem37.SuperTip = SuperToolTip84
        '
        'PrintPreviewBarItem38
        '
        Me.PrintPreviewBarItem38.Caption = "Image File"
        Me.PrintPreviewBarItem38.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendGraphic
        Me.PrintPreviewBarItem38.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem38.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem38.Enabled = False
        Me.PrintPreviewBarItem38.Id = 106
        Me.PrintPreviewBarItem38.Name = "PrintPreviewBarItem38"
        SuperToolTip85.FixedTooltipWidth = True
        ToolTipTitleItem85.Text = "E-Mail As Image"
        ToolTipItem85.LeftIndent = 6
        ToolTipItem85.Text = "Export the document to Image and attach it to the e-mail."
        SuperToolTip85.Items.Add(ToolTipTitleItem85)
        SuperToolTip85.Items.Add(ToolTipItem85)
        SuperToolTip85.MaxWidth = 210
        Me.PrintPreviewBarItem38.SuperTip = SuperToolTip85
        '
        'PrintPreviewBarItem39
        '
        Me.PrintPreviewBarItem39.Caption = "PDF File"
        Me.PrintPreviewBarItem39.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        Me.PrintPreviewBarItem39.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem39.Description = "Adobe Portable Document Format"
        Me.PrintPreviewBarItem39.Enabled = False
        Me.PrintPreviewBarItem39.Id = 107
        Me.PrintPreviewBarItem39.Name = "PrintPreviewBarItem39"
        SuperToolTip86.FixedTooltipWidth = True
        ToolTipTitleItem86.Text = "Export to PDF"
        ToolTipItem86.LeftIndent = 6
        ToolTipItem86.Text = "Export the document to PDF and save it to the file on a disk."
        SuperToolTip86.Items.Add(ToolTipTitleItem86)
        SuperToolTip86.Items.Add(ToolTipItem86)
        SuperToolTip86.MaxWidth = 210
        Me.PrintPreviewBarItem39.SuperTip = SuperToolTip86
        '
        'PrintPreviewBarItem40
        '
        Me.PrintPreviewBarItem40.Caption = "HTML File"
        Me.PrintPreviewBarItem40.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportHtm
        Me.PrintPreviewBarItem40.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem40.Description = "Web Page"
        Me.PrintPreviewBarItem40.Enabled = False
        Me.PrintPreviewBarItem40.Id = 108
        Me.PrintPreviewBarItem40.Name = "PrintPreviewBarItem40"
        SuperToolTip87.FixedTooltipWidth = True
        ToolTipTitleItem87.Text = "Export to HTML"
        ToolTipItem87.LeftIndent = 6
        ToolTipItem87.Text = "Export the document to HTML and save it to the file on a disk."
        SuperToolTip87.Items.Add(ToolTipTitleItem87)
        SuperToolTip87.Items.Add(ToolTipItem87)
        SuperToolTip87.MaxWidth = 210
        Me.PrintPreviewBarItem40.SuperTip = SuperToolTip87
        '
        'PrintPreviewBarItem41
        '
        Me.PrintPreviewBarItem41.Caption = "Text File"
        Me.PrintPreviewBarItem41.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportTxt
        Me.PrintPreviewBarItem41.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem41.Description = "Plain Text"
        Me.PrintPreviewBarItem41.Enabled = False
        Me.PrintPreviewBarItem41.Id = 109
        Me.PrintPreviewBarItem41.Name = "PrintPreviewBarItem41"
        SuperToolTip88.FixedTooltipWidth = True
        ToolTipTitleItem88.Text = "Export to Text"
        ToolTipItem88.LeftIndent = 6
        ToolTipItem88.Text = "Export the document to Text and save it to the file on a disk."
        SuperToolTip88.Items.Add(ToolTipTitleItem88)
        SuperToolTip88.Items.Add(ToolTipItem88)
        SuperToolTip88.MaxWidth = 210
        Me.PrintPreviewBarItem41.SuperTip = SuperToolTip88
        '
        'PrintPreviewBarItem42
        '
        Me.PrintPreviewBarItem42.Caption = "CSV File"
        Me.PrintPreviewBarItem42.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportCsv
        Me.PrintPreviewBarItem42.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem42.Description = "Comma-Separated Values Text"
        Me.PrintPreviewBarItem42.Enabled = False
        Me.PrintPreviewBarItem42.Id = 110
        Me.PrintPreviewBarItem42.Name = "PrintPreviewBarItem42"
        SuperToolTip89.FixedTooltipWidth = True
        ToolTipTitleItem89.Text = "Export to CSV"
        ToolTipItem89.LeftIndent = 6
        ToolTipItem89.Text = "Export the document to CSV and save it to the file on a disk."
        SuperToolTip89.Items.Add(ToolTipTitleItem89)
        SuperToolTip89.Items.Add(ToolTipItem89)
        SuperToolTip89.MaxWidth = 210
        Me.PrintPreviewBarItem42.SuperTip = SuperToolTip89
        '
        'PrintPreviewBarItem43
        '
        Me.PrintPreviewBarItem43.Caption = "MHT File"
        Me.PrintPreviewBarItem43.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportMht
        Me.PrintPreviewBarItem43.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem43.Description = "Single File Web Page"
        Me.PrintPreviewBarItem43.Enabled = False
        Me.PrintPreviewBarItem43.Id = 111
        Me.PrintPreviewBarItem43.Name = "PrintPreviewBarItem43"
        SuperToolTip90.FixedTooltipWidth = True
        ToolTipTitleItem90.Text = "Export to MHT"
        ToolTipItem90.LeftIndent = 6
        ToolTipItem90.Text = "Export the document to MHT and save it to the file on a disk."
        SuperToolTip90.Items.Add(ToolTipTitleItem90)
        SuperToolTip90.Items.Add(ToolTipItem90)
        SuperToolTip90.MaxWidth = 210
        Me.PrintPreviewBarItem43.SuperTip = SuperToolTip90
        '
        'PrintPreviewBarItem44
        '
        Me.PrintPreviewBarItem44.Caption = "XLS File"
        Me.PrintPreviewBarItem44.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls
        Me.PrintPreviewBarItem44.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem44.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.PrintPreviewBarItem44.Enabled = False
        Me.PrintPreviewBarItem44.Id = 112
        Me.PrintPreviewBarItem44.Name = "PrintPreviewBarItem44"
        SuperToolTip91.FixedTooltipWidth = True
        ToolTipTitleItem91.Text = "Export to XLS"
        ToolTipItem91.LeftIndent = 6
        ToolTipItem91.Text = "Export the document to XLS and save it to the file on a disk."
        SuperToolTip91.Items.Add(ToolTipTitleItem91)
        SuperToolTip91.Items.Add(ToolTipItem91)
        SuperToolTip91.MaxWidth = 210
        Me.PrintPreviewBarItem44.SuperTip = SuperToolTip91
        '
        'PrintPreviewBarItem45
        '
        Me.PrintPreviewBarItem45.Caption = "XLSX File"
        Me.PrintPreviewBarItem45.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx
        Me.PrintPreviewBarItem45.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem45.Description = "Microsoft Excel 2007 Workbook"
        Me.PrintPreviewBarItem45.Enabled = False
        Me.PrintPreviewBarItem45.Id = 113
        Me.PrintPreviewBarItem45.Name = "PrintPreviewBarItem45"
        SuperToolTip92.FixedTooltipWidth = True
        ToolTipTitleItem92.Text = "Export to XLSX"
        ToolTipItem92.LeftIndent = 6
        ToolTipItem92.Text = "Export the document to XLSX and save it to the file on a disk."
        SuperToolTip92.Items.Add(ToolTipTitleItem92)
        SuperToolTip92.Items.Add(ToolTipItem92)
        SuperToolTip92.MaxWidth = 210
        Me.PrintPreviewBarItem45.SuperTip = SuperToolTip92
        '
        'PrintPreviewBarItem46
        '
        Me.PrintPreviewBarItem46.Caption = "RTF File"
        Me.PrintPreviewBarItem46.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportRtf
        Me.PrintPreviewBarItem46.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem46.Description = "Rich Text Format"
        Me.PrintPreviewBarItem46.Enabled = False
        Me.PrintPreviewBarItem46.Id = 114
        Me.PrintPreviewBarItem46.Name = "PrintPreviewBarItem46"
        SuperToolTip93.FixedTooltipWidth = True
        ToolTipTitleItem93.Text = "Export to RTF"
        ToolTipItem93.LeftIndent = 6
        ToolTipItem93.Text = "Export the document to RTF and save it to the file on a disk."
        SuperToolTip93.Items.Add(ToolTipTitleItem93)
        SuperToolTip93.Items.Add(ToolTipItem93)
        SuperToolTip93.MaxWidth = 210
        Me.PrintPreviewBarItem46.SuperTip = SuperToolTip93
        '
        'PrintPreviewBarItem47
        '
        Me.PrintPreviewBarItem47.Caption = "Image File"
        Me.PrintPreviewBarItem47.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportGraphic
        Me.PrintPreviewBarItem47.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem47.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem47.Enabled = False
        Me.PrintPreviewBarItem47.Id = 115
        Me.PrintPreviewBarItem47.Name = "PrintPreviewBarItem47"
        SuperToolTip94.FixedTooltipWidth = True
        ToolTipTitleItem94.Text = "Export to Image"
        ToolTipItem94.LeftIndent = 6
        ToolTipItem94.Text = "Export the document to Image and save it to the file on a disk."
        SuperToolTip94.Items.Add(ToolTipTitleItem94)
        SuperToolTip94.Items.Add(ToolTipItem94)
        SuperToolTip94.MaxWidth = 210
        Me.PrintPreviewBarItem47.SuperTip = SuperToolTip94
        '
        'PrintPreviewBarItem48
        '
        Me.PrintPreviewBarItem48.Caption = "Open"
        Me.PrintPreviewBarItem48.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Open
        Me.PrintPreviewBarItem48.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem48.Enabled = False
        Me.PrintPreviewBarItem48.Id = 116
        Me.PrintPreviewBarItem48.Name = "PrintPreviewBarItem48"
        SuperToolTip95.FixedTooltipWidth = True
        ToolTipTitleItem95.Text = "Open (Ctrl + O)"
        ToolTipItem95.LeftIndent = 6
        ToolTipItem95.Text = "Open a document."
        SuperToolTip95.Items.Add(ToolTipTitleItem95)
        SuperToolTip95.Items.Add(ToolTipItem95)
        SuperToolTip95.MaxWidth = 210
        Me.PrintPreviewBarItem48.SuperTip = SuperToolTip95
        '
        'PrintPreviewBarItem49
        '
        Me.PrintPreviewBarItem49.Caption = "Save"
        Me.PrintPreviewBarItem49.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Save
        Me.PrintPreviewBarItem49.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem49.Enabled = False
        Me.PrintPreviewBarItem49.Id = 117
        Me.PrintPreviewBarItem49.Name = "PrintPreviewBarItem49"
        SuperToolTip96.FixedTooltipWidth = True
        ToolTipTitleItem96.Text = "Save (Ctrl + S)"
        ToolTipItem96.LeftIndent = 6
        ToolTipItem96.Text = "Save the document."
        SuperToolTip96.Items.Add(ToolTipTitleItem96)
        SuperToolTip96.Items.Add(ToolTipItem96)
        SuperToolTip96.MaxWidth = 210
        Me.PrintPreviewBarItem49.SuperTip = SuperToolTip96
        '
        'PrintPreviewStaticItem1
        '
        Me.PrintPreviewStaticItem1.Caption = "Nothing"
        Me.PrintPreviewStaticItem1.Id = 118
        Me.PrintPreviewStaticItem1.LeftIndent = 1
        Me.PrintPreviewStaticItem1.Name = "PrintPreviewStaticItem1"
        Me.PrintPreviewStaticItem1.RightIndent = 1
        Me.PrintPreviewStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem1.Type = "PageOfPages"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Id = 119
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'ProgressBarEditItem1
        '
        Me.ProgressBarEditItem1.ContextSpecifier = Me.XrDesignRibbonController1
        Me.ProgressBarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.ProgressBarEditItem1.EditHeight = 12
        Me.ProgressBarEditItem1.EditWidth = 150
        Me.ProgressBarEditItem1.Id = 120
        Me.ProgressBarEditItem1.Name = "ProgressBarEditItem1"
        Me.ProgressBarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'PrintPreviewBarItem50
        '
        Me.PrintPreviewBarItem50.Caption = "Stop"
        Me.PrintPreviewBarItem50.Command = DevExpress.XtraPrinting.PrintingSystemCommand.StopPageBuilding
        Me.PrintPreviewBarItem50.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem50.Enabled = False
        Me.PrintPreviewBarItem50.Hint = "Stop"
        Me.PrintPreviewBarItem50.Id = 121
        Me.PrintPreviewBarItem50.Name = "PrintPreviewBarItem50"
        Me.PrintPreviewBarItem50.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarButtonItem1.Enabled = False
        Me.BarButtonItem1.Id = 122
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'PrintPreviewStaticItem2
        '
        Me.PrintPreviewStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PrintPreviewStaticItem2.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.PrintPreviewStaticItem2.Caption = "100%"
        Me.PrintPreviewStaticItem2.Id = 123
        Me.PrintPreviewStaticItem2.Name = "PrintPreviewStaticItem2"
        Me.PrintPreviewStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem2.Type = "ZoomFactorText"
        '
        'ZoomTrackBarEditItem1
        '
        Me.ZoomTrackBarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ZoomTrackBarEditItem1.ContextSpecifier = Me.XrDesignRibbonController1
        Me.ZoomTrackBarEditItem1.Edit = Me.RepositoryItemZoomTrackBar1
        Me.ZoomTrackBarEditItem1.EditWidth = 140
        Me.ZoomTrackBarEditItem1.Id = 124
        Me.ZoomTrackBarEditItem1.Name = "ZoomTrackBarEditItem1"
        Me.ZoomTrackBarEditItem1.Range = New Integer() {10, 500}
        '
        'RepositoryItemZoomTrackBar1
        '
        Me.RepositoryItemZoomTrackBar1.Alignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemZoomTrackBar1.AllowFocused = False
        Me.RepositoryItemZoomTrackBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemZoomTrackBar1.Maximum = 180
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        Me.RepositoryItemZoomTrackBar1.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.ArrowDownRight
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Watermark"
        Me.BarButtonItem2.Id = 129
        Me.BarButtonItem2.ImageOptions.Image = CType(resources.GetObject("BarButtonItem2.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItem2.ImageOptions.LargeImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 130
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Clear"
        Me.BarButtonItem4.Id = 133
        Me.BarButtonItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        Me.BarButtonItem4.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Arrage"
        Me.BarSubItem1.Id = 134
        Me.BarSubItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarSubItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.CommandBarItem22), New DevExpress.XtraBars.LinkPersistInfo(Me.CommandBarItem23), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2, True)})
        Me.BarSubItem1.Name = "BarSubItem1"
        Me.BarSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.XrDesignRibbonPageGroup2, Me.XrDesignRibbonPageGroup3, Me.RibbonPageGroup2, Me.XrDesignRibbonPageGroup4, Me.XrDesignRibbonPageGroup5, Me.XrDesignRibbonPageGroup6, Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Designer"
        '
        'XrDesignRibbonPageGroup2
        '
        Me.XrDesignRibbonPageGroup2.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem41)
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem39)
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem40)
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem4)
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem42, True)
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem43)
        Me.XrDesignRibbonPageGroup2.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Edit
        Me.XrDesignRibbonPageGroup2.Name = "XrDesignRibbonPageGroup2"
        Me.XrDesignRibbonPageGroup2.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup2.Text = "Edit"
        '
        'XrDesignRibbonPageGroup3
        '
        Me.XrDesignRibbonPageGroup3.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup3.ItemLinks.Add(Me.BarEditItem1, False, "", "", True)
        Me.XrDesignRibbonPageGroup3.ItemLinks.Add(Me.XrDesignBarButtonGroup2)
        Me.XrDesignRibbonPageGroup3.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Font
        Me.XrDesignRibbonPageGroup3.Name = "XrDesignRibbonPageGroup3"
        Me.XrDesignRibbonPageGroup3.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup3.Text = "Font"
        '
        'XrDesignRibbonPageGroup4
        '
        Me.XrDesignRibbonPageGroup4.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup4.ItemLinks.Add(Me.XrDesignBarButtonGroup4)
        Me.XrDesignRibbonPageGroup4.ItemLinks.Add(Me.XrDesignBarButtonGroup5)
        Me.XrDesignRibbonPageGroup4.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Alignment
        Me.XrDesignRibbonPageGroup4.Name = "XrDesignRibbonPageGroup4"
        Me.XrDesignRibbonPageGroup4.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup4.Text = "Alignment"
        '
        'XrDesignRibbonPageGroup5
        '
        Me.XrDesignRibbonPageGroup5.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup5.ItemLinks.Add(Me.BarSubItem1)
        Me.XrDesignRibbonPageGroup5.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.SizeAndLayout
        Me.XrDesignRibbonPageGroup5.Name = "XrDesignRibbonPageGroup5"
        Me.XrDesignRibbonPageGroup5.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup5.Text = "Layout"
        '
        'XrDesignRibbonPageGroup6
        '
        Me.XrDesignRibbonPageGroup6.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup6.ItemLinks.Add(Me.CommandBarItem46)
        Me.XrDesignRibbonPageGroup6.ItemLinks.Add(Me.CommandBarItem44)
        Me.XrDesignRibbonPageGroup6.ItemLinks.Add(Me.CommandBarItem45)
        Me.XrDesignRibbonPageGroup6.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Zoom
        Me.XrDesignRibbonPageGroup6.Name = "XrDesignRibbonPageGroup6"
        Me.XrDesignRibbonPageGroup6.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup6.Text = "Zoom"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.CommandColorBarItem2)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.CommandColorBarItem1)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Color"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.AllowTextClipping = False
        Me.RibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem27)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem28)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem29)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem30)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Align"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.XrDesignRibbonPageGroup8, Me.XrDesignRibbonPageGroup7})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Developer"
        '
        'XrDesignRibbonPageGroup8
        '
        Me.XrDesignRibbonPageGroup8.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup8.ItemLinks.Add(Me.ScriptsCommandBarItem1)
        Me.XrDesignRibbonPageGroup8.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Scripts
        Me.XrDesignRibbonPageGroup8.Name = "XrDesignRibbonPageGroup8"
        Me.XrDesignRibbonPageGroup8.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup8.Text = "Scripts"
        '
        'XrDesignRibbonPageGroup7
        '
        Me.XrDesignRibbonPageGroup7.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup7.ItemLinks.Add(Me.BarDockPanelsListItem1)
        Me.XrDesignRibbonPageGroup7.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.View
        Me.XrDesignRibbonPageGroup7.Name = "XrDesignRibbonPageGroup7"
        Me.XrDesignRibbonPageGroup7.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup7.Text = "View"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.ContextSpecifier = Me.XrDesignRibbonController1
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PrintPreviewRibbonPageGroup1, Me.PrintPreviewRibbonPageGroup2, Me.PrintPreviewRibbonPageGroup3, Me.PrintPreviewRibbonPageGroup4, Me.PrintPreviewRibbonPageGroup5, Me.PrintPreviewRibbonPageGroup6, Me.PrintPreviewRibbonPageGroup7, Me.PrintPreviewRibbonPageGroup8})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Preview"
        '
        'PrintPreviewRibbonPageGroup1
        '
        Me.PrintPreviewRibbonPageGroup1.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup1.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup1.ItemLinks.Add(Me.PrintPreviewBarItem48)
        Me.PrintPreviewRibbonPageGroup1.ItemLinks.Add(Me.PrintPreviewBarItem49)
        Me.PrintPreviewRibbonPageGroup1.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Document
        Me.PrintPreviewRibbonPageGroup1.Name = "PrintPreviewRibbonPageGroup1"
        Me.PrintPreviewRibbonPageGroup1.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup1.Text = "Document"
        '
        'PrintPreviewRibbonPageGroup2
        '
        Me.PrintPreviewRibbonPageGroup2.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup2.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem7)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem8)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem6)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem3)
        Me.PrintPreviewRibbonPageGroup2.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Print
        Me.PrintPreviewRibbonPageGroup2.Name = "PrintPreviewRibbonPageGroup2"
        Me.PrintPreviewRibbonPageGroup2.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup2.Text = "Print"
        '
        'PrintPreviewRibbonPageGroup3
        '
        Me.PrintPreviewRibbonPageGroup3.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup3.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem10)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem11)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem30)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem28)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem29)
        Me.PrintPreviewRibbonPageGroup3.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.PageSetup
        Me.PrintPreviewRibbonPageGroup3.Name = "PrintPreviewRibbonPageGroup3"
        SuperToolTip97.FixedTooltipWidth = True
        ToolTipTitleItem97.Text = "Page Setup"
        ToolTipItem97.LeftIndent = 6
        ToolTipItem97.Text = "Show the Page Setup dialog."
        SuperToolTip97.Items.Add(ToolTipTitleItem97)
        SuperToolTip97.Items.Add(ToolTipItem97)
        SuperToolTip97.MaxWidth = 210
        Me.PrintPreviewRibbonPageGroup3.SuperTip = SuperToolTip97
        Me.PrintPreviewRibbonPageGroup3.Text = "Page Setup"
        '
        'PrintPreviewRibbonPageGroup4
        '
        Me.PrintPreviewRibbonPageGroup4.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup4.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem4)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem5)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem2)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem1)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem18, True)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem19)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem20)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem21)
        Me.PrintPreviewRibbonPageGroup4.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Navigation
        Me.PrintPreviewRibbonPageGroup4.Name = "PrintPreviewRibbonPageGroup4"
        Me.PrintPreviewRibbonPageGroup4.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup4.Text = "Navigation"
        '
        'PrintPreviewRibbonPageGroup5
        '
        Me.PrintPreviewRibbonPageGroup5.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup5.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem12)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem13)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem14)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem22)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem15)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem17)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem16)
        Me.PrintPreviewRibbonPageGroup5.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Zoom
        Me.PrintPreviewRibbonPageGroup5.Name = "PrintPreviewRibbonPageGroup5"
        Me.PrintPreviewRibbonPageGroup5.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup5.Text = "Zoom"
        '
        'PrintPreviewRibbonPageGroup6
        '
        Me.PrintPreviewRibbonPageGroup6.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup6.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup6.ItemLinks.Add(Me.PrintPreviewBarItem23)
        Me.PrintPreviewRibbonPageGroup6.ItemLinks.Add(Me.PrintPreviewBarItem24)
        Me.PrintPreviewRibbonPageGroup6.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Background
        Me.PrintPreviewRibbonPageGroup6.Name = "PrintPreviewRibbonPageGroup6"
        Me.PrintPreviewRibbonPageGroup6.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup6.Text = "Page Background"
        '
        'PrintPreviewRibbonPageGroup7
        '
        Me.PrintPreviewRibbonPageGroup7.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup7.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup7.ItemLinks.Add(Me.PrintPreviewBarItem25)
        Me.PrintPreviewRibbonPageGroup7.ItemLinks.Add(Me.PrintPreviewBarItem26)
        Me.PrintPreviewRibbonPageGroup7.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Export
        Me.PrintPreviewRibbonPageGroup7.Name = "PrintPreviewRibbonPageGroup7"
        Me.PrintPreviewRibbonPageGroup7.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup7.Text = "Export"
        '
        'PrintPreviewRibbonPageGroup8
        '
        Me.PrintPreviewRibbonPageGroup8.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup8.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup8.ItemLinks.Add(Me.PrintPreviewBarItem27)
        Me.PrintPreviewRibbonPageGroup8.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Close
        Me.PrintPreviewRibbonPageGroup8.Name = "PrintPreviewRibbonPageGroup8"
        Me.PrintPreviewRibbonPageGroup8.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup8.Text = "Close"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.XrDesignRibbonPageGroup9})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "HTML View"
        Me.RibbonPage3.Visible = False
        '
        'XrDesignRibbonPageGroup9
        '
        Me.XrDesignRibbonPageGroup9.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup9.ItemLinks.Add(Me.CommandBarItem47)
        Me.XrDesignRibbonPageGroup9.ItemLinks.Add(Me.CommandBarItem48)
        Me.XrDesignRibbonPageGroup9.ItemLinks.Add(Me.CommandBarItem49, True)
        Me.XrDesignRibbonPageGroup9.ItemLinks.Add(Me.CommandBarItem50)
        Me.XrDesignRibbonPageGroup9.ItemLinks.Add(Me.CommandBarItem51, True)
        Me.XrDesignRibbonPageGroup9.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.HtmlNavigation
        Me.XrDesignRibbonPageGroup9.Name = "XrDesignRibbonPageGroup9"
        Me.XrDesignRibbonPageGroup9.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup9.Text = "Navigation"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewStaticItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem1, True)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ProgressBarEditItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewBarItem50)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewStaticItem2)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ZoomTrackBarEditItem1)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 505)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(957, 23)
        '
        'XrDesignDockManager1
        '
        Me.XrDesignDockManager1.Form = Me
        Me.XrDesignDockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.ErrorListDockPanel1})
        Me.XrDesignDockManager1.ImageStream = CType(resources.GetObject("XrDesignDockManager1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.XrDesignDockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1, Me.panelContainer2})
        Me.XrDesignDockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        '
        'ErrorListDockPanel1
        '
        Me.ErrorListDockPanel1.Controls.Add(Me.ErrorListDockPanel1_Container)
        Me.ErrorListDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.ErrorListDockPanel1.ID = New System.Guid("5a9a01fd-6e95-4e81-a8c4-ac63153d7488")
        Me.ErrorListDockPanel1.Location = New System.Drawing.Point(4, 39)
        Me.ErrorListDockPanel1.Name = "ErrorListDockPanel1"
        Me.ErrorListDockPanel1.OriginalSize = New System.Drawing.Size(584, 130)
        Me.ErrorListDockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.ErrorListDockPanel1.SavedIndex = 2
        Me.ErrorListDockPanel1.Size = New System.Drawing.Size(584, 129)
        Me.ErrorListDockPanel1.Text = "Scripts Errors"
        Me.ErrorListDockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        '
        'ErrorListDockPanel1_Container
        '
        Me.ErrorListDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.ErrorListDockPanel1_Container.Name = "ErrorListDockPanel1_Container"
        Me.ErrorListDockPanel1_Container.Size = New System.Drawing.Size(584, 129)
        Me.ErrorListDockPanel1_Container.TabIndex = 0
        '
        'panelContainer1
        '
        Me.panelContainer1.ActiveChild = Me.PropertyGridDockPanel1
        Me.panelContainer1.Controls.Add(Me.PropertyGridDockPanel1)
        Me.panelContainer1.Controls.Add(Me.GroupAndSortDockPanel1)
        Me.panelContainer1.Controls.Add(Me.FieldListDockPanel1)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.panelContainer1.ID = New System.Guid("ae4eff1e-b850-4d20-9749-dc91c48fe4bf")
        Me.panelContainer1.Location = New System.Drawing.Point(707, 147)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.OriginalSize = New System.Drawing.Size(250, 200)
        Me.panelContainer1.Size = New System.Drawing.Size(250, 358)
        Me.panelContainer1.Tabbed = True
        Me.panelContainer1.Text = "panelContainer1"
        '
        'PropertyGridDockPanel1
        '
        Me.PropertyGridDockPanel1.Controls.Add(Me.PropertyGridDockPanel1_Container)
        Me.PropertyGridDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.PropertyGridDockPanel1.ID = New System.Guid("b38d12c3-cd06-4dec-b93d-63a0088e495a")
        Me.PropertyGridDockPanel1.Location = New System.Drawing.Point(5, 38)
        Me.PropertyGridDockPanel1.Name = "PropertyGridDockPanel1"
        Me.PropertyGridDockPanel1.OriginalSize = New System.Drawing.Size(241, 340)
        Me.PropertyGridDockPanel1.Size = New System.Drawing.Size(241, 288)
        Me.PropertyGridDockPanel1.Text = "Property Grid"
        '
        'PropertyGridDockPanel1_Container
        '
        Me.PropertyGridDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.PropertyGridDockPanel1_Container.Name = "PropertyGridDockPanel1_Container"
        Me.PropertyGridDockPanel1_Container.Size = New System.Drawing.Size(241, 288)
        Me.PropertyGridDockPanel1_Container.TabIndex = 0
        '
        'GroupAndSortDockPanel1
        '
        Me.GroupAndSortDockPanel1.Controls.Add(Me.GroupAndSortDockPanel1_Container)
        Me.GroupAndSortDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.GroupAndSortDockPanel1.FloatVertical = True
        Me.GroupAndSortDockPanel1.ID = New System.Guid("4bab159e-c495-4d67-87dc-f4e895da443e")
        Me.GroupAndSortDockPanel1.Location = New System.Drawing.Point(5, 38)
        Me.GroupAndSortDockPanel1.Name = "GroupAndSortDockPanel1"
        Me.GroupAndSortDockPanel1.OriginalSize = New System.Drawing.Size(241, 340)
        Me.GroupAndSortDockPanel1.Size = New System.Drawing.Size(241, 288)
        Me.GroupAndSortDockPanel1.Text = "Group and Sort"
        '
        'GroupAndSortDockPanel1_Container
        '
        Me.GroupAndSortDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.GroupAndSortDockPanel1_Container.Name = "GroupAndSortDockPanel1_Container"
        Me.GroupAndSortDockPanel1_Container.Size = New System.Drawing.Size(241, 288)
        Me.GroupAndSortDockPanel1_Container.TabIndex = 0
        '
        'FieldListDockPanel1
        '
        Me.FieldListDockPanel1.Controls.Add(Me.FieldListDockPanel1_Container)
        Me.FieldListDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.FieldListDockPanel1.ID = New System.Guid("faf69838-a93f-4114-83e8-d0d09cc5ce95")
        Me.FieldListDockPanel1.Location = New System.Drawing.Point(5, 38)
        Me.FieldListDockPanel1.Name = "FieldListDockPanel1"
        Me.FieldListDockPanel1.OriginalSize = New System.Drawing.Size(241, 340)
        Me.FieldListDockPanel1.Size = New System.Drawing.Size(241, 288)
        Me.FieldListDockPanel1.Text = "Field List"
        '
        'FieldListDockPanel1_Container
        '
        Me.FieldListDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.FieldListDockPanel1_Container.Name = "FieldListDockPanel1_Container"
        Me.FieldListDockPanel1_Container.Size = New System.Drawing.Size(241, 288)
        Me.FieldListDockPanel1_Container.TabIndex = 0
        '
        'panelContainer2
        '
        Me.panelContainer2.Controls.Add(Me.ToolBoxDockPanel1)
        Me.panelContainer2.Controls.Add(Me.ReportExplorerDockPanel1)
        Me.panelContainer2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.panelContainer2.ID = New System.Guid("380436af-d9d5-464a-9d82-b2199172db84")
        Me.panelContainer2.Location = New System.Drawing.Point(0, 147)
        Me.panelContainer2.Name = "panelContainer2"
        Me.panelContainer2.OriginalSize = New System.Drawing.Size(165, 200)
        Me.panelContainer2.Size = New System.Drawing.Size(165, 358)
        Me.panelContainer2.Text = "panelContainer2"
        '
        'ToolBoxDockPanel1
        '
        Me.ToolBoxDockPanel1.Controls.Add(Me.ToolBoxDockPanel1_Container)
        Me.ToolBoxDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.ToolBoxDockPanel1.FloatVertical = True
        Me.ToolBoxDockPanel1.ID = New System.Guid("161a5a1a-d9b9-4f06-9ac4-d0c3e507c54f")
        Me.ToolBoxDockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.ToolBoxDockPanel1.Name = "ToolBoxDockPanel1"
        Me.ToolBoxDockPanel1.OriginalSize = New System.Drawing.Size(165, 205)
        Me.ToolBoxDockPanel1.Size = New System.Drawing.Size(165, 179)
        Me.ToolBoxDockPanel1.Text = "Toolbox"
        '
        'ToolBoxDockPanel1_Container
        '
        Me.ToolBoxDockPanel1_Container.Location = New System.Drawing.Point(4, 38)
        Me.ToolBoxDockPanel1_Container.Name = "ToolBoxDockPanel1_Container"
        Me.ToolBoxDockPanel1_Container.Size = New System.Drawing.Size(156, 136)
        Me.ToolBoxDockPanel1_Container.TabIndex = 0
        '
        'ReportExplorerDockPanel1
        '
        Me.ReportExplorerDockPanel1.Controls.Add(Me.ReportExplorerDockPanel1_Container)
        Me.ReportExplorerDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.ReportExplorerDockPanel1.ID = New System.Guid("fb3ec6cc-3b9b-4b9c-91cf-cff78c1edbf1")
        Me.ReportExplorerDockPanel1.Location = New System.Drawing.Point(0, 179)
        Me.ReportExplorerDockPanel1.Name = "ReportExplorerDockPanel1"
        Me.ReportExplorerDockPanel1.OriginalSize = New System.Drawing.Size(165, 205)
        Me.ReportExplorerDockPanel1.Size = New System.Drawing.Size(165, 179)
        Me.ReportExplorerDockPanel1.Text = "Report Explorer"
        '
        'ReportExplorerDockPanel1_Container
        '
        Me.ReportExplorerDockPanel1_Container.Location = New System.Drawing.Point(4, 38)
        Me.ReportExplorerDockPanel1_Container.Name = "ReportExplorerDockPanel1_Container"
        Me.ReportExplorerDockPanel1_Container.Size = New System.Drawing.Size(156, 137)
        Me.ReportExplorerDockPanel1_Container.TabIndex = 0
        '
        'ReportDesigner1
        '
        Me.ReportDesigner1.ContainerControl = Nothing
        XRDesignPanelListener1.DesignControl = Me.XrDesignRibbonController1
        XRDesignPanelListener2.DesignControl = Me.XrDesignDockManager1
        XRDesignPanelListener3.DesignControl = Me.FieldListDockPanel1
        XRDesignPanelListener4.DesignControl = Me.PropertyGridDockPanel1
        XRDesignPanelListener5.DesignControl = Me.ReportExplorerDockPanel1
        XRDesignPanelListener6.DesignControl = Me.ToolBoxDockPanel1
        XRDesignPanelListener7.DesignControl = Me.GroupAndSortDockPanel1
        XRDesignPanelListener8.DesignControl = Me.ErrorListDockPanel1
        Me.ReportDesigner1.DesignPanelListeners.AddRange(New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener() {XRDesignPanelListener1, XRDesignPanelListener2, XRDesignPanelListener3, XRDesignPanelListener4, XRDesignPanelListener5, XRDesignPanelListener6, XRDesignPanelListener7, XRDesignPanelListener8})
        Me.ReportDesigner1.Form = Me
        '
        'XrDesignBarButtonGroup6
        '
        Me.XrDesignBarButtonGroup6.Id = 65
        Me.XrDesignBarButtonGroup6.Name = "XrDesignBarButtonGroup6"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Position"
        Me.BarSubItem2.Id = 140
        Me.BarSubItem2.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.CommandBarItem20), New DevExpress.XtraBars.LinkPersistInfo(Me.CommandBarItem21)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'Rpt_Devloper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(957, 528)
        Me.Controls.Add(Me.panelContainer2)
        Me.Controls.Add(Me.panelContainer1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "Rpt_Devloper"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Rpt_Devloper"
        CType(Me.XrDesignRibbonController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecentlyUsedItemsComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesignRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrDesignDockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErrorListDockPanel1.ResumeLayout(False)
        Me.panelContainer1.ResumeLayout(False)
        Me.PropertyGridDockPanel1.ResumeLayout(False)
        Me.GroupAndSortDockPanel1.ResumeLayout(False)
        Me.FieldListDockPanel1.ResumeLayout(False)
        Me.panelContainer2.ResumeLayout(False)
        Me.ToolBoxDockPanel1.ResumeLayout(False)
        Me.ReportExplorerDockPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents XrDesignRibbonController1 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonController
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents CommandBarItem2 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem3 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem4 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem5 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem6 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem7 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem13 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem20 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem21 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem22 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem23 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem24 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem25 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem26 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandColorBarItem1 As DevExpress.XtraReports.UserDesigner.CommandColorBarItem
    Friend WithEvents CommandColorBarItem2 As DevExpress.XtraReports.UserDesigner.CommandColorBarItem
    Friend WithEvents CommandBarItem27 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem28 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem29 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem30 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem31 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem32 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem33 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem34 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem35 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem36 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem37 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem38 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem39 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem40 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem41 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem42 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem43 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem44 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem45 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem46 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RecentlyUsedItemsComboBox1 As DevExpress.XtraReports.UserDesigner.RecentlyUsedItemsComboBox
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents DesignRepositoryItemComboBox1 As DevExpress.XtraReports.UserDesigner.DesignRepositoryItemComboBox
    Friend WithEvents BarDockPanelsListItem1 As DevExpress.XtraReports.UserDesigner.BarDockPanelsListItem
    Friend WithEvents ScriptsCommandBarItem1 As DevExpress.XtraReports.UserDesigner.ScriptsCommandBarItem
    Friend WithEvents CommandBarItem47 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem48 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem49 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem50 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem51 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem52 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents CommandBarItem53 As DevExpress.XtraReports.UserDesigner.CommandBarItem
    Friend WithEvents XrDesignBarButtonGroup2 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup4 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents XrDesignBarButtonGroup5 As DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup
    Friend WithEvents PrintPreviewBarItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem4 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem5 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem7 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem9 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem11 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem12 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem13 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem16 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem17 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem18 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem19 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem20 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem21 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem22 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem23 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem24 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem25 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem26 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem27 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem28 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem29 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem30 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem31 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem32 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem33 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem34 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem35 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem36 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem37 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem38 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem39 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem40 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem41 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem42 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem43 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem44 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem45 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem46 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem47 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem48 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem49 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewStaticItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ProgressBarEditItem1 As DevExpress.XtraPrinting.Preview.ProgressBarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents PrintPreviewBarItem50 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintPreviewStaticItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents ZoomTrackBarEditItem1 As DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem
    Friend WithEvents RepositoryItemZoomTrackBar1 As DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
    Friend WithEvents RibbonPage1 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage
    Friend WithEvents XrDesignRibbonPageGroup2 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup3 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup4 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup5 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup6 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup8 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents XrDesignRibbonPageGroup7 As DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup
    Friend WithEvents RibbonPage4 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents PrintPreviewRibbonPageGroup1 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup2 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup3 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup4 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup5 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup6 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
End Class
