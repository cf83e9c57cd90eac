<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmDelete
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCategrory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelSaleInvoice = New DevExpress.XtraEditors.SimpleButton()
        Me.btndelLerdge = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDeleteAllItem = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDelInventory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnContact = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnContact)
        Me.PanelControl1.Controls.Add(Me.btnCategrory)
        Me.PanelControl1.Controls.Add(Me.btnDelSaleInvoice)
        Me.PanelControl1.Controls.Add(Me.btndelLerdge)
        Me.PanelControl1.Controls.Add(Me.BtnDeleteAllItem)
        Me.PanelControl1.Controls.Add(Me.BtnDelInventory)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(644, 434)
        Me.PanelControl1.TabIndex = 0
        '
        'btnCategrory
        '
        Me.btnCategrory.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnCategrory.Appearance.Options.UseFont = True
        Me.btnCategrory.Location = New System.Drawing.Point(60, 285)
        Me.btnCategrory.Name = "btnCategrory"
        Me.btnCategrory.Size = New System.Drawing.Size(515, 51)
        Me.btnCategrory.TabIndex = 12
        Me.btnCategrory.Text = "Delete Category"
        '
        'btnDelSaleInvoice
        '
        Me.btnDelSaleInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnDelSaleInvoice.Appearance.Options.UseFont = True
        Me.btnDelSaleInvoice.Location = New System.Drawing.Point(60, 225)
        Me.btnDelSaleInvoice.Name = "btnDelSaleInvoice"
        Me.btnDelSaleInvoice.Size = New System.Drawing.Size(515, 51)
        Me.btnDelSaleInvoice.TabIndex = 11
        Me.btnDelSaleInvoice.Text = "Delete Sale Invoice"
        '
        'btndelLerdge
        '
        Me.btndelLerdge.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btndelLerdge.Appearance.Options.UseFont = True
        Me.btndelLerdge.Location = New System.Drawing.Point(60, 165)
        Me.btndelLerdge.Name = "btndelLerdge"
        Me.btndelLerdge.Size = New System.Drawing.Size(515, 51)
        Me.btndelLerdge.TabIndex = 10
        Me.btndelLerdge.Text = "Delete Lager"
        '
        'BtnDeleteAllItem
        '
        Me.BtnDeleteAllItem.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDeleteAllItem.Appearance.Options.UseFont = True
        Me.BtnDeleteAllItem.Location = New System.Drawing.Point(60, 45)
        Me.BtnDeleteAllItem.Name = "BtnDeleteAllItem"
        Me.BtnDeleteAllItem.Size = New System.Drawing.Size(515, 51)
        Me.BtnDeleteAllItem.TabIndex = 9
        Me.BtnDeleteAllItem.Text = "Delete All Item"
        '
        'BtnDelInventory
        '
        Me.BtnDelInventory.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.BtnDelInventory.Appearance.Options.UseFont = True
        Me.BtnDelInventory.Location = New System.Drawing.Point(60, 105)
        Me.BtnDelInventory.Name = "BtnDelInventory"
        Me.BtnDelInventory.Size = New System.Drawing.Size(515, 51)
        Me.BtnDelInventory.TabIndex = 8
        Me.BtnDelInventory.Text = "Delete Inventory"
        '
        'btnContact
        '
        Me.btnContact.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnContact.Appearance.Options.UseFont = True
        Me.btnContact.Location = New System.Drawing.Point(60, 345)
        Me.btnContact.Name = "btnContact"
        Me.btnContact.Size = New System.Drawing.Size(515, 51)
        Me.btnContact.TabIndex = 13
        Me.btnContact.Text = "Delete Contact"
        '
        'FrmDelete
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 434)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmDelete"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Delete Operation"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnDelSaleInvoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btndelLerdge As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDeleteAllItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnDelInventory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCategrory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnContact As DevExpress.XtraEditors.SimpleButton
End Class
