' Prepares a sale-return form: the constructor loads company, item, business and sale invoice
' tables for the current company code, adds a blank return row and stamps it with a new credit
' note number. GETCODE needs the company table filled first, since it advances the CN_Last counter
' on the current company row. Other members read a grid column's first summary value and preview a
' saved return's report.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports System.Text

Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Sub New(Mode As Mode)
        characters = New StringBuilder
        numbers = New StringBuilder
        s = New StringBuilder
        iDeletedDictionary = New List(Of DeletedList)
        MyBase.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        MyBase.MaximizeBox = True
        MyBase.MaximizeBox = True
        globamode = Mode
        InitializeComponent()
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
        Me.Sale_InvoiceTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Sale_Invoice, _CompanyCode)
        ' The new row must exist before CreditNoteNo is set, so the number lands on it.
        Sale_Invoice_ReturnBindingSource.AddNew()
        SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "CreditNoteNo", GETCODE)
    End Sub
    Public Function GETCODE()
        ' Val yields 0 for a blank counter, so numbering starts at 1; with CN_Last 41 the company
        ' row becomes 42 and the code is the prefix followed by 42.
        Dim c = CInt(Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "CN_Last")))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "CN_Last", c + 1)
        GETCODE = _NewCN_Prefix & CStr(c + 1)
    End Function
#Region ""
#End Region
    Public Function GetTotal(col As GridColumn)
        Return CDbl(DirectCast(col.Summary(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue)
    End Function

    Public Function Reporting(ByVal id As Integer)
        Try
            If id > 0 Then
                WaitStart()
                Dim rpt As DevExpress.XtraReports.UI.XtraReport = New Sale_Retrun_ReportNew(id)
                Dim pt As New DevExpress.XtraReports.UI.ReportPrintTool(rpt)

                ' The wait indicator is closed before the modal preview opens.
                WaitStop()
                pt.ShowPreviewDialog()
            Else
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            WaitStop()
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sale Invoice" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Function

End Class
