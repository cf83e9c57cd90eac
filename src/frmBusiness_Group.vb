' Edits the current company's business groups in a grid. The buttons and Ctrl shortcuts add, edit
' and delete rows in memory, and only the save path writes them back to the database. A failed
' save is shown and logged.
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmBusiness_Group
    Private Sub frmBusiness_Group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, True, GridDesign.Simple, True)
        Me.TblBusinessGroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblBusinessGroup, _CompanyCode)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        AddNewRow(GridView1, 100)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditRow(GridView1, 100)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Deleting only marks rows in the dataset. Nothing leaves the database until the save
        ' button runs Update.
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try
            Validate()
            ' Validate and EndEdit push the value still being typed, and the current row, into the
            ' table first. Without them, Update would miss the last edit.
            TblBusinessGroupBindingSource.EndEdit()
            TblBusinessGroupTableAdapter.Update(DrateNex_OfficeDataSet.tblBusinessGroup)
            ' The form closes only after Update, so a failed save keeps it open with its changes.
            Me.Close()
           
        Catch ex As Exception
            Call ErrorMessage(ex)
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Business Group SimpleButton" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub frmBusiness_Group_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' These calls pass Nothing arguments, which works because none of the handlers reads
            ' sender or e.
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                SimpleButton4_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X AndAlso Not GridView1.IsEditing Then
                ' Ctrl+X is ignored while a cell editor is open, so it cannot close the form
                ' mid-edit.
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.E Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click(Nothing, Nothing)
            End If

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Business Group MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
