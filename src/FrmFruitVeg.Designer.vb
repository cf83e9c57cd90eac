<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFruitVeg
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnUploadCurrentStock = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPriceOFAllItem = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUpdateAllItem = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUpdateNewItemOnly = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUploadSalesItem = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.BtnUploadSalesItem)
        Me.PanelControl1.Controls.Add(Me.btnUploadCurrentStock)
        Me.PanelControl1.Controls.Add(Me.btnPriceOFAllItem)
        Me.PanelControl1.Controls.Add(Me.BtnUpdateAllItem)
        Me.PanelControl1.Controls.Add(Me.BtnUpdateNewItemOnly)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(644, 368)
        Me.PanelControl1.TabIndex = 0
        '
        'btnUploadCurrentStock
        '
        Me.btnUploadCurrentStock.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnUploadCurrentStock.Appearance.Options.UseFont = True
        Me.btnUploadCurrentStock.Location = New System.Drawing.Point(60, 228)
        Me.btnUploadCurrentStock.Name = "btnUploadCurrentStock"
        Me.btnUploadCurrentStock.Size = New System.Drawing.Size(515, 51)
        Me.btnUploadCurrentStock.TabIndex = 11
        Me.btnUploadCurrentStock.Text = "Upload Current Stock"
        '
        'btnPriceOFAllItem
        '
        Me.btnPriceOFAllItem.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnPriceOFAllItem.Appearance.Options.UseFont = True
        Me.btnPriceOFAllItem.Location = New System.Drawing.Point(60, 167)
        Me.btnPriceOFAllItem.Name = "btnPriceOFAllItem"
        Me.btnPriceOFAllItem.Size = New System.Drawing.Size(515, 51)
        Me.btnPriceOFAllItem.TabIndex = 10
        Me.btnPriceOFAllItem.Text = "Update Price Of All Item"
        '
        'BtnUpdateAllItem
        '
        Me.BtnUpdateAllItem.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpdateAllItem.Appearance.Options.UseFont = True
        Me.BtnUpdateAllItem.Location = New System.Drawing.Point(60, 45)
        Me.BtnUpdateAllItem.Name = "BtnUpdateAllItem"
        Me.BtnUpdateAllItem.Size = New System.Drawing.Size(515, 51)
        Me.BtnUpdateAllItem.TabIndex = 9
        Me.BtnUpdateAllItem.Text = "Update All Item"
        '
        'BtnUpdateNewItemOnly
        '
        Me.BtnUpdateNewItemOnly.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.BtnUpdateNewItemOnly.Appearance.Options.UseFont = True
        Me.BtnUpdateNewItemOnly.Location = New System.Drawing.Point(60, 106)
        Me.BtnUpdateNewItemOnly.Name = "BtnUpdateNewItemOnly"
        Me.BtnUpdateNewItemOnly.Size = New System.Drawing.Size(515, 51)
        Me.BtnUpdateNewItemOnly.TabIndex = 8
        Me.BtnUpdateNewItemOnly.Text = "Update New Item Only"
        '
        'BtnUploadSalesItem
        '
        Me.BtnUploadSalesItem.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.BtnUploadSalesItem.Appearance.Options.UseFont = True
        Me.BtnUploadSalesItem.Location = New System.Drawing.Point(60, 289)
        Me.BtnUploadSalesItem.Name = "BtnUploadSalesItem"
        Me.BtnUploadSalesItem.Size = New System.Drawing.Size(515, 51)
        Me.BtnUploadSalesItem.TabIndex = 12
        Me.BtnUploadSalesItem.Text = "Upload Today SaleItem"
        '
        'FrmFruitVeg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 368)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmFruitVeg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " Online Setting"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnUploadCurrentStock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPriceOFAllItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpdateAllItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpdateNewItemOnly As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUploadSalesItem As DevExpress.XtraEditors.SimpleButton
End Class
