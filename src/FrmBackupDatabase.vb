''' <summary>
''' Lets the user choose and save a database backup folder for the current company. The constructor
''' fills the backup-path table for _CompanyCode before the form loads. Load then adds a new row
''' when the path box is still empty. Save stamps the current row with the company id and writes it
''' back through the table adapter. Each handler appends any exception to log.txt under the startup
''' Setting folder.
''' </summary>
Public Class FrmBackupDatabase
    Public Sub New()
        InitializeComponent()
        Me.DataBaseBakup_PathTableAdapter.Fill(Me.DrateNex_OfficeDataSet.DataBaseBakup_Path, _CompanyCode)
    End Sub
    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim fbd As New FolderBrowserDialog
            fbd.ShowDialog()
            ' The saved path always ends in a backslash: "D:\Backup" becomes "D:\Backup\", and
            ' "D:\" stays as it is. If the dialog is cancelled, SelectedPath is empty, so
            ' Substring(-1, 1) throws, the exception is logged, and txtPath keeps its old value.
            If fbd.SelectedPath.Substring(fbd.SelectedPath.ToString.Length - 1, 1).ToString = "\" Then
                txtPath.Text = fbd.SelectedPath
            Else
                txtPath.Text = fbd.SelectedPath + "\"
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath() + "\\Setting\\" + "log.txt", Environment.NewLine + "Database Backup Path Set Borwer" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If txtPath.Text <> "" Then
                ' Company_Id is set before EndEdit so the row being committed belongs to
                ' _CompanyCode.
                SetCurrentRowValueViaBinding(DataBaseBakup_PathBindingSource, "Company_Id", _CompanyCode)
                ' Validate pushes any edit still pending in a control into the binding source
                ' before the row is ended and saved.
                Me.Validate()
                DataBaseBakup_PathBindingSource.EndEdit()
                DataBaseBakup_PathTableAdapter.Update(Me.DrateNex_OfficeDataSet.DataBaseBakup_Path)
                Me.Close()
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("Please Select Path", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath() + "\\Setting\\" + "log.txt", Environment.NewLine + "Database Backup Path Set Save" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            DevExpress.XtraEditors.XtraMessageBox.Show("Backup path could not be saved." + Environment.NewLine + ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FrmBackupDatabase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' An empty box here means the fill found no saved path, so a blank row is added for
            ' Save to fill in.
            If txtPath.Text = "" Then
                DataBaseBakup_PathBindingSource.AddNew()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath() + "\\Setting\\" + "log.txt", Environment.NewLine + "Database Backup Path Set" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
