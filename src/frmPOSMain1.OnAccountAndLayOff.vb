' Handles the on-account and lay-off payment buttons of the POS form, generates receipt numbers,
' and posts cash payments to the staff cash ledger. Both button handlers work against dtDetail,
' the payment table bound to GridControl4, and read the Amount summary of GridView6 as the amount
' already paid. GETCODE_Receipt reads and advances the "New Receipt Last" counter on the company
' binding's current row. Save_StaffMaster1 later walks dtDetail and writes one ledger row for each
' CASH payment, chaining balances from one row to the next. Errors are appended to log.txt under
' Setting rather than shown to the user.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid
Imports JalteNix.DataClasses1DataContext
Imports System.ServiceModel
Imports System.Security.Cryptography
Imports System.Text
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' The handler exits silently unless a Business_Balance_Ledgers row exists for the selected
    ''' LookUpEdit1 value and company. The proposed amount floors both figures before subtracting:
    ''' 1250.75 owed with 400.50 paid gives 1250 - 400 = 850.
    ''' </summary>
    Private Sub btn_OnAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OnAC.Click
        Try
            Dim db As New DataClasses1DataContext
            ' Ordering by id descending and taking FirstOrDefault picks the newest entry, but only
            ' whether it exists is used.
            Dim lastEntry = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            If lastEntry Is Nothing Then Exit Sub
            Dim TotaAmount As Double = CType(GridView6.Columns("Amount").Summary(0).SummaryValue, Double)
            txtAmount.Text = Math.Floor(Gbl_Amount) - Math.Floor(TotaAmount)
            PnlDetail.Visible = True
            Panel4.Visible = False
            Panel5.Visible = False
            ' lbltype records which payment kind the detail panel is collecting.
            lbltype.Text = "ONAC"

            PnlDetail.Visible = True
            txtAmount.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS OnA/C" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Adds the whole remaining balance as one row, the LabelControl10 total minus payments so far:
    ''' a total of 500 with 200 paid adds a 300 LAY OFF row.
    ''' </summary>
    Private Sub btn_LAYOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_LAYOFF.Click
        Try
            Dim TotaAmount = GridView6.Columns("Amount").SummaryItem.SummaryValue
            Dim Amt As Double = Convert.ToDouble(Convert.ToDouble(LabelControl10.Text) - Convert.ToDouble(TotaAmount))
            ' The values follow dtDetail's column order: amount, pay type, two blank fields, user,
            ' then company.
            dtDetail.Rows.Add(Convert.ToDouble(Amt), "LAY OFF", "", "", _UserName, _CompanyCode)
            GridControl4.DataSource = dtDetail
            ' Checkout is enabled only when the payments plus the discount equal the displayed
            ' total, compared as Decimal. It is never disabled here.
            If Convert.ToDecimal(dtDetail.Compute("SUM(Amount)", "")) + Convert.ToDecimal(lblDiscount.Text) = Convert.ToDecimal(LabelControl10.Text) Then
                SimpleButton15.Enabled = True
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS LayOff" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Each call advances the counter, so two calls return two different numbers. For example, with
    ''' _InvoiceLength 4 and a stored value of 41, it returns the prefix followed by 0042.
    ''' </summary>
    Public Function GETCODE_Receipt()
        Dim zeroPattern As New StringBuilder
        For J As Integer = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next
        ' Val turns an empty or non-numeric value into 0, so numbering then starts at 1.
        Dim MaxCnt As Integer = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", MaxCnt + 1)
        Return _NewReceiptPrefix & String.Format("{0:" & zeroPattern.ToString & "}", MaxCnt + 1)
    End Function

    Sub Save_StaffMaster1()
        Try
            Dim db1 As New DataClasses1DataContext
            ' This user's newest non-yearly entry on the counter supplies the opening balance and
            ' the shift number.
            Dim lastUserEntry = (From i In db1.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName And Not i.Yearly_Update Order By i.ID Descending Select i).FirstOrDefault
            'storing last staff master data
            Dim path As String = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"
            Dim strBilling_Counter = ""
            If File.Exists(path) Then
                Using sr As TextReader = New StreamReader(path)
                    strBilling_Counter = sr.ReadLine()
                End Using
            End If

            Dim counterDb As New DataClasses1DataContext
            ' The newest entry on the counter for any user supplies Sr_No, so serial numbers run
            ' per counter.
            Dim lastCounterEntry = (From i In counterDb.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName And Not i.Yearly_Update Order By i.ID Descending Select i).FirstOrDefault
            For Each Row As DataRow In dtDetail.Rows
                If Row.Item("PayType") = "CASH" Then
                    If Row.Item("PayType") = "CASH" Then
                        Dim staffEntry As New Tbl_StaffMaster
                        With staffEntry
                            .Sr_No = If(lastCounterEntry IsNot Nothing, lastCounterEntry.Sr_No + 1, 1)
                            .P_Date = Date.Now
                            .Billing_Counter = strBilling_Counter
                            .UserName = _UserName
                            .Type = "BUY"
                            .Amount = Convert.ToDouble(Row.Item("Amount"))
                            .Cr_Dr = "CR"
                            .Opening_Amount = If(lastUserEntry Is Nothing, 0, Convert.ToDouble(lastUserEntry.Closing_Amount))
                            ' For example, a previous closing balance of 1000 and a cash payment
                            ' of 250 give an opening of 1000 and a closing of 1250.
                            .Closing_Amount = If(lastUserEntry Is Nothing, 0, Convert.ToDouble(lastUserEntry.Closing_Amount)) + Convert.ToDouble(Row.Item("Amount"))
                            If lastUserEntry IsNot Nothing Then .Sift_No = lastUserEntry.Sift_No
                            .Remark = ""
                            ' When Invoice_ID is empty, the current sale invoice ID is used;
                            ' otherwise the number after Invoice_ID is padded and prefixed.
                            If Invoice_ID.ToString = "" Then
                                .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                            Else
                                .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Val(Invoice_ID.ToString) + 1)
                            End If

                            .Company_Code = _CompanyCode
                        End With
                        db1.Tbl_StaffMasters.InsertOnSubmit(staffEntry)
                        ' Each row is submitted and then becomes the previous entry, so a second
                        ' cash row gets the next Sr_No and opens at the first row's closing
                        ' balance.
                        db1.SubmitChanges()
                        lastUserEntry = staffEntry
                        lastCounterEntry = staffEntry
                    End If
                End If
            Next
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "---Pos Seve Staff Master---" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
