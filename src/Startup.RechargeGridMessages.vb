' Signs this form in to a recharge web socket and answers the messages it sends back. The first
' handler sends a LOGIN message carrying the registry user name and key, and replies arrive in the
' second handler. Both handlers share the socket, the Rg_Offline flag and the RgOffline_Log text,
' where the newest entries go at the front. A successful login marks the registry, swaps the start
' and stop buttons and starts the background state loop once.
Imports Workstation.ServiceModel.Ua.Channels
Imports System.Data.OleDb
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Web
Imports System.Net.Sockets
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports System.ServiceModel
Imports System.Security.Cryptography
Imports System.Text.Encoding
Imports DevExpress.XtraEditors
Imports Http_Listener
Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.Win32
Imports DevExpress.Utils.Menu
Imports DevExpress.LookAndFeel
Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub RgOffline_WebSocloggedIn(ByVal sender As Object, ByVal e As EventArgs)
        Try

            Dim command As New ArrayList()
            ' The message is a JSON array holding one object, and the credentials travel in
            ' errormsg as "user,key".
            command.Add(New With {.[to] = "", .from = "", .errormsg = getreg(_ProductName, "RegUserName") & "," & getreg(_ProductName, "regAPIKey"), .status = "", .message = "", .reqid = "", .type = "LOGIN"})
            Rg_Offline_WebSoc.Send(JsonConvert.SerializeObject(command))

        Catch ex As Exception
            RgOffline_Log = RgOffline_Log.Insert(0, Date.Now & "Error IN UserOutWebSocLoggedIn :" & ex.Message & ex.StackTrace.ToString & vbNewLine)
            ' The separator is inserted after the error text, so it appears above that entry in
            ' the newest-first log.
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try

    End Sub

    ''' <summary>
    ''' Same protocol as frmMain's handler: PONG updates the pong time; a LOGIN_RESPONSE is answered with a
    ''' RECHARGE_RESPONSE. The user name and key are already in the registry; a successful sign-in is logged,
    ''' enables Stop and starts the state loop.
    ''' </summary>
    Private Sub RgOffline_MessageReceived(ByVal sender As Object, ByVal msg As WebSocket4Net.MessageReceivedEventArgs)
        ' PONG arrives as plain text, not JSON, so it is handled before parsing, which it would
        ' not survive.
        If msg.Message = "PONG" Then
            PongTime = Date.Now
            RgOffline_Log = RgOffline_Log.Insert(0, " PONG-->" & Date.Now & vbCrLf)
            Exit Sub
        End If
        ' These reads sit outside the Try, so a message that is not JSON or lacks a field throws
        ' out of the handler and gets no reply.
        Dim rowOBJ = JsonConvert.DeserializeObject(msg.Message)
        ' to and from are read swapped so the reply goes back to whoever sent the request.
        Dim SenderID As String = rowOBJ("to").ToString
        Dim ReceiverID As String = rowOBJ("from").ToString
        Dim ReqID As String = rowOBJ("reqid").ToString
        Try
            If rowOBJ("type").ToString = "LOGIN_RESPONSE" Then
                RgOffline_Log = RgOffline_Log.Insert(0, " " & rowOBJ("errormsg").ToString & "-->" & Date.Now & vbCrLf)
                ' The Rg_Offline check stops a repeated LOGIN_SUCCESS from starting a second state
                ' thread.
                If rowOBJ("errormsg").ToString = "LOGIN_SUCCESS" AndAlso Not Rg_Offline Then
                    ' Signed in: remembered for the next start, Stop enabled, and the state loop started.
                    setreg(_ProductName, "RegStart", 1)
                    ' The socket event runs off the UI thread, so the buttons are changed through
                    ' BeginInvoke.
                    BeginInvoke(New MethodInvoker(Sub()
                                                      btnRGStart.Enabled = False
                                                      btnRGStop.Enabled = True
                                                  End Sub))
                    Rg_Offline = True
                    thr_RgOffline = New Threading.Thread(AddressOf RgOffline_CheckState) With {.IsBackground = True}
                    thr_RgOffline.Start()
                End If
                Dim newObj As New ArrayList()
                ' Every LOGIN_RESPONSE is echoed back whole as the message, whether the login
                ' succeeded or not.
                newObj.Add(New With {.[to] = SenderID, .[from] = ReceiverID, .errormsg = "", .status = "", .message = rowOBJ, .reqid = ReqID, .type = "RECHARGE_RESPONSE"})
                Rg_Offline_WebSoc.Send(JsonConvert.SerializeObject(newObj))
            End If
        Catch ex As Exception
            Dim newObj1 As New ArrayList()
            newObj1.Add(New With {.[to] = SenderID, .[from] = ReceiverID, .errormsg = "", .status = "", .message = ex.ToString, .reqid = ReqID, .type = "RECHARGE_RESPONSE"})
            Rg_Offline_WebSoc.Send(JsonConvert.SerializeObject(newObj1))
        End Try
    End Sub

End Class
