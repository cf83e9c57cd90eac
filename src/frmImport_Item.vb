' Imports an item list from an Excel workbook into the current company's item master, and also
' offers a template download and an export of existing items. Browsing loads the workbook twice:
' into the dts DataSet, which Verify and Save read, and into ExcelDataSource1, which feeds the
' preview grid. Verify counts rows that repeat an existing name or barcode or lack required
' columns, and it enables Save only when no row fails; the RowStyle handler shades the same rows
' in the preview. Save inserts each row as an item, adds any missing HSN, measurement and group
' master rows, then writes an inventory row and an opening ledger entry. Most handlers append
' their errors to Setting\log.txt rather than showing them.
Imports System.Data.OleDb
Imports System.IO
Public Class FrmImport_Item

    Dim connn As OleDbConnection
    ''' <summary>
    ''' Full path of the workbook most recently chosen in the browse handler.
    ''' </summary>
    Dim excel As String
    Dim dta As OleDbDataAdapter
    ''' <summary>
    ''' Holds the imported sheet as Tables(0). It stays Nothing until a file is browsed, so Verify
    ''' or Save before that throws and only logs. Clear does not reset it, so the last loaded table
    ''' survives a Clear.
    ''' </summary>
    Dim dts As DataSet

    ''' <summary>
    ''' Returns the form to its pre-browse state: Save is disabled, both counters show zero and the
    ''' preview grid is unbound. It runs on load and after every save pass.
    ''' </summary>
    Private Sub Clear()
        Try
            btnSave.Enabled = False
            TextBox1.Text = ""
            ExcelDataSource1.Dispose()
            GridControl1.DataSource = Nothing
            lblSuccess.Text = 0
            lblFail.Text = 0
        Catch ex As Exception
            ' Each log entry is a handler label, then the exception message, then the stack trace
            ' from its last "c" onward, appended to the same file as the other handlers use.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Item Clear" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnBrower_Click(sender As Object, e As EventArgs) Handles btnBrower.Click
        Try
            Dim ofdmain As New OpenFileDialog
            ofdmain.Filter = "All files (*.*)|*.*|Excel files (*.xlsx)|*.xlsx|xls files (*.xls)|*.xls"

            ' Cancelling the dialog leaves the previous file, preview and dts untouched.
            If ofdmain.ShowDialog = DialogResult.OK Then
                If ofdmain.FileName <> "" Then
                    Dim fielinfo As New FileInfo(ofdmain.FileName)
                    Dim b As String = ofdmain.FileName
                    TextBox1.Text = ofdmain.FileName
                    excel = fielinfo.FullName  ' full address of the excel file
                    ' The workbook (.xlsx) is read with ClosedXML, as the Windows-only ACE OLE DB
                    ' provider can't be had. The sheet must be named Sheet1; otherwise this throws
                    ' and the error is logged.
                    dts = New DataSet
                    Using wb As New ClosedXML.Excel.XLWorkbook(excel)
                        ' RangeUsed().AsTable() takes the first used row as headers, so the
                        ' DataTable's column names such as "Item Name" and "SKU/Barcode" come from
                        ' the sheet's header row, and the rest of the code indexes by those names.
                        dts.Tables.Add(wb.Worksheet("Sheet1").RangeUsed().AsTable().AsNativeDataTable())
                    End Using
                    ' The preview is a separate read of the same file. The RowStyle checks read
                    ' the grid's display text, while Verify and Save read dts.
                    ExcelDataSource1.FileName = ofdmain.FileName
                    ExcelDataSource1.Fill()
                    GridControl1.DataSource = ExcelDataSource1
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Item Brower Button" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Copies the blank import template shipped in the Images folder under the application
    ''' directory to a path the user picks.
    ''' </summary>
    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
        Try
            Me.SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|xls files (*.xls)|*.xls"
            Me.SaveFileDialog1.Title = "Import To Item"
            If Me.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                If Me.SaveFileDialog1.FileName.Length > 0 Then
                    Dim File_Name As String
                    File_Name = Application.StartupPath & "\\Images\\Import_Item.xlsx "
                    ' Given a local path, DownloadFile acts as a file copy. This overload does not
                    ' overwrite an existing destination, so it throws in that case and the error
                    ' is logged.
                    My.Computer.Network.DownloadFile(File_Name, Me.SaveFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "ImportItem Excel File Download" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Checks every row in a fixed order, and the first failed check counts the row as failed and
    ''' skips the rest. Each row is therefore counted once, so failures plus successes equal the row
    ''' count. Example: 10 rows, two whose name already exists and one with Type "goods", give 7
    ''' successes and 3 failures, and Save stays disabled.
    ''' </summary>
    Private Sub BtnVerify_Click(sender As Object, e As EventArgs) Handles BtnVerify.Click
        Try
            Dim S As Integer = 0
            Dim SuccessItem As Integer = 0
            Dim dt As New DataTable
            Dim db As New DataClasses1DataContext
            dt = dts.Tables(0)

            For Each row As DataRow In dt.Rows
                ' The duplicate test runs only against items already saved for this company. Two
                ' rows with the same name inside one sheet both pass.
                If db.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.Item_Name = row("Item Name").ToString).FirstOrDefault() IsNot Nothing Then
                    S += 1
                    Continue For
                End If

                Dim _IsSku As linqItem = Nothing
                ' A blank barcode skips the lookup, so any number of rows may have no barcode.
                If (row("SKU/Barcode").ToString <> "") Then
                    _IsSku = db.linqItems.Where(Function(i) i.Company_Code = _CompanyCode And i.SKU_Barcode = row("SKU/Barcode").ToString).FirstOrDefault()
                End If
                If _IsSku IsNot Nothing Then
                    S += 1
                    Continue For
                End If


                If row("Item Name").ToString = "" Then
                    S += 1
                    Continue For
                End If
                ' Type must be exactly "Goods" or "Service". The comparison is case-sensitive, so
                ' "goods" or "SERVICE" fails.
                If row("Type").ToString = "" Or (row("Type").ToString <> "Goods" AndAlso row("Type").ToString <> "Service") Then
                    S += 1
                    Continue For
                End If

                If row("HSN/SAC").ToString = "" Then
                    S += 1
                    Continue For
                End If
                If row("IGST").ToString = "" Then
                    S += 1
                    Continue For
                End If
                If row("SGST").ToString = "" Then
                    S += 1
                    Continue For
                End If
                If row("CGST").ToString = "" Then
                    S += 1
                    Continue For
                End If
                If row("CESS").ToString = "" Then
                    S += 1
                    Continue For
                End If

                SuccessItem += 1
            Next

            lblSuccess.Text = SuccessItem
            lblFail.Text = S
            ' The label text is converted back to a number for this comparison.
            If lblFail.Text > 0 Then
                btnSave.Enabled = False
            Else
                btnSave.Enabled = True
            End If

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Item Verify" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Saves each row inside its own Try, so a bad row is logged and skipped while later rows
    ''' continue. Lookups go through dbsave, and inserts go through db, which is submitted after
    ''' each insert.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim dt As DataTable = dts.Tables(0)
            Dim db As New DataClasses1DataContext

            For Each row As DataRow In dt.Rows
                Try
                    'For Item Save
                    Dim objItem As New linqItem
                    With objItem
                        .Item_Name = Convert.ToString(row("Item Name"))
                        .Type = Convert.ToString(row("Type"))
                    End With

                    Dim dbsave As New DataClasses1DataContext

                    ' The HSN lookup is not filtered by company, so one HSN master row is shared
                    ' by all companies.
                    Dim rsl = dbsave.tblHSNs.Where(Function(i) i.HSN_Code = Convert.ToString(row("HSN/SAC"))).FirstOrDefault

                    If rsl Is Nothing Then
                        'Insert
                        Dim objHSN As New tblHSN
                        With objHSN
                            .HSN_Code = Convert.ToString(row("HSN/SAC"))
                            .Description = Convert.ToString(row("HSN/SAC Detail"))
                            ' Only IGST and CESS are read from the sheet. SGST and CGST are each
                            ' half of IGST, so the sheet's SGST and CGST columns only need to be
                            ' non-blank. Example: IGST 18 gives SGST 9 and CGST 9.
                            .IGST = Convert.ToDouble(row("IGST")).ToString
                            .SGST = Convert.ToDouble(row("IGST")).ToString / 2
                            .CGST = Convert.ToDouble(row("IGST")).ToString / 2
                            .CESS = Convert.ToDouble(row("CESS")).ToString
                        End With
                        ' Submitted at once, so the HSN master row exists before the item that
                        ' refers to it.
                        db.tblHSNs.InsertOnSubmit(objHSN)
                        db.SubmitChanges()
                    End If


                    objItem.HSN_SAC = Convert.ToString(row("HSN/SAC"))
                    objItem.HSN_SAC_Detail = Convert.ToString(row("HSN/SAC Detail"))
                    ' The item's tax fields follow the same rule as the HSN row: SGST and CGST are
                    ' half of IGST.
                    objItem.IGST = Convert.ToDouble(row("IGST")).ToString
                    objItem.SGST = Convert.ToDouble(row("IGST")).ToString / 2
                    objItem.CGST = Convert.ToDouble(row("IGST")).ToString / 2
                    objItem.CESS = Convert.ToDouble(row("CESS")).ToString

                    objItem.SKU_Barcode = Convert.ToString(row("SKU/Barcode")).ToString
                    ' Blank Cost, Purchase Price and Discount become 0. Selling Price has no such
                    ' default, so a blank one makes the conversion throw, and that row is logged
                    ' and not saved.
                    If row("Cost").ToString() = "" Then
                        objItem.Cost = 0
                    Else
                        objItem.Cost = Convert.ToDouble(row("Cost")).ToString
                    End If

                    objItem.Selling_Price = Convert.ToDouble(row("Selling Price")).ToString


                    If row("Purchase Price").ToString() = "" Then
                        objItem.Purchase_Price = 0
                    Else
                        objItem.Purchase_Price = Convert.ToDouble(row("Purchase Price"))
                    End If


                    'If the measurement is not in the master table, insert it into the measurement master table
                    Dim existingMeasure = dbsave.Measurements.Where(Function(i) i.Name = Convert.ToString(row("Measure")).ToString).FirstOrDefault
                    ' Measurements are matched by name across all companies. A new one stores the
                    ' sheet text as both Name and Value, and the item keeps the text in either
                    ' case.
                    If existingMeasure Is Nothing Then
                        Dim objmes As New Measurement
                        objmes.Name = Convert.ToString(row("Measure")).ToString
                        objmes.Value = Convert.ToString(row("Measure")).ToString
                        db.Measurements.InsertOnSubmit(objmes)
                        db.SubmitChanges()

                        objItem.Measure = row("Measure").ToString
                    Else
                        objItem.Measure = row("Measure").ToString
                    End If


                    If row("Discount").ToString() = "" Then
                        objItem.Discount = 0
                    Else
                        objItem.Discount = Convert.ToDouble(row("Discount"))
                    End If

                    ' Status is False for a blank cell, "0" or "false" in any letter case. Any
                    ' other text, such as "1" or "yes", makes it True. AskWeight below follows the
                    ' same rule.
                    If (row("Status").ToString() = "") Or (row("Status").ToString() = "0") Or (row("Status").ToString().ToLower() = "false") Then
                        objItem.Status = False
                    Else
                        objItem.Status = True
                    End If

                    If (row("AskWeight").ToString() = "") Or (row("AskWeight").ToString() = "0") Or (row("AskWeight").ToString().ToLower() = "false") Then
                        objItem.AskWeight = False
                    Else
                        objItem.AskWeight = True
                    End If

                    Dim ms As New MemoryStream()
                    ' The item image is read from the Aikawns folder under the application
                    ' directory, from a PNG named by the first character of the trimmed item name.
                    ' For example, "Rice" loads R.png. A missing file throws, and the whole row is
                    ' then skipped.
                    Dim fsettings As String = Application.StartupPath + "\\Aikawns\\" + Convert.ToString(row("Item Name")).Trim.Substring(0, 1) + ".png"
                    Using image As System.Drawing.Image = System.Drawing.Image.FromFile(fsettings)
                        image.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                    End Using
                    Dim data As Byte() = ms.ToArray()
                    objItem.Image = CType(data, Byte())

                    'For Item Group Save.
                    If Convert.ToString(row("Group")) <> "" Then
                        ' Groups are looked up per company. A new group is inserted through db and
                        ' then read back through dbsave to get its generated id, which the item
                        ' stores as text.
                        Dim rsgp = dbsave.Tbl_ItemGroups.Where(Function(i) i.GroupName = Convert.ToString(row("Group")).ToString And i.CompanyCode = _CompanyCode).FirstOrDefault()
                        If rsgp Is Nothing Then
                            Dim objIG As New Tbl_ItemGroup
                            objIG.GroupName = Convert.ToString(row("Group")).ToString
                            objIG.CompanyCode = _CompanyCode
                            db.Tbl_ItemGroups.InsertOnSubmit(objIG)
                            db.SubmitChanges()

                            Dim id = dbsave.Tbl_ItemGroups.Where(Function(i) i.GroupName = Convert.ToString(row("Group")).ToString And i.CompanyCode = _CompanyCode).FirstOrDefault()
                            objItem.Group = Convert.ToDouble(id.id).ToString
                        Else
                            objItem.Group = Convert.ToDouble(rsgp.id).ToString
                        End If
                    End If

                    objItem.Company_Code = _CompanyCode

                    ' Once this submit succeeds, the item stays saved even if the inventory or
                    ' ledger writes below fail.
                    db.linqItems.InsertOnSubmit(objItem)
                    db.SubmitChanges()

                    'For Item Inventory Save.
                    objItem = Nothing

                    ' Errors from the inventory or ledger writes are caught and logged here.
                    ' The item row already submitted stays saved.
                    Try
                        Dim db1 As New NewsDBMLDataContext
                        ' The just-saved item is identified as this company's row with the highest
                        ' id in Itemslinqtables, read through a different data context. Its id is
                        ' used for both the inventory row and the ledger row.
                        Dim getid = db1.Itemslinqtables.Where(Function(i) i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault
                        Using dbinvetory As New NewsDBMLDataContext
                            Dim obj As New tblInventory
                            obj.Item = getid.id
                            ' The inventory row starts with zero warning and reorder quantities
                            ' and no notes.
                            obj.Warn_Quantity = 0
                            obj.ReOrder_Quantity = 0
                            obj.Notes = ""
                            obj.CreditDebit = 0
                            obj.Company_Code = _CompanyCode
                            dbinvetory.tblInventories.InsertOnSubmit(obj)
                            dbinvetory.SubmitChanges()
                        End Using

                        SaveLedgerByLINQ(getid.id)
                    Catch ex2 As Exception
                        File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Item Save Inventory" & Environment.NewLine & ex2.Message.ToString & ex2.StackTrace.Substring(ex2.StackTrace.LastIndexOf("c")))
                    End Try


                Catch ex1 As Exception
                    File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Item Save" & Environment.NewLine & ex1.Message.ToString & ex1.StackTrace.Substring(ex1.StackTrace.LastIndexOf("c")))
                    ' A context whose SubmitChanges failed keeps its pending inserts and would try
                    ' them again on the next submit. Replacing db keeps a failed row from being
                    ' resubmitted with the next row.
                    db = New DataClasses1DataContext
                End Try
            Next

            ' Runs after every row has been tried, so the counters reset and Save is disabled
            ' until the next Verify.
            Clear()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Item Save" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Writes the item's opening ledger entry with zero purchased, available and sold quantities.
    ''' It is stamped with the current time, the global counter name and the user, and it uses its
    ''' own context, which is disposed afterwards.
    ''' </summary>
    Public Sub SaveLedgerByLINQ(ByVal id As Integer)
        Using dbin As New NewsDBMLDataContext
            Dim obj As New tblinventoryledger
            obj.Purchased = Convert.ToDouble(0)
            obj.Available = Convert.ToDouble(0)
            obj.Sold = Convert.ToDouble(0)
            obj.Date = Now
            obj.Type = "Opening"
            obj.Doc_No = "Not available"
            obj.Item = id
            obj.Counter_Name = GblCounterName
            obj.User_ID = _UserName
            dbin.tblinventoryledgers.InsertOnSubmit(obj)
            dbin.SubmitChanges()
        End Using
    End Sub
    Private Sub FrmImport_Item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Clear()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import Item Load Event" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    ''' <summary>
    ''' Shades a preview row Salmon-to-SeaShell when it would fail Verify, using the same checks in
    ''' the same order. It opens a new data context and queries the database each time a row is
    ''' styled.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Negative handles belong to non-data rows such as group rows, which are left unstyled.
        If e.RowHandle < 0 Then Return
        Dim dbitmess As New NewsDBMLDataContext
        ' Values are read as the grid's display text by column name, so the sheet's header names
        ' must match these names.
        Dim fValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Item Name"))
        Dim fValue1 As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("SKU/Barcode"))
        Dim fValue2 As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Type"))
        Dim fValue3 As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("HSN/SAC"))
        Dim fValue4 As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("IGST"))
        Dim fValue5 As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("SGST"))
        Dim fValue6 As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("CGST"))
        Dim fValue7 As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("CESS"))

        'Check Item Name Already Exists from Items.
        If dbitmess.Itemslinqtables.Where(Function(i) i.Company_Code = _CompanyCode And i.Item_Name = fValue).FirstOrDefault IsNot Nothing Then
            ' backColor for the item name cell
            e.Appearance.BackColor = Color.Salmon
            e.Appearance.BackColor2 = Color.SeaShell
            ' ensures the odd row highlighting does not take priority 
            e.HighPriority = True
        Else
            'Check SKU/Barcode Already Exists from Items.
            If fValue1 <> "" Then
                ' Like Verify, a blank barcode skips the database check.
                If dbitmess.Itemslinqtables.Where(Function(i) i.Company_Code = _CompanyCode And i.SKU_Barcode = fValue1).FirstOrDefault IsNot Nothing Then
                    ' backColor for the item name cell
                    e.Appearance.BackColor = Color.Salmon
                    e.Appearance.BackColor2 = Color.SeaShell
                    ' ensures the odd row highlighting does not take priority 
                    e.HighPriority = True
                End If
            End If
        End If

        ' The remaining checks return at the first failure. A row already shaded as a duplicate is
        ' simply shaded again.
        If fValue.ToString() = "" Then
            e.Appearance.BackColor = Color.Salmon
            e.Appearance.BackColor2 = Color.SeaShell
            e.HighPriority = True
            Return
        End If


        'Check Any Column False Value Save(Ex:Goods,Service)
        If fValue2.ToString() = "" Or (fValue2.ToString() <> "Goods" AndAlso fValue2.ToString() <> "Service") Then
            e.Appearance.BackColor = Color.Salmon
            e.Appearance.BackColor2 = Color.SeaShell
            e.HighPriority = True
            Return
        End If

        If fValue3.ToString() = "" Then
            e.Appearance.BackColor = Color.Salmon
            e.Appearance.BackColor2 = Color.SeaShell
            e.HighPriority = True
            Return
        End If

        If fValue4.ToString() = "" Then
            e.Appearance.BackColor = Color.Salmon
            e.Appearance.BackColor2 = Color.SeaShell
            e.HighPriority = True
            Return
        End If

        If fValue5.ToString() = "" Then
            e.Appearance.BackColor = Color.Salmon
            e.Appearance.BackColor2 = Color.SeaShell
            e.HighPriority = True
            Return
        End If

        If fValue6.ToString() = "" Then
            e.Appearance.BackColor = Color.Salmon
            e.Appearance.BackColor2 = Color.SeaShell
            e.HighPriority = True
            Return
        End If

        If fValue7.ToString() = "" Then
            e.Appearance.BackColor = Color.Salmon
            e.Appearance.BackColor2 = Color.SeaShell
            e.HighPriority = True
            Return
        End If


    End Sub
    Private Sub PanelControl2_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl2.Paint

    End Sub
    ''' <summary>
    ''' Posts the data-source reload back onto the UI thread through Task.Run and Invoke, so refresh
    ''' itself returns before the fill has run.
    ''' </summary>
    Public Sub refresh()
        Task.Run(Sub()
                     Me.Invoke(New MethodInvoker(Sub()
                                                     ' The XpoProvider prefix selects the SQL Server
                                                     ' provider for the DevExpress data source. Query
                                                     ' parameter 0 limits the rows to the current
                                                     ' company.
                                                     SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
                                                     SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
                                                     SqlDataSource1.Fill()
                                                 End Sub))
                 End Sub)
    End Sub

    ''' <summary>
    ''' Exports the company's existing items from GridControl2 to an xlsx file. The grid is shown
    ''' only while exporting, and it is hidden again on both the normal path and the error path.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Try
            refresh()

            GridControl2.Visible = True
            Dim opt As New DevExpress.XtraPrinting.XlsxExportOptionsEx()
            ' Sorting and filtering are turned off in the exported workbook.
            opt.AllowSortingAndFiltering = DevExpress.Utils.DefaultBoolean.[False]
            Me.SaveFileDialog1.Filter = "Excel File|*.xlsx"
            Me.SaveFileDialog1.Title = "ExportToItem"
            ' The default name appends the current time in dd_MM_yyyyhh_mm form. hh is a 12-hour
            ' field with no AM or PM marker, so morning and evening exports at the same clock time
            ' get the same name.
            Me.SaveFileDialog1.FileName = "ExportToItem" & DateTime.Now.ToString("dd_MM_yyyyhh_mm")
            If Me.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                If Me.SaveFileDialog1.FileName.Length > 0 Then
                    GridControl2.ExportToXlsx(Me.SaveFileDialog1.FileName.ToString(), DirectCast(opt, DevExpress.XtraPrinting.XlsxExportOptions))
                End If
                ' Offers to open the saved file with its default program through the shell.
                If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    System.Diagnostics.Process.Start(Me.SaveFileDialog1.FileName.ToString())
                End If
            End If

            GridControl2.Visible = False
        Catch ex As Exception
            GridControl2.Visible = False
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
End Class
