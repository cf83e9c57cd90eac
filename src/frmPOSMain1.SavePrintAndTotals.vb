' Saves a point-of-sale invoice from the item grid, prints its receipt and keeps each line's tax
' and total figures current while the user edits. LeaveOrEditvalueEvent recomputes the focused
' row's discount, taxable value, tax amounts and total, then rr shows the grid totals in the
' footer labels. On save, those grid totals are copied into the current Sale_Invoice row. The
' company, header and item tables are then written in that order, and each item is stamped with
' the saved header's id. Reporting then prints unless printing is switched off. The registry value
' "regposwiprint" picks the receipt template and also sets RadioGroup1 on load.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports System.Configuration
Imports Microsoft.Win32
Imports System.IO
Imports System.ServiceModel
Imports System.Web.Script.Serialization
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json
Imports RestSharp
Imports ServiceReference1

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub save()
        Try
            ' Copies each data row's current Quantity into LastQuantity, so the quantity being
            ' saved is also stored in that column.
            For i As Integer = 0 To GridView5.DataRowCount - 1

                GridView5.SetRowCellValue(i, colLastQuantity, GridView5.GetRowCellValue(i, colQuantity))
            Next

            ' Fills the current header row from grid sums and session values. Every figure comes
            ' from GetTotal over a grid column, so it matches what rr last showed.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Company Code", _CompanyCode)

            ' Val returns 0 for empty or non-numeric text, so a blank LabelControl12 leaves the
            ' sum unchanged. For example, row totals of 1,180 with the label showing "80" give
            ' 1,100. Grand Total below uses the same formula.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "POSfinalpayment", Convert.ToDouble(LabelControl10.Text))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
            ' Total Tax is the sum of the four tax-amount columns, so it always equals the sum of
            ' the four per-kind totals set on the next lines.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Grand Total", GetTotal(colTotalAmt_) - Val(LabelControl12.Text))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "User_ID", _UserName)

            Dim monthNames() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}

            ' Date.Now.Month runs from 1 to 12, so subtracting 1 gives the array index 0 to 11.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Month", monthNames(Date.Now.Month - 1))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Year", Date.Now.Year)

            ' Company, invoice header and items each have their own Try. A failure is logged and
            ' shown, and the next step still runs, except that a header failure ends the save.
            Try
                ' Validate commits any pending control edit before each binding source's EndEdit
                ' pushes it into the dataset.
                Validate()
                Me.CompanyBindingSource.EndEdit()
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)

                ' After the update, AcceptChanges clears the row states and FillBy reloads only
                ' the rows for _CompanyCode.
                Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Catch ex As Exception
                ' Each log entry is tagged ("Pos Save1", "Pos Save2", "Pos Save3", "Pos Save") so
                ' the log shows which step failed.
                File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save1" & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try

            Try
                Validate()
                Me.SaleInvoiceBindingSource.EndEdit()
                Me.Sale_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice)
            Catch ex As Exception
                File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save2" & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
                ' If the header cannot be saved, its id cannot be used. The items are then neither
                ' stamped nor saved, and no receipt is printed.
                Exit Sub
            End Try


            ' The id is read from the header row after its update. The items are stamped with it
            ' before their own update, which is why the header must be written first.
            Dim master_id = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "id")

            For i As Integer = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colInvoiceCode, master_id)
            Next

            Try
                Validate()
                Me.SaleInvoiceItemListBindingSource.EndEdit()
                Me.Sale_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List)
            Catch ex As Exception
                File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save3" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


                ErrorMessage(ex)
            End Try


            ' When ChkNoPrint is ticked, the only feedback is the success message. Otherwise,
            ' Reporting handles printing and the preview prompt.
            If ChkNoPrint.Checked = False Then
                Me.Reporting(master_id)
            Else
                Msg("Successfully Saved....")
            End If
        Catch ex As Exception
            File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Save" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Function Reporting(id As Integer)
        Try
            WaitStart()
            Dim report As Object
            Dim printTool As ReportPrintTool
            ' Registry values "0" to "5" each pick a receipt template built for the given invoice
            ' id. Any other value, including an empty one, falls back to POS_Sale_Report, the same
            ' template as "1".
            Select Case getreg(_ProductName, "regposwiprint")
                Case "0"
                    report = New POS_Sale_Report_without_GST(id)
                Case "1"
                    report = New POS_Sale_Report(id)
                Case "2"
                    report = New POS_Sale_Report_without_GST_templete2(id)
                Case "3"
                    report = New POS_Sale_Report_without_GST1(id)
                Case "4"
                    report = New POS_Sale_Report_without_GST_New(id)
                Case "5"
                    report = New POS_Sale_Report_withoutSaving_gst1(id)
                Case Else
                    report = New POS_Sale_Report(id)
            End Select

            ' The print tool wraps the report, and both are disposed at the end of the method.
            printTool = New ReportPrintTool(report)

            ' The wait indicator is stopped before printing, so it is not left up behind the
            ' preview question.
            WaitStop()
            Try
                ' With the status dialog off and no printer dialog, Print sends the built document
                ' to the default printer.
                printTool.PrintingSystem.ShowPrintStatusDialog = False
                ' False makes the document's pages build in the foreground before Print runs.
                report.CreateDocument(False)

                printTool.Print()

            Catch ex As Exception
                ' A printing failure is only logged, and the user is still asked whether to
                ' preview.
                File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Reprot Print" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try

            ' The preview is offered only when ChkDirectPrint is unticked and the user answers
            ' yes.
            If ChkDirectPrint.Checked = False Then
                If Question("Do you want to show printed report") Then
                    printTool.ShowPreviewDialog()
                End If
            End If
            printTool.Dispose()
            report.Dispose()
        Catch ex As Exception
            ' Stops the wait indicator here too, so it does not stay open if building a template
            ' fails.
            WaitStop()
            File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Pos Reprot" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try



    End Function
    ''' <summary>
    ''' Recomputes the focused row step by step, and each step reads values set by earlier steps.
    ''' For example, MRP 118, quantity 2, per-unit discount 5, SGST 9 and CGST 9 give a discount of
    ''' 10, taxable value 226, SGST and CGST 20.34 each, and a total of 266.68.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView5, colTotalDiscount, GetRowValue(GridView5, GridColumn3) * GetRowValue(GridView5, colQuantity))
        Dim total1 As Object = GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity)
        Dim total2 = GetRowValue(GridView5, colTaxableValues)

        SetRowValue(GridView5, colwithoutGSTTotal, GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity) - GetRowValue(GridView5, colTotalDiscount))

        ' stablerate must be set before the taxable value, because that calculation reads it.
        SetRowValue(GridView5, stablerate, GetRowValue(GridView5, colWithoutGSTRate_New))

        SetRowValue(GridView5, colTaxableValues, (GetRowValue(GridView5, stablerate) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTotalDiscount))

        SetRowValue(GridView5, colWithoutGSTDiscount, (GetRowValue(GridView5, GridColumn2) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTaxableValues))

        ' tax_rate adds all four percentages, so 9 + 9 gives 18. The B2C taxable value divides out
        ' that rate: 226 / 1.18 ≈ 191.53.
        Dim tax_rate = GetRowValue(GridView5, colIGST) + GetRowValue(GridView5, colCGST) + GetRowValue(GridView5, colSGST) + GetRowValue(GridView5, colCESS)

        SetRowValue(GridView5, colB2cTaxable, ((GridView5.GetRowCellValue(Me.GridView5.FocusedRowHandle, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)) - GetRowValue(GridView5, colTotalDiscount)) / (1 + (tax_rate / 100)))

        SetRowValue(GridView5, colCompanyCode, _CompanyCode)

        ' When the control's Tag equals _CompanyState, the row gets SGST and CGST and its IGST is
        ' zeroed. Otherwise it gets only IGST, and the other two are zeroed.
        If Me.Tag = _CompanyState Then
            SetRowValue(GridView5, colSGSTAmt_, GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colSGST) / 100)
            SetRowValue(GridView5, colCGSTAmt_, GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colCGST) / 100)
            SetRowValue(GridView5, colIGSTAmt_, 0)

        Else
            SetRowValue(GridView5, colIGSTAmt_, GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colIGST) / 100)
            SetRowValue(GridView5, colSGSTAmt_, 0)
            SetRowValue(GridView5, colCGSTAmt_, 0)
        End If

        ' CESS applies in both branches, using the same taxable value.
        SetRowValue(GridView5, colCESSAmt_, GetRowValue(GridView5, colTaxableValues) * GetRowValue(GridView5, colCESS) / 100)

        Dim b2bTaxable As Integer = Val(GetRowValue(GridView5, colTaxableValues)) - Val(GetRowValue(GridView5, colTotalDiscount))

        Dim tax = Convert.ToDouble(GetRowValue(GridView5, colCGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colSGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colIGSTAmt_)) + Convert.ToDouble(GetRowValue(GridView5, colCESSAmt_))

        ' The row total is the taxable value plus all four tax amounts, for example 226 + 40.68 =
        ' 266.68.
        SetRowValue(GridView5, colTotalAmt_, (Convert.ToDouble(GetRowValue(GridView5, colTaxableValues)) + tax))


        Dim value As Object
        ' Recomputes quantity × MRP − discount, 226 in the example, and then removes the combined
        ' tax rate from it just as the B2C value does.
        value = (GridView5.GetRowCellValue(Me.GridView5.FocusedRowHandle, colQuantity)) * GridView5.GetRowCellValue(Me.GridView5.FocusedRowHandle, colWithoutGSTRate_New) - GridView5.GetRowCellValue(Me.GridView5.FocusedRowHandle, colTotalDiscount)

        Dim tax_rate_gstdis = GetRowValue(GridView5, colIGST) + GetRowValue(GridView5, colCGST) + GetRowValue(GridView5, colSGST) + GetRowValue(GridView5, colCESS)

        Dim gstdiscount = value / (1 + (tax_rate_gstdis / 100))

        ' GSTDiscount is GridColumn2 × quantity minus that tax-free value, 191.53 in the example.
        Dim total3 = GetRowValue(GridView5, GridColumn2) * GridView5.GetRowCellValue(Me.GridView5.FocusedRowHandle, colQuantity) - gstdiscount

        GridView5.SetRowCellValue(Me.GridView5.FocusedRowHandle, colGSTDiscount, total3)

        ' Refreshes the footer labels so they reflect the row just recomputed.
        rr()

    End Sub
    ''' <summary>
    ''' Fills the discount, total and tax labels from column sums. Text containing "N", such as
    ''' "NaN", becomes "0". Any other text is parsed back to Double and shown with two decimals, so
    ''' 1234.5 becomes "1,234.50" in the current culture.
    ''' </summary>
    Sub rr()
        LabelControl6.Text = GetTotal(colTotalDiscount).ToString()
        LabelControl8.Text = GetTotal(colTotalAmt_).ToString
        LabelControl1.Text = (GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)).ToString
        If LabelControl6.Text.Contains("N") Then
            LabelControl6.Text = "0"
        Else
            Dim amount As Double = LabelControl6.Text
            LabelControl6.Text = amount.ToString("n2")
        End If
        If LabelControl8.Text.Contains("N") Then
            LabelControl8.Text = "0"
        Else
            Dim amount As Double = LabelControl8.Text
            LabelControl8.Text = amount.ToString("n2")
        End If
        If LabelControl1.Text.Contains("N") Then
            LabelControl1.Text = "0"
        Else
            Dim amount As Double = LabelControl1.Text
            LabelControl1.Text = amount.ToString("n2")
        End If
    End Sub


    ''' <summary>
    ''' Maps F1 to F12 to the matching button and menu handlers by calling them with Nothing
    ''' arguments, except F2, which focuses TextEdit2. The key is then always passed on to the base
    ''' handler.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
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
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Protected Overridable Sub OnEnterKeyPressed()
        ' Raises EnterKeyPressed with a fresh Enter key argument.
        RaiseEvent EnterKeyPressed(Me, New KeyEventArgs(Keys.Enter))
    End Sub

    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DockPanel2.Width = 650
            ' Mirrors the registry template choice in RadioGroup1, using the same "0" to "5"
            ' mapping as Reporting. Any other value leaves the selection unchanged.
            If getreg(_ProductName, "regposwiprint") = "0" Then
                RadioGroup1.SelectedIndex = 0
            End If
            If getreg(_ProductName, "regposwiprint") = "1" Then
                RadioGroup1.SelectedIndex = 1
            End If
            If getreg(_ProductName, "regposwiprint") = "2" Then
                RadioGroup1.SelectedIndex = 2
            End If
            If getreg(_ProductName, "regposwiprint") = "3" Then
                RadioGroup1.SelectedIndex = 3
            End If
            If getreg(_ProductName, "regposwiprint") = "4" Then
                RadioGroup1.SelectedIndex = 4
            End If
            If getreg(_ProductName, "regposwiprint") = "5" Then
                RadioGroup1.SelectedIndex = 5
            End If

            ' Hides the quantity and working columns and gives the remaining ones shorter
            ' captions, so colposweight is shown as "Qty" and colWithoutGSTRate_New as "MRP".
            colQuantity.Visible = False
            stablerate.Caption = "SRate"

            GridColumn2.Visible = False

            colweightfrommachine.Visible = False

            colposweight.Caption = "Qty"
            colWithoutGSTRate.Caption = "Rate"
            stablerate.Visible = False
            colWithoutGSTRate.Visible = False
            colWithoutGSTDiscount.Visible = False
            colwithoutGSTTotal.Caption = "Total"
            colWithoutGSTRate_New.Caption = "MRP"
            colTotalAmt_.Visible = False
            colGSTDiscount.Visible = False

            ' When focus leaves the grid control, adh commits the focused tile's row.
            AddHandler GridControl1.Leave, Sub()
                                               adh()
                                           End Sub
            Fill_SaleAmt()
            Timer1.Start()


        Catch ex As Exception
            ' A load failure is only logged, so any setup step after the failing one is skipped
            ' without a message.
            File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS Load Event " & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub



    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        ' Leaving a GridView1 row recomputes GridView5's focused row, then refits and commits
        ' GridView1.
        LeaveOrEditvalueEvent()

        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub

    Private Sub GridView5_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView5.FocusedColumnChanged
        ' Moving between cells recomputes the row, so the figures update as the user tabs.
        ' UpdateCurrentRow then commits the edited row.
        LeaveOrEditvalueEvent()

        GridView5.BestFitColumns()
        GridView5.UpdateCurrentRow()
    End Sub


    ''' <summary>
    ''' Each time the row count changes, every DateTime column gets a long date format, and every
    ''' Double column gets two-decimal display with a Sum summary.
    ''' </summary>
    Private Sub GridView5_RowCountChanged(sender As Object, e As EventArgs) Handles GridView5.RowCountChanged
        For Each c As GridColumn In GridView5.Columns
            If c.ColumnType.ToString = "System.DateTime" Then
                c.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                c.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If

            If c.ColumnType.ToString = "System.Double" Then
                c.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                c.DisplayFormat.FormatString = "{0:n2}"
                c.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                c.SummaryItem.DisplayFormat = "{0:n2}"
            End If
        Next
    End Sub

    ' Commits the focused tile's row when focus leaves the item grid.
    Private Sub adh()
        TileView1.UpdateCurrentRow()
    End Sub

End Class
