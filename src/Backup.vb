' Backs up and restores a SQL Server database from a form whose buttons each start one operation.
' On load, the drop-down buttons directly on the form get a gray border painter and stop taking
' focus. The backup and restore handlers both read the shared GblConectionString and use
' GblBackupPath as the database name, passing the chosen .bak path as a parameter. Another handler
' opens an FTP backup child form, and another launches an external program. BackUp is a separate
' SMO-based routine that targets a fixed database name. Failures are appended to Setting\log.txt
' under the startup folder and then shown to the user.
Imports System.IO
Imports DevExpress.XtraEditors
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports System.Data.SqlClient
Public Class Backup
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Draws a solid one-pixel border in RGB 184,184,184 around the sender's client area. The
    ''' sender is late-bound, so it must be a control that exposes ClientRectangle.
    ''' </summary>
    Private Sub paintingthis(sender As Object, e As PaintEventArgs)
        Dim graphics1 As Graphics = e.Graphics
        ControlPaint.DrawBorder(graphics1, sender.ClientRectangle, Color.FromArgb(184, 184, 184), ButtonBorderStyle.Solid)
    End Sub
    Private Sub Backup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HideAllHeader()
        ' Invoke marshals the loop back onto the UI thread while the pool thread waits. Only the
        ' form's top-level controls are scanned, so drop-down buttons nested inside panels keep
        ' default painting.
        Task.Run(Sub()
                     Me.Invoke(Sub()
                                   For Each ctrl As Control In Me.Controls
                                       If TypeOf ctrl Is DropDownButton Then
                                           AddHandler ctrl.Paint, AddressOf paintingthis
                                           CType(ctrl, DropDownButton).AllowFocus = False
                                       End If
                                   Next
                                   StopAnimation()
                               End Sub)
                 End Sub)
    End Sub
    Private Sub DropDownButton4_Click(sender As Object, e As EventArgs) Handles DropDownButton4.Click

        Dim d As New SaveFileDialog
        Dim strpath = Application.StartupPath.Replace("\bin\x86\Release", "")
        Dim con As String = GblConectionString
        With d
            .Title = "Select Backup Location"
            .Filter = "BAK File Only|*.bak"
            ' The suggested name is "Backup " followed by the day, abbreviated month and
            ' four-digit year.
            .FileName = "Backup " & Format(Now.ToString("dd MMM yyyy"), "")

            If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If .FileName <> "" Then
                    Try
                    Using cn As New SqlConnection(con)
                    cn.Open()
                    ' Doubling "]" keeps the name inside the bracketed identifier, so "a]b"
                    ' becomes [a]]b]. BACKUP TO DISK writes the file on the SQL Server machine's
                    ' file system, not necessarily on this client.
                    Dim cmnd As New SqlCommand("BACKUP DATABASE [" & Replace(GblBackupPath, "]", "]]") & "] TO DISK = @path ", cn)
                    cmnd.Parameters.AddWithValue("@path", .FileName)
                    cmnd.ExecuteNonQuery()
                    cn.Close()
                    End Using
                    Catch ex As Exception
                        ' Only failures give feedback; a successful backup shows no message.
                        File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Backup Local Backup " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                        Msg(ex.Message)
                    End Try

                End If

            End If
        End With
    End Sub

    ''' <summary>
    ''' Takes the target file path and connection string and runs a full backup through SMO. The
    ''' inner Finally disconnects even when the backup throws, and the outer Catch logs failures
    ''' from both connecting and backing up.
    ''' </summary>
    Public Sub BackUp(ByVal path As String, ByVal connectionString As String)
        Try
            Dim serverConn As ServerConnection = New ServerConnection(connectionString)
            'Instance of sql connection class
            serverConn.Connect()
            Try
            Dim smoServer As Server = New Server(serverConn) 'Smo server
            Dim dbBackup As Microsoft.SqlServer.Management.Smo.Backup = New Microsoft.SqlServer.Management.Smo.Backup() 'Smo backup class

            ' This routine uses a fixed database name rather than GblBackupPath.
            dbBackup.Database = "DrateNex Office"
            'Name of database to be backup

            dbBackup.Action = BackupActionType.Database
            dbBackup.BackupSetDescription = "Full backup of " + dbBackup.Database
            dbBackup.BackupSetName = dbBackup.Database
            dbBackup.Devices.AddDevice(path, DeviceType.File)
            'Set path and device type


            dbBackup.Initialize = True
            dbBackup.SqlBackup(smoServer)
            Finally
                serverConn.Disconnect()
            End Try

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "BackupLocal Restore " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            MessageBox.Show(ex.ToString, "Error Message")
        End Try

    End Sub

    Private Sub DropDownButton3_Click(sender As Object, e As EventArgs) Handles DropDownButton3.Click

        Try
            ' Shows the FTP backup form as a child with the argument 1. Exceptions raised while
            ' opening it are logged and shown in full.
            Child(New Frm_FtpBackup(1), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Local cloud " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            MessageBox.Show(ex.ToString, "Error Message")
        End Try

    End Sub

    Private Sub DropDownButton2_Click(sender As Object, e As EventArgs) Handles DropDownButton2.Click
        Try
            Dim d As New OpenFileDialog
            Dim con As String = GblConectionString
            With d
                .Title = "Select Backup Location"
                .Filter = "BAK File Only|*.bak"

                If d.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If .FileName <> "" Then
                        Using cn As New SqlConnection(con)
                        cn.Open()
                        Dim strpath = Application.StartupPath.Replace("\bin\x86\Release", "")
                        Dim dbName As String = Replace(GblBackupPath, "]", "]]")
                        ' Runs one batch in master. Single_User with Rollback Immediate
                        ' disconnects other sessions, which RESTORE needs before it can replace a
                        ' database in use. WITH REPLACE overwrites the existing database, and
                        ' Multi_User then reopens it to other connections.
                        Dim cmnd As New SqlCommand("USE Master " & _
                                                   "ALTER DATABASE [" & dbName & "] SET Single_User WITH Rollback Immediate " & _
                                                   " RESTORE DATABASE [" & dbName & "] FROM DISK = @path WITH REPLACE ALTER DATABASE [" & dbName & "] SET Multi_User", cn)
                        cmnd.Parameters.AddWithValue("@path", .FileName)

                        cmnd.ExecuteNonQuery()
                        MessageBox.Show("Restore Database Successfully.....", "Error Message")
                        cn.Close()
                        End Using

                    End If
                End If
            End With

        Catch ex As Exception
            ' The log entry label distinguishes restore failures from backup failures in the
            ' shared log file.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Backup Local Restore " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Starts the external backup program and returns at once without waiting for it to exit.
    ''' </summary>
    Private Sub DropDownButton5_Click(sender As Object, e As EventArgs) Handles DropDownButton5.Click

        Try
            ' The file name is resolved against the application folder. A
            ' missing file throws and is logged below.
            System.Diagnostics.Process.Start(Path.Combine(Application.StartupPath, "BackupSoftware.exe"))

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Backup Local Folder Backup " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.Message)
        End Try

    End Sub
End Class
