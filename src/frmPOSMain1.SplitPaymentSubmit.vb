' The split-payment submit path of the POS control lives here. SimpleButton15_Click_1 runs only
' when the payment grid total plus the discount equals the amount due. It then advances the
' invoice number and saves inventory, staff data and the invoice through save1. Next it writes one
' payment-option row for each line of dtDetail. When a business is chosen, it also writes ledger
' credits and receipts for lines that are not ONAC or LAY OFF. save1 saves the company, invoice
' and item rows in that order, and stamps the invoice id onto the items before the last save.
' Other handlers close panels, reload lists and validate a payment entry.
Imports JalteNix.GlobalModule
Imports System.Data.SqlClient
Imports Bunifu
Imports DevExpress.XtraEditors.Controls
Imports JalteNix.DataClasses1DataContext
Imports DevExpress.XtraGrid.Views.Grid
Imports RestSharp
Imports Newtonsoft.Json

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Nothing happens when GridView5 has no item rows, so an empty cart is never submitted.
    ''' </summary>
    Private Sub SimpleButton15_Click_1(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        Try

            If GridView5.DataRowCount <> 0 Then
                ' The check is an exact decimal equality. For example, payments summing to 950
                ' with a discount of 50 pass only when LabelControl10 shows 1000; any other total
                ' shows "Amount Not Same". Label text that is not numeric makes Convert.ToDecimal
                ' throw, and the Catch below handles it.
                If Convert.ToDecimal(GridView6.Columns.Item("Amount").SummaryItem.SummaryValue) + Convert.ToDecimal(lblDiscount.Text) = Convert.ToDecimal(LabelControl10.Text) Then
                    ' globalchangenames stays False while the saves run and is set back to True
                    ' after save1. The Catch also sets it to True, so a failure does not leave it
                    ' False.
                    globalchangenames = False

                    Dim db As New DataClasses1DataContext
                    ' This picks the company's latest invoice by highest id. If the company has no
                    ' invoices, the numbering block is skipped and the invoice ID already in the
                    ' binding is kept.
                    Dim iinvoice = (From i In db.Sale_Invoices Where i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault

                    ' zeroPattern holds _InvoiceLength zeros and is used as a custom numeric
                    ' format. With a length of 4, the number 13 formats as "0013".
                    zeroPattern.Clear()
                    For loop1 As Integer = 1 To _InvoiceLength
                        zeroPattern.Append("0")
                    Next

                    If iinvoice IsNot Nothing Then
                        Dim lastInvoiceId As String = iinvoice.Invoice_ID
                        ' Invoice_ID keeps only the part after the sale prefix. For example, with
                        ' prefix "S" and last invoice "S0012", it keeps "0012".
                        Invoice_ID = lastInvoiceId.Substring(_NewSalePrefix.Length)
                        ' In VB, a String plus an Integer is converted to numeric addition, so
                        ' "0012" + 1 gives 13, not a concatenation.
                        Dim nextSaleNumber As Object = Invoice_ID.ToString + 1
                        ' The next number goes into the company row's "New Sale Last" column, and
                        ' save1's company update writes it to the database.
                        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", nextSaleNumber)
                        ' With the example above, the new invoice ID becomes "S" & "0013" =
                        ' "S0013".
                        Dim nextInvoiceId As Object = _NewSalePrefix & String.Format("{0:" + zeroPattern.ToString() + "}", Invoice_ID.ToString + 1)
                        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", nextInvoiceId)
                    End If
                    ' Inventory and staff data are saved first, then save1 saves the company,
                    ' invoice and item rows, all before any payment rows are written.
                    saveinventory()
                    Save_StaffMaster1()
                    save1()
                    globalchangenames = True
                    Linq_Management_ForNew()

                    ' A fresh data context is used here so the payment, ledger and receipt inserts
                    ' do not share the one used for the invoice lookup.
                    Dim db1 As New DataClasses1DataContext

                    ' Each dtDetail line becomes one tblPaymentOption row and is submitted at
                    ' once. If a later line fails, the earlier rows stay saved while the Catch
                    ' reports the sale as not completed.
                    For Each paymentRow As DataRow In dtDetail.Rows


                        Dim payment As New tblPaymentOption
                        With payment
                            .Company_Code = _CompanyCode
                            .User_ID = _UserName
                            .Amount = Convert.ToDouble(paymentRow.Item("Amount"))
                            .PayType = paymentRow.Item("PayType").ToString
                            .Detail = paymentRow.Item("Detail").ToString
                            .Tra_ID = paymentRow.Item("Tra_ID").ToString
                            ' When Invoice_ID is empty, the invoice ID is read from the binding;
                            ' otherwise it is rebuilt the same way as on the numbering step, so
                            ' both give the same ID.
                            If Invoice_ID.ToString = "" Then
                                .Invoice_ID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                            Else
                                .Invoice_ID = _NewSalePrefix & String.Format("{0:" + zeroPattern.ToString() + "}", Invoice_ID.ToString + 1)
                            End If

                            .Counter_Name = GblCounterName
                        End With
                        db1.tblPaymentOptions.InsertOnSubmit(payment)
                        db1.SubmitChanges()
                    Next

                    ' Ledger entries and receipts are written only when a business is selected in
                    ' LookUpEdit1. Val turns the selected value into the number matched against
                    ' Identy.
                    If LookUpEdit1.EditValue IsNot Nothing AndAlso LookUpEdit1.EditValue.ToString <> "" Then
                        ' The latest ledger entry for this business and company gives the opening
                        ' balance. If there is none, no ledger rows are written, but receipts
                        ' below still are.
                        Dim lastEntry = (From i In db1.Business_Balance_Ledgers Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault
                        If lastEntry IsNot Nothing Then

                            For Each dr As DataRow In dtDetail.Rows
                                Dim ledgerEntry As New Business_Balance_Ledger
                                ' ONAC and LAY OFF lines get a payment-option row but no ledger
                                ' credit and no receipt.
                                If dr("PayType") <> "ONAC" _
                                    AndAlso dr("PayType") <> "LAY OFF" Then
                                    With ledgerEntry
                                        .Date = DateTime.Now
                                        .Type = "Sale Item"
                                        .Note = dr("Amount").ToString & "Ruppes Credit added"
                                        If Invoice_ID.ToString = "" Then
                                            .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                        Else
                                            .Doc_No = _NewSalePrefix & String.Format("{0:" + zeroPattern.ToString() + "}", Invoice_ID.ToString + 1)
                                        End If
                                        .Company_Code = _CompanyCode

                                        .Identy = Val(LookUpEdit1.EditValue)
                                        .Credit = Convert.ToDouble(dr.Item("Amount"))
                                        ' Every new ledger row builds on the closing balance of
                                        ' the row written before it. With a balance of 500 and
                                        ' payments of 100 and 200, the closing balances written
                                        ' are 600 and 800.
                                        .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + Convert.ToDouble(dr("Amount"))
                                    End With
                                    db1.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                                    db1.SubmitChanges()
                                    lastEntry = ledgerEntry
                                End If

                            Next
                        End If

                        ' Receipts are written for every line that is not ONAC or LAY OFF, whether
                        ' or not a ledger entry existed. Each receipt is submitted on its own.
                        For Each dr As DataRow In dtDetail.Rows
                            Dim Rcpt As New tblReceipt
                            If dr("PayType") <> "ONAC" _
                                   AndAlso dr("PayType") <> "LAY OFF" Then
                                ' BusinessName stores the numeric Val of the lookup value, not its
                                ' display text.
                                Rcpt.BusinessName = Val(LookUpEdit1.EditValue)
                                Rcpt.Date = DateTime.Now
                                Rcpt.Amount = Convert.ToDouble(dr.Item("Amount"))
                                Rcpt.PaymentMethod = dr("PayType").ToString
                                Rcpt.CompanyCode = _CompanyCode
                                ' GETCODE_Receipt is called once for each receipt, each time
                                ' before that receipt is submitted.
                                Rcpt.ReceiptNumber = GETCODE_Receipt()
                                db1.tblReceipts.InsertOnSubmit(Rcpt)
                                db1.SubmitChanges()
                            End If

                        Next
                    End If


                    PnlPaymentOption.Visible = False
                    ' The id comes from the current invoice row that save1 just saved, and it is
                    ' passed to Reporting.
                    Dim _ID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")

                    Reporting(_ID)

                    SimpleButton9_Click(Nothing, Nothing)
                    rr()
                    Fill_SaleAmt()
                Else
                    MessageBox.Show("Amount Not Same")

                End If
            End If

        Catch ex As Exception
            globalchangenames = True
            MessageBox.Show("Sale could not be completed: " & ex.Message)
            ' The full exception text is appended under the "POS Submit" heading in
            ' Setting\log.txt below the application's startup folder.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Submit" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Unbinds the payment grid and hides the payment panel without saving anything.
    ''' </summary>
    Private Sub btn_Close_Click(sender As Object, e As EventArgs) Handles btn_Close.Click
        Try
            GridControl4.DataSource = Nothing

            PnlPaymentOption.Visible = False
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Close" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub RBtnDelete_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles RBtnDelete.ButtonClick
        ' Deleting payment rows changes the Amount summary that the submit handler compares with
        ' the amount due.
        GridView6.DeleteSelectedRows()
    End Sub
    ''' <summary>
    ''' Fills the current Sale_Invoice row from the item grid totals and labels, then saves it in
    ''' three separate steps.
    ''' </summary>
    Public Sub save1()
        Try
            ' Each item's current Quantity is copied into LastQuantity before saving.
            For i As Integer = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colLastQuantity, GridView5.GetRowCellValue(i, colQuantity))
            Next

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)
            ' Total Invoice and Grand Total are both the item total minus LabelControl12. For
            ' example, items of 1200 with 50 in the label give 1150. Val treats text that is not
            ' numeric as 0.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "POSfinalpayment", Convert.ToDouble(LabelControl10.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
            ' Total Tax is the sum of the IGST, SGST, CGST and CESS column totals, each of which
            ' is also stored on its own below.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)

            ' The month name is picked by index Month - 1, so March (3) gives "March". July is
            ' stored in lowercase as written in the array.
            Dim monthArray() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", monthArray(DateTime.Now.Month - 1))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", DateTime.Now.Year)

            Try
                Me.Validate()
                Me.CompanyBindingSource.EndEdit()
                ' The company row is saved first so the new "New Sale Last" value is written. It
                ' is then accepted and reloaded for this company only.
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)

                Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Catch ex As Exception
                System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save1" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)

            End Try
            ' Each save has its own Try, so a failure is logged and shown and the next save still
            ' runs, unless the invoice failed.
            Try
                Me.Validate()
                Me.SaleInvoiceBindingSource.EndEdit()

                Me.Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)
            Catch ex As Exception
                System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save2" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
                ' If the invoice did not save, there is no id to stamp onto the item rows, so the
                ' item save is skipped.
                Return
            End Try

            ' The current invoice row's id is written into every item row's InvoiceCode, so the
            ' item update links them to this invoice.
            Dim invoiceID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")
            For i As Integer = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colInvoiceCode, invoiceID)
            Next


            Try
                Me.Validate()
                Me.SaleInvoiceItemListBindingSource.EndEdit()
                Me.Sale_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List)
            Catch ex As Exception
                System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save3" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                GlobalModule.ErrorMessage(ex)
            End Try

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Fills cmbBank with the distinct Detail values ever recorded for cheque, credit card or debit
    ''' card payments, across all companies. The list is cleared first, so repeated calls do not add
    ''' duplicates.
    ''' </summary>
    Public Sub FillCheque()
        Try
            Dim dt As New DataTable
            Using conn As New System.Data.SqlClient.SqlConnection(con)
                conn.Open()
                Dim sqlcmd As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType in ('CHEQUE','CREDIT CARD','DEBIT CARD')", conn)
                Using sda As New SqlDataAdapter(sqlcmd)
                    sda.Fill(dt)
                End Using
                cmbBank.Properties.Items.Clear()
                For Each row As DataRow In dt.Rows
                    cmbBank.Properties.Items.Add(row("Detail"))
                Next
            End Using
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Fill Cheque" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Works like FillCheque, but loads wallet details into CmbWallet.
    ''' </summary>
    Public Sub FillWallet()
        Try
            Dim dt As New DataTable
            Using conn As New System.Data.SqlClient.SqlConnection(con)
                conn.Open()
                Dim sqlcmd As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType='WALLET'", conn)
                Using sda As New SqlDataAdapter(sqlcmd)
                    sda.Fill(dt)
                End Using
                CmbWallet.Properties.Items.Clear()
                For Each row As DataRow In dt.Rows
                    CmbWallet.Properties.Items.Add(row("Detail"))
                Next
            End Using
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Fill Wallet" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Hides the detail panel and resets its fields through Clear.
    ''' </summary>
    Private Sub SimpleButton16_Click_1(sender As Object, e As EventArgs) Handles SimpleButton16.Click
        Try
            PnlDetail.Visible = False
            Clear()

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Close Detail" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Removes the filters on the four tile views and reloads the company's items. It then refills
    ''' SqlDataSource2 with the settings connection string, prefixed for the MSSqlServer provider,
    ''' and the company code as its first parameter.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try

            TileView1.ActiveFilter.Clear()
            TileView3.ActiveFilter.Clear()
            TileView4.ActiveFilter.Clear()
            TileView5.ActiveFilter.Clear()

            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            Me.SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
            Me.SqlDataSource2.Fill()

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Clear" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Both checks always run, so the message lists every problem at once, while focus goes to the
    ''' first invalid field. An empty type with an amount of "0" shows two lines and focuses
    ''' ComboBoxEdit1. If an exception occurs, the function ends without a Return and gives False.
    ''' </summary>
    Private Function Validation() As Boolean
        Try
            Dim isValid As Boolean = True
            Dim error_string As String = ""


            If ComboBoxEdit1.Text = "" Then
                error_string = error_string & "Please Select Type." & vbCrLf
                ComboBoxEdit1.Focus()
                isValid = False
            End If
            ' Only the exact text "0" is rejected, so "0.00" passes this check.
            If (TextEdit3.Text = "") Or (TextEdit3.Text = "0") Then
                error_string = error_string & "Please Enter Amount." & vbCrLf
                If isValid = True Then
                    TextEdit3.Focus()
                End If
                isValid = False
            End If

            If isValid = False Then

                DevExpress.XtraEditors.XtraMessageBox.Show(error_string, "Validation", MessageBoxButtons.OK)

            End If
            Return isValid
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Validation" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
End Class
