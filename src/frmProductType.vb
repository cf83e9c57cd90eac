' Maintains the company's product types in an editable grid. On load the dataset table is filled
' for _CompanyCode, and buttons or Ctrl shortcuts add, edit or delete grid rows. The grid's
' row-updated and row-deleted events write the table back through the table adapter, and each
' successful write closes the form. Ctrl+B opens frmAddBrands for the selected row's colid value.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils

Public Class frmProductType
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        GridView1.DeleteSelectedRows()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        EditRow(GridView1, 300)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        AddNewRow(GridView1, 300)
    End Sub

    Private Sub frmProductType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, True, GridDesign.Simple, False)
        Product_TypeTableAdapter.Fill(DrateNex_OfficeDataSet.Product_Type, _CompanyCode)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The brands form opens only when CheckRow passes, and it receives colid converted to
        ' Integer.
        If CheckRow(GridView1) Then
            Child(New frmAddBrands(CInt(GetRowValue(GridView1, colid))), False)
        End If

    End Sub

    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            ' Validate and EndEdit commit pending edits to the table before Update sends them to
            ' the database. On failure the message is shown and the form stays open.
            Me.Validate()
            Me.ProductTypeBindingSource.EndEdit()
            Me.Product_TypeTableAdapter.Update(Me.DrateNex_OfficeDataSet.Product_Type)
            Me.Close()
        Catch ex As Exception
            Msg(ex.Message)
        End Try

    End Sub

    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        Try
            ' This is the same save as after a delete, so one committed row edit saves and closes
            ' the form.
            Me.Validate()
            Me.ProductTypeBindingSource.EndEdit()
            Me.Product_TypeTableAdapter.Update(Me.DrateNex_OfficeDataSet.Product_Type)
            Me.Close()
        Catch ex As Exception
            Msg(ex.Message)
        End Try
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Me.Close()
    End Sub

    Private Sub frmProductType_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.B Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X AndAlso Not GridView1.IsEditing Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.E Then
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton4_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Add Production type MyBase.KeyDown" + " " + Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
