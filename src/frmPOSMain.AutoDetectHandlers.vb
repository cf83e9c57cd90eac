' Handlers that reflect auto-detection results on the point-of-sale form: showing or clearing the
' detected-image panel, adding a detected item to the order by name with its weight, starting
' billing on a "Bill Now" command, and showing a scale reading. A detected item is added by
' briefly filtering TileView6 down to that item and reusing its click handler. Gblautodetectweight
' carries the weight into that one call. Exceptions in several handlers are appended to log.txt
' under the Setting folder.
Imports System.IO
Imports System.Drawing.Imaging

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub update_RgOffImgHandler1(ImgText As Boolean)
        pnlImageDetected.Visible = ImgText
        If ImgText Then
            pnlImageDetected.BringToFront()
        Else
            ' When the panel is hidden, the picture and labels are reset to placeholders, so stale
            ' detection data does not remain.
            PictureBox3.Image = Nothing
            lblItemName.Text = "--"
            LblExtraname.Text = ""
            lblTimeDiff.Text = "0:0:0"
        End If
    End Sub

    Private Sub update_RgOffImgHandler12(ImgText As Image)
        PictureBox2.Image = ImgText
    End Sub

    Private Sub InsertItemGridHandler(Itemname As String, weigth As Double)
        GridControl9.Visible = True
        Dim fs As String = TileView6.ActiveFilterString
        ' Single quotes are doubled so a name with an apostrophe stays a valid filter literal. A
        ' Nothing name is treated as empty.
        TileView6.ActiveFilterString = "([Item Name]= '" & If(Itemname, "").Replace("'", "''") & "')"
        If TileView6.DataRowCount = 0 Then
            Msg("Item Not Available!!!!! Sorry")
        Else
            Gblautodetectweight = weigth
            TileView6_ItemClick(Nothing, Nothing)
            ' The weight is reset right after the click, so only this call sees it.
            Gblautodetectweight = 0.0
        End If
        ' The user's earlier filter is restored whether or not the item was found.
        TileView6.ActiveFilterString = fs
        GridControl9.Visible = False
    End Sub

    Private Sub Take_OrderHandler(Itemname As String)
        Try
            If Itemname = "Bill Now" Then
                SimpleButton2_Click(Nothing, Nothing)
                PicRgOff.Image = My.Resources.Green
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS TAKE_ORDERHANDLER" & Environment.NewLine & ex.ToString)
            Msg("Bill Now failed: " & ex.Message)

        End Try
    End Sub

    Private Sub TxtweightHandler(value As Integer, flag As Boolean)
        Try
            If flag Then
                ' The reading is divided by 1000, so 1250 displays as 1.25. The flag only picks
                ' the background colour.
                txtWeightDisplay.Text = CStr(value / 1000)
                txtWeightDisplay.BackColor = Color.White
            Else
                txtWeightDisplay.Text = CStr(value / 1000)
                txtWeightDisplay.BackColor = Color.Yellow
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS TXTWEIGHTHANDLER" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Shared Function GetEncoderInfo(mimeType As String) As ImageCodecInfo
        Try
            Dim j As Integer
            Dim encoders As ImageCodecInfo() = ImageCodecInfo.GetImageEncoders()
            For j = 0 To encoders.Length - 1
                ' The encoders are searched in order, and the first exact MIME match is returned.
                If encoders(j).MimeType = mimeType Then Return encoders(j)
            Next
            Return Nothing
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS GETENCODERINFO" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
        Return Nothing
    End Function

End Class
