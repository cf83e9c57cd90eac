Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraRichEdit.UI
Imports System.Runtime.InteropServices

Partial Class Email_WorkShop
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Email_WorkShop))
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        '
        'ToggleLastColumnItem1
        '
        Me.ToggleLastColumnItem1.Name = "ToggleLastColumnItem1"
        '
        'ToggleBandedColumnsItem1
        '
        Me.ToggleBandedColumnsItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.ToggleBandedColumnsItem1.Id = 167
        Me.ToggleBandedColumnsItem1.Name = "ToggleBandedColumnsItem1"
        '
        'GalleryChangeTableStyleItem1
        '
        Me.GalleryChangeTableStyleItem1.CurrentItem = Nothing
        Me.GalleryChangeTableStyleItem1.DeleteItemLink = Nothing
        Me.GalleryChangeTableStyleItem1.Gallery.ColumnCount = 3
        Me.GalleryChangeTableStyleItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.GalleryChangeTableStyleItem1.Gallery.ImageSize = New System.Drawing.Size(65, 46)
        Me.GalleryChangeTableStyleItem1.Id = 168
        Me.GalleryChangeTableStyleItem1.ModifyItemLink = Nothing
        Me.GalleryChangeTableStyleItem1.Name = "GalleryChangeTableStyleItem1"
        Me.GalleryChangeTableStyleItem1.NewItemLink = Nothing
        Me.GalleryChangeTableStyleItem1.PopupGallery = Nothing
        '
        'ChangeTableBorderLineStyleItem1
        '
        Me.ChangeTableBorderLineStyleItem1.Edit = Me.RepositoryItemBorderLineStyle1
        Me.ChangeTableBorderLineStyleItem1.EditWidth = 130
        Me.ChangeTableBorderLineStyleItem1.Id = 169
        Me.ChangeTableBorderLineStyleItem1.Name = "ChangeTableBorderLineStyleItem1"
        '
        'RepositoryItemBorderLineStyle1
        '
        Me.RepositoryItemBorderLineStyle1.AutoHeight = False
        Me.RepositoryItemBorderLineStyle1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineStyle1.Control = Me.RichEditControl1
        Me.RepositoryItemBorderLineStyle1.Name = "RepositoryItemBorderLineStyle1"
        '
        'ChangeTableBorderLineWeightItem1
        '
        Me.ChangeTableBorderLineWeightItem1.Edit = Me.RepositoryItemBorderLineWeight1
        Me.ChangeTableBorderLineWeightItem1.EditValue = 20
        Me.ChangeTableBorderLineWeightItem1.EditWidth = 130
        Me.ChangeTableBorderLineWeightItem1.Id = 170
        Me.ChangeTableBorderLineWeightItem1.Name = "ChangeTableBorderLineWeightItem1"
        '
        'RepositoryItemBorderLineWeight1
        '
        Me.RepositoryItemBorderLineWeight1.AutoHeight = False
        Me.RepositoryItemBorderLineWeight1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineWeight1.Control = Me.RichEditControl1
        Me.RepositoryItemBorderLineWeight1.Name = "RepositoryItemBorderLineWeight1"
        '
        'ChangeTableBorderColorItem1
        '
        Me.ChangeTableBorderColorItem1.Id = 171
        Me.ChangeTableBorderColorItem1.ImageOptions.Image = CType(resources.GetObject("ChangeTableBorderColorItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ChangeTableBorderColorItem1.ImageOptions.LargeImage = CType(resources.GetObject("ChangeTableBorderColorItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ChangeTableBorderColorItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBorderColorItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ChangeTableBorderColorItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBorderColorItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.ChangeTableBorderColorItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBorderColorItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.ChangeTableBorderColorItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBorderColorItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ChangeTableBorderColorItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBorderColorItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.ChangeTableBorderColorItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBorderColorItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ChangeTableBorderColorItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBorderColorItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ChangeTableBorderColorItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBorderColorItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ChangeTableBorderColorItem1.Name = "ChangeTableBorderColorItem1"
        '
        'ChangeTableBordersItem1
        '
        Me.ChangeTableBordersItem1.Id = 172
        Me.ChangeTableBordersItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBordersItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ChangeTableBordersItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBordersItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.ChangeTableBordersItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBordersItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.ChangeTableBordersItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBordersItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ChangeTableBordersItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBordersItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.ChangeTableBordersItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBordersItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ChangeTableBordersItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBordersItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ChangeTableBordersItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ChangeTableBordersItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ChangeTableBordersItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsBottomBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsTopBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsLeftBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsRightBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ResetTableCellsAllBordersItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsOutsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideHorizontalBorderItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideVerticalBorderItem1)})
        Me.ChangeTableBordersItem1.Name = "ChangeTableBordersItem1"
        '
        'ToggleTableCellsBottomBorderItem1
        '
        Me.ToggleTableCellsBottomBorderItem1.Id = 173
        Me.ToggleTableCellsBottomBorderItem1.Name = "ToggleTableCellsBottomBorderItem1"
        '
        'ToggleTableCellsTopBorderItem1
        '
        Me.ToggleTableCellsTopBorderItem1.Id = 174
        Me.ToggleTableCellsTopBorderItem1.Name = "ToggleTableCellsTopBorderItem1"
        '
        'ToggleTableCellsLeftBorderItem1
        '
        Me.ToggleTableCellsLeftBorderItem1.Id = 175
        Me.ToggleTableCellsLeftBorderItem1.Name = "ToggleTableCellsLeftBorderItem1"
        '
        'ToggleTableCellsRightBorderItem1
        '
        Me.ToggleTableCellsRightBorderItem1.Id = 176
        Me.ToggleTableCellsRightBorderItem1.Name = "ToggleTableCellsRightBorderItem1"
        '
        'ResetTableCellsAllBordersItem1
        '
        Me.ResetTableCellsAllBordersItem1.Id = 177
        Me.ResetTableCellsAllBordersItem1.Name = "ResetTableCellsAllBordersItem1"
        '
        'ToggleTableCellsAllBordersItem1
        '
        Me.ToggleTableCellsAllBordersItem1.Id = 178
        Me.ToggleTableCellsAllBordersItem1.Name = "ToggleTableCellsAllBordersItem1"
        '
        'ToggleTableCellsOutsideBorderItem1
        '
        Me.ToggleTableCellsOutsideBorderItem1.Id = 179
        Me.ToggleTableCellsOutsideBorderItem1.Name = "ToggleTableCellsOutsideBorderItem1"
        '
        'ToggleTableCellsInsideBorderItem1
        '
        Me.ToggleTableCellsInsideBorderItem1.Id = 180
        Me.ToggleTableCellsInsideBorderItem1.Name = "ToggleTableCellsInsideBorderItem1"
        '
        'ToggleTableCellsInsideHorizontalBorderItem1
        '
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Id = 181
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Name = "ToggleTableCellsInsideHorizontalBorderItem1"
        '
        'ToggleTableCellsInsideVerticalBorderItem1
        '
        Me.ToggleTableCellsInsideVerticalBorderItem1.Id = 182
        Me.ToggleTableCellsInsideVerticalBorderItem1.Name = "ToggleTableCellsInsideVerticalBorderItem1"
        '
        'SelectTableElementsItem1
        '
        Me.SelectTableElementsItem1.Id = 185
        Me.SelectTableElementsItem1.ImageOptions.Image = CType(resources.GetObject("SelectTableElementsItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.SelectTableElementsItem1.ImageOptions.LargeImage = CType(resources.GetObject("SelectTableElementsItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SelectTableElementsItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SelectTableElementsItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.SelectTableElementsItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SelectTableElementsItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.SelectTableElementsItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SelectTableElementsItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.SelectTableElementsItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SelectTableElementsItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.SelectTableElementsItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SelectTableElementsItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.SelectTableElementsItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SelectTableElementsItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.SelectTableElementsItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SelectTableElementsItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.SelectTableElementsItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SelectTableElementsItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.SelectTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableCellItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableColumnItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableRowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableItem1)})
        Me.SelectTableElementsItem1.Name = "SelectTableElementsItem1"
        '
        'SelectTableCellItem1
        '
        Me.SelectTableCellItem1.Id = 186
        Me.SelectTableCellItem1.Name = "SelectTableCellItem1"
        '
        'SelectTableColumnItem1
        '
        Me.SelectTableColumnItem1.Id = 187
        Me.SelectTableColumnItem1.Name = "SelectTableColumnItem1"
        '
        'SelectTableRowItem1
        '
        Me.SelectTableRowItem1.Id = 188
        Me.SelectTableRowItem1.Name = "SelectTableRowItem1"
        '
        'SelectTableItem1
        '
        Me.SelectTableItem1.Id = 189
        Me.SelectTableItem1.Name = "SelectTableItem1"
        '
        'ShowTablePropertiesFormItem1
        '
        Me.ShowTablePropertiesFormItem1.Id = 190
        Me.ShowTablePropertiesFormItem1.ImageOptions.Image = CType(resources.GetObject("ShowTablePropertiesFormItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ShowTablePropertiesFormItem1.ImageOptions.LargeImage = CType(resources.GetObject("ShowTablePropertiesFormItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ShowTablePropertiesFormItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTablePropertiesFormItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ShowTablePropertiesFormItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTablePropertiesFormItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.ShowTablePropertiesFormItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTablePropertiesFormItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.ShowTablePropertiesFormItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTablePropertiesFormItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ShowTablePropertiesFormItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTablePropertiesFormItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.ShowTablePropertiesFormItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTablePropertiesFormItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ShowTablePropertiesFormItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTablePropertiesFormItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ShowTablePropertiesFormItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowTablePropertiesFormItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ShowTablePropertiesFormItem1.Name = "ShowTablePropertiesFormItem1"
        '
        'DeleteTableElementsItem1
        '
        Me.DeleteTableElementsItem1.Id = 191
        Me.DeleteTableElementsItem1.ImageOptions.Image = CType(resources.GetObject("DeleteTableElementsItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.DeleteTableElementsItem1.ImageOptions.LargeImage = CType(resources.GetObject("DeleteTableElementsItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.DeleteTableElementsItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DeleteTableElementsItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.DeleteTableElementsItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DeleteTableElementsItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.DeleteTableElementsItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DeleteTableElementsItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.DeleteTableElementsItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DeleteTableElementsItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.DeleteTableElementsItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DeleteTableElementsItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.DeleteTableElementsItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DeleteTableElementsItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.DeleteTableElementsItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DeleteTableElementsItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.DeleteTableElementsItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DeleteTableElementsItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.DeleteTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ShowDeleteTableCellsFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableColumnsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableRowsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableItem1)})
        Me.DeleteTableElementsItem1.Name = "DeleteTableElementsItem1"
        '
        'ShowDeleteTableCellsFormItem1
        '
        Me.ShowDeleteTableCellsFormItem1.Id = 192
        Me.ShowDeleteTableCellsFormItem1.Name = "ShowDeleteTableCellsFormItem1"
        '
        'DeleteTableColumnsItem1
        '
        Me.DeleteTableColumnsItem1.Id = 193
        Me.DeleteTableColumnsItem1.Name = "DeleteTableColumnsItem1"
        '
        'DeleteTableRowsItem1
        '
        Me.DeleteTableRowsItem1.Id = 194
        Me.DeleteTableRowsItem1.Name = "DeleteTableRowsItem1"
        '
        'DeleteTableItem1
        '
        Me.DeleteTableItem1.Id = 195
        Me.DeleteTableItem1.Name = "DeleteTableItem1"
        '
        'InsertTableRowAboveItem1
        '
        Me.InsertTableRowAboveItem1.Caption = "Above"
        Me.InsertTableRowAboveItem1.Id = 196
        Me.InsertTableRowAboveItem1.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.InsertTableRowAboveItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowAboveItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.InsertTableRowAboveItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowAboveItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.InsertTableRowAboveItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowAboveItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.InsertTableRowAboveItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowAboveItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.InsertTableRowAboveItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowAboveItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.InsertTableRowAboveItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowAboveItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.InsertTableRowAboveItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowAboveItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.InsertTableRowAboveItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowAboveItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.InsertTableRowAboveItem1.Name = "InsertTableRowAboveItem1"
        '
        'InsertTableRowBelowItem1
        '
        Me.InsertTableRowBelowItem1.Caption = "Below"
        Me.InsertTableRowBelowItem1.Id = 197
        Me.InsertTableRowBelowItem1.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.InsertTableRowBelowItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowBelowItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.InsertTableRowBelowItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowBelowItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.InsertTableRowBelowItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowBelowItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.InsertTableRowBelowItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowBelowItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.InsertTableRowBelowItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowBelowItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.InsertTableRowBelowItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowBelowItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.InsertTableRowBelowItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowBelowItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.InsertTableRowBelowItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableRowBelowItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.InsertTableRowBelowItem1.Name = "InsertTableRowBelowItem1"
        '
        'InsertTableColumnToLeftItem1
        '
        Me.InsertTableColumnToLeftItem1.Caption = "Left"
        Me.InsertTableColumnToLeftItem1.Id = 198
        Me.InsertTableColumnToLeftItem1.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.InsertTableColumnToLeftItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToLeftItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.InsertTableColumnToLeftItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToLeftItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.InsertTableColumnToLeftItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToLeftItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.InsertTableColumnToLeftItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToLeftItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.InsertTableColumnToLeftItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToLeftItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.InsertTableColumnToLeftItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToLeftItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.InsertTableColumnToLeftItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToLeftItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.InsertTableColumnToLeftItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToLeftItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.InsertTableColumnToLeftItem1.Name = "InsertTableColumnToLeftItem1"
        '
        'InsertTableColumnToRightItem1
        '
        Me.InsertTableColumnToRightItem1.Caption = "Right"
        Me.InsertTableColumnToRightItem1.Id = 199
        Me.InsertTableColumnToRightItem1.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.InsertTableColumnToRightItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToRightItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.InsertTableColumnToRightItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToRightItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.InsertTableColumnToRightItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToRightItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.InsertTableColumnToRightItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToRightItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.InsertTableColumnToRightItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToRightItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.InsertTableColumnToRightItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToRightItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.InsertTableColumnToRightItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToRightItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.InsertTableColumnToRightItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.InsertTableColumnToRightItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.InsertTableColumnToRightItem1.Name = "InsertTableColumnToRightItem1"
        '
        'MergeTableCellsItem1
        '
        Me.MergeTableCellsItem1.Id = 200
        Me.MergeTableCellsItem1.ImageOptions.Image = CType(resources.GetObject("MergeTableCellsItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.MergeTableCellsItem1.ImageOptions.LargeImage = CType(resources.GetObject("MergeTableCellsItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.MergeTableCellsItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MergeTableCellsItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.MergeTableCellsItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MergeTableCellsItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.MergeTableCellsItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MergeTableCellsItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.MergeTableCellsItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MergeTableCellsItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.MergeTableCellsItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MergeTableCellsItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.MergeTableCellsItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MergeTableCellsItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.MergeTableCellsItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MergeTableCellsItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.MergeTableCellsItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MergeTableCellsItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.MergeTableCellsItem1.Name = "MergeTableCellsItem1"
        '
        'ShowSplitTableCellsForm1
        '
        Me.ShowSplitTableCellsForm1.Id = 201
        Me.ShowSplitTableCellsForm1.ImageOptions.Image = CType(resources.GetObject("ShowSplitTableCellsForm1.ImageOptions.Image"), System.Drawing.Image)
        Me.ShowSplitTableCellsForm1.ImageOptions.LargeImage = CType(resources.GetObject("ShowSplitTableCellsForm1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ShowSplitTableCellsForm1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowSplitTableCellsForm1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ShowSplitTableCellsForm1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowSplitTableCellsForm1.ItemAppearance.Hovered.Options.UseFont = True
        Me.ShowSplitTableCellsForm1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowSplitTableCellsForm1.ItemAppearance.Normal.Options.UseFont = True
        Me.ShowSplitTableCellsForm1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowSplitTableCellsForm1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ShowSplitTableCellsForm1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowSplitTableCellsForm1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.ShowSplitTableCellsForm1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowSplitTableCellsForm1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ShowSplitTableCellsForm1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowSplitTableCellsForm1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ShowSplitTableCellsForm1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ShowSplitTableCellsForm1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ShowSplitTableCellsForm1.Name = "ShowSplitTableCellsForm1"
        '
        'ToggleTableAutoFitItem1
        '
        Me.ToggleTableAutoFitItem1.Id = 203
        Me.ToggleTableAutoFitItem1.ImageOptions.Image = CType(resources.GetObject("ToggleTableAutoFitItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleTableAutoFitItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleTableAutoFitItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleTableAutoFitItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableAutoFitItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ToggleTableAutoFitItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableAutoFitItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.ToggleTableAutoFitItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableAutoFitItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.ToggleTableAutoFitItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableAutoFitItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ToggleTableAutoFitItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableAutoFitItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.ToggleTableAutoFitItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableAutoFitItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ToggleTableAutoFitItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableAutoFitItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ToggleTableAutoFitItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableAutoFitItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ToggleTableAutoFitItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableAutoFitContentsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableAutoFitWindowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableFixedColumnWidthItem1)})
        Me.ToggleTableAutoFitItem1.Name = "ToggleTableAutoFitItem1"
        '
        'ToggleTableAutoFitContentsItem1
        '
        Me.ToggleTableAutoFitContentsItem1.Id = 204
        Me.ToggleTableAutoFitContentsItem1.Name = "ToggleTableAutoFitContentsItem1"
        '
        'ToggleTableAutoFitWindowItem1
        '
        Me.ToggleTableAutoFitWindowItem1.Id = 205
        Me.ToggleTableAutoFitWindowItem1.Name = "ToggleTableAutoFitWindowItem1"
        '
        'ToggleTableFixedColumnWidthItem1
        '
        Me.ToggleTableFixedColumnWidthItem1.Id = 206
        Me.ToggleTableFixedColumnWidthItem1.Name = "ToggleTableFixedColumnWidthItem1"
        '
        'ToggleTableCellsMiddleLeftAlignmentItem1
        '
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.Caption = "Left"
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.Id = 208
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.Name = "ToggleTableCellsMiddleLeftAlignmentItem1"
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'ToggleTableCellsMiddleCenterAlignmentItem1
        '
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.Caption = "Center"
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.Id = 211
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ImageOptions.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.ItemAppearance.Hovered.Options.UseFont = True
    End Sub
End Class
