Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The save button and the line handlers the designer joins, as New_Purchase_Invoice1 holds them.
''' </summary>
Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Saving stops early on an empty invoice number, on a number already used by another invoice
    ''' of this company, or on failed validation. Only when all checks pass are stock, the supplier
    ''' ledger and then the invoice itself written.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        If TextEdit1.Text = "" Then Msg("Please Enter Invoice ID") : Exit Sub
        ' An edited invoice may keep its own number.
        Dim self As Integer = If(globamode = Mode.EditRow, EditRecordID, 0)
        Dim db As New DataClasses1DataContext
        ' FirstOrDefault yields Nothing when no other invoice has this number, and in Visual Basic
        ' Nothing compares equal to "", so a free number passes.
        If (From i In db.Purchase_Invoices Where i.Invoice_ID = TextEdit1.Text And i.Company_Code = _CompanyCode And i.id <> self Select i.Invoice_ID).FirstOrDefault <> "" Then
            Msg("Invoice ID Already Exist.Please Enter Other Invoice ID...!")
            Exit Sub
        End If
        ' The cell still being edited is posted and its line worked out before anything is saved.
        GridView1.CloseEditor()
        ' A negative handle means no ordinary data row is focused, so there is no line to
        ' recalculate.
        If GridView1.FocusedRowHandle >= 0 Then RecalculateLine()
        If DxValidationProvider1.Validate = True Then
            WaitStart()
            ' Stock must be posted before save, because the edit path compares Quantity with
            ' LastQuantity and save then overwrites LastQuantity with Quantity; saving first would
            ' make every edited line look unchanged.
            If globamode = Mode.EditRow Then Saveinventoryfor_edit_time() Else saveinventory()
            Linq_Management_ForNew()
            save("")
            WaitStop()
        End If
    End Sub

    Sub LeaveOrEditvalueEvent()
        ' Discount is per unit: a discount of 2 on quantity 5 gives 10, and a rate of 100 then
        ' gives a taxable value of 500 - 10 = 490.
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colCompanyCode, _CompanyCode)
        Dim taxable As Double = Val(GetRowValue(GridView1, colTaxableValues))
        ' The ribbon caption holds the supplier's state, set when a supplier is chosen.
        Dim sameState As Boolean = RibbonControl1.ApplicationDocumentCaption = _CompanyState
        ' In the same state SGST and CGST apply and IGST is zero, otherwise only IGST applies; a
        ' taxable value of 490 at 9% gives 44.1 each.
        SetRowValue(GridView1, colSGSTAmt_, If(sameState, taxable * GetRowValue(GridView1, colSGST) / 100, 0))
        SetRowValue(GridView1, colCGSTAmt_, If(sameState, taxable * GetRowValue(GridView1, colCGST) / 100, 0))
        SetRowValue(GridView1, colIGSTAmt_, If(sameState, 0, taxable * GetRowValue(GridView1, colIGST) / 100))
        SetRowValue(GridView1, colCESSAmt_, taxable * GetRowValue(GridView1, colCESS) / 100)
        ' For example, 490 + 44.1 + 44.1 + 0 + 0 = 578.2.
        SetRowValue(GridView1, colTotalAmt_, taxable + Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_)))
        ' save later stores this text as the invoice's Grand Total.
        txtGrandtot.Text = GetTotal(colTotalAmt_)
    End Sub

    ''' <summary>
    ''' Recalculating on each column move keeps the line's amounts and the totals current while
    ''' typing.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        RecalculateLine()
    End Sub

    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        ' Recalculating here means a line is always worked out before focus leaves it.
        RecalculateLine()
    End Sub

    Private Sub RecalculateLine()
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
        Catch ex As Exception
            ' Any exception in the line math is written to the log and shown as one message;
            ' values set before the failure stay on the row.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Purchase Invoice GridView1 line" & Environment.NewLine & ex.Message)
            Msg("Item Not Found")
        End Try
    End Sub

    Function GetFromSearchLookup(ByVal s As Object, ByVal col As String) As Object
        ' s is late bound, so any editor whose Properties.View is a GridView works; the value
        ' comes from the popup's focused row, the item just picked.
        Dim view As GridView = s.Properties.View
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function

    ''' <summary>An item picked in the line fills the line from the item's card, as the barcode box does.</summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        Try
            ' A pick fills nothing until the form's validation passes.
            If Not DxValidationProvider1.Validate Then Msg("Fill Data") : Exit Sub
            Dim item = Function(col As String) GetFromSearchLookup(sender, col)
            ' Val of the field's text turns a missing or non-numeric value into 0.
            Dim num = Function(col As String) Val(Convert.ToString(item(col)))
            SetRowValue(GridView1, colType, item("Type"))
            ' An expired item only raises a warning and is still added.
            If TypeOf item("ExpireDate") Is Date AndAlso Now >= CDate(item("ExpireDate")) Then Msg("W:Item Date expired")
            SetRowValue(GridView1, colhsn_sac, item("HSN/SAC"))
            SetRowValue(GridView1, colQuantity, 1)
            SetRowValue(GridView1, col1discount, num("Discount"))
            Dim rate As Double = num("Purchase Price")
            If TypeOf item("Purchase Include Tax") Is Boolean AndAlso CBool(item("Purchase Include Tax")) Then
                ' A tax-inclusive price is taken back to its pre-tax value plus the discount.
                rate = Math.Round(rate / (1 + num("IGST") / 100) + num("Discount"), 2)
                alert(Me, "Purchase value included", "This item current prise is " & num("Purchase Price").ToString & ". But now it is " & rate.ToString)
            End If
            SetRowValue(GridView1, col1rate, rate)
            SetRowValue(GridView1, colDescription, item("Description"))
            ' IGST visibility follows the supplier's state, so only the applicable rates are
            ' copied and the others are set to 0.
            SetRowValue(GridView1, colIGST, If(colIGST.Visible, num("IGST"), 0))
            SetRowValue(GridView1, colCGST, If(colIGST.Visible, 0, num("CGST")))
            SetRowValue(GridView1, colSGST, If(colIGST.Visible, 0, num("SGST")))
            SetRowValue(GridView1, colCESS, num("CESS"))
            LeaveOrEditvalueEvent()
            GridView1.UpdateCurrentRow()
            ' Once this line is computed and committed, a new row is opened for the next item.
            GridView1.AddNewRow()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Purchase Invoice RepositoryItemSearchLookUpEdit1.EditValueChanged" & Environment.NewLine & ex.Message)
            Msg("Error")
        End Try
    End Sub
End Class
