Imports System.ServiceModel
Imports System.Text
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports SuperSocket.ClientEngine
Imports WebSocket4Net

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods anywhere in this partial class attach to these designer
    ''' controls with Handles clauses, and assigning a new instance to such a field moves those
    ''' handlers to the new object.
    ''' </summary>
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
    ''' As a repository item, this button editor is not a standalone control but an in-place editor
    ''' that a grid column uses when the item is assigned to it.
    ''' </summary>
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' The table adapters fill and save the typed dataset's tables, while the binding sources pass
    ''' those rows on to the controls bound to them.
    ''' </summary>
    Friend WithEvents Delivery_Challan_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Delivery_Challan_ListTableAdapter
    Friend WithEvents Delivery_ChallanTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Delivery_ChallanTableAdapter
    Friend WithEvents Delivery_ChallanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Delivery_Challan_ListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sale_Invoice_Item_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Sale_Invoice_Item_ListTableAdapter
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Dim at class level makes these fields private to the form with no event wiring, and each
    ''' holds its type's default value until code assigns it.
    ''' </summary>
    Dim globamode As Mode
    Dim OldValue As Double

End Class
