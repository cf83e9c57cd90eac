' Declares the designer-created fields of the sale-invoice-return ribbon form: tab pages with
' their button panels, text edits and labels, a grid repository editor, binding sources and table
' adapters for the return and invoice tables, and layout items. Two private fields hold form-level
' state. WithEvents lets handlers in this class attach to these components' events through Handles
' clauses.
Imports System.Data.SqlClient
Imports System.Text
Imports WebSocket4Net
Imports SuperSocket.ClientEngine
Imports System.ServiceModel.Channels
Imports Newtonsoft.Json
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Pages 1, 2 and 6 follow one pattern: each is declared with its own button panel, text edit
    ''' and label.
    ''' </summary>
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
    ''' A repository item is an editor template that grid cells or other controls use in place. It
    ''' is not a control placed on the form by itself.
    ''' </summary>
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Sale_Invoice_ReturnBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' These two adapters share one type but are separate instances, so each carries its own
    ''' connection and command settings.
    ''' </summary>
    Friend WithEvents Sale_Invoice_ReturnTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    Friend WithEvents Sale_Invoice_ReturnTableAdapter1 As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnTableAdapter
    Friend WithEvents Sale_Invoice_ReturnListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_ReturnListTableAdapter
    Friend WithEvents Sale_InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_InvoiceTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_InvoiceTableAdapter
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Layout control items place editors such as the barcode box inside a DevExpress layout
    ''' control and supply their caption and sizing.
    ''' </summary>
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemforinvoiceId As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' This has the same dataset type as DrateNex_OfficeDataSet. When the two are separate
    ''' instances, rows filled into one are not seen by bindings on the other, so each binding
    ''' source must point at the instance that was filled.
    ''' </summary>
    Friend WithEvents DrateNex_OfficeDataSet1 As JalteNix.DrateNex_OfficeDataSet

    ''' <summary>
    ''' Class-level Dim fields are private, and this one holds Mode's default value until it is
    ''' assigned.
    ''' </summary>
    Dim globamode As Mode
    ''' <summary>
    ''' Starts at 0.0 until it is assigned.
    ''' </summary>
    Dim OldValue As Double

End Class
