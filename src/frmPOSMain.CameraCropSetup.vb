' Sets up a webcam for a POS counter, lets the user drag a crop rectangle over its picture, and
' stores the rectangle in a database row keyed by company and counter. SimpleButton27 must run
' first: it fills CaptureDevice and FinalFrame, which most other handlers use. From there,
' SimpleButton24 stops capture and sets Makeselection so the mouse handlers record the shared crop
' fields, SimpleButton25 restarts capture, sets SaveFlag and enables SimpleButton29, and
' SimpleButton29 writes the values. Frames arrive through FinalFrame_NewFrame, which is attached
' whenever a new device object is created. Failures are mostly appended to Setting\log.txt under
' the startup path.
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl


    Private Sub SimpleButton27_Click(sender As Object, e As EventArgs) Handles SimpleButton27.Click
        Try
            Try
                ' Checking this box shows the device combo, the capability combo and
                ' SimpleButton23 through CheckEdit2_CheckedChanged.
                Me.CheckEdit2.Checked = True

                ' The combo is filled in the same order as CaptureDevice, so a combo index can
                ' later index CaptureDevice directly.
                CaptureDevice = New AForge.Video.DirectShow.FilterInfoCollection(AForge.Video.DirectShow.FilterCategory.VideoInputDevice)
                Me.ComboBoxEdit3.Properties.Items.Clear()
                For Each i As AForge.Video.DirectShow.FilterInfo In CaptureDevice
                    Me.ComboBoxEdit3.Properties.Items.Add(i.Name)
                Next
                ' Index 0 picks the first device found; if the resulting text is empty, the method
                ' returns before any device is opened.
                Me.ComboBoxEdit3.SelectedIndex = 0
                If Me.ComboBoxEdit3.Text = "" Then
                    Exit Sub
                End If
            Catch ex As Exception
                ' The log entry is the handler name, the exception message and the stack trace
                ' from its last lowercase "c" onward.
                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                    Environment.NewLine & "POS  SimpleButton27_Click" & Environment.NewLine & _
                    ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                Exit Sub
            End Try

            Try
                ' The previous device is stopped and its frame handler detached before FinalFrame
                ' is replaced, so the old instance stops delivering frames into
                ' FinalFrame_NewFrame; errors here are ignored because FinalFrame may not exist
                ' yet.
                If FinalFrame.IsRunning = True Then
                    FinalFrame.Stop()
                    RemoveHandler FinalFrame.NewFrame, New AForge.Video.NewFrameEventHandler(AddressOf FinalFrame_NewFrame)
                End If
            Catch ex As Exception

            End Try

            ' The selected combo index maps to the matching CaptureDevice entry, whose moniker
            ' string opens that device.
            FinalFrame = New AForge.Video.DirectShow.VideoCaptureDevice(CaptureDevice.Item(ComboBoxEdit3.SelectedIndex).MonikerString)
            AddHandler FinalFrame.NewFrame, New AForge.Video.NewFrameEventHandler(AddressOf FinalFrame_NewFrame)

            FinalFrame.Start()
            ' The UI thread is blocked for two seconds after starting, and only then are
            ' VideoCapabilities read.
            System.Threading.Thread.Sleep(2000)

            Try
                Me.ComboBoxEdit4.Properties.Items.Clear()

                ' Each capability becomes one text line, for example "AverageFrameRate :- 30 ,
                ' MaximumFrameRate :- 30 , Width :- 640 , Height :- 480 , ". The list is only
                ' shown, and nothing reads the chosen entry back.
                For i As Integer = 0 To FinalFrame.VideoCapabilities.Length - 1
                    Me.ComboBoxEdit4.Properties.Items.Add("AverageFrameRate :- " & FinalFrame.VideoCapabilities(i).AverageFrameRate & _
                                                     " , MaximumFrameRate :- " & FinalFrame.VideoCapabilities(i).MaximumFrameRate & _
                                                     " , Width :- " & FinalFrame.VideoCapabilities(i).FrameSize.Width & _
                                                     " , Height :- " & FinalFrame.VideoCapabilities(i).FrameSize.Height & _
                                                     " , ")
                Next

            Catch ex As Exception

            End Try

            Try
                ' The body runs at most once, because it either exits or does nothing. With five
                ' capabilities it applies index 4 and sizes pictureBox1 to that frame, for example
                ' 1280 by 720, shown in the labels. With exactly one capability, Length - 1 is 0,
                ' so no resolution is set and the labels keep their text. With none, the loop does
                ' not run.
                For i As Integer = 0 To FinalFrame.VideoCapabilities.Length - 1

                    If (FinalFrame.VideoCapabilities.Length - 1) <> 0 Then
                        FinalFrame.VideoResolution = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1)
                        pictureBox1.Width = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1).FrameSize.Width
                        pictureBox1.Height = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1).FrameSize.Height
                        Me.lblWidth.Text = pictureBox1.Width
                        Me.lblHieght.Text = pictureBox1.Height
                        Exit For
                    End If
                Next

            Catch ex As Exception

            End Try

            pictureBox1.Focus()

            ' Only InvalidOperationException is caught by the outer block, so other exceptions
            ' from device creation or starting propagate.
            Me.Pnlwebcam.Visible = True
            Me.Pnlwebcam.BringToFront()

        Catch ex As System.InvalidOperationException

        End Try

    End Sub

    Private Sub SimpleButton24_Click(sender As Object, e As EventArgs) Handles SimpleButton24.Click
        Try
            ' SaveFlag is cleared until SimpleButton25 restarts capture, and Makeselection
            ' switches the mouse handlers on. Capture stops, and the save path is opened by
            ' enabling SimpleButton25.
            SaveFlag = False
            Makeselection = True
            FinalFrame.Stop()
            Me.SimpleButton25.Enabled = True
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  SimpleButton24_Click" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub pictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles pictureBox1.MouseDown
        Try
            Me.Cursor = Cursors.Default
            If Makeselection = True Then
                Try
                    ' Only the left button sets the anchor point; the pen is recreated each time,
                    ' and the previous one is disposed.
                    If e.Button = Windows.Forms.MouseButtons.Left Then
                        Me.Cursor = Cursors.Cross
                        cropX = e.X
                        cropY = e.Y
                        If cropPen IsNot Nothing Then cropPen.Dispose()
                        cropPen = New Pen(Color.Black, 1)
                        cropPen.DashStyle = Drawing2D.DashStyle.DashDotDot
                    End If
                    ' Refresh repaints the box, which erases any rectangle drawn earlier through
                    ' CreateGraphics, because such drawing is not kept by the control.
                    pictureBox1.Refresh()
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  pictureBox1_MouseDown" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub pictureBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles pictureBox1.MouseMove
        Try
            Me.Cursor = Cursors.Default
            If Makeselection = True Then
                Try
                    ' Without an image nothing is drawn and the crop fields keep their previous
                    ' values.
                    If pictureBox1.Image Is Nothing Then
                        Exit Sub
                    End If
                    If e.Button = Windows.Forms.MouseButtons.Left Then
                        ' Each left-button move erases the last rectangle and draws a new one from
                        ' the anchor. With the anchor at (100, 50) and the mouse at (300, 170),
                        ' cropWidth is 200 and cropHeight is 120. Dragging left or up gives
                        ' negative values, which are stored as they are.
                        pictureBox1.Refresh()
                        cropWidthP = e.X
                        cropHeightP = e.Y
                        cropWidth = (e.X - cropX)
                        cropHeight = e.Y - cropY
                        Using g As Graphics = pictureBox1.CreateGraphics
                            g.DrawRectangle(cropPen, cropX, cropY, cropWidth, cropHeight)
                        End Using
                    End If
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  pictureBox1_MouseMove" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub pictureBox1_MouseUp(sender As Object, e As MouseEventArgs) Handles pictureBox1.MouseUp
        Try
            ' The crop fields keep whatever the last MouseMove set; mouse-up only restores the
            ' cursor.
            If Makeselection = True Then
                Me.Cursor = Cursors.Default
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  pictureBox1_MouseUp" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton25_Click(sender As Object, e As EventArgs) Handles SimpleButton25.Click
        Try
            ' Capture resumes and SaveFlag becomes True, which SimpleButton29 stores. Disabling
            ' this button keeps it from being pressed again until SimpleButton24 re-enables it.
            FinalFrame.Start()
            SaveFlag = True
            Me.SimpleButton29.Enabled = True
            Me.SimpleButton25.Enabled = False
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  SimpleButton25_Click" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub CheckEdit2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit2.CheckedChanged
        Try
            ' The two checks cover both states, so the three controls always follow the box.
            If Me.CheckEdit2.Checked = True Then
                Me.ComboBoxEdit3.Visible = True
                Me.ComboBoxEdit4.Visible = True
                Me.SimpleButton23.Visible = True
            End If
            If Me.CheckEdit2.Checked = False Then
                Me.ComboBoxEdit3.Visible = False
                Me.ComboBoxEdit4.Visible = False
                Me.SimpleButton23.Visible = False
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  CheckEdit2_CheckedChanged" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton28_Click(sender As Object, e As EventArgs) Handles SimpleButton28.Click
        Try
            ' The panel is only hidden; FinalFrame keeps running.
            Me.Pnlwebcam.Visible = False
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  SimpleButton28_Click" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Public Function CurrentTime() As Long
        Try
            ' The result is milliseconds since the Unix epoch in UTC, rounded by CLng; 1.5 seconds
            ' after the epoch gives 1500. If an exception is logged, the function returns the
            ' default 0.
            Dim centuryBegin As DateTime = New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)
            Return CLng((DateTime.UtcNow - centuryBegin).TotalMilliseconds)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  CurrentTime" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    Private Sub SimpleButton23_Click(sender As Object, e As EventArgs) Handles SimpleButton23.Click
        Try
            ' Unlike SimpleButton27, this reopens whichever device is now selected in
            ' ComboBoxEdit3 without clearing the device list, and it assumes FinalFrame already
            ' exists; a missing FinalFrame lands in the logging catch.
            FinalFrame.Stop()

            FinalFrame = New AForge.Video.DirectShow.VideoCaptureDevice(CaptureDevice.Item(ComboBoxEdit3.SelectedIndex).MonikerString)
            AddHandler FinalFrame.NewFrame, New AForge.Video.NewFrameEventHandler(AddressOf FinalFrame_NewFrame)

            FinalFrame.Start()
            System.Threading.Thread.Sleep(2000)

            Try
                Me.ComboBoxEdit4.Properties.Items.Clear()

                For i As Integer = 0 To FinalFrame.VideoCapabilities.Length - 1
                    Me.ComboBoxEdit4.Properties.Items.Add("AverageFrameRate :- " & FinalFrame.VideoCapabilities(i).AverageFrameRate & _
                                                     " , MaximumFrameRate :- " & FinalFrame.VideoCapabilities(i).MaximumFrameRate & _
                                                     " , Width :- " & FinalFrame.VideoCapabilities(i).FrameSize.Width & _
                                                     " , Height :- " & FinalFrame.VideoCapabilities(i).FrameSize.Height & _
                                                     " , ")
                Next

            Catch ex As Exception

            End Try

            Try
                ' The same capability rule applies as in SimpleButton27: the last entry is used
                ' only when there are at least two.
                For i As Integer = 0 To FinalFrame.VideoCapabilities.Length - 1

                    If (FinalFrame.VideoCapabilities.Length - 1) <> 0 Then
                        FinalFrame.VideoResolution = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1)
                        pictureBox1.Width = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1).FrameSize.Width
                        pictureBox1.Height = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1).FrameSize.Height
                        Me.lblWidth.Text = pictureBox1.Width
                        Me.lblHieght.Text = pictureBox1.Height
                        Exit For
                    End If
                Next

            Catch ex As Exception

            End Try


            ' The checkbox is set again so the device controls stay visible after switching.
            Me.CheckEdit2.Checked = True
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  SimpleButton23_Click" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub SimpleButton29_Click(sender As Object, e As EventArgs) Handles SimpleButton29.Click
        Try

            Dim db As New NewsDBMLDataContext()

            ' Rows are matched on both _CompanyCode and GblCounterName, so each counter keeps its
            ' own crop settings. A new row is inserted only when none exists for that pair.
            If db.ImageData_stores.Where(Function(i) [i].Company_Id = _CompanyCode And [i].Counter_Name = GblCounterName).OrderByDescending(Function(i) [i].id).Select(Function(i) [i]).FirstOrDefault Is Nothing Then


                Dim newrec As New ImageData_store
                newrec.cropX = cropX
                newrec.cropY = cropY
                newrec.cropWidth = cropWidth
                newrec.cropHeight = cropHeight
                ' The device is stored as its combo index, not its name, so it only stays correct
                ' while devices enumerate in the same order.
                newrec.CaptureDevice = ComboBoxEdit3.SelectedIndex
                ' CInt throws if a label does not hold a number; the catch then logs, and nothing
                ' is saved.
                newrec.PictureWidth = CInt(lblWidth.Text)
                newrec.PictureHeight = CInt(lblHieght.Text)
                newrec.SaveFlag = SaveFlag
                newrec.Counter_Name = GblCounterName
                newrec.Company_Id = _CompanyCode
                db.ImageData_stores.InsertOnSubmit(newrec)
                db.SubmitChanges()


            Else
                ' The update takes the newest row, the one the capture code reads.
                Dim I_Rec As ImageData_store = db.ImageData_stores.Where(Function(i) [i].Company_Id = _CompanyCode And [i].Counter_Name = GblCounterName).OrderByDescending(Function(i) [i].id).First()
                I_Rec.cropX = cropX
                I_Rec.cropY = cropY
                I_Rec.cropWidth = cropWidth
                I_Rec.cropHeight = cropHeight
                I_Rec.CaptureDevice = ComboBoxEdit3.SelectedIndex
                I_Rec.PictureWidth = CInt(lblWidth.Text)
                I_Rec.PictureHeight = CInt(lblHieght.Text)
                I_Rec.SaveFlag = SaveFlag
                I_Rec.Counter_Name = GblCounterName
                I_Rec.Company_Id = _CompanyCode
                db.SubmitChanges()
            End If
            ' Disabling the button means a further save needs SimpleButton25 to be pressed again
            ' first.
            Me.SimpleButton29.Enabled = False
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  SimpleButton29_Click" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub SimpleButton32_Click(sender As Object, e As EventArgs) Handles SimpleButton32.Click
        Try
            Me.pnlImageDetected.Visible = False
            ' Hiding the detection panel and restarting capture resume the live feed.
            FinalFrame.Start()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  SimpleButton32_Click" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton33_Click(sender As Object, e As EventArgs) Handles SimpleButton33.Click
        Try
            ' GWeight and checkImage are reset here, and the item display is cleared to its
            ' placeholder values.
            GWeight = False
            checkImage = True
            Me.PictureBox3.Image = Nothing
            Me.lblItemName.Text = "--"
            Me.LblExtraname.Text = ""
            Me.lblTimeDiff.Text = "0:0:0"

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", _
                Environment.NewLine & "POS  SimpleButton33_Click" & Environment.NewLine & _
                ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
