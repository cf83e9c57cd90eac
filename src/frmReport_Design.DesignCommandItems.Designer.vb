Partial Class frmReport_Design
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm





    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim superToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem41 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem42 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem44 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip41 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip42 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip44 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem54 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem41 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem57 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem42 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem58 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem43 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem59 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem44 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem60 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip54 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem61 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem62 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem63 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip57 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem64 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip58 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem65 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip59 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem66 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip60 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem67 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem68 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem69 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem54 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem70 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip64 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim toolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem71 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.CommandBarItem26.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.FontUnderline
        Me.CommandBarItem26.Enabled = False
        Me.CommandBarItem26.Id = 26
        Me.CommandBarItem26.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.CommandBarItem26.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys))
        Me.CommandBarItem26.Name = "CommandBarItem26"
        superToolTip27.FixedTooltipWidth = True
        toolTipTitleItem18.Text = "Underline (Ctrl+U)"
        toolTipItem34.LeftIndent = 6
        toolTipItem34.Text = "Underline the selected text."
        superToolTip27.Items.Add(toolTipTitleItem18)
        superToolTip27.Items.Add(toolTipItem34)
        superToolTip27.MaxWidth = 210
        Me.CommandBarItem26.SuperTip = superToolTip27
        Me.CommandColorBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandColorBarItem1.Caption = "Text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Color"
        Me.CommandColorBarItem1.CloseSubMenuOnClick = False
        Me.CommandColorBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ForeColor
        Me.CommandColorBarItem1.Enabled = False
        Me.CommandColorBarItem1.Id = 27
        Me.CommandColorBarItem1.Name = "CommandColorBarItem1"
        superToolTip28.FixedTooltipWidth = True
        toolTipTitleItem19.Text = "Foreground Color"
        toolTipItem35.LeftIndent = 6
        toolTipItem35.Text = "Change the text foreground color."
        superToolTip28.Items.Add(toolTipTitleItem19)
        superToolTip28.Items.Add(toolTipItem35)
        superToolTip28.MaxWidth = 210
        Me.CommandColorBarItem1.SuperTip = superToolTip28
        Me.CommandColorBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandColorBarItem2.Caption = "BackColor"
        Me.CommandColorBarItem2.CloseSubMenuOnClick = False
        Me.CommandColorBarItem2.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.BackColor
        Me.CommandColorBarItem2.Enabled = False
        Me.CommandColorBarItem2.Id = 28
        Me.CommandColorBarItem2.Name = "CommandColorBarItem2"
        superToolTip29.FixedTooltipWidth = True
        toolTipTitleItem20.Text = "Background Color"
        toolTipItem36.LeftIndent = 6
        toolTipItem36.Text = "Change the text background color."
        superToolTip29.Items.Add(toolTipTitleItem20)
        superToolTip29.Items.Add(toolTipItem36)
        superToolTip29.MaxWidth = 210
        Me.CommandColorBarItem2.SuperTip = superToolTip29
        Me.CommandBarItem27.Caption = "Align Text Left"
        Me.CommandBarItem27.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyLeft
        Me.CommandBarItem27.Enabled = False
        Me.CommandBarItem27.Id = 29
        Me.CommandBarItem27.Name = "CommandBarItem27"
        Me.CommandBarItem27.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        superToolTip30.FixedTooltipWidth = True
        toolTipTitleItem21.Text = "Align Text Left"
        toolTipItem37.LeftIndent = 6
        toolTipItem37.Text = "Align text to the left."
        superToolTip30.Items.Add(toolTipTitleItem21)
        superToolTip30.Items.Add(toolTipItem37)
        superToolTip30.MaxWidth = 210
        Me.CommandBarItem27.SuperTip = superToolTip30
        Me.CommandBarItem28.Caption = "Center Text"
        Me.CommandBarItem28.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyCenter
        Me.CommandBarItem28.Enabled = False
        Me.CommandBarItem28.Id = 30
        Me.CommandBarItem28.Name = "CommandBarItem28"
        Me.CommandBarItem28.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        superToolTip31.FixedTooltipWidth = True
        toolTipTitleItem22.Text = "Center Text"
        toolTipItem38.LeftIndent = 6
        toolTipItem38.Text = "Center text."
        superToolTip31.Items.Add(toolTipTitleItem22)
        superToolTip31.Items.Add(toolTipItem38)
        superToolTip31.MaxWidth = 210
        Me.CommandBarItem28.SuperTip = superToolTip31
        Me.CommandBarItem29.Caption = "Align Text Right"
        Me.CommandBarItem29.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyRight
        Me.CommandBarItem29.Enabled = False
        Me.CommandBarItem29.Id = 31
        Me.CommandBarItem29.Name = "CommandBarItem29"
        Me.CommandBarItem29.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        superToolTip32.FixedTooltipWidth = True
        toolTipTitleItem23.Text = "Align Text Right"
        toolTipItem39.LeftIndent = 6
        toolTipItem39.Text = "Align text to the right."
        superToolTip32.Items.Add(toolTipTitleItem23)
        superToolTip32.Items.Add(toolTipItem39)
        superToolTip32.MaxWidth = 210
        Me.CommandBarItem29.SuperTip = superToolTip32
        Me.CommandBarItem30.Caption = "Justify"
        Me.CommandBarItem30.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.JustifyJustify
        Me.CommandBarItem30.Enabled = False
        Me.CommandBarItem30.Id = 32
        Me.CommandBarItem30.Name = "CommandBarItem30"
        Me.CommandBarItem30.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        superToolTip33.FixedTooltipWidth = True
        toolTipTitleItem24.Text = "Justify"
        toolTipItem40.LeftIndent = 6
        toolTipItem40.Text = "Align text to both the left and right sides, adding extra space between words as " & _
    "necessary."
        superToolTip33.Items.Add(toolTipTitleItem24)
        superToolTip33.Items.Add(toolTipItem40)
        superToolTip33.MaxWidth = 210
        Me.CommandBarItem30.SuperTip = superToolTip33
        Me.CommandBarItem35.Caption = "New Report"
        Me.CommandBarItem35.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.NewReport
        Me.CommandBarItem35.Description = "Create a new blank report."
        Me.CommandBarItem35.Enabled = False
        Me.CommandBarItem35.Id = 37
        Me.CommandBarItem35.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys))
        Me.CommandBarItem35.Name = "CommandBarItem35"
        superToolTip34.FixedTooltipWidth = True
        toolTipTitleItem25.Text = "New Blank Report (Ctrl+N)"
        toolTipItem41.LeftIndent = 6
        toolTipItem41.Text = "Create a new blank report."
        superToolTip34.Items.Add(toolTipTitleItem25)
        superToolTip34.Items.Add(toolTipItem41)
        superToolTip34.MaxWidth = 210
        Me.CommandBarItem35.SuperTip = superToolTip34
        Me.CommandBarItem36.Caption = "New Report via Wizard..."
        Me.CommandBarItem36.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.NewReportWizard
        Me.CommandBarItem36.Description = "Launch the report wizard to create a new report."
        Me.CommandBarItem36.Enabled = False
        Me.CommandBarItem36.Id = 38
        Me.CommandBarItem36.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys))
        Me.CommandBarItem36.Name = "CommandBarItem36"
        superToolTip35.FixedTooltipWidth = True
        toolTipTitleItem26.Text = "New Report via Wizard (Ctrl+W)"
        toolTipItem42.LeftIndent = 6
        toolTipItem42.Text = "Launch the report wizard to create a new report."
        superToolTip35.Items.Add(toolTipTitleItem26)
        superToolTip35.Items.Add(toolTipItem42)
        superToolTip35.MaxWidth = 210
        Me.CommandBarItem36.SuperTip = superToolTip35
        Me.CommandBarItem37.Caption = "Save"
        Me.CommandBarItem37.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFile
        Me.CommandBarItem37.Description = "Save the current report."
        Me.CommandBarItem37.Enabled = False
        Me.CommandBarItem37.Id = 39
        Me.CommandBarItem37.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys))
        Me.CommandBarItem37.Name = "CommandBarItem37"
        superToolTip36.FixedTooltipWidth = True
        toolTipTitleItem27.Text = "Save Report (Ctrl+S)"
        toolTipItem43.LeftIndent = 6
        toolTipItem43.Text = "Save the current report."
        superToolTip36.Items.Add(toolTipTitleItem27)
        superToolTip36.Items.Add(toolTipItem43)
        superToolTip36.MaxWidth = 210
        Me.CommandBarItem37.SuperTip = superToolTip36
        Me.CommandBarItem38.Caption = "Save As..."
        Me.CommandBarItem38.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.SaveFileAs
        Me.CommandBarItem38.Description = "Save the current report with a new name."
        Me.CommandBarItem38.Enabled = False
        Me.CommandBarItem38.Id = 40
        Me.CommandBarItem38.Name = "CommandBarItem38"
        superToolTip37.FixedTooltipWidth = True
        toolTipTitleItem28.Text = "Save Report As"
        toolTipItem44.LeftIndent = 6
        toolTipItem44.Text = "Save the current report with a new name."
        superToolTip37.Items.Add(toolTipTitleItem28)
        superToolTip37.Items.Add(toolTipItem44)
        superToolTip37.MaxWidth = 210
        Me.CommandBarItem38.SuperTip = superToolTip37
        Me.CommandBarItem39.Caption = "Cut"
        Me.CommandBarItem39.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Cut
        Me.CommandBarItem39.Enabled = False
        Me.CommandBarItem39.Id = 41
        Me.CommandBarItem39.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys))
        Me.CommandBarItem39.Name = "CommandBarItem39"
        superToolTip38.FixedTooltipWidth = True
        toolTipTitleItem29.Text = "Cut (Ctrl+X)"
        toolTipItem45.LeftIndent = 6
        toolTipItem45.Text = "Cut the selected controls from the report and put them on the Clipboard."
        superToolTip38.Items.Add(toolTipTitleItem29)
        superToolTip38.Items.Add(toolTipItem45)
        superToolTip38.MaxWidth = 210
        Me.CommandBarItem39.SuperTip = superToolTip38
        Me.CommandBarItem40.Caption = "Copy"
        Me.CommandBarItem40.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Copy
        Me.CommandBarItem40.Enabled = False
        Me.CommandBarItem40.Id = 42
        Me.CommandBarItem40.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys))
        Me.CommandBarItem40.Name = "CommandBarItem40"
        Me.CommandBarItem40.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        superToolTip39.FixedTooltipWidth = True
        toolTipTitleItem30.Text = "Copy (Ctrl+C)"
        toolTipItem46.LeftIndent = 6
        toolTipItem46.Text = "Copy the selected controls and put them on the Clipboard."
        superToolTip39.Items.Add(toolTipTitleItem30)
        superToolTip39.Items.Add(toolTipItem46)
        superToolTip39.MaxWidth = 210
        Me.CommandBarItem40.SuperTip = superToolTip39
        Me.CommandBarItem41.Caption = "Paste"
        Me.CommandBarItem41.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Paste
        Me.CommandBarItem41.Enabled = False
        Me.CommandBarItem41.Id = 43
        Me.CommandBarItem41.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys))
        Me.CommandBarItem41.Name = "CommandBarItem41"
        Me.CommandBarItem41.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        superToolTip40.FixedTooltipWidth = True
        toolTipTitleItem31.Text = "Paste (Ctrl+V)"
        toolTipItem47.LeftIndent = 6
        toolTipItem47.Text = "Paste the contents of the Clipboard."
        superToolTip40.Items.Add(toolTipTitleItem31)
        superToolTip40.Items.Add(toolTipItem47)
        superToolTip40.MaxWidth = 210
        Me.CommandBarItem41.SuperTip = superToolTip40
        Me.CommandBarItem42.Caption = "Undo"
        Me.CommandBarItem42.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Undo
        Me.CommandBarItem42.Enabled = False
        Me.CommandBarItem42.Id = 44
        Me.CommandBarItem42.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys))
        Me.CommandBarItem42.Name = "CommandBarItem42"
        Me.CommandBarItem42.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        superToolTip41.FixedTooltipWidth = True
        toolTipTitleItem32.Text = "Undo (Ctrl+Z)"
        toolTipItem48.LeftIndent = 6
        toolTipItem48.Text = "Undo the last operation."
        superToolTip41.Items.Add(toolTipTitleItem32)
        superToolTip41.Items.Add(toolTipItem48)
        superToolTip41.MaxWidth = 210
        Me.CommandBarItem42.SuperTip = superToolTip41
        Me.CommandBarItem43.Caption = "Redo"
        Me.CommandBarItem43.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Redo
        Me.CommandBarItem43.Enabled = False
        Me.CommandBarItem43.Id = 45
        Me.CommandBarItem43.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys))
        Me.CommandBarItem43.Name = "CommandBarItem43"
        Me.CommandBarItem43.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        superToolTip42.FixedTooltipWidth = True
        toolTipTitleItem33.Text = "Redo (Ctrl+Y)"
        toolTipItem49.LeftIndent = 6
        toolTipItem49.Text = "Redo the last operation."
        superToolTip42.Items.Add(toolTipTitleItem33)
        superToolTip42.Items.Add(toolTipItem49)
        superToolTip42.MaxWidth = 210
        Me.CommandBarItem43.SuperTip = superToolTip42
        Me.CommandBarItem44.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.CommandBarItem44.Caption = "Zoom"
        Me.CommandBarItem44.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.Zoom
        Me.CommandBarItem44.Enabled = False
        Me.CommandBarItem44.Id = 46
        Me.CommandBarItem44.Name = "CommandBarItem44"
        superToolTip43.FixedTooltipWidth = True
        toolTipTitleItem34.Text = "Zoom"
        toolTipItem50.LeftIndent = 6
        toolTipItem50.Text = "Change the zoom level of the document designer."
        superToolTip43.Items.Add(toolTipTitleItem34)
        superToolTip43.Items.Add(toolTipItem50)
        superToolTip43.MaxWidth = 210
        Me.CommandBarItem44.SuperTip = superToolTip43
        Me.CommandBarItem45.Caption = "Zoom In"
        Me.CommandBarItem45.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ZoomIn
        Me.CommandBarItem45.Enabled = False
        Me.CommandBarItem45.Id = 47
        Me.CommandBarItem45.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Add), System.Windows.Forms.Keys))
        Me.CommandBarItem45.Name = "CommandBarItem45"
        superToolTip44.FixedTooltipWidth = True
        toolTipTitleItem35.Text = "Zoom In (Ctrl+Add)"
        toolTipItem51.LeftIndent = 6
        toolTipItem51.Text = "Zoom in to get a close-up view of the report."
        superToolTip44.Items.Add(toolTipTitleItem35)
        superToolTip44.Items.Add(toolTipItem51)
        superToolTip44.MaxWidth = 210
        Me.CommandBarItem45.SuperTip = superToolTip44
        Me.CommandBarItem46.Caption = "Zoom Out"
        Me.CommandBarItem46.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ZoomOut
        Me.CommandBarItem46.Enabled = False
        Me.CommandBarItem46.Id = 48
        Me.CommandBarItem46.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Subtract), System.Windows.Forms.Keys))
        Me.CommandBarItem46.Name = "CommandBarItem46"
        superToolTip45.FixedTooltipWidth = True
        toolTipTitleItem36.Text = "Zoom Out (Ctrl+Subtract)"
        toolTipItem52.LeftIndent = 6
        toolTipItem52.Text = "Zoom out to see more of the report at a reduced size."
        superToolTip45.Items.Add(toolTipTitleItem36)
        superToolTip45.Items.Add(toolTipItem52)
        superToolTip45.MaxWidth = 210
        Me.CommandBarItem46.SuperTip = superToolTip45
        Me.BarEditItem1.Edit = Me.RecentlyUsedItemsComboBox1
        Me.BarEditItem1.EditWidth = 140
        Me.BarEditItem1.Id = 49
        Me.BarEditItem1.Name = "BarEditItem1"
        superToolTip46.FixedTooltipWidth = True
        toolTipTitleItem37.Text = "Font"
        toolTipItem53.LeftIndent = 6
        toolTipItem53.Text = "Change the font face."
        superToolTip46.Items.Add(toolTipTitleItem37)
        superToolTip46.Items.Add(toolTipItem53)
        superToolTip46.MaxWidth = 210
        Me.BarEditItem1.SuperTip = superToolTip46
        Me.RecentlyUsedItemsComboBox1.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.RecentlyUsedItemsComboBox1.AppearanceDropDown.Options.UseFont = True
        Me.RecentlyUsedItemsComboBox1.AutoHeight = False
        Me.RecentlyUsedItemsComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RecentlyUsedItemsComboBox1.Name = "RecentlyUsedItemsComboBox1"
        Me.BarEditItem2.Edit = Me.DesignRepositoryItemComboBox1
        Me.BarEditItem2.EditWidth = 65
        Me.BarEditItem2.Id = 50
        Me.BarEditItem2.Name = "BarEditItem2"
        superToolTip47.FixedTooltipWidth = True
        toolTipTitleItem38.Text = "Font Size"
        toolTipItem54.LeftIndent = 6
        toolTipItem54.Text = "Change the font size."
        superToolTip47.Items.Add(toolTipTitleItem38)
        superToolTip47.Items.Add(toolTipItem54)
        superToolTip47.MaxWidth = 210
        Me.BarEditItem2.SuperTip = superToolTip47
        Me.DesignRepositoryItemComboBox1.AutoHeight = False
        Me.DesignRepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DesignRepositoryItemComboBox1.Name = "DesignRepositoryItemComboBox1"
        Me.BarDockPanelsListItem1.Caption = "Windows"
        Me.BarDockPanelsListItem1.Id = 51
        Me.BarDockPanelsListItem1.Name = "BarDockPanelsListItem1"
        Me.BarDockPanelsListItem1.ShowCustomizationItem = False
        Me.BarDockPanelsListItem1.ShowDockPanels = True
        Me.BarDockPanelsListItem1.ShowToolbars = False
        superToolTip48.FixedTooltipWidth = True
        toolTipTitleItem39.Text = "Show/Hide Windows"
        toolTipItem55.LeftIndent = 6
        toolTipItem55.Text = "Show or hide the Toolbox, Report Explorer, Field List and Property Grid windows."
        superToolTip48.Items.Add(toolTipTitleItem39)
        superToolTip48.Items.Add(toolTipItem55)
        superToolTip48.MaxWidth = 210
        Me.BarDockPanelsListItem1.SuperTip = superToolTip48
        Me.ScriptsCommandBarItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.ScriptsCommandBarItem1.Caption = "Scripts"
        Me.ScriptsCommandBarItem1.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.ShowScriptsTab
        Me.ScriptsCommandBarItem1.Enabled = False
        Me.ScriptsCommandBarItem1.Id = 52
        Me.ScriptsCommandBarItem1.Name = "ScriptsCommandBarItem1"
        superToolTip49.FixedTooltipWidth = True
        toolTipTitleItem40.Text = "Show/Hide Scripts"
        toolTipItem56.LeftIndent = 6
        toolTipItem56.Text = "Show or hide the Scripts Editor."
        superToolTip49.Items.Add(toolTipTitleItem40)
        superToolTip49.Items.Add(toolTipItem56)
        superToolTip49.MaxWidth = 210
        Me.ScriptsCommandBarItem1.SuperTip = superToolTip49
        Me.CommandBarItem47.Caption = "Back"
        Me.CommandBarItem47.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlBackward
        Me.CommandBarItem47.Enabled = False
        Me.CommandBarItem47.Id = 53
        Me.CommandBarItem47.Name = "CommandBarItem47"
        superToolTip50.FixedTooltipWidth = True
        toolTipTitleItem41.Text = "Back"
        toolTipItem57.LeftIndent = 6
        toolTipItem57.Text = "Move back to the previous page."
        superToolTip50.Items.Add(toolTipTitleItem41)
        superToolTip50.Items.Add(toolTipItem57)
        superToolTip50.MaxWidth = 210
        Me.CommandBarItem47.SuperTip = superToolTip50
        Me.CommandBarItem48.Caption = "Forward"
        Me.CommandBarItem48.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlForward
        Me.CommandBarItem48.Enabled = False
        Me.CommandBarItem48.Id = 54
        Me.CommandBarItem48.Name = "CommandBarItem48"
        superToolTip51.FixedTooltipWidth = True
        toolTipTitleItem42.Text = "Forward"
        toolTipItem58.LeftIndent = 6
        toolTipItem58.Text = "Move forward to the next page."
        superToolTip51.Items.Add(toolTipTitleItem42)
        superToolTip51.Items.Add(toolTipItem58)
        superToolTip51.MaxWidth = 210
        Me.CommandBarItem48.SuperTip = superToolTip51
        Me.CommandBarItem49.Caption = "Home"
        Me.CommandBarItem49.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlHome
        Me.CommandBarItem49.Enabled = False
        Me.CommandBarItem49.Id = 55
        Me.CommandBarItem49.Name = "CommandBarItem49"
        superToolTip52.FixedTooltipWidth = True
        toolTipTitleItem43.Text = "Home"
        toolTipItem59.LeftIndent = 6
        toolTipItem59.Text = "Display the home page."
        superToolTip52.Items.Add(toolTipTitleItem43)
        superToolTip52.Items.Add(toolTipItem59)
        superToolTip52.MaxWidth = 210
        Me.CommandBarItem49.SuperTip = superToolTip52
        Me.CommandBarItem50.Caption = "Refresh"
        Me.CommandBarItem50.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlRefresh
        Me.CommandBarItem50.Enabled = False
        Me.CommandBarItem50.Id = 56
        Me.CommandBarItem50.Name = "CommandBarItem50"
        superToolTip53.FixedTooltipWidth = True
        toolTipTitleItem44.Text = "Refresh"
        toolTipItem60.LeftIndent = 6
        toolTipItem60.Text = "Refresh this page."
        superToolTip53.Items.Add(toolTipTitleItem44)
        superToolTip53.Items.Add(toolTipItem60)
        superToolTip53.MaxWidth = 210
        Me.CommandBarItem50.SuperTip = superToolTip53
        Me.CommandBarItem51.Caption = "Find"
        Me.CommandBarItem51.Command = DevExpress.XtraReports.UserDesigner.ReportCommand.HtmlFind
        Me.CommandBarItem51.Enabled = False
        Me.CommandBarItem51.Id = 57
        Me.CommandBarItem51.Name = "CommandBarItem51"
        superToolTip54.FixedTooltipWidth = True
        toolTipTitleItem45.Text = "Find"
        toolTipItem61.LeftIndent = 6
        toolTipItem61.Text = "Find the text on this page."
        superToolTip54.Items.Add(toolTipTitleItem45)
        superToolTip54.Items.Add(toolTipItem61)
        superToolTip54.MaxWidth = 210
        Me.CommandBarItem51.SuperTip = superToolTip54
        Me.XrDesignBarButtonGroup2.Id = 61
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem24)
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem25)
        Me.XrDesignBarButtonGroup2.ItemLinks.Add(Me.CommandBarItem26)
        Me.XrDesignBarButtonGroup2.Name = "XrDesignBarButtonGroup2"
        Me.XrDesignBarButtonGroup4.Id = 63
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem1)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem2)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem3)
        Me.XrDesignBarButtonGroup4.ItemLinks.Add(Me.CommandBarItem4)
        Me.XrDesignBarButtonGroup4.Name = "XrDesignBarButtonGroup4"
        Me.XrDesignBarButtonGroup5.Id = 64
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem5)
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem6)
        Me.XrDesignBarButtonGroup5.ItemLinks.Add(Me.CommandBarItem7)
        Me.XrDesignBarButtonGroup5.Name = "XrDesignBarButtonGroup5"
        Me.XrDesignBarButtonGroup6.Id = 65
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem9)
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem8)
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem10)
        Me.XrDesignBarButtonGroup6.ItemLinks.Add(Me.CommandBarItem11)
        Me.XrDesignBarButtonGroup6.Name = "XrDesignBarButtonGroup6"
        Me.XrDesignBarButtonGroup7.Id = 66
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem12)
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem13)
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem14)
        Me.XrDesignBarButtonGroup7.ItemLinks.Add(Me.CommandBarItem15)
        Me.XrDesignBarButtonGroup7.Name = "XrDesignBarButtonGroup7"
        Me.XrDesignBarButtonGroup8.Id = 67
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem16)
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem17)
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem18)
        Me.XrDesignBarButtonGroup8.ItemLinks.Add(Me.CommandBarItem19)
        Me.XrDesignBarButtonGroup8.Name = "XrDesignBarButtonGroup8"
        Me.XrDesignBarButtonGroup9.Id = 68
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem20)
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem21)
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem22)
        Me.XrDesignBarButtonGroup9.ItemLinks.Add(Me.CommandBarItem23)
        Me.XrDesignBarButtonGroup9.Name = "XrDesignBarButtonGroup9"
        Me.PrintPreviewBarItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem2.Caption = "Bookmarks"
        Me.PrintPreviewBarItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap
        Me.PrintPreviewBarItem2.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem2.Enabled = False
        Me.PrintPreviewBarItem2.Id = 70
        Me.PrintPreviewBarItem2.Name = "PrintPreviewBarItem2"
        superToolTip55.FixedTooltipWidth = True
        toolTipTitleItem46.Text = "Document Map"
        toolTipItem62.LeftIndent = 6
        toolTipItem62.Text = "Open the Document Map, which allows you to navigate through a structural view of" & _
    " the document."
        superToolTip55.Items.Add(toolTipTitleItem46)
        superToolTip55.Items.Add(toolTipItem62)
        superToolTip55.MaxWidth = 210
        Me.PrintPreviewBarItem2.SuperTip = superToolTip55
        Me.PrintPreviewBarItem3.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem3.Caption = "Parameters"
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Parameters
        Me.PrintPreviewBarItem3.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem3.Enabled = False
        Me.PrintPreviewBarItem3.Id = 71
        Me.PrintPreviewBarItem3.Name = "PrintPreviewBarItem3"
        superToolTip56.FixedTooltipWidth = True
        toolTipTitleItem47.Text = "Parameters"
        toolTipItem63.LeftIndent = 6
        toolTipItem63.Text = "Open the Parameters pane, which allows you to enter values for report parameters." & _
    ""
        superToolTip56.Items.Add(toolTipTitleItem47)
        superToolTip56.Items.Add(toolTipItem63)
        superToolTip56.MaxWidth = 210
        Me.PrintPreviewBarItem3.SuperTip = superToolTip56
        Me.PrintPreviewBarItem4.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem4.Caption = "Find"
        Me.PrintPreviewBarItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem4.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem4.Enabled = False
        Me.PrintPreviewBarItem4.Id = 72
        Me.PrintPreviewBarItem4.Name = "PrintPreviewBarItem4"
        superToolTip57.FixedTooltipWidth = True
        toolTipTitleItem48.Text = "Find"
        toolTipItem64.LeftIndent = 6
        toolTipItem64.Text = "Show the Find dialog to find text in the document."
        superToolTip57.Items.Add(toolTipTitleItem48)
        superToolTip57.Items.Add(toolTipItem64)
        superToolTip57.MaxWidth = 210
        Me.PrintPreviewBarItem4.SuperTip = superToolTip57
        Me.PrintPreviewBarItem5.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem5.Caption = "Thumbnails"
        Me.PrintPreviewBarItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Thumbnails
        Me.PrintPreviewBarItem5.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem5.Enabled = False
        Me.PrintPreviewBarItem5.Id = 73
        Me.PrintPreviewBarItem5.Name = "PrintPreviewBarItem5"
        superToolTip58.FixedTooltipWidth = True
        toolTipTitleItem49.Text = "Thumbnails"
        toolTipItem65.LeftIndent = 6
        toolTipItem65.Text = "Open the Thumbnails, which allows you to navigate through the document."
        superToolTip58.Items.Add(toolTipTitleItem49)
        superToolTip58.Items.Add(toolTipItem65)
        superToolTip58.MaxWidth = 210
        Me.PrintPreviewBarItem5.SuperTip = superToolTip58
        Me.PrintPreviewBarItem6.Caption = "Options"
        Me.PrintPreviewBarItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Customize
        Me.PrintPreviewBarItem6.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem6.Enabled = False
        Me.PrintPreviewBarItem6.Id = 74
        Me.PrintPreviewBarItem6.Name = "PrintPreviewBarItem6"
        superToolTip59.FixedTooltipWidth = True
        toolTipTitleItem50.Text = "Options"
        toolTipItem66.LeftIndent = 6
        toolTipItem66.Text = "Open the Print Options dialog, in which you can change printing options."
        superToolTip59.Items.Add(toolTipTitleItem50)
        superToolTip59.Items.Add(toolTipItem66)
        superToolTip59.MaxWidth = 210
        Me.PrintPreviewBarItem6.SuperTip = superToolTip59
        Me.PrintPreviewBarItem7.Caption = "Print"
        Me.PrintPreviewBarItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem7.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem7.Enabled = False
        Me.PrintPreviewBarItem7.Id = 75
        Me.PrintPreviewBarItem7.Name = "PrintPreviewBarItem7"
        superToolTip60.FixedTooltipWidth = True
        toolTipTitleItem51.Text = "Print (Ctrl+P)"
        toolTipItem67.LeftIndent = 6
        toolTipItem67.Text = "Select a printer, number of copies and other printing options before printing."
        superToolTip60.Items.Add(toolTipTitleItem51)
        superToolTip60.Items.Add(toolTipItem67)
        superToolTip60.MaxWidth = 210
        Me.PrintPreviewBarItem7.SuperTip = superToolTip60
        Me.PrintPreviewBarItem8.Caption = "Quick Print"
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        Me.PrintPreviewBarItem8.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem8.Enabled = False
        Me.PrintPreviewBarItem8.Id = 76
        Me.PrintPreviewBarItem8.Name = "PrintPreviewBarItem8"
        superToolTip61.FixedTooltipWidth = True
        toolTipTitleItem52.Text = "Quick Print"
        toolTipItem68.LeftIndent = 6
        toolTipItem68.Text = "Send the document directly to the default printer without making changes."
        superToolTip61.Items.Add(toolTipTitleItem52)
        superToolTip61.Items.Add(toolTipItem68)
        superToolTip61.MaxWidth = 210
        Me.PrintPreviewBarItem8.SuperTip = superToolTip61
        Me.PrintPreviewBarItem9.Caption = "Custom Margins..."
        Me.PrintPreviewBarItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem9.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem9.Enabled = False
        Me.PrintPreviewBarItem9.Id = 77
        Me.PrintPreviewBarItem9.Name = "PrintPreviewBarItem9"
        superToolTip62.FixedTooltipWidth = True
        toolTipTitleItem53.Text = "Page Setup"
        toolTipItem69.LeftIndent = 6
        toolTipItem69.Text = "Show the Page Setup dialog."
        superToolTip62.Items.Add(toolTipTitleItem53)
        superToolTip62.Items.Add(toolTipItem69)
        superToolTip62.MaxWidth = 210
        Me.PrintPreviewBarItem9.SuperTip = superToolTip62
        Me.PrintPreviewBarItem10.Caption = "Header/Footer"
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageHF
        Me.PrintPreviewBarItem10.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem10.Enabled = False
        Me.PrintPreviewBarItem10.Id = 78
        Me.PrintPreviewBarItem10.Name = "PrintPreviewBarItem10"
        superToolTip63.FixedTooltipWidth = True
        toolTipTitleItem54.Text = "Header and Footer"
        toolTipItem70.LeftIndent = 6
        toolTipItem70.Text = "Edit the header and footer of the document."
        superToolTip63.Items.Add(toolTipTitleItem54)
        superToolTip63.Items.Add(toolTipItem70)
        superToolTip63.MaxWidth = 210
        Me.PrintPreviewBarItem10.SuperTip = superToolTip63
        Me.PrintPreviewBarItem11.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem11.Caption = "Scale"
        Me.PrintPreviewBarItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem11.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem11.Enabled = False
        Me.PrintPreviewBarItem11.Id = 79
        Me.PrintPreviewBarItem11.Name = "PrintPreviewBarItem11"
        superToolTip64.FixedTooltipWidth = True
        toolTipTitleItem55.Text = "Scale"
        toolTipItem71.LeftIndent = 6
        toolTipItem71.Text = "Stretch or shrink the printed output to a percentage of its actual size."
        superToolTip64.Items.Add(toolTipTitleItem55)
        superToolTip64.Items.Add(toolTipItem71)
        superToolTip64.MaxWidth = 210
        Me.PrintPreviewBarItem11.SuperTip = superToolTip64
        Me.PrintPreviewBarItem12.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem12.Caption = "Pointer"
        Me.PrintPreviewBarItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Pointer
        Me.PrintPreviewBarItem12.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem12.Enabled = False
        Me.PrintPreviewBarItem12.GroupIndex = 1
        Me.PrintPreviewBarItem12.Id = 80

    End Sub


End Class
