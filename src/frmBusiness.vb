' Shows a company's contacts in a DevExpress grid and builds a ribbon page whose buttons add,
' edit, delete, export, print and text-message them. Load sets up GridView1 and fills
' SqlDataSource3 for the current company code through refresh. It then queues CreateOwnPage and
' builds the navigation-bar shortcuts from the grid's columns. Many ribbon actions end by calling
' refresh, so the list reloads from the database after they change it. Moving the focused row
' refills SqlDataSource1 and SqlDataSource2 with that row's id and opens or closes two accordion
' panels, depending on whether their detail grids received rows. The List, Card and Slide
' navigation items swap the grid's main view between GridView1 and LayoutView1.
Imports System.ComponentModel
Imports System.IO
Imports System.Drawing.Imaging
Imports DevExpress.Utils.Animation
Imports System.Net
Imports System.Threading

Public Class frmBusiness

    ''' <summary>
    ''' Applies the shared GridMajorProperty setup to the two detail grids as soon as the designer
    ''' has created them. GridView1 gets its own, different setup later in Load.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        GridMajorProperty(GridView2, True, GridDesign.Simple, True)
        GridMajorProperty(GridView3, True, GridDesign.Simple, True)
    End Sub
    ''' <summary>
    ''' Reloads the contact list for the current company. The first parameter of the first query
    ''' takes _CompanyCode. The connection string is rebuilt from the application setting, prefixed
    ''' with the XpoProvider key that DevExpress data sources use to choose the SQL Server provider.
    ''' Both the parameter and the connection string must be set before Fill, which re-runs the
    ''' query and replaces the grid's data. Load and many ribbon buttons call this.
    ''' </summary>
    Public Sub refresh()
        SqlDataSource3.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource3.Fill()
    End Sub

    ''' <summary>
    ''' Writes GridView1 to an .xls file the user picks, then offers to open that file with its
    ''' associated program through Process.Start. Nothing happens when the grid has no rows. Any
    ''' error is appended to log.txt in the Setting folder under the startup path rather than shown
    ''' to the user.
    ''' </summary>
    Private Sub ExporttoItem()
        Try
            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToContact"
                ' The suggested name is the fixed prefix followed by the current time: two-digit
                ' day, month and four-digit year joined by underscores, then the 12-hour hour
                ' written straight after the year, then an underscore and the minutes.
                SaveFileDialog1.FileName = "ExportToContact" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    If SaveFileDialog1.FileName.Length > 0 Then GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then Process.Start(SaveFileDialog1.FileName.ToString())
                End If
            End If
        Catch ex As Exception
            ' The log entry holds the exception message plus the stack trace from its last
            ' lowercase "c" onward. AppendAllText creates log.txt if it is missing, but the
            ' Setting folder must already exist.
            File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine + " Business Export To " + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Each array takes the caption at index 0 and the name at index 1, so both must have at least
    ''' two elements. The ribbon page is built on the UI thread once Load has returned, since the
    ''' default Startup instance belongs to the UI thread.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        ' HideAllHeader runs at once on the calling thread, before any of the queued
        ' ribbon-building work below starts.
        HideAllHeader()
        ' Everything inside this lambda only builds local ribbon objects. Nothing becomes visible
        ' until the final Invoke adds the category to the shared ribbon.
        BeginInvoke(New MethodInvoker(Sub()
                              Dim category As New DevExpress.XtraBars.Ribbon.RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True) With {.AutoStretchPageHeaders = True, .Name = CategoryCaptionAndName(1)}
                              Dim page As New DevExpress.XtraBars.Ribbon.RibbonPage(PageCaptionAndName(0)) With {.Name = PageCaptionAndName(1)}
                              ' Any category already in the ribbon under the same name is removed
                              ' first, so loading the form again does not stack duplicate
                              ' categories. The loop stops at the first match, so at most one
                              ' category is removed.
                              For Each cat As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
                                  If cat.Name = category.Name Then
                                      Startup.RibbonControl1.PageCategories.Remove(cat)
                                      Exit For
                                  End If
                              Next
                              category.Pages.Add(page)

                              Dim btnx As New DevExpress.XtraBars.BarButtonItem
                              btnx.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                              ' Each bar item takes a fresh id from the ribbon's BarManager, so
                              ' items added to the shared ribbon never share an id with items
                              ' already there.
                              btnx.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              btnx.Caption = "New"
                              btnx.LargeGlyph = New Bitmap("Images\Add_32x32.png")
                              ' Opens New_Business in new-row mode with -1 as the record id, then
                              ' reloads the list as soon as Child returns.
                              AddHandler btnx.ItemClick, Sub()
                                                             Child(New New_Business(Mode.NewRow, -1), False)
                                                             refresh()
                                                         End Sub
                              Dim Group1 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("New") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                              Group1.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnx})


                              Dim Group2 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Export To Excel") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                              Dim btnexcel As New DevExpress.XtraBars.BarButtonItem
                              btnexcel.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              btnexcel.Caption = "Export To Excel"
                              btnexcel.LargeGlyph = New Bitmap("Images\ExportExcel.png")
                              AddHandler btnexcel.ItemClick, Sub()
                                                                 ExporttoItem()
                                                             End Sub
                              Group2.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnexcel})

                              Dim btnx2 As New DevExpress.XtraBars.BarButtonItem
                              btnx2.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              btnx2.Caption = "Remove"
                              btnx2.LargeGlyph = SharedImageCollection1.ImageSource.Images("DeleteItem.png")
                              AddHandler btnx2.ItemClick, Sub()
                                                              ' AndAlso means the confirmation question is asked
                                                              ' only when CheckRow passes. The record is found by
                                                              ' the focused row's id: Val turns the cell into a
                                                              ' number, and text that does not start with digits
                                                              ' gives 0.
                                                              If CheckRow(GridView1) AndAlso Question("Are you sure to delete this record?") Then
                                                                  Using db As New DataClasses1DataContext
                                                                      Dim row = (From i In db.linqBusinesses Where i.id = Val(GetRowValue(GridView1, colid)) Select i).FirstOrDefault
                                                                      ' The delete is committed by SubmitChanges before
                                                                      ' the grid is touched. Only after that commit is the
                                                                      ' row removed from the view and the list reloaded.
                                                                      ' The Using block disposes the data context once the
                                                                      ' commit is done.
                                                                      db.linqBusinesses.DeleteOnSubmit(row)
                                                                      db.SubmitChanges()
                                                                  End Using
                                                                  GridView1.DeleteSelectedRows()
                                                                  alert(FindForm(), "Row Deleted", "We have succesfully deleted the row just you clicked")
                                                                  refresh()
                                                              End If
                                                          End Sub
                              Dim Group3 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Delete") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                              Group3.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnx2})


                              Dim btnx3 As New DevExpress.XtraBars.BarButtonItem
                              btnx3.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              btnx3.Caption = "Edit"
                              btnx3.LargeGlyph = New Bitmap("Images\Edit_32x32.png")
                              AddHandler btnx3.ItemClick, Sub()
                                                              If CheckRow(GridView1) Then
                                                                  ' EditRecordID is set before New_Business is built.
                                                                  ' CInt rounds the id cell to an Integer, and that
                                                                  ' Integer is passed as the record to edit.
                                                                  EditRecordID = CInt(GetRowValue(GridView1, colid))
                                                                  Child(New New_Business(Mode.EditRow, EditRecordID), False)
                                                                  refresh()
                                                              End If
                                                          End Sub
                              Dim BTNReportCreate = New DevExpress.XtraBars.BarButtonItem With {.Caption = "Report"}
                              BTNReportCreate.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              BTNReportCreate.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
                              ' DropDown style with ActAsDropDown set to False splits the button
                              ' into two parts. Clicking the main part raises ItemClick and opens
                              ' the print preview. Clicking the arrow opens BTNReportCreate_Menu,
                              ' which is assigned below.
                              BTNReportCreate.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
                              BTNReportCreate.ActAsDropDown = False
                              AddHandler BTNReportCreate.ItemClick, Sub()
                                                                        GridView1.ShowPrintPreview()
                                                                    End Sub
                              Dim BTNReportCreate_Menu = New DevExpress.XtraBars.PopupMenu(Startup.RibbonControl1.Manager)

                              ' Quick Print prints GridView1 through Print without opening the
                              ' preview window that the main Report button shows.
                              Dim btnQuickPrint = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print") With {.Id = Startup.RibbonControl1.Manager.GetNewItemId, .Glyph = New Bitmap("Images\PrintListRange (2).png")}
                              AddHandler btnQuickPrint.ItemClick, Sub()
                                                                      GridView1.Print()
                                                                  End Sub

                              Dim BTN_ExportTo = New DevExpress.XtraBars.BarSubItem(Startup.RibbonControl1.Manager, "Export To") With {.Glyph = New Bitmap("Images\SaveHollow.png")}
                              BTN_ExportTo.AddItems(New DevExpress.XtraBars.BarButtonItem() {New DevExpress.XtraBars.BarButtonItem With {.Caption = "PDF", .Id = Startup.RibbonControl1.Manager.GetNewItemId, .AllowStubGlyph = DevExpress.Utils.DefaultBoolean.False}})
                              BTNReportCreate_Menu.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnQuickPrint})
                              BTNReportCreate.DropDownControl = BTNReportCreate_Menu

                              Dim Group4 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Action") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                              Group4.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnx3, BTNReportCreate})

                              Dim btnGroup = New DevExpress.XtraBars.BarButtonItem
                              btnGroup.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                              btnGroup.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              btnGroup.Caption = "Group"
                              btnGroup.LargeGlyph = SharedImageCollection1.ImageSource.Images("GroupInkTools.png")
                              AddHandler btnGroup.ItemClick, Sub()
                                                                 ' Opens frmBusiness_Group. Unlike New and Edit, this
                                                                 ' button is not followed by a call to refresh.
                                                                 Child(New frmBusiness_Group, False)
                                                             End Sub
                              Dim Group5 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Category") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                              Group5.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnGroup})

                              Dim btnrefresh = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Refresh"}
                              btnrefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              btnrefresh.LargeGlyph = New Bitmap("Images\Refresh.png")
                              AddHandler btnrefresh.ItemClick, Sub()
                                                                   refresh()
                                                               End Sub
                              Dim Group14 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Refresh") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                              Group14.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnrefresh})
                              ' Each of the three Clear buttons resets one part of the grid's
                              ' state (sorting, grouping or filtering) and then reloads the data
                              ' through refresh.
                              Dim btnsort = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort") With {.Glyph = SharedImageCollection1.ImageSource.Images("SortRemoveAllSorts.png")}
                              btnsort.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              AddHandler btnsort.ItemClick, Sub()
                                                                GridView1.ClearSorting()
                                                                refresh()
                                                            End Sub
                              Dim btngroup2 = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group") With {.Glyph = SharedImageCollection1.ImageSource.Images("GroupItems.png")}
                              btngroup2.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              AddHandler btngroup2.ItemClick, Sub()
                                                                  GridView1.ClearGrouping()
                                                                  refresh()
                                                              End Sub
                              Dim btnfilterclear = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter") With {.Glyph = SharedImageCollection1.ImageSource.Images("FilterClear.png")}
                              btnfilterclear.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              AddHandler btnfilterclear.ItemClick, Sub()
                                                                       ' Setting the filter string to empty removes the
                                                                       ' grid's active filter criteria.
                                                                       GridView1.ActiveFilterString = ""
                                                                       refresh()
                                                                   End Sub
                              Dim Group15 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Additional") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                              Group15.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btngroup2, btnsort, btnfilterclear})


                              ' The three check boxes below switch view options. A box's starting
                              ' EditValue only sets its tick; it does not change the grid by
                              ' itself, because the handlers run only when the value changes
                              ' afterwards.
                              Dim BarEditItem4 = New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
                              BarEditItem4.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              With BarEditItem4
                                  .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Fixed Group Top", .AllowFocused = False}
                                  With .Edit
                                      .Appearance.BackColor = Color.Transparent
                                      AddHandler .EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                        ' The test reads the editor's new value: True turns
                                                                        ' fixed groups on, as GridMajorProperty does in Load
                                                                        ' while the box starts ticked.
                                                                        If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                            GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                        Else
                                                                            GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                        End If
                                                                    End Sub
                                  End With
                              End With

                              ' Show Footer starts unticked. Ticking the box sets the grid's
                              ' ShowFooter to the box's new value.
                              Dim BarEditItem3 = New DevExpress.XtraBars.BarEditItem With {.EditValue = False, .EditWidth = 110}
                              BarEditItem3.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              With BarEditItem3
                                  .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Show Footer", .AllowFocused = False}
                                  With .Edit
                                      .Appearance.BackColor = Color.Transparent
                                      AddHandler .EditValueChanged, Sub(sender As Object, e As EventArgs)
                                                                        ' Reads the editor's new value: True shows the
                                                                        ' footer.
                                                                        If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                            GridView1.OptionsView.ShowFooter = True
                                                                        Else
                                                                            GridView1.OptionsView.ShowFooter = False
                                                                        End If
                                                                    End Sub
                                  End With
                              End With

                              Dim BarEditItem2 = New DevExpress.XtraBars.BarEditItem With {.EditValue = True, .EditWidth = 110}
                              BarEditItem2.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              With BarEditItem2
                                  .Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default, .Caption = "Smooth Scrolling", .AllowFocused = False}
                                  With .Edit
                                      .Appearance.BackColor = Color.Transparent
                                      AddHandler .EditValueChanged, Sub()
                                                                        ' Unlike the other two boxes, this handler reads
                                                                        ' BarEditItem2's EditValue instead of the sender's
                                                                        ' value. It turns pixel scrolling on when that value
                                                                        ' is False and off otherwise.
                                                                        If BarEditItem2.EditValue = False Then
                                                                            GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                        Else
                                                                            GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                        End If
                                                                    End Sub
                                  End With
                              End With
                              ' The order in this array sets the left-to-right order in the View
                              ' group: Show Footer, then Fixed Group Top, then Smooth Scrolling.
                              Dim Group17 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("View") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                              Group17.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {BarEditItem3, BarEditItem4, BarEditItem2})


                              Dim btnMsg = New DevExpress.XtraBars.BarButtonItem(Startup.RibbonControl1.Manager, "Custom" + vbCrLf + "Message") With {.Glyph = SharedImageCollection1.ImageSource.Images("OmsNewTextMessage.png")}
                              btnMsg.Id = Startup.RibbonControl1.Manager.GetNewItemId
                              btnMsg.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.Large
                              ' Sends the typed text as an SMS to each selected contact, using the
                              ' HTTP template in _SMSAPI. An empty result from the input box does
                              ' nothing. No request is made when the network is reported
                              ' unavailable.
                              AddHandler btnMsg.ItemClick, Sub()
                                                               Dim messageText As String = ""
                                                               messageText = DevExpress.XtraEditors.XtraInputBox.Show("Add Message", "Message", "")
                                                               If messageText <> "" Then
                                                                   If Not My.Computer.Network.IsAvailable Then
                                                                       Msg("Internet not connected, Try after connect internet")
                                                                       Return
                                                                   End If
                                                                   Dim failCount As Integer = 0
                                                                   Dim successCount As Integer = 0
                                                                   Dim exceptionCount As Integer = 0
                                                                   ' The cast to ColumnView lets the same code work
                                                                   ' whether the main view is GridView1 or LayoutView1
                                                                   ' (used for Card and Slide), since both derive from
                                                                   ' ColumnView. Selected row handles therefore come
                                                                   ' from whichever view is currently shown.
                                                                   Dim view As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
                                                                   Dim selectedRows() As Integer = view.GetSelectedRows()
                                                                   WaitStart()
                                                                   ' With no selected rows, nothing is sent and no
                                                                   ' summary appears, but WaitStop still runs below.
                                                                   If selectedRows.Length > 0 Then
                                                                       For index As Integer = 0 To selectedRows.Length - 1
                                                                           Try
                                                                               ' A mobile display text of exactly "0" ends the
                                                                               ' whole batch at that row. Messages already sent to
                                                                               ' earlier rows stay sent and no summary appears.
                                                                               ' WaitStop is called here because Return skips the
                                                                               ' call further down.
                                                                               If view.GetRowCellDisplayText(selectedRows(index), colMobile).ToString() = "0" Then
                                                                                   Msg("Mobile Number not available")
                                                                                   WaitStop()
                                                                                   Return
                                                                               End If
                                                                               ' The mobile text has its parentheses and hyphens
                                                                               ' removed but keeps its spaces; for example
                                                                               ' "(12)345-678" becomes "12345678". That text
                                                                               ' replaces <MOBNO>. The message is percent-encoded
                                                                               ' by Uri.EscapeDataString, so "Hi all" becomes
                                                                               ' "Hi%20all", and replaces <MSG>.
                                                                               Dim request As HttpWebRequest = CType(WebRequest.Create(_SMSAPI.Replace("<MOBNO>", view.GetRowCellDisplayText(selectedRows(index), colMobile).ToString().Replace("(", "").Replace(")", "").Replace("-", "")).Replace("<MSG>", Uri.EscapeDataString(messageText))), HttpWebRequest)
                                                                               ' Each request may wait up to 60000 ms, i.e. 60
                                                                               ' seconds. The loop runs on the UI thread, so a
                                                                               ' batch can hold the form for up to a minute for
                                                                               ' every row that gets no answer.
                                                                               request.Timeout = 60000
                                                                               request.AllowAutoRedirect = True
                                                                               request.PreAuthenticate = True
                                                                               request.KeepAlive = False
                                                                               Dim responseStream As Stream = CType(request.GetResponse(), HttpWebResponse).GetResponseStream()
                                                                               Dim reader As New StreamReader(responseStream)
                                                                               ' A send counts as a success when the response body,
                                                                               ' lowercased, contains _SMSRESPONSE, also
                                                                               ' lowercased, so the match ignores case. Any other
                                                                               ' body counts as a failure.
                                                                               If reader.ReadToEnd().ToLower().Contains(_SMSRESPONSE.ToLower()) Then
                                                                                   successCount += 1
                                                                               Else
                                                                                   failCount += 1
                                                                               End If
                                                                               reader.Close()
                                                                           Catch ex As Exception
                                                                               exceptionCount += 1
                                                                           End Try
                                                                       Next
                                                                       ' TOTAL is the sum of the three counters, which
                                                                       ' equals the number of rows processed. For example,
                                                                       ' 5 selected rows with 3 matching replies, 1 other
                                                                       ' reply and 1 timeout show 3, 1, 1 and 5.
                                                                       DevExpress.XtraEditors.XtraMessageBox.Show("SUCCESS =  " & successCount & vbCrLf & "FAIL =  " & failCount & vbCrLf & "EXCEPTION =  " & exceptionCount & vbCrLf & "TOTAL =  " & (successCount + failCount + exceptionCount) & vbCrLf, "Information", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                                                                   End If
                                                                   WaitStop()
                                                               End If
                                                           End Sub
                              Dim Group18 As New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Promotion") With {.ShowCaptionButton = False, .AllowTextClipping = False}
                              Group18.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {btnMsg})

                              ' The order of this array is the left-to-right order of the groups
                              ' on the page, which differs from the order the groups were built in
                              ' above.
                              page.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Group1, Group3, Group4, Group5, Group2, Group14, Group17, Group15, Group18})
                              ' The lambda already runs on the UI thread through BeginInvoke, so
                              ' this Invoke runs its body straight away. Adding the category makes
                              ' the page visible, and setting SelectedPage switches the ribbon to
                              ' it.
                              Me.Invoke(Sub()
                                            Startup.RibbonControl1.PageCategories.Add(category)
                                            Startup.RibbonControl1.SelectedPage = page
                                        End Sub)

                          End Sub))
    End Sub

    ''' <summary>
    ''' Builds three navigation-bar groups, Group, Sort (A-Z) and Sort (Z-A), and creates one item
    ''' for each GridView1 column. Each item's caption is the column's FieldName, which
    ''' NavBarControl1_LinkClicked uses to look the column up again, so the two must stay equal. One
    ''' item is linked into all three groups, so the same field shows in each. This needs
    ''' GridView1's columns to exist already, which is why Load calls it after the grid is set up.
    ''' </summary>
    Private Sub ApplyingNavBars()
        Dim FieldGroup = NavBarControl1.Groups.Add()
        FieldGroup.Caption = "Group" : FieldGroup.LargeImage = ImageCollection1.Images("GroupLevel.png")
        Dim SortUp = NavBarControl1.Groups.Add()
        SortUp.Caption = "Sort (A-Z)" : SortUp.LargeImage = ImageCollection1.Images("SortUp.png")
        Dim SortDown = NavBarControl1.Groups.Add()
        SortDown.Caption = "Sort (Z-A)" : SortDown.LargeImage = ImageCollection1.Images("SortDown.png")
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
            Dim name = NavBarControl1.Items.Add
            name.Caption = col.FieldName

            ' Comparing the type's full name gives the time icon to DateTime columns only. A
            ' nullable DateTime column reports a different type name, so it gets no icon.
            If col.ColumnType.ToString = "System.DateTime" Then
                name.SmallImage = ImageCollection1.Images("Time_16x16")
            End If
            ' An item whose lowercased field name is "id" is still created but is linked into no
            ' group, so it never appears in the bar.
            Select Case col.FieldName.ToLower
                Case "id", "Company Code"
                Case Else
                    SortUp.ItemLinks.Add(name)
                    SortDown.ItemLinks.Add(name)
                    FieldGroup.ItemLinks.Add(name)
            End Select
        Next
        NavBarControl1.Groups.Add(FieldGroup)
        NavBarControl1.Groups.Add(SortUp)
        NavBarControl1.Groups.Add(SortDown)
    End Sub

    ''' <summary>
    ''' The order of steps matters here. The grid is configured and filled before the ribbon page is
    ''' queued, and ApplyingNavBars runs after the columns exist. CreateOwnPage receives caption and
    ''' name pairs at indexes 0 and 1, plus a category colour given as RGB 208, 64, 98.
    ''' </summary>
    Private Sub frmBusiness_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, False, GridDesign.Advanced, True)
        refresh()
        GridControl1.MainView = GridView1
        CreateOwnPage({"Contact Add", "rcbusiness"}, Color.FromArgb(208, 64, 98), {"Contact", "pageforpeoplebusiness"})


        ApplyingNavBars()
        StopAnimation()

    End Sub

    ''' <summary>
    ''' Unlike GridView1_FocusedRowChanged_1, this handler passes the id value exactly as
    ''' GetRowValue returns it, not as text, and leaves the accordion panels unchanged. Both
    ''' connection strings are set before either Fill runs.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)
        SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid)

        SqlDataSource1.Fill()
        SqlDataSource2.Fill()


    End Sub

    Private Sub itemOpen_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)


    End Sub

    Private Sub NavBarControl1_LinkClicked(sender As System.Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarControl1.LinkClicked

        ' The active group's caption chooses the action, and the clicked link's caption, which is
        ' a column FieldName, chooses the column. Setting GroupIndex to 0 places that column at
        ' the outermost grouping level.
        Select Case NavBarControl1.ActiveGroup.Caption

            Case "Group"
                GridView1.Columns(e.Link.Caption).GroupIndex = 0
            Case "Sort (A-Z)"
                GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            Case "Sort (Z-A)"
                GridView1.Columns(e.Link.Caption).SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        End Select
    End Sub

    Private Sub GridView1_AfterPrintRow(sender As Object, e As DevExpress.XtraGrid.Views.Printing.PrintRowEventArgs)

    End Sub

    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As DevExpress.XtraBars.Navigation.NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick
        ' StartTransition captures the form before the switch and EndTransition animates into the
        ' new view, so the two calls must surround the MainView change. Card and Slide share
        ' LayoutView1 and differ only in ViewMode: MultiColumn for Card, Carousel for Slide. Any
        ' other item text leaves the view unchanged, but the transition is still ended.
        TransitionManager1.StartTransition(Me)
        If e.Item.Text = "List" Then
            GridControl1.MainView = GridView1
        ElseIf e.Item.Text = "Card" Then
            LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiColumn
            GridControl1.MainView = LayoutView1
        ElseIf e.Item.Text = "Slide" Then
            LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.Carousel
            GridControl1.MainView = LayoutView1

        End If
        TransitionManager1.EndTransition()
    End Sub

    Private Sub GridControl1_Click(sender As System.Object, e As System.EventArgs) Handles GridControl1.Click
        ' Each click on the grid passes OfficeNavigationBar1 to OfficeBarPicking.
        OfficeBarPicking(OfficeNavigationBar1)
    End Sub

    ''' <summary>
    ''' This is the handler that loads the invoice panels for the focused contact. Both designer
    ''' queries take Parameter1 as a string and keep rows whose name column equals it, so the
    ''' id is passed as text.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged_1(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Each Fill runs before its grid's DataRowCount is read, so the panel state reflects the
        ' rows just loaded. A panel opens when the focused contact has rows in that grid and
        ' closes when it has none. Any error is appended to log.txt in the Setting folder instead
        ' of being shown to the user.
        Try

            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid).ToString
            SqlDataSource1.Fill()
            If GridView2.DataRowCount = 0 Then
                AccordionControlElement2.Expanded = False
            Else
                AccordionControlElement2.Expanded = True
            End If

            SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource2.Queries(0).Parameters(0).Value = GetRowValue(GridView1, colid).ToString
            SqlDataSource2.Fill()
            If GridView3.DataRowCount = 0 Then
                AccordionControlElement3.Expanded = False
            Else
                AccordionControlElement3.Expanded = True
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine + "Business " + "GridView1.FocusedRowChanged" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
