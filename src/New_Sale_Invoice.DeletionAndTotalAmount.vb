' Reverses a sale invoice's effects and recalculates a grid row from a typed gross amount.
' deletinginventoryoperation gathers each grid row's item and quantity into iDeletedDictionary,
' then appends an inventory ledger row returning that quantity to the item's last available stock.
' deletingbusinessbalance appends a balance ledger row crediting the grid total to the party
' chosen in TextEdit2. WindowsUIButtonPanel3_Click takes the total typed in TextEdit7 and works
' backwards through the focused row's tax rates to taxable value, rate, discount, tax amounts and
' total. The Shown handler records the starting total in OldValue, and the bar check items pin or
' reveal grid columns.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraBars.Extensions
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout
Imports DevExpress.Utils.Frames

Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    Public Sub deletinginventoryoperation()

        'Looping through every row on grid
        For iRow As Integer = 0 To GridView1.DataRowCount - 1
            'Creating new object of DeletedList class containing id and quantity of particular row
            Dim iDeletedObject As New DeletedList With {.ItemID = GridView1.GetRowCellValue(iRow, colItem), .ItemQuantity = GridView1.GetRowCellValue(iRow, colQuantity)}
            'Adding object on dictionary
            iDeletedDictionary.Add(iDeletedObject)
        Next

        ' One data context serves the whole loop, and each ledger row is submitted at once, so a
        ' later entry for the same item reads the row just inserted if it has the highest id.
        Dim db As New NewsDBMLDataContext
        For Each iDeletedObject In iDeletedDictionary
            Dim itemId As Double = iDeletedObject.ItemID
            Dim ItemQuantity As Double = iDeletedObject.ItemQuantity
            ' The item's latest ledger entry is the one with the highest id; items with no ledger
            ' history get no return entry.
            Dim iOldTransactions As tblinventoryledger = (From i In db.tblinventoryledgers
                                                         Where i.Item = Val(itemId)
                                                         Select i Order By i.id Descending
                                                        ).FirstOrDefault()
            'Last transcation was found
            If iOldTransactions IsNot Nothing Then

                'Retriving last entered available quantity
                Dim TransactionValue As Double? = iOldTransactions.Available

                'Adding now value and old value
                Dim iNewTrans As New tblinventoryledger

                iNewTrans.Date = Now
                iNewTrans.Doc_No = TextEdit1.Text                           'BillNo
                iNewTrans.Item = Val(itemId)                            'ItemID
                ' The returned quantity is added to the last available figure, e.g. 10 available
                ' plus 3 returned gives 13; a null Available converts to 0.
                iNewTrans.Available = Convert.ToDouble(TransactionValue) + ItemQuantity               'Quantity Return
                iNewTrans.Type = "Sale Item Return"
                ' The note starts with a color tag so that controls which render such markup show
                ' the return in red.
                iNewTrans.Note = "<color=red>" & ItemQuantity.ToString & " Return (Delete Sale Invoice)"
                iNewTrans.Counter_Name = GblCounterName
                iNewTrans.User_ID = _UserName


                db.tblinventoryledgers.InsertOnSubmit(iNewTrans)
                db.SubmitChanges()
            End If
        Next
    End Sub


    Public Sub deletingoperatin(ByVal totalamount As Double)
    End Sub


    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextEdit2.Focus()
        ' Validating on show flags empty or invalid required fields straight away.
        DxValidationProvider1.Validate()
        ' The grid total at the moment the form first appears is kept in OldValue.
        OldValue = GetTotal(colTotalAmt_)
    End Sub

    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = FixedStyle.Left
        Else
            colItem.Fixed = FixedStyle.None
        End If
    End Sub

    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = FixedStyle.Right
        Else
            colTotalAmt_.Fixed = FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' When shown again, Type and HSN/SAC are placed at visible positions 4 and 5; hiding leaves
    ''' their indexes untouched.
    ''' </summary>
    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
            colType.Visible = True
            colhsn_sac.Visible = True
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

    Private Sub GridView1_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
    End Sub


    Private Sub deletingbusinessbalance()

        Dim db As New DataClasses1DataContext

        ' The latest balance entry for this party number and company code is found by highest id;
        ' if the party has none, nothing is written.
        Dim iOldTransactions1 As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers
                                                            Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode
                                                            Select i Order By i.id Descending
                                                           ).FirstOrDefault()

        'Last transcation was found
        If iOldTransactions1 IsNot Nothing Then

            'Retriving last entered closing balance
            Dim TransactionValue As Double? = iOldTransactions1.Closing_Balance


            'Adding now value and old value
            Dim iNewTrans As New Business_Balance_Ledger
            ' The entry is dated from the invoice date editor, while the inventory returns use the
            ' current time.
            iNewTrans.Date = DateEdit1.DateTime
            iNewTrans.Type = "Sale Invoice Deleted"
            iNewTrans.Note = GetTotal(colTotalAmt_).ToString + " Credit added via deleted invoice"
            iNewTrans.Credit = GetTotal(colTotalAmt_)
            iNewTrans.Doc_No = TextEdit1.Text
            iNewTrans.Company_Code = _CompanyCode
            iNewTrans.Identy = Val(TextEdit2.EditValue)
            ' New closing balance is the previous one plus the grid total, e.g. 500 plus 120 gives
            ' 620; a null previous balance counts as 0.
            iNewTrans.Closing_Balance = Convert.ToDouble(TransactionValue) + GetTotal(colTotalAmt_)
            db.Business_Balance_Ledgers.InsertOnSubmit(iNewTrans)
            db.SubmitChanges()
        End If
    End Sub

    Private Sub WindowsUIButtonPanel3_Click(sender As Object, e As EventArgs) Handles WindowsUIButtonPanel3.Click
        ' Blank input only shows a message; non-numeric input is rejected before any cell is
        ' touched.
        If (TextEdit7.Text.ToString.Trim <> "") Then
            Dim _typedTotal As Double
            If Not Double.TryParse(TextEdit7.Text.ToString, _typedTotal) Then
                MessageBox.Show("Please Enter a numeric value.")
                Return
            End If

            Dim view As GridView = CType(GridControl1.FocusedView, GridView)
            Dim row As DataRowView = view.GetRow(view.FocusedRowHandle)

            ' Only a row with a non-zero quantity is recalculated, which also keeps the per-unit
            ' division below from dividing by zero.
            If (CType(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"), Integer) <> "0") Then

                Dim newRowHandle As Integer = GridView1.GetRowHandle(GridView1.DataRowCount)

                ' The typed amount, rounded to 2 places, goes into the total column first; it is
                ' replaced by the recomputed total near the end.
                Call SetRowValue(GridView1, colTotalAmt_, Math.Round(Convert.ToDouble(TextEdit7.Text.ToString), 2))

                Dim taxableValue As Double = 0.0
                Dim _1Rate As Double = 0.0

                ' The typed amount includes all four taxes, so it is divided by one plus their
                ' summed rates: with CGST 9 and SGST 9, 118 / 1.18 gives a taxable value of 100.
                taxableValue = Convert.ToDouble(TextEdit7.Text.ToString) / (1 + (Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"))) / 100)
                ' The rate adds the row's per-unit discount back onto the taxable value per unit:
                ' discount 5, quantity 4 and taxable 100 give (20 + 100) / 4 = 30.
                _1Rate = Math.Round(Convert.ToDouble((GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount") * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity"))) + taxableValue) / Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")), 2)

                ' The taxable value is stored as a fixed-point string, and the tax amounts below
                ' read it back from the cell, so this must be set before them.
                Call SetRowValue(GridView1, colTaxableValues, Convert.ToDouble(taxableValue).ToString("F"))
                Call SetRowValue(GridView1, col1rate, _1Rate.ToString)

                ' Total discount is quantity times per-unit discount, e.g. 4 × 5 = 20.
                Dim _TotalDiscount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "1/Discount")), 2)

                Call SetRowValue(GridView1, colTotalDiscount, _TotalDiscount)

                ' Each tax amount is written only when its rate is non-zero; an error in any block
                ' clears TextEdit7 and moves on to the next tax.
                Try
                    If (Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST"), 2) <> 0.0) Then
                        ' The amount is taxable value times rate over 100, e.g. 100 × 18 / 100 =
                        ' 18.00.
                        Call SetRowValue(GridView1, colIGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    If (Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST"), 2) <> 0.0) Then
                        Call SetRowValue(GridView1, colCGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    If (Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST"), 2) <> 0.0) Then
                        Call SetRowValue(GridView1, colSGSTAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try
                Try
                    If (Math.Round(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS"), 2) <> 0.0) Then
                        Call SetRowValue(GridView1, colCESSAmt_, Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS")) / 100, 2))
                    End If

                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try

                Try
                    ' The final total adds the taxable value to the four tax amount cells, e.g.
                    ' 100 + 9 + 9 = 118.00, which returns the typed figure when no rounding
                    ' intervenes.
                    Dim _TotalAmount As Double = Math.Round(Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Taxable Values")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "SGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "IGST Amt_")) + Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "CESS Amt_")), 2)
                    Call SetRowValue(GridView1, colTotalAmt_, _TotalAmount)
                Catch ex As Exception
                    TextEdit7.Text = ""
                End Try


                ' The edited cells are committed to the row's data source before the input box is
                ' cleared and the flyout is closed.
                GridView1.UpdateCurrentRow()

                TextEdit7.Text = ""
                FlyoutPanel1.HideBeakForm(True)
            End If
        Else
            MessageBox.Show("Please Enter some value.")
        End If
    End Sub

End Class
