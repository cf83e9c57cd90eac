' Shows company-scoped pre-card records as tiles, with a detail grid and a summary chart, and
' builds its own ribbon category for creating, adjusting, deleting, printing and notifying. On
' load, CreateOwnPage builds the ribbon before Refresh fills both SQL data sources for the current
' _CompanyCode. Clicking a tile fills the detail table for that tile's PreCardNo. Delete removes
' the selected master row and its matching detail rows. The Adjust button puts the selected id in
' the shared EditRecordID before it builds the entry form, and Refresh runs again once the form
' call returns.
Imports JalteNix.NewsDBMLDataContext
Imports DevExpress
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Tile
Public Class FrmPreCard
    ''' <summary>
    ''' Each array argument is used as {caption, name}: index 0 is the caption and index 1 is the
    ''' Name. A category whose Name matches is removed first, so opening the form again replaces the
    ''' category rather than adding a second copy.
    ''' </summary>
    Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())

        GlobalModule.HideAllHeader()

        ' The True argument makes the category visible when it is created.
        Dim RibbonPageCategory As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
        Dim RibbonPage As New RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}

        ' Enumeration stops with Exit For right after the first removal, so the loop never carries
        ' on over a collection it has just changed.
        For Each item As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If item.Name = RibbonPageCategory.Name Then
                Startup.RibbonControl1.PageCategories.Remove(item)
                Exit For
            End If
        Next

        Startup.RibbonControl1.SelectedPage = RibbonPage
        RibbonPageCategory.Pages.Add(RibbonPage)

        Dim NewPageGroup As New RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        ' Each bar item takes a fresh Id from the ribbon's shared BarManager. Glyphs load from
        ' relative "Images\" paths, which resolve against the process's current directory.
        Dim NewPageGroup_NewCustomer As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "New" & vbCrLf & "PreCard", .LargeGlyph = New Bitmap("Images\Version_32x32.png")}
        ' After the call that opens a New-mode entry form returns, Refresh refills the tile data.
        AddHandler NewPageGroup_NewCustomer.ItemClick, Sub()
                                                           Child(New FrmPreCardEntry(Mode.NewRow), False)
                                                           Refresh()
                                                       End Sub

        NewPageGroup.ItemLinks.AddRange(New XtraBars.BarItem() {NewPageGroup_NewCustomer})
        RibbonPage.Groups.Add(NewPageGroup)

        Dim DeletePageGroup As New RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Dim DeletePageGroup_DeleteCustomer As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Remove", .LargeGlyph = New Bitmap("Images\Delete_32x32.png")}
        ' Nothing is deleted unless CheckRow passes for the "id" field of TileView1 and the user
        ' confirms the question.
        AddHandler DeletePageGroup_DeleteCustomer.ItemClick, Sub()
                                                                 If GlobalModule.CheckRow(TileView1, "id") Then
                                                                     If GlobalModule.Question("Are you sure to delete this record?") Then

                                                                         ' The selected id is stored in the shared
                                                                         ' EditRecordID and then used as the key for the
                                                                         ' master lookup.
                                                                         EditRecordID = GlobalModule.GetRowValue(TileView1, colid2)

                                                                         Dim db As New NewsDBMLDataContext
                                                                         ' The master row and its detail rows are marked for
                                                                         ' deletion in one context and committed together by
                                                                         ' a single SubmitChanges.
                                                                         Dim query = (From i In db.PrecardMasters Where i.id = EditRecordID).FirstOrDefault
                                                                         db.PrecardMasters.DeleteOnSubmit(query)

                                                                         ' Detail rows are matched by PreCardNo, which is
                                                                         ' read from the same selected tile, not by the
                                                                         ' master id.
                                                                         Dim PreCardNo As String = GlobalModule.GetRowValue(TileView1, colPreCardNo)

                                                                         ' AsEnumerable makes the PreCardNo and company filter run in
                                                                         ' memory after every detail row has been loaded.
                                                                         ' All matches are submitted with the master row.
                                                                         Dim query1 = (From i In db.PerCard_listDetails.AsEnumerable Where i.PreCardNo = PreCardNo And i.Company_ID = _CompanyCode)
                                                                         For Each Item As PerCard_listDetail In query1
                                                                             db.PerCard_listDetails.DeleteOnSubmit(Item)
                                                                         Next
                                                                         ' If SubmitChanges throws, nothing is refilled,
                                                                         ' because Refresh comes after it.
                                                                         db.SubmitChanges()

                                                                         Refresh()
                                                                     End If
                                                                 End If
                                                             End Sub

        DeletePageGroup.ItemLinks.AddRange(New XtraBars.BarItem() {DeletePageGroup_DeleteCustomer})
        RibbonPage.Groups.Add(DeletePageGroup)

        Dim ChangePageGroup As New RibbonPageGroup("Change") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Dim EditPageGroup_EditCustomer As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Adjust", .LargeGlyph = New Bitmap("Images\Convert_32x32.png")}
        ' Adjust runs the same row check as Delete but asks no confirmation.
        AddHandler EditPageGroup_EditCustomer.ItemClick, Sub()

                                                             If CheckRow(TileView1, "id") Then

                                                                 ' EditRecordID is assigned before the Adjust-mode
                                                                 ' FrmPreCardEntry is constructed.
                                                                 EditRecordID = GetRowValue(TileView1, colid2)

                                                                 Child(New FrmPreCardEntry(Mode.Adjust), False)
                                                                 Refresh()

                                                             End If
                                                         End Sub

        ChangePageGroup.ItemLinks.AddRange(New XtraBars.BarItem() {EditPageGroup_EditCustomer})
        RibbonPage.Groups.Add(ChangePageGroup)

        Dim ActionsPageGroup As New RibbonPageGroup("Actions") With {.ShowCaptionButton = False, .AllowTextClipping = False}

        Dim AdvancePageGroup As New RibbonPageGroup("Advance") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        Dim AdvancePageGroup_RefreshCustomer As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}
        ' Refresh takes no parameters, so VB relaxes it to match the ItemClick handler signature.
        AddHandler AdvancePageGroup_RefreshCustomer.ItemClick, AddressOf Refresh
        Dim AdvancePageGroup_ClearCustomer As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Clear", .Glyph = New Bitmap("Images\SlicerClearFilter.png")}
        Dim AdvancePageGroup_ReapplyFilterCustomer As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Reapply", .Glyph = New Bitmap("Images\FilterReapply.png")}
        Dim AdvancePageGroup_CustomFilterCustomer As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId(), .Caption = "Custom Filter", .Glyph = New Bitmap("Images\AdvancedFilterDialog.png")}
        AdvancePageGroup.ItemLinks.AddRange(New XtraBars.BarItem() {AdvancePageGroup_RefreshCustomer, AdvancePageGroup_ClearCustomer, AdvancePageGroup_ReapplyFilterCustomer, AdvancePageGroup_CustomFilterCustomer})

        ' In DropDown style with ActAsDropDown set to False, the main part of the button raises
        ' ItemClick and opens the print preview, while the arrow opens popupMenu3.
        Dim IDCardProcess As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
        With IDCardProcess
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
            .ButtonStyle = XtraBars.BarButtonStyle.DropDown
            .ActAsDropDown = False
        End With
        AddHandler IDCardProcess.ItemClick, Sub()
                                                GridView1.ShowPrintPreview()
                                            End Sub
        Dim popupMenu3 As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
        Dim IDCardProcess_PrintListRangeCustomer As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New Bitmap("Images\PrintListRange (2).png")}
        AddHandler IDCardProcess_PrintListRangeCustomer.ItemClick, Sub()
                                                                       GridView1.Print()
                                                                   End Sub

        ' The submenu holds the PDF item, but of the menus shown only popupMenu3's Quick Print is
        ' linked.
        Dim IDCardProcess_ExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}
        Dim IDCardProcess_ExportTo_ExportPdf As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}
        With IDCardProcess_ExportTo_ExportPdf
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        End With
        IDCardProcess_ExportTo.AddItems({IDCardProcess_ExportTo_ExportPdf})

        popupMenu3.ItemLinks.AddRange(New XtraBars.BarItem() {IDCardProcess_PrintListRangeCustomer})
        ' This has to follow the AddRange above so the drop-down opens an already-filled menu.
        IDCardProcess.DropDownControl = popupMenu3
        ActionsPageGroup.ItemLinks.AddRange(New XtraBars.BarItem() {IDCardProcess})

        RibbonPage.Groups.Add(ActionsPageGroup)
        RibbonPage.Groups.Add(AdvancePageGroup)

        ' The three check items start as Fixed Group Top checked, Show Footer unchecked and Smooth
        ' Scrolling checked.
        Dim IDCardProcess_RowIndicatorCustomer As New XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
        With IDCardProcess_RowIndicatorCustomer
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
            .Edit.Appearance.BackColor = Color.Transparent
        End With
        Dim IDCardProcess_FooterCustomer As New XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 110}
        With IDCardProcess_FooterCustomer
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
            .Edit.Appearance.BackColor = Color.Transparent
        End With
        Dim IDCardProcess_ColumnAutoScroll As New XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
        With IDCardProcess_ColumnAutoScroll
            .Id = Startup.RibbonControl1.Manager.GetNewItemId
            .Edit = New XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
            .Edit.Appearance.BackColor = Color.Transparent
        End With
        Dim ViewPageGroup As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
        ViewPageGroup.ItemLinks.AddRange(New XtraBars.BarItem() {IDCardProcess_FooterCustomer, IDCardProcess_RowIndicatorCustomer, IDCardProcess_ColumnAutoScroll})
        RibbonPage.Groups.Add(ViewPageGroup)


        ' ShowCaptionButton is True here only, so this is the one group whose caption button shows
        ' the settings menu.
        Dim SMSEmailPageGroup As New RibbonPageGroup("Notify") With {.ShowCaptionButton = True, .AllowTextClipping = False}

        Dim PopMenu As New PopupMenu(Startup.RibbonControl1.Manager)

        Dim MailSetting As New BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}

        AddHandler MailSetting.ItemClick, Sub()
                                              Child(My.Forms.Email_Manager, False)
                                          End Sub

        Dim SmsSetting As New BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
        AddHandler SmsSetting.ItemClick, Sub()
                                             RibbonClass.SMSMMANAGER()
                                         End Sub

        PopMenu.AddItem(MailSetting)
        PopMenu.AddItem(SmsSetting)
        ' The same PopMenu instance is reused on each click, and the cursor position is read at
        ' the time of the click.
        AddHandler SMSEmailPageGroup.CaptionButtonClick, Sub()
                                                             ' One menu, built above, is shown at the cursor on every caption-button click.
                                                             PopMenu.ShowPopup(MousePosition)

                                                         End Sub

        Dim sendMessageButton As New BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Send" & vbCrLf & "Message", .LargeGlyph = New Bitmap("Images\custom mail 2.png")}

        Dim RecentMessage As New BarSubItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}

        ' AllowHtmlText lets the <size>, <color> and <br> tags render as a large title over a gray
        ' second line, and WordWrap lets long menu text wrap.
        Dim BarMenu0 As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True, .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")}
        BarMenu0.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Dim BarMenu As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {.Glyph = New Bitmap("Images\MailMergeStartLabels.png"), .AllowHtmlText = DevExpress.Utils.DefaultBoolean.True}
        BarMenu.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        RecentMessage.AddItem(BarMenu)
        RecentMessage.AddItem(BarMenu0)

        SMSEmailPageGroup.ItemLinks.AddRange(New XtraBars.BarItem() {sendMessageButton, RecentMessage})
        RibbonPage.Groups.Add(SMSEmailPageGroup)

        ' The category is added to the ribbon only after all its groups are built, and this is
        ' where the page set as SelectedPage joins the control.
        Startup.RibbonControl1.PageCategories.Add(RibbonPageCategory)

    End Sub

    Private Sub frminventory_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The color 207, 78, 81 tints the category header.
        CreateOwnPage({"PreCarddetail", "ctrPrecardmanage"}, Color.FromArgb(207, 78, 81), {"PreCard", "pagePreCard"})

        ' Data is loaded after the ribbon exists and before the grid setup call.
        Refresh()

        GridMajorProperty(GridView1, False, GridDesign.Advancedwithoutdatatype, True)
        StopAnimation()
    End Sub


    ''' <summary>
    ''' When the await throws, only "ERR" is shown, and the detail table is left as it was before
    ''' the fill.
    ''' </summary>
    Private Async Sub TileView1_ItemClick(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView1.ItemClick
        Try
            ' Invoke moves the fill back onto the UI thread, so the task only defers it. An
            ' exception thrown inside is rethrown by Await and caught by the Catch below.
            Await Task.Run(Sub()
                         ' Fill replaces the PerCard_listDetail table's contents with rows for
                         ' _CompanyCode and the selected PreCardNo.
                         Invoke(Sub()
                                    PreCardDetailTableAdapter.Fill(Me.DrateNex_OfficeDataSet.PerCard_listDetail,
                                                                   _CompanyCode, GetRowValue(TileView1, colPreCardNo))

                                End Sub)
                     End Sub)
        Catch ex As Exception
            Msg("ERR")
        End Try
    End Sub


    ''' <summary>
    ''' Tiles are colored by the sign of the CreditDebit value, and elements 1 and 3 must exist on
    ''' each tile. Any exception is swallowed, and the tile then keeps whatever was set before the
    ''' exception.
    ''' </summary>
    Private Sub TileView1_ItemCustomize(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemCustomizeEventArgs)

        Try

            ' A value of 0 enters this branch too. For example, -5 gives orange-red text and the
            ' QuickStep flag, while 12 takes the ElseIf branch and gets the FlagNextWeek image
            ' with gray-green text.
            If TileView1.GetRowCellValue(e.RowHandle, colCreditDebit) <= 0.0 Then
                e.Item.Elements(3).Appearance.Normal.ForeColor = Color.FromArgb(255, 146, 108)

                e.Item.Elements(1).Appearance.Normal.ForeColor = Color.OrangeRed

                e.Item.Elements(3).Image = New Bitmap("Images\QuickStepTemplateFlagAndMove.png")

            ElseIf TileView1.GetRowCellValue(e.RowHandle, colCreditDebit) > 0.0 Then
                e.Item.Elements(3).Image = New Bitmap("Images\FlagNextWeek.png")

                e.Item.Elements(3).Appearance.Normal.ForeColor = Color.FromArgb(121, 169, 153)

                e.Item.Elements(1).Appearance.Normal.ForeColor = Color.FromArgb(106, 106, 106)
            End If

            ' This check runs after the If/ElseIf above, so a value of 0 first gets the negative
            ' styling and then has it overwritten here with gray "Empty" text and the FlagThisWeek
            ' image.
            If TileView1.GetRowCellValue(e.RowHandle, colCreditDebit) = 0.0 Then
                e.Item.Elements(3).Text = ""
                e.Item.Elements(3).Image = Nothing
                e.Item.Elements(3).Appearance.Normal.ForeColor = Color.Gray
                e.Item.Elements(3).Text = "Empty"
                e.Item.Elements(1).Appearance.Normal.ForeColor = Color.FromArgb(178, 178, 178)
                e.Item.Elements(3).Image = New Bitmap("Images\FlagThisWeek.png")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns, as Object, the SummaryValue of the column's first summary item. It throws if the
    ''' column has no summary, and the caller's Try catches that.
    ''' </summary>
    Function GetTotal(col As GridColumn)
        Return col.Summary(0).SummaryValue
    End Function

    ''' <summary>
    ''' The chart is rebuilt each time the row count changes, so its points always follow the
    ''' current summary totals.
    ''' </summary>
    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        Try
            ' Clearing first keeps points from piling up across repeated rebuilds.
            ChartControl1.Series(0).Points.Clear()

            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Sale", GetTotal(colCredit)))
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Purchase", GetTotal(colDebit)))
            ' The Available point is added only when the total's text holds no minus sign. For
            ' example, a total of -250 leaves the chart with only Sale and Purchase.
            If Not GetTotal(colCreditDebit2).ToString.Contains("-") Then
                ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Available", GetTotal(colCreditDebit2)))
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit1.EditValueChanged
        Try
            ' Single quotes are doubled so typed text stays inside the criteria literal. For
            ' example, O'B becomes [PreCardNo] LIKE '%O''B%', which matches any PreCardNo
            ' containing O'B.
            TileView1.ActiveFilterString = "[PreCardNo] LIKE '%" & TextEdit1.Text.Replace("'", "''") & "%'"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shadows hides Control.Refresh, so each Refresh() call on this form reloads data instead of
    ''' only repainting. The method is Async Sub without Await, so callers cannot wait for it to
    ''' finish.
    ''' </summary>
    Public Shadows Async Sub Refresh()
        ' The stored connection string gets a leading XpoProvider=MSSqlServer; key so that the
        ' DevExpress SqlDataSource picks the SQL Server provider.
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Only the first parameter of the first query in each source is set, and both take the
        ' current _CompanyCode.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        ' Both sources are filled one after the other on the calling thread.
        SqlDataSource1.Fill()
        SqlDataSource2.Fill()
    End Sub

End Class
