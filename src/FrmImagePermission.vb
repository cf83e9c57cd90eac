' Edits five stored image settings (a training flag and text, an auto-detect flag and count, a
' company name) through setreg and getreg under _ProductName. Load fills the controls from
' storage. The login button writes the controls back once a company name is given. The reset
' button clears both storage and controls.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Public Class FrmImagePermission

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes defaults to all five keys first, then shows the same defaults in the controls, so
    ''' storage and form agree after a reset.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            setreg(_ProductName, "regImageChkTraning", False)
            setreg(_ProductName, "regImageTxtTraning", "")
            setreg(_ProductName, "regImageChkAutoDetected", False)
            setreg(_ProductName, "regImagetxtAutoDetected", 0)
            setreg(_ProductName, "regImageCompanyName", "")

            ChkTraning.Checked = False
            txtTraning.Text = ""
            CkhAutoDetected.Checked = False
            txtAutoDetected.Text = "0"
            txtComapny.Text = ""
        Catch ex As Exception

        End Try
    End Sub


    Private Sub BtnLogin_Click(sender As Object, e As EventArgs) Handles BtnLogin.Click
        Try
            ' An empty company name exits before any key is written, so none of the five values is
            ' saved.
            If txtComapny.Text = "" Then
                XtraMessageBox.Show("Please Enter Company Name", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Exit Sub
            End If
            setreg(_ProductName, "regImageChkTraning", ChkTraning.Checked)
            setreg(_ProductName, "regImageTxtTraning", txtTraning.Text)
            setreg(_ProductName, "regImageChkAutoDetected", CkhAutoDetected.Checked)
            ' The count is saved as the text as typed, while reset stores the number 0.
            setreg(_ProductName, "regImagetxtAutoDetected", txtAutoDetected.Text)
            setreg(_ProductName, "regImageCompanyName", txtComapny.Text)

            XtraMessageBox.Show("SuccessFully login", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmImagePermission_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ChkTraning.Focus()
        Try
            ' Keys are read in control order. If one read or conversion throws, the later controls
            ' keep their designer values.
            ChkTraning.Checked = getreg(_ProductName, "regImageChkTraning")
            txtTraning.Text = getreg(_ProductName, "regImageTxtTraning")
            CkhAutoDetected.Checked = getreg(_ProductName, "regImageChkAutoDetected")
            txtAutoDetected.Text = getreg(_ProductName, "regImagetxtAutoDetected")
            txtComapny.Text = getreg(_ProductName, "regImageCompanyName")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub
End Class
