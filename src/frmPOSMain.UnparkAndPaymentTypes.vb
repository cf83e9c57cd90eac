' Handles the sale screen's parked invoices, helper tools and payment entry. Unparking copies a
' parked invoice's lines into GridView5 and then deletes the parked header and lines; plain delete
' removes them without copying. The payment buttons share one entry panel: each sets lbltype.Text
' to a payment type and prefills txtAmount with the amount still owed. The OK button uses that
' type to add a row to dtDetail, and the precard buttons do the same through LabelControl60 and
' their own panel. After a row is added, SimpleButton15 is enabled once dtDetail's Amount total
' equals LabelControl10. Every handler catches its exceptions and appends them to Setting\log.txt
' under the startup folder, with a label naming the action.
Imports System.IO
Imports WebSocket4Net
Imports Newtonsoft.Json
Imports AForge.Video.DirectShow
Imports AForge.Video
Imports RestSharp
Imports System.Drawing.Imaging
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json.Linq
Imports System.Windows.Forms

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Restores the invoice selected in GridView4 into GridView5 as the current sale, then deletes
    ''' its parked copy so it cannot be unparked twice.
    ''' </summary>
    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles btnUnparkandDel.Click
        Try

            ' The invoice ID is read from the selected GridView4 row. CInt throws when that cell
            ' is empty or not numeric, and the exception goes to the log.
            Dim ID As Integer = CInt(GetRowValue(GridView4, colInvoiceID))
            Dim db As New DataClasses1DataContext
            ' The query is deferred and follows AsEnumerable, so the Where filter runs in memory
            ' over every Park_List1s row. It runs again each time res is enumerated.
            Dim res = From i In db.Park_List1s.AsEnumerable
                      Where i.Invoice_ID = ID
                      Select i
            If res Is Nothing Then
                Return
            End If

            ' The sale item table is cleared first, so the parked lines are not added to whatever
            ' it already held.
            DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            ' One new GridView5 row is made per parked line. Taxable_Values fills both
            ' colTaxableValues and colwithoutGSTTotal, and Saving fills both colWithoutGSTRate_New
            ' and stablerate. colposweight joins quantity and measure, so 2 and "kg" give "2 kg".
            For Each i As Park_List1 In res
                GridView5.AddNewRow()
                SetRowValue(GridView5, colItem, i.Item)
                SetRowValue(GridView5, colType, i.Type)
                SetRowValue(GridView5, colWithoutGSTRate_New, i.Saving)
                SetRowValue(GridView5, GridColumn1, i.HSN_SAC)
                SetRowValue(GridView5, colQuantity, i.Quantity)
                SetRowValue(GridView5, colposweight, i.Quantity & " " & i.mesure)
                SetRowValue(GridView5, GridColumn2, i._1_Rate)
                SetRowValue(GridView5, GridColumn3, i._1_Discount)
                SetRowValue(GridView5, colTotalDiscount, i.Total_Discount)
                SetRowValue(GridView5, colTaxableValues, i.Taxable_Values)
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
                SetRowValue(GridView5, stablerate, i.Saving)
                SetRowValue(GridView5, colmesure, i.mesure)

                ' For every restored line, LeaveOrEditvalueEvent runs and the row is committed
                ' with UpdateCurrentRow before rr and gettingoverallvalues run.
                LeaveOrEditvalueEvent()
                GridView5.UpdateCurrentRow()
                rr()
                gettingoverallvalues()
            Next

            ' The header is matched on the text form of the ID plus the company code, while the
            ' lines above are matched on the ID alone.
            Dim s = (From i In db.Parks
                     Where i.Invoice_ID = Convert.ToString(ID) And i.Company_Code = _CompanyCode
                     Select i).FirstOrDefault
            ' The header is deleted only when one is found, so lines can still be restored when no
            ' header row exists.
            If s IsNot Nothing Then
                db.Parks.DeleteOnSubmit(s)
                db.SubmitChanges()
            End If

            ' The lines are deleted only after all of them were copied into the grid. Enumerating
            ' res here queries again, and each deletion is submitted on its own.
            For Each i As Park_List1 In res
                db.Park_List1s.DeleteOnSubmit(i)
                db.SubmitChanges()
            Next


            res = Nothing
            ' The panels are re-enabled and Panel1 and Panel2 are hidden, leaving the same end
            ' state as a plain delete.
            Me.PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            Me.PanelControl12.Enabled = True
            Panel1.Visible = False
            Panel2.Visible = False

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnUnparkandDel" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Discards the selected parked invoice without touching the sale grid. The header is removed
    ''' and submitted before the line rows are fetched and removed.
    ''' </summary>
    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim db As New DataClasses1DataContext
            Dim ID As Integer = CInt(GetRowValue(GridView4, colInvoiceID))
            Dim s = (From i In db.Parks
                     Where i.Invoice_ID = ID.ToString And i.Company_Code = _CompanyCode
                     Select i).FirstOrDefault
            db.Parks.DeleteOnSubmit(s)
            db.SubmitChanges()

            Dim res = From i In db.Park_List1s.AsEnumerable
                      Where i.Invoice_ID = ID
                      Select i
            If res Is Nothing Then
                Return
            End If

            For Each i As Park_List1 In res
                db.Park_List1s.DeleteOnSubmit(i)
                db.SubmitChanges()
            Next

            Me.PanelControl3.Enabled = True
            PanelControl1.Enabled = True
            Me.PanelControl12.Enabled = True
            Panel1.Visible = False
            Panel2.Visible = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnDelete" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton13_Click_1(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        Try
            ' Opens the Windows calculator. Failures to start it are logged.
            System.Diagnostics.Process.Start("calc.exe")
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Calculator" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton14_Click_1(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        Try
            ' The SysWOW64 copy of the on-screen keyboard is preferred and the system32 copy is
            ' the fallback. When neither file exists, nothing opens and nothing is logged.
            If File.Exists("c:\windows\SysWOW64\osk.exe") Then
                Dim sInfoosk As New ProcessStartInfo()
                sInfoosk.FileName = "c:\windows\SysWOW64\osk.exe"
                System.Diagnostics.Process.Start(sInfoosk)
            ElseIf File.Exists("c:\windows\system32\osk.exe") Then
                Dim sInfoosk As New ProcessStartInfo()
                sInfoosk.FileName = "c:\windows\system32\osk.exe"
                System.Diagnostics.Process.Start(sInfoosk)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS KeyBoard" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Switches the entry panel to cash. The bank, wallet and gift-point controls are hidden, and
    ''' Panel4 and Panel5 are hidden as well.
    ''' </summary>
    Private Sub btn_Cash_Click(sender As Object, e As EventArgs) Handles btn_Cash.Click
        Try
            pnlPrecardDetail.Visible = False
            PnlDetail.Visible = True
            Panel4.Visible = False
            Panel5.Visible = False

            Dim result As Double
            ' The amount already tendered is the first summary of GridView6's Amount column.
            result = GridView6.Columns("Amount").Summary(0).SummaryValue
            ' Both amounts are floored before subtracting. For example, Gbl_Amount 525.75 with
            ' 200.40 tendered prefills 525 − 200 = 325. The cheque, wallet and card buttons
            ' prefill the same way.
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(result))

            ' txtDetail's visibility is left unchanged here, whereas the cheque and wallet buttons
            ' hide it.
            cmbBank.Visible = False
            CmbWallet.Visible = False
            lblGiftPoint.Visible = False
            lbltype.Text = "CASH"
            PnlDetail.Visible = True
            txtAmount.Focus()

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Cash" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Adds one tender row to dtDetail for the type held in lbltype.Text. The columns are amount,
    ''' type, detail, transaction ID, user and company code.
    ''' </summary>
    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        Try
            ' A gift card row is added only when the gift points, read as an integer, cover the
            ' amount. Points 100 against an amount of 120 add nothing, and no message is shown.
            If lbltype.Text = "GIFTCARD" Then
                If Convert.ToInt32(lblGiftPoint.Text) >= Convert.ToInt32(txtAmount.Text) Then
                    dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(txtDetail.Text), Convert.ToString(txtTraID.Text), _UserName, _CompanyCode)
                End If
            End If
            ' Cash and ONAC rows take their detail from txtDetail. Cheque and card rows use the
            ' selected bank instead, and wallet rows use the selected wallet.
            If lbltype.Text = "CASH" Or lbltype.Text = "ONAC" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(txtDetail.Text), Convert.ToString(txtTraID.Text), _UserName, _CompanyCode)
            End If
            If lbltype.Text = "CHEQUE" Or lbltype.Text = "CREDIT CARD" Or lbltype.Text = "DEBIT CARD" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(cmbBank.Text), Convert.ToString(txtTraID.Text), _UserName, _CompanyCode)
            End If
            If lbltype.Text = "WALLET" Then
                dtDetail.Rows.Add(Convert.ToDouble(txtAmount.Text), Convert.ToString(lbltype.Text), Convert.ToString(CmbWallet.Text), Convert.ToString(txtTraID.Text), _UserName, _CompanyCode)
            End If
            ' The grid is rebound to dtDetail even when no row was added, for example when the
            ' type matches none of the branches.
            GridControl4.DataSource = dtDetail

            ' The complete button is enabled only when the tendered sum equals the label value.
            ' Both are compared as Decimal, so 50.1 + 2.2 + 0.2 matches "52.5" although their
            ' Double sum is not exactly 52.5. Nothing here disables the button again.
            If Convert.ToDecimal(dtDetail.Compute("SUM(Amount)", "")) = Convert.ToDecimal(LabelControl10.Text) Then
                SimpleButton15.Enabled = True
            End If

            ' Clear runs after every OK, including when the gift card check added no row.
            Clear()
        Catch ex As Exception


            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS OK" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the entry panel for a cheque and shows the bank list. FillCheque runs after the
    ''' type is set, whereas the card buttons call it before anything else.
    ''' </summary>
    Private Sub btn_Cheque_Click(sender As Object, e As EventArgs) Handles btn_Cheque.Click
        Try
            pnlPrecardDetail.Visible = False
            Panel4.Visible = True
            Panel5.Visible = True
            PnlDetail.Visible = True
            Dim result As Double
            result = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(result))
            lbltype.Text = "CHEQUE"
            FillCheque()
            txtDetail.Visible = False
            CmbWallet.Visible = False
            lblGiftPoint.Visible = False
            cmbBank.Visible = True
            PnlDetail.Visible = True
            cmbBank.Focus()
        Catch ex As Exception

            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Cheque" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the entry panel for a wallet payment. FillWallet runs before CmbWallet is shown and
    ''' focused, and the bank list and txtDetail are hidden.
    ''' </summary>
    Private Sub Btn_Wallet_Click(sender As Object, e As EventArgs) Handles Btn_Wallet.Click
        Try
            pnlPrecardDetail.Visible = False
            PnlDetail.Visible = True
            Dim result As Double
            result = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(result))
            Panel4.Visible = True
            Panel5.Visible = True
            lbltype.Text = "WALLET"
            FillWallet()
            txtDetail.Visible = False
            cmbBank.Visible = False
            lblGiftPoint.Visible = False
            CmbWallet.Visible = True
            PnlDetail.Visible = True
            CmbWallet.Focus()
        Catch ex As Exception

            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS WallET" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Credit card entry uses the same bank list as cheques and differs from the debit card button
    ''' only in the type text it sets. Unlike the cheque button, txtDetail's visibility is left
    ''' unchanged.
    ''' </summary>
    Private Sub btn_CreditCard_Click(sender As Object, e As EventArgs) Handles btn_CreditCard.Click
        Try
            FillCheque()
            pnlPrecardDetail.Visible = False
            PnlDetail.Visible = True
            Dim result As Double
            result = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(result))
            Panel4.Visible = True
            Panel5.Visible = True
            CmbWallet.Visible = False
            lblGiftPoint.Visible = False
            cmbBank.Visible = True
            lbltype.Text = "CREDIT CARD"
            PnlDetail.Visible = True
            cmbBank.Focus()

        Catch ex As Exception

            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Credit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Debit card entry mirrors the credit card button, with "DEBIT CARD" as the type.
    ''' </summary>
    Private Sub btn_DebitCard_Click(sender As Object, e As EventArgs) Handles btn_DebitCard.Click
        Try
            FillCheque()
            pnlPrecardDetail.Visible = False
            PnlDetail.Visible = True
            Dim result As Double
            result = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(result))
            Panel4.Visible = True
            Panel5.Visible = True
            CmbWallet.Visible = False
            lblGiftPoint.Visible = False
            cmbBank.Visible = True
            lbltype.Text = "DEBIT CARD"
            PnlDetail.Visible = True
            cmbBank.Focus()
        Catch ex As Exception

            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Debit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the separate precard panel in place of the common entry panel. LabelControl60 holds
    ''' the mode that SimpleButton34 checks.
    ''' </summary>
    Private Sub SimpleButton30_Click(sender As Object, e As EventArgs) Handles SimpleButton30.Click
        Try

            pnlPrecardDetail.Visible = True
            PnlDetail.Visible = False
            LabelControl60.Text = "PRECARD"
            TextEdit6.Focus()
        Catch ex As Exception

            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS PreCard" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Nothing happens unless LabelControl60 holds "PRECARD", which only SimpleButton30 sets in
    ''' this code.
    ''' </summary>
    Private Sub SimpleButton34_Click(sender As Object, e As EventArgs) Handles SimpleButton34.Click
        Try
            If LabelControl60.Text = "PRECARD" Then
                ' A row is added only when LabelControl59, read as an integer, covers the entered
                ' amount. Non-integer text in either field throws, the exception is logged, and
                ' the fields below are not reset.
                If Convert.ToInt32(LabelControl59.Text) >= Convert.ToInt32(TextEdit7.Text) Then
                    ' The card number from TextEdit6 becomes the detail, and the transaction ID is
                    ' left empty.
                    dtDetail.Rows.Add(Convert.ToDouble(TextEdit7.Text), LabelControl60.Text, TextEdit6.Text, "", _UserName, _CompanyCode)
                End If
                GridControl4.DataSource = dtDetail
                If Convert.ToDecimal(dtDetail.Compute("SUM(Amount)", "")) = Convert.ToDecimal(LabelControl10.Text) Then
                    SimpleButton15.Enabled = True
                End If
                ' Setting the label to "0" disarms this button until SimpleButton30 is pressed
                ' again. The inputs are cleared and the panel closed even when the balance was too
                ' low and no row was added.
                LabelControl60.Text = 0
                TextEdit7.Text = ""
                TextEdit6.Text = ""
                pnlPrecardDetail.Visible = False
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS  SimpleButton34.Click" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
