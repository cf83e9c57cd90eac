' Maps Ctrl key combinations on the sale invoice form to toolbar button handlers or to closing the
' form, and logs any failure to a text file. It also declares a small record type for deleted
' invoice lines.
Imports System.Data.SqlClient
Imports Bunifu
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.ServiceModel
Imports System.Security.Permissions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ViewInfo
Imports WebSocket4Net
Imports System.Configuration
Imports Newtonsoft.Json

Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub New_Sale_Invoice1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' The handlers get Nothing for both sender and event args, so they must not read
                ' either.
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.B Then

                BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.I Then

                BarButtonItem6_ItemClick(Nothing, Nothing)

            End If
        Catch ex As Exception
            ' Appends the exception text and the stack trace from its last "c" onward to the
            ' Setting log under the startup folder.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice1 MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    ''' <summary>
    ''' Plain holder that pairs an item ID and quantity with an invoice ID, with no behavior of its
    ''' own.
    ''' </summary>
    Public Class DeletedList
        Public Property ItemID As Integer
        Public Property ItemQuantity As Double
        Public Property InvoicrID As Integer
    End Class
End Class
