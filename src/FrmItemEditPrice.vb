' Loads the current company's items into an editable grid and writes edited selling prices back to
' the database. On load it builds an in-memory table, binds it to the grid and, in "NewRow" mode,
' fills it from the LINQ items table filtered by _CompanyCode. The save button, also only in
' "NewRow" mode, copies that table, keeps rows with a nonzero id and updates each matching item's
' price before closing the form. Load and save errors are appended to log.txt under the
' application's startup path.
Imports System.IO

Public Class FrmItemEditPrice
    Dim G_PID As Integer = 0
    ''' <summary>
    ''' Set once by the constructor; only the value "NewRow" enables loading and saving.
    ''' </summary>
    Dim G_Mode As String = ""
    ''' <summary>
    ''' Grid edits land in this table, and Insertdata reads prices from it.
    ''' </summary>
    Dim dtDetail As New DataTable
    Public Function PayDetailTable() As DataTable
        Dim dtDetails As New DataTable

        dtDetails.Columns.Add("id", GetType(Integer))
        dtDetails.Columns.Add("Item_Name", GetType(String))
        dtDetails.Columns.Add("Selling_Price", GetType(String))
        dtDetails.Columns.Add("Company_Code", GetType(Integer))

        Return dtDetails
    End Function
    Sub New(ByVal Mode As String)
        Me.FormBorderStyle = FormBorderStyle.Sizable

        Me.MaximizeBox = True

        Me.MaximizeBox = True
        InitializeComponent()
        G_Mode = Mode.ToString
        ' Fills the Company table with only the rows for _CompanyCode.
        CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
    End Sub
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        GridView1.BestFitColumns()
        ' Commits the pending cell edit into dtDetail when the user moves to another column.
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub FrmMultiPrice_Set_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            dtDetail = PayDetailTable()
            GridControl1.DataSource = dtDetail


            If G_Mode.ToString = "NewRow" Then
                Dim db As New DataClasses1DataContext
                ' AsEnumerable loads every item and filters by company in memory.
                Dim result = From i In db.linqItems.AsEnumerable() Where i.Company_Code = _CompanyCode Select i
                For Each u In result
                    db = New DataClasses1DataContext

                    dtDetail.Rows.Add(Convert.ToInt32(u.id), Convert.ToString(u.Item_Name), Convert.ToString(u.Selling_Price), _CompanyCode)
                Next

                GridControl1.DataSource = dtDetail

            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmPurchaseOrderFruitApi Load" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns

            If column.ColumnType.ToString = "System.DateTime" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If column.ColumnType.ToString = "System.Double" Then
                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                column.DisplayFormat.FormatString = " {0:n2}"
                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = " {0:n2}"

            End If
        Next


    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If G_Mode.ToString = "NewRow" Then
            Insertdata()
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try

            Me.Close()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmPurchaseOrderFruitApi SimpleButton2.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Public Sub Insertdata()

        Try
            Dim tblDetailss As DataTable = dtDetail.Copy
            ' The copy keeps dtDetail unchanged, and ToTable turns the filtered view into a new
            ' table holding only rows whose id is not 0.
            tblDetailss.DefaultView.RowFilter = "id <> 0"
            tblDetailss = tblDetailss.DefaultView.ToTable
            If tblDetailss.Rows.Count > 0 Then
                For Each row As DataRow In tblDetailss.Rows
                    Dim db As New DataClasses1DataContext
                    ' A new context per row means each SubmitChanges sends one item's change; if
                    ' no item matches, result(0) throws and the outer handler runs, with earlier
                    ' rows already saved.
                    Dim result = (From i In db.linqItems Where i.Company_Code = _CompanyCode And i.id = Convert.ToInt32(row("id").ToString())).ToList()
                    result(0).Selling_Price = Convert.ToDouble(row("Selling_Price").ToString())
                    ' A failed submit is ignored and the loop continues with the next row.
                    Try

                        db.SubmitChanges()
                    Catch
                    End Try


                Next
            End If

            ' Reached only when every row has been processed without an uncaught exception.
            Me.Close()


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmPurchaseOrderFruitApi SimpleButton1.click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub RepositoryItemButtonEdit3_DoubleClick(sender As Object, e As EventArgs) Handles RepositoryItemButtonEdit3.DoubleClick

    End Sub
End Class
