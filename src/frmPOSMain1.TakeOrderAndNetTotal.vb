' Completes a point-of-sale sale and keeps the net total label up to date. The take-order button
' either opens the payment-option panel or builds the next invoice number and then runs the
' inventory, sale, staff cash, payment, ledger and receipt saves in turn before resetting the
' screen. The invoice ID, zero pattern and sale prefix are shared form state that every save
' reads, so numbering must come first. The net total is recomputed whenever the item total or
' overall discount label changes, and the discount button sets that discount through the sale
' invoice binding. Barcode entry filters the tile view and adds the match as if its tile were
' pressed.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.Utils.Menu
Imports System.Text
Imports DevExpress.XtraReports.UI
Imports System.IO
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Adds a cash-drawer row for the current counter only when the payment type is "Cash"; other
    ''' payment types save nothing. The opening amount is this user's last closing amount, and the
    ''' closing amount adds the sale total from LabelControl10. For example, a last closing of 500
    ''' and a total of 240 give a row that opens at 500 and closes at 740. Errors are appended to
    ''' the log file and swallowed.
    ''' </summary>
    Sub Save_StaffMaster()
        Try

            Dim db As New DataClasses1DataContext
            Dim checkstaff As Tbl_StaffMaster = db.Tbl_StaffMasters.Where(Function(i) i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).FirstOrDefault()
            ' The counter name stored in the row is the first line of BillingCounter.txt in the
            ' application folder, found by stripping the release build subfolder from the startup
            ' path. If the file is absent, the name stays empty.
            Dim locationfilepath As String = Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim path As String = locationfilepath & "\BillingCounter.txt"
            Dim Billingcounter As String = ""
            If File.Exists(locationfilepath & "\BillingCounter.txt") Then
                Dim reader As TextReader = New StreamReader(path)
                Billingcounter = reader.ReadLine
                reader.Close()
            End If
            ' lastCounterEntry is the counter's latest row from any user and only drives the Sr_No sequence.
            ' checkstaff is this user's latest row and supplies the opening and closing amounts.
            Dim lastCounterEntry As Tbl_StaffMaster = db.Tbl_StaffMasters.Where(Function(i) i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).FirstOrDefault()
            Dim objstaffmasterpayment As New Tbl_StaffMaster
            If CmdPayment.Text = "Cash" Then
                With objstaffmasterpayment
                    If lastCounterEntry IsNot Nothing Then
                        ' Sr_No continues the counter's sequence across all users, and the first
                        ' row for a counter gets 1.
                        .Sr_No = lastCounterEntry.Sr_No + 1
                    Else
                        .Sr_No = 1
                    End If
                    .P_Date = Date.Now
                    .Billing_Counter = Billingcounter
                    .UserName = _UserName
                    .Type = "BUY"
                    .Amount = Convert.ToDouble(LabelControl10.Text)
                    .Cr_Dr = "CR"
                    .Opening_Amount = Convert.ToDouble(checkstaff.Closing_Amount)
                    .Closing_Amount = Convert.ToDouble(checkstaff.Closing_Amount) + Convert.ToDouble(LabelControl10.Text)
                    .Sift_No = checkstaff.Sift_No
                    .Remark = ""

                    ' When Invoice_ID's text is empty, the number is read from the bound sale
                    ' invoice row. Otherwise it is rebuilt with the same prefix-plus-next-number
                    ' formula used in SimpleButton2_Click, so the two places must stay in step.
                    If Invoice_ID.ToString = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                    Else
                        .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", CDbl(Invoice_ID.ToString) + 1)
                    End If
                    .Company_Code = _CompanyCode
                End With
                db.Tbl_StaffMasters.InsertOnSubmit(objstaffmasterpayment)
                db.SubmitChanges()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---Pos Save Staff Master---" + Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Records the sale total and payment type. If a business is chosen in LookUpEdit1, it then
    ''' adds a ledger credit and a receipt unless the payment type is "ON A/C". Each insert is
    ''' submitted on its own, so a failure partway leaves the earlier rows saved; the error is
    ''' logged and swallowed.
    ''' </summary>
    Sub Save_PaymentOption()
        Try
            Dim db As New DataClasses1DataContext
            Dim objpayments As New tblPaymentOption
            With objpayments
                .Company_Code = _CompanyCode
                .User_ID = _UserName
                .Amount = Convert.ToDouble(LabelControl10.Text)
                .PayType = CmdPayment.Text.ToString
                .Detail = ""
                .Tra_ID = ""
                If Invoice_ID.ToString = "" Then
                    .Invoice_ID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                Else
                    .Invoice_ID = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", CDbl(Invoice_ID.ToString) + 1)
                End If
                .Counter_Name = GblCounterName
            End With
            db.tblPaymentOptions.InsertOnSubmit(objpayments)
            db.SubmitChanges()
            If LookUpEdit1.EditValue.ToString <> "" Then
                ' The ledger credit is added only when the business already has a ledger row,
                ' because its closing balance is that row's closing balance plus the sale total,
                ' e.g. 1000 plus 240 gives 1240.
                Dim checklast As Business_Balance_Ledger = db.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault()

                If checklast IsNot Nothing Then
                    Dim objbusinessave As New Business_Balance_Ledger
                    If CmdPayment.Text = "ON A/C" Then
                    Else
                        With objbusinessave
                            .Date = Date.Now
                            .Type = "Sale Item"
                            .Note = Convert.ToDouble(LabelControl10.Text).ToString & "Ruppes Credit added"
                            If Invoice_ID.ToString = "" Then
                                .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                            Else
                                .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", CDbl(Invoice_ID.ToString) + 1)
                            End If
                            .Company_Code = _CompanyCode
                            .Identy = Val(LookUpEdit1.EditValue)
                            .Credit = Convert.ToDouble(LabelControl10.Text)
                            .Closing_Balance = Convert.ToDouble(checklast.Closing_Balance) + Convert.ToDouble(Convert.ToDouble(LabelControl10.Text))
                        End With

                        db.Business_Balance_Ledgers.InsertOnSubmit(objbusinessave)
                        db.SubmitChanges()
                    End If
                End If

                ' Unlike the ledger credit, the receipt does not need an earlier row for the
                ' business; its number comes from GETCODE_Receipt.
                Dim objnew As New tblReceipt
                If CmdPayment.Text = "ON A/C" Then
                Else
                    With objnew
                        .BusinessName = Val(LookUpEdit1.EditValue)
                        .Date = Date.Now
                        .Amount = Convert.ToDouble(LabelControl10.Text)
                        .PaymentMethod = CmdPayment.Text.ToString
                        .CompanyCode = _CompanyCode
                        .ReceiptNumber = GETCODE_Receipt()
                        If Invoice_ID.ToString = "" Then
                            .Invoice_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                        Else
                            .Invoice_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", CDbl(Invoice_ID.ToString) + 1)
                        End If

                    End With
                    db.tblReceipts.InsertOnSubmit(objnew)
                    db.SubmitChanges()
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---Pos Save_PaymentOption---" + Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try

            ' With the pay-option box unchecked, the sale is saved at once with the single payment
            ' type in CmdPayment. With it checked, only the payment panel is shown with the total
            ' and discount, and nothing is saved here.
            If ChkPayOption.Checked = False Then
                ' An empty item grid ends the handler before any save or numbering.
                If GridView5.DataRowCount = 0 Then Exit Sub
                ' globalchangenames is held False while the saves run and set back to True after
                ' them, including in the Catch.
                globalchangenames = False

                Dim db As New DataClasses1DataContext
                Dim lastInvoice As Sale_Invoice = db.Sale_Invoices.Where(Function(i) i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault()

                ' zeroPattern becomes a format pattern of _InvoiceLength zeros, e.g. "00000" for 5.
                ' Save_StaffMaster and Save_PaymentOption use it for Doc_No, so it must be built
                ' before they run.
                zeroPattern.Clear()
                For int As Integer = 1 To _InvoiceLength
                    zeroPattern.Append("0")
                Next

                ' With no earlier invoice for the company, Invoice_ID and the bound invoice number
                ' are left as they were.
                If lastInvoice IsNot Nothing Then

                    Dim strHaystack As String
                    strHaystack = lastInvoice.Invoice_ID
                    ' The prefix is cut off the newest invoice ID and the rest read as a number.
                    ' With a prefix "S" and ID "S00042", Invoice_ID is 42, and the new sale gets
                    ' 43 formatted with zeroPattern, giving "S00043".
                    Invoice_ID = CInt(strHaystack.Substring(_NewSalePrefix.Length))
                    ' The company's "New Sale Last" counter and the bound invoice number both take
                    ' the next number, Invoice_ID plus 1.
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", CDbl(Invoice_ID.ToString) + 1)
                    SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", CDbl(Invoice_ID.ToString) + 1))
                End If
                ' Each Save_ method opens its own data context and nothing is rolled back. The
                ' others catch their own errors, but a saveinventory failure skips the rest and
                ' goes to the Catch below.
                saveinventory()
                Linq_Management_ForNew()
                Save_StaffMaster()
                Save_PaymentOption()
                save()
                globalchangenames = True
                ' After the saves, SimpleButton9_Click runs as if clicked, followed by rr and
                ' Fill_SaleAmt.
                SimpleButton9_Click(Nothing, Nothing)

                rr()
                Fill_SaleAmt()
            Else
                Gbl_Amount = CDbl(LabelControl10.Text)
                dtDetail = PayDetailTable()
                GridControl4.DataSource = dtDetail
                ' An empty overall-discount label is shown as 0.
                lblDiscount.Text = IIf(LabelControl12.Text <> "", LabelControl12.Text, 0.0)
                PnlPaymentOption.BringToFront()
                PnlPaymentOption.Visible = True

            End If


        Catch ex As Exception
            globalchangenames = True
            MessageBox.Show("Sale could not be completed: " & ex.Message)
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Take Order" + Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows ItemQuantity in a popup flyout labelled "Discount" and stores the entered text as the
    ''' invoice's OverAllDiscount. It then shows that value in LabelControl12, adding ".00" when it
    ''' has no decimal point, so "20" becomes "20.00". Changing LabelControl12 fires
    ''' gettingoverallvalues, which recomputes the net total.
    ''' </summary>
    Private Sub SimpleButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        Dim discountForm As New ItemQuantity
        discountForm.LabelControl3.Text = "Discount"
        Dim flyout As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(FindForm, discountForm)
        flyout.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
        flyout.ShowDialog()
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount", discountForm.TextEdit1.Text)

        LabelControl12.Text = IIf(GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString.Contains("."), GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString, GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString & ".00")
    End Sub
    ''' <summary>
    ''' The net total is LabelControl8 minus LabelControl12, and each is read as 0 when it is not a
    ''' number. LabelControl6 is read into totalDiscount but takes no part in the result.
    ''' </summary>
    Sub gettingoverallvalues()
        Dim totalDiscount, InvoiceAmount, overallDiscount
        Try
            totalDiscount = Convert.ToDouble(LabelControl6.Text)
        Catch ex As Exception
            totalDiscount = 0
        End Try
        Try
            InvoiceAmount = Convert.ToDouble(LabelControl8.Text)
        Catch ex As Exception
            InvoiceAmount = 0
        End Try
        Try
            overallDiscount = Convert.ToDouble(LabelControl12.Text)
        Catch ex As Exception
            overallDiscount = 0
        End Try
        ' The net total is first written with decimals, with ".00" added to whole numbers, so that
        ' its fractional digits can be cut out next.
        LabelControl10.Text = IIf((InvoiceAmount - overallDiscount).ToString.Contains("."), (InvoiceAmount - overallDiscount).ToString, (InvoiceAmount - overallDiscount).ToString & ".00")
        Try
            Dim roundUpValue As String
            ' The two digits after the point are stored as RoundUpValue, e.g. 75 from "240.75".
            ' With one decimal digit, as in "240.5", a zero is appended first, giving 50.
            roundUpValue = (LabelControl10.Text & "0").Substring((LabelControl10.Text.IndexOf(".") + 1), 2)
            ' A cut that fails or is not numeric is ignored, so the total label still shows.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "RoundUpValue", Convert.ToInt32(roundUpValue))
        Catch ex As Exception
        End Try
        Try
            LabelControl10.Text = Convert.ToInt32(IIf((InvoiceAmount - overallDiscount).ToString.Contains("."), (InvoiceAmount - overallDiscount).ToString, (InvoiceAmount - overallDiscount).ToString & ".00")).ToString
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Changes to LabelControl6 do not recompute anything; only LabelControl8 and LabelControl12
    ''' fire gettingoverallvalues.
    ''' </summary>
    Private Sub LabelControl6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl6.TextChanged


    End Sub

    Private Sub LabelControl8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl8.TextChanged
        gettingoverallvalues()
    End Sub

    Private Sub LabelControl12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl12.TextChanged
        gettingoverallvalues()
    End Sub

    ''' <summary>
    ''' On Enter, the text before the first "*" is matched as a prefix of SKU/Barcode in the tile
    ''' view. Quotes are doubled so the filter string stays valid. The split parts stay in the
    ''' shared strarr field while the item is added and are cleared afterwards.
    ''' </summary>
    Private Sub TextEdit2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit2.KeyDown
        If TextEdit2.Text = "" Then Exit Sub
        If e.KeyCode = Keys.Enter Then
            Dim savedFilter As String
            savedFilter = TileView1.ActiveFilterString


            Dim t As String = TextEdit2.Text

            strarr = t.Split(New Char() {"*"c})
            TileView1.ActiveFilterString = "StartsWith([SKU/Barcode], '" & strarr(0).Replace("'", "''") & "')"

            If TileView1.DataRowCount = 0 Then
                Msg("BarCode Item Not Available! Sorry")
            Else
                ' The item is added by running TileView1_ItemPress with no sender while the
                ' barcode filter is still applied.
                TileView1_ItemPress(Nothing, Nothing)
                TextEdit2.Text = ""
                Array.Clear(strarr, 0, strarr.Length)
                TextEdit2.Focus()
            End If
            ' The user's own tile filter is restored whether or not a barcode match was found.
            TileView1.ActiveFilterString = savedFilter
        End If
    End Sub

    Private Sub RepositoryItemButtonEdit4_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit4.ButtonClick
        ' Removes the selected item rows from the sale grid and then calls rr.
        GridView5.DeleteSelectedRows()
        rr()
    End Sub

End Class
