<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBankNotify
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group1 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group2 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group3 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group4 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group5 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group6 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group7 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Group8 As DevExpress.DataAccess.Sql.Group = New DevExpress.DataAccess.Sql.Group()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim Join1 As DevExpress.DataAccess.Sql.Join = New DevExpress.DataAccess.Sql.Join()
        Dim RelationColumnInfo1 As DevExpress.DataAccess.Sql.RelationColumnInfo = New DevExpress.DataAccess.Sql.RelationColumnInfo()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBankNotify))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.MarqueeProgressBarControl1 = New DevExpress.XtraEditors.MarqueeProgressBarControl()
        Me.SQLExpenses = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.tblExpensesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColACNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColBranchName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColClosingBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColCompanyCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSum_Credit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColSum_Debit = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblExpensesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(56, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Sending..."
        '
        'MarqueeProgressBarControl1
        '
        Me.MarqueeProgressBarControl1.EditValue = 0
        Me.MarqueeProgressBarControl1.Location = New System.Drawing.Point(12, 31)
        Me.MarqueeProgressBarControl1.Name = "MarqueeProgressBarControl1"
        Me.MarqueeProgressBarControl1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.MarqueeProgressBarControl1.Size = New System.Drawing.Size(260, 18)
        Me.MarqueeProgressBarControl1.TabIndex = 2
        '
        'SQLExpenses
        '
        Me.SQLExpenses.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SQLExpenses.Name = "SQLExpenses"
        SelectQuery1.Columns.Add(Column1)
        ColumnExpression1.ColumnName = "Bank Name"
        Table1.MetaSerializable = "185|30|125|170"
        Table1.Name = "Banks"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        SelectQuery1.Columns.Add(Column2)
        ColumnExpression2.ColumnName = "Company Code"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        SelectQuery1.Columns.Add(Column3)
        ColumnExpression3.ColumnName = "IFSC Code"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        SelectQuery1.Columns.Add(Column4)
        ColumnExpression4.ColumnName = "Branch Name"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        SelectQuery1.Columns.Add(Column5)
        ColumnExpression5.ColumnName = "A/C No"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        SelectQuery1.Columns.Add(Column6)
        ColumnExpression6.ColumnName = "id"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        SelectQuery1.Columns.Add(Column7)
        Column7.Alias = "Sum_Credit"
        ColumnExpression7.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression7.ColumnName = "Credit"
        Table2.MetaSerializable = "30|30|125|284"
        Table2.Name = "Bank Balance Ledger"
        ColumnExpression7.Table = Table2
        Column7.Expression = ColumnExpression7
        SelectQuery1.Columns.Add(Column8)
        Column8.Alias = "Sum_Debit"
        ColumnExpression8.Aggregate = DevExpress.DataAccess.Sql.AggregationType.Sum
        ColumnExpression8.ColumnName = "Debit"
        ColumnExpression8.Table = Table2
        Column8.Expression = ColumnExpression8
        SelectQuery1.Columns.Add(Column9)
        ColumnExpression9.ColumnName = "Closing Balance"
        ColumnExpression9.Table = Table2
        Column9.Expression = ColumnExpression9
        SelectQuery1.Columns.Add(Column10)
        ColumnExpression10.ColumnName = "Type"
        ColumnExpression10.Table = Table2
        Column10.Expression = ColumnExpression10
        SelectQuery1.FilterString = "[Bank Balance Ledger.identy] = ?Parameter1"
        SelectQuery1.GroupFilterString = ""
        ColumnExpression11.ColumnName = "Closing Balance"
        ColumnExpression11.Table = Table2
        Group1.Expression = ColumnExpression11
        SelectQuery1.Groups.Add(Group1)
        ColumnExpression12.ColumnName = "Bank Name"
        ColumnExpression12.Table = Table1
        Group2.Expression = ColumnExpression12
        SelectQuery1.Groups.Add(Group2)
        ColumnExpression13.ColumnName = "Company Code"
        ColumnExpression13.Table = Table1
        Group3.Expression = ColumnExpression13
        SelectQuery1.Groups.Add(Group3)
        ColumnExpression14.ColumnName = "IFSC Code"
        ColumnExpression14.Table = Table1
        Group4.Expression = ColumnExpression14
        SelectQuery1.Groups.Add(Group4)
        ColumnExpression15.ColumnName = "Branch Name"
        ColumnExpression15.Table = Table1
        Group5.Expression = ColumnExpression15
        SelectQuery1.Groups.Add(Group5)
        ColumnExpression16.ColumnName = "A/C No"
        ColumnExpression16.Table = Table1
        Group6.Expression = ColumnExpression16
        SelectQuery1.Groups.Add(Group6)
        ColumnExpression17.ColumnName = "id"
        ColumnExpression17.Table = Table1
        Group7.Expression = ColumnExpression17
        SelectQuery1.Groups.Add(Group7)
        ColumnExpression18.ColumnName = "Type"
        ColumnExpression18.Table = Table2
        Group8.Expression = ColumnExpression18
        SelectQuery1.Groups.Add(Group8)
        SelectQuery1.MetaSerializable = "20|20|100|120"
        SelectQuery1.Name = "tblExpenses"
        QueryParameter1.Name = "Parameter1"
        QueryParameter1.Type = GetType(Integer)
        QueryParameter1.ValueInfo = "0"
        SelectQuery1.Parameters.Add(QueryParameter1)
        RelationColumnInfo1.NestedKeyColumn = "id"
        RelationColumnInfo1.ParentKeyColumn = "identy"
        Join1.KeyColumns.Add(RelationColumnInfo1)
        Join1.Nested = Table1
        Join1.Parent = Table2
        SelectQuery1.Relations.Add(Join1)
        SelectQuery1.Tables.Add(Table2)
        SelectQuery1.Tables.Add(Table1)
        Me.SQLExpenses.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SQLExpenses.ResultSchemaSerializable = resources.GetString("SQLExpenses.ResultSchemaSerializable")
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.tblExpensesBindingSource
        Me.GridControl1.Location = New System.Drawing.Point(12, 198)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(507, 118)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'tblExpensesBindingSource
        '
        Me.tblExpensesBindingSource.DataMember = "tblExpenses"
        Me.tblExpensesBindingSource.DataSource = Me.SQLExpenses
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colid, Me.ColACNo, Me.ColBranchName, Me.ColClosingBalance, Me.ColCompanyCode, Me.ColSum_Credit, Me.ColSum_Debit})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colid
        '
        Me.colid.FieldName = "id"
        Me.colid.Name = "colid"
        Me.colid.Visible = True
        Me.colid.VisibleIndex = 0
        '
        'ColACNo
        '
        Me.ColACNo.FieldName = "A/C No"
        Me.ColACNo.Name = "ColACNo"
        Me.ColACNo.Visible = True
        Me.ColACNo.VisibleIndex = 1
        '
        'ColBranchName
        '
        Me.ColBranchName.FieldName = "Branch Name"
        Me.ColBranchName.Name = "ColBranchName"
        Me.ColBranchName.Visible = True
        Me.ColBranchName.VisibleIndex = 2
        '
        'ColClosingBalance
        '
        Me.ColClosingBalance.FieldName = "Closing Balance"
        Me.ColClosingBalance.Name = "ColClosingBalance"
        Me.ColClosingBalance.Visible = True
        Me.ColClosingBalance.VisibleIndex = 3
        '
        'ColCompanyCode
        '
        Me.ColCompanyCode.FieldName = "Company Code"
        Me.ColCompanyCode.Name = "ColCompanyCode"
        Me.ColCompanyCode.Visible = True
        Me.ColCompanyCode.VisibleIndex = 4
        '
        'ColSum_Credit
        '
        Me.ColSum_Credit.FieldName = "Sum_Credit"
        Me.ColSum_Credit.Name = "ColSum_Credit"
        Me.ColSum_Credit.Visible = True
        Me.ColSum_Credit.VisibleIndex = 5
        '
        'ColSum_Debit
        '
        Me.ColSum_Debit.FieldName = "Sum_Debit"
        Me.ColSum_Debit.Name = "ColSum_Debit"
        Me.ColSum_Debit.Visible = True
        Me.ColSum_Debit.VisibleIndex = 6
        '
        'frmBankNotify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(295, 73)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.MarqueeProgressBarControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmBankNotify"
        Me.Text = "Bank  Notifyxox"
        CType(Me.MarqueeProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblExpensesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MarqueeProgressBarControl1 As DevExpress.XtraEditors.MarqueeProgressBarControl
    Friend WithEvents SQLExpenses As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents tblExpensesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColACNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColBranchName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColClosingBalance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColCompanyCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSum_Credit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColSum_Debit As DevExpress.XtraGrid.Columns.GridColumn
End Class
