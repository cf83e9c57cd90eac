' Holds the application-wide state and helpers that the forms share: company, invoice-prefix,
' e-mail and connection settings kept as public fields, plus routines for dialogs, grid setup,
' encryption and the main window's status bar. Many helpers work directly on controls of the
' Startup form, so they expect that form to exist and to be called on the UI thread. The dialog
' helpers work together through the wait form: Child opens it with WaitStart, and its Shown
' handler, Msg, Question and ErrorMessage close it, so a message box is never hidden behind it.
' GridMajorProperty attaches the handlers that later restyle a view, while EditRow and AddNewRow
' open that view's edit form. Registry values are passed through EncryptData on write and
' DecryptString on read with the same passphrase, so they round-trip.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Base
Imports System.Text
Imports System.Security.Cryptography

Module GlobalModule
    Public com1 As System.IO.Ports.SerialPort
    Public readLock As New Object()
    Public GblCom1 As Boolean = True
    Public CaptureDevice As AForge.Video.DirectShow.FilterInfoCollection = Nothing
    Public FinalFrame As AForge.Video.DirectShow.VideoCaptureDevice = Nothing
    Public gno As String = "2"
    Public GblTokenID As String = ""
    Public GblBussiness As Integer = 0
    Public GblTrue As Boolean = True
    Public GblSalesID As Integer = 0
    Public GblSale As Boolean = False

    Public GblURL As String
    Public Rg_Offline_WebSoc As WebSocket4Net.WebSocket
    Public PongTime As Date
    Public PingTime As Date
    Public Rg_Offline_Key As String
    Public Rg_Offline_User As String


    Public Rg_Offline_Connect As Boolean
    Public Rg_Offline As Boolean
    Public RgOffline_Log As String = ""
    Public PingInterval As Integer = 20
    Public thr_RgOffline As Threading.Thread

    Sub StopAnimation()
        ' Ends any page transition that is still running on the main form's transition manager.
        Startup.TransitionManager1.EndTransition()

    End Sub
    Sub HideAllHeader()
        ' Hides every page category on the ribbon, including any that another screen made visible
        ' earlier.
        For Each pc As DevExpress.XtraBars.Ribbon.RibbonPageCategory In Startup.RibbonControl1.TotalPageCategory.Collection
            pc.Visible = False
        Next
    End Sub

    ''' <summary>
    ''' Filled by ErrorMessage with the full exception text just before the Report form opens.
    ''' </summary>
    Public ErrorReport As String = ""
    Public _ProductName As String = "Brasatix Pos And Accounting Software"
    Sub ProductRoutine()

        Dim work As String
        ' The path is relative, so the file is looked up in the current working directory. A
        ' missing file throws here, and this routine does not catch that.
        work = System.IO.File.ReadAllText("service.txt")


        ' The whole file content must equal "B" or "S" exactly; a trailing newline or space goes
        ' to Case Else. Both accepted codes fill the same vendor details.
        Select Case work

            Case "B"
                _ProductCompanyName = "Northwind Retail Solutions"
                _ProductCompanyAddress = "12 Example Street, Suite 100" & vbCrLf & "Sample City - 000000" & vbCrLf & "Example State"
                _ProductCompanyHelpLineNumber = "(555)-010-0100"
                _ProductCompanyOfficeNumber = "(555)-010-0200"
                _ProductCompanyWebSite = "www.vendor.example"
            Case "S"
                _ProductCompanyName = "Northwind Retail Solutions"
                _ProductCompanyAddress = "12 Example Street, Suite 100" & vbCrLf & "Sample City - 000000" & vbCrLf & "Example State"
                _ProductCompanyHelpLineNumber = "(555)-010-0100"
                _ProductCompanyOfficeNumber = "(555)-010-0200"
                _ProductCompanyWebSite = "www.vendor.example"
            Case Else
                ' Any other content shows a message and asks the application to exit.
                Msg("You've changed something, Software is crashed now! Reinstall it")
                Application.Exit()
        End Select


    End Sub

    Public FlyOutHelp As New DevExpress.Utils.FlyoutPanel
    Sub FlyHelpClose()
        ' Hides the shared help flyout. FlyHelpOwnerLeave calls this when the mouse leaves the
        ' owner control.
        FlyOutHelp.HideBeakForm()
    End Sub

    Private Sub FlyHelpOwnerLeave(ByVal sender As Object, ByVal e As EventArgs)
        FlyHelpClose()
    End Sub

    ''' <summary>
    ''' Reuses the single FlyOutHelp panel for every tip. Each call replaces its content with a new
    ''' help control that shows txt, re-targets the panel to Owner and shows the beak form. Fast
    ''' mode shows it at the default spot; any other mode opens it at the mouse cursor.
    ''' </summary>
    Sub FlyHelp(ByVal Owner As Object, ByVal Mode As FlyOutMode, ByVal location As DevExpress.Utils.BeakPanelBeakLocation, ByVal txt As String)
        Try
            Dim hl As New FlyOutHelp
            hl.Dock = DockStyle.Fill
            hl.LabelControl1.Text = txt
            ' Disposing a child control removes it from Controls, so this loop keeps taking index
            ' 0 until the collection is empty. That frees the previous tip's control before the
            ' new one is added.
            While FlyOutHelp.Controls.Count > 0
                FlyOutHelp.Controls(0).Dispose()
            End While
            FlyOutHelp.Controls.Clear()
            FlyOutHelp.Controls.Add(hl)
            FlyOutHelp.OwnerControl = Owner

            FlyOutHelp.OptionsBeakPanel.BeakLocation = location
            FlyOutHelp.OptionsBeakPanel.BorderColor = Color.OrangeRed
            FlyOutHelp.OptionsBeakPanel.Opacity = 80

            FlyOutHelp.BorderStyle = BorderStyle.None
            FlyOutHelp.AutoSize = True
            FlyOutHelp.OptionsBeakPanel.BackColor = Color.OrangeRed
            FlyOutHelp.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
            FlyOutHelp.Options.AnimationType = DevExpress.Utils.Win.PopupToolWindowAnimation.None
            ' Owner must be a Control, or DirectCast throws and the error is logged. The
            ' MouseLeave handler is attached once per owner.
            RemoveHandler DirectCast(Owner, Control).MouseLeave, AddressOf FlyHelpOwnerLeave
            AddHandler DirectCast(Owner, Control).MouseLeave, AddressOf FlyHelpOwnerLeave
            If Mode = FlyOutMode.Fast Then
                FlyOutHelp.ShowBeakForm()
            Else
                FlyOutHelp.ShowBeakForm(Cursor.Position, True)

            End If


        Catch ex As Exception
            ' Errors are not shown to the user. Each one is appended to Setting\log.txt under the
            ' startup folder, with the message and the end of the stack trace.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine & "GlobalModule FlyHelp" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' These are filled by ProductRoutine. All except the website are declared without a type, so
    ''' they hold Object values.
    ''' </summary>
    Public _ProductCompanyName
    Public _ProductCompanyAddress
    Public _ProductCompanyHelpLineNumber
    Public _ProductCompanyWebSite As String
    Public _ProductCompanyOfficeNumber
    Public _CompanyAnualTurnOver As Double
    Public _companyQuartlyTurnOver As Double
    Public _availablecompany As New ArrayList
    Public _UserName As Integer
    Public _globalloginJson As Login_Json

    ''' <summary>
    ''' Each CheckRow overload reads the focused row's key cell and returns True only when it is
    ''' greater than zero. Otherwise it shows a message and returns False. The comparison is
    ''' late-bound, so an empty value counts as zero and means no row is selected.
    ''' </summary>
    Function CheckRow(ByVal gridview As DevExpress.XtraGrid.Views.Tile.TileView, ByVal Primarykeyfield As String)
        If gridview.GetFocusedRowCellValue(gridview.Columns(Primarykeyfield)) <= 0 Then
            Msg("There no one row selected to do any action.")
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Same check as above, on the column named "id".
    ''' </summary>
    Function CheckRow(ByVal gridview As DevExpress.XtraGrid.Views.Tile.TileView)
        If gridview.GetFocusedRowCellValue(gridview.Columns("id")) <= 0 Then
            Msg("There no one row selected to do any action.")
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Grid-view form of the "id" check.
    ''' </summary>
    Function CheckRow(ByVal gridview As DevExpress.XtraGrid.Views.Grid.GridView)
        If gridview.GetFocusedRowCellValue(gridview.Columns("id")) <= 0 Then
            Msg("There no one row selected to do any action.")
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Grid-view form of the check on a caller-named key column.
    ''' </summary>
    Function CheckRow(ByVal gridview As DevExpress.XtraGrid.Views.Grid.GridView, ByVal PrimaryKeyFGiedl As String)
        If gridview.GetFocusedRowCellValue(gridview.Columns(PrimaryKeyFGiedl)) <= 0 Then
            Msg("There no one row selected to do any action.")
            Return False
        Else
            Return True
        End If
    End Function
    Sub showprogress()
        ' Puts an animated image from the resources in a status-bar item and makes it visible.
        ' hideprogress undoes both steps.
        Startup.BarEditItem3.EditValue = My.Resources._3__1_
        Startup.BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
    End Sub
    Sub hideprogress()
        Startup.BarEditItem3.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Startup.BarEditItem3.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' The view is made editable only while its edit form is opened, then made read-only again, so
    ''' cells cannot be edited in place. The new-item row is turned off afterwards.
    ''' </summary>
    Sub EditRow(ByVal grid As GridView, Widthtt As Integer)
        grid.OptionsBehavior.Editable = True
        grid.OptionsBehavior.EditingMode = GridEditingMode.EditFormInplaceHideCurrentRow
        grid.OptionsEditForm.PopupEditFormWidth = Widthtt
        grid.OptionsEditForm.EditFormColumnCount = 1
        grid.ShowEditForm()
        grid.OptionsView.NewItemRowPosition = NewItemRowPosition.None
        grid.OptionsBehavior.Editable = False
    End Sub

    ''' <summary>
    ''' Adds a row at the top and focuses it. It fills "Company Code" with _CompanyCode before
    ''' showing the edit form, so every new record carries the current company. The same
    ''' editable-only-while-opening pattern as EditRow follows.
    ''' </summary>
    Sub AddNewRow(ByVal grid As GridView, Widthtt As Integer)
        grid.OptionsBehavior.Editable = True
        grid.OptionsBehavior.EditingMode = GridEditingMode.EditFormInplaceHideCurrentRow
        grid.OptionsView.NewItemRowPosition = NewItemRowPosition.Top
        grid.OptionsNavigation.AutoFocusNewRow = True
        grid.OptionsEditForm.PopupEditFormWidth = Widthtt
        grid.OptionsEditForm.EditFormColumnCount = 1
        grid.AddNewRow()
        grid.SetFocusedRowCellValue("Company Code", _CompanyCode)
        grid.ShowEditForm()
        grid.OptionsView.NewItemRowPosition = NewItemRowPosition.None
        grid.OptionsBehavior.Editable = False
    End Sub

    Sub WaitStart()


        Try
            ' Any exception from showing or closing the wait form is ignored, so a repeated call
            ' does not interrupt the caller.
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(WaitForm1))
        Catch

        End Try


    End Sub

    Sub WaitStop()

        Try
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Returns the chosen path, or an empty string when the dialog is cancelled. Callers must check
    ''' for "" before writing.
    ''' </summary>
    Function SaveFile(ByVal Externstion As String, ByVal DefaultName As String)

        Dim save As New SaveFileDialog
        save.Filter = "Save With|*" + Externstion
        save.Title = "Save File"
        ' "/" cannot appear in a Windows file name. A default such as "INV/12" therefore becomes
        ' "INV-12".
        save.FileName = DefaultName.Replace("/", "-")
        If save.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Return save.FileName
        Else


            Return ""
        End If
    End Function


    Sub OfficeBarPicking(ByVal officenavbar As DevExpress.XtraBars.Navigation.OfficeNavigationBar)
        ' A peek appears after the mouse rests on an item for 1000 ms. The content comes from
        ' startpeek.
        officenavbar.PeekFormShowDelay = 1000
        AddHandler officenavbar.QueryPeekFormContent, AddressOf startpeek
    End Sub
    Private Sub startpeek(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Navigation.QueryPeekFormContentEventArgs)
        ' Only items whose text is List, Card, Slide or Tile get a help control. Other items leave
        ' e.Control unset, so no peek content is supplied.
        Select Case e.Item.Text
            Case "List"
                e.Control = New ListViewHelp2
            Case "Card"
                e.Control = New CardViewHelp
            Case "Slide"
                e.Control = New CarouselViewhelp
            Case "Tile"
                e.Control = New TileViewHelp2
        End Select
    End Sub
    Public _verson As String = "1.1.2"
    Public _Build As String = "3600"
    ''' <summary>
    ''' ProductName is not used. The value is stored as EncryptData output under the fixed key, with
    ''' the name prefixed by "RGB_HEXTRANSFORM_", and getreg reads it back.
    ''' </summary>
    Sub setreg(ProductName As String, name As String, values As Object)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\IME\15.0\IMEJP\StyleList\WX\Color", "RGB_HEXTRANSFORM_" + name, EncryptData(values, "<ENCRYPTION_PASSPHRASE>"))


    End Sub
    ''' <summary>
    ''' Reads the stored value and decrypts it with the same passphrase that setreg uses. A missing
    ''' key gives Nothing, which is returned as is. Any failure while reading or decrypting returns
    ''' the raw value that was read, or "" if the read itself failed.
    ''' </summary>
    Function getreg(ProductName As String, name As String)
        Dim value As Object = ""
        Try
            value = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\IME\15.0\IMEJP\StyleList\WX\Color", "RGB_HEXTRANSFORM_" + name, "")

            If value IsNot Nothing Then
                Return DecryptString(value, "<ENCRYPTION_PASSPHRASE>")
            Else
                Return value
            End If
        Catch ex As Exception
            Return value
        End Try

    End Function


    Sub HelpDialoge(ByVal title As String, ByVal file As String)
        Child(New Help_Group(title, file))
    End Sub


    ''' <summary>
    ''' Closes the wait form first so the box is not covered. A message that contains "W:" anywhere
    ''' is shown as a warning with every "W:" removed; for example, "W:Stock low" shows "Stock low"
    ''' titled Attention!. A DBNull shows an empty box.
    ''' </summary>
    Sub Msg(ByVal message)

        WaitStop()
        DevExpress.XtraEditors.XtraMessageBox.AllowHtmlText = True
        If Not IsDBNull(message) Then


            If message.ToString.Contains("W:") = True Then
                XtraMessageBox.Show(message.ToString.Replace("W:", ""), "Attention!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                XtraMessageBox.Show(message, "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


        Else
            XtraMessageBox.Show("", "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If


    End Sub

    ''' <summary>
    ''' Returns True only when Yes is clicked. Closing the box returns False.
    ''' </summary>
    Function Question(ByVal msg) As Boolean

        WaitStop()
        DevExpress.XtraEditors.XtraMessageBox.AllowHtmlText = True
        If XtraMessageBox.Show(msg, "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Return True
        Else
            Return False
        End If
    End Function
    Function GetPC_ID() As String

        Dim PcID As Integer
        ' Uses the COM Scripting runtime to read the volume serial number of the drive that holds
        ' the application. If the drive is not ready, the number is -1.
        Dim o = CreateObject("Scripting.FileSystemObject")
        With o.GetDrive(o.GetDriveName(My.Application.Info.DirectoryPath))
            If .IsReady Then
                PcID = .SerialNumber
            Else
                PcID = -1
            End If
        End With

        Dim uid As String
        ' Hex text of the serial. A negative number such as -1 formats as FFFFFFFF.
        uid = PcID.ToString("X2")
        Dim temp As Integer
        Dim len As Integer
        Dim lenmax As Integer
        lenmax = 3 ' settings
        len = uid.Length
        Dim serial As String = uid
        serial = serial.Replace("0", "VB")
        ' The Step value is read once, as 3, while lenmax grows on each pass, so the dashes land
        ' at widening gaps. Example: 1A2B3C4D has length 8, so temp takes 0 and 3. The first
        ' insert at 3 gives 1A2-B3C4D; the second at 3+4=7 gives 1A2-B3C-4D. len is measured
        ' before each 0 is replaced with VB, so longer serials are still split only by the
        ' original length.
        For temp = 0 To len - 3 Step lenmax
            serial = serial.Insert(temp + lenmax, "-")
            lenmax = lenmax + 1
        Next temp

        Return serial

    End Function


    ''' <summary>
    ''' Asks whether to send a report. On OK, the full exception text goes to ErrorReport and the
    ''' Report form opens through Child. Cancel drops the error.
    ''' </summary>
    Sub ErrorMessage(ex As Exception)
        WaitStop()

        DevExpress.XtraEditors.XtraMessageBox.AllowHtmlText = True
        If XtraMessageBox.Show("We encounter an error! Please send us report now!", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.OK Then
            ErrorReport = ex.ToString
            Child(Report)
        End If
    End Sub

    ''' <summary>
    ''' The send forms run their work on a worker task from Shown, so their "Sending..." marquee
    ''' keeps moving; the work reaches the form and its controls through Invoke. A failure is
    ''' reported back on the UI thread: the error is shown, the result is No and the form closes.
    ''' A form already closed (its window gone, so Invoke can no longer reach it) is left as it
    ''' is. Called on the UI thread.
    ''' </summary>
    Sub SendInBackground(form As Form, send As Action)
        Task.Run(send).ContinueWith(
            Sub(t)
                If form.IsDisposed OrElse Not form.IsHandleCreated Then Return
                ' GetBaseException unwraps the task's AggregateException, so the dialog shows the
                ' exception that send itself threw.
                ErrorMessage(t.Exception.GetBaseException())
                form.DialogResult = DialogResult.No
                form.Close()
            End Sub, Threading.CancellationToken.None, TaskContinuationOptions.OnlyOnFaulted, TaskScheduler.FromCurrentSynchronizationContext())
    End Sub

    ''' <summary>
    ''' Empties a panel that hosts one screen at a time and releases the screens it held; each
    ''' visit builds a new one.
    ''' </summary>
    Sub ClearAndDispose(panel As Control)
        ' Dispose removes a control from its parent's collection. Walking from the last index down
        ' keeps the indices that are still to be visited valid.
        For i As Integer = panel.Controls.Count - 1 To 0 Step -1
            panel.Controls(i).Dispose()
        Next
        panel.Controls.Clear()
    End Sub

    ''' <summary>
    ''' True when the item asks for a weight, so its line on the counter is weighed from the machine.
    ''' </summary>
    Function ItemAsksWeight(item As Object) As Boolean
        ' Builds a new data context on each call and looks up the item whose id equals Val(item).
        ' Comparing with Equals(..., True) makes a missing item, a null flag and False all return
        ' False.
        Return Equals(New DataClasses1DataContext().linqItems.Where(Function(k) k.id = Val(item)).Select(Function(k) k.AskWeight).FirstOrDefault(), True)
    End Function


    Function Child(ByVal childForm As XtraForm, Optional ByVal fixedwith As Boolean = False) As DialogResult
        ' The wait form opened here is closed by the shown handler once the dialog appears.
        WaitStart()
        childForm.FormBorderEffect = FormBorderEffect.Glow
        childForm.ShowInTaskbar = False
        ' The form's designed size becomes its minimum, so the user can enlarge it but not shrink
        ' it.
        childForm.MinimumSize = New Size(childForm.Width, childForm.Height)
        ' With fixedwith, the border is Fixed3D and Maximize is allowed. Otherwise the form can be
        ' resized by dragging, but the maximize button is hidden.
        If fixedwith Then
            childForm.FormBorderStyle = FormBorderStyle.Fixed3D
            childForm.MaximizeBox = True
        Else
            childForm.FormBorderStyle = FormBorderStyle.Sizable
            childForm.MaximizeBox = False
        End If

        childForm.MinimizeBox = False
        childForm.Icon = Startup.Icon

        childForm.StartPosition = FormStartPosition.CenterParent

        childForm.AutoSize = False
        Dim result As DialogResult
        Dim caption As String
        caption = childForm.Text.Replace("frm", "")
        caption = caption.Replace("_", " ")
        caption = StrConv(caption, VbStrConv.ProperCase)
        childForm.Text = caption
        childForm.Text = "Brasatix Pos And Accounting Software"
        AddHandler childForm.Shown, AddressOf shown
        Try
            System.Threading.Thread.Sleep(500)

            result = childForm.ShowDialog()
        Catch ex As Exception
            ' If the dialog fails to open, the error is logged and reported. The function then
            ' returns the default DialogResult, None, so callers should treat that as not
            ' confirmed.
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine & "GlobalModule Child Function" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)

        End Try

        Return result
    End Function
    Sub stopuser()
        WaitStop()
        Msg("You've no authority to use this function." & vbCrLf & "Contact Admine to get privilege")
    End Sub
    ''' <summary>
    ''' The mask type is set to RegEx first. UserName then switches masking off, and the other two
    ''' kinds supply the expression.
    ''' </summary>
    Sub Mask(ByVal textedit As DevExpress.XtraEditors.TextEdit, ByVal maskKind As EnumMask)
        textedit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Select Case maskKind
            Case EnumMask.UserName
                textedit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            Case EnumMask.Gmail
                textedit.Properties.Mask.EditMask = "(\w|[\.\-])+@(\w|[\-]+\.)*(\w|[\-]){2,63}\.[a-zA-Z]{2,4}"
            Case EnumMask.Phone
                ' Ten characters: three digits followed by seven digits or capital letters.
                textedit.Properties.Mask.EditMask = "\d{3}[0-9A-Z]{3}[0-9A-Z]{4}"
        End Select


    End Sub
    Enum EnumMask
        Gmail
        Phone
        UserName
    End Enum

    ''' <summary>
    ''' Writes the value into the given column of the focused row. No value is returned.
    ''' </summary>
    Function SetRowValue(ByVal Grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Column As DevExpress.XtraGrid.Columns.GridColumn, ByVal value As Object)
        Grid.SetFocusedRowCellValue(Column, value)
    End Function
    ''' <summary>
    ''' Returns the focused cell's display text. When the grid shows its "[EditValue is null]"
    ''' placeholder, it returns the column's field name with "col"/"Col" removed instead; for
    ''' example, colAmount gives Amount. Any exception returns 0.
    ''' </summary>
    Function GetRowDisplayText(ByVal Grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Column As DevExpress.XtraGrid.Columns.GridColumn)

        Try
            If Not IsDBNull(Grid.GetFocusedRowCellDisplayText(Column)) Then
                If Grid.GetFocusedRowCellDisplayText(Column) = "[EditValue is null]" Then
                    Return Column.FieldName.ToString.Replace("col", "").Replace("Col", "")
                Else
                    Return Grid.GetFocusedRowCellDisplayText(Column)

                End If
            Else
                Return Column.FieldName.ToString.Replace("col", "").Replace("Col", "")
            End If

        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' DBNull and any exception both return 0, so a real zero cannot be told apart from a missing
    ''' value. Nothing is returned as is, because it is not DBNull.
    ''' </summary>
    Function GetRowValue(ByVal Grid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Column As DevExpress.XtraGrid.Columns.GridColumn)

        Try
            If Not IsDBNull(Grid.GetFocusedRowCellValue(Column)) Then
                Return Grid.GetFocusedRowCellValue(Column)

            Else
                Return 0
            End If

        Catch ex As Exception
            Return 0
        End Try
    End Function
    Function GetRowValue(ByVal Grid As DevExpress.XtraGrid.Views.Tile.TileView, ByVal Column As DevExpress.XtraGrid.Columns.GridColumn)

        Try
            If Not IsDBNull(Grid.GetFocusedRowCellValue(Column)) Then
                Return Grid.GetFocusedRowCellValue(Column)

            Else
                Return 0
            End If

        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Attached by Child to every dialog's Shown event, so the wait form closes as soon as the
    ''' dialog is visible.
    ''' </summary>
    Public Sub shown(ByVal sender As Object, ByVal e As EventArgs)
        WaitStop()

    End Sub


    ''' <summary>
    ''' Applies the shared look: find panel, no indicator, grouping and date or currency formats,
    ''' and the "id" column hidden. Handlers are attached on every call, so calling it twice on one
    ''' view runs each handler twice.
    ''' </summary>
    Sub GridMajorProperty(ByVal gridview As DevExpress.XtraGrid.Views.Grid.GridView, ByVal alowgroupselect As Boolean, ByVal Design As GridDesign, Optional ByVal EventsOnOrOff As Boolean = True)
        Try


            gridview.OptionsFind.ShowClearButton = False
            gridview.OptionsFind.ShowCloseButton = False
            gridview.OptionsFind.ShowFindButton = False
            gridview.OptionsBehavior.Editable = False

            gridview.OptionsView.ShowIndicator = False

            gridview.OptionsBehavior.AllowPixelScrolling = DevExpress.Utils.DefaultBoolean.True
            gridview.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.True

            gridview.OptionsView.ShowGroupPanel = True
            gridview.OptionsView.ShowIndicator = False

            gridview.OptionsBehavior.AutoExpandAllGroups = True
            gridview.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False


            gridview.OptionsFind.AlwaysVisible = True


            gridview.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
            AddHandler gridview.CustomDrawEmptyForeground, AddressOf DrawForGround

            ' Advancedwithoutdatatype views get no row-count, focus or edit-form handlers at all.
            ' Others get them only when EventsOnOrOff is True, and the focus handler only when
            ' group rows may not be selected.
            If Not Design = GridDesign.Advancedwithoutdatatype Then
                If EventsOnOrOff Then
                    AddHandler gridview.RowCountChanged, AddressOf rowcountchaged

                    If Not alowgroupselect Then
                        AddHandler gridview.FocusedRowChanged, AddressOf focusedrowchanged
                    End If

                    AddHandler gridview.ShowingPopupEditForm, AddressOf popupopen

                End If

            End If

            gridview.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
            gridview.OptionsSelection.EnableAppearanceFocusedCell = False


            If Not Design = GridDesign.Advancedwithoutdatatype Then
                ' Date columns show day, month name, year and weekday. Double columns show two
                ' decimals with a rupee sign and a footer sum.
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In gridview.Columns
                    If col.ColumnType.ToString = "System.DateTime" Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

                        col.DisplayFormat.FormatString = "dd MMM yyyy, dddd"

                    End If

                    If col.ColumnType.FullName = "System.Double" Then
                        col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        col.DisplayFormat.FormatString = "₹ {0:n2}"
                        col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                        col.SummaryItem.DisplayFormat = "₹ {0:n2}"

                    End If

                    If col.FieldName = "id" Then
                        col.Visible = False
                    End If
                Next
            Else
                ' Same pass without the currency sign, for views whose doubles are not money
                ' amounts.
                For Each col1 As DevExpress.XtraGrid.Columns.GridColumn In gridview.Columns
                    If col1.ColumnType.ToString = "System.DateTime" Then
                        col1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

                        col1.DisplayFormat.FormatString = "dd MMM yyyy, dddd"

                    End If

                    If col1.ColumnType.FullName = "System.Double" Then
                        col1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                        col1.DisplayFormat.FormatString = "{0:n2}"

                        col1.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                        col1.SummaryItem.DisplayFormat = "{0:n2}"

                    End If

                    If col1.FieldName = "id" Then
                        col1.Visible = False
                    End If
                Next

            End If

            ' Simple and SimpleWithHeader turn off the find panel, grid lines and group panel.
            ' They differ only in whether column headers are shown.
            If Design = GridDesign.Simple Then
                gridview.OptionsFind.AlwaysVisible = False
                gridview.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                gridview.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
                gridview.OptionsView.ShowGroupPanel = False
                gridview.OptionsView.ShowColumnHeaders = False
            End If
            If Design = GridDesign.SimpleWithHeader Then
                gridview.OptionsFind.AlwaysVisible = False
                gridview.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
                gridview.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
                gridview.OptionsView.ShowGroupPanel = False
                gridview.OptionsView.ShowColumnHeaders = True
            End If

        Catch ex As Exception

            ' Two boxes follow: a plain "Error", then the exception text.
            Msg("Error")
            Msg(ex)

        End Try
    End Sub
    Public _CompayName As String = ""
    ''' <summary>
    ''' Written into each new grid row by AddNewRow.
    ''' </summary>
    Public _CompanyCode As Integer = 0
    Public _CompanyAddress As String = ""
    Public _Companyregisterdate As Date = Now()
    Public _CompanyState As String = ""
    Public EditRecordID As Integer = 0
    Public EditRecordInvoiceID As String = ""


    Public _InvoiceLength As Integer = 0
    Public _NewSalePrefix As String = ""
    Public _NewCN_Prefix As String = ""
    Public _DeliveryChallanPrefix As String = ""
    Public _QTPrefix As String = ""
    Public _Park_Prefix As String = ""
    Public ManagementState As String = "M"
    Public _NewReceiptPrefix As String = ""
    Public _NewExpensePrefix As String = ""

    Public GblConectionString As String = ""

    ''' <summary>
    ''' Caption colour used by alert.
    ''' </summary>
    Public appcolor As System.Drawing.Color = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(138, Byte), Integer))
    Public GblBackupPath As String = ""
    ''' <summary>
    ''' Shows a bottom-right toast on frm with caption t and text i, padded with blank lines above
    ''' and below. A new alert control and image are created on each call, and both are disposed
    ''' when the toast closes.
    ''' </summary>
    Sub alert(ByVal frm As Form, ByVal t As String, ByVal i As String)
        Dim alerter As New DevExpress.XtraBars.Alerter.AlertControl
        alerter.ShowToolTips = False
        alerter.ShowPinButton = False
        alerter.ShowCloseButton = True
        alerter.AllowHotTrack = False
        alerter.ControlBoxPosition = DevExpress.XtraBars.Alerter.AlertFormControlBoxPosition.Right
        alerter.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.BottomRight
        alerter.AutoHeight = True
        alerter.AppearanceCaption.ForeColor = appcolor ' setting font color for the caption
        alerter.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.Moderate 'alert form speed.
        alerter.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.FadeIn ' alert form affect.
        ' Loaded from a path relative to the working directory. A missing file throws here, before
        ' anything is shown.
        Dim img As New Bitmap("Images\SharingOpenMailFolder.png")
        AddHandler alerter.FormClosed, Sub(s, e)
                                           alerter.Dispose()
                                           img.Dispose()
                                       End Sub
        alerter.Show(frm, t, vbCrLf + i + vbCrLf, True, img)


    End Sub
    ''' <summary>
    ''' Reverses EncryptData. The Base64 text is decoded, then decrypted with Triple DES in ECB mode
    ''' with PKCS7 padding, using the 16-byte MD5 hash of the UTF-8 passphrase as the key. The
    ''' result is read as UTF-8. Invalid Base64, a wrong passphrase or bad padding throws to the
    ''' caller; getreg catches that.
    ''' </summary>
    Function DecryptString(Message As String, passphrase As String) As String
        Dim Results() As Byte


        Dim UTF8 As New System.Text.UTF8Encoding()


        Dim HashProvider As New System.Security.Cryptography.MD5CryptoServiceProvider()


        Dim TDESKey() As Byte = HashProvider.ComputeHash(UTF8.GetBytes(passphrase))


        Dim TDESAlgorithm As New System.Security.Cryptography.TripleDESCryptoServiceProvider() With {.Key = TDESKey, .Mode = System.Security.Cryptography.CipherMode.ECB, .Padding = System.Security.Cryptography.PaddingMode.PKCS7}


        Dim DataToDecrypt() As Byte = Convert.FromBase64String(Message)
        Try
            Dim Decryptor As System.Security.Cryptography.ICryptoTransform = TDESAlgorithm.CreateDecryptor()
            Results = Decryptor.TransformFinalBlock(DataToDecrypt, 0, DataToDecrypt.Length)
        Finally
            ' Clear runs in Finally, so the key material is released even when decryption throws.
            TDESAlgorithm.Clear()
            HashProvider.Clear()
        End Try


        Return UTF8.GetString(Results)
    End Function

    ''' <summary>
    ''' Output length follows the 8-byte block size. A 5-byte message is padded to 8 bytes and
    ''' becomes 12 Base64 characters. An 8-byte message gains a whole padding block, giving 16 bytes
    ''' and 24 characters.
    ''' </summary>
    Public Function EncryptData(Message As String, passphrase As String) As String
        Dim Results As Byte()

        Dim UTF8 As New UTF8Encoding()

        Dim HashProvider As New MD5CryptoServiceProvider()
        Dim TDESKey As Byte() = HashProvider.ComputeHash(UTF8.GetBytes(passphrase))

        Dim TDESAlgorithm As New TripleDESCryptoServiceProvider() With {.Key = TDESKey, .Mode = CipherMode.ECB, .Padding = PaddingMode.PKCS7}

        Dim DataToEncrypt As Byte() = UTF8.GetBytes(Message)
        Try
            Dim Encryptor As ICryptoTransform = TDESAlgorithm.CreateEncryptor()
            Results = Encryptor.TransformFinalBlock(DataToEncrypt, 0, DataToEncrypt.Length)
        Finally
            TDESAlgorithm.Clear()
            HashProvider.Clear()
        End Try
        Return Convert.ToBase64String(Results)
    End Function


    Sub SetCurrentRowValueViaBinding(ByVal bindingsource As BindingSource, ByVal Field As String, ByVal value As Object)
        Try
            ' Square brackets are removed from the field name, so "[Total]" and "Total" set the
            ' same column. Any failure, for example a Current that is not a DataRowView, is
            ' silently ignored.
            CType(bindingsource.Current, System.Data.DataRowView)(Field.Replace("[", "").Replace("]", "")) = value


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' DBNull returns 0. Any other failure is logged and reported through ErrorMessage, and the
    ''' function then returns Nothing.
    ''' </summary>
    Function GetCurrentRowValueViaBinding(ByVal bindingsource As BindingSource, ByVal Field As String)
        Try
            If Not IsDBNull(CType(bindingsource.Current, System.Data.DataRowView)(Field.Replace("[", "").Replace("]", ""))) Then
                Return CType(bindingsource.Current, System.Data.DataRowView)(Field.Replace("[", "").Replace("]", ""))

            Else
                Return 0
            End If

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" + "log.txt", Environment.NewLine & "GlobalModule GetCurrentRowValueViaBinding" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Function
    Public GblCounterName As String = ""
    Public _CompanyGSTTin As String = ""
    Public _EmailHost As String = ""
    Public _SendInvoiceCopyToMe As Boolean = False
    Public _EmailDisplayName As String = ""
    Public _EmailPassword As String = ""
    Public _From As String = ""
    Public _SMSAPI As String = ""
    Public _SMSRESPONSE As String = ""

    ''' <summary>
    ''' The button's Tag stores the unread count. Each call rebuilds a single badge showing the
    ''' updated count. Example: Tag 2 with Negativ gives 1 and shows "1". Tag 1 with Negativ gives
    ''' 0, which hides the badge. ClearAll resets the count to 0 and hides the badge whatever its
    ''' value.
    ''' </summary>
    Sub CreateBedger(ByVal playsound As Boolean, ByVal ClearAll As Boolean, ByVal Negativ As Boolean)
        ' All adorner elements are removed first, so only one badge exists at a time.
        Startup.AdornerUIManager1.Elements.Clear()

        Startup.AdornerUIManager1.BeginUpdate()
        Dim badge As DevExpress.Utils.VisualEffects.Badge = New DevExpress.Utils.VisualEffects.Badge()
        badge.TargetElement = Startup.BarButtonItem134
        badge.Visible = True

        badge.Properties.Location = ContentAlignment.TopLeft
        If Negativ = True Then
            ' Tag is an Object, so the add and subtract are late-bound and need Tag to already
            ' hold a number.
            Startup.BarButtonItem134.Tag -= 1
        Else
            Startup.BarButtonItem134.Tag += 1
        End If
        badge.Properties.Text = Startup.BarButtonItem134.Tag
        badge.Properties.Offset = New System.Drawing.Point(0, 0)
        badge.Appearance.BackColor = System.Drawing.Color.Coral
        badge.Appearance.ForeColor = System.Drawing.Color.White
        badge.Properties.TextMargin = New System.Windows.Forms.Padding(1)
        badge.Properties.ImageStretchMargins = New System.Windows.Forms.Padding(1)
        Startup.AdornerUIManager1.Elements.Add(badge)
        If (ClearAll = True Or Startup.BarButtonItem134.Tag = 0) Then
            Startup.BarButtonItem134.Tag = 0
            badge.Visible = False
        End If
        Startup.AdornerUIManager1.EndUpdate()
        If playsound = True Then
            ' Plays without blocking, from a path relative to the working directory.
            My.Computer.Audio.Play("Agore\message_alert.wav", AudioPlayMode.Background)

        End If
    End Sub
    ''' <summary>
    ''' Attached by GridMajorProperty. On each change in row count, it shows the total in the status
    ''' bar, refits the columns and reapplies formats, using a two-digit year here.
    ''' </summary>
    Private Sub rowcountchaged(sender As Object, e As EventArgs)
        Dim gridView As GridView = DirectCast(sender, GridView)
        Startup.BarStaticItem1.Caption = "Total: " + gridView.DataRowCount.ToString()

        gridView.BestFitColumns(True)
        For Each col As DevExpress.XtraGrid.Columns.GridColumn In gridView.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

                col.DisplayFormat.FormatString = "dd MMM yy, dddd"

            End If

            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = "₹ {0:n2}"

                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = "₹ {0:n2}"
            End If
        Next


    End Sub


    Sub SetPersonallyMessage(ByVal txt As String)
        Startup.RightStatus.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        Startup.RightStatus.Caption = txt

    End Sub
    Private Sub focusedrowchanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)
        Dim view As GridView = DirectCast(sender, GridView)
        ' if the removed row was last in a group
        If e.FocusedRowHandle < 0 Then
            ' select a row
            view.FocusedRowHandle = If(e.PrevFocusedRowHandle = Integer.MinValue, 0, e.PrevFocusedRowHandle)
        End If


    End Sub
    ''' <summary>
    ''' Every popup edit form from views set up by GridMajorProperty opens centred, 300 px wide,
    ''' fixed-size and without min/max buttons.
    ''' </summary>
    Private Sub popupopen(ByVal sender As Object, ByVal e As ShowingPopupEditFormEventArgs)
        e.EditForm.StartPosition = FormStartPosition.CenterParent
        e.EditForm.Width = 300
        e.EditForm.Text = "Update/New"
        e.EditForm.MaximizeBox = False
        e.EditForm.MinimizeBox = False

        e.EditForm.FormBorderStyle = FormBorderStyle.FixedDialog

    End Sub
    Private Sub DrawForGround(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomDrawEventArgs)
        ' The offsets place the image near the centre. On a 400×300 area, x is 200−46 = 154 and y
        ' is 150−11.5 = 138.5, which the Integer conversion rounds to 138.
        Dim pt As New Point((e.Bounds.Width / 2 - 23 * 2), e.Bounds.Height / 2 - 23 / 2)
        ' The image is loaded from disk on each paint of the empty area and disposed right after
        ' drawing.
        Using img As New Bitmap("Images\0.png")
            e.Graphics.DrawImage(img, pt)
        End Using

    End Sub


End Module
