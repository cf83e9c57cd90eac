' Records sale effects in two per-business ledgers for the business picked in LookUpEdit1 under
' _CompanyCode. GiftVoucharLedger credits gift points from the gift card band that the sale total
' falls in, first creating a zero opening row for a business with no gift history.
' Linq_Management_ForNew debits the sale total from the balance ledger. Both take the row with the
' highest id as the latest running balance and add the new amount to it. Both build Doc_No from
' Invoice_ID in the same way and write failures to Setting\log.txt instead of raising them.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Imports System.Math
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports Workstation
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraLayout
Imports Bunifu
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports Brasatix_POS_And_Accounting_Software.Image_Processing
Imports System.Text
Imports System.ServiceModel
Imports System.Configuration
Imports DevExpress.XtraEditors.Mask
Imports System.Drawing.Printing
Imports System.ServiceModel.Description
Imports DevExpress.Utils

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub GiftVoucharLedger()
        Try
            ' Runs only when the company's IsGift is on. Val gives -1 for True, and 0 for False or
            ' for text that isn't numeric.
            If Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "IsGift")) <> 0 Then
                Dim dc As New DataClasses1DataContext
                ' Sales to the business named "Visitor" earn no gift points, so nothing is written
                ' for them.
                If CType((From i In dc.linqBusinesses Where i.id = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault, linqBusiness).Business_Name = "Visitor" Then
                    Exit Sub
                End If


                ' With no gift detail rows for this business yet, a master row and a zero
                ' "Opening" detail are saved first, so the lookup below always has a previous
                ' closing balance to build on.
                If CType((From i In dc.GiftLedgerDetails Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault, GiftLedgerDetail) Is Nothing Then
                    Dim giftLedger As New GiftLedgerMaster With {.CreditDebit = 0, .Company_Code = _CompanyCode, .Business_Id = Val(LookUpEdit1.EditValue)}
                    dc.GiftLedgerMasters.InsertOnSubmit(giftLedger)
                    dc.SubmitChanges()

                    Dim openingEntry As New GiftLedgerDetail
                    With openingEntry
                        .Date = Now()
                        .Type = "Opening"
                        .Note = "Opening with Credit"
                        .Doc_No = "Not Available"
                        .Company_Code = _CompanyCode
                        .Identy = Val(LookUpEdit1.EditValue)
                        ' New Int32 is 0, so the opening row starts with zero credit, debit and
                        ' balance.
                        .Credit = New Int32
                        .Debit = New Int32
                        .Closing_Balance = New Int32
                    End With

                    dc.GiftLedgerDetails.InsertOnSubmit(openingEntry)
                    dc.SubmitChanges()
                End If


                ' This query runs after any opening insert, so on a first sale it returns the
                ' opening row and its closing balance of 0.
                Dim lastGiftEntry As GiftLedgerDetail = (From i In dc.GiftLedgerDetails Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                If lastGiftEntry IsNot Nothing Then
                    Dim c As New NewsDBMLDataContext
                    ' Picks the band whose From_Value..To_Value range holds the sale total as a
                    ' whole number, taking the highest Id when ranges overlap. For example, a
                    ' total of 750 matches a 500 to 999 band.
                    Dim giftBand As Set_GiftCardValue = (From i In c.Set_GiftCardValues Where i.Company_Code = _CompanyCode And i.From_Value <= Convert.ToInt32(GetTotal(colTotalAmt_)) And i.To_Value >= Convert.ToInt32(GetTotal(colTotalAmt_)) Order By i.Id Descending Select i).FirstOrDefault

                    ' If no band covers the total, no gift credit is recorded for this sale.
                    If giftBand IsNot Nothing Then

                        Dim giftEntry As New GiftLedgerDetail
                        With giftEntry
                            .Date = DateTime.Now
                            .Type = "" 'Only customer new sale invoice, sale return, gift voucher add ect record credit and debit here as per total entry.
                            .Note = giftBand.Point.ToString + " Ruppes Credit added"

                            ' An empty Invoice_ID falls back to the invoice id on the sale invoice
                            ' binding's current row.
                            If Invoice_ID.ToString = "" Then
                                .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                            Else
                                ' zeroPattern is used as a custom numeric format and must be set before this
                                ' runs. For example, "00000" with invoice 42 gives the prefix
                                ' followed by "00042".
                                .Doc_No = _NewSalePrefix + String.Format("{0:" + zeroPattern.ToString + "}", Invoice_ID)
                            End If

                            .Company_Code = _CompanyCode
                            .Identy = Val(LookUpEdit1.EditValue)
                            .Credit = giftBand.Point
                            ' Adds the points to the previous running balance. For example, a last
                            ' closing balance of 150 and a band Point of 20 give 170. Debit is
                            ' left unset on credit rows.
                            .Closing_Balance = Convert.ToDouble(lastGiftEntry.Closing_Balance) + giftBand.Point
                        End With
                        dc.GiftLedgerDetails.InsertOnSubmit(giftEntry)
                        dc.SubmitChanges()

                    End If
                End If
            End If
        Catch ex As Exception
            ' The log entry holds the method label, the message and the stack trace from its last
            ' "c" onward.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", _
            Environment.NewLine + "Pos GiftVoucharLedger Function" + Environment.NewLine + ex.Message.ToString + _
   ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Adds a "Sale Item" debit for the current sale total to the selected business's balance
    ''' ledger.
    ''' </summary>
    Public Sub Linq_Management_ForNew()
        Try
            Dim dc As New DataClasses1DataContext
            Dim lastEntry As Business_Balance_Ledger = (From i In dc.Business_Balance_Ledgers Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            ' A debit is written only when the business already has a ledger row. Unlike the gift
            ' ledger, no opening row is created here, so a first sale leaves no entry.
            If lastEntry IsNot Nothing Then

                Dim ledgerEntry As New Business_Balance_Ledger
                With ledgerEntry
                    .Date = DateTime.Now
                    .Type = "Sale Item" 'Only customer new sale invoice, sale return, gift voucher add ect record credit and debit here as per total entry.
                    .Note = GetTotal(colTotalAmt_).ToString + " Ruppes debit added"
                    If Invoice_ID.ToString = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                    Else
                        .Doc_No = _NewSalePrefix + String.Format("{0:" + zeroPattern.ToString + "}", Invoice_ID)
                    End If
                    .Company_Code = _CompanyCode
                    .Identy = Val(LookUpEdit1.EditValue)
                    .Debit = GetTotal(colTotalAmt_)
                    If lastEntry IsNot Nothing Then
                        ' The running balance falls by the sale total. For example, a last closing
                        ' balance of 500 and a total of 120 give 380.
                        .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) - GetTotal(colTotalAmt_)
                    Else
                        .Closing_Balance = -GetTotal(colTotalAmt_)
                    End If

                End With
                dc.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                dc.SubmitChanges()

            End If
        Catch ex As Exception
            ' Failures are appended to the same log file under this method's label and are not
            ' shown to the user.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", _
                     Environment.NewLine + "Pos Linq_Management_ForNew" + Environment.NewLine + ex.Message.ToString + _
            ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
End Class
