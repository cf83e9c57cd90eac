<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorListForm
    Inherits Global.DevExpress.XtraEditors.XtraForm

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
        Me.components = New System.ComponentModel.Container()
        Me.lst_error = New DevExpress.XtraEditors.ListBoxControl()
        CType(Me.lst_error, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lst_error
        '
        Me.lst_error.AllowDrop = True
        Me.lst_error.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lst_error.Appearance.Options.UseFont = True
        Me.lst_error.Location = New System.Drawing.Point(3, 4)
        Me.lst_error.Name = "lst_error"
        Me.lst_error.Size = New System.Drawing.Size(727, 179)
        Me.lst_error.TabIndex = 0
        '
        'ErrorListForm
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(734, 187)
        Me.Controls.Add(Me.lst_error)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Global.JalteNix.My.Resources.Resources.logo
        Me.Name = "ErrorListForm"
        Me.Text = "Error Details"
        CType(Me.lst_error, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lst_error As DevExpress.XtraEditors.ListBoxControl
End Class
