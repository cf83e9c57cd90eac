' Handles the main ribbon's commands and a few form-level visuals for the Startup form. Most
' commands take one of two routes. Screens shown inside PanelControl1 start a transition on the
' panel, dispose whatever it held and add a fresh docked instance. Other screens are handed to
' Child as separate windows. The receipt and expense screens first check flags on _globalloginJson
' and show the permission flyout when a flag is zero. Report commands share one report window and
' differ only in the name written to TheReportFileName, while the SMS and email template commands
' build their field list from the grid columns of a notification form.
Imports DevExpress.XtraBars
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils.Svg
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars.Helpers
Imports System.ComponentModel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports JalteNix.My.Resources

Partial Public Class Startup
  Inherits DevExpress.XtraBars.Ribbon.RibbonForm


  Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
    ' StartTransition runs before the panel is cleared, so the transition begins from the screen
    ' being replaced. Every panel command below repeats the same three steps in this order:
    ' transition, clear and dispose, then add.
    TransitionManager1.StartTransition(PanelControl1)
    ' The panel hosts one screen at a time. Each command builds a new instance, so nothing carries
    ' over from an earlier visit, and the screen it replaces is released.
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New ManageCompany With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem10_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem10.ItemClick
    ' Opens the business entry window in new-row mode with 1 as its second argument; the
    ' BarButtonItem130 command opens the same window with -1 instead.
    Child(New New_Business(Mode.NewRow, 1), False)
  End Sub

  Private Sub BarButtonItem7_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem7.ItemClick

  End Sub

  Private Sub BarButtonItem24_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem24.ItemClick

  End Sub

  Private Sub BarButtonItem25_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem25.ItemClick
    Child(New NewCompany(Mode.NewRow), False)
  End Sub

  Private Sub BarButtonItem16_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem16.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New frm_Purchase_Invoice With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem15_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem14_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem14.ItemClick
    ' The point is in screen coordinates at the centre of the primary screen, whichever monitor
    ' the form is on. A 1366 by 768 screen gives (683, 384); an odd width such as 1365 gives
    ' 682.5, which CInt rounds to the even 682.
    RadialMenu1.ShowPopup(New System.Drawing.Point(CInt(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / 2), CInt(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height / 2)))
  End Sub

  Private Sub BarButtonItem36_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub
  Private Sub BarButtonItem13_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem13.ItemClick

  End Sub


  Sub permistiondenied()
    ' Builds a message-box style flyout with a single OK command, shown over this form by the
    ' permission checks in the receipt and expense commands.
    Dim actPermistion = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutAction With {
             .Caption = "Permission Denied!!",
             .Description = "Your Admin have denied your permission and restricted this function for you"}
    actPermistion.Commands.Add(New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutCommand() With {
    .Text = "OK",
    .Result = DialogResult.Yes})

    Dim props = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutProperties() With {
    .ButtonSize = New Size(100, 40),
    .Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox}

    ' The path is resolved against the application folder, not the current working directory.
    ' Background mode returns at once, so the dialog appears while the sound plays.
    My.Computer.Audio.Play(System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, "agore\alert.wav"), AudioPlayMode.Background)


    ' FlyoutDialog.Show is modal, so each caller's Exit Sub runs only after the user closes the
    ' message.
    DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog.Show(Me, actPermistion, props)

  End Sub
  Private Sub BarButtonItem39_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem39.ItemClick
    ' A Receipt flag of 0 blocks the screen and shows the permission message; any other value,
    ' including a negative one, lets the screen open.
    If _globalloginJson.Receipt = 0 Then
      permistiondenied()
      Exit Sub
    End If
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New Receipt With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem40_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem40.ItemClick

  End Sub

  Private Sub BarButtonItem41_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem41.ItemClick

  End Sub

  Private Sub BarButtonItem45_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem46_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem53_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem53.ItemClick
    ' Bank is passed as it stands rather than as a new instance, so, unlike the panel screens, no
    ' new window object is constructed here on each click.
    Child(Bank, False)
  End Sub

  Private Sub BarButtonItem54_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem54.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New frmMonthly_Report_xox With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub PanelControl2_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl2.Paint
    ' Draws a 1-pixel rule along the bottom edge. Height - 1 is the last visible row; a line drawn
    ' at Height would fall just outside the panel. The Using block disposes the pen after each
    ' paint.
    Using rulePen As New System.Drawing.Pen(Color.FromArgb(208, 208, 124), 1)
      e.Graphics.DrawLine(rulePen, 0, PanelControl2.Height - 1, PanelControl2.Width, PanelControl2.Height - 1)
    End Using
  End Sub

  Private Sub ToolTipController1_BeforeShow_1(sender As Object, e As ToolTipControllerShowEventArgs) Handles ToolTipController1.BeforeShow
    ' Suppresses tooltips only for ribbon item links whose item has no SuperTip, so empty tips are
    ' not shown. Tooltips for every other kind of object pass through unchanged.
    Dim link = TryCast(e.SelectedObject, DevExpress.XtraBars.BarItemLink)
    If link IsNot Nothing AndAlso link.Item.SuperTip Is Nothing Then e.Show = False
  End Sub

  Sub CountChanged(count As Integer)
    ' Writes the count into the status caption wrapped in bold tags; a count of 42 gives Total:
    ' <B>42</b>.
    BarStaticItem1.Caption = "Total: <B>" + count.ToString + "</b>"
  End Sub

  Private Sub BarButtonItem60_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem60.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New frmBusiness_Balance With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub SimpleButton1_Click_2(sender As Object, e As EventArgs)

  End Sub

  Private Sub BarButtonItem67_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarSubItem12_ItemPress(sender As Object, e As ItemClickEventArgs) Handles BarSubItem12.ItemPress
    Msg("IP")
  End Sub

  Private Sub BarButtonItem61_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem61.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New frmBank_Balance With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem84_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem84.ItemClick
    Child(New New_Bank_Ledger("", 0), False)
  End Sub

  Private Sub BarButtonItem99_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem99.ItemClick
    Child(New Add_New_Item(Mode.NewRow, -1), False)
  End Sub

  Private Sub BarButtonItem8_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem8.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New frmBusiness With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
    Msg("In this beta version we're not allow you to choose another company")
  End Sub

  Private Sub RibbonControl1_ApplicationButtonClick(sender As Object, e As EventArgs) Handles RibbonControl1.ApplicationButtonClick

  End Sub

  Private Sub RibbonGalleryBarItem1_GalleryItemClick(sender As Object, e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem36_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem36.ItemClick
    Msg("Under Construction! Wait some time!")
  End Sub

  Private Sub BarButtonItem45_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem45.ItemClick

  End Sub

  Private Sub SimpleButton1_MouseHover(sender As Object, e As EventArgs) Handles SimpleButton1.MouseHover
    FlyoutPanel2.ShowBeakForm()
  End Sub

  Private Sub SimpleButton1_MouseLeave(sender As Object, e As EventArgs) Handles SimpleButton1.MouseLeave
    FlyoutPanel2.HideBeakForm()
  End Sub

  Private Sub BarButtonItem43_ItemClick_1(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem43.ItemClick
    Throw New Exception()

  End Sub

  Private Sub BarButtonItem109_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem109.ItemClick
    ' Same gate as the receipt command, but it reads the Expenses flag: 0 shows the permission
    ' message and leaves the panel unchanged.
    If _globalloginJson.Expenses = 0 Then
      permistiondenied()
      Exit Sub
    End If
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New frmExpanses With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem101_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem101.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New frminventory With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarSubItem7_ItemPress(sender As Object, e As ItemClickEventArgs)

  End Sub


  Private Sub BarLinkContainerItem1_ItemClick(sender As Object, e As ItemClickEventArgs)
    ' Copies the caption of the clicked link into the ribbon's application caption.
    RibbonControl1.ApplicationCaption = e.Link.Caption
  End Sub

  Private Sub BarListItem1_ListItemClick(sender As Object, e As ListItemClickEventArgs)
  End Sub

  Private Sub BarButtonItem126_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem127_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem126_ItemClick_1(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem131_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem131.ItemClick

  End Sub

  Private Sub BarButtonItem132_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem132.ItemClick

  End Sub

  Private Sub BarButtonItem130_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem130.ItemClick
    ' Same entry window as the BarButtonItem10 command, but with -1 as the second argument.
    Child(New New_Business(Mode.NewRow, -1), False)
  End Sub

  Private Sub BarButtonItem133_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem133.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New Sale_InvoiceWindow With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub ninvoiceclick()
    Child(New New_Sale_Invoice(Mode.NewRow), False)
  End Sub

  Private Sub BarButtonItem100_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem100.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New frmManageItem With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem137_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem137.ItemClick
    ' Opening the notification flyout calls CreateBedger with only its first flag set. Clearing
    ' all sets only the second flag, and removing one item sets only the third.
    CreateBedger(True, False, False)
  End Sub

  Private Sub BarButtonItem134_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem134.ItemClick
    ' Anchors the flyout to the left with a 65 by 70 pixel indent and lets an outside click close
    ' it.
    FlyoutPanel3.Options.AnchorType = DevExpress.Utils.Win.PopupToolWindowAnchor.Left
    FlyoutPanel3.Options.HorzIndent = 65
    FlyoutPanel3.Options.VertIndent = 70
    FlyoutPanel3.Options.AnimationType = DevExpress.Utils.Win.PopupToolWindowAnimation.Slide
    FlyoutPanel3.Options.CloseOnOuterClick = True
    ' Resets the label to its enabled Clear All state on every open, because the empty case below
    ' may have greyed it out on an earlier open.
    LabelControl8.Enabled = True
    LabelControl8.ForeColor = Color.RoyalBlue
    LabelControl8.Text = "Clear All"
    ' Height starts at 100 and grows by 50 per notification, capped at 355 once there are more
    ' than five. Three items give 250, five give 350, and six or more give 355.
    If ListBoxControl1.Items.Count > 5 Then
      FlyoutPanel3.Height = 355
    Else
      FlyoutPanel3.Height = 100 + (50 * ListBoxControl1.Items.Count)
    End If
    ' The empty check runs after the height rule and overrides its result of 100 with 70. It also
    ' disables the label, so Clear All cannot be clicked when there is nothing to clear.
    If ListBoxControl1.Items.Count = 0 Then
      FlyoutPanel3.Height = 70
      LabelControl8.Enabled = False
      LabelControl8.ForeColor = Color.Gray
      LabelControl8.Text = "There're no notification available"
    End If
    FlyoutPanel3.ShowPopup()
  End Sub

  Private Sub LabelControl8_Click(sender As Object, e As EventArgs) Handles LabelControl8.Click
    ' Hides the flyout before emptying the list, then calls CreateBedger with only the second
    ' flag.
    FlyoutPanel3.HidePopup()
    ListBoxControl1.Items.Clear()
    CreateBedger(False, True, False)
  End Sub

  Private Sub ListBoxControl1_ContextButtonClick(sender As Object, e As ContextItemClickEventArgs) Handles ListBoxControl1.ContextButtonClick
    ' Removes just the notification whose context button was clicked, then calls CreateBedger with
    ' only the third flag. The flyout itself is left open.
    ListBoxControl1.Items.Remove(e.DataItem)
    CreateBedger(False, False, True)
  End Sub

  Private Sub BarButtonItem138_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem139_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem139.ItemClick
    Msg("")
  End Sub

  Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
    Child(HSN_Code, False)
  End Sub

  Private Sub BarButtonItem138_ItemClick_1(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem150_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem151_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem148_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem148.ItemClick
    ' The notification form is created only so that its grid column FieldNames can be read, in the
    ' order of the Columns collection; it is not shown here. The resulting list and a caption are
    ' passed to the SMS workshop.
    Dim Frm = New frmsaleinvoicenotify(0, NotifyMode.SMS, Nothing)
    Dim Data_SourceCols As New List(Of String)
    For Each column As GridColumn In Frm.GridView1.Columns
      Data_SourceCols.Add(column.FieldName)
    Next
    Child(New SMS_WorkShop(Data_SourceCols, "SMS Sale Invoice"), False)
  End Sub

  Private Sub BarButtonItem163_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem163.ItemClick
    ' Builds the same field list as the SMS sale-invoice command, using the same constructor
    ' arguments including NotifyMode.SMS, and passes it to the email workshop instead.
    Dim Frm = New frmsaleinvoicenotify(0, NotifyMode.SMS, Nothing)
    Dim Data_SourceCols As New List(Of String)
    For Each column As GridColumn In Frm.GridView1.Columns
      Data_SourceCols.Add(column.FieldName)
    Next
    Child(New Email_WorkShop(Data_SourceCols, "Email Sale Invoice"), False)
  End Sub

  Private Sub BarButtonItem164_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem164.ItemClick
    WaitStart()
    ' Each report command calls WaitStart, sets TheReportFileName and then opens the same
    ' Rpt_Devloper window. The file name is the only thing that differs between them, and it is
    ' assigned before Child is called.
    TheReportFileName = "Sale Invoice"
    Child(Rpt_Devloper, False)
  End Sub

  Private Sub BarButtonItem154_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem154.ItemClick
    WaitStart()
    TheReportFileName = "Receipt_Report"
    Child(Rpt_Devloper, False)
  End Sub

  Private Sub BarButtonItem162_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem162.ItemClick
    WaitStart()
    TheReportFileName = "rptExpenses"
    Child(Rpt_Devloper, False)
  End Sub

  Private Sub BarButtonItem159_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem159.ItemClick
    WaitStart()
    TheReportFileName = "Ledger_Report"
    Child(Rpt_Devloper, False)
  End Sub

  Private Sub BarButtonItem157_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem157.ItemClick

  End Sub

  Private Sub BarButtonItem147_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem147.ItemClick
    ' The same column-reading approach is used here with the user balance notification form.
    Dim Frm = New frmUserBalanceNotify(0, NotifyMode.SMS, Nothing)
    Dim Data_SourceCols As New List(Of String)
    For Each column As GridColumn In Frm.GridView1.Columns
      Data_SourceCols.Add(column.FieldName)
    Next
    ' After the grid columns, balance templates get three more fields: From, To and Current
    ' Balance, in that order. The email variant below appends the same three.
    Data_SourceCols.Add("From")
    Data_SourceCols.Add("To")
    Data_SourceCols.Add("Current Balance")
    Child(New SMS_WorkShop(Data_SourceCols, "SMS Business Balance"), False)
  End Sub

  Private Sub BarButtonItem158_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem158.ItemClick
    Dim Frm = New frmUserBalanceNotify(0, NotifyMode.SMS, Nothing)
    Dim Data_SourceCols As New List(Of String)
    For Each column As GridColumn In Frm.GridView1.Columns
      Data_SourceCols.Add(column.FieldName)
    Next
    Data_SourceCols.Add("From")
    Data_SourceCols.Add("To")
    Data_SourceCols.Add("Current Balance")
    Child(New Email_WorkShop(Data_SourceCols, "Email Business Balance"), False)
  End Sub

  Private Sub BarButtonItem160_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem160.ItemClick
    ' Expense templates use the grid columns of the expenses notification form as they are, with
    ' nothing appended.
    Dim Frm = New frmExprensesNotify(0, NotifyMode.SMS, Nothing)
    Dim Data_SourceCols As New List(Of String)
    For Each column As GridColumn In Frm.GridView1.Columns
      Data_SourceCols.Add(column.FieldName)
    Next
    Child(New SMS_WorkShop(Data_SourceCols, "SMS Expenses"), False)
  End Sub

  Private Sub BarButtonItem161_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem161.ItemClick
    Dim Frm = New frmExprensesNotify(0, NotifyMode.SMS, Nothing)
    Dim Data_SourceCols As New List(Of String)
    For Each column As GridColumn In Frm.GridView1.Columns
      Data_SourceCols.Add(column.FieldName)
    Next
    Child(New Email_WorkShop(Data_SourceCols, "Email Expenses"), False)
  End Sub

  Private Sub BarButtonItem149_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem149.ItemClick
    ' Receipt templates likewise take only the receipt notification form's grid columns.
    Dim Frm = New frmReceiptNotify(0, NotifyMode.SMS, Nothing)
    Dim Data_SourceCols As New List(Of String)
    For Each column As GridColumn In Frm.GridView1.Columns
      Data_SourceCols.Add(column.FieldName)
    Next
    Child(New SMS_WorkShop(Data_SourceCols, "SMS Receipt"), False)
  End Sub

  Private Sub BarButtonItem153_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem153.ItemClick
    Dim Frm = New frmReceiptNotify(0, NotifyMode.SMS, Nothing)
    Dim Data_SourceCols As New List(Of String)
    For Each column As GridColumn In Frm.GridView1.Columns
      Data_SourceCols.Add(column.FieldName)
    Next
    Child(New Email_WorkShop(Data_SourceCols, "Email Receipt"), False)
  End Sub

  Private Sub BarButtonItem144_ItemClick(sender As Object, e As ItemClickEventArgs)

  End Sub

  Private Sub BarButtonItem152_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem152.ItemClick

    ' frmTemplates is hosted inside a message-box style flyout dialog over this form, and
    ' ShowDialog blocks until that dialog closes.
    Dim templatesDialog As New DevExpress.XtraBars.Docking2010.Customization.FlyoutDialog(Me, New frmTemplates)
    templatesDialog.Properties.Style = DevExpress.XtraBars.Docking2010.Views.WindowsUI.FlyoutStyle.MessageBox
    templatesDialog.ShowDialog()
  End Sub


  Private Sub BarEditItem4_EditValueChanged(sender As Object, e As EventArgs) Handles BarEditItem4.EditValueChanged
    ' A value of 8 is raised to 8.5 points, and any other value is used directly as the point
    ' size, so 10 gives Segoe UI 10. Assigning AppearanceObject.DefaultFont changes the default
    ' font for DevExpress appearances across the whole application, not just this form.
    If BarEditItem4.EditValue = 8 Then
      DevExpress.Utils.AppearanceObject.DefaultFont = New Font("Segoe UI", 8.5)
    Else
      DevExpress.Utils.AppearanceObject.DefaultFont = New Font("Segoe UI", BarEditItem4.EditValue)
    End If
  End Sub

  Private Sub BarButtonItem138_ItemClick_2(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem138.ItemClick

  End Sub

  Private Sub BarButtonItem175_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem175.ItemClick
    WaitStart()
    ' Opens the shared report window for the POS variant of the sale invoice report.
    TheReportFileName = "Sale Invoice_POS"
    Child(Rpt_Devloper, False)
  End Sub

  Private Sub BarButtonItem176_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem176.ItemClick
    ' The main form is hidden while the POS screen runs modally. A Yes result shows the main form
    ' again; any other result ends the whole application.
    Me.Visible = False
    Dim posScreen = New frmHandler
    ' The welcome alert is raised before ShowDialog, because ShowDialog does not return until the
    ' POS screen closes.
    alert(Me, "Welcome to POS", "You're fliped to POS screen for sale items via counters.")
    If posScreen.ShowDialog() = Windows.Forms.DialogResult.Yes Then
      Me.Visible = True
    Else
      System.Windows.Forms.Application.Exit()
    End If
  End Sub

  Private Sub BarButtonItem177_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem177.ItemClick
    ' Reuses the POS handler with no sender or event arguments, which works because that handler
    ' reads neither.
    BarButtonItem176_ItemClick(Nothing, Nothing)
  End Sub


  Private Sub BarButtonItem178_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem178.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    ' Info is hosted in the panel, following the same transition, clear and add order as the other
    ' panel screens.
    PanelControl1.Controls.Add(New Info With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem179_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem179.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New Backup With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem180_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem180.ItemClick
    ' Options open as a separate window, built as a new instance on each click.
    Child(New OptionsMenu, False)
  End Sub

  Private Sub BarButtonItem181_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem181.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New Acount With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem182_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem182.ItemClick
    HelpDialoge("Manual", "Help")
  End Sub

  Private Sub BarButtonItem183_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem183.ItemClick
    Child(Email_Manager, False)
  End Sub

  Private Sub BarButtonItem184_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem184.ItemClick
    ' Delegates to RibbonClass.SMSMMANAGER rather than opening a window through Child here.
    RibbonClass.SMSMMANAGER()
  End Sub

  Private Sub BarButtonItem185_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem185.ItemClick
    TransitionManager1.StartTransition(PanelControl1)
    ClearAndDispose(PanelControl1)
    PanelControl1.Controls.Add(New frmBank With {.Dock = DockStyle.Fill})
  End Sub

  Private Sub BarButtonItem189_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem189.ItemClick
    WaitStart()
    ' The bank ledger report follows the same shared-window pattern as the other report commands.
    TheReportFileName = "Bank_Ledger_Report"
    Child(Rpt_Devloper, False)
  End Sub

  Private Sub BarButtonItem190_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem190.ItemClick
    ' The FTP backup window opens through Child with 0 as its argument, unlike the Backup screen,
    ' which is hosted in the panel.
    Child(New Frm_FtpBackup(0), False)
  End Sub

End Class
