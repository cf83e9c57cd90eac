Imports System.Text
Imports Bunifu
Imports BunifuAnimatorNS
Imports JalteNix.DrateNex_OfficeDataSetTableAdapters
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any Handles BarCheckItem2 clause binds to whichever object this
    ''' field holds; assigning a new object moves those handlers to it, and assigning Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents BarCheckItem2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem3 As DevExpress.XtraBars.BarCheckItem
    ''' <summary>
    ''' A repository item holds editor settings that grid columns or bar items refer to, so one
    ''' change here reaches every place that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents FlyoutPanel3 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents TabPane2 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents WindowsUIButtonPanel5 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents WindowsUIButtonPanel6 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TextEdit14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabNavigationPage6 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents WindowsUIButtonPanel7 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TextEdit15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' As a WithEvents repository item, its ButtonClick event can be handled here for every cell or
    ''' item that uses this editor.
    ''' </summary>
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A LayoutControlItem places its control inside a layout control, so hiding or moving the item
    ''' changes the layout, not only the editor.
    ''' </summary>
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForReference1 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Rows reach this typed dataset only through a table adapter's Fill, so any control bound to
    ''' its tables stays empty until that call runs.
    ''' </summary>
    Friend WithEvents DrateNex_OfficeDataSet1 As JalteNix.DrateNex_OfficeDataSet
    ''' <summary>
    ''' A LookUpEdit keeps the ValueMember field of the chosen row in EditValue and shows the
    ''' DisplayMember text.
    ''' </summary>
    Friend WithEvents ReferenceTextEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SalesMan_MasterBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fill on this adapter replaces or adds rows in its dataset table, and a binding source that
    ''' points at that table passes them on.
    ''' </summary>
    Friend WithEvents SalesMan_MasterTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter
    Friend WithEvents ColSalesman_ID As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The same LookUpEdit rules apply here per grid cell, with each row keeping its own EditValue.
    ''' </summary>
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

    ''' <summary>
    ''' The field holds the default value of Mode until something assigns it.
    ''' </summary>
    Dim globamode As Mode
    ''' <summary>
    ''' A Double field starts at 0.0 and holds binary floating-point values. For example, 0.1 + 0.2
    ''' evaluates to 0.30000000000000004, so an = comparison between OldValue and a recomputed sum
    ''' can be False when the decimal figures look equal.
    ''' </summary>
    Dim OldValue As Double
End Class
