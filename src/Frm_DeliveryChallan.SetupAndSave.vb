' A form that creates or edits a delivery challan and its item lines. The constructor picks the
' path: a new challan loads the company, item and business tables, adds a challan row and stamps
' it with a code from GETCODE and today's date; an edit loads the challan and its lines selected
' by company and EditRecordID. save copies the grid's summary totals, user and date into the
' challan row, then writes the company row (which holds the incremented counter), the challan, and
' finally the lines once each line carries the challan's id. A failure in the company or challan
' update ends the save before the later stages run.
Partial Public Class Frm_DeliveryChallan
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As New System.Text.StringBuilder
    Dim numbers As New System.Text.StringBuilder
    ''' <summary>
    ''' Holds the run of zeros that GETCODE uses as the number format; GETCODE appends to it on each
    ''' call.
    ''' </summary>
    Dim zeroPattern As New System.Text.StringBuilder
    Dim Invoice_ID As Integer = 0
    ''' <summary>
    ''' Reads the DeliveryChallnLast counter from the current company row, stores the counter plus
    ''' one back into that row, and returns the prefix followed by the new number zero-padded.
    ''' Example: _InvoiceLength 4, prefix "DC", counter 41 gives "DC0042" and stores 42. Val turns
    ''' non-numeric text into 0, so such a counter yields number 1. The new counter reaches the
    ''' database only when save updates the company table.
    ''' </summary>
    Function GETCODE()
        ' One "0" is added per digit of _InvoiceLength.
        For I = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next
        Dim lastNumber As Integer = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast", lastNumber + 1)
        ' Each "0" in zeroPattern is a digit placeholder in the custom format, so the number is left-padded
        ' with zeros to that width.
        Return _DeliveryChallanPrefix + String.Format("{0:" & zeroPattern.ToString() & "}", lastNumber + 1)
    End Function

    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
    ''' <summary>
    ''' Shows both layout items only when the selection is exactly "TSC"; any other value hides
    ''' them.
    ''' </summary>
    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        If Me.AdvanceTextEdit.EditValue = "TSC" Then
            Me.LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Me.LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            Me.LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Sub New(Mode As Mode)
        MyBase.new()

        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True

        Me.MaximizeBox = True
        ' The mode is stored before InitializeComponent so later code can tell a new challan from
        ' an edit.
        globamode = Mode
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If Mode = Mode.NewRow Then
            ' The company table must be filled first because GETCODE reads and writes its current
            ' row.
            CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
            ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            ' AddNew makes the new challan the current row, which the following
            ' SetCurrentRowValueViaBinding calls write to.
            Delivery_ChallanBindingSource.AddNew()
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan ID]", GETCODE())
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan Date]", Now)
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Due Date]", Now)
        Else
            ' In edit mode this layout item is disabled, so the user cannot change the field it
            ' holds.
            Me.LayoutControlItem4.Enabled = False
            CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)

            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            ' Challan header and lines are both filtered by the company code and the record id
            ' being edited.
            Me.Delivery_ChallanTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Delivery_Challan, _CompanyCode, GlobalModule.EditRecordID)
            Me.Delivery_Challan_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Delivery_Challan_List, _CompanyCode, GlobalModule.EditRecordID)
        End If
    End Sub
    ''' <summary>
    ''' Returns the value of the column's first summary item, so the column must have at least one
    ''' summary defined.
    ''' </summary>
    Function GetTotal(col As DevExpress.XtraGrid.Columns.GridColumn)
        Return DirectCast(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function
    ''' <summary>
    ''' Passing "noclose" keeps the form open after a successful save; any other value closes it.
    ''' </summary>
    Sub save(noclose As String)
        ' Each line's current quantity is copied into its last-quantity cell before anything is
        ' written.
        For I = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(I, colLastQuantity, GridView1.GetRowCellValue(I, colQuantity))
        Next

        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Invoice", (GetTotal(colTotalAmt_)))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Discount", (GetTotal(colTotalDiscount)))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Taxable", (GetTotal(colTaxableValues)))
        ' Total Tax is the sum of the IGST, SGST, CGST and CESS column totals.
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total IGST", (GetTotal(colIGSTAmt_)))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total SGST", (GetTotal(colSGSTAmt_)))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total CGST", (GetTotal(colCGSTAmt_)))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total CESS", (GetTotal(colCESSAmt_)))

        ' Grand Total takes the same total-amount sum as Total Invoice.
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Grand Total", (GetTotal(colTotalAmt_)))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "User_ID", _UserName)

        Dim monthArray() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' The month name is looked up by zero-based index, e.g. a March date gives month 3, index
        ' 2, "March".
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Month", monthArray(Me.DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Year", Me.DateEdit1.DateTime.Year)
        Try
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            ' The company row goes first so that the counter incremented by GETCODE is saved, then
            ' the table is reloaded.
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            CompanyTableAdapter.FillBy(DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub


        End Try

        Try
            Me.Validate()
            Me.Delivery_ChallanBindingSource.EndEdit()
            Me.Delivery_ChallanTableAdapter.Update(Me.DrateNex_OfficeDataSet.Delivery_Challan)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try
        ' The challan's id is read after its update and written into every line's invoice code so
        ' the lines point at this challan.
        Dim id As Object = GetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "id")
        For l = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(l, colInvoiceCode, id)
        Next
        Try
            Me.Validate()
            Me.Delivery_Challan_ListBindingSource.EndEdit()
            Me.Delivery_Challan_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Delivery_Challan_List)
            ' The form closes only after all three updates have succeeded.
            If noclose <> "noclose" Then
                MyBase.Close()
            End If

        Catch ex As Exception

            ' Appends the exception text and the part of the stack trace from its last "c" onward
            ' to log.txt in the Setting folder under the startup path, then shows the error.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Delivery Challan save Function" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.ErrorMessage(ex)
        End Try
    End Sub
    Private iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)()
    ''' <summary>
    ''' Greys out and relabels the calculated grid columns, hooks ys to the grid's Leave event, and
    ''' sets up the item lookup popup with its columns and grouping.
    ''' </summary>
    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each col In New DevExpress.XtraGrid.Columns.GridColumn() {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            col.AppearanceCell.ForeColor = Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader
            ' Captions come from the field name with underscores turned into dots, e.g. "CGSTAmt_"
            ' becomes "CGSTAmt.".
            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next

        AddHandler GridControl1.Leave, AddressOf ys
        ' Item is added as a hidden column while the descriptive fields stay visible in the popup.
        DirectCast(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Grid.GridView).Columns.AddField("Item").Visible = False
        DirectCast(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Grid.GridView).Columns.AddField("Item Name").Visible = True
        DirectCast(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Grid.GridView).Columns.AddField("Type").Visible = True
        DirectCast(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Grid.GridView).Columns.AddField("HSN/SAC").Visible = True
        DirectCast(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Grid.GridView).Columns.AddField("SKU/Barcode").Visible = True
        DirectCast(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Grid.GridView).Columns.AddField("ExpireDate").Visible = True
        DirectCast(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Grid.GridView).Columns.AddField("Sell Include Tax").Visible = True

        DirectCast(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Grid.GridView).Columns("Sell Include Tax").Caption = "Include Tax"
        ' Grouping by Type with all groups expanded lists items under their type headings.
        DirectCast(Me.RepositoryItemSearchLookUpEdit1.View, DevExpress.XtraGrid.Views.Grid.GridView).Columns("Type").GroupIndex = 0
        Me.RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
    End Sub
    ''' <summary>
    ''' Returns a field from the data row behind the lookup's current value; any failure, such as a
    ''' sender that is not a LookUpEdit, no matching row or an unknown field, returns an empty
    ''' string.
    ''' </summary>
    Function LookUpColumn(sender As Object, Field As String) As String
        Dim d As DataRowView
        Try
            Dim lookup As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
            d = (CType(lookup.Properties.GetDataSourceRowByKeyValue(lookup.EditValue), DataRowView))
            Return (d(Field))
        Catch ex As Exception
            Return ("")
        End Try

    End Function
End Class
