''' <summary>
''' These tests check the program's start-up path. They cover data access through a table adapter
''' and the LINQ data context, the main window's ribbon button swapping screens into its panel, and
''' the colours of the sign-in dialog's texts. The UI tests pump messages with DoEvents under
''' bounded deadlines instead of blocking, and a timer closes modal dialogs so start-up can return.
''' The colour check chains three helpers: ShownBack composites translucent back colours up the
''' parent chain, Blend does the alpha mix, and Readable compares brightnesses.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ConnectionStringSetThroughMySettingsReachesTableAdaptersAndLinq()
        UseTestDatabase()

        Dim states As New Global.JalteNix.DrateNex_OfficeDataSet.StateDataTable()
        Dim adapter As New Global.JalteNix.DrateNex_OfficeDataSetTableAdapters.StateTableAdapter()
        ' Any non-zero row count shows the table adapter connected and read.
        adapter.Fill(states)
        Assert.NotEqual(0, states.Rows.Count)

        Using db As New Global.JalteNix.DataClasses1DataContext()
            ' The test fails on zero or duplicate Admin rows.
            Assert.Equal(1, db.Logintables.Count(Function(l) l.UserName = "Admin"))
        End Using
    End Sub

    <Fact>
    Public Sub RibbonItemOpensItsScreenWithItsPage()
        ' The main window as the program shows it; the start dialogs are closed unanswered, so Startup_Shown stops before sign-in.
        Dim main = Global.JalteNix.My.MyProject.Forms.Startup
        ' This flag is set once a SelectMode dialog has been closed, and it ends the wait loop
        ' below.
        Dim closedMode = False
        ' On each 200 ms tick on the UI thread, the timer closes every open modal form, so their
        ' ShowDialog calls return unanswered.
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    ' ToList copies the forms first because closing them changes
                                    ' OpenForms during the loop.
                                    For Each f In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).Where(Function(x) x.Modal).ToList()
                                        closedMode = closedMode OrElse TypeOf f Is Global.JalteNix.SelectMode
                                        f.Close()
                                    Next
                                End Sub
        closer.Start()
        main.Show()
        Dim until = Date.Now.AddSeconds(60)
        ' Pumping messages lets Show, the Shown handler and the timer run, and the 60-second
        ' deadline stops a hang.
        Do While Date.Now < until AndAlso Not closedMode
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' The timer is stopped so it cannot close dialogs in later steps.
        closer.Stop()
        UseTestDatabase()
        main.BarButtonItem8.PerformClick()
        Assert.IsType(Of Global.JalteNix.frmBusiness)(main.PanelControl1.Controls(0))
        until = Date.Now.AddSeconds(30)
        ' The page may be selected through queued messages, and a Nothing page keeps the loop
        ' waiting.
        Do While Date.Now < until AndAlso (main.RibbonControl1.SelectedPage Is Nothing OrElse main.RibbonControl1.SelectedPage.Name <> "pageforpeoplebusiness")
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' The ?. operator turns a missing page into a failed assertion rather than an exception.
        Assert.Equal("Contact", main.RibbonControl1.SelectedPage?.Text)
        Dim first = main.PanelControl1.Controls(0)
        ' A second click must build a fresh screen and dispose the one it replaces.
        main.BarButtonItem8.PerformClick()
        Assert.IsType(Of Global.JalteNix.frmBusiness)(main.PanelControl1.Controls(0))
        Assert.True(first.IsDisposed, "the screen the ribbon replaced was kept")
        ' The window is hidden rather than closed because it is the shared default instance.
        main.Hide()
    End Sub

    ''' <summary>
    ''' The sign-in dialog as "What you want?" opens it for Admin: its texts read on the control's dark background, and
    ''' after a wrong password so does "Permission denied"; Admin / Admin then signs in.
    ''' </summary>
    <Fact>
    Public Sub SignInTextsReadOnTheDialogsDarkBackground()
        UseTestDatabase()
        System.IO.File.WriteAllText(System.Windows.Forms.Application.StartupPath & "\BillingCounter.txt", "Counter 1")
        ' tried records that the wrong password was sent, and unreadable gathers texts that fail
        ' the contrast check.
        Dim mode As New Global.JalteNix.SelectMode(), tried = False, unreadable As New List(Of String)
        PosTests.Answer(Of Global.JalteNix.Sign_in)(Sub(s)
                                                        ' The callback can run many times and acts only once
                                                        ' the panel is visible: first it sends a wrong
                                                        ' password, then, once, it checks colours and signs
                                                        ' in.
                                                        If Not s.PanelControl1.Visible Then
                                                        ElseIf Not tried Then
                                                            tried = True
                                                            s.TextEdit1.Text = "Admin" : s.TextEdit2.Text = "wrongpw"
                                                            PosTests.Press(s, "SimpleButton2_Click", Nothing, Nothing)
                                                        ElseIf s.LabelControl3.Text = "Permission denied" AndAlso unreadable.Count = 0 Then
                                                            ' The CheckEdit's text colour is read from its first
                                                            ' child control.
                                                            Dim texts As New Dictionary(Of System.Windows.Forms.Control, System.Drawing.Color) From {
                                                                {s.LabelControl2, s.LabelControl2.ForeColor}, {s.LabelControl3, s.LabelControl3.ForeColor},
                                                                {s.CheckEdit1, s.CheckEdit1.Controls(0).ForeColor},
                                                                {s.SimpleButton2, s.SimpleButton2.ForeColor}, {s.SimpleButton1, s.SimpleButton1.ForeColor}}
                                                            ' Each text colour is judged against the background
                                                            ' actually shown behind its control.
                                                            unreadable.AddRange(From t In texts Where Not Readable(t.Value, ShownBack(t.Key)) Select t.Key.Text)
                                                            ' This marker lets the assertion tell a check that
                                                            ' passed from one that never ran, which would leave
                                                            ' the list empty.
                                                            unreadable.Add("checked")
                                                            s.TextEdit1.Text = "Admin" : s.TextEdit2.Text = "Admin"
                                                            PosTests.Press(s, "SimpleButton2_Click", Nothing, Nothing)
                                                        End If
                                                    End Sub, Sub()
                                                                 mode.Show()
                                                                 mode.SimpleButton4.PerformClick()
                                                             End Sub)
        Assert.Equal({"checked"}, unreadable)
        Assert.False(mode.Visible)
    End Sub

    ''' <summary>The colour a control's back shows in: its BackColor laid over its parent's where it lets that through.</summary>
    Private Shared Function ShownBack(c As System.Windows.Forms.Control) As System.Drawing.Color
        ' Opaque or top-level controls show their own colour, and this ends the recursion.
        If c.Parent Is Nothing OrElse c.BackColor.A = 255 Then Return c.BackColor
        Return Blend(c.BackColor, ShownBack(c.Parent))
    End Function

    Private Shared Function Blend(top As System.Drawing.Color, under As System.Drawing.Color) As System.Drawing.Color
        ' The alpha becomes a 0–1 weight; for example, white at A=128 over black gives a≈0.502 and
        ' R=CInt(255×0.502)=128.
        Dim a = top.A / 255
        ' The result is always opaque because no alpha is passed.
        Return System.Drawing.Color.FromArgb(CInt(top.R * a + under.R * (1 - a)), CInt(top.G * a + under.G * (1 - a)), CInt(top.B * a + under.B * (1 - a)))
    End Function

    ''' <summary>Text reads when its brightness differs from its background's by 125 or more (of 255), the W3C's rule of thumb.</summary>
    Private Shared Function Readable(fore As System.Drawing.Color, back As System.Drawing.Color) As Boolean
        ' The weights sum to 1000, so brightness stays within 0–255.
        Dim brightness = Function(c As System.Drawing.Color) (c.R * 299 + c.G * 587 + c.B * 114) / 1000
        ' The text is blended over the back first so translucent text is judged as drawn; grey 128
        ' on black passes with a difference of 128, while grey 120 fails.
        Return Math.Abs(brightness(Blend(fore, back)) - brightness(back)) >= 125
    End Function
End Class
