' Declares the designer side of a DevExpress ribbon form for delivery challans: its controls,
' typed DataSet table adapters and binding sources, plus two form-level state fields. Every
' control field is declared WithEvents, so event handlers in any part of the partial class can
' attach to them with Handles clauses.
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A flyout panel that holds a tab pane with three navigation pages, each pairing a button
    ''' panel, a text edit and a label.
    ''' </summary>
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
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' Typed DataSet table adapters for the challan and challan-list tables, each with a matching
    ''' BindingSource below.
    ''' </summary>
    Friend WithEvents Delivery_Challan_ListTableAdapter As DrateNex_OfficeDataSetTableAdapters.Delivery_Challan_ListTableAdapter
    Friend WithEvents Delivery_ChallanTableAdapter As DrateNex_OfficeDataSetTableAdapters.Delivery_ChallanTableAdapter
    Friend WithEvents Delivery_ChallanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Delivery_Challan_ListBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The barcode editor and the layout item that places it.
    ''' </summary>
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Dim at class level makes these private to the form, and OldValue starts at zero.
    ''' </summary>
    Dim globamode As Mode
    Dim OldValue As Double
#Region "Delete Condition"
#End Region

End Class
