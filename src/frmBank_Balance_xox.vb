' Builds and shows a contextual ribbon page for a bank balance grid form, then loads the grid's
' data when the form opens. The Load handler first configures GridView1, then calls CreateOwnPage,
' then binds the company code and connection string to SqlDataSource1 and fills it. CreateOwnPage
' queues the ribbon construction with BeginInvoke, so the data fill runs before the page exists.
' The queued work replaces any category with the same name and wires buttons that open other forms
' or act on GridView1. It adds the finished category to Startup.RibbonControl1 as its last step.
Imports DevExpress.XtraBars.Ribbon
Public Class frmBank_Balance_xox


    ''' <summary>
    ''' Both string arrays are read as {caption, name}: index 0 is the visible caption and index 1
    ''' is the name used to find an earlier copy, so each needs at least two elements. With the call
    ''' in Load, the category is captioned "Business Ledger" and named "ldguserbalance".
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As System.Drawing.Color, ByVal PageCaptionAndName As String())

        ' Runs synchronously, before any of the queued ribbon work below.
        HideAllHeader()

        ' The page is built on the UI thread after this method returns: the default Startup
        ' instance belongs to the UI thread.
        BeginInvoke(New MethodInvoker(Sub()


                     Dim myPageCategory As RibbonPageCategory
                     ' The third constructor argument makes the category visible as soon as it is
                     ' added to the ribbon.
                     myPageCategory = New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
                     myPageCategory.AutoStretchPageHeaders = True
                     myPageCategory.Name = CategoryCaptionAndName(1)

                     Dim myPage As RibbonPage
                     myPage = New RibbonPage(PageCaptionAndName(0))
                     myPage.Name = PageCaptionAndName(1)
                     ' Looks for a category with the same name so that reopening this form
                     ' replaces the old one instead of stacking a second "Business Ledger"
                     ' category; the loop exits right after removing, so the collection is not
                     ' enumerated after it changes.
                     For Each p As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory
                         If p.Name = myPageCategory.Name Then
                             Startup.RibbonControl1.PageCategories.Remove(p)
                             Startup.RibbonControl1.Pages.Remove(myPage)
                             Exit For
                         End If
                     Next

                     Invoke(Sub()

                                Startup.RibbonControl1.SelectedPage = myPage

                            End Sub)

                     ' The page belongs to the category from here on, so adding the category at
                     ' the end also brings this page onto the ribbon.
                     myPageCategory.Pages.Add(myPage)

                     ' Each item takes a fresh Id from the ribbon's bar manager so that it does
                     ' not clash with items other forms have already registered.
                     Dim btnNew As New DevExpress.XtraBars.BarSubItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "New", .LargeGlyph = Me.SharedImageCollection1.ImageSource.Images("QuickSearchToRecipient.png")}
                     AddHandler btnNew.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                      ' Opens a new form instance each time, so every
                                                      ' click gives a separate window.
                                                      Child(New New_Bank_Ledger("", 0), False)
                                                  End Sub
                     ' The caption uses the DevExpress HTML-like tags, which are only rendered
                     ' because AllowHtmlText is set next; <br> puts the gray description on a
                     ' second line under the title.
                     Dim btnPayForPurchases As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Pay For Purchases</size><br><color=gray>Payment for purchases items")
                     btnPayForPurchases.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
                     ' The glyph is looked up by key in the shared image collection, so the key
                     ' must match an image stored there.
                     btnPayForPurchases.Glyph = Me.SharedImageCollection1.ImageSource.Images("MailSelectNames.png")
                     ' NoWrap keeps the two-line caption from wrapping further inside the "New"
                     ' drop-down menu.
                     btnPayForPurchases.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                     AddHandler btnPayForPurchases.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                                  ' The same expense form is opened here with
                                                                  ' "Purchase" and below with an empty string; that
                                                                  ' argument is the only difference between the two
                                                                  ' menu entries.
                                                                  Child(New frmNew_Expenses("Purchase"), False)
                                                              End Sub

                     Dim btnPayForLocals As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Pay For Locals</size><br><color=gray>Payment for local payrolls")
                     btnPayForLocals.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
                     AddHandler btnPayForLocals.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                               Child(New frmNew_Expenses(""), False)
                                                           End Sub
                     btnPayForLocals.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap


                     ' The two payment buttons appear as the drop-down list of the "New" sub-item
                     ' rather than as separate ribbon buttons.
                     btnNew.AddItems({btnPayForPurchases, btnPayForLocals})
                     Dim rgHeader1 As New RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     rgHeader1.ItemLinks.AddRange(({btnNew}))

                     'HEADER END
                     'ITEMS START


                     Dim btnUpdate As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Adjust", .LargeGlyph = Me.SharedImageCollection1.ImageSource.Images("Convert_32x32.png")}
                     AddHandler btnUpdate.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)

                                                     End Sub

                     Dim btnReport As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
                     btnReport.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     ' The image path is relative, so it resolves against the process's current
                     ' working directory; the Bitmap constructor throws if the file is not there.
                     btnReport.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
                     ' With DropDown style and ActAsDropDown False, the button is split: its main
                     ' part raises ItemClick (print preview), while its arrow opens the popup set
                     ' as DropDownControl.
                     btnReport.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
                     btnReport.ActAsDropDown = False
                     AddHandler btnReport.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                         GridView1.ShowPrintPreview()
                                                     End Sub
                     Dim ReportMenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

                     Dim btnPrint As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
                     btnPrint.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     btnPrint.Glyph = New Bitmap("Images\PrintListRange (2).png")
                     AddHandler btnPrint.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                        GridView1.Print()
                                                    End Sub

                     ' The export sub-item holds the PDF entry.
                     Dim btnExport As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
                     btnExport.Glyph = New Bitmap("Images\SaveHollow.png")

                     Dim btnPDF As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}
                     btnPDF.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     btnPDF.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True

                     btnExport.AddItems({btnPDF})

                     ' The popup holds only Quick Print; it is attached to the Report button's
                     ' arrow on the next line.
                     ReportMenu.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnPrint})
                     btnReport.DropDownControl = ReportMenu

                     Dim rgAction As New RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     rgAction.ItemLinks.AddRange(({btnUpdate, btnReport}))

                     'ITEMS END
                     'REFRESH START

                     Dim btnRef As New DevExpress.XtraBars.BarButtonItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}
                     Dim rbRefresh As New RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     rbRefresh.ItemLinks.AddRange(({btnRef}))

                     'REFRESH END
                     'ADDITIONAL START

                     Dim btnClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = SharedImageCollection1.ImageSource.Images("SortRemoveAllSorts")}
                     AddHandler btnClearSort.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                            GridView1.ClearSorting()
                                                            ' Repaints the form after the grid's sort is
                                                            ' cleared.
                                                            Me.Refresh()
                                                        End Sub

                     Dim btnClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = SharedImageCollection1.ImageSource.Images("GroupItems")}
                     AddHandler btnClearGroup.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                             GridView1.ClearGrouping()
                                                             Me.Refresh()
                                                         End Sub
                     Dim btnClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = SharedImageCollection1.ImageSource.Images("FilterClear")}
                     AddHandler btnClearFilter.ItemClick, Sub(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
                                                              ' An empty filter string removes every active filter
                                                              ' from the view.
                                                              GridView1.ActiveFilterString = ""
                                                              Me.Refresh()
                                                          End Sub
                     Dim rbAdditional As New RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     rbAdditional.ItemLinks.AddRange(({btnClearGroup, btnClearSort, btnClearFilter}))
                     'ADDITIONAL END

                     'VIEW START

                     Dim btnFixedGroupTop As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
                     btnFixedGroupTop.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     btnFixedGroupTop.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
                     ' A transparent back color lets the check box take on the ribbon's
                     ' background.
                     btnFixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler btnFixedGroupTop.Edit.EditValueChanged, Sub()

                                                                            If btnFixedGroupTop.EditValue = False Then GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True Else GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                        End Sub
                     Dim btnShowFooter As New DevExpress.XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 110}
                     btnShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     btnShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
                     btnShowFooter.Edit.Appearance.BackColor = Color.Transparent
                     ' Reads the new state from the sender, the in-place editor that changed, and
                     ' converts it with CBool, so a checked box turns the grid footer on and an
                     ' unchecked one turns it off.
                     AddHandler btnShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)

                                                                         If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then GridView1.OptionsView.ShowFooter = True Else GridView1.OptionsView.ShowFooter = False
                                                                     End Sub

                     ' Starts checked, like Fixed Group Top; Show Footer above starts unchecked.
                     Dim btnSmoothScrolling As New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
                     btnSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     btnSmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
                     btnSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler btnSmoothScrolling.Edit.EditValueChanged, Sub()

                                                                              If btnSmoothScrolling.EditValue = False Then GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True Else GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                          End Sub
                     Dim rbView As New RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     rbView.ItemLinks.AddRange(({btnShowFooter, btnFixedGroupTop, btnSmoothScrolling}))

                     'VIEW END

                     'ADD GROUP TO PAGE
                     myPage.Groups.AddRange(({rgHeader1, rgAction, rbRefresh, rbView, rbAdditional}))

                     Invoke(Sub()


                                ' Adding the category last means it only shows once all groups and
                                ' handlers are in place.
                                Startup.RibbonControl1.PageCategories.Add(myPageCategory)
                            End Sub)
                 End Sub))
    End Sub

    Private Sub frmBank_Balance_xox_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid is configured before the ribbon page is queued and before any data arrives.
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        CreateOwnPage({"Business Ledger", "ldguserbalance"}, Color.FromArgb(196, 101, 199), {"Balance", "blanacepage"})
        ' Puts the company code into the first parameter of the first query, so that query must
        ' declare at least one parameter. The value must be set before Fill runs two lines below.
        Me.SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        ' The "XpoProvider=MSSqlServer;" prefix tells the DevExpress data source which provider to
        ' use; the rest of the connection string comes from the application settings.
        Me.SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
        ' Fill runs now, while the ribbon page queued by CreateOwnPage is built only after this
        ' handler returns.
        Me.SqlDataSource1.Fill()
    End Sub
End Class
