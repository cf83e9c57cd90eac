Imports System.IO

Public Class HSN_Code
    ''' <summary>
    ''' Loads every HSN row into the data set behind the grid, then applies the shared grid settings
    ''' to GridView1.
    ''' </summary>
    Private Sub HSN_Code_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.HSNTableAdapter.Fill(Me.DrateNex_OfficeDataSet.HSN)
        GridMajorProperty(GridView1, True, GridDesign.Advanced, True)
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged

    End Sub

    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        ' Each edited row is saved at once: Validate commits the pending editor value, EndEdit
        ' pushes it into the table, and Update writes changed rows to the database.
        Try
            Validate()
            HSNBindingSource.EndEdit()
            HSNTableAdapter.Update(DrateNex_OfficeDataSet.HSN)
            alert(Me, "HSN Updated", "HSN Code or details is updated")
        Catch ex As Exception
            ' The error is appended to log.txt in the Setting folder beside the executable, then
            ' shown to the user.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "HSN Code " + " GridView1.RowUpdated" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The HSN table is refilled after Add_HSN is opened so the grid can show newly added
        ' codes.
        Child(New Add_HSN(), False)
        Me.HSNTableAdapter.Fill(Me.DrateNex_OfficeDataSet.HSN)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub


    Private Sub HSN_Code_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+X closes the form and Ctrl+A reuses the add button's handler; other keys do
            ' nothing.
            If e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Key errors are only logged and never shown.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "HSN Code " + "MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
