Imports System.IO
Imports DevExpress.XtraBars.Ribbon
Public Class Acount

    Private Sub DropDownButton1_Click(sender As Object, e As EventArgs)
        
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DropDownButton1_Paint(sender As Object, e As PaintEventArgs) Handles DropDownButton1.Paint
        
    End Sub

    Private Sub DropDownButton1_Click_1(sender As Object, e As EventArgs) Handles DropDownButton1.Click

    End Sub
    ''' <summary>
    ''' Draws a one-pixel solid grey border around the sender's client rectangle; sender is used
    ''' late-bound, so any control passed in must expose ClientRectangle.
    ''' </summary>
    Private Sub paintingthis(sender As Object, e As System.Windows.Forms.PaintEventArgs)
        Dim g As System.Drawing.Graphics = e.Graphics
        ControlPaint.DrawBorder(g, sender.ClientRectangle, Color.FromArgb(184, 184, 184), ButtonBorderStyle.Solid)
    End Sub
    ''' <summary>
    ''' HideAllHeader runs at once; everything else is queued to the UI thread through Invoke from a
    ''' background task, so it runs after this handler returns rather than inside it.
    ''' </summary>
    Private Sub Acount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        HideAllHeader()
        Task.Run(Sub()
                     Invoke(Sub()
                                LabelControl6.AllowHtmlString = True
                                LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

                                ' Restores the saved ribbon color and skin choices; assigning
                                ' SelectedItem raises the SelectedIndexChanged handlers below,
                                ' which apply the setting and write it back to the registry.
                                ComboBoxEdit1.SelectedItem = getreg(_ProductName, "color")
                                ComboBoxEdit2.SelectedItem = getreg(_ProductName, "Theme")

                                ' An empty stored value means nothing was saved yet, so a default
                                ' is chosen; that assignment triggers the same apply-and-save
                                ' path.
                                If ComboBoxEdit2.SelectedItem = "" Then
                                    ComboBoxEdit2.SelectedItem = "Colorfull"
                                End If

                                If ComboBoxEdit1.SelectedItem = "" Then
                                    ComboBoxEdit1.SelectedItem = "DarkBlue"
                                End If
                                ' The label first gets the unregistered text built from the
                                ' license's remaining days and expiry date; it is replaced only
                                ' when License equals "Licensed" exactly.
                                Dim lic = New Workstation.LicenseManagement("Speech1", _ProductName, 15)
                                LabelControl6.Text = "Limit: " & lic.RestDays.ToString & " days" & "<br>" & "Expire On: " & lic.ExpireDate.ToString("dddd, dd MMM yy") & "<br><br><image src=#Exclamation_Mark_11px> Product not registered"

                                ' For a licensed copy, the activation button is disabled and the
                                ' panel switches to the green activated look.
                                If lic.License = "Licensed" Then

                                    DropDownButton3.Enabled = False

                                    PanelControl1.BackColor = Color.FromArgb(182, 255, 182)
                                    SeparatorControl1.LineColor = Color.Green
                                    LabelControl7.Text = " Activated!"
                                    LabelControl6.Text = "Limit: Life time" & vbNewLine & "Expire On: 1 January 2032"

                                End If
                                ' Me.Controls holds only the form's direct children, so drop-down
                                ' buttons inside containers are not reached by this loop.
                                For Each c As Control In Me.Controls
                                    If TypeOf c Is DevExpress.XtraEditors.DropDownButton Then
                                        AddHandler c.Paint, AddressOf paintingthis
                                        DirectCast(c, DevExpress.XtraEditors.DropDownButton).AllowFocus = False
                                    End If

                                Next

                                ' DropDownButton3 gets the border painter and loses focus
                                ' explicitly, separate from the loop above.
                                AddHandler DropDownButton3.Paint, AddressOf paintingthis
                                DropDownButton3.AllowFocus = False

                                ' StopAnimation runs last, after all the UI setup above has been
                                ' done.
                                StopAnimation()
                            End Sub)
                 End Sub)
    End Sub

    Private Sub DropDownButton2_Click(sender As Object, e As EventArgs) Handles DropDownButton2.Click
        Child(New About, False)
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        ' Maps the display name to a ribbon color scheme on the Startup form; an unmatched name
        ' leaves the scheme unchanged but is still saved.
        Select Case ComboBoxEdit1.SelectedItem
            Case "Green"
                Startup.RibbonControl1.ColorScheme = RibbonControlColorScheme.Green
            Case "Blue"
                Startup.RibbonControl1.ColorScheme = RibbonControlColorScheme.Blue
            Case "DarkBlue"
                Startup.RibbonControl1.ColorScheme = RibbonControlColorScheme.DarkBlue
            Case "Orange"
                Startup.RibbonControl1.ColorScheme = RibbonControlColorScheme.Orange
            Case "Purple"
                Startup.RibbonControl1.ColorScheme = RibbonControlColorScheme.Purple
            Case "Red"
                Startup.RibbonControl1.ColorScheme = RibbonControlColorScheme.Red
            Case "Teal"
                Startup.RibbonControl1.ColorScheme = RibbonControlColorScheme.Teal

        End Select
        ' Saves Text rather than SelectedItem; this is the value the load handler reads back under
        ' "color".
        setreg(_ProductName, "color", ComboBoxEdit1.Text)

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            Dim host4 = My.Settings.UpdateServerUrl
            Dim dir4 = "Update Manager/Jasmine Studio - Proffesional/"
            Dim file4 = "Version.txt"
            WaitStart()
            ' Downloads the version file into the temp folder with no progress UI, a 60000 ms (60
            ' second) timeout, and overwrite on, so an older copy is replaced.
            My.Computer.Network.DownloadFile(
                    host4 & dir4 & file4,
                    System.IO.Path.GetTempPath & "\" & "v123" & ".batch",
                    "<FTP_USER>",
                    "<FTP_PASSWORD>", False, 60000, True)
            ' Only the file's first line is used, and it is compared to _verson as an exact
            ' string, so any difference at all counts as a newer version.
            Dim latestVersion = File.ReadLines(Path.GetTempPath & "\" & "v123" & ".batch")(0)
            If latestVersion = _verson Then


                Msg("Product is Up-to-date")

            Else
                If Question(String.Format("You have new {0} Version available to update this product." & vbNewLine &
                                              "Do you want to close application and update", latestVersion)) = True Then

                    ' The update goes on only if Update.exe sits in the application folder;
                    ' otherwise the user is told and nothing else happens.
                    If Not File.Exists(Path.Combine(Application.StartupPath, "Update.exe")) Then
                        Msg("We've no resource path to update version, Please reinstall software again")
                        Exit Sub
                    End If

                    Dim host = My.Settings.UpdateServerUrl
                    Dim dir = "Update Manager/Jasmine Studio - Proffesional/"
                    Dim zipName = "Version.zip"
                    Dim pathofzip = host & dir & zipName
                    ' Each space in the URL is turned into "?" before the URL is passed as a
                    ' process argument.
                    pathofzip = pathofzip.Replace(" ", "?")

                    ' Update.exe receives a single argument whose fields are separated by "|": the
                    ' zip URL, then the two account fields. The application then exits so the
                    ' updater can take over.
                    Process.Start(Path.Combine(Application.StartupPath, "Update.exe"), pathofzip & "|<FTP_USER>|<FTP_PASSWORD>|")
                    Application.Exit()
                End If
            End If
        Catch ex As Exception
            ' Writes the error to log.txt under the Setting folder: the message followed by the
            ' stack trace from its last "c" onward, then shows the error to the user.
            File.AppendAllText(Application.StartupPath & "\" & "\" & "Setting" & "\" & "\" & "log.txt", Environment.NewLine & "Account  BarButtonItem2.ItemClick" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub

    Private Sub ComboBoxEdit2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit2.SelectedIndexChanged


        ' Maps each display name to a skin name on the Startup form's default look and feel; any
        ' other value leaves the current skin in place.
        If ComboBoxEdit2.SelectedItem = "Office 2013" Then
            Startup.DefaultLookAndFeel1.LookAndFeel.SetSkinStyle("Office 2013 Light")
        ElseIf ComboBoxEdit2.SelectedItem = "Office Blue" Then
            Startup.DefaultLookAndFeel1.LookAndFeel.SetSkinStyle("Office 2010 Blue")
        ElseIf ComboBoxEdit2.SelectedItem = "Colorfull" Then
            Startup.DefaultLookAndFeel1.LookAndFeel.SetSkinStyle("Office 2016 Colorful")
        ElseIf ComboBoxEdit2.SelectedItem = "Apple" Then
            Startup.DefaultLookAndFeel1.LookAndFeel.SetSkinStyle("DevExpress Style")

        End If
        ' Saves the combo's Text under "Theme", the value the load handler reads back on the next
        ' start.
        setreg(_ProductName, "Theme", ComboBoxEdit2.Text)

    End Sub

    Private Sub DropDownButton3_Click(sender As Object, e As EventArgs) Handles DropDownButton3.Click

        ' ShowDialog blocks until the activation form closes, so the license object below is built
        ' only after activation has been attempted.
        Activatebox.ShowDialog()
        Dim lic = New Workstation.LicenseManagement("Speech1", _ProductName, 15)

    End Sub
End Class
