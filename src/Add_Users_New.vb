Imports System.IO
Imports DevExpress.XtraEditors

Public Class Add_Users_New
    ''' <summary>
    ''' Holds the id of the row loaded for editing. A value of 0 means add mode.
    ''' GridView1_DoubleClick sets it, ClearAll resets it to 0, and both save and the delete handler
    ''' branch on it.
    ''' </summary>
    Dim UserId As Integer = 0
    ''' <summary>
    ''' In add mode, save checks the database for the user name, appends a new row to
    ''' LoginBindingSource, fills its fields and sends the Login table to the database. In edit
    ''' mode, it runs the same check but skips the row being edited, then writes the values into the
    ''' binding source's current row and updates.
    ''' </summary>
    Sub save()
        Try
            If UserId = 0 Then
                Dim db As New NewsDBMLDataContext
                ' The duplicate check queries the database through the LINQ context, not the
                ' in-memory dataset. Any matching row stops the save. The ordering has no effect
                ' on whether a row is found.
                If (From i In db.TblLogins Where i.UserName = TextEdit1.Text Order By i.UserName Descending Select i).FirstOrDefault IsNot Nothing Then
                    XtraMessageBox.Show("User Name already exists!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                ' AddNew makes the new row current, so each following SetCurrentRowValueViaBinding
                ' call writes into that new row. The fields must be set after this call, not
                ' before.
                LoginBindingSource.AddNew()
                SetCurrentRowValueViaBinding(LoginBindingSource, "UserName", TextEdit1.Text)
                SetCurrentRowValueViaBinding(LoginBindingSource, "UserPassword", TextEdit2.Text)
                SetCurrentRowValueViaBinding(LoginBindingSource, "Adjust_Pwd", txtAdjustPwd.Text)
                If CheckEdit1.Checked = True Then
                    SetCurrentRowValueViaBinding(LoginBindingSource, "ISManager", True)
                Else
                    SetCurrentRowValueViaBinding(LoginBindingSource, "ISManager", False)
                End If
                If CheckEdit2.Checked = True Then
                    SetCurrentRowValueViaBinding(LoginBindingSource, "IsPOS", True)
                Else
                    SetCurrentRowValueViaBinding(LoginBindingSource, "IsPOS", False)
                End If
                ' Validate and EndEdit commit pending edits into the DataTable before Update runs.
                ' Without EndEdit, the row being edited might not reach the database.
                Me.Validate()
                Me.LoginBindingSource.EndEdit()
                Me.LoginTableAdapter.Update(Me.DrateNex_OfficeDataSet.Login)
            Else
                Dim db As New NewsDBMLDataContext
                ' Excluding the row's own id lets a user keep an unchanged name. For example,
                ' editing id 5 named "x" does not match itself, but a row with id 7 named "x"
                ' blocks the save.
                If (From i In db.TblLogins Where i.UserName = TextEdit1.Text And i.id <> UserId Order By i.UserName Descending Select i).FirstOrDefault IsNot Nothing Then
                    XtraMessageBox.Show("User Name already exists!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                ' This writes UserId into the id field of whichever row LoginBindingSource
                ' currently has, along with the other edited values.
                SetCurrentRowValueViaBinding(LoginBindingSource, "id", UserId)
                SetCurrentRowValueViaBinding(LoginBindingSource, "UserName", TextEdit1.Text)
                SetCurrentRowValueViaBinding(LoginBindingSource, "UserPassword", TextEdit2.Text)
                SetCurrentRowValueViaBinding(LoginBindingSource, "Adjust_Pwd", txtAdjustPwd.Text)
                If CheckEdit1.Checked = True Then
                    SetCurrentRowValueViaBinding(LoginBindingSource, "ISManager", True)
                Else
                    SetCurrentRowValueViaBinding(LoginBindingSource, "ISManager", False)
                End If
                If CheckEdit2.Checked = True Then
                    SetCurrentRowValueViaBinding(LoginBindingSource, "IsPOS", True)
                Else
                    SetCurrentRowValueViaBinding(LoginBindingSource, "IsPOS", False)
                End If
                Me.Validate()
                Me.LoginBindingSource.EndEdit()
                Me.LoginTableAdapter.Update(Me.DrateNex_OfficeDataSet.Login)
            End If
        Catch ex As Exception
            ' The log entry appends the message and the stack trace from its last "c" onward to
            ' Setting\log.txt under the startup folder. The form is closed before ErrorMessage
            ' reports the exception.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Add User  Save " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Me.Close()
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to add mode and undoes what GridView1_DoubleClick sets: UserId becomes 0,
    ''' the inputs are emptied, the name box and grid are re-enabled, and the button reads "Add".
    ''' </summary>
    Private Function ClearAll()
        Try
            UserId = 0
            TextEdit1.Text = ""
            TextEdit2.Text = ""
            CheckEdit1.Checked = False
            CheckEdit2.Checked = False
            txtAdjustPwd.Text = ""
            TextEdit1.Enabled = True
            GridControl1.Enabled = True
            btnSave.Text = "Add"
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Add User Clear " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Function
    Private Sub Add_Users_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Loads the Login table into the dataset. Save, delete and the table adapter updates
            ' all work against this table.
            Me.LoginTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Login)

            ' GridMajorProperty applies shared grid styling first, and the next lines then change
            ' the find panel, group panel and horizontal lines.
            GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Add User Load " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' The save only runs when DxValidationProvider1 passes. ClearAll runs after save even when
        ' save exits early on a duplicate name, so the form always returns to add mode.
        If DxValidationProvider1.Validate Then
            save()
            ClearAll()
        End If
    End Sub
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        ClearAll()
    End Sub
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton3_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        Try
            ' Deletion is only allowed in add mode (UserId 0 or less). While a row is loaded for
            ' editing, a warning is shown instead.
            If UserId <= 0 Then
                If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' The focused row is checked by its colRoleMode cell, and rows marked "Admin"
                    ' are refused.
                    If Convert.ToString(GridView1.GetFocusedRowCellValue(colRoleMode)) = "Admin" Then
                        Msg("You can't delete admin priviladge")
                    Else
                        ' Removing the rows from the grid raises GridView1_RowDeleted, which
                        ' writes the deletion to the database.
                        GridView1.DeleteSelectedRows()
                    End If
                End If
            Else
                XtraMessageBox.Show("Frist Update then Delete!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Add User Delete " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Commits the grid removal into the Login table and sends it through the table adapter, so the
    ''' row is deleted from the database.
    ''' </summary>
    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            Me.Validate()
            Me.LoginBindingSource.EndEdit()
            Me.LoginTableAdapter.Update(Me.DrateNex_OfficeDataSet.Login)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Add User Row Delete " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As System.EventArgs) Handles GridView1.DoubleClick
        Try
            ' Copies the focused row's cells into the editors. A nonzero UserId sends the next
            ' save into its edit branch.
            UserId = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "id"))
            TextEdit1.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "UserName"))
            TextEdit2.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "UserPassword"))
            txtAdjustPwd.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Adjust_Pwd"))

            ' Convert.ToBoolean turns the stored flags into the two check boxes, matching the True
            ' and False values that save writes.
            If Convert.ToBoolean(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "ISManager")) Then
                CheckEdit1.Checked = True
            Else
                CheckEdit1.Checked = False
            End If
            If Convert.ToBoolean(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IsPOS")) Then
                CheckEdit2.Checked = True
            Else
                CheckEdit2.Checked = False
            End If
            ' While editing, the name box and grid are disabled, so neither the name nor the
            ' focused row can change until ClearAll re-enables them.
            TextEdit1.Enabled = False
            GridControl1.Enabled = False
            btnSave.Text = "Update"
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "Add User Row Double Click " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: Ctrl+X closes the form, Ctrl+A saves (validation included), Ctrl+R
    ''' clears and Ctrl+D deletes. The handlers are passed Nothing because they do not read their
    ''' arguments.
    ''' </summary>
    Private Sub Add_Users_New_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Windows.Forms.Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Windows.Forms.Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Windows.Forms.Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Windows.Forms.Keys.D Then
                SimpleButton3_Click_1(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Unlike the other handlers, this one logs ex.ToString under its own label and shows
            ' no message to the user.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "CategoryLIst MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
