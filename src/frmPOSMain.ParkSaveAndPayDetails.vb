' Saves a parked bill, builds the payment detail table, clears the payment entry controls, issues
' the next receipt number, and writes cash payments into the staff ledger. save_Park commits
' pending company edits and takes a park number from GETCODE_Park. It then builds one Park header
' from grid column totals and one Park_List1 row per grid row. Save_StaffMaster1 walks dtDetail,
' whose PayType and Amount columns match those PayDetailTable defines. Errors are appended to
' Setting\log.txt under the startup folder; save_Park rethrows them, while the other methods only
' log them.
Imports System.IO
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports System.Data.SqlClient
Imports System.Text
Imports DevExpress.XtraPrinting
Imports JalteNix.GlobalModule
Imports DevExpress.Skins
Imports Bunifu
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Printing
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub save_Park()
        Try
            Try
                Dim I_Db As New DataClasses1DataContext
                Dim M_Code As Integer = GETCODE_Park()
                Try
                    ' Validate, EndEdit and Update push pending edits in the company binding to
                    ' the database. A failure here is logged and shown, but the park is still
                    ' built and saved.
                    Validate()
                    CompanyBindingSource.EndEdit()
                    CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                Catch ex As Exception
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "Pos Save1" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                    ErrorMessage(ex)
                End Try

                Dim TBill = New Park
                With TBill
                    .Company_Code = _CompanyCode
                    ' Invoice total and grand total both subtract the numeric value of
                    ' LabelControl12's text from the summed row totals. Row totals of 1000 and a
                    ' label of "50" give 950. Val yields 0 for empty or non-numeric text, so
                    ' nothing is subtracted then.
                    .Total_Invoice = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                    .Total_Discount = GetTotal(colTotalDiscount)
                    .Total_Taxable = GetTotal(colTaxableValues)
                    ' Total tax is the sum of the four tax column totals, each of which is also
                    ' stored on its own below.
                    .Total_Tax = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)
                    .Total_IGST = GetTotal(colIGSTAmt_)
                    .Total_CGST = GetTotal(colCGSTAmt_)
                    .Total_CESS = GetTotal(colCESSAmt_)
                    .Total_SGST = GetTotal(colSGSTAmt_)
                    .Grand_Total = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
                    .Invoice_ID = M_Code
                    .Business_Name = CustomerNm
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                    ' Convert.ToInt32 turns a Nothing EditValue into 0.
                    .Salesman_ID = Convert.ToInt32(cmbSales.EditValue)
                End With
                I_Db.Parks.InsertOnSubmit(TBill)
                ' The header and all item rows are submitted together after the loop. If one row
                ' fails, none of them are saved.
                For j As Integer = 0 To GridView5.DataRowCount - 1
                    Dim _Item As Integer = GridView5.GetRowCellValue(j, colItem)
                    Dim _Quantity As Double = GridView5.GetRowCellValue(j, colQuantity)
                    Dim BillChild = New Park_List1
                    With BillChild
                        .Item = Convert.ToString(GridView5.GetRowCellValue(j, colItem))
                        .Type = Convert.ToString(GridView5.GetRowCellValue(j, colType))
                        .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(j, GridColumn1))
                        .Saving = Convert.ToDouble(GridView5.GetRowCellValue(j, colWithoutGSTRate_New))
                        .Quantity = _Quantity
                        ._1_Rate = Convert.ToDouble(GridView5.GetRowCellValue(j, GridColumn2))
                        ._1_Discount = Convert.ToDouble(GridView5.GetRowCellValue(j, GridColumn3))
                        .Total_Discount = Convert.ToDouble(GridView5.GetRowCellValue(j, colTotalDiscount))
                        .Taxable_Values = Convert.ToDouble(GridView5.GetRowCellValue(j, colTaxableValues))
                        .CGST = Convert.ToDouble(GridView5.GetRowCellValue(j, colCGST))
                        .CGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(j, colCGSTAmt_))
                        .SGST = Convert.ToDouble(GridView5.GetRowCellValue(j, colSGST))
                        .SGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(j, colSGSTAmt_))
                        .IGST = Convert.ToDouble(GridView5.GetRowCellValue(j, colIGST))
                        .IGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(j, colIGSTAmt_))
                        .CESS = Convert.ToDouble(GridView5.GetRowCellValue(j, colCESS))
                        .CESS_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(j, colCESSAmt_))
                        .Total_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(j, colTotalAmt_))
                        .Company_Code = _CompanyCode
                        ' Invoice_Code ties each item row to the header through the same M_Code
                        ' used as the header's Invoice_ID.
                        .Invoice_Code = M_Code
                        .mesure = Convert.ToString(GridView5.GetRowCellValue(j, colmesure))
                        ' A blank salesman cell is stored as 0 instead of being converted.
                        If GridView5.GetRowCellValue(j, ColSalesman_ID).ToString = "" Then
                            .Salesman_ID = 0
                        Else
                            .Salesman_ID = Convert.ToInt32(GridView5.GetRowCellValue(j, ColSalesman_ID))
                        End If
                    End With
                    I_Db.Park_List1s.InsertOnSubmit(BillChild)
                Next
                ' This single SubmitChanges sends the header and every item row queued above.
                I_Db.SubmitChanges()
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "Pos Save Park 2" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
                ' The error is logged with its message, shown to the user, then rethrown so the
                ' outer handler logs it again with the full exception text.
                Throw
            End Try
        Catch ex As Exception
            ' The outer handler logs and passes the error on, so the caller keeps the bill when
            ' the park was not stored.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "Pos Save Park " & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Returns an empty table with the six payment columns: amount, pay type, detail, transaction
    ''' id, user and company.
    ''' </summary>
    Public Function PayDetailTable() As DataTable
        Dim dt As DataTable = Nothing
        Try
            dt = New DataTable
            With dt.Columns
                .Add("Amount", GetType(Double))
                .Add("PayType", GetType(String))
                .Add("Detail", GetType(String))
                .Add("Tra_ID", GetType(String))
                .Add("User_ID", GetType(Integer))
                .Add("Company_Code", GetType(Integer))
            End With
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "POS PAYDETAILTABLE" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
        ' If building the table fails, the error is only logged. The result is then either a
        ' partly built table or Nothing if the constructor itself failed.
        Return dt
    End Function

    ''' <summary>
    ''' Resets the payment entry fields, sets the gift point label to 0 and hides the detail panel.
    ''' </summary>
    Public Sub Clear()
        Try
            txtAmount.Text = ""
            txtDetail.Text = ""
            txtTraID.Text = ""
            cmbBank.Text = ""
            CmbWallet.Text = ""
            lblGiftPoint.Text = 0
            PnlDetail.Visible = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "POS Clear Function" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Reads the "New Receipt Last" counter from the company binding's current row and increments
    ''' it. It returns the prefix plus the new value padded to _InvoiceLength digits. With a length
    ''' of 4 and a stored 41, the row gets 42 and the result is the prefix followed by "0042". Only
    ''' the bound row changes here; nothing is saved to the database.
    ''' </summary>
    Public Function GETCODE_Receipt()
        Try
            Dim s As New StringBuilder
            For i = 1 To _InvoiceLength
                s.Append("0")
            Next
            Dim x As Integer = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last"))
            SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", x + 1)
            Return _NewReceiptPrefix & String.Format("{0:" + s.ToString + "}", x + 1)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "POS GETCODE_RECEIPT" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
        ' Reached only after an exception. The function declares no return type, so callers
        ' receive an Object that is Nothing.
        Return Nothing
    End Function


    ''' <summary>
    ''' Adds one credit "BUY" row to Tbl_StaffMasters for each CASH payment in dtDetail. Each row
    ''' carries a running serial number and a running balance.
    ''' </summary>
    Sub Save_StaffMaster1()
        Try
            Dim DB As New DataClasses1DataContext
            ' Takes the newest ledger row, by highest ID, for this user, company and counter. It
            ' supplies the opening balance and the shift number.
            Dim objstaff As Tbl_StaffMaster = (From i In DB.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode And (i.Billing_Counter = GblCounterName) Order By i.ID Descending Select i).FirstOrDefault
            ' The counter name written to new rows comes from the first line of
            ' BillingCounter.txt, found after "\bin\x86\Release" is stripped from the startup
            ' path. If the file is missing, the name stays empty. Both lookups still filter by
            ' GblCounterName.
            Dim counter_path As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"
            Dim counterName As String = ""
            If File.Exists(counter_path) Then
                Using tr As TextReader = New StreamReader(counter_path)
                    counterName = tr.ReadLine()
                End Using
            End If
            ' Takes the newest row for this company and counter from any user. Its Sr_No plus one
            ' numbers the new entry: a last Sr_No of 17 gives 18, and no prior row gives 1.
            Dim lastCounterEntry As Tbl_StaffMaster = (From i In DB.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And (i.Billing_Counter = GblCounterName) Order By i.ID Descending Select i).FirstOrDefault
            For Each row As DataRow In dtDetail.Rows
                If row("PayType") = "CASH" Then
                    Dim staffEntry = New Tbl_StaffMaster
                    With staffEntry
                        If lastCounterEntry IsNot Nothing Then
                            .Sr_No = lastCounterEntry.Sr_No + 1
                        Else
                            .Sr_No = 1
                        End If
                        .P_Date = Date.Now
                        .Billing_Counter = counterName
                        .UserName = _UserName
                        .Type = "BUY"
                        .Amount = Convert.ToDouble(row("Amount"))
                        .Cr_Dr = "CR"
                        ' Opening and closing carry on from the latest ledger row for this user at
                        ' this counter. For example, a closing of 500 and a cash amount of 200
                        ' give an opening of 500 and a closing of 700. If no such row exists, the
                        ' opening amount starts at zero.
                        .Opening_Amount = If(objstaff Is Nothing, 0, Convert.ToDouble(objstaff.Closing_Amount))
                        .Closing_Amount = If(objstaff Is Nothing, 0, Convert.ToDouble(objstaff.Closing_Amount)) + Convert.ToDouble(row("Amount"))
                        ' The shift number is copied only when a previous row for this user
                        ' exists; otherwise the property keeps its default.
                        If objstaff IsNot Nothing Then .Sift_No = objstaff.Sift_No
                        .Remark = ""
                        ' If Invoice_ID renders as an empty string, the document number is read
                        ' from the sale invoice binding. Otherwise it is the sale prefix plus
                        ' Invoice_ID formatted with zeroPattern.
                        If Invoice_ID.ToString = "" Then
                            .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                        Else
                            .Doc_No = _NewSalePrefix & String.Format("{0:" + zeroPattern.ToString + "}", Invoice_ID)
                        End If
                        .Company_Code = _CompanyCode
                    End With
                    DB.Tbl_StaffMasters.InsertOnSubmit(staffEntry)
                    ' Each entry is saved at once and becomes the previous row for both serial
                    ' number and balance. A second CASH row of 100 after a closing of 700
                    ' therefore opens at 700, closes at 800 and takes the next Sr_No. A failure
                    ' partway keeps the rows already saved.
                    DB.SubmitChanges()
                    lastCounterEntry = staffEntry
                    objstaff = staffEntry
                End If
            Next
        Catch ex As Exception
            ' The error is logged but not rethrown, so the caller cannot tell whether the ledger
            ' rows were written.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "---Pos Save Staff Master---" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
