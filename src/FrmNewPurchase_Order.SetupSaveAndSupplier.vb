' Runs a purchase order entry form whose constructor loads the company, item and business tables,
' then starts a new order, removes the current one or loads an existing one with its lines,
' depending on the mode. Picking a supplier fills both addresses, enables the role and GST buttons
' from that supplier's row, and shows either the IGST columns or the SGST and CGST columns by
' comparing the supplier's state with the company state. Saving stamps grid totals and order
' details onto the header row, then updates the company, header and line tables in that order. The
' mode stored by the constructor is read again by the supplier handler to decide whether lines are
' cleared.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class FrmNewPurchase_Order
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Set to True only when the form opens in edit mode.
    ''' </summary>
    Dim flag As Boolean = False
    Dim iDeletedDictionary As List(Of DeletedList) = New List(Of DeletedList)

    Public Sub New(ByVal Mode As Mode)
        ' Kept in globamode so the supplier handler can tell an edited order from a new one.
        globamode = Mode
        InitializeComponent()
        Me.FormBorderStyle = FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        Select Case Mode
            Case Mode.NewRow
                ' The lookup tables are filled for the current company before the header row is
                ' added, so the editors bound to them have rows to pick from.
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ' Adds the new header row that every later SetCurrentRowValueViaBinding call
                ' writes into; both dates start at the current time.
                Purchase_Invoice_OrderBindingSource.AddNew()
                SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "[Invoice Date]", Now)
                SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "[Due Date]", Now)

            Case Mode.DeleteRow
                ' Only removes the current row from the binding source; nothing is written to the
                ' database here.
                Purchase_Invoice_OrderBindingSource.RemoveCurrent()

            Case Mode.EditRow
                LayoutControlItem4.Enabled = False
                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ' The header and its lines are both filtered by company code and EditRecordID, so
                ' only the chosen order is loaded.
                Purchase_Invoice_OrderTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Order, _CompanyCode, EditRecordID)
                Purchase_Invoice_Order_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Order_List, _CompanyCode, EditRecordID)
                flag = True

        End Select
    End Sub

    Function GetTotal(ByVal col As GridColumn) As Object ' get grid sum
        ' The column must carry a summary at index 0; if that entry is not a GridSummaryItem,
        ' TryCast yields Nothing and the next line throws.
        Dim sumItem As DevExpress.XtraGrid.GridSummaryItem = TryCast(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem)
        Return sumItem.SummaryValue
    End Function


    Sub save(ByVal noclose As String)

        ' Every line's LastQuantity is set to its current Quantity just before saving.
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next i
        GridView1.EndUpdate()

        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Taxable", GetTotal(colTaxableValues))

        ' The four summaries are added at run time as Object values, e.g. IGST 0, SGST 9, CGST 9
        ' and CESS 0 give a Total Tax of 18.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total CESS", GetTotal(colCESSAmt_))

        ' The grand total comes from the text box text rather than from a grid summary.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Grand Total", Me.txtGrandtot.Text)

        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "User_ID", _UserName)


        ' The month is picked by index Month - 1, e.g. a date in March gives 3 - 1 = 2, the third
        ' entry; the stored text is the array entry exactly as written.
        Dim Months() As String = New String() {"January", "February", "March", "April", "May", "June", "july", _
                                       "August", "September", "October", "November", "December"}
        ' Then we use the month number received from the date to pull our month from the array
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Month", Months(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Year", DateEdit1.DateTime.Year)


        ' Each update sits in its own Try, so a failure shows an error and the next table is still
        ' saved.
        Try
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try


        Try
            Me.Validate()
            Purchase_Invoice_OrderBindingSource.EndEdit()
            Purchase_Invoice_OrderTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Order)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        ' The id is read after the header update and copied onto every line, so each line is saved
        ' carrying its header's id.
        Dim orderId = GetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "id")
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, ColOrder_Id, orderId)
        Next i

        Try
            Me.Validate()
            Purchase_Invoice_Order_ListBindingSource.EndEdit()
            Purchase_Invoice_Order_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Order_List)
            ' The form closes only when the argument is not "noclose" and the line update did not
            ' throw; on an error it stays open.
            If noclose <> "noclose" Then
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

    End Sub


    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        ' Only the glyph button copies the shipping address into the billing address.
        If e.Button.Kind = ButtonPredefines.Glyph Then
            Me.TextEdit3.Text = Me.TextEdit4.Text
            alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        ' Both addresses start as the chosen supplier's Address.
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")

        ' The role is kept in the button's Tag, and the button is enabled only when it is
        ' non-empty; with no supplier LookUpColumn returns "", so the button is disabled.
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If

        BarButtonItem4.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem4.Tag <> "" Then
            BarButtonItem4.Enabled = True
        Else
            BarButtonItem4.Enabled = False
        End If

        ' A supplier in the company's own state shows SGST and CGST and hides IGST; any other
        ' state shows IGST only.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True

            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then alert(Me, "IGST Hiden", "You're going to sale item to same country")

        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True

            colSGST.Visible = False
            colSGSTAmt_.Visible = False

            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then alert(Me, "IGST Visibled", "You're going to sale item to different country")
        End If

        ' GST Tin and Role are copied onto the header row so they are saved with the order.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Role", LookUpColumn(sender, "Role"))

        If TextEdit2.Text <> "" Then
            ' The ribbon caption shows the supplier's state while a supplier is chosen.
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        ' Every line is removed whenever the supplier changes, so no line keeps values entered
        ' under the other set of tax columns. Entry through the button panel is allowed only while
        ' a supplier is chosen. An order being edited keeps its lines: its supplier is fixed and is
        ' only filled in as the form opens.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            If globamode <> Mode.EditRow Then GridView1.DeleteSelectedRows()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            If globamode <> Mode.EditRow Then GridView1.DeleteSelectedRows()
            WindowsUIButtonPanel1.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Casts sender to a LookUpEdit, finds the data source row for its current key and returns the
    ''' named field; any exception, such as no selection or a missing column, returns "".
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim lookUp As LookUpEdit = sender
            Dim data As DataRowView = lookUp.Properties.GetDataSourceRowByKeyValue(lookUp.EditValue)
            Return data(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function


End Class
