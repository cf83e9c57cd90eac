<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Salesman_Select
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbSales = New DevExpress.XtraEditors.LookUpEdit()
        Me.SalesMan_MasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New JalteNix.DrateNex_OfficeDataSet()
        Me.SalesMan_MasterTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter()
        CType(Me.cmbSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesMan_MasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 20.0!)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(16, 16)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(120, 37)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "SalesMan "
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton1.Location = New System.Drawing.Point(172, 119)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(94, 43)
        Me.SimpleButton1.TabIndex = 2
        Me.SimpleButton1.Text = "OK"
        '
        'cmbSales
        '
        Me.cmbSales.Location = New System.Drawing.Point(16, 63)
        Me.cmbSales.Name = "cmbSales"
        Me.cmbSales.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 17.0!)
        Me.cmbSales.Properties.Appearance.Options.UseFont = True
        Me.cmbSales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSales.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Salesman_ID", "Salesman_ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Saleman_Code", "Salesman Code"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Saleman_Name", "Salesman Name")})
        Me.cmbSales.Properties.DataSource = Me.SalesMan_MasterBindingSource
        Me.cmbSales.Properties.DisplayMember = "Saleman_Name"
        Me.cmbSales.Properties.EditFormat.FormatString = "N2"
        Me.cmbSales.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.cmbSales.Properties.NullText = ""
        Me.cmbSales.Properties.ValueMember = "Salesman_ID"
        Me.cmbSales.Size = New System.Drawing.Size(250, 38)
        Me.cmbSales.TabIndex = 1
        '
        'SalesMan_MasterBindingSource
        '
        Me.SalesMan_MasterBindingSource.DataMember = "SalesMan_Master"
        Me.SalesMan_MasterBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalesMan_MasterTableAdapter
        '
        Me.SalesMan_MasterTableAdapter.ClearBeforeFill = True
        '
        'Salesman_Select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cmbSales)
        Me.Name = "Salesman_Select"
        Me.Size = New System.Drawing.Size(292, 183)
        CType(Me.cmbSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesMan_MasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbSales As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents SalesMan_MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DrateNex_OfficeDataSet As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents SalesMan_MasterTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.SalesMan_MasterTableAdapter
End Class
