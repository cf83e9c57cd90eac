' Rewrites the discount, rate, tax and total cells of the focused row in GridView1, and loads an
' existing sale invoice into the form by its number. Two apply handlers take either a percentage
' or an amount from their text boxes. Which discount column is focused decides whether they derive
' the per-unit or the total discount, and each also derives the unit rate from the row's taxable
' value and quantity. Both then recompute the IGST, CGST, SGST and CESS amounts from the taxable
' value and sum them into the total, reading and writing through GetRowValue and SetRowValue. The
' flyout these handlers close is opened by the discount double-click handler, and the Enter-key
' handler fills the header fields and item list from the newest matching invoice.
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports JalteNix.GlobalModule
Imports DevExpress.Charts.Model
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO

Partial Public Class FrmSaleInvoice_ReturnPOS
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Applies a percentage discount from TextEdit14. The taxable value itself is never changed, so
    ''' the unit rate becomes taxable value plus discount, divided by quantity. For example, taxable
    ''' 1100 at 10% with quantity 4 gives a per-unit discount of 25, a total of 100 and a unit rate
    ''' of (100 + 1100) / 4 = 300.
    ''' </summary>
    Private Sub WindowsUIButtonPanel6_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel6.Click

        Dim percentValue As Double
        If Not TextEdit14.Text.ToString.Trim = "" AndAlso Double.TryParse(TextEdit14.Text.ToString, percentValue) Then

            ' Only the two discount columns select a discount calculation. With any other column
            ' focused, no discount is written, but the tax amounts and total below are still
            ' recomputed.
            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                ' A zero quantity skips the discount step. This guards every later
                ' division by quantity, but the tax and total steps below still run.
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim baseValue As Double = 0.0
                    ' Treats the taxable value as already including the percentage and backs it
                    ' out. For example, taxable 1100 at 10% gives baseValue = 1000, so the discount is
                    ' 100.
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    ' The per-unit discount is stored unrounded and then read back, so the total
                    ' discount on the next line is rounded from quantity times that stored value.
                    SetRowValue(GridView1, col1discount, ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) - baseValue) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))))
                    Dim totalDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colQuantity)) * Convert.ToDouble(GetRowValue(GridView1, col1discount)), 2)
                    SetRowValue(GridView1, colTotalDiscount, totalDiscount)
                    ' Adds the backed-out discount to the unchanged taxable value before dividing
                    ' by quantity, giving a pre-discount unit rate.
                    Dim unitRate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) - baseValue + (Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, unitRate)
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If Convert.ToDouble(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    Dim baseValue As Double = 0.0
                    baseValue = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / (1 + (Convert.ToDouble(TextEdit14.Text.ToString) / 100)), 2)
                    ' Here the total discount is written first, as a string, and the unit discount
                    ' and rate are both derived from the value read back. The figures match the
                    ' per-unit branch: taxable 1100 at 10% with quantity 4 gives total 100, unit
                    ' 25 and rate 300.
                    SetRowValue(GridView1, colTotalDiscount, ((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) - baseValue).ToString)
                    Dim unitDiscount As Double = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount)) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)
                    SetRowValue(GridView1, col1discount, unitDiscount)
                    Dim unitRate As Double = Math.Round(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues))) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / Convert.ToDouble(GetRowValue(GridView1, colQuantity)), 2)
                    SetRowValue(GridView1, col1rate, unitRate)
                End If
            End If


            ' Each tax has its own Try, so a failure on one, such as a cell that cannot be
            ' converted, clears the input box but still lets the remaining taxes and the total
            ' run. Tax amounts come from the taxable value alone, so the discount written above
            ' does not change them.
            Try
                Dim taxRate As Double
                taxRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                ' For a Double, Nothing compares as zero. A zero IGST rate therefore leaves the
                ' row's existing IGST amount as it was, and that amount still feeds the total
                ' below.
                If taxRate = Nothing Then
                Else
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If

            Catch ex As Exception
                TextEdit14.Text = ""

            End Try

            Try
                Dim taxRate As Double
                taxRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCGST)), 2)
                If taxRate = Nothing Then
                Else
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""

            End Try
            Try

                Dim taxRate As Double
                ' SGST is read by its field name straight from the focused row rather than through
                ' GetRowValue, and the cell value is handed to Math.Round without an explicit
                ' conversion.
                taxRate = Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2)
                If taxRate = Nothing Then
                Else
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""

            End Try
            Try
                Dim taxRate As Double
                taxRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colCESS)), 2)
                If taxRate = Nothing Then
                Else
                    SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit14.Text = ""

            End Try


            Try
                Dim Total As Double
                ' The total is the taxable value plus the four tax amounts. For example, taxable
                ' 1000 with CGST and SGST at 9% each adds 90 + 90, giving 1180 when the IGST and
                ' CESS amounts are zero.
                Total = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_))), 2)


                SetRowValue(GridView1, colTotalAmt_, Total)

            Catch ex As Exception
                TextEdit14.Text = ""

            End Try
            ' Clearing the box and hiding the flyout happen only on this valid-input path. On
            ' empty or unparsable text the message is shown, the row is untouched and the flyout
            ' stays open.
            TextEdit14.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If

    End Sub

    ''' <summary>
    ''' Applies a fixed discount amount from TextEdit15 using the same column rules as the
    ''' percentage handler. The entered amount is the discount itself rather than a share backed out
    ''' of the taxable value.
    ''' </summary>
    Private Sub WindowsUIButtonPanel7_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel7.Click
        Dim amountValue As Double
        If Not TextEdit15.Text.ToString.Trim = "" AndAlso Double.TryParse(TextEdit15.Text.ToString, amountValue) Then

            If GridView1.FocusedColumn.FieldName = "1/Discount" Then
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    SetRowValue(GridView1, col1discount, (Convert.ToDouble(TextEdit15.Text.ToString)).ToString)
                    ' In this branch the rate and total discount are left unrounded. For example,
                    ' taxable 1000, quantity 4 and amount 25 give a rate of 250 + 25 = 275 and a
                    ' total discount of 100.
                    SetRowValue(GridView1, col1rate, CDbl(((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) / Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + Convert.ToDouble(TextEdit15.Text.ToString)).ToString))
                    SetRowValue(GridView1, colTotalDiscount, (Convert.ToDouble(GetRowValue(GridView1, colQuantity))) * (Convert.ToDouble(GetRowValue(GridView1, col1discount))))
                End If
            ElseIf GridView1.FocusedColumn.FieldName = "Total Discount" Then
                If CDbl(GetRowValue(GridView1, colQuantity)) <> 0 Then
                    ' The entered amount is rounded to two places and stored first, and the rate
                    ' and per-unit discount are derived from it. For example, taxable 1000,
                    ' quantity 4 and amount 100 give rate 275 and per-unit discount 25.
                    SetRowValue(GridView1, colTotalDiscount, (Math.Round(Convert.ToDouble(TextEdit15.Text.ToString), 2)).ToString)
                    SetRowValue(GridView1, col1rate, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)))
                    SetRowValue(GridView1, col1discount, (Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTotalDiscount))) / (Convert.ToDouble(GetRowValue(GridView1, colQuantity))), 2)))
                End If
            End If
            Try
                Dim taxRate As Double
                taxRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, colIGST)), 2)
                ' A zero rate skips this tax and keeps the row's existing amount, the same rule
                ' the percentage handler applies through its Nothing comparison.
                If CDbl(taxRate) = 0 Then
                Else
                    SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colIGST)) / 100, 2))
                End If

            Catch ex As Exception
                TextEdit15.Text = ""

            End Try
            Try
                If Convert.ToDouble(GetRowValue(GridView1, colCGST)) = 0 Then
                Else
                    SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""

            End Try
            Try

                If Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) = 0 Then
                Else
                    SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colSGST)) / 100, 2))
                End If
            Catch ex As Exception
                TextEdit15.Text = ""

            End Try
            Try

                If Convert.ToDouble(GetRowValue(GridView1, colCESS)) = 0 Then
                Else
                SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) * Convert.ToDouble(GetRowValue(GridView1, colCESS)) / 100, 2))

                End If

            Catch ex As Exception
                TextEdit15.Text = ""

            End Try


            Try
                Dim Total As Double
                Total = Math.Round((Convert.ToDouble(GetRowValue(GridView1, colTaxableValues)) + Convert.ToDouble(GetRowValue(GridView1, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView1, colCESSAmt_))), 2)

                SetRowValue(GridView1, colTotalAmt_, Total)
            Catch ex As Exception
                TextEdit15.Text = ""

            End Try
            TextEdit15.Text = ""
            FlyoutPanel3.HideBeakForm(True)
        Else
            MessageBox.Show("Please Enter some value.")
        End If

    End Sub

    ''' <summary>
    ''' Opens FlyoutPanel3 as a beak form at the mouse position. The two apply handlers above hide
    ''' it again once they have written the row.
    ''' </summary>
    Private Sub RebtnDiscount_DoubleClick(sender As Object, e As EventArgs) Handles RebtnDiscount.DoubleClick
        FlyoutPanel3.ShowBeakForm(Cursor.Position, False)
    End Sub

    ''' <summary>
    ''' On Enter, looks up the sale invoice whose Invoice_ID equals the text in TextEdit1 for the
    ''' current company code. Sorting by id descending means duplicates resolve to the one with the
    ''' highest id. When none matches, nothing on the form is changed or cleared.
    ''' </summary>
    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs)
        Try
            If e.KeyCode = Keys.Enter Then
                Dim db As New DataClasses1DataContext
                Dim sourceInvoice As Sale_Invoice = (From i In db.GetTable(Of Sale_Invoice)() Order By i.id Descending Where i.Invoice_ID = TextEdit1.Text And i.Company_Code = _CompanyCode).FirstOrDefault
                If Not sourceInvoice Is Nothing Then

                    ' The form's date is set to the current time, not copied from the source
                    ' invoice.
                    DateEdit1.DateTime = Now
                    ' The invoice's Business_Name field is used as a business id through Val,
                    ' which turns text that does not start with a number into 0. The name box is
                    ' only filled if a business with that id exists for the company.
                    Dim business As linqBusiness = (From i In db.GetTable(Of linqBusiness)() Order By i.id Descending Where i.id = Val(sourceInvoice.Business_Name) And i.Company_Code = _CompanyCode).FirstOrDefault
                    If Not business Is Nothing Then
                        TextEdit2.Text = business.Business_Name
                    End If
                    ReferenceTextEdit.Text = sourceInvoice.Reference
                    AdvanceTextEdit.EditValue = sourceInvoice.Advance
                    TextEdit4.Text = sourceInvoice.Shipping_Address
                    TextEdit3.Text = sourceInvoice.Billing_Address
                    ' Refills the item list table in the dataset with the rows stored for this
                    ' company and the found invoice's id.
                    Sale_Invoice_Item_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, sourceInvoice.id)

                End If

            End If
        Catch ex As Exception
            ' Errors are not shown to the user. Instead, the exception text and a tail of its
            ' stack trace are appended to log.txt in the Setting folder under the application's
            ' startup path.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", System.Environment.NewLine + "SaleInvoice Return TextEdit1_KeyDown " + System.Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


End Class
