Partial Class Email_WorkShop
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Email_WorkShop))
        Dim ReduceOperation1 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.Name = "ToggleTableCellsMiddleCenterAlignmentItem1"
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.ToggleTableCellsMiddleRightAlignmentItem1.Caption = "Right"
        Me.ToggleTableCellsMiddleRightAlignmentItem1.Id = 214
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleRightAlignmentItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ToggleTableCellsMiddleRightAlignmentItem1.Name = "ToggleTableCellsMiddleRightAlignmentItem1"
        Me.ToggleTableCellsMiddleRightAlignmentItem1.RibbonStyle = CType((DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText Or DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText), DevExpress.XtraBars.Ribbon.RibbonItemStyles)
        Me.ShowTableOptionsFormItem1.Id = 216
        Me.ShowTableOptionsFormItem1.ImageOptions.Image = CType(resources.GetObject("ShowTableOptionsFormItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ShowTableOptionsFormItem1.ImageOptions.LargeImage = CType(resources.GetObject("ShowTableOptionsFormItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ShowTableOptionsFormItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTableOptionsFormItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ShowTableOptionsFormItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTableOptionsFormItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.ShowTableOptionsFormItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTableOptionsFormItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.ShowTableOptionsFormItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTableOptionsFormItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ShowTableOptionsFormItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTableOptionsFormItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ShowTableOptionsFormItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTableOptionsFormItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ShowTableOptionsFormItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTableOptionsFormItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ShowTableOptionsFormItem1.Name = "ShowTableOptionsFormItem1"
        Me.ChangeFloatingObjectFillColorItem1.Id = 217
        Me.ChangeFloatingObjectFillColorItem1.Name = "ChangeFloatingObjectFillColorItem1"
        Me.ChangeFloatingObjectOutlineColorItem1.Id = 218
        Me.ChangeFloatingObjectOutlineColorItem1.Name = "ChangeFloatingObjectOutlineColorItem1"
        Me.ChangeFloatingObjectOutlineWeightItem1.Edit = Me.RepositoryItemFloatingObjectOutlineWeight1
        Me.ChangeFloatingObjectOutlineWeightItem1.EditValue = 20
        Me.ChangeFloatingObjectOutlineWeightItem1.Id = 219
        Me.ChangeFloatingObjectOutlineWeightItem1.Name = "ChangeFloatingObjectOutlineWeightItem1"
        Me.RepositoryItemFloatingObjectOutlineWeight1.AutoHeight = False
        Me.RepositoryItemFloatingObjectOutlineWeight1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFloatingObjectOutlineWeight1.Control = Me.RichEditControl1
        Me.RepositoryItemFloatingObjectOutlineWeight1.Name = "RepositoryItemFloatingObjectOutlineWeight1"
        Me.ChangeFloatingObjectTextWrapTypeItem1.Id = 220
        Me.ChangeFloatingObjectTextWrapTypeItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectSquareTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTightTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectThroughTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTopAndBottomTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectBehindTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectInFrontOfTextWrapTypeItem1)})
        Me.ChangeFloatingObjectTextWrapTypeItem1.Name = "ChangeFloatingObjectTextWrapTypeItem1"
        Me.SetFloatingObjectSquareTextWrapTypeItem1.Id = 221
        Me.SetFloatingObjectSquareTextWrapTypeItem1.Name = "SetFloatingObjectSquareTextWrapTypeItem1"
        Me.SetFloatingObjectTightTextWrapTypeItem1.Id = 222
        Me.SetFloatingObjectTightTextWrapTypeItem1.Name = "SetFloatingObjectTightTextWrapTypeItem1"
        Me.SetFloatingObjectThroughTextWrapTypeItem1.Id = 223
        Me.SetFloatingObjectThroughTextWrapTypeItem1.Name = "SetFloatingObjectThroughTextWrapTypeItem1"
        Me.SetFloatingObjectTopAndBottomTextWrapTypeItem1.Id = 224
        Me.SetFloatingObjectTopAndBottomTextWrapTypeItem1.Name = "SetFloatingObjectTopAndBottomTextWrapTypeItem1"
        Me.SetFloatingObjectBehindTextWrapTypeItem1.Id = 225
        Me.SetFloatingObjectBehindTextWrapTypeItem1.Name = "SetFloatingObjectBehindTextWrapTypeItem1"
        Me.SetFloatingObjectInFrontOfTextWrapTypeItem1.Id = 226
        Me.SetFloatingObjectInFrontOfTextWrapTypeItem1.Name = "SetFloatingObjectInFrontOfTextWrapTypeItem1"
        Me.ChangeFloatingObjectAlignmentItem1.Id = 227
        Me.ChangeFloatingObjectAlignmentItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTopLeftAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTopCenterAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTopRightAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectMiddleLeftAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectMiddleCenterAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectMiddleRightAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectBottomLeftAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectBottomCenterAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectBottomRightAlignmentItem1)})
        Me.ChangeFloatingObjectAlignmentItem1.Name = "ChangeFloatingObjectAlignmentItem1"
        Me.SetFloatingObjectTopLeftAlignmentItem1.Id = 228
        Me.SetFloatingObjectTopLeftAlignmentItem1.Name = "SetFloatingObjectTopLeftAlignmentItem1"
        Me.SetFloatingObjectTopCenterAlignmentItem1.Id = 229
        Me.SetFloatingObjectTopCenterAlignmentItem1.Name = "SetFloatingObjectTopCenterAlignmentItem1"
        Me.SetFloatingObjectTopRightAlignmentItem1.Id = 230
        Me.SetFloatingObjectTopRightAlignmentItem1.Name = "SetFloatingObjectTopRightAlignmentItem1"
        Me.SetFloatingObjectMiddleLeftAlignmentItem1.Id = 231
        Me.SetFloatingObjectMiddleLeftAlignmentItem1.Name = "SetFloatingObjectMiddleLeftAlignmentItem1"
        Me.SetFloatingObjectMiddleCenterAlignmentItem1.Id = 232
        Me.SetFloatingObjectMiddleCenterAlignmentItem1.Name = "SetFloatingObjectMiddleCenterAlignmentItem1"
        Me.SetFloatingObjectMiddleRightAlignmentItem1.Id = 233
        Me.SetFloatingObjectMiddleRightAlignmentItem1.Name = "SetFloatingObjectMiddleRightAlignmentItem1"
        Me.SetFloatingObjectBottomLeftAlignmentItem1.Id = 234
        Me.SetFloatingObjectBottomLeftAlignmentItem1.Name = "SetFloatingObjectBottomLeftAlignmentItem1"
        Me.SetFloatingObjectBottomCenterAlignmentItem1.Id = 235
        Me.SetFloatingObjectBottomCenterAlignmentItem1.Name = "SetFloatingObjectBottomCenterAlignmentItem1"
        Me.SetFloatingObjectBottomRightAlignmentItem1.Id = 236
        Me.SetFloatingObjectBottomRightAlignmentItem1.Name = "SetFloatingObjectBottomRightAlignmentItem1"
        Me.FloatingObjectBringForwardSubItem1.Id = 237
        Me.FloatingObjectBringForwardSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectBringForwardItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectBringToFrontItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectBringInFrontOfTextItem1)})
        Me.FloatingObjectBringForwardSubItem1.Name = "FloatingObjectBringForwardSubItem1"
        Me.FloatingObjectBringForwardItem1.Id = 238
        Me.FloatingObjectBringForwardItem1.Name = "FloatingObjectBringForwardItem1"
        Me.FloatingObjectBringToFrontItem1.Id = 239
        Me.FloatingObjectBringToFrontItem1.Name = "FloatingObjectBringToFrontItem1"
        Me.FloatingObjectBringInFrontOfTextItem1.Id = 240
        Me.FloatingObjectBringInFrontOfTextItem1.Name = "FloatingObjectBringInFrontOfTextItem1"
        Me.FloatingObjectSendBackwardSubItem1.Id = 241
        Me.FloatingObjectSendBackwardSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectSendBackwardItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectSendToBackItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectSendBehindTextItem1)})
        Me.FloatingObjectSendBackwardSubItem1.Name = "FloatingObjectSendBackwardSubItem1"
        Me.FloatingObjectSendBackwardItem1.Id = 242
        Me.FloatingObjectSendBackwardItem1.Name = "FloatingObjectSendBackwardItem1"
        Me.FloatingObjectSendToBackItem1.Id = 243
        Me.FloatingObjectSendToBackItem1.Name = "FloatingObjectSendToBackItem1"
        Me.FloatingObjectSendBehindTextItem1.Id = 244
        Me.FloatingObjectSendBehindTextItem1.Name = "FloatingObjectSendBehindTextItem1"
        Me.BarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarEditItem1.Caption = "Zoom "
        Me.BarEditItem1.Edit = Me.RepositoryItemZoomTrackBar1
        Me.BarEditItem1.EditWidth = 120
        Me.BarEditItem1.Id = 245
        Me.BarEditItem1.Name = "BarEditItem1"
        Me.RepositoryItemZoomTrackBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemZoomTrackBar1.Minimum = 1
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        Me.RepositoryItemZoomTrackBar1.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.ArrowDownRight
        Me.TableToolsRibbonPageCategory1.Color = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TableToolsRibbonPageCategory1.Control = Me.RichEditControl1
        Me.TableToolsRibbonPageCategory1.Name = "TableToolsRibbonPageCategory1"
        Me.TableToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.TableDesignRibbonPage1, Me.TableLayoutRibbonPage1})
        Me.TableDesignRibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TableDesignRibbonPage1.Appearance.Options.UseFont = True
        Me.TableDesignRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TableStylesRibbonPageGroup1, Me.TableDrawBordersRibbonPageGroup1})
        Me.TableDesignRibbonPage1.Name = "TableDesignRibbonPage1"
        Me.TableStylesRibbonPageGroup1.ItemLinks.Add(Me.GalleryChangeTableStyleItem1)
        Me.TableStylesRibbonPageGroup1.Name = "TableStylesRibbonPageGroup1"
        Me.TableDrawBordersRibbonPageGroup1.AllowTextClipping = False
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBorderLineStyleItem1)
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBorderLineWeightItem1)
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBorderColorItem1, "C")
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBordersItem1, "B")
        Me.TableDrawBordersRibbonPageGroup1.Name = "TableDrawBordersRibbonPageGroup1"
        Me.TableLayoutRibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TableLayoutRibbonPage1.Appearance.Options.UseFont = True
        Me.TableLayoutRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TableTableRibbonPageGroup1, Me.TableRowsAndColumnsRibbonPageGroup1, Me.TableMergeRibbonPageGroup1, Me.TableCellSizeRibbonPageGroup1, Me.TableAlignmentRibbonPageGroup1})
        Me.TableLayoutRibbonPage1.Name = "TableLayoutRibbonPage1"
        Me.TableTableRibbonPageGroup1.ItemLinks.Add(Me.SelectTableElementsItem1, "K")
        Me.TableTableRibbonPageGroup1.ItemLinks.Add(Me.ShowTablePropertiesFormItem1, "O")
        Me.TableTableRibbonPageGroup1.Name = "TableTableRibbonPageGroup1"
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.DeleteTableElementsItem1, "D")
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableRowAboveItem1, True, "A")
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableRowBelowItem1, "E")
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableColumnToLeftItem1, "L")
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableColumnToRightItem1, "R")
        Me.TableRowsAndColumnsRibbonPageGroup1.Name = "TableRowsAndColumnsRibbonPageGroup1"
        Me.TableMergeRibbonPageGroup1.ItemLinks.Add(Me.MergeTableCellsItem1, "M")
        Me.TableMergeRibbonPageGroup1.ItemLinks.Add(Me.ShowSplitTableCellsForm1, "P")
        Me.TableMergeRibbonPageGroup1.Name = "TableMergeRibbonPageGroup1"
        Me.TableCellSizeRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableAutoFitItem1, "F")
        Me.TableCellSizeRibbonPageGroup1.Name = "TableCellSizeRibbonPageGroup1"
        Me.TableAlignmentRibbonPageGroup1.Glyph = CType(resources.GetObject("TableAlignmentRibbonPageGroup1.Glyph"), System.Drawing.Image)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsMiddleLeftAlignmentItem1, "CL")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsMiddleCenterAlignmentItem1, "CC")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsMiddleRightAlignmentItem1, "CR")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ShowTableOptionsFormItem1, "N")
        Me.TableAlignmentRibbonPageGroup1.Name = "TableAlignmentRibbonPageGroup1"
        Me.HomeRibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HomeRibbonPage1.Appearance.Options.UseFont = True
        Me.HomeRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ClipboardRibbonPageGroup1, Me.FontRibbonPageGroup1, Me.ParagraphRibbonPageGroup1, Me.RibbonPageGroup1})
        Me.HomeRibbonPage1.Name = "HomeRibbonPage1"
        ReduceOperation1.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.UntilAvailable
        ReduceOperation1.Group = Nothing
        ReduceOperation1.ItemLinkIndex = 0
        ReduceOperation1.ItemLinksCount = 0
        ReduceOperation1.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.Gallery
        Me.HomeRibbonPage1.ReduceOperations.Add(ReduceOperation1)
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.PasteItem1, "V")
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.CutItem1, "X")
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.CopyItem1, "C")
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.PasteSpecialItem1)
        Me.ClipboardRibbonPageGroup1.Name = "ClipboardRibbonPageGroup1"
        Me.FontRibbonPageGroup1.AllowTextClipping = False
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup1)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup2)
        Me.FontRibbonPageGroup1.Name = "FontRibbonPageGroup1"
        Me.ParagraphRibbonPageGroup1.AllowTextClipping = False
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup4)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup6)
        Me.ParagraphRibbonPageGroup1.Name = "ParagraphRibbonPageGroup1"
        Me.RibbonPageGroup1.AllowTextClipping = False
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ChangePageColorItem1, "PC")
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ChangeParagraphBackColorItem1, "H")
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ChangeFontHighlightColorItem1, "I")
        Me.RibbonPageGroup1.ItemLinks.Add(Me.ChangeFontColorItem1, "FC")
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        ToolTipTitleItem1.Text = "Pattern"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Pattern"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.RibbonPageGroup1.SuperTip = SuperToolTip1
        Me.RibbonPageGroup1.Text = "Pattern"
        Me.InsertRibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.InsertRibbonPage1.Appearance.Options.UseFont = True
        Me.InsertRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TablesRibbonPageGroup1, Me.IllustrationsRibbonPageGroup1, Me.LinksRibbonPageGroup1})
        Me.InsertRibbonPage1.Name = "InsertRibbonPage1"
        Me.TablesRibbonPageGroup1.AllowTextClipping = False
        Me.TablesRibbonPageGroup1.ItemLinks.Add(Me.InsertTableItem1, "T")
        Me.TablesRibbonPageGroup1.Name = "TablesRibbonPageGroup1"
        Me.IllustrationsRibbonPageGroup1.ItemLinks.Add(Me.InsertPictureItem1, "P")
        Me.IllustrationsRibbonPageGroup1.Name = "IllustrationsRibbonPageGroup1"
        Me.LinksRibbonPageGroup1.ItemLinks.Add(Me.InsertBookmarkItem1, "K")
        Me.LinksRibbonPageGroup1.ItemLinks.Add(Me.InsertHyperlinkItem1, "I")
        Me.LinksRibbonPageGroup1.Name = "LinksRibbonPageGroup1"
        Me.ReviewRibbonPage1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ReviewRibbonPage1.Appearance.Options.UseFont = True
        Me.ReviewRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.DocumentProtectionRibbonPageGroup1, Me.DocumentCommentRibbonPageGroup1, Me.DocumentTrackingRibbonPageGroup1})
        Me.ReviewRibbonPage1.Name = "ReviewRibbonPage1"
        Me.DocumentProtectionRibbonPageGroup1.ItemLinks.Add(Me.ProtectDocumentItem1)
        Me.DocumentProtectionRibbonPageGroup1.ItemLinks.Add(Me.UnprotectDocumentItem1)
        Me.DocumentProtectionRibbonPageGroup1.Name = "DocumentProtectionRibbonPageGroup1"
        Me.DocumentCommentRibbonPageGroup1.ItemLinks.Add(Me.NewCommentItem1, "C")
        Me.DocumentCommentRibbonPageGroup1.ItemLinks.Add(Me.DeleteCommentsItem1, "D")
        Me.DocumentCommentRibbonPageGroup1.Name = "DocumentCommentRibbonPageGroup1"
        Me.DocumentTrackingRibbonPageGroup1.ItemLinks.Add(Me.ChangeCommentItem1)
        Me.DocumentTrackingRibbonPageGroup1.Name = "DocumentTrackingRibbonPageGroup1"
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarEditItem1)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 551)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(982, 31)
        Me.SpellChecker1.Culture = New System.Globalization.CultureInfo("en-US")
        Me.SpellChecker1.ParentContainer = Nothing
        Me.SpellChecker1.SpellCheckMode = DevExpress.XtraSpellChecker.SpellCheckMode.AsYouType
        Me.RichEditBarController1.BarItems.Add(Me.UndoItem1)
        Me.RichEditBarController1.BarItems.Add(Me.RedoItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FileNewItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FileOpenItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FileSaveItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FileSaveAsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.QuickPrintItem1)
        Me.RichEditBarController1.BarItems.Add(Me.PrintItem1)
        Me.RichEditBarController1.BarItems.Add(Me.PrintPreviewItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowDocumentPropertiesFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.PasteItem1)
        Me.RichEditBarController1.BarItems.Add(Me.CutItem1)
        Me.RichEditBarController1.BarItems.Add(Me.CopyItem1)
        Me.RichEditBarController1.BarItems.Add(Me.PasteSpecialItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontNameItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontSizeItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FontSizeIncreaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FontSizeDecreaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontBoldItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontItalicItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontUnderlineItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontStrikeoutItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontSuperscriptItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleFontSubscriptItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontColorItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeFontHighlightColorItem1)
        Me.RichEditBarController1.BarItems.Add(Me.MakeTextUpperCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.MakeTextLowerCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.CapitalizeEachWordCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleTextCaseItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleBulletedListItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleNumberingListItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentLeftItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentCenterItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphAlignmentRightItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeParagraphLineSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSingleParagraphSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSesquialteralParagraphSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetDoubleParagraphSpacingItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowLineSpacingFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.AddSpacingBeforeParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.RemoveSpacingBeforeParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.AddSpacingAfterParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.RemoveSpacingAfterParagraphItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeParagraphBackColorItem1)
        Me.RichEditBarController1.BarItems.Add(Me.GalleryChangeStyleItem1)
        Me.RichEditBarController1.BarItems.Add(Me.FindItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ReplaceItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertPageBreakItem21)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertPictureItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertBookmarkItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertHyperlinkItem1)
        Me.RichEditBarController1.BarItems.Add(Me.EditPageHeaderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.EditPageFooterItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertPageNumberItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertPageCountItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTextBoxItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertSymbolItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeSectionPageMarginsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetNormalSectionPageMarginsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetNarrowSectionPageMarginsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetModerateSectionPageMarginsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetWideSectionPageMarginsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowPageMarginsSetupFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeSectionPageOrientationItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetPortraitPageOrientationItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetLandscapePageOrientationItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangeSectionPaperKindItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSectionOneColumnItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSectionTwoColumnsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSectionThreeColumnsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowColumnsSetupFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertPageBreakItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertColumnBreakItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertSectionBreakNextPageItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertSectionBreakEvenPageItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertSectionBreakOddPageItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSectionLineNumberingNoneItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSectionLineNumberingContinuousItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSectionLineNumberingRestartNewPageItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetSectionLineNumberingRestartNewSectionItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleParagraphSuppressLineNumbersItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowLineNumberingFormItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ChangePageColorItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableOfContentsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.UpdateTableOfContentsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.AddParagraphsToTableOfContentItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem1)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem2)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem3)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem4)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem5)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem6)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem7)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem8)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem9)
        Me.RichEditBarController1.BarItems.Add(Me.SetParagraphHeadingLevelItem10)
        Me.RichEditBarController1.BarItems.Add(Me.InsertCaptionPlaceholderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertFiguresCaptionItems1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTablesCaptionItems1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertEquationsCaptionItems1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableOfFiguresPlaceholderItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableOfFiguresItems1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableOfTablesItems1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertTableOfEquationsItems1)
        Me.RichEditBarController1.BarItems.Add(Me.UpdateTableOfFiguresItem1)
        Me.RichEditBarController1.BarItems.Add(Me.InsertMergeFieldItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowAllFieldCodesItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ShowAllFieldResultsItem1)
        Me.RichEditBarController1.BarItems.Add(Me.ToggleViewMergedDataItem1)
    End Sub

End Class
