Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.String
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports System.Math
Imports System.Data.OleDb
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports System.Text


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the partial class attach to these controls, and
    ''' assigning a new instance to one of these fields moves those handlers onto the new instance.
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
    ''' As a repository item, one instance can be shared as the in-place editor by several grid
    ''' columns, and its button events fire for whichever cell is being edited at that moment.
    ''' </summary>
    Friend WithEvents RebtnDiscount As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents QuotationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Quotation_ListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QuotationTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.QuotationTableAdapter
    Friend WithEvents Quotation_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Quotation_ListTableAdapter
    Friend WithEvents TxtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ItemForBarcode As DevExpress.XtraLayout.LayoutControlItem

#Region "Variables Decleration"

    ''' <summary>
    ''' This field is Private at class level and starts at 0 until something assigns it.
    ''' </summary>
    Dim OldValue As Double
    ''' <summary>
    ''' Until it is assigned, this field holds the Mode member whose underlying value is 0.
    ''' </summary>
    Dim globamode As Mode
    ''' <summary>
    ''' This list is created with the form, so it starts empty rather than Nothing and code can add
    ''' to it before any other setup. Despite the name it is a List, not a keyed dictionary: it
    ''' keeps insertion order, accepts duplicate DeletedList entries and has no key lookup, so
    ''' finding an entry means scanning it. It is declared as IList, so code using the field sees
    ''' only the interface members.
    ''' </summary>
    Dim iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)

#End Region

End Class
