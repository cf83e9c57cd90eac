<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CashCounterRecord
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
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDocNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrDr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClosingAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRemark = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(720, 420)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPDate, Me.colType, Me.colDocNo, Me.colCrDr, Me.colAmount, Me.colClosingAmount, Me.colRemark})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colPDate
        '
        Me.colPDate.Caption = "Time"
        Me.colPDate.DisplayFormat.FormatString = "HH:mm"
        Me.colPDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colPDate.FieldName = "P_Date"
        Me.colPDate.Name = "colPDate"
        Me.colPDate.Visible = True
        Me.colPDate.VisibleIndex = 0
        '
        'colType
        '
        Me.colType.Caption = "Type"
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 1
        '
        'colDocNo
        '
        Me.colDocNo.Caption = "Doc No"
        Me.colDocNo.FieldName = "Doc_No"
        Me.colDocNo.Name = "colDocNo"
        Me.colDocNo.Visible = True
        Me.colDocNo.VisibleIndex = 2
        '
        'colCrDr
        '
        Me.colCrDr.Caption = "Cr/Dr"
        Me.colCrDr.FieldName = "Cr_Dr"
        Me.colCrDr.Name = "colCrDr"
        Me.colCrDr.Visible = True
        Me.colCrDr.VisibleIndex = 3
        '
        'colAmount
        '
        Me.colAmount.Caption = "Amount"
        Me.colAmount.DisplayFormat.FormatString = "n2"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 4
        '
        'colClosingAmount
        '
        Me.colClosingAmount.Caption = "Closing"
        Me.colClosingAmount.DisplayFormat.FormatString = "n2"
        Me.colClosingAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colClosingAmount.FieldName = "Closing_Amount"
        Me.colClosingAmount.Name = "colClosingAmount"
        Me.colClosingAmount.Visible = True
        Me.colClosingAmount.VisibleIndex = 5
        '
        'colRemark
        '
        Me.colRemark.Caption = "Remark"
        Me.colRemark.FieldName = "Remark"
        Me.colRemark.Name = "colRemark"
        Me.colRemark.Visible = True
        Me.colRemark.VisibleIndex = 6
        '
        'CashCounterRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 420)
        Me.Controls.Add(Me.GridControl1)
        Me.Name = "CashCounterRecord"
        Me.Text = "Cash Counter Record"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrDr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClosingAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRemark As DevExpress.XtraGrid.Columns.GridColumn
End Class
