Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO

Public Class Add_Users

    ''' <summary>
    ''' Rows are loaded into the Login table before the grid options are set, so the grid shows data
    ''' from the first display.
    ''' </summary>
    Private Sub Add_Users_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.LoginTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Login)
        GridMajorProperty(GridView1, True, GridDesign.Simple, True)
        GridView1.OptionsFind.AlwaysVisible = False
        GridView1.OptionsView.ShowGroupPanel = False
        GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        AddNewRow(GridView1, 300)
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Convert.ToString turns a Nothing cell into an empty string, so the comparison needs no
        ' null check. The match is case-sensitive: "admin" or "ADMIN" would not block the delete.
        If Convert.ToString(GridView1.GetFocusedRowCellValue(Me.colRoleMode)) = "Admin" Then
            Msg("You can't delete admin priviladge")
            Exit Sub
        End If
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each deletion is written straight to the database. Validate and then EndEdit commit any
    ''' pending edit in the controls and binding source first, so Update sends the Login table with
    ''' those changes included.
    ''' </summary>
    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            Me.Validate()
            Me.LoginBindingSource.EndEdit()
            Me.LoginTableAdapter.Update(Me.DrateNex_OfficeDataSet.Login)
        Catch ex As Exception
            ' The log entry is tagged with the event name, so entries from the three handlers can
            ' be told apart in the shared log file.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Account  GridView1.RowDeleted" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the delete handler: each committed row edit is saved to the database at once through
    ''' the same Validate, EndEdit and Update sequence.
    ''' </summary>
    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        Try
            Me.Validate()
            Me.LoginBindingSource.EndEdit()
            Me.LoginTableAdapter.Update(Me.DrateNex_OfficeDataSet.Login)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Account  GridView1.RowUpdated" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.ErrorMessage(ex)
        End Try
    End Sub

    Private Sub gridView1_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        Try
            Dim View As GridView = CType(sender, GridView)
            Dim Col As GridColumn = If((TryCast(e, EditFormValidateEditorEventArgs) Is Nothing), View.FocusedColumn, TryCast(e, EditFormValidateEditorEventArgs).Column)
            ' Only the UserName column is checked, for uniqueness across all visible rows.
            If GridView1.FocusedColumn.FieldName = "UserName" Then
                Dim visibleIndex As Integer = 0
                Dim rowHandle As Integer = GridView1.GetVisibleRowHandle(visibleIndex)
                ' Integer.MinValue is the invalid row handle returned once the visible index runs
                ' past the last row, so it ends the walk.
                Do While rowHandle <> Integer.MinValue
                    ' The focused row is skipped so that a row is not flagged against its own
                    ' value. ToUpper makes the check case-insensitive: typing "Admin" when another
                    ' row holds "admin" gives "ADMIN" on both sides, so the edit is rejected.
                    If rowHandle <> GridView1.FocusedRowHandle AndAlso Convert.ToString(GridView1.GetRowCellValue(rowHandle, "UserName")).ToUpper = Convert.ToString(e.Value).ToUpper Then
                        e.Valid = False
                        e.ErrorText = "Duplicated value"
                        ' The first duplicate found stops the scan, and the editor keeps focus
                        ' with the error text shown.
                        Exit Sub
                    End If
                    visibleIndex = GridView1.GetNextVisibleRow(visibleIndex)
                    rowHandle = GridView1.GetVisibleRowHandle(visibleIndex)
                Loop
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Account  GridView1.ValidatingEditor" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            XtraMessageBox.Show(ex.ToString, "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation)
        End Try
    End Sub
End Class
