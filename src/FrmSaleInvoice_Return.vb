' Declares the controls, data components and working fields of a DevExpress ribbon form. These are
' editors and labels placed on navigation pages and layout items, and binding sources with typed
' table adapters over two dataset instances. Because they are declared WithEvents, handler methods
' can attach to them through Handles clauses. The StringBuilder, Mode, Double and IList fields
' hold state that lasts across event calls for the life of each form instance.
Imports System.Text
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
    ''' A repository item only describes an in-place editor, such as one for a grid column, and its
    ''' button clicks come through this item's ButtonClick event rather than through a standalone
    ''' control.
    ''' </summary>
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Sale_Invoice_ReturnBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_Invoice_ReturnTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    Friend WithEvents Sale_Invoice_ReturnTableAdapter1 As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    ''' <summary>
    ''' Despite its TextEdit name, this is a LookUpEdit. Its edit value comes from a row chosen in
    ''' its lookup data source rather than from free text.
    ''' </summary>
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents Sale_InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_InvoiceTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_InvoiceTableAdapter
    ''' <summary>
    ''' Also a LookUpEdit, so the same rule holds: the value is picked from lookup rows.
    ''' </summary>
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemforbusinessName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DrateNex_OfficeDataSet1 As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemforinvoiceId As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DrateNex_OfficeDataSet2 As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents BusinessBalanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Business_BalanceTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Business_BalanceTableAdapter

    ''' <summary>
    ''' A class-level Dim is Private, and these three builders are Nothing until something assigns
    ''' them, so calling Append first throws a NullReferenceException.
    ''' </summary>
    Dim characters As StringBuilder
    Dim numbers As StringBuilder
    Dim s As StringBuilder
    Dim globamode As Mode
    ''' <summary>
    ''' A Double field starts at 0 and keeps its last assigned value between event calls.
    ''' </summary>
    Dim OldValue As Double
#Region "Delete List"
    ''' <summary>
    ''' The list is Nothing until something assigns it, so adding a DeletedList before then throws a
    ''' NullReferenceException. As an IList it keeps insertion order and accepts the same line more
    ''' than once.
    ''' </summary>
    Private iDeletedDictionary As IList(Of DeletedList)
#End Region

End Class
