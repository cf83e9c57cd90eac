Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Imports DevExpress.XtraBars.Docking2010
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.IO
''' <summary>
''' Form that loads login, staff, company and per-user company permission tables into grids and
''' saves each grid's changes to the database as soon as a row is updated or deleted. Load fills the
''' datasets and wires GridView1, GridView2 and GridView3 to doit, doit1 and doit2, which save the
''' Login, Staff and AllowUserForCompany tables. Each navigation page's Add New, Edit and Delete
''' buttons act on one grid and refuse to change the row whose colid value is 1. The lookup editor
''' reads a JSON column from the chosen row and binds a Mode/Perform/Info table to GridControl4. On
''' close, the shared _availablecompany list is rebuilt from the current user's saved permissions.
''' </summary>
Public Class Manage_Credentials
    Private Sub Manage_Credentials_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Turning off auto-population means the banded view shows only its designed columns, not
        ' one column per data field.
        AdvBandedGridView1.OptionsBehavior.AutoPopulateColumns = False
        Me.AllowUserForCompanyTableAdapter.Fill(Me.DatasetExtra.AllowUserForCompany)
        Me.CompanyTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Company)
        Me.StaffTableAdapter.Fill(Me.DatasetExtra.Staff)
        Me.LoginTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Login)
        ' Deletions are routed to the same save routine as updates, so a removed row is written to
        ' the database at once and no separate save step is needed.
        AddHandler GridView1.RowUpdated, AddressOf doit
        AddHandler GridView1.RowDeleted, AddressOf doit
        AddHandler GridView2.RowUpdated, AddressOf doit1
        AddHandler GridView2.RowDeleted, AddressOf doit1
        AddHandler GridView3.RowUpdated, AddressOf doit2
        AddHandler GridView3.RowDeleted, AddressOf doit2
        GridView1.OptionsFind.AllowFindPanel = False
        GridView1.OptionsFind.AlwaysVisible = False
        GridView2.OptionsFind.AllowFindPanel = False
        GridView2.OptionsFind.AlwaysVisible = False
        GridView3.OptionsFind.AllowFindPanel = False
        GridView3.OptionsFind.AlwaysVisible = False


        ' GridView2 is shown as a bare list, with no header row and no horizontal grid lines.
        GridView2.OptionsView.ShowColumnHeaders = False
        GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

    End Sub
    Private Sub NavigationPage3_CustomButtonClick(sender As Object, e As ButtonEventArgs) Handles NavigationPage3.CustomButtonClick
        Select Case e.Button.Properties.Caption
            Case "Add New"
                AddNewRow(GridView1, 300)
            Case "Edit"
                EditRow(GridView1, 300)
            Case "Delete"
                ' On this page only Delete checks for the row with id 1; Edit opens any row.
                If GetRowValue(GridView1, colid) = 1 Then

                    Msg("You can't delete admin domain")
                Else
                    GridView1.DeleteSelectedRows()
                End If
        End Select
    End Sub
    Private Sub doit2()
        Try
            ' Validate commits the value still held in the active editor, and EndEdit commits the
            ' current row to the DataTable. Without both, Update would skip the last edited row,
            ' because it only sends rows already marked added, modified or deleted.
            Validate()
            AllowUserForCompanyBindingSource.EndEdit()

            AllowUserForCompanyTableAdapter.Update(DatasetExtra.AllowUserForCompany)

        Catch ex As Exception
            ' The log record holds a tag naming this routine, the message, and the part of the
            ' stack trace from its last "c" onward; ErrorMessage then reports the failure to the
            ' user.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Manage_Credentials Doit2" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the Staff table after a GridView2 row changes, using the same commit order as doit2.
    ''' </summary>
    Private Sub doit1()
        Try
            Validate()
            StaffBindingSource.EndEdit()
            StaffTableAdapter.Update(DatasetExtra.Staff)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Manage_Credentials Doit1" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the Login table after a GridView1 row changes.
    ''' </summary>
    Private Sub doit()
        Try

            Validate()
            LoginBindingSource.EndEdit()
            LoginTableAdapter.Update(DrateNex_OfficeDataSet.Login)


        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Manage_Credentials Doit" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub
    Private Sub NavigationPage1_CustomButtonClick(sender As Object, e As ButtonEventArgs) Handles NavigationPage1.CustomButtonClick
        Select Case e.Button.Properties.Caption
            Case "Add New"

                AddNewRow(GridView2, 300)
            Case "Edit"
                ' Both Edit and Delete on this page skip the row with id 1 and show a message
                ' instead.
                If GetRowValue(GridView2, colid) = 1 Then

                    Msg("You can't edit admin domain")
                Else
                    EditRow(GridView2, 300)
                End If
            Case "Delete"
                If GetRowValue(GridView2, colid) = 1 Then

                    Msg("You can't delete admin domain")
                Else
                    GridView2.DeleteSelectedRows()
                End If
        End Select
    End Sub
    Private Sub NavigationPage4_CustomButtonClick(sender As Object, e As ButtonEventArgs) Handles NavigationPage4.CustomButtonClick
        Select Case e.Button.Properties.Caption
            Case "Add New"

                AddNewRow(GridView3, 300)
            Case "Edit"
                ' The row with id 1 is protected from Edit and Delete here, as on the GridView2
                ' page.
                If GetRowValue(GridView3, colid) = 1 Then

                    Msg("You can't edit admin domain")
                Else
                    EditRow(GridView3, 300)
                End If
            Case "Delete"
                If GetRowValue(GridView3, colid) = 1 Then

                    Msg("You can't delete admin domain")
                Else
                    GridView3.DeleteSelectedRows()
                End If
        End Select
    End Sub
    Public Sub UnboundSource1_ValueNeeded(ByVal sender As Object, ByVal e As UnboundSourceValueNeededEventArgs)

    End Sub

    Public Sub UnboundSource1_ValuePushed(ByVal sender As Object, ByVal e As UnboundSourceValuePushedEventArgs)

    End Sub
    Private Sub AdvBandedGridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles AdvBandedGridView1.RowUpdated

    End Sub
    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        Dim lookup As LookUpEdit = CType(sender, LookUpEdit)
        ' The key in EditValue is mapped back to its source row, and that row's Json column is
        ' read as text.
        Dim row As DataRowView = CType(lookup.Properties.GetDataSourceRowByKeyValue(lookup.EditValue), DataRowView)
        Dim jsonstring As String
        Try
            ' If reading the column fails, the error is logged and jsonstring stays Nothing.
            jsonstring = row("Json")
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Manage_Credentials LookUpEdit1.EditValueChanged" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

        Dim dt As New DataTable
        dt.Columns.Add("Mode", GetType(Boolean))
        dt.Columns.Add("Perform", GetType(String))
        dt.Columns.Add("Info", GetType(String))
        Dim alllogin As String = jsonstring
        Dim allstaff As New Login_Json
        Try
            ' A parse failure is logged and allstaff keeps its new, empty Login_Json instance.
            allstaff = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Login_Json)(alllogin)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Manage_Credentials LookUpEdit1.EditValueChanged" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

        ' GridControl4 is bound to the three-column Mode/Perform/Info table built above.
        GridControl4.DataSource = dt

    End Sub
    Private Sub Manage_Credentials_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim MainDB As New DataClasses1DataContext

        ' The list is cleared before it is refilled, so companies from an earlier run do not
        ' remain.
        _availablecompany.Clear()
        ' The query runs when ToList is called. It sees every permission change made in this form,
        ' because doit2 has already saved each one. A user with no permission rows leaves the list
        ' empty.
        Dim allowedCompanies As List(Of AllowUserForCompany) = (From i In MainDB.AllowUserForCompanies _
           Where i.UserName = _UserName).Select(Function(i) i).ToList()
        For Each item In allowedCompanies
            _availablecompany.Add(item.Company)
        Next
    End Sub

End Class
