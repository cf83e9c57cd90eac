''' <summary>
''' Builds a GSTR-3B Excel workbook from a template, filling it from the sales and purchase invoice
''' data loaded into GridView1. The constructor loads sales rows for the given month and year. When
''' the form is shown, it asks for an output path and runs a background task. That task repeatedly
''' sets GridView1's filter and reads column footer sums through G into fixed cells of the
''' template's first three sheets. It then rebinds the grid to purchase data with DB_Purchase, reads
''' more sums, and saves the file. Every control access in the task is marshalled with Invoke, and
''' the OK button then opens frmActions with the saved path.
''' </summary>
Public Class frmGSTR_3_B
    ''' <summary>
    ''' Output path chosen in Shown. It stays empty when the save dialog is cancelled, and it is
    ''' handed to frmActions when the button is clicked.
    ''' </summary>
    Dim Saving As String = ""
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Close()
        Child(New frmActions(Saving), False)
    End Sub
    ''' <summary>
    ''' Month and year are kept in fields so DB_Purchase can query purchases for the same period as
    ''' the sales fill in the constructor.
    ''' </summary>
    Dim XMonth As String
    Dim XYear As Int32
    ''' <summary>
    ''' db_sale_invoice is created inside InitializeComponent, so its connection and parameters can
    ''' only be set after that call. The fill at the end gives the grid its initial sales rows.
    ''' </summary>
    Sub New(XMonthi As String, XYeari As Int32)
        XMonth = XMonthi
        XYear = XYeari
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        db_sale_invoice.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Sales query parameters in order: company code, month, year.
        db_sale_invoice.Queries(0).Parameters(0).Value = _CompanyCode
        db_sale_invoice.Queries(0).Parameters(1).Value = XMonthi
        db_sale_invoice.Queries(0).Parameters(2).Value = XYeari
        db_sale_invoice.Fill()
    End Sub
    ''' <summary>
    ''' Returns the first footer summary of the column with this field name, evaluated over the rows
    ''' that pass the current filter. When called from the background task it re-enters itself on
    ''' the UI thread through Invoke. If the column is missing or has no summary, the exception is
    ''' caught and 0 is returned.
    ''' </summary>
    Function G(col As String)
        If InvokeRequired Then Return Invoke(Function() G(col))
        Dim summaryValue
        Try
            summaryValue = GridView1.Columns(col).Summary(0).SummaryValue
        Catch ex As Exception
            summaryValue = 0
        End Try
        Return summaryValue
    End Function
    ''' <summary>
    ''' Overload taking the column object itself. It has no thread marshalling and no catch, so a
    ''' column without a summary throws here.
    ''' </summary>
    Function G(col As DevExpress.XtraGrid.Columns.GridColumn)
        Dim summaryValue
        summaryValue = col.Summary(0).SummaryValue
        Return summaryValue
    End Function

    ''' <summary>
    ''' The grid stays visible but behind the other controls, so its summaries can be computed while
    ''' the progress image shows in front.
    ''' </summary>
    Private Sub frmGSTR_3_B_Load(sender As Object, e As EventArgs) Handles Me.Load
        GridControl1.Visible = True
        GridControl1.SendToBack()
    End Sub

    Private Sub frmGSTR_3_B_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim reportName = "GSTR_3_B"
        ' An empty path from SaveFile means the user cancelled, so the form closes before any work
        ' starts.
        Saving = SaveFile(".xlsx", reportName & " - " & Now.ToString("dd MMMM yyyy")) : If Saving = "" Then Close() : Exit Sub
        PictureEdit1.Image = Image.FromFile("Images\GSTR_3_B\" & reportName & ".gif")
        ' Workbook loading and saving run off the UI thread. Each read or write of a control goes
        ' through Invoke, which keeps the progress bar responsive.
        Task.Run(Sub()
                     Invoke(Sub()
                                ProgressBarControl1.EditValue = 10
                            End Sub)
                     Dim Workbook1 As New DevExpress.Spreadsheet.Workbook
                     Workbook1.LoadDocument("Taxation\" & reportName & ".xlsx")
                     Invoke(Sub()
                                ProgressBarControl1.EditValue = 20
                            End Sub)
                     ' The first sheet of the template holds the company name, GSTIN and state in
                     ' B2 to B4.
                     Dim NewSheet As DevExpress.Spreadsheet.Worksheet = Workbook1.Worksheets(0)
                     NewSheet.Range("B2").Value = _CompayName
                     NewSheet.Range("B3").Value = _CompanyGSTTin
                     NewSheet.Range("B4").Value = _CompanyState

                     NewSheet = Workbook1.Worksheets(1)
                     Invoke(Sub()
                                ProgressBarControl1.EditValue = 30
                            End Sub)
                     ' The filter must be applied before G is called, because the summaries cover
                     ' only the filtered rows. If setting the filter fails, the failure is ignored
                     ' and the sums come from whatever filter was active before. Row 3 gets the
                     ' intra-state totals.
                     Try
                         Invoke(Sub() Me.GridView1.ActiveFilterString = "[State] = '" & _CompanyState.ToString & "'")
                     Catch ex As Exception
                     End Try
                     ' Val(Format(x, "0.00")) rounds to two decimals and turns the result back
                     ' into a number. For example, 1234.567 becomes "1234.57" and then 1234.57. A
                     ' 0 from G stays 0.
                     NewSheet.Range("C3").Value = Val(Format(G("Total Taxable"), "0.00"))
                     NewSheet.Range("C3").Value = Val(Format(G("Total Taxable"), "0.00"))

                     NewSheet.Range("e3").Value = Val(Format(G("Total IGST"), "0.00"))
                     NewSheet.Range("f3").Value = Val(Format(G("Total CGST"), "0.00"))
                     NewSheet.Range("g3").Value = Val(Format(G("Total SGST"), "0.00"))

                     NewSheet.Range("h3").Value = Val(Format(G("Total CESS"), "0.00"))

                     ' Row 4 gets the inter-state sums for the "Individual" role.
                     Try
                         Invoke(Sub() GridView1.ActiveFilterString = String.Format("[State] <> '{0}' and [Role] = '{1}'", _CompanyState, "Individual"))
                     Catch ex As Exception
                     End Try
                     NewSheet.Range("C4").Value = Val(Format(G("Total Taxable"), "0.00"))
                     NewSheet.Range("C4").Value = Val(Format(G("Total Taxable"), "0.00"))

                     NewSheet.Range("e4").Value = Val(Format(G("Total IGST"), "0.00"))
                     NewSheet.Range("f4").Value = Val(Format(G("Total CGST"), "0.00"))
                     NewSheet.Range("g4").Value = Val(Format(G("Total SGST"), "0.00"))

                     NewSheet.Range("h4").Value = Val(Format(G("Total CESS"), "0.00"))

                     ' Row 5 gets the inter-state sums for the "Business" role.
                     Try
                         Invoke(Sub() Me.GridView1.ActiveFilterString = String.Format("[State] <> '{0}' and [Role] = '{1}'", _CompanyState, "Business"))
                     Catch ex As Exception
                     End Try

                     NewSheet.Range("C5").Value = Val(Format(G("Total Taxable"), "0.00"))
                     NewSheet.Range("C5").Value = Val(Format(G("Total Taxable"), "0.00"))

                     NewSheet.Range("e5").Value = Val(Format(G("Total IGST"), "0.00"))
                     NewSheet.Range("f5").Value = Val(Format(G("Total CGST"), "0.00"))
                     NewSheet.Range("g5").Value = Val(Format(G("Total SGST"), "0.00"))

                     NewSheet.Range("h5").Value = Val(Format(G("Total CESS"), "0.00"))

                     '------------------------------------------------------------------------------------

                     NewSheet = Workbook1.Worksheets(2)
                     ' The third sheet lists each inter-state Individual row separately. The
                     ' filter set here decides which rows the loop below sees.
                     Try
                         Invoke(Sub() GridView1.ActiveFilterString = "[State] <> '" & _CompanyState.ToString & "' and [Role] = 'Individual'")
                     Catch ex As Exception
                     End Try
                     Invoke(Sub()
                                ProgressBarControl1.EditValue = 40
                            End Sub)
                     ' The whole loop runs on the UI thread because GetRowCellValue reads the
                     ' grid. DataRowCount counts only the filtered rows, and sheet rows start at
                     ' 3, so grid row 0 goes to sheet row 3 and row 4 goes to sheet row 7.
                     Invoke(Sub()
                                For i As Int32 = 0 To Me.GridView1.DataRowCount - 1
                                    Dim rw As Int32 = 3 + i

                                    NewSheet.Range("A" & rw.ToString).Value = Me.GridView1.GetRowCellValue(i, colState).ToString 'State
                                    NewSheet.Range("B" & rw.ToString).Value = "Unregitered Person"
                                    NewSheet.Range("C" & rw.ToString).Value = Val(Format(Me.GridView1.GetRowCellValue(i, colTotalTaxable), "0.00"))
                                    NewSheet.Range("D" & rw.ToString).Value = Val(Format(Me.GridView1.GetRowCellValue(i, colTotalIGST), "0.00"))
                                Next
                            End Sub)

                     '------------------------------------------------------------------------------------

                     NewSheet = Workbook1.Worksheets(1)
                     ' After DB_Purchase rebinds the grid, every later G call reads purchase
                     ' totals instead of sales totals.
                     Invoke(Sub()
                                DB_Purchase()
                                ProgressBarControl1.EditValue = 80
                            End Sub)
                     Try
                         Invoke(Sub() GridView1.ActiveFilterString = String.Format("[Role] = '{0}'", "Business"))
                     Catch ex As Exception
                     End Try
                     ' Row 11 takes the Business purchase sums. Its taxable total is written to
                     ' both C and D.
                     NewSheet.Range("C11").Value = Val(Format(G("Total Taxable"), "0.00"))
                     NewSheet.Range("d11").Value = Val(Format(G("Total Taxable"), "0.00"))

                     NewSheet.Range("e11").Value = Val(Format(G("Total IGST"), "0.00"))
                     NewSheet.Range("f11").Value = Val(Format(G("Total CGST"), "0.00"))
                     NewSheet.Range("g11").Value = Val(Format(G("Total SGST"), "0.00"))

                     NewSheet.Range("h11").Value = Val(Format(G("Total CESS"), "0.00"))

                     Try
                         Invoke(Sub() GridView1.ActiveFilterString = String.Format("[Role] = '{0}'", "Individual"))
                     Catch ex As Exception
                     End Try
                     ' Row 12 takes only the Individual taxable total, again in both C and D.
                     NewSheet.Range("C12").Value = Val(Format(G("Total Taxable"), "0.00"))
                     NewSheet.Range("D12").Value = Val(Format(G("Total Taxable"), "0.00"))
                     ' If saving fails, the error is shown and the form closes. The Return skips
                     ' the completion step, so the OK button stays disabled.
                     Try
                         Workbook1.SaveDocument(Saving)
                     Catch ex As Exception
                         Invoke(Sub()
                                    ErrorMessage(ex)
                                    Close()
                                End Sub)
                         Return
                     End Try
                     ' The old image is disposed after the swap so that its file and memory are
                     ' released. The completion image, progress value, button state and sound are
                     ' all wrapped in one Try, so any failure there is ignored.
                     Invoke(Sub()
                                Try
                                    Dim oldImage = PictureEdit1.Image
                                    PictureEdit1.Image = Image.FromFile("Images\ok\ok.gif")
                                    If oldImage IsNot Nothing Then oldImage.Dispose()
                                    ProgressBarControl1.EditValue = 100
                                    SimpleButton1.Enabled = True
                                    SimpleButton1.Text = "OK"
                                    My.Computer.Audio.Play("Agore\complete.wav", AudioPlayMode.Background)
                                Catch ex As Exception
                                End Try
                            End Sub)
                 End Sub).ContinueWith(Sub(t)
                                           ' This continuation runs only when the task faulted.
                                           ' The form may already be closed by then, so it returns
                                           ' early rather than invoking on a disposed control.
                                           If IsDisposed Then Return
                                           BeginInvoke(Sub()
                                                           ErrorMessage(t.Exception.GetBaseException())
                                                           Close()
                                                       End Sub)
                                       End Sub, TaskContinuationOptions.OnlyOnFaulted)
    End Sub

    ''' <summary>
    ''' Swaps the grid's data source to the purchase invoices and reloads them. Purchase parameters
    ''' are set in the order company code, year, month. The columns are cleared first so the sales
    ''' columns and their summaries do not remain.
    ''' </summary>
    Sub DB_Purchase()
        GridView1.Columns.Clear()
        GridControl1.DataSource = db_purchase_Invoice
        GridControl1.DataMember = "Purchase Invoice"
        db_purchase_Invoice.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        db_purchase_Invoice.Queries(0).Parameters(0).Value = _CompanyCode
        db_purchase_Invoice.Queries(0).Parameters(1).Value = XYear
        db_purchase_Invoice.Queries(0).Parameters(2).Value = XMonth
        db_purchase_Invoice.Fill()
        ' The cleared columns come back without their footer sums, which G reads.
        GridView1.PopulateColumns()
        ' A Sum summary is added only to fields whose names start with "Total". Every other column
        ' has no Summary(0), so G returns 0 for it.
        For Each c As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns : If c.FieldName.StartsWith("Total") Then c.Summary.Add(DevExpress.Data.SummaryItemType.Sum, c.FieldName)
        Next
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Ctrl+X closes the form. Any exception is appended to Setting\log.txt under the application's
    ''' startup folder instead of being shown.
    ''' </summary>
    Private Sub frmGSTR_3_B_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then Close()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "GSTR_3_B MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
