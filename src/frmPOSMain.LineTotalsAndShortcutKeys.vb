' Recomputes the focused sales-grid row's discount, tax-exclusive unit rate, taxable value, GST
' and cess amounts and line total, then refreshes the footer labels from column totals.
' LeaveOrEditvalueEvent does the row math and calls rr as its last step, so a row recalculation
' that completes ends with a footer refresh. The row steps depend on order, because later formulas
' read back values that earlier steps wrote into the grid. ProcessCmdKey maps F1 to F12 onto
' existing button and menu handlers, and each method appends failures to a log file under the
' startup folder instead of throwing.
Imports System.IO

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub LeaveOrEditvalueEvent()
        Try
            ' Total discount is the per-unit discount in GridColumn3 times quantity, e.g. 10 * 2 =
            ' 20. Later formulas subtract it, so it must be written first.
            SetRowValue(GridView5, colTotalDiscount, (GetRowValue(GridView5, GridColumn3) * GetRowValue(GridView5, colQuantity)))
            Dim grossAmount As Object = GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity)

            Dim taxvalue As Object = GetRowValue(GridView5, colTaxableValues)

            ' The entered rate times quantity, less total discount, with no tax removed: 118 * 2 -
            ' 20 = 216.
            SetRowValue(GridView5, colwithoutGSTTotal, (GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTotalDiscount))
            ' For tax-inclusive selling, the stored unit rate (GridColumn2 and stablerate) becomes
            ' the tax-exclusive value worked out below. Otherwise the entered rate is copied
            ' unchanged.
            If GetRowValue(GridView5, ColSell_Include_Tax) = True Then

                Dim result As Double = 0.0
                Dim resultMRP As Double = 0.0

                ' Backs tax out of a tax-inclusive rate using this row's GST rate (IGST, or CGST
                ' plus SGST). With rate 118, unit discount 10, quantity 2 and 18%: (118 - 10) /
                ' 1.18 = 91.53, plus 10 gives 101.53.
                resultMRP = Convert.ToDouble(GetRowValue(GridView5, colWithoutGSTRate_New) - GetRowValue(GridView5, GridColumn3)) / (1.0 + (Convert.ToDouble(GetRowValue(GridView5, colIGST) + GetRowValue(GridView5, colCGST) + GetRowValue(GridView5, colSGST)) / 100.0))

                ' The discount is kept out of the tax back-out and added back at full value.
                ' Rounding to two places here means every later figure built on GridColumn2 uses
                ' the rounded rate.
                result = Math.Round(Convert.ToDouble(Convert.ToDouble(GetRowValue(GridView5, GridColumn3)) + resultMRP), 2)

                SetRowValue(GridView5, GridColumn2, result.ToString)


                SetRowValue(GridView5, stablerate, result.ToString)
            Else
                SetRowValue(GridView5, GridColumn2, GetRowValue(GridView5, colWithoutGSTRate_New))
                SetRowValue(GridView5, stablerate, GetRowValue(GridView5, colWithoutGSTRate_New))
            End If
            ' Taxable value uses the rounded unit rate: 101.53 * 2 - 20 = 183.06.
            SetRowValue(GridView5, colTaxableValues, (GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTotalDiscount))
            ' Reads the taxable value just set above, so rate, quantity and taxable value agree.
            SetRowValue(GridView5, colWithoutGSTDiscount, (GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTaxableValues))
            Dim rowwise As Object = GetRowValue(GridView5, colIGST) + GetRowValue(GridView5, colCGST) + GetRowValue(GridView5, colSGST) + GetRowValue(GridView5, colCESS)
            ' Divides the gross line by dratenex the sum of all four rates. With 118 * 1, no
            ' discount and CGST 9 + SGST 9: 118 / 1.18 = 100.
            SetRowValue(GridView5, colB2cTaxable, (((GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTotalDiscount)) / (1 + (rowwise / 100))))
            SetRowValue(GridView5, colCompanyCode, _CompanyCode)
            ' Tag matching the company's state selects intra-state tax (CGST plus SGST, with IGST
            ' zeroed); otherwise only IGST is charged and the other two are zeroed. Amounts are
            ' not rounded: 183.06 at CGST 9 gives 16.4754.
            If Tag = _CompanyState Then
                SetRowValue(GridView5, colSGSTAmt_, (GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colSGST)) / 100)
                SetRowValue(GridView5, colCGSTAmt_, ((GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colCGST)) / 100))
                SetRowValue(GridView5, colIGSTAmt_, 0)
            Else
                SetRowValue(GridView5, colIGSTAmt_, ((GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colIGST)) / 100))
                SetRowValue(GridView5, colSGSTAmt_, 0)
                SetRowValue(GridView5, colCGSTAmt_, 0)
            End If
            ' Cess is charged in both branches.
            SetRowValue(GridView5, colCESSAmt_, ((GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colCESS)) / 100))

            Dim netAmount As Integer = Math.Round(Val(GetRowValue(GridView5, colTaxableValues)) - Val(GetRowValue(GridView5, colTotalDiscount)))
            Dim coltotaletax As Double = (Convert.ToDouble(GetRowValue(GridView5, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colCESSAmt_)))

            ' Line total is taxable value plus all four tax amounts, unrounded: 183.06 + 16.4754 +
            ' 16.4754 = 216.0108.
            SetRowValue(GridView5, colTotalAmt_, Convert.ToDouble(GetRowValue(GridView5, colTaxableValues)) + coltotaletax)

            ' colGSTDiscount is the stored unit rate times quantity, minus a tax-exclusive gross
            ' worked out directly from the entered rate. With 118, quantity 2, discount 20 and
            ' 18%: 216 / 1.18 = 183.0508, and 203.06 - 183.0508 = 20.0092. That is the total
            ' discount plus the drift from rounding the unit rate.
            Dim grossLine As Object = (GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity) * GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colWithoutGSTRate_New)) - GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colTotalDiscount)
            Dim taxRateSum As Object = (GetRowValue(GridView5, colIGST) + GetRowValue(GridView5, colCGST) + GetRowValue(GridView5, colSGST) + GetRowValue(GridView5, colCESS))
            Dim direct As Object = (grossLine / (1 + (taxRateSum / 100)))
            Dim gstDiscount As Object = ((GetRowValue(GridView5, GridColumn2) * GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)) - direct)
            GridView5.SetRowCellValue(GridView5.FocusedRowHandle, colGSTDiscount, gstDiscount)
            ' Footer totals are refreshed only after the whole row is written, so they include
            ' this row's new amounts.
            rr()
        Catch ex As Exception
            ' Errors are appended to the log rather than rethrown. Any values set before the
            ' failure stay in the grid, and rr is skipped.
            File.AppendAllText(Application.StartupPath & "\\Setting" & "\\" & "log.txt", Environment.NewLine + "POS " & "LEAVEOREDITVALUEEVENT " & " FUNCTION " & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    ''' <summary>
    ''' Rebuilds the footer labels from the column totals of quantity, total discount, line total,
    ''' and the four tax amounts added together.
    ''' </summary>
    Public Sub rr()
        Try
            lblQty.Text = GetTotal(colQuantity).ToString()
            LabelControl6.Text = GetTotal(colTotalDiscount).ToString()
            LabelControl8.Text = GetTotal(colTotalAmt_).ToString()
            LabelControl1.Text = (GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)).ToString()

            ' A NaN total turns into the text "NaN", and the check for "N" catches it and shows 0.
            ' The quantity label is never reformatted with n2.
            If lblQty.Text.Contains("N") Then

                lblQty.Text = 0
            End If
            If LabelControl6.Text.Contains("N") Then
                LabelControl6.Text = "0"
            Else
                Dim amount As Double
                amount = CType(LabelControl6.Text, Double)
                ' "n2" gives two decimals plus the culture's group separators, so 216.0108 shows
                ' as 216.01.
                LabelControl6.Text = amount.ToString("n2")
            End If
            If LabelControl8.Text.Contains("N") Then
                LabelControl8.Text = "0"
            Else
                Dim amount As Double
                amount = CType(LabelControl8.Text, Double)
                LabelControl8.Text = amount.ToString("n2")
            End If

            If LabelControl1.Text.Contains("N") Then
                LabelControl1.Text = "0"
            Else
                Dim amount As Double
                amount = CType(LabelControl1.Text, Double)
                LabelControl1.Text = amount.ToString("n2")
            End If

            ' Runs on every refresh, including each row recalculation.
            cmbSales.EditValue = 0
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting" & "\\" & "log.txt", Environment.NewLine + "POS " & "RR " & " FUNCTION " & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' keyData carries modifier flags, so these equality tests match only unmodified function keys:
    ''' Shift+F1 matches none of them. Handlers receive Nothing for sender and args, so they must
    ''' not rely on either.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As [Boolean]
        Try
            If keyData = Keys.F1 Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf keyData = Keys.F2 Then
                TextEdit2.Focus()
            ElseIf keyData = Keys.F3 Then
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf keyData = Keys.F4 Then
                BarButtonItem2_ItemClick(Nothing, Nothing)
            ElseIf keyData = Keys.F5 Then
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf keyData = Keys.F6 Then
                BarButtonItem3_ItemClick(Nothing, Nothing)
            ElseIf keyData = Keys.F7 Then
                BarButtonItem4_ItemClick(Nothing, Nothing)
            ElseIf keyData = Keys.F8 Then
                SimpleButton11_Click_1(Nothing, Nothing)
            ElseIf keyData = Keys.F9 Then
                SimpleButton20_Click(Nothing, Nothing)
            ElseIf keyData = Keys.F10 Then
                SimpleButton5_Click_1(Nothing, Nothing)
            ElseIf keyData = Keys.F11 Then
                SimpleButton4_Click(Nothing, Nothing)
            ElseIf keyData = Keys.F12 Then
                SimpleButton9_Click(Nothing, Nothing)

            End If
            ' The base call runs for every key, mapped ones included, so the key still goes
            ' through normal processing. If an exception is caught, no Return runs and the
            ' function yields False.
            Return MyBase.ProcessCmdKey(msg, keyData)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting" & "\\" & "log.txt", Environment.NewLine + "POS " & "PROCESSCMDKEY " & " FUNCTION " & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try


    End Function
    ''' <summary>
    ''' Raises EnterKeyPressed with Enter key arguments. RaiseEvent does nothing when there are no
    ''' subscribers, and being Overridable lets a derived control replace or extend this.
    ''' </summary>
    Protected Overridable Sub OnEnterKeyPressed()
        Try
            RaiseEvent EnterKeyPressed(Me, New KeyEventArgs(Keys.Enter))
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting" & "\\" & "log.txt", Environment.NewLine + "POS " & "ONENTERKEYPRESSED " & " FUNCTION " & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
