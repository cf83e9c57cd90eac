' Handles the POS cart grid (GridView5). Clicking the weight cell fills in a line's quantity from
' the scale or a flyout dialog, and the row button opens a discount dialog. The code also stores a
' print option, parks the cart and restores a parked one. Parking reads the grid's column totals
' and rows into a Park header plus one Park_List1 per row under a shared Invoice_ID, then clears
' the cart. Unparking empties Sale_Invoice_Item_List and rebuilds rows from Park_List1.
' CustomerNm, globalchangenames and EditRecordInvoiceID are shared with other parts of the class.
Imports System.IO

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Acts only on the posweight column. A row flagged as machine-weighed first tries
    ''' serialtohere. If that throws, the weight comes from a manual dialog prefilled with the
    ''' current quantity. Other rows get a plain quantity dialog.
    ''' </summary>
    Private Sub GridView5_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView5.RowCellClick
        If e.Column.FieldName = "posweight" Then

            If GridView5.GetFocusedRowCellValue(Me.colweightfrommachine).ToString = "True" Then
                Dim weight As Double
                Try
                    weight = serialtohere()
                Catch ex As Exception
                    Dim weightForm As New frmCustomWeightAsk(GridView5.GetFocusedRowCellValue(Me.colmesure).ToString)
                    weightForm.TextEdit1.Text = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, colQuantity)
                    Dim weightDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, weightForm)
                    weightDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.WindowsUI8
                    weightDialog.ShowDialog()
                    Dim grams As Integer

                    ' CDbl runs inside the Catch block, so non-numeric text here throws straight
                    ' out of this handler.
                    If CDbl(weightForm.ComboBoxEdit1.Text) > 0 Then
                        grams = 1000 * weightForm.ComboBoxEdit1.Text
                    Else
                        grams = 0
                    End If
                    grams = grams + weightForm.ComboBoxEdit2.Text

                    ' The weight is the dialog's text box value, implicitly converted to Double.
                    ' Blank or non-numeric text throws here.
                    weight = weightForm.TextEdit1.Text
                End Try

                SetRowValue(GridView5, colQuantity, weight)
                SetRowValue(GridView5, colweightfrommachine, True)
                ' Shows the weight with its unit. For example, 1.5 with measure "kg" displays "1.5
                ' kg".
                SetRowValue(GridView5, colposweight, weight.ToString + " " + GridView5.GetFocusedRowCellValue(Me.colmesure))
            Else
                Dim quantityForm As New ItemQuantity
                quantityForm.TextEdit1.Text = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, Me.colQuantity)
                Dim quantityDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, quantityForm)
                quantityDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.WindowsUI8
                quantityDialog.ShowDialog()
                Dim quantity As String = quantityForm.TextEdit1.Text
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, Me.colQuantity, quantity)

                ' The unit is appended only when colmesure is not "0": quantity "3" with "pcs"
                ' gives "3 pcs", with "0" just "3". IIf evaluates both branches, so both cell
                ' reads always run.
                GridView5.SetRowCellValue(GridView5.FocusedRowHandle, Me.colposweight, quantity.ToString + IIf(GridView5.GetRowCellValue(GridView5.FocusedRowHandle, Me.colmesure).ToString <> "0", " " + GridView5.GetRowCellValue(GridView5.FocusedRowHandle, Me.colmesure), ""))
            End If

            ' Opening editors on visible columns 2 and 0, then UpdateCurrentRow, commits the
            ' focused row's new values to the data source. This needs at least three visible
            ' columns.
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)
            GridView5.ShowEditor()
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(0)
            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()
            TextEdit2.Focus()
        End If
    End Sub


    Private Sub SimpleButton11_Click_1(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        ' Setting DialogResult on the hosting form closes it when it was shown modally; the alert
        ' then appears over the owner.
        Me.FindForm.DialogResult = DialogResult.Yes
        alert(Me.FindForm, "Welcome to Management", "You're Fliped Into Management Studio For Accounting")
    End Sub

    ''' <summary>
    ''' Prefills the three discount-form totals with rate without GST times quantity. For example,
    ''' rate 20 and quantity 3 give 60.
    ''' </summary>
    Private Sub RepositoryItemButtonEdit6_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit6.ButtonClick
        Dim discountForm As New frmdiscountbig
        ' Holds the row quantity in the shared EditRecordInvoiceID, which is read again after the
        ' dialog closes.
        EditRecordInvoiceID = GetRowValue(GridView5, colQuantity)

        discountForm.ftotal.Text = GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)
        discountForm.stotal.Text = GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)
        discountForm.TextEdit3.Text = GetRowValue(GridView5, colWithoutGSTRate_New) * GetRowValue(GridView5, colQuantity)

        Dim discountDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, discountForm)
        discountDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.WindowsUI8
        If discountDialog.ShowDialog() = DialogResult.OK Then
            ' GridColumn3 (stored as _1_Discount when parking) gets EditRecordInvoiceID divided by
            ' the quantity. For example, 50 with quantity 5 gives 10. A zero quantity gives
            ' infinity or NaN, since / is floating division.
            SetRowValue(GridView5, GridColumn3, EditRecordInvoiceID / GetRowValue(GridView5, colQuantity))
            GridView5.FocusedRowHandle = GridView5.FocusedRowHandle
            GridView5.FocusedColumn = GridView5.VisibleColumns(2)

            GridView5.ShowEditor()
            GridView5.UpdateCurrentRow()

        End If
    End Sub
    ''' <summary>
    ''' Stores the selected index 0 to 5 as the same digit under regposwiprint. Any other index,
    ''' such as -1 with nothing selected, writes nothing.
    ''' </summary>
    Private Sub RadioGroup1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroup1.SelectedIndexChanged
        If RadioGroup1.SelectedIndex = 0 Then
            setreg(_ProductName, "regposwiprint", "0")
        End If
        If RadioGroup1.SelectedIndex = 1 Then
            setreg(_ProductName, "regposwiprint", "1")
        End If
        If RadioGroup1.SelectedIndex = 2 Then
            setreg(_ProductName, "regposwiprint", "2")
        End If
        If RadioGroup1.SelectedIndex = 3 Then
            setreg(_ProductName, "regposwiprint", "3")
        End If

        If RadioGroup1.SelectedIndex = 4 Then
            setreg(_ProductName, "regposwiprint", "4")
        End If

        If RadioGroup1.SelectedIndex = 5 Then
            setreg(_ProductName, "regposwiprint", "5")
        End If

    End Sub


    ''' <summary>
    ''' GETCODE_Park supplies the key that ties the header to its lines. A failure saving pending
    ''' Company edits is logged and shown, but the park still proceeds.
    ''' </summary>
    Sub save_Park()
        Try
            Try
                Dim db As New DataClasses1DataContext
                Dim Invoice_ID As Integer = GETCODE_Park()
                Try
                    Me.Validate()
                    Me.CompanyBindingSource.EndEdit()
                    Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                Catch ex As Exception
                    ' Appends a log entry under the application's Setting folder: a marker, the
                    ' message and the tail of the stack trace from its last "c".
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save1" &
                                       Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                    ErrorMessage(ex)
                End Try

                ' Total_Invoice and Grand_Total are both the total-amount column sum minus Val of
                ' LabelControl12. For example, 500 and "20" give 480; Val yields 0 for text that
                ' doesn't start with a number. Total_Tax adds the four tax columns.
                Dim MainRcd As New Park With {.Company_Code = _CompanyCode,
                                                     .Total_Invoice = GetTotal(colTotalAmt_) - Val(Me.LabelControl12.Text),
                                                     .Total_Discount = GetTotal(colTotalDiscount),
                                                     .Total_Taxable = GetTotal(colTaxableValues),
                                                     .Total_Tax = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) +
                                                         GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_),
                                                     .Total_IGST = GetTotal(colIGSTAmt_),
                                                     .Total_CGST = GetTotal(colCGSTAmt_),
                                                     .Total_CESS = GetTotal(colCESSAmt_),
                                                     .Total_SGST = GetTotal(colSGSTAmt_),
                                                     .Grand_Total = GetTotal(colTotalAmt_) - Val(Me.LabelControl12.Text),
                                                     .Invoice_ID = Invoice_ID,
                                                     .Business_Name = Me.CustomerNm,
                                                     .Counter_Name = GblCounterName,
                                                     .User_ID = _UserName}
                db.Parks.InsertOnSubmit(MainRcd)

                ' DataRowCount counts data rows only, so the new-item row is not saved. Handles 0
                ' to DataRowCount-1 address each data row.
                For i As Integer = 0 To Me.GridView5.DataRowCount - 1
                    Dim ItemCode As Integer = GridView5.GetRowCellValue(i, Me.colItem)
                    Dim Qty As Double = GridView5.GetRowCellValue(i, Me.colQuantity)


                    Dim SecondRcd As New Park_List1 With
                        {.Item = Convert.ToString(GridView5.GetRowCellValue(i, Me.colItem)),
                         .Type = Convert.ToString(GridView5.GetRowCellValue(i, Me.colType)),
                         .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(i, Me.GridColumn1)),
                         .Saving = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colWithoutGSTRate_New)),
                         .Quantity = CDbl(Qty),
                         ._1_Rate = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.GridColumn2)),
                         ._1_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.GridColumn3)),
                         .Total_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colTotalDiscount)),
                         .Taxable_Values = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colTaxableValues)),
                         .CGST = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colCGST)),
                         .CGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colCGSTAmt_)),
                         .SGST = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colSGST)),
                         .SGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colSGSTAmt_)),
                         .IGST = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colIGST)),
                         .IGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colIGSTAmt_)),
                         .CESS = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colCESS)),
                         .CESS_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colCESSAmt_)),
                         .Total_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, Me.colTotalAmt_)),
                         .Company_Code = _CompanyCode,
                         .Invoice_Code = Invoice_ID,
                        .mesure = Convert.ToString(GridView5.GetRowCellValue(i, Me.colmesure))}
                    db.Park_List1s.InsertOnSubmit(SecondRcd)
                Next
                ' The header and all lines are submitted together, so a failure stores none of
                ' them; the catch below logs it.
                db.SubmitChanges()
            Catch ex As Exception
                ' Logs and shows the error, then rethrows so the outer handler and the caller see
                ' the failure.
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save Park 2" &
                                   Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
                Throw
            End Try
        Catch ex As Exception
            ' Logs a second time with the full exception text, then rethrows to the caller.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save Park " &
                               Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' An empty cart is never parked. globalchangenames stays False while parking and is set back
    ''' to True on both success and failure.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            If GridView5.DataRowCount = 0 Then Exit Sub
            globalchangenames = False
            Dim parkForm As New FrmPark_Invoice
            Dim parkDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me.FindForm, parkForm)
            parkDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.WindowsUI8
            parkDialog.ShowDialog()
            ' The name typed in the park dialog becomes the park's Business_Name, whichever way
            ' the dialog was closed.
            Me.CustomerNm = parkForm.TextEdit1.Text
            ' save_Park passes its exceptions on, so the cart below is cleared only when the
            ' park was stored.
            save_Park()

            globalchangenames = True

            ' Clearing the bound item list empties the cart grid once the park is stored.
            DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            rr()
            Me.CustomerNm = ""
        Catch ex As Exception
            globalchangenames = True
            ' Errors are only logged here. save_Park has already shown its own message.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Take Order" &
                               Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Lists parks filtered by company, counter and user in Panel1. The three main panels stay
    ''' disabled until SimpleButton12 or an unpark enables them again.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs)
        Try
            Panel1.Visible = True
            Me.ParkTableAdapter.FillBy1(Me.DrateNex_OfficeDataSet.Park, _CompanyCode, GblCounterName, _UserName)
            Panel1.BringToFront()
            Me.PanelControl3.Enabled = False
            Me.PanelControl1.Enabled = False
            Me.PanelControl12.Enabled = False
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes Invoice" &
                               Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Undoes SimpleButton8: hides the park list and re-enables the main panels.
    ''' </summary>
    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        Panel1.Visible = False
        Me.PanelControl12.Enabled = True
        Me.PanelControl3.Enabled = True
        Me.PanelControl1.Enabled = True
    End Sub

    ''' <summary>
    ''' Centres three panels, each 20 pixels above the middle. For example, a width of 1001 and a
    ''' panel of 400 give 300.5, which rounds to even as 300 when assigned.
    ''' </summary>
    Private Sub frmPOSMainScreen_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Panel1.Left = (Me.Size.Width / 2) - (Panel1.Size.Width / 2)
        Panel1.Top = (Me.Size.Height / 2) - (Panel1.Size.Height / 2) - 20
        Me.PnlPaymentOption.Left = (Me.Size.Width / 2) - (Me.PnlPaymentOption.Size.Width / 2)
        Me.PnlPaymentOption.Top = (Me.Size.Height / 2) - (Me.PnlPaymentOption.Size.Height / 2) - 20
        Me.PanelControl6.Left = (Me.Size.Width / 2) - (Me.PanelControl6.Size.Width / 2)
        Me.PanelControl6.Top = (Me.Size.Height / 2) - (Me.PanelControl6.Size.Height / 2) - 20
    End Sub

    Private Sub RepUnPark_DoubleClick(sender As Object, e As EventArgs) Handles RepUnPark.DoubleClick
        Panel2.Visible = True
    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' Takes the invoice id from the focused row of GridView4. AsEnumerable loads every Park_List1
    ''' row and filters them in memory. The current cart is cleared first, so unparking replaces it
    ''' rather than merging. The parked records are left in the database by this handler.
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles btnUnpark.Click
        Try
            Dim parkInvoiceId As Integer
            parkInvoiceId = GetRowValue(GridView4, colInvoiceID)
            Dim db As New DataClasses1DataContext
            Dim parkedLines = From rp In db.Park_List1s.AsEnumerable() Where rp.Invoice_Code = parkInvoiceId Select rp
            If parkedLines Is Nothing Then Exit Sub
            Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List.Clear()
            For Each parkedLine In parkedLines
                ' Every value below is set on the newly added row, which holds focus until
                ' UpdateCurrentRow commits it.
                GridView5.AddNewRow()

                SetRowValue(GridView5, Me.colItem, parkedLine.Item)
                SetRowValue(GridView5, Me.colType, parkedLine.Type)
                SetRowValue(GridView5, Me.colWithoutGSTRate_New, parkedLine.Saving)
                SetRowValue(GridView5, Me.GridColumn1, parkedLine.HSN_SAC)
                SetRowValue(GridView5, Me.colQuantity, parkedLine.Quantity)
                ' The weight cell gets the bare quantity, without the unit added when a line is
                ' edited.
                SetRowValue(GridView5, Me.colposweight, parkedLine.Quantity)
                SetRowValue(GridView5, Me.GridColumn2, parkedLine._1_Rate)
                SetRowValue(GridView5, Me.GridColumn3, parkedLine._1_Discount)
                SetRowValue(GridView5, Me.colTotalDiscount, parkedLine.Total_Discount)
                SetRowValue(GridView5, Me.colTaxableValues, parkedLine.Taxable_Values)
                ' colwithoutGSTTotal is not stored in Park_List1, so it is refilled from
                ' Taxable_Values.
                SetRowValue(GridView5, Me.colwithoutGSTTotal, parkedLine.Taxable_Values)
                SetRowValue(GridView5, Me.colTotalAmt_, parkedLine.Total_Amt_)
                SetRowValue(GridView5, Me.colCGST, parkedLine.CGST)
                SetRowValue(GridView5, Me.colCGSTAmt_, parkedLine.CGST_Amt_)

                SetRowValue(GridView5, Me.colSGST, parkedLine.SGST)
                SetRowValue(GridView5, Me.colSGSTAmt_, parkedLine.SGST_Amt_)
                SetRowValue(GridView5, Me.colIGST, parkedLine.IGST)
                SetRowValue(GridView5, Me.colIGSTAmt_, parkedLine.IGST_Amt_)

                SetRowValue(GridView5, Me.colCESS, parkedLine.CESS)
                SetRowValue(GridView5, Me.colCESSAmt_, parkedLine.CESS_Amt_)
                ' A restored row is marked as weighed from the machine when its item asks for a
                ' weight, as when the line was added.
                SetRowValue(GridView5, Me.colweightfrommachine, ItemAsksWeight(parkedLine.Item))
                ' stablerate gets the same saved rate as colWithoutGSTRate_New.
                SetRowValue(GridView5, stablerate, parkedLine.Saving)
                SetRowValue(GridView5, Me.colmesure, parkedLine.mesure)
                ' Each restored row passes through LeaveOrEditvalueEvent, is committed, and then
                ' has rr and gettingoverallvalues run, so these run once per line.
                LeaveOrEditvalueEvent()

                GridView5.UpdateCurrentRow()
                rr()
                gettingoverallvalues()
            Next
            ' Unlocks the screen and hides both park panels once all lines are loaded. After an
            ' error they stay as they were.
            Me.PanelControl3.Enabled = True
            Me.PanelControl1.Enabled = True
            Me.PanelControl12.Enabled = True
            Panel1.Visible = False
            Panel2.Visible = False

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes btnUnpark" &
                   Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

End Class
