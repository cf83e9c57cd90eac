' Reverses a sale invoice's effect on stock and on the customer's balance, and wires the invoice
' form: load-time column setup, customer selection, saving, and adding or removing grid lines. The
' list iDeletedDictionary is shared state: the row-delete button queues saved lines on it, and
' deletinginventoryoperation later appends every remaining grid row and posts one stock entry for
' each entry in the list. Picking a customer fills the addresses, switches between CGST/SGST and
' IGST columns, shows the latest balance, and enables line editing. Several handlers shift focus
' between the first two visible grid columns so that the edited line is recalculated and committed
' before it is used.
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient
Imports System.Math
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu

Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Appends one DeletedList entry per grid row to iDeletedDictionary, then walks the whole list,
    ''' including entries queued earlier by the row-delete button, and writes one inventory ledger
    ''' row for each entry that has earlier ledger history.
    ''' </summary>
    Public Sub deletinginventoryoperation()
        For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim iDeleted As New DeletedList With {.ItemID = GridView1.GetRowCellValue(i, colItem), .ItemQuantity = GridView1.GetRowCellValue(i, colQuantity)}
            iDeletedDictionary.Add(iDeleted)

        Next
        ' Stock entries go through NewsDBMLDataContext, while the balance ledger uses
        ' DataClasses1DataContext, so the two writes are separate submits.
        Dim db As New NewsDBMLDataContext
        For Each removedRow As DeletedList In iDeletedDictionary
            Dim itemId = removedRow.ItemID
            Dim qty As Double = removedRow.ItemQuantity
            ' Takes the newest ledger row for the item, by highest id, as its current stock. The
            ' new row carries that stock forward less the returned quantity: 13 on hand less 3
            ' returned gives 10. An item with no ledger row at all gets no entry.
            Dim lastEntry = (From i In db.tblinventoryledgers Where i.Item = Val(itemId) Order By i.id Descending Select i).FirstOrDefault
            If Not lastEntry Is Nothing Then
                Dim available = lastEntry.Available
                Dim ledgerEntry As New tblinventoryledger With {.Date = Now, .Doc_No = TextEdit10.Text, .Item = Val(itemId), .Available = Convert.ToDouble(available) - (qty), .Type = "Sale Item Return", .Note = "<color=red>" + qty.ToString + " Return (Delete Sale Invoice)", .Counter_Name = GblCounterName, .User_ID = _UserName}
                db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                ' Submitting inside the loop means that if one item appears twice, its second
                ' lookup reads the row just inserted and takes from it, not from the older figure.
                db.SubmitChanges()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Has no body, so calling it changes nothing.
    ''' </summary>
    Public Sub deletingoperatin(ByVal totalamount As Double)

    End Sub
    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus SpinEdit1, counted in days, months or years for index 0, 1
    ''' or 2: 15 Jan plus 2 at index 1 gives 15 Mar. Any other index leaves DateEdit2 as it was.
    ''' </summary>
    Public Sub change()
        Select Case ComboBoxEdit1.SelectedIndex
            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text)
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text)
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(SpinEdit1.Text)
        End Select
    End Sub
    ''' <summary>
    ''' Finds the newest balance row, by highest id, for the customer in TextEdit2 within
    ''' _CompanyCode, then records the grid total as a debit dated DateEdit1 under document number
    ''' TextEdit1.
    ''' </summary>
    Private Sub deletingbusinessbalance()
        Dim db As New DataClasses1DataContext
        Dim lastEntry = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If Not lastEntry Is Nothing Then
            ' The new closing balance is the latest closing balance less the grid total: 620 - 120
            ' gives 500. Nothing is written if the customer has no ledger row yet.
            Dim ledgerEntry As New Business_Balance_Ledger With {.Date = DateEdit1.DateTime, .Type = "Sale Invoice Deleted", .Note = GetTotal(colTotalAmt_).ToString + " Debit added via deleted invoice", .Debit = GetTotal(colTotalAmt_), .Doc_No = TextEdit1.Text, .Company_Code = _CompanyCode, .Identy = Val(TextEdit2.EditValue), .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) - GetTotal(colTotalAmt_)}
            db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
            db.SubmitChanges()
        End If
    End Sub
    ''' <summary>
    ''' Greys out the computed amount columns and turns each underscore in their field names into a
    ''' dot for the caption. A column listed twice just gets the same settings again.
    ''' </summary>
    Private Sub New_Sale_Invoice_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        For Each col In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            col.AppearanceCell.ForeColor = System.Drawing.Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader
            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next

        ' Commits a half-edited line through yk whenever focus leaves the grid.
        AddHandler GridControl1.Leave, AddressOf Me.yk

        ' Item is kept hidden as the key, and the popup rows are grouped by Type with all groups
        ' expanded.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns("Sell Include Tax").Caption = "Include Tax"
        RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
    End Sub
    ''' <summary>
    ''' Shows the two layout items only for the value "TSC". Any other value hides them.
    ''' </summary>
    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    ''' <summary>
    ''' Reads every field from the focused row of the customer lookup via LookUpColumn, copies
    ''' Address into both address boxes, and stores Role and GST Tin in button tags so their click
    ''' handlers can show them.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As System.Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")

        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' An empty Role disables the button, so the click handler never shows an empty message.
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

        ' A customer in _CompanyState gets the CGST and SGST columns. Any other state gets IGST
        ' only. The alert is raised only when a customer is actually selected.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False : colIGSTAmt_.Visible = False
            colSGST.Visible = True : colSGSTAmt_.Visible = True
            colCGST.Visible = True : colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If

        Else
            colIGST.Visible = True : colIGSTAmt_.Visible = True
            colSGST.Visible = False : colSGSTAmt_.Visible = False
            colCGST.Visible = False : colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If
        End If
        ' Writes GST Tin and Role into the current invoice row through the binding source, so they
        ' are saved with the invoice.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If
        ' Shows the latest closing balance for this customer and company, found by highest id with
        ' the same query used by deletingbusinessbalance, or "0.00" when there is no row.
        If TextEdit2.Text <> "" Then
            Dim db As New DataClasses1DataContext
            Dim lastEntry = (From i In db.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            If lastEntry Is Nothing Then
                LblPayment.Text = "0.00"
            Else
                LblPayment.Text = Convert.ToDouble(lastEntry.Closing_Balance)
            End If
        End If
        ' Both branches select all rows. Only the button panel depends on a customer being chosen,
        ' so lines cannot be added or removed without one.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If


    End Sub
    ''' <summary>
    ''' Moving focus to column 1 and then back to 0 raises FocusedColumnChanged, which recalculates
    ''' and commits the current line before validation. This needs at least two visible columns.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        ' If validation fails, nothing is saved and no wait indicator appears.
        If DxValidationProvider1.Validate() = True Then
            WaitStart()
            ' Saveinventoryfor_edit_time runs only when globamode is EditRow, and always before the new
            ' records are built and saved.
            If globamode = Mode.EditRow Then
                Saveinventoryfor_edit_time()
            End If
            Linq_Management_ForNew()
            save("")
            WaitStop()
        End If
    End Sub
    ''' <summary>
    ''' Commits the current line the same way, then shows the Role stored in the tag when the
    ''' customer was chosen.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem3.Tag)
    End Sub
    ''' <summary>
    ''' Commits the current line, then shows the customer's GST Tin stored in the tag.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        Msg(BarButtonItem2.Tag)
    End Sub
    ''' <summary>
    ''' Leaving a row and changing columns both run LeaveOrEditvalueEvent, refit the columns and
    ''' post the row, so the totals follow every edit.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As System.Object, e As RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub
    Private Sub GridView1_FocusedColumnChanged(sender As System.Object, e As FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        LeaveOrEditvalueEvent()
        GridView1.BestFitColumns()
        GridView1.UpdateCurrentRow()
    End Sub
    ''' <summary>
    ''' A button tagged "new" appends a row and opens the editor in the first column. Any other
    ''' button deletes rows.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
            Return
        End If
        Dim InvoiceCode As Integer
        ' A line without an invoice code gets 0, so an unsaved line is removed without being
        ' queued for stock reversal.
        If GridView1.GetFocusedRowCellValue(colInvoiceCode) = Nothing Then
            InvoiceCode = 0
        Else
            InvoiceCode = GridView1.GetFocusedRowCellValue(colInvoiceCode)
        End If


        Dim iDeleted As New DeletedList With {.ItemID = CInt(GridView1.GetFocusedRowCellValue(colItem)), .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity), .InvoicrID = InvoiceCode}
        If Not iDeleted.InvoicrID = 0 Then
            iDeletedDictionary.Add(iDeleted)
        End If
        ' Removes every selected row. Only the focused row was queued above.
        GridView1.DeleteSelectedRows()
    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1_BeforePopup(sender As Object, e As EventArgs)

    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowCellClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs)

    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowCountChanged(sender As System.Object, e As System.EventArgs)

    End Sub
    Private Sub RepositoryItemSearchLookUpEdit1View_RowLoaded(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowEventArgs)

    End Sub
    ''' <summary>
    ''' Reads a column of the focused row in the popup view of the editor passed in. The call is
    ''' late-bound, so s must expose Properties.View.
    ''' </summary>
    Public Function GetFromSearchLookup(ByVal s As Object, ByVal col As String) As Object
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = s.Properties.View
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function
    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub yk()
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        ' Posts the edited values of the current line to its data source.
        GridView1.UpdateCurrentRow()
    End Sub
End Class
