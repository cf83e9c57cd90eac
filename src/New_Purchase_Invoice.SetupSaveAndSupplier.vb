' Sets up a purchase invoice form for the mode passed to the constructor, saves the invoice, and
' reacts when the party in TextEdit2 changes. New and edit modes load the company, item and
' business tables first, and edit mode also loads the chosen invoice and its item lines. save
' writes grid totals, user and period fields into the current invoice row. It then updates
' company, invoice header and item lines in that order, stamping each item line with the header id
' between the last two updates. Changing TextEdit2 picks which tax columns show and turns the
' ribbon buttons and button panel on or off.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.Skins
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Drawing.Imaging
Imports DevExpress.XtraReports.UI

Partial Public Class New_Purchase_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Set to True only by the EditRow branch of the constructor.
    ''' </summary>
    Private flag As Boolean = False
    Private iDeletedDictionary As New List(Of DeletedList)


    Public Sub New(ByVal Mode As Mode)

        ' This call is required by the designer.
        globamode = Mode
        InitializeComponent()

        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        ' Add any initialization after the InitializeComponent() call.
        Select Case Mode
            ' Lookup tables are filled before AddNew, and the new row's invoice and due dates both
            ' start at the current date and time.
            Case Mode.NewRow
                CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
                BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
                PurchaseInvoiceBindingSource.AddNew()
                SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "[Invoice Date]", Now)
                SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "[Due Date]", Now)
            Case Mode.DeleteRow
                ' This branch loads nothing first and only removes the binding source's current
                ' row; no adapter update happens here.
                PurchaseInvoiceBindingSource.RemoveCurrent()
            Case Mode.EditRow
                LayoutControlItem4.Enabled = False
                CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                ItemTableAdapter.Fill(DrateNex_OfficeDataSet.Item, _CompanyCode)
                BusinessTableAdapter.Fill(DrateNex_OfficeDataSet.Business, _CompanyCode)
                ' EditRecordID selects both the header and its item lines; the item list adapter
                ' receives it as a string.
                Purchase_InvoiceTableAdapter.FillBy(DrateNex_OfficeDataSet.Purchase_Invoice, _CompanyCode, EditRecordID)
                Purchase_Invoice_Item_ListTableAdapter.Fill(DrateNex_OfficeDataSet.Purchase_Invoice_Item_List, _CompanyCode, CStr(EditRecordID))
                flag = True
            ' ChangeAttenstion and Adjust do no setup in the constructor.
            Case Mode.ChangeAttenstion

            Case Mode.Adjust

        End Select

    End Sub


    ''' <summary>
    ''' Reads the value of the column's first summary item. If the column has no summary or the
    ''' value cannot be converted, the Catch returns 0. For example, a footer sum of 1250.5 returns
    ''' 1250.5.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Double
        Dim ret As Double
        Try
            ret = Convert.ToDouble(CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue)
        Catch ex As Exception
            ret = 0
        End Try
        Return ret
    End Function

    Public Sub save(ByVal noclose As String)

        ' Copies each data row's Quantity into LastQuantity before the save.
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next
        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Company Code", _CompanyCode)

        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Invoice", GetTotal(Me.colTotalAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Discount", GetTotal(Me.colTotalDiscount))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Taxable", GetTotal(Me.colTaxableValues))
        ' Total Tax adds the four tax column totals, for example IGST 0 + SGST 45 + CGST 45 + CESS
        ' 10 gives 100.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total Tax", GetTotal(Me.colIGSTAmt_) + GetTotal(Me.colSGSTAmt_) + GetTotal(Me.colCGSTAmt_) + GetTotal(Me.colCESSAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total IGST", GetTotal(Me.colIGSTAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total SGST", GetTotal(Me.colSGSTAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total CGST", GetTotal(Me.colCGSTAmt_))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Total CESS", GetTotal(Me.colCESSAmt_))
        ' Grand Total is taken from the text box text, not computed from the grid here.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Grand Total", txtGrandtot.Text)

        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "User_ID", _UserName)

        Dim strArray() As String = {
                 "January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"
       }
        ' The month number picks its array entry, for example month 3 gives index 2, "March". Year
        ' also comes from DateEdit1.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Month", strArray(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Year", DateEdit1.DateTime.Year)


        ' Company, invoice header and item lines are saved in separate Try blocks, so an error in
        ' one is reported; after a failed header the item lines are not saved.
        Try
            Me.Validate()
            CompanyBindingSource.EndEdit()
            ' A failed company update is reported, but the save still goes on to the header.
            CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        Try
            Me.Validate()
            PurchaseInvoiceBindingSource.EndEdit()
            ' If the header update fails, the method returns before any item line is stamped or
            ' saved.
            Purchase_InvoiceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice)
        Catch ex As Exception
            ErrorMessage(ex)
            Exit Sub
        End Try
        ' The id is read from the current invoice row after its update and written into every item
        ' line's invoice code, so the lines are tied to that header.
        Dim invoiceId As Object = GetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "id")
        For i = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, invoiceId)
        Next

        Try
            Me.Validate()
            PurchaseInvoiceItemListBindingSource.EndEdit()
            Purchase_Invoice_Item_ListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Purchase_Invoice_Item_List)
            ' Any argument other than "noclose" closes the form, and only after the item lines
            ' update succeeds. On failure the form stays open.
            If noclose <> "noclose" Then
                Me.Close()
            End If
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

    End Sub


    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged

        ' The party's Role is kept in the button's Tag, and the button is enabled only when that
        ' value is not empty.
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


        ' If the party's state matches the company state, SGST and CGST columns show and IGST is
        ' hidden; any other state shows only IGST. The alert appears only when a party is actually
        ' chosen.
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


        ' Copies the party's GST Tin and Role into the invoice row so they are saved with it.
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(PurchaseInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            ' The ribbon caption shows the party's state, or is cleared when no party is chosen.
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        ' Grid rows are selected either way. With a party chosen, the button panel is enabled and
        ' focus moves to TextEdit1; with empty text, the panel is disabled.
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
