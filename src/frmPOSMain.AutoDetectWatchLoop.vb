' Runs a background polling loop that ties a serial scale to camera capture and a remote
' item-recognition service on a point-of-sale screen. Each pass works in one of two states held in
' the shared flag checkImage. While disarmed, it samples the scale text in lastString (guarded by
' readLock) and arms once the pan reads empty. While armed, it waits for a steady positive weight,
' crops the current frame using the newest ImageData_store row, saves it as a JPEG and posts it to
' the URL kept in the registry. The reply either adds the matched item with the displayed weight
' to the grid, triggers ordering on "Bill Now", or only shows the returned text, with all control
' work sent to the UI thread through Invoke; dateDiff separately formats the span between two
' times as hours:minutes:seconds.
Imports System.IO
Imports System.IO.Ports
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Imports System.Threading

Imports ImageProcessor
Imports ImageProcessor.IPTest
Imports System.IO.File
Imports System.Net.WebRequest
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports WebSocket4Net
Imports RestSharp
Imports System.Threading.Timer
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Tile


Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' The InvokeRequired checks and Invoke calls let this loop run off the UI thread. Each pass
    ''' sleeps one second first, so the scale state is re-examined about once a second plus the
    ''' extra waits below.
    ''' </summary>
    Private Function serialtohere1()

        ' This outer handler only sees errors raised outside the per-pass Try; when it does, the
        ' error is appended to Setting\log.txt and the loop ends for good.
        Try

            ' GblTrue is read only at the top of each pass, so clearing it stops the loop only
            ' after the current pass, including any weight wait or upload, has finished.
            While GblTrue
                ' Any exception in a pass is swallowed here, so one bad reading or failed capture
                ' does not stop the loop.
                Try
                    Thread.Sleep(1000)
                    ' Mono never raises SerialPort.DataReceived: the scale's pending bytes are read here instead.
                    If com1 IsNot Nothing AndAlso com1.IsOpen AndAlso com1.BytesToRead > 0 Then Invoke(Sub() port_DataReceived(com1, Nothing))
                    ' Both the registry switch and an open port are required; otherwise the pass
                    ' does nothing beyond the DataReceived poll above.
                    If getreg(_ProductName, "regImageChkAutoDetected") = True Then
                        If com1.IsOpen = True Then
                            Thread.Sleep(500)
                            ' checkImage is set in the Else branch below when the pan reads empty,
                            ' and cleared here once a capture starts, so each load placed on an
                            ' emptied scale yields one capture.
                            If checkImage = True Then
                                Thread.Sleep(500)
                                Try

                                    ' countrun counts consecutive readings that equal the previous
                                    ' one and are above zero. The loop exits only after eleven
                                    ' such matches in a row (countrun reaching 11), sampling every
                                    ' 100 ms, so about 1.1 seconds of steady weight is needed. Any
                                    ' change or a zero reading resets the count, and GblTrue is
                                    ' not checked in here.
                                    If GWeight = True Then
                                        Dim countrun As Integer = 0
                                        Dim LastWeight As Double = 0.0
                                        While countrun <= 10
                                            Try
                                                Dim WeightString As String = "0"
                                                ' lastString is shared with the serial receive code,
                                                ' so it is copied under readLock before being
                                                ' compared.
                                                SyncLock readLock
                                                    WeightString = lastString.Trim

                                                End SyncLock
                                                If WeightString IsNot Nothing Then

                                                    ' The string is compared with the Double through VB
                                                    ' conversion. A reading that cannot convert throws,
                                                    ' lands in the empty Catch and is retried after the
                                                    ' 100 ms sleep. Example: 250, 250, 251 gives
                                                    ' countrun 1, then resets it to 0 with LastWeight
                                                    ' 251.
                                                    If WeightString = LastWeight And WeightString > 0 Then
                                                        countrun += 1
                                                        LastWeight = WeightString
                                                        ' Each matched reading is pushed to the display with
                                                        ' True; after the loop, the settled value is sent
                                                        ' once more with False.
                                                        If InvokeRequired Then
                                                            Dim d As New Txtweight(AddressOf TxtweightHandler)
                                                            Invoke(d, New Object() {CDbl(LastWeight), True})
                                                        Else
                                                            TxtweightHandler(CInt(LastWeight), True)
                                                        End If

                                                    Else
                                                        countrun = 0
                                                        LastWeight = WeightString

                                                    End If

                                                End If
                                            Catch ex As Exception

                                            End Try
                                            Thread.Sleep(100)

                                        End While

                                        If InvokeRequired Then
                                            Dim d As New Txtweight(AddressOf TxtweightHandler)
                                            Invoke(d, New Object() {CDbl(LastWeight), False})
                                        Else
                                            TxtweightHandler(CInt(LastWeight), False)
                                        End If


                                    End If

                                    ' The status indicator turns Red for the whole capture and
                                    ' upload; it goes back to Green only when the empty-pan check
                                    ' re-arms.
                                    checkImage = False

                                    If InvokeRequired Then
                                        Dim d As New update_Image(AddressOf update_ImageHandler)
                                        Invoke(d, New Object() {"Red"})
                                    Else
                                        update_ImageHandler("Red")
                                    End If

                                    Dim context = New NewsDBMLDataContext
                                    ' Only the newest crop settings row (highest id) for this
                                    ' company and counter is used. With no row, or with SaveFlag
                                    ' false, nothing is captured and FinalFrame is not stopped.
                                    Dim ImageData_store As ImageData_store = (From i In context.ImageData_stores Where i.Company_Id = _CompanyCode And i.Counter_Name = GblCounterName Order By i.id Descending).FirstOrDefault
                                    If ImageData_store IsNot Nothing Then
                                        If ImageData_store.SaveFlag = True Then
                                            ' FinalFrame stays stopped during the crop and upload.
                                            ' It is started again after the crop block, in the
                                            ' upload error branch, or in the Catch below if any
                                            ' step throws.
                                            FinalFrame.Stop()


                                            ' A crop width of 1 or less skips the capture and
                                            ' upload, but FinalFrame is still restarted.
                                            If ImageData_store.cropWidth > 1 Then

                                                If InvokeRequired Then
                                                    Dim d As New update_RgOffImg(AddressOf update_RgOffImgHandler)
                                                    Invoke(d, New Object() {pictureBox1})
                                                Else
                                                    update_RgOffImgHandler(pictureBox1)
                                                End If
                                                ' SizeMode Normal makes cropIamge draw its image
                                                ' unscaled from its top-left corner.
                                                Invoke(New MethodInvoker(Sub() cropIamge.SizeMode = PictureBoxSizeMode.Normal))




                                                Dim simpleSound0 = New System.Media.SoundPlayer()
                                                simpleSound0.SoundLocation = Application.StartupPath & "\\Sound\\camera-shutter-click-01.wav"
                                                simpleSound0.Play()

                                                ' The stored rectangle is applied to a copy of
                                                ' cropIamge.Image resized to the control's width and
                                                ' height, so its coordinates are in the control's
                                                ' pixel space. Example: a 640x480 frame in a 320x240
                                                ' box with cropX 80 and cropWidth 160 takes the
                                                ' middle half of the box.
                                                Dim cloneRect As New Rectangle(ImageData_store.cropX, ImageData_store.cropY, ImageData_store.cropWidth, ImageData_store.cropHeight)

                                                Dim source As Bitmap = Nothing
                                                ' The copy is made on the UI thread because
                                                ' cropIamge belongs to it; the lambda writes into
                                                ' the local source.
                                                Invoke(New MethodInvoker(Sub() source = New Bitmap(cropIamge.Image, cropIamge.Width, cropIamge.Height)))

                                                ' Two identical crops are drawn. MainBp is saved to
                                                ' disk for upload and then disposed, while dupe is
                                                ' handed to the UI for display.
                                                Dim MainBp As New Bitmap(Convert.ToInt32(ImageData_store.cropWidth), Convert.ToInt32(ImageData_store.cropHeight))

                                                Dim dupe As New Bitmap(Convert.ToInt32(ImageData_store.cropWidth), Convert.ToInt32(ImageData_store.cropHeight))

                                                Dim gMain As Graphics = Graphics.FromImage(MainBp)
                                                gMain.InterpolationMode = InterpolationMode.HighQualityBicubic
                                                gMain.PixelOffsetMode = PixelOffsetMode.HighQuality
                                                gMain.CompositingQuality = CompositingQuality.HighQuality

                                                gMain.DrawImage(source, 0, 0, cloneRect, GraphicsUnit.Pixel)

                                                Dim jgpEncoder As Imaging.ImageCodecInfo = GetEncoderInfo("image/jpeg")

                                                Dim myEncoder As System.Drawing.Imaging.Encoder = System.Drawing.Imaging.Encoder.Quality

                                                Dim myEncoderParameters As New EncoderParameters(1)

                                                ' Quality 100 is the highest JPEG quality setting,
                                                ' which keeps the uploaded crop as close to the
                                                ' frame as the format allows.
                                                Dim myEncoderParameter As New EncoderParameter(myEncoder, 100L)
                                                myEncoderParameters.Param(0) = myEncoderParameter

                                                Dim g As Graphics = Graphics.FromImage(dupe)
                                                g.InterpolationMode = InterpolationMode.HighQualityBicubic
                                                g.PixelOffsetMode = PixelOffsetMode.HighQuality
                                                g.CompositingQuality = CompositingQuality.HighQuality

                                                g.DrawImage(source, 0, 0, cloneRect, GraphicsUnit.Pixel)
                                                g.Dispose()
                                                gMain.Dispose()
                                                source.Dispose()

                                                ' The file name comes from the text of CurrentTime,
                                                ' so two captures with the same text would write to
                                                ' the same file.
                                                Dim ImageAutoName As String = Application.StartupPath & "\\CapImages\\" & CurrentTime.ToString.Trim & ".jpg"

                                                ' The folder is created on first use; either way the
                                                ' same save follows.
                                                If Directory.Exists(Application.StartupPath & "\\CapImages") Then

                                                    MainBp.Save(ImageAutoName, jgpEncoder, myEncoderParameters)
                                                Else
                                                    Directory.CreateDirectory(Application.StartupPath & "\\CapImages")
                                                    MainBp.Save(ImageAutoName, jgpEncoder, myEncoderParameters)
                                                End If
                                                MainBp.Dispose()

                                                Dim im As System.Drawing.Image = dupe
                                                If InvokeRequired Then
                                                    Dim d As New update_RgOffImg12(AddressOf update_RgOffImgHandler12)
                                                    Invoke(d, New Object() {im})
                                                Else
                                                    update_RgOffImgHandler12(im)

                                                End If



                                                ' update_RgOffImgHandler1 gets True before the
                                                ' upload, and False two seconds after a matched item
                                                ' or a "Bill Now" reply is shown.
                                                If InvokeRequired Then
                                                    Dim d As New update_RgOffImg1(AddressOf update_RgOffImgHandler1)
                                                    Invoke(d, New Object() {True})
                                                Else
                                                    update_RgOffImgHandler1(True)

                                                End If

                                                ' The boundary is random per request, built from a
                                                ' GUID in N format (32 hex digits, no hyphens).
                                                Dim boundary As String = String.Format("----------{0:N}", Guid.NewGuid())
                                                Dim url1 As String = getreg(_ProductName, "regImagetxtAutoDetected")
                                                Dim DateTimeSendRequest As DateTime = DateTime.Now

                                                Dim client As New RestSharp.RestClient(url1)
                                                ' Timeout is in milliseconds, so the call waits at
                                                ' most 15 seconds. RestSharp reports a timeout or
                                                ' connection failure through a non-empty
                                                ' ErrorMessage rather than an exception.
                                                client.Timeout = 15000
                                                Dim request As New RestRequest(RestSharp.Method.POST)
                                                request.AddHeader("Content-Type", ("multipart/form-data" & "boundary = " & boundary) & "")

                                                request.AddFile("file", ImageAutoName)
                                                ' Execute blocks this worker thread until the reply
                                                ' arrives, so no new scale check runs during the
                                                ' upload.
                                                Dim response As IRestResponse = client.Execute(request)
                                                Try
                                                    ' On a transport error, the message is reported,
                                                    ' ErrorImage.jpg is shown and the camera is
                                                    ' restarted; the code then still falls through to
                                                    ' the parse and the final Start.
                                                    If response.ErrorMessage <> "" Then
                                                        If InvokeRequired Then
                                                            Dim d As New GetException(AddressOf GetExceptionHandler)
                                                            Invoke(d, New Object() {response.ErrorMessage})
                                                        Else
                                                            GetExceptionHandler(response.ErrorMessage)
                                                        End If
                                                        ' The picture is copied through a MemoryStream so
                                                        ' the file is released when the Using ends. The
                                                        ' stream stays open because a GDI+ Bitmap read from
                                                        ' a stream needs that stream for its lifetime.
                                                        Dim aBmp As New MemoryStream()
                                                        Using errorImg As System.Drawing.Image = System.Drawing.Image.FromFile(Application.StartupPath & "\\ErrorImage.jpg")
                                                            errorImg.Save(aBmp, ImageFormat.Png)
                                                        End Using
                                                        aBmp.Position = 0
                                                        Dim latestnewImg As System.Drawing.Image = Nothing
                                                        latestnewImg = System.Drawing.Bitmap.FromStream(aBmp)
                                                        If InvokeRequired Then
                                                            Dim d As New update_RgOffImgGet(AddressOf update_RgOffImgHandlerGet)
                                                            Invoke(d, New Object() {latestnewImg})
                                                        Else
                                                            update_RgOffImgHandlerGet(latestnewImg)

                                                        End If
                                                        Try
                                                            FinalFrame.Start()

                                                        Catch ex As Exception

                                                        End Try
                                                    End If
                                                Catch ex As Exception


                                                End Try



                                                ' This timestamp is taken after any error handling
                                                ' above, so on failure the reported interval
                                                ' includes that work.
                                                Dim DateTimeGetRespone As DateTime = DateTime.Now


                                                Dim getImageFromUlt As New ImageUplaodDetected
                                                ' A failed request still reaches this parse. A
                                                ' result of Nothing skips both branches below, so
                                                ' the upload file is still deleted.
                                                getImageFromUlt = JsonConvert.DeserializeObject(Of ImageUplaodDetected)(response.Content)

                                                ' success selects the item path; a reply that is not
                                                ' Nothing but lacks success only shows its data text
                                                ' (the ElseIf below).
                                                If getImageFromUlt IsNot Nothing AndAlso getImageFromUlt.success Then

                                                    Dim dataClassesDataContext As New DataClasses1DataContext
                                                    ' The returned data is matched against Item_Name
                                                    ' through the first context, newest row first;
                                                    ' dataClassesDataContext takes no part in this
                                                    ' lookup.
                                                    Dim ItemCode As Itemslinqtable = (From i In context.Itemslinqtables Where i.Company_Code = _CompanyCode And i.Item_Name = getImageFromUlt.data Order By i.id Descending).FirstOrDefault
                                                    If ItemCode IsNot Nothing Then
                                                        Dim blob As Byte() = ItemCode.Image.ToArray

                                                        Dim newImg As System.Drawing.Image = Nothing
                                                        ' The stored bytes are decoded and copied into a new
                                                        ' Bitmap, so the result no longer depends on the
                                                        ' stream disposed by these Using blocks.
                                                        Using ms As New MemoryStream(blob)
                                                            Using streamImg As System.Drawing.Image = System.Drawing.Bitmap.FromStream(ms)
                                                                newImg = New System.Drawing.Bitmap(streamImg)
                                                            End Using

                                                        End Using

                                                        If InvokeRequired Then
                                                            Dim d As New update_RgOffImgGet(AddressOf update_RgOffImgHandlerGet)
                                                            Invoke(d, New Object() {newImg})
                                                        Else
                                                            update_RgOffImgHandlerGet(newImg)

                                                        End If

                                                        If InvokeRequired Then
                                                            Dim d As New update_RgOffItemName(AddressOf update_RgOffImgHandlerItemName)
                                                            Invoke(d, New Object() {getImageFromUlt.data, ItemCode.GujaratiName})
                                                        Else
                                                            update_RgOffImgHandlerItemName(getImageFromUlt.data, ItemCode.GujaratiName)

                                                        End If

                                                    Else
                                                        ' A recognized name with no matching item shows
                                                        ' No-Image-Found.png, loaded through a stream in the
                                                        ' same way as the error image.
                                                        Dim aBmp As New MemoryStream()
                                                        Using noImg As System.Drawing.Image = System.Drawing.Image.FromFile(Application.StartupPath & "\\No-Image-Found.png")
                                                            noImg.Save(aBmp, ImageFormat.Png)
                                                        End Using
                                                        aBmp.Position = 0
                                                        Dim latestnewImg As System.Drawing.Image = Nothing
                                                        latestnewImg = System.Drawing.Bitmap.FromStream(aBmp)
                                                        If InvokeRequired Then
                                                            Dim d As New update_RgOffImgGet(AddressOf update_RgOffImgHandlerGet)
                                                            Invoke(d, New Object() {latestnewImg})
                                                        Else
                                                            update_RgOffImgHandlerGet(latestnewImg)

                                                        End If

                                                    End If
                                                    ' The request and response times are passed on for
                                                    ' every successful reply, matched or not.
                                                    If InvokeRequired Then
                                                        Dim d As New update_RgOffDiffTime(AddressOf update_RgOffImgHandlerDiffTime)
                                                        Invoke(d, New Object() {DateTimeSendRequest, DateTimeGetRespone})
                                                    Else
                                                        update_RgOffImgHandlerDiffTime(DateTimeSendRequest, DateTimeGetRespone)
                                                    End If

                                                    ' Only a matched item is added to the bill. After a
                                                    ' two-second pause, the weight is read from
                                                    ' txtWeightDisplay on the UI thread and converted to
                                                    ' Double, so non-numeric display text throws and the
                                                    ' item is not inserted.
                                                    If ItemCode IsNot Nothing Then
                                                        Thread.Sleep(2000)

                                                        If InvokeRequired Then
                                                            Dim d As New update_RgOffImg1(AddressOf update_RgOffImgHandler1)
                                                            Invoke(d, New Object() {False})
                                                        Else
                                                            update_RgOffImgHandler1(False)

                                                        End If

                                                        If InvokeRequired Then
                                                            Dim d As New InsertItemGrid(AddressOf InsertItemGridHandler)
                                                            Invoke(d, New Object() {ItemCode.Item_Name, Convert.ToDouble(CStr(Invoke(New Func(Of String)(Function() txtWeightDisplay.Text))))})
                                                        Else
                                                            InsertItemGridHandler(ItemCode.Item_Name, Convert.ToDouble(txtWeightDisplay.Text))
                                                        End If

                                                    Else

                                                        ' An unmatched success reply is acted on only when
                                                        ' its text is exactly "Bill Now". That text is
                                                        ' shown, and after two seconds it is passed to
                                                        ' Take_OrderHandler; any other unmatched name gets
                                                        ' only the no-image picture.
                                                        If getImageFromUlt.data = "Bill Now" Then

                                                            If InvokeRequired Then
                                                                Dim d As New update_RgOffItemName(AddressOf update_RgOffImgHandlerItemName)
                                                                Invoke(d, New Object() {getImageFromUlt.data, ""})
                                                            Else
                                                                update_RgOffImgHandlerItemName(getImageFromUlt.data, "")

                                                            End If
                                                            Thread.Sleep(2000)

                                                            If InvokeRequired Then
                                                                Dim d As New update_RgOffImg1(AddressOf update_RgOffImgHandler1)
                                                                Invoke(d, New Object() {False})
                                                            Else
                                                                update_RgOffImgHandler1(False)

                                                            End If

                                                            If InvokeRequired Then
                                                                Dim d As New Take_Order(AddressOf Take_OrderHandler)
                                                                Invoke(d, New Object() {getImageFromUlt.data})
                                                            Else
                                                                Take_OrderHandler(getImageFromUlt.data)
                                                            End If

                                                        End If
                                                    End If


                                                ElseIf getImageFromUlt IsNot Nothing Then
                                                    If InvokeRequired Then
                                                        Dim d As New update_RgOffItemName(AddressOf update_RgOffImgHandlerItemName)
                                                        Invoke(d, New Object() {getImageFromUlt.data, ""})
                                                    Else
                                                        update_RgOffImgHandlerItemName(getImageFromUlt.data, "")

                                                    End If

                                                End If
                                                Try
                                                    ' The saved crop is removed only when the checkbox
                                                    ' is ticked. A failed delete is ignored so it cannot
                                                    ' block the camera restart below.
                                                    If ChkDeleteUploadFile.Checked Then
                                                        File.Delete(ImageAutoName)
                                                    End If
                                                Catch ex As Exception

                                                End Try


                                            End If

                                            ' Reached after both normal and failed uploads, so the
                                            ' camera runs again before the next scale check.
                                            FinalFrame.Start()


                                        End If

                                    End If


                                Catch ex As ThreadAbortException

                                Catch ex As Exception
                                    ' Any failure during capture also restarts the camera, and a
                                    ' second failure is ignored. checkImage is already False, so
                                    ' the next pass goes back to the empty-pan check.
                                    Try
                                        FinalFrame.Start()
                                    Catch EX1 As Exception

                                    End Try
                                End Try
                            Else


                                ' Six readings of lastString are taken back to back with no sleep;
                                ' CheckTotalCnt indexes them 0 to 5 in cnt. Numeric text is stored
                                ' through CInt, so 12.6 becomes 13, and anything non-numeric
                                ' counts as 0.
                                Dim cnt(6) As Integer
                                Dim CheckTotalCnt As Integer = -1

                                Try
                                    Dim i As Integer = 0
                                    While i <= 5
                                        Try
                                            i += 1
                                            Dim WeightString As String = "0"
                                            SyncLock readLock
                                                WeightString = lastString.Trim

                                            End SyncLock
                                            If WeightString IsNot Nothing Then

                                                CheckTotalCnt += 1
                                                Dim WeightStringDbl = CDbl(0)
                                                If Double.TryParse(WeightString.Trim, WeightStringDbl) Then
                                                    cnt(CheckTotalCnt) = CInt(WeightString.Trim)

                                                Else
                                                    cnt(CheckTotalCnt) = 0


                                                End If

                                                ' On the sixth reading, only the first and last
                                                ' values are compared. VB And binds tighter than Or,
                                                ' so the test is (both zero) Or (both negative), and
                                                ' either case arms checkImage with a sound and a
                                                ' Green indicator. Example: 0,0,5,0,0,0 arms, while
                                                ' 0,...,250 clears the buffer and waits for the next
                                                ' pass.
                                                If CheckTotalCnt > 4 Then

                                                    If cnt(0) = 0 And cnt(5) = 0 Or (cnt(0) < 0 And cnt(5) < 0) Then
                                                        Dim EndFindSoundPlayer = New System.Media.SoundPlayer()
                                                        EndFindSoundPlayer.SoundLocation = Application.StartupPath & "\\Sound\\1388.wav"
                                                        EndFindSoundPlayer.Play()
                                                        checkImage = True
                                                        If InvokeRequired Then
                                                            Dim d As New update_Image(AddressOf update_ImageHandler)
                                                            Invoke(d, New Object() {"Green"})
                                                        Else
                                                            update_ImageHandler("Green")
                                                        End If
                                                    Else
                                                        cnt(0) = 0
                                                        cnt(1) = 0
                                                        cnt(2) = 0
                                                        cnt(3) = 0
                                                        cnt(4) = 0
                                                        cnt(5) = 0
                                                        CheckTotalCnt = -1
                                                    End If

                                                End If
                                            End If
                                        Catch ex As ThreadAbortException

                                        Catch ex As Exception

                                        End Try


                                    End While
                                Catch ex As Exception

                                End Try
                            End If
                        End If
                    End If


                Catch ex As ThreadAbortException

                Catch ex As Exception


                End Try
            End While


        Catch ex As ThreadAbortException

        Catch ex As Exception
            ' The log entry is the exception text plus the tail of its stack trace from the last
            ' "c", appended to Setting\log.txt under the startup folder.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Function
    ''' <summary>
    ''' Returns endDate minus startDate as unpadded hours:minutes:seconds taken from the TimeSpan
    ''' parts, so days are dropped and nothing is zero-filled. Example: 90 seconds gives "0:1:30",
    ''' and 25 hours gives "1:0:0". If endDate is earlier, each part is negative, such as "0:0:-5".
    ''' After a logged exception it returns Nothing.
    ''' </summary>
    Public Function dateDiff(startDate As DateTime, endDate As DateTime) As String

        Try
            Try
                Dim result As TimeSpan = endDate.Subtract(startDate)

                Return result.Hours & ":" & result.Minutes & ":" & result.Seconds

            Catch ex As Exception
                File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
        Catch ex As Exception
            ' The inner handler logs the failure; this outer one only catches a failure of that
            ' logging and tries once more with a "POS DATEDIFF" label.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS DATEDIFF" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Function
End Class
