' Posts adjustment rows to the party ledger and to the gift points ledger when a saved invoice is
' edited. Both methods take the party id from LookUpEdit1 and the company from _CompanyCode. Each
' compares the form's Oldvalue with the current GetTotal(colTotalAmt_) and files its row under
' OldInvoice, so those must hold the edited invoice's values before either method is called. Each
' new row builds on the newest existing row's Closing_Balance, and nothing is written if the party
' has no row yet. Failures are appended to Setting\log.txt and rethrown.
Imports Bunifu
Imports System.IO
Imports DevExpress.XtraBars
Imports BunifuAnimatorNS
Imports Newtonsoft.Json
Imports RestSharp
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Windows.Forms
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Adds one Business_Balance_Ledger row for the change in invoice total. A lower total is
    ''' credited and raises the closing balance, while a higher one is debited and lowers it.
    ''' </summary>
    Public Sub EditdLinq_Management_ForNew()
        Try
            Dim db = New DataClasses1DataContext()

            ' The newest row by id carries the running balance that the new row builds on.
            Dim lastEntry = (From i In db.Business_Balance_Ledgers
                               Where i.Identy = Val(LookUpEdit1.EditValue) And
                             i.Company_Code = _CompanyCode
                               Order By i.id Descending
                               Select i).FirstOrDefault()
            If lastEntry Is Nothing Then Return

            Dim ledgerEntry As New Business_Balance_Ledger
            With ledgerEntry
                .Date = Date.Now
                .Type = "Sale Item Adjust"
                ' This default note stays when the totals are equal, and in that case no credit or
                ' debit is set.
                .Note = GetTotal(colTotalAmt_).ToString + " Ruppes debit added"
                ' Example: Oldvalue 500 and a current total of 300 give a credit of 200.
                If Oldvalue > GetTotal(colTotalAmt_) Then
                    Dim difference As Object = Oldvalue - GetTotal(colTotalAmt_)
                    .Note = difference.ToString + "Ruppes cleared from sale"
                    .Credit = difference
                Else
                    If Oldvalue < GetTotal(colTotalAmt_) Then
                        Dim difference As Object = GetTotal(colTotalAmt_) - Oldvalue
                        .Note = difference.ToString + " Ruppes added from sale"
                        .Debit = difference
                    End If
                End If
                .Doc_No = OldInvoice
                .Company_Code = _CompanyCode
                .Identy = Val(LookUpEdit1.EditValue)
                .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance)
                ' The same comparison is repeated for the balance. With a last closing balance of
                ' 1000, the 200 credit above gives 1200. Oldvalue 300 against a total of 500
                ' debits 200 and gives 800. Equal totals keep 1000.
                If Oldvalue > GetTotal(colTotalAmt_) Then
                    Dim difference As Object = Oldvalue - GetTotal(colTotalAmt_)

                    .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + (difference)
                Else
                    If Oldvalue < GetTotal(colTotalAmt_) Then
                        Dim difference As Object = GetTotal(colTotalAmt_) - Oldvalue
                        .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + (-difference)
                    End If
                End If

            End With
            db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
            db.SubmitChanges()
        Catch ex As Exception
            ' Logs the message and the part of the stack trace from its last "c" onward, then
            ' rethrows so the caller still sees the failure.
            File.AppendAllText(Application.StartupPath & "" & "\\Setting\\" & "log.txt", Environment.NewLine & "POS EDITDLINQ_MANAGEMENT_FORNEW" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw

        End Try
    End Sub

    ''' <summary>
    ''' Posts a gift points adjustment only when the current company row has IsGift set and the
    ''' selected party is not the one named Visitor.
    ''' </summary>
    Public Sub EditGiftVoucharLedger()
        Try
            If Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "IsGift")) <> 0 Then
                Dim db = New DataClasses1DataContext()
                If (From i In db.linqBusinesses
                    Where i.id = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode
                    Order By i.id Descending
                    Select i).FirstOrDefault().Business_Name = "Visitor" Then
                    Return
                End If
                Dim lastGiftEntry = (From i In db.GiftLedgerDetails
                                Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode
                                Order By i.id Descending
                                Select i).FirstOrDefault()
                If lastGiftEntry IsNot Nothing Then
                    Dim linqpos As NewsDBMLDataContext = New NewsDBMLDataContext
                    ' The band lookup uses a second data context. The total is rounded to a whole
                    ' number and must fall within From_Value to To_Value inclusive. If several
                    ' bands match, the newest by Id wins, and no matching band means no row is
                    ' written.
                    Dim giftBand = (From i In linqpos.Set_GiftCardValues
                                 Where i.Company_Code = _CompanyCode And (i.From_Value <= Convert.ToInt32(GetTotal(colTotalAmt_)) And i.To_Value >= (Convert.ToInt32(GetTotal(colTotalAmt_))))
                                 Order By i.Id Descending
                                 Select i).FirstOrDefault()
                    If giftBand IsNot Nothing Then
                        Dim giftEntry As New GiftLedgerDetail
                        With giftEntry
                            .Date = Date.Now
                            .Type = ""
                            .Doc_No = OldInvoice
                            .Company_Code = _CompanyCode
                            .Identy = Val(LookUpEdit1.EditValue)
                            ' When the totals are equal, the entry keeps this closing balance and
                            ' gets no note, credit or debit.
                            .Closing_Balance = Convert.ToDouble(lastGiftEntry.Closing_Balance)
                            ' As on a sale, the gift closing balance moves by the band's points:
                            ' a lower total takes them back, a higher one credits them.
                            If Oldvalue > GetTotal(colTotalAmt_) Then
                                .Note = giftBand.Point.ToString + "Ruppes Debit added"
                                ' The band's whole point value is posted, not the difference in
                                ' totals. For example, a band worth 50 points moves the balance by
                                ' 50 whatever the size of the edit.
                                .Debit = giftBand.Point
                                .Closing_Balance = Convert.ToDouble(lastGiftEntry.Closing_Balance) - giftBand.Point
                            Else
                                If Oldvalue < GetTotal(colTotalAmt_) Then
                                    .Note = giftBand.Point.ToString + " Ruppes Credit added"
                                    .Credit = giftBand.Point
                                    .Closing_Balance = Convert.ToDouble(lastGiftEntry.Closing_Balance) + giftBand.Point
                                End If
                            End If
                        End With
                        ' Only db is submitted, because the band context is only queried here.
                        db.GiftLedgerDetails.InsertOnSubmit(giftEntry)
                        db.SubmitChanges()
                    End If
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "" & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos GiftVoucharLedger Function" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw
        End Try
    End Sub
End Class
