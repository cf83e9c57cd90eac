Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Public Class RibbonClass
    ''' <summary>
    ''' The form is shown in an OK/Cancel dialog. Only on OK is the Company table saved and the
    ''' shared _SMSAPI and _SMSRESPONSE values replaced. Cancel leaves both the database and those
    ''' values untouched.
    ''' </summary>
    Public Shared Function SMSMMANAGER()
        Dim Managerform As New SMS_Manager

        If DevExpress.XtraEditors.XtraDialog.Show(Managerform, "SMS Manager", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            Try
                ' EndEdit must run before Update, otherwise the row still being edited is not yet
                ' in the dataset and would not be saved.
                Managerform.CompanyBindingSource.EndEdit()
                Managerform.CompanyTableAdapter.Update(Managerform.DrateNex_OfficeDataSet.Company)
                _SMSAPI = Managerform.SMSURLTextEdit.Text
                _SMSRESPONSE = Managerform.SMSResponseTextEdit.Text
            Catch ex As Exception
                ' The log file is appended to rather than overwritten, so entries build up across
                ' runs.
                IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "RibbonClass SMSMMANAGER" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try
        End If
    End Function
    ''' <summary>
    ''' Runs any SQL text as a non-query on its own short-lived connection. Errors are only logged,
    ''' so the caller cannot tell whether the statement succeeded.
    ''' </summary>
    Shared Function FireInternalDatabase(ByVal str As String)
        Try
            Using cn As New SqlConnection(My.Settings.DrateNex_OfficeConnectionString)
                Dim cmd As New SqlCommand(str, cn)
                cn.Open()
                cmd.ExecuteNonQuery()
                cn.Close()
            End Using
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "RibbonClass FireInternalDatabase" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    ''' <summary>
    ''' Each statement runs separately. If a column already exists, that ALTER fails and is only
    ''' logged, and the remaining statements still run.
    ''' </summary>
    Shared Function FireUpdateDatabaseQuery()
        FireInternalDatabase(String.Format("alter table company add ActiveBank int"))
        FireInternalDatabase(String.Format("alter table Banks add [Branch Name] varchar(100)"))
        FireInternalDatabase(String.Format("alter table Banks add  [IFSC Code] varchar(100)"))
        FireInternalDatabase(String.Format("alter table [Business] alter column [Business Name] varchar(255)"))
    End Function
    ''' <summary>
    ''' Compares ProductVerson of the MasterSettings row with id 1 against _verson. If they differ
    ''' and the user declines, the application exits. If the user accepts, the version file is
    ''' downloaded from the update server and compared again.
    ''' </summary>
    Shared Function CheckDatabaseBuild()

        Dim db = New NewsDBMLDataContext

        If Not db.MasterSettings.Where(Function(i) i.id = 1).Select(Function(i) i).FirstOrDefault.ProductVerson = _verson Then
            If Question("Product verson is miss match with database. Solve problem by update this software." & vbNewLine & "Do you want update?") Then
                Msg("W:At this moment we're going to grant the update permission to everyone, because it's may create major problem for everyone.")
                Try
                    WaitStart()
                    ' The arguments are: no progress UI, a 60000 ms timeout, and overwrite
                    ' enabled, so a copy left by an earlier check is replaced.
                    My.Computer.Network.DownloadFile(My.Settings.UpdateServerUrl & "Update Manager/Contoso Works - Proffesional/Version.txt", Path.GetTempPath + "\v123.batch", "<FTP_USER>", "<FTP_PASSWORD>", False, 60000, True) 'FTP Login
                    ' Only the first line of the downloaded file is read as the latest version.
                    Dim latestVersion As String = File.ReadLines(Path.GetTempPath + "\v123.batch").ElementAtOrDefault(0)
                    If latestVersion = _verson Then
                        Msg("Product is Up-to-date")
                    Else
                        If Question(String.Format("You have new {0} Version available to update this product.{1}Do you want to close application and update", latestVersion, vbCrLf)) Then
                            If Not IO.File.Exists(Path.Combine(Application.StartupPath, "Update.exe")) Then
                                Msg("We've no resource path to update version, Please reinstall software again")
                            Else
                                Dim DownloadPAth As String = My.Settings.UpdateServerUrl & "Update Manager/Contoso Works - Proffesional/Version.zip"
                                ' Spaces are swapped for "?" because a space in an unquoted
                                ' command-line argument would split it into several arguments.
                                DownloadPAth = DownloadPAth.Replace(" ", "?")
                                ' URL, user and password are packed into one "|"-separated
                                ' argument. The updater is started before Exit so it keeps running
                                ' after this process closes.
                                Process.Start(Path.Combine(Application.StartupPath, "Update.exe"), DownloadPAth & "|" & "<FTP_USER>" & "|" & "<FTP_PASSWORD>" & "|")
                                Application.Exit()
                            End If

                        End If
                    End If
                Catch ex As Exception
                    IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "RibbonClass CheckDatabaseBuild" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                    ErrorMessage(ex)
                End Try
            Else
                ' Declining the update closes the application, so it never keeps running against a
                ' database whose version does not match.
                Application.Exit()
            End If
        End If
    End Function
End Class
