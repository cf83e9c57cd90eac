Partial Class frmReport_Design
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport_Design))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim XRDesignPanelListener1 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener2 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener3 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener4 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener5 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener6 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener7 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Dim XRDesignPanelListener8 As DevExpress.XtraReports.UserDesigner.XRDesignPanelListener = New DevExpress.XtraReports.UserDesigner.XRDesignPanelListener()
        Me.PrintPreviewBarItem50.ItemAppearance.Hovered.Options.UseFont = True
        Me.PrintPreviewBarItem50.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewBarItem50.ItemAppearance.Normal.Options.UseFont = True
        Me.PrintPreviewBarItem50.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewBarItem50.ItemAppearance.Pressed.Options.UseFont = True
        Me.PrintPreviewBarItem50.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewBarItem50.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.PrintPreviewBarItem50.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewBarItem50.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.PrintPreviewBarItem50.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewBarItem50.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.PrintPreviewBarItem50.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewBarItem50.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.PrintPreviewBarItem50.Name = "PrintPreviewBarItem50"
        Me.PrintPreviewBarItem50.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        Me.BarButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarButtonItem1.Enabled = False
        Me.BarButtonItem1.Id = 122
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.PrintPreviewStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PrintPreviewStaticItem2.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.PrintPreviewStaticItem2.Caption = "100%"
        Me.PrintPreviewStaticItem2.Id = 123
        Me.PrintPreviewStaticItem2.Name = "PrintPreviewStaticItem2"
        Me.PrintPreviewStaticItem2.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem2.Type = "ZoomFactorText"
        Me.ZoomTrackBarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ZoomTrackBarEditItem1.ContextSpecifier = Me.XrDesignRibbonController1
        Me.ZoomTrackBarEditItem1.Edit = Me.RepositoryItemZoomTrackBar1
        Me.ZoomTrackBarEditItem1.EditWidth = 140
        Me.ZoomTrackBarEditItem1.Id = 124
        Me.ZoomTrackBarEditItem1.Name = "ZoomTrackBarEditItem1"
        Me.ZoomTrackBarEditItem1.Range = New Integer() {10, 500}
        Me.RepositoryItemZoomTrackBar1.Alignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemZoomTrackBar1.AllowFocused = False
        Me.RepositoryItemZoomTrackBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemZoomTrackBar1.Maximum = 180
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        Me.RepositoryItemZoomTrackBar1.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.ArrowDownRight
        Me.RibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage1.Appearance.Options.UseFont = True
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.XrDesignRibbonPageGroup2, Me.XrDesignRibbonPageGroup3, Me.XrDesignRibbonPageGroup4, Me.XrDesignRibbonPageGroup5, Me.XrDesignRibbonPageGroup7, Me.XrDesignRibbonPageGroup8, Me.RibbonPageGroup1, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Designer"
        Me.XrDesignRibbonPageGroup2.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem39)
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem40)
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem41)
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem42, True)
        Me.XrDesignRibbonPageGroup2.ItemLinks.Add(Me.CommandBarItem43)
        Me.XrDesignRibbonPageGroup2.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Edit
        Me.XrDesignRibbonPageGroup2.Name = "XrDesignRibbonPageGroup2"
        Me.XrDesignRibbonPageGroup2.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup2.Text = "Edit"
        Me.XrDesignRibbonPageGroup3.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup3.ItemLinks.Add(Me.BarEditItem1, False, "", "", True)
        Me.XrDesignRibbonPageGroup3.ItemLinks.Add(Me.BarEditItem2, False, "", "", True)
        Me.XrDesignRibbonPageGroup3.ItemLinks.Add(Me.XrDesignBarButtonGroup2)
        Me.XrDesignRibbonPageGroup3.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Font
        Me.XrDesignRibbonPageGroup3.Name = "XrDesignRibbonPageGroup3"
        Me.XrDesignRibbonPageGroup3.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup3.Text = "Font"
        Me.XrDesignRibbonPageGroup4.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup4.ItemLinks.Add(Me.XrDesignBarButtonGroup4)
        Me.XrDesignRibbonPageGroup4.ItemLinks.Add(Me.XrDesignBarButtonGroup5)
        Me.XrDesignRibbonPageGroup4.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Alignment
        Me.XrDesignRibbonPageGroup4.Name = "XrDesignRibbonPageGroup4"
        Me.XrDesignRibbonPageGroup4.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup4.Text = "Alignment"
        Me.XrDesignRibbonPageGroup4.Visible = False
        Me.XrDesignRibbonPageGroup5.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup5.ItemLinks.Add(Me.XrDesignBarButtonGroup6)
        Me.XrDesignRibbonPageGroup5.ItemLinks.Add(Me.XrDesignBarButtonGroup7)
        Me.XrDesignRibbonPageGroup5.ItemLinks.Add(Me.XrDesignBarButtonGroup8)
        Me.XrDesignRibbonPageGroup5.ItemLinks.Add(Me.XrDesignBarButtonGroup9)
        Me.XrDesignRibbonPageGroup5.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.SizeAndLayout
        Me.XrDesignRibbonPageGroup5.Name = "XrDesignRibbonPageGroup5"
        Me.XrDesignRibbonPageGroup5.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup5.Text = "Layout"
        Me.XrDesignRibbonPageGroup5.Visible = False
        Me.XrDesignRibbonPageGroup7.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup7.ItemLinks.Add(Me.BarDockPanelsListItem1)
        Me.XrDesignRibbonPageGroup7.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.View
        Me.XrDesignRibbonPageGroup7.Name = "XrDesignRibbonPageGroup7"
        Me.XrDesignRibbonPageGroup7.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup7.Text = "View"
        Me.XrDesignRibbonPageGroup8.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup8.ItemLinks.Add(Me.ScriptsCommandBarItem1)
        Me.XrDesignRibbonPageGroup8.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Scripts
        Me.XrDesignRibbonPageGroup8.Name = "XrDesignRibbonPageGroup8"
        Me.XrDesignRibbonPageGroup8.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup8.Text = "Scripts"
        Me.XrDesignRibbonPageGroup8.Visible = False
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem30)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem28)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem29)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.CommandBarItem27)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Alignment"
        Me.RibbonPageGroup3.AllowTextClipping = False
        Me.RibbonPageGroup3.ItemLinks.Add(Me.CommandColorBarItem1)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.CommandColorBarItem2)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        Me.RibbonPageGroup3.Text = "Color"
        Me.RibbonPage4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage4.Appearance.Options.UseFont = True
        Me.RibbonPage4.ContextSpecifier = Me.XrDesignRibbonController1
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PrintPreviewRibbonPageGroup2, Me.PrintPreviewRibbonPageGroup3, Me.PrintPreviewRibbonPageGroup4, Me.PrintPreviewRibbonPageGroup5})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Preview"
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
        Me.PrintPreviewRibbonPageGroup3.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup3.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem10)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem11)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem30)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem28)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem29)
        Me.PrintPreviewRibbonPageGroup3.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.PageSetup
        Me.PrintPreviewRibbonPageGroup3.Name = "PrintPreviewRibbonPageGroup3"
        SuperToolTip1.FixedTooltipWidth = True
        ToolTipTitleItem1.Text = "Page Setup"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Show the Page Setup dialog."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.MaxWidth = 210
        Me.PrintPreviewRibbonPageGroup3.SuperTip = SuperToolTip1
        Me.PrintPreviewRibbonPageGroup3.Text = "Page Setup"
        Me.PrintPreviewRibbonPageGroup4.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup4.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem4)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem5)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem2)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem19)
        Me.PrintPreviewRibbonPageGroup4.ItemLinks.Add(Me.PrintPreviewBarItem20)
        Me.PrintPreviewRibbonPageGroup4.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Navigation
        Me.PrintPreviewRibbonPageGroup4.Name = "PrintPreviewRibbonPageGroup4"
        Me.PrintPreviewRibbonPageGroup4.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup4.Text = "Navigation"
        Me.PrintPreviewRibbonPageGroup5.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup5.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem12)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem13)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem14)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem15)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem17)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem16)
        Me.PrintPreviewRibbonPageGroup5.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Zoom
        Me.PrintPreviewRibbonPageGroup5.Name = "PrintPreviewRibbonPageGroup5"
        Me.PrintPreviewRibbonPageGroup5.ShowCaptionButton = False
        Me.PrintPreviewRibbonPageGroup5.Text = "Zoom"
        Me.RibbonPage2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RibbonPage2.Appearance.Options.UseFont = True
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.XrDesignRibbonPageGroup6})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "RibbonPageGroup2"
        Me.XrDesignRibbonPageGroup6.AllowTextClipping = False
        Me.XrDesignRibbonPageGroup6.ItemLinks.Add(Me.CommandBarItem46)
        Me.XrDesignRibbonPageGroup6.ItemLinks.Add(Me.CommandBarItem44)
        Me.XrDesignRibbonPageGroup6.ItemLinks.Add(Me.CommandBarItem45)
        Me.XrDesignRibbonPageGroup6.Kind = DevExpress.XtraReports.UserDesigner.XRDesignRibbonPageGroupKind.Zoom
        Me.XrDesignRibbonPageGroup6.Name = "XrDesignRibbonPageGroup6"
        Me.XrDesignRibbonPageGroup6.ShowCaptionButton = False
        Me.XrDesignRibbonPageGroup6.Text = "Zoom"
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewStaticItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem1, True)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ProgressBarEditItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewBarItem50)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewStaticItem2)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ZoomTrackBarEditItem1)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 454)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1359, 31)
        Me.XrDesignDockManager1.Form = Me
        Me.XrDesignDockManager1.HiddenPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.ErrorListDockPanel1, Me.panelContainer1, Me.ToolBoxDockPanel1})
        Me.XrDesignDockManager1.ImageStream = CType(resources.GetObject("XrDesignDockManager1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.XrDesignDockManager1.SavedVisiblePanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.panelContainer1, Me.ToolBoxDockPanel1})
        Me.XrDesignDockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl"})
        Me.ErrorListDockPanel1.Controls.Add(Me.ErrorListDockPanel1_Container)
        Me.ErrorListDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.ErrorListDockPanel1.ID = New System.Guid("5a9a01fd-6e95-4e81-a8c4-ac63153d7488")
        Me.ErrorListDockPanel1.Location = New System.Drawing.Point(165, 262)
        Me.ErrorListDockPanel1.Name = "ErrorListDockPanel1"
        Me.ErrorListDockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.ErrorListDockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.ErrorListDockPanel1.SavedIndex = 2
        Me.ErrorListDockPanel1.Size = New System.Drawing.Size(944, 200)
        Me.ErrorListDockPanel1.Text = "Scripts Errors"
        Me.ErrorListDockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.ErrorListDockPanel1_Container.Location = New System.Drawing.Point(4, 39)
        Me.ErrorListDockPanel1_Container.Name = "ErrorListDockPanel1_Container"
        Me.ErrorListDockPanel1_Container.Size = New System.Drawing.Size(936, 157)
        Me.ErrorListDockPanel1_Container.TabIndex = 0
        Me.panelContainer1.Controls.Add(Me.panelContainer2)
        Me.panelContainer1.Controls.Add(Me.PropertyGridDockPanel1)
        Me.panelContainer1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.panelContainer1.ID = New System.Guid("72d28178-82a2-440d-8955-d6822d63ec1a")
        Me.panelContainer1.Location = New System.Drawing.Point(1109, 131)
        Me.panelContainer1.Name = "panelContainer1"
        Me.panelContainer1.OriginalSize = New System.Drawing.Size(250, 200)
        Me.panelContainer1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.panelContainer1.SavedIndex = 0
        Me.panelContainer1.Size = New System.Drawing.Size(250, 323)
        Me.panelContainer1.Text = "panelContainer1"
        Me.panelContainer1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.panelContainer2.ActiveChild = Me.GroupAndSortDockPanel1
        Me.panelContainer2.Controls.Add(Me.GroupAndSortDockPanel1)
        Me.panelContainer2.Controls.Add(Me.ReportExplorerDockPanel1)
        Me.panelContainer2.Controls.Add(Me.FieldListDockPanel1)
        Me.panelContainer2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.panelContainer2.ID = New System.Guid("20db613c-e54d-4aca-947e-b20738a6611a")
        Me.panelContainer2.Location = New System.Drawing.Point(0, 0)
        Me.panelContainer2.Name = "panelContainer2"
        Me.panelContainer2.OriginalSize = New System.Drawing.Size(250, 165)
        Me.panelContainer2.Size = New System.Drawing.Size(250, 162)
        Me.panelContainer2.Tabbed = True
        Me.panelContainer2.Text = "panelContainer2"
        Me.GroupAndSortDockPanel1.Controls.Add(Me.GroupAndSortDockPanel1_Container)
        Me.GroupAndSortDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.GroupAndSortDockPanel1.ID = New System.Guid("4bab159e-c495-4d67-87dc-f4e895da443e")
        Me.GroupAndSortDockPanel1.Location = New System.Drawing.Point(5, 23)
        Me.GroupAndSortDockPanel1.Name = "GroupAndSortDockPanel1"
        Me.GroupAndSortDockPanel1.OriginalSize = New System.Drawing.Size(241, 94)
        Me.GroupAndSortDockPanel1.Size = New System.Drawing.Size(241, 106)
        Me.GroupAndSortDockPanel1.Text = "Group and Sort"
        Me.GroupAndSortDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.GroupAndSortDockPanel1_Container.Name = "GroupAndSortDockPanel1_Container"
        Me.GroupAndSortDockPanel1_Container.Size = New System.Drawing.Size(241, 106)
        Me.GroupAndSortDockPanel1_Container.TabIndex = 0
        Me.ReportExplorerDockPanel1.Controls.Add(Me.ReportExplorerDockPanel1_Container)
        Me.ReportExplorerDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.ReportExplorerDockPanel1.ID = New System.Guid("fb3ec6cc-3b9b-4b9c-91cf-cff78c1edbf1")
        Me.ReportExplorerDockPanel1.Location = New System.Drawing.Point(5, 23)
        Me.ReportExplorerDockPanel1.Name = "ReportExplorerDockPanel1"
        Me.ReportExplorerDockPanel1.OriginalSize = New System.Drawing.Size(241, 94)
        Me.ReportExplorerDockPanel1.Size = New System.Drawing.Size(241, 106)
        Me.ReportExplorerDockPanel1.Text = "Report Explorer"
        Me.ReportExplorerDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.ReportExplorerDockPanel1_Container.Name = "ReportExplorerDockPanel1_Container"
        Me.ReportExplorerDockPanel1_Container.Size = New System.Drawing.Size(241, 106)
        Me.ReportExplorerDockPanel1_Container.TabIndex = 0
        Me.FieldListDockPanel1.Controls.Add(Me.FieldListDockPanel1_Container)
        Me.FieldListDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.FieldListDockPanel1.ID = New System.Guid("faf69838-a93f-4114-83e8-d0d09cc5ce95")
        Me.FieldListDockPanel1.Location = New System.Drawing.Point(5, 23)
        Me.FieldListDockPanel1.Name = "FieldListDockPanel1"
        Me.FieldListDockPanel1.OriginalSize = New System.Drawing.Size(241, 94)
        Me.FieldListDockPanel1.Size = New System.Drawing.Size(241, 106)
        Me.FieldListDockPanel1.Text = "Field List"
        Me.FieldListDockPanel1_Container.Location = New System.Drawing.Point(0, 0)
        Me.FieldListDockPanel1_Container.Name = "FieldListDockPanel1_Container"
        Me.FieldListDockPanel1_Container.Size = New System.Drawing.Size(241, 106)
        Me.FieldListDockPanel1_Container.TabIndex = 0
        Me.PropertyGridDockPanel1.Controls.Add(Me.PropertyGridDockPanel1_Container)
        Me.PropertyGridDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.PropertyGridDockPanel1.ID = New System.Guid("b38d12c3-cd06-4dec-b93d-63a0088e495a")
        Me.PropertyGridDockPanel1.Location = New System.Drawing.Point(0, 162)
        Me.PropertyGridDockPanel1.Name = "PropertyGridDockPanel1"
        Me.PropertyGridDockPanel1.OriginalSize = New System.Drawing.Size(250, 163)
        Me.PropertyGridDockPanel1.Size = New System.Drawing.Size(250, 161)
        Me.PropertyGridDockPanel1.Text = "Property Grid"
        Me.PropertyGridDockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.PropertyGridDockPanel1_Container.Name = "PropertyGridDockPanel1_Container"
        Me.PropertyGridDockPanel1_Container.Size = New System.Drawing.Size(241, 134)
        Me.PropertyGridDockPanel1_Container.TabIndex = 0
        Me.ToolBoxDockPanel1.Controls.Add(Me.ToolBoxDockPanel1_Container)
        Me.ToolBoxDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.ToolBoxDockPanel1.ID = New System.Guid("161a5a1a-d9b9-4f06-9ac4-d0c3e507c54f")
        Me.ToolBoxDockPanel1.Location = New System.Drawing.Point(0, 131)
        Me.ToolBoxDockPanel1.Name = "ToolBoxDockPanel1"
        Me.ToolBoxDockPanel1.OriginalSize = New System.Drawing.Size(165, 200)
        Me.ToolBoxDockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.ToolBoxDockPanel1.SavedIndex = 0
        Me.ToolBoxDockPanel1.Size = New System.Drawing.Size(165, 323)
        Me.ToolBoxDockPanel1.Text = "Toolbox"
        Me.ToolBoxDockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
        Me.ToolBoxDockPanel1_Container.Location = New System.Drawing.Point(4, 23)
        Me.ToolBoxDockPanel1_Container.Name = "ToolBoxDockPanel1_Container"
        Me.ToolBoxDockPanel1_Container.Size = New System.Drawing.Size(156, 296)
        Me.ToolBoxDockPanel1_Container.TabIndex = 0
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
        Me.SimpleButton1.Location = New System.Drawing.Point(1216, 61)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "SimpleButton1"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1359, 485)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "frmReport_Design"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "frmReport_Design"
        CType(Me.XrDesignRibbonController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecentlyUsedItemsComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DesignRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrDesignDockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ErrorListDockPanel1.ResumeLayout(False)
        Me.panelContainer1.ResumeLayout(False)
        Me.panelContainer2.ResumeLayout(False)
        Me.GroupAndSortDockPanel1.ResumeLayout(False)
        Me.ReportExplorerDockPanel1.ResumeLayout(False)
        Me.FieldListDockPanel1.ResumeLayout(False)
        Me.PropertyGridDockPanel1.ResumeLayout(False)
        Me.ToolBoxDockPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
