''' <summary>
''' Edits the shared Measurement table in a grid that is bound through a binding source and filled
''' by a table adapter. Buttons and their Ctrl shortcuts add, edit and delete rows only in the
''' dataset. Save is the one step that writes to the database: it first closes pending edits, then
''' sends the inserts, updates and deletes through the adapter's Update.
''' </summary>
Public Class FrmMeasurement
    Private Sub FrmMeasurement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, True, GridDesign.Simple, False)
        ' Units are shared by all companies: the table has no company column.
        MeasurementTableAdapter.Fill(DrateNex_OfficeDataSet.Measurement)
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
            ' Validate ends the grid's open editor, and EndEdit pushes the current row into the
            ' table, so Update sees the last edit.
            Validate()
            MeasurementBindingSource.EndEdit()
            MeasurementTableAdapter.Update(DrateNex_OfficeDataSet.Measurement)
            ' The form closes only after Update succeeds. On failure the message is shown and the
            ' unsaved changes stay in the grid.
            Close()
        Catch ex As Exception
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub FrmMeasurement_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.S Then
            SimpleButton4_Click(Nothing, Nothing)
        ElseIf e.Control AndAlso e.KeyCode = Keys.X AndAlso Not GridView1.IsEditing Then
            Close()
        ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
            SimpleButton1_Click(Nothing, Nothing)
        ElseIf e.Control AndAlso e.KeyCode = Keys.E Then
            SimpleButton3_Click(Nothing, Nothing)
        ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
            SimpleButton2_Click(Nothing, Nothing)
        End If
    End Sub
End Class
