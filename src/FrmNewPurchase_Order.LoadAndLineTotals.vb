' Sets up the purchase order form's item grid and lookup, works out each line's discount, taxable
' value, GST split and total, and checks the order ID before saving. LeaveOrEditvalueEvent holds
' the line arithmetic. The grid events, the leave handler and the save button call it on the
' focused row. It depends on shared form state: globamode, EditRecordID, flag, _CompanyCode and
' _CompanyState. The save path posts the pending edit, checks the ID is unique in the company for
' the current mode, validates, and then calls save.
Imports System.IO

Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Form Event"
    Private Sub New_Purchase_Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' These computed columns are greyed and marked with a header image. Each caption is
            ' its field name with underscores turned into dots, so a field name ending in an
            ' underscore shows a trailing dot.
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
                c.AppearanceCell.ForeColor = Color.DarkGray
                c.Image = My.Resources.BuildingBlocksSaveHeader
                c.Caption = c.FieldName.ToString.Replace("_", ".")
            Next
            ' Leaving the grid runs ur, so the last line edited is posted even if the user never
            ' moves to another row.
            AddHandler GridControl1.Leave, Sub(ss, ee) Call ur()

            With RepositoryItemSearchLookUpEdit1.View
                .Columns.AddField("Item").Visible = False
                .Columns.AddField("Item Name").Visible = True
                .Columns.AddField("Type").Visible = True
                .Columns.AddField("HSN/SAC").Visible = True
                .Columns.AddField("SKU/Barcode").Visible = True
                .Columns.AddField("ExpireDate").Visible = True
                .Columns.AddField("Purchase Include Tax").Visible = True
                .Columns("Purchase Include Tax").Caption = "Include Tax"
                .Columns("Type").GroupIndex = 0
            End With
            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

        Catch ex As Exception

            ' Appends the error and the tail of its stack trace, from the last "c" onward, to
            ' Setting\log.txt under the startup folder, then shows the error.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order Load" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.Msg(ex.ToString)
        End Try

    End Sub
#End Region

#Region "Form Button Event"

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Shows whatever text is stored in the button's Tag.
        Msg(BarButtonItem3.Tag)
    End Sub
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

        Msg(BarButtonItem4.Tag)
    End Sub
    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        If (TextEdit1.Text = "") Then MsgBox("Please Enter Invoice ID") : Exit Sub
        ' The cell still being edited is posted and its line worked out before anything is saved.
        GridView1.CloseEditor()
        ' Only a real data row, with a handle of zero or more, is recalculated and posted.
        If GridView1.FocusedRowHandle >= 0 Then LeaveOrEditvalueEvent() : GridView1.UpdateCurrentRow()
        Dim db As New DataClasses1DataContext
        If globamode = Mode.NewRow Then
            ' For a new order, any existing order with this ID in the same company blocks the
            ' save.
            Dim existingOrderId = (From i In db.Purchase_Invoice_Orders Where i.Order_ID = TextEdit1.Text And i.Company_Code = _CompanyCode Select i.Order_ID).FirstOrDefault
            If existingOrderId IsNot Nothing Then Msg("Invoice ID Already Exist.Please Enter Other Order ID...!") : Exit Sub
        ElseIf globamode = Mode.EditRow Then
            ' For an edit, the record being edited is left out by id, so it can keep its own ID.
            Dim existingOrderId = (From i In db.Purchase_Invoice_Orders Where i.Order_ID = TextEdit1.Text And i.Company_Code = _CompanyCode And i.id <> EditRecordID Select i.Order_ID).FirstOrDefault
            If existingOrderId IsNot Nothing Then Msg("Invoice ID Already Exist.Please Enter Other Order ID...!") : Exit Sub
        End If
        ' Saving happens only when every validation rule passes, with the wait indicator shown
        ' around it.
        If DxValidationProvider1.Validate = True Then
            WaitStart()
            save("")
            WaitStop()
        End If
    End Sub

#End Region

#Region "GridEvent"
    Sub LeaveOrEditvalueEvent()
        ' Line discount is the per-unit discount times quantity. For example, 5 × 10 = 50, and a
        ' rate of 100 then gives a taxable value of 100 × 10 − 50 = 950.
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))

        SetRowValue(GridView1, colCompanyCode, _CompanyCode)

        ' When the state in the ribbon caption matches the company state, SGST and CGST apply. For
        ' example, 950 at 9% each gives 85.5 each and no IGST. Otherwise IGST alone applies, so
        ' 950 at 18% gives 171.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        ' CESS is charged on the taxable value in both cases.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)
        Dim taxableValue As Double = Val(GetRowValue(GridView1, colTaxableValues))
        Dim totalDiscount As Double = Val(GetRowValue(GridView1, colTotalDiscount))
        Dim tax As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        ' Line total is the taxable value plus all four tax amounts, for example 950 + 171 = 1121
        ' with no cess. The grand total is then summed again from the column.
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + tax)
        txtGrandtot.Text = GetTotal(colTotalAmt_)
    End Sub

    ''' <summary>
    ''' Every column change recalculates the focused line and posts it.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
            ' In edit mode, the first event after flag is set shows the saved order's stored
            ' Grand_Total. Clearing flag lets later events keep the computed total.
            If globamode = Mode.EditRow Then
                If flag = True Then
                    Dim savedOrder = (From i In New DataClasses1DataContext().Purchase_Invoice_Orders Where i.id = EditRecordID
                             Order By i.id Descending Select i).FirstOrDefault
                    If savedOrder IsNot Nothing Then
                        txtGrandtot.Text = savedOrder.Grand_Total
                    End If
                    flag = False
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order GridView1.FocusedColumnChanged" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Any failure here is reported to the user only as a missing item.
            Msg("Item Not Found")
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same recalculation before a row loses focus, so a line is complete before the user
    ''' moves on.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        Try

            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()
            If globamode = Mode.EditRow Then
                If flag = True Then
                    Dim savedOrder = (From i In New DataClasses1DataContext().Purchase_Invoice_Orders Where i.id = EditRecordID
                             Order By i.id Descending Select i).FirstOrDefault
                    If savedOrder IsNot Nothing Then
                        txtGrandtot.Text = savedOrder.Grand_Total
                    End If
                    flag = False
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order GridView1.BeforeLeaveRow" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Item Not Found")
        End Try
    End Sub

    ''' <summary>
    ''' Reads a column of the focused row in a lookup editor's popup view. s is late-bound and must
    ''' expose Properties.View.
    ''' </summary>
    Public Function GetFromSearchLookup(s As Object, col As String)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = s.Properties.View
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function
#End Region


    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub ur()
        ' Focus is set back to the current row and its first visible column before the row is
        ' posted.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
