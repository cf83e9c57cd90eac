' Lets the user maintain the category master table for the current company in an editable grid. On
' load the dataset is filled. The buttons and their Ctrl shortcuts then add, edit or delete grid
' rows, and Save writes all pending changes back through the table adapter. Edits stay in the
' in-memory dataset until Save runs, so closing the form any other way discards them. Errors are
' appended to a log file under the startup folder.
Imports System.IO

Public Class FrmADD_Category

    Private Sub frmVariant_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the rows into the dataset table the grid is bound to, passing _CompanyCode as the
        ' query parameter.
        Master_CategoryTableAdapter.Fill(DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        GridMajorProperty(GridView1, True, GridDesign.Simple, False)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            ' Validate commits the value in the active editor, and EndEdit pushes the binding
            ' source's current row into the table. Without these steps, a row still being edited
            ' would be missed by Update.
            MyBase.Validate()

            Master_CategoryBindingSource.EndEdit()
            Master_CategoryTableAdapter.Update(DrateNex_OfficeDataSet.Master_Category)
            ' The form closes only if Update succeeds; otherwise it stays open, keeps the edits,
            ' tells the user the changes were not saved and writes the error to the log.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("Changes were not saved." & Environment.NewLine & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmADD_Category SimpleButton4_Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        AddNewRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Rows are only marked deleted in the bound table and are removed from the database when
        ' Save calls Update.
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub frmVariant_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+X closes the form only while no cell is being edited, so cutting text inside a
            ' cell does not close it. Ctrl+S runs Save, which closes the form only on success.
            If e.Control AndAlso e.KeyCode = Keys.S Then
                Call SimpleButton4_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X AndAlso Not GridView1.IsEditing Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                Call SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.E Then
                Call SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                Call SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmADD_Category MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
