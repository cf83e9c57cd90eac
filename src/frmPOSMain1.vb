' Declares the designer-held half of a partial XtraUserControl: the DevExpress and Windows Forms
' controls that make up its surface, a binding source and table adapter for category data, a
' class-wide event and two private working fields. Every control is declared WithEvents, so any
' method elsewhere in the class that names one in a Handles clause is wired to that control's
' events when the field is assigned. The imports bring networking, mail, video capture, SQL,
' reporting, hashing and REST/JSON namespaces into scope for the whole file.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports System.ComponentModel
Imports System.Net.Sockets
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Web.Mail
Imports System.Net.Mail
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.Printing
Imports DevExpress.XtraGrid.Views.Grid

Imports System.Text
Imports System.Security.Cryptography
Imports RestSharp
Imports Newtonsoft.Json


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Reassigning any WithEvents field at run time moves its Handles-bound handlers from the old
    ''' control to the new one, so code should not swap these controls without expecting that
    ''' rewiring.
    ''' </summary>
    Friend WithEvents btnShortCut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChkNoPrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton21 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' The binding source and table adapter work as a pair: the adapter fills a typed dataset table
    ''' and the binding source exposes that table to bound controls, so it holds no rows until the
    ''' adapter's Fill has run.
    ''' </summary>
    Friend WithEvents Master_CategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Master_CategoryTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.Master_CategoryTableAdapter
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CmdPayment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DropDownButton4 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnTodaySales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCashCounter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu3 As DevExpress.XtraBars.PopupMenu

    ''' <summary>
    ''' Shared makes this one event for the whole class rather than one per instance: handlers
    ''' attach through the class name, every handler hears a raise from any instance, and each
    ''' handler stays referenced until RemoveHandler detaches it.
    ''' </summary>
    Public Shared Event EnterKeyPressed As EnterKeyEventHandler
    ''' <summary>
    ''' Dim at class level makes this a private instance field; it starts at 0 until assigned.
    ''' </summary>
    Dim Invoice_ID As Integer
    ''' <summary>
    ''' Private instance field that starts at 0.0 and, unlike the shared event above, is kept
    ''' separately for each instance.
    ''' </summary>
    Dim Gbl_Amount As Double

End Class
