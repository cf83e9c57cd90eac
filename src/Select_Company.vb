' Lets the user pick a company from a grid limited to the ids in _availablecompany, then copies
' the chosen row's settings into shared variables and closes with DialogResult.Yes. The
' constructor fills the Company table and builds an OR filter, and every later search filter is
' ANDed with it so searching can only narrow the allowed set. A Select button click or a
' double-click on a row both run SimpleButton2_Click. Rows without a logo get a letter bitmap
' drawn in place, and a toolbar item deletes the current row and saves through the table adapter.
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Public Class Select_Company
    ''' <summary>
    ''' Base id filter for the grid and for searches; it keeps this value when no company ids are
    ''' available.
    ''' </summary>
    Private allowedCompanyFilter As String = "[id] = -1"

    Public Sub New()
        InitializeComponent()
        CompanyTableAdapter1.Fill(DrateNex_OfficeDataSet1.Company)
        ' companyFilter starts as Nothing, which VB concatenation treats as empty. Each id appends
        ' " [id] = n Or ", so ids 3 and 7 give " [id] = 3 Or  [id] = 7 Or ".
        Dim companyFilter As String = Nothing
        For Each companyId As Object In _availablecompany
            companyFilter = companyFilter & " [id] = " & companyId.ToString & " Or "
        Next
        Try
            ' Drops the trailing " Or " (4 characters), leaving " [id] = 3 Or  [id] = 7". With no
            ' ids, companyFilter is still Nothing and .Length throws, so allowedCompanyFilter
            ' keeps "[id] = -1" and the catch applies the same filter.
            allowedCompanyFilter = companyFilter.Remove(companyFilter.Length - 4, 4)
            AdvBandedGridView1.ActiveFilterString = allowedCompanyFilter
        Catch ex As Exception
            AdvBandedGridView1.ActiveFilterString = "[id] = -1"
        End Try
    End Sub

    Private Sub HyperlinkLabelControl1_Click(sender As System.Object, e As System.EventArgs) Handles HyperlinkLabelControl1.Click
        ' Refilling after the new-company form lets added rows load, but the id filter built in
        ' the constructor still decides which rows show.
        GlobalModule.Child(New NewCompany(Mode.NewRow), False)
        CompanyTableAdapter1.Fill(DrateNex_OfficeDataSet1.Company)
    End Sub
    Private Sub Select_Company_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelControl1.ForeColor = appcolor
        LabelControl3.ForeColor = appcolor

        ' Hides headers, bands, group panel, indicator and grid lines so rows look like a plain
        ' list split by 1-pixel gainsboro separators.
        AdvBandedGridView1.OptionsView.ShowColumnHeaders = False
        AdvBandedGridView1.OptionsView.ShowBands = False
        AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        AdvBandedGridView1.OptionsView.ShowIndicator = False
        AdvBandedGridView1.OptionsView.ShowVerticalLines = DefaultBoolean.False
        AdvBandedGridView1.OptionsView.ShowHorizontalLines = DefaultBoolean.False
        AdvBandedGridView1.RowSeparatorHeight = 1
        AdvBandedGridView1.Appearance.RowSeparator.BackColor = Color.Gainsboro
    End Sub

    Sub save()
        Try
            ' Validate and EndEdit push pending editor and binding changes into the DataTable
            ' before Update writes it; without them the last edit would not reach the database.
            Me.Validate()
            Me.companyBindingSource.EndEdit()
            Me.CompanyTableAdapter1.Update(Me.DrateNex_OfficeDataSet1.Company)
        Catch ex As Exception
            ' Appends a heading, the message and the stack trace from its last "c" onward to the
            ' log file, then reports the error through ErrorMessage.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Selct Company  Save" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.ErrorMessage(ex)

        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' RemoveCurrent marks the row deleted in the DataTable, and save sends that delete to the
        ' database.
        companyBindingSource.RemoveCurrent()
        save()
    End Sub

    Private Sub AdvBandedGridView1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles AdvBandedGridView1.MouseDown
    End Sub

    Private Sub AdvBandedGridView1_CustomDrawCell(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles AdvBandedGridView1.CustomDrawCell
        ' Only logo cells holding DBNull are custom drawn; cells with a stored logo use default
        ' drawing.
        If e.Column Is colLogo Then
            Dim dr As DataRow = AdvBandedGridView1.GetDataRow(e.RowHandle)
            If e.CellValue Is DBNull.Value Then
                e.Appearance.FillRectangle(e.Cache, e.Bounds)
                Try
                    ' Loads Images\<first letter of the name>.bmp, e.g. "Acme" gives Images\A.bmp.
                    ' An empty name makes Substring throw, as does a missing file, and both fall
                    ' back to Images\0-9.bmp. The 45x43 image is centred: for a 100-pixel-wide
                    ' cell, 100/2-22 = 28, so it starts 28 pixels in.
                    Using logoBitmap As New Bitmap("Images\" & AdvBandedGridView1.GetRowCellDisplayText(e.RowHandle, colCompanyName).ToString.Substring(0, 1) & ".bmp")
                        e.Graphics.DrawImage(logoBitmap, New Rectangle(e.Bounds.X + (e.Bounds.Width / 2 - 22), e.Bounds.Y + (e.Bounds.Height / 2 - 21), 45, 43))
                    End Using
                Catch ex As Exception
                    Using fallbackBitmap As New Bitmap("Images\0-9.bmp")
                        e.Graphics.DrawImage(fallbackBitmap, New Rectangle(e.Bounds.X + (e.Bounds.Width / 2 - 22), e.Bounds.Y + (e.Bounds.Height / 2 - 21), 45, 43))
                    End Using
                End Try
                ' Handled keeps the grid from painting its default cell over the filled background
                ' and image.
                e.Handled = True
                Return
            End If
        End If
    End Sub

    Private Sub GridControl1_Click(sender As System.Object, e As System.EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub AdornerUIManager1_QueryGuideFlyoutControl(sender As System.Object, e As DevExpress.Utils.VisualEffects.QueryGuideFlyoutControlEventArgs) Handles AdornerUIManager1.QueryGuideFlyoutControl
        ' Supplies an HTML label as the guide flyout only when SimpleButton1 is the targeted
        ' element; other elements get the default flyout.
        If e.SelectedElement.TargetElement Is SimpleButton1 Then
            Dim OprationsLabel As New LabelControl() With {.AllowHtmlString = True, .Width = 350, .AutoSizeMode = LabelAutoSizeMode.Vertical, .Padding = New Padding(20), .Text = "<b>Navigation Bar</b><br>A side navigation control that supports integration with Office Navigation Bar<br><br>Shows navigation options for your currently selected module"}
            e.Control = OprationsLabel

        End If
    End Sub

    Private Sub Select_Company_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    End Sub

    Private Sub SearchControl1_EditValueChanged(sender As System.Object, e As System.EventArgs)
        ' Has no Handles clause; it filters the CompanyName column by SearchControl3's text,
        ' doubling single quotes so the criteria string stays valid.
        AdvBandedGridView1.Columns("CompanyName").FilterInfo = New ColumnFilterInfo("[CompanyName] LIKE '%" + Replace(SearchControl3.Text, "'", "''") + "%'")

    End Sub

    Private Sub SearchControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub SearchControl1_SelectedValueChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Select_Company_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        If CheckRow(AdvBandedGridView1) Then
            ' Proceeds only when CheckRow accepts the view; the name comes from the focused grid
            ' row.
            _CompayName = CStr(AdvBandedGridView1.GetFocusedRowCellValue(colCompanyName))

            ' One specific company name appears in the ribbon caption as "Demo Company"; every
            ' other name is shown as is.
            If _CompayName = "Jasmine Studio" Then
                Startup.RibbonControl1.ApplicationDocumentCaption = "Demo Company"
            Else
                Startup.RibbonControl1.ApplicationDocumentCaption = _CompayName
            End If

            _CompanyCode = CInt(AdvBandedGridView1.GetFocusedRowCellValue(colid))
            ' Some settings are read by column name from the binding source's current row, others
            ' from the grid's focused row through GetRowValue.
            _CompanyAddress = GetCurrentRowValueViaBinding(companyBindingSource, "CompanyAddress")
            _InvoiceLength = GetCurrentRowValueViaBinding(companyBindingSource, "Invoice Length")

            _NewExpensePrefix = GetCurrentRowValueViaBinding(companyBindingSource, "New Expense Prefix")
            _NewReceiptPrefix = GetCurrentRowValueViaBinding(companyBindingSource, "New Receipt Prefix")
            _NewSalePrefix = GetCurrentRowValueViaBinding(companyBindingSource, "New Sale Prefix")
            _DeliveryChallanPrefix = GetCurrentRowValueViaBinding(companyBindingSource, "DelivryChallan_Perfix")
            _QTPrefix = GetCurrentRowValueViaBinding(companyBindingSource, "Qt_Perfix")
            _NewCN_Prefix = GetCurrentRowValueViaBinding(companyBindingSource, "CN_Perfix")

            _CompanyState = GetRowValue(AdvBandedGridView1, colCompanyState)
            _CompanyGSTTin = GetCurrentRowValueViaBinding(companyBindingSource, "Company GST-Tin")
            Try
                ' A missing or unconvertible date sets the register date to Nothing instead of
                ' aborting the selection.
                _Companyregisterdate = CDate(GetRowValue(AdvBandedGridView1, coldate))
            Catch ex As Exception
                _Companyregisterdate = Nothing
            End Try

            _SendInvoiceCopyToMe = CBool(GetRowValue(AdvBandedGridView1, colSendInvoiceCopyToMe))
            _EmailHost = GetCurrentRowValueViaBinding(companyBindingSource, "EmailHost")
            _EmailDisplayName = GetCurrentRowValueViaBinding(companyBindingSource, "EmailDisplayName")
            _EmailPassword = GetCurrentRowValueViaBinding(companyBindingSource, "EmailPassword")
            _From = GetCurrentRowValueViaBinding(companyBindingSource, "From")
            _SMSAPI = CStr(GetRowValue(AdvBandedGridView1, colSMSURL))
            _SMSRESPONSE = CStr(GetRowValue(AdvBandedGridView1, colSMSResponse))

            ' Setting DialogResult closes a modally shown form and tells the caller a company was
            ' chosen.
            Me.DialogResult = DialogResult.Yes
        End If
    End Sub

    Private Sub Select_Company_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
    End Sub

    Private Sub SearchControl3_EditValueChanged(sender As Object, e As EventArgs) Handles SearchControl3.EditValueChanged
        ' Parentheses keep the OR list together, e.g. "( [id] = 3 Or  [id] = 7) AND CompanyName
        ' LIKE '%ab%'", so the search cannot show disallowed ids. Doubling quotes keeps a name
        ' like O'Neil from breaking the string.
        AdvBandedGridView1.ActiveFilterString = "(" & allowedCompanyFilter & ") AND CompanyName LIKE '%" + Replace(CStr(sender.editvalue), "'", "''") + "%'"
    End Sub

    Private Sub SearchControl3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SearchControl3.SelectedIndexChanged

    End Sub

    Private Sub DoRowDoubleClick(view As GridView, pt As Point)
        Dim info As GridHitInfo = view.CalcHitInfo(pt)
        ' Only double-clicks on a row or cell select a company; clicks on empty grid space do
        ' nothing.
        If info.InRow OrElse info.InRowCell Then
            Dim colCaption As String = If(info.Column Is Nothing, "N/A", info.Column.GetCaption())
            SimpleButton2_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub AdvBandedGridView1_DoubleClick(sender As Object, e As EventArgs) Handles AdvBandedGridView1.DoubleClick
        Dim view As GridView = CType(sender, GridView)
        ' MousePosition is in screen coordinates, so it is converted to grid client coordinates
        ' before hit testing.
        Dim pt As Point = view.GridControl.PointToClient(Control.MousePosition)
        DoRowDoubleClick(view, pt)
    End Sub
End Class
