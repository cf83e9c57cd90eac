' Takes a cropped camera snapshot, uploads it to a training endpoint, and closes the serial port,
' all on background threads. ProcessDataAsync runs only when a registry flag is on. It reads the
' newest crop record for this company and counter, pauses the FinalFrame video source, and copies
' the cropIamgeT picture through UI-thread Invoke calls. It then saves the crop as a JPEG and
' posts it as a multipart request. FinalFrame is restarted on both the success and the exception
' paths. ComCloseAsync releases com1 off the UI thread.
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports JalteNix.GlobalModule
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Imports RestSharp
Imports System.Threading
Imports System.Threading.Tasks
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports Newtonsoft.Json
Imports System.Drawing.Imaging
Imports Newtonsoft.Json.Linq
Imports System.IO.Compression
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Threading.Timer
Imports System.Windows.Forms


Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' These delegate types match handler signatures so that worker threads can marshal UI updates
    ''' through Invoke; ProcessDataAsync uses update_RgOffImgT to pass pictureBox1 to its handler.
    ''' </summary>
    Public Delegate Sub EnterKeyEventHandler(sender As Object, e As KeyEventArgs)
    Private Delegate Sub InsertItemGrid(Itemname As String, weigth As Double)
    Private Delegate Sub Take_Order(Itemname As String)
    Private Delegate Sub Txtweight(value As Integer, flag As Boolean)
    Private Delegate Sub update_Image(newImg As String)
    Private Delegate Sub update_RgOffDiffTime(stratdate As DateTime, Enddate As DateTime)
    Private Delegate Sub update_RgOffImg(newImg As PictureBox)
    Private Delegate Sub update_RgOffImg1(newImg As Boolean)
    Private Delegate Sub update_RgOffImg12(newImg As Image)
    Private Delegate Sub update_RgOffImgGet(newImg As Image)
    Private Delegate Sub update_RgOffImgT(newImg As PictureBox)
    Private Delegate Sub update_RgOffItemName(newImg As String, Extraname As String)

#Region "Email and SMS"
    Private Delegate Sub GetException(Msg As String)
    ''' <summary>
    ''' Async Sub, so callers cannot await it or see its errors. The inner Try swallows failures
    ''' inside the task, so the outer log write covers only failures around starting or awaiting the
    ''' task. The item text is sent as the product_name form field.
    ''' </summary>
    Public Async Sub ProcessDataAsync(item As String)
        Try
            Await Task.Run(
            Sub()
                Try
                    Using db = New NewsDBMLDataContext()
                        ' Nothing happens unless the regImageChkTraning registry value is True.
                        If getreg(GlobalModule._ProductName, "regImageChkTraning") = True Then

                            ' Descending id order with FirstOrDefault picks the most recently
                            ' inserted crop record for this company and counter, or Nothing if
                            ' there is none.
                            Dim imagestore2 = (From i In db.ImageData_stores
                                               Where i.Company_Id = _CompanyCode And i.Counter_Name = GblCounterName
                                               Order By i.id Descending
                                               Select i).FirstOrDefault

                            If imagestore2 IsNot Nothing Then

                                If imagestore2.SaveFlag = True Then
                                    ' The video source is stopped so the displayed frame stays
                                    ' still while it is copied; both the normal path and the Catch
                                    ' restart it.
                                    FinalFrame.Stop()
                                    Try
                                        ' A crop width of 0 or 1 skips the capture entirely, but
                                        ' the camera is still restarted.
                                        If imagestore2.cropWidth > 1 Then
                                            If Me.InvokeRequired Then
                                                Dim d As New update_RgOffImgT(AddressOf update_RgOffImgHandlerT)
                                                Me.Invoke(d, New Object() {pictureBox1})
                                            Else
                                                update_RgOffImgHandlerT(pictureBox1)
                                            End If
                                            ' Normal mode shows the image unscaled at the
                                            ' control's top-left corner.
                                            Me.Invoke(New MethodInvoker(Sub() cropIamgeT.SizeMode = PictureBoxSizeMode.Normal))

                                            Dim cropcapture2 As New System.Media.SoundPlayer

                                            cropcapture2.SoundLocation = Application.StartupPath + "\\Sound\\" + "camera-shutter-click-01.wav"
                                            cropcapture2.Play()


                                            Dim cropRectangle2 As Rectangle = New Rectangle(CType(imagestore2.cropX, Integer), CType(imagestore2.cropY, Integer), CType(imagestore2.cropWidth, Integer), CType(imagestore2.cropHeight, Integer))
                                            ' The copy is made on the UI thread and scaled to the
                                            ' control's size, so the crop coordinates are control
                                            ' pixels. For example, with a 640x480 control and a
                                            ' crop of X=100, Y=50, W=200, H=150, the target holds
                                            ' the region from (100,50) to (300,200).
                                            Dim img As Bitmap = CType(Me.Invoke(New Func(Of Bitmap)(Function() New Bitmap(cropIamgeT.Image, cropIamgeT.Width, cropIamgeT.Height))), Bitmap)
                                            Dim target As New Bitmap(Convert.ToInt32(imagestore2.cropWidth), Convert.ToInt32(imagestore2.cropHeight))

                                            Dim g As Graphics = Graphics.FromImage(target)
                                            g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                                            g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
                                            g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality

                                            ' Drawing the source rectangle at 0,0 in pixel units
                                            ' fills the target bitmap, which is exactly the crop
                                            ' size.
                                            g.DrawImage(img, 0, 0, cropRectangle2, GraphicsUnit.Pixel)
                                            g.Dispose()
                                            img.Dispose()

                                            ' These settings save the file with the JPEG codec
                                            ' returned by GetEncoderInfo at quality 100.
                                            Dim CodeImageCropt As System.Drawing.Imaging.ImageCodecInfo = GetEncoderInfo("image/jpeg")
                                            Dim myEncoderT As System.Drawing.Imaging.Encoder = System.Drawing.Imaging.Encoder.Quality
                                            Dim myEncoderParameters2 As New System.Drawing.Imaging.EncoderParameters(1)
                                            Dim myEncoderParameterT As New System.Drawing.Imaging.EncoderParameter(myEncoderT, CType(100, Long))
                                            myEncoderParameters2.Param(0) = myEncoderParameterT
                                            ' The file is named after the CurrentTime() text
                                            ' inside CapImages. The folder is created first if it
                                            ' is absent, so Save does not fail on a missing
                                            ' directory.
                                            Dim ImageCropT As String = Application.StartupPath + "\\CapImages\\" & CurrentTime().ToString.Trim & ".jpg"
                                            If Directory.Exists(Application.StartupPath + "\\CapImages") Then
                                                target.Save(ImageCropT, CodeImageCropt, myEncoderParameters2)
                                            Else
                                                Directory.CreateDirectory(Application.StartupPath + "\\CapImages")
                                                target.Save(ImageCropT, CodeImageCropt, myEncoderParameters2)
                                            End If
                                            target.Dispose()

                                            ' The upload address comes from the regImageTxtTraning
                                            ' registry value.
                                            Dim uploadUrl As String = CStr(getreg(GlobalModule._ProductName, "regImageTxtTraning"))
                                            Dim client As New RestClient(uploadUrl)
                                            ' The timeout is 15000 ms, which is 15 seconds.
                                            ' The local file is deleted only when Execute's
                                            ' response reports success.
                                            client.Timeout = 15000
                                            Dim request As New RestRequest(Method.POST)
                                            ' The request sends the image in the "file" field,
                                            ' plus product_name and client_name, which is read
                                            ' from regImageCompanyName.
                                            request.AlwaysMultipartFormData = True
                                            request.AddFile("file", ImageCropT, Nothing)
                                            request.AddParameter("product_name", item)
                                            Dim clientName As String = CStr(getreg(GlobalModule._ProductName, "regImageCompanyName"))
                                            request.AddParameter("client_name", clientName)
                                            ' Execute blocks this worker thread until a response
                                            ' arrives or the timeout passes.
                                            Dim response As IRestResponse = client.Execute(request)
                                            Try
                                                ' The snapshot is kept unless the delete checkbox is
                                                ' ticked, and any error while deleting is ignored,
                                                ' leaving the file in place.
                                                If ChkDeleteUploadFile.Checked AndAlso response.IsSuccessful Then
                                                    File.Delete(ImageCropT)
                                                End If
                                            Catch ex As Exception

                                            End Try
                                        End If
                                        FinalFrame.Start()
                                    Catch ex As Exception
                                        FinalFrame.Start()
                                    End Try
                                End If
                            End If
                        End If


                    End Using

                Catch ex As Exception

                End Try

            End Sub)

        Catch ex As Exception
            ' The log entry holds the message and the stack trace from its last letter "c" onward.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS PROCESSDATAASYNC" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Closing and disposing com1 run on the thread pool so a slow port release does not freeze the
    ''' form. Each call has its own Try, so Dispose still runs if Close throws.
    ''' </summary>
    Public Async Sub ComCloseAsync()

        Try
            Await Task.Run(Sub()

                               Try
                                   com1.Close()
                               Catch exp As Exception

                               End Try
                               Try
                                   com1.Dispose()
                               Catch exp As Exception

                               End Try


                           End Sub)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS ComCloseAsync" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

End Class
