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

            ' The login is serialized as a JSON array holding one object, not as a bare object.
            Dim command As New ArrayList()
            ' The errormsg field carries the registered user name and API key joined by a comma;
            ' the other fields go out empty.
            command.Add(New With {.[to] = "", .from = "", .errormsg = getreg(_ProductName, "RegUserName") & "," & getreg(_ProductName, "regAPIKey"), .status = "", .message = "", .reqid = "", .type = "LOGIN"})
            Rg_Offline_WebSoc.Send(JsonConvert.SerializeObject(command))

        Catch ex As Exception
            RgOffline_Log = RgOffline_Log.Insert(0, Date.Now & "Error IN UserOutWebSocLoggedIn :" & ex.Message & ex.StackTrace.ToString & vbNewLine)
            ' Inserted after the error so that, at the top of the newest-first log, the separator
            ' sits above it.
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try

    End Sub

End Class
