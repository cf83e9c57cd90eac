' A user control that shows items in a grid, exports them to an Excel file and lets the user group
' or sort by clicking column names in a nav bar. ApplyingNavBars builds three nav groups from the
' grid's columns, and the link-click handler reads the active group's caption to pick the action,
' so those captions must match exactly. The grid's columns must exist before the nav bar is built.
' Export errors are shown to the user and appended to a log file under the startup folder.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid
Imports System.IO
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmManageItem
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub focusedrowchanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)

        Dim view As GridView = sender
        ' A negative handle means a group row or no row; focus returns to the previous row, or to
        ' row 0 when there was none.
        If e.FocusedRowHandle < 0 Then view.FocusedRowHandle = If(e.PrevFocusedRowHandle = GridControl.InvalidRowHandle, 0, e.PrevFocusedRowHandle)

    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Fixed groups keep group rows in view while scrolling, and auto-expand shows data rows as
        ' soon as a grouping is applied.
        GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
        GridView1.OptionsBehavior.AutoExpandAllGroups = True
        GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus


        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub ExporttoItem()
        Try

            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToItem"
                ' The name is day_month_year followed directly by the hour and minute on a 12-hour
                ' clock.
                SaveFileDialog1.FileName = "ExportToItem" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then

                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    ' The open prompt appears after any OK from the dialog.
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If

            End If
        Catch em As Exception
            MessageBox.Show("The file could not be exported." & Environment.NewLine & em.Message, "Export", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The log keeps only the stack trace from its last letter "c" onward.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Export To " & Environment.NewLine & em.Message.ToString & em.StackTrace.Substring(em.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub ApplyingNavBars()
        Dim groupingGroup As NavBarGroup = New NavBarGroup()
        Dim sortAscendingGroup As NavBarGroup = New NavBarGroup()
        Dim sortDescendingGroup As NavBarGroup = New NavBarGroup()
        groupingGroup.Caption = "Group"
        groupingGroup.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")

        sortAscendingGroup.Caption = "Sort (A-Z)"
        sortAscendingGroup.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")

        sortDescendingGroup.Caption = "Sort (Z-A)"
        sortDescendingGroup.LargeImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")
        For Each COl As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim navItem As NavBarItem = NavBarControl1.Items.Add()
            navItem.Caption = COl.FieldName
            ' Only DateTime columns get a small icon.
            If COl.ColumnType.ToString = "System.DateTime" Then
                navItem.SmallImage = SharedImageCollection1.ImageSource.Images("GroupLevel.png")
            End If
            ' The match is lowercased, so "ID" or "Company Code" also get an item but no link in
            ' any group, and cannot be grouped or sorted here.
            Select Case COl.FieldName.ToLower
                Case "id"
                Case "company code"
                Case Else
                    sortAscendingGroup.ItemLinks.Add(navItem)
                    sortDescendingGroup.ItemLinks.Add(navItem)
                    groupingGroup.ItemLinks.Add(navItem)
            End Select
        Next

        NavBarControl1.Groups.Add(groupingGroup)
        NavBarControl1.Groups.Add(sortAscendingGroup)
        NavBarControl1.Groups.Add(sortDescendingGroup)
    End Sub

    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked

        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' The link caption is the field name, which serves as the column key; GroupIndex 0
            ' makes this column the top grouping level.
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            ' Only the sort order is set.
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub
End Class
