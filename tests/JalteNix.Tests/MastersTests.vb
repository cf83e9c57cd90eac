Imports JalteNix
Imports JalteNix.DrateNex_OfficeDataSetTableAdapters
Imports System.Windows.Forms

''' <summary>
''' Masters: items, stock, parties, banks, companies and users. Each test opens the form the
''' program opens, fills it as a user would, presses its button and reads the result back from the database.
''' </summary>
Public Class MastersTests

    ''' <summary>Runs the action while every modal dialog it opens is answered; returns the texts of the message boxes.</summary>
    Friend Shared Function Answering(answer As DialogResult, action As Action) As List(Of String)
        Dim seen As New List(Of String)
        ' A Windows Forms timer raises Tick on the UI thread, so it fires only while the action is
        ' inside a modal message loop (ShowDialog or a message box). That loop is what lets the
        ' handler answer dialogs the action is blocked on; 150 ms is how often open forms are
        ' checked.
        Dim t As New Timer With {.Interval = 150}
        AddHandler t.Tick, Sub()
                               ' OpenForms is copied with ToList first because answering a modal
                               ' form closes it, which would change the collection while it is
                               ' being walked.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal Then
                                       ' Each entry is the form's type name, a colon, then the
                                       ' Text of its top-level controls joined by spaces. Callers
                                       ' match on that prefix, for example "Report:" or
                                       ' "FrmMultiPrice_Set", so the type name must stay first.
                                       seen.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                                       ' Setting DialogResult on a form shown with ShowDialog ends
                                       ' its modal loop with that result. Every modal form gets
                                       ' the same answer, whatever it asks.
                                       f.DialogResult = answer
                                   End If
                               Next
                           End Sub
        ' The timer is started before the action so that the first dialog the action opens is
        ' already covered.
        t.Start()
        Try
            action()
        Finally
            ' Stopping and disposing in Finally means a failing action cannot leave the timer
            ' running to answer dialogs of later tests.
            t.Stop() : t.Dispose()
        End Try
        ' The list holds one entry per modal form seen on a tick, in the order they were met. An
        ' empty list means no modal form opened during the action.
        Return seen
    End Function

    ''' <summary>Runs the action while the grid's edit form gets the values (in its editors' order) and Update; other dialogs get OK.</summary>
    Friend Shared Sub Filling(values As Object(), action As Action)
        ' This uses the same UI-thread timer as Answering, so it also acts only while the action
        ' waits in a modal loop.
        Dim t As New Timer With {.Interval = 150}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   ' Non-modal forms, such as the list form the test opened with
                                   ' Show, are left alone. Only dialogs are filled and closed.
                                   If Not f.Modal Then Continue For
                                   ' The editors are the non-label, enabled controls inside any
                                   ' TableLayoutPanel placed directly on the dialog, taken in
                                   ' Controls order. Values map to them by index, so {"Box", "12"}
                                   ' goes to the first two editors.
                                   Dim eds = f.Controls.OfType(Of TableLayoutPanel).SelectMany(Function(p) p.Controls.Cast(Of Control)).Where(Function(c) Not TypeOf c Is Label AndAlso c.Enabled).ToList()
                                   ' Min keeps extra values or extra editors from being touched.
                                   ' With an empty array nothing is filled, but the dialog is
                                   ' still closed with OK.
                                   For i = 0 To Math.Min(values.Length, eds.Count) - 1
                                       ' DevExpress editors take the value itself through
                                       ' EditValue, so a number stays a number. Any other control
                                       ' gets the value as text through CStr.
                                       If TypeOf eds(i) Is DevExpress.XtraEditors.BaseEdit Then CType(eds(i), DevExpress.XtraEditors.BaseEdit).EditValue = values(i) Else eds(i).Text = CStr(values(i))
                                   Next
                                   ' OK is given to every modal form, so a confirmation or message
                                   ' raised by the save is also accepted.
                                   f.DialogResult = DialogResult.OK
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop() : t.Dispose()
        End Try
    End Sub

    ''' <summary>Focuses the row whose field holds the value, as a click on it does.</summary>
    Friend Shared Sub Focus(view As DevExpress.XtraGrid.Views.Base.ColumnView, field As String, value As Object)
        ' Rows are searched by handle from 0 to RowCount-1. Cells and the wanted value are
        ' compared as strings, so an Integer id matches a cell holding another numeric type. First
        ' throws when no row matches, which fails the test at the lookup instead of acting on a
        ' wrong row.
        view.FocusedRowHandle = Enumerable.Range(0, view.RowCount).First(Function(i) CStr(view.GetRowCellValue(i, field)) = CStr(value))
    End Sub

    ''' <summary>
    ''' This runs any query that yields one integer, not only COUNT. The tests also use it to read
    ''' an id or a Point. ExecuteQuery turns {0}, {1} into command parameters, and Single throws
    ''' when the query returns no row or more than one.
    ''' </summary>
    Friend Shared Function Count(sql As String, ParamArray args As Object()) As Integer
        Using db As New DataClasses1DataContext
            Return db.ExecuteQuery(Of Integer)(sql, args).Single()
        End Using
    End Function

    ''' <summary>A company as Select_Company leaves it chosen, for the tests that work inside one.</summary>
    Friend Shared Function UseCompany() As Integer
        ' The test database is selected before any row is written.
        UseTestDatabase()
        ' Six hex characters of a new GUID keep each company name distinct among tests that share
        ' the database.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim c As New DrateNex_OfficeDataSet.CompanyDataTable
        Dim r = c.NewRow()
        r("CompanyName") = "Masters " & tag : r("CompanyState") = "Gujarat" : r("Invoice Length") = 3
        c.Rows.Add(r)
        ' The adapter's Update inserts the added row. The id is read from the same row afterwards,
        ' so it relies on the new key being written back into the row.
        Call New CompanyTableAdapter().Update(c)
        ' These globals are what the forms read as the chosen company, so every form opened later
        ' works inside this company. User 1 and "Counter 1" are set alongside them.
        _CompanyCode = r("id") : _CompayName = r("CompanyName") : _CompanyState = "Gujarat"
        _UserName = 1 : GblCounterName = "Counter 1"
        ' The code is returned so the test can filter database checks by it.
        Return _CompanyCode
    End Function

    <Fact>
    Public Sub NewCompanySavesTheCompanyWithItsVisitor()
        ' Nothing is chosen as current company here; NewCompany creates its own row.
        UseTestDatabase()
        Dim name = "Acme " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using f As New NewCompany(Mode.NewRow)
            f.Show()
            f.CompanyNameTextEdit.EditValue = name
            f.PhoneTextEdit.EditValue = "9876543210"
            f.CompanyStateComboBoxEdit.EditValue = "Gujarat"
            ' Every dialog the save raises is answered Cancel. The asserts below show the company
            ' is kept regardless.
            Answering(DialogResult.Cancel, Sub() f.SimpleButton2.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Dim c = db.Companies.Single(Function(x) x.CompanyName = name)
            Assert.Equal("Gujarat", c.CompanyState)
            ' The expected receipt prefix follows from a company name beginning with "Acme".
            Assert.Equal("ACMRE", c.New_Receipt_Prefix)
            ' Exactly one business named "Visitor" must exist for the new company, so a repeated
            ' save would fail this.
            Assert.Equal(1, db.linqBusinesses.Count(Function(b) b.Company_Code = c.id And b.Business_Name = "Visitor"))
        End Using
    End Sub

    <Fact>
    Public Sub DeletingACompanyAnotherCounterRemovedShowsTheError()
        Dim company = UseCompany()
        Dim list = SalesTests.Host(New ManageCompany)
        ' The company row is focused in the list before its database row disappears.
        SalesTests.Focus(list.GridView1, company)
        Using db As New DataClasses1DataContext
            ' The row is removed behind the list's back, as if another counter had deleted it, so
            ' the list still shows it.
            db.ExecuteCommand("DELETE FROM Company WHERE id = {0}", company)
        End Using
        ' Yes answers the delete confirmation. The list records both the confirmation and the
        ' error raised when the row is already gone.
        Dim seen = Answering(DialogResult.Yes, Sub() SalesTests.Press(list, "DelBtn_ItemClick"))
        ' The list lives in a window made by SalesTests.Host. Disposing that window releases it.
        list.FindForm().Dispose()
        ' Two dialogs, the confirmation and the error, is the only result checked.
        Assert.Equal(2, seen.Count)
    End Sub

    <Fact>
    Public Sub AllowedCompanyLetsTheUserSelectIt()
        Dim company = UseCompany()
        Using f As New frmAllowedCompany
            f.Show()
            ' User 1 is chosen, the same user UseCompany leaves signed in.
            f.LookUpEdit1.EditValue = 1
            ' The new company is found by id in the grid of companies not yet allowed.
            Dim row = Enumerable.Range(0, f.GridView1.RowCount).First(Function(i) CInt(f.GridView1.GetRowCellValue(i, f.colid)) = company)
            f.GridView1.FocusedRowHandle = row
            ' SimpleButton1 adds the focused company to the user's list. SimpleButton3 commits it
            ' and closes, as the last test's "1,1" then "0,1" shows.
            f.SimpleButton1.PerformClick()
            f.SimpleButton3.PerformClick()
        End Using
        ' The allowed-company list is rebuilt from user 1's AllowUserForCompany rows, so
        ' Select_Company only offers what was just saved.
        _availablecompany.Clear()
        Using db As New DataClasses1DataContext
            For Each a In db.AllowUserForCompanies.Where(Function(x) x.UserName = 1)
                _availablecompany.Add(a.Company)
            Next
        End Using
        Using s As New Select_Company
            s.Show()
            Dim row = Enumerable.Range(0, s.AdvBandedGridView1.RowCount).First(Function(i) CInt(s.AdvBandedGridView1.GetRowCellValue(i, s.colid)) = company)
            s.AdvBandedGridView1.FocusedRowHandle = row
            ' _CompanyCode is reset to 0 so the final assert can only pass if Select_Company sets
            ' it.
            _CompanyCode = 0
            s.SimpleButton2.PerformClick()
            ' Choosing a company closes Select_Company with Yes.
            Assert.Equal(DialogResult.Yes, s.DialogResult)
        End Using
        Assert.Equal(company, _CompanyCode)
    End Sub

    <Fact>
    Public Sub NewItemIsSavedWithItsOpeningStockOnce()
        Dim company = UseCompany()
        Dim name = "Soap " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using db As New DataClasses1DataContext
            ' The HSN row must exist before the item form looks the code up.
            db.tblHSNs.InsertOnSubmit(New tblHSN With {.HSN_Code = "3401", .Description = "Soap", .IGST = 18, .CGST = 9, .SGST = 9, .CESS = 0})
            db.SubmitChanges()
        End Using
        Using f As New Add_New_Item(Mode.NewRow, 0)
            f.Show()
            f.TextEdit1.EditValue = name
            ' Each tab page is selected before its editors are set, as a user would do. Tab 3
            ' holds the price, tab 1 the tax fields and tab 2 the opening stock.
            f.TabbedControlGroup1.SelectedTabPageIndex = 3
            f.TextEdit7.EditValue = 25D
            f.TabbedControlGroup1.SelectedTabPageIndex = 1
            f.TextEdit2.EditValue = "3401"
            f.IGSTTextEdit.EditValue = 18D
            f.CESSTextEdit.EditValue = 0D
            f.TabbedControlGroup1.SelectedTabPageIndex = 2
            ' 12 is the opening stock that should reach the inventory ledger once.
            f.SpinEdit1.EditValue = 12D
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Dim id As Integer
        Using db As New DataClasses1DataContext
            Dim it = db.linqItems.Single(Function(i) i.Item_Name = name And i.Company_Code = company)
            id = it.id
            Assert.Equal(25D, CDec(it.Selling_Price))
        End Using
        ' EditRecordID is the global the form reads in EditRow mode to load the item to change.
        EditRecordID = id
        Using f As New Add_New_Item(Mode.EditRow, 0)
            f.Show()
            f.TabbedControlGroup1.SelectedTabPageIndex = 3
            ' Only the price changes on this second save. The stock editor is left as loaded.
            f.TextEdit7.EditValue = 30D
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using n As New NewsDBMLDataContext
            Dim l = n.tblinventoryledgers.Where(Function(x) x.Item = id).ToList()
            ' A single ledger row after both saves shows the edit did not post the opening stock
            ' again.
            Assert.Single(l)
            Assert.Equal(12.0, l(0).Available)
        End Using
        Using db As New DataClasses1DataContext
            Assert.Equal(30D, CDec(db.linqItems.Single(Function(i) i.id = id).Selling_Price))
            ' The HSN description is unchanged, so saving the item did not overwrite the HSN row.
            Assert.Equal("Soap", db.tblHSNs.Single(Function(h) h.HSN_Code = "3401").Description)
        End Using
    End Sub

    <Fact>
    Public Sub NewCustomerIsSavedWithItsOpeningBalance()
        Dim company = UseCompany()
        Dim name = "Ravi " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using f As New New_Business(Mode.NewRow, 1)
            f.Show()
            f.TextEdit1.EditValue = name
            f.TextEdit3.EditValue = name
            f.MobileTextEdit.EditValue = "9000000002"
            f.StateComboBoxEdit.EditValue = "Gujarat"
            ' CheckEdit1 turns on the opening balance, SpinEdit1 gives 500, and the combo's second
            ' entry sets its direction.
            f.CheckEdit1.Checked = True
            f.SpinEdit1.EditValue = 500D
            f.ComboBoxEdit1.SelectedIndex = 1
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Dim b = db.linqBusinesses.Single(Function(x) x.Business_Name = name And x.Company_Code = company)
            Dim l = db.Business_Balance_Ledgers.Single(Function(x) x.Identy = b.id And x.Company_Code = company)
            Assert.Equal("Opening", l.Type)
            ' Opening 500 with the combo at index 1 is stored as a closing balance of -500.
            Assert.Equal(-500.0, CDbl(l.Closing_Balance))
        End Using
    End Sub
    <Fact>
    Public Sub AddHsnSavesTheCodeWithHalfTaxes()
        UseTestDatabase()
        ' Eight characters of a GUID make an HSN code no earlier run can have used.
        Dim code = Guid.NewGuid().ToString("N").Substring(0, 8)
        Using f As New Add_HSN
            f.Show()
            f.HSN_CodeTextEdit.EditValue = code
            f.DescriptionMemoEdit.EditValue = "Biscuits"
            ' With IGST 12 entered, the form fills CGST and SGST with half each, 6 and 6, as the
            ' asserts check.
            f.IGSTTextEdit.EditValue = 12D
            f.CESSTextEdit.EditValue = 0D
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Dim h = db.tblHSNs.Single(Function(x) x.HSN_Code = code)
            Assert.Equal(6.0, h.CGST)
            Assert.Equal(6.0, h.SGST)
        End Using
    End Sub

    ''' <summary>A bank added through the Bank form, with its opening balance through New_Bank_Ledger; returns its id.</summary>
    Private Shared Function NewBank(balance As Decimal) As Integer
        ' The company is read from the global once, before any form runs.
        Dim company = _CompanyCode
        Dim name = "Bank " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using f As New Bank
            f.Show()
            ' SimpleButton1 adds a blank grid row with dialogs answered OK. The name and account
            ' go into the focused row, and SimpleButton4 saves the grid.
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
            f.GridView1.SetFocusedRowCellValue("Bank Name", name)
            f.GridView1.SetFocusedRowCellValue("A/C No", "001122")
            f.SimpleButton4.PerformClick()
        End Using
        Dim bank As Integer
        Using db As New DataClasses1DataContext
            ' The generated bank id is looked up by its unique name within the company.
            bank = db.ExecuteQuery(Of Integer)("SELECT id FROM Banks WHERE [Bank Name] = {0} AND [Company Code] = {1}", name, company).Single()
        End Using
        ' "new" mode with id 0 opens the ledger form for an opening balance. The bank is then
        ' chosen through BankNameTextEdit.
        Using f As New New_Bank_Ledger("new", 0)
            f.Show()
            f.BankNameTextEdit.EditValue = bank
            f.SpinEdit1.EditValue = balance
            ' Index 0 keeps the amount positive: an opening of 1000 leaves a closing balance of
            ' 1000 in the next test.
            f.ComboBoxEdit1.SelectedIndex = 0
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Return bank
    End Function

    <Fact>
    Public Sub NewBankIsSavedWithItsOpeningBalanceAndAdjusted()
        Dim company = UseCompany()
        Dim bank = NewBank(1000D)
        ' "adjust" mode takes the bank id, so no bank has to be picked on the form.
        Using f As New New_Bank_Ledger("adjust", bank)
            f.Show()
            f.SpinEdit1.EditValue = 300D
            ' Index 1 takes the amount off the bank balance: 1000 - 300 = 700.
            f.ComboBoxEdit1.SelectedIndex = 1
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            ' Ledger rows are ordered by id, so the opening entry comes first and the adjustment
            ' second.
            Dim l = db.Bank_Balance_Ledgers.Where(Function(x) x.identy = bank And x.Company_Code = company).OrderBy(Function(x) x.id).ToList()
            Assert.Equal(2, l.Count)
            Assert.Equal(1000.0, l(0).Closing_Balance)
            Assert.Equal(700.0, l(1).Closing_Balance)
        End Using
    End Sub

    <Fact>
    Public Sub BankListOfTheOpeningBalanceFormSavesToTheBanks()
        Dim company = UseCompany()
        Dim name = "Bank " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using f As New New_Bank_Ledger("new", 0)
            f.Show()
            ' The form's own typed table and adapter are used directly, since they are what its
            ' bank list saves through.
            Dim banks = f.DrateNex_OfficeDataSet.Banks1
            Dim row = banks.NewRow()
            row("Bank Name") = name
            row("A/C No") = "001122"
            row("Company Code") = company
            banks.Rows.Add(row)
            ' The first Update inserts the new bank row.
            f.Banks1TableAdapter.Update(banks)
            row("Branch Name") = "Main"
            ' The row now exists, so this second Update sends a change to it rather than another
            ' insert.
            f.Banks1TableAdapter.Update(banks)
            Using db As New DataClasses1DataContext
                Assert.Equal("Main", db.ExecuteQuery(Of String)("SELECT [Branch Name] FROM Banks WHERE [Bank Name] = {0} AND [Company Code] = {1}", name, company).Single())
            End Using
            row.Delete()
            ' Deleting the row and updating again must remove it from Banks, which the count below
            ' checks by name.
            f.Banks1TableAdapter.Update(banks)
        End Using
        Using db As New DataClasses1DataContext
            Assert.Equal(0, db.ExecuteQuery(Of Integer)("SELECT COUNT(*) FROM Banks WHERE [Bank Name] = {0}", name).Single())
        End Using
    End Sub

    <Fact>
    Public Sub AddUserSavesALoginThatCanSignInToManagement()
        UseTestDatabase()
        Dim name = "clerk" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using f As New Add_Users_New
            f.Show()
            f.TextEdit1.Text = name
            f.TextEdit2.Text = "pw1"
            f.txtAdjustPwd.Text = "adj"
            ' Checking CheckEdit1 makes the new login a manager, which the assert reads as
            ' ISManager.
            f.CheckEdit1.Checked = True
            Answering(DialogResult.Cancel, Sub() f.btnSave.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Assert.Equal(1, db.Logintables.Count(Function(l) l.UserName = name And l.UserPassword = "pw1" And l.ISManager = True))
            ' Login 1 must still be named Admin, so saving a new user did not overwrite the first
            ' login.
            Assert.Equal("Admin", db.Logintables.Single(Function(l) l.id = 1).UserName)
        End Using
    End Sub
    <Fact>
    Public Sub InfosCredentialsArrowOpensItsMenuOnlyAndSendReportOpensTheReport()
        UseTestDatabase()
        Dim info As New Info, host As New Form With {.Size = New Drawing.Size(900, 700)}
        host.Controls.Add(info)
        host.Show()
        ' The cursor is placed 5 pixels in from the button's right edge. A click there opens the
        ' drop-down menu instead of running the button's action.
        Cursor.Position = info.DropDownButton1.PointToScreen(New Drawing.Point(info.DropDownButton1.Width - 5, 5))
        ' No modal dialog may open from that click; only the popup menu should show.
        Assert.Empty(Answering(DialogResult.Cancel, Sub() info.DropDownButton1.PerformClick()))
        Assert.True(info.PopupMenu1.Visible)
        info.PopupMenu1.HidePopup()
        ' The send-report button must open a modal form whose type name is Report.
        Assert.Contains(Answering(DialogResult.Cancel, Sub() info.DropDownButton2.PerformClick()), Function(d) d.StartsWith("Report:"))
        host.Dispose()
    End Sub
    <Fact>
    Public Sub NewStockRecordAndAdjustmentKeepTheLedger()
        Dim company = UseCompany()
        ' The item is inserted directly, so only the stock form's behaviour is under test.
        Dim item As New linqItem With {.Item_Name = "Rice " & Guid.NewGuid().ToString("N").Substring(0, 6), .Company_Code = company, .Type = "Goods", .Status = True}
        Using db As New DataClasses1DataContext
            db.linqItems.InsertOnSubmit(item)
            db.SubmitChanges()
        End Using
        Using f As New frmNew_Inventory(Mode.NewRow)
            f.Show()
            f.LookUpEdit1.EditValue = item.id
            f.SpinEdit1.EditValue = 5D
            ' TextEdit1 is the warning quantity, stored as Warn_Quantity 2.
            f.TextEdit1.Text = "2"
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            ' The inventory row's id goes into EditRecordID, which Adjust mode reads.
            EditRecordID = db.tblInventorylinqs.Single(Function(i) i.Item = item.id).id
        End Using
        Using f As New frmNew_Inventory(Mode.Adjust)
            f.Show()
            f.SpinEdit1.EditValue = 2D
            ' Index 1 removes stock: 5 - 2 = 3.
            f.ComboBoxEdit1.SelectedIndex = 1
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Dim inv = db.tblInventorylinqs.Single(Function(i) i.Item = item.id)
            Assert.Equal(3.0, inv.CreditDebit)
            Assert.Equal(2, inv.Warn_Quantity)
        End Using
        Using n As New NewsDBMLDataContext
            ' The ledger keeps one row per step in id order: 5 after the opening record and 3
            ' after the adjustment.
            Assert.Equal({5.0, 3.0}, n.tblinventoryledgers.Where(Function(l) l.Item = item.id).OrderBy(Function(l) l.id).Select(Function(l) l.Available.Value).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AdjustingACustomerBalanceAddsToItsLedger()
        Dim company = UseCompany()
        Dim customer As New linqBusiness With {.Business_Name = "Mehta " & Guid.NewGuid().ToString("N").Substring(0, 6), .User_Name = "Mehta", .Company_Code = company, .Role = "Individual", .State = "Gujarat"}
        Using db As New DataClasses1DataContext
            db.linqBusinesses.InsertOnSubmit(customer)
            db.SubmitChanges()
        End Using
        Using f As New New_Ledger("new", 0)
            f.Show()
            f.BusinessLookUpEdit.EditValue = customer.id
            f.SpinEdit1.EditValue = 500D
            ' Index 1 on a new entry stores 500 as -500, as in the opening-balance test above.
            f.ComboBoxEdit1.SelectedIndex = 1
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using f As New New_Ledger("adjust", customer.id)
            f.Show()
            f.SpinEdit1.EditValue = 200D
            ' Index 0 on an adjustment adds 200 to -500, giving -300.
            f.ComboBoxEdit1.SelectedIndex = 0
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Dim l = db.Business_Balance_Ledgers.Where(Function(x) x.Identy = customer.id And x.Company_Code = company).OrderBy(Function(x) x.id).ToList()
            Assert.Equal({-500.0, -300.0}, l.Select(Function(x) x.Closing_Balance.Value).ToArray())
            ' Both steps share one Business_Balances row for the customer.
            Assert.Equal(1, db.Business_Balances.Count(Function(b) b.Business = customer.id))
        End Using
    End Sub
    ''' <summary>A login made through Add_Users_New, as Admin does; returns its id.</summary>
    Private Shared Function NewLogin(adjustPwd As String) As Integer
        UseTestDatabase()
        Dim name = "user" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using f As New Add_Users_New
            f.Show()
            ' The adjust password is what FrmAdjust_ChangePwd later checks as the old one.
            f.TextEdit1.Text = name : f.TextEdit2.Text = "pw" : f.txtAdjustPwd.Text = adjustPwd
            Answering(DialogResult.Cancel, Sub() f.btnSave.PerformClick())
        End Using
        Using n As New NewsDBMLDataContext
            ' The id is read through the second data context, which the tests use to reach the
            ' login table.
            Return n.TblLogins.Single(Function(l) l.UserName = name).id
        End Using
    End Function

    <Fact>
    Public Sub ChangingTheAdjustPasswordChangesTheSignedInUsersOnly()
        Dim clerk = NewLogin("a1")
        ' The signed-in user is switched to the new login, so the form changes that login's adjust
        ' password.
        _UserName = clerk
        Using f As New FrmAdjust_ChangePwd
            f.Show()
            ' The old password must match the one given at creation for the change to be saved.
            f.txtOldPwd.Text = "a1"
            f.txtNewPwd.Text = "b2"
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using n As New NewsDBMLDataContext
            Assert.Equal("b2", n.TblLogins.Single(Function(l) l.id = clerk).Adjust_Pwd)
            ' Login 1's adjust password is still "Admin", so only the signed-in login changed.
            Assert.Equal("Admin", n.TblLogins.Single(Function(l) l.id = 1).Adjust_Pwd)
        End Using
    End Sub

    <Fact>
    Public Sub AllowedActionsAreSavedForTheChosenUser()
        Dim clerk = NewLogin("x")
        Using f As New frmAllowedAction
            f.Show()
            f.LookUpEdit1.EditValue = clerk
            ' Item 0 of the list is the Expenses action, as the asserts below show by reading
            ' Expenses 0.
            f.CheckedListBoxControl1.Items(0).CheckState = CheckState.Unchecked
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using n As New NewsDBMLDataContext
            ' Allowed actions are kept as JSON on the login and read back through the Login_Json
            ' shape.
            Dim js = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Login_Json)(n.TblLogins.Single(Function(l) l.id = clerk).Json)
            Assert.Equal(0, js.Expenses)
            Assert.Equal(1, js.Receipt)
            ' Login 1's JSON still allows Expenses, so the change touched only the chosen login.
            Assert.Contains("""Expenses"":1", n.TblLogins.Single(Function(l) l.id = 1).Json)
        End Using
    End Sub

    <Fact>
    Public Sub BulkPriceEditSavesTheEditedPrice()
        Dim company = UseCompany()
        Dim a As New linqItem With {.Item_Name = "Pen", .Company_Code = company, .Selling_Price = 10, .Type = "Goods", .Status = True}
        Dim b As New linqItem With {.Item_Name = "Ink", .Company_Code = company, .Selling_Price = 20, .Type = "Goods", .Status = True}
        Using db As New DataClasses1DataContext
            db.linqItems.InsertAllOnSubmit({a, b})
            db.SubmitChanges()
        End Using
        Using f As New FrmItemEditPrice("NewRow")
            f.Show()
            Dim row = Enumerable.Range(0, f.GridView1.RowCount).First(Function(i) CInt(f.GridView1.GetRowCellValue(i, "id")) = a.id)
            ' The price is entered as text, as the grid receives it from typing, and must be saved
            ' as 12.5.
            f.GridView1.SetRowCellValue(row, "Selling_Price", "12.5")
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Assert.Equal(12.5, db.linqItems.Single(Function(i) i.id = a.id).Selling_Price)
            ' The other item keeps 20, so only edited rows are written.
            Assert.Equal(20.0, db.linqItems.Single(Function(i) i.id = b.id).Selling_Price)
        End Using
    End Sub
    <Fact>
    Public Sub PriceListSavesTheItemsCategoryPrice()
        Dim company = UseCompany()
        Dim cat As New Master_Category With {.dli = "Wholesale", .Company_Code = company}
        Dim a As New linqItem With {.Item_Name = "Oil", .Company_Code = company, .Selling_Price = 100, .Type = "Goods", .Status = True, .Sell_Include_Tax = False}
        Dim b As New linqItem With {.Item_Name = "Salt", .Company_Code = company, .Selling_Price = 20, .Type = "Goods", .Status = True, .Sell_Include_Tax = False}
        Using db As New DataClasses1DataContext
            db.Master_Categories.InsertOnSubmit(cat)
            db.linqItems.InsertAllOnSubmit({a, b})
            db.SubmitChanges()
        End Using
        Using f As New FrmMultiPrice_Set(cat.id)
            f.Show()
            Dim row = Enumerable.Range(0, f.GridView1.RowCount).First(Function(i) CInt(f.GridView1.GetRowCellValue(i, "Item_ID")) = a.id)
            ' Only Oil gets a category price; Salt is left untouched.
            f.GridView1.SetRowCellValue(row, "Price", 90.0)
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Dim p = db.Multi_PriceMasters.Where(Function(m) m.Category_ID = cat.id).ToList()
            ' A single price row shows untouched items are not saved into the category.
            Assert.Single(p)
            Assert.Equal(a.id, p(0).Item)
            Assert.Equal(90.0, p(0).Price)
        End Using
    End Sub

    <Fact>
    Public Sub SalesmanIsSavedForTheCompany()
        Dim company = UseCompany()
        Dim name = "Suresh " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using f As New SalesMan_Master
            f.Show()
            ' The same pattern as NewBank: add a row with dialogs answered OK, fill the focused
            ' row, then save with SimpleButton4.
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
            f.GridView1.SetFocusedRowCellValue("Saleman_Name", name)
            f.SimpleButton4.PerformClick()
        End Using
        Using db As New DataClasses1DataContext
            Assert.Equal(1, db.ExecuteQuery(Of Integer)("SELECT COUNT(*) FROM SalesMan_Master WHERE Saleman_Name = {0} AND Company_ID = {1}", name, company).Single())
        End Using
    End Sub
    <Fact>
    Public Sub PreCardIsIssuedWithItsBalanceAndAdjusted()
        Dim company = UseCompany()
        ' A random six-digit card number keeps this card apart from other runs.
        Dim no = CStr(New Random().Next(100000, 999999))
        Using f As New FrmPreCardEntry(Mode.NewRow)
            f.Show()
            f.txtPreCardNo.EditValue = no
            f.SpinEdit1.EditValue = 500D
            ' Index 0 issues the card with 500 credited.
            f.ComboBoxEdit1.SelectedIndex = 0
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using n As New NewsDBMLDataContext
            ' The card's master id goes into EditRecordID for Adjust mode.
            EditRecordID = n.PrecardMasters.Single(Function(p) p.PreCardNo = no And p.CompanyId = company).id
        End Using
        Using f As New FrmPreCardEntry(Mode.Adjust)
            f.Show()
            ' Adjust mode asks for a password; "Admin" is what the tests give it.
            f.txtPassword.Text = "Admin"
            f.SpinEdit1.EditValue = 200D
            ' Index 1 takes 200 off the card: 500 - 300... that is, 500 - 200 leaves 300.
            f.ComboBoxEdit1.SelectedIndex = 1
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using n As New NewsDBMLDataContext
            Dim l = n.PerCard_listDetails.Where(Function(d) d.PreCardNo = no).OrderBy(Function(d) d.id).ToList()
            ' Detail rows in id order carry the running amounts 500 then 300.
            Assert.Equal({500.0, 300.0}, l.Select(Function(d) d.CreditDebit.Value).ToArray())
        End Using
    End Sub
    <Fact>
    Public Sub PreCardNumberUsedByTwoCompaniesKeepsEachCompanysLedger()
        ' The same number is used in both companies, which is the case being tested.
        Dim no = CStr(New Random().Next(100000, 999999))
        Dim company = UseCompany()
        Dim other = UseCompany()
        For Each c In {company, other}
            ' The forms read the current company from _CompanyCode, so it is switched before each
            ' issue.
            _CompanyCode = c
            Using f As New FrmPreCardEntry(Mode.NewRow)
                f.Show()
                f.txtPreCardNo.EditValue = no
                ' The two companies get different amounts, 500 and 900, so a mix-up would show in
                ' the ledger.
                f.SpinEdit1.EditValue = If(c = company, 500D, 900D)
                f.ComboBoxEdit1.SelectedIndex = 0
                Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
            End Using
        Next
        _CompanyCode = company
        Using n As New NewsDBMLDataContext
            ' The master row is chosen by number and company, so the adjustment goes to the first
            ' company's card.
            EditRecordID = n.PrecardMasters.Single(Function(p) p.PreCardNo = no And p.CompanyId = company).id
        End Using
        Using f As New FrmPreCardEntry(Mode.Adjust)
            f.Show()
            f.txtPassword.Text = "Admin"
            f.SpinEdit1.EditValue = 200D
            f.ComboBoxEdit1.SelectedIndex = 1
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using n As New NewsDBMLDataContext
            Dim l = n.PerCard_listDetails.Where(Function(d) d.PreCardNo = no And d.Company_ID = company).OrderBy(Function(d) d.id).ToList()
            ' The first company's ledger shows only its own 500 and 300, not the other company's
            ' 900.
            Assert.Equal({500.0, 300.0}, l.Select(Function(d) d.CreditDebit.Value).ToArray())
        End Using
        ' Reading Handle creates the main window without showing it, so its ribbon and panel work
        ' without its start-up dialogs.
        Dim main = Global.JalteNix.My.MyProject.Forms.Startup
        Assert.NotEqual(IntPtr.Zero, main.Handle)
        ' This ribbon button places the card list screen into the main window's panel.
        main.BarButtonItem264.PerformClick()
        Dim cards = Assert.IsType(Of FrmPreCard)(main.PanelControl1.Controls(0))
        Dim host As New Form With {.Size = New Drawing.Size(900, 600)}
        ' The screen is moved into a visible window of its own so its grid lays out rows.
        host.Controls.Add(cards)
        host.Show()
        SalesTests.Pump()
        Focus(cards.TileView1, "id", EditRecordID)
        ' Remove on the selected ribbon page deletes the focused card, with its confirmation
        ' answered Yes.
        Answering(DialogResult.Yes, Sub() Ribbon("Remove"))
        host.Dispose()
        Assert.Equal(0, Count("SELECT COUNT(*) FROM PerCard_listDetail WHERE PreCardNo = {0} AND Company_ID = {1}", no, company))
        ' The other company's ledger row for the same number survives the removal.
        Assert.Equal(1, Count("SELECT COUNT(*) FROM PerCard_listDetail WHERE PreCardNo = {0} AND Company_ID = {1}", no, other))
    End Sub
    <Fact>
    Public Sub WipingACompanysStockAndItemsLeavesOtherCompanies()
        ' The other company is created first, so _CompanyCode ends on the company being wiped,
        ' which FrmDelete acts on.
        Dim other = UseCompany()
        Dim kept As New linqItem With {.Item_Name = "Kept", .Company_Code = other, .Type = "Goods", .Status = True}
        Dim company = UseCompany()
        Dim gone As New linqItem With {.Item_Name = "Gone", .Company_Code = company, .Type = "Goods", .Status = True}
        Using db As New DataClasses1DataContext
            db.linqItems.InsertAllOnSubmit({kept, gone})
            db.SubmitChanges()
            db.tblInventorylinqs.InsertOnSubmit(New tblInventorylinq With {.Item = gone.id, .Company_Code = company, .CreditDebit = 4})
            ' The item is saved before the inventory row so that gone.id holds its generated key.
            db.SubmitChanges()
        End Using
        Using n As New NewsDBMLDataContext
            ' A ledger row is added through the second context so the wipe's effect on the stock
            ' ledger can be checked too.
            n.tblinventoryledgers.InsertOnSubmit(New tblinventoryledger With {.Item = gone.id, .Date = Now, .Type = "Opening", .Purchased = 4, .Available = 4})
            n.SubmitChanges()
        End Using
        Using f As New FrmDelete
            f.Show()
            ' Inventory is deleted before items, each with its confirmation answered Yes.
            Answering(DialogResult.Yes, Sub() f.BtnDelInventory.PerformClick())
            Answering(DialogResult.Yes, Sub() f.BtnDeleteAllItem.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Assert.Equal(0, db.linqItems.Count(Function(i) i.Company_Code = company))
            Assert.Equal(0, db.tblInventorylinqs.Count(Function(i) i.Company_Code = company))
            ' The other company's item is still present, so the wipe stayed within the current
            ' company.
            Assert.Equal(1, db.linqItems.Count(Function(i) i.id = kept.id))
        End Using
        Using n As New NewsDBMLDataContext
            Assert.Equal(0, n.tblinventoryledgers.Count(Function(l) l.Item = gone.id))
        End Using
    End Sub
    <Fact>
    Public Sub PriceListIsAssignedToACustomerOnce()
        Dim company = UseCompany()
        Dim cat As New Master_Category With {.dli = "Retail", .Company_Code = company}
        Dim customer As New linqBusiness With {.Business_Name = "Joshi", .User_Name = "Joshi", .Company_Code = company, .Role = "Individual", .State = "Gujarat"}
        Using db As New DataClasses1DataContext
            db.Master_Categories.InsertOnSubmit(cat)
            db.linqBusinesses.InsertOnSubmit(customer)
            db.SubmitChanges()
        End Using
        Using f As New FrmBusinessAssignPriceList
            f.Show()
            ' The same customer and list are saved twice. The second save must not add a second
            ' assignment.
            For i = 1 To 2
                f.LookUpEdit1.EditValue = customer.id
                f.LookUpEdit2.EditValue = cat.id
                Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
            Next
        End Using
        Using db As New DataClasses1DataContext
            Dim p = db.Business_PriceLists.Single(Function(x) x.Business_ID = customer.id)
            Assert.Equal(cat.id, p.PriceList_CategoryID)
            ' The assignment keeps copies of the customer's and list's names, not only their ids.
            Assert.Equal("Joshi", p.Business_Name)
            Assert.Equal("Retail", p.PriceList_CatName)
        End Using
    End Sub
    <Fact>
    Public Sub PriceListSavedAgainAfterTheFormClearsAddsNoRow()
        Dim company = UseCompany()
        Dim cat As New Master_Category With {.dli = "Retail", .Company_Code = company}
        Dim customer As New linqBusiness With {.Business_Name = "Mehta", .User_Name = "Mehta", .Company_Code = company, .Role = "Individual", .State = "Gujarat"}
        Using db As New DataClasses1DataContext
            db.Master_Categories.InsertOnSubmit(cat)
            db.linqBusinesses.InsertOnSubmit(customer)
            db.SubmitChanges()
        End Using
        Using f As New FrmBusinessAssignPriceList
            f.Show()
            f.LookUpEdit1.EditValue = customer.id
            f.LookUpEdit2.EditValue = cat.id
            ' The first save stores the assignment and the form clears itself.
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
            ' A second save right after, with nothing chosen, must add no row.
            Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        End Using
        Assert.Equal(1, Count("SELECT COUNT(*) FROM Business_PriceList WHERE Company_ID = {0}", company))
    End Sub
    ''' <summary>Opens the list form, adds a row through its edit form and saves (a form that saves on the row's update has no save button).</summary>
    Private Shared Sub AddRow(make As Func(Of Form), add As String, save As String, values As Object())
        ' The factory makes a new list form on each call, since the Using block disposes it.
        Using f = make()
            f.Show()
            ' The add button opens the edit dialog that Filling fills and closes with OK. Find
            ' searches nested controls, and (0) throws if no control has that name.
            Filling(values, Sub() CType(f.Controls.Find(add, True)(0), Button).PerformClick())
            ' Some forms close themselves once the row is added, and some save on the row's
            ' update. So the save button is pressed only when one is named and the form is still
            ' open.
            If save <> "" AndAlso Not f.IsDisposed Then CType(f.Controls.Find(save, True)(0), Button).PerformClick()
        End Using
    End Sub

    ''' <summary>Opens the list form, focuses the row, deletes it and saves.</summary>
    Private Shared Sub DeleteRow(make As Func(Of Form), del As String, save As String, field As String, value As Object)
        Using f = make()
            f.Show()
            ' The grid is found by name, and the row with the given value is focused before
            ' deleting.
            Focus(CType(f.Controls.Find("GridControl1", True)(0), DevExpress.XtraGrid.GridControl).MainView, field, value)
            ' The delete confirmation is answered Yes.
            Answering(DialogResult.Yes, Sub() CType(f.Controls.Find(del, True)(0), Button).PerformClick())
            If save <> "" AndAlso Not f.IsDisposed Then CType(f.Controls.Find(save, True)(0), Button).PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub ItemAttributeListsAddAndDeleteTheirRows()
        Dim company = UseCompany()
        Dim n = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A product type is added first because brands are made under a type id.
        AddRow(Function() New frmProductType, "SimpleButton2", "", {"Type" & n})
        ' Count returns the single id here, not a count.
        Dim type = Count("SELECT id FROM [Product Type] WHERE Name = {0} AND [Company Code] = {1}", "Type" & n, company)
        ' Each entry holds the form factory, add button, delete button, save button, table, column
        ' and value. An empty add means the row already exists; an empty save means the form saves
        ' on its own.
        Dim lists As Object() = {
            ({CType(Function() New frmVariant, Func(Of Form)), "SimpleButton1", "SimpleButton3", "SimpleButton4", "[Variant Type]", "Type", "Variant" & n}),
            ({CType(Function() New frmItemGroup, Func(Of Form)), "SimpleButton1", "SimpleButton2", "SimpleButton4", "[Item Group]", "Group Name", "Group" & n}),
            ({CType(Function() New frmAddBrands(type), Func(Of Form)), "SimpleButton2", "SimpleButton3", "SimpleButton4", "Brand", "Name", "Brand" & n}),
            ({CType(Function() New frmTags, Func(Of Form)), "SimpleButton1", "SimpleButton2", "SimpleButton4", "Tag", "Name", "Tag" & n}),
            ({CType(Function() New frmForm, Func(Of Form)), "SimpleButton1", "SimpleButton2", "SimpleButton4", "tblOffer", "Name", "Offer" & n}),
            ({CType(Function() New frmProductType, Func(Of Form)), "", "SimpleButton4", "", "[Product Type]", "Name", "Type" & n})}
        For Each l As Object() In lists
            ' The product type row was added above, so its entry skips adding and only checks and
            ' deletes it.
            If l(1) <> "" Then AddRow(l(0), l(1), l(3), {l(6)})
            ' The table and column names are joined into the SQL text. Only the value and company
            ' go as parameters.
            Dim sql = "SELECT COUNT(*) FROM " & l(4) & " WHERE [" & l(5) & "] = {0} AND [Company Code] = {1}"
            ' The value is used as the failure message so the failing list can be told apart.
            Assert.True(Count(sql, l(6), company) = 1, l(6))
            ' A brand must also point to the product type it was created under.
            If l(4) = "Brand" Then Assert.Equal(1, Count("SELECT COUNT(*) FROM Brand WHERE Name = {0} AND ProductType = {1}", l(6), type))
            DeleteRow(l(0), l(2), l(3), l(5), l(6))
            Assert.True(Count(sql, l(6), company) = 0, l(6))
        Next
        ' A measurement takes two editors: a name and a value of "12".
        AddRow(Function() New FrmMeasurement, "SimpleButton1", "SimpleButton4", {"Box" & n, "12"})
        Assert.Equal(1, Count("SELECT COUNT(*) FROM Measurement WHERE Name = {0} AND Value = '12'", "Box" & n))
        DeleteRow(Function() New FrmMeasurement, "SimpleButton2", "SimpleButton4", "Name", "Box" & n)
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Measurement WHERE Name = {0}", "Box" & n))
    End Sub
    <Fact>
    Public Sub PriceCategoryAddedThenChosenOpensItsPrices()
        Dim company = UseCompany()
        Dim name = "Wholesale " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Using f As New frmMultiPrice
            f.Show()
            ' The timer waits for the category form to open modally, stops itself, and hands the
            ' filling to BeginInvoke. The work then runs after the tick returns, inside the
            ' category form's own modal loop.
            Dim t As New Timer With {.Interval = 150}
            AddHandler t.Tick, Sub()
                                   For Each m In Application.OpenForms.OfType(Of FrmADD_Category).Where(Function(x) x.Modal).ToList()
                                       t.Stop()
                                       m.BeginInvoke(Sub()
                                                         ' The nested Filling answers the add dialog with the
                                                         ' name while the category form stays open.
                                                         Filling({name}, Sub() m.SimpleButton1.PerformClick())
                                                         ' SimpleButton4 saves and closes the category form,
                                                         ' which returns control to the lookup.
                                                         m.SimpleButton4.PerformClick()
                                                     End Sub)
                                   Next
                               End Sub
            t.Start()
            ' The lookup's second button opens the category form. This call returns only once that
            ' form is closed.
            f.LookUpEdit1.PerformClick(f.LookUpEdit1.Properties.Buttons(1))
            t.Dispose()
            ' The company is new, so the lookup's list holds only the category just added.
            Assert.Equal(1, f.LookUpEdit1.Properties.DataSource.Count)
        End Using
        Dim seen As List(Of String) = Nothing
        Using f As New frmMultiPrice
            f.Show()
            ' The new category's id is chosen, and the lookup must display its name.
            f.LookUpEdit1.EditValue = Count("SELECT id FROM [Master Category] WHERE [Master Category] = {0} AND [Company Code] = {1}", name, company)
            Assert.Equal(name, f.LookUpEdit1.Text)
            seen = Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
        End Using
        ' Continuing with a category opens the price form, recorded by its type name.
        Assert.Contains(seen, Function(s) s.StartsWith("FrmMultiPrice_Set"))
        DeleteRow(Function() New FrmADD_Category, "SimpleButton3", "SimpleButton4", "Master Category", name)
        Assert.Equal(0, Count("SELECT COUNT(*) FROM [Master Category] WHERE [Master Category] = {0}", name))
    End Sub

    <Fact>
    Public Sub CustomerGroupGetsAPriceListOnce()
        Dim company = UseCompany()
        Dim group = "Dealers " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim cat As New Master_Category With {.dli = "Dealer price", .Company_Code = company}
        Using db As New DataClasses1DataContext
            db.Master_Categories.InsertOnSubmit(cat)
            db.SubmitChanges()
        End Using
        AddRow(Function() New frmBusiness_Group, "SimpleButton1", "SimpleButton4", {group})
        ' The group's id is read back for the assignment and the final check.
        Dim id = Count("SELECT id FROM tblBusinessGroup WHERE GroupName = {0} AND [Company Code] = {1}", group, company)
        Using f As New FrmBusiness_CatAssignPriceList
            f.Show()
            ' Assigning the same group and list twice must still leave one row.
            For i = 1 To 2
                f.LookUpEdit1.EditValue = id
                f.LookUpEdit2.EditValue = cat.id
                Answering(DialogResult.OK, Sub() f.SimpleButton1.PerformClick())
            Next
        End Using
        Using db As New DataClasses1DataContext
            Dim p = db.Business_CategoryWisePriceLists.Single(Function(x) x.Business_CategoryID = id)
            Assert.Equal(group, p.Business_CatName)
            Assert.Equal("Dealer price", p.PriceList_CatName)
        End Using
        ' Deleting the group removes its tblBusinessGroup row by id.
        DeleteRow(Function() New frmBusiness_Group, "SimpleButton3", "SimpleButton4", "GroupName", group)
        Assert.Equal(0, Count("SELECT COUNT(*) FROM tblBusinessGroup WHERE id = {0}", id))
    End Sub

    <Fact>
    Public Sub LoginsAndTheirCompaniesAreAddedAndDeleted()
        Dim company = UseCompany()
        Dim name = "cashier" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The two editors of the user dialog take the name and the password.
        AddRow(Function() New Add_Users, "SimpleButton1", "", {name, "pw9"})
        Dim id = Count("SELECT id FROM Login WHERE UserName = {0} AND UserPassword = 'pw9'", name)
        Using f As New Manage_Credentials
            f.Show()
            f.NavigationPane1.SelectedPage = f.NavigationPage4
            ' The page's Add New button is found by its text. Its dialog is filled with the login
            ' id and the company.
            Filling({id, company}, Sub() f.NavigationPage4.Controls.OfType(Of FlowLayoutPanel).Single().Controls.OfType(Of Button).Single(Function(b) b.Text = "Add New").PerformClick())
        End Using
        Assert.Equal(1, Count("SELECT COUNT(*) FROM AllowUserForCompany WHERE UserName = {0} AND Company = {1}", id, company))
        Using f As New Manage_Credentials
            f.Show()
            f.NavigationPane1.SelectedPage = f.NavigationPage3
            ' The new login is focused on the logins page before its Delete is pressed.
            Focus(f.GridView1, "id", id)
            f.NavigationPage3.Controls.OfType(Of FlowLayoutPanel).Single().Controls.OfType(Of Button).Single(Function(b) b.Text = "Delete").PerformClick()
        End Using
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Login WHERE id = {0}", id))
        ' Deleting login 1 is attempted through Add_Users.
        DeleteRow(Function() New Add_Users, "SimpleButton3", "", "id", 1)
        ' Login 1 is still present after the attempt, so the first login cannot be removed.
        Assert.Equal(1, Count("SELECT COUNT(*) FROM Login WHERE id = 1"))
    End Sub

    <Fact>
    Public Sub GiftPointBandsAreAddedEditedAndDeleted()
        Dim company = UseCompany()
        Using f As New FrmAddGiftValue
            f.Show()
            ' A lone point, which the key filter lets through, is refused as a missing price.
            f.txtFromPrice.Text = "." : f.txtToPrice.Text = "500" : f.txtGiftPrice.Text = "5"
            ' A lone "." passes the key filter but is refused with exactly one message.
            Assert.Single(Answering(DialogResult.OK, Sub() f.btnSave.PerformClick()))
            f.txtFromPrice.Text = "100" : f.txtToPrice.Text = "500" : f.txtGiftPrice.Text = "5"
            ' The 100–500 band is saved.
            Dim seen = Answering(DialogResult.OK, Sub() f.btnSave.PerformClick())
            f.txtFromPrice.Text = "400" : f.txtToPrice.Text = "900" : f.txtGiftPrice.Text = "9"
            ' The 400–900 band overlaps 100–500, and the asserts expect one message over both
            ' saves and a single grid row.
            seen.AddRange(Answering(DialogResult.OK, Sub() f.btnSave.PerformClick()))
            ' The failure message lists the messages, the row counts on screen and in the
            ' database, and the grid's child control types.
            Assert.True(seen.Count = 1 AndAlso f.GridView1.RowCount = 1, String.Join(" | ", seen) & " rows " & f.GridView1.RowCount & " db " & Count("SELECT COUNT(*) FROM Set_GiftCardValue WHERE Company_Code = {0}", company) & " " & String.Join(",", f.GridControl1.Controls.Cast(Of Control).Select(Function(c) c.GetType.Name)))
            Focus(f.GridView1, "From_Value", 100)
            ' The grid's inner DataGridView is found among the grid control's children and their
            ' children.
            Dim grid = f.GridControl1.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.Cast(Of Control).Concat({c})).OfType(Of DataGridView).Single()
            ' OnDoubleClick is protected, so it is called through reflection to raise DoubleClick.
            ' That loads the focused band into the editors for editing.
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {EventArgs.Empty})
            f.txtGiftPrice.Text = "6"
            ' The edited band saves with no message.
            Assert.Empty(Answering(DialogResult.OK, Sub() f.btnSave.PerformClick()))
        End Using
        ' Count reads the band's Point here, which must now be 6.
        Assert.Equal(6, Count("SELECT Point FROM Set_GiftCardValue WHERE From_Value = 100 AND To_Value = 500 AND Company_Code = {0}", company))
        Using f As New FrmAddGiftValue
            f.Show()
            Focus(f.GridView1, "From_Value", 100)
            ' Delete, confirmed Yes, removes the only band of the company.
            Answering(DialogResult.Yes, Sub() f.SimpleButton3.PerformClick())
        End Using
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Set_GiftCardValue WHERE Company_Code = {0}", company))
    End Sub

    <Fact>
    Public Sub GiftLedgerShowsEachCustomersPointsAndMovements()
        Dim company = UseCompany()
        Dim customer As New linqBusiness With {.Business_Name = "Gift " & Guid.NewGuid().ToString("N").Substring(0, 6), .Company_Code = company, .State = "Gujarat"}
        Using db As New DataClasses1DataContext
            db.linqBusinesses.InsertOnSubmit(customer)
            db.SubmitChanges()
            ' Gift points are inserted directly: a total of 7 and one movement of credit 9, debit
            ' 2.
            db.ExecuteCommand("INSERT INTO GiftLedgerMaster (Business_Id, Company_Code, CreditDebit) VALUES ({0}, {1}, 7)", customer.id, company)
            db.ExecuteCommand("INSERT INTO GiftLedgerDetail ([Date], Type, Doc_No, Credit, Debit, Company_Code, Identy, Closing_Balance) VALUES ({0}, 'Sale', '5', 9, 2, {1}, {2}, 7)", Today, company, customer.id)
        End Using
        Dim f As New Form
        Dim ledger As New FrmGiftLedgerReport With {.Dock = DockStyle.Fill}
        f.Controls.Add(ledger)
        f.Show()
        ' Focusing the customer in the master view fills the detail grid with its movements.
        Focus(ledger.AdvBandedGridView2, "Business Name", customer.Business_Name)
        Assert.Equal(1, ledger.GridView1.RowCount)
        Assert.Equal(9.0, CDbl(ledger.GridView1.GetRowCellValue(0, "Credit")))
        Assert.Equal(2.0, CDbl(ledger.GridView1.GetRowCellValue(0, "Debit")))
        ' The document number is compared as displayed text.
        Assert.Equal("5", ledger.GridView1.GetRowCellDisplayText(0, ledger.colDocNo))
        f.Dispose()
    End Sub
    ''' <summary>
    ''' Opens Bank Balance from the ribbon, as the program does; returns the screen. The main window is not shown here (its
    ''' Shown event runs the start dialogs), so the screen it opened is shown in a window of its own.
    ''' </summary>
    Private Shared Function OpenBankBalance() As frmBank_Balance
        ' Startup is the main window. Its handle is created without showing it, for the reason
        ' given above.
        Dim main = Global.JalteNix.My.MyProject.Forms.Startup
        Assert.NotEqual(IntPtr.Zero, main.Handle)
        ' This ribbon button opens the bank balance screen in the main panel.
        main.BarButtonItem61.PerformClick()
        Dim b = Assert.IsType(Of frmBank_Balance)(main.PanelControl1.Controls(0))
        Dim f As New Form With {.Size = New Drawing.Size(900, 600)}
        f.Controls.Add(b)
        f.Show()
        ' Pump lets the moved screen handle pending messages so its grid is filled before use.
        SalesTests.Pump()
        Return b
    End Function

    ''' <summary>Clicks the button of the screen's ribbon page (or of its Report menu) with the caption.</summary>
    Private Shared Sub Ribbon(caption As String)
        ' Items are collected from every group of the main ribbon's selected page.
        Dim items = Global.JalteNix.My.MyProject.Forms.Startup.RibbonControl1.SelectedPage.Groups.SelectMany(Function(g) g.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)).Select(Function(l) l.Item).ToList()
        ' The items of the Report drop-down menu are added. Single throws if the page has no
        ' Report item, or more than one.
        items.AddRange(CType(CType(items.Single(Function(i) i.Caption = "Report"), DevExpress.XtraBars.BarButtonItem).DropDownControl, DevExpress.XtraBars.PopupMenu).ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink).Select(Function(l) l.Item))
        ' The caption must match exactly one item, or Single throws.
        items.Single(Function(i) i.Caption = caption).PerformClick()
    End Sub

    <Fact>
    Public Sub BankBalanceFromTheRibbonListsTheBanksAdjustsOneAndPrintsItsLedger()
        Dim company = UseCompany()
        ' Two banks with opening balances 5000 and 3000.
        Dim first = NewBank(5000D), second = NewBank(3000D)
        Dim b = OpenBankBalance()
        ' The tile view's BankName column holds bank ids, listed in the order the banks were made.
        Assert.Equal({first, second}, Enumerable.Range(0, b.TileView1.RowCount).Select(Function(h) CInt(b.TileView1.GetRowCellValue(h, "BankName"))).ToArray())
        Focus(b.TileView1, "BankName", second)
        ' The detail grid follows the focused bank and shows its own 3000 opening.
        Assert.Equal(3000.0, CDbl(b.AdvBandedGridView1.GetRowCellValue(0, "Closing Balance")))
        Focus(b.TileView1, "BankName", first)
        ' The ledger form opened by Adjust is filled by the first lambda. Index 1 takes 1200 off:
        ' 5000 - 1200 = 3800.
        PosTests.Answer(Of New_Bank_Ledger)(Sub(f)
                                                f.SpinEdit1.EditValue = 1200D
                                                f.ComboBoxEdit1.SelectedIndex = 1
                                                f.SimpleButton1.PerformClick()
                                            End Sub, Sub() Ribbon("Adjust"))
        ' The grid shows the opening row, then the adjustment.
        Assert.Equal({"Opening...", "Adjust"}, {0, 1}.Select(Function(h) CStr(b.AdvBandedGridView1.GetRowCellValue(h, "Type"))).ToArray())
        Assert.Equal(3800.0, CDbl(b.AdvBandedGridView1.GetRowCellValue(1, "Closing Balance")))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM [Bank Balance Ledger] WHERE identy = {0} AND Type = 'Adjust' AND Debit = 1200 AND [Closing Balance] = 3800", first))
        Dim printed = IO.Path.Combine(Application.StartupPath, "Printed")
        ' Existing report files are counted first, so the check counts one new PDF whatever
        ' earlier runs left.
        Dim before = If(IO.Directory.Exists(printed), IO.Directory.GetFiles(printed, "Bank_Ledger_Report*.pdf").Length, 0)
        Ribbon("Quick Print")
        Assert.Equal(before + 1, IO.Directory.GetFiles(printed, "Bank_Ledger_Report*.pdf").Length)
        ' The screen keeps its report in a private field named Report, read through reflection.
        Dim report = CType(b.GetType().GetField("Report", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(b), Bank_Ledger_Report)
        Dim csv = IO.Path.GetTempFileName()
        report.ExportToCsv(csv)
        ' The exported report contains the closing balance as formatted text, 3,800.00.
        Assert.Contains("3,800.00", IO.File.ReadAllText(csv))
    End Sub

    <Fact>
    Public Sub BankBalanceLedgerIsFilteredByDatesAndTheBalanceRemoved()
        Dim company = UseCompany()
        Dim bank = NewBank(800D)
        Dim b = OpenBankBalance()
        Focus(b.TileView1, "BankName", bank)
        ' The opening entry is dated today, so yesterday's filter shows no rows and today's shows
        ' one.
        For Each day In {Today.AddDays(-1), Today}
            PosTests.Answer(Of DateBetween)(Sub(d)
                                                ' Both ends of the range are set to the same day,
                                                ' and the dialog is closed with OK.
                                                d.DateEdit1.DateTime = day : d.DateEdit2.DateTime = day
                                                d.FindForm().DialogResult = DialogResult.OK
                                            End Sub, Sub() Ribbon("Date Filter"))
            Assert.Equal(If(day = Today, 1, 0), b.AdvBandedGridView1.RowCount)
        Next
        ' Remove, answered OK, deletes the bank's balance row.
        Answering(DialogResult.OK, Sub() Ribbon("Remove"))
        Assert.Equal(0, Count("SELECT COUNT(*) FROM [Bank Balance] WHERE BankName = {0}", bank))
    End Sub

    <Fact>
    Public Sub BalanceIsMailedToTheCustomer()
        Dim company = UseCompany()
        ' Mail settings point at the local machine, so nothing leaves it.
        _EmailHost = "127.0.0.1" : _From = "shop@mail.test" : _EmailPassword = "secret1" : _EmailDisplayName = "Shop"
        Dim customer As New linqBusiness With {.Business_Name = "Mail " & Guid.NewGuid().ToString("N").Substring(0, 6), .Email_ID = "buyer@mail.test", .Mobile = "9000000009", .Company_Code = company, .State = "Gujarat"}
        Using db As New DataClasses1DataContext
            db.linqBusinesses.InsertOnSubmit(customer)
            db.SubmitChanges()
            db.Business_Balance_Ledgers.InsertOnSubmit(New Business_Balance_Ledger With {.Date = Today, .Type = "Opening", .Credit = 0, .Debit = 450, .Identy = customer.id, .Company_Code = company, .Closing_Balance = -450})
            db.SubmitChanges()
        End Using
        ' A few bytes in a memory stream serve as the attached ledger.
        Dim f As New frmUserBalanceNotify(customer.id, NotifyMode.Email, New IO.MemoryStream(Text.Encoding.ASCII.GetBytes("%PDF-1.4 ledger")))
        Dim seen = Answering(DialogResult.OK, Sub()
                                                  f.Show()
                                                  Dim until = Now.AddSeconds(30)
                                                  ' The form is polled for up to 30 seconds with
                                                  ' messages pumped. The wait ends once the send sets
                                                  ' a result.
                                                  While f.DialogResult = DialogResult.None AndAlso Now < until
                                                      Application.DoEvents() : Threading.Thread.Sleep(20)
                                                  End While
                                              End Sub)
        ' On failure the recorded dialog texts form the message.
        Assert.True(f.DialogResult = DialogResult.OK, String.Join(" | ", seen))
        f.Dispose()
    End Sub

    ''' <summary>Whether the picture has any dark pixel (printed text), not just a blank background.</summary>
    Private Shared Function Inked(img As Drawing.Image) As Boolean
        ' The image is copied to a bitmap so its pixels can be read.
        Dim b = New Drawing.Bitmap(img)
        ' The image is scanned column by column and stops at the first pixel darker than 0.4
        ' brightness. A blank label image gives False.
        Return Enumerable.Range(0, b.Width).Any(Function(x) Enumerable.Range(0, b.Height).Any(Function(y) b.GetPixel(x, y).GetBrightness() < 0.4))
    End Function

    <Fact>
    Public Sub BarcodeSheetRepeatsTheItemsLabel()
        UseTestDatabase()
        ' -1 stays only if no report form was ever seen, so the final assert fails in that case
        ' too.
        Dim filled = -1
        Dim t As New Timer With {.Interval = 150}
        AddHandler t.Tick, Sub()
                               For Each p As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                   ' Any modal form with a private _report field of the barcode
                                   ' sheet type is inspected; other modal forms are only closed.
                                   Dim r = TryCast(p.GetType().GetField("_report", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(p), BarCodeSheet_Report)
                                   ' Six of the sheet's picture boxes are checked, and the ones
                                   ' with ink are counted.
                                   If r IsNot Nothing Then filled = {r.pictureBox0, r.pictureBox1, r.pictureBox5, r.pictureBox7, r.pictureBox10, r.pictureBox12}.Count(Function(x) x.Image IsNot Nothing AndAlso Inked(x.Image))
                                   ' Each modal form is closed so the button's call can return.
                                   p.Close()
                               Next
                           End Sub
        Using f As New frmBarCode_Generator("Soap", "8901234567890", 25)
            f.Show()
            ' A price of 25 is shown as "₹ 25.00".
            Assert.Equal("₹ 25.00", f.LabelControl2.Text)
            ' Four labels are asked for, so four of the six checked boxes must carry ink.
            f.SpinEdit1.EditValue = 4D
            t.Start()
            f.SimpleButton1.PerformClick()
            t.Stop()
        End Using
        Assert.Equal(4, filled)
    End Sub
    <Fact>
    Public Sub EditingAnItemKeepsItsHsnDescription()
        Dim company = UseCompany()
        Dim code = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim item As New linqItem With {.Item_Name = "Tea " & code, .Company_Code = company, .Type = "Goods", .Status = True, .HSN_SAC = code, .Selling_Price = 50}
        Using db As New DataClasses1DataContext
            db.tblHSNs.InsertOnSubmit(New tblHSN With {.HSN_Code = code, .Description = "Tea leaves", .IGST = 5, .CGST = 2.5, .SGST = 2.5, .CESS = 0})
            db.linqItems.InsertOnSubmit(item)
            db.SubmitChanges()
        End Using
        EditRecordID = item.id
        Using f As New Add_New_Item(Mode.EditRow, 0)
            f.Show()
            f.TabbedControlGroup1.SelectedTabPageIndex = 3
            f.TextEdit7.EditValue = 55D
            Answering(DialogResult.Cancel, Sub() f.SimpleButton1.PerformClick())
        End Using
        Using db As New DataClasses1DataContext
            Assert.Equal(55D, CDec(db.linqItems.Single(Function(i) i.id = item.id).Selling_Price))
            Dim h = db.tblHSNs.Single(Function(x) x.HSN_Code = code)
            ' The HSN row keeps its description and IGST after the item is saved.
            Assert.Equal({"Tea leaves", "5"}, {h.Description, CStr(h.IGST)})
        End Using
    End Sub
    <Fact>
    Public Sub ContactHistoryShowsOnlyThatContactsInvoices()
        Dim company = UseCompany()
        Dim c As New linqBusiness With {.Business_Name = "Hist " & Guid.NewGuid().ToString("N").Substring(0, 6), .Company_Code = company, .State = "Gujarat"}
        Using db As New DataClasses1DataContext
            db.linqBusinesses.InsertOnSubmit(c)
            db.SubmitChanges()
            ' Invoices go to the contact's id and to ids that begin with the same digits. Each
            ' Grand Total is the length of its id, so an id of 42 gives totals 2, 3 and 3.
            For Each who In {CStr(c.id), c.id & "0", c.id & "1"}
                db.ExecuteCommand("INSERT INTO [Sale Invoice] ([Invoice Date], [Business Name], [Company Code], [Grand Total]) VALUES ({0}, {1}, {2}, {3})", Today, who, company, who.Length)
            Next
        End Using
        Dim f As New Form
        Dim list As New frmBusiness With {.Dock = DockStyle.Fill}
        f.Controls.Add(list)
        f.Show()
        Focus(list.GridView1, "id", c.id)
        ' Only the contact's own total may appear, for example "2" for id 42, so ids that share
        ' leading digits are not mixed in.
        Assert.Equal({CStr(CStr(c.id).Length)}, Enumerable.Range(0, list.GridView2.DataRowCount).Select(Function(i) CStr(list.GridView2.GetRowCellValue(i, "Expr"))).ToArray())
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ContactListOpenedTwiceKeepsOneRibbonCategory()
        UseCompany()
        For n = 1 To 2
            Dim f As New Form
            f.Controls.Add(New frmBusiness With {.Dock = DockStyle.Fill})
            f.Show()
            ' Messages are pumped so the screen finishes adding its ribbon category before it is
            ' closed.
            SalesTests.Pump(800)
            f.Dispose()
        Next
        Dim ribbon = Global.JalteNix.My.MyProject.Forms.Startup.RibbonControl1
        ' Opening the list twice must leave one "rcbusiness" category on the main ribbon.
        Assert.Equal(1, ribbon.PageCategories.Where(Function(c) c.Name = "rcbusiness").Count())
    End Sub

    <Fact>
    Public Sub ImportedContactsWithABadPinCodeSaveNoneAndSaySo()
        Dim company = UseCompany()
        Dim sheet As New DataTable
        ' The column names are the ones the import reads, spelled as they stand.
        For Each c In {"Business Name", "Role", "Contact Persone Name", "GST Tin", "Adhar No", "Pan No", "Mobile", "State", "Address", "PinCode", "City", "Email ID", "LandLine No", "Group"}
            sheet.Columns.Add(c)
        Next
        sheet.Rows.Add("Imported 1", "Business", "Ravi", "", "", "", "", "Gujarat", "", "380001", "", "", "", "Retail")
        ' This PinCode has letters where digits belong, so the row is not a number.
        sheet.Rows.Add("Imported 2", "Business", "Mina", "", "", "", "", "Gujarat", "", "38OOO1", "", "", "", "Retail")
        Dim book As New DataSet
        book.Tables.Add(sheet)
        Dim import As New FrmImport_Contact
        import.Show()
        ' The sheet as Brower reads it.
        GetType(FrmImport_Contact).GetField("dts", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(import, book)
        ' Dialogs raised by verify and save are answered, and their texts are collected in
        ' Messages.
        AnswerDialogs()
        import.BtnVerify.PerformClick()
        import.btnSave.PerformClick()
        StopAnswering()
        ' The second row's PinCode is no number: the first row is not kept either, so the corrected sheet can be saved whole.
        Assert.Equal(0, Count("SELECT COUNT(*) FROM Business WHERE [Company Code] = {0}", company))
        ' An error message names the failure.
        Assert.Contains(Messages, Function(m) m.StartsWith("Error"))
        ' The shared sheet is corrected in place, so the next verify reads the fixed row.
        sheet.Rows(1)("PinCode") = "380002"
        import.BtnVerify.PerformClick()
        import.btnSave.PerformClick()
        ' Both rows are now saved together.
        Assert.Equal(2, Count("SELECT COUNT(*) FROM Business WHERE [Company Code] = {0}", company))
        import.Dispose()
    End Sub

    <Fact>
    Public Sub CompanySearchShowsOnlyTheAllowedCompanies()
        UseCompany()
        Dim allowed = UseCompany()
        _availablecompany.Clear()
        _availablecompany.Add(allowed)
        Using s As New Select_Company
            s.Show()
            ' Both companies' names start with "Masters", so the search matches both. Only the
            ' allowed one may be listed.
            s.SearchControl3.EditValue = "Masters"
            Assert.Equal({allowed}, Enumerable.Range(0, s.AdvBandedGridView1.RowCount).Select(Function(i) CInt(s.AdvBandedGridView1.GetRowCellValue(i, s.colid))).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AddingAnAllowedCompanyLeavesMarkedDeletionsForOk()
        Dim first = UseCompany()
        Dim second = UseCompany()
        Dim clerk = NewLogin("x")
        Using db As New DataClasses1DataContext
            ' The clerk starts with only the first company allowed.
            db.AllowUserForCompanies.InsertOnSubmit(New AllowUserForCompany With {.UserName = clerk, .Company = first})
            db.SubmitChanges()
        End Using
        ' The result is written "first,second", each being 1 when the clerk is allowed that
        ' company.
        Dim companies = Function() Count("SELECT COUNT(*) FROM AllowUserForCompany WHERE UserName = {0} AND Company = {1}", clerk, first) & "," & Count("SELECT COUNT(*) FROM AllowUserForCompany WHERE UserName = {0} AND Company = {1}", clerk, second)
        Using f As New frmAllowedCompany
            f.Show()
            f.LookUpEdit1.EditValue = clerk
            ' Row 0 of the allowed list is the first company, which SimpleButton2 marks for
            ' removal.
            f.GridView2.FocusedRowHandle = 0
            f.SimpleButton2.PerformClick()
            Focus(f.GridView1, "id", second)
            ' Adding the second company saves it at once.
            f.SimpleButton1.PerformClick()
            ' "1,1" shows the removal is not saved by the add; it waits for OK.
            Assert.Equal("1,1", companies())
            f.SimpleButton3.PerformClick()
        End Using
        ' After OK, the marked removal is applied: "0,1".
        Assert.Equal("0,1", companies())
    End Sub
End Class
