<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DateBetween
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "From"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(60, 12)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Size = New System.Drawing.Size(160, 20)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 47)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "To"
        '
        'DateEdit2
        '
        Me.DateEdit2.Location = New System.Drawing.Point(60, 44)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Size = New System.Drawing.Size(160, 20)
        '
        'DateBetween
        '
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.DateEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.DateEdit2)
        Me.Name = "DateBetween"
        Me.Size = New System.Drawing.Size(234, 78)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
End Class
