Imports JalteNix
Imports JalteNix.DrateNex_OfficeDataSetTableAdapters
Imports System.Windows.Forms

''' <summary>
''' Sales documents: each test opens the form the program opens, fills it as a user would,
''' presses its button and reads the result back from the database.
''' </summary>
Public Class SalesTests

    ''' <summary>A company chosen as Select_Company does, with a customer (opening ledger row) and an item (10 in stock).</summary>
    Friend Class Shop
        Public Company, Customer, Item As Integer
        Sub New()
            ' Every Shop starts from the test database; the rows below are added to it, so each
            ' test makes its own company rather than relying on an empty database.
            UseTestDatabase()
            ' Six hex digits from a GUID in "N" format, which has no hyphens, keep the company,
            ' customer and item names and the document prefixes of one Shop apart from those of
            ' other tests in the same database.
            Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
            Dim c As New DrateNex_OfficeDataSet.CompanyDataTable
            Dim r = c.NewRow()
            ' An invoice length of 3 is what makes the first number of each series print as "001"
            ' in the assertions below.
            r("CompanyName") = "Shop " & tag : r("CompanyState") = "Gujarat" : r("Invoice Length") = 3
            For Each p In {"New Sale", "New Receipt", "New Expense"}
                ' The prefix is two letters of the name without spaces plus the tag: "New Sale"
                ' becomes "NewSale", characters 3 and 4 give "Sa", upper-cased "SA". In the same
                ' way "New Receipt" gives "RE" and "New Expense" gives "EX". Each counter starts
                ' at 0, so the first document of a series is number 1.
                r(p & " Prefix") = p.Replace(" ", "").Substring(3, 2).ToUpper & tag : r(p & " Last") = 0
            Next
            r("DelivryChallan_Perfix") = "DC" & tag : r("DeliveryChallnLast") = 0
            r("Qt_Perfix") = "QT" & tag : r("Qt_Last") = 0 : r("CN_Perfix") = "CN" & tag : r("CN_Last") = 0
            c.Rows.Add(r)
            ' The id is read only after this Update because the database assigns the key.
            Call New CompanyTableAdapter().Update(c)
            Company = r("id")
            ' The forms read the company from these globals rather than from the row, so they must
            ' match the row just saved. The invoice, receipt, challan, quotation and credit-note
            ' prefixes are copied for the assertions that build expected numbers from them.
            _CompanyCode = Company : _CompayName = r("CompanyName") : _CompanyState = "Gujarat" : _InvoiceLength = 3
            _NewSalePrefix = r("New Sale Prefix") : _NewReceiptPrefix = r("New Receipt Prefix")
            _DeliveryChallanPrefix = r("DelivryChallan_Perfix") : _QTPrefix = r("Qt_Perfix") : _NewCN_Prefix = r("CN_Perfix")
            ' User 1 is the same user that is allowed into the company a few lines below.
            _UserName = 1 : GblCounterName = "Counter 1"

            Using db As New DataClasses1DataContext
                Dim b As New linqBusiness With {.Business_Name = "Customer " & tag, .User_Name = "Customer " & tag, .Company_Code = Company, .Role = "Individual", .State = "Gujarat", .Mobile = "9000000001", .Email_ID = "c@example.com"}
                db.linqBusinesses.InsertOnSubmit(b)
                ' The customer is submitted on its own first so that its id exists before the
                ' ledger row that refers to it is built.
                db.SubmitChanges()
                Customer = b.id
                ' This links user 1 to the new company, the same user set in the globals above.
                db.AllowUserForCompanies.InsertOnSubmit(New AllowUserForCompany With {.UserName = 1, .Company = Company})
                ' The opening ledger row has a closing balance of 0, so Balance() has a row to
                ' read before any document posts. Every expected balance in the tests is counted
                ' from 0.
                db.Business_Balance_Ledgers.InsertOnSubmit(New Business_Balance_Ledger With {.Date = Now, .Type = "Opening", .Company_Code = Company, .Identy = Customer, .Closing_Balance = 0, .Credit = 0})
                ' Selling price 100 with 18% IGST, or 9% CGST plus 9% SGST, gives 118 per unit.
                ' The tests' totals come from this: 2 units are 236, 3 are 354 and 1 is 118.
                ' TypeLine types the same rate and taxes.
                Dim i As New linqItem With {.Item_Name = "Item " & tag, .Company_Code = Company, .Selling_Price = 100, .IGST = 18, .CGST = 9, .SGST = 9, .CESS = 0, .Type = "Goods", .Status = True}
                db.linqItems.InsertOnSubmit(i)
                db.SubmitChanges()
                Item = i.id
            End Using
            Using n As New NewsDBMLDataContext
                ' Opening stock of 10 is the base for every Available() assertion, for example 10
                ' − 2 sold = 8.
                n.tblinventoryledgers.InsertOnSubmit(New tblinventoryledger With {.Item = Item, .Date = Now, .Type = "Opening", .Purchased = 10, .Available = 10})
                n.SubmitChanges()
            End Using
        End Sub

        Function Available() As Double
            Using n As New NewsDBMLDataContext
                ' The latest ledger row by id, not by date, holds the current stock. First cannot
                ' fail here, because the constructor always writes an opening row.
                Return n.tblinventoryledgers.Where(Function(l) l.Item = Item).OrderByDescending(Function(l) l.id).First().Available
            End Using
        End Function

        Function Balance() As Double
            Using db As New DataClasses1DataContext
                ' The latest row by id for this customer in this company gives the running
                ' balance. A sale moves it below zero, and a receipt or a return moves it up.
                Return db.Business_Balance_Ledgers.Where(Function(l) l.Identy = Customer And l.Company_Code = Company).OrderByDescending(Function(l) l.id).First().Closing_Balance
            End Using
        End Function
    End Class

    ''' <summary>Answers every modal dialog (message boxes, Child's dialogs) that opens while the action runs.</summary>
    Friend Shared Sub Answering(answer As DialogResult, action As Action)
        ' A Windows Forms timer ticks on the screen's thread, and only while messages are pumped.
        ' Here that is inside the message loop of a modal dialog the action opens, or inside
        ' DoEvents.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied to a list first, because setting
                               ' DialogResult closes a modal form and changes
                               ' Application.OpenForms during the loop. Every modal form present
                               ' at a tick gets the same answer, so nested dialogs are answered
                               ' one after another on later ticks.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal Then f.DialogResult = answer
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' The timer is stopped and released in Finally, so a failing action cannot leave it
            ' answering dialogs in the next test.
            t.Stop() : t.Dispose()
        End Try
    End Sub

    Friend Shared Sub Pump(Optional ms As Integer = 300)
        ' The wait is measured by the clock, not by a count of loops. Messages are processed for
        ' about ms milliseconds so that form loading, timers and posted work can run on this
        ' thread.
        Dim until = Now.AddMilliseconds(ms)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Types one line into an invoice-like grid: item, quantity, rate and taxes, then leaves the cell as a user does.</summary>
    Friend Shared Sub TypeLine(g As DevExpress.XtraGrid.Views.Grid.GridView, item As Integer, qty As Double)
        g.AddNewRow()
        Dim h = g.FocusedRowHandle
        ' The values match the Shop item: rate 100, no discount, IGST 18, CGST 9, SGST 9, no cess.
        ' Each pair is a column name and the value set into the new row.
        For Each kv In {({"Item", item}), ({"Quantity", qty}), ({"1/Rate", 100}), ({"1/Discount", 0}), ({"IGST", 18}), ({"CGST", 9}), ({"SGST", 9}), ({"CESS", 0})}
            g.SetRowCellValue(h, g.Columns(kv(0)), kv(1))
        Next
        ' Moving the focus to another visible column and back makes the grid leave the cell as a
        ' user would. That lets the form's cell-change handling run before the row is posted.
        g.FocusedColumn = g.VisibleColumns(2)
        g.FocusedColumn = g.VisibleColumns(0)
        ' This posts the new row to the grid's data source so that saving sees it.
        g.UpdateCurrentRow()
    End Sub

    Friend Shared Function NewInvoice(s As Shop, qty As Double) As Sale_Invoice
        ' The form is shown without a modal loop, so the test keeps control. It disposes the form
        ' itself after saving.
        Dim f As New New_Sale_Invoice(Mode.NewRow)
        f.Show()
        f.TextEdit2.EditValue = s.Customer
        TypeLine(f.GridView1, s.Item, qty)
        ' BarButtonItem1 is the save command. Any confirmation or message box it opens is answered
        ' OK.
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            ' The newest invoice of the company by id is the one just saved. Nothing is returned
            ' if saving wrote none, which the callers' assertions then catch.
            Return db.Sale_Invoices.Where(Function(i) i.Company_Code = s.Company).OrderByDescending(Function(i) i.id).FirstOrDefault()
        End Using
    End Function

    <Fact>
    Public Sub NewSaleInvoicePostsStockAndCustomerBalance()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        Assert.NotNull(inv)
        ' With last number 0 and length 3, the first invoice number is the prefix followed by
        ' "001".
        Assert.Equal(_NewSalePrefix & "001", inv.Invoice_ID)
        ' 2 × 100 = 200, plus 18% tax = 236.
        Assert.Equal(236.0, CDbl(inv.Grand_Total), 2)
        Using db As New DataClasses1DataContext
            Assert.Equal(1, db.Sale_Invoice_Item_Lists.Count(Function(l) l.Invoice_Code = inv.id))
        End Using
        ' Stock drops from 10 to 8 for the 2 units sold.
        Assert.Equal(8.0, s.Available())
        ' The customer's closing balance goes from 0 to −236 for the sale.
        Assert.Equal(-236.0, s.Balance(), 2)
    End Sub

    <Fact>
    Public Sub EditedSaleInvoicePostsOnlyTheChange()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        ' EditRecordID is the global the edit form reads to know which invoice to load, so it is
        ' set before the form is built.
        EditRecordID = inv.id
        Dim f As New New_Sale_Invoice(Mode.EditRow)
        f.Show()
        ' The pause lets the edit form load the saved invoice's line into its grid before the
        ' quantity is changed.
        Pump(200)
        SetQuantity(f.GridView1, 3)
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            ' Saving an edit must update the same invoice, so the company still has exactly one.
            Assert.Equal(1, db.Sale_Invoices.Count(Function(i) i.Company_Code = s.Company))
            ' 3 × 100 = 300 plus 18% = 354.
            Assert.Equal(354.0, CDbl(db.Sale_Invoices.Single(Function(i) i.id = inv.id).Grand_Total), 2)
            ' The newest ledger row must be the edit's posting, carrying the same document number
            ' as the invoice.
            Assert.Equal(inv.Invoice_ID, db.Business_Balance_Ledgers.Where(Function(l) l.Identy = s.Customer).OrderByDescending(Function(l) l.id).First().Doc_No)
        End Using
        ' Only the change of 1 unit is taken from stock, 8 → 7. Stock would read 5 if the whole
        ' new quantity were taken again.
        Assert.Equal(7.0, s.Available())
        ' The balance ends at −354, the new total. It would read −590 if the full total were
        ' posted on top of the old one.
        Assert.Equal(-354.0, s.Balance(), 2)
    End Sub

    <Fact>
    Public Sub LineRemovedFromAnEditedInvoiceGivesBackItsStock()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        EditRecordID = inv.id
        Dim f As New New_Sale_Invoice(Mode.EditRow)
        f.Show()
        Pump(200)
        ' A second line of 1 unit is added so the invoice keeps a line once the first line is
        ' removed.
        TypeLine(f.GridView1, s.Item, 1)
        f.GridView1.FocusedRowHandle = 0
        ' The second control of the button panel is the remove-line button. It acts on the focused
        ' row, row 0, which holds the invoice's original 2 units.
        Dim remove = CType(f.WindowsUIButtonPanel1.Controls(1), Button)
        ' The remove button must lie inside the panel's visible area, as a user must be able to
        ' reach it.
        Assert.True(f.WindowsUIButtonPanel1.ClientRectangle.Contains(remove.Bounds))
        remove.PerformClick()
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            ' Only the typed line of 1 must remain in the saved invoice.
            Assert.Equal({1.0}, db.Sale_Invoice_Item_Lists.Where(Function(l) l.Invoice_Code = inv.id).Select(Function(l) CDbl(l.Quantity)).ToArray())
        End Using
        ' The 2 removed units come back and 1 goes out: 10 − 1 = 9.
        Assert.Equal(9.0, s.Available())
        ' 1 unit at 100 plus 18% = 118 is the whole remaining debit.
        Assert.Equal(-118.0, s.Balance(), 2)
    End Sub

    <Fact>
    Public Sub AlertOverAnEditedInvoiceClosesAfterItsDelayAndByItsCloseBox()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        Using db As New DataClasses1DataContext
            ' Moving the customer to a different state from the company's "Gujarat" makes the
            ' invoice inter-state. That is what brings up the alert titled "IGST Visible".
            db.linqBusinesses.Single(Function(b) b.id = s.Customer).State = "Punjab"
            db.SubmitChanges()
        End Using
        EditRecordID = inv.id
        Dim f As New New_Sale_Invoice(Mode.EditRow)
        ' Alerts are found by their window title among the open forms, each time the function is
        ' called.
        Dim alerts = Function() Application.OpenForms.Cast(Of Form).Where(Function(x) x.Text = "IGST Visible").ToList()
        Dim seen As New List(Of Integer)
        ' The first entry records how many alerts are open once the invoice has been shown: 1 is
        ' expected.
        AddHandler f.Shown, Sub() seen.Add(alerts().Count)
        ' The invoice is open as the program opens it (a dialog); 8 s later its alert has closed by itself.
        Dim t As New Timer With {.Interval = 8000}
        AddHandler t.Tick, Sub()
                               ' The timer is stopped at once, so the steps below run a single
                               ' time.
                               t.Stop()
                               seen.Add(alerts().Count)
                               f.TextEdit2.EditValue = Nothing : f.TextEdit2.EditValue = s.Customer ' chosen again, the customer shows it again
                               seen.Add(alerts().Count)
                               alerts().ForEach(Sub(a) a.Close()) ' WM_CLOSE, as its close box sends
                               seen.Add(alerts().Count)
                               ' Row 0 is focused so the next click removes the invoice's only
                               ' line.
                               f.GridView1.FocusedRowHandle = 0
                               CType(f.WindowsUIButtonPanel1.Controls(1), Button).PerformClick()
                               ' The invoice had one line, so the grid must hold 0 data rows after
                               ' the remove.
                               seen.Add(f.GridView1.DataRowCount)
                               ' Setting DialogResult ends the form's modal loop, so Child returns
                               ' and the assertion can run.
                               f.DialogResult = DialogResult.Cancel
                           End Sub
        ' The timer is started before Child, because its ticks can only run inside the modal loop
        ' Child enters for the form.
        t.Start()
        Child(f, False)
        ' Expected in order: 1 alert after showing, 0 once it closed by itself, 1 after the
        ' customer is chosen again, 0 after its close box, then 0 grid rows.
        Assert.Equal({1, 0, 1, 0, 0}, seen)
    End Sub

    Friend Shared Sub SetQuantity(g As DevExpress.XtraGrid.Views.Grid.GridView, qty As Double)
        ' Only row 0 is changed, which suits documents with a single line.
        g.FocusedRowHandle = 0
        g.SetRowCellValue(0, g.Columns("Quantity"), qty)
        ' The same focus move as in TypeLine commits the edited cell before the row is posted.
        g.FocusedColumn = g.VisibleColumns(2)
        g.FocusedColumn = g.VisibleColumns(0)
        g.UpdateCurrentRow()
    End Sub

    ''' <summary>Hosts a list screen (a user control the ribbon docks) in a form and loads its rows.</summary>
    Friend Shared Function Host(Of T As Control)(list As T) As T
        Dim f As New Form
        ' The list is docked into a plain form so it lays out and loads as it would in the main
        ' window.
        list.Dock = DockStyle.Fill
        f.Controls.Add(list)
        f.Show()
        ' The longer pause lets the control's load work finish before its rows are requested.
        Pump(800)
        ' The method is called by name with late binding, so any list control that has a "refresh"
        ' method can be hosted without a common type.
        CallByName(list, "refresh", CallType.Method)
        Pump(300)
        ' The control is returned and the caller disposes the host form through FindForm().
        Return list
    End Function

    Friend Shared Sub Focus(g As DevExpress.XtraGrid.Views.Grid.GridView, id As Integer, Optional idField As String = "id")
        ' Every row is scanned, so if several rows share the id the last one stays focused. If
        ' none match, the focus is left where it was.
        For r = 0 To g.RowCount - 1
            If CInt(g.GetRowCellValue(r, idField)) = id Then g.FocusedRowHandle = r
        Next
    End Sub

    Friend Shared Sub Press(o As Object, handler As String)
        ' The handler is found by name among public and non-public instance methods and called
        ' with no arguments, so only parameterless handlers can be pressed this way.
        o.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(o, Nothing)
    End Sub

    <Fact>
    Public Sub DeletedSaleInvoiceGivesBackStockAndBalance()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        Dim w = Host(New Sale_InvoiceWindow)
        Focus(w.GridView1, inv.id)
        ' This check ensures the delete acts on the invoice just made, not on another row that
        ' happened to be focused.
        Assert.Equal(inv.Invoice_ID, w.GridView1.GetFocusedRowCellValue("Invoice ID"))
        ' Yes answers the delete confirmation.
        Answering(DialogResult.Yes, Sub() Press(w, "EditDelete"))
        w.FindForm().Dispose()
        Using db As New DataClasses1DataContext
            ' Both the invoice and its lines must be gone.
            Assert.Equal(0, db.Sale_Invoices.Count(Function(i) i.id = inv.id))
            Assert.Equal(0, db.Sale_Invoice_Item_Lists.Count(Function(i) i.Invoice_Code = inv.id))
        End Using
        ' Deleting gives the 2 units back, 8 → 10.
        Assert.Equal(10.0, s.Available())
        ' The customer's balance returns to the opening 0.
        Assert.Equal(0.0, s.Balance(), 2)
    End Sub

    <Fact>
    Public Sub SaleReportExportsTheInvoice()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        ' The temporary file is created empty by GetTempFileName and then overwritten by the
        ' export.
        Dim csv = IO.Path.GetTempFileName()
        Dim r As New Sale_Report(inv.id)
        r.ExportToCsv(csv)
        Dim text = IO.File.ReadAllText(csv)
        Assert.Contains(inv.Invoice_ID, text)
        ' "236" is the grand total of 2 units at 100 plus 18%.
        Assert.Contains("236", text)
        Dim pdf As New IO.MemoryStream
        r.ExportToPdf(pdf)
        ' A PDF of more than 1000 bytes shows the report rendered with content, beyond an empty
        ' document.
        Assert.True(pdf.Length > 1000)
    End Sub

    ''' <summary>Listens for one request as the SMS gateway would, shows the notify form and returns the URL it called.</summary>
    Friend Shared Function SentSms(form As Form) As String
        Dim l As New Net.HttpListener
        ' Binding to port 0 makes the system pick a free port. It is read and released so the HTTP
        ' listener can take it.
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        l.Prefixes.Add("http://127.0.0.1:" & port & "/")
        l.Start()
        ' The program fills <MOBNO> and <MSG> into this address, so the captured URL shows the
        ' number and text it sent.
        _SMSAPI = "http://127.0.0.1:" & port & "/send?to=<MOBNO>&msg=<MSG>"
        ' This waits for exactly one request. Later requests from the form are not answered.
        Dim t = l.GetContextAsync()
        form.Show()
        Dim until = Now.AddSeconds(20)
        ' Messages are pumped while waiting, because the notify form does its work as it is shown
        ' on this thread. The wait gives up after 20 seconds.
        While Not t.IsCompleted AndAlso Now < until
            Application.DoEvents() : Threading.Thread.Sleep(20)
        End While
        ' A timeout returns an empty string, which fails the callers' Contains checks.
        Dim url = If(t.IsCompleted, t.Result.Request.Url.ToString(), "")
        ' Closing the response completes the form's request, so it is not left waiting for an
        ' answer.
        If t.IsCompleted Then t.Result.Response.Close()
        l.Close() : form.Dispose()
        Return url
    End Function

    <Fact>
    Public Sub SaleInvoiceSmsGoesToTheCustomer()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        ' The customer's mobile from Shop must appear as the "to" value in the gateway URL.
        Assert.Contains("to=9000000001", SentSms(New frmsaleinvoicenotify(inv.id, NotifyMode.SMS, Nothing)))
    End Sub

    ''' <summary>
    ''' Shows a notify form with the cross-thread check on. Its SMS goes from a worker, but the form, its grid and its
    ''' editor stay with the screen's thread: the message reaches the gateway for the number, the form closes itself
    ''' without an error and leaves the check on.
    ''' </summary>
    Friend Shared Sub SendsWithTheCrossThreadCheckOn(f As Form, number As String)
        ' This address has "mobile" where SentSms uses "to". The request goes to a gateway on a
        ' port read through Port, with 8090 as its default.
        _SMSAPI = "http://127.0.0.1:" & Port("SMS_PORT", 8090) & "/send?mobile=<MOBNO>&msg=<MSG>"
        Dim log = IO.Path.Combine(State, "sms", "messages.jsonl")
        ' The gateway log's line count is taken first, so a new line after sending proves a
        ' message arrived. A missing log counts as 0 lines.
        Dim before = If(IO.File.Exists(log), IO.File.ReadAllLines(log).Length, 0)
        ' The current setting is saved and restored in Finally, so this test does not change it
        ' for others.
        Dim checking = Control.CheckForIllegalCrossThreadCalls
        ' With the check on, touching a control from a thread other than its own raises an error.
        Control.CheckForIllegalCrossThreadCalls = True
        Try
            AnswerDialogs()
            f.Show()
            Dim closed = WaitFor(Function() f.IsDisposed, 30)
            StopAnswering()
            Assert.True(closed, "the sending form stayed open")
            ' No message recorded while the form ran may start with "Error".
            Assert.DoesNotContain(Messages, Function(m) m.StartsWith("Error"))
            Assert.True(IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Length > before, "no SMS reached the gateway")
            ' The last logged message must carry the customer's number.
            Assert.Contains(number, IO.File.ReadAllLines(log).Last)
            ' The check is read before the Finally restores it, so a form that turned it off is
            ' caught.
            Assert.True(Control.CheckForIllegalCrossThreadCalls, "the form switched the cross-thread check off")
        Finally
            Control.CheckForIllegalCrossThreadCalls = checking
        End Try
    End Sub

    <Fact>
    Public Sub SaleInvoiceSmsLeavesItsFormToTheScreensThread()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        ' The number is the customer's mobile set up by Shop.
        SendsWithTheCrossThreadCheckOn(New frmsaleinvoicenotify(inv.id, NotifyMode.SMS, Nothing), "9000000001")
    End Sub

    <Fact>
    Public Sub SaleInvoiceIsMailedWithOnlyItsPdf()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        ' These settings point mail at a local host with a test sender.
        _EmailHost = "127.0.0.1" : _From = "shop@mail.test" : _EmailPassword = "secret1" : _EmailDisplayName = "Shop"
        Dim w = Host(New Sale_InvoiceWindow)
        Focus(w.GridView1, inv.id)
        ' MailedForm keeps the sending form out of its answers, so its DialogResult shows what the
        ' form set for itself.
        Dim sent = MailedForm(Sub() Press(w, "MailOnlyReceiptPDF"))
        w.FindForm().Dispose()
        Assert.NotNull(sent)
        ' OK from the sending form is taken as the mail having gone.
        Assert.Equal(DialogResult.OK, sent.DialogResult)
    End Sub

    ''' <summary>Runs a mail command, answering OK to each other dialog, and gives back the sending form it opened.</summary>
    Private Function MailedForm(mail As Action) As frmsaleinvoicenotify
        ' The first notify form that appears is kept. If(sent, …) stops a later one from replacing
        ' it.
        Dim sent As frmsaleinvoicenotify = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               sent = If(sent, Application.OpenForms.OfType(Of frmsaleinvoicenotify)().FirstOrDefault())
                               ' Every other modal form gets OK, for example confirmations, while
                               ' the kept form is left to close by itself.
                               For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x IsNot sent).ToList()
                                   f.DialogResult = DialogResult.OK
                               Next
                           End Sub
        t.Start()
        ' The timer is not stopped in a Finally here, so an exception from the mail command leaves
        ' it running.
        mail()
        t.Stop()
        Return sent
    End Function

    <Fact>
    Public Sub SaleInvoiceBecomesQuotationAndChallan()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        EditRecordID = inv.id
        ' The quotation form built in this mode loads the invoice named by EditRecordID as the
        ' start of a new quotation.
        Dim q As New Frm_Quotation1(Mode.ChangeAttenstion)
        q.Show() : Pump(200)
        q.GridView1.FocusedRowHandle = 0
        ' A bill amount that is not a number is entered with a rate. The message it brings up is
        ' answered OK, and the quotation must still save.
        q.txtBillAmt.Text = "abc" : q.txtRate.Text = "120"
        Answering(DialogResult.OK, Sub() PosTests.Press(q, "WindowsUIButtonPanel2_Click", Nothing, EventArgs.Empty))
        Answering(DialogResult.OK, Sub() q.BarButtonItem1.PerformClick())
        q.Dispose()
        ' EditRecordID is set again before the challan form is built, which then loads the same
        ' invoice.
        EditRecordID = inv.id
        Dim c As New Frm_DeliveryChallan1(Mode.ChangeAttenstion)
        c.Show() : Pump(200)
        ' A rate that is not a number is entered. Leaving it must leave the bill amount blank, as
        ' checked below.
        c.txtBillAmt.Text = "" : c.txtDis.Text = "10" : c.txtRate.Text = "abc"
        Answering(DialogResult.OK, Sub() PosTests.Press(c, "txtRate_Leave", c.txtRate, EventArgs.Empty))
        Assert.Equal("", c.txtBillAmt.Text)
        Answering(DialogResult.OK, Sub() c.BarButtonItem1.PerformClick())
        c.Dispose()
        Using db As New DataClasses1DataContext
            Dim qt = db.Quotations.Single(Function(x) x.Company_Code = s.Company)
            Assert.Equal(_QTPrefix & "001", qt.Quotation_ID)
            ' The quotation stores the customer's id, as text, in its Business_Name field.
            Assert.Equal(CStr(s.Customer), qt.Business_Name)
            ' The invoice's 2 units carry over to the quotation line.
            Assert.Equal(2.0, db.Quotation_Lists.Single(Function(x) x.Quotation_ID = qt.id).Quantity)
            Dim ch = db.Delivery_Challans.Single(Function(x) x.Company_Code = s.Company)
            ' Each series numbers on its own, so both documents are the company's first: prefix
            ' plus "001".
            Assert.Equal(_DeliveryChallanPrefix & "001", ch.Challan_ID)
            Assert.Equal(2.0, db.Delivery_Challan_Lists.Single(Function(x) x.Challan_ID = ch.id).Quantity)
        End Using
    End Sub

    Friend Shared Function NewQuotation(s As Shop, qty As Double) As Quotation
        ' This follows the same steps as NewInvoice, on the quotation form.
        Dim f As New Frm_Quotation(Mode.NewRow)
        f.Show()
        f.TextEdit2.EditValue = s.Customer
        TypeLine(f.GridView1, s.Item, qty)
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            ' The newest quotation of the company by id is the one just saved.
            Return db.Quotations.Where(Function(x) x.Company_Code = s.Company).OrderByDescending(Function(x) x.id).FirstOrDefault()
        End Using
    End Function

    Friend Shared Function ExportedText(repx As String, id As Integer) As String
        ' The path is relative, so the report file is looked up from the current directory.
        Dim r = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\" & repx, True)
        ' The filter limits the export to the one record with this id.
        r.FilterString = "[id] = " & id
        Dim csv = IO.Path.GetTempFileName()
        r.ExportToCsv(csv)
        Return IO.File.ReadAllText(csv)
    End Function

    <Fact>
    Public Sub QuotationIsWrittenEditedAndPrinted()
        Dim s As New Shop()
        Dim qt = NewQuotation(s, 2)
        Assert.Equal(_QTPrefix & "001", qt.Quotation_ID)
        EditRecordID = qt.id
        Dim f As New Frm_Quotation(Mode.EditRow)
        f.Show() : Pump(200)
        ' The quantity is changed on the loaded quotation's single line.
        SetQuantity(f.GridView1, 5)
        f.txtBillAmt.Text = "abc" : f.txtRate.Text = "120"
        Answering(DialogResult.OK, Sub() PosTests.Press(f, "WindowsUIButtonPanel2_Click", Nothing, EventArgs.Empty))
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        ' Bill amount 100 with discount 10 should fill the rate when the discount box is left.
        f.txtRate.Text = "" : f.txtBillAmt.Text = "100" : f.txtDis.Text = "10"
        PosTests.Press(f, "txtDis_Leave", f.txtDis, EventArgs.Empty)
        ' 100 + 10 = 110, shown with two decimals.
        Assert.Equal("110.00", f.txtRate.Text)
        f.Dispose()
        Using db As New DataClasses1DataContext
            ' The edit updates the quotation in place, so the company still has one.
            Assert.Equal(1, db.Quotations.Count(Function(x) x.Company_Code = s.Company))
            Assert.Equal(5.0, db.Quotation_Lists.Single(Function(x) x.Quotation_ID = qt.id).Quantity)
        End Using
        Assert.Contains(qt.Quotation_ID, ExportedText("Quotation_Report.repx", qt.id))
        ' The extra "Quotation" argument makes the notify form send for a quotation, to the same
        ' customer mobile.
        Assert.Contains("to=9000000001", SentSms(New frmsaleinvoicenotify(qt.id, NotifyMode.SMS, Nothing, "Quotation")))
    End Sub

    <Fact>
    Public Sub QuotationBecomesSaleInvoiceAndIsDeleted()
        Dim s As New Shop()
        Dim qt = NewQuotation(s, 2)
        EditRecordID = qt.id
        ' This invoice form, built in this mode, loads the quotation named by EditRecordID as a
        ' new invoice.
        Dim f As New New_Sale_Invoice1(Mode.ChangeAttenstion)
        f.Show() : Pump(200)
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            Dim inv = db.Sale_Invoices.Single(Function(i) i.Company_Code = s.Company)
            Assert.Equal(_NewSalePrefix & "001", inv.Invoice_ID)
            ' The quotation's 2 units become the invoice line.
            Assert.Equal(2.0, db.Sale_Invoice_Item_Lists.Single(Function(i) i.Invoice_Code = inv.id).Quantity)
            Dim posted = db.Business_Balance_Ledgers.Where(Function(l) l.Identy = s.Customer).OrderByDescending(Function(l) l.id).First()
            Assert.Equal(inv.Invoice_ID, posted.Doc_No)
            ' The posting debits 236, the quotation's 2 units at 100 plus 18%.
            Assert.Equal(236.0, CDbl(posted.Debit), 2)
        End Using
        ' Only the invoice takes stock, 10 → 8. The quotation before it had taken none.
        Assert.Equal(8.0, s.Available())
        Assert.Equal(-236.0, s.Balance(), 2)
        Dim co As New DrateNex_OfficeDataSet.CompanyDataTable
        Call New CompanyTableAdapter().Fill(co)
        ' The company's sale counter has moved from 0 to 1, so the next invoice will be numbered
        ' 002.
        Assert.Equal(1, CInt(co.Select("id = " & s.Company)(0)("New Sale Last")))
        Dim w = Host(New FrmQuotation)
        Focus(w.GridView1, qt.id)
        Assert.Equal(qt.Quotation_ID, w.GridView1.GetFocusedRowCellValue("Quotation ID"))
        ' RemoveRecord is pressed with Yes answering its confirmation.
        Answering(DialogResult.Yes, Sub() Press(w, "RemoveRecord"))
        w.FindForm().Dispose()
        Using db As New DataClasses1DataContext
            Assert.Equal(0, db.Quotations.Count(Function(x) x.id = qt.id))
            ' The quotation's lines go with it.
            Assert.Equal(0, db.Quotation_Lists.Count(Function(x) x.Quotation_ID = qt.id))
        End Using
    End Sub

    <Fact>
    Public Sub ItemPickedBeforeTheCustomerLeavesTheItemListWorking()
        Dim s As New Shop()
        Dim f As New Frm_Quotation(Mode.NewRow)
        f.Show()
        Dim g = f.GridView1
        g.AddNewRow()
        ' The item is picked through the grid's cell editor, as a user does, before any customer
        ' is chosen.
        g.FocusedColumn = g.Columns("Item")
        g.ShowEditor()
        ' Any message raised by picking an item with no customer yet is answered OK.
        Answering(DialogResult.OK, Sub() g.ActiveEditor.EditValue = s.Item)
        ' Closing the editor leaves the cell as a user would before choosing the customer.
        g.HideEditor()
        f.TextEdit2.EditValue = s.Customer
        g.FocusedColumn = g.Columns("Item")
        g.ShowEditor()
        ' The item is picked again now that the customer is set. The item list must still fill the
        ' line.
        Answering(DialogResult.OK, Sub() g.ActiveEditor.EditValue = s.Item)
        ' 100 is the Shop item's selling price, filled into the rate.
        Assert.Equal(100.0, CDbl(g.GetRowCellValue(0, "1/Rate")))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub PercentOnTotalDiscountIsTakenOfTheWholeLine()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        EditRecordID = inv.id
        Dim q As New Frm_Quotation1(Mode.ChangeAttenstion)
        q.Show() : Pump(200)
        q.GridView1.FocusedRowHandle = 0
        ' The Total Discount column is focused so the percent button applies there.
        q.GridView1.FocusedColumn = q.GridView1.Columns("Total Discount")
        q.TextEdit13.Text = "10"
        ' The click handler is found by name and called with no sender, as its button would call
        ' it.
        q.GetType().GetMethod("WindowsUIButtonPanel5_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(q, {Nothing, EventArgs.Empty})
        Answering(DialogResult.OK, Sub() q.BarButtonItem1.PerformClick())
        q.Dispose()
        Using db As New DataClasses1DataContext
            Dim qt = db.Quotations.Single(Function(x) x.Company_Code = s.Company)
            Dim line = db.Quotation_Lists.Single(Function(x) x.Quotation_ID = qt.id)
            Assert.Equal(20.0, CDbl(line.Total_Discount), 2)
            ' 200 − 20 = 180 is the taxable value.
            Assert.Equal(180.0, CDbl(line.Taxable_Values), 2)
        End Using
    End Sub

    <Fact>
    Public Sub DeliveryChallanIsWrittenEditedPrintedAndSent()
        Dim s As New Shop()
        Dim f As New Frm_DeliveryChallan(Mode.NewRow)
        f.Show()
        f.TextEdit2.EditValue = s.Customer
        TypeLine(f.GridView1, s.Item, 2)
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Dim ch As Delivery_Challan
        Using db As New DataClasses1DataContext
            ch = db.Delivery_Challans.Single(Function(x) x.Company_Code = s.Company)
        End Using
        Assert.Equal(_DeliveryChallanPrefix & "001", ch.Challan_ID)
        EditRecordID = ch.id
        Dim e As New Frm_DeliveryChallan(Mode.EditRow)
        e.Show() : Pump(200)
        ' Bill amount blank, discount 10 and a rate that is not a number are entered. Leaving the
        ' rate must not fill the bill amount.
        e.txtBillAmt.Text = "" : e.txtDis.Text = "10" : e.txtRate.Text = "abc"
        Answering(DialogResult.OK, Sub() PosTests.Press(e, "txtRate_Leave", Nothing, EventArgs.Empty))
        Assert.Equal("", e.txtBillAmt.Text)
        ' The quantity is changed on the challan's single line, from 2 to 4.
        SetQuantity(e.GridView1, 4)
        Answering(DialogResult.OK, Sub() e.BarButtonItem1.PerformClick())
        e.Dispose()
        Using db As New DataClasses1DataContext
            Assert.Equal(1, db.Delivery_Challans.Count(Function(x) x.Company_Code = s.Company))
            ' The edit updates the same challan line.
            Assert.Equal(4.0, db.Delivery_Challan_Lists.Single(Function(x) x.Challan_ID = ch.id).Quantity)
        End Using
        Assert.Contains(ch.Challan_ID, ExportedText("DeliveryChallan_Report.repx", ch.id))
        ' "Delivery_Challan" makes the notify form send for the challan.
        Assert.Contains("to=9000000001", SentSms(New frmsaleinvoicenotify(ch.id, NotifyMode.SMS, Nothing, "Delivery_Challan")))
    End Sub

    <Fact>
    Public Sub PercentOnAChallanLinesTotalDiscountTakesTheWholeLine()
        Dim s As New Shop()
        Dim f As New Frm_DeliveryChallan(Mode.NewRow)
        f.Show()
        f.TextEdit2.EditValue = s.Customer
        TypeLine(f.GridView1, s.Item, 4)
        f.GridView1.FocusedRowHandle = 0
        ' The form's own Total Discount column is focused, so the percent applies to the line's
        ' total discount.
        f.GridView1.FocusedColumn = f.colTotalDiscount
        f.TextEdit13.Text = "10"
        ' The panel's first button applies the percent typed in TextEdit13.
        f.WindowsUIButtonPanel5.PerformClick(f.WindowsUIButtonPanel5.Buttons(0))
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            Dim ch = db.Delivery_Challans.Single(Function(x) x.Company_Code = s.Company)
            Dim line = db.Delivery_Challan_Lists.Single(Function(x) x.Challan_ID = ch.id)
            ' 10% of 4 × 100 = 400 is 40.
            Assert.Equal(40.0, CDbl(line.Total_Discount), 2)
            ' 400 − 40 = 360.
            Assert.Equal(360.0, CDbl(line.Taxable_Values), 2)
        End Using
    End Sub

    <Fact>
    Public Sub BlankLineAddedToAChallanFromAnInvoiceCanBeRemoved()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        EditRecordID = inv.id
        Dim c As New Frm_DeliveryChallan1(Mode.ChangeAttenstion)
        c.Show() : Pump(200)
        ' The first button adds a blank line and the second removes the focused line, which is
        ' then the blank one.
        c.WindowsUIButtonPanel1.PerformClick(c.WindowsUIButtonPanel1.Buttons(0))
        c.WindowsUIButtonPanel1.PerformClick(c.WindowsUIButtonPanel1.Buttons(1))
        Answering(DialogResult.OK, Sub() c.BarButtonItem1.PerformClick())
        c.Dispose()
        Using db As New DataClasses1DataContext
            Dim ch = db.Delivery_Challans.Single(Function(x) x.Company_Code = s.Company)
            ' Only the invoice's line of 2 must be saved. The blank line must neither save nor
            ' block saving.
            Assert.Equal({2.0}, db.Delivery_Challan_Lists.Where(Function(x) x.Challan_ID = ch.id).Select(Function(x) CDbl(x.Quantity)).ToArray())
        End Using
    End Sub

    Friend Shared Function NewReturn(s As Shop, inv As Sale_Invoice) As Sale_Invoice_Return
        Dim f As New FrmSaleInvoice_Return(Mode.NewRow)
        f.Show()
        ' Typing the invoice number lets the return form find the invoice and load its lines.
        f.TextEdit1.Text = inv.Invoice_ID
        ' The pause gives the form time to load the invoice's lines before saving.
        Pump(200)
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            ' SingleOrDefault gives Nothing when no return was saved. Callers expect at most one
            ' return per company.
            Return db.Sale_Invoice_Returns.SingleOrDefault(Function(x) x.Company_Code = s.Company)
        End Using
    End Function

    <Fact>
    Public Sub SalesReturnGivesBackStockAndBalanceAndPrintsCreditNote()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        Dim ret = NewReturn(s, inv)
        ' The credit-note number is the prefix and "1", unpadded, unlike the "001" of the other
        ' series.
        Assert.Equal(_NewCN_Prefix & "1", ret.CreditNoteNo)
        Using db As New DataClasses1DataContext
            ' The whole invoice line of 2 is returned.
            Assert.Equal(2.0, db.Sale_Invoice_ReturnLists.Single(Function(x) x.Invoice_Code = ret.id).Quantity)
        End Using
        ' The 2 units come back, 8 → 10.
        Assert.Equal(10.0, s.Available())
        ' −236 from the sale plus 236 credited by the return gives 0.
        Assert.Equal(0.0, s.Balance(), 2)
        Dim w = Host(New SaleInvoice_Return)
        Focus(w.GridView1, ret.id)
        Assert.Equal(inv.Invoice_ID, w.GridView1.GetFocusedRowCellValue("Invoice ID"))
        w.FindForm().Dispose()
        Dim csv = IO.Path.GetTempFileName()
        Call New Sale_Retrun_ReportNew(ret.id).ExportToCsv(csv)
        Assert.Contains(inv.Invoice_ID, IO.File.ReadAllText(csv))
    End Sub

    <Fact>
    Public Sub SalesReturnPercentOnTheTotalDiscountIsTakenOfTheWholeLine()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 3)
        Dim f As New FrmSaleInvoice_Return(Mode.NewRow)
        f.Show()
        f.TextEdit1.Text = inv.Invoice_ID
        Pump(200)
        ' A discount that is not a number is entered with bill amount 100. Leaving the box must
        ' leave the rate blank.
        f.txtBillAmt.Text = "100" : f.txtDis.Text = "abc"
        Answering(DialogResult.OK, Sub() PosTests.Press(f, "txtDis_Leave", Nothing, EventArgs.Empty))
        Assert.Equal("", f.txtRate.Text)
        f.GridView1.FocusedRowHandle = 0
        f.GridView1.FocusedColumn = f.GridView1.Columns("Total Discount")
        f.TextEdit13.Text = "10"
        ' The button is cast to the interface that the panel's PerformClick overload takes.
        f.WindowsUIButtonPanel5.PerformClick(CType(f.WindowsUIButtonPanel5.Buttons(0), DevExpress.XtraBars.Docking2010.IButton))
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            Dim ret = db.Sale_Invoice_Returns.Single(Function(x) x.Company_Code = s.Company)
            Dim line = db.Sale_Invoice_ReturnLists.Single(Function(x) x.Invoice_Code = ret.id)
            ' The invoice was for 3 units: 10% of 3 × 100 = 300 is 30.
            Assert.Equal(30.0, CDbl(line.Total_Discount), 2)
            ' 300 − 30 = 270.
            Assert.Equal(270.0, CDbl(line.Taxable_Values), 2)
        End Using
    End Sub

    <Fact>
    Public Sub SalesReturnEditedForACustomerWithoutLedgerRowsPostsTheChange()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        ' Each call first deletes every ledger row of the customer, so each expected balance is
        ' counted from nothing and none depends on the previous call.
        Dim edited = Sub(f As Form, fill As Action, save As DevExpress.XtraBars.BarItem, expected As Double)
                         Using db As New DataClasses1DataContext
                             db.Business_Balance_Ledgers.DeleteAllOnSubmit(db.Business_Balance_Ledgers.Where(Function(l) l.Identy = s.Customer))
                             db.SubmitChanges()
                         End Using
                         f.Show()
                         fill()
                         Pump(200)
                         ' Balance() reads the newest ledger row, so the save must write one for
                         ' the check below to find any.
                         Answering(DialogResult.OK, Sub() save.PerformClick())
                         f.Dispose()
                         Assert.Equal(expected, s.Balance(), 2)
                     End Sub
        Dim r As New FrmSaleInvoice_Return(Mode.EditRow)
        ' The invoice number is typed after the form is shown. With no ledger rows left, the
        ' return credits the whole 236.
        edited(r, Sub() r.TextEdit1.Text = inv.Invoice_ID, r.BarButtonItem1, 236.0)
        Dim p As New FrmSaleInvoice_ReturnPOS(Mode.EditRow)
        ' The POS return form gets the invoice number and a typed line of 2, then must also credit
        ' 236.
        edited(p, Sub()
                      p.TextEdit1.Text = inv.Invoice_ID
                      TypeLine(p.GridView1, s.Item, 2)
                  End Sub, p.BarButtonItem1, 236.0)
        ' Lines loaded before the form shows are the old total; returning less debits the difference.
        r = New FrmSaleInvoice_Return(Mode.EditRow)
        ' Here the number is typed before Show, so the invoice's lines load first.
        r.TextEdit1.Text = inv.Invoice_ID
        ' Returning 1 instead of 2 changes the credit by 118, which is posted as a debit of −118.
        edited(r, Sub() SetQuantity(r.GridView1, 1), r.BarButtonItem1, -118.0)
        p = New FrmSaleInvoice_ReturnPOS(Mode.EditRow)
        p.TextEdit1.Text = inv.Invoice_ID
        ' The POS form's line of 2 is typed before Show, so it is the old total that the change is
        ' measured against.
        TypeLine(p.GridView1, s.Item, 2)
        edited(p, Sub() SetQuantity(p.GridView1, 1), p.BarButtonItem1, -118.0)
    End Sub

    <Fact>
    Public Sub SalesReturnIsMailedWithOnlyItsPdf()
        Dim s As New Shop()
        Dim ret = NewReturn(s, NewInvoice(s, 2))
        _EmailHost = "127.0.0.1" : _From = "shop@mail.test" : _EmailPassword = "secret1" : _EmailDisplayName = "Shop"
        Dim w = Host(New SaleInvoice_Return)
        Focus(w.GridView1, ret.id)
        ' Reporting is called on the list with the mail-receipt command, not pressed through
        ' reflection.
        Dim sent = MailedForm(Sub() w.Reporting(JalteNix.Reporting.MAIL_RECEIPT))
        w.FindForm().Dispose()
        Assert.Equal(DialogResult.OK, sent.DialogResult)
    End Sub

    <Fact>
    Public Sub EditedSalesReturnPostsOnlyTheChange()
        Dim s As New Shop()
        Dim ret = NewReturn(s, NewInvoice(s, 2))
        EditRecordID = ret.id
        Dim e As New FrmSaleInvoice_Return1(Mode.EditRow)
        e.Show() : Pump(200)
        ' The return's single line is cut from 2 units to 1.
        SetQuantity(e.GridView1, 1)
        Answering(DialogResult.OK, Sub() e.BarButtonItem1.PerformClick())
        e.Dispose()
        Using db As New DataClasses1DataContext
            Assert.Equal(1.0, db.Sale_Invoice_ReturnLists.Single(Function(x) x.Invoice_Code = ret.id).Quantity)
        End Using
        ' Stock was back at 10 after the full return. Returning only 1 takes 1 out again, giving
        ' 9.
        Assert.Equal(9.0, s.Available())
        ' The sale's −236 plus a credit of now only 118 gives −118.
        Assert.Equal(-118.0, s.Balance(), 2)
    End Sub

    <Fact>
    Public Sub DeletedSalesReturnTakesBackItsStockAndCredit()
        Dim s As New Shop()
        Dim ret = NewReturn(s, NewInvoice(s, 2))
        EditRecordID = ret.id
        Dim e As New FrmSaleInvoice_Return1(Mode.EditRow)
        e.Show() : Pump(200)
        ' The two delete steps run directly on the edit form: first the stock, then the balance.
        e.deletinginventoryoperation()
        PosTests.Press(e, "deletingbusinessbalance")
        e.Dispose()
        ' Taking the 2 returned units back out leaves 8, as after the sale alone.
        Assert.Equal(8.0, s.Available())
        ' Removing the 236 credit leaves the sale's −236.
        Assert.Equal(-236.0, s.Balance(), 2)
    End Sub

    <Fact>
    Public Sub NewSalesReturnOnTheEditFormCreditsTheWholeTotal()
        Dim s As New Shop()
        Dim f As New FrmSaleInvoice_Return1(Mode.NewRow)
        f.Show() : Pump(200)
        ' With no invoice behind it, the customer and the line are entered by hand.
        f.TextEdit2.EditValue = s.Customer
        TypeLine(f.GridView1, s.Item, 2)
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        ' 2 × 100 + 18% = 236 is credited from the opening 0.
        Assert.Equal(236.0, s.Balance(), 2)
    End Sub

    <Fact>
    Public Sub EditedSalesReturnFillsTheRateAsBillAmountPlusDiscount()
        Dim s As New Shop()
        Dim ret = NewReturn(s, NewInvoice(s, 2))
        EditRecordID = ret.id
        Dim e As New FrmSaleInvoice_Return1(Mode.EditRow)
        e.Show() : Pump(200)
        e.txtBillAmt.Text = "100"
        e.txtDis.Text = "20"
        ' Leaving the discount box fills the rate with bill amount plus discount.
        PosTests.Press(e, "txtDis_Leave", Nothing, EventArgs.Empty)
        ' 100 + 20 = 120, with two decimals.
        Assert.Equal("120.00", e.txtRate.Text)
        e.txtBillAmt.Text = "" : e.txtDis.Text = "abc" : e.txtRate.Text = "100"
        ' A discount that is not a number must raise a message (answered OK) and leave the bill
        ' amount blank.
        Answering(DialogResult.OK, Sub() PosTests.Press(e, "txtDis_Leave", Nothing, EventArgs.Empty))
        Assert.Equal("", e.txtBillAmt.Text)
        e.Dispose()
    End Sub

    <Fact>
    Public Sub ReceiptIsRecordedEditedDeletedAndPrinted()
        Dim s As New Shop()
        Dim f As New New_Receipt(Mode.NewRow)
        f.Show()
        f.LookUpEdit1.EditValue = s.Customer
        f.AmountSpinEdit.EditValue = 500
        ' SimpleButton1 saves the receipt.
        Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        f.Dispose()
        Dim rc As tblReceipt
        Using db As New DataClasses1DataContext
            rc = db.tblReceipts.Single(Function(x) x.CompanyCode = s.Company)
        End Using
        ' The receipt series numbers on its own from 0, so the first is prefix plus "001".
        Assert.Equal(_NewReceiptPrefix & "001", rc.ReceiptNumber)
        ' A receipt of 500 raises the customer's balance from 0 to 500.
        Assert.Equal(500.0, s.Balance(), 2)
        Dim w = Host(New Receipt)
        Focus(w.GridView1, rc.id)
        Assert.Equal(rc.ReceiptNumber, w.GridView1.GetFocusedRowCellValue("Receipt Number"))
        w.FindForm().Dispose()
        Assert.Contains(rc.ReceiptNumber, ExportedText("Receipt_Report.repx", rc.id))
        Assert.Contains("to=9000000001", SentSms(New frmReceiptNotify(rc.id, NotifyMode.SMS, Nothing)))
        EditRecordID = rc.id
        Dim e As New New_Receipt(Mode.EditRow)
        e.Show()
        ' EditRecordID still holds the receipt's id, so this form edits it.
        e.AmountSpinEdit.EditValue = 300
        Answering(DialogResult.OK, Sub() e.SimpleButton1.PerformClick())
        e.Dispose()
        ' The edit posts only the difference, so the balance is 300 rather than 800.
        Assert.Equal(300.0, s.Balance(), 2)
        ' In this mode the form deletes the record in EditRecordID as it is shown, so Show runs
        ' inside Answering to confirm.
        Dim d As New New_Receipt(Mode.DeleteRow)
        Answering(DialogResult.OK, Sub()
                                       d.Show()
                                       Pump(300)
                                   End Sub)
        d.Dispose()
        Using db As New DataClasses1DataContext
            Assert.Equal(0, db.tblReceipts.Count(Function(x) x.CompanyCode = s.Company))
        End Using
        ' Deleting takes back the 300, leaving the opening 0.
        Assert.Equal(0.0, s.Balance(), 2)
    End Sub
    ''' <summary>A bank of the shop's company with an opening balance of 1000; returns its id.</summary>
    Private Shared Function NewBank(s As Shop) As Integer
        Using db As New DataClasses1DataContext
            ' The values are passed as command parameters, not pasted into the SQL text. The
            ' bank's name carries the company id, so each Shop's bank is its own.
            db.ExecuteCommand("INSERT INTO Banks ([Bank Name], [A/C No], [Company Code]) VALUES ({0}, {1}, {2})", "Bank " & s.Company, "001122", s.Company)
            ' Single works because a new company has only this one bank.
            Dim bank = db.ExecuteQuery(Of Integer)("SELECT id FROM Banks WHERE [Company Code] = {0}", s.Company).Single()
            ' The opening row credits 1000, and BalanceOfBank counts from there.
            db.Bank_Balance_Ledgers.InsertOnSubmit(New Bank_Balance_Ledger With {.Date = Now, .Type = "Opening", .Credit = 1000, .Closing_Balance = 1000, .Company_Code = s.Company, .identy = bank})
            db.SubmitChanges()
            Return bank
        End Using
    End Function

    Private Shared Function BalanceOfBank(s As Shop, bank As Integer) As Double
        Using db As New DataClasses1DataContext
            ' The latest row by id for this bank and company gives the bank's running balance.
            Return db.Bank_Balance_Ledgers.Where(Function(l) l.identy = bank And l.Company_Code = s.Company).OrderByDescending(Function(l) l.id).First().Closing_Balance
        End Using
    End Function

    <Fact>
    Public Sub ReceiptEditThatCannotBeSavedPostsNothingToTheLedgers()
        Dim s As New Shop()
        Dim bank = NewBank(s)
        Dim bankBalance = Function() BalanceOfBank(s, bank)
        Dim f As New New_Receipt(Mode.NewRow)
        f.Show()
        f.LookUpEdit1.EditValue = s.Customer
        f.AmountSpinEdit.EditValue = 500
        ' Ticking the box and choosing the bank makes the receipt go to that bank.
        f.CheckEdit1.Checked = True
        f.LookUpEdit2.EditValue = bank
        Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        f.Dispose()
        Assert.Equal(500.0, s.Balance(), 2)
        ' The bank's 1000 opening plus the 500 received gives 1500.
        Assert.Equal(1500.0, bankBalance(), 2)
        Using db As New DataClasses1DataContext
            EditRecordID = db.tblReceipts.Single(Function(x) x.CompanyCode = s.Company).id
        End Using
        ' One counter opens the receipt to edit it while another counter deletes it.
        Dim e As New New_Receipt(Mode.EditRow)
        ' The edit form loads the receipt now, before it is deleted.
        e.Show()
        Dim d As New New_Receipt(Mode.DeleteRow)
        Answering(DialogResult.OK, Sub()
                                       d.Show()
                                       Pump(300)
                                   End Sub)
        d.Dispose()
        ' The delete takes the 500 off both ledgers.
        Assert.Equal(0.0, s.Balance(), 2)
        Assert.Equal(1000.0, bankBalance(), 2)
        e.AmountSpinEdit.EditValue = 300
        ' Cancel answers the messages the save raises about the receipt no longer being there.
        Answering(DialogResult.Cancel, Sub() e.SimpleButton1.PerformClick())
        e.Dispose()
        ' Neither ledger may change when the save fails.
        Assert.Equal(0.0, s.Balance(), 2)
        Assert.Equal(1000.0, bankBalance(), 2)
    End Sub
    <Fact>
    Public Sub ReceiptWithTheBankBoxUntickedLeavesTheBankLedgerAlone()
        Dim s As New Shop()
        Dim bank = NewBank(s)
        Dim bankBalance = Function() BalanceOfBank(s, bank)
        Dim f As New New_Receipt(Mode.NewRow)
        f.Show()
        f.LookUpEdit1.EditValue = s.Customer
        f.AmountSpinEdit.EditValue = 500
        f.CheckEdit1.Checked = True
        f.LookUpEdit2.EditValue = bank
        ' The box is unticked after the bank was chosen, so the chosen bank must be ignored.
        f.CheckEdit1.Checked = False
        Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        f.Dispose()
        ' The bank ledger keeps only its opening 1000.
        Assert.Equal(1000.0, bankBalance(), 2)
        Using db As New DataClasses1DataContext
            EditRecordID = db.tblReceipts.Single(Function(x) x.CompanyCode = s.Company).id
        End Using
        Dim d As New New_Receipt(Mode.DeleteRow)
        Answering(DialogResult.OK, Sub()
                                       d.Show()
                                       Pump(300)
                                   End Sub)
        d.Dispose()
        Assert.Equal(0.0, s.Balance(), 2)
        ' Deleting the receipt must not touch the bank ledger either.
        Assert.Equal(1000.0, bankBalance(), 2)
    End Sub

    ''' <summary>A part with 20 in stock that the shop's item's recipe takes 2 of; returns the part's id.</summary>
    Private Shared Function NewRecipePart(s As Shop) As Integer
        Dim part As Integer
        Using db As New DataClasses1DataContext
            ' The part has no tax and a price of 10. Its name carries the company id, so it is
            ' distinct per Shop.
            Dim p As New linqItem With {.Item_Name = "Part " & s.Company, .Company_Code = s.Company, .Selling_Price = 10, .IGST = 0, .CGST = 0, .SGST = 0, .CESS = 0, .Type = "Goods", .Status = True}
            db.linqItems.InsertOnSubmit(p) : db.SubmitChanges() : part = p.id
            ' The master is submitted first so its ID exists for the recipe row below.
            Dim m As New Production_Master With {.P_ItemID = s.Item, .Company_ID = s.Company, .Unit = 1}
            db.Production_Masters.InsertOnSubmit(m) : db.SubmitChanges()
            ' The recipe row refers to the master's ID and the part's id. Unit 2 on this row
            ' against Unit 1 on the master stands for 2 parts per item.
            db.Production_Row_Details.InsertOnSubmit(New Production_Row_Detail With {.P_ItemID = m.ID, .P_Row_ID = part, .Company_ID = s.Company, .Unit = 2})
            db.SubmitChanges()
        End Using
        Using n As New NewsDBMLDataContext
            ' The part starts with 20 in stock.
            n.tblinventoryledgers.InsertOnSubmit(New tblinventoryledger With {.Item = part, .Date = Now, .Type = "Opening", .Purchased = 20, .Available = 20})
            n.SubmitChanges()
        End Using
        Return part
    End Function

    <Fact>
    Public Sub LineAddedToAnEditedInvoiceTakesItsRecipesPartsFromStock()
        Dim s As New Shop()
        ' The invoice is made before the recipe exists, so its 2 units take no parts.
        Dim inv = NewInvoice(s, 2)
        Dim part = NewRecipePart(s)
        EditRecordID = inv.id
        Dim f As New New_Sale_Invoice(Mode.EditRow)
        f.Show() : Pump(200)
        TypeLine(f.GridView1, s.Item, 1)
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using n As New NewsDBMLDataContext
            ' The added line of 1 takes 2 parts: 20 → 18.
            Assert.Equal(18.0, CDbl(n.tblinventoryledgers.Where(Function(l) l.Item = part).OrderByDescending(Function(l) l.id).First().Available))
        End Using
    End Sub

    <Fact>
    Public Sub LineRemovedFromAnEditedInvoiceGivesBackItsRecipesParts()
        Dim s As New Shop()
        ' An earlier invoice of 1 makes the edited invoice the company's second.
        NewInvoice(s, 1)
        ' The item's stock after both sales is 10 − 1 − 2 = 7.
        Dim inv = NewInvoice(s, 2)
        Dim part = NewRecipePart(s)
        EditRecordID = inv.id
        Dim f As New New_Sale_Invoice(Mode.EditRow)
        f.Show() : Pump(200)
        TypeLine(f.GridView1, s.Item, 1)
        f.GridView1.FocusedRowHandle = 0
        CType(f.WindowsUIButtonPanel1.Controls(1), Button).PerformClick()
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        ' 2 removed give back 4 parts, the line of 1 typed instead takes 2.
        Using n As New NewsDBMLDataContext
            Dim entries = n.tblinventoryledgers.Where(Function(l) l.Item = part).OrderBy(Function(l) l.id).ToList()
            ' The part's rows in order: the opening 20, then 24 after 2 units give back 4 parts,
            ' then 22 after the new unit takes 2.
            Assert.Equal({20.0, 24.0, 22.0}, entries.Select(Function(l) CDbl(l.Available)).ToArray())
            ' The give-back row is marked with the edited invoice's number.
            Assert.Equal(inv.Invoice_ID, entries(1).Doc_No)
        End Using
        ' The item's own stock is 7 + 2 removed − 1 added = 8.
        Assert.Equal(8.0, s.Available())
    End Sub

    <Fact>
    Public Sub PercentOnAnInvoiceLinesTotalDiscountTakesTheWholeLine()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        EditRecordID = inv.id
        Dim f As New New_Sale_Invoice(Mode.EditRow)
        f.Show() : Pump(200)
        f.GridView1.FocusedRowHandle = 0
        f.GridView1.FocusedColumn = f.GridView1.Columns("Total Discount")
        f.TextEdit13.Text = "10"
        f.GetType().GetMethod("WindowsUIButtonPanel5_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            Dim line = db.Sale_Invoice_Item_Lists.Single(Function(l) l.Invoice_Code = inv.id)
            Assert.Equal(20.0, CDbl(line.Total_Discount), 2)
            Assert.Equal(180.0, CDbl(line.Taxable_Values), 2)
        End Using
    End Sub

    <Fact>
    Public Sub InvoiceListShowsOnlyTheFocusedInvoicesItems()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        ' A line of a later invoice whose id starts with this one's digits, e.g. 120 after 12;
        ' removed again so that invoice, once made, has only its own lines.
        Dim other As New Sale_Invoice_Item_List With {.Invoice_Code = inv.id * 10, .Item = CStr(s.Item), .Quantity = 1, .Company_Code = s.Company}
        ' The extra line belongs to no saved invoice. It is inserted directly so the list can be
        ' checked against it.
        Using db As New DataClasses1DataContext
            db.Sale_Invoice_Item_Lists.InsertOnSubmit(other)
            db.SubmitChanges()
        End Using
        Try
            Dim w = Host(New Sale_InvoiceWindow)
            Focus(w.GridView1, inv.id)
            Pump(300)
            ' The detail grid must hold only the focused invoice's own line.
            Assert.Equal(1, w.GridView2.RowCount)
            w.FindForm().Dispose()
        Finally
            Using db As New DataClasses1DataContext
                ' The line is removed by its id in Finally, even when the assertion fails.
                db.Sale_Invoice_Item_Lists.DeleteAllOnSubmit(db.Sale_Invoice_Item_Lists.Where(Function(l) l.id = other.id))
                db.SubmitChanges()
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub SaleInvoiceSmsCarriesACompanyNameWithAnAmpersandWhole()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        ' The global company name is changed after the invoice exists, so the SMS text is built
        ' from this name.
        _CompayName = "Shah & Sons"
        Dim url = SentSms(New frmsaleinvoicenotify(inv.id, NotifyMode.SMS, Nothing))
        ' The query is split on raw '&'. An ampersand from the name that was not encoded would cut
        ' the msg value short and fail the check.
        Dim msg = url.Substring(url.IndexOf("?"c) + 1).Split("&"c).First(Function(p) p.StartsWith("msg="))
        ' Decoding the msg value must give a text ending in the whole name.
        Assert.EndsWith("- Shah & Sons", Uri.UnescapeDataString(msg.Substring(4)).Trim())
    End Sub

    <Fact>
    Public Sub FlatDiscountOnAWeighedInvoiceLineIsApplied()
        Dim s As New Shop()
        ' Half a unit stands for a weighed quantity.
        Dim inv = NewInvoice(s, 0.5)
        EditRecordID = inv.id
        Dim f As New New_Sale_Invoice(Mode.EditRow)
        f.Show() : Pump(200)
        f.GridView1.FocusedRowHandle = 0
        f.GridView1.FocusedColumn = f.GridView1.Columns("1/Discount")
        ' 2 is typed as a per-unit discount for the focused "1/Discount" column.
        f.TextEdit15.Text = "2"
        f.GetType().GetMethod("WindowsUIButtonPanel7_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {Nothing, EventArgs.Empty})
        Answering(DialogResult.OK, Sub() f.BarButtonItem1.PerformClick())
        f.Dispose()
        Using db As New DataClasses1DataContext
            Dim line = db.Sale_Invoice_Item_Lists.Single(Function(l) l.Invoice_Code = inv.id)
            ' 2 per unit on 0.5 units gives a total discount of 1.
            Assert.Equal(1.0, CDbl(line.Total_Discount), 2)
        End Using
    End Sub

    <Fact>
    Public Sub SaleInvoiceSmsWithoutItsTemplateClosesWithNo()
        Dim s As New Shop()
        Dim inv = NewInvoice(s, 2)
        ' The relative path is the SMS template. Moving it away makes it missing while the form
        ' runs.
        IO.File.Move("SMS\SMS Sale Invoice.rtf", "SMS\SMS Sale Invoice.rtf.away")
        Try
            Dim f As New frmsaleinvoicenotify(inv.id, NotifyMode.SMS, Nothing)
            ' Cancel answers the messages the form raises, and the loop waits up to 10 seconds for
            ' the form to hide.
            Answering(DialogResult.Cancel, Sub()
                                               f.Show()
                                               Dim until = Now.AddSeconds(10)
                                               While f.Visible AndAlso Now < until
                                                   Pump(50)
                                               End While
                                           End Sub)
            Assert.False(f.Visible)
            ' The form must mark itself No when it could not send.
            Assert.Equal(DialogResult.No, f.DialogResult)
            f.Dispose()
        Finally
            ' The template is moved back in Finally, so later tests find it even if this one
            ' fails.
            IO.File.Move("SMS\SMS Sale Invoice.rtf.away", "SMS\SMS Sale Invoice.rtf")
        End Try
    End Sub
End Class
