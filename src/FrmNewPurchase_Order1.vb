' Declares part of a DevExpress ribbon form as a designer-generated partial class, holding its
' controls and two private fields. The controls are three table adapters typed against a dataset
' instance, two drop-down memo editors hosted in layout items, a text box, and a second ribbon
' with pages, groups, buttons and check items. There is also a grid column and a button-edit
' repository item. WithEvents lets any part of this partial class attach handlers to these members
' through Handles clauses.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A repository item is an editor template that grid cells use when edited, so it is shared by
    ''' every cell bound to it rather than tied to one control.
    ''' </summary>
    Friend WithEvents RepbtnTotalAmt As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The adapters come from the typed dataset's TableAdapters namespace and move rows between the
    ''' database and tables of the dataset declared below.
    ''' </summary>
    Friend WithEvents Purchase_Invoice_OrderTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_OrderTableAdapter
    Friend WithEvents Purchase_Invoice_Order_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_Order_ListTableAdapter
    Friend WithEvents Purchase_Invoice_Item_ListTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Purchase_Invoice_Item_ListTableAdapter
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents ItemforshippingAddress As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemforbillingAddress As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DrateNex_OfficeDataSet1 As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents txtBorcode As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A second ribbon control, separate from the one the RibbonForm base provides.
    ''' </summary>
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
    Friend WithEvents BarCheckItem4 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem5 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckItem6 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' A class-level Dim is private and a Double starts at 0 until assigned.
    ''' </summary>
    Dim OldValue As Double
    ''' <summary>
    ''' Holds a Mode value shared by the class's methods, at its default until set.
    ''' </summary>
    Dim globamode As Mode
End Class
