' Drives a delivery-challan entry form, from picking a customer, through per-line tax arithmetic
' in the item grid, to numbering and saving the challan. The customer's state is chosen in the
' customer editor's change handler and stored as the ribbon's document caption. The line
' calculation later compares that caption with the company's state to split tax into SGST/CGST or
' IGST. Grid events and the toolbar buttons move focus from column 1 to column 0 so the focused
' row is recomputed and committed before validation, saving or leaving the grid. Deleted lines
' that already carry a code are queued in iDeletedDictionary.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Workstation.ServiceModel.Ua.Channels
Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub New_Sale_Invoice_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load


        ' Computed columns are greyed and get a header icon, and each caption comes from its field
        ' name with underscores turned into dots, so "CGSTAmt_" reads "CGSTAmt.".
        For Each g As DevExpress.XtraGrid.Columns.GridColumn In {Me.colTotalDiscount, Me.colTaxableValues, Me.colCGSTAmt_, Me.colSGSTAmt_, Me.colIGSTAmt_, Me.colIGSTAmt_, Me.colType, Me.colCESSAmt_, Me.colTotalAmt_}
            g.AppearanceCell.ForeColor = Color.DarkGray
            g.Image = My.Resources.BuildingBlocksSaveHeader
            g.Caption = g.FieldName.ToString.Replace("_", ".")
        Next

        ' Leaving the grid runs ym, which commits the line still being edited.
        AddHandler GridControl1.Leave, AddressOf ym

        ' The "Item" column is added but hidden, and the item list is grouped by Type with every
        ' group opened.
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

        ' In this mode the header is pre-filled from an existing sale invoice picked by
        ' EditRecordID, with both dates reset to now, and its item lines are loaded into the
        ' grid's dataset.
        If globamode = Mode.ChangeAttenstion Then

            Dim db = New DataClasses1DataContext
            Dim sourceInvoice = (From i In db.Sale_Invoices Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault

            If Not sourceInvoice Is Nothing Then

                Me.DateEdit1.DateTime = Now
                Me.DateEdit2.DateTime = Now

                ' The invoice stores the business as a number in Business_Name, so it is parsed
                ' with Val and matched against business ids within the current company.
                Dim business = (From i In db.linqBusinesses Where ((i.id = Val(sourceInvoice.Business_Name))) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault

                If Not business Is Nothing Then
                    Me.TextEdit2.Text = business.Business_Name
                End If
                Me.ReferenceTextEdit.Text = sourceInvoice.Reference
                Me.AdvanceTextEdit.EditValue = sourceInvoice.Advance
                Me.TextEdit6.Text = sourceInvoice.Eco__Merchant_Id
                Me.TextEdit5.Text = sourceInvoice.Eco__Ope__GSTTin
                Me.TextEdit4.Text = sourceInvoice.Shipping_Address
                Me.TextEdit3.Text = sourceInvoice.Billing_Address
                Me.Sale_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_Item_List, _CompanyCode, EditRecordID)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Looks up the data-source row behind the LookUpEdit's current key and returns the named
    ''' column; any failure, such as no matching row or a sender of another type, gives an empty
    ''' string.
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim LookUp As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
            Return CType(LookUp.Properties.GetDataSourceRowByKeyValue(LookUp.EditValue), DataRowView)(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Reacts to a new customer: sets the Role and GST Tin buttons, picks the tax columns by state,
    ''' copies GST Tin and Role into the current challan row and records the state for the line
    ''' calculation.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged

        ' The Role value rides on the button's Tag and is shown by its click handler; an empty
        ' value disables the button.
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

        ' A customer in the company's state shows SGST and CGST; any other or unknown state shows
        ' IGST only.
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


        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Role", LookUpColumn(sender, "Role"))


        ' LeaveOrEditvalueEvent reads this caption to choose the tax split, so it must hold the
        ' customer's state.
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        ' The add/delete button panel is usable only once a customer name is present.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Moving focus to column 1 and back to column 0 raises FocusedColumnChanged, which recomputes
    ''' and commits the current line before validation. The grid therefore needs at least two
    ''' visible columns.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        GridView1.FocusedColumn = GridView1.VisibleColumns(1)
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)

        If DxValidationProvider1.Validate Then
            WaitStart()
            Try
            If globamode = Mode.NewRow Then

                Dim db = New DataClasses1DataContext
                Dim lastChallan = (From i In db.Delivery_Challans Where i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault

                ' The pattern is rebuilt from empty on every save so repeated saves don't make it
                ' longer.
                zeroPattern.Clear()
                For i As Integer = 1 To _InvoiceLength
                    zeroPattern.Append("0")
                Next
                If Not lastChallan Is Nothing Then
                    Dim oInvoiceNumber As String = lastChallan.Challan_ID
                    ' The numeric part follows the prefix, so "DC0041" with prefix "DC" gives 41;
                    ' a non-numeric remainder throws and is shown by the Catch, and save is then
                    ' not reached.
                    Me.Invoice_ID = CInt(oInvoiceNumber.Substring(_DeliveryChallanPrefix.Length))
                    ' The string-plus-number addition is numeric here, so 41 stores 42 as the
                    ' company's last challan number.
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast", Invoice_ID.ToString + 1)
                    ' The zeros in zeroPattern become the custom format, so with a length of 4, prefix "DC"
                    ' and a last number of 41 the new ID is "DC0042". This is set only when an
                    ' earlier challan exists.
                    SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan ID]", _DeliveryChallanPrefix + String.Format("{0:" + zeroPattern.ToString + "}", Invoice_ID.ToString + 1))
                End If

            End If
            ' save runs in every mode once validation passes; numbering above only applies to new
            ' challans.
            save("")
            Catch ex As Exception
                Msg(ex.Message)
            Finally
                ' The wait indicator is stopped even when numbering or saving throws.
                WaitStop()
            End Try

        End If
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Reassigning the focused row and cycling the columns commits the line before the stored
        ' Role text is shown.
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
    ''' Recomputes the focused line. For example, with rate 100, quantity 3 and per-unit discount 5,
    ''' the discount is 15 and the taxable value 285. Same-state SGST 9 and CGST 9 then give 25.65
    ''' each, and CESS 1 gives 2.85, so the total is 339.15.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()


        SetRowValue(GridView1, colTotalDiscount, ((GetRowValue(GridView1, col1discount)) * (GetRowValue(GridView1, colQuantity))))
        'Taxable value = (rate X quantity) – total discount
        SetRowValue(GridView1, colTaxableValues, ((GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - (GetRowValue(GridView1, colTotalDiscount))))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)

        ' The caption set by the customer handler chooses the split, and the unused side is zeroed
        ' so totals never include both.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        ' CESS applies in both cases, on the same taxable value.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)

        Dim taxableValue As Double = Val(GetRowValue(GridView1, colTaxableValues))
        Dim totalDiscount As Double = Val(GetRowValue(GridView1, colTotalDiscount))
        Dim dcgst = Val(GetRowValue(GridView1, colCGSTAmt_))
        Dim dsgst = Val(GetRowValue(GridView1, colSGSTAmt_))
        Dim digst = Val(GetRowValue(GridView1, colIGSTAmt_))
        Dim cess = Val(GetRowValue(GridView1, colCESSAmt_))
        ' The line total is the taxable value plus all four tax amounts; the discount is already
        ' inside the taxable value.
        Dim sum As Double = dcgst + dsgst + digst + cess
        SetRowValue(GridView1, colTotalAmt_, (Val(GetRowValue(GridView1, colTaxableValues))) + sum)


    End Sub

    ''' <summary>
    ''' Recomputing before leaving a row makes the totals stored with a row match its latest inputs.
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

    ''' <summary>
    ''' The button tagged "new" appends a line and opens its first cell for editing; every other
    ''' button deletes the selected rows.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        If e.Button.Properties.Tag = "new" Then
            GridView1.AddNewRow()
            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
            Exit Sub
        End If
        Dim ID As Integer
        ' A null or zero line code gives 0, which marks a line not yet saved.
        If GridView1.GetFocusedRowCellValue(colInvoiceCode) = Nothing Then
            ID = 0
        Else
            ID = CInt(GridView1.GetFocusedRowCellValue(colInvoiceCode))
        End If
        ' CInt rounds a fractional quantity to a whole number, so 2.5 is recorded as 2.
        Dim removedRow As New DeletedList With {
            .ItemID = CInt(GetRowValue(GridView1, colItem)),
            .ItemQuantity = CInt(GetRowValue(GridView1, colQuantity)),
            .ChallanID = ID
        }
        ' An Integer compared with Nothing tests for 0, so only lines with a code are queued as
        ' deletions.
        If removedRow.ChallanID <> Nothing Then
            iDeletedDictionary.Add(removedRow)
        End If
        GridView1.DeleteSelectedRows()


    End Sub

    ''' <summary>
    ''' Reads the given column from the focused row of the search lookup's popup view; the
    ''' Properties.View access is late-bound, so the sender must expose that member.
    ''' </summary>
    Public Function GetFromSearchLookup(ByVal s As Object, ByVal col As String)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = s.Properties.View
        Return view.GetRowCellValue(view.FocusedRowHandle, col)
    End Function
    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub ym()
        ' Reassigning the focused row and moving to column 0 ends any open cell edit before the
        ' row is committed.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
