<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmImagePermission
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
        Me.txtTraning = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAutoDetected = New DevExpress.XtraEditors.TextEdit()
        Me.CkhAutoDetected = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkTraning = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnLogin = New DevExpress.XtraEditors.SimpleButton()
        Me.txtComapny = New DevExpress.XtraEditors.TextEdit()
        CType(Me.txtTraning.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAutoDetected.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CkhAutoDetected.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkTraning.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComapny.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTraning
        '
        Me.txtTraning.Location = New System.Drawing.Point(115, 52)
        Me.txtTraning.Name = "txtTraning"
        Me.txtTraning.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTraning.Properties.Appearance.Options.UseFont = True
        Me.txtTraning.Size = New System.Drawing.Size(257, 22)
        Me.txtTraning.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(115, 134)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(85, 14)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Company Name"
        '
        'txtAutoDetected
        '
        Me.txtAutoDetected.Location = New System.Drawing.Point(115, 106)
        Me.txtAutoDetected.Name = "txtAutoDetected"
        Me.txtAutoDetected.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAutoDetected.Properties.Appearance.Options.UseFont = True
        Me.txtAutoDetected.Size = New System.Drawing.Size(257, 22)
        Me.txtAutoDetected.TabIndex = 4
        '
        'CkhAutoDetected
        '
        Me.CkhAutoDetected.Location = New System.Drawing.Point(115, 80)
        Me.CkhAutoDetected.Name = "CkhAutoDetected"
        Me.CkhAutoDetected.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.CkhAutoDetected.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CkhAutoDetected.Properties.Appearance.Options.UseFont = True
        Me.CkhAutoDetected.Properties.Appearance.Options.UseForeColor = True
        Me.CkhAutoDetected.Properties.Caption = "Auto Detected"
        Me.CkhAutoDetected.Size = New System.Drawing.Size(164, 20)
        Me.CkhAutoDetected.TabIndex = 6
        '
        'ChkTraning
        '
        Me.ChkTraning.Location = New System.Drawing.Point(115, 26)
        Me.ChkTraning.Name = "ChkTraning"
        Me.ChkTraning.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ChkTraning.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.ChkTraning.Properties.Appearance.Options.UseFont = True
        Me.ChkTraning.Properties.Appearance.Options.UseForeColor = True
        Me.ChkTraning.Properties.Caption = "Traning"
        Me.ChkTraning.Size = New System.Drawing.Size(164, 20)
        Me.ChkTraning.TabIndex = 7
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(189, 190)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(68, 32)
        Me.SimpleButton1.TabIndex = 10
        Me.SimpleButton1.Text = "Clear"
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Location = New System.Drawing.Point(263, 190)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(68, 32)
        Me.btnClose.TabIndex = 11
        Me.btnClose.Text = "Close"
        '
        'BtnLogin
        '
        Me.BtnLogin.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLogin.Appearance.Options.UseFont = True
        Me.BtnLogin.Location = New System.Drawing.Point(115, 190)
        Me.BtnLogin.Name = "BtnLogin"
        Me.BtnLogin.Size = New System.Drawing.Size(68, 32)
        Me.BtnLogin.TabIndex = 9
        Me.BtnLogin.Text = "Submit"
        '
        'txtComapny
        '
        Me.txtComapny.Location = New System.Drawing.Point(115, 154)
        Me.txtComapny.Name = "txtComapny"
        Me.txtComapny.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtComapny.Properties.Appearance.Options.UseFont = True
        Me.txtComapny.Size = New System.Drawing.Size(257, 22)
        Me.txtComapny.TabIndex = 12
        '
        'FrmImagePermission
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 243)
        Me.Controls.Add(Me.txtComapny)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.BtnLogin)
        Me.Controls.Add(Me.ChkTraning)
        Me.Controls.Add(Me.CkhAutoDetected)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtAutoDetected)
        Me.Controls.Add(Me.txtTraning)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmImagePermission"
        Me.Text = " Image Permission"
        CType(Me.txtTraning.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAutoDetected.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CkhAutoDetected.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkTraning.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComapny.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTraning As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAutoDetected As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CkhAutoDetected As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkTraning As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnLogin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtComapny As DevExpress.XtraEditors.TextEdit
End Class
