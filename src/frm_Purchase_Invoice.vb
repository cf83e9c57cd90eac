' Drives a purchase invoice list screen: a master grid of invoices whose query takes the current
' company code, a detail grid showing the focused invoice's rows, a navigation pane whose links
' sort or group the master grid, and a ribbon page of commands. Load sends its work back to the UI
' thread, styles both grids, builds the ribbon page and the nav pane, then fills the master data
' source. Every command that opens an editor or clears a view setting ends with refresh, which
' re-fills the master source. Moving the focused row re-fills the detail source from that row's
' id. Editors learn which record to open through the shared EditRecordID value, which is set just
' before Child is called. The nav pane works because the click handler matches group captions and
' item captions back by string.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraWaitForm
Public Class frm_Purchase_Invoice
    ''' <summary>
    ''' The three group captions set here are the exact strings NavBarControl1_LinkClicked compares
    ''' against, so a caption changed here must change there too. This must run after GridView1 has
    ''' its columns, because one item is made per column at that moment; a column added later gets
    ''' no item.
    ''' </summary>
    Private Sub ApplyingNavBars()
        ' This code creates three NavigationPane Bars    
        Dim GroupNavBar As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        GroupNavBar.Caption = "Group"
        GroupNavBar.LargeImage = Me.ImageCollection1.Images("GroupLevel.png")

        Dim SortAZNavBar As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        SortAZNavBar.Caption = "Sort (A-Z)"
        SortAZNavBar.LargeImage = Me.ImageCollection1.Images("SortUp.png")

        Dim SortZANavBar As DevExpress.XtraNavBar.NavBarGroup = NavBarControl1.Groups.Add
        SortZANavBar.Caption = "Sort (Z-A)"
        SortZANavBar.LargeImage = Me.ImageCollection1.Images("SortDown.png")

        ' Each item's caption is the column's FieldName, which the click handler uses as the key
        ' into GridView1.Columns. The single item is shared by a link in each of the three groups.
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim item As DevExpress.XtraNavBar.NavBarItem = Me.NavBarControl1.Items.Add()
            item.Caption = col.FieldName ' Binding the Items of NavBars with Fields of Grid
            ' The comparison uses the type's full name, so a Nullable(Of DateTime) column, whose
            ' name reads System.Nullable`1[System.DateTime], gets no clock icon.
            If col.ColumnType.ToString = "System.DateTime" Then
                item.SmallImage = Me.ImageCollection1.Images("Time_16x16.png") ' Adding some Images on NavBarGroupItems
            End If
            ' The match is on the lower-cased field name, so a column named "ID" or "Company Code"
            ' is left out of all three groups. Its item is still created but has no link to click.
            Select Case col.FieldName.ToLower
                Case "id", "company code"
                Case Else
                    SortAZNavBar.ItemLinks.Add(item)
                    SortZANavBar.ItemLinks.Add(item)
                    GroupNavBar.ItemLinks.Add(item)
            End Select
        Next
        NavBarControl1.Groups.Add(GroupNavBar)
        NavBarControl1.Groups.Add(SortAZNavBar)
        NavBarControl1.Groups.Add(SortZANavBar)

    End Sub
    Sub refresh()
        ' The provider prefix comes first in a DevExpress connection string; the rest is the SQL
        ' Server connection string from application settings.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' The company code is bound to the first parameter of the first query just before Fill, so
        ' the value in effect at call time is the one used.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' The constructor gets only the mode, so the focused row's id reaches the purchase-order form
    ''' through EditRecordID, which must be set before the form is created. Nothing happens when
    ''' CheckRow does not pass.
    ''' </summary>
    Public Function InvoiceRecord(ByVal action As Mode)
        If CheckRow(GridView1) Then
            EditRecordID = GetRowValue(GridView1, Me.colid)
            Child(New FrmNewPurchase_Order1(action), False)
            refresh()
        End If
    End Function
    ''' <summary>
    ''' Opens the invoice editor in NewRow mode without setting EditRecordID, then re-fills the grid
    ''' so a saved invoice shows up.
    ''' </summary>
    Public Sub NewRecord()
        Child(New New_Purchase_Invoice(Mode.NewRow), True)
        refresh()
    End Sub

    ''' <summary>
    ''' Builds a ribbon category and page for this screen. Each array holds the caption at index 0
    ''' and the name at index 1, so both arrays need at least two elements. The body runs on the UI
    ''' thread once Load has returned, since the default Startup instance belongs to that thread.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName() As String, ByVal CategoryColor As System.Drawing.Color, ByVal PageCaptionAndName() As String)

        ' The whole build is queued with BeginInvoke, so this method returns before any ribbon
        ' object exists. When it is called from Load's delegate, the page is built only after that
        ' delegate, including refresh, has finished.
        HideAllHeader()
        BeginInvoke(New MethodInvoker(Sub()
                     Dim RibbonPageCategory As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With
                         {
                         .AutoStretchPageHeaders = True,
                         .Name = CategoryCaptionAndName(1)
                        }
                     Dim rbpg As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With
                         {
                         .Name = PageCaptionAndName(1)
                      }

                     ' Removes a category with the same name left by an earlier call, so opening
                     ' the screen again replaces the page instead of adding a second copy. The
                     ' loop stops at the first match.
                     For Each RibbonPageItem As Object In Startup.RibbonControl1.TotalPageCategory
                         If RibbonPageItem.Name = RibbonPageCategory.Name Then
                             Startup.RibbonControl1.PageCategories.Remove(RibbonPageItem)
                             Exit For
                         End If
                     Next

                     RibbonPageCategory.Pages.Add(rbpg)

                     Dim itemnew As New DevExpress.XtraBars.BarButtonItem
                     ' Each ribbon item takes a fresh id from the ribbon's bar manager, which
                     ' keeps ids unique among the items on that ribbon.
                     itemnew.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     itemnew.Caption = "New"
                     ' Relative glyph paths resolve against the process working directory. If an
                     ' image file is missing, the Bitmap constructor throws and the rest of the
                     ' page build stops.
                     itemnew.LargeGlyph = New System.Drawing.Bitmap("Images\Add_32x32.png")
                     AddHandler itemnew.ItemClick,
                    Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                        NewRecord()
                    End Sub

                     Dim grppnlnew As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     grppnlnew.ItemLinks.AddRange({itemnew})

                     Dim itemDelele As New DevExpress.XtraBars.BarButtonItem
                     itemDelele.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     itemDelele.Caption = "Remove"
                     itemDelele.LargeGlyph = New System.Drawing.Bitmap("Images\Delete_32x32.png")
                     AddHandler itemDelele.ItemClick,
                    Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                        ' Deletion goes ahead only when CheckRow passes and the user answers yes.
                        ' It is refused when the invoice's document number already appears in the
                        ' balance ledger for this company or in the inventory ledger.
                        If CheckRow(GridView1) Then
                            Dim db As New DataClasses1DataContext
                            If Question("Are you sure to delete this Purchase?Series does not maintain.") Then
                                Dim InvoiceID As String = CStr(GetRowValue(GridView1, colInvoiceID))
                                ' Only whether a row exists matters here. The ordering picks the
                                ' latest entry, but none of its fields are read.
                                Dim balanceEntry As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers
                                                                               Where i.Doc_No = InvoiceID And i.Company_Code = _CompanyCode
                                                                               Order By i.id Descending
                                                                               Select i).FirstOrDefault
                                ' The inventory check uses its own data context and matches the
                                ' document number alone, without the company code used for the
                                ' balance ledger.
                                Dim inventoryEntry As tblinventoryledger = (From i In New NewsDBMLDataContext().tblinventoryledgers
                                                                            Where i.Doc_No = InvoiceID
                                                                            Order By i.id Descending
                                                                            Select i).FirstOrDefault
                                If balanceEntry IsNot Nothing Or inventoryEntry IsNot Nothing Then
                                    MessageBox.Show("Delete operation has failed because this Purchase maintain in Account Balance.But you can Edit.")
                                    Return
                                End If
                                Dim dc As New DataClasses1DataContext
                                ' The invoice is deleted by its numeric id, while the ledger
                                ' checks above used the InvoiceID document number. Val reads
                                ' leading digits, so a row id of "17" gives 17, and a value with
                                ' no leading number gives 0.
                                Dim PurchaseID As Integer = CInt(Val(GetRowValue(GridView1, colid)))
                                Dim invoice As Purchase_Invoice = (From i In dc.Purchase_Invoices
                                                                   Where i.id = PurchaseID
                                                                   Select i).FirstOrDefault
                                ' The invoice row is removed and submitted first. Its item rows
                                ' are then found by an Invoice_Code equal to the same numeric id
                                ' and deleted one at a time, with a submit for each.
                                dc.Purchase_Invoices.DeleteOnSubmit(invoice)
                                dc.SubmitChanges()
                                Dim invoiceItems As IEnumerable(Of Purchase_Invoice_Item_List) = (From i In dc.Purchase_Invoice_Item_Lists.AsEnumerable
                                                                                                  Where i.Invoice_Code = PurchaseID
                                                                                                  Select i).ToList()
                                If invoiceItems IsNot Nothing Then
                                    For Each invoiceItem As Purchase_Invoice_Item_List In invoiceItems
                                        dc.Purchase_Invoice_Item_Lists.DeleteOnSubmit(invoiceItem)
                                        dc.SubmitChanges()
                                    Next
                                    MessageBox.Show("Delete record successful.....")
                                    refresh()
                                End If
                            End If
                        End If
                    End Sub
                     Dim grppnldelete As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     grppnldelete.ItemLinks.AddRange({itemDelele})

                     Dim itemedit As New DevExpress.XtraBars.BarButtonItem
                     itemedit.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     itemedit.Caption = "Edit"
                     itemedit.LargeGlyph = New System.Drawing.Bitmap("Images\Edit_32x32.png")
                     AddHandler itemedit.ItemClick,
                    Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                        ' Edit reuses the invoice editor in EditRow mode, and EditRecordID carries
                        ' the focused row's id into it.
                        If CheckRow(GridView1) Then
                            EditRecordID = GetRowValue(GridView1, colid)
                            Child(New New_Purchase_Invoice(Mode.EditRow), True)
                            refresh()
                        End If
                    End Sub

                     Dim barButtonRe As New DevExpress.XtraBars.BarButtonItem
                     barButtonRe.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barButtonRe.Caption = "Purchase To PurchaseOrder"
                     barButtonRe.LargeGlyph = New System.Drawing.Bitmap("Images\return.png")
                     AddHandler barButtonRe.ItemClick,
                        Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                            ' Passes the focused invoice to InvoiceRecord in ChangeAttenstion
                            ' mode, which opens the purchase-order form and re-fills the grid
                            ' afterward.
                            If CheckRow(GridView1) Then
                                EditRecordID = GetRowValue(GridView1, colid)
                                InvoiceRecord(Mode.ChangeAttenstion)
                            End If
                        End Sub

                     Dim barButtonPR As New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
                     barButtonPR.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barButtonPR.LargeGlyph = New System.Drawing.Bitmap("Images\CreateReportInDesignView.png")
                     ' With DropDown style and ActAsDropDown off, clicking the button body shows
                     ' the print preview, while the arrow opens popPR, which holds Quick Print.
                     barButtonPR.ButtonStyle = BarButtonStyle.DropDown
                     barButtonPR.ActAsDropDown = False

                     AddHandler barButtonPR.ItemClick,
                       Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                           GridView1.ShowPrintPreview()
                       End Sub
                     ' The popup is created on the ribbon's bar manager, the same manager its
                     ' Quick Print item belongs to.
                     Dim popPR As New PopupMenu(Startup.RibbonControl1.Manager)
                     Dim barbuttonQP As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
                     barbuttonQP.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barbuttonQP.Glyph = New System.Drawing.Bitmap("Images\PrintListRange (2).png")
                     AddHandler barbuttonQP.ItemClick,
                       Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                           ' Prints the grid directly, without the preview that the main Report
                           ' button shows.
                           GridView1.Print()
                       End Sub

                     Dim barExportTo As New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To")
                     barExportTo.Glyph = New System.Drawing.Bitmap("Images\SaveHollow.png")
                     Dim pdfbtn As New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF"}
                     pdfbtn.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     pdfbtn.AllowStubGlyph = False
                     barExportTo.AddItems(pdfbtn)
                     popPR.ItemLinks.AddRange({barbuttonQP})
                     barButtonPR.DropDownControl = popPR
                     Dim grppaction As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     grppaction.ItemLinks.AddRange({itemedit, barButtonRe, barButtonPR})

                     Dim barbtnrefresh As New DevExpress.XtraBars.BarButtonItem
                     barbtnrefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barbtnrefresh.Caption = "Refresh"
                     barbtnrefresh.LargeGlyph = New System.Drawing.Bitmap("Images\RefreshMeetingDetails.png")
                     Dim grppnlrefresh As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     grppnlrefresh.ItemLinks.AddRange({barbtnrefresh})
                     AddHandler barbtnrefresh.ItemClick,
                   Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                       ' Re-fills the master source on demand, using the company code in effect at
                       ' that moment.
                       refresh()
                   End Sub


                     Dim barbuttonClearSort As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
                     barbuttonClearSort.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barbuttonClearSort.Glyph = Me.ImageCollection1.Images("SortRemoveAllSorts.png")
                     AddHandler barbuttonClearSort.ItemClick,
                       Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                           ' Each Clear button resets one view setting on GridView1 and then
                           ' re-fills the master data source.
                           Me.GridView1.ClearSorting()
                           Me.refresh()
                       End Sub

                     Dim barbuttonclearGroup As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
                     barbuttonclearGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barbuttonclearGroup.Glyph = Me.ImageCollection1.Images("GroupItems.png")
                     AddHandler barbuttonclearGroup.ItemClick,
                       Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                           Me.GridView1.ClearGrouping()
                           Me.refresh()
                       End Sub


                     Dim barbuttonClearFilter As New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
                     barbuttonClearFilter.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barbuttonClearFilter.Glyph = Me.ImageCollection1.Images("FilterClear.png")
                     AddHandler barbuttonClearFilter.ItemClick,
                       Sub(ByVal sender As Object, ByVal e As ItemClickEventArgs)
                           ' An empty filter string removes every active column filter at once.
                           Me.GridView1.ActiveFilterString = ""
                           Me.refresh()
                       End Sub

                     Dim grppnladditionl As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     grppnladditionl.ItemLinks.AddRange({barbuttonclearGroup, barbuttonClearSort, barbuttonClearFilter})

                     Dim barEditRestrictDocking As DevExpress.XtraBars.BarEditItem
                     ' Starts checked, as GridMajorProperty turns the grid's fixed groups on in
                     ' Load; the handler reads the editor's new value, checked = on.
                     barEditRestrictDocking = New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
                     barEditRestrictDocking.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barEditRestrictDocking.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Fixed Group Top", .AllowFocused = False}
                     barEditRestrictDocking.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler barEditRestrictDocking.Edit.EditValueChanged,
                       Sub(ByVal sender As Object, ByVal e As EventArgs)
                           If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                               GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
                           Else
                               GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[False]
                           End If
                       End Sub

                     Dim barEditShowFooter As DevExpress.XtraBars.BarEditItem
                     ' Starts unchecked. The handler casts the sender to the editor and reads its
                     ' new value, so checking the box turns the grid footer on and unchecking
                     ' turns it off.
                     barEditShowFooter = New DevExpress.XtraBars.BarEditItem() With {.EditValue = False, .EditWidth = 110}
                     barEditShowFooter.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barEditShowFooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Show Footer", .AllowFocused = False}
                     barEditShowFooter.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler barEditShowFooter.Edit.EditValueChanged,
                       Sub(ByVal sender As Object, ByVal e As EventArgs)
                           If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                               GridView1.OptionsView.ShowFooter = True
                           Else
                               GridView1.OptionsView.ShowFooter = False
                           End If
                       End Sub

                     Dim barEditSmoothScrolling As DevExpress.XtraBars.BarEditItem
                     barEditSmoothScrolling = New DevExpress.XtraBars.BarEditItem() With {.EditValue = True, .EditWidth = 110}
                     barEditSmoothScrolling.Id = Startup.RibbonControl1.Manager.GetNewItemId
                     barEditSmoothScrolling.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit() With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default], .Caption = "Smooth Scrolling", .AllowFocused = False}
                     barEditSmoothScrolling.Edit.Appearance.BackColor = Color.Transparent
                     AddHandler barEditSmoothScrolling.Edit.EditValueChanged,
                       Sub(ByVal sender As Object, ByVal e As EventArgs)
                           If barEditSmoothScrolling.EditValue = False Then
                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[True]
                           Else
                               GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.[False]
                           End If
                       End Sub

                     Dim grpView As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                     grpView.ItemLinks.AddRange({barEditShowFooter, barEditRestrictDocking, barEditSmoothScrolling})


                     ' The order of this array sets the left-to-right order of the groups on the
                     ' page: New, Delete, Action, Refresh, View, Additional.
                     rbpg.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {grppnlnew, grppnldelete, grppaction, grppnlrefresh, grpView, grppnladditionl})
                     ' This code already runs on the UI thread, so Invoke runs at once. The
                     ' category is attached only after every group is built, and selecting rbpg
                     ' brings the new page to the front.
                     Invoke(Sub()
                                Startup.RibbonControl1.PageCategories.Add(RibbonPageCategory)
                                Startup.RibbonControl1.SelectedPage = rbpg
                            End Sub)

                 End Sub))
    End Sub
    ''' <summary>
    ''' Task.Run followed straight away by Invoke means all setup runs on the UI thread, but only
    ''' after Load has returned, so the form can appear before its grids are configured. The order
    ''' inside matters: ApplyingNavBars reads GridView1's columns, and refresh fills the master grid
    ''' after it is styled.
    ''' </summary>
    Private Sub Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Task.Run(Sub()
                     Invoke(Sub()
                                GridMajorProperty(GridView1, False, GridDesign.Advanced, True)

                                GridMajorProperty(GridView2, False, GridDesign.SimpleWithHeader, True)
                                ' The detail grid shows bare rows, with no column headers, no find
                                ' panel and no horizontal lines.
                                GridView2.OptionsView.ShowColumnHeaders = False
                                GridView2.OptionsFind.AlwaysVisible = False

                                GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                                ' These category and page names are the keys CreateOwnPage uses to
                                ' find and replace an earlier copy of the page.
                                Me.CreateOwnPage({"Purchase Invoice", "ctrinvpurchase"}, Color.FromArgb(216, 110, 142), {"Purchase Item", "pagesforpurchase"})
                                ApplyingNavBars()
                                refresh()


                                ' Runs once this setup delegate is done. The ribbon page itself is
                                ' still waiting in the queue from CreateOwnPage and is built
                                ' afterward.
                                StopAnimation()
                            End Sub)
                 End Sub)

    End Sub
    ''' <summary>
    ''' Re-queries the detail source with the focused invoice's id, passed as text, so GridView2
    ''' shows that invoice's rows. Any exception from reading the row or filling the source is
    ''' caught and dropped, and the detail grid keeps what it showed before.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try

            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(GridView1, Me.colid).ToString
            SqlDataSource2.Fill()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridView1_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles GridView1.RowCellClick
    End Sub

    Private Sub itemPrint_ItemClick()
        NewRecord()
        refresh()
    End Sub

    ''' <summary>
    ''' Dispatches on the active group's caption, which must equal one set in ApplyingNavBars, and
    ''' looks up the column by the link caption, which is its FieldName. For example, clicking a
    ''' column's link while "Sort (Z-A)" is the active group sorts that column in descending order,
    ''' while under "Group" the same click makes it grouping level 0.
    ''' </summary>
    Private Sub NavBarControl1_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked
        ' For example you can give a condition
        ' Like Is Else if groupName is this Then it's groupIndex is to be Zero.
        If NavBarControl1.ActiveGroup.Caption = "Group" Then
            ' GroupIndex 0 puts the clicked column at the outermost grouping level.
            Me.GridView1.Columns(e.Link.Caption).GroupIndex = 0
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (A-Z)" Then
            Me.GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        ElseIf NavBarControl1.ActiveGroup.Caption = "Sort (Z-A)" Then
            Me.GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End If
    End Sub
End Class
