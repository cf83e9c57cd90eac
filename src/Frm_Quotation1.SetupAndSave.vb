' Creates quotations and saves them with their line items. For a new quotation, the constructor
' loads the company, item and business tables, adds a quotation row and gives it a code made by
' advancing the company's Qt_Last counter. Saving copies the grid's summary totals and the date
' parts onto the quotation row. It then writes the Company row, then the quotation header, and
' then replaces the quotation's line rows through a LINQ to SQL context, keyed by the header's id
' as read back after the header update. The Company and Quotation binding sources are the shared
' state, and the Company row must be loaded before a code is made.
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports System.Text
Partial Public Class Frm_Quotation1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As New StringBuilder
    Dim numbers As New StringBuilder
    Dim zeroPattern As New StringBuilder
    Dim Invoice_ID As Integer = 0
    Dim iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)

    ''' <summary>
    ''' Reads Qt_Last from the current Company row, writes Qt_Last + 1 back into that row in memory,
    ''' and formats the new value zero-padded to _InvoiceLength digits after _QTPrefix. For example,
    ''' with length 4 and Qt_Last 41 the result is the prefix followed by "0042". A value wider than
    ''' the pattern keeps all its digits, so 12345 stays "12345". Each call advances the counter, so
    ''' calling it twice skips a number.
    ''' </summary>
    Function GETCODE()
        Dim str As String, code As Integer
        ' Builds a fresh pattern on each call, so the field of the same name is left unchanged.
        Dim zeroPattern As StringBuilder = New StringBuilder
        For i As Integer = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next

        code = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last", code + 1)
        str = _QTPrefix & String.Format("{0:" & zeroPattern.ToString & "}", code + 1)

        Return str


    End Function

    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' The value "TSC" shows both layout items, and any other value hides them.
        If AdvanceTextEdit.EditValue = "TSC" Then
            Me.LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Me.LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

        Else
            Me.LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        End If

    End Sub

    Public Sub New(ByVal Mode As Mode)

        FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        MaximizeBox = True
        MaximizeBox = True
        globamode = Mode

        ' This call is required by the designer.
        InitializeComponent()
        ' Only this mode prepares a new quotation; other modes just build the form. Company must
        ' be filled before GETCODE runs, because the code is read from its current row.
        If Mode = Mode.ChangeAttenstion Then
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            ' AddNew comes first, so the three values below land in the new row.
            Me.QuotationBindingSource.AddNew()
            ' Qt_Last is advanced here only in memory; it reaches the database when save updates
            ' the Company table.
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation ID]", GETCODE)
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation Date]", Now)
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Due Date]", Now)
        End If

    End Sub
    ''' <summary>
    ''' Returns the value of the column's first summary item, untyped. Callers such as the Total Tax
    ''' line add these values at run time, so IGST 0, SGST 9, CGST 9 and CESS 0 give 18.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function


    ''' <summary>
    ''' Any argument other than "noclose" closes the form after a successful save.
    ''' </summary>
    Sub save(ByVal noclose As String)
        ' Copies each row's Quantity into LastQuantity, so the Last_Quantity stored below matches
        ' the quantity being saved.
        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))

        Next

        GridView1.EndUpdate()

        SetCurrentRowValueViaBinding(QuotationBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        ' Grand Total and Total Invoice both come from the same column summary.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(QuotationBindingSource, "User_ID", _UserName)
        Dim arr() As String = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}

        ' The month is used as an index into the array, so month 3 gives arr(2), which is "March".
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Month", arr(Me.DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Year", Me.DateEdit1.DateTime.Year)

        ' The Company row is saved first, so the advanced Qt_Last is written before the quotation.
        ' Errors here are shown and stop the save before the quotation is written.
        Try
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            ' Reloads the company row after AcceptChanges, so the binding shows the stored
            ' counter.
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
            Return
        End Try
        Try
            Me.Validate()
            Me.QuotationBindingSource.EndEdit()
            Me.QuotationTableAdapter.Update(Me.DrateNex_OfficeDataSet.Quotation)
        Catch ex As Exception
            ErrorMessage(ex)
            Return
        End Try
        ' The id is read after the header update and becomes the key for every line row.
        Dim id As Object = GetCurrentRowValueViaBinding(Me.QuotationBindingSource, "id")
        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, id)


        Next


        Try
            Me.Validate()
            Dim db As New DataClasses1DataContext
            Dim qid As Integer = Convert.ToInt32(id)
            ' Deletes the quotation's existing lines first, so saving the same quotation again
            ' replaces its lines instead of adding to them.
            db.Quotation_Lists.DeleteAllOnSubmit(From q In db.Quotation_Lists Where q.Quotation_ID = qid)
            db.SubmitChanges()
            ' Each row is submitted on its own. If one insert fails, the rows before it stay
            ' saved, the old lines are already gone, the error is shown and the form stays open.
            For i As Integer = 0 To GridView1.DataRowCount - 1


                Dim Qt As New Quotation_List

                Qt.Item = Convert.ToString(GridView1.GetRowCellValue(i, colItem))
                Qt.Description = Convert.ToString(GridView1.GetRowCellValue(i, colDescription))
                Qt.Type = Convert.ToString(GridView1.GetRowCellValue(i, colType))
                Qt.HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(i, colhsn_sac))
                Qt.Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity))
                Qt._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(i, col1rate))
                Qt._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, col1discount))
                Qt.Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalDiscount))
                Qt.Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(i, colTaxableValues))
                Qt.CGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGST))
                Qt.CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGSTAmt_))
                Qt.SGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGST))
                Qt.SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGSTAmt_))
                Qt.IGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGST))
                Qt.IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGSTAmt_))
                Qt.CESS = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESS))
                Qt.CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESSAmt_))
                Qt.Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalAmt_))
                Qt.Quotation_ID = Convert.ToInt32(id)
                Qt.Company_Code = _CompanyCode
                Qt.Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity))


                db.Quotation_Lists.InsertOnSubmit(Qt)

                db.SubmitChanges()

            Next

            ' Reached only when every line insert has succeeded.
            If noclose <> "noclose" Then
                Me.Close()
            End If


        Catch ex As Exception
            ErrorMessage(ex)
        End Try

    End Sub

End Class
