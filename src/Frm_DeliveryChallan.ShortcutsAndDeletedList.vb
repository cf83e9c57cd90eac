Imports System.IO
Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub Frm_DeliveryChallan_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Each shortcut calls the matching ribbon-button handler directly with Nothing for
            ' sender and event args, so those handlers must not rely on either.
            If (e.Control AndAlso (e.KeyCode = Keys.S)) Then
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf (e.Control AndAlso (e.KeyCode = Keys.X)) Then
                Me.Close()
            ElseIf (e.Control AndAlso (e.KeyCode = Keys.B)) Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf (e.Control AndAlso (e.KeyCode = Keys.I)) Then
                BarButtonItem6_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Errors from any shortcut are appended to log.txt under the Setting folder of the
            ' startup path instead of being raised.
            File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine + "Delivery Challan MyBase.KeyDown " + Environment.NewLine + ex.ToString + (ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))))
        End Try
    End Sub
    ''' <summary>
    ''' Records one removed grid line as item ID, quantity and challan ID.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Int32
        Public Property ItemQuantity As Int32
        Public Property ChallanID As Int32
    End Class
    ''' <summary>
    ''' ys moves focus to the first visible column and then calls UpdateCurrentRow, so pending edits
    ''' in the focused row are committed.
    ''' </summary>
    Private Sub ys()
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
