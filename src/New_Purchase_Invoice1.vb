' Declares one part of a partial ribbon form class: its ribbon page, groups, buttons and check
' items, a grid column, repository editors, a text editor, a layout item and a typed table
' adapter, plus two private working fields. Every control field is Friend WithEvents, so handlers
' in the class can attach through Handles clauses.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit.Utils
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Nothing in this part assigns this container, so it stays Nothing until it is set.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepBtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepbtnTotalAmt As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Because this field is WithEvents, assigning a new adapter moves Handles-bound handlers to
    ''' the new instance.
    ''' </summary>
    Friend WithEvents Purchase_Invoice_Order_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_Order_ListTableAdapter
    Friend WithEvents txtBorcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RibbonControl2 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarCheckItem4 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem5 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem6 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A class-level Dim is Private; this Double starts at 0 and nothing here assigns it.
    ''' </summary>
    Dim OldValue As Double
    ''' <summary>
    ''' Also Private; it holds the default value of Mode until it is assigned.
    ''' </summary>
    Dim globamode As Mode

End Class
