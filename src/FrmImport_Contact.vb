' Imports contacts from an Excel sheet. Browse loads the chosen workbook into dts and shows it in
' the grid. Verify counts the rows that pass the required-field checks and enables Save only when
' none fail. Save writes each row as a business record and creates its group when needed. The
' grid's RowStyle handler repeats Verify's checks to tint bad rows, so the two must be changed
' together, and the steps must run in the order Browse, Verify, Save, because Verify and Save both
' read dts.Tables(0).
Imports System.IO
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' The sheet is read twice. dts, read with ClosedXML, feeds Verify and Save, and ExcelDataSource1 only
''' feeds the grid.
''' </summary>
Public Class FrmImport_Contact
    Dim connn As OleDbConnection
    ''' <summary>
    ''' Full path of the workbook last picked in Browse.
    ''' </summary>
    Dim excel As String
    Dim dta As OleDbDataAdapter
    ''' <summary>
    ''' Holds the one table read by Browse. Each Browse replaces it, and Verify and Save read its
    ''' first table.
    ''' </summary>
    Dim dts As DataSet
    ''' <summary>
    ''' Resets the form to its state before an import: Save off, path box empty, grid unbound and
    ''' both counters at 0. It runs on load and after a completed Save.
    ''' </summary>
    Private Sub Clear()
        Try
            '        Upate panel Save button is diabile first time
            '
            btnSave.Enabled = False
            TextBox1.Text = ""
            ExcelDataSource1.Dispose()
            GridControl1.DataSource = Nothing
            ' Assigning the integer 0 puts the text "0" in the label, which Verify later compares
            ' as a number.
            lblSuccess.Text = 0
            lblFail.Text = 0
        Catch ex As Exception
            ' Appends the message and the part of the stack trace from its last letter c onward to
            ' Setting\log.txt under the startup path. Every handler here logs the same way.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "FrmImport_Contact Clear" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btnBrower_Click(sender As Object, e As EventArgs) Handles btnBrower.Click
        Try
            Dim file As New OpenFileDialog()
            ' All files is listed first, so it is the filter the dialog starts with.
            file.Filter = "All files (*.*)|*.*|Excel files (*.xlsx)|*.xlsx|xls files (*.xls)|*.xls"
            If file.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If file.FileName <> "" Then
                    Dim fi As New FileInfo(file.FileName)
                    Dim sPath As String = file.FileName
                    TextBox1.Text = file.FileName
                    excel = fi.FullName
                    ' The worksheet must be named Sheet1, and columns are read by header text such
                    ' as "Business Name" and "Contact Persone Name". The workbook (.xlsx) is read
                    ' with ClosedXML, as the Windows-only ACE OLE DB provider can't be had.
                    dts = New DataSet()
                    Using wb As New ClosedXML.Excel.XLWorkbook(excel)
                        ' RangeUsed spans the filled cells, and AsTable takes the top row as
                        ' headers, so the header texts become the DataTable column names that
                        ' Verify and Save index by.
                        dts.Tables.Add(wb.Worksheet("Sheet1").RangeUsed().AsTable().AsNativeDataTable())
                    End Using
                    ExcelDataSource1.FileName = file.FileName
                    ' Fill loads the same file a second time, for display only.
                    ExcelDataSource1.Fill()
                    GridControl1.DataSource = ExcelDataSource1
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Contact btnBrower" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
        Try
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|xls files (*.xls)|*.xls"
            SaveFileDialog1.Title = "Import To Item"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If SaveFileDialog1.FileName.Length() > 0 Then
                    ' Source is the template Import_Business.xlsx in the Images folder under the
                    ' startup path; it is copied to the path picked in the dialog.
                    Dim path As String = Application.StartupPath & "\\Images\\Import_Business.xlsx "
                    My.Computer.Network.DownloadFile(path, SaveFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Contact Excel File Download" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Counts passing and failing rows of dts without touching the database, then sets the counters
    ''' and the Save button from the result.
    ''' </summary>
    Private Sub BtnVerify_Click(sender As Object, e As EventArgs) Handles BtnVerify.Click
        Dim fails As Integer
        Dim successs As Integer
        Dim dt As DataTable
        Try
            fails = 0
            successs = 0
            dt = New DataTable
            Dim ItemDatacontext As New DataClasses1DataContext
            Dim objState = From i In ItemDatacontext.Stbltates Select i
            dt = dts.Tables(0)
            ' The checks run in order, and a row is counted once, as a failure at its first
            ' failing check. Example: three rows where one has Role "Vendor" give success 2 and
            ' fail 1.
            For Each dr As DataRow In dt.Rows
                If dr("Business Name").ToString = "" Then
                    fails = fails + 1
                ElseIf dr("Role").ToString = "" Or (dr("Role").ToString <> "Business" AndAlso dr("Role").ToString <> "Individual") Then
                    fails = fails + 1
                ElseIf dr("Contact Persone Name").ToString = "" Then
                    fails = fails + 1
                ElseIf dr("State").ToString = "" Then
                    fails = fails + 1
                Else
                    successs = successs + 1
                End If
            Next
            lblSuccess.Text = successs
            lblFail.Text = fails
            ' The label text is converted to a number for the compare, so one failure keeps Save
            ' disabled. An empty sheet gives 0 and 0, and Save is enabled.
            If lblFail.Text > 0 Then
                btnSave.Enabled = False
            Else
                btnSave.Enabled = True
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Contact Verify" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Each row, and any new group, is submitted on its own inside one transaction. If a later row
    ''' throws, no row is kept, the error is logged and shown, and Clear is not run.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim dt As DataTable
            dt = New DataTable
            dt = dts.Tables(0)
            Dim objdatabaseContact As New DataClasses1DataContext
            Using scope As New Transactions.TransactionScope
            For Each dr As DataRow In dt.Rows
                Dim objConatct As New linqBusiness
                With objConatct
                    .Business_Name = Convert.ToString(dr("Business Name"))
                    .Role = Convert.ToString(dr("Role"))
                    .User_Name = Convert.ToString(dr("Contact Persone Name"))
                    .GST_Tin = Convert.ToString(dr("GST Tin"))
                    .Adhar_No = Convert.ToString(dr("Adhar No")).ToString
                    .Pan_No = Convert.ToString(dr("Pan No")).ToString
                    .Mobile = Convert.ToString(dr("Mobile")).ToString
                    .State = Convert.ToString(dr("State")).ToString
                    .Address = Convert.ToString(dr("Address")).ToString
                    ' _CompanyCode tags both the record and any group created for it.
                    .Company_Code = _CompanyCode
                    ' An empty PinCode is stored as 0. A non-numeric one makes Convert.ToInt32
                    ' throw, which ends the import through the Catch.
                    If dr("PinCode").ToString = "" Then
                        .PinCode = 0
                    Else
                        .PinCode = Convert.ToInt32(dr("PinCode"))
                    End If
                    .City = Convert.ToString(dr("City")).ToString
                    .Email_ID = Convert.ToString(dr("Email ID")).ToString
                    .LandLine_No = Convert.ToString(dr("LandLine No")).ToString
                    ' Groups are matched by exact name within the company. A new group is
                    ' submitted before the next row is read, so when two rows both name Group
                    ' "Retail", the second row finds the group the first one made instead of
                    ' inserting another.
                    Dim existingGroup = (From i In objdatabaseContact.Tbl_BusinessGroups Where i.GroupName = Convert.ToString(dr("Group")) And i.CompanyCode = _CompanyCode Select i).FirstOrDefault
                    If existingGroup Is Nothing Then
                        Dim objgroup As New Tbl_BusinessGroup
                        objgroup.GroupName = Convert.ToString(dr("Group")).ToString
                        objgroup.CompanyCode = _CompanyCode
                        objdatabaseContact.Tbl_BusinessGroups.InsertOnSubmit(objgroup)
                        objdatabaseContact.SubmitChanges()
                        ' Reads the stored group back to take its id, which the record keeps as
                        ' text in its Group field.
                        Dim newGroup = (From i In objdatabaseContact.Tbl_BusinessGroups Where i.GroupName = Convert.ToString(dr("Group")) And i.CompanyCode = _CompanyCode Select i).FirstOrDefault
                        .Group = newGroup.id.ToString
                    Else
                        .Group = existingGroup.id.ToString
                    End If
                    objdatabaseContact.linqBusinesses.InsertOnSubmit(objConatct)
                    objdatabaseContact.SubmitChanges()
                End With
            Next
            scope.Complete()
            End Using
            ' Reached only after Complete and the end of the Using block, so the form resets only
            ' once the whole sheet is committed.
            Clear()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Contact Save" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Of all the handlers here, only Save reports its failure to the user as well as
            ' logging it.
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub FrmImport_Item_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Clear()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import_Contact Item Load Event" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Tints a grid row with a salmon-to-seashell gradient when it fails any of Verify's checks. It
    ''' reads the cells' display text from ExcelDataSource1, not from dts, so a column missing from
    ''' the grid changes the result.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        Dim View As GridView = CType(sender, GridView)
        ' Negative handles belong to group and special rows, which have no cells to check.
        If (e.RowHandle >= 0) Then
            Dim BusinessName As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Business Name"))
            Dim Role As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Role"))
            Dim ContactPersone As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Contact Persone Name"))
            ' Despite its name, this variable reads the State column, matching Verify's fourth
            ' check.
            Dim Group As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("State"))
            If BusinessName.ToString = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                ' HighPriority lets this appearance override other row styling, such as the
                ' selection color.
                e.HighPriority = True
            ElseIf Role.ToString = "" Or (Role.ToString <> "Business" AndAlso Role.ToString <> "Individual") Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf ContactPersone.ToString = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            ElseIf Group.ToString = "" Then
                e.Appearance.BackColor = Color.Salmon
                e.Appearance.BackColor2 = Color.SeaShell
                e.HighPriority = True
            End If
        End If
    End Sub

End Class
