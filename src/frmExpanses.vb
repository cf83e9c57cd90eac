' Lists expense records for the current company code, shown in GridControl1 either as GridView1
' with a side NavBarControl1 for quick grouping and sorting, or as TileView1 cards, and adds its
' own contextual page to the Startup ribbon. Load applies the grid layout, queues the ribbon
' build, then creates nav bar items from GridView1's columns, so those columns must exist by then.
' Ribbon buttons call private handlers. Receipt printing, export and mail or SMS notification all
' go through Reporting, which reads the focused row's id. Editing first stores the selected row's
' id in the shared EditRecordID field through checkrowreductionandgeteditrecordid, then replaces
' it with the linked purchase invoice id.
Imports DevExpress.Office.Utils
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

''' <summary>
''' The constructor only loads data; the ribbon page and the nav bar items are built in the Load
''' handler.
''' </summary>
Public Class frmExpanses
    Public Sub New()
        InitializeComponent()
        ' refresh runs after InitializeComponent because it uses SqlDataSource1, which the
        ' designer code creates; the data is therefore loaded before Load fires.
        refresh()
    End Sub
    ''' <summary>
    ''' Re-runs the data source query. The Refresh ribbon button and each Clear action call it, and
    ''' so do the New actions after their child form returns.
    ''' </summary>
    Private Sub refresh()
        ' The provider key is added in front for the DevExpress data source, while EditExpense
        ' opens the same setting through SqlClient without it. The string is reassigned on every
        ' call, so it stays in step with the setting.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' The value goes to the first parameter of the first query and must be set before Fill,
        ' which runs the query with it.
        SqlDataSource1.Queries.Item(0).Parameters.Item(0).Value = _CompanyCode
        SqlDataSource1.Fill()

    End Sub
    Private Sub LoadMenu()

    End Sub
    ''' <summary>
    ''' Fills NavBarControl1 with three groups whose captions NavBarControl1_LinkClicked compares
    ''' against. It adds one item per GridView1 column, captioned with the column's field name,
    ''' which is how the click handler finds the column again.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        NavBarGroup1.Caption = "Group"
        NavBarGroup1.LargeImage = SharedImageCollection1.ImageSource.Images.Item("GroupLevel.png")

        Dim NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        NavBarGroup2.Caption = "Sort (A-Z)"
        NavBarGroup2.LargeImage = SharedImageCollection1.ImageSource.Images.Item("SortUp.png")

        Dim NavBarGroup3 As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        NavBarGroup3.Caption = "Sort (Z-A)"
        NavBarGroup3.LargeImage = SharedImageCollection1.ImageSource.Images.Item("SortDown.png")
        For Each GridColumn As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim NavBarItem1 As DevExpress.XtraNavBar.NavBarItem = NavBarControl1.Items.Add
            NavBarItem1.Caption = GridColumn.FieldName
            ' Columns typed as DateTime get a clock image; the check compares the full type name,
            ' System.DateTime.
            If GridColumn.ColumnType.ToString = "System.DateTime" Then
                NavBarItem1.SmallImage = SharedImageCollection1.ImageSource.Images.Item("Time_16x16")
            End If
            ' The field name is lowercased before matching, so a column named ID or Id hits the
            ' first case: it still gets an item but no link in any group. Every other column is
            ' linked into all three groups, so one item shows under each of them.
            Select Case GridColumn.FieldName.ToLower
                Case "id", "Company Code"
                Case Else
                    NavBarGroup2.ItemLinks.Add(NavBarItem1)
                    NavBarGroup3.ItemLinks.Add(NavBarItem1)
                    NavBarGroup1.ItemLinks.Add(NavBarItem1)
            End Select
        Next
        NavBarControl1.Groups.Add(NavBarGroup1)
        NavBarControl1.Groups.Add(NavBarGroup2)
        NavBarControl1.Groups.Add(NavBarGroup3)
    End Sub
    ''' <summary>
    ''' Returns False when CheckRow rejects the active view. Otherwise it stores the focused row's
    ''' colid value in the shared EditRecordID field and returns it. The result is untyped, and
    ''' EditExpense compares it with False: an id of 0 also converts to False, so it counts the same
    ''' as no row.
    ''' </summary>
    Function checkrowreductionandgeteditrecordid()

        ' The row comes from whichever view is current in GridControl1, so the result follows the
        ' Card/list switch made in OfficeNavigationBar1_ItemClick.
        If GridControl1.MainView Is GridView1 Then
            If CheckRow(GridView1) = False Then
                Return False
            Else
                EditRecordID = GetRowValue(GridView1, colid)
                Return EditRecordID
            End If
        Else
            If CheckRow(TileView1) = False Then
                Return False
            Else
                EditRecordID = GetRowValue(TileView1, colid)
                Return EditRecordID
            End If
        End If

    End Function
    ''' <summary>
    ''' Runs one receipt action for the focused record: print, preview, mail, SMS, or export to a
    ''' file chosen through SaveFile. Task.Run hands the work to the thread pool and Invoke marshals
    ''' it straight back to the UI thread. The whole body therefore runs on the UI thread, but only
    ''' after the ribbon click handler has returned.
    ''' </summary>
    Function Reporting(Mode As Reporting)
        Task.Run(Sub()
                     Invoke(Sub()
                                Dim ExpensesID As Integer

                                Try
                                    ' The cast to GridView throws when TileView1 is the main view,
                                    ' and the Catch retries through TileView. Both read the id
                                    ' column by field name. With no focused row the value is
                                    ' Nothing, and ExpensesID ends at 0.
                                    ExpensesID = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("id")
                                Catch ex As Exception
                                    ExpensesID = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Tile.TileView).GetFocusedRowCellValue("id")
                                End Try
                                ' An id of 0 or below, including the no-row case, skips every
                                ' action and shows the message.
                                If ExpensesID > 0 Then
                                    Dim ExpensesReport As DevExpress.XtraReports.UI.XtraReport
                                    WaitStart()
                                    ' SMS needs no document, so only the other modes load the
                                    ' report layout from the relative Report folder.
                                    If Mode <> JalteNix.Reporting.SMS Then
                                        ExpensesReport = XtraReport.FromFile("Report\rptExpenses.repx", True)
                                        ' The filter keeps the layout to the one record; id 42
                                        ' gives the string id=42.
                                        ExpensesReport.FilterString = "id=" + ExpensesID.ToString
                                    End If

                                    Select Case Mode
                                        Case JalteNix.Reporting.QUICKPRINT
                                            ' QUICKPRINT and PRINTSHOW close the wait indicator
                                            ' before printing or opening the preview, so it is not
                                            ' left standing behind the print dialog.
                                            Dim Print_Tool As New ReportPrintTool(ExpensesReport)

                                            WaitStop()
                                            Print_Tool.Print()

                                        Case JalteNix.Reporting.PRINTSHOW
                                            Dim Print_Tool As New ReportPrintTool(ExpensesReport)
                                            WaitStop()
                                            Print_Tool.ShowPreviewDialog()
                                        Case JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE, JalteNix.Reporting.MAIL_RECEIPT
                                            ' Both mail modes attach a PDF built in memory. The
                                            ' stream is rewound to position 0 after the export so
                                            ' the notification form reads it from the first byte.
                                            Dim ms As New IO.MemoryStream
                                            ExpensesReport.ExportToPdf(ms)
                                            ms.Seek(0, System.IO.SeekOrigin.Begin)
                                            Child(New frmExprensesNotify(ExpensesID, NotifyMode.Email, ms), False)

                                        Case JalteNix.Reporting.SMS
                                            ' SMS passes Nothing for the attachment, together with
                                            ' the same record id.
                                            Child(New frmExprensesNotify(ExpensesID, NotifyMode.SMS, Nothing), False)

                                        Case JalteNix.Reporting.CSV
                                            ' SaveFile gets the mode name and a default name made
                                            ' of the current short date followed by the mode name.
                                            ' Its result is the path used by the export, the alert
                                            ' and the open-folder prompt below. CSV, IMAGE, PDF
                                            ' and WEBPAGE repeat this pattern with different
                                            ' export calls.
                                            Dim SaveLocation = SaveFile(JalteNix.Reporting.CSV.ToString, Now.ToShortDateString + JalteNix.Reporting.CSV.ToString)
                                            ExpensesReport.ExportToCsv(SaveLocation)
                                            alert(FindForm, JalteNix.Reporting.CSV.ToString + " Exported !", JalteNix.Reporting.CSV.ToString + " has been saved succesfully to the location.")

                                            If Question("Do you want to Open location of just now saved " + JalteNix.Reporting.CSV.ToString.ToUpper + "?") Then
                                                ' Starts the containing folder as the program, with
                                                ' the file name passed as its argument.
                                                System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(SaveLocation), IO.Path.GetFileName(SaveLocation))
                                            End If
                                        Case JalteNix.Reporting.IMAGE
                                            Dim SaveLocation = SaveFile(JalteNix.Reporting.IMAGE.ToString, Now.ToShortDateString + JalteNix.Reporting.IMAGE.ToString)
                                            ExpensesReport.ExportToImage(SaveLocation)
                                            alert(FindForm, JalteNix.Reporting.IMAGE.ToString + " Exported !", JalteNix.Reporting.IMAGE.ToString + " has been saved succesfully to the location.")

                                            If Question("Do you want to Open location of just now saved " + JalteNix.Reporting.IMAGE.ToString.ToUpper + "?") Then
                                                System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(SaveLocation), IO.Path.GetFileName(SaveLocation))
                                            End If
                                        ' The PDF export writes straight to the chosen path,
                                        ' unlike the mail modes, which use a memory stream.
                                        Case JalteNix.Reporting.PDF
                                            Dim SaveLocation = SaveFile(JalteNix.Reporting.PDF.ToString, Now.ToShortDateString + JalteNix.Reporting.PDF.ToString)
                                            ExpensesReport.ExportToPdf(SaveLocation)
                                            alert(FindForm, JalteNix.Reporting.PDF.ToString + " Exported !", JalteNix.Reporting.PDF.ToString + " has been saved succesfully to the location.")

                                            If Question("Do you want to Open location of just now saved " + JalteNix.Reporting.PDF.ToString.ToUpper + "?") Then
                                                System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(SaveLocation), IO.Path.GetFileName(SaveLocation))
                                            End If


                                        Case JalteNix.Reporting.WEBPAGE
                                            Dim SaveLocation = SaveFile(JalteNix.Reporting.WEBPAGE.ToString, Now.ToShortDateString + JalteNix.Reporting.WEBPAGE.ToString)
                                            ExpensesReport.ExportToHtml(SaveLocation)
                                            alert(FindForm, JalteNix.Reporting.WEBPAGE.ToString + " Exported !", JalteNix.Reporting.WEBPAGE.ToString + " has been saved succesfully to the location.")

                                            If Question("Do you want to Open location of just now saved " + JalteNix.Reporting.WEBPAGE.ToString.ToUpper + "?") Then
                                                System.Diagnostics.Process.Start(IO.Path.GetDirectoryName(SaveLocation), IO.Path.GetFileName(SaveLocation))
                                            End If

                                    End Select
                                Else
                                    Msg("Please select one row after do action")
                                End If
                            End Sub)
                 End Sub)


    End Function
    ''' <summary>
    ''' Builds this screen's contextual category and page on the main Startup ribbon. Both arrays
    ''' need at least two entries: index 0 is the caption and index 1 is the name. The objects are
    ''' built on the UI thread once Load has returned, since the default Startup instance belongs to it.
    ''' </summary>
    Public Sub CreateOwnPage(CategoryCaptionAndName As String(), CategoryColor As Color, PageCaptionAndName As String())
        ' This runs before the queued build, so the existing headers are hidden before this
        ' screen's category appears.
        HideAllHeader()
        ' The lambda builds the category, page, groups and items as locals. Startup's ribbon is
        ' changed only by the removal loop and the final Invoke, while its manager supplies the
        ' item ids.
        BeginInvoke(New MethodInvoker(Sub()
                     Dim MemoryCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {
                .AutoStretchPageHeaders = True,
                .Name = CategoryCaptionAndName(1)
            }


                     Dim MemoryPage As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {
                .Name = PageCaptionAndName(1)
           }
                     ' A category with the same name, left from an earlier opening of this screen,
                     ' is removed first so the ribbon never holds two. The loop exits right after
                     ' the removal, so it stops enumerating the collection it has just changed.
                     For Each category As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
                         If category.Name = MemoryCategory.Name Then
                             Startup.RibbonControl1.PageCategories.Remove(category)
                             Exit For
                         End If
                     Next

                     ' The page is attached to the category here, and its groups are added at the
                     ' end.
                     MemoryCategory.Pages.Add(MemoryPage)

                     'page groups

                     Dim NewSubItem As New DevExpress.XtraBars.BarSubItem()
                     ' Each item takes a fresh id from Startup's bar manager so it does not
                     ' collide with the ids of items already on the ribbon.
                     NewSubItem.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     NewSubItem.Caption = "New"
                     ' Glyph files are read from the relative Images folder at build time. A
                     ' missing file makes the Bitmap constructor throw, and then the page is not
                     ' built.
                     NewSubItem.Glyph = New Bitmap("Images\Add_32x32.png")
                     NewSubItem.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                     ' The caption uses DevExpress HTML-like tags, which render only because
                     ' AllowHtmlText is set. NoWrap below stops the two-line caption from wrapping
                     ' further in the drop-down menu.
                     Dim PurchaseFormButton As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Pay For Purchases</size><br><color=gray>Payment for purchases items") With {
                .AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
            }
                     PurchaseFormButton.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                     ' Purchase and local payments are separate entries under New; each opens the
                     ' expense entry form and then reloads the list.
                     AddHandler PurchaseFormButton.ItemClick, Sub()

                                                                  Me.NewPurchaseExpense()

                                                              End Sub
                     Dim LocalFormButton As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Pay For Locals</size><br><color=gray>Payment for local payrolls") With {
                .AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
            }
                     AddHandler LocalFormButton.ItemClick, Sub()

                                                               Me.NewLocalExpense()
                                                           End Sub
                     LocalFormButton.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                     NewSubItem.AddItems(PurchaseFormButton, LocalFormButton)
                     Dim NewPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New") With {
                .ShowCaptionButton = False,
                .AllowTextClipping = False
            }
                     NewPageGroup.ItemLinks.AddRange({NewSubItem})
                     Dim EditButton As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
                     EditButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     EditButton.Caption = "Edit"
                     EditButton.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
                     AddHandler EditButton.ItemClick, Sub()

                                                  Me.EditExpense()

                                              End Sub
                     Dim ReportButton As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem With {
                .Caption = "Report"
            }

                     ReportButton.Id = Startup.RibbonControl1.Manager.GetNewItemId()
                     ReportButton.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
                     ReportButton.ButtonStyle = Global.DevExpress.XtraBars.BarButtonStyle.Check
                     ' With ActAsDropDown off, clicking the button raises ItemClick and opens the
                     ' list preview, while ReportMenu is attached as its drop-down.
                     ReportButton.ActAsDropDown = False
                     AddHandler ReportButton.ItemClick, Sub()

                                                  Me.ShowReportPreview()
                                              End Sub
                     ' ReportMenu offers a quick print of the list and an Export To sub-menu. Both
                     ' popup menus here belong to Startup's bar manager.
                     Dim ReportMenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                     Dim PrintQuick As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {
                 .Id = Startup.RibbonControl1.Manager.GetNewItemId()
             }
                     PrintQuick.Glyph = New Bitmap("Images\PrintListRange (2).png")
                     AddHandler PrintQuick.ItemClick, Sub()

                                                          Me.PrintReport()
                                                      End Sub

                     Dim ExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
                     ExportTo.Glyph = New Bitmap("Images\SaveHollow.png")
                     Dim ExportPDF As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "PDF",
                                                                            .Id = Startup.RibbonControl1.Manager.GetNewItemId,
                                                                            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                                       }

                     ExportTo.AddItems(ExportPDF)

                     ReportMenu.ItemLinks.AddRange({PrintQuick, ExportTo})
                     ReportButton.DropDownControl = ReportMenu
                     ' The Receipt button and its menu act on the single focused record through
                     ' Reporting: a click previews it, Quick Print prints it directly, and PDF
                     ' exports it to a file.
                     Dim ReceipButton As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Receipt",
                                                                            .Id = Startup.RibbonControl1.Manager.GetNewItemId,
                                                                            .LargeGlyph = SharedImageCollection1.ImageSource.Images.Item("FileInternetFax.png"),
                                                                            .ButtonStyle = Global.DevExpress.XtraBars.BarButtonStyle.Check,
                                                                            .ActAsDropDown = False,
                                                                             .RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large}
                     AddHandler ReceipButton.ItemClick, Sub()
                                                            Me.ShowReceipt()
                                                        End Sub


                     Dim ReceiptMenu As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                     Dim PrintQuickReceipt As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {
                 .Id = Startup.RibbonControl1.Manager.GetNewItemId
             }
                     PrintQuickReceipt.Glyph = New Bitmap("Images\PrintListRange (2).png")
                     AddHandler PrintQuickReceipt.ItemClick, Sub()

                                                                 Me.QuickPrintReceipt()
                                                             End Sub

                     Dim ExportToReceipt As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
                     ExportToReceipt.Glyph = New Bitmap("Images\SaveHollow.png")
                     Dim ExportPDFs As New DevExpress.XtraBars.BarButtonItem() With {.Caption = "PDF",
                                                                            .Id = Startup.RibbonControl1.Manager.GetNewItemId,
                                                                            .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                                       }
                     AddHandler ExportPDFs.ItemClick, Sub()

                                                          Me.ExportReceiptPdf()
                                                      End Sub
                     ExportToReceipt.AddItems(ExportPDFs)
                     ReceiptMenu.ItemLinks.AddRange({PrintQuickReceipt, ExportToReceipt})
                     ReceipButton.DropDownControl = ReceiptMenu
                     Dim ActionGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {
                .ShowCaptionButton = False,
                .AllowTextClipping = False
            }
                     ActionGroup.ItemLinks.AddRange({EditButton, ReportButton, ReceipButton})
                     'CategoryPageGroup start
                     Dim Filter As New DevExpress.XtraBars.BarSubItem With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Category" & vbNewLine + "Group", .LargeGlyph = SharedImageCollection1.ImageSource.Images.Item("GroupInkTools.png")}
                     Dim NewGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "New Category") With {
                    .Id = Startup.RibbonControl1.Manager.GetNewItemId,
                    .Glyph = SharedImageCollection1.ImageSource.Images.Item("GroupWorkflowTaskSummaryNew.png")
                    }

                     AddHandler NewGroup.ItemClick, Sub()
                                                        ' Mode.NewRow opens the category form for a new
                                                        ' entry.
                                                        Child(New frmNew_Category_xox(Mode.NewRow), False)
                                                    End Sub
                     Dim EditGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Open Category List") With {
                    .Id = Startup.RibbonControl1.Manager.GetNewItemId,
                    .Glyph = SharedImageCollection1.ImageSource.Images.Item("ListSetting.png")
                    }


                     AddHandler EditGroup.ItemClick, Sub()
                                                         Child(New frmCategory_List_xox, False)
                                                     End Sub


                     Dim CategoryGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Category Group") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId}
                     ' A named method is used here instead of a lambda; its signature matches
                     ' ItemClick's.
                     AddHandler CategoryGroup.ItemClick, AddressOf BtnCategoryGroupclick
                     Filter.AddItems(NewGroup, EditGroup, CategoryGroup)

                     Dim CategoryPageGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Group") With {
               .ShowCaptionButton = False,
               .AllowTextClipping = False
           }
                     CategoryPageGroup.ItemLinks.AddRange({Filter})
                     Dim RefreshButton As New DevExpress.XtraBars.BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Refresh", .LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")}

                     Dim RefreshGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {
                  .ShowCaptionButton = False,
                  .AllowTextClipping = False
              }
                     RefreshGroup.ItemLinks.AddRange({RefreshButton})
                     ' Refresh re-fills the data source with the current company code.
                     AddHandler RefreshButton.ItemClick, Sub() refresh()
                     ' These glyphs come from ImageCollection1 by key, while the other items use
                     ' SharedImageCollection1 or files on disk.
                     Dim ClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {
                    .Id = Startup.RibbonControl1.Manager.GetNewItemId,
                    .Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
                    }

                     Dim ClearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {
                    .Id = Startup.RibbonControl1.Manager.GetNewItemId,
                    .Glyph = ImageCollection1.Images("GroupItems.png")
                    }
                     Dim Remove_Filters As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {
                    .Id = Startup.RibbonControl1.Manager.GetNewItemId,
                    .Glyph = ImageCollection1.Images("FilterClear.png")
                    }

                     ' Each clear action resets one kind of GridView1 state and then reloads the
                     ' data.
                     AddHandler ClearSort.ItemClick, Sub()
                                                         Me.ClearSorting()
                                                     End Sub

                     AddHandler ClearGroup.ItemClick, Sub()
                                                          Me.ClearGrouping()

                                                      End Sub
                     AddHandler Remove_Filters.ItemClick, Sub()
                                                              Me.ClearFilters()

                                                          End Sub

                     Dim AdditionalGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {
                .ShowCaptionButton = False,
                .AllowTextClipping = False
            }
                     ' The AddRange order sets the display order: Clear Group, Clear Sort, Clear
                     ' Filter.
                     AdditionalGroup.ItemLinks.AddRange({ClearGroup, ClearSort, Remove_Filters})
                     'view tab

                     Dim FixedGroupTop As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId}
                     Dim setfixedgrouptopvlaue = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
                     FixedGroupTop.Edit = setfixedgrouptopvlaue
                     FixedGroupTop.Edit.Appearance.BackColor = Color.Transparent
                     ' The handler reads the value from the editor that raised the event and maps
                     ' True or False onto AllowFixedGroups.
                     AddHandler FixedGroupTop.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                         If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                             GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                         Else
                                                                             GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                         End If
                                                                     End Sub

                     ' The item starts unchecked, and the handler shows the footer when the editor's
                     ' value reads True.
                     Dim ShowFooter As New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId}
                     Dim setshowfootervalue = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
                     ShowFooter.Edit = setshowfootervalue
                     ShowFooter.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler ShowFooter.Edit.EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                      If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                          GridView1.OptionsView.ShowFooter = True
                                                                      Else
                                                                          GridView1.OptionsView.ShowFooter = False
                                                                      End If
                                                                  End Sub

                     ' Smooth Scrolling starts ticked, like Fixed Group Top.
                     Dim SmoothScrolling As New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110, .Id = Startup.RibbonControl1.Manager.GetNewItemId}
                     Dim SmoothScroll = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
                     SmoothScrolling.Edit = SmoothScroll
                     SmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
                     ' Unlike the two handlers above, this one reads the bar item's EditValue
                     ' instead of the sender, and turns pixel scrolling on when that value reads
                     ' False.
                     AddHandler SmoothScrolling.Edit.EditValueChanged, Sub()
                                                                           If SmoothScrolling.EditValue = False Then
                                                                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                           Else
                                                                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                           End If
                                                                       End Sub

                     Dim ViewGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {
                .ShowCaptionButton = False,
                .AllowTextClipping = False
            }
                     ViewGroup.ItemLinks.AddRange({ShowFooter, FixedGroupTop, SmoothScrolling})

                     'Notify
                     Dim Message As New DevExpress.XtraBars.BarButtonItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Send" + vbNewLine + "Message", .LargeGlyph = New Bitmap("Images\custom mail 2.png")}

                     ' Mail is a sub-menu that holds the two mail modes, while Message sends an
                     ' SMS.
                     Dim Mail As New DevExpress.XtraBars.BarSubItem() With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Caption = "Mail", .LargeGlyph = New Bitmap("Images\CheckNames.png")}
                     Dim OnlyReceiptButton As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business") With {
                .AllowHtmlText = DevExpress.Utils.DefaultBoolean.True,
                .Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
                }
                     Dim MessageWithMailMerge As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message") With {
                .AllowHtmlText = DevExpress.Utils.DefaultBoolean.True,
                .Glyph = New Bitmap("Images\MailMergeStartLabels.png")
                }
                     OnlyReceiptButton.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                     MessageWithMailMerge.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                     Dim NotifyGroup As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Notify") With {
                      .ShowCaptionButton = True,
                      .AllowTextClipping = False
                     }
                     ' ShowCaptionButton is on for this group only. Its caption button builds a
                     ' fresh settings popup on every click and shows it at the mouse pointer.
                     AddHandler NotifyGroup.CaptionButtonClick, Sub()
                                                               Dim SettingsPopup As New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)
                                                               Dim MailSettingButton As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "Mail Setting"}
                                                               Dim SmsSettingButton As New DevExpress.XtraBars.BarButtonItem With {.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True, .Caption = "SMS Setting"}
                                                               AddHandler SmsSettingButton.ItemClick, Sub()
                                                                                                          RibbonClass.SMSMMANAGER()

                                                                                                      End Sub
                                                               AddHandler MailSettingButton.ItemClick, Sub()
                                                                                                           Child(My.Forms.Email_Manager, False)

                                                                                                       End Sub
                                                               SettingsPopup.AddItem(MailSettingButton)
                                                               SettingsPopup.AddItem(SmsSettingButton)
                                                               SettingsPopup.ShowPopup(MousePosition)
                                                           End Sub
                     Mail.AddItems(OnlyReceiptButton, MessageWithMailMerge)
                     ' The three notify actions differ only in the Reporting mode they pass: SMS,
                     ' receipt only, or receipt with message. All of them act on the focused
                     ' record.
                     AddHandler Message.ItemClick, Sub() Reporting(JalteNix.Reporting.SMS)
                     AddHandler OnlyReceiptButton.ItemClick, Sub() Reporting(JalteNix.Reporting.MAIL_RECEIPT)
                     AddHandler MessageWithMailMerge.ItemClick, Sub() Reporting(JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE)

                     NotifyGroup.ItemLinks.AddRange({Message, Mail})
                     ' The order here is the left-to-right order of the groups on the page.
                     MemoryPage.Groups.AddRange({NewPageGroup, ActionGroup, CategoryPageGroup, RefreshGroup, AdditionalGroup, NotifyGroup})

                     ' Adding the category and selecting its page come last, after every group is
                     ' filled. Because this callback already runs on the UI thread, Invoke runs it
                     ' at once.
                     Invoke(Sub()
                                Startup.RibbonControl1.PageCategories.Add(MemoryCategory)
                                Startup.RibbonControl1.SelectedPage = MemoryPage
                            End Sub)
                 End Sub))
    End Sub
    ''' <summary>
    ''' Order matters here: the grid layout is applied first, the ribbon build is queued next, and
    ''' only then are the nav bar items made from GridView1's columns.
    ''' </summary>
    Private Sub Expanses_Load(sender As Object, e As EventArgs) Handles Me.Load
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)

        ' The second entry of each array is the name, and rcExprenses is what the removal loop in
        ' CreateOwnPage matches when the screen opens again.
        CreateOwnPage({"Payroll", "rcExprenses"}, Color.FromArgb(208, 120, 141), {"Expenses", "page_expenses"})


        ApplyingNavBars()
        ' This value, GridView1 as the main view and a visible nav bar always go together, as in
        ' the non-Card branch of OfficeNavigationBar1_ItemClick.
        SplitContainerControl1.PanelVisibility = 0
        GridControl1.MainView = GridView1
        NavBarControl1.Visible = True
        StopAnimation()

    End Sub

    ''' <summary>
    ''' Shows the card count in Startup's status item with HTML bold tags; 12 rows gives Total
    ''' &lt;B&gt;12&lt;/b&gt;.
    ''' </summary>
    Private Sub TileView1_RowCountChanged(sender As Object, e As EventArgs) Handles TileView1.RowCountChanged
        Startup.BarStaticItem1.Caption = "Total <B>" + TileView1.RowCount.ToString + "</b>"
    End Sub

    ''' <summary>
    ''' Named handler for the Category Group item; it opens the category group form as a child.
    ''' </summary>
    Private Sub BtnCategoryGroupclick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Child(New frmGroup_Category, False)
    End Sub
    ''' <summary>
    ''' Switches GridControl1 between the card and list layouts. StartTransition and EndTransition
    ''' must bracket the change so the transition animates from the old view to the new one.
    ''' </summary>
    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        TransitionManager1.StartTransition(Me)

        Dim Size = SplitContainerControl1.Panel2.Width

        ' Only the item whose text is exactly Card picks TileView1; any other item returns to the
        ' list.
        If e.Item.Text = "Card" Then

            NavBarControl1.Visible = False


            SplitContainerControl1.PanelVisibility = 1

            GridControl1.MainView = TileView1
        Else
            SplitContainerControl1.PanelVisibility = 0
            GridControl1.MainView = GridView1

            NavBarControl1.Visible = True
            ' Returning to the list groups by the Payment Method column at the first level. The
            ' column must exist under that field name, or the lookup yields Nothing and the
            ' assignment throws.
            GridView1.Columns("Payment Method").GroupIndex = 0
        End If
        TransitionManager1.EndTransition()
    End Sub

    ''' <summary>
    ''' Acts on the column whose field name equals the clicked link's caption, as set in
    ''' ApplyingNavBars. The active group's caption picks grouping, ascending sort or descending
    ''' sort.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' GroupIndex 0 makes this column the top grouping level.
            GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = Global.DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            GridView1.Columns(e.Link.Caption).SortOrder = Global.DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub

    ''' <summary>
    ''' The form receives Purchase here and an empty string for local payments; refresh runs once
    ''' Child returns.
    ''' </summary>
    Private Sub NewPurchaseExpense()
        Child(New frmNew_Expenses("Purchase"), False)
        refresh()
    End Sub

    Private Sub NewLocalExpense()
        Child(New frmNew_Expenses(""), False)
        refresh()
    End Sub
    ''' <summary>
    ''' Edits go through the purchase invoice form, not through an expense form.
    ''' </summary>
    Private Sub EditExpense()
        If checkrowreductionandgeteditrecordid() <> False Then
            ' A purchase payment is edited through the purchase invoice it pays (tblExpenses.InvoiceID).
            Using cn As New SqlClient.SqlConnection(My.Settings.DrateNex_OfficeConnectionString), cmd As New SqlClient.SqlCommand("SELECT [InvoiceID] FROM [tblExpenses] WHERE [id] = @id", cn)
                cmd.Parameters.AddWithValue("@id", EditRecordID)
                cn.Open()
                ' ExecuteScalar gives Nothing when no row matches and DBNull for a NULL InvoiceID.
                ' Convert.ToString turns both into an empty string, and Val turns that into 0. An
                ' InvoiceID of 57 yields 57.
                EditRecordID = Val(Convert.ToString(cmd.ExecuteScalar()))
            End Using
            ' When the invoice form opens in edit mode, EditRecordID holds the invoice id, not the
            ' expense id.
            If EditRecordID > 0 Then Child(New New_Purchase_Invoice(Mode.EditRow), True) Else Msg("W:Only a payment against a purchase invoice can be edited.")
        End If

    End Sub
    ''' <summary>
    ''' The list report and the quick print always come from TileView1, whichever view GridControl1
    ''' is showing.
    ''' </summary>
    Private Sub ShowReportPreview()
        TileView1.ShowPrintPreview()
    End Sub
    Private Sub PrintReport()
        TileView1.Print()
    End Sub

    ''' <summary>
    ''' The three receipt helpers differ only in the Reporting mode they pass.
    ''' </summary>
    Private Sub ShowReceipt()
        Reporting(JalteNix.Reporting.PRINTSHOW)
    End Sub
    Private Sub QuickPrintReceipt()
        Reporting(JalteNix.Reporting.QUICKPRINT)
    End Sub
    Private Sub ExportReceiptPdf()
        Reporting(JalteNix.Reporting.PDF)
    End Sub



    Private Sub ClearSorting()
        GridView1.ClearSorting()
        refresh()

    End Sub

    Private Sub ClearGrouping()
        GridView1.ClearGrouping()


        refresh()
    End Sub

    Private Sub ClearFilters()
        ' An empty filter string removes the active filter.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

End Class
