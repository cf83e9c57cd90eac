Imports System.Data.SqlClient
Imports System.Net
Imports System.IO
Public Class Frm_FtpBackup
  
    Dim G_URL As Integer = 0
    ''' <summary>
    ''' Startup folder with any "\bin\x86\Release" segment removed from its text; Replace is
    ''' case-sensitive, so a path with different casing is kept as it is.
    ''' </summary>
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    ''' <summary>
    ''' Connection string read once when the form is created; FillUrl, BtnSave_Click and the combo
    ''' handler each open their own connection from it.
    ''' </summary>
    Dim con As String = GblConectionString

    Private Sub Email_Manager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillUrl()
    End Sub
    ''' <summary>
    ''' A nonzero id opens the form in upload mode, with the save checkbox and Save button hidden.
    ''' Only id 0 gives save mode, with the Upload button hidden, so 5 and -1 both mean upload mode.
    ''' </summary>
    Public Sub New(id As Integer)
        InitializeComponent()
        If id <> 0 Then

            chkSaveInfo.Visible = False
            BtnSave.Visible = False
        Else
            btnUpload.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Reads every FTP row and adds its FTP_Url (column 1) to the combo. Only the URL text is
    ''' shown, so the selection handler later finds the row again by matching that text.
    ''' </summary>
    Public Sub FillUrl()
        Try
            Dim dt As New DataTable()
            Dim cn As New SqlConnection(con)
            cn.Open()

            Dim cmd As New SqlCommand("SELECT [FId],[FTP_Url] FROM [dbo].[FTP]", cn)
            Using sda As New SqlDataAdapter(cmd)

                sda.Fill(dt)

            End Using
            For Each row As DataRow In dt.Rows

                cmbFtp_URL.Properties.Items.Add(row.Item(1))
            Next
            cn.Close()
        Catch ex As Exception
            ' Errors go to Setting\log.txt under the startup folder and are not shown to the user.
            ' Each entry holds a label naming the routine, the message, and the stack trace from
            ' its last "c" onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Ftp Backup FillUrl Function" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Puts the form back in insert state. G_URL returns to 0 and the caption returns to "Save",
    ''' which BtnSave_Click tests to choose INSERT over UPDATE; the combo is then refilled from the
    ''' table.
    ''' </summary>
    Public Sub clear()
        Try
            cmbFtp_URL.Text = ""
            txt_Password.Text = ""
            txt_Username.Text = ""

            chkSaveInfo.Checked = False
            G_URL = 0
            FillUrl()
            BtnSave.Text = "Save"
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Ftp Backup Clear Function" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Checks that the URL, user name and password are non-empty and gathers one line per missing
    ''' field into a single message box. Focus goes to the first empty field in that order, because
    ''' isValid stays True only until the first failure. For example, with user and password empty,
    ''' focus lands on the user name. If an exception is caught, the function returns its default,
    ''' False.
    ''' </summary>
    Private Function Validation() As Boolean
        Try
            Dim isValid As Boolean = True
            Dim msg As String = ""

            If Convert.ToString(cmbFtp_URL.Text) = "" Then
                msg &= "Please Enter Ftp URL...." & vbCrLf
                cmbFtp_URL.Focus()
                isValid = False
            End If
            If Convert.ToString(txt_Username.Text) = "" Then
                msg &= "Please Enter User Name...." & vbCrLf

                If isValid = True Then txt_Username.Focus()

                isValid = False
            End If
            If Convert.ToString(txt_Password.Text) = "" Then
                msg &= "Please Enter Password..." & vbCrLf

                If isValid = True Then txt_Password.Focus()

                isValid = False
            End If
            If isValid = False Then

                MessageBox.Show(msg)

            End If
            Validation = isValid
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Ftp Backup Validation Function" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    ''' <summary>
    ''' The button caption picks the path. "Update" rewrites the row whose FId is G_URL, and any
    ''' other caption inserts a new row. Both writes happen only when chkSaveInfo is ticked; if it
    ''' is unticked, nothing is written but the form is still cleared.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            Dim cnn As SqlConnection
            If Validation() = True Then
                cnn = New SqlConnection(con)
                Dim chkvalue As Integer
                If chkSaveInfo.Checked = True Then
                    chkvalue = 1
                Else
                    chkvalue = 0
                End If

                If BtnSave.Text = "Update" Then
                    If chkvalue = 1 Then
                        cnn.Open()
                        Dim cmdup As New SqlCommand("UPDATE [dbo].[FTP] SET [FTP_Url] = @url,[FTP_User_name] = @user,[FTP_Password] = @pwd,[IS_Allow] = @allow WHERE [FId] = @id", cnn)
                        cmdup.Parameters.AddWithValue("@url", cmbFtp_URL.Text)
                        cmdup.Parameters.AddWithValue("@user", txt_Username.Text)
                        cmdup.Parameters.AddWithValue("@pwd", txt_Password.Text)
                        cmdup.Parameters.AddWithValue("@allow", chkvalue)
                        cmdup.Parameters.AddWithValue("@id", G_URL)
                        cmdup.ExecuteNonQuery()
                        MsgBox("This Record Update SuccessFull !!")
                    End If
                Else
                    If chkvalue = 1 Then
                        cnn.Open()

                        Dim tbl As New DataTable
                        Dim selectCmd As New SqlCommand("SELECT [FId],[FTP_Url],[FTP_User_name],[FTP_Password],[IS_Allow],[IS_Cref] FROM [dbo].[FTP]", cnn)
                        Using sda As New SqlDataAdapter(selectCmd)
                            sda.Fill(tbl)

                        End Using
                        ' An insert is refused when its URL equals an existing one exactly, so
                        ' URLs that differ only in case or a trailing slash count as distinct.
                        ' Returning here skips clear, so the entered values stay on the form.
                        For Each row As DataRow In tbl.Rows
                            If Convert.ToString(row.Item(1)) = Convert.ToString(cmbFtp_URL.Text) Then
                                MsgBox("Dublicate Url Not Insert!!")
                                Return
                            End If
                        Next

                        Dim cmd As New SqlCommand("INSERT INTO [dbo].[FTP] ([FTP_Url],[FTP_User_name],[FTP_Password],[IS_Allow]) VALUES (@url,@user,@pwd,@allow)", cnn)
                        cmd.Parameters.AddWithValue("@url", cmbFtp_URL.Text)
                        cmd.Parameters.AddWithValue("@user", txt_Username.Text)
                        cmd.Parameters.AddWithValue("@pwd", txt_Password.Text)
                        cmd.Parameters.AddWithValue("@allow", chkvalue)
                        cmd.ExecuteNonQuery()
                        MsgBox("This Record Insert SuccessFull !!")
                    End If
                End If
                ' After either path the caption is back to "Save", so the next click inserts
                ' unless a URL is selected again.
                clear()
                cnn.Close()
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Ftp Backup Save Button " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a URL loads that row's user name, password and IS_Allow into the form and stores
    ''' its FId in G_URL. The fields are filled only when exactly one row matches. With zero or
    ''' several matches they keep their old values, yet the caption still switches to "Update".
    ''' </summary>
    Private Sub cmbFtp_URL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFtp_URL.SelectedIndexChanged
        Try
            If cmbFtp_URL.SelectedIndex >= 0 Then


                Dim cnn As New SqlConnection(con)
                cnn.Open()
                Dim dt As New DataTable
                Dim cmd As New SqlCommand("SELECT [FId],[FTP_Url],[FTP_User_name],[FTP_Password],[IS_Allow],[IS_Cref] FROM [dbo].[FTP] WHERE FTP_Url=@url ", cnn)
                cmd.Parameters.AddWithValue("@url", cmbFtp_URL.Text)
                Using sda As New SqlDataAdapter(cmd)
                    sda.Fill(dt)

                End Using

                If dt.Rows.Count = 1 Then

                    txt_Password.Text = Convert.ToString(dt.Rows(0).Item(3))
                    txt_Username.Text = Convert.ToString(dt.Rows(0).Item(2))
                  
                    If Convert.ToBoolean(dt.Rows(0).Item(4)) = True Then
                        chkSaveInfo.Checked = True
                    Else
                        chkSaveInfo.Checked = False
                    End If
                    ' FId is turned into an Integer through its string form.
                    G_URL = CInt(Convert.ToString(dt.Rows(0).Item(0)))
                
                End If
                cnn.Close()
                BtnSave.Text = "Update"
            End If

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Ftp Backup CmbFtp Url SelectIndexChange" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the URL, user name and password to the worker as array items 0, 1 and 2, which DoWork
    ''' reads back from e.Argument. It then shows the loading panel over the form. RunWorkerAsync
    ''' throws if the worker is still busy, and the catch logs and reports that.
    ''' </summary>
    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        Try
            If Validation() Then
                BackgroundWorker1.RunWorkerAsync({cmbFtp_URL.Text, txt_Username.Text, txt_Password.Text})
                PnlLoading.Visible = True
                PnlLoading.BringToFront()
            End If

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & " FTP Backup Upload Button " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' These fields are shared with the worker thread; RunWorkerCompleted also closes conn when the
    ''' run fails.
    ''' </summary>
    Dim connectionString As String = ""
    Dim conn As New SqlConnection
    Dim comm As New SqlCommand
    Dim FileName As String
    Dim filetoupload As String
    ''' <summary>
    ''' Runs off the UI thread. It writes a SQL Server backup to a timestamped .bak file in Temp
    ''' under the startup folder, then uploads that file to the FTP URL with the entered
    ''' credentials. Exceptions thrown after the Try block are not caught here; BackgroundWorker
    ''' passes them to RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            connectionString = GblConectionString
            conn = New SqlConnection(connectionString)
            ' The name is day_month_year_hourminutesecond, so two runs within the same second
            ' produce the same file name.
            FileName = Date.Now.ToString("dd_MM_yyyy_HHmmss") + ".bak"
            filetoupload = IO.Path.Combine(Application.StartupPath, "Temp", FileName)
            ' CreateDirectory does nothing if Temp already exists.
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(filetoupload))
            conn.Open()
            ' BACKUP runs on the SQL Server, so the disk path is resolved on the server machine.
            ' It is the same file the upload reads only when the server and this application see
            ' the same path.
            comm = New SqlCommand("BACKUP DATABASE @dbName TO DISK = @diskPath", conn)
            comm.Parameters.AddWithValue("@dbName", GblBackupPath)
            comm.Parameters.AddWithValue("@diskPath", filetoupload)
            ' A timeout of 0 means no limit, since a large backup can run past the 30-second
            ' default.
            comm.CommandTimeout = 0
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Ftp Backup BackgroundWorker1.DoWork" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
        comm.ExecuteNonQuery()
        conn.Close()
        Dim client As New WebClient()
        client.Credentials = New NetworkCredential(CStr(e.Argument(1)), CStr(e.Argument(2)))
        client.UploadFile(e.Argument(0) & "/" & FileName, "STOR", filetoupload)


    End Sub

    ''' <summary>
    ''' Runs back on the UI thread. A worker error is rethrown so the catch hides the panel, logs it
    ''' and shows it; on success the panel is hidden and the form closes.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then Throw e.Error
            PnlLoading.Visible = False

            Me.Close()

        Catch ex As Exception
            conn.Close()
            PnlLoading.Visible = False
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Ftp Backup BackgroundWorker1.RunWorkerCompleted" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub

    Private Sub Frm_FtpBackup_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Centres the panel on the form and raises it by 20 pixels; an 800x600 form with a 200x100
        ' panel gives Left 300 and Top 230.
        PnlLoading.Left = CInt((Me.Size.Width / 2) - (PnlLoading.Size.Width / 2))
        PnlLoading.Top = CInt((Me.Size.Height / 2) - (PnlLoading.Size.Height / 2) - 20)

    End Sub

    ''' <summary>
    ''' Ctrl+X closes the form, Ctrl+S saves and Ctrl+U uploads. The handlers are called directly
    ''' with Nothing arguments, which they never read, so these shortcuts work even when the
    ''' matching button is hidden for the current mode.
    ''' </summary>
    Private Sub Frm_FtpBackup_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Windows.Forms.Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Windows.Forms.Keys.S Then
                BtnSave_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Windows.Forms.Keys.U Then
                btnUpload_Click(Nothing, Nothing)
            End If

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "FtpBackup MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
