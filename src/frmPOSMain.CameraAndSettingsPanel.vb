' This part of the class drives webcam capture and a group of settings controls. BarButtonItem10
' lists the video input devices into ComboBoxEdit3, builds FinalFrame for the chosen device, and
' fills ComboBoxEdit4 with its capabilities. It then picks a default resolution and starts
' capture. Choosing an entry in ComboBoxEdit4 afterwards switches the resolution and saves the
' frame size to the database, so that handler depends on FinalFrame already being set. The
' checkbox handlers store "1" or "0" flags through setreg under _ProductName, and failures are
' appended to Setting\log.txt under the startup path.
Imports System.Data.SqlClient
Imports System.Threading
Imports System.IO.File
Imports System.IO
Imports System.Data.OleDb
Imports System.Net.Mail
Imports DevExpress.XtraPrinting
Imports System.Math
Imports System.Drawing.Printing
Imports System.Linq
Imports RestSharp
Imports Newtonsoft.Json
Imports AForge.Video
Imports AForge.Video.DirectShow
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Index i in ComboBoxEdit4 matches FinalFrame.VideoCapabilities(i), because BarButtonItem10
    ''' adds the items in capability order. The capability at that index becomes the capture
    ''' resolution, and pictureBox1 and the two labels take its frame size.
    ''' </summary>
    Private Sub ComboBoxEdit4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxEdit4.SelectedIndexChanged
        Try
            FinalFrame.VideoResolution = FinalFrame.VideoCapabilities(ComboBoxEdit4.SelectedIndex)
            pictureBox1.Width = FinalFrame.VideoCapabilities(ComboBoxEdit4.SelectedIndex).FrameSize.Width
            pictureBox1.Height = FinalFrame.VideoCapabilities(ComboBoxEdit4.SelectedIndex).FrameSize.Height
            lblWidth.Text = pictureBox1.Width
            lblHieght.Text = pictureBox1.Height
            ' The database save has its own Try with an empty Catch, so a save failure is neither
            ' logged nor allowed to undo the resolution change made above.
            Try

                Dim _db = New NewsDBMLDataContext
                ' Only the newest row for this company and counter is updated, chosen by
                ' descending id. For example, if rows 3 and 7 match, row 7 is changed. If no row
                ' matches, nothing is saved.
                Dim img = (From i In _db.ImageData_stores Where i.Company_Id = _CompanyCode And i.Counter_Name = GblCounterName Order By i.id Descending Select i).FirstOrDefault
                If Not img Is Nothing Then
                    Dim img2 = img
                    ' The width and height are read back from the labels, which at this point hold
                    ' the picture box size just set from the capability.
                    img2.PictureWidth = CInt(lblWidth.Text)
                    img2.PictureHeight = CInt(lblHieght.Text)
                    _db.SubmitChanges()
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
            ' The log entry holds the handler name, the exception message, and the stack trace
            ' from its last "c" onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  " & "ComboBoxEdit4_SelectedIndexChanged" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Order matters here: enumerate devices, stop and detach the old device, create and attach the
    ''' new one, list its capabilities, pick a default resolution, and only then start capture and
    ''' show Pnlwebcam.
    ''' </summary>
    Private Sub BarButtonItem10_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        Try
            Dim camera As FilterInfo
            Try
                CheckEdit2.Checked = True
                CaptureDevice = New FilterInfoCollection(FilterCategory.VideoInputDevice)
                ComboBoxEdit3.Properties.Items.Clear()
                For Each camera In CaptureDevice
                    ComboBoxEdit3.Properties.Items.Add(camera.Name)
                Next
                ComboBoxEdit3.SelectedIndex = 0
                ' An empty combo text means no device name was selected, and the handler ends
                ' before FinalFrame is replaced.
                If ComboBoxEdit3.Text = "" Then
                    Exit Sub
                End If
            Catch ex As Exception
            End Try
            Try
                ' The old device is stopped and its NewFrame handler removed before FinalFrame is
                ' reassigned, so it stops feeding this form. On first use FinalFrame may be
                ' Nothing, and the resulting exception is swallowed here.
                If FinalFrame.IsRunning Then
                    FinalFrame.Stop()
                    RemoveHandler FinalFrame.NewFrame, AddressOf Me.FinalFrame_NewFrame
                End If
            Catch ex As Exception
            End Try
            ' ComboBoxEdit3 was filled in the same order as CaptureDevice, so its selected index
            ' addresses the matching device moniker.
            FinalFrame = New VideoCaptureDevice(CaptureDevice(ComboBoxEdit3.SelectedIndex).MonikerString)

            AddHandler FinalFrame.NewFrame, AddressOf Me.FinalFrame_NewFrame
            ' This blocks the UI thread for two seconds before the capabilities are read.
            Threading.Thread.Sleep(2000)
            Try
                ComboBoxEdit4.Properties.Items.Clear()
                For i As Integer = 0 To FinalFrame.VideoCapabilities.Length - 1
                    ComboBoxEdit4.Properties.Items.Add("AverageFrameRate :- " & FinalFrame.VideoCapabilities(i).AverageFrameRate & " , MaximumFrameRate :- " & FinalFrame.VideoCapabilities(i).MaximumFrameRate & " , Width :- " & FinalFrame.VideoCapabilities(i).FrameSize.Width & " , Height :- " & FinalFrame.VideoCapabilities(i).FrameSize.Height & " , ")
                Next

            Catch ex As Exception
            End Try
            Try

                ' The body acts at most once. When there is more than one capability it takes the
                ' last one and exits. For example, with 5 capabilities index 4 is used. With
                ' exactly one capability the condition is never true and the device's default
                ' resolution stays. With none, the loop does not run.
                For i As Integer = 0 To FinalFrame.VideoCapabilities.Length - 1
                    If FinalFrame.VideoCapabilities.Length - 1 <> 0 Then
                        FinalFrame.VideoResolution = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1)
                        pictureBox1.Width = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1).FrameSize.Width
                        pictureBox1.Height = FinalFrame.VideoCapabilities(FinalFrame.VideoCapabilities.Length - 1).FrameSize.Height
                        lblWidth.Text = pictureBox1.Width
                        lblHieght.Text = pictureBox1.Height
                        Exit For
                    End If
                Next
            Catch ex As Exception
            End Try
            FinalFrame.Start()
            pictureBox1.Focus()
            Pnlwebcam.Visible = True
            Pnlwebcam.BringToFront()
        Catch ex As InvalidOperationException

        End Try
    End Sub

    ''' <summary>
    ''' The checkbox state is stored as "1" or "0" under regposDeleteImageFolder, and each toggle
    ''' writes it immediately.
    ''' </summary>
    Private Sub ChkDeleteUploadFile_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChkDeleteUploadFile.CheckedChanged
        Try
            If ChkDeleteUploadFile.Checked = True Then
                setreg(_ProductName, "regposDeleteImageFolder", "1")
            Else
                setreg(_ProductName, "regposDeleteImageFolder", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  " & "ChkDuplicatePrint.CheckedChanged" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' This stores regposTextWeight as "1" or "0" to match the checkbox.
    ''' </summary>
    Private Sub CheckEdit3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckEdit3.CheckedChanged
        Try
            If CheckEdit3.Checked = True Then
                setreg(_ProductName, "regposTextWeight", "1")
            Else
                setreg(_ProductName, "regposTextWeight", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  " & "CheckEdit3.CheckedChanged" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub ChkVisible_CheckedChanged(sender As System.Object, e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' PanelControl9 is shown in front while PanelControl3, PanelControl1 and PanelControl12 are
    ''' disabled, so only that panel can be used. SimpleButton35 undoes these exact steps.
    ''' </summary>
    Private Sub BarButtonItem11_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick
        Try
            PanelControl9.Visible = True
            PanelControl9.BringToFront()
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  " & "BarButtonItem11_ItemClick" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' This reverses BarButtonItem11: it hides PanelControl9 and re-enables the three panels that
    ''' were disabled.
    ''' </summary>
    Private Sub SimpleButton35_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton35.Click
        Try
            PanelControl9.Visible = False
            PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            PanelControl12.Enabled = True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  " & "SimpleButton35_Click_1" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' This opens a new FrmSaleInvoice_ReturnPOS in Mode.NewRow through Child.
    ''' </summary>
    Private Sub SimpleButton36_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton36.Click
        Try
            ' A failure while opening the return invoice is written to the log.
            Child(New FrmSaleInvoice_ReturnPOS(Mode.NewRow), False)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  " & "SimpleButton36_Click" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' This stores regposWeigthScaleChk as "1" or "0" to match CheckEdit4.
    ''' </summary>
    Private Sub CheckEdit4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckEdit4.CheckedChanged
        Try
            If CheckEdit4.Checked = True Then
                setreg(_ProductName, "regposWeigthScaleChk", "1")
            Else
                setreg(_ProductName, "regposWeigthScaleChk", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  " & "WeightScale.CheckedChanged" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' This stores allowoutstading as "1" or "0" to match CheckEdit5.
    ''' </summary>
    Private Sub CheckEdit5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckEdit5.CheckedChanged
        Try
            If CheckEdit5.Checked = True Then
                setreg(_ProductName, "allowoutstading", "1")
            Else
                setreg(_ProductName, "allowoutstading", "0")
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  " & "WeightScale.CheckedChanged" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' This holds an item id, a quantity and an invoice id in plain fields, with no validation in
    ''' any setter.
    ''' </summary>
    Public Class DeletedList
        Private _itemID As Integer
        Private _itemQuantity As Double
        Private _invoiceID As Integer

        Public Property ItemID() As Integer
            Get
                Return _itemID
            End Get
            Set(ByVal value As Integer)
                _itemID = value
            End Set
        End Property

        Public Property ItemQuantity() As Double
            Get
                Return _itemQuantity
            End Get
            Set(ByVal value As Double)
                ' The quantity is stored as given, so fractional quantities keep their fraction.
                _itemQuantity = value
            End Set
        End Property

        ''' <summary>
        ''' The property is named InvoicrID but reads and writes _invoiceID, so code that binds to
        ''' it by name must use that spelling.
        ''' </summary>
        Public Property InvoicrID() As Integer
            Get
                Return _invoiceID
            End Get
            Set(ByVal value As Integer)
                _invoiceID = value
            End Set
        End Property
    End Class
End Class
