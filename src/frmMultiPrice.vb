' Lets the user pick a category from a lookup filled for the current company and opens a
' price-setting child form for that category. The lookup's left button opens a category-adding
' form and then refills the list. Errors during load and when opening the price form are appended
' to a log file under the startup folder instead of being shown.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmMultiPrice

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' A value of zero counts as no category chosen; any other value is passed on as the
            ' category identifier.
            If LookUpEdit1.EditValue <> 0 Then
                Child(New FrmMultiPrice_Set(CInt(LookUpEdit1.EditValue)), False)
            Else
                MessageBox.Show("Please Select Category")
            End If

        Catch ex As Exception
            ' The log entry holds the full exception text plus the stack trace from its last "c"
            ' onward.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Multi Price Update " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub frmMultiPrice_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Multi Price Load " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub LookUpEdit1_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles LookUpEdit1.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Left Then
            Child(New FrmADD_Category(), False)
            ' The list is refilled so a category added through the child form can appear in the
            ' lookup.
            Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
        End If
    End Sub
End Class
