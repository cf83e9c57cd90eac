' Lets a user edit an email template held as an RTF document and insert placeholder fields by
' dragging names from a side list into the text. The constructor loads the file and fills the list
' with fixed names followed by the caller's names. A mouse press on the list starts a copy drag
' with customDragDropTarget set, so DragOver moves the caret under the pointer and draws a blue
' marker, and DragDrop inserts the name in square brackets. A one-second timer started on Load
' runs a background worker, when it is idle, that searches the document for bracketed text through
' Invoke. Closing the form offers to save, then disposes the timer and the cached Graphics.
Imports DevExpress.XtraRichEdit.UI
Imports DevExpress.XtraRichEdit
Imports System.Text.RegularExpressions
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.Office.Utils
Imports System.ComponentModel

Partial Public Class Email_WorkShop
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RichEditControl1 As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents ToggleFontBoldItem1 As DevExpress.XtraRichEdit.UI.ToggleFontBoldItem
    Friend WithEvents ToggleFontItalicItem1 As DevExpress.XtraRichEdit.UI.ToggleFontItalicItem
    Friend WithEvents ToggleFontUnderlineItem1 As DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem
    Friend WithEvents ToggleFontStrikeoutItem1 As DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem
    Friend WithEvents TablesRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.TablesRibbonPageGroup
    Friend WithEvents IllustrationsRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.IllustrationsRibbonPageGroup
    Friend WithEvents LinksRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.LinksRibbonPageGroup
    Friend WithEvents ReviewRibbonPage1 As DevExpress.XtraRichEdit.UI.ReviewRibbonPage
    Friend WithEvents DocumentProtectionRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentProtectionRibbonPageGroup
    Friend WithEvents DocumentCommentRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentCommentRibbonPageGroup
    Friend WithEvents DocumentTrackingRibbonPageGroup1 As DevExpress.XtraRichEdit.UI.DocumentTrackingRibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RichEditBarController1 As DevExpress.XtraRichEdit.UI.RichEditBarController
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemZoomTrackBar1 As DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents hideContainerLeft As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SpellChecker1 As DevExpress.XtraSpellChecker.SpellChecker

    ''' <summary>
    ''' Created on the first custom DragOver and reused for every later marker, then disposed in
    ''' FormClosed.
    ''' </summary>
    Dim richEditGraphics As Graphics = Nothing
    ''' <summary>
    ''' True only while DoDragDrop from the list is running, so drags from other sources neither
    ''' move the caret nor get bracketed on drop.
    ''' </summary>
    Dim customDragDropTarget As Boolean = False
    ''' <summary>
    ''' Ticks on the UI thread, each tick calling timstart.
    ''' </summary>
    Dim timer5 As New Timer()
    Private Sub ListBoxControl1_MouseDown(sender As Object, e As MouseEventArgs) Handles ListBoxControl1.MouseDown
        Try
            If ListBoxControl1.Items.Count = 0 Then Exit Sub
            customDragDropTarget = True

            ' Clicking below the last item gives -1, so the Items lookup throws and the Catch
            ' clears the flag.
            Dim index As Integer = ListBoxControl1.IndexFromPoint(New Point(e.X, e.Y))
            Dim str As String = CStr(ListBoxControl1.Items(index).ToString())
            ' DoDragDrop blocks until the drop finishes or is cancelled, so the flag is reset only
            ' after DragOver and DragDrop have seen it.
            DoDragDrop(str, DragDropEffects.Copy)

            customDragDropTarget = False
        Catch ex As Exception
            customDragDropTarget = False

        End Try
    End Sub



    Private Sub RichEditControl1_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles RichEditControl1.DragDrop
        If customDragDropTarget Then
            ' Dropping "Customer Name" inserts " [Customer Name] " at the caret, which DragOver
            ' has already moved to the point under the pointer.
            Dim str As String = e.Data.GetData(DataFormats.StringFormat)
            RichEditControl1.Document.InsertText(RichEditControl1.Document.CaretPosition, " [" & str & "] ")
        End If
    End Sub
    Sub regex()

    End Sub
    Private Sub RichEditControl1_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles RichEditControl1.DragEnter
        ' Any string data is accepted here, but only drags started from the list change the
        ' document.
        If e.Data.GetDataPresent(DataFormats.StringFormat) Then
            e.Effect = DragDropEffects.Copy
        End If


    End Sub

    Private Sub RichEditControl1_DragOver(ByVal sender As Object, ByVal e As DragEventArgs) Handles RichEditControl1.DragOver
        If customDragDropTarget Then
            ' The screen mouse position is turned into client pixels and then into document units,
            ' because GetPositionFromPoint works in document coordinates; the bounds are converted
            ' back to pixels for drawing.
            Dim p As Point = Units.PixelsToDocuments(RichEditControl1.PointToClient(MousePosition), RichEditControl1.DpiX, RichEditControl1.DpiY)
            Dim pos As DocumentPosition = RichEditControl1.GetPositionFromPoint(p)
            If pos IsNot Nothing Then
                ' get the bounds of the current DocumentPosition 
                Dim bnd As Rectangle = Units.DocumentsToPixels(RichEditControl1.GetBoundsFromPosition(pos), RichEditControl1.DpiX, RichEditControl1.DpiY)

                ' set the position, where the draggable text will be inserted
                RichEditControl1.Document.CaretPosition = pos

                ' create the Graphics of RichEditControl
                If richEditGraphics Is Nothing Then richEditGraphics = RichEditControl1.CreateGraphics()
                ' A width of 2 turns the character bounds into a thin vertical bar at its left
                ' edge.
                bnd.Width = 2
                ' Repainting first erases the bar drawn by the previous DragOver, so only one
                ' marker stays visible.
                RichEditControl1.Refresh()
                richEditGraphics.FillRectangle(Brushes.Blue, bnd)
                RichEditControl1.ScrollToCaret()
            End If
        End If
    End Sub
   
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try


            ' Matches "[", then characters other than "[", then "]"; in "Dear [Customer Name],
            ' [Today Date]" it finds two ranges, the same form DragDrop inserts.
            Dim regex As Regex = New Regex("\[[^\[]*\]")
            ' The document is read on the UI thread through Invoke, and the found ranges are
            ' handed back to the worker thread.
            Dim ranges As DocumentRange() = CType(RichEditControl1.Invoke(New Func(Of DocumentRange())(Function() RichEditControl1.Document.FindAll(regex))), DocumentRange())
            For Each r As DocumentRange In ranges
            Next
        Catch ex As Exception
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub SMS_WorkShop_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When Question returns True, SaveDocument is called with no path, before the form closes.
        If Question("Do you want to save it?") Then
            RichEditControl1.SaveDocument()
        End If
    End Sub

    Private Sub Email_WorkShop_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Stopping the timer first keeps ticks from starting the worker after the form has closed.
        timer5.Stop()
        timer5.Dispose()
        If richEditGraphics IsNot Nothing Then
            richEditGraphics.Dispose()
            richEditGraphics = Nothing
        End If
    End Sub

    Private Sub SMS_WorkShop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Control.CheckForIllegalCrossThreadCalls = False

        ' Clearing both images on the four font toggles removes their icons from the ribbon.
        Me.ToggleFontBoldItem1.Glyph = Nothing
        Me.ToggleFontBoldItem1.LargeGlyph = Nothing

        Me.ToggleFontItalicItem1.Glyph = Nothing
        Me.ToggleFontItalicItem1.LargeGlyph = Nothing

        Me.ToggleFontUnderlineItem1.Glyph = Nothing
        Me.ToggleFontUnderlineItem1.LargeGlyph = Nothing

        Me.ToggleFontStrikeoutItem1.Glyph = Nothing
        Me.ToggleFontStrikeoutItem1.LargeGlyph = Nothing

        ' 1000 ms gives one search start per second at most.
        timer5.Interval = (1000)
        AddHandler timer5.Tick, AddressOf timstart
        timer5.Start()
    End Sub
    Private IsRowAvailable As Boolean = False
    Private Sub timstart()
        ' RunWorkerAsync throws while the worker is busy, so a search still running makes this
        ' tick do nothing instead of overlapping.
        If BackgroundWorker1.IsBusy = False Then
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub
    Private Sub BarEditItem1_EditValueChanged(sender As Object, e As EventArgs) Handles BarEditItem1.EditValueChanged
        ' The zoom track bar's value is applied directly as the view's zoom factor.
        RichEditControl1.ActiveView.ZoomFactor = BarEditItem1.EditValue
    End Sub

    

    ''' <summary>
    ''' Files is a name without extension, so "Welcome" loads "EMAIL\Welcome.rtf" relative to the
    ''' working folder; the seven fixed names come first and fieldNames follow in order, with
    ''' duplicates kept.
    ''' </summary>
    Sub New(fieldNames As List(Of String), Files As String)
        InitializeComponent()
        RichEditControl1.LoadDocument("EMAIL\" + Files + ".rtf")
        ListBoxControl1.Items.Add("Business Name")
        ListBoxControl1.Items.Add("Customer Name")
        ListBoxControl1.Items.Add("Today Date")
        ListBoxControl1.Items.Add("Yesterday")
        ListBoxControl1.Items.Add("Company Name")
        ListBoxControl1.Items.Add("Company State")
        ListBoxControl1.Items.Add("Company Address")
        For Each fieldName In fieldNames
            ListBoxControl1.Items.Add(fieldName)
        Next

        ' Print layout shows the template as pages.
        Me.RichEditControl1.ActiveViewType = RichEditViewType.PrintLayout
    End Sub

    Private Sub SMS_WorkShop_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.MaximizeBox = True
    End Sub
End Class
