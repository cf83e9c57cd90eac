' Loads a staff master report into a DevExpress grid from SQL Server and adds a navigation bar
' that groups or sorts the grid by column. On load, the grid is styled, the nav bar is built from
' the grid's columns, and the data source is filled. Each column's nav item is linked into three
' groups, and a click applies the active group's action to the column named by the link caption.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraNavBar
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid

Public Class StaffMasterRpt_Pos
    Public Sub refresh()
        ' The connection string is rebuilt on every refresh by putting an XPO provider prefix
        ' before the stored setting.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position, so company code and user name must stay in this order in
        ' the query.
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Queries(0).Parameters(1).Value = _UserName
        SqlDataSource2.Fill()

    End Sub

    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Task.Run(Sub()
                     ' Invoke runs the whole setup back on the UI thread, so the grid and nav bar
                     ' controls are only touched there.
                     Invoke(Sub()


                                GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
                                ApplyingNavBars()
                                refresh()

                                StopAnimation()

                            End Sub)
                 End Sub)
    End Sub
    Private Sub ApplyingNavBars()
        Dim group As NavBarGroup = NavBarControl1.Groups.Add
        group.Caption = "Group"
        group.LargeImage = ImageCollection1.Images("GroupLevel.png")

        Dim sortUp As NavBarGroup = NavBarControl1.Groups.Add
        sortUp.Caption = "Sort (A-Z)"
        sortUp.LargeImage = ImageCollection1.Images("SortUp.png")

        Dim sortDown As NavBarGroup = NavBarControl1.Groups.Add
        sortDown.Caption = "Sort (Z-A)"
        sortDown.LargeImage = ImageCollection1.Images("SortDown.png")
        For Each column As GridColumn In GridView1.Columns
            Dim item As NavBarItem = NavBarControl1.Items.Add
            ' The caption must equal the field name, because LinkClicked uses it to look up the
            ' column.
            item.Caption = column.FieldName
            If column.ColumnType.ToString = "System.DateTime" Then
                item.SmallImage = ImageCollection1.Images("Time_16x16.png")
            End If
            ' Items for id and company code are still created but linked to no group.
            Select Case column.FieldName.ToLower
                Case "id", "company code"
                Case Else
                    sortUp.ItemLinks.Add(item)
                    sortDown.ItemLinks.Add(item)
                    group.ItemLinks.Add(item)
            End Select
        Next
        NavBarControl1.Groups.Add(group)
        NavBarControl1.Groups.Add(sortUp)
        NavBarControl1.Groups.Add(sortDown)
    End Sub

    Private Sub NavBarControl1_LinkClicked(sender As Object, e As NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        ' These strings must match the group captions set in ApplyingNavBars.
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub

End Class
