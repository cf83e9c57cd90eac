' Records the money effect of editing a saved invoice, using the difference between its earlier
' total (OldGrandTotal) and the total now shown in LabelControl10. EditSave_StaffMaster adds a
' cash-register row for cash edits and carries the user's last closing balance forward.
' EditSave_PaymentOption adds a payment row and, for a selected customer, a balance ledger row.
' Both read the same form state (OldInvoice, OldGrandTotal, RadioGroup2, _CompanyCode). Errors are
' appended to Setting\log.txt instead of being raised.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports System.Linq
Imports DevExpress.XtraPrinting.Native
Imports WebSocket4Net
Imports RestSharp
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Imports System.Net.Sockets
Imports System.Drawing.Drawing2D
Imports System.Configuration
Imports Newtonsoft.Json


Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Inserts a register row only when the payment type is Cash; any other type leaves the table
    ''' untouched.
    ''' </summary>
    Public Sub EditSave_StaffMaster()
        Try

            Dim db As New DataClasses1DataContext
            Dim lastUserEntry As Tbl_StaffMaster
            ' The newest register row for this user, company and counter supplies the new row's
            ' opening amount and shift number; without one, the opening amount starts at zero.
            lastUserEntry = (From i In db.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault
            Dim counterFile As String
            ' The startup path with the release build folder removed is the folder that holds bin,
            ' so BillingCounter.txt is looked for there; without the file the counter name stays
            ' empty.
            Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
            counterFile = appFolder & "\BillingCounter.txt"
            Dim counterName As String = ""
            If File.Exists(appFolder & "\BillingCounter.txt") = True Then
                Using reader As TextReader = New StreamReader(counterFile)
                    counterName = reader.ReadLine()
                End Using
            End If

            Dim lastCounterEntry As Tbl_StaffMaster
            ' Serial numbers run per company and counter across all users, while the opening
            ' amount follows the user's own last row.
            lastCounterEntry = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName Order By i.ID Descending Select i).FirstOrDefault

            Dim newEntry As New Tbl_StaffMaster
            If RadioGroup2.Text = "Cash" Then
                With newEntry
                    If lastCounterEntry IsNot Nothing Then
                        .Sr_No = lastCounterEntry.Sr_No + 1
                    Else
                        .Sr_No = 1
                    End If
                    .P_Date = Date.Now
                    ' The stored counter name comes from the file's first line, while both lookups
                    ' above filter on GblCounterName.
                    .Billing_Counter = counterName
                    .UserName = _UserName
                    .Type = "BUY"
                    .Opening_Amount = If(lastUserEntry Is Nothing, 0, lastUserEntry.Closing_Amount)
                    If lastUserEntry IsNot Nothing Then .Sift_No = lastUserEntry.Sift_No
                    .Remark = ""
                    .Amount = 0
                    .Closing_Amount = If(lastUserEntry Is Nothing, 0, lastUserEntry.Closing_Amount)

                    ' The label text is converted to a number for the comparison. Example:
                    ' previous closing 1000, old total 500, new total 650 gives CR, Amount 150,
                    ' Closing 1150. Equal totals run neither branch, so Cr_Dr stays unset and
                    ' Closing equals Opening.
                    If OldGrandTotal < LabelControl10.Text Then
                        .Cr_Dr = "CR"
                        Dim Diff As Double = LabelControl10.Text - OldGrandTotal
                        .Amount = Diff
                        .Closing_Amount = If(lastUserEntry Is Nothing, 0, lastUserEntry.Closing_Amount) + Diff
                    ElseIf OldGrandTotal > LabelControl10.Text Then
                        .Cr_Dr = "DR"
                        Dim Diff As Double = OldGrandTotal - LabelControl10.Text
                        .Amount = -Diff
                        .Closing_Amount = If(lastUserEntry Is Nothing, 0, lastUserEntry.Closing_Amount) - Diff
                    End If
                    .Doc_No = OldInvoice
                    .Company_Code = _CompanyCode
                End With
                db.Tbl_StaffMasters.InsertOnSubmit(newEntry)
                db.SubmitChanges()
            End If

        Catch ex As Exception
            ' Failures are only logged, and the caller gets no signal.
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "---Pos Save Staff Master---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Records the invoice's change in total as a payment row and, when a customer is selected, as
    ''' a customer balance movement.
    ''' </summary>
    Public Sub EditSave_PaymentOption()
        Try
            Dim db = New DataClasses1DataContext

            Dim paymentRow As New tblPaymentOption
            With paymentRow
                .Company_Code = _CompanyCode
                .User_ID = _UserName
                ' Same sign rule as the register row: positive for a higher new total, negative
                ' for a lower one, unset when they are equal.
                If OldGrandTotal < LabelControl10.Text Then
                    Dim Diff As Double = LabelControl10.Text - OldGrandTotal
                    .Amount = Diff
                ElseIf OldGrandTotal > LabelControl10.Text Then
                    Dim Diff As Double = OldGrandTotal - LabelControl10.Text
                    .Amount = -Diff
                End If
                .PayType = RadioGroup2.Text.ToString.ToUpper
                .Detail = ""
                .Tra_ID = ""
                .Invoice_ID = OldInvoice
                .Counter_Name = GblCounterName
            End With
            db.tblPaymentOptions.InsertOnSubmit(paymentRow)
            ' The payment row is committed on its own here, so it stays saved even if the ledger
            ' step below fails.
            db.SubmitChanges()

            If LookUpEdit1.EditValue IsNot Nothing AndAlso LookUpEdit1.EditValue.ToString <> "" Then
                Dim lastEntry As Business_Balance_Ledger
                ' The customer's newest ledger row supplies the balance to carry forward; a
                ' customer with no earlier row gets no new entry.
                lastEntry = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                If lastEntry IsNot Nothing Then

                    Dim ledgerEntry As New Business_Balance_Ledger
                    ' On-account payments are left out, so only the other payment types change the
                    ' customer balance here.
                    If RadioGroup2.Text <> "ON A/C" Then
                        With ledgerEntry
                            .Date = Date.Now
                            .Type = "Sale Item"
                            .Doc_No = OldInvoice
                            .Company_Code = _CompanyCode
                            .Identy = Val(LookUpEdit1.EditValue)
                            If OldGrandTotal < LabelControl10.Text Then
                                Dim Diff As Double = LabelControl10.Text - OldGrandTotal
                                .Note = Diff.ToString & "Ruppes Credit added"
                                .Credit = Diff
                                .Closing_Balance = lastEntry.Closing_Balance + Diff
                            ElseIf OldGrandTotal > LabelControl10.Text Then
                                Dim Diff As Double = OldGrandTotal - LabelControl10.Text
                                .Note = -Diff.ToString & "Ruppes Debit added"
                                .Debit = -Diff
                                .Closing_Balance = lastEntry.Closing_Balance + -Diff
                            End If

                        End With
                        db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                        db.SubmitChanges()
                    End If


                End If
            End If

        Catch EX As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "---Pos Save_PaymentOption---" & Environment.NewLine & EX.ToString & EX.StackTrace.Substring(EX.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
