' Prepares a sale-return form and saves a return with its lines. In add mode the constructor loads
' company, item, business, return header and return-line tables for the current company. Save
' stamps each line's quantity into its last-quantity column and writes grid totals, counter, user,
' month and year into the header. It then updates the company row, the header and the lines, in
' that order, giving every line the header's id. GETCODE advances the company's sale counter only
' in the binding source, so the new value reaches the database when save updates the company
' table.
Imports System.Text
Imports System.IO

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraRichEdit.API.Native

Imports System.Data.OleDb
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository


Imports DevExpress.XtraGrid.Views
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns

Imports System.IO.Ports

Imports System.Data.SqlClient


Partial Public Class FrmSaleInvoice_Return1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim characters As New StringBuilder
    Dim numbers As New StringBuilder
    Dim s As New StringBuilder
    Dim iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)



    ''' <summary>
    ''' The mode is stored in globamode before InitializeComponent runs, and the tables are loaded
    ''' only in Add mode.
    ''' </summary>
    Public Sub New(ByVal Mode As Mode)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        globamode = CType(Mode, Mode)
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        If Mode = Mode.Add Then


            LayoutControlItem4.Enabled = False

            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)

            ' The header and line tables take EditRecordID and the company code in opposite
            ' parameter orders, so both adapters must be kept in step if either query changes.
            Me.Sale_Invoice_ReturnTableAdapter1.FillBy(Me.DrateNex_OfficeDataSet.Sale_Invoice_Return, EditRecordID, _CompanyCode)
            Me.Sale_Invoice_ReturnListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice_ReturnList, _CompanyCode, EditRecordID)


        End If
    End Sub

    ''' <summary>
    ''' Builds a zero-padded code from the company's sale counter, e.g. with _InvoiceLength 4 and a
    ''' stored 41 it stores 42 and returns the prefix plus "0042". Val gives 0 for empty or
    ''' non-numeric text, so the first code ends in 0001. Longer numbers are not cut, so 12345 stays
    ''' 12345.
    ''' </summary>
    Function GETCODE()
        Dim zeroPattern As New System.Text.StringBuilder
        Dim lastNumber As Integer

        For i As Integer = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next

        lastNumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", lastNumber + 1)
        Return _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", (lastNumber + 1))

    End Function


    ''' <summary>
    ''' Reads the column's first summary item, so every column passed here needs a summary at index
    ''' 0.
    ''' </summary>
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        Return CDbl(CType(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue)
    End Function

    Sub save(ByVal noclose As String)
        Dim MonthName() As String = _
         New String() {"January", "February", "March", "April", "May", _
         "June", "july", "August", "September", "October", _
         "November", "December"}

        Dim id
        ' Copies each row's quantity into its last-quantity column before the totals and updates
        ' run.
        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
        Next

        GridView1.EndUpdate()
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Company Code", _CompanyCode)

        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Discount", GetTotal(colTotalDiscount))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Taxable", GetTotal(colTaxableValues))
        ' Total tax is the sum of four column totals, e.g. IGST 0, SGST 9, CGST 9 and CESS 1 give
        ' 19.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CESS", GetTotal(colCESSAmt_))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Grand Total", GetTotal(colTotalAmt_))

        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Counter_Name", GblCounterName)

        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "User_ID", _UserName)

        ' Month runs 1 to 12, so subtracting 1 indexes the array, e.g. March (3) selects index 2.
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Month", MonthName(DateEdit1.DateTime.Month() - 1))
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Year", DateEdit1.DateTime.Year())

        ' The company row is written before the return so the advanced sale counter is stored
        ' first. Any failure here is reported and the return is not saved.
        Try
            Me.Validate()
            Me.CompanyBindingSource.EndEdit()
            Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
            ' Reloads the company row so later reads see the stored values.
            CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)

        Catch ex As Exception
            ErrorMessage(ex)
            Return
        End Try
        ' The header is saved before the lines so its id exists to stamp on each line.
        Try
            Me.Validate()
            Me.Sale_Invoice_ReturnBindingSource.EndEdit()
            Me.Sale_Invoice_ReturnTableAdapter1.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Return)
        Catch ex As Exception
            ErrorMessage(ex)
            Return
        End Try
        ' The header's id is written into each line's invoice-code cell, linking the lines to this
        ' return.
        id = GetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "id")
        For i As Integer = 0 To GridView1.DataRowCount - 1
            GridView1.SetRowCellValue(i, colInvoiceCode, id)
        Next
        Try
            Me.Validate()
            Me.Sale_Invoice_ReturnListBindingSource.EndEdit()
            Me.Sale_Invoice_ReturnListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_ReturnList)

            ' Passing "noclose" keeps the form open after saving. Any other value closes it.
            If noclose <> "noclose" Then

                Close()
            End If


        Catch ex As Exception
            ErrorMessage(ex)
            ' Failures saving the lines are also appended to log.txt under the Setting folder
            ' beside the application.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "SaleInvoice Return1 Save Event " & Environment.NewLine _
                               & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Returns the named field from the data-source row matching the lookup's current value. Any
    ''' failure, such as a sender that is not a LookUpEdit, no matching row or a missing field,
    ''' gives an empty string.
    ''' </summary>
    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim LookUp As LookUpEdit = CType(sender, LookUpEdit)
            Return CType(LookUp.Properties.GetDataSourceRowByKeyValue(LookUp.EditValue), DataRowView)(Field)
        Catch ex As Exception
            Return ""
        End Try

    End Function


End Class
