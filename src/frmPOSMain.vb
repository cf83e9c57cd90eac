<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' This is a user control, not a form, so it appears only after it is added to a parent
    ''' container. The DesignerGenerated attribute marks these declarations as maintained by the
    ''' Windows Forms designer, which rewrites this list when the screen is edited in design
    ''' view.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LabelControl63 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton31 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton34 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl64 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton35 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl65 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton36 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEdit5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit4 As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Code on scaleWatchThread runs off the UI thread, so it must not touch any control directly; it has to
    ''' go through Invoke or BeginInvoke. Under the debugger, Windows Forms throws
    ''' InvalidOperationException on cross-thread control access. A Thread is a foreground
    ''' thread unless IsBackground is set, so it keeps the process alive after this screen
    ''' closes.
    ''' </summary>
    Private scaleWatchThread As System.Threading.Thread
    ''' <summary>
    ''' cropIamge and cropIamgeT are declared outside the designer list, so they are in no
    ''' Controls collection unless code adds them. A control that is in no Controls collection
    ''' is not disposed along with this user control.
    ''' </summary>
    Private cropIamge As System.Windows.Forms.PictureBox
    Private cropIamgeT As System.Windows.Forms.PictureBox
    Private Oldvalue As Double
    Private OldGrandTotal As Double
    Private OldInvoice As String
    Public i As Integer
    ''' <summary>
    ''' cropPen wraps a GDI+ handle and is Nothing until a Pen is created. When replacing it,
    ''' dispose the old pen first so its handle is released.
    ''' </summary>
    Public cropPen As System.Drawing.Pen
End Class
