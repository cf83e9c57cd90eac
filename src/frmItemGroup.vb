' A Windows Forms editor for item groups. On load it fills the dataset's Item_Group table for
' _CompanyCode and sets up GridView1. The add, edit and delete buttons change grid rows in memory
' only. The save handler validates, commits pending edits, writes the table back through the
' adapter and closes the form. Ctrl shortcuts in the key handler call the same button handlers.
Imports System.IO

Public Class frmItemGroup

    Private Sub frmItemGroup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        Me.Item_GroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item_Group, _CompanyCode)


        GridMajorProperty(GridView1, True, GridDesign.Simple, True)


    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        AddNewRow(GridView1, 250)
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        EditRow(GridView1, 250)
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        ' Deleted rows leave the dataset here but reach the database only when saved.
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        Try
            ' Validate and EndEdit commit a cell still being edited into the table, so Update also
            ' sends the last change.
            Me.Validate()
            Me.ItemGroupBindingSource.EndEdit()

            Me.Item_GroupTableAdapter.Update(Me.DrateNex_OfficeDataSet.Item_Group)

            ' Reached only if Update succeeds; on error the form stays open with its changes kept.
            Me.Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

   
 
    ''' <summary>
    ''' KeyPreview lets Ctrl shortcuts reach this handler even while the grid has focus.
    ''' </summary>
    Private Sub frmItemGroup_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Keys.S Then ' Save
                SimpleButton4_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then ' Exit
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.A Then ' Add
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.E Then ' Edit
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.D Then ' Delete
                SimpleButton2_Click(Nothing, Nothing)
            End If

        Catch ex As Exception
            ' Errors raised by a shortcut are appended to the log file instead of being shown.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Add Item Group MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
