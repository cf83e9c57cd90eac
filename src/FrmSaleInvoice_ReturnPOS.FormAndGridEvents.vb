' Handles the user events of a sale-return invoice form with a DevExpress grid of item rows.
' Picking a business sets the tax columns shown (CGST/SGST or IGST), fills both address boxes,
' stores Role and GST Tin for two info buttons and shows the latest ledger balance. Picking an
' item fills that grid row's type, HSN/SAC, quantity, discount, rate and tax rates, then appends a
' blank row. Deleting saved rows records them in iDeletedDictionary. Saving validates the form,
' then runs the inventory routine chosen by globamode, Linq_Management_ForNew and save, in that
' order.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json
Imports System.ServiceModel
Imports Newtonsoft.Json.Linq
Imports System.Data.Linq.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.Printing
Imports JalteNix.GlobalModule

Partial Public Class FrmSaleInvoice_ReturnPOS
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs on every business change. Role and GST Tin are kept in the bar buttons' Tag so their
    ''' click handlers can show them. Each button is enabled only when its tag is non-empty.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextEdit2.EditValueChanged

        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")

        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If
        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem2.Tag <> "" Then
            BarButtonItem2.Enabled = True
        Else
            BarButtonItem2.Enabled = False
        End If

        ' A business in _CompanyState gets the CGST+SGST layout, any other state gets IGST only.
        ' Alerts appear only when a business is selected, so clearing the field stays silent.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True

            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If
        End If
        ' Writes GST Tin and Role into the current record of Sale_Invoice_ReturnBindingSource, so
        ' the invoice record carries the selected business's values.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        ' Takes the business's Business_Balance_Ledger row with the highest id for this company
        ' and shows its Closing_Balance. With no rows it shows 0.00. Val turns a non-numeric
        ' EditValue into 0.
        If TextEdit2.Text <> "" Then
            Dim ctx As New DataClasses1DataContext()
            Dim lastEntry As Business_Balance_Ledger
            lastEntry = (From i In ctx.Business_Balance_Ledgers Where i.Identy = _
            Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode _
            Order By i.id Descending Select i).FirstOrDefault

            If lastEntry Is Nothing Then
                LblPayment.Text = "0.00"
            Else
                LblPayment.Text = Convert.ToDouble(lastEntry.Closing_Balance)
            End If
        End If

        ' The add/delete button panel works only while a business is selected.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Moving focus between the first two visible columns makes the grid leave the active cell,
    ''' committing a pending editor value before validation and saving. The grid needs at least two
    ''' visible columns.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        If DxValidationProvider1.Validate = True Then
            WaitStart()
            ' Edit mode uses the edit-time inventory routine. Linq_Management_ForNew and save("")
            ' run in both modes. When validation fails, nothing runs and no wait indicator
            ' appears.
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

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Same focus shuffle as the save button, so pending cell edits are committed before the
        ' tag message is shown.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub
    ''' <summary>
    ''' Leaving a row and changing the focused column both run LeaveOrEditvalueEvent, refit the
    ''' columns and commit the row, so recalculation follows every edit.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub
    Private Sub GridView1_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub
    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' Tag "new" adds a row and opens the editor in the first visible column. Any other tag
        ' deletes the selected rows.
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            ' An empty InvoiceCode marks a row not yet saved. It gets id 0 and is not recorded.
            ' Rows with a code are added to iDeletedDictionary with their item and quantity before
            ' removal.
            Dim InvoiceId_ As Integer
            If (GridView1.GetFocusedRowCellValue(colInvoiceCode)).ToString = "" Then
                InvoiceId_ = 0
            Else
                InvoiceId_ = GridView1.GetFocusedRowCellValue(colInvoiceCode)
            End If

            Dim DeletedListobj As New DeletedList With _
            {.ItemID = GridView1.GetFocusedRowCellValue(colItem), _
             .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity), _
             .InvoicrID = InvoiceId_}
            If DeletedListobj.InvoicrID <> 0 Then
                iDeletedDictionary.Add(DeletedListobj)
            End If
            GridView1.DeleteSelectedRows()
        End If
    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1_BeforePopup(sender As Object, e As EventArgs)
    End Sub

    Private Sub RepositoryItemSearchLookUpEdit1View_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs)

    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowCountChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowLoaded(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowEventArgs)

    End Sub
    ''' <summary>
    ''' Reads column col from the focused row of the popup grid behind search lookup editor s, which
    ''' is the item just picked. s is late bound and must expose Properties.View.
    ''' </summary>
    Public Function GetFromSearchLookup(ByVal s As Object, ByVal col As String) As Object
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = s.Properties.View
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function
    ''' <summary>
    ''' When validation fails, the item editor closes and a message names the missing business.
    ''' </summary>
    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        If DxValidationProvider1.Validate = True Then
            Dim Item_name As String = GridView1.GetFocusedRowCellDisplayText(colItem)
            SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

            ' An empty or unreadable expiry date throws and is ignored, so no warning appears.
            Try
                If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then
                    Msg("W:Keep in mind that item date has been expired!")
                End If
            Catch ex As Exception

            End Try
            SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
            ' Each new item starts at quantity 1. A blank discount becomes 0.
            SetRowValue(GridView1, colQuantity, 1)
            If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                SetRowValue(GridView1, col1discount, 0.0)
            Else
                SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
            End If

            ' For a tax-inclusive price: base = (price − discount) / (1 + IGST/100), and rate =
            ' discount × quantity + base, rounded to 2 places. Example: price 118, discount 10,
            ' IGST 18 gives base 108/1.18 = 91.525, so rate = 10 + 91.525 = 101.53. Any failure,
            ' such as a non-numeric field, falls back to the plain selling price.
            Try
                If GetFromSearchLookup(sender, "Sell Include Tax") = True Then

                    Dim rateWithDis As Double = 0
                    Dim BaseAmt As Double = 0
                    BaseAmt = Convert.ToDouble(GetFromSearchLookup(sender, "Selling Price") - GetRowValue(GridView1, col1discount)) / (1 + Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100)
                    rateWithDis = Math.Round(Convert.ToDouble((GetRowValue(GridView1, col1discount) * Convert.ToDouble(GetRowValue(GridView1, colQuantity))) + BaseAmt), 2)
                    SetRowValue(GridView1, col1rate, rateWithDis)
                    Dim currentValue As String = rateWithDis.ToString
                    alert(Me, "Sale value included", "This item current prise is " + GetFromSearchLookup(sender, "Selling Price").ToString + ". But now it is " + currentValue)
                Else
                    SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
                End If
            Catch ex As Exception
                SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Selling Price"))
            End Try
            SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))

            ' Follows the layout set by the business state. With IGST shown, only IGST is copied
            ' and CGST/SGST are zeroed. Otherwise the reverse. Each comparison with "0.00"
            ' converts the text to the number 0, so a zero rate is stored as 0.
            If colIGST.Visible = True Then
                If Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) = "0.00" Then
                    SetRowValue(GridView1, colIGST, 0.0)
                Else
                    SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                End If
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
            ' CESS is copied in both layouts.
            If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = "0.00" Then
                SetRowValue(GridView1, colCESS, 0)
            Else
                SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
            End If
            ' Focus hops to the third visible column and back to the first, passing the new values
            ' through the editors. The row is then committed and a blank row appended for the next
            ' item. At least three visible columns are needed.
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(2)
            GridView1.ShowEditor()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
            GridView1.UpdateCurrentRow()
            GridView1.AddNewRow()
        Else
            GridView1.HideEditor()
            Msg("Business Name not available")
        End If

    End Sub
    ''' <summary>
    ''' Deletes rows showing "No Item", stepping backward so each removal does not shift rows not
    ''' yet checked.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        For i = GridView1.RowCount - 1 To 0 Step -1
            If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                GridView1.DeleteRow(i)
            End If
        Next
        ' On every row count change, DateTime columns get a long date format and Double columns
        ' get two-decimal formatting with a Sum footer.
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            If column.ColumnType.ToString = "System.DateTime" Then

                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                column.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If

            If column.ColumnType.ToString = "System.Double" Then

                column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                column.DisplayFormat.FormatString = " {0:n2}"

                column.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                column.SummaryItem.DisplayFormat = " {0:n2}"

            End If
        Next
    End Sub
    ''' <summary>
    ''' Opens the new-business form, then refills the Business table for _CompanyCode so the lookup
    ''' lists the new entry.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Child(New New_Business(Mode.NewRow, 1), False)
        BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    ''' <summary>
    ''' Same pattern for items: after the add-item form, the Item table is refilled for the current
    ''' company.
    ''' </summary>
    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    Private Sub RepositoryItemButtonEdit1_ButtonClick(ByVal sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepositoryItemButtonEdit1.ButtonClick

        ' Opens FlyoutPanel1 at the mouse position.
        FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
    End Sub
    ''' <summary>
    ''' The spin editor and the combo both call change(), so either edit re-runs the same update.
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub
    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub
    ''' <summary>
    ''' Not attached with Handles here. When run, only the glyph button opens FlyoutPanel2, focuses
    ''' SpinEdit1 and calls change().
    ''' </summary>
    Private Sub DateEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    ''' <summary>
    ''' Only the glyph button copies TextEdit4 into TextEdit3. The alert calls this copying the
    ''' shipping address to the billing address.
    ''' </summary>
    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph Then

            TextEdit3.Text = TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub

    Private Sub New_Sale_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        TextEdit1.Focus()
        ' Validating on show flags required fields at once. OldValue keeps the starting total of
        ' colTotalAmt_.
        DxValidationProvider1.Validate()
        OldValue = GetTotal(colTotalAmt_) 'for showing no data avaibale on grid first time
    End Sub

    ''' <summary>
    ''' Checked pins the Item column to the left edge while scrolling. Unchecked releases it.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked = True Then
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Checked pins the total column to the right edge.
    ''' </summary>
    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked = True Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Shows Type and HSN/SAC at visible positions 4 and 5. Hiding them leaves the other columns in
    ''' place.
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
End Class
