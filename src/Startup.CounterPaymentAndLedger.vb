' Records the money side of a counter sale: a counter-register row, a cash payment row, and
' business ledger and receipt rows for a customer business. Each method opens its own data
' context, builds rows from the given total and invoice ID, and submits them at once. Running
' balances are chained: each new row takes its starting figure from the latest existing row, found
' by descending ID. Exceptions are written to a log file and not rethrown, so callers get no sign
' that a save failed.
Imports System.IO
Imports Brasatix_POS_And_Accounting_Software.InvoiceNewOld
Imports DevExpress.Pdf.Native
Imports DevExpress.XtraBars
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports QRCoder
Imports BarcodeLib
Imports Microsoft.Reporting.WinForms
Imports System.Text
Imports Brasatix_POS_And_Accounting_Software.ReportDesign
Imports Brasatix_POS_And_Accounting_Software.CashMangement
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.Utils
Imports WebSocket4Net
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.ServiceModel.Channels
Imports System.Security.Cryptography.X509Certificates
Imports System.Configuration
Imports Brasatix_POS_And_Accounting_Software.Service
Imports Brasatix_POS_And_Accounting_Software.Classes
Imports System.Linq
Imports System.Net.NetworkInformation
Imports ShivaEAPI

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Adds one "BUY" credit row to the counter register. Opening amount is the previous row's
    ''' closing amount, and closing adds TotalAmt. For example, a last closing of 500 with TotalAmt
    ''' 120 gives opening 500 and closing 620.
    ''' </summary>
    Public Sub Save_StaffMaster(ByVal TotalAmt As Double, ByVal Invoice_ID As String, ByVal company_ID As Integer)
        Try
            Dim db As New DataClasses1DataContext()

            ' Latest counter-register row for this user, counter and company. Its closing amount
            ' becomes the opening amount of the new row; with no earlier row the opening amount is zero.
            Dim lastEntry = (From i In db.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = company_ID And i.Billing_Counter = GblCounterName Order By i.ID Descending).FirstOrDefault

            ' Removes a "\bin\x86\Release" segment from the startup path; from any other folder
            ' the path is left unchanged.
            Dim Path As String = Application.StartupPath.Replace("\bin\x86\Release", "")

            Dim FILE_NAME As String = Path & "\BillingCounter.txt"

            Dim counter_name As String = ""

            ' Only the first line of BillingCounter.txt is read. If the file is absent, the row is
            ' stored with an empty counter name. The lookups above and below filter on
            ' GblCounterName, not on this value.
            If System.IO.File.Exists(Path & "\BillingCounter.txt") Then
                Using TextReader As System.IO.TextReader = New System.IO.StreamReader(FILE_NAME)
                    counter_name = DirectCast(TextReader, StreamReader).ReadLine()
                End Using
            End If

            ' The serial number is looked up across every user on this counter and company, unlike
            ' lastEntry, which is per user. It continues from the latest row's Sr_No, or starts at
            ' 1 when there is none.
            Dim x = (From i In db.Tbl_StaffMasters Where i.Company_Code = company_ID And i.Billing_Counter = GblCounterName Order By i.ID Descending).FirstOrDefault

            Dim objStaffMaster As New Tbl_StaffMaster

            With objStaffMaster
                If x IsNot Nothing Then
                    .Sr_No = x.Sr_No + 1
                Else
                    .Sr_No = 1
                End If
                .P_Date = Date.Now()
                .Billing_Counter = counter_name
                .UserName = _UserName
                .Type = "BUY"
                .Amount = Convert.ToDouble(TotalAmt)

                .Cr_Dr = "CR"
                .Opening_Amount = If(lastEntry IsNot Nothing, Convert.ToDouble(lastEntry.Closing_Amount), 0)
                .Closing_Amount = If(lastEntry IsNot Nothing, Convert.ToDouble(lastEntry.Closing_Amount), 0) + Convert.ToDouble(TotalAmt)
                ' The shift number is copied from the previous row; for a user's first row it
                ' stays unset.
                If lastEntry IsNot Nothing Then
                    .Sift_No = lastEntry.Sift_No
                End If
                .Remark = ""
                .Doc_No = Invoice_ID.ToString()
                .Company_Code = company_ID
            End With

            db.Tbl_StaffMasters.InsertOnSubmit(objStaffMaster)
            db.SubmitChanges()
        Catch ex As Exception
            ' The failure is appended to Setting\log.txt with the exception text and the tail of
            ' its stack trace.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "---Pos Save Staff Master---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Saves a CASH payment row for the invoice. When BusinessId is nonzero, it also credits the
    ''' business ledger and issues a receipt. Each step calls SubmitChanges on its own, so an
    ''' exception in a later step leaves the earlier rows saved.
    ''' </summary>
    Public Sub Save_PaymentOption(ByVal TotalAmt As Double, ByVal Invoice_ID As String, ByVal BusinessId As Integer, ByVal company_ID As Integer)
        Try
            Dim db As New DataClasses1DataContext()

            Dim objPaymentOption As New tblPaymentOption
            With objPaymentOption
                .Company_Code = company_ID
                .User_ID = _UserName
                .Amount = Convert.ToDouble(TotalAmt)
                .PayType = "CASH"
                .Detail = ""
                .Tra_ID = ""
                .Invoice_ID = Invoice_ID.ToString()
                .Counter_Name = GblCounterName
            End With
            db.tblPaymentOptions.InsertOnSubmit(objPaymentOption)
            db.SubmitChanges()

            '''''for business balnce ledger'''''''
            If BusinessId <> 0 Then

                ' A credit row is only added when the business already has a ledger row, because
                ' the new closing balance builds on it. For example, a last closing of 1000 with
                ' TotalAmt 250 gives 1250.
                Dim lastEntry = (From i In db.Business_Balance_Ledgers Where i.Identy = BusinessId And i.Company_Code = company_ID Order By i.id Descending).FirstOrDefault

                If lastEntry IsNot Nothing Then
                    Dim objBussledger = New Business_Balance_Ledger()

                    objBussledger.Date = Date.Now()
                    objBussledger.Type = "Sale Item"
                    objBussledger.Note = Convert.ToDouble(TotalAmt).ToString() + "Ruppes" + " " + "Credit added"
                    objBussledger.Doc_No = Invoice_ID.ToString()
                    objBussledger.Company_Code = company_ID
                    objBussledger.Identy = BusinessId
                    objBussledger.Credit = Convert.ToDouble(TotalAmt)
                    objBussledger.Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + Convert.ToDouble(Convert.ToDouble(TotalAmt))
                    db.Business_Balance_Ledgers.InsertOnSubmit(objBussledger)
                    db.SubmitChanges()
                End If

                ' The receipt is created even when no ledger row was written above.
                Dim newRec As New tblReceipt()
                Dim zeroPattern As New StringBuilder()
                ' Builds a format of _InvoiceLength zeros for padding. With a length of 4 and a
                ' last number of 41, the receipt ID is the prefix followed by "0042".
                For i As Integer = 1 To _InvoiceLength
                    zeroPattern.Append("0")
                Next
                ' The last receipt number is read from the company row through a separate data
                ' context.
                Dim lastReceiptNumber = (From i In (New DataClasses1DataContext()).Companies Where i.id = Val(company_ID) Select i.New_ceiptLasRet).FirstOrDefault
                Dim Receipt_ID As String = _NewReceiptPrefix + String.Format("{0:" + zeroPattern.ToString() & "}", lastReceiptNumber + 1)
                newRec.BusinessName = BusinessId
                newRec.Date = Date.Now()
                newRec.Amount = Convert.ToDouble(TotalAmt)
                newRec.PaymentMethod = "Cash"
                newRec.CompanyCode = company_ID
                newRec.ReceiptNumber = Receipt_ID

                newRec.Counter_Name = GlobalModule.GblCounterName
                newRec.User_ID = _UserName
                newRec.Invoice_No = Invoice_ID.ToString()

                db.tblReceipts.InsertOnSubmit(newRec)
                db.SubmitChanges()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "---Pos Save_PaymentOption---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Debits the business ledger for a sale by subtracting TotalAmt from the latest closing
    ''' balance. For example, 1000 minus 300 gives 700. If the business has no ledger row yet,
    ''' nothing is written.
    ''' </summary>
    Public Sub Linq_Management_ForNew(ByVal TotalAmt As Double, ByVal BusinessID As Integer, ByVal Invoice_ID As String, ByVal company_ID As Integer)
        Try
            Dim db As New DataClasses1DataContext()
            Dim lastEntry = (From i In db.Business_Balance_Ledgers Where i.Identy = Convert.ToInt32(BusinessID) And i.Company_Code = company_ID Order By i.id Descending).FirstOrDefault

            If lastEntry Is Nothing Then
                Exit Sub
            Else
                Dim objBussledger = New Business_Balance_Ledger()

                objBussledger.Date = Date.Now()
                objBussledger.Type = "Sale Item"
                objBussledger.Note = TotalAmt.ToString + " " + "Ruppes debit added"
                objBussledger.Doc_No = Invoice_ID.ToString()
                objBussledger.Company_Code = company_ID
                objBussledger.Identy = BusinessID
                objBussledger.Debit = TotalAmt
                objBussledger.Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + (-TotalAmt)
                db.Business_Balance_Ledgers.InsertOnSubmit(objBussledger)
                db.SubmitChanges()
            End If
        Catch ex As Exception
            ' Only the exception message is logged here, not its full text, unlike the other two
            ' methods.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Linq" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
