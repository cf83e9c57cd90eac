' Closes this form when Ctrl+X is pressed, and writes any exception raised while closing to a text
' log instead of showing it.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports JalteNix.DrateNex_OfficeDataSet
Imports DevExpress.Utils.Animation
Imports DevExpress.XtraBars.Docking2010.Views

Public Class frmAdd_Expanses

    Private Sub frmAdd_Expanses_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Each log entry starts on a new line with a tag naming the form and handler, then the
            ' exception text, so entries can be traced to their source.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "AddExpanses MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
