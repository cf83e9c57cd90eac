Partial Class frmReport_Design
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem73 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem73 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem74 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem74 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem75 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem75 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem76 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem76 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem77 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem77 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem78 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem78 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem79 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem79 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem80 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem80 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem81 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem81 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem82 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem82 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem83 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem83 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem84 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem84 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem85 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem85 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem86 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem86 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem87 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem87 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem88 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem88 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem89 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem89 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem90 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem90 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem91 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem91 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem92 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem92 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip57 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem93 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem93 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip58 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem94 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem94 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip59 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem95 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem95 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip60 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem96 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem96 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem97 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem97 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem98 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem98 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem99 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem99 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport_Design))
        Dim SuperToolTip64 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem100 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem100 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip65 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem101 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem101 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.XrDesignRibbonController1 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonController(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.CommandBarItem32 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem33 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem52 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem53 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem1 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem2 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem3 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem4 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem5 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem6 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem7 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem8 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem9 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem10 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem11 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem12 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem13 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem14 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem15 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem16 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem17 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem18 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
        Me.CommandBarItem19 = New DevExpress.XtraReports.UserDesigner.CommandBarItem()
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
        Me.XrDesignBarButtonGroup2 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup4 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup5 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup6 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup7 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup8 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
        Me.XrDesignBarButtonGroup9 = New DevExpress.XtraReports.UserDesigner.XRDesignBarButtonGroup()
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
        Me.PrintPreviewBarItem19 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem20 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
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
        Me.RibbonPage1 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPage()
        Me.XrDesignRibbonPageGroup2 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup3 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup4 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup5 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup7 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.XrDesignRibbonPageGroup8 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage()
        Me.PrintPreviewRibbonPageGroup2 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup3 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup4 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup5 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.XrDesignRibbonPageGroup6 = New DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.XrDesignDockManager1 = New DevExpress.XtraReports.UserDesigner.XRDesignDockManager(Me.components)
        Me.ErrorListDockPanel1 = New DevExpress.XtraReports.UserDesigner.ErrorListDockPanel()
        Me.ErrorListDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.panelContainer1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.panelContainer2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.GroupAndSortDockPanel1 = New DevExpress.XtraReports.UserDesigner.GroupAndSortDockPanel()
        Me.GroupAndSortDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.ReportExplorerDockPanel1 = New DevExpress.XtraReports.UserDesigner.ReportExplorerDockPanel()
        Me.ReportExplorerDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.FieldListDockPanel1 = New DevExpress.XtraReports.UserDesigner.FieldListDockPanel()
        Me.FieldListDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.PropertyGridDockPanel1 = New DevExpress.XtraReports.UserDesigner.PropertyGridDockPanel()
        Me.PropertyGridDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.ToolBoxDockPanel1 = New DevExpress.XtraReports.UserDesigner.ToolBoxDockPanel()
        Me.ToolBoxDockPanel1_Container = New DevExpress.XtraReports.UserDesigner.DesignControlContainer()
        Me.ReportDesigner1 = New DevExpress.XtraReports.UserDesigner.XRDesignMdiController(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.XrDesignRibbonController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecentlyUsedItemsComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DesignRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrDesignDockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ErrorListDockPanel1.SuspendLayout()
        Me.panelContainer1.SuspendLayout()
        Me.panelContainer2.SuspendLayout()
        Me.GroupAndSortDockPanel1.SuspendLayout()
        Me.ReportExplorerDockPanel1.SuspendLayout()
        Me.FieldListDockPanel1.SuspendLayout()
        Me.PropertyGridDockPanel1.SuspendLayout()
        Me.ToolBoxDockPanel1.SuspendLayout()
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
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl1.AutoHideEmptyItems = True
        Me.RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.[Default]
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.CommandBarItem1, Me.CommandBarItem2, Me.CommandBarItem3, Me.CommandBarItem4, Me.CommandBarItem5, Me.CommandBarItem6, Me.CommandBarItem7, Me.CommandBarItem8, Me.CommandBarItem9, Me.CommandBarItem10, Me.CommandBarItem11, Me.CommandBarItem12, Me.CommandBarItem13, Me.CommandBarItem14, Me.CommandBarItem15, Me.CommandBarItem16, Me.CommandBarItem17, Me.CommandBarItem18, Me.CommandBarItem19, Me.CommandBarItem20, Me.CommandBarItem21, Me.CommandBarItem22, Me.CommandBarItem23, Me.CommandBarItem24, Me.CommandBarItem25, Me.CommandBarItem26, Me.CommandColorBarItem1, Me.CommandColorBarItem2, Me.CommandBarItem27, Me.CommandBarItem28, Me.CommandBarItem29, Me.CommandBarItem30, Me.CommandBarItem32, Me.CommandBarItem33, Me.CommandBarItem35, Me.CommandBarItem36, Me.CommandBarItem37, Me.CommandBarItem38, Me.CommandBarItem39, Me.CommandBarItem40, Me.CommandBarItem41, Me.CommandBarItem42, Me.CommandBarItem43, Me.CommandBarItem44, Me.CommandBarItem45, Me.CommandBarItem46, Me.BarEditItem1, Me.BarEditItem2, Me.BarDockPanelsListItem1, Me.ScriptsCommandBarItem1, Me.CommandBarItem47, Me.CommandBarItem48, Me.CommandBarItem49, Me.CommandBarItem50, Me.CommandBarItem51, Me.CommandBarItem52, Me.CommandBarItem53, Me.XrDesignBarButtonGroup2, Me.XrDesignBarButtonGroup4, Me.XrDesignBarButtonGroup5, Me.XrDesignBarButtonGroup6, Me.XrDesignBarButtonGroup7, Me.XrDesignBarButtonGroup8, Me.XrDesignBarButtonGroup9, Me.PrintPreviewBarItem2, Me.PrintPreviewBarItem3, Me.PrintPreviewBarItem4, Me.PrintPreviewBarItem5, Me.PrintPreviewBarItem6, Me.PrintPreviewBarItem7, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem9, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem11, Me.PrintPreviewBarItem12, Me.PrintPreviewBarItem13, Me.PrintPreviewBarItem14, Me.PrintPreviewBarItem15, Me.PrintPreviewBarItem16, Me.PrintPreviewBarItem17, Me.PrintPreviewBarItem19, Me.PrintPreviewBarItem20, Me.PrintPreviewBarItem23, Me.PrintPreviewBarItem24, Me.PrintPreviewBarItem25, Me.PrintPreviewBarItem26, Me.PrintPreviewBarItem27, Me.PrintPreviewBarItem28, Me.PrintPreviewBarItem29, Me.PrintPreviewBarItem30, Me.PrintPreviewBarItem31, Me.PrintPreviewBarItem32, Me.PrintPreviewBarItem33, Me.PrintPreviewBarItem34, Me.PrintPreviewBarItem35, Me.PrintPreviewBarItem36, Me.PrintPreviewBarItem37, Me.PrintPreviewBarItem38, Me.PrintPreviewBarItem39, Me.PrintPreviewBarItem40, Me.PrintPreviewBarItem41, Me.PrintPreviewBarItem42, Me.PrintPreviewBarItem43, Me.PrintPreviewBarItem44, Me.PrintPreviewBarItem45, Me.PrintPreviewBarItem46, Me.PrintPreviewBarItem47, Me.PrintPreviewBarItem48, Me.PrintPreviewBarItem49, Me.PrintPreviewStaticItem1, Me.BarStaticItem1, Me.ProgressBarEditItem1, Me.PrintPreviewBarItem50, Me.BarButtonItem1, Me.PrintPreviewStaticItem2, Me.ZoomTrackBarEditItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 127
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.RibbonPage4, Me.RibbonPage2})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RecentlyUsedItemsComboBox1, Me.DesignRepositoryItemComboBox1, Me.RepositoryItemProgressBar1, Me.RepositoryItemZoomTrackBar1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2013
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(1359, 131)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.TransparentEditors = True
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.CommandBarItem32)
        Me.ApplicationMenu1.ItemLinks.Add(Me.CommandBarItem33)
        Me.ApplicationMenu1.ItemLinks.Add(Me.CommandBarItem52, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.CommandBarItem53, True)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        Me.ApplicationMenu1.ShowRightPane = True
        '
        'CommandBarItem32
        '
        Me.CommandBarItem32.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.CommandBarItem32.Caption = "Save"
        Me.CommandBarItem32.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile
        Me.CommandBarItem32.Description = "Save the current report."
        Me.CommandBarItem32.Enabled = False
        Me.CommandBarItem32.Id = 34
        Me.CommandBarItem32.Name = "CommandBarItem32"
        SuperToolTip37.FixedTooltipWidth = True
        ToolTipTitleItem73.Text = "Save Report"
        ToolTipItem73.LeftIndent = 6
        ToolTipItem73.Text = "Save the current report."
        SuperToolTip37.Items.Add(ToolTipTitleItem73)
        SuperToolTip37.Items.Add(ToolTipItem73)
        SuperToolTip37.MaxWidth = 210
        Me.CommandBarItem32.SuperTip = SuperToolTip37
        '
        'CommandBarItem33
        '
        Me.CommandBarItem33.Caption = "Save All"
        Me.CommandBarItem33.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveAll
        Me.CommandBarItem33.Enabled = False
        Me.CommandBarItem33.Id = 35
        Me.CommandBarItem33.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys))
        Me.CommandBarItem33.Name = "CommandBarItem33"
        SuperToolTip38.FixedTooltipWidth = True
        ToolTipTitleItem74.Text = "Save All Reports (Ctrl+L)"
        ToolTipItem74.LeftIndent = 6
        ToolTipItem74.Text = "Save all modified reports."
        SuperToolTip38.Items.Add(ToolTipTitleItem74)
        SuperToolTip38.Items.Add(ToolTipItem74)
        SuperToolTip38.MaxWidth = 210
        Me.CommandBarItem33.SuperTip = SuperToolTip38
        '
        'CommandBarItem52
        '
        Me.CommandBarItem52.Caption = "Close"
        Me.CommandBarItem52.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Close
        Me.CommandBarItem52.Enabled = False
        Me.CommandBarItem52.Id = 58
        Me.CommandBarItem52.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys))
        Me.CommandBarItem52.Name = "CommandBarItem52"
        SuperToolTip39.FixedTooltipWidth = True
        ToolTipTitleItem75.Text = "Close (Ctrl+F4)"
        ToolTipItem75.LeftIndent = 6
        ToolTipItem75.Text = "Close the current report."
        SuperToolTip39.Items.Add(ToolTipTitleItem75)
        SuperToolTip39.Items.Add(ToolTipItem75)
        SuperToolTip39.MaxWidth = 210
        Me.CommandBarItem52.SuperTip = SuperToolTip39
        '
        'CommandBarItem53
        '
        Me.CommandBarItem53.Caption = "Exit"
        Me.CommandBarItem53.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.[Exit]
        Me.CommandBarItem53.Enabled = False
        Me.CommandBarItem53.Id = 59
        Me.CommandBarItem53.Name = "CommandBarItem53"
        SuperToolTip40.FixedTooltipWidth = True
        ToolTipTitleItem76.Text = "Exit"
        ToolTipItem76.LeftIndent = 6
        ToolTipItem76.Text = "Close the report designer."
        SuperToolTip40.Items.Add(ToolTipTitleItem76)
        SuperToolTip40.Items.Add(ToolTipItem76)
        SuperToolTip40.MaxWidth = 210
        Me.CommandBarItem53.SuperTip = SuperToolTip40
        '
        'CommandBarItem1
        '
        Me.CommandBarItem1.Caption = "Align to Grid"
        Me.CommandBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignToGrid
        Me.CommandBarItem1.Enabled = False
        Me.CommandBarItem1.Id = 1
        Me.CommandBarItem1.Name = "CommandBarItem1"
        SuperToolTip41.FixedTooltipWidth = True
        ToolTipTitleItem77.Text = "Align to Grid"
        ToolTipItem77.LeftIndent = 6
        ToolTipItem77.Text = "Align the positions of the selected controls to the grid."
        SuperToolTip41.Items.Add(ToolTipTitleItem77)
        SuperToolTip41.Items.Add(ToolTipItem77)
        SuperToolTip41.MaxWidth = 210
        Me.CommandBarItem1.SuperTip = SuperToolTip41
        '
        'CommandBarItem2
        '
        Me.CommandBarItem2.Caption = "Align Lefts"
        Me.CommandBarItem2.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignLefts
        Me.CommandBarItem2.Enabled = False
        Me.CommandBarItem2.Id = 2
        Me.CommandBarItem2.Name = "CommandBarItem2"
        SuperToolTip42.FixedTooltipWidth = True
        ToolTipTitleItem78.Text = "Align Lefts"
        ToolTipItem78.LeftIndent = 6
        ToolTipItem78.Text = "Left align the selected controls."
        SuperToolTip42.Items.Add(ToolTipTitleItem78)
        SuperToolTip42.Items.Add(ToolTipItem78)
        SuperToolTip42.MaxWidth = 210
        Me.CommandBarItem2.SuperTip = SuperToolTip42
        '
        'CommandBarItem3
        '
        Me.CommandBarItem3.Caption = "Align Centers"
        Me.CommandBarItem3.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignHorizontalCenters
        Me.CommandBarItem3.Enabled = False
        Me.CommandBarItem3.Id = 3
        Me.CommandBarItem3.Name = "CommandBarItem3"
        SuperToolTip43.FixedTooltipWidth = True
        ToolTipTitleItem79.Text = "Align Centers"
        ToolTipItem79.LeftIndent = 6
        ToolTipItem79.Text = "Align the centers of the selected controls vertically."
        SuperToolTip43.Items.Add(ToolTipTitleItem79)
        SuperToolTip43.Items.Add(ToolTipItem79)
        SuperToolTip43.MaxWidth = 210
        Me.CommandBarItem3.SuperTip = SuperToolTip43
        '
        'CommandBarItem4
        '
        Me.CommandBarItem4.Caption = "Align Rights"
        Me.CommandBarItem4.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignRights
        Me.CommandBarItem4.Enabled = False
        Me.CommandBarItem4.Id = 4
        Me.CommandBarItem4.Name = "CommandBarItem4"
        SuperToolTip44.FixedTooltipWidth = True
        ToolTipTitleItem80.Text = "Align Rights"
        ToolTipItem80.LeftIndent = 6
        ToolTipItem80.Text = "Right align the selected controls."
        SuperToolTip44.Items.Add(ToolTipTitleItem80)
        SuperToolTip44.Items.Add(ToolTipItem80)
        SuperToolTip44.MaxWidth = 210
        Me.CommandBarItem4.SuperTip = SuperToolTip44
        '
        'CommandBarItem5
        '
        Me.CommandBarItem5.Caption = "Align Tops"
        Me.CommandBarItem5.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignTops
        Me.CommandBarItem5.Enabled = False
        Me.CommandBarItem5.Id = 5
        Me.CommandBarItem5.Name = "CommandBarItem5"
        SuperToolTip45.FixedTooltipWidth = True
        ToolTipTitleItem81.Text = "Align Tops"
        ToolTipItem81.LeftIndent = 6
        ToolTipItem81.Text = "Align the tops of the selected controls."
        SuperToolTip45.Items.Add(ToolTipTitleItem81)
        SuperToolTip45.Items.Add(ToolTipItem81)
        SuperToolTip45.MaxWidth = 210
        Me.CommandBarItem5.SuperTip = SuperToolTip45
        '
        'CommandBarItem6
        '
        Me.CommandBarItem6.Caption = "Align Middles"
        Me.CommandBarItem6.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignVerticalCenters
        Me.CommandBarItem6.Enabled = False
        Me.CommandBarItem6.Id = 6
        Me.CommandBarItem6.Name = "CommandBarItem6"
        SuperToolTip46.FixedTooltipWidth = True
        ToolTipTitleItem82.Text = "Align Middles"
        ToolTipItem82.LeftIndent = 6
        ToolTipItem82.Text = "Align the centers of the selected controls horizontally."
        SuperToolTip46.Items.Add(ToolTipTitleItem82)
        SuperToolTip46.Items.Add(ToolTipItem82)
        SuperToolTip46.MaxWidth = 210
        Me.CommandBarItem6.SuperTip = SuperToolTip46
        '
        'CommandBarItem7
        '
        Me.CommandBarItem7.Caption = "Align Bottoms"
        Me.CommandBarItem7.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.AlignBottoms
        Me.CommandBarItem7.Enabled = False
        Me.CommandBarItem7.Id = 7
        Me.CommandBarItem7.Name = "CommandBarItem7"
        SuperToolTip47.FixedTooltipWidth = True
        ToolTipTitleItem83.Text = "Align Bottoms"
        ToolTipItem83.LeftIndent = 6
        ToolTipItem83.Text = "Align the bottoms of the selected controls."
        SuperToolTip47.Items.Add(ToolTipTitleItem83)
        SuperToolTip47.Items.Add(ToolTipItem83)
        SuperToolTip47.MaxWidth = 210
        Me.CommandBarItem7.SuperTip = SuperToolTip47
        '
        'CommandBarItem8
        '
        Me.CommandBarItem8.Caption = "Make Same Width"
        Me.CommandBarItem8.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.MakeSameWidth
        Me.CommandBarItem8.Enabled = False
        Me.CommandBarItem8.Id = 8
        Me.CommandBarItem8.Name = "CommandBarItem8"
        SuperToolTip48.FixedTooltipWidth = True
        ToolTipTitleItem84.Text = "Make Same Width"
        ToolTipItem84.LeftIndent = 6
        ToolTipItem84.Text = "Make the selected controls have the same width."
        SuperToolTip48.Items.Add(ToolTipTitleItem84)
        SuperToolTip48.Items.Add(ToolTipItem84)
        SuperToolTip48.MaxWidth = 210
        Me.CommandBarItem8.SuperTip = SuperToolTip48
        '
        'CommandBarItem9
        '
        Me.CommandBarItem9.Caption = "Size to Grid"
        Me.CommandBarItem9.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SizeToGrid
        Me.CommandBarItem9.Enabled = False
        Me.CommandBarItem9.Id = 9
        Me.CommandBarItem9.Name = "CommandBarItem9"
        SuperToolTip49.FixedTooltipWidth = True
        ToolTipTitleItem85.Text = "Size to Grid"
        ToolTipItem85.LeftIndent = 6
        ToolTipItem85.Text = "Size the selected controls to the grid."
        SuperToolTip49.Items.Add(ToolTipTitleItem85)
        SuperToolTip49.Items.Add(ToolTipItem85)
        SuperToolTip49.MaxWidth = 210
        Me.CommandBarItem9.SuperTip = SuperToolTip49
        '
        'CommandBarItem10
        '
        Me.CommandBarItem10.Caption = "Make Same Height"
        Me.CommandBarItem10.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.MakeSameHeight
        Me.CommandBarItem10.Enabled = False
        Me.CommandBarItem10.Id = 10
        Me.CommandBarItem10.Name = "CommandBarItem10"
        SuperToolTip50.FixedTooltipWidth = True
        ToolTipTitleItem86.Text = "Make Same Height"
        ToolTipItem86.LeftIndent = 6
        ToolTipItem86.Text = "Make the selected controls have the same height."
        SuperToolTip50.Items.Add(ToolTipTitleItem86)
        SuperToolTip50.Items.Add(ToolTipItem86)
        SuperToolTip50.MaxWidth = 210
        Me.CommandBarItem10.SuperTip = SuperToolTip50
        '
        'CommandBarItem11
        '
        Me.CommandBarItem11.Caption = "Make Same Size"
        Me.CommandBarItem11.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.MakeSameSize
        Me.CommandBarItem11.Enabled = False
        Me.CommandBarItem11.Id = 11
        Me.CommandBarItem11.Name = "CommandBarItem11"
        SuperToolTip51.FixedTooltipWidth = True
        ToolTipTitleItem87.Text = "Make Same Size"
        ToolTipItem87.LeftIndent = 6
        ToolTipItem87.Text = "Make the selected controls have the same size."
        SuperToolTip51.Items.Add(ToolTipTitleItem87)
        SuperToolTip51.Items.Add(ToolTipItem87)
        SuperToolTip51.MaxWidth = 210
        Me.CommandBarItem11.SuperTip = SuperToolTip51
        '
        'CommandBarItem12
        '
        Me.CommandBarItem12.Caption = "Make Horizontal Spacing Equal"
        Me.CommandBarItem12.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SpaceEquallyHorizontally
        Me.CommandBarItem12.Enabled = False
        Me.CommandBarItem12.Id = 12
        Me.CommandBarItem12.Name = "CommandBarItem12"
        SuperToolTip52.FixedTooltipWidth = True
        ToolTipTitleItem88.Text = "Make Horizontal Spacing Equal"
        ToolTipItem88.LeftIndent = 6
        ToolTipItem88.Text = "Make the horizontal spacing between the selected controls equal."
        SuperToolTip52.Items.Add(ToolTipTitleItem88)
        SuperToolTip52.Items.Add(ToolTipItem88)
        SuperToolTip52.MaxWidth = 210
        Me.CommandBarItem12.SuperTip = SuperToolTip52
        '
        'CommandBarItem13
        '
        Me.CommandBarItem13.Caption = "Increase Horizontal Spacing"
        Me.CommandBarItem13.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.IncreaseHorizontalSpacing
        Me.CommandBarItem13.Enabled = False
        Me.CommandBarItem13.Id = 13
        Me.CommandBarItem13.Name = "CommandBarItem13"
        SuperToolTip53.FixedTooltipWidth = True
        ToolTipTitleItem89.Text = "Increase Horizontal Spacing"
        ToolTipItem89.LeftIndent = 6
        ToolTipItem89.Text = "Increase the horizontal spacing between the selected controls."
        SuperToolTip53.Items.Add(ToolTipTitleItem89)
        SuperToolTip53.Items.Add(ToolTipItem89)
        SuperToolTip53.MaxWidth = 210
        Me.CommandBarItem13.SuperTip = SuperToolTip53
        '
        'CommandBarItem14
        '
        Me.CommandBarItem14.Caption = "Decrease Horizontal Spacing"
        Me.CommandBarItem14.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.DecreaseHorizontalSpacing
        Me.CommandBarItem14.Enabled = False
        Me.CommandBarItem14.Id = 14
        Me.CommandBarItem14.Name = "CommandBarItem14"
        SuperToolTip54.FixedTooltipWidth = True
        ToolTipTitleItem90.Text = "Decrease Horizontal Spacing"
        ToolTipItem90.LeftIndent = 6
        ToolTipItem90.Text = "Decrease the horizontal spacing between the selected controls."
        SuperToolTip54.Items.Add(ToolTipTitleItem90)
        SuperToolTip54.Items.Add(ToolTipItem90)
        SuperToolTip54.MaxWidth = 210
        Me.CommandBarItem14.SuperTip = SuperToolTip54
        '
        'CommandBarItem15
        '
        Me.CommandBarItem15.Caption = "Remove Horizontal Spacing"
        Me.CommandBarItem15.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.RemoveHorizontalSpacing
        Me.CommandBarItem15.Enabled = False
        Me.CommandBarItem15.Id = 15
        Me.CommandBarItem15.Name = "CommandBarItem15"
        SuperToolTip55.FixedTooltipWidth = True
        ToolTipTitleItem91.Text = "Remove Horizontal Spacing"
        ToolTipItem91.LeftIndent = 6
        ToolTipItem91.Text = "Remove the horizontal spacing between the selected controls."
        SuperToolTip55.Items.Add(ToolTipTitleItem91)
        SuperToolTip55.Items.Add(ToolTipItem91)
        SuperToolTip55.MaxWidth = 210
        Me.CommandBarItem15.SuperTip = SuperToolTip55
        '
        'CommandBarItem16
        '
        Me.CommandBarItem16.Caption = "Make Vertical Spacing Equal"
        Me.CommandBarItem16.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SpaceEquallyVertically
        Me.CommandBarItem16.Enabled = False
        Me.CommandBarItem16.Id = 16
        Me.CommandBarItem16.Name = "CommandBarItem16"
        SuperToolTip56.FixedTooltipWidth = True
        ToolTipTitleItem92.Text = "Make Vertical Spacing Equal"
        ToolTipItem92.LeftIndent = 6
        ToolTipItem92.Text = "Make the vertical spacing between the selected controls equal."
        SuperToolTip56.Items.Add(ToolTipTitleItem92)
        SuperToolTip56.Items.Add(ToolTipItem92)
        SuperToolTip56.MaxWidth = 210
        Me.CommandBarItem16.SuperTip = SuperToolTip56
        '
        'CommandBarItem17
        '
        Me.CommandBarItem17.Caption = "Increase Vertical Spacing"
        Me.CommandBarItem17.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.IncreaseVerticalSpacing
        Me.CommandBarItem17.Enabled = False
        Me.CommandBarItem17.Id = 17
        Me.CommandBarItem17.Name = "CommandBarItem17"
        SuperToolTip57.FixedTooltipWidth = True
        ToolTipTitleItem93.Text = "Increase Vertical Spacing"
        ToolTipItem93.LeftIndent = 6
        ToolTipItem93.Text = "Increase the vertical spacing between the selected controls."
        SuperToolTip57.Items.Add(ToolTipTitleItem93)
        SuperToolTip57.Items.Add(ToolTipItem93)
        SuperToolTip57.MaxWidth = 210
        Me.CommandBarItem17.SuperTip = SuperToolTip57
        '
        'CommandBarItem18
        '
        Me.CommandBarItem18.Caption = "Decrease Vertical Spacing"
        Me.CommandBarItem18.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.DecreaseVerticalSpacing
        Me.CommandBarItem18.Enabled = False
        Me.CommandBarItem18.Id = 18
        Me.CommandBarItem18.Name = "CommandBarItem18"
        SuperToolTip58.FixedTooltipWidth = True
        ToolTipTitleItem94.Text = "Decrease Vertical Spacing"
        ToolTipItem94.LeftIndent = 6
        ToolTipItem94.Text = "Decrease the vertical spacing between the selected controls."
        SuperToolTip58.Items.Add(ToolTipTitleItem94)
        SuperToolTip58.Items.Add(ToolTipItem94)
        SuperToolTip58.MaxWidth = 210
        Me.CommandBarItem18.SuperTip = SuperToolTip58
        '
        'CommandBarItem19
        '
        Me.CommandBarItem19.Caption = "Remove Vertical Spacing"
        Me.CommandBarItem19.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.RemoveVerticalSpacing
        Me.CommandBarItem19.Enabled = False
        Me.CommandBarItem19.Id = 19
        Me.CommandBarItem19.Name = "CommandBarItem19"
        SuperToolTip59.FixedTooltipWidth = True
        ToolTipTitleItem95.Text = "Remove Vertical Spacing"
        ToolTipItem95.LeftIndent = 6
        ToolTipItem95.Text = "Remove the vertical spacing between the selected controls."
        SuperToolTip59.Items.Add(ToolTipTitleItem95)
        SuperToolTip59.Items.Add(ToolTipItem95)
        SuperToolTip59.MaxWidth = 210
        Me.CommandBarItem19.SuperTip = SuperToolTip59
        '
        'CommandBarItem20
        '
        Me.CommandBarItem20.Caption = "Center Horizontally"
        Me.CommandBarItem20.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.CenterHorizontally
        Me.CommandBarItem20.Enabled = False
        Me.CommandBarItem20.Id = 20
        Me.CommandBarItem20.Name = "CommandBarItem20"
        SuperToolTip60.FixedTooltipWidth = True
        ToolTipTitleItem96.Text = "Center Horizontally"
        ToolTipItem96.LeftIndent = 6
        ToolTipItem96.Text = "Horizontally center the selected controls within a band."
        SuperToolTip60.Items.Add(ToolTipTitleItem96)
        SuperToolTip60.Items.Add(ToolTipItem96)
        SuperToolTip60.MaxWidth = 210
        Me.CommandBarItem20.SuperTip = SuperToolTip60
        '
        'CommandBarItem21
        '
        Me.CommandBarItem21.Caption = "Center Vertically"
        Me.CommandBarItem21.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.CenterVertically
        Me.CommandBarItem21.Enabled = False
        Me.CommandBarItem21.Id = 21
        Me.CommandBarItem21.Name = "CommandBarItem21"
        SuperToolTip61.FixedTooltipWidth = True
        ToolTipTitleItem97.Text = "Center Vertically"
        ToolTipItem97.LeftIndent = 6
        ToolTipItem97.Text = "Vertically center the selected controls within a band."
        SuperToolTip61.Items.Add(ToolTipTitleItem97)
        SuperToolTip61.Items.Add(ToolTipItem97)
        SuperToolTip61.MaxWidth = 210
        Me.CommandBarItem21.SuperTip = SuperToolTip61
        '
        'CommandBarItem22
        '
        Me.CommandBarItem22.Caption = "Bring to Front"
        Me.CommandBarItem22.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.BringToFront
        Me.CommandBarItem22.Enabled = False
        Me.CommandBarItem22.Id = 22
        Me.CommandBarItem22.Name = "CommandBarItem22"
        SuperToolTip62.FixedTooltipWidth = True
        ToolTipTitleItem98.Text = "Bring to Front"
        ToolTipItem98.LeftIndent = 6
        ToolTipItem98.Text = "Bring the selected controls to the front."
        SuperToolTip62.Items.Add(ToolTipTitleItem98)
        SuperToolTip62.Items.Add(ToolTipItem98)
        SuperToolTip62.MaxWidth = 210
        Me.CommandBarItem22.SuperTip = SuperToolTip62
        '
        'CommandBarItem23
        '
        Me.CommandBarItem23.Caption = "Send to Back"
        Me.CommandBarItem23.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SendToBack
        Me.CommandBarItem23.Enabled = False
        Me.CommandBarItem23.Id = 23
        Me.CommandBarItem23.Name = "CommandBarItem23"
        SuperToolTip63.FixedTooltipWidth = True
        ToolTipTitleItem99.Text = "Send to Back"
        ToolTipItem99.LeftIndent = 6
        ToolTipItem99.Text = "Move the selected controls to the back."
        SuperToolTip63.Items.Add(ToolTipTitleItem99)
        SuperToolTip63.Items.Add(ToolTipItem99)
        SuperToolTip63.MaxWidth = 210
        Me.CommandBarItem23.SuperTip = SuperToolTip63
        '
        'CommandBarItem24
        '
        Me.CommandBarItem24.Caption = "Bold"
        Me.CommandBarItem24.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Bold
        Me.CommandBarItem24.Enabled = False
        Me.CommandBarItem24.Id = 24
        Me.CommandBarItem24.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommandBarItem24.ImageOptions.Image = CType(resources.GetObject("CommandBarItem24.ImageOptions.Image"), System.Drawing.Image)
        Me.CommandBarItem24.ImageOptions.LargeImage = CType(resources.GetObject("CommandBarItem24.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.CommandBarItem24.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys))
        Me.CommandBarItem24.Name = "CommandBarItem24"
        SuperToolTip64.FixedTooltipWidth = True
        ToolTipTitleItem100.Text = "Bold (Ctrl+B)"
        ToolTipItem100.LeftIndent = 6
        ToolTipItem100.Text = "Make the selected text bold."
        SuperToolTip64.Items.Add(ToolTipTitleItem100)
        SuperToolTip64.Items.Add(ToolTipItem100)
        SuperToolTip64.MaxWidth = 210
        Me.CommandBarItem24.SuperTip = SuperToolTip64
        '
        'CommandBarItem25
        '
        Me.CommandBarItem25.Caption = "Italic"
        Me.CommandBarItem25.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Italic
        Me.CommandBarItem25.Enabled = False
        Me.CommandBarItem25.Id = 25
        Me.CommandBarItem25.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommandBarItem25.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys))
        Me.CommandBarItem25.Name = "CommandBarItem25"
        SuperToolTip65.FixedTooltipWidth = True
        ToolTipTitleItem101.Text = "Italic (Ctrl+I)"
        ToolTipItem101.LeftIndent = 6
        ToolTipItem101.Text = "Italicize the text."
        SuperToolTip65.Items.Add(ToolTipTitleItem101)
        SuperToolTip65.Items.Add(ToolTipItem101)
        SuperToolTip65.MaxWidth = 210
        Me.CommandBarItem25.SuperTip = SuperToolTip65
        '
        'CommandBarItem26
        '
        Me.CommandBarItem26.Caption = "Underline"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
