''' <summary>
''' Loads the current company's offer rows into a grid for editing and saves them back. On load the
''' table adapter fills the offer table using _CompanyCode. Buttons add, edit or delete rows, and
''' Ctrl+A, Ctrl+E and Ctrl+D run the same handlers. Save, by button or Ctrl+S, writes the changes
''' and closes the form.
''' </summary>
Public Class frmForm

    Private Sub frmForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TblOfferTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblOffer, _CompanyCode)
        GridMajorProperty(GridView1, True, GridDesign.Simple, True)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        AddNewRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        EditRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            Validate()
            ' Validate and EndEdit commit the pending grid and binding edits into the table first,
            ' so that Update also sends the row still being edited.
            Me.TblOfferBindingSource.EndEdit()
            Me.TblOfferTableAdapter.Update(DrateNex_OfficeDataSet.tblOffer)
            ' Close runs only after Update succeeds, so a failed save keeps the form open with the
            ' edits intact.
            Me.Close()
        Catch ex As Exception
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub frmForm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                SimpleButton4_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X AndAlso Not GridView1.IsEditing Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.E Then
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.D Then
                SimpleButton2_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Add Offer MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
