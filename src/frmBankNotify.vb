' A form that takes an id, a mode and a memory stream, fills the expense data source for that id,
' and on load creates a rich edit control whose bracketed tags can be replaced. Replace needs Load
' to have run first, because richcontrol stays Nothing until then.
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports DevExpress.XtraReports.UI
Imports SuperSocket.ClientEngine

Public Class frmBankNotify
    Dim richcontrol As Object
    Dim publicmode As NotifyMode
    Dim PublicMEM As IO.MemoryStream = Nothing
    Private globalid As Integer

    Sub Replace(ByVal tag As String, ByVal value As String)
        ' Matches the literal "[tag]" as a whole word, so tag "Name" replaces every "[Name]".
        richcontrol.Document.ReplaceAll("" & "[" & tag & "]" & "" & "", value, DevExpress.XtraRichEdit.API.Native.SearchOptions.WholeWord)
    End Sub
    Sub New(ByVal id As Integer, ByVal mode As NotifyMode, ByVal MEM As IO.MemoryStream)

        ' This call is required by the designer.
        InitializeComponent()
        SQLExpenses.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' The id must be set on the query before Fill so only that record's rows are loaded.
        SQLExpenses.Queries(0).Parameters(0).Value = id
        globalid = id
        SQLExpenses.Fill()
        ' Add any initialization after the InitializeComponent() call.
        publicmode = mode
        PublicMEM = MEM
    End Sub
    Sub FinalMAILSend()


    End Sub
    Private Sub frmExprensesNotify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        richcontrol = New DevExpress.XtraRichEdit.RichEditControl
        CheckForIllegalCrossThreadCalls = False
    End Sub
End Class
