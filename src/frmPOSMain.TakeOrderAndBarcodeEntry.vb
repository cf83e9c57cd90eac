' Completes a sale on the POS screen and handles the order grid's discount, barcode and row
' buttons. The take-order handler can first confirm the customer's ledger balance. It then takes
' one of three paths: save a new sale under a number from the GetInvoiceNo stored procedure, open
' the payment-option panel instead, or, when GblSale is set, run the Edit* save calls on an
' existing sale. During saving, globalchangenames is held False and set back to True afterwards or
' on failure. Discount and total labels feed back into gettingoverallvalues through their
' TextChanged handlers. Row deletions of already-invoiced items are queued in iDeletedDictionary.
Imports System.Data.SqlClient
Imports JalteNix.DataClasses1DataContext
Imports System.Text
Imports System.Math
Imports System.IO
Imports DevExpress.XtraEditors


Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' The two top-level branches run the same save logic. The only difference is that a checked
    ''' CheckEdit5 first shows a balance check the cashier must accept. Any exception from a save
    ''' step falls through to the outer Catch, and the save calls after it do not run.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            If CheckEdit5.Checked = True Then
                Dim balanceDb As New DataClasses1DataContext
                ' The ledger row with the highest id for the chosen LookUpEdit1 identity and
                ' company is taken as the latest one, and its Closing_Balance is the balance
                ' shown. With no row the balance is 0.
                Dim lastEntry = (From i In balanceDb.Business_Balance_Ledgers
                             Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode
                             Order By i.id Descending).FirstOrDefault
                Dim Acc_CloseBal As String = 0
                If lastEntry IsNot Nothing Then
                    Acc_CloseBal = Convert.ToDouble(lastEntry.Closing_Balance)
                Else
                    Acc_CloseBal = 0
                End If
                Dim Outstading As Double = Convert.ToDouble(Acc_CloseBal) - Convert.ToDouble(LabelControl10.Text)
                ' Any answer other than Yes ends the handler with nothing saved.
                If XtraMessageBox.Show("Balance : " & Acc_CloseBal & vbCrLf &
                   "Amount  : " & LabelControl10.Text & vbCrLf &
                   "Outstading : " & Outstading,
                                       "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub


                ' The label text is compared with the number 0 by converting the text, so "0" or
                ' "0.00" both count as zero and stop the sale with a message.
                If LabelControl10.Text = 0 Then
                    Msg("Please Enter Price....!")

                    Exit Sub
                Else
                    ' GblSale True routes to the Edit* save calls; False means a new sale.
                    If GblSale = False Then
                        ' With ChkPayOption unchecked the sale is saved at once; checked, the
                        ' payment panel is shown and nothing is saved here.
                        If ChkPayOption.Checked = False Then
                            If GridView5.DataRowCount = 0 Then Exit Sub
                            ' Held False for the whole save sequence and set back to True after
                            ' the refresh calls, or in the outer Catch.
                            globalchangenames = False
                            Dim db = New DataClasses1DataContext
                            ' The last invoice is only checked for existence. When the company has
                            ' no invoice yet, GetInvoiceNo is not called and Invoice_ID and the
                            ' bound invoice fields are left as they are.
                            Dim lastInvoice = (From i In db.Sale_Invoices
                                      Where i.Company_Code = _CompanyCode
                                      Order By i.id Descending).FirstOrDefault
                            ' Builds a custom numeric format of _InvoiceLength zeros. For example,
                            ' a length of 5 gives "00000", and String.Format("{0:00000}", 42)
                            ' yields "00042", which goes after _NewSalePrefix. A length of 0
                            ' leaves the pattern empty and the number unpadded.
                            zeroPattern.Clear()
                            For i As Integer = 1 To _InvoiceLength
                                zeroPattern.Append("0")
                            Next
                            If lastInvoice IsNot Nothing Then
                                Dim conn = New SqlConnection(GblConectionString)
                                Try
                                    conn.Open()
                                    Dim cmd As New SqlCommand
                                    cmd.Connection = conn
                                    cmd.CommandType = CommandType.StoredProcedure
                                    cmd.CommandText = "GetInvoiceNo"
                                    cmd.Parameters.AddWithValue("@CompanyID", _CompanyCode)
                                    ' The output parameter is declared VarChar, and its value is
                                    ' converted to Integer at the assignment below. A non-numeric
                                    ' or null result throws and is handled by the Catch.
                                    cmd.Parameters.Add("@Retval", SqlDbType.VarChar, 5000)
                                    cmd.Parameters("@Retval").Direction = ParameterDirection.Output
                                    cmd.ExecuteNonQuery()
                                    Dim Retval As Integer = cmd.Parameters("@Retval").Value
                                    conn.Close()
                                    ' A result of zero or less ends the handler with no message
                                    ' and nothing saved.
                                    If Retval > 0 Then
                                        Invoice_ID = Retval
                                    Else
                                        Exit Sub
                                    End If
                                Catch ex As Exception
                                    conn.Close()
                                    Msg("Invoice number could not be fetched. The sale was not saved.")
                                    File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS GetInvoiceNo" + Environment.NewLine + ex.ToString)
                                    Exit Sub
                                End Try
                                ' Stores the raw number as the company's "New Sale Last" and the
                                ' padded, prefixed form as the current invoice's [Invoice ID].
                                ' This must happen before the save calls that follow.
                                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Invoice_ID.ToString)
                                SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID))
                            End If
                            ' The save calls run in this fixed order; an exception in one skips
                            ' every later one.
                            saveinventory() '' save inventory
                            Linq_Management_ForNew() '' Save Sale Invoice 
                            GiftVoucharLedger() '' Save GiftVouchar Against Sale
                            Save_StaffMaster() '' Save Staff Detail
                            Save_PaymentOption() '' Save Payment Option
                            save() '' Save Customer Ledger
                            globalchangenames = True
                            ' The refresh handler is called directly with Nothing for sender and
                            ' arguments.
                            SimpleButton9_Click(Nothing, Nothing) '' Refresh Grid
                            rr()
                            Fill_SaleAmt()

                        Else
                            ' Captures the total as Gbl_Amount, binds a fresh payment detail table
                            ' to GridControl4, and copies the total to lblDiscount (0.0 when the
                            ' label is empty) before showing the panel.
                            Gbl_Amount = CDbl(LabelControl10.Text)
                            dtDetail = PayDetailTable()
                            GridControl4.DataSource = dtDetail
                            lblDiscount.Text = IIf(LabelControl10.Text <> "", LabelControl10.Text, 0.0)
                            PnlPaymentOption.BringToFront()
                            PnlPaymentOption.Visible = True
                        End If

                    Else
                        ' The edit path fetches no invoice number and makes no GiftVoucharLedger
                        ' call. Afterwards GblSale and GblSalesID are reset, so the next sale
                        ' takes the new-sale path.
                        If GridView5.DataRowCount = 0 Then Exit Sub
                        globalchangenames = False
                        Editsaveinventory() '' save inventory
                        EditdLinq_Management_ForNew() '' Save Sale Invoice 
                        EditSave_StaffMaster() '' Save Staff Detail
                        EditSave_PaymentOption() '' Save Payment Option
                        EditSave() '' Save Customer Ledger
                        globalchangenames = True
                        SimpleButton9_Click(Nothing, Nothing) '' Refresh Grid
                        rr()
                        Fill_SaleAmt()
                        GblSale = False
                        GblSalesID = 0

                    End If
                End If
            Else
                ' Same sequence as above, without the balance confirmation.
                If LabelControl10.Text = 0 Then
                    Msg("Please Enter Price....!")

                    Exit Sub
                Else
                    If GblSale = False Then
                        If ChkPayOption.Checked = False Then
                            If GridView5.DataRowCount = 0 Then Exit Sub
                            globalchangenames = False
                            Dim db = New DataClasses1DataContext
                            Dim lastInvoice = (From i In db.Sale_Invoices
                                      Where i.Company_Code = _CompanyCode
                                      Order By i.id Descending).FirstOrDefault
                            zeroPattern.Clear()
                            For i As Integer = 1 To _InvoiceLength
                                zeroPattern.Append("0")
                            Next
                            If lastInvoice IsNot Nothing Then
                                Dim conn = New SqlConnection(GblConectionString)
                                Try
                                    conn.Open()
                                    Dim cmd As New SqlCommand
                                    cmd.Connection = conn
                                    cmd.CommandType = CommandType.StoredProcedure
                                    cmd.CommandText = "GetInvoiceNo"
                                    cmd.Parameters.AddWithValue("@CompanyID", _CompanyCode)
                                    cmd.Parameters.Add("@Retval", SqlDbType.VarChar, 5000)
                                    cmd.Parameters("@Retval").Direction = ParameterDirection.Output
                                    cmd.ExecuteNonQuery()
                                    Dim Retval As Integer = cmd.Parameters("@Retval").Value
                                    conn.Close()
                                    If Retval > 0 Then
                                        Invoice_ID = Retval
                                    Else
                                        Exit Sub
                                    End If
                                Catch ex As Exception
                                    conn.Close()
                                    Msg("Invoice number could not be fetched. The sale was not saved.")
                                    File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS GetInvoiceNo" + Environment.NewLine + ex.ToString)
                                    Exit Sub
                                End Try
                                SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", Invoice_ID.ToString)
                                SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID))
                            End If
                            saveinventory() '' save inventory
                            Linq_Management_ForNew() '' Save Sale Invoice 
                            GiftVoucharLedger() '' Save GiftVouchar Against Sale
                            Save_StaffMaster() '' Save Staff Detail
                            Save_PaymentOption() '' Save Payment Option
                            save() '' Save Customer Ledger
                            globalchangenames = True
                            SimpleButton9_Click(Nothing, Nothing) '' Refresh Grid
                            rr()
                            Fill_SaleAmt()

                        Else
                            Gbl_Amount = CDbl(LabelControl10.Text)
                            dtDetail = PayDetailTable()
                            GridControl4.DataSource = dtDetail
                            lblDiscount.Text = IIf(LabelControl10.Text <> "", LabelControl10.Text, 0.0)
                            PnlPaymentOption.BringToFront()
                            PnlPaymentOption.Visible = True
                        End If

                    Else
                        If GridView5.DataRowCount = 0 Then Exit Sub
                        globalchangenames = False
                        Editsaveinventory() '' save inventory
                        EditdLinq_Management_ForNew() '' Save Sale Invoice 
                        EditSave_StaffMaster() '' Save Staff Detail
                        EditSave_PaymentOption() '' Save Payment Option
                        EditSave() '' Save Customer Ledger
                        globalchangenames = True
                        SimpleButton9_Click(Nothing, Nothing) '' Refresh Grid
                        rr()
                        Fill_SaleAmt()
                        GblSale = False
                        GblSalesID = 0
                    End If
                End If

            End If

        Catch ex As Exception
            ' A save step that failed stops the sale; the cashier is told, and customer changes
            ' are followed again.
            globalchangenames = True
            MessageBox.Show("Sale could not be completed: " & ex.Message)
            ' The log entry holds the message plus the stack trace from its last "c" character
            ' onward.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Take Order" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Shows the ItemQuantity flyout, relabelled "Discount", as a modal dialog. Whatever its
    ''' TextEdit1 holds on close becomes the invoice's OverAllDiscount.
    ''' </summary>
    Private Sub SimpleButton5_Click_1(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Try

            Dim f As New ItemQuantity
            f.LabelControl3.Text = "Discount"
            Dim fly = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, f)
            fly.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
            fly.ShowDialog()
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount", f.TextEdit1.Text)

            ' Appends ".00" when the stored discount has no decimal point, so "15" shows as
            ' "15.00" while "12.5" stays as is. Setting this label fires
            ' LabelControl12_TextChanged, which recomputes the totals.
            LabelControl12.Text = IIf(GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString.Contains("."), GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString, GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "OverAllDiscount").ToString + ".00")

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS SIMPLEBUTTON5_CLICK_1" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try
    End Sub


    ''' <summary>
    ''' A change to this label triggers a recompute of the overall values; a failure is only logged,
    ''' not shown.
    ''' </summary>
    Private Sub LabelControl8_TextChanged(sender As Object, e As EventArgs) Handles LabelControl8.TextChanged
        Try
            gettingoverallvalues()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS LABELCONTROL8_TEXTCHANGED" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try


    End Sub

    ''' <summary>
    ''' Recomputes the overall values whenever the discount label changes, for example after
    ''' SimpleButton5 sets it.
    ''' </summary>
    Private Sub LabelControl12_TextChanged(sender As Object, e As EventArgs) Handles LabelControl12.TextChanged
        Try
            gettingoverallvalues()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS LABELCONTROL12_TEXTCHANGED" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try

    End Sub

    ''' <summary>
    ''' Barcode entry acts only on Enter with non-empty text.
    ''' </summary>
    Private Sub TextEdit2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit2.KeyDown

        Try


            If TextEdit2.Text = "" Then Exit Sub
            If e.KeyCode = Keys.Enter Then
                Dim savedFilter As String
                savedFilter = TileView1.ActiveFilterString
                Dim s As String
                s = TextEdit2.Text
                ' The input is split on "*" into the form field strarr, and only the first part is
                ' used as the barcode. For example, "8901234*3" gives strarr(0) = "8901234" and
                ' strarr(1) = "3". The array stays filled while TileView1_ItemClick runs.
                strarr = s.Split("*")
                ' Single quotes are doubled so a barcode such as O'Neil becomes 'O''Neil' inside
                ' the filter string.
                TileView1.ActiveFilterString = "([SKU/Barcode]= '" + strarr(0).Replace("'", "''") + "')"
                If TileView1.DataRowCount = 0 Then
                    Msg("BarCode Item Not Available! Sorry")
                Else
                    ' The tile click handler is called with Nothing arguments while the barcode
                    ' filter is still applied to TileView1.
                    TileView1_ItemClick(Nothing, Nothing)
                    TextEdit2.Text = ""

                    ' Array.Clear sets each element to Nothing but keeps the array's length.
                    Array.Clear(strarr, 0, strarr.Length)
                    TextEdit2.Focus()
                End If
                ' The user's own filter is restored whether or not the barcode matched.
                TileView1.ActiveFilterString = savedFilter
            End If

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS TEXTEDIT2_KEYDOWN" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Removes the order grid's selected rows. When the focused row already carries an invoice
    ''' code, a DeletedList entry with its item, quantity and invoice is queued in
    ''' iDeletedDictionary first; rows with a blank code (id 0) are only removed. rr then runs on
    ''' the remaining rows.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit4_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit4.ButtonClick
        Try
            Dim id As Integer
            If GridView5.GetFocusedRowCellValue(colInvoiceCode).ToString = "" Then
                id = 0
            Else
                id = CInt(GridView5.GetFocusedRowCellValue(colInvoiceCode))
            End If
            Dim i = New DeletedList With _
            {
                .ItemID = CInt(GridView5.GetFocusedRowCellValue(colItem)),
                 .ItemQuantity = CDbl(GridView5.GetFocusedRowCellValue(colQuantity)),
                 .InvoicrID = id
            }
            If (i.InvoicrID <> 0) Then
                iDeletedDictionary.Add(i)

            End If
            GridView5.DeleteSelectedRows()
            rr()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS REPOSITORYITEMBUTTONEDIT4_BUTTONCLICK" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Records the focused row's item as EditRecordID and opens the itemdetails popup preloaded
    ''' with four column values from that row. Nothing is read back from the popup here.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit5_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit5.ButtonClick
        Try
            EditRecordID = GetRowValue(GridView5, colItem)
            Dim f As New itemdetails
            f.TextEdit15.Text = GetRowValue(GridView5, colGSTDiscount)
            f.TextEdit16.Text = GetRowValue(GridView5, GridColumn2)
            f.TextEdit17.Text = GetRowValue(GridView5, GridColumn9)
            f.TextEdit18.Text = GetRowValue(GridView5, colTaxableValues)
            Dim fly = New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, f)
            fly.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.Popup
            fly.ShowDialog()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS REPOSITORYITEMBUTTONEDIT5_BUTTONCLICK" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

End Class
