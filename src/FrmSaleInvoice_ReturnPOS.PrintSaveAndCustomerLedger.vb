' Saves a point-of-sale sale return, opens its report, and posts the return to the customer's
' balance ledger. save writes the header totals into the current Sale_Invoice_Return row through
' its binding source. It saves the Company table and that header, then stamps the header id onto
' every grid row and inserts each row as a Sale_Invoice_ReturnList. Unless asked not to, it then
' previews the report and closes the form. Linq_Management_ForNew compares the grid total with
' OldValue and, when they differ, adds one Business_Balance_Ledger row for the business held in
' TextEdit2, using globamode to decide between a full credit and a difference. The header update
' must run before the detail inserts, because the detail Invoice_Code is read from the header row
' after that update.
Imports System
Imports System.Linq
Imports System.Data.Linq.SqlClient

Partial Public Class FrmSaleInvoice_ReturnPOS
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Opens a preview of the return report for the given header id. An id of zero or less only
    ''' shows a message. Any exception is appended to the log file under the startup folder instead
    ''' of being raised.
    ''' </summary>
    Function Reporting(ByVal id As Integer)
        Try
            If id > 0 = True Then
                WaitStart()
                Dim PrintTool1 As DevExpress.XtraReports.UI.ReportPrintTool = Nothing
                ' The Finally makes WaitStop run even when building the report or the print tool
                ' throws.
                Try
                    Dim Report As DevExpress.XtraReports.UI.XtraReport = New Sale_Retrun_ReportNew(id)

                    PrintTool1 = New DevExpress.XtraReports.UI.ReportPrintTool(Report)
                Finally
                    WaitStop()
                End Try
                PrintTool1.ShowPreviewDialog()
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Sale Invoice" + Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function

    ''' <summary>
    ''' Any value other than the exact string "noclose" makes the method preview the report and
    ''' close the form after a successful save.
    ''' </summary>
    Public Sub save(ByVal noclose As String)
        For i As Integer = 0 To GridView1.DataRowCount - 1 Step 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "[Invoice ID]", TextEdit1.Text)
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "[Business Name]", TextEdit2.EditValue)
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Company Code", _CompanyCode)

        ' Total Invoice and Grand Total both take the sum of the row total column, so they are
        ' always equal here.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Taxable", GetTotal(colTaxableValues))

        ' Total Tax is the sum of the four tax columns. For example, SGST 9, CGST 9, IGST 0 and
        ' CESS 0 give 18.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Grand Total", GetTotal(colTotalAmt_))

        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "User_ID", _UserName)
        Dim MyMonths_ As String() = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' The month index is Month - 1. For example, a date in March gives 3, and index 2 holds
        ' "March".
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Month", MyMonths_(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Year", DateEdit1.DateTime.Year)

        ' Errors while saving the Company table are reported, and the return is then not saved.
        Try
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()

            ' After a successful update the Company table is marked unchanged and then refilled
            ' with only the current company's rows.
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
            Return
        End Try
        Try
            Me.Validate()
            Me.Sale_Invoice_ReturnBindingSource.EndEdit()

            ' A failure here returns before any detail row is written, so no ListItems exist
            ' without a saved header.
            Me.Sale_Invoice_ReturnTableAdapter1.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Return)


        Catch ex As Exception

            ErrorMessage(ex)
            Return

        End Try

        ' The header id is read after the update and written into every grid row's invoice code
        ' cell, and each detail row then takes the same id.
        Dim id As Object = GetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "id")
        For i As Integer = 0 To GridView1.DataRowCount - 1 Step 1
            GridView1.SetRowCellValue(i, colInvoiceCode, id)
        Next
        Try
            Me.Validate()

            ' One data context serves all rows. Each row is submitted on its own, so if a later
            ' row fails, the rows before it stay stored and the catch logs the error.
            Dim db As New DataClasses1DataContext

            For i As Integer = 0 To GridView1.DataRowCount - 1 Step 1

                Dim newdetail As New Sale_Invoice_ReturnList
                newdetail.Item = CType(GridView1.GetRowCellValue(i, colItem), String)
                ' Convert.ToString turns a cell holding Nothing into an empty string. Item uses
                ' CType and keeps Nothing as Nothing.
                newdetail.Description = Convert.ToString(GridView1.GetRowCellValue(i, colDescription))
                newdetail.Type = Convert.ToString(GridView1.GetRowCellValue(i, colType))
                newdetail.HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(i, colhsn_sac))

                newdetail.Quantity = Convert.ToDouble((GridView1.GetRowCellValue(i, colQuantity)))
                newdetail._1_Rate = Convert.ToDouble((GridView1.GetRowCellValue(i, col1rate)))
                newdetail._1_Discount = Convert.ToDouble((GridView1.GetRowCellValue(i, col1discount)))
                newdetail.Total_Discount = Convert.ToDouble((GridView1.GetRowCellValue(i, colTotalDiscount)))
                newdetail.Taxable_Values = Convert.ToDouble((GridView1.GetRowCellValue(i, colTaxableValues)))

                newdetail.CGST = Convert.ToDouble((GridView1.GetRowCellValue(i, colCGST)))
                newdetail.CGST_Amt_ = Convert.ToDouble((GridView1.GetRowCellValue(i, colCGSTAmt_)))
                newdetail.SGST = Convert.ToDouble((GridView1.GetRowCellValue(i, colSGST)))
                newdetail.SGST_Amt_ = Convert.ToDouble((GridView1.GetRowCellValue(i, colSGSTAmt_)))
                newdetail.IGST = Convert.ToDouble((GridView1.GetRowCellValue(i, colIGST)))
                newdetail.IGST_Amt_ = Convert.ToDouble((GridView1.GetRowCellValue(i, colIGSTAmt_)))
                newdetail.CESS = Convert.ToDouble((GridView1.GetRowCellValue(i, colCESS)))
                newdetail.CESS_Amt_ = Convert.ToDouble((GridView1.GetRowCellValue(i, colCESSAmt_)))

                newdetail.Total_Amt_ = Convert.ToDouble((GridView1.GetRowCellValue(i, colTotalAmt_)))

                newdetail.Invoice_Code = Convert.ToInt32(id)
                newdetail.Company_Code = _CompanyCode
                newdetail.Last_Quantity = Convert.ToDouble((GridView1.GetRowCellValue(i, colLastQuantity)))

                db.Sale_Invoice_ReturnLists.InsertOnSubmit(newdetail)
                db.SubmitChanges()

            Next
            ' The report is shown with the header id before the form closes, so the preview is
            ' modal over the still-open form.
            If noclose <> "noclose" Then
                Reporting(id)
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex)
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "SaleInvoice Return Save Event " + Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Returns the named field from the lookup's data source row that matches its current
    ''' EditValue. A sender that is not a LookUpEdit, a value with no matching row, or an unknown
    ''' field all give an empty string.
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim lk As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
            Dim drv As DataRowView = CType(lk.Properties.GetDataSourceRowByKeyValue(lk.EditValue), DataRowView)
            Return drv(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Does nothing when the grid total equals OldValue, so an edit that keeps the total unchanged
    ''' posts no ledger row.
    ''' </summary>
    Public Sub Linq_Management_ForNew()
        Dim dbLinq As New DataClasses1DataContext
        If GetTotal(colTotalAmt_) <> OldValue Then
            ' Takes the newest ledger row (highest id) for this business and company. A
            ' non-numeric business value becomes 0 through Val.
            Dim lastEntry = (From i In dbLinq.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault

            ' On the business's first ledger activity, a Business_Balance row with CreditDebit 0
            ' is saved first. If that save fails, the error is logged and nothing is posted.
            If lastEntry Is Nothing Then
                Dim dbLinq_ As New DataClasses1DataContext
                BusinessBalanceBindingSource.AddNew()
                SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Company Code", _CompanyCode)
                SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Business", Val(TextEdit2.EditValue))
                SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "CreditDebit", 0)


                Try
                    Me.Validate()
                    Me.BusinessBalanceBindingSource.EndEdit()

                    Me.Business_BalanceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business_Balance)


                Catch ex As Exception
                    ErrorMessage(ex)
                    IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "New Business Save New" + Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                    Return
                End Try

                ' The Opening entry is dated now with zero credit and a zero closing balance. It
                ' is submitted through a separate context before the return entry.
                Dim openingEntry As New Business_Balance_Ledger
                With openingEntry
                    .Date = Now
                    .Type = "Opening"
                    .Note = "Opening with 0 Credit "
                    .Doc_No = "Not Available"
                    .Company_Code = _CompanyCode
                    .Identy = CInt(Val(TextEdit2.EditValue))
                    .Credit = 0
                    .Closing_Balance = 0
                End With
                dbLinq_.Business_Balance_Ledgers.InsertOnSubmit(openingEntry)
                dbLinq_.SubmitChanges()
            End If
            ' Type and Note default to the return wording and are replaced only in edit mode.
            Dim ledgerEntry As New Business_Balance_Ledger
            With ledgerEntry

                .Date = DateEdit1.DateTime
                .Type = "Sale Item Return"
                .Note = (GetTotal(colTotalAmt_).ToString) & " Ruppes Credit added"
                ' In edit mode only the change is posted. For example, OldValue 500 and a new
                ' total of 350 post a Debit of 150; a new total of 650 posts a Credit of 150.
                ' Equal values never reach this point.
                If globamode = Mode.EditRow Then
                    .Type = "Sale Item Adjust"
                    If OldValue > GetTotal(colTotalAmt_) Then
                        Dim Difference = OldValue - GetTotal(colTotalAmt_)
                        .Note = (Difference.ToString) & " Ruppes cleared from sale"
                        .Debit = Difference
                    ElseIf OldValue < GetTotal(colTotalAmt_) Then
                        Dim Difference = GetTotal(colTotalAmt_) - OldValue
                        .Note = (Difference.ToString) & " Ruppes added from sale"
                        .Credit = Difference
                    End If
                End If
                .Doc_No = TextEdit5.Text
                .Company_Code = _CompanyCode
                .Identy = CInt(Val(TextEdit2.EditValue))
                ' In new mode the whole grid total is credited. In edit mode Credit or Debit comes
                ' only from the difference set above.
                If globamode = Mode.NewRow Then .Credit = Convert.ToDouble(GetTotal(colTotalAmt_))
                ' In new mode the closing balance is the previous closing plus the full grid total.
                ' For example, a previous closing of 1000 and a total of 350 give 1350. In edit
                ' mode only the posted difference is applied, to 0 (the Opening entry's) when there
                ' was no earlier row. A new return with no earlier row closes at the total.
                If lastEntry Is Nothing And globamode <> Mode.EditRow Then
                    .Closing_Balance = Convert.ToDouble(GetTotal(colTotalAmt_))
                ElseIf globamode = Mode.EditRow Then
                    ' For example, a previous closing of 1350, an OldValue of 350 and a new total
                    ' of 500 give 1350 - 350 + 500 = 1500.
                    .Closing_Balance = Convert.ToDouble(If(lastEntry Is Nothing, 0, lastEntry.Closing_Balance)) - Convert.ToDouble(OldValue) + Convert.ToDouble(GetTotal(colTotalAmt_))
                Else
                    .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + Convert.ToDouble(GetTotal(colTotalAmt_))
                End If
            End With
            ' The entry goes through the context that ran the lookup and is stored as soon as
            ' SubmitChanges runs.
            dbLinq.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
            dbLinq.SubmitChanges()
        End If
    End Sub

End Class
