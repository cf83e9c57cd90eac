' Handlers on the POS control for non-cash payments: precard, gift card, on-account and lay-off.
' The precard and gift-card paths read the newest ledger row for the card or customer and company,
' and show its CreditDebit less any amounts of that pay type already in dtDetail. The precard,
' gift-card and on-account paths prefill the amount with the whole-number remainder of Gbl_Amount
' minus the grid's Amount summary. Lay-off instead adds a row for the remainder against
' LabelControl10 itself. Every handler appends any exception to Setting\log.txt under the startup
' path.
Imports System.IO
Imports System.Net.Mail
Imports System.Web.Mail
Imports System.Security

Imports System.Security.Cryptography

Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports System.Drawing.Drawing2D
Imports System.Math

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl



    ''' <summary>
    ''' Closing the precard panel also clears its balance label and both inputs, so the next card
    ''' starts blank.
    ''' </summary>
    Private Sub SimpleButton31_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton31.Click
        Try
            Me.pnlPrecardDetail.Visible = False
            LabelControl60.Text = 0
            TextEdit7.Text = ""
            TextEdit6.Text = ""

        Catch ex As System.Exception
            ' The log entry starts with a tag naming the handler, then the exception text.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS Close PreCard Detail" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub TextEdit6_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextEdit6.KeyDown
        Try
            If TextEdit6.Text <> "" Then
                If e.KeyCode = Keys.Enter Then
                    Dim db As New NewsDBMLDataContext
                    ' Ordering by id descending and taking the first row gives the newest ledger
                    ' entry, which carries the current balance; an unknown card gives Nothing and
                    ' the handler exits.
                    Dim a = db.PrecardMasters.Where(Function(i) i.PreCardNo = TextEdit6.Text And i.CompanyId = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault


                    If a IsNot Nothing Then
                        If dtDetail.Rows.Count > 0 Then
                            ' Compute returns DBNull when no PRECARD row exists yet, so the full
                            ' ledger balance is shown; otherwise the amounts already taken are
                            ' subtracted.
                            Dim obj As Object = dtDetail.Compute("Sum(Amount)", "PayType = 'PRECARD'")

                            If IsDBNull(obj) Then
                                LabelControl59.Text = a.CreditDebit.Value
                            ElseIf obj <> "0.00" Then
                                LabelControl59.Text = a.CreditDebit - obj
                            End If

                        Else
                            LabelControl59.Text = a.CreditDebit.Value
                        End If
                    Else
                        Exit Sub
                    End If
                    ' Each value is floored on its own before subtracting: Gbl_Amount 125.75 and a
                    ' paid sum of 40.20 give 125 - 40 = 85.
                    Dim amt As Double = GridView6.Columns("Amount").Summary(0).SummaryValue
                    TextEdit7.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(amt))

                End If
            End If


        Catch ex As System.Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS TextEdit6.KeyDown" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btn_GiftCard_Click(sender As System.Object, e As System.EventArgs) Handles btn_GiftCard.Click
        Try
            Dim db1 As New DataClasses1DataContext
            ' Val returns 0 for non-numeric text, so an empty customer selection looks up
            ' Business_Id 0.
            Dim a = db1.GiftLedgerMasters.Where(Function(i) i.Business_Id = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault

            If a IsNot Nothing Then
                If dtDetail.Rows.Count > 0 Then
                    Dim obj As Object = dtDetail.Compute("Sum(Amount)", "PayType = 'GIFTCARD'")

                    If IsDBNull(obj) Then
                        lblGiftPoint.Text = a.CreditDebit.Value
                    ElseIf obj <> "0.00" Then
                        lblGiftPoint.Text = a.CreditDebit - obj
                    End If

                Else
                    lblGiftPoint.Text = a.CreditDebit.Value
                End If
            Else
                Exit Sub
            End If
            Dim amt As Double = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(amt))

            ' Other payment panels are hidden, and the bank and wallet inputs are hidden in the
            ' shared detail panel, which is then shown with the type label set to GIFTCARD.
            pnlPrecardDetail.Visible = False
            Panel4.Visible = False
            Panel5.Visible = False
            lblGiftPoint.Visible = True
            lbltype.Text = "GIFTCARD"
            txtDetail.Visible = False
            cmbBank.Visible = False
            CmbWallet.Visible = False

            PnlDetail.Visible = True
            txtAmount.Focus()


        Catch ex As System.Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS btn_GiftCard.Click" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    Private Sub btn_OnAC_Click(sender As System.Object, e As System.EventArgs) Handles btn_OnAC.Click
        Try
            Dim db1 As New DataClasses1DataContext
            ' Only the existence of a balance-ledger row for the customer is checked; its balance
            ' is never read.
            Dim a = db1.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault

            If a Is Nothing Then
                Exit Sub
            End If

            Dim amt As Double = GridView6.Columns("Amount").Summary(0).SummaryValue
            txtAmount.Text = Convert.ToInt32(Math.Floor(Gbl_Amount)) - Convert.ToInt32(Math.Floor(amt))

            pnlPrecardDetail.Visible = False
            PnlDetail.Visible = True
            lblGiftPoint.Visible = False
            Panel4.Visible = False
            Panel5.Visible = False
            lbltype.Text = "ONAC"
            PnlDetail.Visible = True
            txtAmount.Focus()
        Catch ex As System.Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS OnA/C" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub



    Private Sub btn_LAYOFF_Click(sender As System.Object, e As System.EventArgs) Handles btn_LAYOFF.Click
        Try
            Dim obj As Object
            ' rest is the bill total in LabelControl10 minus what is already paid, e.g. 500 - 320
            ' = 180 added as the lay-off amount.
            obj = GridView6.Columns("Amount").SummaryItem.SummaryValue()
            Dim rest As Double = Convert.ToDouble(LabelControl10.Text) - Convert.ToDouble(obj)

            ' Values are positional, matching dtDetail's column order: amount, pay type, two empty
            ' fields, user and company.
            dtDetail.Rows.Add(Convert.ToDouble(rest), "LAY OFF", "", "", _UserName, _CompanyCode)
            GridControl4.DataSource = dtDetail
            ' An empty filter sums every row; SimpleButton15 is enabled only when the payments
            ' exactly match the total as decimals.
            If Convert.ToDecimal(dtDetail.Compute("SUM(Amount)", "")) = Convert.ToDecimal(LabelControl10.Text) Then
                SimpleButton15.Enabled = True

            End If

        Catch ex As System.Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", System.Environment.NewLine + "POS LayOff" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
