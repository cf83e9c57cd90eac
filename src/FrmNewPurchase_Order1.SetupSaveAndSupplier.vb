' Creates a purchase order header and its item lines, and reacts to the choice of a business
' party. In one mode, the constructor loads lookup tables and adds a new header row dated now.
' save writes grid summaries and session values into that header. It then updates the company and
' header tables through table adapters, reads the header id back, and inserts one detail record
' per grid row through a LINQ data context. Choosing a party fills both addresses, enables two bar
' buttons depending on lookup values, and shows either the IGST columns or the SGST/CGST columns
' by comparing the party's state with the company state.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim flag As Boolean = False
    Private iDeletedDictionary As New List(Of DeletedList)

    ''' <summary>
    ''' The mode is stored before InitializeComponent. Only ChangeAttenstion mode fills the company,
    ''' item and business tables and adds a header row; other modes leave the binding source as the
    ''' designer set it.
    ''' </summary>
    Public Sub New(Mode As Mode)
        globamode = Mode
        InitializeComponent()
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        If Mode = JalteNix.Mode.ChangeAttenstion Then
            CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            ' AddNew makes the current header row that save later fills and updates; both dates
            ' default to the current moment.
            Purchase_Invoice_OrderBindingSource.AddNew()
            SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "[Invoice Date]", Now)
            SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "[Due Date]", Now)
        End If
    End Sub

    ''' <summary>
    ''' Reads the first summary item of the column, so the column must have at least one summary
    ''' defined or the index fails; the value comes back untyped.
    ''' </summary>
    Function GetTotal(ByVal col As GridColumn) As Object
        Return (TryCast(col.Summary(0), GridSummaryItem)).SummaryValue
    End Function
    ''' <summary>
    ''' Only the literal "noclose" keeps the form open after the detail rows are written. The three
    ''' stages each have their own Try, so a failure is reported and the next stage still runs.
    ''' </summary>
    Sub save(ByVal noclose As String)
        ' Copies each row's Quantity into LastQuantity, so every detail record stores the quantity
        ' being saved as Last_Quantity.
        For iRow = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(iRow, colLastQuantity, GridView1.GetRowCellValue(iRow, colQuantity))
        Next
        GridView1.EndUpdate()

        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total Tax adds the four tax column summaries as late-bound objects, so all four must
        ' hold numeric values for the sum to succeed.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Total CESS", GetTotal(colCESSAmt_))

        ' Grand Total is taken from the text box text rather than from a grid summary.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Grand Total", txtGrandtot.Text)
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "User_ID", _UserName)
        Dim months() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}

        ' The picked date's month selects the name, for example month 3 gives index 2, "March";
        ' the seventh entry is stored in lower case as written.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Month", months(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Year", DateEdit1.DateTime.Year)

        Try
            Validate()

            ' The company table is saved before the header, and each save has its own error
            ' report.
            CompanyBindingSource.EndEdit()

            CompanyTableAdapter.Update(DrateNex_OfficeDataSet.Company)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try

        Try
            Validate()

            Purchase_Invoice_OrderBindingSource.EndEdit()

            Purchase_Invoice_OrderTableAdapter.Update(DrateNex_OfficeDataSet.Purchase_Invoice_Order)
        Catch ex As Exception
            ErrorMessage(ex)
        End Try


        ' The header id is read after the header update and copied into each grid row's order
        ' column, then converted at Order_Id for every detail record.
        Dim lMasterID As Object = GetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "id")

        For iRow = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(iRow, ColOrder_Id, lMasterID)
        Next

        Try
            Validate()

            Dim [lib] As New DataClasses1DataContext

            ' Each row is inserted and submitted on its own, so rows before a failing row are
            ' already stored while later rows are not. Convert turns a Nothing cell into 0 or an
            ' empty string.
            For iRow = 0 To GridView1.DataRowCount - 1
                Dim iDetails As New Purchase_Invoice_Order_List
                ' Item is assigned the raw cell value without conversion, unlike the other fields.
                iDetails.Item = GridView1.GetRowCellValue(iRow, colItem)

                iDetails.Description = Convert.ToString(GridView1.GetRowCellValue(iRow, colDescription))
                iDetails.Type = Convert.ToString(GridView1.GetRowCellValue(iRow, colType))
                iDetails.HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(iRow, colhsn_sac))
                iDetails.Quantity = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colQuantity))
                iDetails._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(iRow, col1rate))
                iDetails._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(iRow, col1discount))
                iDetails.Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colTotalDiscount))
                iDetails.Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colTaxableValues))

                iDetails.CGST = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colCGST))
                iDetails.CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colCGSTAmt_))
                iDetails.SGST = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colSGST))
                iDetails.SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colSGSTAmt_))
                iDetails.IGST = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colIGST))
                iDetails.IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colIGSTAmt_))
                iDetails.CESS = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colCESS))
                iDetails.CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colCESSAmt_))
                iDetails.Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colTotalAmt_))
                iDetails.Order_Id = Convert.ToInt32(lMasterID)
                iDetails.Company_Code = _CompanyCode
                iDetails.Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(iRow, colLastQuantity))
                [lib].Purchase_Invoice_Order_Lists.InsertOnSubmit(iDetails)
                [lib].SubmitChanges()
            Next

            ' The close happens only if every detail row was submitted without an exception.
            If noclose <> "noclose" Then
                Me.Close()
            End If

        Catch ex As Exception
            ErrorMessage(ex)
        End Try

    End Sub

#Region "SaleType"
    Private Sub TextEdit3_Properties_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles TextEdit3.ButtonClick
        ' Only the glyph button copies the text of TextEdit4 into TextEdit3; other buttons of the
        ' editor do nothing here.
        If e.Button.Kind = ButtonPredefines.Glyph Then
            TextEdit3.Text = TextEdit4.Text
            GlobalModule.alert(Me, "Copyied", "Shipping Address copied to billing address.")
        End If
    End Sub


    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged
        ' Both address boxes are filled from the selected party's Address column and can then be
        ' edited separately.
        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")

        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' The Role value is kept in the button's Tag, and the button is enabled only when that
        ' value is non-empty; the GST Tin button below follows the same rule.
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

        ' If the party's state equals the company state, the SGST and CGST columns are shown and
        ' IGST is hidden; otherwise the reverse. The alert appears only while a party is selected.
        If LookUpColumn(sender, "State") = _CompanyState Then
            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                GlobalModule.alert(Me, "IGST Hiden", "You're going to sale item to same country")
            End If
        Else
            colIGST.Visible = True
            colIGSTAmt_.Visible = True

            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                GlobalModule.alert(Me, "IGST Visibled", "You're going to sale item to different country")
            End If

        End If

        ' The party's GST Tin and Role are written into the header row, so save stores them with
        ' the order.
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(Purchase_Invoice_OrderBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        ' Both branches select all grid rows; only the button panel's enabled state depends on
        ' whether a party is selected.
        If TextEdit2.Text <> "" Then
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()

            WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub

#End Region

End Class
