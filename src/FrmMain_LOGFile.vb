Public Class FrmMain_LOGFile
    Private Sub FrmMain_LOGFile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Only a non-empty log is shown; an empty one leaves the text box as it is.
            If RgOffline_Log <> "" Then
                ' The log string itself is cut to its first 3000 characters, not just the display,
                ' and entries are added at position 0, so the oldest text is what gets dropped.
                If RgOffline_Log.Length > 3000 Then
                    RgOffline_Log = RgOffline_Log.Substring(0, 3000)
                End If
                txtRgOffLog.Text = RgOffline_Log
            End If


        Catch ex As Exception
            ' The error text goes in first, and the separator is then inserted in front of it, so
            ' the separator ends up above the message.
            RgOffline_Log = RgOffline_Log.Insert(0, Date.Now & "Error In Timer :" & ex.Message & ex.StackTrace.ToString() & vbCrLf)
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub

    ''' <summary>
    ''' Each tick repeats the load steps, so the box keeps following the log.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try

            If RgOffline_Log <> "" Then
                If RgOffline_Log.Length > 3000 Then
                    RgOffline_Log = RgOffline_Log.Substring(0, 3000)
                End If
                txtRgOffLog.Text = RgOffline_Log
            End If


        Catch ex As Exception

            RgOffline_Log = RgOffline_Log.Insert(0, Date.Now & "Error In Timer :" & ex.Message & ex.StackTrace.ToString() & vbCrLf)
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub
End Class
