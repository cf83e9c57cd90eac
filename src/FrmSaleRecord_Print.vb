' Lists sale invoices for the current company and lets the user search them, print or preview an
' invoice, pick one for a sale return, or switch a one-payment invoice between cash and wallet.
' The constructor fills the invoice and business tables and stores the print layout number and
' return-mode flag. On load, the date is set to today and refresh runs the grid query. The print
' and preview buttons pass the hidden id of the focused row to Reporting or ReportingShow, which
' share one layout table. Every handler appends failures to Setting\log.txt under the startup
' folder with a tag naming the action.
Imports DevExpress.XtraEditors
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraReports.UI
Public Class FrmSaleRecord_Print
    ''' <summary>
    ''' Layout number chosen by the caller. It is read only by the Select Case in Reporting and
    ''' ReportingShow, so it fixes the receipt layout for the life of the form.
    ''' </summary>
    Dim G_printFormate As Integer
    ''' <summary>
    ''' Return-mode flag from the constructor. It is read once in Load to decide whether
    ''' BtnReturnSale is shown.
    ''' </summary>
    Dim G_SaleReturn As Integer
    ''' <summary>
    ''' InitializeComponent must run before the fields and adapters are used, because it creates the
    ''' table adapters and the dataset they fill. Both fills are filtered by the global
    ''' _CompanyCode, so the bound tables hold only the logged-in company's rows before Load runs.
    ''' </summary>
    Sub New(ByVal printFormate As Integer, ByVal IsSaleReturn As Boolean)

        ' This call is required by the designer.
        InitializeComponent()
        G_printFormate = printFormate
        G_SaleReturn = IsSaleReturn
        ' Add any initialization after the InitializeComponent() call.
        Sale_InvoiceTableAdapter.Fill(DrateNex_OfficeDataSet.Sale_Invoice, _CompanyCode)
        BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub
    ''' <summary>
    ''' Reruns the grid query with the current filters. The four parameters are set by position, so
    ''' their order must match the query definition: company code, date from DateEdit1, text from
    ''' TextEdit1, then the optional TextEdit2 value. Load, the search button and the clear button
    ''' all call it, and each call resets the connection string first.
    ''' </summary>
    Sub refresh()
        ' The XpoProvider prefix tells the DevExpress data source which database provider to use
        ' with the ordinary connection string from settings.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        CType(SqlDataSource1.Queries(0).Parameters(0), DevExpress.DataAccess.Sql.QueryParameter).Value = _CompanyCode
        CType(SqlDataSource1.Queries(0).Parameters(1), DevExpress.DataAccess.Sql.QueryParameter).Value = DateEdit1.DateTime
        CType(SqlDataSource1.Queries(0).Parameters(2), DevExpress.DataAccess.Sql.QueryParameter).Value = TextEdit1.Text
        ' A blank TextEdit2 sends an empty string rather than Nothing, so the fourth parameter
        ' always holds a string.
        If TextEdit2.EditValue = Nothing Then
            CType(SqlDataSource1.Queries(0).Parameters(3), DevExpress.DataAccess.Sql.QueryParameter).Value = ""
        Else
            CType(SqlDataSource1.Queries(0).Parameters(3), DevExpress.DataAccess.Sql.QueryParameter).Value = TextEdit2.EditValue.ToString
        End If
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' Grid loading is deferred through a task. The only work left inline is revealing the return
    ''' button, which has its own empty Try so a failure there cannot reach the outer log.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The work is marshalled back to the UI thread, so Load returns and the form shows
            ' first. Exceptions thrown inside are logged there, because the Catch below never
            ' sees them.
            Dim aaatask As Task = System.Threading.Tasks.Task.Run(Sub()
                                                                      ' Invoke is needed because the lambda sets control
                                                                      ' values and the data source bound to the grid, and
                                                                      ' controls may only be touched on the thread that
                                                                      ' created them.
                                                                      Invoke(New Action(Sub()
                                                                                            Try
                                                                                                DateEdit1.DateTime = Date.Now.Date
                                                                                                refresh()
                                                                                                ' The loading animation is stopped only after the
                                                                                                ' first query has filled the grid. Focus then goes
                                                                                                ' to TextEdit1 with its text selected, so the user
                                                                                                ' can type a search at once.
                                                                                                StopAnimation()
                                                                                                TextEdit1.Focus()
                                                                                                TextEdit1.SelectAll()
                                                                                            Catch ex As Exception
                                                                                                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "FrmSaleRecord_Print  LOAD" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                                                                                            End Try
                                                                                        End Sub))

                                                                  End Sub)
            Try
                ' The return button is hidden unless the form was opened in sale-return mode.
                If G_SaleReturn = True Then
                    BtnReturnSale.Visible = True
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception

            ' Log lines append the tag, the full exception text and the part of the stack trace
            ' from its last letter "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "FrmSaleRecord_Print  LOAD" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Search uses whatever date and text filters are on screen and does not reset them.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            refresh()
        Catch ex As Exception

            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "FrmSaleRecord_Print SEARCH" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            ' The hidden id column is the invoice key passed to the report constructors. Any
            ' failure is logged and shown to the user.
            Dim idValue = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colid)
            ' With no focused row, GetRowCellValue gives Nothing, and a row with an empty id gives
            ' DBNull. Both stop here with a warning before any report is built.
            If idValue Is Nothing OrElse IsDBNull(idValue) Then
                XtraMessageBox.Show("Please select an invoice to print.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' The id is converted implicitly to Integer. A value that cannot convert throws into
            ' the Catch below, which logs it and shows the error box.
            Dim invoiceId As Integer = idValue
            Reporting(invoiceId)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "FrmSaleRecord_Print Print" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            XtraMessageBox.Show("Unable to print the selected invoice.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the chosen layout for invoice id and sends it straight to the printer with no
    ''' preview. waitShown records whether the wait indicator is open, so the Catch closes it only
    ''' when it has not already been closed. The function returns no value.
    ''' </summary>
    Public Function Reporting(ByVal id As Integer)

        Dim waitShown As Boolean = False
        Try
            WaitStart()
            waitShown = True
            ' Declared as Object so any of the layout classes can be assigned. CreateDocument is
            ' then called late-bound on whichever one was chosen.
            Dim report As Object
            ' G_printFormate is an Integer matched against string cases, so each case converts to
            ' a number. Values 0 to 14 pick a layout, and any other value prints POS_Sale_Report.
            Select Case G_printFormate
                Case "0"
                    report = New POS_Sale_Report_without_GST(id)


                Case "1"
                    report = New POS_Sale_Report(id)
                Case "2"
                    report = New POS_Sale_Report_without_GST_templete2(id)
                Case "3"
                    report = New POS_Sale_Report_without_GST1(id)
                Case "4"
                    report = New POS_Sale_Report_without_GST_New(id)
                Case "5"
                    report = New POS_Sale_Report_withoutSaving_gst1(id)
                Case "6"
                    report = New POS_SaleReport_with_5Pergst(id)
                Case "7"
                    report = New POS_SaleReportNEW(id)
                Case "8"
                    report = New POS_Sale_Report_without_CashCollect(id)
                Case "9"
                    report = New POS_Sale_210mm(id)
                Case "10"
                    report = New POS_SaleReport_without_gstNew(id)
                Case "11"
                    report = New POS_SaleReport_without_gst3inch(id)
                Case "12"
                    report = New POS_Sale_Report_without_FastionStore3Inch(id)
                Case "13"
                    report = New POS_Sale_ReportFationStore(id)
                Case "14"
                    report = New POS_SaleReport_with_5Pergst_2Inch(id)

                Case Else
                    report = New POS_Sale_Report(id)

            End Select

            Dim printTool As ReportPrintTool = New ReportPrintTool(report)
            ' The wait indicator closes once the report object exists, before the document is
            ' built and printed. waitShown is cleared at the same moment, so a later failure does
            ' not stop it a second time.
            WaitStop()
            waitShown = False
            ' Turns off the printing-progress dialog, so the print runs without extra windows.
            printTool.PrintingSystem.ShowPrintStatusDialog = False
            ' The False argument builds the pages synchronously, so they are complete before Print
            ' is called.
            report.CreateDocument(False)
            printTool.Print()
        Catch ex As Exception
            If waitShown Then WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "FrmSaleRecord_Print Reprot" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Function

    ''' <summary>
    ''' Clear restores the same state as Load: empty text filters, today's date, a fresh query and
    ''' focus in TextEdit1.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            TextEdit1.EditValue = Nothing
            TextEdit2.EditValue = Nothing
            DateEdit1.DateTime = Date.Now.Date
            refresh()
            TextEdit1.Focus()
            TextEdit1.SelectAll()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "FrmSaleRecord_Print Clear" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    ''' <summary>
    ''' Moves a sale between cash and wallet in the direction chosen in CmbLayout. It acts only when
    ''' the focused invoice has exactly one payment option. The ledger row is submitted in its own
    ''' data context first, and the payment row and receipt are changed afterwards in another. A
    ''' failure in the second step therefore leaves the ledger row saved, while a failure in the
    ''' first step ends the handler before any payment change.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Try


            Dim db = New DataClasses1DataContext
            ' Payment options are matched on the invoice number column (colInvoiceID) as a string,
            ' not on the hidden id that printing uses.
            Dim paymentOptions = db.tblPaymentOptions.Where(Function(i) i.Invoice_ID = GetRowValue(GridView1, colInvoiceID).ToString).Select(Function(i) i).ToList
            Dim list As New ArrayList()
            For Each obj In paymentOptions
                list.Add(obj.PayType)
            Next
            ' Zero payment rows also fail this test and fall through to the "multiple entry"
            ' warning.
            If list.Count = 1 Then
                Dim Type As String
                ' The list holds one entry here, so the loop just copies that single pay type into
                ' Type.
                For Each i In list
                    Type = i.ToString
                Next
                ' Any CmbLayout text other than the two exact options does nothing and shows no
                ' message.
                If CmbLayout.Text = "Cash -> Wallet" Then
                    ' ToUpper makes the match case-insensitive, so "Cash" and "cash" are treated
                    ' the same.
                    If Type.ToUpper = "CASH" Then
                        Try

                            Dim staffDb = New DataClasses1DataContext
                            ' The opening balance comes from this user's latest ledger row for the
                            ' company and counter. If there is none, the lines below throw and the
                            ' error is logged. The payment type change further down is then
                            ' skipped.
                            Dim lastUserEntry = staffDb.Tbl_StaffMasters.Where(Function(i) i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault

                            Dim appPath As String
                            appPath = Application.StartupPath
                            ' Removing the release output path turns it into the project folder,
                            ' where BillingCounter.txt is read. Other build paths are left
                            ' unchanged. A missing file leaves the counter name empty.
                            Dim appFolder = appPath.Replace("\bin\x86\Release", "")
                            Dim path As String = appFolder & "\BillingCounter.txt"
                            Dim BillingCounter As String = ""
                            If File.Exists(appFolder & "\BillingCounter.txt") Then
                                Using reader As TextReader = New StreamReader(path)
                                    BillingCounter = reader.ReadLine
                                End Using
                            End If

                            ' This finds the latest row for the counter across all users, so Sr_No
                            ' continues the counter's own sequence. For example, a last Sr_No of
                            ' 41 gives 42, and a counter with no rows starts at 1.
                            Dim lastCounterEntry = staffDb.Tbl_StaffMasters.Where(Function(i) i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
                            Dim newEntry As New Tbl_StaffMaster
                            With newEntry

                                If lastCounterEntry IsNot Nothing Then
                                    .Sr_No = lastCounterEntry.Sr_No + 1
                                Else
                                    .Sr_No = 1
                                End If

                                .P_Date = Date.Now
                                ' The stored counter name comes from BillingCounter.txt, while
                                ' both lookups above filter on GblCounterName.
                                .Billing_Counter = BillingCounter
                                .UserName = _UserName
                                ' Cash to wallet is a debit adjustment: the invoice grand total is
                                ' subtracted from the user's last closing balance. For example, an
                                ' opening of 5000 and a total of 1200 give a closing of 3800.
                                .Type = "Adjust"
                                .Amount = Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                                .Cr_Dr = "DR"
                                .Opening_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount)
                                .Closing_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount) - Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                                ' The shift number is carried over from the user's last ledger
                                ' row.
                                .Sift_No = lastUserEntry.Sift_No
                                .Remark = "Cash To Wallet"
                                .Doc_No = GetRowValue(GridView1, colInvoiceID)
                                .Company_Code = _CompanyCode
                            End With
                            staffDb.Tbl_StaffMasters.InsertOnSubmit(newEntry)
                            staffDb.SubmitChanges()
                        Catch ex As Exception
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "---FrmSaleRecord_Print Cash to Wallet---" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                            XtraMessageBox.Show("Unable to record the ledger entry. Payment type not changed.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End Try


                        Try

                            Dim paymentDb = New DataClasses1DataContext
                            Dim paymentRows = paymentDb.tblPaymentOptions.Where(Function(cust) cust.Invoice_ID = GetRowValue(GridView1, colInvoiceID).ToString).ToList
                            ' Only the first row is changed. The one-row check was made earlier,
                            ' in a different data context. A failed save stops the change and is
                            ' logged and reported.
                            paymentRows(0).PayType = "WALLET"
                            paymentDb.SubmitChanges()

                            ' AsEnumerable makes this filter run in memory over the receipts read
                            ' from the table. The last matching receipt gets the new method, and
                            ' having no receipt is not treated as an error.
                            Dim receipt = paymentDb.tblReceipts.AsEnumerable.Where(Function(i) i.Invoice_No = GetRowValue(GridView1, colInvoiceID).ToString).LastOrDefault
                            If receipt IsNot Nothing Then
                                receipt.PaymentMethod = "WALLET"
                                paymentDb.SubmitChanges()
                            End If
                            XtraMessageBox.Show("Convert to Cash to Wallet", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        Catch ex As Exception
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "---FrmSaleRecord_Print Cash to Wallet Payment Option---" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                            XtraMessageBox.Show("Unable to save the payment type change.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try

                    Else
                        XtraMessageBox.Show("Please Check The Type.Not Cash Type.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If

                ElseIf CmbLayout.Text = "Wallet -> Cash" Then
                    If Type.ToUpper = "WALLET" Then
                        Try

                            Dim staffDb = New DataClasses1DataContext
                            Dim lastUserEntry = staffDb.Tbl_StaffMasters.Where(Function(i) i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault

                            Dim appPath As String
                            appPath = Application.StartupPath
                            Dim appFolder = appPath.Replace("\bin\x86\Release", "")
                            Dim path As String = appFolder & "\BillingCounter.txt"
                            Dim BillingCounter As String = ""
                            If File.Exists(appFolder & "\BillingCounter.txt") Then
                                Using reader As TextReader = New StreamReader(path)
                                    BillingCounter = reader.ReadLine
                                End Using
                            End If

                            Dim lastCounterEntry = staffDb.Tbl_StaffMasters.Where(Function(i) i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
                            Dim newEntry As New Tbl_StaffMaster
                            With newEntry
                                If lastCounterEntry IsNot Nothing Then
                                    .Sr_No = lastCounterEntry.Sr_No + 1
                                Else
                                    .Sr_No = 1
                                End If
                                .P_Date = Date.Now
                                .Billing_Counter = BillingCounter
                                .UserName = _UserName
                                ' Wallet to cash is recorded as a BUY credit, so the grand total
                                ' is added back to the balance. For example, an opening of 3800
                                ' and a total of 1200 give a closing of 5000.
                                .Type = "BUY"
                                .Amount = Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                                .Cr_Dr = "CR"
                                .Opening_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount)
                                .Closing_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount) + Convert.ToDouble(GetRowValue(GridView1, colGrandTotal))
                                .Sift_No = lastUserEntry.Sift_No
                                .Remark = "Wallet To Cash"
                                .Doc_No = GetRowValue(GridView1, colInvoiceID)
                                .Company_Code = _CompanyCode
                            End With
                            staffDb.Tbl_StaffMasters.InsertOnSubmit(newEntry)
                            staffDb.SubmitChanges()

                        Catch ex As Exception
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "---FrmSaleRecord_Print Wallet to Cash---" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                            XtraMessageBox.Show("Unable to record the ledger entry. Payment type not changed.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End Try

                        Try
                            Dim paymentDb = New DataClasses1DataContext
                            Dim paymentRows = paymentDb.tblPaymentOptions.Where(Function(cust) cust.Invoice_ID = GetRowValue(GridView1, colInvoiceID).ToString).ToList
                            ' As in the cash-to-wallet path, only the first payment row of the
                            ' invoice is rewritten.
                            paymentRows(0).PayType = "CASH"
                            paymentDb.SubmitChanges()

                            Dim receipt = paymentDb.tblReceipts.AsEnumerable.Where(Function(i) i.Invoice_No = GetRowValue(GridView1, colInvoiceID).ToString).LastOrDefault
                            If receipt IsNot Nothing Then
                                receipt.PaymentMethod = "CASH"
                                paymentDb.SubmitChanges()
                            End If
                            XtraMessageBox.Show("Convert to Wallet To Cash", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

                        Catch ex As Exception
                            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "---FrmSaleRecord_Print Wallet to Cash Payment Option---" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                            XtraMessageBox.Show("Unable to save the payment type change.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End Try

                    Else
                        XtraMessageBox.Show("Please Check The Type.Not Wallet Type.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                    End If

                End If

            Else
                XtraMessageBox.Show("This Invoice Is Multiple Entry in payment Option!!!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "FrmSaleRecord_Print Submit" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same layout choice as Reporting but opens a preview window instead of printing.
    ''' From that window the user can print or export.
    ''' </summary>
    Public Function ReportingShow(ByVal id As Integer)

        Try
            WaitStart()
            Dim report As Object
            ' Same layout table as Reporting, so a preview and a print of a layout use the same
            ' report.
            Select Case G_printFormate
                Case "0"
                    report = New POS_Sale_Report_without_GST(id)


                Case "1"
                    report = New POS_Sale_Report(id)
                Case "2"
                    report = New POS_Sale_Report_without_GST_templete2(id)
                Case "3"
                    report = New POS_Sale_Report_without_GST1(id)
                Case "4"
                    report = New POS_Sale_Report_without_GST_New(id)
                Case "5"
                    report = New POS_Sale_Report_withoutSaving_gst1(id)
                Case "6"
                    report = New POS_SaleReport_with_5Pergst(id)
                Case "7"
                    report = New POS_SaleReportNEW(id)
                Case "8"
                    report = New POS_Sale_Report_without_CashCollect(id)
                Case "9"
                    report = New POS_Sale_210mm(id)
                Case "10"
                    report = New POS_SaleReport_without_gstNew(id)

                Case "11"
                    report = New POS_SaleReport_without_gst3inch(id)

                Case "12"
                    report = New POS_Sale_Report_without_FastionStore3Inch(id)
                Case "13"
                    report = New POS_Sale_ReportFationStore(id)
                Case "14"
                    report = New POS_SaleReport_with_5Pergst_2Inch(id)

                Case Else
                    report = New POS_Sale_Report(id)

            End Select

            Dim printTool As ReportPrintTool = New ReportPrintTool(report)
            WaitStop()
            printTool.PrintingSystem.ShowPrintStatusDialog = False
            report.CreateDocument(False)
            ' ShowPreviewDialog is modal, so the handler that called this method waits until the
            ' preview window is closed.
            printTool.ShowPreviewDialog()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine & "FrmSaleRecord_Print Reprot" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Function

    ''' <summary>
    ''' Previews the focused invoice by its hidden id. Exceptions here are discarded without
    ''' logging, so when no row is focused nothing visible happens.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click


        Try
            Dim invoiceId As Integer = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colid)
            ReportingShow(invoiceId)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hands the focused invoice id to the rest of the program through the shared GblSalesID and
    ''' closes the form. Any exception is discarded, so the form may close without an id being set.
    ''' </summary>
    Private Sub BtnReturnSale_Click(sender As Object, e As EventArgs) Handles BtnReturnSale.Click
        Try

            GblSalesID = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, colid)
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
