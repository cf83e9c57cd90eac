Imports System.IO
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports JalteNix

''' <summary>
''' The outside-service jobs against the stand-ins that scripts/test.sh starts with stubs/services.sh into
''' SERVICES_STATE (ports from SMS_PORT, SHOP_PORT, RG_PORT, FTP_PORT as there; SMTP on 587 and 25).
''' </summary>
Friend Module Services
    ''' <summary>
    ''' Read once when the module is first used; every shared-state path below is built from it with
    ''' Path.Combine, which throws ArgumentNullException if the variable is unset.
    ''' </summary>
    Friend ReadOnly State As String = Environment.GetEnvironmentVariable("SERVICES_STATE")
    ''' <summary>
    ''' Holds one entry per message box Answerer_Tick closes, as "caption: text", e.g. "Information:
    ''' SUCCESS =  2"; AnswerDialogs empties it, and tests join it into their failure text or check
    ''' it for exact entries.
    ''' </summary>
    Friend Messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer, so Tick runs on the screen's thread and only while messages are
    ''' pumped: inside WaitFor's DoEvents, or inside the message loop a modal dialog runs while
    ''' ShowDialog blocks the test.
    ''' </summary>
    Private WithEvents Answerer As Timer
    ''' <summary>
    ''' The current test's own dialog handler; it gets the first chance at each modal form, and
    ''' returning True keeps that form out of the default message-box handling.
    ''' </summary>
    Private Answer As Func(Of Form, Boolean)

    ''' <summary>
    ''' Returns the named environment variable as a number, or the fallback when it is unset; e.g.
    ''' with SHOP_PORT unset, Port("SHOP_PORT", 8091) gives 8091. A non-numeric value makes CInt
    ''' throw.
    ''' </summary>
    Friend Function Port(name As String, fallback As Integer) As Integer
        Return CInt(If(Environment.GetEnvironmentVariable(name), fallback.ToString))
    End Function

    ''' <summary>Pumps the UI until the condition holds or the time is up.</summary>
    Friend Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 30) As Boolean
        ' The deadline is fixed before the first pass, so the condition is checked at least once
        ' even when seconds is zero, and with the default 30 there are at most roughly 600 checks,
        ' 50 ms apart.
        Dim until = Date.Now.AddSeconds(seconds)
        Do
            ' Pumping messages here is what lets Answerer's ticks, control events and posted
            ' updates run while the test thread waits on its own thread.
            Application.DoEvents()
            If condition() Then Return True
            Threading.Thread.Sleep(50)
        Loop While Date.Now < until
        Return False
    End Function

    ''' <summary>Closes each message box a job shows (noting caption and text); a dialog the answer takes is left to it.</summary>
    Friend Sub AnswerDialogs(Optional answerWith As Func(Of Form, Boolean) = Nothing)
        ' Set before the timer starts, so the first tick already uses this test's handler; Nothing
        ' means every modal message box is simply noted and closed.
        Answer = answerWith
        ' Cleared for each test, so messages from earlier tests never satisfy or spoil this test's
        ' checks.
        Messages.Clear()
        ' The timer is made once and reused; later calls only swap the handler and restart it.
        If Answerer Is Nothing Then Answerer = New Timer With {.Interval = 200}
        Answerer.Start()
    End Sub

    ''' <summary>
    ''' Called from ServicesTests.Dispose after each test, and directly when a test wants later
    ''' dialogs to stay open.
    ''' </summary>
    Friend Sub StopAnswering()
        If Answerer IsNot Nothing Then Answerer.Stop()
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        ' OpenForms is copied to a list first, because closing a form while enumerating the live
        ' collection would change it mid-loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            ' Only modal forms are handled, so the non-modal screens a test opens with Show are
            ' never touched.
            If Not f.Modal Then Continue For
            ' A handler that returns True has dealt with the form itself, e.g. by clicking its OK
            ' button or setting its DialogResult.
            If Answer IsNot Nothing AndAlso Answer(f) Then Continue For
            ' The text comes from a private field named msgbox_text read through reflection; if
            ' that field is absent, ?. yields Nothing and CStr turns it into an empty string, so
            ' the entry becomes just "caption: ". Modal forms that are not message boxes and that
            ' the handler declined are left open.
            If f.GetType.Name.Contains("MessageBox") Then Messages.Add(f.Text & ": " & CStr(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(f))) : f.Close()
        Next
    End Sub

    ''' <summary>A new company row, made current as Select_Company does.</summary>
    Friend Function UseNewCompany(name As String) As Integer
        ' The database is switched first, so the insert and every later Scalar call use the same
        ' connection string.
        UseTestDatabase()
        Using cn As New SqlConnection(ConnectionString)
            cn.Open()
            ' SCOPE_IDENTITY returns the new row's id as a decimal, which CInt turns into the
            ' company code.
            Dim cmd As New SqlCommand("INSERT INTO Company (CompanyName, CompanyState) VALUES (@n, 'Gujarat'); SELECT SCOPE_IDENTITY()", cn)
            cmd.Parameters.AddWithValue("@n", name)
            ' Setting these globals is what makes the new row the current company for the screens
            ' the test opens next.
            GlobalModule._CompanyCode = CInt(cmd.ExecuteScalar())
        End Using
        GlobalModule._CompayName = name
        Return GlobalModule._CompanyCode
    End Function

    Friend Function Scalar(sql As String, ParamArray args As Object()) As Object
        Using cn As New SqlConnection(ConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(sql, cn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>The shop owner's side: adds records to the shop stand-in's list NAME.</summary>
    Friend Sub ShopAdmin(name As String, json As String)
        ' UploadString sends a POST by default, and WebClient throws a WebException if the server
        ' answers with an error status, which fails the test at this call.
        Using web As New Net.WebClient
            web.Headers(Net.HttpRequestHeader.ContentType) = "application/json"
            web.UploadString("http://127.0.0.1:" & Port("SHOP_PORT", 8091) & "/admin/" & name, json)
        End Using
    End Sub

    ''' <summary>The last record the shop stand-in keeps in its list NAME, as compact JSON.</summary>
    Friend Function ShopLast(name As String) As String
        ' Reads the service's saved state from disk rather than over the network. Formatting.None
        ' gives compact JSON, so checks such as "itemcurrentstock":3 match without whitespace.
        Return Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllText(Path.Combine(State, "shop", "shop.json")))(name).Last.ToString(Newtonsoft.Json.Formatting.None)
    End Function

    ''' <summary>Signs the counter in to the shop through its sign-in form.</summary>
    Friend Sub ShopSignIn()
        ' The sign-in is driven through the real form, and the form is disposed right after the
        ' click, so only what the click leaves outside the form is kept;
        ' CloudShopSignInThenStockUploadArrives checks the registry values regFruitCounterid and
        ' regFruitUrl after the same steps.
        Dim login As New FrmLogingFruitVeg
        login.Show()
        login.txturl.Text = "http://127.0.0.1:" & Port("SHOP_PORT", 8091)
        login.txtUserName.Text = If(Environment.GetEnvironmentVariable("SHOP_EMAIL"), "counter@shop.test")
        login.txtPassword.Text = If(Environment.GetEnvironmentVariable("SHOP_PASSWORD"), "counter1")
        login.BtnLogin.PerformClick()
        login.Dispose()
    End Sub

    Friend Function ShopOrder(orderId As Integer) As String
        Dim orders = Newtonsoft.Json.Linq.JObject.Parse(File.ReadAllText(Path.Combine(State, "shop", "shop.json")))("orders")
        ' First throws InvalidOperationException if no order carries the id, so a missing order
        ' fails the calling test here.
        Return orders.Children.First(Function(o As Newtonsoft.Json.Linq.JToken) CInt(o("order_id")) = orderId).ToString(Newtonsoft.Json.Formatting.None)
    End Function

    ''' <summary>Answers Mono's open or save file dialog as a user would: types the file's name and presses Open/Save.</summary>
    Friend Function ChooseFile(dialog As Form, file As String) As Boolean
        ' Materialized once, so both searches below walk the same snapshot of the dialog's control
        ' tree.
        Dim all = Descendants(dialog).ToList
        ' The file-name box is taken as the first editable combo box; DropDownList combos, such as
        ' a file-type chooser, are skipped.
        Dim name = all.OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
        ' Ampersands are removed so a mnemonic caption such as "&Open" still matches.
        Dim accept = all.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save")
        ' Returning False lets Answerer_Tick treat the form as an ordinary message box, so a
        ' single handler can serve file dialogs and message boxes alike.
        If name Is Nothing OrElse accept Is Nothing Then Return False
        name.Text = file
        accept.PerformClick()
        Return True
    End Function

    ''' <summary>
    ''' Depth-first and parent before children: for a form holding a panel with a button, it yields
    ''' the panel, then the button.
    ''' </summary>
    Friend Iterator Function Descendants(parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each d In Descendants(c)
                Yield d
            Next
        Next
    End Function
End Module

''' <summary>
''' xUnit makes a new instance for each test and disposes it afterwards, so every test ends with the
''' dialog timer stopped.
''' </summary>
Public Class ServicesTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopAnswering()
    End Sub

    Private Shared Sub Enter(editor As Control, value As String)
        ' Focus moves to the editor before its text changes, as when a user clicks in and types;
        ' the next Enter call then moves focus on, which lets this editor's leave handlers see the
        ' value.
        editor.Focus()
        editor.Text = value
    End Sub

    <Fact>
    Public Sub EmailSettingsThenTemplatedMailWithPdfReachesSmtp()
        ' A six-character Guid suffix keeps company names distinct across repeated runs against
        ' the same database.
        Dim company = UseNewCompany("Mail Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        AnswerDialogs()
        Dim manager As New Email_Manager
        manager.Show()
        Enter(manager.EmailHostTextEdit, "127.0.0.1")
        Enter(manager.FromTextEdit, "shop@mail.test")
        Enter(manager.EmailPasswordTextEdit, "secret1")
        Enter(manager.EmailDisplayNameTextEdit, "My Shop")
        ' The save is checked both in the Company row and in the global the mail sender reads.
        manager.SimpleButton1.PerformClick()
        Assert.Equal("127.0.0.1", Scalar("SELECT EmailHost FROM Company WHERE id = " & company))
        Assert.Equal("shop@mail.test", GlobalModule._From)

        ' Creating the folder keeps GetFiles from throwing DirectoryNotFoundException on the first
        ' run.
        Directory.CreateDirectory(Path.Combine(State, "mail"))
        ' Only a count higher than this proves a new mail, whatever earlier tests left in the
        ' folder.
        Dim before = Directory.GetFiles(Path.Combine(State, "mail"), "*.eml").Length
        ' The template file is written under the current directory at the path the dictionary
        ' entry "Invoice" points the sender to.
        File.WriteAllText("Email Templet\Invoice.rtf", "{\rtf1 Dear [Customer], your invoice [No] is attached.}")
        ' The bytes start with a PDF header, so the attachment can be checked by its
        ' "application/pdf" content type in the saved mail.
        Dim pdf As New MemoryStream(Text.Encoding.ASCII.GetBytes("%PDF-1.4 invoice"))
        Dim dict As New Dictionary(Of String, Object) From {
            {"[123%Mail Templet%123]", "Invoice"}, {"[%123_TO123%]", "buyer@mail.test"},
            {"[123%UserNameOfBusiness%123]", "Buyer"}, {"[#123REPORTSET123#]", pdf}, {"Customer", "Buyer"}, {"No", "INV-7"}}
        ' The mail goes from a worker, but the editor, the "Mail Sent!" alert and the answer stay with the screen's
        ' thread: with the cross-thread check on, the dialog answers OK, the alert goes away by itself and the check
        ' is left on.
        Dim checking = Control.CheckForIllegalCrossThreadCalls
        ' The check is switched on for this test, so any cross-thread control access by the form
        ' raises an exception instead of passing unnoticed.
        Control.CheckForIllegalCrossThreadCalls = True
        Try
            Dim sender As New Send_Email(dict, "EMAIL")
            sender.Show()
            ' The failure text lists every message box closed so far, which shows why no mail
            ' arrived.
            Assert.True(WaitFor(Function() Directory.GetFiles(Path.Combine(State, "mail"), "*.eml").Length > before), String.Join("; ", Messages))
            ' The newest file by write time is taken as this test's mail.
            Dim eml = File.ReadAllText(Directory.GetFiles(Path.Combine(State, "mail"), "*.eml").OrderBy(Function(f) File.GetLastWriteTime(f)).Last)
            Assert.Contains("buyer@mail.test", eml)
            Assert.Contains("application/pdf", eml)
            Assert.True(WaitFor(Function() sender.DialogResult <> DialogResult.None), "the mail was not answered")
            Assert.Equal(DialogResult.OK, sender.DialogResult)
            Assert.True(WaitFor(Function() Not Application.OpenForms.Cast(Of Form).Any(Function(f) f.Text = "Mail Sent!"), 20), "the Mail Sent! alert stayed on screen")
            Assert.True(Control.CheckForIllegalCrossThreadCalls, "the form switched the cross-thread check off")
            sender.Dispose()
        Finally
            ' Restored in Finally, so a failed assertion still leaves the process-wide flag as it
            ' was.
            Control.CheckForIllegalCrossThreadCalls = checking
        End Try
    End Sub

    <Fact>
    Public Sub SmsGatewayFromRibbonThenMessageReachesGateway()
        Dim company = UseNewCompany("Sms Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        Dim url = "http://127.0.0.1:" & Port("SMS_PORT", 8090) & "/send?mobile=<MOBNO>&msg=<MSG>"
        ' Only a modal form hosting an SMS_Manager is handled here; every other modal form returns
        ' False and is noted and closed as usual.
        AnswerDialogs(Function(f)
                          Dim manager = f.Controls.OfType(Of SMS_Manager).FirstOrDefault
                          If manager Is Nothing Then Return False
                          Enter(manager.SMSURLTextEdit, url)
                          Enter(manager.SMSResponseTextEdit, "success")
                          ' Of the buttons inside the form's flow panels, the one whose
                          ' DialogResult is OK is pressed, which closes the modal dialog and lets
                          ' SMSMMANAGER return.
                          f.Controls.OfType(Of FlowLayoutPanel).SelectMany(Function(b) b.Controls.OfType(Of Button)).First(Function(b) b.DialogResult = DialogResult.OK).PerformClick()
                          Return True
                      End Function)
        ' The call blocks while its dialog is modal; the timer answers the dialog from within that
        ' dialog's message loop.
        RibbonClass.SMSMMANAGER()
        Assert.Equal(url, Scalar("SELECT SMSURL FROM Company WHERE id = " & company))
        Assert.Equal(url, GlobalModule._SMSAPI)

        Dim business = CInt(Scalar("INSERT INTO Business ([Business Name], Mobile, [Company Code]) VALUES ('Patel Traders', '98765-43210', " & company & "); SELECT SCOPE_IDENTITY()"))
        Scalar("INSERT INTO [Business Balance Ledger] ([Date], Credit, Debit, [Company Code], Identy, [Closing Balance]) VALUES ('2026-12-01', 0, 450, " & company & ", " & business & ", -450)")
        Dim template As New SMS_WorkShop(New List(Of String) From {"Business Name", "Current Balance"}, "SMS Business Balance")
        template.Show()
        ' A random greeting ties the logged message to the template saved in this run.
        Dim greeting = "Dear" & Guid.NewGuid.ToString("N").Substring(0, 6)
        template.RichEditControl1.Text = greeting & " [Business Name] your balance is [Current Balance]"
        template.SimpleButton1.PerformClick()
        template.Dispose()

        Dim log = Path.Combine(State, "sms", "messages.jsonl")
        ' A missing log counts as zero lines, so the first message ever sent still passes the
        ' check.
        Dim before = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
        Dim notify As New frmUserBalanceNotify(business, NotifyMode.SMS, Nothing)
        notify.Show()
        Assert.True(WaitFor(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length > before), String.Join("; ", Messages))
        Dim line = File.ReadAllLines(log).Last
        Assert.Contains("9876543210", line)
        Assert.Contains(greeting & " Patel Traders your balance is 450 Debit", line)
    End Sub

    <Fact>
    Public Sub BalanceOnlyReceiptMailsTheLedgerPdfAndClearsTheWait()
        Dim company = UseNewCompany("Ledger Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        ' The mail settings are set directly in the globals instead of through Email_Manager.
        _EmailHost = "127.0.0.1" : _From = "shop@mail.test" : _EmailPassword = "secret1" : _EmailDisplayName = "My Shop"
        Dim business = CInt(Scalar("INSERT INTO Business ([Business Name], [Email ID], [Company Code]) VALUES ('Shah Stores', 'shah@mail.test', @p0); SELECT SCOPE_IDENTITY()", company))
        ' The balance row and the ledger row agree on -840.
        Scalar("INSERT INTO [Business Balance] ([Company Code], Business, CreditDebit) VALUES (@p0, @p1, -840)", company, business)
        Scalar("INSERT INTO [Business Balance Ledger] ([Date], Debit, [Company Code], Identy, [Closing Balance]) VALUES ('2026-12-01', 840, @p0, @p1, -840)", company, business)
        Directory.CreateDirectory(Path.Combine(State, "mail"))
        Dim before = Directory.GetFiles(Path.Combine(State, "mail"), "*.eml").Length
        AnswerDialogs()
        Dim host As New Form
        Dim balance As New frmBusiness_Balance With {.Dock = DockStyle.Fill}
        host.Controls.Add(balance)
        host.Show()
        MastersTests.Focus(balance.AdvBandedGridView2, "id", business)
        ' The Report button opens its menu of Quick Print and Export To.
        Dim main = Global.JalteNix.My.MyProject.Forms.Startup
        ' Reading Handle creates the startup form's window if it does not exist yet, so its ribbon
        ' can be searched.
        Assert.NotEqual(IntPtr.Zero, main.Handle)
        Dim report = Descendants(main.RibbonControl1).OfType(Of ToolStrip).SelectMany(Function(t) t.Items.OfType(Of ToolStripSplitButton)).First(Function(b) b.Text = "Report")
        report.ShowDropDown()
        Assert.Contains("Quick Print", report.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
        report.HideDropDown()
        SalesTests.Press(balance, "OnlyReceiptClick")
        ' Waits for a new mail after the receipt is pressed.
        Assert.True(WaitFor(Function() Directory.GetFiles(Path.Combine(State, "mail"), "*.eml").Length > before), String.Join("; ", Messages))
        Dim eml = File.ReadAllText(Directory.GetFiles(Path.Combine(State, "mail"), "*.eml").OrderBy(Function(f) File.GetLastWriteTime(f)).Last)
        Assert.Contains("shah@mail.test", eml)
        Assert.Contains("application/pdf", eml)
        ' The invoice templates the other tests write contain "is attached", so this check shows
        ' the mail body does not come from them.
        Assert.DoesNotContain("is attached", eml)
        ' The wait screen must be gone once the mail has been sent.
        Assert.False(DevExpress.XtraSplashScreen.SplashScreenManager.IsSplashFormVisible)
        host.Dispose()
    End Sub

    <Fact>
    Public Sub BalanceSmsLeaveTheGatewayFreeForABulkSms()
        Dim company = UseNewCompany("Bulk Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        _SMSAPI = "http://127.0.0.1:" & Port("SMS_PORT", 8090) & "/send?mobile=<MOBNO>&msg=<MSG>" : _SMSRESPONSE = "success"
        ' ToList runs the inserts exactly once; left as a lazy query, each later enumeration of
        ' ids would insert both rows again.
        Dim ids = {"9811100001", "9811100002"}.Select(Function(m) CInt(Scalar("INSERT INTO Business ([Business Name], Mobile, [Company Code]) VALUES (@p0, @p1, @p2); SELECT SCOPE_IDENTITY()", "Buyer " & m, m, company))).ToList
        ' Only the first contact gets a ledger row, so it is the only one the balance messages
        ' below go to.
        Scalar("INSERT INTO [Business Balance Ledger] ([Date], Debit, [Company Code], Identy, [Closing Balance]) VALUES ('2026-12-01', 840, @p0, @p1, -840)", company, ids(0))
        Dim log = Path.Combine(State, "sms", "messages.jsonl")
        Dim before = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
        ' Handles the modal prompt that holds a text box, typing the bulk message and pressing its
        ' accept button.
        AnswerDialogs(Function(f)
                          Dim box = f.Controls.OfType(Of TextBox).FirstOrDefault
                          If box Is Nothing Then Return False
                          box.Text = "Sale today"
                          f.AcceptButton.PerformClick()
                          Return True
                      End Function)
        ' Each pass must add exactly one line (before + n), so three balance messages in a row
        ' each reach the gateway in turn before the bulk send.
        For n = 1 To 3
            Call New frmUserBalanceNotify(ids(0), NotifyMode.SMS, Nothing).Show()
            Assert.True(WaitFor(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length = before + n), String.Join("; ", Messages))
        Next
        Dim host As New Form
        Dim contacts As New frmBusiness With {.Dock = DockStyle.Fill}
        host.Controls.Add(contacts)
        host.Show()
        Dim bulk As DevExpress.XtraBars.BarItem = Nothing
        Assert.True(WaitFor(Function()
                                ' LastOrDefault takes the most recently added ribbon item with
                                ' this caption; the wait covers the time the hosted screen needs
                                ' to put the item there.
                                bulk = Global.JalteNix.My.MyProject.Forms.Startup.RibbonControl1.Manager.Items.Cast(Of DevExpress.XtraBars.BarItem).LastOrDefault(Function(i) i.Caption = "Custom" & vbCrLf & "Message")
                                Return bulk IsNot Nothing
                            End Function))
        ' The selection is cleared first, so exactly the two new contacts are selected.
        contacts.GridView1.ClearSelection()
        For Each id In ids
            contacts.GridView1.SelectRow(contacts.GridView1.LocateByValue("id", id))
        Next
        Dim took = Diagnostics.Stopwatch.StartNew
        bulk.PerformClick()
        ' The bulk send must finish within ten seconds right after the three balance messages.
        Assert.True(took.Elapsed.TotalSeconds < 10)
        ' The count of two matches the two contacts selected.
        Assert.Contains("Information: SUCCESS =  2", String.Join("; ", Messages))
        Assert.Contains("Sale today", File.ReadAllLines(log).Last)
        host.Dispose()
    End Sub

    <Fact>
    Public Sub EmailTemplateDesignerSavesWhatTheNotifyFormReads()
        ' Only a message box captioned "Message" is answered, with Yes, which ends its modal loop;
        ' any other modal form is noted and closed.
        AnswerDialogs(Function(f)
                          If f.Text <> "Message" OrElse Not f.GetType.Name.Contains("MessageBox") Then Return False
                          f.DialogResult = DialogResult.Yes
                          Return True
                      End Function)
        Dim designer As New Email_WorkShop(New List(Of String) From {"Invoice No"}, "Email Sale Invoice")
        designer.Show()
        ' A Guid makes the line unique, so the file check cannot pass on text saved by an earlier
        ' run.
        Dim line = " Your bill [Invoice No] of " & Guid.NewGuid.ToString("N") & " is attached."
        designer.RichEditControl1.Document.InsertText(designer.RichEditControl1.Document.Range.End, line)
        ' Closing the designer brings up the "Message" box that the handler answers with Yes, and
        ' the assertion that follows expects the text saved to the file read next.
        designer.Close()
        Assert.Contains(line, File.ReadAllText("EMAIL\EMAIL Sale Invoice.rtf"))
    End Sub

    <Fact>
    Public Sub BackupFolderSetThenStartUpBackupWritesIt()
        UseNewCompany("Backup Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        GlobalModule.GblBackupPath = "DrateNex Office"
        ' A fresh, empty folder under the temp path, so exactly one .bak file there can only come
        ' from this test.
        Dim folder = Path.Combine(Path.GetTempPath, "bak" & Guid.NewGuid.ToString("N")) & "/"
        Directory.CreateDirectory(folder)
        AnswerDialogs()
        Dim paths As New FrmBackupDatabase
        paths.Show()
        Enter(paths.txtPath, folder)
        ' This click stores the folder; the FrmDatabackup shown next is expected to write the
        ' backup there on its own.
        paths.SimpleButton2.PerformClick()

        Dim startup As New FrmDatabackup
        startup.Show()
        Assert.True(WaitFor(Function() Directory.GetFiles(folder, "*.bak").Length = 1))
        ' A non-empty file shows that backup data was written, not just that a file was created.
        Assert.True(New FileInfo(Directory.GetFiles(folder, "*.bak")(0)).Length > 0)
    End Sub

    <Fact>
    Public Sub FtpBackupUploadsTheDatabase()
        UseTestDatabase()
        GlobalModule.GblBackupPath = "DrateNex Office"
        Dim root = Path.Combine(State, "ftp", "root")
        ' Counted over all subfolders, since an upload may land below the root.
        Dim before = Directory.GetFiles(root, "*.bak", SearchOption.AllDirectories).Length
        AnswerDialogs()
        Dim ftp As New Frm_FtpBackup(1)
        ftp.Show()
        Enter(ftp.cmbFtp_URL, "ftp://127.0.0.1:" & Port("FTP_PORT", 2121))
        Enter(ftp.txt_Username, If(Environment.GetEnvironmentVariable("FTP_USER"), "backup"))
        Enter(ftp.txt_Password, If(Environment.GetEnvironmentVariable("FTP_PASSWORD"), "backup1"))
        ' The backup and the upload are the worker's job, off the screen's thread: the file is on the server when it ends.
        Dim landedByWorker As Boolean
        ' Handlers run in the order they were added, so this one runs after any DoWork handler the
        ' form attached when it was built, and it records on the worker's thread whether the file
        ' was already on the server by then.
        AddHandler ftp.BackgroundWorker1.DoWork, Sub() landedByWorker = Directory.GetFiles(root, "*.bak", SearchOption.AllDirectories).Length > before
        ftp.btnUpload.PerformClick()
        ' Up to 60 seconds, as the backup and upload run in the background.
        Assert.True(WaitFor(Function() Directory.GetFiles(root, "*.bak", SearchOption.AllDirectories).Length > before, 60), String.Join("; ", Messages))
        ' The form is expected to dispose itself once the upload is done.
        Assert.True(WaitFor(Function() ftp.IsDisposed))
        Assert.True(landedByWorker)

        ' A refused sign-in shows the error and takes the loading panel away.
        Dim refused As New Frm_FtpBackup(1)
        refused.Show()
        Enter(refused.cmbFtp_URL, "ftp://127.0.0.1:" & Port("FTP_PORT", 2121))
        Enter(refused.txt_Username, If(Environment.GetEnvironmentVariable("FTP_USER"), "backup"))
        ' A random password is refused by the server.
        Enter(refused.txt_Password, "wrong" & Guid.NewGuid.ToString("N"))
        refused.btnUpload.PerformClick()
        ' The error box's caption starts with "Error", which is what each recorded entry begins
        ' with.
        Assert.True(WaitFor(Function() Messages.Exists(Function(m) m.StartsWith("Error")), 60), String.Join("; ", Messages))
        ' Checked after the error box has been closed, so the panel must already be hidden by
        ' then.
        Assert.False(refused.PnlLoading.Visible)
        refused.Dispose()
    End Sub

    <Fact>
    Public Sub CloudShopSignInThenStockUploadArrives()
        Dim company = UseNewCompany("Shop Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        Dim sku = "SKU" & Guid.NewGuid.ToString("N").Substring(0, 8)
        ' The SKU is random, so finding it in the shop's state file proves this run's upload.
        Dim item = CInt(Scalar("INSERT INTO Item ([Item Name], [SKU/Barcode], Measure) VALUES ('Apple', '" & sku & "', 'KG'); SELECT SCOPE_IDENTITY()"))
        Scalar("INSERT INTO tblInventory (Item, [Company Code], CreditDebit) VALUES (" & item & ", " & company & ", 12)")
        AnswerDialogs()
        Dim login As New FrmLogingFruitVeg
        login.Show()
        Enter(login.txturl, "http://127.0.0.1:" & Port("SHOP_PORT", 8091))
        Enter(login.txtUserName, If(Environment.GetEnvironmentVariable("SHOP_EMAIL"), "counter@shop.test"))
        Enter(login.txtPassword, If(Environment.GetEnvironmentVariable("SHOP_PASSWORD"), "counter1"))
        ' Emptying the stored counter id first means a non-empty value afterwards can only come
        ' from this sign-in.
        setreg(_ProductName, "regFruitCounterid", "")
        login.BtnLogin.PerformClick()
        Assert.NotEqual("", CStr(getreg(_ProductName, "regFruitCounterid")))
        Assert.Equal("http://127.0.0.1:" & Port("SHOP_PORT", 8091), CStr(getreg(_ProductName, "regFruitUrl")))
        login.Dispose()

        Dim sync As New FrmFruitVeg
        sync.Show()
        sync.btnUploadCurrentStock.PerformClick()
        ' The upload has reached the shop by the time the click returns, as the file is read
        ' straight after it.
        Assert.Contains(sku, File.ReadAllText(Path.Combine(State, "shop", "shop.json")))
        sync.Dispose()
    End Sub

    <Fact>
    Public Sub TopUpLinkSignsInAtItsService()
        AnswerDialogs()
        ' Cleared first, so the wait below is satisfied only by the value this start stores.
        setreg(_ProductName, "RegUserName", "")
        Dim settings As New frmMain
        settings.Show()
        Dim user = If(Environment.GetEnvironmentVariable("RG_USER"), "rguser")
        Enter(settings.txtRgOffUser, user)
        Enter(settings.txtRgOffUrl, "127.0.0.1:" & Port("RG_PORT", 8092))
        Enter(settings.txtRgOffKey, If(Environment.GetEnvironmentVariable("RG_KEY"), "rgkey"))
        settings.btnRgOffStart.PerformClick()
        ' On timeout the connection log is shown as the failure text.
        Assert.True(WaitFor(Function() CStr(getreg(_ProductName, "RegUserName")) = user), RgOffline_Log)
        ' The connection is closed, so the next test starts without an open socket.
        Rg_Offline_WebSoc.Close()
    End Sub

    <Fact>
    Public Sub TopUpStartsAndStopsFromTheRibbonWithItsLog()
        AnswerDialogs()
        ' The credentials and address are put in the registry directly, so the ribbon's Start
        ' button has nothing to ask for.
        setreg(_ProductName, "RegUserName", If(Environment.GetEnvironmentVariable("RG_USER"), "rguser"))
        setreg(_ProductName, "regAPIKey", If(Environment.GetEnvironmentVariable("RG_KEY"), "rgkey"))
        setreg(_ProductName, "regURL", "127.0.0.1:" & Port("RG_PORT", 8092))
        ' Emptied first, so the log checks below see only this run's entries.
        RgOffline_Log = ""
        Dim main = Global.JalteNix.My.MyProject.Forms.Startup
        Assert.NotEqual(IntPtr.Zero, main.Handle)
        main.btnRGStart.PerformClick()
        ' Both a successful sign-in and a PONG reply must appear within 45 seconds.
        Assert.True(WaitFor(Function() RgOffline_Log.Contains("LOGIN_SUCCESS") AndAlso RgOffline_Log.Contains("PONG"), 45), RgOffline_Log)
        Dim viewer As New FrmMain_LOGFile
        viewer.Show()
        ' The log viewer must show the same log the wait above read.
        Assert.Contains("PONG", viewer.txtRgOffLog.Text)
        viewer.Dispose()
        Assert.True(main.btnRGStop.Enabled)
        main.btnRGStop.PerformClick()
        ' Stop must close the socket, and the Start button must be enabled again afterwards.
        Assert.True(WaitFor(Function() Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Closed))
        Assert.True(main.btnRGStart.Enabled)
        ' Read from the service's own log file, which records what the client sent.
        Assert.Contains("RECHARGE_RESPONSE", File.ReadAllText(Path.Combine(State, "rechargegrid", "log.txt")))
    End Sub

    <Fact>
    Public Sub MasterPcConnectionIsKept()
        UseTestDatabase()
        AnswerDialogs()
        Dim master As New frmConnectionAdmine
        master.Show()
        ' The port can be set through TEST_DB_PORT, so the form connects to the same server the
        ' tests use.
        Enter(master.ButtonEdit1, "127.0.0.1," & If(Environment.GetEnvironmentVariable("TEST_DB_PORT"), "14331"))
        Enter(master.TextEdit1, "sa")
        Enter(master.TextEdit2, "sa")
        master.CheckEdit1.Checked = True
        master.SimpleButton2.PerformClick()
        ' Yes is the result this form gives when the connection is accepted and kept.
        Assert.Equal(DialogResult.Yes, master.DialogResult)
        Assert.Equal(master.ButtonEdit1.Text, Global.JalteNix.Settings.Default.ip)
        master.Dispose()
        ' The stored flag is reset and saved, and the test database is selected again, so later
        ' tests are not affected by this connection change.
        Global.JalteNix.Settings.Default.rea = False
        Global.JalteNix.Settings.Default.Save()
        UseTestDatabase()
    End Sub

    <Fact>
    Public Sub AccountAndAboutShowTheOneTrial()
        AnswerDialogs()
        Dim host As New Form
        Dim account As New Acount
        host.Controls.Add(account)
        host.Show()
        ' The label is filled asynchronously, hence the wait for its "Limit: " prefix.
        Assert.True(WaitFor(Function() account.LabelControl6.Text.StartsWith("Limit: ")))
        Dim about As New About
        about.Show()
        ' The expiry date is the text after "<B>" in the label, parsed with the current culture's
        ' short date pattern.
        Dim expiry = Date.ParseExact(about.LabelControl9.Text.Substring(about.LabelControl9.Text.IndexOf("<B>") + 3), Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern, Nothing)
        ' Both screens must agree: e.g. an expiry five days from today must show as "Limit: 5
        ' days" followed by the date in the "dddd, dd MMM yy" format.
        Assert.Contains("Limit: " & (expiry - Date.Today).Days & " days<br>Expire On: " & expiry.ToString("dddd, dd MMM yy"), account.LabelControl6.Text)
        ' The trial must have between 1 and 15 days left.
        Assert.InRange((expiry - Date.Today).Days, 1, 15)
        about.Dispose()
        host.Dispose()
    End Sub

    <Fact>
    Public Sub UpdateCheckReadsTheVersionFromTheUpdateServer()
        Dim folder = Path.Combine(State, "ftp", "update", "Update Manager", "Jasmine Studio - Proffesional")
        Directory.CreateDirectory(folder)
        ' The server holds the program's own version, so the check should report it as current.
        File.WriteAllText(Path.Combine(folder, "Version.txt"), GlobalModule._verson & vbLf)
        Global.JalteNix.Settings.Default("UpdateServerUrl") = "ftp://127.0.0.1:" & Port("FTP_PORT", 2121) & "/"
        AnswerDialogs()
        Dim host As New Form
        Dim account As New Acount
        host.Controls.Add(account)
        host.Show()
        account.BarButtonItem2.PerformClick()
        ' Contains here matches one whole recorded entry, i.e. the caption "Message" and the exact
        ' text.
        Assert.Contains("Message: Product is Up-to-date", Messages)
        host.Dispose()
    End Sub

    <Fact>
    Public Sub CloudShopItemsPricesAndTodaysSalesSync()
        Dim company = UseNewCompany("Sync Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        ' A digits-only code: e.g. ticks ending in 12345678 give "712345678"; the number may be
        ' shorter if the remainder has fewer digits.
        Dim sku = "7" & (Date.Now.Ticks Mod 100000000).ToString
        Dim category = "Fruit " & sku
        AnswerDialogs()
        ShopSignIn()
        ShopAdmin("categories", "{""categoryname"":""" & category & """}")
        ShopAdmin("units", "{""base_unit"":""KG""}")
        Directory.CreateDirectory(Path.Combine(State, "shop", "ItemImages"))
        Using picture As New Drawing.Bitmap(4, 4)
            ' The picture is named after the SKU, as the item record below refers to it by that
            ' file name.
            picture.Save(Path.Combine(State, "shop", "ItemImages", sku & ".png"))
        End Using
        ShopAdmin("items", "{""itemcode"":""" & sku & """,""itemname"":""Mango"",""categoryname"":""" & category & """,""type"":""Goods"",""hsh_sac"":""0804"",""igst"":5,""sgst"":2.5,""cgst"":2.5,""cess"":0,""itemprice"":80,""mrp"":90,""purchase_rate"":60,""baseunit"":""KG"",""status"":1,""itemimage"":""" & sku & ".png""}")
        Dim sync As New FrmFruitVeg
        sync.Show()
        sync.BtnUpdateAllItem.PerformClick()
        ' Found by SKU within the company, so the item must have been created under the current
        ' company.
        Dim item = CInt(Scalar("SELECT id FROM Item WHERE [SKU/Barcode] = '" & sku & "' AND [Company Code] = " & company))
        Assert.Equal(category, Scalar("SELECT g.[Group Name] FROM Item i JOIN [Item Group] g ON g.id = i.[Group] WHERE i.id = " & item))
        ' The image must be stored as bytes.
        Assert.IsType(Of Byte())(Scalar("SELECT Image FROM Item WHERE id = " & item))

        ' The price is set to 1 first, so only the price sync can bring it back to the shop's
        ' itemprice of 80 (not the mrp of 90).
        Scalar("UPDATE Item SET [Selling Price] = 1 WHERE id = " & item)
        sync.btnPriceOFAllItem.PerformClick()
        Assert.Equal(80.0, CDbl(Scalar("SELECT [Selling Price] FROM Item WHERE id = " & item)))

        ' Today's date is used, so the sale falls within today's sales.
        Dim invoice = CInt(Scalar("INSERT INTO [Sale Invoice] ([Invoice ID], [Invoice Date], [Company Code]) VALUES ('S1', '" & Date.Today.ToString("yyyy-MM-dd") & "', " & company & "); SELECT SCOPE_IDENTITY()"))
        Scalar("INSERT INTO [Sale Invoice Item List] (Item, Quantity, [Invoice Code], [Company Code]) VALUES ('" & item & "', 3, " & invoice & ", " & company & ")")
        sync.BtnUploadSalesItem.PerformClick()
        Dim sales = ShopLast("todaysales")
        Assert.Contains("""itemcode"":""" & sku & """", sales)
        ' The quantity of 3 sold is what goes up as itemcurrentstock.
        Assert.Contains("""itemcurrentstock"":3", sales)
        sync.Dispose()
    End Sub

    <Fact>
    Public Sub CloudShopPurchaseOrderUploadArrives()
        Dim company = UseNewCompany("Order Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        Dim sku = "6" & (Date.Now.Ticks Mod 100000000).ToString
        ' The item is created under the current company, with zero taxes and discount.
        Scalar("INSERT INTO Item ([Item Name], [SKU/Barcode], Measure, [Purchase Price], IGST, SGST, CGST, CESS, Discount, [Company Code]) VALUES ('Guava', '" & sku & "', 'KG', 40, 0, 0, 0, 0, 0, " & company & ")")
        Dim supplier = CInt(Scalar("INSERT INTO Business ([Business Name], [User Name], Role, State, [Company Code]) VALUES ('Farm Supply', 'Farm Supply', 'Vendor', 'Gujarat', " & company & "); SELECT SCOPE_IDENTITY()"))
        AnswerDialogs()
        ShopSignIn()
        Dim order As New FrmPurchaseOrderFruitApi(0, "NewRow")
        order.Show()
        order.txtOrderId.Text = "PO-" & sku
        order.txtSupplierName.EditValue = supplier
        order.GridView1.SetRowCellValue(0, "Price", 6)
        order.SimpleButton1.PerformClick()
        Dim sent = ShopLast("purchaseorders")
        Assert.Contains("""order_id"":""PO-" & sku & """", sent)
        ' The supplier id is sent as a string.
        Assert.Contains("""supplier_id"":""" & supplier & """", sent)
        Assert.Contains("{""itemcode"":""" & sku & """,""itemcurrentstock"":""6", sent)
        order.Dispose()
    End Sub

    <Fact>
    Public Sub CloudShopOnlineOrderIsBilledAndItsStatusSet()
        Dim company = UseNewCompany("Online Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        Dim sku = "5" & (Date.Now.Ticks Mod 100000000).ToString
        ' Kept under one billion, so it always fits in an Integer (largest 2,147,483,647).
        Dim orderId = CInt(Date.Now.Ticks Mod 1000000000)
        ' SGST 9 plus CGST 9 make 18% on a selling price of 100.
        Scalar("INSERT INTO Item ([Item Name], [SKU/Barcode], Measure, [Selling Price], IGST, SGST, CGST, CESS, Discount, [Sell Include Tax], AskWeight, [Company Code]) VALUES ('Papaya', '" & sku & "', 'KG', 100, 0, 9, 9, 0, 0, 0, 0, " & company & ")")
        AnswerDialogs()
        ShopSignIn()
        ' The grand total of 236 is the 200 for two items plus 18% tax of 36.
        ShopAdmin("orders", "{""order_id"":" & orderId & ",""customer_name"":""Online Buyer"",""mobileno"":""9876543210"",""billingstatus"":0,""orderstatus"":""New"",""grandtotal"":236}")
        ShopAdmin("orderdetails", "{""order_id"":" & orderId & ",""itemcode"":""" & sku & """,""itemname"":""Papaya"",""baseqty"":""2"",""itemquantity"":2,""itemprice"":100}")
        ShopAdmin("orderstatus", "{""orderstatus"":""Delivered""}")
        Dim host As New Form
        Dim list As New Orderlist With {.Dock = DockStyle.Fill}
        host.Controls.Add(list)
        host.Show()
        Dim row = -1
        ' The order list loads asynchronously, so the row is looked up again on each pass until it
        ' appears.
        Assert.True(WaitFor(Function()
                                row = list.GridView1.LocateByValue("order_id", orderId)
                                Return row >= 0
                            End Function), String.Join("; ", Messages))
        list.GridView1.FocusedRowHandle = row
        list.SaveBilled()
        ' The invoice and its payment are both for the order's grand total.
        Assert.Equal(236.0, CDbl(Scalar("SELECT [Total Invoice] FROM [Sale Invoice] WHERE [Company Code] = " & company)))
        Assert.Equal(236.0, CDbl(Scalar("SELECT Amount FROM Payment_Option WHERE Company_Code = @p0", company)))
        ' The B2C taxable value is the line's 200 without its 18% tax.
        Assert.Equal(169.49, CDbl(Scalar("SELECT B2cTaxable FROM [Sale Invoice Item List] WHERE [Company Code] = @p0", company)), 2)
        ' Billing must also mark the order as billed on the shop.
        Assert.Contains("""billingstatus"":1", ShopOrder(orderId))

        Dim status As New FrmOrderStatusEdit(orderId)
        status.Show()
        status.ComboBoxEdit1.Text = "Delivered"
        ' Saves the chosen status to the shop, checked in the shop's state right after.
        status.SimpleButton1.PerformClick()
        Assert.Contains("""orderstatus"":""Delivered""", ShopOrder(orderId))
        host.Dispose()
    End Sub

    <Fact>
    Public Sub RestoreThroughTheFileDialogBringsTheBackupBack()
        Dim company = UseNewCompany("Restore Co " & Guid.NewGuid.ToString("N").Substring(0, 6))
        GlobalModule.GblBackupPath = "DrateNex Office"
        Dim file = Path.Combine(Path.GetTempPath, "restore" & Guid.NewGuid.ToString("N") & ".bak")
        ' Every modal form goes through ChooseFile first, so both the backup's save dialog and the
        ' restore's open dialog get this file name; message boxes fall through and are recorded.
        AnswerDialogs(Function(f) ChooseFile(f, file))
        Dim host As New Form
        Dim screen As New Backup
        host.Controls.Add(screen)
        host.Show()
        screen.DropDownButton4.PerformClick()
        ' The backup must have written the file before the data is changed.
        Assert.True(IO.File.Exists(file), String.Join("; ", Messages))
        ' The company is renamed after the backup, so only a real restore brings the old name
        ' back.
        Scalar("UPDATE Company SET CompanyName = 'Renamed' WHERE id = " & company)
        screen.DropDownButton2.PerformClick()
        ' The success box must have been shown and recorded.
        Assert.Contains("Restore Database Successfully.....", String.Join("; ", Messages))
        Assert.StartsWith("Restore Co ", CStr(Scalar("SELECT CompanyName FROM Company WHERE id = " & company)))
        host.Dispose()
    End Sub

    <Fact>
    Public Sub ImageRecognitionTrainingPictureReachesTheService()
        Dim c As New PosTests.Counter
        ' With IMAGE_PORT unset, the service is expected four ports above the SMS port; e.g. with
        ' SMS_PORT also unset, 8090 + 4 gives 8094.
        Dim url = "http://127.0.0.1:" & Port("IMAGE_PORT", Port("SMS_PORT", 8090) + 4)
        AnswerDialogs()
        Dim settings As New FrmImagePermission
        settings.Show()
        settings.ChkTraning.Checked = True
        Enter(settings.txtTraning, url & "/train")
        Enter(settings.txtAutoDetected, url & "/detect")
        Enter(settings.txtComapny, "Test Shop")
        settings.BtnLogin.PerformClick()
        settings.Dispose()
        ' From here on, modal dialogs stay open instead of being closed by Answerer_Tick.
        StopAnswering()
        Using db As New NewsDBMLDataContext
            ' A saved crop region for this counter and company.
            db.ImageData_stores.InsertOnSubmit(New ImageData_store With {.Counter_Name = GblCounterName, .Company_Id = c.Company, .CaptureDevice = "0", .cropX = 0, .cropY = 0, .cropWidth = 40, .cropHeight = 30, .PictureWidth = 160, .PictureHeight = 120, .SaveFlag = True})
            db.SubmitChanges()
        End Using
        Dim p = PosTests.Open(c)
        ' The picture box is a non-public property, so it is read through reflection.
        Dim camera = DirectCast(p.GetType.GetProperty("pictureBox1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(p), PictureBox)
        ' The camera has delivered a frame before the product is processed.
        Assert.True(WaitFor(Function() camera.Image IsNot Nothing))
        Dim log = Path.Combine(State, "images", "requests.jsonl")
        p.ProcessDataAsync("Sugar " & c.Code)
        ' The product name includes the counter's code, so the match belongs to this run.
        Assert.True(WaitFor(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("""product_name"":""Sugar " & c.Code & """")))
        ' The client name must be the company name entered on the settings form.
        Assert.Contains("""client_name"":""Test Shop""", File.ReadAllLines(log).Last)
        ' The counter screen is only hidden, not closed.
        p.FindForm().Hide()
    End Sub
End Class
