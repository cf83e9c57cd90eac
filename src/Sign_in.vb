Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Imports DevExpress.XtraBars.Docking2010.Customization

Public Class Sign_in

    ''' <summary>
    ''' Restores the remembered credentials that SimpleButton2_Click writes. Each registry value is
    ''' decrypted with the same key used to encrypt it there.
    ''' </summary>
    Private Sub Sign_in_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim savedUserName As Object = getreg(_ProductName, "usname")
        If ((savedUserName <> Nothing) Or (savedUserName <> "")) Then
            TextEdit1.Text = DecryptString(savedUserName, "YOUR_ENCRYPTION_KEY")
            ' An unticked sign-in stores encrypted empty strings. An empty decrypted name
            ' therefore means nothing was remembered, and the remember box stays unticked.
            If Not TextEdit1.Text = "" Then
                CheckEdit1.Checked = True
            End If
        End If

        Dim savedPassword As Object = getreg(_ProductName, "upass")
        If ((savedPassword <> Nothing) Or (savedPassword <> "")) Then
            TextEdit2.Text = DecryptString(savedPassword, "YOUR_ENCRYPTION_KEY")
        End If

        Dim currentBackColor As Color = Me.BackColor
        ' The first FromArgb argument is alpha out of 255. A value of 10 leaves LabelControl1
        ' almost invisible white, and 100 makes LabelControl2 about 39% opaque (100/255).
        LabelControl1.ForeColor = Color.FromArgb(10, 255, 255, 255)
        LabelControl2.ForeColor = Color.FromArgb(100, 255, 255, 255)
        SimpleButton2.Appearance.BackColor = Color.FromArgb(70, 255, 255, 255)
        ' On hover, both buttons darken with translucent black (80/255, about 31%) and get a
        ' mostly opaque white border (180/255, about 71%).
        SimpleButton2.AppearanceHovered.BackColor = Color.FromArgb(80, 0, 0, 0)
        SimpleButton2.AppearanceHovered.BorderColor = Color.FromArgb(180, 255, 255, 255)
        SimpleButton1.AppearanceHovered.BorderColor = Color.FromArgb(180, 255, 255, 255)
        SimpleButton1.AppearanceHovered.BackColor = Color.FromArgb(80, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' The button is disabled and the progress panel shown before the task starts. This stops a
    ''' second click or Enter from starting another attempt until a failure path turns the button
    ''' back on.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        SimpleButton2.Enabled = False
        ProgressPanel1.Visible = True

        ' The lookup runs on a worker thread. Every change to the form's controls inside it goes
        ' through Invoke.
        Task.Run(Sub()
                     ' FirstOrDefault in each branch yields Nothing when no row matches. The check
                     ' after this Try turns that Nothing into a denial.
                     Dim dlg As New Logintable
                     Dim db As New DataClasses1DataContext

                     Try
                         ' ManagementState decides which role the row must carry: "P" needs IsPOS,
                         ' "M" needs ISManager, and "A" needs the user name to be ADMIN in any
                         ' letter case.
                         If ManagementState = "P" Then
                             dlg = (From i In db.Logintables Where i.UserName = TextEdit1.Text And i.UserPassword = TextEdit2.Text And i.IsPOS = True).FirstOrDefault
                             ' The Release output folder is stripped from the start-up path. For
                             ' example, C:\App\bin\x86\Release resolves to
                             ' C:\App\BillingCounter.txt, so a run from that folder reads the
                             ' project folder's file.
                             Dim BillingCounter As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"
                             ' For POS and manager sign-in, a missing counter file ends the
                             ' attempt even when the credentials matched. Exit Sub leaves the task
                             ' before dlg is examined, and NoCounter re-enables the button.
                             If Not System.IO.File.Exists(BillingCounter) Then
                                 Invoke(Sub() NoCounter())
                                 Exit Sub
                             End If

                             If System.IO.File.Exists(BillingCounter) Then
                                 Using reader As System.IO.TextReader = New System.IO.StreamReader(BillingCounter)
                                     Dim line1 = reader.ReadLine()
                                     ' Only the first line is read. ReadLine gives Nothing on an
                                     ' empty file, and VB's string equality treats Nothing as "",
                                     ' so an empty file also counts as having no counter.
                                     If line1 = "" Then
                                         Invoke(Sub() NoCounter())
                                         Exit Sub
                                     Else
                                         ' The first line becomes the counter name for the rest of
                                         ' the session.
                                         GblCounterName = line1
                                     End If
                                 End Using
                             Else
                                 Invoke(Sub() NoCounter())
                                 Exit Sub
                             End If
                         ElseIf ManagementState = "M" Then
                             ' Manager sign-in has the same counter-file requirements as POS
                             ' sign-in.
                             dlg = (From i In db.Logintables Where i.UserName = TextEdit1.Text And i.UserPassword = TextEdit2.Text And i.ISManager = True).FirstOrDefault
                             Dim BillingCounter As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"
                             If Not System.IO.File.Exists(BillingCounter) Then
                                 Invoke(Sub() NoCounter())
                                 Exit Sub
                             End If
                             If System.IO.File.Exists(BillingCounter) Then
                                 Using reader As System.IO.TextReader = New System.IO.StreamReader(BillingCounter)
                                     Dim line1 = reader.ReadLine()
                                     If line1 = "" Then
                                         Invoke(Sub() NoCounter())
                                         Exit Sub
                                     Else
                                         GblCounterName = line1
                                     End If
                                 End Using
                             Else
                                 Invoke(Sub() NoCounter())
                                 Exit Sub
                             End If
                         ElseIf ManagementState = "A" Then
                             ' For the admin case, a missing counter file does not stop sign-in.
                             ' Instead, a new Frm_BillingCounter in "Add" mode is passed to Child,
                             ' and the credential check below still runs.
                             dlg = (From i In db.Logintables Where i.UserName = TextEdit1.Text And i.UserPassword = TextEdit2.Text And i.UserName.ToUpper = "ADMIN").FirstOrDefault
                             Dim BillingCounter As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"
                             If Not System.IO.File.Exists(BillingCounter) Then
                                 Invoke(Sub() Child(New Frm_BillingCounter("Add"), False))
                             End If
                         End If
                     Catch ex As Exception
                         ' Appends the message plus the stack-trace text from its last "c" onward
                         ' to log.txt under Setting. Execution then falls through to the dlg
                         ' check.
                         System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

                     End Try

                     ' The boxes are cleared before the label is set. Clearing fires
                     ' EditValueChanged, which writes "Permission unknown", and the later
                     ' assignment overwrites that with "Permission denied".
                     If dlg Is Nothing Then
                         Try
                             Invoke(Sub()
                                        TextEdit1.Text = ""
                                        TextEdit2.Text = ""
                                        LabelControl3.Text = "Permission denied"
                                        SimpleButton2.Enabled = True
                                        ProgressPanel1.Visible = False
                                    End Sub)
                         Catch ex As Exception
                             System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                         End Try

                     Else
                         Try
                             ' The row's Json column holds per-user settings. If deserializing
                             ' throws, a default Login_Json is used instead, and the sign-in still
                             ' proceeds.
                             _globalloginJson = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Login_Json)(dlg.Json)
                         Catch ex As Exception
                             _globalloginJson = New Login_Json
                             System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                         End Try

                         ' Clearing first keeps companies from an earlier sign-in out of the list.
                         ' The list is refilled from rows whose UserName column holds the row id,
                         ' not the typed name.
                         _availablecompany.Clear()

                         Try

                             For Each i In (From c In db.AllowUserForCompanies Where c.UserName = dlg.id).ToList
                                 _availablecompany.Add(i.Company)
                             Next
                             ' The global user identity is the row id, not the text typed into
                             ' TextEdit1.
                             _UserName = dlg.id
                             Invoke(Sub()
                                        ' When the remember box is unticked, the registry values
                                        ' are overwritten with encrypted empty strings rather than
                                        ' left alone. Load then finds nothing to restore.
                                        If CheckEdit1.Checked Then
                                            setreg(_ProductName, "usname", EncryptData(TextEdit1.Text, "YOUR_ENCRYPTION_KEY"))
                                            setreg(_ProductName, "upass", EncryptData(TextEdit2.Text, "YOUR_ENCRYPTION_KEY"))
                                        Else
                                            setreg(_ProductName, "usname", EncryptData("", "YOUR_ENCRYPTION_KEY"))
                                            setreg(_ProductName, "upass", EncryptData("", "YOUR_ENCRYPTION_KEY"))
                                        End If

                                        ' Success is reported to the hosting form as Yes.
                                        ' SimpleButton1 reports OK, so the caller can tell a
                                        ' completed sign-in apart from that button.
                                        FindForm.DialogResult = Windows.Forms.DialogResult.Yes
                                    End Sub)

                         Catch ex As Exception
                             System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                         End Try
                     End If
                 End Sub)
    End Sub

    ''' <summary>
    ''' Without a counter name (BillingCounter.txt) a POS or management sign-in cannot go on: say so and
    ''' let the user try again.
    ''' </summary>
    Private Sub NoCounter()
        ' After the message, the button and progress panel are restored, so the user can retry
        ' once the counter file exists.
        MessageBox.Show("Please concact to Admin and Not Found Counter Name...!!!")
        SimpleButton2.Enabled = True
        ProgressPanel1.Visible = False
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        ' Any edit resets the status, so an earlier "Permission denied" does not linger over new
        ' input.
        LabelControl3.Text = "Permission unknown"
    End Sub
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        LabelControl3.Text = "Permission unknown"
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Returns OK without any credential check.
        FindForm.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The panel fades in once. Stopping the timer after focusing the user-name box keeps this
        ' from repeating.
        BunifuTransition1.ShowSync(PanelControl1, True, BunifuAnimatorNS.Animation.Transparent)
        TextEdit1.Focus()
        TextEdit1.Select()
        Timer1.Stop()
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        ' Enter in either box calls the sign-in handler directly. The handler never reads its
        ' sender or event arguments, so passing Nothing is harmless.
        If e.KeyCode = Keys.Enter Then
            SimpleButton2_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub TextEdit2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit2.KeyDown
        If e.KeyCode = Keys.Enter Then
            SimpleButton2_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Shows a message-box-style flyout over the hosting form with a single OK command.
    ''' </summary>
    Private Sub LabelControl4_Click(sender As Object, e As EventArgs) Handles LabelControl4.Click
        Dim flyout = New FlyoutAction With {
            .Caption = "Your Passowrd!",
            .Description = "This is beta version and your user name is - Admin And your password is also - Admin."
        }

        flyout.Commands.Add(New FlyoutCommand() With {
                             .Text = "OK",
                             .Result = Windows.Forms.DialogResult.Yes
                             })

        Dim properties = New FlyoutProperties() With {
            .ButtonSize = New Size(100, 40),
            .Style = FlyoutStyle.MessageBox
         }


        FlyoutDialog.Show(FindForm, flyout, properties)
    End Sub
End Class
