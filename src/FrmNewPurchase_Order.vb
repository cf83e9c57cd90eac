' Holds the designer-declared controls and components of a ribbon-based purchase order form: a
' grid column and its in-place button editor, typed table adapters and a typed dataset, memo
' editors and layout items, a barcode text box, and ribbon pages with button and check items. The
' two fields at the end are kept by hand for the form's own logic and are shared with the other
' parts of this partial class.
Imports System.Media
Imports System.Data.OleDb
Imports System.Runtime.Serialization.Json
Imports System.Security.Cryptography
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports JalteNix.helper

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A repository item is an editor template that grid columns use to edit cells in place, so one
    ''' instance can serve several columns.
    ''' </summary>
    Friend WithEvents RepbtnTotalAmt As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Because these are declared WithEvents, assigning a new instance to a field moves any
    ''' Handles-bound event handlers to that instance.
    ''' </summary>
    Friend WithEvents Purchase_Invoice_OrderTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_OrderTableAdapter
    Friend WithEvents Purchase_Invoice_Order_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_Order_ListTableAdapter
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents ItemforbillingAddress As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemforshippingAddress As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DrateNex_OfficeDataSet1 As JalteNix.DrateNex_OfficeDataSet
    ''' <summary>
    ''' Declared WithEvents, so the form's other code can react to typing in this box through
    ''' Handles clauses.
    ''' </summary>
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
    ''' <summary>
    ''' Each check item keeps its own checked state that code can read.
    ''' </summary>
    Friend WithEvents BarCheckItem4 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem5 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem6 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' A class-level Dim is Private; this Double starts at 0 until code assigns it.
    ''' </summary>
    Dim OldValue As Double
    ''' <summary>
    ''' Private to this class and shared by every part of the partial class.
    ''' </summary>
    Dim globamode As Mode
End Class
