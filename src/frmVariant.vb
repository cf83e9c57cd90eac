''' <summary>
''' Lets the user view and edit the Variant_Type table for the current company in a grid, then save
''' it back. Load fills the data set and sets up the grid. The buttons add, edit and delete grid
''' rows, and the save button writes all changes at once. Ctrl key shortcuts on the form call the
''' same button handlers.
''' </summary>
Public Class frmVariant

    Private Sub frmVariant_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Fill receives _CompanyCode, so the grid holds only the rows that query returns for that
        ' company.
        Me.Variant_TypeTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Variant_Type, _CompanyCode)
        GridMajorProperty(GridView1, True, GridDesign.Simple, False)

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try

            ' Validate and EndEdit first push any pending cell edit into the DataTable, otherwise
            ' the last edited value would miss the Update.
            Me.Validate()
            Me.VariantTypeBindingSource.EndEdit()
            Me.Variant_TypeTableAdapter.Update(Me.DrateNex_OfficeDataSet.Variant_Type)


            ' The form closes only when Update succeeds; on an exception it stays open and shows
            ' the message.
            Me.Close()

        Catch ex As Exception
            Msg(ex.Message)

        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        AddNewRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditRow(GridView1, 300)

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Rows leave the bound table here, but the database changes only when the save button runs
        ' Update.
        GridView1.DeleteSelectedRows()

    End Sub

    Private Sub frmVariant_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try

            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' The handlers never read sender or e, so passing Nothing is enough.
                SimpleButton4_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X AndAlso Not GridView1.IsEditing Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.E Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click(Nothing, Nothing)

            End If
        Catch ex As Exception
            ' Shortcut failures are appended to a log file under Setting instead of being shown.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Variant MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
