' Declares the designer-side controls and data components of a DevExpress ribbon form for
' quotations. These include tab pages that each pair a button panel, a text editor and labels, a
' repository button editor, and binding sources fed by quotation, quotation-list and
' sale-invoice-item table adapters. WithEvents lets handlers elsewhere in the partial class attach
' through Handles clauses.
Imports DevExpress.XtraEditors
Imports JalteNix.Report
Imports DevExpress.XtraGrid.Columns
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Frm_Quotation1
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
    ''' A repository item can be shared by many grid cells, so one handler on it serves every cell
    ''' that uses it.
    ''' </summary>
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents QuotationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Quotation_ListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QuotationTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.QuotationTableAdapter
    Friend WithEvents Quotation_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Quotation_ListTableAdapter
    Friend WithEvents Sale_Invoice_Item_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_Item_ListTableAdapter
    ''' <summary>
    ''' The barcode editor is placed in the layout through ItemForBarcode, so hiding that item hides
    ''' the field.
    ''' </summary>
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Class-level Dim makes this Private, and every handler of this partial class shares it.
    ''' </summary>
    Dim globamode As Mode
    ''' <summary>
    ''' A Double starts at zero, so any read before the first assignment sees 0.
    ''' </summary>
    Dim OldValue As Double
End Class
