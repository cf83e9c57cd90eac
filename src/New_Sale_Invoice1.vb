Imports DevExpress.XtraSplashScreen
Imports System.EventArgs
Imports System.Text
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data
Imports System.IO.Compression
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on this field receive its events, and
    ''' assigning a new object to the field moves those handlers to that object.
    ''' </summary>
    Friend WithEvents BarCheckItem3 As DevExpress.XtraBars.BarCheckItem
    ''' <summary>
    ''' A repository item is an editor template, so every grid column that uses it shares its
    ''' settings and a change made here reaches all of them.
    ''' </summary>
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents FlyoutPanel3 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents TabPane2 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    ''' <summary>
    ''' A WindowsUIButtonPanel raises one ButtonClick event for all its buttons, and the handler
    ''' tells them apart through the button passed in the event arguments.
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
    ''' Clicks on this editor's buttons arrive as ButtonClick on the repository item rather than on
    ''' the grid.
    ''' </summary>
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    ''' <summary>
    ''' A table adapter moves no data until its Fill or Update is called with a table of the typed
    ''' dataset.
    ''' </summary>
    Friend WithEvents QuotationTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.QuotationTableAdapter
    Friend WithEvents Quotation_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Quotation_ListTableAdapter
    Friend WithEvents LblPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A layout control item places one control in the layout, and hiding the item hides that
    ''' control.
    ''' </summary>
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' EditValue holds the value-member field of the chosen row, not the shown text, and is null
    ''' when nothing is chosen.
    ''' </summary>
    Friend WithEvents ReferenceTextEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents ItemForReference1 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' This field has the same dataset type as DrateNex_OfficeDataSet. A table filled through one
    ''' field is not seen through the other unless both fields refer to the same object.
    ''' </summary>
    Friend WithEvents DrateNex_OfficeDataSet1 As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents SalesMan_MasterTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter
    ''' <summary>
    ''' Its Position is the current row that the bound controls show.
    ''' </summary>
    Friend WithEvents SalesMan_MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ColSalesman_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit

    ''' <summary>
    ''' Numeric fields start at zero. Until something assigns them, Invoice_ID reads as 0 and
    ''' OldValue as 0.0, and reading them early gives that zero instead of an error.
    ''' </summary>
    Dim globamode As Mode
    ''' <summary>
    ''' Dim at class level declares a Private field, so only code in New_Sale_Invoice1, across all
    ''' its partial files, can read or set it.
    ''' </summary>
    Dim OldValue As Double
End Class
