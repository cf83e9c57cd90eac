<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Email_Manager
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
        Me.DataLayoutControl1 = New DevExpress.XtraDataLayout.DataLayoutControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.FromTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DrateNex_OfficeDataSet = New JalteNix.DrateNex_OfficeDataSet()
        Me.EmailPasswordTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EmailDisplayNameTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EmailHostTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.ItemForFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEmailPassword = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEmailDisplayName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ItemForEmailHost = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.CompanyTableAdapter = New JalteNix.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter()
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataLayoutControl1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailPasswordTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailDisplayNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailHostTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForEmailPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForEmailDisplayName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemForEmailHost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataLayoutControl1
        '
        Me.DataLayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.DataLayoutControl1.Controls.Add(Me.SeparatorControl1)
        Me.DataLayoutControl1.Controls.Add(Me.FromTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EmailPasswordTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EmailDisplayNameTextEdit)
        Me.DataLayoutControl1.Controls.Add(Me.EmailHostTextEdit)
        Me.DataLayoutControl1.DataSource = Me.CompanyBindingSource
        Me.DataLayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataLayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.DataLayoutControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataLayoutControl1.Name = "DataLayoutControl1"
        Me.DataLayoutControl1.Root = Me.LayoutControlGroup1
        Me.DataLayoutControl1.Size = New System.Drawing.Size(324, 206)
        Me.DataLayoutControl1.TabIndex = 0
        Me.DataLayoutControl1.Text = "DataLayoutControl1"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Image = My.Resources.Resources.save__1_
        Me.SimpleButton1.Location = New System.Drawing.Point(231, 171)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(81, 23)
        Me.SimpleButton1.StyleController = Me.DataLayoutControl1
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "Save"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(186, 13)
        Me.SeparatorControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(6)
        Me.SeparatorControl1.Size = New System.Drawing.Size(125, 40)
        Me.SeparatorControl1.TabIndex = 8
        '
        'FromTextEdit
        '
        Me.FromTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "From", True))
        Me.FromTextEdit.Location = New System.Drawing.Point(119, 75)
        Me.FromTextEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.FromTextEdit.Name = "FromTextEdit"
        Me.FromTextEdit.Size = New System.Drawing.Size(193, 20)
        Me.FromTextEdit.StyleController = Me.DataLayoutControl1
        Me.FromTextEdit.TabIndex = 4
        '
        'CompanyBindingSource
        '
        Me.CompanyBindingSource.DataMember = "Company"
        Me.CompanyBindingSource.DataSource = Me.DrateNex_OfficeDataSet
        '
        'DrateNex_OfficeDataSet
        '
        Me.DrateNex_OfficeDataSet.DataSetName = "DrateNex_OfficeDataSet"
        Me.DrateNex_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmailPasswordTextEdit
        '
        Me.EmailPasswordTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "EmailPassword", True))
        Me.EmailPasswordTextEdit.Location = New System.Drawing.Point(119, 99)
        Me.EmailPasswordTextEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.EmailPasswordTextEdit.Name = "EmailPasswordTextEdit"
        Me.EmailPasswordTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmailPasswordTextEdit.Properties.Appearance.Options.UseFont = True
        Me.EmailPasswordTextEdit.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.EmailPasswordTextEdit.Size = New System.Drawing.Size(193, 20)
        Me.EmailPasswordTextEdit.StyleController = Me.DataLayoutControl1
        Me.EmailPasswordTextEdit.TabIndex = 5
        '
        'EmailDisplayNameTextEdit
        '
        Me.EmailDisplayNameTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "EmailDisplayName", True))
        Me.EmailDisplayNameTextEdit.Location = New System.Drawing.Point(119, 123)
        Me.EmailDisplayNameTextEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.EmailDisplayNameTextEdit.Name = "EmailDisplayNameTextEdit"
        Me.EmailDisplayNameTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmailDisplayNameTextEdit.Properties.Appearance.Options.UseFont = True
        Me.EmailDisplayNameTextEdit.Size = New System.Drawing.Size(193, 20)
        Me.EmailDisplayNameTextEdit.StyleController = Me.DataLayoutControl1
        Me.EmailDisplayNameTextEdit.TabIndex = 6
        '
        'EmailHostTextEdit
        '
        Me.EmailHostTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.CompanyBindingSource, "EmailHost", True))
        Me.EmailHostTextEdit.Location = New System.Drawing.Point(119, 147)
        Me.EmailHostTextEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.EmailHostTextEdit.Name = "EmailHostTextEdit"
        Me.EmailHostTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.EmailHostTextEdit.Properties.Appearance.Options.UseFont = True
        Me.EmailHostTextEdit.Size = New System.Drawing.Size(193, 20)
        Me.EmailHostTextEdit.StyleController = Me.DataLayoutControl1
        Me.EmailHostTextEdit.TabIndex = 7
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(324, 206)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AllowDrawBackground = False
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.ItemForFrom, Me.ItemForEmailPassword, Me.ItemForEmailDisplayName, Me.ItemForEmailHost, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "autoGeneratedGroup0"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(304, 186)
        '
        'ItemForFrom
        '
        Me.ItemForFrom.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemForFrom.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForFrom.Control = Me.FromTextEdit
        Me.ItemForFrom.Location = New System.Drawing.Point(0, 63)
        Me.ItemForFrom.Name = "ItemForFrom"
        Me.ItemForFrom.Size = New System.Drawing.Size(304, 24)
        Me.ItemForFrom.Text = "From"
        Me.ItemForFrom.TextSize = New System.Drawing.Size(102, 14)
        '
        'ItemForEmailPassword
        '
        Me.ItemForEmailPassword.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForEmailPassword.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForEmailPassword.Control = Me.EmailPasswordTextEdit
        Me.ItemForEmailPassword.Location = New System.Drawing.Point(0, 87)
        Me.ItemForEmailPassword.Name = "ItemForEmailPassword"
        Me.ItemForEmailPassword.Size = New System.Drawing.Size(304, 24)
        Me.ItemForEmailPassword.Text = "Email Password"
        Me.ItemForEmailPassword.TextSize = New System.Drawing.Size(102, 14)
        '
        'ItemForEmailDisplayName
        '
        Me.ItemForEmailDisplayName.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForEmailDisplayName.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForEmailDisplayName.Control = Me.EmailDisplayNameTextEdit
        Me.ItemForEmailDisplayName.Location = New System.Drawing.Point(0, 111)
        Me.ItemForEmailDisplayName.Name = "ItemForEmailDisplayName"
        Me.ItemForEmailDisplayName.Size = New System.Drawing.Size(304, 24)
        Me.ItemForEmailDisplayName.Text = "Email Display Name"
        Me.ItemForEmailDisplayName.TextSize = New System.Drawing.Size(102, 14)
        '
        'ItemForEmailHost
        '
        Me.ItemForEmailHost.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ItemForEmailHost.AppearanceItemCaption.Options.UseFont = True
        Me.ItemForEmailHost.Control = Me.EmailHostTextEdit
        Me.ItemForEmailHost.Location = New System.Drawing.Point(0, 135)
        Me.ItemForEmailHost.Name = "ItemForEmailHost"
        Me.ItemForEmailHost.Size = New System.Drawing.Size(304, 24)
        Me.ItemForEmailHost.Text = "Email Host"
        Me.ItemForEmailHost.TextSize = New System.Drawing.Size(102, 14)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LayoutControlItem1.Control = Me.SeparatorControl1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 20)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(304, 63)
        Me.LayoutControlItem1.Text = "Set your company email host."
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(168, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.SimpleButton1
        Me.LayoutControlItem2.Location = New System.Drawing.Point(219, 159)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(85, 27)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 159)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(219, 27)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'CompanyTableAdapter
        '
        Me.CompanyTableAdapter.ClearBeforeFill = True
        '
        'Email_Manager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 206)
        Me.Controls.Add(Me.DataLayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Email_Manager"
        Me.Text = "  Email Manager"
        CType(Me.DataLayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataLayoutControl1.ResumeLayout(False)
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DrateNex_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailPasswordTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailDisplayNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailHostTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForEmailPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForEmailDisplayName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemForEmailHost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataLayoutControl1 As DevExpress.XtraDataLayout.DataLayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DrateNex_OfficeDataSet As JalteNix.DrateNex_OfficeDataSet
    Friend WithEvents CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CompanyTableAdapter As JalteNix.DrateNex_OfficeDataSetTableAdapters.CompanyTableAdapter
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents FromTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmailPasswordTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmailDisplayNameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmailHostTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ItemForFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEmailPassword As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEmailDisplayName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ItemForEmailHost As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
