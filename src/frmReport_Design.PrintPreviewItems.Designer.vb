Partial Class frmReport_Design
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Dim SuperToolTip179 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem179 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem179 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip180 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem180 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem180 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip181 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem181 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem181 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip182 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem182 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem182 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip183 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem183 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem183 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip184 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem184 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem184 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip185 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem185 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem185 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip186 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem186 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem186 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip187 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem187 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem187 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip188 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem188 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem188 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip189 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem189 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem189 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip190 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem190 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem190 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip191 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem191 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem191 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip192 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem192 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem192 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip193 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem193 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem193 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip194 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem194 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem194 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip195 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem195 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem195 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip196 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem196 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem196 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip197 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem197 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem197 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip198 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem198 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem198 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip199 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem199 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem199 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip200 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem200 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem200 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip201 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem201 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem201 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip202 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem202 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem202 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip203 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem203 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem203 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip204 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem204 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem204 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip205 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem205 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem205 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip206 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem206 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem206 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip207 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem207 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem207 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip208 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem208 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem208 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip209 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem209 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem209 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip210 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem210 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem210 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip211 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem211 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem211 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip212 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem212 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem212 As New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip213 As New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem213 As New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem213 As New DevExpress.Utils.ToolTipItem()

        '
        'PrintPreviewBarItem12
        '
        Me.PrintPreviewBarItem12.Name = "PrintPreviewBarItem12"
        Me.PrintPreviewBarItem12.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip179.FixedTooltipWidth = True
        ToolTipTitleItem179.Text = "Mouse Pointer"
        ToolTipItem179.LeftIndent = 6
        ToolTipItem179.Text = "Show the mouse pointer."
        SuperToolTip179.Items.Add(ToolTipTitleItem179)
        SuperToolTip179.Items.Add(ToolTipItem179)
        SuperToolTip179.MaxWidth = 210
        Me.PrintPreviewBarItem12.SuperTip = SuperToolTip179
        '
        'PrintPreviewBarItem13
        '
        Me.PrintPreviewBarItem13.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem13.Caption = "Hand Tool"
        Me.PrintPreviewBarItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Hand
        Me.PrintPreviewBarItem13.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem13.Enabled = False
        Me.PrintPreviewBarItem13.GroupIndex = 1
        Me.PrintPreviewBarItem13.Id = 81
        Me.PrintPreviewBarItem13.Name = "PrintPreviewBarItem13"
        Me.PrintPreviewBarItem13.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip180.FixedTooltipWidth = True
        ToolTipTitleItem180.Text = "Hand Tool"
        ToolTipItem180.LeftIndent = 6
        ToolTipItem180.Text = "Invoke the Hand tool to manually scroll through pages."
        SuperToolTip180.Items.Add(ToolTipTitleItem180)
        SuperToolTip180.Items.Add(ToolTipItem180)
        SuperToolTip180.MaxWidth = 210
        Me.PrintPreviewBarItem13.SuperTip = SuperToolTip180
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem14.Caption = "Magnifier"
        Me.PrintPreviewBarItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Magnifier
        Me.PrintPreviewBarItem14.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem14.Enabled = False
        Me.PrintPreviewBarItem14.GroupIndex = 1
        Me.PrintPreviewBarItem14.Id = 82
        Me.PrintPreviewBarItem14.Name = "PrintPreviewBarItem14"
        Me.PrintPreviewBarItem14.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        SuperToolTip181.FixedTooltipWidth = True
        ToolTipTitleItem181.Text = "Magnifier"
        ToolTipItem181.LeftIndent = 6
        ToolTipItem181.Text = "Invoke the Magnifier tool." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Clicking once on a" & _
    " document zooms it so that a single page becomes entirely visible, while clicking" & _
    " another time zooms it to 100% of the normal size."
        SuperToolTip181.Items.Add(ToolTipTitleItem181)
        SuperToolTip181.Items.Add(ToolTipItem181)
        SuperToolTip181.MaxWidth = 210
        Me.PrintPreviewBarItem14.SuperTip = SuperToolTip181
        '
        'PrintPreviewBarItem15
        '
        Me.PrintPreviewBarItem15.Caption = "Zoom Out"
        Me.PrintPreviewBarItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem15.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem15.Enabled = False
        Me.PrintPreviewBarItem15.Id = 83
        Me.PrintPreviewBarItem15.Name = "PrintPreviewBarItem15"
        SuperToolTip182.FixedTooltipWidth = True
        ToolTipTitleItem182.Text = "Zoom Out"
        ToolTipItem182.LeftIndent = 6
        ToolTipItem182.Text = "Zoom out to see more of the page at a reduced size."
        SuperToolTip182.Items.Add(ToolTipTitleItem182)
        SuperToolTip182.Items.Add(ToolTipItem182)
        SuperToolTip182.MaxWidth = 210
        Me.PrintPreviewBarItem15.SuperTip = SuperToolTip182
        '
        'PrintPreviewBarItem16
        '
        Me.PrintPreviewBarItem16.Caption = "Zoom In"
        Me.PrintPreviewBarItem16.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem16.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem16.Enabled = False
        Me.PrintPreviewBarItem16.Id = 84
        Me.PrintPreviewBarItem16.Name = "PrintPreviewBarItem16"
        SuperToolTip183.FixedTooltipWidth = True
        ToolTipTitleItem183.Text = "Zoom In"
        ToolTipItem183.LeftIndent = 6
        ToolTipItem183.Text = "Zoom in to get a close-up view of the document."
        SuperToolTip183.Items.Add(ToolTipTitleItem183)
        SuperToolTip183.Items.Add(ToolTipItem183)
        SuperToolTip183.MaxWidth = 210
        Me.PrintPreviewBarItem16.SuperTip = SuperToolTip183
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem17.Caption = "Zoom"
        Me.PrintPreviewBarItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Zoom
        Me.PrintPreviewBarItem17.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem17.Enabled = False
        Me.PrintPreviewBarItem17.Id = 85
        Me.PrintPreviewBarItem17.Name = "PrintPreviewBarItem17"
        SuperToolTip184.FixedTooltipWidth = True
        ToolTipTitleItem184.Text = "Zoom"
        ToolTipItem184.LeftIndent = 6
        ToolTipItem184.Text = "Change the zoom level of the document preview."
        SuperToolTip184.Items.Add(ToolTipTitleItem184)
        SuperToolTip184.Items.Add(ToolTipItem184)
        SuperToolTip184.MaxWidth = 210
        Me.PrintPreviewBarItem17.SuperTip = SuperToolTip184
        '
        'PrintPreviewBarItem19
        '
        Me.PrintPreviewBarItem19.Caption = "Previous Page"
        Me.PrintPreviewBarItem19.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PreviousPage
        Me.PrintPreviewBarItem19.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem19.Enabled = False
        Me.PrintPreviewBarItem19.Id = 87
        Me.PrintPreviewBarItem19.Name = "PrintPreviewBarItem19"
        SuperToolTip185.FixedTooltipWidth = True
        ToolTipTitleItem185.Text = "Previous Page (PageUp)"
        ToolTipItem185.LeftIndent = 6
        ToolTipItem185.Text = "Navigate to the previous page of the document."
        SuperToolTip185.Items.Add(ToolTipTitleItem185)
        SuperToolTip185.Items.Add(ToolTipItem185)
        SuperToolTip185.MaxWidth = 210
        Me.PrintPreviewBarItem19.SuperTip = SuperToolTip185
        '
        'PrintPreviewBarItem20
        '
        Me.PrintPreviewBarItem20.Caption = "Next  Page "
        Me.PrintPreviewBarItem20.Command = DevExpress.XtraPrinting.PrintingSystemCommand.NextPage
        Me.PrintPreviewBarItem20.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem20.Enabled = False
        Me.PrintPreviewBarItem20.Id = 88
        Me.PrintPreviewBarItem20.Name = "PrintPreviewBarItem20"
        SuperToolTip186.FixedTooltipWidth = True
        ToolTipTitleItem186.Text = "Next Page (PageDown)"
        ToolTipItem186.LeftIndent = 6
        ToolTipItem186.Text = "Navigate to the next page of the document."
        SuperToolTip186.Items.Add(ToolTipTitleItem186)
        SuperToolTip186.Items.Add(ToolTipItem186)
        SuperToolTip186.MaxWidth = 210
        Me.PrintPreviewBarItem20.SuperTip = SuperToolTip186
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem23.Caption = "Page Color"
        Me.PrintPreviewBarItem23.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageBackColor
        Me.PrintPreviewBarItem23.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem23.Enabled = False
        Me.PrintPreviewBarItem23.Id = 91
        Me.PrintPreviewBarItem23.Name = "PrintPreviewBarItem23"
        SuperToolTip187.FixedTooltipWidth = True
        ToolTipTitleItem187.Text = "Background Color"
        ToolTipItem187.LeftIndent = 6
        ToolTipItem187.Text = "Choose a color for the background of the document pages."
        SuperToolTip187.Items.Add(ToolTipTitleItem187)
        SuperToolTip187.Items.Add(ToolTipItem187)
        SuperToolTip187.MaxWidth = 210
        Me.PrintPreviewBarItem23.SuperTip = SuperToolTip187
        '
        'PrintPreviewBarItem24
        '
        Me.PrintPreviewBarItem24.Caption = "Watermark"
        Me.PrintPreviewBarItem24.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageWatermark
        Me.PrintPreviewBarItem24.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem24.Enabled = False
        Me.PrintPreviewBarItem24.Id = 92
        Me.PrintPreviewBarItem24.Name = "PrintPreviewBarItem24"
        SuperToolTip188.FixedTooltipWidth = True
        ToolTipTitleItem188.Text = "Watermark"
        ToolTipItem188.LeftIndent = 6
        ToolTipItem188.Text = "Insert ghosted text or image behind the content of a page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is often us" & _
    "ed to indicate that a document is to be treated specially."
        SuperToolTip188.Items.Add(ToolTipTitleItem188)
        SuperToolTip188.Items.Add(ToolTipItem188)
        SuperToolTip188.MaxWidth = 210
        Me.PrintPreviewBarItem24.SuperTip = SuperToolTip188
        '
        'PrintPreviewBarItem25
        '
        Me.PrintPreviewBarItem25.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem25.Caption = "Export To"
        Me.PrintPreviewBarItem25.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile
        Me.PrintPreviewBarItem25.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem25.Enabled = False
        Me.PrintPreviewBarItem25.Id = 93
        Me.PrintPreviewBarItem25.Name = "PrintPreviewBarItem25"
        SuperToolTip189.FixedTooltipWidth = True
        ToolTipTitleItem189.Text = "Export To..."
        ToolTipItem189.LeftIndent = 6
        ToolTipItem189.Text = "Export the current document in one of the available formats, and save it to the f" & _
    "ile on a disk."
        SuperToolTip189.Items.Add(ToolTipTitleItem189)
        SuperToolTip189.Items.Add(ToolTipItem189)
        SuperToolTip189.MaxWidth = 210
        Me.PrintPreviewBarItem25.SuperTip = SuperToolTip189
        '
        'PrintPreviewBarItem26
        '
        Me.PrintPreviewBarItem26.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem26.Caption = "E-Mail As"
        Me.PrintPreviewBarItem26.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendFile
        Me.PrintPreviewBarItem26.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem26.Enabled = False
        Me.PrintPreviewBarItem26.Id = 94
        Me.PrintPreviewBarItem26.Name = "PrintPreviewBarItem26"
        SuperToolTip190.FixedTooltipWidth = True
        ToolTipTitleItem190.Text = "E-Mail As..."
        ToolTipItem190.LeftIndent = 6
        ToolTipItem190.Text = "Export the current document in one of the available formats, and attach it to the" & _
    " e-mail."
        SuperToolTip190.Items.Add(ToolTipTitleItem190)
        SuperToolTip190.Items.Add(ToolTipItem190)
        SuperToolTip190.MaxWidth = 210
        Me.PrintPreviewBarItem26.SuperTip = SuperToolTip190
        '
        'PrintPreviewBarItem27
        '
        Me.PrintPreviewBarItem27.Caption = "Close"
        Me.PrintPreviewBarItem27.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        Me.PrintPreviewBarItem27.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem27.Enabled = False
        Me.PrintPreviewBarItem27.Id = 95
        Me.PrintPreviewBarItem27.Name = "PrintPreviewBarItem27"
        SuperToolTip191.FixedTooltipWidth = True
        ToolTipTitleItem191.Text = "Close Print Preview"
        ToolTipItem191.LeftIndent = 6
        ToolTipItem191.Text = "Close Print Preview of the document."
        SuperToolTip191.Items.Add(ToolTipTitleItem191)
        SuperToolTip191.Items.Add(ToolTipItem191)
        SuperToolTip191.MaxWidth = 210
        Me.PrintPreviewBarItem27.SuperTip = SuperToolTip191
        '
        'PrintPreviewBarItem28
        '
        Me.PrintPreviewBarItem28.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem28.Caption = "Orientation"
        Me.PrintPreviewBarItem28.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageOrientation
        Me.PrintPreviewBarItem28.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem28.Enabled = False
        Me.PrintPreviewBarItem28.Id = 96
        Me.PrintPreviewBarItem28.Name = "PrintPreviewBarItem28"
        SuperToolTip192.FixedTooltipWidth = True
        ToolTipTitleItem192.Text = "Page Orientation"
        ToolTipItem192.LeftIndent = 6
        ToolTipItem192.Text = "Switch the pages between portrait and landscape layouts."
        SuperToolTip192.Items.Add(ToolTipTitleItem192)
        SuperToolTip192.Items.Add(ToolTipItem192)
        SuperToolTip192.MaxWidth = 210
        Me.PrintPreviewBarItem28.SuperTip = SuperToolTip192
        '
        'PrintPreviewBarItem29
        '
        Me.PrintPreviewBarItem29.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem29.Caption = "Size"
        Me.PrintPreviewBarItem29.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSize
        Me.PrintPreviewBarItem29.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem29.Enabled = False
        Me.PrintPreviewBarItem29.Id = 97
        Me.PrintPreviewBarItem29.Name = "PrintPreviewBarItem29"
        SuperToolTip193.FixedTooltipWidth = True
        ToolTipTitleItem193.Text = "Page Size"
        ToolTipItem193.LeftIndent = 6
        ToolTipItem193.Text = "Choose the paper size of the document."
        SuperToolTip193.Items.Add(ToolTipTitleItem193)
        SuperToolTip193.Items.Add(ToolTipItem193)
        SuperToolTip193.MaxWidth = 210
        Me.PrintPreviewBarItem29.SuperTip = SuperToolTip193
        '
        'PrintPreviewBarItem30
        '
        Me.PrintPreviewBarItem30.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem30.Caption = "Margins"
        Me.PrintPreviewBarItem30.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageMargins
        Me.PrintPreviewBarItem30.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem30.Enabled = False
        Me.PrintPreviewBarItem30.Id = 98
        Me.PrintPreviewBarItem30.Name = "PrintPreviewBarItem30"
        SuperToolTip194.FixedTooltipWidth = True
        ToolTipTitleItem194.Text = "Page Margins"
        ToolTipItem194.LeftIndent = 6
        ToolTipItem194.Text = "Select the margin sizes for the entire document." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To apply specific margin sizes to" & _
    " the document, click Custom Margins."
        SuperToolTip194.Items.Add(ToolTipTitleItem194)
        SuperToolTip194.Items.Add(ToolTipItem194)
        SuperToolTip194.MaxWidth = 210
        Me.PrintPreviewBarItem30.SuperTip = SuperToolTip194
        '
        'PrintPreviewBarItem31
        '
        Me.PrintPreviewBarItem31.Caption = "PDF File"
        Me.PrintPreviewBarItem31.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf
        Me.PrintPreviewBarItem31.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem31.Description = "Adobe Portable Document Format"
        Me.PrintPreviewBarItem31.Enabled = False
        Me.PrintPreviewBarItem31.Id = 99
        Me.PrintPreviewBarItem31.Name = "PrintPreviewBarItem31"
        SuperToolTip195.FixedTooltipWidth = True
        ToolTipTitleItem195.Text = "E-Mail As PDF"
        ToolTipItem195.LeftIndent = 6
        ToolTipItem195.Text = "Export the document to PDF and attach it to the e-mail."
        SuperToolTip195.Items.Add(ToolTipTitleItem195)
        SuperToolTip195.Items.Add(ToolTipItem195)
        SuperToolTip195.MaxWidth = 210
        Me.PrintPreviewBarItem31.SuperTip = SuperToolTip195
        '
        'PrintPreviewBarItem32
        '
        Me.PrintPreviewBarItem32.Caption = "Text File"
        Me.PrintPreviewBarItem32.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendTxt
        Me.PrintPreviewBarItem32.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem32.Description = "Plain Text"
        Me.PrintPreviewBarItem32.Enabled = False
        Me.PrintPreviewBarItem32.Id = 100
        Me.PrintPreviewBarItem32.Name = "PrintPreviewBarItem32"
        SuperToolTip196.FixedTooltipWidth = True
        ToolTipTitleItem196.Text = "E-Mail As Text"
        ToolTipItem196.LeftIndent = 6
        ToolTipItem196.Text = "Export the document to Text and attach it to the e-mail."
        SuperToolTip196.Items.Add(ToolTipTitleItem196)
        SuperToolTip196.Items.Add(ToolTipItem196)
        SuperToolTip196.MaxWidth = 210
        Me.PrintPreviewBarItem32.SuperTip = SuperToolTip196
        '
        'PrintPreviewBarItem33
        '
        Me.PrintPreviewBarItem33.Caption = "CSV File"
        Me.PrintPreviewBarItem33.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv
        Me.PrintPreviewBarItem33.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem33.Description = "Comma-Separated Values Text"
        Me.PrintPreviewBarItem33.Enabled = False
        Me.PrintPreviewBarItem33.Id = 101
        Me.PrintPreviewBarItem33.Name = "PrintPreviewBarItem33"
        SuperToolTip197.FixedTooltipWidth = True
        ToolTipTitleItem197.Text = "E-Mail As CSV"
        ToolTipItem197.LeftIndent = 6
        ToolTipItem197.Text = "Export the document to CSV and attach it to the e-mail."
        SuperToolTip197.Items.Add(ToolTipTitleItem197)
        SuperToolTip197.Items.Add(ToolTipItem197)
        SuperToolTip197.MaxWidth = 210
        Me.PrintPreviewBarItem33.SuperTip = SuperToolTip197
        '
        'PrintPreviewBarItem34
        '
        Me.PrintPreviewBarItem34.Caption = "MHT File"
        Me.PrintPreviewBarItem34.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMht
        Me.PrintPreviewBarItem34.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem34.Description = "Single File Web Page"
        Me.PrintPreviewBarItem34.Enabled = False
        Me.PrintPreviewBarItem34.Id = 102
        Me.PrintPreviewBarItem34.Name = "PrintPreviewBarItem34"
        SuperToolTip198.FixedTooltipWidth = True
        ToolTipTitleItem198.Text = "E-Mail As MHT"
        ToolTipItem198.LeftIndent = 6
        ToolTipItem198.Text = "Export the document to MHT and attach it to the e-mail."
        SuperToolTip198.Items.Add(ToolTipTitleItem198)
        SuperToolTip198.Items.Add(ToolTipItem198)
        SuperToolTip198.MaxWidth = 210
        Me.PrintPreviewBarItem34.SuperTip = SuperToolTip198
        '
        'PrintPreviewBarItem35
        '
        Me.PrintPreviewBarItem35.Caption = "XLS File"
        Me.PrintPreviewBarItem35.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXls
        Me.PrintPreviewBarItem35.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem35.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.PrintPreviewBarItem35.Enabled = False
        Me.PrintPreviewBarItem35.Id = 103
        Me.PrintPreviewBarItem35.Name = "PrintPreviewBarItem35"
        SuperToolTip199.FixedTooltipWidth = True
        ToolTipTitleItem199.Text = "E-Mail As XLS"
        ToolTipItem199.LeftIndent = 6
        ToolTipItem199.Text = "Export the document to XLS and attach it to the e-mail."
        SuperToolTip199.Items.Add(ToolTipTitleItem199)
        SuperToolTip199.Items.Add(ToolTipItem199)
        SuperToolTip199.MaxWidth = 210
        Me.PrintPreviewBarItem35.SuperTip = SuperToolTip199
        '
        'PrintPreviewBarItem36
        '
        Me.PrintPreviewBarItem36.Caption = "XLSX File"
        Me.PrintPreviewBarItem36.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXlsx
        Me.PrintPreviewBarItem36.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem36.Description = "Microsoft Excel 2007 Workbook"
        Me.PrintPreviewBarItem36.Enabled = False
        Me.PrintPreviewBarItem36.Id = 104
        Me.PrintPreviewBarItem36.Name = "PrintPreviewBarItem36"
        SuperToolTip200.FixedTooltipWidth = True
        ToolTipTitleItem200.Text = "E-Mail As XLSX"
        ToolTipItem200.LeftIndent = 6
        ToolTipItem200.Text = "Export the document to XLSX and attach it to the e-mail."
        SuperToolTip200.Items.Add(ToolTipTitleItem200)
        SuperToolTip200.Items.Add(ToolTipItem200)
        SuperToolTip200.MaxWidth = 210
        Me.PrintPreviewBarItem36.SuperTip = SuperToolTip200
        '
        'PrintPreviewBarItem37
        '
        Me.PrintPreviewBarItem37.Caption = "RTF File"
        Me.PrintPreviewBarItem37.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendRtf
        Me.PrintPreviewBarItem37.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem37.Description = "Rich Text Format"
        Me.PrintPreviewBarItem37.Enabled = False
        Me.PrintPreviewBarItem37.Id = 105
        Me.PrintPreviewBarItem37.Name = "PrintPreviewBarItem37"
        SuperToolTip201.FixedTooltipWidth = True
        ToolTipTitleItem201.Text = "E-Mail As RTF"
        ToolTipItem201.LeftIndent = 6
        ToolTipItem201.Text = "Export the document to RTF and attach it to the e-mail."
        SuperToolTip201.Items.Add(ToolTipTitleItem201)
        SuperToolTip201.Items.Add(ToolTipItem201)
        SuperToolTip201.MaxWidth = 210
        Me.PrintPreviewBarItem37.SuperTip = SuperToolTip201
        '
        'PrintPreviewBarItem38
        '
        Me.PrintPreviewBarItem38.Caption = "Image File"
        Me.PrintPreviewBarItem38.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendGraphic
        Me.PrintPreviewBarItem38.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem38.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem38.Enabled = False
        Me.PrintPreviewBarItem38.Id = 106
        Me.PrintPreviewBarItem38.Name = "PrintPreviewBarItem38"
        SuperToolTip202.FixedTooltipWidth = True
        ToolTipTitleItem202.Text = "E-Mail As Image"
        ToolTipItem202.LeftIndent = 6
        ToolTipItem202.Text = "Export the document to Image and attach it to the e-mail."
        SuperToolTip202.Items.Add(ToolTipTitleItem202)
        SuperToolTip202.Items.Add(ToolTipItem202)
        SuperToolTip202.MaxWidth = 210
        Me.PrintPreviewBarItem38.SuperTip = SuperToolTip202
        '
        'PrintPreviewBarItem39
        '
        Me.PrintPreviewBarItem39.Caption = "PDF File"
        Me.PrintPreviewBarItem39.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        Me.PrintPreviewBarItem39.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem39.Description = "Adobe Portable Document Format"
        Me.PrintPreviewBarItem39.Enabled = False
        Me.PrintPreviewBarItem39.Id = 107
        Me.PrintPreviewBarItem39.Name = "PrintPreviewBarItem39"
        SuperToolTip203.FixedTooltipWidth = True
        ToolTipTitleItem203.Text = "Export to PDF"
        ToolTipItem203.LeftIndent = 6
        ToolTipItem203.Text = "Export the document to PDF and save it to the file on a disk."
        SuperToolTip203.Items.Add(ToolTipTitleItem203)
        SuperToolTip203.Items.Add(ToolTipItem203)
        SuperToolTip203.MaxWidth = 210
        Me.PrintPreviewBarItem39.SuperTip = SuperToolTip203
        '
        'PrintPreviewBarItem40
        '
        Me.PrintPreviewBarItem40.Caption = "HTML File"
        Me.PrintPreviewBarItem40.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportHtm
        Me.PrintPreviewBarItem40.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem40.Description = "Web Page"
        Me.PrintPreviewBarItem40.Enabled = False
        Me.PrintPreviewBarItem40.Id = 108
        Me.PrintPreviewBarItem40.Name = "PrintPreviewBarItem40"
        SuperToolTip204.FixedTooltipWidth = True
        ToolTipTitleItem204.Text = "Export to HTML"
        ToolTipItem204.LeftIndent = 6
        ToolTipItem204.Text = "Export the document to HTML and save it to the file on a disk."
        SuperToolTip204.Items.Add(ToolTipTitleItem204)
        SuperToolTip204.Items.Add(ToolTipItem204)
        SuperToolTip204.MaxWidth = 210
        Me.PrintPreviewBarItem40.SuperTip = SuperToolTip204
        '
        'PrintPreviewBarItem41
        '
        Me.PrintPreviewBarItem41.Caption = "Text File"
        Me.PrintPreviewBarItem41.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportTxt
        Me.PrintPreviewBarItem41.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem41.Description = "Plain Text"
        Me.PrintPreviewBarItem41.Enabled = False
        Me.PrintPreviewBarItem41.Id = 109
        Me.PrintPreviewBarItem41.Name = "PrintPreviewBarItem41"
        SuperToolTip205.FixedTooltipWidth = True
        ToolTipTitleItem205.Text = "Export to Text"
        ToolTipItem205.LeftIndent = 6
        ToolTipItem205.Text = "Export the document to Text and save it to the file on a disk."
        SuperToolTip205.Items.Add(ToolTipTitleItem205)
        SuperToolTip205.Items.Add(ToolTipItem205)
        SuperToolTip205.MaxWidth = 210
        Me.PrintPreviewBarItem41.SuperTip = SuperToolTip205
        '
        'PrintPreviewBarItem42
        '
        Me.PrintPreviewBarItem42.Caption = "CSV File"
        Me.PrintPreviewBarItem42.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportCsv
        Me.PrintPreviewBarItem42.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem42.Description = "Comma-Separated Values Text"
        Me.PrintPreviewBarItem42.Enabled = False
        Me.PrintPreviewBarItem42.Id = 110
        Me.PrintPreviewBarItem42.Name = "PrintPreviewBarItem42"
        SuperToolTip206.FixedTooltipWidth = True
        ToolTipTitleItem206.Text = "Export to CSV"
        ToolTipItem206.LeftIndent = 6
        ToolTipItem206.Text = "Export the document to CSV and save it to the file on a disk."
        SuperToolTip206.Items.Add(ToolTipTitleItem206)
        SuperToolTip206.Items.Add(ToolTipItem206)
        SuperToolTip206.MaxWidth = 210
        Me.PrintPreviewBarItem42.SuperTip = SuperToolTip206
        '
        'PrintPreviewBarItem43
        '
        Me.PrintPreviewBarItem43.Caption = "MHT File"
        Me.PrintPreviewBarItem43.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportMht
        Me.PrintPreviewBarItem43.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem43.Description = "Single File Web Page"
        Me.PrintPreviewBarItem43.Enabled = False
        Me.PrintPreviewBarItem43.Id = 111
        Me.PrintPreviewBarItem43.Name = "PrintPreviewBarItem43"
        SuperToolTip207.FixedTooltipWidth = True
        ToolTipTitleItem207.Text = "Export to MHT"
        ToolTipItem207.LeftIndent = 6
        ToolTipItem207.Text = "Export the document to MHT and save it to the file on a disk."
        SuperToolTip207.Items.Add(ToolTipTitleItem207)
        SuperToolTip207.Items.Add(ToolTipItem207)
        SuperToolTip207.MaxWidth = 210
        Me.PrintPreviewBarItem43.SuperTip = SuperToolTip207
        '
        'PrintPreviewBarItem44
        '
        Me.PrintPreviewBarItem44.Caption = "XLS File"
        Me.PrintPreviewBarItem44.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls
        Me.PrintPreviewBarItem44.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem44.Description = "Microsoft Excel 2000-2003 Workbook"
        Me.PrintPreviewBarItem44.Enabled = False
        Me.PrintPreviewBarItem44.Id = 112
        Me.PrintPreviewBarItem44.Name = "PrintPreviewBarItem44"
        SuperToolTip208.FixedTooltipWidth = True
        ToolTipTitleItem208.Text = "Export to XLS"
        ToolTipItem208.LeftIndent = 6
        ToolTipItem208.Text = "Export the document to XLS and save it to the file on a disk."
        SuperToolTip208.Items.Add(ToolTipTitleItem208)
        SuperToolTip208.Items.Add(ToolTipItem208)
        SuperToolTip208.MaxWidth = 210
        Me.PrintPreviewBarItem44.SuperTip = SuperToolTip208
        '
        'PrintPreviewBarItem45
        '
        Me.PrintPreviewBarItem45.Caption = "XLSX File"
        Me.PrintPreviewBarItem45.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx
        Me.PrintPreviewBarItem45.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem45.Description = "Microsoft Excel 2007 Workbook"
        Me.PrintPreviewBarItem45.Enabled = False
        Me.PrintPreviewBarItem45.Id = 113
        Me.PrintPreviewBarItem45.Name = "PrintPreviewBarItem45"
        SuperToolTip209.FixedTooltipWidth = True
        ToolTipTitleItem209.Text = "Export to XLSX"
        ToolTipItem209.LeftIndent = 6
        ToolTipItem209.Text = "Export the document to XLSX and save it to the file on a disk."
        SuperToolTip209.Items.Add(ToolTipTitleItem209)
        SuperToolTip209.Items.Add(ToolTipItem209)
        SuperToolTip209.MaxWidth = 210
        Me.PrintPreviewBarItem45.SuperTip = SuperToolTip209
        '
        'PrintPreviewBarItem46
        '
        Me.PrintPreviewBarItem46.Caption = "RTF File"
        Me.PrintPreviewBarItem46.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportRtf
        Me.PrintPreviewBarItem46.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem46.Description = "Rich Text Format"
        Me.PrintPreviewBarItem46.Enabled = False
        Me.PrintPreviewBarItem46.Id = 114
        Me.PrintPreviewBarItem46.Name = "PrintPreviewBarItem46"
        SuperToolTip210.FixedTooltipWidth = True
        ToolTipTitleItem210.Text = "Export to RTF"
        ToolTipItem210.LeftIndent = 6
        ToolTipItem210.Text = "Export the document to RTF and save it to the file on a disk."
        SuperToolTip210.Items.Add(ToolTipTitleItem210)
        SuperToolTip210.Items.Add(ToolTipItem210)
        SuperToolTip210.MaxWidth = 210
        Me.PrintPreviewBarItem46.SuperTip = SuperToolTip210
        '
        'PrintPreviewBarItem47
        '
        Me.PrintPreviewBarItem47.Caption = "Image File"
        Me.PrintPreviewBarItem47.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportGraphic
        Me.PrintPreviewBarItem47.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem47.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem47.Enabled = False
        Me.PrintPreviewBarItem47.Id = 115
        Me.PrintPreviewBarItem47.Name = "PrintPreviewBarItem47"
        SuperToolTip211.FixedTooltipWidth = True
        ToolTipTitleItem211.Text = "Export to Image"
        ToolTipItem211.LeftIndent = 6
        ToolTipItem211.Text = "Export the document to Image and save it to the file on a disk."
        SuperToolTip211.Items.Add(ToolTipTitleItem211)
        SuperToolTip211.Items.Add(ToolTipItem211)
        SuperToolTip211.MaxWidth = 210
        Me.PrintPreviewBarItem47.SuperTip = SuperToolTip211
        '
        'PrintPreviewBarItem48
        '
        Me.PrintPreviewBarItem48.Caption = "Open"
        Me.PrintPreviewBarItem48.Command = DevExpress.XtraPrinting.PrintingSystemCommand.OpenDocument
        Me.PrintPreviewBarItem48.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem48.Enabled = False
        Me.PrintPreviewBarItem48.Id = 116
        Me.PrintPreviewBarItem48.Name = "PrintPreviewBarItem48"
        SuperToolTip212.FixedTooltipWidth = True
        ToolTipTitleItem212.Text = "Open (Ctrl + O)"
        ToolTipItem212.LeftIndent = 6
        ToolTipItem212.Text = "Open a document."
        SuperToolTip212.Items.Add(ToolTipTitleItem212)
        SuperToolTip212.Items.Add(ToolTipItem212)
        SuperToolTip212.MaxWidth = 210
        Me.PrintPreviewBarItem48.SuperTip = SuperToolTip212
        '
        'PrintPreviewBarItem49
        '
        Me.PrintPreviewBarItem49.Caption = "Save"
        Me.PrintPreviewBarItem49.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SaveDocument
        Me.PrintPreviewBarItem49.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem49.Enabled = False
        Me.PrintPreviewBarItem49.Id = 117
        Me.PrintPreviewBarItem49.Name = "PrintPreviewBarItem49"
        SuperToolTip213.FixedTooltipWidth = True
        ToolTipTitleItem213.Text = "Save (Ctrl + S)"
        ToolTipItem213.LeftIndent = 6
        ToolTipItem213.Text = "Save the document."
        SuperToolTip213.Items.Add(ToolTipTitleItem213)
        SuperToolTip213.Items.Add(ToolTipItem213)
        SuperToolTip213.MaxWidth = 210
        Me.PrintPreviewBarItem49.SuperTip = SuperToolTip213
        '
        'PrintPreviewStaticItem1
        '
        Me.PrintPreviewStaticItem1.Caption = "Nothing"
        Me.PrintPreviewStaticItem1.Id = 118
        Me.PrintPreviewStaticItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewStaticItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.PrintPreviewStaticItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewStaticItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.PrintPreviewStaticItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewStaticItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.PrintPreviewStaticItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewStaticItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.PrintPreviewStaticItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewStaticItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.PrintPreviewStaticItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewStaticItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.PrintPreviewStaticItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewStaticItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.PrintPreviewStaticItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewStaticItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.PrintPreviewStaticItem1.LeftIndent = 1
        Me.PrintPreviewStaticItem1.Name = "PrintPreviewStaticItem1"
        Me.PrintPreviewStaticItem1.RightIndent = 1
        Me.PrintPreviewStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.PrintPreviewStaticItem1.Type = "PageOfPages"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Id = 119
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Near
        Me.BarStaticItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInRuntime
        '
        'ProgressBarEditItem1
        '
        Me.ProgressBarEditItem1.ContextSpecifier = Me.XrDesignRibbonController1
        Me.ProgressBarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.ProgressBarEditItem1.EditHeight = 12
        Me.ProgressBarEditItem1.EditWidth = 150
        Me.ProgressBarEditItem1.Id = 120
        Me.ProgressBarEditItem1.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarEditItem1.ItemAppearance.Disabled.Options.UseFont = True
        Me.ProgressBarEditItem1.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarEditItem1.ItemAppearance.Hovered.Options.UseFont = True
        Me.ProgressBarEditItem1.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarEditItem1.ItemAppearance.Normal.Options.UseFont = True
        Me.ProgressBarEditItem1.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarEditItem1.ItemAppearance.Pressed.Options.UseFont = True
        Me.ProgressBarEditItem1.ItemInMenuAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarEditItem1.ItemInMenuAppearance.Disabled.Options.UseFont = True
        Me.ProgressBarEditItem1.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarEditItem1.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.ProgressBarEditItem1.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarEditItem1.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.ProgressBarEditItem1.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ProgressBarEditItem1.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.ProgressBarEditItem1.Name = "ProgressBarEditItem1"
        Me.ProgressBarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'PrintPreviewBarItem50
        '
        Me.PrintPreviewBarItem50.Caption = "Stop"
        Me.PrintPreviewBarItem50.Command = DevExpress.XtraPrinting.PrintingSystemCommand.StopPageBuilding
        Me.PrintPreviewBarItem50.ContextSpecifier = Me.XrDesignRibbonController1
        Me.PrintPreviewBarItem50.Enabled = False
        Me.PrintPreviewBarItem50.Hint = "Stop"
        Me.PrintPreviewBarItem50.Id = 121
        Me.PrintPreviewBarItem50.ItemAppearance.Disabled.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.PrintPreviewBarItem50.ItemAppearance.Disabled.Options.UseFont = True
        Me.PrintPreviewBarItem50.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.0!)

    End Sub

End Class
