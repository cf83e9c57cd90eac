' A purchase invoice form that starts a dated header row, reacts to the chosen supplier, and
' writes the header and its item lines to the database. In ChangeAttenstion mode the constructor
' loads the item and business tables for the company and adds the header row that later steps
' write into. Choosing a supplier copies its GST Tin and Role into that row, switches between IGST
' and SGST/CGST columns, and enables the button panel. The save routine copies grid totals into
' the same row, saves the company and header tables, then inserts one item record per grid row
' under the header's id.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

Partial Public Class New_Purchase_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private flag As Boolean = False
    Dim iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)

    ''' <summary>
    ''' The mode is stored before InitializeComponent runs.
    ''' </summary>
    Public Sub New(ByVal Mode As Mode)
        globamode = Mode
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        If Mode = Mode.ChangeAttenstion Then
            ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
            ' AddNew must come before the two date writes, because they set fields on the binding
            ' source's current row, which is this new row.
            PurchaseInvoiceBindingSource.AddNew()
            GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "[Invoice Date]", Now)
            GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "[Due Date]", Now)
        End If
    End Sub

    ''' <summary>
    ''' Takes the value of the column's first summary item, so the column needs at least one summary
    ''' item. With no return type the value comes back as Object.
    ''' </summary>
    Public Function GetTotal(ByVal col As GridColumn)
        Return CType(col.Summary.Item(0), GridSummaryItem).SummaryValue
    End Function

    ''' <summary>
    ''' Any noclose value other than "noclose" closes the form once every item line is saved.
    ''' </summary>
    Public Sub save(noclose As String)
        Dim i As Integer
        ' Each row's LastQuantity is set to its current Quantity, so every saved line has
        ' Last_Quantity equal to Quantity.
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Company Code", _CompanyCode)
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Adds the four tax summaries. With IGST 0, SGST 9, CGST 9 and CESS 0 the header gets 18.
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        ' Grand Total comes from the text box text, not from a grid summary.
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Grand Total", txtGrandtot.Text)
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Counter_Name", GlobalModule.GblCounterName)
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "User_ID", _UserName)

        ' DateTime.Month runs from 1 to 12, so Month - 1 indexes 0 to 11. A March date gives index
        ' 2 and stores "March"; July is stored exactly as spelled in this array.
        Dim months() = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Month", months(DateEdit1.DateTime.Month - 1))
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Year", DateEdit1.DateTime.Year)
        ' The company, header and item saves each have their own Try. A failure in one is shown;
        ' after a failed header the item lines are not saved.
        Try
            ' Validate pushes any pending editor value into its binding before EndEdit and the
            ' adapter update.
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)

        Catch ex As Exception
            GlobalModule.ErrorMessage(ex)
        End Try

        Try
            Me.Validate()
            Me.PurchaseInvoiceBindingSource.EndEdit()
            Me.Purchase_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice)

        Catch ex As Exception
            GlobalModule.ErrorMessage(ex)
            Exit Sub
        End Try

        ' The id is read from the current header row after the header update, so it is the value
        ' that row holds once saved.
        Dim id = GlobalModule.GetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "id")
        For i = 0 To GridView1.DataRowCount - 1
            ' The grid rows get the header id too. Each item record gets it again below as a
            ' string.
            GridView1.SetRowCellValue(i, colInvoiceCode, id)
        Next
        Try
            Me.Validate()
            Dim db As New DataClasses1DataContext
            For i = 0 To GridView1.DataRowCount - 1
                Dim itemRow As New Purchase_Invoice_Item_List
                ' Item is assigned as read, with no conversion.
                itemRow.Item = GridView1.GetRowCellValue(i, colItem)
                itemRow.Description = Convert.ToString(GridView1.GetRowCellValue(i, colDescription))
                itemRow.Type = Convert.ToString(GridView1.GetRowCellValue(i, colType))
                itemRow.HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(i, colhsn_sac))
                itemRow.Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity))
                itemRow._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(i, col1rate))
                itemRow._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, col1discount))
                itemRow.Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalDiscount))
                itemRow.Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(i, colTaxableValues))
                itemRow.CGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGST))
                itemRow.CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGSTAmt_))
                itemRow.SGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGST))
                itemRow.SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGSTAmt_))
                itemRow.IGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGST))
                itemRow.IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGSTAmt_))
                itemRow.CESS = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESS))
                itemRow.CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESSAmt_))
                itemRow.Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalAmt_))
                itemRow.Invoice_Code = Convert.ToString(id)
                itemRow.Company_Code = _CompanyCode
                itemRow.Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity))
                db.Purchase_Invoice_Item_Lists.InsertOnSubmit(itemRow)
                db.SubmitChanges()
            Next

            If noclose <> "noclose" Then
                Me.Close()
            End If
        Catch ex As Exception
            GlobalModule.ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The Role and GST Tin of the chosen supplier go into the Tags of two bar buttons. Each button
    ''' is enabled only while its value is non-empty.
    ''' </summary>
    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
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
        ' A supplier in the company's own state shows the SGST and CGST columns and hides IGST;
        ' any other state does the reverse. The alerts appear only while TextEdit2 holds text.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False
            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hiden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True
            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visibled", "You're going to sale item to different country")
            End If
        End If

        ' GST Tin and Role are also written into the header row, so the header update in save
        ' stores them.
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        GlobalModule.SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            ' The ribbon caption shows the supplier's state, and it is cleared when no supplier
            ' text is present.
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If
        ' With a supplier entered, the button panel is enabled and focus moves to TextEdit1. With
        ' the text cleared the panel is disabled. All grid rows are selected in both cases.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
            TextEdit1.Focus()
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If
    End Sub

End Class
