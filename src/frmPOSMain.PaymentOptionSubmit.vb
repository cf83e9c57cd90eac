' Completes a point-of-sale sale when the payment button is clicked. It checks that the payment
' rows add up to the bill total, takes the next invoice number from a stored procedure, runs the
' form's save routines and then writes records from each row of dtDetail into several ledgers.
' Each ledger document number is rebuilt from _NewSalePrefix plus Invoice_ID padded with zeros to
' _InvoiceLength digits. The customer-linked writes run only when LookUpEdit1 holds a value.
' Afterwards it can record cash and change, then prints or shows a message and resets the screen.
Imports JalteNix.GlobalModule
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors
Imports deregister
Imports ftpcopy
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI
Imports System.Threading.Thread
Imports System.Data.OleDb
Imports System.IO.Compression
Imports System.IO.IsolatedStorage
Imports SuperSocket.ClientEngine
Imports WebSocket4Net.WebSocket

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub SimpleButton15_Click_1(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        Try
            ' With no rows in GridView5 the click returns before anything is changed or saved.
            If GridView5.DataRowCount = 0 Then Exit Sub

            ' Compares the sum of the payment grid with the bill total shown on screen, both as
            ' Decimal. Any difference blocks the save, so payments must match the total.
            If Convert.ToDecimal(GridView6.Columns("Amount").SummaryItem.SummaryValue) <> Convert.ToDecimal(LabelControl10.Text) Then
                MessageBox.Show("Amount Not Same")
                Exit Sub
            End If
            ' Holds the id of the current invoice row, read only after all writes. Both the
            ' due-amount update and the report use it.
            Dim _id As Object
            ' The flag stays False while the save calls run. It is set back to True after save1,
            ' or in the outer Catch.
            globalchangenames = False

            ' The newest invoice for the company is used only to check that one exists. When none
            ' exists, no number is fetched and Invoice_ID keeps whatever value it already had.
            Dim InvoiceMax = (From i In (New DataClasses1DataContext).Sale_Invoices Where i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault

            ' The pattern is _InvoiceLength zeros. With length 5 it is "00000", so
            ' String.Format("{0:00000}", 42) gives "00042", and prefix "S" makes "S00042".
            invoiceIdPattern.Clear()
            For i = 1 To _InvoiceLength
                invoiceIdPattern.Append("0")
            Next

            If InvoiceMax IsNot Nothing Then

                Dim _InvoiceID As String = InvoiceMax.Invoice_ID

                ' GetInvoiceNo takes the company code and returns the number through a VarChar
                ' output parameter. A failure closes the connection, shows the message and ends
                ' the click before any save runs.
                Dim con As New SqlConnection(GblConectionString)
                Try
                    con.Open()
                    Dim cmd As New SqlCommand
                    cmd.Connection = con
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "GetInvoiceNo"
                    cmd.Parameters.AddWithValue("@CompanyID", _CompanyCode)
                    cmd.Parameters.Add("@Retval", SqlDbType.VarChar, 5000)
                    cmd.Parameters("@Retval").Direction = ParameterDirection.Output
                    cmd.ExecuteNonQuery()
                    ' CInt throws on a value that is not a number, and the Catch just below
                    ' handles it.
                    Dim lMaxID As Integer = CInt(cmd.Parameters("@Retval").Value)
                    con.Close()

                    ' A result of zero or less ends the click with no message, and nothing is
                    ' saved.
                    If lMaxID > 0 Then
                        Invoice_ID = lMaxID
                    Else
                        Exit Sub
                    End If
                Catch exp As Exception
                    con.Close()
                    MessageBox.Show("Invoice number could not be obtained: " & exp.Message)
                    Exit Sub
                End Try

                ' Stores the new number in the company row's "New Sale Last" column and the
                ' formatted ID in the invoice row, both through the binding sources, before the
                ' save calls below.
                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Invoice_ID.ToString)
                SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & invoiceIdPattern.ToString & "}", Invoice_ID))
            End If
            ' The save calls run in this order, before any payment record is written. A throw in
            ' any of them skips every ledger write and goes to the outer Catch.
            saveinventory()
            Save_StaffMaster1()
            save1()

            globalchangenames = True

            GiftVoucharLedger()
            Linq_Management_ForNew()

            ' Each row is submitted by itself. A failure partway through keeps the rows already
            ' written, and the outer Catch logs the error and shows it to the user.
            With New DataClasses1DataContext
                ' Writes one tblPaymentOption per dtDetail row for every pay type, including ONAC,
                ' LAY OFF, GIFTCARD and PRECARD.
                For Each row As DataRow In dtDetail.Rows
                    Dim StudentsTable = New tblPaymentOption
                    With StudentsTable
                        .Company_Code = _CompanyCode
                        .User_ID = _UserName
                        .Amount = Convert.ToDouble(row("Amount"))
                        .PayType = row("PayType").ToString
                        .Detail = row("Detail").ToString
                        .Tra_ID = row("Tra_ID").ToString
                        ' When Invoice_ID renders as empty, the ID already on the invoice row is
                        ' reused. Otherwise it is rebuilt from the prefix and pattern. Every
                        ' ledger below makes the same choice.
                        If Invoice_ID.ToString = "" Then
                            .Invoice_ID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                        Else
                            .Invoice_ID = _NewSalePrefix & String.Format("{0:" & invoiceIdPattern.ToString & "}", Invoice_ID)
                        End If
                        .Counter_Name = GblCounterName
                    End With
                    .tblPaymentOptions.InsertOnSubmit(StudentsTable)
                    .SubmitChanges()
                Next

                ' Val turns the customer value into a number: "12" gives 12, and text with no
                ' leading digits gives 0.
                If LookUpEdit1.EditValue IsNot Nothing AndAlso LookUpEdit1.EditValue.ToString <> "" Then

                    ' The customer's newest Business_Balance_Ledger row is the starting balance.
                    ' With no earlier row, no business ledger entries are written for this sale.
                    Dim LdgTBAL = (From i In .Business_Balance_Ledgers
                                   Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault

                    If LdgTBAL IsNot Nothing Then

                        For Each row As DataRow In dtDetail.Rows
                            Dim StudentsTable = New Business_Balance_Ledger
                            ' The four nested checks leave out ONAC, LAY OFF, GIFTCARD and PRECARD
                            ' rows. Every other pay type is added as a credit.
                            If row("PayType") <> "ONAC" Then
                                If row("PayType") <> "LAY OFF" Then
                                    If row("PayType") <> "GIFTCARD" Then
                                        If row("PayType") <> "PRECARD" Then
                                            With StudentsTable
                                                .Date = Date.Now
                                                .Type = "Sale Item"
                                                .Note = CStr(row("Amount").ToString + "Ruppes Credit added")
                                                If Invoice_ID.ToString = "" Then
                                                    .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                                Else
                                                    .Doc_No = _NewSalePrefix & String.Format("{0:" & invoiceIdPattern.ToString & "}", Invoice_ID)
                                                End If
                                                .Company_Code = _CompanyCode
                                                .Identy = Val(LookUpEdit1.EditValue)
                                                .Credit = Convert.ToDouble(row("Amount"))
                                                ' The running balance is the previous closing
                                                ' balance plus this amount. LdgTBAL then moves to
                                                ' the new row, so a balance of 100 with rows of 30
                                                ' and 20 becomes 130, then 150.
                                                .Closing_Balance = Convert.ToDouble(LdgTBAL.Closing_Balance) + Convert.ToDouble(row("Amount"))
                                            End With
                                            .Business_Balance_Ledgers.InsertOnSubmit(StudentsTable)
                                            .SubmitChanges()
                                            LdgTBAL = StudentsTable
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End If

                    ' Gift ledger entries need an earlier GiftLedgerDetail row for the customer
                    ' and are made only for GIFTCARD rows. The closing balance goes down by the
                    ' amount and is chained the same way: 200 with a 50 row gives 150.
                    Dim LdgTBALGiftNew = (From i In .GiftLedgerDetails
                                          Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault

                    If LdgTBALGiftNew IsNot Nothing Then

                        For Each row As DataRow In dtDetail.Rows
                            If row("PayType") = "GIFTCARD" Then
                                Dim StudentsTable = New GiftLedgerDetail
                                With StudentsTable
                                    .Date = Date.Now
                                    .Type = ""
                                    .Note = CStr(row("Amount").ToString + " Ruppes Dedit added")
                                    If Invoice_ID.ToString = "" Then
                                        .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                    Else
                                        .Doc_No = _NewSalePrefix & String.Format("{0:" & invoiceIdPattern.ToString & "}", Invoice_ID)
                                    End If
                                    .Company_Code = _CompanyCode
                                    .Identy = Val(LookUpEdit1.EditValue)
                                    .Credit = CDbl(row("Amount").ToString)

                                    .Closing_Balance = Convert.ToDouble(LdgTBALGiftNew.Closing_Balance) - CDbl(row("Amount").ToString)
                                End With
                                .GiftLedgerDetails.InsertOnSubmit(StudentsTable)
                                .SubmitChanges()
                                LdgTBALGiftNew = StudentsTable
                            End If
                        Next
                    End If

                    ' PRECARD rows use a separate NewsDBMLDataContext and find the card by the
                    ' number in the row's Detail column. An unknown card is skipped without a
                    ' message.
                    With New NewsDBMLDataContext
                        For Each row As DataRow In dtDetail.Rows

                            If row("PayType") = "PRECARD" Then

                                Dim PreCardBal = (From i In .PrecardMasters
                                                  Where i.PreCardNo = row("Detail").ToString And i.CompanyId = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault

                                If PreCardBal IsNot Nothing Then

                                    Dim StudentsTable = New PerCard_listDetail
                                    With StudentsTable
                                        .PreCard_Date = Date.Now
                                        .Type = ""
                                        If Invoice_ID.ToString = "" Then
                                            .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                        Else
                                            .Doc_No = _NewSalePrefix & String.Format("{0:" & invoiceIdPattern.ToString & "}", Invoice_ID)
                                        End If
                                        .Company_ID = _CompanyCode
                                        .PreCardNo = row("Detail").ToString
                                        .Debit = CDbl(row("Amount").ToString)
                                        ' The balance is the newest PrecardMaster CreditDebit
                                        ' minus the amount, so 500 less 120 gives 380. The master
                                        ' row is read again for each row and not updated here, so
                                        ' two rows on one card both start from the same balance.
                                        .CreditDebit = Convert.ToDouble(PreCardBal.CreditDebit) - CDbl(row("Amount").ToString)
                                    End With
                                    .PerCard_listDetails.InsertOnSubmit(StudentsTable)
                                    .SubmitChanges()

                                End If
                            End If

                        Next
                    End With

                    ' Receipts use the same four-type filter as the business ledger but do not
                    ' need an earlier ledger row. GETCODE_Receipt is called once per receipt, so
                    ' each one gets its own number.
                    For Each row As DataRow In dtDetail.Rows
                        Dim StudentsTable = New tblReceipt
                        If row("PayType") <> "ONAC" Then
                            If row("PayType") <> "LAY OFF" Then
                                If row("PayType") <> "GIFTCARD" Then
                                    If row("PayType") <> "PRECARD" Then

                                        With StudentsTable
                                            .BusinessName = Val(LookUpEdit1.EditValue)
                                            .Date = Date.Now
                                            .Amount = Convert.ToDouble(row("Amount"))
                                            .PaymentMethod = row("PayType").ToString
                                            .CompanyCode = _CompanyCode
                                            .ReceiptNumber = GETCODE_Receipt()
                                            .Counter_Name = GblCounterName
                                            .User_ID = _UserName

                                            If Invoice_ID.ToString = "" Then
                                                .Invoice_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                            Else
                                                .Invoice_No = _NewSalePrefix & String.Format("{0:" & invoiceIdPattern.ToString & "}", Invoice_ID)
                                            End If
                                        End With
                                        .tblReceipts.InsertOnSubmit(StudentsTable)
                                        .SubmitChanges()
                                    End If
                                End If
                            End If
                        End If

                    Next
                End If
            End With

            ' Hides the payment panel once all records are written.
            PnlPaymentOption.Visible = False

            ' Read after the save calls, this id drives the due-amount lookup and the report.
            _id = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")

            '=============================================Due Amount

            If ChkDueAmount.Checked Then
                ' This runs only when the due-amount box is ticked and RadioGroup2 shows "Cash".
                ' FrmDueAmount opens as a flyout with the bill total. On OK, its cash and change
                ' text are written into the matching invoice.
                If RadioGroup2.Text = "Cash" Then

                    Dim db As New DataClasses1DataContext
                    Dim FrmInputQuantity As New FrmDueAmount(LabelControl10.Text, 0)

                    Dim fd As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, FrmInputQuantity)
                    With fd.Properties
                        .Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
                    End With
                    If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        Try
                            ' ToList()(0) throws when no invoice matches. The empty Catch ignores
                            ' that and any update error, and the flow goes on to printing.
                            Dim invoice = (From cust In db.Sale_Invoices
                                      Where CDbl(cust.id) = Val(_id) And cust.Company_Code = _CompanyCode
                                      ).ToList()(0)
                            invoice.CashAmount = FrmInputQuantity.txtCashAmount.Text
                            invoice.ChangeAmount = FrmInputQuantity.txtChangeAmount.Text

                            db.SubmitChanges()

                        Catch exp As Exception
                        End Try
                    End If
                End If
            End If

            '=============================================Satrt Reporting

            If ChkNoPrint.Checked = False Then
                ' The report gets the invoice id unless ChkNoPrint is ticked, in which case only a
                ' success message is shown.
                Reporting(_id)

            Else
                Msg("Successfully Saved....")
            End If

            ' After a successful sale, the SimpleButton9 handler runs with no sender, followed by
            ' rr and Fill_SaleAmt, in that order.
            SimpleButton9_Click(Nothing, Nothing)
            rr()
            Fill_SaleAmt()
        Catch ex As Exception

            ' Errors are shown to the user and appended to log.txt in the Setting folder under the
            ' application folder. Customer changes are followed again.
            globalchangenames = True
            MessageBox.Show("Sale could not be completed: " & ex.Message)
            ' Each log entry is a "POS Submit" heading, the full exception text, and then the part
            ' of the stack trace from its last "c" character onward.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine + "POS Submit" + Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
End Class
