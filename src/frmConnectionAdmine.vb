Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Form that builds a connection string to the master database, tests it, and closes with
''' DialogResult.Yes only once a connection actually opens. The connection string goes into
''' application settings. If a login was remembered, the form retries it on load.
''' </summary>
Public Class frmConnectionAdmine
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        WaitStart()


        Dim masterServer As String = ButtonEdit1.Text
        ' A lone "." means the local server with Windows authentication, so the reachability ping
        ' is skipped for it.
        If ButtonEdit1.Text <> "." Then

            Try
                ' The master may be given as "host,port", as SQL Server takes it; only the host is pinged.
                If My.Computer.Network.Ping(masterServer.Split(","c)(0)) Then
                    SimpleButton1.Image = My.Resources.QuickStylesSetAsDefault
                Else
                    SimpleButton1.Image = My.Resources.Exclamation_Mark_11px
                    Msg("We can't find the master PC")
                    ' Each failure path re-enables SimpleButton2 so the user can correct the
                    ' fields and try again.
                    SimpleButton2.Enabled = True
                    Return

                End If
            Catch ex As Exception
                Msg("Exception while pinging..")
                ' The log line tags the handler with a suffix so that this ping failure can be
                ' told apart from the connection failure logged below.
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "frmConnectionAdmine  SimpleButton2.Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
                SimpleButton2.Enabled = True
                Return
            End Try

        End If
        Try

            If ButtonEdit1.Text = "." Then
                ' For the local case, the user name and password fields are ignored and integrated
                ' security is used instead.
                My.Settings("DrateNex_OfficeConnectionString") = String.Format("Data Source={0};Initial Catalog=DrateNex Office;Trusted_Connection=True", ".")
            Else
                ' The builder quotes values that contain separators, so a password such as "a;b"
                ' cannot split into extra key=value pairs.
                Dim builder As SqlConnectionStringBuilder = New SqlConnectionStringBuilder
                builder.DataSource = masterServer
                builder.InitialCatalog = "DrateNex Office"
                builder.PersistSecurityInfo = True
                builder.UserID = TextEdit1.Text
                builder.Password = TextEdit2.Text
                ' The setting changes in memory before the open is tried, but it is persisted only
                ' by the Save call on the success path.
                My.Settings("DrateNex_OfficeConnectionString") = builder.ConnectionString
            End If
            Using conn As SqlConnection = New SqlConnection
                conn.ConnectionString = CStr(My.Settings("DrateNex_OfficeConnectionString"))
                ' Open throws when the server or login is rejected, so failures normally land in
                ' the Catch below rather than the Else branch.
                conn.Open()
                If conn.State = ConnectionState.Open Then
                    WaitStop()
                    ' When checked, server, user and password are kept and rea makes the Load
                    ' handler reconnect automatically next time. When unchecked, only ip and rea
                    ' are cleared.
                    If CheckEdit1.Checked = True Then
                        My.Settings.ip = ButtonEdit1.Text
                        My.Settings.uname = TextEdit1.Text
                        My.Settings.password = TextEdit2.Text
                        My.Settings.rea = True
                    Else
                        My.Settings.ip = ""
                        My.Settings.rea = False
                    End If
                    My.Settings.Save()
                    ' Setting DialogResult closes a modal form, and the caller reads Yes as
                    ' "connected".
                    DialogResult = Windows.Forms.DialogResult.Yes
                    Return
                Else
                    SeparatorControl1.LineColor = Color.Red
                    Msg("Failed to connect database")
                    SimpleButton2.Enabled = True
                End If

                conn.Close()
            End Using
        Catch ex As Exception
            SeparatorControl1.LineColor = Color.Red
            SimpleButton2.Enabled = True
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "frmConnectionAdmine2  SimpleButton2.Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Failed to connect database while connecting")
            ErrorMessage(ex)
        End Try
        WaitStop()
    End Sub

    Private Sub ButtonEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)

    End Sub

    ''' <summary>
    ''' When rea is set, the saved values are copied into the fields and the click handler is called
    ''' directly. Its sender and event arguments are unused, so Nothing is passed.
    ''' </summary>
    Private Sub frmConnectionAdmine_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Connect To Master"
        If My.Settings.rea Then
            CheckEdit1.Checked = True
            ButtonEdit1.Text = My.Settings.ip
            TextEdit1.Text = My.Settings.uname
            TextEdit2.Text = My.Settings.password
            SimpleButton2_Click(Nothing, Nothing)


        End If
    End Sub

    ''' <summary>
    ''' The remember choice is also mirrored through setreg, using the field values as they are at
    ''' the moment of toggling. Later edits to the fields are not written there.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then


            setreg(_ProductName, "setadminestartupsave", "1")
            setreg(_ProductName, "setadminestartupsaveip", ButtonEdit1.Text)
            setreg(_ProductName, "setadminestartupsaveusername", TextEdit1.Text)
            setreg(_ProductName, "setadminestartupsavepassword", TextEdit2.Text)
        Else

            setreg(_ProductName, "setadminestartupsave", "0")
            setreg(_ProductName, "setadminestartupsaveip", "")
            setreg(_ProductName, "setadminestartupsaveusername", "")
            setreg(_ProductName, "setadminestartupsavepassword", "")
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
    End Sub
End Class
