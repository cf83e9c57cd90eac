' Lets the user set a category-specific price for each item of the current company and saves it to
' Multi_PriceMaster. The constructor stores the category id. Load builds the in-memory table
' behind GridView1 with one row per company item, prefilled from the newest saved price for that
' item and category. The grid handlers keep Per and Different in step with Price and Selling Price
' as the user moves around. The save button reads dtDetail: rows with a nonzero ID are updated
' with plain SQL, new rows with a price are inserted through the LINQ data context, and then the
' form closes.
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports System.Drawing.Printing
Imports System.Math
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Public Class FrmMultiPrice_Set
    ''' <summary>
    ''' Category id passed to the constructor; Load filters both the category lookup and the saved
    ''' prices by it.
    ''' </summary>
    Dim G_CID As Integer = 0

    ''' <summary>
    ''' Rows behind GridControl1. An ID of 0 marks an item with no saved price for this category,
    ''' and the save button relies on that to choose between update and insert.
    ''' </summary>
    Dim dtDetail As New DataTable
    ''' <summary>
    ''' Builds the empty schema. Load adds values by position, so the column order here must match
    ''' the object arrays there.
    ''' </summary>
    Function PayDetailTable() As DataTable
        Dim dt As New DataTable
        With dt
            .Columns.Add("ID", GetType(Integer))
            .Columns.Add("Item_ID", GetType(Integer))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Type", GetType(String))
            .Columns.Add("HSN/SAC", GetType(String))
            .Columns.Add("Category_ID", GetType(Integer))
            .Columns.Add("Category_Name", GetType(String))
            .Columns.Add("Price", GetType(Double))
            .Columns.Add("Compny_ID", GetType(Integer))
            .Columns.Add("Selling Price", GetType(Double))
            .Columns.Add("Sell Include Tax", GetType(Boolean))
            .Columns.Add("Different", GetType(Double))
            .Columns.Add("Per", GetType(Double))
        End With
        Return dt
    End Function
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    ''' <summary>
    ''' Connection string used by the save button's update pass.
    ''' </summary>
    Dim con As String = GblConectionString
    Dim conn As New SqlConnection
    Dim comm As New SqlCommand

    Sub New(ByVal C_ID As Integer)

        FormBorderStyle = FormBorderStyle.Sizable
        MaximizeBox = True
        MaximizeBox = True

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        G_CID = C_ID

        ' Fills the typed dataset with the current company's rows before Load runs.
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub
    ''' <summary>
    ''' Recomputes the derived columns of the row being left. With Selling Price 100 and Price 80,
    ''' Per becomes 80, Different 20, and Price is rebuilt from Per as 80*100/100 = 80. With Selling
    ''' Price 0 and Price 50, Different becomes -50, and Per and Price become 0.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(ByVal sender As Object, ByVal e As RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        If GetRowValue(GridView1, Me.colSellingPrice) = 0 Then
            SetRowValue(GridView1, Me.colPer, 0)
            ' Different must be taken before Price is cleared on the next line, or it would come
            ' out 0.
            SetRowValue(GridView1, Me.colDifferent, (0 - GetRowValue(GridView1, Me.colPrice)))
            SetRowValue(GridView1, Me.colPrice, 0)
        Else
            SetRowValue(GridView1, Me.colPer, ((GetRowValue(GridView1, Me.colPrice) / GetRowValue(GridView1, Me.colSellingPrice)) * 100))
            SetRowValue(GridView1, Me.colDifferent, (GetRowValue(GridView1, Me.colSellingPrice) - GetRowValue(GridView1, Me.colPrice)))
            ' Per was written just above, so this reads the new percentage back and yields Price
            ' again, up to floating-point rounding.
            SetRowValue(GridView1, Me.colPrice, ((GetRowValue(GridView1, Me.colPer) * GetRowValue(GridView1, Me.colSellingPrice)) / 100))
        End If
        GridView1.BestFitColumns()
        ' Commits the recalculated values to the bound row in dtDetail, which the save button
        ' reads.
        GridView1.UpdateCurrentRow()
    End Sub
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        ' Same recalculation as on leaving the row, so the derived columns stay current while the
        ' user moves between cells of one row.
        If GetRowValue(GridView1, Me.colSellingPrice) = 0 Then
            SetRowValue(GridView1, Me.colPer, 0)
            SetRowValue(GridView1, Me.colDifferent, (0 - GetRowValue(GridView1, Me.colPrice)))
            SetRowValue(GridView1, Me.colPrice, 0)
        Else
            SetRowValue(GridView1, Me.colPer, ((GetRowValue(GridView1, Me.colPrice) / GetRowValue(GridView1, Me.colSellingPrice)) * 100))
            SetRowValue(GridView1, Me.colDifferent, (GetRowValue(GridView1, Me.colSellingPrice) - GetRowValue(GridView1, Me.colPrice)))
            SetRowValue(GridView1, Me.colPrice, ((GetRowValue(GridView1, Me.colPer) * GetRowValue(GridView1, Me.colSellingPrice)) / 100))
        End If
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub
    Private Sub FrmMultiPrice_Set_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try


            dtDetail = PayDetailTable()
            GridControl1.DataSource = dtDetail
            ' Configures the drop-down item picker: the Item key column is hidden and entries are
            ' grouped by Type with all groups expanded.
            Dim gv As GridView = RepositoryItemSearchLookUpEdit1.View
            gv.Columns.AddField("Item").Visible = False
            gv.Columns.AddField("Item Name").Visible = True
            gv.Columns.AddField("Type").Visible = True
            gv.Columns.AddField("HSN/SAC").Visible = True
            gv.Columns.AddField("SKU/Barcode").Visible = True
            gv.Columns.AddField("ExpireDate").Visible = True
            gv.Columns.AddField("Sell Include Tax").Visible = True
            gv.Columns("Sell Include Tax").Caption = "Include Tax"
            gv.Columns("Type").GroupIndex = 0
            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
            GridView1.SelectAll()

            ' AsEnumerable makes the company filter run in memory over all linqItems rows.
            Dim items = (From i In (New DataClasses1DataContext).linqItems.AsEnumerable Where i.Company_Code = _CompanyCode Select i)
            For Each item In items
                Dim db As DataClasses1DataContext = New DataClasses1DataContext
                ' If no Master_Category has this id, Category is Nothing. Reading Category.id then
                ' throws, and the catch logs and shows it, leaving the grid partly filled.
                Dim Category As Master_Category = (From i In db.Master_Categories Where i.id = Val(G_CID) Order By i.id Descending Select i).FirstOrDefault
                ' Newest saved price for this item, company and category; descending ID means the
                ' latest row wins if duplicates exist.
                Dim categoryPrice As Multi_PriceMaster = (From i In db.Multi_PriceMasters Where i.Item = Val(item.id) And i.Company_Code = _CompanyCode And i.Category_ID = Val(G_CID) Order By i.ID Descending Select i).FirstOrDefault
                If categoryPrice IsNot Nothing Then
                    Dim per As Double = 0
                    ' The Double is converted to Boolean, so the percentage is computed only when
                    ' Selling Price is nonzero, which avoids a division by zero. For Price 45 and
                    ' Selling Price 60, per is 75.
                    If Convert.ToDouble(item.Selling_Price) Then
                        per = ((categoryPrice.Price / item.Selling_Price) * 100)
                    End If
                    ' Existing price: the row keeps its database ID so the save does an UPDATE,
                    ' and Different is stored as Selling Price minus Price.
                    dtDetail.Rows.Add(New Object() {categoryPrice.ID, Convert.ToInt32(item.id), Convert.ToString(item.Description), Convert.ToString(item.Type), Convert.ToString(item.HSN_SAC), Convert.ToInt32(Category.id), Convert.ToString(Category.dli), Convert.ToDouble(categoryPrice.Price), _CompanyCode, Convert.ToDouble(item.Selling_Price), Convert.ToBoolean(item.Sell_Include_Tax), Convert.ToDouble(item.Selling_Price - categoryPrice.Price), Convert.ToDouble(per)})
                Else
                    ' No saved price: ID 0 and Price 0, so Different is the whole selling price.
                    ' Such a row is inserted on save only after the user gives it a nonzero Price.
                    dtDetail.Rows.Add(New Object() {0, Convert.ToInt32(item.id), Convert.ToString(item.Description), Convert.ToString(item.Type), Convert.ToString(item.HSN_SAC), Convert.ToInt32(Category.id), Convert.ToString(Category.dli), Convert.ToDouble(0.00), _CompanyCode, Convert.ToDouble(item.Selling_Price), Convert.ToBoolean(item.Sell_Include_Tax), Convert.ToDouble(item.Selling_Price), Convert.ToDouble(0.00)})
                End If
                GridControl1.DataSource = dtDetail
            Next

        Catch ex As Exception
            ' Disables saving so a partly loaded grid cannot be written back.
            SimpleButton1.Enabled = False
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmMultiPrice_Set Load" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Runs on every row count change and reapplies formats: dates in long form, and every Double
    ''' column (Price, Selling Price, Different, Per) shown with two decimals and summed in the
    ''' footer.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.RowCountChanged
        For Each col As GridColumn In GridView1.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            'Insert Update

            Dim dtUpdate As DataTable = Me.dtDetail.Copy
            ' Keeps only rows already stored in Multi_PriceMaster; DefaultView.ToTable turns the
            ' filter into a new table.
            dtUpdate.DefaultView.RowFilter = "ID <> 0"
            dtUpdate = dtUpdate.DefaultView.ToTable
            Dim db As DataClasses1DataContext = New DataClasses1DataContext
            For Each row As DataRow In dtUpdate.Rows
                Dim value As Integer
                ' The flag is sent as 1 or 0 rather than as a Boolean.
                If CBool(row.Item("Sell Include Tax").ToString) Then
                    value = 1
                Else
                    value = 0
                End If
                ' Each row opens its own connection and runs without a shared transaction, so rows
                ' updated before a failure stay saved.
                Using conn As New SqlConnection(con)
                conn.Open()
                Using query As SqlCommand = New SqlCommand("UPDATE [dbo].[Multi_PriceMaster] SET [Selling Price] = @SellingPrice,[Sell Include Tax] =@SellIncludeTax,[Price] =@Price, [Different] = @Different,[Per] =@Per WHERE [ID] = @ID", conn)
                query.Parameters.AddWithValue("@SellingPrice", row.Item("Selling Price"))
                query.Parameters.AddWithValue("@SellIncludeTax", value)
                query.Parameters.AddWithValue("@Price", row.Item("Price"))
                query.Parameters.AddWithValue("@Different", row.Item("Different"))
                query.Parameters.AddWithValue("@Per", row.Item("Per"))
                query.Parameters.AddWithValue("@ID", Convert.ToInt32(row.Item("ID").ToString))
                query.ExecuteNonQuery()
                conn.Close()
                End Using
                End Using
            Next

            Dim dtInsert As DataTable = Me.dtDetail.Copy
            ' New rows with a zero Price are skipped, so leaving an item at 0 stores nothing. An
            ' existing row set to 0 is updated, not removed.
            dtInsert.DefaultView.RowFilter = "ID = 0 and Price <>0"
            dtInsert = dtInsert.DefaultView.ToTable
            For Each row As DataRow In dtInsert.Rows
                Dim obj As Multi_PriceMaster = New Multi_PriceMaster
                obj.Item = CInt(row.Item("Item_ID").ToString)
                obj.Description = CStr(row.Item("Description").ToString)
                obj.Type = CStr(row.Item("Type").ToString)
                obj.HSN_SAC = CStr(row.Item("HSN/SAC").ToString)
                obj.Category_ID = CInt(row.Item("Category_ID").ToString)
                obj.Category_Name = CStr(row.Item("Category_Name").ToString)
                obj.Company_Code = CInt(row.Item("Compny_ID").ToString)
                obj.SellIncludeTax = CBool(row.Item("Sell Include Tax").ToString)
                obj.SellingPrice = CDbl(row.Item("Selling Price").ToString)
                obj.Price = CDbl(row.Item("Price").ToString)
                obj.Different = CDbl(row.Item("Different").ToString)
                obj.Per = CDbl(row.Item("Per").ToString)
                db.Multi_PriceMasters.InsertOnSubmit(obj)
                ' Submitting per row fills obj.ID with the key the database assigns, which the
                ' next loop needs.
                db.SubmitChanges()
                ' Writes the new key back into dtDetail itself, not the copy. If a later row fails
                ' and the form stays open, saving again updates this row instead of inserting it
                ' twice.
                For Each d As DataRow In Me.dtDetail.Select("ID = 0 AND Item_ID = " & row.Item("Item_ID").ToString)
                    d.Item("ID") = obj.ID
                Next
            Next

            ' Closes only after both passes succeed; on an error the form stays open with its
            ' edits.
            Me.Close()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmMultiPrice_Set SimpleButton1.click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Closes without saving; the edits in dtDetail are discarded.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmMultiPrice_Set SimpleButton2.Click" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
