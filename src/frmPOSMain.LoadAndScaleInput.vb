' Sets up the point-of-sale control when it loads and keeps its weighing-scale reading current.
' The load handler restores saved option flags from getreg, hides and renames grid columns, and
' may start a camera feed for this counter. It then opens the scale's serial port or falls back to
' reading the device as a file, and starts a background watch thread and Timer1. Scale data
' reaches txtWeightDisplay through port_DataReceived on the UI thread, or through ReadScaleDevice
' into lastString. The grid handlers re-run LeaveOrEditvalueEvent and commit GridView5 rows when
' the user moves between rows or columns.
Imports System.IO
Imports System.Threading
Imports AForge.Video.DirectShow
Imports AForge.Video
Imports DevExpress.XtraGrid.Columns

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any exception in the handler jumps to the outer Catch, which logs it, so the steps
            ' after a failing one are skipped.
            checkImage = True

            Try
                PicRgOff.Image = My.Resources.Green
            Catch
            End Try

            ' Each flag is on only when its stored value is exactly "1"; a missing or other value
            ' unchecks the box. CheckEdit4 later decides how port_DataReceived parses scale text.
            If getreg(_ProductName, "regposWeigthScaleChk") = "1" Then
                CheckEdit4.Checked = True
            Else
                CheckEdit4.Checked = False
            End If
            Try
                If getreg(_ProductName, "allowoutstading") = "1" Then
                    CheckEdit5.Checked = True
                Else
                    CheckEdit5.Checked = False
                End If
            Catch

            End Try

            If getreg(_ProductName, "regposTextWeight") = "1" Then
                CheckEdit3.Checked = True
            Else
                CheckEdit3.Checked = False
            End If

            If getreg(_ProductName, "regposDueAmount") = "1" Then
                ChkDueAmount.Checked = True
            Else
                ChkDueAmount.Checked = False
            End If

            If getreg(_ProductName, "regposDuplicatePrint") = "1" Then
                ChkDuplicatePrint.Checked = True
            Else
                ChkDuplicatePrint.Checked = False
            End If

            If getreg(_ProductName, "regposDeleteImageFolder") = "1" Then
                ChkDeleteUploadFile.Checked = True
            Else
                ChkDeleteUploadFile.Checked = False
            End If

            If getreg(_ProductName, "regposDirectPrint") = "1" Then
                ChkDirectPrint.Checked = True
            Else
                ChkDirectPrint.Checked = False
            End If

            If getreg(_ProductName, "regposPayOption") = "1" Then
                ChkPayOption.Checked = True
            Else
                ChkPayOption.Checked = False
            End If


            If getreg(_ProductName, "regposNoPrint") = "1" Then
                ChkNoPrint.Checked = True
            Else
                ChkNoPrint.Checked = False
            End If

            If getreg(_ProductName, "regposQuickCust") = "1" Then
                ChkQuickCust.Checked = True
            Else
                ChkQuickCust.Checked = False
            End If


            ' Only the values "0" to "15" select an entry, so any other stored value leaves
            ' RadioGroup1 at its designer selection. Each test reads the setting again through
            ' getreg.
            If getreg(_ProductName, "regposwiprint") = "0" Then
                RadioGroup1.SelectedIndex = 0
            End If
            If getreg(_ProductName, "regposwiprint") = "1" Then
                RadioGroup1.SelectedIndex = 1
            End If
            If getreg(_ProductName, "regposwiprint") = "2" Then
                RadioGroup1.SelectedIndex = 2
            End If
            If getreg(_ProductName, "regposwiprint") = "3" Then
                RadioGroup1.SelectedIndex = 3
            End If
            If getreg(_ProductName, "regposwiprint") = "4" Then
                RadioGroup1.SelectedIndex = 4
            End If
            If getreg(_ProductName, "regposwiprint") = "5" Then
                RadioGroup1.SelectedIndex = 5
            End If
            If getreg(_ProductName, "regposwiprint") = "6" Then
                RadioGroup1.SelectedIndex = 6
            End If
            If getreg(_ProductName, "regposwiprint") = "7" Then
                RadioGroup1.SelectedIndex = 7
            End If
            If getreg(_ProductName, "regposwiprint") = "8" Then
                RadioGroup1.SelectedIndex = 8
            End If
            If getreg(_ProductName, "regposwiprint") = "9" Then
                RadioGroup1.SelectedIndex = 9
            End If
            If getreg(_ProductName, "regposwiprint") = "10" Then
                RadioGroup1.SelectedIndex = 10
            End If
            If getreg(_ProductName, "regposwiprint") = "11" Then
                RadioGroup1.SelectedIndex = 11
            End If
            If getreg(_ProductName, "regposwiprint") = "12" Then
                RadioGroup1.SelectedIndex = 12
            End If
            If getreg(_ProductName, "regposwiprint") = "13" Then
                RadioGroup1.SelectedIndex = 13
            End If
            If getreg(_ProductName, "regposwiprint") = "14" Then
                RadioGroup1.SelectedIndex = 14
            End If
            If getreg(_ProductName, "regposwiprint") = "15" Then
                RadioGroup1.SelectedIndex = 15
            End If


            colQuantity.Visible = False
            stablerate.Caption = "SRate"
            GridColumn2.Visible = False
            colweightfrommachine.Visible = False
            colposweight.Caption = "Qty"
            colWithoutGSTRate.Caption = "Rate1"
            stablerate.Visible = False
            colWithoutGSTRate.Visible = False
            colWithoutGSTDiscount.Visible = False
            colwithoutGSTTotal.Caption = "Total"
            colWithoutGSTRate_New.Caption = "MRP"
            colTotalAmt_.Visible = False
            colGSTDiscount.Visible = False
            Try
                ' Val gives 0 for an empty or non-numeric value, so the extra-name column shows
                ' only when the company's IsExtraName reads as a non-zero number.
                If Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "IsExtraName")) = 0 Then
                    ColGujaratiName.Visible = False
                Else
                    ColGujaratiName.Visible = True
                End If
            Catch

            End Try

            ' Leaving the grid commits the tile view's pending edit through adl.
            AddHandler GridControl1.Leave, AddressOf adl

            Fill_SaleAmt()

            ' A missing camera, an index outside the device list, or no stored row for
            ' GblCounterName ends up in this empty Catch, so the sale screen loads without a
            ' preview.
            Try
                Dim NewsDB As New NewsDBMLDataContext

                ' Only the newest stored camera setting (highest id) for this counter is used.
                Dim imageDataRows = (From i In NewsDB.ImageData_stores
                                     Where i.Counter_Name = GblCounterName
                                     Order By i.id Descending
                                     Select i).FirstOrDefault

                If imageDataRows IsNot Nothing Then

                    ' The stored CaptureDevice value is used as an index into the list of video
                    ' input devices found now.
                    CaptureDevice = New FilterInfoCollection(FilterCategory.VideoInputDevice)
                    FinalFrame = New VideoCaptureDevice(CaptureDevice(imageDataRows.CaptureDevice).MonikerString)
                    AddHandler FinalFrame.NewFrame, New NewFrameEventHandler(AddressOf FinalFrame_NewFrame)
                    ' The last entry of VideoCapabilities is taken as the capture resolution.
                    FinalFrame.VideoResolution = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1)
                    pictureBox1.Width = imageDataRows.PictureWidth
                    pictureBox1.Height = imageDataRows.PictureHeight
                    If Not FinalFrame.IsRunning Then
                        FinalFrame.Start()

                    Else
                        ' A device that is already running is stopped, given one second, and
                        ' started again.
                        FinalFrame.[Stop]()
                        Thread.Sleep(1000)
                        FinalFrame.Start()
                    End If

                End If
            Catch ex As Exception

            End Try


            Dim portname As String = ""

            Dim baudrateArray As Integer() = New Integer(6) {}
            Try
                ' The port name is the first line of PortSetting.txt, looked up in the startup
                ' folder with any "\bin\x86\Release" part removed. If the file is missing or
                ' empty, portname stays "".
                portname = File.ReadAllLines(Application.StartupPath.Replace("\bin\x86\Release", "") & "\PortSetting.txt")(0).ToString
            Catch
            End Try

            Try

                Try
                    ' A port left open from an earlier load is closed and disposed before a new
                    ' one is opened; each step has its own Try so one failure does not block the
                    ' other.
                    If com1.IsOpen Then

                        Try
                            com1.Close()
                        Catch
                        End Try
                        Try
                            com1.Dispose()
                        Catch
                        End Try

                    End If
                Catch
                End Try

                Try
                    com1 = New System.IO.Ports.SerialPort
                    ' The SerialPort created on the line above is replaced by the one
                    ' OpenSerialPort returns. ReadTimeout is 4000 ms.
                    com1 = My.Computer.Ports.OpenSerialPort(portname)
                    com1.RtsEnable = True
                    com1.ReadTimeout = 4000
                    AddHandler com1.DataReceived, AddressOf port_DataReceived
                Catch When portname <> ""
                    ' Mono's SerialPort cannot open a port without modem lines (a pseudo-terminal).
                    Task.Run(Sub() ReadScaleDevice(portname))
                End Try

            Catch
            End Try

            txtWeightDisplay.BackColor = Color.White


            scaleWatchThread = Nothing
            ' The watch thread is a background thread, so it does not keep the process alive after
            ' the form closes.
            scaleWatchThread = New Thread(AddressOf serialtohere1) With {.IsBackground = True}
            scaleWatchThread.Start()
            Timer1.Start()

        Catch ex As Exception
            ' The log keeps the message and the stack trace from its last "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "POS Load Event " & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    ''' <summary>Keeps the newest reading (one a line) of a scale device that SerialPort cannot open, as port_DataReceived does.</summary>
    Private Sub ReadScaleDevice(portname As String)
        ' Runs on a Task and blocks on ReadLine until the device stream ends or fails. Any error
        ' is logged and reading stops for good.
        Try
            Using r As New StreamReader(New FileStream(portname, FileMode.Open, FileAccess.Read))
                Dim line = r.ReadLine()
                While line IsNot Nothing
                    SyncLock readLock
                        ' Each line replaces the last one, so lastString only ever holds the
                        ' newest trimmed reading.
                        lastString = line.Trim
                    End SyncLock
                    line = r.ReadLine()
                End While
            End Using
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "POS ReadScaleDevice " & ex.Message)
        End Try
    End Sub
    Public Sub port_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs)

        Try

            ' Runs on the serial port's own thread, not the UI thread.
            Dim sp As IO.Ports.SerialPort = CType(sender, IO.Ports.SerialPort)

            ' The 200 ms pause lets more of a reading arrive before ReadExisting takes what is
            ' buffered.
            Thread.Sleep(200)

            Dim indata As String = sp.ReadExisting

            ' New bytes are appended to what was kept from the last event. Below, lastString is
            ' cut back to the parsed value, followed by a line feed once the data ended with a line
            ' break, so a reading split across two events is joined here and the next one is not.
            Me.Invoke(New MethodInvoker(Sub()
                lastString += indata

                ' This must be tested before Trim, because Trim removes the trailing line break it
                ' looks for.
                Dim complete As Boolean = lastString.EndsWith(vbLf) OrElse lastString.EndsWith(vbCr)
                lastString = lastString.Trim
                ' Only the last line is used, so older readings joined into lastString are
                ' dropped.
                Dim stringArr As String() = lastString.Split(New Char() {Chr(&HA)})

                If stringArr.Length > 0 Then
                    ' Each reading resets the display background to white.
                    txtWeightDisplay.BackColor = Color.White

                    If CheckEdit4.Checked = True Then

                        ' Scale mode keeps the first space-separated word of the last line and
                        ' strips its leading zeros. For example, "00125 kg" becomes "125", and an
                        ' all-zero word such as "000" shows 0.
                        lastString1 = stringArr(stringArr.Length - 1)
                        Dim stringArr1 As String() = lastString1.Split(New Char() {" "c})

                        ' Example of joining: "00" followed by "125 kg" & vbCrLf gives "00125 kg",
                        ' shown as 125; lastString is then "125" & vbLf. A next event of "00130
                        ' kg" & vbCrLf splits into "125" and "00130 kg", and 130 is shown.
                        lastString = stringArr1(0)
                        lastString = lastString.TrimStart("0"c)
                        txtWeightDisplay.Text = If(lastString <> "", lastString, 0)

                    Else
                        ' Without scale mode the last line is read as grams and shown in
                        ' thousands, so "1250" shows 1.25. Text that is not numeric makes the
                        ' division throw.
                        lastString = stringArr(stringArr.Length - 1)
                        txtWeightDisplay.Text = If(lastString <> "", lastString, 0) / 1000
                    End If
                End If
                If complete Then lastString &= vbLf
            End Sub))


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "POS PORT_DATARECEIVED" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        Try
            ' Leaving a GridView1 row re-runs LeaveOrEditvalueEvent and then resizes and commits
            ' GridView5's current row; errors are logged, not shown.
            LeaveOrEditvalueEvent()
            GridView5.BestFitColumns()
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "POS GRIDVIEW1_BEFORELEAVEROW" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub


    Private Sub GridView5_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView5.FocusedColumnChanged
        Try

            ' Same steps as leaving a GridView1 row, run each time the focused GridView5 column
            ' changes.
            LeaveOrEditvalueEvent()
            GridView5.BestFitColumns()
            GridView5.UpdateCurrentRow()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "POS GRIDVIEW5_FOCUSEDCOLUMNCHANGED" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridView5_RowCountChanged(sender As Object, e As EventArgs) Handles GridView5.RowCountChanged

        Try

            ' Columns are matched by the name of their data type, and the formats are applied
            ' again on every row-count change. DateTime columns show a long date with the weekday,
            ' and Double columns show two decimals with a summed footer.
            For Each col As GridColumn In GridView5.Columns
                If col.ColumnType.ToString() = "System.DateTime" Then
                    col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
                End If
                If col.ColumnType.ToString() = "System.Double" Then
                    col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    col.DisplayFormat.FormatString = "{0:n2}"
                    col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    col.SummaryItem.DisplayFormat = "{0:n2}"
                End If
            Next


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "POS GRIDVIEW5_ROWCOUNTCHANGED" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ' Commits the focused tile's row when focus leaves the item grid.
    Private Sub adl()
        TileView1.UpdateCurrentRow()
    End Sub

End Class
