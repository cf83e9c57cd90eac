' Declares, as one part of a partial ribbon form class marked as designer generated, the controls
' and data components of a sale invoice return screen: layout items, lookup editors, a barcode
' text box, a grid with its columns and repository editors, and binding sources paired with typed
' table adapters over the DrateNex_OfficeDataSet typed dataset. Declaring them WithEvents lets
' methods in other parts of the class handle their events through Handles clauses. The class also
' keeps private working fields, including text builders, a mode value and a saved Double, which
' every part of the partial class can read or set.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports JalteNix.CommanClass
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports JalteNix.Model
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSaleInvoice_ReturnPOS
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each BindingSource and table adapter pair follows the typed dataset pattern: the adapter
    ''' moves rows between the database and a DataTable, and the binding source exposes that table's
    ''' list and current row to bound controls.
    ''' </summary>
    Friend WithEvents Sale_Invoice_ReturnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_Invoice_ReturnTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    Friend WithEvents Sale_Invoice_ReturnTableAdapter1 As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    ''' <summary>
    ''' Despite its TextEdit name, this field is a LookUpEdit, so it shows a value picked from a
    ''' list data source rather than free text; TextEdit2 is declared the same way.
    ''' </summary>
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Sale_InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_InvoiceTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_InvoiceTableAdapter
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemforbusinessName As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Two fields of this typed dataset type are declared, the other further down; rows filled into
    ''' one are seen through the other only if both refer to the same object.
    ''' </summary>
    Friend WithEvents DrateNex_OfficeDataSet1 As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' GridControl2 displays through GridView2, and the repository items declared among its columns
    ''' are in-place editors that columns can use to edit cells, such as spin edits for numbers and
    ''' button edits for cells with a button.
    ''' </summary>
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A search lookup editor lists its choices in a grid view of its own, separate from the main
    ''' view.
    ''' </summary>
    Friend WithEvents RepositoryItemSearchLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSpinEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents Sale_Invoice_ReturnListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnListTableAdapter
    Friend WithEvents SaleInvoiceItemListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_Invoice_Item_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_Item_ListTableAdapter
    Friend WithEvents Sale_Invoice_ReturnListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BusinessBalanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Business_BalanceTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Business_BalanceTableAdapter
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemforinvoiceId As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DrateNex_OfficeDataSet2 As JalteNix.DrateNex_OfficeDataSet

    ''' <summary>
    ''' Declared without New, these builders are Nothing until some method assigns one, so calling
    ''' Append before that throws a NullReferenceException.
    ''' </summary>
    Dim characters As System.Text.StringBuilder
    Dim numbers As System.Text.StringBuilder
    Dim s As System.Text.StringBuilder
    ''' <summary>
    ''' As a class field, this value stays set between event handlers; until assigned it holds the
    ''' default of Mode, which is Nothing for a class or the zero member for an enumeration.
    ''' </summary>
    Private globamode As Mode


    ''' <summary>
    ''' Starts at 0.0 and keeps its value across calls, so one handler can store it and a later one
    ''' can compare against it.
    ''' </summary>
    Dim OldValue As Double

    ''' <summary>
    ''' Rows removed from a saved return during an edit; the constructor starts it empty.
    ''' </summary>
    Private iDeletedDictionary As IList(Of DeletedList)

End Class
