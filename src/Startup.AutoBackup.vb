' Zips the application's DATA folder into a dated archive under the temp folder, after optionally
' showing a bar button based on a stored setting. Success or failure is reported through alert and
' hideprogress, both run on the form's thread with Invoke.
Imports DevExpress.Charts.Utils.Geometry
Imports System.Data.SqlClient
Imports System.IO
Imports Bunifu
Imports Bunifu.Framework.Lib

Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGauges.Core.Model
Imports Newtonsoft
Imports Newtonsoft.Json.Linq
Imports Shiva_ArchiveExpress
Imports RestSharp
Imports DevExpress.XtraSpellChecker
Imports System.Web
Imports Http_Listener.HTTP_Listener
Imports Newtonsoft.Json
Imports SuperSocket.ClientEngine
Imports WebSocket4Net
Imports System.Web.HttpUtility

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub LoadSettingsFinished2()
        ' The stored value must be exactly the string True; any other value, including a missing
        ' one, leaves the button's visibility unchanged.
        If getreg(_ProductName, "posatmenuright") = "True" Then
            BarButtonItem177.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If
        Dim zipmanager = New Shiva_ArchiveExpress.Zip()

        Try
            Directory.CreateDirectory(Path.GetTempPath + "\Brasatix Pos And Acounting Software Auto Backup")
            ' The file name holds only the date, so a second run on the same day finds the zip
            ' already there, CreateFromDirectory throws, and the failure alert is shown.
            IO.Compression.ZipFile.CreateFromDirectory(Application.StartupPath + "\DATA\", Path.GetTempPath + "\Brasatix Pos And Acounting Software Auto Backup\" +
                Date.Now.ToString("dd_MM_yyyy") + ".Zip")
            Invoke(Sub()
                       alert(Me.FindForm, "Backup finished!", "Successfully auto backup has been created on document drive")
                       hideprogress()
                   End Sub)
        Catch ex As Exception
            Invoke(Sub()
                       alert(Me.FindForm, "Backup Failed!", "Auto backup failed!")
                       hideprogress()
                   End Sub)
        End Try

    End Sub
End Class
