' Sets up and runs a purchase-order entry form whose item grid recalculates each line's discount,
' taxable value, GST, cess and total, and keeps a grand-total box in step. On load it formats the
' computed columns and the item search lookup. When the form is in ChangeAttenstion mode it copies
' header fields and item rows from an existing purchase invoice and sets flag. The first
' focused-column change after that puts the invoice's stored grand total back into the box and
' clears flag. Saving checks the order ID for duplicates according to the mode, then runs the
' validation provider before calling save.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports System.Linq
Imports System.Drawing.Color
Imports System.Data.Linq
Imports System.Data.Linq.SqlClient

Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Reads one field from the data-source row that matches the lookup's current key. Any failure
    ''' returns an empty string, such as no matching row, a missing field, or a sender that is not a
    ''' LookUpEdit.
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim lookUp As LookUpEdit = sender
            Dim Row As DataRowView
            Row = lookUp.Properties.GetDataSourceRowByKeyValue(lookUp.EditValue)
            Return Row(Field)
        Catch
            Return ""
        End Try
    End Function
    Private Sub New_Purchase_Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '-Change format
            Dim lst() As DevExpress.XtraGrid.Columns.GridColumn = {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            ' Computed columns get grey text and a header image. Their captions come from the
            ' field name with underscores turned into dots, so "CGSTAmt_" shows as "CGSTAmt.".
            For Each item In lst
                item.AppearanceCell.ForeColor = DarkGray
                item.Image = My.Resources.BuildingBlocksSaveHeader
                item.Caption = item.FieldName.ToString.Replace("_", ".")
            Next

            '---AddHandler--
            AddHandler GridControl1.Leave, AddressOf up

            '----Arange Lookup1---
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Purchase Include Tax").Visible = True
            RepositoryItemSearchLookUpEdit1.View.Columns("Purchase Include Tax").Caption = "Include Tax"
            ' Groups the search results by Type, and AutoExpandAllGroups keeps every group open.
            RepositoryItemSearchLookUpEdit1.View.Columns("Type").GroupIndex = 0
            RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True

            ' In ChangeAttenstion mode the form is filled from the purchase invoice with id
            ' EditRecordID. Both dates are set to now rather than copied.
            If globamode = Mode.ChangeAttenstion Then
                Dim db As New DataClasses1DataContext
                Dim sourceInvoice = (From i In db.Purchase_Invoices Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault()
                If sourceInvoice IsNot Nothing Then
                    DateEdit1.DateTime = Now
                    DateEdit2.DateTime = Now
                    ' The invoice keeps the vendor id as text in Vendor_Name. Val turns it into a
                    ' number, and text that is not numeric gives 0.
                    Dim vendor = (From i In db.linqBusinesses Where (i.id = Val(sourceInvoice.Vendor_Name)) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault()
                    If vendor IsNot Nothing Then
                        TextEdit2.EditValue = vendor.id
                    End If
                    TextEdit1.Text = sourceInvoice.Invoice_ID
                    ReferenceTextEdit.Text = sourceInvoice.Reference
                    AdvanceTextEdit.EditValue = sourceInvoice.Advance
                    ' Loads the invoice's item rows for this company into the grid's dataset.
                    Me.Purchase_Invoice_Item_ListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Item_List, _CompanyCode, EditRecordID)
                    txtGrandtot.EditValue = sourceInvoice.Grand_Total
                    ' Tells GridView1_FocusedColumnChanged to restore the stored grand total once,
                    ' after its first recalculation.
                    flag = True
                End If
            End If

        Catch ex As Exception
            ' Appends the error to log.txt under the Setting folder next to the executable, then
            ' shows it.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "NewPurchase_Order1 Load Event" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the button's Tag text as a message.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Msg(BarButtonItem3.Tag)
    End Sub

    Private Sub BarButtonItem4_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Msg(BarButtonItem4.Tag)
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' Checks run in order: an empty ID, then a duplicate ID for this company, then the
        ' validation provider. Any failure stops before save.
        If TextEdit1.Text = "" Then
            Msg("Please Enter Order ID") : Exit Sub
        Else
            Dim db As New DataClasses1DataContext
            If globamode = Mode.NewRow Then
                If (From i In db.Purchase_Invoice_Orders Where i.Order_ID = TextEdit1.Text And i.Company_Code = _CompanyCode Select i.Order_ID).FirstOrDefault() <> Nothing Then
                    Msg("Invoice ID Already Exist.Please Enter Other Invoice ID...!") : Exit Sub
                End If

            ElseIf globamode = Mode.EditRow Then

                ' When editing, the record's own id is left out, so keeping its current Order_ID
                ' is not counted as a duplicate.
                If (From i In db.Purchase_Invoice_Orders Where i.Order_ID = TextEdit1.Text And i.Company_Code = _CompanyCode And i.id <> EditRecordID Select i.Order_ID).FirstOrDefault() <> Nothing Then
                    Msg("Invoice ID Already Exist.Please Enter Other Invoice ID...!") : Exit Sub
                End If
            ElseIf globamode = Mode.ChangeAttenstion Then
                If (From i In db.Purchase_Invoice_Orders Where i.Order_ID = TextEdit1.Text And i.Company_Code = _CompanyCode Select i.Order_ID).FirstOrDefault() <> Nothing Then
                    Msg("Invoice ID Already Exist.Please Enter Other Invoice ID...!") : Exit Sub
                End If
            End If
            If DxValidationProvider1.Validate Then
                WaitStart()
                save("")
                WaitStop()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the focused row from rate, quantity, per-unit discount and tax percentages. For
    ''' example, rate 100, quantity 2 and discount 5 give a total discount of 10 and a taxable value
    ''' of 190. With CGST 9 and SGST 9, each tax is 17.1, IGST is 0, and cess 1 gives 1.9, so the
    ''' line total is 226.1.
    ''' </summary>
    Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))

        SetRowValue(GridView1, colCompanyCode, _CompanyCode)
        ' When the ribbon's document caption equals _CompanyState, tax is split into SGST and
        ' CGST. Otherwise only IGST applies and the other two are set to zero.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST) / 100)
            SetRowValue(GridView1, colCGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If

        SetRowValue(GridView1, colCESSAmt_, GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS) / 100)
        Dim totvalable As Double = Val(GetRowValue(GridView1, colTaxableValues))
        Dim totdisc As Double = Val(GetRowValue(GridView1, colTotalDiscount))
        Dim gstv As Double = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + gstv)
        ' The grand-total box is refilled from GetTotal over the total-amount column after every
        ' line recalculation.
        txtGrandtot.Text = GetTotal(colTotalAmt_)
    End Sub
    ''' <summary>
    ''' Moving between cells triggers the line recalculation, so totals follow each edit. Any error
    ''' is logged and reported as "Item Not Found".
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        Try
            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            '------Refresh-----'
            GridView1.UpdateCurrentRow()
            If globamode = Mode.ChangeAttenstion Then
                If flag = True Then
                    Dim db As New DataClasses1DataContext
                    Dim sourceInvoice = (From i In db.Purchase_Invoices Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault()
                    If sourceInvoice IsNot Nothing Then
                        ' Replaces the freshly summed grand total with the value stored on the
                        ' source invoice. This happens only once per load, because flag is cleared
                        ' next.
                        txtGrandtot.Text = sourceInvoice.Grand_Total
                    End If
                    flag = False
                End If
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "NewPurchase_Order1 GridView1.FocusedColumnChanged" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Item Not Found")
        End Try

    End Sub

    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub up()
        ' Moving focus to the first visible column fires GridView1_FocusedColumnChanged when the
        ' column changes, which recalculates the line. UpdateCurrentRow then commits it.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
