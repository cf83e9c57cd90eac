' Writes the ledger entries for a purchase invoice and sets up the invoice form.
' Linq_Management_ForNew appends a party balance row that carries forward the latest closing
' balance. It credits the full total for a new invoice, or posts only the change against OldValue
' when editing. saveinventory (new invoice) and Saveinventoryfor_edit_time (edit) append stock
' rows for each item, each building on that item's most recent Available figure. The Load handler
' styles the computed grid columns and configures the item search lookup, and the grid's Leave
' handler commits any pending line edit.
Imports System.IO
Imports DevExpress.XtraEditors

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Nothing is written when the grid total equals OldValue, or when the party (Identy from
    ''' TextEdit2) has no earlier ledger row in this company, because there is then no balance to
    ''' carry forward.
    ''' </summary>
    Sub Linq_Management_ForNew()
        Dim dataContext = New DataClasses1DataContext()
        Dim total As Double = GetTotal(colTotalAmt_)
        If total <> OldValue Then
            ' The row with the highest id is treated as the party's current state, and its
            ' Closing_Balance is the base for the new row.
            Dim vBusiness_Balance_Ledger = (From i In dataContext.Business_Balance_Ledgers Where i.Identy = Val(TextEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            If Not vBusiness_Balance_Ledger Is Nothing Then
                Dim newBusiness_Balance_Ledger As Business_Balance_Ledger = New Business_Balance_Ledger()
                With newBusiness_Balance_Ledger
                    .Date = DateEdit1.DateTime
                    .Type = "Purchase Item"
                    ' This note and type apply to a new invoice; edit mode overwrites both just
                    ' below.
                    .Note = GetTotal(colTotalAmt_).ToString() & " Ruppes credit added"
                    If globamode = Mode.EditRow Then
                        .Type = "Purchase Item Adjust"
                        ' Edit mode posts only the difference. For example, OldValue 1000 and a
                        ' new total of 800 give a 200 Debit with a "cleared" note. Equal totals
                        ' never reach here because of the outer check.
                        If OldValue > GetTotal(colTotalAmt_) Then
                            Dim difference = OldValue - GetTotal(colTotalAmt_)
                            .Note = difference.ToString() & " Ruppes cleared from purchase"
                            .Debit = difference
                        ElseIf OldValue < GetTotal(colTotalAmt_) Then
                            Dim difference = GetTotal(colTotalAmt_) - OldValue
                            .Note = difference.ToString() & " Ruppes added from sale"
                            .Credit = difference
                        End If
                    End If
                    .Doc_No = TextEdit1.Text
                    .Company_Code = _CompanyCode
                    .Identy = Val(TextEdit2.EditValue)
                    ' For a new invoice the whole total is credited, whereas edit mode has already
                    ' set either Debit or Credit.
                    If globamode = Mode.NewRow Then
                        .Credit = GetTotal(colTotalAmt_)
                    End If
                    ' The default closing balance adds the full total. Edit mode replaces it with
                    ' previous ± difference, so a previous balance of 5000, OldValue 1000 and a
                    ' new total of 1200 give 5200.
                    .Closing_Balance = vBusiness_Balance_Ledger.Closing_Balance + GetTotal(colTotalAmt_)
                    If globamode = Mode.EditRow Then
                        If OldValue > GetTotal(colTotalAmt_) Then
                            Dim difference As Double = OldValue - GetTotal(colTotalAmt_)
                            .Closing_Balance = vBusiness_Balance_Ledger.Closing_Balance + -difference
                        ElseIf OldValue < GetTotal(colTotalAmt_) Then
                            Dim difference As Double = GetTotal(colTotalAmt_) - OldValue
                            .Closing_Balance = vBusiness_Balance_Ledger.Closing_Balance + difference
                        End If
                    End If
                End With
                dataContext.Business_Balance_Ledgers.InsertOnSubmit(newBusiness_Balance_Ledger)
                dataContext.SubmitChanges()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs in two passes. First, each line removed during the edit gets a return row. Then each
    ''' grid line whose quantity changed, or that was newly added, gets a row for the change only.
    ''' Items with no earlier ledger row are skipped in both passes.
    ''' </summary>
    Sub Saveinventoryfor_edit_time()
        Dim vContext = New NewsDBMLDataContext
        For Each iDeletedRow As DeletedList In iDeletedDictionary
            Dim itemId As Integer = iDeletedRow.ItemID
            Dim qty As Double = iDeletedRow.ItemQuantity
            ' The latest row for the item supplies the running Available figure that the return is
            ' subtracted from.
            Dim vtblinventoryledger = (From i In vContext.tblinventoryledgers Where i.Item = Val(itemId) Order By i.id Descending Select i).FirstOrDefault
            If Not vtblinventoryledger Is Nothing Then
                Dim Available As Double = vtblinventoryledger.Available
                Dim newtblinventoryledger As tblinventoryledger = New tblinventoryledger()
                With newtblinventoryledger
                    .Date = Now
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemId)
                    ' For example, Available 30 and a removed quantity of 4 give Available 26 and
                    ' Purchased -4.
                    .Available = Available - qty
                    .Type = "Purchase Item Return"
                    .Note = "<color=red>" & qty.ToString & " Item returned"
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                    .Purchased = -qty
                End With
                vContext.tblinventoryledgers.InsertOnSubmit(newtblinventoryledger)
                vContext.SubmitChanges()
            End If
        Next
        For intRow As Integer = 0 To GridView1.DataRowCount - 1 Step 1
            Dim itemId As Integer = GridView1.GetRowCellValue(intRow, colItem)
            Dim qty As Double = GridView1.GetRowCellValue(intRow, colQuantity)
            Dim vtblinventoryledger = (From i In vContext.tblinventoryledgers Where i.Item = Val(itemId) Order By i.id Descending Select i).FirstOrDefault
            ' A null last quantity is compared as -1, so lines added during this edit qualify.
            ' Lines whose quantity is unchanged are skipped.
            If Not vtblinventoryledger Is Nothing And GridView1.GetRowCellValue(intRow, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(intRow, colLastQuantity)), -1, GridView1.GetRowCellValue(intRow, colLastQuantity)) Then
                Dim Available As Double = vtblinventoryledger.Available
                Dim newtblinventoryledger As tblinventoryledger = New tblinventoryledger()
                ' A null last quantity marks a line added during this edit, so its full quantity
                ' is added to stock.
                If IsDBNull(GridView1.GetRowCellValue(intRow, colLastQuantity)) Then
                    newtblinventoryledger.Date = Now
                    newtblinventoryledger.Doc_No = TextEdit1.Text
                    newtblinventoryledger.Item = Val(itemId)
                    newtblinventoryledger.Type = "Purchase Item Again"
                    newtblinventoryledger.Available = Available + GridView1.GetRowCellValue(intRow, colQuantity)
                    newtblinventoryledger.Type = "Purchase Item"
                    newtblinventoryledger.Purchased = qty
                    With newtblinventoryledger
                        .Note = "<color=gray>" & GridView1.GetRowCellValue(intRow, colQuantity).ToString & " Item purchase From Edit Invoice"
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                    End With
                Else
                    With newtblinventoryledger
                        .Date = Now
                        .Doc_No = TextEdit1.Text
                        .Item = Val(itemId)
                        ' For a reduced quantity, a last quantity of 10 now set to 7 gives a
                        ' difference of 3, Purchased -3 and Available lowered by 3. An increase
                        ' takes the other branch and adds the difference.
                        If GridView1.GetRowCellValue(intRow, colQuantity) < GridView1.GetRowCellValue(intRow, colLastQuantity) Then
                            .Type = "Purchase Item Returned"
                            Dim qtydifference As Double = GridView1.GetRowCellValue(intRow, colLastQuantity) - GridView1.GetRowCellValue(intRow, colQuantity)
                            .Note = qtydifference.ToString & "Purchased Item Returned"
                            .Purchased = -1 * qtydifference
                            .Available = Val(Available) + (-1 * qtydifference)
                        Else
                            .Type = "Purchase Item"
                            Dim qtydifference As Double = GridView1.GetRowCellValue(intRow, colQuantity) - GridView1.GetRowCellValue(intRow, colLastQuantity)
                            .Purchased = qtydifference
                            .Note = "<color=gray>" & qtydifference.ToString & " Purchase item"
                            .Available = Val(Available) + qtydifference
                        End If
                    End With
                End If
                vContext.tblinventoryledgers.InsertOnSubmit(newtblinventoryledger)
                ' Submitting after each insert lets a later line for the same item read this row
                ' as its latest balance.
                vContext.SubmitChanges()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Used for a new invoice: every grid line adds its full quantity to the item's latest
    ''' Available. For example, Available 20 with quantity 5 gives 25 and Purchased 5. Items without
    ''' an earlier ledger row get no entry.
    ''' </summary>
    Sub saveinventory()
        Dim vContext = New NewsDBMLDataContext
        For intRow As Integer = 0 To GridView1.DataRowCount - 1 Step 1
            Dim itemId As Integer = GridView1.GetRowCellValue(intRow, colItem)
            Dim qty As Double = GridView1.GetRowCellValue(intRow, colQuantity)
            Dim vtblinventoryledger = (From i In vContext.tblinventoryledgers Where i.Item = Val(itemId) Order By i.id Descending Select i).FirstOrDefault
            If Not vtblinventoryledger Is Nothing Then
                Dim Available As Double = vtblinventoryledger.Available
                Dim newtblinventoryledger As tblinventoryledger = New tblinventoryledger()
                With newtblinventoryledger
                    .Purchased = qty
                    .Available = Available + qty
                    .Date = Now
                    .Note = "<color=gray>" & Val(qty).ToString & " Item Purchased"
                    .Type = "Purchase"
                    .Doc_No = TextEdit1.Text
                    .Item = Val(itemId)
                    .Counter_Name = GblCounterName
                    .User_ID = _UserName
                End With
                vContext.tblinventoryledgers.InsertOnSubmit(newtblinventoryledger)
                ' Each row is submitted immediately, so if the same item appears on two lines, the
                ' second line builds on the first line's new balance.
                vContext.SubmitChanges()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Resolves the lookup's current EditValue to its data source row and returns the named field.
    ''' Any failure, such as a sender that is not a LookUpEdit, no matching row or an unknown field,
    ''' returns an empty string instead of throwing.
    ''' </summary>
    Public Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim lookUp As LookUpEdit
            lookUp = CType(sender, LookUpEdit)
            Dim selectedRowView As DataRowView = lookUp.Properties.GetDataSourceRowByKeyValue(lookUp.EditValue)
            Return selectedRowView(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Private Sub New_Purchase_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Greys out the computed amount columns, gives them a header image, and builds each
            ' caption from the field name with underscores turned into dots, so "CGSTAmt_" becomes
            ' "CGSTAmt.".
            For Each i In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
                i.AppearanceCell.ForeColor = Color.DarkGray
                i.Image = My.Resources.BuildingBlocksSaveHeader
                i.Caption = i.FieldName.ToString.Replace("_", ".")
            Next
            ' Leaving the grid runs we, so an edit still open in a cell is posted before other
            ' controls use the grid data.
            AddHandler GridControl1.Leave, AddressOf we
            ' The lookup's Item field is added but hidden, while the descriptive fields stay
            ' visible for searching.
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Purchase Include Tax").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns("Purchase Include Tax").Caption = "Include Tax"
            ' Grouping by Type with auto-expand shows the items under their type headings without
            ' extra clicks.
            RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
        Catch ex As Exception
            ' Load errors are appended to Setting\log.txt under the startup path, with the message
            ' and the tail of the stack trace from its last "c", and the full exception is then
            ' passed to Msg.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Purchase Invoice Load Event" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Both bar buttons pass their Tag value to Msg.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Msg(BarButtonItem3.Tag)
    End Sub
    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Msg(BarButtonItem4.Tag)
    End Sub
    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub we()
        ' Moving focus to the first visible column takes focus off the cell being edited, and
        ' UpdateCurrentRow then commits the focused row to the data source.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
