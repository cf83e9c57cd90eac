<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDueAmount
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
        Me.txtTAmout = New DevExpress.XtraEditors.TextEdit()
        Me.txtCashAmount = New DevExpress.XtraEditors.TextEdit()
        Me.txtChangeAmount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton22 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton26 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtTAmout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChangeAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTAmout
        '
        Me.txtTAmout.Enabled = False
        Me.txtTAmout.Location = New System.Drawing.Point(143, 63)
        Me.txtTAmout.Name = "txtTAmout"
        Me.txtTAmout.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTAmout.Properties.Appearance.Options.UseFont = True
        Me.txtTAmout.Properties.EditFormat.FormatString = "N2"
        Me.txtTAmout.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTAmout.Properties.Mask.EditMask = "N2"
        Me.txtTAmout.Properties.ReadOnly = True
        Me.txtTAmout.Size = New System.Drawing.Size(131, 24)
        Me.txtTAmout.TabIndex = 62
        '
        'txtCashAmount
        '
        Me.txtCashAmount.Location = New System.Drawing.Point(143, 95)
        Me.txtCashAmount.Name = "txtCashAmount"
        Me.txtCashAmount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashAmount.Properties.Appearance.Options.UseFont = True
        Me.txtCashAmount.Properties.EditFormat.FormatString = "N2"
        Me.txtCashAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCashAmount.Properties.Mask.EditMask = "N2"
        Me.txtCashAmount.Size = New System.Drawing.Size(131, 24)
        Me.txtCashAmount.TabIndex = 63
        '
        'txtChangeAmount
        '
        Me.txtChangeAmount.Enabled = False
        Me.txtChangeAmount.Location = New System.Drawing.Point(143, 128)
        Me.txtChangeAmount.Name = "txtChangeAmount"
        Me.txtChangeAmount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChangeAmount.Properties.Appearance.Options.UseFont = True
        Me.txtChangeAmount.Properties.EditFormat.FormatString = "N2"
        Me.txtChangeAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtChangeAmount.Properties.Mask.EditMask = "N2"
        Me.txtChangeAmount.Properties.ReadOnly = True
        Me.txtChangeAmount.Size = New System.Drawing.Size(131, 24)
        Me.txtChangeAmount.TabIndex = 64
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseForeColor = True
        Me.LabelControl53.Location = New System.Drawing.Point(30, 131)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl53.TabIndex = 70
        Me.LabelControl53.Text = "Change"
        '
        'LabelControl52
        '
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl52.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl52.Appearance.Options.UseFont = True
        Me.LabelControl52.Appearance.Options.UseForeColor = True
        Me.LabelControl52.Location = New System.Drawing.Point(30, 98)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(39, 18)
        Me.LabelControl52.TabIndex = 69
        Me.LabelControl52.Text = "Cash"
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseForeColor = True
        Me.LabelControl51.Location = New System.Drawing.Point(30, 66)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl51.TabIndex = 68
        Me.LabelControl51.Text = "Total Amount"
        '
        'SimpleButton22
        '
        Me.SimpleButton22.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton22.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton22.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton22.Appearance.Options.UseBackColor = True
        Me.SimpleButton22.Appearance.Options.UseBorderColor = True
        Me.SimpleButton22.Appearance.Options.UseFont = True
        Me.SimpleButton22.Appearance.Options.UseForeColor = True
        Me.SimpleButton22.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton22.Location = New System.Drawing.Point(143, 164)
        Me.SimpleButton22.Name = "SimpleButton22"
        Me.SimpleButton22.Size = New System.Drawing.Size(74, 37)
        Me.SimpleButton22.TabIndex = 65
        Me.SimpleButton22.Text = "Ok"
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Segoe UI", 20.0!, System.Drawing.FontStyle.Underline)
        Me.LabelControl50.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseForeColor = True
        Me.LabelControl50.Location = New System.Drawing.Point(17, 3)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(227, 37)
        Me.LabelControl50.TabIndex = 67
        Me.LabelControl50.Text = "Due Amount Detail"
        '
        'SimpleButton26
        '
        Me.SimpleButton26.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.SimpleButton26.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton26.Appearance.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton26.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.SimpleButton26.Appearance.Options.UseBackColor = True
        Me.SimpleButton26.Appearance.Options.UseBorderColor = True
        Me.SimpleButton26.Appearance.Options.UseFont = True
        Me.SimpleButton26.Appearance.Options.UseForeColor = True
        Me.SimpleButton26.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.SimpleButton26.Location = New System.Drawing.Point(223, 164)
        Me.SimpleButton26.Name = "SimpleButton26"
        Me.SimpleButton26.Size = New System.Drawing.Size(74, 37)
        Me.SimpleButton26.TabIndex = 66
        Me.SimpleButton26.Text = "Close"
        Me.SimpleButton26.Visible = False
        '
        'FrmDueAmount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtTAmout)
        Me.Controls.Add(Me.txtCashAmount)
        Me.Controls.Add(Me.txtChangeAmount)
        Me.Controls.Add(Me.LabelControl53)
        Me.Controls.Add(Me.LabelControl52)
        Me.Controls.Add(Me.LabelControl51)
        Me.Controls.Add(Me.SimpleButton22)
        Me.Controls.Add(Me.LabelControl50)
        Me.Controls.Add(Me.SimpleButton26)
        Me.Name = "FrmDueAmount"
        Me.Size = New System.Drawing.Size(368, 230)
        CType(Me.txtTAmout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChangeAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtTAmout As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCashAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtChangeAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton26 As DevExpress.XtraEditors.SimpleButton
End Class
