' Builds an inventory closing-balance report form and runs it. On load it adds its own ribbon page
' to the shared ribbon on Startup, sets DateEdit1 to today and fills the grid from SqlDataSource1.
' Every ribbon button acts on GridView1: print preview, quick print, PDF and Excel export,
' clearing sort, group or filter, and toggling the footer, fixed groups and pixel scrolling. The
' three Clear buttons and Refresh call refresh, which re-runs the query with the company code and
' the chosen date. Errors are not shown to the user; they are appended to log.txt in the Setting
' folder under the startup path.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports System.Linq

Public Class Inventory_ClosingBalance_Reprot
    ''' <summary>
    ''' Builds a ribbon category holding one page and then selects that page. In each array, index 0
    ''' is the caption and index 1 is the control name. The load handler passes {"ClosingBalReport",
    ''' "ctrClosingBalReport"} and {"Closing Balance Report", "pagesforClosingBalReport"}. An array
    ''' with fewer than two elements throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As Color, ByVal PageCaptionAndName() As String)
        Call GlobalModule.HideAllHeader()


        Dim rpcOWNPAGE As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True}
        rpcOWNPAGE.Name = CategoryCaptionAndName(1)

        Dim ownPage As New RibbonPage(PageCaptionAndName(0))
        ownPage.Name = PageCaptionAndName(1)



        ' The category list is copied with ToList, so removing from PageCategories inside the loop
        ' doesn't change the sequence being walked. Any earlier category with the same Name is
        ' removed, so opening the form again replaces its page instead of adding a second one.
        For Each ownCategoryWiseReport As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection.Cast(Of RibbonPageCategory)().ToList()
            If ownCategoryWiseReport.Name = rpcOWNPAGE.Name Then
                Startup.RibbonControl1.PageCategories.Remove(ownCategoryWiseReport)
            End If
        Next



        rpcOWNPAGE.Pages.Add(ownPage)


        '         ---------GROUP 1----------

        Dim rpg_Action As RibbonPageGroup
        Dim bt_Report As New BarButtonItem()
        bt_Report.Caption = "Report"
        ' Every item takes its Id from the shared ribbon manager, so the Ids don't clash with
        ' items that other pages created.
        bt_Report.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bt_Report.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        ' With DropDown style and ActAsDropDown set to False, the button has two parts. Clicking
        ' the main part raises ItemClick, which opens the print preview. The arrow opens the popup
        ' menu assigned to DropDownControl.
        bt_Report.ButtonStyle = BarButtonStyle.DropDown
        bt_Report.ActAsDropDown = False


        Dim bt_Design As BarButtonItem
        bt_Design = bt_Report
        AddHandler bt_Design.ItemClick, AddressOf bt_Design_ItemClick

        ' The popup menu is built on the same bar manager as the ribbon, so its items belong to
        ' that manager too.
        Dim pm As PopupMenu = New PopupMenu(Startup.RibbonControl1.Manager)

        Dim BarButtonItem_Quick_Print As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        BarButtonItem_Quick_Print.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        BarButtonItem_Quick_Print.Glyph = New Bitmap("Images\PrintListRange (2).png")
        Dim Prin1 As BarButtonItem
        Prin1 = BarButtonItem_Quick_Print
        AddHandler Prin1.ItemClick, AddressOf QuickPrintItem

        Dim ExportTo As DevExpress.XtraBars.BarSubItem
        ExportTo = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        ExportTo.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim b1_1 As BarButtonItem = New BarButtonItem()
        b1_1.Caption = "PDF"
        b1_1.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        b1_1.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.[True]
        Dim b1_pdf As BarButtonItem
        b1_pdf = b1_1
        ' The PDF button sits inside the Export To submenu, so the user reaches it through Report,
        ' then Export To, then PDF.
        ExportTo.AddItems(New BarButtonItem() {b1_pdf})
        AddHandler b1_pdf.ItemClick, AddressOf PdfItem

        pm.ItemLinks.AddRange(New BarItem() {Prin1, ExportTo})
        bt_Report.DropDownControl = pm


        rpg_Action = New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        rpg_Action.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {bt_Design})

        Dim rpg_Refresh As RibbonPageGroup
        Dim bt_Refresh As New BarButtonItem

        bt_Refresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bt_Refresh.Caption = "Refresh"
        bt_Refresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")

        Dim Bu As DevExpress.XtraBars.BarButtonItem
        Bu = bt_Refresh
        rpg_Refresh = New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        rpg_Refresh.ItemLinks.AddRange(New BarItem() {Bu})
        ' Refreshh takes no parameters; Visual Basic's relaxed delegate conversion still lets it
        ' handle ItemClick.
        AddHandler Bu.ItemClick, AddressOf Refreshh

        Dim rpg_Export_To_Excel As RibbonPageGroup
        rpg_Export_To_Excel = New RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        Dim bt_Export_To_Excel As New BarButtonItem
        bt_Export_To_Excel.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bt_Export_To_Excel.Caption = "Export To Excel"
        bt_Export_To_Excel.LargeGlyph = New Bitmap("Images\ExportExcel.png")
        AddHandler bt_Export_To_Excel.ItemClick, AddressOf exportexcel
        rpg_Export_To_Excel.ItemLinks.AddRange(New BarItem() {bt_Export_To_Excel})


        Dim bt_Clear_Sort As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        ' These small glyphs are looked up by key in the form's ImageCollection1, not loaded from
        ' the Images folder like the large buttons.
        bt_Clear_Sort.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        bt_Clear_Sort.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim bt1 As BarButtonItem
        bt1 = bt_Clear_Sort
        AddHandler bt1.ItemClick, AddressOf bt1_ItemClick

        Dim bt_ClearGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        bt_ClearGroup.Glyph = ImageCollection1.Images("GroupItems.png")
        bt_ClearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim bt2 As BarButtonItem
        bt2 = bt_ClearGroup
        AddHandler bt2.ItemClick, AddressOf bt2_ItemClick


        ' Clicking this button runs bt3_ItemClick, which empties the filter string and then
        ' reloads.
        Dim bt_ClearFiltAndGroup As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        bt_ClearFiltAndGroup.Glyph = ImageCollection1.Images("FilterClear.png")
        bt_ClearFiltAndGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        Dim bt3 As BarButtonItem
        bt3 = bt_ClearFiltAndGroup
        AddHandler bt3.ItemClick, AddressOf bt3_ItemClick

        Dim rpg_Additional As RibbonPageGroup
        rpg_Additional = New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        rpg_Additional.ItemLinks.AddRange(New BarItem() {bt_ClearGroup, bt_Clear_Sort, bt_ClearFiltAndGroup})

        Dim bei_FixedGroupTop As New BarEditItem
        ' Initial check states: Fixed Group Top starts unchecked (the grid's fixed groups are off),
        ' Show Footer checked and Smooth Scrolling checked.
        bei_FixedGroupTop.EditValue = False
        bei_FixedGroupTop.EditWidth = 110
        bei_FixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bei_FixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
        chkFixedGroupTop = bei_FixedGroupTop
        Me.chkFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
        AddHandler Me.chkFixedGroupTop.Edit.EditValueChanged, AddressOf Me.FixedGroupTop_EditValueChanged

        Dim bei_ShowFooter As New BarEditItem
        bei_ShowFooter.EditValue = True
        bei_ShowFooter.EditWidth = 110
        bei_ShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bei_ShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
        ' Assigned before AddHandler, which attaches through this field.
        Me.chkShowFooter = bei_ShowFooter
        Me.chkShowFooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler Me.chkShowFooter.Edit.EditValueChanged, AddressOf Me.ShowFooter_EditValueChanged


        Dim bei_SmoothScrolling As New BarEditItem
        bei_SmoothScrolling.EditValue = True
        bei_SmoothScrolling.EditWidth = 110
        bei_SmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        bei_SmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
        Me.chkSmoothScrolling = bei_SmoothScrolling
        Me.chkSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
        AddHandler Me.chkSmoothScrolling.Edit.EditValueChanged, AddressOf Me.SmoothScrolling_EditValueChanged

        Dim rpg_View As RibbonPageGroup
        rpg_View = New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        rpg_View.ItemLinks.AddRange(New BarItem() {Me.chkShowFooter, Me.chkFixedGroupTop, Me.chkSmoothScrolling})

        ' The groups appear on the page in the order added: Action, Refresh, Export To Excel,
        ' View, Additional.
        ownPage.Groups.AddRange(New RibbonPageGroup() {rpg_Action, rpg_Refresh, rpg_Export_To_Excel, rpg_View, rpg_Additional})
        ' The category is added only after its page is fully populated, and then the page is
        ' selected so the ribbon switches to it.
        Startup.RibbonControl1.PageCategories.Add(rpcOWNPAGE)
        Startup.RibbonControl1.SelectedPage = ownPage

    End Sub
    Private Sub ExporttoItem()
        Try

            ' When the grid has no rows, nothing is exported and no dialog opens.
            If GridView1.RowCount > 0 Then


                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "EXPORTTOINVENTORYCLOSINGBALANCERPT"

                ' The suggested file name is the fixed prefix plus a day_month_year and
                ' hour_minute stamp, so exports taken in different minutes get different default
                ' names.
                SaveFileDialog1.FileName = "EXPORTTOINVENTORYCLOSINGBALANCERPT" & Date.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then
                        ' ExportToXls writes what the view currently shows, so any active sorting,
                        ' grouping and filtering carry into the file.
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())

                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If

        Catch ex As Exception
            ' The log line holds the message and the tail of the stack trace. AppendAllText
            ' creates log.txt if it is absent, but the Setting folder must already exist.
            Call System.IO.File.AppendAllText(Application.StartupPath & "\\Setting" & "\\log.txt", Environment.NewLine & "Export To " & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    ''' <summary>
    ''' Re-runs the report query. Parameter index 0 takes the company code and index 1 takes the
    ''' date chosen in DateEdit1, so both must match the order in which the query declares its
    ''' parameters. The XpoProvider prefix tells the data source which SQL provider to use with the
    ''' stored connection string, and Fill runs the query and loads its result.
    ''' </summary>
    Sub refresh()
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime

        SqlDataSource1.Fill()
    End Sub
    Private Sub Sales_ItemWise_Report_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The task only posts work back through Invoke, so the whole body runs on the UI
            ' thread, which the ribbon and grid need. Exceptions thrown in there never reach the
            ' outer Catch, which is why the inner Try logs them itself and stops the animation on
            ' both paths.
            System.Threading.Tasks.Task.Run(Sub()
                                                Me.Invoke(New MethodInvoker(Sub()
                                                                            Try
                                                                                ' The date is set before refresh so that the first
                                                                                ' query already uses today's date.
                                                                                DateEdit1.DateTime = Now.Date
                                                                                CreateOwnPage(New String() {
                                                                        "ClosingBalReport",
                                                                        "ctrClosingBalReport"},
                                                                    Color.FromArgb(146, 200, 152),
                                                                    New String() {
                                                                        "Closing Balance Report",
                                                                        "pagesforClosingBalReport"}
                                                             )
                                                                                refresh()
                                                                                Call GlobalModule.StopAnimation()
                                                                            Catch exLoad As Exception
                                                                                Call GlobalModule.StopAnimation()
                                                                                Call System.IO.File.AppendAllText(Application.StartupPath & "\\Setting" & "\\log.txt", Environment.NewLine & "INVENTORY CLOSING BALANCE REPORT LOAD" & Environment.NewLine & exLoad.ToString & exLoad.StackTrace.Substring(exLoad.StackTrace.LastIndexOf("c")))
                                                                            End Try
                                                                            End Sub
                                                                      ))
                                            End Sub
                                                              )
        Catch ex As Exception
            Call System.IO.File.AppendAllText(Application.StartupPath & "\\Setting" & "\\log.txt", Environment.NewLine & "INVENTORY CLOSING BALANCE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try

            ' refresh runs first, so the rules below are added even when the query has just
            ' reloaded the data.
            refresh()
            ' These rules colour the ClosingStock cell by its sign. A value of -3 matches the
            ' first rule and shows red bold. A value of 5 matches the second rule and shows green
            ' bold. A value of 0 matches neither and keeps the default look.
            Dim FormatRule1 As GridFormatRule = New GridFormatRule()
            Dim FormatConditionRuleExpression4 As FormatConditionRuleExpression = New FormatConditionRuleExpression()
            FormatRule1.Column = colClosingStock
            FormatConditionRuleExpression4.PredefinedName = "Red Bold Text"
            FormatConditionRuleExpression4.Expression = "[ClosingStock] < 0"
            FormatRule1.Rule = FormatConditionRuleExpression4
            Me.GridView1.FormatRules.Add(FormatRule1)

            Dim FormatRule2 As GridFormatRule = New GridFormatRule()
            Dim FormatConditionRuleExpression5 As FormatConditionRuleExpression = New FormatConditionRuleExpression()
            FormatRule2.Column = colClosingStock
            FormatConditionRuleExpression5.PredefinedName = "Green Bold Text"
            FormatConditionRuleExpression5.Expression = "[ClosingStock] > 0"
            FormatRule2.Rule = FormatConditionRuleExpression5
            Me.GridView1.FormatRules.Add(FormatRule2)

        Catch ex As Exception
            Call System.IO.File.AppendAllText(Application.StartupPath & "\\Setting" & "\\log.txt", Environment.NewLine & "INVENTORY CLOSING BALANCE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#Region "Pratical Code"

    Private Sub bt_Design_ItemClick(sender As Object, e As ItemClickEventArgs)

        ' This runs when the user clicks the main part of the Report button, not its arrow.
        GridView1.ShowPrintPreview()
    End Sub
    Private Sub QuickPrintItem(sender As Object, e As ItemClickEventArgs)
        ' Print sends the grid straight to the printer without a preview.
        GridView1.Print()
    End Sub
    Private Sub PdfItem(sender As Object, e As ItemClickEventArgs)
        SaveFileDialog1.Filter = "PDF File|*.pdf"
        SaveFileDialog1.FileName = "EXPORTTOINVENTORYCLOSINGBALANCERPT" & Date.Now.ToString("dd_MM_yyyyHH_mm")
        ' The export runs only when the dialog is confirmed with a non-empty name.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK AndAlso SaveFileDialog1.FileName.Length > 0 Then
            GridView1.ExportToPdf(SaveFileDialog1.FileName)
        End If
    End Sub
    Private Sub Refreshh()
        refresh()
    End Sub
    Private Sub exportexcel(sender As Object, e As ItemClickEventArgs)
        ExporttoItem()
    End Sub
    Private Sub bt1_ItemClick(sender As Object, e As ItemClickEventArgs)
        ' Each clear is followed by refresh, so the grid reloads from the database with the
        ' current company code and date.
        GridView1.ClearSorting()
        refresh()

    End Sub
    Private Sub bt2_ItemClick(sender As Object, e As ItemClickEventArgs)
        GridView1.ClearGrouping()
        refresh()
    End Sub
    Private Sub bt3_ItemClick(sender As Object, e As ItemClickEventArgs)
        ' An empty filter string removes every column filter at once.
        GridView1.ActiveFilterString = ""
        refresh()

    End Sub
    ''' <summary>
    ''' These fields are set only inside CreateOwnPage. Until it runs they are Nothing, and the
    ''' ApplySmoothScrolling below would fail on chkSmoothScrolling.
    ''' </summary>
    Private chkFixedGroupTop As DevExpress.XtraBars.BarEditItem
    Private chkShowFooter As DevExpress.XtraBars.BarEditItem
    Private chkSmoothScrolling As DevExpress.XtraBars.BarEditItem
    Private Sub FixedGroupTop_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The event comes from the repository check editor, so sender is the live editor and not
        ' the BarEditItem.
        Me.ApplyFixedGroupTop(sender)

    End Sub
    Private Sub ApplyFixedGroupTop(ByVal sender As Object)
        ' The editor's EditValue is already the new checked state when this event fires, and CBool
        ' turns it into True or False.
        If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
            Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
            Return
        End If
        Me.GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False

    End Sub
    Private Sub ShowFooter_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ApplyShowFooter(sender)

    End Sub
    Private Sub ApplyShowFooter(ByVal sender As Object)
        ' A checked box shows the grid footer and an unchecked box hides it; the box starts
        ' checked.
        If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
            Me.GridView1.OptionsView.ShowFooter = True
            Return
        End If
        Me.GridView1.OptionsView.ShowFooter = False

    End Sub
    Private Sub SmoothScrolling_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.ApplySmoothScrolling()

    End Sub
    ''' <summary>
    ''' Unlike the two handlers above, this one reads the value from the chkSmoothScrolling field
    ''' rather than from sender.
    ''' </summary>
    Private Sub ApplySmoothScrolling()

        If Me.chkSmoothScrolling.EditValue = False Then
            Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
            Return
        End If
        Me.GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False

    End Sub


#End Region
End Class
