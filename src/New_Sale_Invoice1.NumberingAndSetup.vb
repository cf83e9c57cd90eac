' Generates sequential sale-invoice numbers and sets up a new invoice form, and also toggles two
' layout items and reads grid column totals. GETCODE reads the "New Sale Last" counter from the
' current Company row, writes back the counter plus one, and returns the prefix followed by that
' number zero-padded to _InvoiceLength digits. In ChangeAttenstion mode, the constructor loads the
' lookup tables for _CompanyCode and then adds a new invoice row filled with that code and today's
' dates.
Partial Public Class New_Sale_Invoice1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Function GETCODE()
        Dim zeroPattern As New System.Text.StringBuilder
        ' One zero per digit, so a length of 4 builds "0000" and formats 7 as "0007".
        For i As Integer = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next

        ' Val turns a non-numeric counter into 0, so numbering then starts at 1.
        Dim lastNumber As Integer = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last"))
        ' The incremented counter is written back first, so each call returns a different number.
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Sale Last", lastNumber + 1)
        ' With prefix "INV", length 4 and a last value of 41, this returns "INV0042".
        Return _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", lastNumber + 1)
    End Function

    Dim characters As New System.Text.StringBuilder
    Dim numbers As New System.Text.StringBuilder
    Dim zeroPattern As New System.Text.StringBuilder
    Private Invoice_ID As Integer = 0
    Sub New(ByVal Mode As Mode)

        ' This call is required by the Windows Form Designer.

        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = True
        Me.MaximizeBox = True
        globamode = Mode
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Mode = Mode.ChangeAttenstion Then
            ' The Company row must be loaded before GETCODE reads its counter below.
            Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
            Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            Me.SalesMan_MasterTableAdapter.Fill(Me.DrateNex_OfficeDataSet.SalesMan_Master, _CompanyCode)
            ' AddNew makes the new row current, so the following values are set on it.
            Me.SaleInvoiceBindingSource.AddNew()
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]", GETCODE())
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice Date]", DateAndTime.Now)
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Due Date]", DateAndTime.Now)
        End If
    End Sub
    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' Only "TSC" shows these two items; any other value hides them.
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        End If
    End Sub
    Public Function GetTotal(ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
        ' Reads the column's first summary item, so the total must be registered first.
        Return CDbl(CType(col.Summary.Item(0), DevExpress.XtraGrid.GridSummaryItem).SummaryValue)

    End Function
    Private iDeletedDictionary As IList(Of DeletedList) = New List(Of DeletedList)
End Class
