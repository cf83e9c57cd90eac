Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI
Public Class Activatebox

    ''' <summary>
    ''' Opens the shared help dialog on its "privacypolicy" topic, titled "Privacy policy".
    ''' </summary>
    Private Sub LabelControl7_Click(sender As System.Object, e As System.EventArgs) Handles LabelControl7.Click
        GlobalModule.HelpDialoge("Privacy policy", "privacypolicy")
    End Sub

    ''' <summary>
    ''' These three fields form the drag state. The mouse handlers use them to move the form when it
    ''' is dragged by any point on its surface.
    ''' </summary>
    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' Keeps the offset captured on MouseDown. For example, with Left 100 and the cursor at X 130,
    ''' mousex is 30, so moving the cursor to X 200 puts Left at 170.
    ''' </summary>
    Private Sub Activatebox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Top = Cursor.Position.Y - mousey
            Me.Left = Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Redraws a solid border in the application colour around the client area on every paint.
    ''' </summary>
    Private Sub Activatebox_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        System.Windows.Forms.ControlPaint.DrawBorder(e.Graphics, Me.ClientRectangle, GlobalModule.appcolor, System.Windows.Forms.ButtonBorderStyle.Solid)
    End Sub

    ''' <summary>
    ''' Shows the machine identifier, which is also the value sent to the web service on activation.
    ''' </summary>
    Private Sub Activatebox_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        LabelControl3.Text = GlobalModule.GetPC_ID()
        ' Switches off the WinForms cross-thread check, which would otherwise throw when the
        ' background task reads LabelControl3.Text or shows flyouts away from the UI thread.
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    ''' <summary>
    ''' Stores the cursor's distance from the form's top-left corner so the window does not jump to
    ''' the cursor when dragging starts.
    ''' </summary>
    Private Sub Activatebox_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        drag = True
        mousex = Cursor.Position.X - Me.Left
        mousey = Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Activatebox_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Shows progress and disables the button first, so a second click cannot start a parallel
    ''' activation while the request is running.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click


        ProgressPanel1.Visible = True
        SimpleButton1.Enabled = False

        ' The service call runs on a Task so the blocking SOAP request does not freeze the form.
        ' The task starts only when Start is called at the end of this handler.
        Dim TaskD As New Task(
                    Sub()

                        Try
                            Dim webservice As New ServiceReference1.CloudStudioSoapClient

                            ' Looks up registration for this machine ID. The result is read by
                            ' position: indexes 0–2 hold client details and index 4 holds the
                            ' success flag.
                            Dim query As ServiceReference1.ArrayOfAnyType = webservice.RegisterdClient(LabelControl3.Text)


                            If query(4) = True Then

                                ' On success, activates the local license before the client
                                ' details are saved to the registry.
                                Dim LiCMan As New Workstation.LicenseManagement("Speech1", GlobalModule._ProductName, 15)
                                LiCMan.ActivateProduct()

                                ' Saves the username, phone and support expiry from the service
                                ' reply under the product's registry key.
                                setreg(_ProductName, "username", query(0))
                                setreg(_ProductName, "phone", query(1))
                                setreg(_ProductName, "supportexpire", query(2))

                                Dim a As New FlyoutAction() With {.Caption = "Congrechulation!", .Description = "We're happy that you're now our registred client, So thanks you by Brasatix Pos And Acounting Software for activate it."}
                                Dim i As New FlyoutCommand() With {.Text = "OK", .Result = System.Windows.Forms.DialogResult.Yes}
                                a.Commands.Add(i)

                                Dim props As New FlyoutProperties()
                                props.Appearance.BackColor = Color.RoyalBlue
                                props.AppearanceCaption.ForeColor = Color.White
                                props.AppearanceDescription.ForeColor = Color.White
                                props.ButtonSize = New Size(60, 25)
                                props.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                                ' The success path does not restore the progress panel or the
                                ' button, because the dialog is closed right after.
                                FlyoutDialog.Show(Me, a, props)

                                ' Records the local activation date as two-digit day, abbreviated
                                ' month and two-digit year, e.g. "05 Mar 24".
                                setreg(_ProductName, "registerdate", Today.ToString("dd MMM yy"))

                                ' Setting DialogResult closes the form when it is shown modally
                                ' and reports Yes to the caller.
                                Me.DialogResult = System.Windows.Forms.DialogResult.Yes

                            Else
                                ' A false flag and an exception both lead to the same failure
                                ' flyout and UI reset.
                                Dim a As New FlyoutAction() With {.Caption = "Activation Failed!", .Description = "Sorry, but we can't activate this product via this key or without internet."}
                                Dim i As New FlyoutCommand() With {.Text = "OK", .Result = System.Windows.Forms.DialogResult.Yes}
                                a.Commands.Add(i)

                                Dim props As New FlyoutProperties()
                                props.Appearance.BackColor = Color.RoyalBlue
                                props.AppearanceCaption.ForeColor = Color.White
                                props.AppearanceDescription.ForeColor = Color.White
                                props.ButtonSize = New Size(60, 25)
                                props.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                                FlyoutDialog.Show(Me, a, props)

                                ' Marshals the reset onto the panel's thread. The button is
                                ' re-enabled and relabelled so the user can retry.
                                ProgressPanel1.Invoke(Sub()
                                                          ProgressPanel1.Visible = False
                                                          SimpleButton1.Text = "Failed, Try again"
                                                          SimpleButton1.Enabled = True
                                                      End Sub)
                            End If
                        Catch ex As Exception

                            ' Any exception, such as no network or a reply too short to index,
                            ' ends up here.
                            Dim a As New FlyoutAction() With {.Caption = "Activation Failed!", .Description = "Sorry, but we can't activate this product via this key or without internet."}
                            Dim i As New FlyoutCommand() With {.Text = "OK", .Result = System.Windows.Forms.DialogResult.Yes}
                            a.Commands.Add(i)

                            Dim props As New FlyoutProperties()
                            props.Appearance.BackColor = Color.RoyalBlue
                            props.AppearanceCaption.ForeColor = Color.White
                            props.AppearanceDescription.ForeColor = Color.White
                            props.ButtonSize = New Size(60, 25)
                            props.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                            FlyoutDialog.Show(Me, a, props)

                            ProgressPanel1.Invoke(Sub()
                                                      ProgressPanel1.Visible = False
                                                      SimpleButton1.Text = "Failed, Try again"
                                                      SimpleButton1.Enabled = True
                                                  End Sub)
                        End Try

                    End Sub)

        TaskD.Start()


    End Sub

    ''' <summary>
    ''' Opens the manual key-entry dialog. When it returns, the license is checked again and this
    ''' form closes only if the result is exactly "Licensed".
    ''' </summary>
    Private Sub LabelControl4_Click(sender As System.Object, e As System.EventArgs) Handles LabelControl4.Click
        Enter_Key.ShowDialog()

        Dim LiCMan As New Workstation.LicenseManagement("Speech1", GlobalModule._ProductName, 15)
        If LiCMan.License() = "Licensed" Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Opens the company website through the shell's default handler.
    ''' </summary>
    Private Sub LabelControl6_Click(sender As System.Object, e As System.EventArgs) Handles LabelControl6.Click
        System.Diagnostics.Process.Start(_ProductCompanyWebSite)
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub
End Class
