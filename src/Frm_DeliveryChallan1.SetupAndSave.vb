' Builds and saves a delivery challan form. In ChangeAttenstion mode the constructor loads
' company, item and business data and opens a new challan row whose ID comes from GETCODE. GETCODE
' raises the company's last challan counter only in the company binding, so the new counter
' reaches the database when save writes the company table first. save then fills the header totals
' from the grid's column summaries, writes the header, reads its id back and replaces the stored
' line items with the grid rows through a LINQ to SQL context.
Imports System.Linq
Imports System.Text
Imports DevExpress.XtraLayout.Utils

Partial Public Class Frm_DeliveryChallan1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private characters As New StringBuilder()
    Private numbers As New StringBuilder()
    ''' <summary>
    ''' Zero mask used by GETCODE; being a field, each GETCODE call appends _InvoiceLength more
    ''' zeros to whatever earlier calls left in it.
    ''' </summary>
    Private zeroPattern As New StringBuilder()

    Dim Invoice_ID As Integer = 0
    Dim iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)()

    ''' <summary>
    ''' Returns prefix plus the next counter value padded by the zero mask; for example, with
    ''' _InvoiceLength 4 and a stored counter of 41, the counter becomes 42 and the code is the
    ''' prefix followed by "0042".
    ''' </summary>
    Public Function GETCODE()
        For a = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next


        Dim invoicenumber As Integer
        ' Val turns empty or non-numeric text into 0, so a blank counter yields 1 as the first
        ' number.
        invoicenumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "DeliveryChallnLast", invoicenumber + 1)
        GETCODE = _DeliveryChallanPrefix & String.Format("{0:" & zeroPattern.ToString() & "}", invoicenumber + 1)
    End Function


    ''' <summary>
    ''' The two layout items are shown only while the selected value is exactly "TSC" and are hidden
    ''' for any other value.
    ''' </summary>
    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = LayoutVisibility.Always
            LayoutControlItem7.Visibility = LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = LayoutVisibility.Never
            LayoutControlItem7.Visibility = LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Window style is set before InitializeComponent, and only ChangeAttenstion mode loads data
    ''' and adds a new challan row; other modes leave the bindings unfilled here.
    ''' </summary>
    Public Sub New(Mode As Mode)

        FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        MaximizeBox = True
        Me.MaximizeBox = True
        globamode = Mode
        InitializeComponent()

        If Mode = Mode.ChangeAttenstion Then
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)

            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            Delivery_ChallanBindingSource.AddNew()
            ' Calling GETCODE here advances the company counter in memory; save persists it in its
            ' first step.
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan ID]", GETCODE())
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Challan Date]", Now)
            SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "[Due Date]", Now)
        End If
    End Sub


    ''' <summary>
    ''' Reads the first summary item of the column, so every column passed from save must have at
    ''' least one summary defined or the cast fails.
    ''' </summary>
    Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue
    End Function

    ''' <summary>
    ''' Saves in three steps: company counter, challan header, then line items. A failure in the
    ''' counter or header step stops the later ones.
    ''' </summary>
    Sub save(ByVal noclose As String)

        ' Each row's current quantity is copied into its last quantity before totals are read and
        ' rows are saved.
        For rowIndex = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(rowIndex, colLastQuantity, GridView1.GetRowCellValue(rowIndex, colQuantity))
        Next
        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total tax adds the four tax column totals; for example IGST 0, SGST 9, CGST 9 and CESS 0
        ' give 18.
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Grand Total", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "User_ID", _UserName)
        Dim MonthArray() As String
        MonthArray = New String() {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}

        ' DateTime.Month runs 1 to 12, so subtracting 1 indexes the array; March gives 3, index 2,
        ' "March".
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Month", MonthArray(DateEdit1.DateTime.Month - 1))
        SetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "Year", DateEdit1.DateTime.Year)


        ' If saving the counter fails, the error is shown and the challan is not saved.
        Try

            Me.Validate()

            Me.CompanyBindingSource.EndEdit()

            ' Update writes the raised counter, AcceptChanges marks the rows unchanged, and FillBy
            ' reloads the company row from the database.
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()

            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)


        Catch ex As Exception
            ErrorMessage(ex)
            Return
        End Try


        Try

            Me.Validate()

            Me.Delivery_ChallanBindingSource.EndEdit()
            ' If the header update fails, the counter is already saved, so the challan number
            ' stays used.
            Me.Delivery_ChallanTableAdapter.Update(Me.DrateNex_OfficeDataSet.Delivery_Challan)

        Catch ex As Exception
            ErrorMessage(ex)
            Return
        End Try


        ' The id is read from the header row after its update and stamped on every grid row as the
        ' invoice code and stored as each line's Challan_ID.
        Dim id = GetCurrentRowValueViaBinding(Delivery_ChallanBindingSource, "id")

        For rowIndex = 0 To GridView1.DataRowCount - 1

            GridView1.SetRowCellValue(rowIndex, colInvoiceCode, id)

        Next

        Try
            Me.Validate()

            Dim db As New DataClasses1DataContext

            ' Lines already stored for this challan are replaced by the grid's rows.
            Dim challanId As Integer = Convert.ToInt32(id)
            db.Delivery_Challan_Lists.DeleteAllOnSubmit(db.Delivery_Challan_Lists.Where(Function(l) l.Challan_ID.Equals(challanId)))
            ' Old lines are deleted in their own submit before any insert, so a later insert
            ' failure leaves the challan with fewer lines than the grid.
            db.SubmitChanges()

            For rowIndex = 0 To GridView1.DataRowCount - 1

                Dim challnlist As New Delivery_Challan_List

                ' Convert.ToString turns Nothing and DBNull into empty text, so blank text cells
                ' store empty strings.
                challnlist.Item = Convert.ToString(GridView1.GetRowCellValue(rowIndex, colItem))
                challnlist.Description = Convert.ToString(GridView1.GetRowCellValue(rowIndex, colDescription))
                challnlist.Type = Convert.ToString(GridView1.GetRowCellValue(rowIndex, colType))
                challnlist.HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(rowIndex, colhsn_sac))
                challnlist.Quantity = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colQuantity))
                challnlist._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, col1rate))
                challnlist._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, col1discount))
                challnlist.Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colTotalDiscount))
                challnlist.Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colTaxableValues))
                challnlist.CGST = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colCGST))
                challnlist.CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colCGSTAmt_))
                challnlist.SGST = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colSGST))
                challnlist.SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colSGSTAmt_))
                challnlist.IGST = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colIGST))
                challnlist.IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colIGSTAmt_))
                challnlist.CESS = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colCESS))
                challnlist.CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colCESSAmt_))
                challnlist.Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colTotalAmt_))
                challnlist.Challan_ID = Convert.ToInt32(id)
                challnlist.Company_Code = _CompanyCode
                challnlist.Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(rowIndex, colLastQuantity))

                db.Delivery_Challan_Lists.InsertOnSubmit(challnlist)
                ' Each line is submitted on its own, so a failing row keeps the earlier rows
                ' stored, skips the rest, and skips the close.
                db.SubmitChanges()

            Next

            ' Any argument other than "noclose" closes the form after a full save.
            If noclose <> "noclose" Then
                Me.Close()
            End If


        Catch ex As Exception

            ' Appends a heading, the exception text and the stack trace from its last "c" onward
            ' to log.txt in the Setting folder under the startup path before showing the error.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine & "Delivery Challan1 Save Funtion" & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.ErrorMessage(ex)
        End Try

    End Sub

End Class
