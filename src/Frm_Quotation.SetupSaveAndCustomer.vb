' Drives a quotation form. The constructor loads the company, item and business tables, then
' either starts a new quotation row with a generated code and the current date, or loads one
' existing quotation and its line rows. Choosing a party in TextEdit2 copies that party's address
' and tax fields into the header. It shows either the IGST columns or the SGST/CGST columns,
' depending on whether the party's state equals the company state. Saving copies the grid
' summaries into the header totals, then writes the company row, the header and the lines in that
' order. Each line gets the header's id between the second and third write.
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns


Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As New Text.StringBuilder
    Dim numbers As New Text.StringBuilder
    ''' <summary>
    ''' Reads Qt_Last from the current company row, stores Qt_Last + 1 back in it, and returns
    ''' _QTPrefix plus that number zero-padded to _InvoiceLength digits. For example, prefix "QT",
    ''' length 4 and Qt_Last 41 give "QT0042". The incremented counter lives only in the dataset
    ''' until save updates the Company table.
    ''' </summary>
    Function GETCODE()
        ' Each pass adds one "0" to the class-level zeroPattern, which is then used as the numeric format
        ' for the counter.
        For Col = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next

        ' Val turns non-numeric text into 0, so a company without a usable counter starts at 1.
        Dim per As Integer = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "Qt_Last", per + 1)
        Return _QTPrefix & String.Format("{0:" & zeroPattern.ToString & "}", per + 1)
    End Function


    ''' <summary>
    ''' Filled by GETCODE and used there as the numeric format string.
    ''' </summary>
    Dim zeroPattern As New System.Text.StringBuilder
    Dim Invoice_ID As Integer = 0
    ''' <summary>
    ''' The two layout items are shown only while the selected value is "TSC", and hidden for every
    ''' other value.
    ''' </summary>
    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    ''' <summary>
    ''' The mode is stored in globamode before the designer controls are built. NewRow creates a
    ''' blank header, and any other mode loads the record named by EditRecordID.
    ''' </summary>
    Public Sub New(ByVal Mode As Mode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        globamode = Mode

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Mode = Mode.NewRow Then
            ' The company row must be loaded before GETCODE runs, because GETCODE reads and
            ' advances Qt_Last on the current company row.
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)

            ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)

            ' AddNew makes the new header the current row, so the three following calls fill that
            ' row.
            Me.QuotationBindingSource.AddNew()

            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation ID]", GETCODE)
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Quotation Date]", Now)
            SetCurrentRowValueViaBinding(QuotationBindingSource, "[Due Date]", Now)
        Else
            ' In edit mode LayoutControlItem4 is disabled, and only the chosen quotation and its
            ' lines are loaded.
            LayoutControlItem4.Enabled = False
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)

            QuotationTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Quotation, _CompanyCode, EditRecordID)
            Quotation_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Quotation_List, _CompanyCode, EditRecordID)

        End If


    End Sub

    ''' <summary>
    ''' Returns the value of the column's first summary item, so every column passed here needs at
    ''' least one summary configured.
    ''' </summary>
    Function GetTotal(ByVal col As GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function
    ''' <summary>
    ''' Passing "noclose" keeps the form open after a successful save. Any other value closes it,
    ''' but only when all three writes succeed.
    ''' </summary>
    Sub save(ByVal noclose As String)

        ' Copies each line's Quantity into LastQuantity before the lines are written.
        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' The header tax is the sum of four column summaries. For example, IGST 0, SGST 9, CGST 9
        ' and CESS 1 give 19.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        ' Grand Total takes the same summary as Total Invoice.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(QuotationBindingSource, "User_ID", _UserName)
        Dim monthnum As String() = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        ' The month number is used as a zero-based index into the name array. March (3) reads
        ' index 2 and stores "March".
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Month", monthnum(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Year", DateEdit1.DateTime.Year)
        Try
            Me.Validate()
            ' The company row is saved first so the advanced Qt_Last is stored. If the company or
            ' quotation save fails, the error is reported and the later saves do not run.
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            DrateNex_OfficeDataSet.Company.AcceptChanges()
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try

        ' The header is written before the lines so that its id can be read and copied onto each
        ' line below.
        Try
            Me.Validate()
            Me.QuotationBindingSource.EndEdit()
            Me.QuotationTableAdapter.Update(Me.DrateNex_OfficeDataSet.Quotation)

        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try

        ' The id is read after the header update and written into every line's invoice code
        ' column, so the lines point at the saved header.
        Dim LastId = GetCurrentRowValueViaBinding(QuotationBindingSource, "id")
        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, LastId)
        Next

        Try
            Me.Validate()
            Me.Quotation_ListBindingSource.EndEdit()
            Me.Quotation_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Quotation_List)
            ' Reached only after the company, header and line updates all succeeded, because each
            ' failing step reports the error and leaves the method.
            If noclose <> "noclose" Then
                Me.Close()
            End If

        Catch ex As Exception
            ErrorMessage(ex)
        End Try

    End Sub


    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Styles the calculated columns with gray text and a header image. Each caption is the
        ' field name with underscores replaced by dots, so "IGSTAmt_" becomes "IGSTAmt.".
        For Each col As GridColumn In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            col.AppearanceCell.ForeColor = Color.DarkGray
            col.Image = My.Resources.BuildingBlocksSaveHeader
            col.Caption = col.FieldName.ToString.Replace("_", ".")
        Next

        ' Leaving the item grid runs yq, so an edited line is posted before focus moves to other
        ' controls.
        AddHandler GridControl1.Leave, New EventHandler(Sub()
                                                            yq()
                                                        End Sub)

        ' Builds the item lookup's popup columns in code. The "Item" column is added but kept
        ' hidden.
        DirectCast(RepositoryItemSearchLookUpEdit1.View, GridView).Columns.AddField("Item").Visible = False
        DirectCast(RepositoryItemSearchLookUpEdit1.View, GridView).Columns.AddField("Item Name").Visible = True
        DirectCast(RepositoryItemSearchLookUpEdit1.View, GridView).Columns.AddField("Type").Visible = True
        DirectCast(RepositoryItemSearchLookUpEdit1.View, GridView).Columns.AddField("HSN/SAC").Visible = True
        DirectCast(RepositoryItemSearchLookUpEdit1.View, GridView).Columns.AddField("SKU/Barcode").Visible = True
        DirectCast(RepositoryItemSearchLookUpEdit1.View, GridView).Columns.AddField("ExpireDate").Visible = True
        DirectCast(RepositoryItemSearchLookUpEdit1.View, GridView).Columns.AddField("Sell Include Tax").Visible = True
        DirectCast(RepositoryItemSearchLookUpEdit1.View, GridView).Columns("Sell Include Tax").Caption = "Include Tax"

        ' The popup rows are grouped by Type, and all groups open expanded.
        DirectCast(RepositoryItemSearchLookUpEdit1.View, GridView).Columns("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
    End Sub
    ''' <summary>
    ''' Looks up the data source row whose key matches the editor's current value and returns the
    ''' named field from it. Any exception, such as a sender that is not a LookUpEdit, no matching
    ''' row or a field that cannot convert to text, yields "".
    ''' </summary>
    Public Function LookUpColumn(ByVal sender As Object, Field As String) As String
        Dim Result As String
        Try
            Dim lookUp As LookUpEdit = CType(sender, LookUpEdit)
            Result = CType(lookUp.Properties.GetDataSourceRowByKeyValue(lookUp.EditValue), DataRowView)(Field)
        Catch ex As Exception
            Result = ""
        End Try
        Return Result

    End Function
    Private Sub TextEdit2_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TextEdit2.EditValueChanged
        ' The party address goes into both TextEdit4 and TextEdit3.
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")
        ' Each button's Tag holds the looked-up value, and the button is enabled only when that
        ' value is not empty.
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

        ' A party in the company's own state shows the SGST and CGST columns and hides IGST. Any
        ' other state, including an empty one, does the reverse. The alert is raised only when a
        ' party is actually chosen.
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
        ' The header row takes the party's GST Tin and Role, so both are saved with the quotation.
        SetCurrentRowValueViaBinding(QuotationBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(QuotationBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If
        ' Both branches select every grid row, and the button panel is enabled only while a party
        ' is chosen.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True

        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False

        End If

    End Sub
    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub yq()
        ' Moving focus to the first visible column before UpdateCurrentRow ends any open cell
        ' edit, so the value in the cell is posted with the row.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
