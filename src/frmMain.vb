Imports WebSocket4Net
Imports Newtonsoft.Json

Public Class frmMain


    Private Sub btnRgOffStart_Click(sender As Object, e As EventArgs) Handles btnRgOffStart.Click
        Try
            ' All three fields must be non-empty, otherwise the click does nothing and the form
            ' stays open.
            If txtRgOffUser.Text <> "" And txtRgOffUrl.Text <> "" And txtRgOffKey.Text <> "" Then
                ' An open socket already held in Rg_Offline_WebSoc is closed before the reference
                ' is replaced.
                If (Rg_Offline_WebSoc IsNot Nothing AndAlso Rg_Offline_WebSoc.State = WebSocketState.Open) Then
                    Rg_Offline_WebSoc.Close()
                End If
                Rg_Offline_WebSoc = New WebSocket("ws://" & txtRgOffUrl.Text.Trim & "/" & "wsclient")
                ' Handlers are attached before Open so the Opened event, which sends the login, is
                ' handled.
                AddHandler Rg_Offline_WebSoc.Opened, AddressOf RgOffline_WebSocloggedIn
                AddHandler Rg_Offline_WebSoc.MessageReceived, AddressOf RgOffline_MessageReceived
                AddHandler Rg_Offline_WebSoc.Error, AddressOf RgOffline_WebSocError
                Rg_Offline_WebSoc.Open()

                ' Open only starts the connection; login and replies then run through the attached
                ' event handlers.
                Me.Close()
            End If
        Catch ex As Exception
            ' The log entry holds a label for the action, the exception text and the stack trace
            ' from its last "c" onward.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "API Setting Submit Btn" & Environment.NewLine & (ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))))
        End Try
    End Sub
    ''' <summary>
    ''' Runs on Opened and sends the LOGIN request.
    ''' </summary>
    Private Sub RgOffline_WebSocloggedIn(sender As Object, e As EventArgs)
        Try
            Dim newObj As New ArrayList()
            ' Messages are a JSON array with one object carrying
            ' to/from/errormsg/status/message/reqid/type; for LOGIN the credentials go in errormsg
            ' as "user,key", e.g. "user1,key1".
            Dim tmpObj = New With {.[to] = "", .[from] = "", .errormsg = txtRgOffUser.Text & "," & txtRgOffKey.Text, .status = "", .message = "", .reqid = "", .type = "LOGIN"}
            newObj.Add(tmpObj)
            Rg_Offline_WebSoc.Send(JsonConvert.SerializeObject(newObj))
        Catch ex As Exception
            ' Both inserts go at index 0, so the separator line ends up above the newest error.
            RgOffline_Log = RgOffline_Log.Insert(0, Date.Now & "Error IN UserOutWebSocLoggedIn :" & ex.Message & ex.StackTrace.ToString & vbCrLf)
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub
    Private Sub RgOffline_MessageReceived(sender As Object, msg As MessageReceivedEventArgs)
        Dim SenderID As String = ""
        Dim ReceiverID As String = ""
        Dim ErrMsg As String = ""
        Dim Status As String = ""
        Dim ReqID As String = ""
        Dim Type As String = ""
        ' A bare "PONG" is a keepalive reply, not JSON, so it is handled before deserialization;
        ' it only updates PongTime and the log.
        If msg.Message = "PONG" Then
            PongTime = Date.Now
            RgOffline_Log = RgOffline_Log.Insert(0, " PONG-->" & Date.Now & vbCrLf)
            Exit Sub
        End If
        ' Deserialized without a target type, so rowOBJ is indexed by property name; a missing key
        ' gives Nothing and its ToString throws before the Try below.
        Dim rowOBJ = JsonConvert.DeserializeObject(msg.Message)
        ' The reply below reuses the incoming "to" and "from" values unchanged.
        SenderID = rowOBJ("to").ToString
        ReceiverID = rowOBJ("from").ToString
        ErrMsg = rowOBJ("errormsg").ToString
        Status = rowOBJ("status").ToString
        ReqID = rowOBJ("reqid").ToString
        Type = rowOBJ("type").ToString
        Try
            ' Only LOGIN_RESPONSE is handled; other message types are ignored.
            If Type = "LOGIN_RESPONSE" Then
                ' Credentials are saved only when errormsg is LOGIN_SUCCESS, taken from the text
                ' boxes at that moment.
                If ErrMsg = "LOGIN_SUCCESS" Then
                    setreg(_ProductName, "RegUserName", txtRgOffUser.Text)
                    setreg(_ProductName, "regAPIKey", txtRgOffKey.Text)
                    setreg(_ProductName, "regURL", txtRgOffUrl.Text)
                End If

                ' Every LOGIN_RESPONSE, successful or not, is answered with a RECHARGE_RESPONSE
                ' carrying the received object and the same reqid.
                Dim newObj As New ArrayList()
                Dim tmpObj = New With {.[to] = SenderID, .[from] = ReceiverID, .errormsg = "", .status = "", .message = rowOBJ, .reqid = ReqID, .type = "RECHARGE_RESPONSE"}
                newObj.Add(tmpObj)
                Rg_Offline_WebSoc.Send(JsonConvert.SerializeObject(newObj))
            End If
        Catch ex As Exception
            ' On failure the same reply shape is sent with the exception text as message, so the
            ' reqid still gets an answer.
            Dim newObj1 As New ArrayList()
            Dim tmpObj1 = New With {.[to] = SenderID, .[from] = ReceiverID, .errormsg = "", .status = "", .message = ex.ToString, .reqid = ReqID, .type = "RECHARGE_RESPONSE"}
            newObj1.Add(tmpObj1)
            Rg_Offline_WebSoc.Send(JsonConvert.SerializeObject(newObj1))
        End Try
    End Sub
    Private Sub RgOffline_WebSocError(sender As Object, e As EventArgs)
        Try
            ' Only errors raised while still Connecting are logged, as a failed connection; errors
            ' in other states are dropped.
            If Rg_Offline_WebSoc.State = WebSocketState.Connecting Then
                RgOffline_Log = RgOffline_Log.Insert(0, "Unable to Connect to Recharge Grid-->" & Date.Now & vbCrLf)

            End If
        Catch ex As Exception
            RgOffline_Log = RgOffline_Log.Insert(0, Date.Now & "Error IN Rg_Offline_WebSoc :" & ex.Message & ex.StackTrace.ToString & vbCrLf)
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub

    Private Sub btnRgOffStop_Click(sender As Object, e As EventArgs) Handles btnRgOffStop.Click
        Try
            Me.Close()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "API Setting Close Btn" & Environment.NewLine & (ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))))
        End Try
    End Sub

    ''' <summary>
    ''' Prefills the fields from the saved values so a previous login can be restarted directly.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            txtRgOffUser.Text = getreg(_ProductName, "RegUserName")
            txtRgOffUrl.Text = getreg(_ProductName, "regURL")
            txtRgOffKey.Text = getreg(_ProductName, "regAPIKey")
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "API Setting Load Event" & Environment.NewLine & (ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))))
        End Try
    End Sub

    ''' <summary>
    ''' Empties the fields and overwrites all three saved values with empty strings, so the next
    ''' load shows blank fields.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            txtRgOffUser.Text = ""
            txtRgOffUrl.Text = ""
            txtRgOffKey.Text = ""
            setreg(_ProductName, "RegUserName", txtRgOffUser.Text)
            setreg(_ProductName, "regAPIKey", txtRgOffKey.Text)
            setreg(_ProductName, "regURL", txtRgOffUrl.Text)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "API Setting Clear Event" & Environment.NewLine & (ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c"))))
        End Try
    End Sub
End Class
