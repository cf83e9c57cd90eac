' Loads one company's sales returns, broken down by item over a chosen date range, into a grid
' through a SQL data source, and gives the form its own ribbon page of actions. On load, a
' background task marshals back to the UI thread to set both date pickers to today, build the
' ribbon page and run the first query. The search button and several ribbon buttons all funnel
' into refresh, which rewrites the data source's connection string and its three query parameters
' before filling. Reporting builds a report over the same company and dates and then prints it,
' previews it, hands it as a PDF to a mail form, or saves it as a file, depending on the mode.
' ExporttoItem writes the grid itself to an Excel file, and errors in each path are appended to a
' log file under the startup folder.
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports System.IO

''' <summary>
''' The company code and the two date editors are the state that refresh and Reporting both read, so
''' the grid rows and any exported report cover the same company and range.
''' </summary>
Public Class Sales_Return_ItemWise_Report

    ''' <summary>
    ''' Each array must hold at least two entries: index 0 is the visible caption and index 1 is the
    ''' control name. Other headers are hidden first, and the category is added to the ribbon only
    ''' after every group is built, so a half-built page never appears.
    ''' </summary>
    Public Sub CreateOwnPage(ByVal CategoryCaptionAndName As String(), ByVal CategoryColor As Color, ByVal PageCaptionAndName As String())
        GlobalModule.HideAllHeader()
        Dim categoryinfo As New RibbonPageCategory(CategoryCaptionAndName(0), CategoryColor, True)
        categoryinfo.AutoStretchPageHeaders = True
        categoryinfo.Name = CategoryCaptionAndName(1)
        Dim HomePage As New RibbonPage(PageCaptionAndName(0))
        HomePage.Name = PageCaptionAndName(1)

        ' Matching is by name, so calling this again, for example when the form reloads, drops the
        ' earlier category instead of stacking a duplicate; Exit For stops after the first match.
        For Each existingCategory As RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            If existingCategory.Name = categoryinfo.Name Then
                Startup.RibbonControl1.PageCategories.Remove(existingCategory)
                Startup.RibbonControl1.Pages.Remove(HomePage)
                Exit For
            End If
        Next
        ' The page goes into the category now, but its groups are attached only at the end, in the
        ' order Action, Refresh, Export To Excel, View, Additional, Notify.
        categoryinfo.Pages.Add(HomePage)

        '==================================================================================================================================================================================
        ' This is for PopupMenu Which is associate with ExportTo Button
        '==================================================================================================================================================================================
        '==================================================================================================================================================================================
        ' This is for ExportTo Button
        '==================================================================================================================================================================================
        Dim quickprint As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        ' GetNewItemId hands out an id that is new within this manager, so every item created here
        ' gets a distinct id.
        quickprint.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        quickprint.Glyph = New Bitmap("Images\PrintListRange (2).png")
        ' This prints the grid view as displayed, not the report built in Reporting.
        AddHandler quickprint.ItemClick, DirectCast(Sub(a, b) GridView1.Print(), ItemClickEventHandler)
        Dim exportbutton As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        exportbutton.Glyph = New Bitmap("Images\SaveHollow.png")
        Dim pdf As New BarButtonItem(Startup.RibbonControl1.Manager, "PDF")
        pdf.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        pdf.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' The drop-down style combined with ActAsDropDown set to False means a click on the button
        ' body raises ItemClick and opens the grid's print preview, rather than only opening a
        ' drop-down.
        Dim exp_rpt As New BarButtonItem
        exp_rpt.Caption = "Report"
        exp_rpt.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        exp_rpt.LargeGlyph = New Bitmap("Images\CreateReportInDesignView.png")
        exp_rpt.ButtonStyle = BarButtonStyle.DropDown
        exp_rpt.ActAsDropDown = False
        ' ShowPrintPreview previews the grid layout, with the user's current sorting, grouping and
        ' filtering.
        AddHandler exp_rpt.ItemClick, DirectCast(Sub(a, b) GridView1.ShowPrintPreview(), ItemClickEventHandler)
        Dim printshow As New PopupMenu(Startup.RibbonControl1.Manager)
        Dim quickprint2 As New BarButtonItem(Startup.RibbonControl1.Manager, "Quick Print")
        quickprint2.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        quickprint2.Glyph = New Bitmap("Images\PrintListRange (2).png")

        AddHandler quickprint2.ItemClick, DirectCast(Sub(a, b) GridView1.Print(), ItemClickEventHandler)
        Dim exportbutton2 As BarSubItem = New BarSubItem(Startup.RibbonControl1.Manager, "Export To")
        exportbutton2.Glyph = New Bitmap("Images\SaveHollow.png")

        Dim pdf2 As New BarButtonItem
        pdf2.Caption = "PDF"

        pdf2.Id = Startup.RibbonControl1.Manager.GetNewItemId()

        pdf2.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
        exportbutton2.AddItems(New BarButtonItem() {pdf2}) 'Childs of Export-To Button
        printshow.ItemLinks.AddRange(New BarItem() {quickprint2})
        exportbutton.AddItems(New BarButtonItem() {pdf}) 'Childs of Export-To Button

        Dim grouprpt As New RibbonPageGroup("Action")
        grouprpt.ShowCaptionButton = False
        grouprpt.AllowTextClipping = False
        grouprpt.ItemLinks.AddRange(New BarItem() {exp_rpt})
        Dim btnRefresh As New BarButtonItem()
        btnRefresh.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnRefresh.Caption = "Refresh"
        btnRefresh.LargeGlyph = New Bitmap("Images\RefreshMeetingDetails.png")
        Dim grprfsh As New RibbonPageGroup("Refresh")
        grprfsh.ShowCaptionButton = False
        grprfsh.AllowTextClipping = False
        grprfsh.ItemLinks.AddRange(New BarItem() {btnRefresh})
        ' Refresh re-runs the query with the current company and whatever dates are in the two
        ' editors.
        AddHandler btnRefresh.ItemClick, DirectCast(Sub(a, b) refresh(), ItemClickEventHandler)
        Dim grpeexcel As New RibbonPageGroup("Export To Excel")
        grpeexcel.ShowCaptionButton = False
        grpeexcel.AllowTextClipping = False
        Dim toxls As New BarButtonItem()
        toxls.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        toxls.Caption = "Export To Excel"
        toxls.LargeGlyph = New Bitmap("Images\ExportExcel.png")
        ' The Excel export works on the grid view, so it writes only the rows and layout currently
        ' shown.
        AddHandler toxls.ItemClick, DirectCast(Sub(a, b) ExporttoItem(), ItemClickEventHandler)
        grpeexcel.ItemLinks.AddRange(New BarItem() {toxls})
        Dim clrsrt As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Sort")
        clrsrt.Glyph = ImageCollection1.Images("SortRemoveAllSorts.png")
        clrsrt.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        ' Sorting is cleared on the view first, and the data is then reloaded from the database.
        AddHandler clrsrt.ItemClick, DirectCast(Sub(a, b)
                                                    GridView1.ClearSorting()
                                                    refresh()
                                                End Sub, ItemClickEventHandler)
        Dim clrgrp As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Group")
        clrgrp.Glyph = ImageCollection1.Images("GroupItems.png")
        clrgrp.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clrgrp.ItemClick, DirectCast(Sub(a, b)
                                                    GridView1.ClearGrouping()
                                                    refresh()
                                                End Sub, ItemClickEventHandler)
        Dim clrfilt As New BarButtonItem(Startup.RibbonControl1.Manager, "Clear Filter")
        clrfilt.Glyph = ImageCollection1.Images("FilterClear.png")
        clrfilt.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        AddHandler clrfilt.ItemClick, DirectCast(Sub(a, b)
                                                     ' An empty filter string removes every active column
                                                     ' filter before the reload.
                                                     GridView1.ActiveFilterString = ""
                                                     refresh()
                                                 End Sub, ItemClickEventHandler)
        Dim grphelp As New RibbonPageGroup("Additional")
        grphelp.ShowCaptionButton = False
        grphelp.AllowTextClipping = False
        grphelp.ItemLinks.AddRange(New BarItem() {clrgrp, clrsrt, clrfilt})
        Dim grpview As New RibbonPageGroup("View")
        grpview.ShowCaptionButton = False
        grpview.AllowTextClipping = False
        ' The box starts unchecked, as the grid starts with fixed groups off. Checked turns them
        ' on, as the handler below reads the editor's new value.
        Dim chkourpr As New BarEditItem With {
            .EditValue = False,
            .EditWidth = 110
        }
        chkourpr.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        chkourpr.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
            .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
            .Caption = "Fixed Group Top",
            .AllowFocused = False
        }
        chkourpr.Edit.Appearance.BackColor = Color.Transparent
        AddHandler chkourpr.Edit.EditValueChanged, DirectCast(Sub(sender As Object, e As EventArgs)
                                                                  ' The handler converts the editor's value with
                                                                  ' CBool, so True turns fixed groups on and any other
                                                                  ' value turns them off.
                                                                  If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                      GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True
                                                                  Else

                                                                      GridView1.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.False
                                                                  End If
                                                              End Sub, EventHandler)

        ' Checked means the footer is shown, which matches the designer default of ShowFooter =
        ' True.
        Dim chkfooter As New BarEditItem With {
            .EditValue = True,
            .EditWidth = 110
        }
        chkfooter.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        chkfooter.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
            .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
            .Caption = "Show Footer",
            .AllowFocused = False
        }
        chkfooter.Edit.Appearance.BackColor = Color.Transparent
        AddHandler chkfooter.Edit.EditValueChanged, DirectCast(Sub(sender As Object, e As EventArgs)
                                                                   If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                                                                       ' Hiding the footer also hides any column summaries
                                                                       ' the view shows in it.
                                                                       GridView1.OptionsView.ShowFooter = True
                                                                   Else

                                                                       GridView1.OptionsView.ShowFooter = False
                                                                   End If
                                                               End Sub, EventHandler)

        ' This box starts checked, like the footer box, and its editor is set up the same way.
        Dim chksmoothscrl As New BarEditItem With {
            .EditValue = True,
            .EditWidth = 110
        }
        chksmoothscrl.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        chksmoothscrl.Edit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit With {
            .GlyphAlignment = DevExpress.Utils.HorzAlignment.Default,
            .Caption = "Smooth Scrolling",
            .AllowFocused = False
        }
        chksmoothscrl.Edit.Appearance.BackColor = Color.Transparent
        AddHandler chksmoothscrl.Edit.EditValueChanged, DirectCast(Sub()
                                                                       If chksmoothscrl.EditValue = False Then
                                                                           GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
                                                                       Else

                                                                           GridView1.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.False
                                                                       End If
                                                                   End Sub, EventHandler)
        ' The View group shows the boxes in this order: footer, fixed groups, smooth scrolling.
        grpview.ItemLinks.AddRange(New BarItem() {chkfooter, chkourpr, chksmoothscrl})
        Dim send_msg As New BarButtonItem()
        send_msg.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        send_msg.Caption = "Send" + vbCrLf + "Message"
        send_msg.LargeGlyph = New Bitmap("Images\custom mail 2.png")
        ' The message button calls Reporting with the SMS mode, for which no report object is
        ' built.
        AddHandler send_msg.ItemClick, DirectCast(Sub(a, b) Reporting(Global.JalteNix.Reporting.SMS), ItemClickEventHandler)

        Dim btnmain As New BarSubItem
        btnmain.Id = Startup.RibbonControl1.Manager.GetNewItemId()
        btnmain.Caption = "Mail"
        btnmain.LargeGlyph = New Bitmap("Images\CheckNames.png")
        ' The captions use DevExpress HTML tags: a larger first line, a line break, and a gray
        ' description; AllowHtmlText must be True for the tags to render.
        Dim btnchild As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Only Receipt</size><br><color=gray>Send only report/receipt to business")
        btnchild.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        btnchild.Glyph = New Bitmap("Images\MailMergeStartEnvelopes.png")
        AddHandler btnchild.ItemClick, DirectCast(Sub(a, b) Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT), ItemClickEventHandler)
        ' This mode renders the report to a PDF in memory and opens the sales return notify form
        ' with it in email mode.
        Dim btnchildd As New BarButtonItem(Startup.RibbonControl1.Manager, "<size=13>Receipt With Message</size><br><color=gray>Send receipt and mail merge message")
        btnchildd.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True
        btnchildd.Glyph = New Bitmap("Images\MailMergeStartLabels.png")
        AddHandler btnchildd.ItemClick, DirectCast(Sub(a, b) Reporting(Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE), ItemClickEventHandler)
        ' NoWrap keeps each of the two caption lines whole, so the menu widens to fit the longer
        ' description instead of wrapping it.
        btnchild.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        btnchildd.ItemInMenuAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Dim notifyGroup As New RibbonPageGroup("Notify")
        ' Only this group shows a caption button, and its click handler opens the settings menu.
        notifyGroup.ShowCaptionButton = True
        notifyGroup.AllowTextClipping = False
        ' The settings menu is built afresh on every click and shown at the current mouse
        ' position, with mail settings listed first and SMS settings second.
        AddHandler notifyGroup.CaptionButtonClick, DirectCast(Sub()

                                                            Dim settingsMenu As New PopupMenu(Startup.RibbonControl1.Manager)
                                                            Dim mail As New DevExpress.XtraBars.BarButtonItem
                                                            mail.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                            mail.Caption = "Mail Setting"


                                                            Dim notmsg As New DevExpress.XtraBars.BarButtonItem
                                                            notmsg.AllowStubGlyph = DevExpress.Utils.DefaultBoolean.True
                                                            notmsg.Caption = "SMS Setting"
                                                            AddHandler notmsg.ItemClick, DirectCast(Sub() RibbonClass.SMSMMANAGER(), ItemClickEventHandler)
                                                            ' Child opens the email manager; False is passed the
                                                            ' same way as where the PDF is handed to the notify
                                                            ' form.
                                                            AddHandler mail.ItemClick, DirectCast(Sub() Child(Email_Manager, False), ItemClickEventHandler)
                                                            settingsMenu.AddItem(mail)
                                                            settingsMenu.AddItem(notmsg)
                                                            settingsMenu.ShowPopup(System.Windows.Forms.Control.MousePosition)
                                                        End Sub, RibbonPageGroupEventHandler)
        btnmain.AddItems(New BarButtonItem() {btnchildd})
        notifyGroup.ItemLinks.AddRange(New BarItem() {btnmain})
        HomePage.Groups.AddRange(New RibbonPageGroup() {grouprpt, grprfsh, grpeexcel, grpview, grphelp, notifyGroup})
        Startup.RibbonControl1.PageCategories.Add(categoryinfo)
        ' Selecting the page brings this form's tab to the front as soon as the category is added.
        Startup.RibbonControl1.SelectedPage = HomePage
    End Sub

    ''' <summary>
    ''' The focused row only decides whether anything happens, because the report is built from the
    ''' company code and the dates, not from the row. With no focused row, GetFocusedRowCellValue
    ''' gives Nothing, CInt turns it into 0, and the user is asked to select a row. A value that
    ''' cannot be converted throws, and the exception is logged.
    ''' </summary>
    Public Function Reporting(ByVal Mode As Reporting)
        ' The waiting flag records whether the wait indicator is up, so the Finally block stops it
        ' only if no branch has already stopped it, for example after an exception thrown while
        ' the report is built.
        Dim waiting As Boolean = False
        Try

            If CInt(CType(GridControl1.MainView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedRowCellValue("Item_Code")) > 0 Then
                ' Every branch below stops the wait indicator before it opens a print, preview,
                ' save or form dialog, so the indicator never covers the dialog.
                WaitStart()
                waiting = True
                Dim report As XtraReport
                If Mode <> Global.JalteNix.Reporting.SMS Then
                    ' The report takes the same company code and both dates as the grid query, so
                    ' for a range of one day it covers only returns from that day.
                    report = New Rpt_SaleReturn_ItemWIse(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime)

                End If
                Select Case Mode
                    Case Global.JalteNix.Reporting.QUICKPRINT
                        Dim pr As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                        WaitStop()
                        waiting = False
                        pr.Print()
                    Case Global.JalteNix.Reporting.PRINTSHOW

                        Dim pr As New DevExpress.XtraReports.UI.ReportPrintTool(report)
                        WaitStop()
                        waiting = False
                        pr.ShowPreviewDialog()

                    Case Global.JalteNix.Reporting.MAIL_RECEIPT_ALSO_MESSAGE
                        Dim stream = New MemoryStream()
                        report.ExportToPdf(stream)
                        ' The stream is rewound to position 0 after the export so the form that
                        ' receives it reads the PDF from its first byte; the stream stays open and
                        ' passes to that form.
                        stream.Seek(0, SeekOrigin.Begin)
                        WaitStop()
                        waiting = False
                        Child(New frmSalesReturnItemwiseReport(_CompanyCode, DateEdit1.DateTime, DateEdit2.DateTime, NotifyMode.Email, stream), False)
                    Case Global.JalteNix.Reporting.CSV
                        WaitStop()
                        waiting = False
                        ' SaveFile gets the mode name and a suggested file name made of today's
                        ' short date followed by that name, such as the date then CSV, and returns
                        ' the chosen path.
                        Dim Path = SaveFile(Mode.[CSV].ToString(), Now.ToShortDateString() + Mode.[CSV].ToString())
                        report.ExportToCsv(Path)
                        ' The user is told the file was saved before being asked whether to open
                        ' its folder.
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString().ToUpper + "?") = True Then
                            ' This starts the saved file's directory, passing the file name as the
                            ' argument string.
                            Process.Start(System.IO.Path.GetDirectoryName(Path), System.IO.Path.GetFileName(Path))
                        End If
                    Case Global.JalteNix.Reporting.IMAGE
                        WaitStop()
                        waiting = False
                        ' The IMAGE branch follows the CSV steps exactly; only the export call
                        ' differs.
                        Dim Path = SaveFile(Mode.[IMAGE].ToString(), Now.ToShortDateString() + Mode.[IMAGE].ToString())
                        report.ExportToImage(Path)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString().ToUpper + "?") = True Then
                            Process.Start(System.IO.Path.GetDirectoryName(Path), System.IO.Path.GetFileName(Path))
                        End If
                    Case Global.JalteNix.Reporting.PDF
                        WaitStop()
                        waiting = False
                        Dim Path = SaveFile(Mode.[PDF].ToString(), Now.ToShortDateString() + Mode.[PDF].ToString())
                        report.ExportToPdf(Path)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString().ToUpper + "?") = True Then
                            Process.Start(System.IO.Path.GetDirectoryName(Path), System.IO.Path.GetFileName(Path))
                        End If
                    Case Global.JalteNix.Reporting.WEBPAGE
                        WaitStop()
                        waiting = False
                        Dim Path = SaveFile(Mode.[WEBPAGE].ToString(), Now.ToShortDateString() + Mode.[WEBPAGE].ToString())
                        report.ExportToHtml(Path)
                        alert(Me.FindForm, Mode.ToString & " Exported !", Mode.ToString & " has been saved succesfully to the location.")
                        If Question("Do you want to Open location of just now saved " + Mode.ToString().ToUpper + "?") = True Then
                            Process.Start(System.IO.Path.GetDirectoryName(Path), System.IO.Path.GetFileName(Path))
                        End If
                End Select
            Else
                ' This runs when the focused Item_Code converts to 0 or less, including when no
                ' row is focused.
                Msg("Please select one row after do action")
            End If
        Catch ex As Exception
            ' The log entry starts with a new line and a heading, then the full exception text, so
            ' entries from each action can be told apart.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "SALES RETURN ITEM WISE REPORTING" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        Finally
            If waiting Then
                WaitStop()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Nothing happens when the grid has no rows, because the save dialog is shown only when
    ''' RowCount is above zero.
    ''' </summary>
    Private Sub ExporttoItem()
        Try

            If GridView1.RowCount > 0 Then
                SaveFileDialog1.Filter = "Excel File|*.xls"
                SaveFileDialog1.Title = "ExportToSaleItemRpt"


                ' The default name ends with the day, month and year, then the hour and minute
                ' with no separator or AM/PM marker; hh is a 12-hour clock, so 2:05 PM gives
                ' 02_05.
                SaveFileDialog1.FileName = "ExportToSaleItemRpt" + DateTime.Now.ToString("dd_MM_yyyyhh_mm")
                If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                    ' The length check skips the export if the dialog returned an empty file name.
                    If SaveFileDialog1.FileName.Length > 0 Then
                        GridView1.ExportToXls(SaveFileDialog1.FileName.ToString())
                    End If
                    If MessageBox.Show("Do You Want To Open the File Now?", "Open File", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Passing the file path to Process.Start opens it with whatever program
                        ' the shell associates with .xls files.
                        System.Diagnostics.Process.Start(SaveFileDialog1.FileName.ToString())
                    End If
                End If
            End If
        Catch ex As Exception
            ' Unlike the other handlers, this logs only the exception message, not the full
            ' exception text.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & " SALES RETURN ITEM WISE REPORT  Export To " & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' refresh has no Try of its own, so its callers catch and log failures. It must run on the UI
    ''' thread, since it reads the date editors and fills a source bound to the grid.
    ''' </summary>
    Sub refresh()
        ' The XpoProvider prefix tells the DevExpress data source which database provider to use;
        ' the remainder comes from the application settings.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
        ' Parameters are set by position, so the order must stay company, start date, end date to
        ' match the query's parameter list.
        SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        SqlDataSource1.Queries(0).Parameters(1).Value = DateEdit1.DateTime
        SqlDataSource1.Queries(0).Parameters(2).Value = DateEdit2.DateTime
        ' Fill runs the query on the calling thread, so the UI waits until the rows arrive.
        SqlDataSource1.Fill()
    End Sub
    ''' <summary>
    ''' Load only starts a task and returns, so the form can appear before the slow work runs.
    ''' Invoke sends that work back to the UI thread, because it touches controls and the ribbon.
    ''' </summary>
    Private Sub Sales_ItemWise_Report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This outer catch sees only failures to start the task; errors inside the invoked block
        ' go to the inner catch.
        Try
            Task.Run(Sub()
                         Invoke(Sub()
                                    Try
                                        ' Both dates are set to today before the first refresh, so
                                        ' the first query covers today's returns only.
                                        DateEdit2.DateTime = Now.Date
                                        DateEdit1.DateTime = Now.Date
                                        CreateOwnPage({"SaleReturnItemWiseReport", "ctrSalesReturnItemReport"}, Color.FromArgb(146, 200, 152), {"Sale Return Item Wise Report", "pagesforSalesReturnItemReport"})
                                        refresh()
                                        ' StopAnimation runs on both the success and the failure
                                        ' path, so the loading animation never stays up after an
                                        ' error.
                                        StopAnimation()
                                    Catch ex As Exception
                                        StopAnimation()
                                        File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "SALES RETURN ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString)
                                    End Try
                                End Sub)
                     End Sub)

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "SALES RETURN ITEM WISE REPORT LOAD" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Search re-queries using whatever dates are now in the two editors; the grid's sorting,
    ''' grouping and filtering are left as they are.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            refresh()

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "SALES RETURN ITEM WISE REPORT SEARCH" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
