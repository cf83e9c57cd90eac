Imports System.Data.SqlClient
''' <summary>
''' Start-up backup of the selected company's database into the folder set in Backup Path
''' (DataBaseBakup_Path); without a folder it closes at once.
''' </summary>
Public Class FrmDatabackup

    Private Sub FrmDatabackup_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            Dim folder As String = Nothing
            Using db As New NewsDBMLDataContext
                ' The folder comes from the first backup row of the current company. With no row
                ' it stays Nothing.
                folder = db.tblDatabase_Backups.Where(Function(i) i.Company_Id = _CompanyCode).Select(Function(i) i.Backup_Path).FirstOrDefault()
            End Using
            ' A blank folder skips the backup, but the form still closes below.
            If Not String.IsNullOrWhiteSpace(folder) Then
                LabelControl1.Text = "Backing up the database to " & folder
                ' Refresh paints the label before the backup runs, because the backup blocks the
                ' UI thread.
                Me.Refresh()
                Using cn As New SqlConnection(GblConectionString)
                    cn.Open()
                    ' Replace doubles any closing bracket, so the name stays a single bracketed
                    ' identifier.
                    Dim cmnd As New SqlCommand("BACKUP DATABASE [" & Replace(GblBackupPath, "]", "]]") & "] TO DISK = @path ", cn)
                    ' Each backup on the same day uses the same file name, which follows the
                    ' dd_MM_yyyy pattern.
                    cmnd.Parameters.AddWithValue("@path", IO.Path.Combine(folder, "DrateNex Office " & Now.ToString("dd_MM_yyyy") & ".bak"))
                    cmnd.ExecuteNonQuery()
                End Using
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Start-up Backup" & Environment.NewLine & ex.ToString)
        End Try
        Me.Close()
    End Sub
End Class
