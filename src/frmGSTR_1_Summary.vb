' Loads four query results for one month, year and company code, then builds a one-screen summary
' from them. The constructor fills the data sources before the form appears. The Shown handler
' styles the five grid views and reads the first summary value of selected columns in the first
' four views into rows of a new table, which the fifth grid shows. It also docks the four detail
' grids into their tab pages. The summary grid can be print-previewed with a button or Ctrl+P, and
' the form closes with a button or Ctrl+X.
Imports DevExpress.XtraGrid

Public Class frmGSTR_1_Summary
    ''' <summary>
    ''' Year and month of the reporting period, held so the same values feed the parameters of all
    ''' four queries.
    ''' </summary>
    Private XYear As Integer
    Private XMonth As String
    Public Sub New(ByVal month As String, ByVal year As Integer)

        ' Starts the wait indicator before the form is built and the queries run; it is stopped at
        ' the end of the Shown handler.
        WaitStart()

        XMonth = month
        XYear = year

        InitializeComponent()

        ' Runs after InitializeComponent because the data sources are created there; the provider
        ' prefix plus the stored connection string must be set before Fill.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString

        ' Parameters are set by position as year, month, company code, so the order must match the
        ' parameter order of each query.
        SqlDataSource1.Queries(0).Parameters(0).Value = XYear
        SqlDataSource1.Queries(0).Parameters(1).Value = XMonth
        SqlDataSource1.Queries(0).Parameters(2).Value = _CompanyCode
        ' Fill runs while the constructor executes, so the grids already hold data when the Shown
        ' handler reads their summaries.
        SqlDataSource1.Fill()


        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString

        SqlDataSource2.Queries(0).Parameters(0).Value = XYear
        SqlDataSource2.Queries(0).Parameters(1).Value = XMonth
        SqlDataSource2.Queries(0).Parameters(2).Value = _CompanyCode
        SqlDataSource2.Fill()


        SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString

        SqlDataSource3.Queries(0).Parameters(0).Value = XYear
        SqlDataSource3.Queries(0).Parameters(1).Value = XMonth
        SqlDataSource3.Queries(0).Parameters(2).Value = _CompanyCode
        SqlDataSource3.Fill()

        SqlDataSource4.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString

        SqlDataSource4.Queries(0).Parameters(0).Value = XYear
        SqlDataSource4.Queries(0).Parameters(1).Value = XMonth
        SqlDataSource4.Queries(0).Parameters(2).Value = _CompanyCode
        SqlDataSource4.Fill()
    End Sub
    Private Sub frmGSTR_1_Summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
    ''' <summary>
    ''' Returns the first summary item's value of the named column. If the lookup throws, for
    ''' example an unknown column name or a column with no summary items, the value stays 0 and the
    ''' error is swallowed.
    ''' </summary>
    Public Function GetTotal(ByVal grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal col As String) As Object
        Dim total As Object = 0
        Try
            total = grid.Columns(col).Summary(0).SummaryValue
        Catch ex As Exception

        End Try
        Return total
    End Function

    ''' <summary>
    ''' Looks the column up by its FieldName and, unlike the string overload, lets any exception
    ''' reach the caller.
    ''' </summary>
    Public Function GetTotal(ByVal grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal col As DevExpress.XtraGrid.Columns.GridColumn) As Object
        Return grid.Columns(col.FieldName).Summary(0).SummaryValue
    End Function
    Private Sub GridControl4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl4.Click

    End Sub
    Private Sub frmGSTR_1_Summary_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        WaitStart()

        ' Layout is applied to all five views before any summary value is read.
        GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
        GridMajorProperty(GridView2, True, GridDesign.SimpleWithHeader, True)
        GridMajorProperty(GridView3, True, GridDesign.SimpleWithHeader, True)
        GridMajorProperty(GridView4, True, GridDesign.SimpleWithHeader, True)
        GridMajorProperty(GridView5, True, GridDesign.SimpleWithHeader, True)

        ' Every column is declared as String, including those that receive summary values.
        Dim dt As New DataTable
        dt.Columns.Add("Name", Type.GetType("System.String"))
        dt.Columns.Add("Count", Type.GetType("System.String"))
        dt.Columns.Add("Total CGST", Type.GetType("System.String"))
        dt.Columns.Add("Total SGST", Type.GetType("System.String"))
        dt.Columns.Add("Total IGST", Type.GetType("System.String"))
        dt.Columns.Add("Total CESS", Type.GetType("System.String"))
        dt.Columns.Add("Total Taxable", Type.GetType("System.String"))
        dt.Columns.Add("Total Tax", Type.GetType("System.String"))
        dt.Columns.Add("Total Grand", Type.GetType("System.String"))

        ' Each row passes nine values in the same order as the columns above: a label, the summary
        ' of the count column, then the seven tax and amount sums.
        dt.Rows.Add("B2B Invoice", GetTotal(GridView1, "Invoice ID"), GetTotal(GridView1, "Sum_CGST Amt."), GetTotal(GridView1, "Sum_SGST Amt."), GetTotal(GridView1, "Sum_IGST Amt."), GetTotal(GridView1, "Sum_CESS Amt."), GetTotal(GridView1, "Sum_Taxable Values"), GetTotal(GridView1, "Sum_Total Tax"), GetTotal(GridView1, "Sum_Total Amt."))
        dt.Rows.Add("B2C Large", GetTotal(GridView2, "Invoice ID"), GetTotal(GridView2, "Sum_CGST Amt."), GetTotal(GridView2, "Sum_SGST Amt."), GetTotal(GridView2, "Sum_IGST Amt."), GetTotal(GridView2, "Sum_CESS Amt."), GetTotal(GridView2, "Sum_Taxable Values"), GetTotal(GridView2, "Sum_Total Tax"), GetTotal(GridView2, "Sum_Total Amt."))
        dt.Rows.Add("B2C Small", GetTotal(GridView3, "Invoice ID"), GetTotal(GridView3, "Sum_CGST Amt."), GetTotal(GridView3, "Sum_SGST Amt."), GetTotal(GridView3, "Sum_IGST Amt."), GetTotal(GridView3, "Sum_CESS Amt."), GetTotal(GridView3, "Sum_Taxable Values"), GetTotal(GridView3, "Sum_Total Tax"), GetTotal(GridView3, "Sum_Total Amt."))
        ' The HSN row takes its Count value from the "HSN/SAC" column because that view is used
        ' here without an "Invoice ID" column.
        dt.Rows.Add("HSN Wise", GetTotal(GridView4, "HSN/SAC"), GetTotal(GridView4, "Sum_CGST Amt."), GetTotal(GridView4, "Sum_SGST Amt."), GetTotal(GridView4, "Sum_IGST Amt."), GetTotal(GridView4, "Sum_CESS Amt."), GetTotal(GridView4, "Sum_Taxable Values"), GetTotal(GridView4, "Sum_Total Tax"), GetTotal(GridView4, "Sum_Total Amt."))

        GridControl5.DataSource = dt

        ' The detail grids are placed into their tab pages at run time and docked to fill them.
        GridControl1.Dock = DockStyle.Fill
        TabNavigationPage1.Controls.Add(GridControl1)

        GridControl2.Dock = DockStyle.Fill
        TabNavigationPage2.Controls.Add(GridControl2)

        GridControl3.Dock = DockStyle.Fill
        TabNavigationPage3.Controls.Add(GridControl3)

        GridControl4.Dock = DockStyle.Fill
        TabNavigationPage4.Controls.Add(GridControl4)

        ' Selects the page at index 5, the sixth page, before the wait indicator stops and again
        ' after it.
        TabPane1.SelectedPageIndex = 5

        WaitStop()

        TabPane1.SelectedPageIndex = 5
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Previews only the summary view, not the detail grids.
        GridView5.ShowRibbonPrintPreview()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub frmGSTR_1_Summary_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+P reuses the print button's handler with no sender or event arguments; Ctrl+X
            ' closes the form.
            If e.Control = True And e.KeyCode = Keys.P Then
                '/* Ctrl+P */
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True And e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Any error from the key handling is appended to log.txt in the Setting folder under
            ' the application's startup path instead of being shown.
            System.IO.File.AppendAllText(Application.StartupPath + "\\" & "Setting" & "\\" & "log.txt", Environment.NewLine + "GSTR MyBase.KeyDown " & Environment.NewLine + ex.ToString() & "" & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
