' Saves the current point-of-sale invoice and its item lines, fills the payment drop-downs from
' the Payment_Option table, checks and clears a small entry panel, and shuts things down when the
' control is disposed. save1 first writes quantities and computed totals onto the bound invoice
' row. It then saves company, invoice and items through their table adapters, in that order. Only
' after the invoice is written does it read the invoice id and stamp it on each item row. Most
' methods catch exceptions and append a heading, message and part of the stack trace to log.txt in
' the Setting folder under the startup path.
Imports System.Data.SqlClient
Imports System.Threading
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports JalteNix.SearchWindow
Imports System.IO

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub save1()
        Try


            ' Each item row's LastQuantity is set to its current Quantity before anything is
            ' written, so the saved rows carry both values equal.
            For i = 0 To GridView5.DataRowCount - 1

                GridView5.SetRowCellValue(i, colLastQuantity, GridView5.GetRowCellValue(i, colQuantity))

            Next

            ' Cash and change are written as zero and IsUpload as False on every save; they are
            ' constants here, not values read from the payment fields.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "CashAmount", 0)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "ChangeAmount", 0)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "IsUpload", False)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)
            ' Total Invoice, like Grand Total below, is the colTotalAmt_ sum minus Val of
            ' LabelControl12's text. Val reads a leading number and gives 0 otherwise: totals of
            ' 500 with a label of "20" store 480, and an empty label stores 500.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "POSfinalpayment", Convert.ToDouble(LabelControl10.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
            ' Total Tax is the sum of the four column totals stored separately below, so it always
            ' equals IGST + SGST + CGST + CESS.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)
            ' DateTime.Month runs 1 to 12, so subtracting 1 indexes this 0-based array; March
            ' gives index 2.
            Dim months As String() = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", months(DateTime.Now.Month() - 1))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", DateTime.Now.Year)

            ' Company, invoice and items are saved in that order, each in its own Try. A failure
            ' in one step is logged and shown; the later steps still run unless the invoice failed.
            Try

                ' Validate commits any pending edit in the focused control before EndEdit pushes
                ' the binding source's changes into the dataset.
                Validate()

                CompanyBindingSource.EndEdit()
                ' After the update, AcceptChanges marks the company rows unchanged. FillBy then
                ' reloads the table filtered to _CompanyCode, so later reads such as IsClientSms
                ' see stored values.
                CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
                CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)

            Catch ex As Exception
                ' The log entry keeps only the part of the stack trace from its last "c" onward.
                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save1" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try
            Try
                Validate()
                SaleInvoiceBindingSource.EndEdit()
                Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)

            Catch ex As Exception
                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save2" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
                ' If the invoice cannot be written, the method stops here: item rows are neither
                ' stamped nor saved, and no SMS is attempted.
                Return
            End Try

            ' The id is read from the bound row only after the invoice update. That is why the
            ' items must be saved after the invoice and not with it.
            Dim InvoiceCode = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")



            For i = 0 To GridView5.DataRowCount - 1

                GridView5.SetRowCellValue(i, colInvoiceCode, InvoiceCode)

            Next

            Try
                Validate()
                SaleInvoiceItemListBindingSource.EndEdit()
                Sale_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List)
            Catch ex As Exception
                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save3" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try

            Try
                ' The notification opens only when the company's IsClientSms is nonzero and
                ' _SMSAPI is non-empty. Any error here, including CInt on the id, is swallowed so
                ' it cannot disturb the completed save.
                If Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "IsClientSms")) <> 0 Then
                    If _SMSAPI.ToString() <> "" Then

                        Child(New frmsaleinvoicenotify(CInt(InvoiceCode), NotifyMode.SMS, Nothing), False)
                    End If
                End If
            Catch ex As Exception
            End Try

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)


        End Try
    End Sub
    ''' <summary>
    ''' Replaces cmbBank's items with the distinct Detail values of cheque, credit card and debit
    ''' card payment options. A failure before Clear leaves the old items in place; it is only
    ''' logged, with no message shown.
    ''' </summary>
    Sub FillCheque()
        Try
            Dim ds As New DataTable()
            Using sqlCon As New SqlConnection(con)
                sqlCon.Open()
                Dim cmd As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType in ('CHEQUE','CREDIT CARD','DEBIT CARD')", sqlCon)
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(ds)
                End Using
                cmbBank.Properties.Items.Clear()

                For Each dataRow As DataRow In ds.Rows
                    cmbBank.Properties.Items.Add(dataRow("Detail"))
                Next
            End Using
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Fill Cheque" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Same as FillCheque but for WALLET rows, filling CmbWallet.
    ''' </summary>
    Sub FillWallet()
        Try
            Dim ds As New DataTable()
            Using sqlCon As New SqlConnection(con)
                sqlCon.Open()
                Dim cmd As New SqlCommand("SELECT DISTINCT Detail FROM [dbo].[Payment_Option] where PayType='WALLET'", sqlCon)
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(ds)
                End Using
                CmbWallet.Properties.Items.Clear()

                For Each dataRow As DataRow In ds.Rows
                    CmbWallet.Properties.Items.Add(dataRow("Detail"))
                Next
            End Using
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Fill Wallet" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Collects every failing check into one message box and returns False if any fails. Focus goes
    ''' to the first failing field, type before amount. If an exception is caught, the function
    ''' falls through and returns the default False.
    ''' </summary>
    Private Function Validation() As Boolean


        Try

            Dim Valid As Boolean = True
            Dim ValidString As String = ""
            If ComboBoxEdit1.Text = "" Then
                ValidString += "Please Select Type." & vbNewLine
                ComboBoxEdit1.Focus()
                Valid = False
            End If
            ' Only the exact text "0" counts as a missing amount; "0.00" or a space passes.
            If TextEdit3.Text = "" Or TextEdit3.Text = "0" Then
                ValidString += "Please Enter Amount." & vbNewLine
                If Valid = True Then
                    TextEdit3.Focus()
                End If
                Valid = False
            End If

            If Valid = False Then
                XtraMessageBox.Show(ValidString, "Validation", MessageBoxButtons.OK)
            End If
            Return Valid
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Validation" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    ''' <summary>
    ''' Resets the entry panel: empty type, amount and other text fields, ComboBoxEdit2 back to
    ''' "CR", and focus on the type box ready for typing.
    ''' </summary>
    Private Sub Clear_StaffManage()
        Try
            ComboBoxEdit1.Text = ""
            ComboBoxEdit2.Text = "CR"
            TextEdit3.Text = ""
            TextEdit4.Text = ""
            txtPassword.Text = ""
            ComboBoxEdit1.Focus()
            ComboBoxEdit1.SelectAll()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Clear StaffManage" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Returns Field from the data row behind the SearchLookUpEdit's current EditValue. A sender
    ''' that is not a SearchLookUpEdit, a key with no row, an unknown field or a value that won't
    ''' convert to String all end in "".
    ''' </summary>
    Public Function LookUpColumn(sender As Object, Field As String) As String

        Try
            Dim v = DirectCast(sender, SearchLookUpEdit)
            Dim r As DataRowView = CType(v.Properties.GetRowByKeyValue(v.EditValue), DataRowView)

            Return r.Item(Field)
        Catch

            Return ""
        End Try

    End Function


    ''' <summary>
    ''' Acts as a one-shot delayed click of SimpleButton9. If the click throws, Stop is skipped and
    ''' the timer keeps firing.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            SimpleButton9_Click(Nothing, Nothing)
            Timer1.Stop()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS TIMER1_TICK" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Stops FinalFrame and unhooks its NewFrame handler, then aborts scaleWatchThread if one
    ''' exists, then exits the application. Each of the first two steps has its own empty Catch, so
    ''' a failure there never prevents Application.Exit.
    ''' </summary>
    Private Sub frmPOSMain_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Try

            Try

                FinalFrame.Stop()
                RemoveHandler FinalFrame.NewFrame, AddressOf FinalFrame_NewFrame
            Catch ex As Exception
            End Try
            Try
                If Not scaleWatchThread Is Nothing Then
                    scaleWatchThread.Abort()


                End If
            Catch ex As Threading.ThreadAbortException
            Catch ex As Exception

            End Try
            Application.Exit()
        Catch ex As Exception

            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS FRMPOSMAIN_DISPOSED" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
