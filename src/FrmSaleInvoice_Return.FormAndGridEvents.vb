' Runs the form and grid events of the sale invoice return screen. Choosing a business in
' TextEdit2 fills both address boxes and enables the Role and GST buttons. It switches the grid
' between IGST and CGST/SGST columns by comparing the business state with _CompanyState, and shows
' that business's latest ledger closing balance. Picking an item in the grid's search lookup
' copies its type, HSN/SAC, discount, tax rates and rate into the focused row, then starts a new
' row. Several handlers reassign the focused column before they act, which closes any open cell
' editor.
Imports JalteNix.GlobalModule
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports WebSocket4Net
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports System.Data.Linq.SqlClient

Partial Public Class FrmSaleInvoice_Return
    ''' <summary>
    ''' Both boxes receive the same Address value from the chosen lookup row, so the billing and
    ''' shipping addresses start out identical.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TextEdit2.EditValueChanged
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")

        ' The Tag stores the Role text, and the button is enabled only when that text is
        ' non-empty. Clicking the button displays this Tag through Msg.
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        If Not BarButtonItem3.Tag = "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If

        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If Not BarButtonItem2.Tag = "" Then
            BarButtonItem2.Enabled = True
        Else
            BarButtonItem2.Enabled = False
        End If
        ' When the states match, CGST/SGST are shown and IGST is hidden; otherwise the reverse.
        ' The item-selection handler reads colIGST.Visible to decide which tax rates to copy, so
        ' rows added after a business change follow the new scheme.
        If LookUpColumn(sender, "State") = _CompanyState Then

            Me.colIGST.Visible = False
            Me.colIGSTAmt_.Visible = False
            Me.colSGST.Visible = True
            Me.colSGSTAmt_.Visible = True
            Me.colCGST.Visible = True
            Me.colCGSTAmt_.Visible = True
            If Not TextEdit2.Text = "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")

            End If
        Else


            Me.colIGST.Visible = True
            Me.colIGSTAmt_.Visible = True
            Me.colSGST.Visible = False
            Me.colSGSTAmt_.Visible = False
            Me.colCGST.Visible = False
            Me.colCGSTAmt_.Visible = False

            If Not TextEdit2.Text = "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")

            End If

        End If

        ' Writes GST Tin and Role into the binding source's current record, so they are stored
        ' with the return along with the grid rows.
        SetCurrentRowValueViaBinding(Me.Sale_Invoice_ReturnBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Me.Sale_Invoice_ReturnBindingSource, "Role", LookUpColumn(sender, "Role"))


        If Not TextEdit2.Text = "" Then
            Me.RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")

        Else
            Me.RibbonControl1.ApplicationDocumentCaption = ""

        End If
        ' The ledger lookup and the captions run only when a business is selected.
        If Not TextEdit2.Text = "" Then
            ' Opens a new data context and takes the entry with the highest id for this business
            ' and company. Val turns a non-numeric EditValue into 0.
            Dim lastEntry As Business_Balance_Ledger = (New DataClasses1DataContext).Business_Balance_Ledgers.Where(Function(i) (i.Identy = Val(Me.TextEdit2.EditValue) And i.Company_Code = _CompanyCode)).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
            If lastEntry Is Nothing Then
                LblPayment.Text = "0.00"

            Else
                ' The Double is assigned to Text without a format string, so a balance of 1500
                ' shows as "1500", whereas the no-entry case shows "0.00".
                LblPayment.Text = Convert.ToDouble(lastEntry.Closing_Balance)

            End If
        End If


        ' The new/delete button panel is usable only while a business is chosen; both branches
        ' select all grid rows.
        If Not TextEdit2.Text = "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub
    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Moving focus to visible column 1 and then to column 0 closes the open cell editor before
        ' validation. This needs at least two visible columns.
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(1)
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)
        If DxValidationProvider1.Validate Then 'This Control has Validated Nicely
            WaitStart()
            ' Stock is written first, then Linq_Management_ForNew, then save. A globamode of EditRow
            ' takes the edit-time stock path and any other value takes saveinventory.
            If globamode = Mode.EditRow Then
                Saveinventoryfor_edit_time()
            Else
                saveinventory()
            End If
            Linq_Management_ForNew()
            save("")
            WaitStop()

        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Reassigns the focused row to itself and moves the focused column before showing the
        ' stored Role text.
        Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(1)
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub

    ''' <summary>
    ''' Same focus moves as the Role button, but this one shows the stored GST Tin.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_1(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(1)
        Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub

    ''' <summary>
    ''' LeaveOrEditvalueEvent runs before the row is left, then UpdateCurrentRow posts the row. This
    ''' recalculation also runs on every column change in the handler below.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()

        Me.GridView1.BestFitColumns()
        Me.GridView1.UpdateCurrentRow()
    End Sub

    Private Sub GridView1_FocusedColumnChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()

        Me.GridView1.BestFitColumns()
        Me.GridView1.UpdateCurrentRow()
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' The button's Tag chooses the action: "new" adds a row and opens the editor in the first
        ' visible column, and any other tag deletes.
        If e.Button.Properties.Tag = "new" Then
            Me.GridView1.AddNewRow()
            Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
            Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)
            Me.GridView1.ShowEditor()

        Else


            Dim invoiceCode As Integer = 0
            ' An empty invoice code counts as 0, and rows with code 0 are removed without being
            ' recorded.
            If GridView1.GetFocusedRowCellValue(colInvoiceCode).ToString = "" Then
                invoiceCode = 0
            Else
                invoiceCode = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If


            ' Records item, quantity and invoice code for a row that already belongs to an
            ' invoice, so the removal can be handled when saving.
            Dim _deleted As New DeletedList With {.ItemID = GridView1.GetFocusedRowCellValue(colItem), .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity), .InvoicrID = invoiceCode}
            If Not _deleted.InvoicrID = 0 Then
                iDeletedDictionary.Add(_deleted)
            End If
            Me.GridView1.DeleteSelectedRows()

        End If


    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1_BeforePopup(sender As Object, e As System.EventArgs)


    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowCellClick(sender As Object, e As RowCellClickEventArgs)

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowCountChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowLoaded(sender As Object, e As RowEventArgs)

    End Sub

    ''' <summary>
    ''' Reads a column of the row focused in the editor's popup view. The call is late-bound, so s
    ''' must expose Properties.View as a GridView.
    ''' </summary>
    Function GetFromSearchLookup(s As Object, col As String) As Object
        ' Get the popup view of the search lookup editor:
        Dim view As GridView = s.Properties.View

        ' Your variable "col" stores column name:
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        ' If validation fails, the editor is closed and no item values are copied into the row.
        If DxValidationProvider1.Validate Then
            Dim itemText As String = GridView1.GetFocusedRowCellDisplayText(colItem)
            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))
            Try
                Dim today As Date = Now
                ' An expiry date that is missing or cannot be parsed raises an exception that is
                ' swallowed, so the item is accepted with no warning. The warning fires from the
                ' expiry moment onward.
                Dim dtEx As Date = Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate"))
                If today >= dtEx Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try


            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            ' Each item pick resets the quantity to 1, and the tax-inclusive rate below depends on
            ' this.
            SetRowValue(GridView1, colQuantity, 1)
            If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If
            Try
                '''''''''''''''' Price Cal
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then
                    Dim rate As Double = 0
                    Dim withoutTax As Double = 0

                    ' Example with Selling Price 108 after a discount of 10 (price 118) and IGST
                    ' 18: withoutTax = 108 / 1.18 = 91.5254. The IGST rate is used as the divisor
                    ' even when CGST/SGST are the visible columns.
                    withoutTax = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / ((1 + Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100))

                    ' The discount times quantity is added back: round(10 × 1 + 91.5254, 2) =
                    ' 101.53. With no discount, 118 gives 100.00.
                    rate = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + withoutTax), 2)
                    SetRowValue(GridView1, col1rate, rate)
                    Dim NewValue As String = rate.ToString
                    alert(Me, "Sale value included", "This item current prise is " & GetFromSearchLookup(sender, "Selling Price").ToString & ". But now it is " & NewValue)
                Else
                    'Total tax is come from current rate
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))

                End If
            Catch ex As Exception
                ' Any failure in the tax-inclusive calculation falls back to the plain Selling
                ' Price as the rate.
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try
            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))


            If colIGST.Visible = True Then
                ' The Double is compared with the string "0.00", which VB converts to a number, so
                ' this is a zero test. Zero-rated items then store a literal 0.
                If Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) = "0.00" Then
                    SetRowValue(GridView1, colIGST, 0.0)
                Else
                    SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))

                End If
                ' The tax pair for the inactive scheme is set to zero, so only one scheme
                ' contributes to the row's tax amounts.
                SetRowValue(GridView1, colCGST, 0)
                SetRowValue(GridView1, colSGST, 0)
            Else
                SetRowValue(GridView1, colIGST, 0)
                If Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = "0.00" Then
                    SetRowValue(GridView1, colCGST, 0.0)
                Else
                    SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))

                End If
                If Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = "0.00" Then
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                End If
            End If

            ' CESS is copied under either tax scheme, using the same zero test.
            If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If


            Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
            ' Visiting column 2 and then column 0 with the editor shown makes the grid take up the
            ' new values. UpdateCurrentRow then posts the row, and AddNewRow opens a fresh row for
            ' the next item. This needs at least three visible columns.
            Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(2)
            GridView1.ShowEditor()

            Me.GridView1.FocusedRowHandle = Me.GridView1.FocusedRowHandle
            Me.GridView1.FocusedColumn = Me.GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
            Me.GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()

        Else
            GridView1.HideEditor()
            Msg("Business Name not available")
        End If
    End Sub

    Private Sub GridView1_RowCountChanged(sender As System.Object, e As System.EventArgs) Handles GridView1.RowCountChanged
        Dim i As Integer = 0
        ' The loop runs from the last row to the first, so deleting a "No Item" row does not shift
        ' rows that have not been checked yet.
        For i = GridView1.RowCount - 1 To 0 Step -1
            If (GridView1.GetRowCellDisplayText(i, colItem) = "No Item") Then
                GridView1.DeleteRow(i)

            End If
        Next

        ' Column formats and footer sums are applied again on every row-count change. DateTime
        ' columns show a long date, and Double columns show two decimals with a Sum summary.
        For Each col As GridColumn In Me.GridView1.Columns

            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"

            End If
            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"

            End If

        Next

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' After the new-business form is opened, the Business table is refilled for the current
        ' company so the lookup can include the added business.
        Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        ' The Item table is refilled in the same way after the new-item form is opened.
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick
        ' Opens the flyout beside the mouse pointer.
        FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
    End Sub
    ''' <summary>
    ''' Changes to SpinEdit1 or ComboBoxEdit1 both rerun change().
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the glyph button opens the second flyout. Focus then moves to SpinEdit1, and
        ' change() runs once.
        If e.Button.Kind = ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    Private Sub TextEdit3_Properties_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = ButtonPredefines.Glyph Then
            ' Copies TextEdit4's text into TextEdit3, overwriting whatever was typed there.
            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")

        End If
    End Sub

    Private Sub New_Sale_Invoice_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        TextEdit1.Focus()
        ' Validating on first show marks empty required fields right away. OldValue keeps the
        ' total from before any edits.
        DxValidationProvider1.Validate()
        OldValue = GetTotal(Me.colTotalAmt_)


    End Sub



    ''' <summary>
    ''' Pins the item column to the left while the check item is on.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = FixedStyle.Left
        Else
            colItem.Fixed = FixedStyle.None

        End If

    End Sub

    ''' <summary>
    ''' Pins the total column to the right while the check item is on.
    ''' </summary>
    Private Sub BarCheckItem2_CheckedChanged(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = FixedStyle.Right
        Else
            colTotalAmt_.Fixed = FixedStyle.None

        End If
    End Sub

    Private Sub BarCheckItem3_CheckedChanged(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked = True Then
            colType.Visible = True
            colhsn_sac.Visible = True
            ' Restores Type and HSN/SAC at visible positions 4 and 5 whenever they are shown
            ' again.
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If
    End Sub

    Private Sub GridView1_CustomDrawCell(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell
    End Sub
End Class
