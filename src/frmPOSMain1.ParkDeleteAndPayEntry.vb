' Handles two things on the point-of-sale control: parked invoices and the entry of payments.
' Unpark-and-delete copies a parked invoice's Park_List1 item rows into the sale grid (GridView5),
' recalculating after each line, and then deletes the Park header and item rows. Delete removes
' the same records without loading them. Each payment-type button opens the detail panel, sets
' lbltype and suggests a whole-number amount. btn_ok then adds a row to dtDetail keyed on that
' label, shows it in GridControl4 and enables settlement once payments plus discount equal the
' bill. Failures are appended to log.txt in the Setting folder.
Imports DevExpress.Office.History
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Linq
Imports JalteNix.DrateNex_OfficeDataSetTableAdapters
Imports System.IO
Imports System.Data.OleDb
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Loads the parked invoice selected in GridView4 back into the sale grid and then removes it
    ''' from park storage. CInt throws if the selected invoice cell is empty, and the Catch logs
    ''' that.
    ''' </summary>
    Private Sub SimpleButton14_Click(sender As System.Object, e As System.EventArgs) Handles btnUnparkandDel.Click
        Try
            Dim invoiceId = CInt(GetRowValue(GridView4, colInvoiceID))
            Dim dbDataContext As New DataClasses1DataContext
            ' AsEnumerable reads Park_List1 rows into memory and filters them there. The query is
            ' deferred, so it runs again in each For Each that uses it.
            Dim datasource = (From i In dbDataContext.Park_List1s.AsEnumerable Where i.Invoice_ID = CInt(invoiceId) Select i)
            If datasource Is Nothing Then
                Exit Sub
            Else
                ' The sort is cleared and the sale item table emptied before the parked lines are
                ' added, so the parked invoice's lines are not mixed into the rows already
                ' present.
                GridView5.ClearSorting()
                DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
                For Each i In datasource
                    GridView5.AddNewRow()
                    SetRowValue(GridView5, colItem, i.Item)
                    SetRowValue(GridView5, colType, i.Type)
                    SetRowValue(GridView5, colWithoutGSTRate_New, i.Saving)
                    SetRowValue(GridView5, GridColumn1, i.HSN_SAC)
                    SetRowValue(GridView5, colQuantity, i.Quantity)
                    ' The weight column receives the stored quantity converted to Double, the same
                    ' figure as the quantity column.
                    SetRowValue(GridView5, colposweight, CDbl(i.Quantity))
                    SetRowValue(GridView5, GridColumn2, i._1_Rate)
                    SetRowValue(GridView5, GridColumn3, i._1_Discount)
                    SetRowValue(GridView5, colTotalDiscount, i.Total_Discount)
                    SetRowValue(GridView5, colTaxableValues, i.Taxable_Values)
                    ' The taxable value fills both the taxable column and the pre-GST total
                    ' column.
                    SetRowValue(GridView5, colwithoutGSTTotal, i.Taxable_Values)

                    SetRowValue(GridView5, colTotalAmt_, i.Total_Amt_)
                    SetRowValue(GridView5, colCGST, i.CGST)
                    SetRowValue(GridView5, colCGSTAmt_, i.CGST_Amt_)
                    SetRowValue(GridView5, colSGST, i.SGST)
                    SetRowValue(GridView5, colSGSTAmt_, i.SGST_Amt_)
                    SetRowValue(GridView5, colIGST, i.IGST)
                    SetRowValue(GridView5, colIGSTAmt_, i.IGST_Amt_)
                    SetRowValue(GridView5, colCESS, i.CESS)
                    SetRowValue(GridView5, colCESSAmt_, i.CESS_Amt_)
                    ' A line counts as weighed when its item asks for a weight, as on the line added.
                    SetRowValue(GridView5, colweightfrommachine, ItemAsksWeight(i.Item))
                    ' Saving is written to both colWithoutGSTRate_New and stablerate.
                    SetRowValue(GridView5, stablerate, i.Saving)
                    SetRowValue(GridView5, colmesure, i.mesure)

                    ' The edit handler, row commit, rr and the overall totals run once for each
                    ' parked line, so the totals are refreshed item by item rather than once at
                    ' the end.
                    LeaveOrEditvalueEvent()
                    GridView5.UpdateCurrentRow()
                    Call rr()
                    gettingoverallvalues()

                Next

                ' Park stores Invoice_ID as text, so the integer ID is converted before matching,
                ' and the header must also belong to the current company code.
                Dim datasource4 = (From i In dbDataContext.Parks Where i.Invoice_ID = Convert.ToString(invoiceId) And i.Company_Code = _CompanyCode Select i).FirstOrDefault
                ' Without a matching header there is no header to delete; the park rows of the
                ' items already loaded into the grid are still removed below.
                If datasource4 IsNot Nothing Then
                    dbDataContext.Parks.DeleteOnSubmit(datasource4)
                    dbDataContext.SubmitChanges()
                End If
                ' Each item row is marked for deletion and submitted on its own, so a failure
                ' partway through leaves the earlier deletions committed.
                For Each r In datasource
                    dbDataContext.Park_List1s.DeleteOnSubmit(r)
                    dbDataContext.SubmitChanges()
                Next

                datasource = Nothing
                ' Once the invoice is loaded and its park records are gone, the three panel
                ' controls are re-enabled and Panel1 and Panel2 are hidden.
                PanelControl3.Enabled = True
                PanelControl1.Enabled = True
                PanelControl12.Enabled = True
                Panel1.Visible = False
                Panel2.Visible = False
            End If
        Catch ex As Exception
            ' The log entry names the button so the failing action can be told apart in the shared
            ' log file.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnUnparkandDel" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Discards the selected parked invoice without loading its items. The header is deleted and
    ''' submitted first, then the item rows one by one.
    ''' </summary>
    Private Sub SimpleButton15_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim dbDataContext As New DataClasses1DataContext
            Dim invoiceId = CInt(GetRowValue(GridView4, colInvoiceID))
            Dim datasource4 = (From i In dbDataContext.Parks Where i.Invoice_ID = invoiceId.ToString And i.Company_Code = _CompanyCode Select i).FirstOrDefault
            dbDataContext.Parks.DeleteOnSubmit(datasource4)
            dbDataContext.SubmitChanges()
            ' Item rows match on the integer Invoice_ID, while the header matched on its text form
            ' and company code.
            Dim datasource = (From i In dbDataContext.Park_List1s.AsEnumerable Where i.Invoice_ID = CInt(invoiceId) Select i)
            If datasource Is Nothing Then
                Exit Sub
            Else
                For Each r In datasource
                    dbDataContext.Park_List1s.DeleteOnSubmit(r)
                    dbDataContext.SubmitChanges()
                Next

                datasource = Nothing
                ' After deletion, the panels are restored the same way as after unparking.
                PanelControl3.Enabled = True
                PanelControl1.Enabled = True
                PanelControl12.Enabled = True
                Panel1.Visible = False
                Panel2.Visible = False
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnDelete" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Starts the Windows calculator; a start failure is logged rather than shown.
    ''' </summary>
    Private Sub SimpleButton13_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton13.Click
        Try

            System.Diagnostics.Process.Start("calc.exe")


        Catch ex As Exception

            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Calculator" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

#Region "KEYBOARD FUNCTION"
    ''' <summary>
    ''' Opens the on-screen keyboard, trying the SysWOW64 copy before the system32 one. If neither
    ''' file exists, nothing starts and nothing is logged.
    ''' </summary>
    Private Sub SimpleButton14_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton14.Click
        Try
            If (System.IO.File.Exists("c:\windows\SysWOW64\osk.exe")) Then
                System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo With {
                    .FileName = "c:\windows\SysWOW64\osk.exe"
                    })
            ElseIf (System.IO.File.Exists("c:\windows\system32\osk.exe")) Then
                System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo With {
                    .FileName = "c:\windows\system32\osk.exe"
                    })
            End If


        Catch ex As Exception

            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS KeyBoard" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub


#End Region

    ''' <summary>
    ''' Returns an empty payment table. btn_ok passes its values in this column order: Amount,
    ''' PayType, Detail, Tra_ID, User_ID, Company_Code.
    ''' </summary>
    Public Function PayDetailTable() As DataTable
        Dim tab As New DataTable()

            tab.Columns.Add("Amount", GetType(Double))
            tab.Columns.Add("PayType", GetType(String))
            tab.Columns.Add("Detail", GetType(String))
            tab.Columns.Add("Tra_ID", GetType(String))
            tab.Columns.Add("User_ID", GetType(Integer))
            tab.Columns.Add("Company_Code", GetType(Integer))

        Return tab
    End Function

    ''' <summary>
    ''' Resets the payment entry fields and hides the detail panel after a payment line is added.
    ''' Any exception here is swallowed.
    ''' </summary>
    Public Sub Clear()
        Try
            txtAmount.Text = ""
            txtDetail.Text = ""
            txtTraID.Text = ""
            cmbBank.Text = ""
            CmbWallet.Text = ""
            PnlDetail.Visible = False
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Opens cash entry. Unlike the cheque and wallet buttons, it hides Panel4 and Panel5, and it
    ''' leaves txtDetail as it is.
    ''' </summary>
    Private Sub btn_Cash_Click(sender As System.Object, e As System.EventArgs) Handles btn_Cash.Click
        Try
            PnlDetail.Visible = True
            Panel4.Visible = False
            Panel5.Visible = False
            ' The first summary on GridView6's Amount column gives the total already paid.
            Dim Ttl As Double = GridView6.Columns("Amount").Summary(0).SummaryValue
            ' Both figures are floored before subtracting, so the suggestion is a whole number.
            ' For example, a bill of 1250.75 with 300.40 already paid suggests 1250 - 300 = 950.
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(Ttl))
            cmbBank.Visible = False
            CmbWallet.Visible = False
            lbltype.Text = "CASH"
            PnlDetail.Visible = True
            txtAmount.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Cash" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub


    ''' <summary>
    ''' Adds one payment line, picking the Detail value by lbltype: free text for CASH and ONAC, the
    ''' bank for cheque and cards, the wallet name for WALLET. Any other label adds no row.
    ''' </summary>
    Private Sub SimpleButton22_Click(sender As System.Object, e As System.EventArgs) Handles btn_ok.Click
        Try
            If lbltype.Text = "CASH" Or lbltype.Text = "ONAC" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(txtDetail.Text), Convert.ToString(txtTraID.Text), _UserName, _CompanyCode)

            End If
            If lbltype.Text = "CHEQUE" Or lbltype.Text = "CREDIT CARD" Or lbltype.Text = "DEBIT CARD" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(cmbBank.Text), Convert.ToString(txtTraID.Text), _UserName, _CompanyCode)

            End If
            If lbltype.Text = "WALLET" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(CmbWallet.Text), Convert.ToString(txtTraID.Text), _UserName, _CompanyCode)

            End If

            ' The grid is rebound to the same table after each addition so that the new row shows.
            GridControl4.DataSource = dtDetail

            ' The exact Decimal comparison enables settlement only on a precise match, and nothing
            ' here disables it again. With a bill of 1250.75, no discount and the suggested 1250
            ' entered, 1250 + 0 is not 1250.75, so the button stays off. If no row was added and
            ' the table is empty, Compute returns DBNull, the conversion throws, and the fields
            ' are kept.
            If Convert.ToDecimal(dtDetail.Compute("SUM(Amount)", "")) + Convert.ToDecimal(lblDiscount.Text) = Convert.ToDecimal(LabelControl10.Text) Then
                SimpleButton15.Enabled = True
            End If
            ' Clearing runs only after the row was added and the settlement check passed without
            ' error.
            Me.Clear()

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS OK" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens cheque entry. FillCheque supplies the bank list, txtDetail is hidden because the bank
    ''' replaces free text, and focus goes to the bank box.
    ''' </summary>
    Private Sub btn_Cheque_Click(sender As System.Object, e As System.EventArgs) Handles btn_Cheque.Click
        Try
            Panel4.Visible = True
            Panel5.Visible = True
            PnlDetail.Visible = True
            Dim Ttl As Double = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(Ttl))
            lbltype.Text = "CHEQUE"
            Me.FillCheque()
            txtDetail.Visible = False
            CmbWallet.Visible = False
            cmbBank.Visible = True
            PnlDetail.Visible = True
            cmbBank.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Cheque" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens wallet entry with the wallet list from FillWallet. Only the wallet box is visible for
    ''' the detail, since btn_ok stores CmbWallet's text for WALLET.
    ''' </summary>
    Private Sub Btn_Wallet_Click(sender As System.Object, e As System.EventArgs) Handles Btn_Wallet.Click
        Try
            PnlDetail.Visible = True
            Dim Ttl As Double = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(Ttl))
            Panel4.Visible = True
            Panel5.Visible = True
            lbltype.Text = "WALLET"
            Me.FillWallet()
            txtDetail.Visible = False
            cmbBank.Visible = False
            CmbWallet.Visible = True
            PnlDetail.Visible = True
            CmbWallet.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS WallET" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens credit card entry using the same bank list as cheques. Unlike the cheque button, it
    ''' does not hide txtDetail, though btn_ok ignores that box for cards.
    ''' </summary>
    Private Sub btn_CreditCard_Click(sender As System.Object, e As System.EventArgs) Handles btn_CreditCard.Click
        Try
            Me.FillCheque()
            PnlDetail.Visible = True
            Dim Ttl As Double = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(Ttl))
            Panel4.Visible = True
            Panel5.Visible = True
            CmbWallet.Visible = False
            cmbBank.Visible = True
            lbltype.Text = "CREDIT CARD"
            PnlDetail.Visible = True
            cmbBank.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Credit" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens debit card entry like the credit card button. The "DEBIT CARD" label makes btn_ok
    ''' store the chosen bank as the detail.
    ''' </summary>
    Private Sub btn_DebitCard_Click(sender As System.Object, e As System.EventArgs) Handles btn_DebitCard.Click
        Try
            Me.FillCheque()
            PnlDetail.Visible = True
            Dim Ttl As Double = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(Ttl))
            Panel4.Visible = True
            Panel5.Visible = True
            CmbWallet.Visible = False
            cmbBank.Visible = True
            lbltype.Text = "DEBIT CARD"
            PnlDetail.Visible = True
            cmbBank.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "POS Debit" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
