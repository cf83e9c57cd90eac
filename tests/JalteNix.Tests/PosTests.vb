Imports JalteNix
Imports System.Windows.Forms

''' <summary>
''' Point of sale: each test opens the counter as frmHandler does, works it as a cashier would
''' and reads the result back from the database.
''' </summary>
Public Class PosTests

    ''' <summary>SalesTests' shop (customer with a ledger row at 500) plus a packed item (barcode) and a loose one sold by weight.</summary>
    Friend Class Counter
        Inherits SalesTests.Shop
        ''' <summary>
        ''' Set once per counter from _NewSalePrefix and used as the suffix of both item barcodes
        ''' ("T" &amp; Code, "S" &amp; Code). Invoice numbers are checked as Code &amp; "001", Code
        ''' &amp; "002" and so on, so Code must match the prefix the sales screen gives new bills.
        ''' </summary>
        Public Code As String
        Sub New()
            MyBase.New()
            Code = _NewSalePrefix
            Using db As New DataClasses1DataContext
                ' The packed item: 50 a piece with 5% GST split 2.5 + 2.5, and AskWeight False, so
                ' a scan adds it with no dialog. One piece bills 50 + 2.50 = 52.50, the total most
                ' tests expect, with CGST and SGST of 1.25 each.
                Dim t As New linqItem With {.Item_Name = "Tea " & Code, .SKU_Barcode = "T" & Code, .Company_Code = Company, .Selling_Price = 50, .IGST = 5, .CGST = 2.5, .SGST = 2.5, .CESS = 0, .Type = "Goods", .Status = True, .Measure = "Pcs", .AskWeight = False}
                ' The loose item: 40 a Kg with AskWeight True, so scanning it opens the price-wise
                ' weight dialog that ScanTeaAndSugar answers, and clicking its tile reads the
                ' scale in WeightIsReadFromTheScaleThePortSettingNames.
                Dim g As New linqItem With {.Item_Name = "Sugar " & Code, .SKU_Barcode = "S" & Code, .Company_Code = Company, .Selling_Price = 40, .IGST = 5, .CGST = 2.5, .SGST = 2.5, .CESS = 0, .Type = "Goods", .Status = True, .Measure = "Kg", .AskWeight = True}
                db.linqItems.InsertOnSubmit(t) : db.linqItems.InsertOnSubmit(g)
                ' An opening ledger row puts the customer's balance at 500. Later checks are
                ' worked from it: 500 - 52.5 = 447.5 after a bill on account, 552.5 after a 52.5
                ' return, 700 after a 200 receipt.
                db.Business_Balance_Ledgers.InsertOnSubmit(New Business_Balance_Ledger With {.Date = Now, .Type = "Opening", .Company_Code = Company, .Identy = Customer, .Closing_Balance = 500, .Credit = 500})
                ' A single SubmitChanges writes both items and the ledger row, so they already
                ' exist when Open loads the sales screen's tiles and customer list.
                db.SubmitChanges()
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' Opens the counter the way Startup does in POS mode: the counter named in BillingCounter.txt, frmHandler, confirming the
    ''' opening cash. Tests hide the window when done: disposing the sales screen ends the application, as in the program.
    ''' </summary>
    Friend Shared Function Open(c As Counter) As frmPOSMain
        ' The counter name is read from this file at start-up. Writing GblCounterName here makes
        ' rows such as the camera setting carry the name the checks compare against.
        IO.File.WriteAllText(Application.StartupPath & "\BillingCounter.txt", GblCounterName)
        ' A fixed size gives the sales screen one known layout, which the column-width and receipt
        ' checks measure against.
        Dim h As New frmHandler With {.Size = New Drawing.Size(1366, 768)}
        ' Yes answers the opening-cash confirmation raised while the handler loads. The loop pumps
        ' messages up to 100 times for 100 ms each, about 10 seconds, and stops as soon as a
        ' frmPOSMain is hosted among the handler's controls.
        SalesTests.Answering(DialogResult.Yes, Sub()
                                                   h.Show()
                                                   For n = 1 To 100
                                                       SalesTests.Pump(100)
                                                       If h.Controls.OfType(Of frmPOSMain).Any() Then Exit For
                                                   Next
                                               End Sub)
        ' A further two seconds of pumping lets the screen finish filling its grids and tiles
        ' after it first appears.
        SalesTests.Pump(2000)
        ' Single throws if the wait above ended with no sales screen, so a counter that failed to
        ' open fails here and not in a later step.
        Dim p = h.Controls.OfType(Of frmPOSMain).Single()
        ' Printing, the pay option panel, the due-amount prompt and CheckEdit5 are switched off so
        ' that SimpleButton2 saves a bill in one step. Split-payment tests switch ChkPayOption and
        ' ChkDueAmount back on themselves.
        p.ChkNoPrint.Checked = True : p.ChkPayOption.Checked = False : p.ChkDueAmount.Checked = False : p.CheckEdit5.Checked = False
        ' Choosing the customer with the 500 ledger row makes each bill post to that ledger.
        p.LookUpEdit1.EditValue = c.Customer
        Return p
    End Function

    ''' <summary>
    ''' Puts the code in the barcode box and calls the box's KeyDown handler with Enter, as a
    ''' scanner that ends with Enter would. A "*n" suffix gives the quantity: "T…*2" is later seen
    ''' as a taxable value of 100, which is 2 × 50.
    ''' </summary>
    Friend Shared Sub Scan(p As frmPOSMain, code As String)
        p.TextEdit2.Text = code
        Press(p, "TextEdit2_KeyDown", Nothing, New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Scans two of the packed item, then the loose one weighed for the given price.</summary>
    Friend Shared Sub ScanTeaAndSugar(p As frmPOSMain, c As Counter, price As String)
        ' Two pieces of the packed item, added with no dialog.
        Scan(p, "T" & c.Code & "*2")
        ' The dialog watcher has to be running before the scan, because the weight dialog opens
        ' modally from inside the scan. The fill types the price and presses the dialog's button.
        Answer(Of FrmPriceWiseWeight)(Sub(w)
                                          w.txtPrice.Text = price
                                          w.SimpleButton1.PerformClick()
                                      End Sub, Sub() Scan(p, "S" & c.Code))
    End Sub

    ''' <summary>
    ''' Finds an instance method by name, public or not, and invokes it. This lets tests raise event
    ''' handlers the designer wires privately. If no method has that name, GetMethod returns Nothing
    ''' and the call fails with a NullReferenceException. The args must match the handler's
    ''' parameters, for example (sender, e).
    ''' </summary>
    Friend Shared Function Press(o As Object, handler As String, ParamArray args() As Object) As Object
        Return o.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(o, args)
    End Function

    ''' <summary>Runs the action; when a modal dialog holding a T opens, fills it as the cashier would (fill presses its button). Other dialogs get OK.</summary>
    Friend Shared Sub Answer(Of T As Control)(fill As Action(Of T), action As Action)
        ' A WinForms Timer ticks on the UI thread. A modal dialog's message loop keeps dispatching
        ' those ticks, so the handler runs even while action is blocked inside ShowDialog.
        Dim tm As New Timer With {.Interval = 200}
        AddHandler tm.Tick, Sub()
                                ' ToList copies the open forms first, because answering a dialog
                                ' closes it and would change OpenForms during the loop.
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    ' Non-modal forms are skipped, so the sales screen and its
                                    ' host are never answered. A form reaches the fill only while
                                    ' it is shown modally.
                                    If Not f.Modal Then Continue For
                                    Dim c = Find(Of T)(f)
                                    ' The fill is called again on every 200 ms tick while its
                                    ' dialog stays open, so it has to close the dialog or be
                                    ' harmless when repeated. AnswerOnce exists for fills that are
                                    ' not.
                                    If c IsNot Nothing Then fill(c) Else f.DialogResult = DialogResult.OK
                                Next
                            End Sub
        tm.Start()
        Try
            action()
        Finally
            ' The timer is stopped and disposed even when action throws, so no later tick answers
            ' a dialog that belongs to another test.
            tm.Stop() : tm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Depth-first search. It returns c itself when c is a T, otherwise the first match found
    ''' through the children in control order, and Nothing when the tree holds none. This is how a
    ''' user control is found inside the form that hosts it.
    ''' </summary>
    Friend Shared Function Find(Of T As Control)(c As Control) As T
        If TypeOf c Is T Then Return c
        For Each k As Control In c.Controls
            Dim r = Find(Of T)(k)
            If r IsNot Nothing Then Return r
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' The newest invoice of the counter's company, ordered by id. It returns Nothing when the
    ''' company has no sale yet.
    ''' </summary>
    Friend Shared Function LastSale(c As Counter) As Sale_Invoice
        Using db As New DataClasses1DataContext
            Return db.Sale_Invoices.Where(Function(i) i.Company_Code = c.Company).OrderByDescending(Function(i) i.id).FirstOrDefault()
        End Using
    End Function

    <Fact>
    Public Sub OpeningTheCounterConfirmsTheCashAndShowsTheSalesScreen()
        ' The opening cash is confirmed with Yes inside Open, and the register row it writes is
        ' checked below.
        Dim c As New Counter()
        Dim p = Open(c)
        Using db As New DataClasses1DataContext
            ' Single also requires exactly one register row for the new company after opening, of
            ' type Opening with 0 in hand.
            Dim o = db.Tbl_StaffMasters.Single(Function(s) s.Company_Code = c.Company)
            Assert.Equal("Opening", o.Type)
            Assert.Equal(0.0, CDbl(o.Closing_Amount))
        End Using
        ' Read before hiding, because a child's Visible turns False once its form is hidden.
        Assert.True(p.Visible)
        ' The window is hidden, not disposed, because disposing the sales screen ends the
        ' application.
        p.FindForm().Hide()
    End Sub

    <Fact>
    Public Sub BillingByBarcodeAndWeightSavesTheSaleWithItsGstSplitTwice()
        Dim c As New Counter()
        Dim p = Open(c)
        ' The first bill holds two teas and the sugar weighed for a price of 20. It becomes
        ' invoice Code & "001".
        ScanTeaAndSugar(p, c, "20")
        ' Two lines: the "*2" scan makes one line with quantity 2 rather than two lines.
        Assert.Equal(2, p.GridView5.DataRowCount)
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        Dim inv = LastSale(c)
        Assert.Equal(c.Code & "001", inv.Invoice_ID)
        ' The customer is chosen again before the second bill, so its ledger rows are written for
        ' the customer who has the 500 row.
        p.LookUpEdit1.EditValue = c.Customer
        Scan(p, "T" & c.Code)
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        p.FindForm().Hide()
        inv = LastSale(c)
        Assert.Equal(c.Code & "002", inv.Invoice_ID)
        ' One tea: 50 + 5% = 52.50. Each half of the split, 2.5% of 50, is 1.25.
        Assert.Equal(52.5, CDbl(inv.Grand_Total), 2)
        Assert.Equal(1.25, CDbl(inv.Total_CGST), 2)
        Assert.Equal(1.25, CDbl(inv.Total_SGST), 2)
        Using db As New DataClasses1DataContext
            ' The cash register row for the bill carries the whole 52.50.
            Assert.Equal(52.5, CDbl(db.Tbl_StaffMasters.Single(Function(s) s.Doc_No = inv.Invoice_ID).Amount), 2)
            ' The ledger row that carries a debit for this bill leaves 500 - 52.5 = 447.5.
            Assert.Equal(500 - 52.5, CDbl(db.Business_Balance_Ledgers.Single(Function(l) l.Doc_No = inv.Invoice_ID And l.Debit IsNot Nothing).Closing_Balance), 2)
            ' The newest ledger row is back at 500, so the bill's cash payment was credited after
            ' its debit.
            Assert.Equal(500.0, CDbl(db.Business_Balance_Ledgers.Where(Function(l) l.Identy = c.Customer).OrderByDescending(Function(l) l.id).First().Closing_Balance), 2)
        End Using
    End Sub

    ''' <summary>An item whose rate is asked at the counter, tapped on the item tiles: the cashier clears the price box and closes it, so the item's own price stays.</summary>
    <Fact>
    Public Sub ClosingAnEmptyPriceBoxKeepsTheItemPrice()
        Dim c As New Counter()
        Dim tea As Integer
        Using db As New DataClasses1DataContext
            tea = db.linqItems.Single(Function(i) i.SKU_Barcode = "T" & c.Code).id
            ' RateEditable is set in the table before Open, so the tiles the screen loads already
            ' carry it.
            db.ExecuteCommand("update Item set RateEditable = 1 where id = {0}", tea)
        End Using
        Dim p = Open(c)
        ' Tile order is not known, so each row is compared by its id cell and focus is left on the
        ' tea's tile.
        For h = 0 To p.TileView4.DataRowCount - 1
            If CInt(p.TileView4.GetRowCellValue(h, "id")) = tea Then p.TileView4.FocusedRowHandle = h
        Next
        Answer(Of ItemQuantity)(Sub(q)
                                    q.TextEdit1.Text = ""
                                    ' Closing the host form with the price box empty counts as a
                                    ' cancel. The bill keeps the item's own 50 and totals 52.50.
                                    q.ParentForm.Close()
                                End Sub, Sub() Press(p, "TileView4_ItemClick", Nothing, Nothing))
        Assert.Equal(1, p.GridView5.DataRowCount)
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        p.FindForm().Hide()
        Assert.Equal(52.5, CDbl(LastSale(c).Grand_Total), 2)
    End Sub
    <Fact>
    Public Sub SplitPaymentIsStoredPerTypeAndTheChangeIsShown()
        Dim c As New Counter()
        Dim p = Open(c)
        ' The pay option panel and the due-amount prompt are both needed here: the first takes the
        ' split, the second shows the change.
        p.ChkPayOption.Checked = True : p.ChkDueAmount.Checked = True
        Scan(p, "T" & c.Code)
        ' With the pay option on, this press does not save the bill. The payment buttons below
        ' take the amounts, and SimpleButton15 finishes the bill.
        p.SimpleButton2.PerformClick()
        p.btn_Cash.PerformClick() : p.txtAmount.Text = "30" : p.btn_ok.PerformClick()
        ' 30 in cash plus 22.5 by card covers the 52.50 bill exactly.
        p.btn_CreditCard.PerformClick() : p.txtAmount.Text = "22.5" : p.btn_ok.PerformClick()
        Dim change As String = Nothing
        Answer(Of FrmDueAmount)(Sub(d)
                                    d.txtCashAmount.Text = "100"
                                    ' Read after the cash is typed and before the button is
                                    ' pressed: 100 - 52.5 = 47.5.
                                    change = d.txtChangeAmount.Text
                                    d.SimpleButton22.PerformClick()
                                End Sub, Sub() p.SimpleButton15.PerformClick())
        p.FindForm().Hide()
        Dim inv = LastSale(c)
        Assert.Equal("47.5", change)
        Assert.Equal(47.5, CDbl(inv.ChangeAmount), 2)
        Using db As New DataClasses1DataContext
            ' Pay_ID order keeps the payments in the order they were entered. Pay types are stored
            ' in upper case.
            Dim pays = db.tblPaymentOptions.Where(Function(o) o.Invoice_ID = inv.Invoice_ID).OrderBy(Function(o) o.Pay_ID).ToList()
            Assert.Equal({"CASH", "CREDIT CARD"}, pays.Select(Function(o) o.PayType).ToArray())
            Assert.Equal(52.5, pays.Sum(Function(o) CDbl(o.Amount)), 2)
        End Using
    End Sub

    <Fact>
    Public Sub LettersInTheCashBoxAskForTheCashAgain()
        Using f As New Form
            ' The due-amount control for a 52.50 bill is hosted in a bare form, so its effect on
            ' the host's DialogResult can be seen.
            Dim d As New FrmDueAmount(52.5, 0)
            f.Controls.Add(d)
            f.Show()
            ' A letter O stands in for a zero, so the amount is not a number.
            d.txtCashAmount.Text = "5O"
            SalesTests.Answering(DialogResult.OK, Sub() d.SimpleButton22.PerformClick())
            ' The message is answered with OK, and the host form stays without a DialogResult, so
            ' the cashier is asked for the cash again.
            Assert.Equal(DialogResult.None, f.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub EveryPayTypeShowsAndACardOrAccountBillStaysOutOfTheCash()
        Dim c As New Counter()
        Dim p = Open(c)
        ' The pay types are read as RadioButtons from the FlowLayoutPanel inside RadioGroup2, in
        ' the order they are laid out.
        Dim types = Find(Of FlowLayoutPanel)(p.RadioGroup2).Controls.Cast(Of RadioButton)().ToList()
        Assert.Equal({"Cash", "Cheque", "Wallet", "Credit Card", "Debit Card", "ON A/C"}, types.Select(Function(b) b.Text).ToArray())
        ' Each button must lie inside the group's client area, so none is cut off. The button's
        ' text names a failing button.
        Assert.All(types, Sub(b) Assert.True(p.RadioGroup2.ClientRectangle.Contains(b.Bounds), b.Text))
        For Each pay In {"Credit Card", "ON A/C"}
            p.LookUpEdit1.EditValue = c.Customer
            ' Each pass selects the customer and clicks one pay type, then saves one tea.
            types.Single(Function(b) b.Text = pay).PerformClick()
            Scan(p, "T" & c.Code)
            SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
            Dim inv = LastSale(c)
            Using db As New DataClasses1DataContext
                ' The stored pay type is the button text in upper case, for example "ON A/C".
                Assert.Equal(pay.ToUpper, db.tblPaymentOptions.Single(Function(o) o.Invoice_ID = inv.Invoice_ID).PayType)
                ' Neither a card bill nor an account bill writes a cash register row.
                Assert.False(db.Tbl_StaffMasters.Any(Function(s) s.Doc_No = inv.Invoice_ID))
            End Using
        Next
        ' The item discount dialog: its three kinds (all of value Nothing) show, and choosing MRP opens the MRP line.
        Scan(p, "T" & c.Code)
        ' These are captured inside the fill, which runs on the UI thread while the dialog is
        ' open, and asserted after it closes.
        Dim kinds As String() = Nothing, mrpOpen = False
        Answer(Of frmdiscountbig)(Sub(d)
                                      Dim b = Find(Of FlowLayoutPanel)(d.RadioGroup1).Controls.Cast(Of RadioButton)()
                                      kinds = b.Where(Function(k) d.RadioGroup1.ClientRectangle.Contains(k.Bounds)).Select(Function(k) k.Text).ToArray()
                                      ' The last radio button is MRP. Clicking it should hide o3
                                      ' and show o1.
                                      b.Last().PerformClick()
                                      mrpOpen = Not d.o3.Visible AndAlso d.o1.Visible
                                      ' Cancel closes the dialog without applying a discount,
                                      ' which also stops the fill being called again on later
                                      ' ticks.
                                      d.FindForm().DialogResult = DialogResult.Cancel
                                  End Sub, Sub() Press(p, "RepositoryItemButtonEdit6_ButtonClick", Nothing, Nothing))
        Assert.Equal({"Flat Discount", "Percent", "MRP"}, kinds)
        Assert.True(mrpOpen)
        p.FindForm().Hide()
        Using db As New DataClasses1DataContext
            ' After both passes the newest ledger balance is 447.5. Only one bill's 52.50 is still
            ' owed: the account bill stays owed, while the card bill does not leave its amount on
            ' the balance.
            Assert.Equal(500 - 52.5, CDbl(db.Business_Balance_Ledgers.Where(Function(l) l.Identy = c.Customer).OrderByDescending(Function(l) l.id).First().Closing_Balance), 2)
        End Using
    End Sub

    <Fact>
    Public Sub ParkedBillIsListedUnparkedAndDeleted()
        Dim c As New Counter()
        Dim p = Open(c)
        Scan(p, "T" & c.Code & "*2")
        ' Parking the two-tea bill under the name "Table 5" should empty the bill grid.
        Answer(Of FrmPark_Invoice)(Sub(k)
                                       k.TextEdit1.Text = "Table 5"
                                       k.SimpleButton1.PerformClick()
                                   End Sub, Sub() p.SimpleButton3.PerformClick())
        Assert.Equal(0, p.GridView5.DataRowCount)
        ' BarButtonItem1 lists the parked bills. The pump lets the list load before its rows are
        ' counted.
        p.BarButtonItem1.PerformClick()
        SalesTests.Pump(300)
        Assert.Equal(1, p.GridView4.RowCount)
        Assert.Equal("Table 5", p.GridView4.GetRowCellValue(0, "Business Name"))
        p.GridView4.FocusedRowHandle = 0
        ' The double-click handler is called directly on the focused parked row.
        Press(p, "RepUnPark_DoubleClick", Nothing, EventArgs.Empty)
        SalesTests.Answering(DialogResult.OK, Sub()
                                                  ' Unpark-and-delete brings the bill back and removes
                                                  ' it from the park tables. Any message it shows is
                                                  ' answered with OK.
                                                  p.btnUnparkandDel.PerformClick()
                                                  SalesTests.Pump(300)
                                              End Sub)
        Assert.Equal(1, p.GridView5.DataRowCount)
        ' The restored line keeps the quantity it was parked with: 2 × 50 = 100 taxable.
        Assert.Equal(100.0, CDbl(p.GridView5.GetRowCellValue(0, p.colTaxableValues)), 2)
        ' The tea is not sold by weight, so its weight cell still asks for the quantity.
        Answer(Of ItemQuantity)(Sub(q)
                                    q.TextEdit1.Text = "3"
                                    q.SimpleButton1.PerformClick()
                                End Sub, Sub() Press(p, "GridView5_RowCellClick", p.GridView5, New DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs(0, p.colposweight, MouseButtons.Left, 1)))
        ' The quantity dialog set 3, and the line holds 3.
        Assert.Equal(3.0, CDbl(p.GridView5.GetRowCellValue(0, p.colQuantity)))
        p.FindForm().Hide()
        Using db As New DataClasses1DataContext
            ' Both park tables must be empty for the company after the unpark-and-delete.
            Assert.Equal(0, db.Parks.Count(Function(k) k.Company_Code = c.Company))
            Assert.Equal(0, db.Park_List1s.Count(Function(k) k.Company_Code = c.Company))
        End Using
    End Sub
    <Fact>
    Public Sub QuickAddedCustomerIsSavedForThisCompanyAndChosen()
        Dim c As New Counter()
        Dim p = Open(c)
        ' With quick customer on, SimpleButton1 opens the quick-save dialog instead of another way
        ' of choosing a customer.
        p.ChkQuickCust.Checked = True
        Answer(Of FrmQuickBusinessSave)(Sub(q)
                                            ' The mobile number is made from the company id,
                                            ' padded to eight digits, so each test company gets
                                            ' its own ten-digit number. Company 123 gives "98" &
                                            ' "00000123".
                                            q.MobileTextEdit.Text = "98" & c.Company.ToString("00000000")
                                            q.TextEdit1.Text = "Ravi " & c.Code
                                            q.SimpleButton1.PerformClick()
                                        End Sub, Sub() p.SimpleButton1.PerformClick())
        p.FindForm().Hide()
        Using db As New DataClasses1DataContext
            ' The new business is looked up through the id the lookup now holds. That proves it
            ' was both saved and chosen.
            Dim b = db.linqBusinesses.Single(Function(k) k.id = CInt(p.LookUpEdit1.EditValue))
            Assert.Equal(c.Company, b.Company_Code)
            Assert.Equal("Ravi " & c.Code, b.Business_Name)
        End Using
    End Sub

    <Fact>
    Public Sub CashBookDepositAndSalesMeetTheDayEndCount()
        Dim c As New Counter()
        Dim p = Open(c)
        p.BarButtonItem6.PerformClick()
        ' A Deposit of 500, noted as "float", goes into the cash book and is saved by
        ' SimpleButton18.
        p.ComboBoxEdit1.Text = "Deposit" : p.TextEdit3.Text = "500" : p.TextEdit4.Text = "float"
        p.SimpleButton18.PerformClick()
        p.BarButtonItem6.PerformClick()
        Scan(p, "T" & c.Code)
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        ' The counter caption shows 500 deposited plus the 52.50 sale as whole rupees: 552.
        Assert.Equal("Cash Counter Rs.552", p.btnCashCounter.Caption)
        Answer(Of FrmDayEndProcess)(Sub(d)
                                        d.txtPassword.Text = "Admin"
                                        d.txtCloseAmount.Text = "550"
                                        ' Setting Text does not move focus, so the Leave handler
                                        ' is called directly. The close amount is worked out
                                        ' there, before the button is pressed.
                                        Press(d, "txtCloseAmount_Leave", Nothing, EventArgs.Empty)
                                        d.SimpleButton1.PerformClick()
                                    End Sub, Sub() p.BtnDayEndProcess.PerformClick())
        p.FindForm().Hide()
        Using db As New DataClasses1DataContext
            Dim d = db.DayEndProcesses.Single(Function(k) k.Company_ID = c.Company)
            ' The day end stores 552.5 as the expected cash. The difference is the counted 550
            ' minus 552.5, which is -2.5.
            Assert.Equal(552.5D, d.Amount.Value)
            Assert.Equal(-2.5D, d.Diff_Amount.Value)
            ' In ID order the first register row is the opening, so Skip(1) reaches the deposit.
            Assert.Equal("Deposit", db.Tbl_StaffMasters.Where(Function(k) k.Company_Code = c.Company).OrderBy(Function(k) k.ID).Skip(1).First().Type)
        End Using
    End Sub
    <Fact>
    Public Sub DayEndOnTheCountersFirstUseStillPostsTheAdjustment()
        ' A fresh company with no counter ever opened, so the day end has no earlier register row
        ' to follow.
        Dim company = MastersTests.UseCompany()
        Using d As New FrmDayEndProcess(100)
            d.Show()
            d.txtPassword.Text = "Admin"
            ' A letter O makes the close amount non-numeric. The form must stay open after the
            ' message is answered.
            d.txtCloseAmount.Text = "9O"
            Press(d, "txtCloseAmount_Leave", Nothing, EventArgs.Empty)
            SalesTests.Answering(DialogResult.OK, Sub() d.SimpleButton1.PerformClick())
            Assert.True(d.Visible, "a close amount that is no number closed the day end")
            d.txtCloseAmount.Text = "90"
            Press(d, "txtCloseAmount_Leave", Nothing, EventArgs.Empty)
            ' With 90 counted against the 100 given to the form, the adjustment posted is 90 - 100
            ' = -10.
            d.SimpleButton1.PerformClick()
        End Using
        Using db As New DataClasses1DataContext
            ' Single: the adjustment is the only register row of this company.
            Dim a = db.Tbl_StaffMasters.Single(Function(k) k.Company_Code = company)
            Assert.Equal("Adjust", a.Type)
            Assert.Equal(-10.0, CDbl(a.Closing_Amount))
        End Using
    End Sub
    <Fact>
    Public Sub PastBillIsReprintedAndSwitchedFromCashToWallet()
        Dim c As New Counter()
        Dim p = Open(c)
        Scan(p, "T" & c.Code)
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        Dim inv = LastSale(c)
        p.FindForm().Hide()
        Dim r As New FrmSaleRecord_Print(0, False)
        r.Show()
        ' The record list loads in the background. The loop pumps for up to about 3 seconds until
        ' it has a row.
        For n = 1 To 30
            SalesTests.Pump(100)
            If r.GridView1.RowCount > 0 Then Exit For
        Next
        r.GridView1.FocusedRowHandle = 0
        ' CmbLayout selects the change of pay type that SimpleButton4 applies to the focused bill.
        r.CmbLayout.Text = "Cash -> Wallet"
        SalesTests.Answering(DialogResult.OK, Sub() r.SimpleButton4.PerformClick())
        r.Dispose()
        Using db As New DataClasses1DataContext
            Assert.Equal("WALLET", db.tblPaymentOptions.Single(Function(o) o.Invoice_ID = inv.Invoice_ID).PayType)
            ' The newest register row is the switch. The sale added 52.50 and the switch took it
            ' out again, which leaves 0 in hand.
            Dim adj = db.Tbl_StaffMasters.Where(Function(k) k.Company_Code = c.Company).OrderByDescending(Function(k) k.ID).First()
            Assert.Equal("Cash To Wallet", adj.Remark)
            Assert.Equal(0.0, CDbl(adj.Closing_Amount), 2)
        End Using
        Dim csv = IO.Path.GetTempFileName()
        ' The sale report is built for the invoice id and exported to CSV, so its text can be
        ' searched for the invoice number.
        Dim rep As New POS_Sale_Report(inv.id)
        rep.ExportToCsv(csv)
        Assert.Contains(inv.Invoice_ID, IO.File.ReadAllText(csv))
    End Sub

    ''' <summary>Runs the action; fills the first T dialog that opens, once and outside the timer's tick (its own dialogs are answered), answers every other dialog with OK.</summary>
    Friend Shared Sub AnswerOnce(Of T As Control)(fill As Action(Of T), action As Action)
        ' The flag makes the fill run once, although the timer offers the same dialog every 200 ms
        ' until it closes.
        Dim done = False
        Answer(Of T)(Sub(d)
                         If done Then Return
                         done = True
                         ' BeginInvoke defers the fill until the tick handler has returned. A
                         ' dialog the fill opens is then met by a later tick.
                         d.BeginInvoke(Sub() fill(d))
                     End Sub, action)
    End Sub

    <Fact>
    Public Sub CounterReceiptCreditsTheCustomerAddsTheCashAndPrints()
        Dim c As New Counter()
        Dim p = Open(c)
        AnswerOnce(Of PosReceipt)(Sub(r)
                                      r.LookUpEdit1.EditValue = c.Customer
                                      ' A 200 cash receipt for the ledger customer.
                                      r.AmountSpinEdit.EditValue = 200
                                      r.ImageComboBoxEdit1.EditValue = "Cash"
                                      r.SimpleButton1.PerformClick()
                                  End Sub, Sub() p.BarButtonItem4.PerformClick())
        p.FindForm().Hide()
        Using db As New DataClasses1DataContext
            Dim rc = db.tblReceipts.Single(Function(x) x.CompanyCode = c.Company)
            ' The first receipt of the company takes the receipt prefix plus "001".
            Assert.Equal(_NewReceiptPrefix & "001", rc.ReceiptNumber)
            ' The receipt's ledger row: 500 + 200 = 700 credited.
            Assert.Equal(700.0, CDbl(db.Business_Balance_Ledgers.Single(Function(l) l.Doc_No = rc.ReceiptNumber).Closing_Balance), 2)
            Dim cash = db.Tbl_StaffMasters.Single(Function(s) s.Doc_No = rc.ReceiptNumber)
            ' The counter's cash goes from 0 at opening to 200.
            Assert.Equal(200.0, CDbl(cash.Closing_Amount), 2)
            Dim csv = IO.Path.GetTempFileName()
            ' The receipt print is exported to CSV and must carry the receipt number.
            Call New XtraReport1(rc.ReceiptNumber).ExportToCsv(csv)
            Assert.Contains(rc.ReceiptNumber, IO.File.ReadAllText(csv))
        End Using
    End Sub

    <Fact>
    Public Sub CashSaleWithNoCustomerIsPaidWithoutAReceipt()
        Dim c As New Counter()
        ' The default Startup form instance, used only to call Save_PaymentOption directly without
        ' showing it.
        Dim main = Global.JalteNix.My.MyProject.Forms.Startup
        ' Customer 0 means no customer. The payment row is still written, but no receipt.
        main.Save_PaymentOption(100, _NewSalePrefix & "001", 0, c.Company)
        main.Save_PaymentOption(50, _NewSalePrefix & "002", c.Customer, c.Company)
        Using db As New DataClasses1DataContext
            Assert.Equal(2, db.tblPaymentOptions.Count(Function(x) x.Company_Code = c.Company))
            ' Only the bill with a customer gets a receipt, and its BusinessName holds that
            ' customer's id.
            Assert.Equal({c.Customer}, db.tblReceipts.Where(Function(x) x.CompanyCode = c.Company).Select(Function(x) CInt(x.BusinessName)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub CounterReturnGivesBackStockAndBalanceAndIsSaved()
        Dim c As New Counter()
        Dim tea As Integer
        Using db As New DataClasses1DataContext
            tea = db.linqItems.Single(Function(i) i.SKU_Barcode = "T" & c.Code).id
        End Using
        Using n As New NewsDBMLDataContext
            ' Opening stock of 10 teas in the inventory ledger, so the sale and the return can be
            ' traced: 10 - 2 = 8, then 8 + 1 = 9.
            n.tblinventoryledgers.InsertOnSubmit(New tblinventoryledger With {.Item = tea, .Date = Now, .Type = "Opening", .Purchased = 10, .Available = 10})
            n.SubmitChanges()
        End Using
        Dim p = Open(c)
        Scan(p, "T" & c.Code & "*2")
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        Dim inv = LastSale(c)
        ' The return form is filled once. The bill is chosen by id, one tea is scanned into the
        ' return, and BarButtonItem1 saves it.
        AnswerOnce(Of FrmSaleInvoice_ReturnPOS)(Sub(r)
                                                    r.TextEdit1.EditValue = inv.id
                                                    r.TxtBarcode.Text = "T" & c.Code
                                                    Press(r, "TxtBarcode_KeyDown", Nothing, New KeyEventArgs(Keys.Enter))
                                                    r.BarButtonItem1.PerformClick()
                                                End Sub, Sub() p.SimpleButton36.PerformClick())
        ' Clearing the bill before reading the tiles. The tile's CreditDebit cell is then expected
        ' to show 9 in stock.
        p.btnClear.PerformClick()
        Dim tile = Enumerable.Range(0, p.TileView1.DataRowCount).Single(Function(r) CInt(p.TileView1.GetRowCellValue(r, "id")) = tea)
        Assert.Equal(9.0, CDbl(p.TileView1.GetRowCellValue(tile, "CreditDebit")))
        p.FindForm().Hide()
        Using db As New DataClasses1DataContext
            Dim ret = db.Sale_Invoice_Returns.Single(Function(x) x.Company_Code = c.Company)
            Assert.Equal(inv.Invoice_ID, ret.Invoice_ID)
            Assert.Equal(52.5, CDbl(ret.Grand_Total), 2)
            Assert.Equal(1.0, db.Sale_Invoice_ReturnLists.Single(Function(x) x.Invoice_Code = ret.id).Quantity)
            ' The return credits the customer. The ledger, back at 500 after the paid sale, goes
            ' to 500 + 52.5 = 552.5.
            Assert.Equal(552.5, CDbl(db.Business_Balance_Ledgers.Where(Function(l) l.Identy = c.Customer).OrderByDescending(Function(l) l.id).First().Closing_Balance), 2)
        End Using
        Using n As New NewsDBMLDataContext
            Dim last = n.tblinventoryledgers.Where(Function(l) l.Item = tea).OrderByDescending(Function(l) l.id).First()
            Assert.Equal("Sale Return", last.Type)
            ' The newest inventory row is the return, with 9 available.
            Assert.Equal(9.0, CDbl(last.Available))
        End Using
    End Sub

    <Fact>
    Public Sub ReopenedBillSavesTheChangedQuantityItsStockAndTotalAndARemovedLineGivesStockBack()
        Dim c As New Counter()
        Dim ids As Integer()
        Using db As New DataClasses1DataContext
            db.linqItems.InsertOnSubmit(New linqItem With {.Item_Name = "Biscuit " & c.Code, .SKU_Barcode = "B" & c.Code, .Company_Code = c.Company, .Selling_Price = 20, .IGST = 5, .CGST = 2.5, .SGST = 2.5, .CESS = 0, .Type = "Goods", .Status = True, .Measure = "Pcs", .AskWeight = False})
            db.SubmitChanges()
            ids = {"T", "S", "B"}.Select(Function(k) db.linqItems.Single(Function(i) i.SKU_Barcode = k & c.Code).id).ToArray()
            ' The company is switched to allow bills to be reopened, through the button the reopen
            ' action presses.
            db.ExecuteCommand("update Company set IsSaleReturn = 1 where id = {0}", c.Company)
            Dim part As New linqItem With {.Item_Name = "Tea leaf " & c.Code, .Company_Code = c.Company, .Selling_Price = 5, .IGST = 0, .CGST = 0, .SGST = 0, .CESS = 0, .Type = "Goods", .Status = True}
            db.linqItems.InsertOnSubmit(part) : db.SubmitChanges()
            Dim recipe As New Production_Master With {.P_ItemID = ids(0), .Company_ID = c.Company, .Unit = 1}
            db.Production_Masters.InsertOnSubmit(recipe) : db.SubmitChanges()
            ' The recipe: one tea takes 2 of the tea-leaf part, so selling tea also draws the
            ' part's stock.
            db.Production_Row_Details.InsertOnSubmit(New Production_Row_Detail With {.P_ItemID = recipe.ID, .P_Row_ID = part.id, .Company_ID = c.Company, .Unit = 2})
            db.SubmitChanges()
            ids = ids.Concat({part.id}).ToArray()
        End Using
        Using n As New NewsDBMLDataContext
            For Each id In ids
                ' Opening stock of 10 for each of tea, sugar, biscuit and the part, in that order,
                ' as the final check expects.
                n.tblinventoryledgers.InsertOnSubmit(New tblinventoryledger With {.Item = id, .Date = Now, .Type = "Opening", .Purchased = 10, .Available = 10})
            Next
            n.SubmitChanges()
        End Using
        Dim p = Open(c)
        ScanTeaAndSugar(p, c, "40")
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        Dim inv = LastSale(c)
        ' The record list may still be empty on the first ticks, so the fill returns until it has
        ' rows. It then reopens the first listed bill.
        Dim reopen As Action = Sub() Answer(Of FrmSaleRecord_Print)(Sub(r)
                                                                        If r.GridView1.RowCount = 0 Then Return
                                                                        r.GridView1.FocusedRowHandle = 0
                                                                        r.BtnReturnSale.PerformClick()
                                                                    End Sub, Sub() p.SimpleButton8.PerformClick())
        reopen()
        Assert.Equal(2, p.GridView5.DataRowCount)
        p.GridView5.FocusedRowHandle = 0
        ' Row 0 is the tea. Its quantity is raised from 2 to 3 on the reopened bill.
        Answer(Of ItemQuantity)(Sub(q)
                                    q.TextEdit1.Text = "3"
                                    q.SimpleButton1.PerformClick()
                                End Sub, Sub() Press(p, "GridView5_RowCellClick", p.GridView5, New DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs(0, p.colposweight, MouseButtons.Left, 1)))
        p.GridView5.FocusedRowHandle = 1
        ' The button edit on row 1 removes the sugar line.
        Press(p, "RepositoryItemButtonEdit4_ButtonClick", Nothing, Nothing)
        Scan(p, "B" & c.Code) ' an item added to the saved bill
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        ' Reopened and saved with no change: the sugar's 10 in stock must not be given back twice.
        reopen() ' saved again unchanged: the removed line's stock comes back only once
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        ' A bill from the sale invoice screen has no GST discount on its line, so the line can't be
        ' written back: the cashier is told and the bill stays open for editing.
        SalesTests.NewInvoice(c, 1)
        reopen()
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        ' GblSale still True means the screen stayed in edit mode after the failed save. It and
        ' GblSalesID are reset so later tests start with a new bill.
        Dim stillEditing = GblSale
        GblSale = False : GblSalesID = 0
        Assert.True(stillEditing, "a line that could not be saved ended the edit as if saved")
        p.FindForm().Hide()
        Using db As New DataClasses1DataContext
            Assert.False(db.Sale_Invoice_Item_Lists.Any(Function(l) l.Invoice_Code = inv.id And l.Item = CStr(ids(1))), "the removed line is still saved")
            ' 3 teas at 52.5 give 157.5, and the biscuit at 20 + 5% gives 21. Together that is
            ' 178.5.
            Assert.Equal(178.5, CDbl(db.Sale_Invoices.Single(Function(i) i.id = inv.id).Grand_Total), 2)
            Assert.Equal({3.0, 1.0}, {ids(0), ids(2)}.Select(Function(id) CDbl(db.Sale_Invoice_Item_Lists.Single(Function(l) l.Invoice_Code = inv.id And l.Item = CStr(id)).Quantity)).ToArray())
        End Using
        Using n As New NewsDBMLDataContext
            ' The tea's recipe takes 2 leaves a cup: 2 cups sold and 1 more on the reopened bill.
            Assert.Equal({7.0, 10.0, 9.0, 4.0}, ids.Select(Function(id) CDbl(n.tblinventoryledgers.Where(Function(l) l.Item = id).OrderByDescending(Function(l) l.id).First().Available)).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub CurrentAndClosingBalanceGoBySmsToTheAlertNumber()
        Dim c As New Counter()
        Dim p = Open(c)
        Scan(p, "T" & c.Code)
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        p.FindForm().Hide()
        Using db As New DataClasses1DataContext
            ' The alert number is set after the sale, so only the SMS forms read it.
            db.ExecuteCommand("update Company set Alter_SMS = {0} where id = {1}", "9811111111", c.Company)
        End Using
        ' SentSms returns the message as sent. It is unescaped, and "+" is turned back into a
        ' space, as in form-encoded text.
        Dim current = Uri.UnescapeDataString(SalesTests.SentSms(New FrmPosCurrentSms(Now.Date, NotifyMode.SMS, Nothing))).Replace("+", " ")
        Assert.Contains("to=9811111111", current)
        ' The one cash bill of 52.50 is reported under CASH.
        Assert.Contains("CASH = 52.5", current)
        Dim closing = Uri.UnescapeDataString(SalesTests.SentSms(New FrmPosClosingSms(Now.Date, NotifyMode.SMS, Nothing))).Replace("+", " ")
        Assert.Contains("Tot Invoice = 1", closing)
    End Sub

    <Fact>
    Public Sub ClosingBalanceSmsLeavesItsFormToTheScreensThread()
        Dim s As New SalesTests.Shop()
        SalesTests.NewInvoice(s, 2)
        Using db As New DataClasses1DataContext
            db.ExecuteCommand("update Company set Alter_SMS = {0} where id = {1}", "9811111112", s.Company)
        End Using
        ' The closing-balance SMS is sent with the cross-thread check on, to the number set above.
        SalesTests.SendsWithTheCrossThreadCheckOn(New FrmPosClosingSms(Now.Date, NotifyMode.SMS, Nothing), "9811111112")
    End Sub

    ''' <summary>A shop that sold today from the sales screen but never opened a counter has no closing cash yet: the SMS still goes, with counter cash 0.</summary>
    <Fact>
    Public Sub CurrentBalanceSmsGoesBeforeAnyCounterCash()
        Dim s As New SalesTests.Shop()
        ' Two invoices from the sales screen for a shop with no counter row.
        SalesTests.NewInvoice(s, 2)
        Using db As New DataClasses1DataContext
            db.ExecuteCommand("update Company set Alter_SMS = {0} where id = {1}", "9811111111", s.Company)
        End Using
        Dim current = Uri.UnescapeDataString(SalesTests.SentSms(New FrmPosCurrentSms(Now.Date, NotifyMode.SMS, Nothing))).Replace("+", " ")
        Assert.Contains("to=9811111111", current)
        ' With no register row yet, the counter cash is reported as 0.
        Assert.Contains("Counter Cash = 0", current)
    End Sub

    ''' <summary>
    ''' From the program's start in POS mode (Admin has the Manager and POS rights): sign in, choose the shop, confirm the cash,
    ''' then "Go to Management". The mode selection shows once and the ribbon comes back for the same user and shop.
    ''' </summary>
    <Fact>
    Public Sub GoToManagementOpensTheRibbonOfTheChosenShop()
        ' A second shop for the same user, so the start asks which shop to open.
        Dim other As New SalesTests.Shop() ' a second shop of the user's, so the start asks which one
        Dim c As New Counter()
        ' The connection string and counter files are written where start-up reads them.
        IO.File.WriteAllText(Application.StartupPath & "\SetConnetionString.txt", ConnectionString)
        IO.File.WriteAllText(Application.StartupPath & "\BillingCounter.txt", GblCounterName)
        ' Clearing the user makes start-up ask for sign-in. The check below expects 1 afterwards.
        _UserName = 0
        Dim main = Global.JalteNix.My.MyProject.Forms.Startup
        Dim seen As New HashSet(Of Form), modes = 0, handed = False
        ' Form as T matches every modal form itself, so this fill sees each dialog the start
        ' shows.
        Answer(Of Form)(Sub(f)
                            ' Forms that have been hidden are forgotten, so one shown again is
                            ' treated as new. A form already seen is skipped on later ticks.
                            ' frmHandler is let through each time, because its sales screen
                            ' appears only after the cash is confirmed.
                            seen.RemoveWhere(Function(x) Not x.Visible)
                            If Not seen.Add(f) AndAlso Not TypeOf f Is frmHandler Then Return
                            Dim s = Find(Of Sign_in)(f), p = Find(Of frmPOSMain)(f), sc = TryCast(f, Select_Company)
                            If TypeOf f Is SelectMode Then
                                modes += 1
                                ' The first mode selection presses SimpleButton2 after the tick
                                ' has returned. A second showing is cancelled, and the assert on
                                ' modes then fails.
                                If modes = 1 Then f.BeginInvoke(Sub() DirectCast(f, SelectMode).SimpleButton2.PerformClick()) Else f.DialogResult = DialogResult.Cancel
                            ElseIf s IsNot Nothing Then
                                s.TextEdit1.Text = "Admin" : s.TextEdit2.Text = "Admin" : Press(s, "SimpleButton2_Click", Nothing, Nothing)
                            ElseIf sc IsNot Nothing Then
                                ' The shop is chosen by locating the counter's company id in the
                                ' grid.
                                sc.AdvBandedGridView1.FocusedRowHandle = sc.AdvBandedGridView1.LocateByValue("id", c.Company)
                                f.BeginInvoke(Sub() sc.SimpleButton2.PerformClick())
                            ElseIf TypeOf f Is frmHandler Then
                                ' The button is pressed only once, after the sales screen is found
                                ' inside the handler.
                                If p IsNot Nothing AndAlso Not handed Then handed = True : f.BeginInvoke(Sub() p.SimpleButton11.PerformClick())
                            Else
                                ' Any other dialog, such as the opening-cash confirmation, is
                                ' answered with Yes.
                                f.DialogResult = DialogResult.Yes
                            End If
                        End Sub, Sub()
                                     main.Show()
                                     ' Up to 300 × 200 ms, a minute, waiting for the main form to
                                     ' show again after the hand-over.
                                     For n = 1 To 300
                                         SalesTests.Pump(200)
                                         If handed AndAlso main.Visible Then Exit For
                                     Next
                                     SalesTests.Pump(2000)
                                 End Sub)
        main.Hide()
        Assert.Equal(1, modes)
        Assert.False(main.RibbonPageGroup1.Visible)
        Assert.Equal(1, CInt(_UserName))
        Assert.Equal(c.Company, _CompanyCode)
        ' The title is built from the chosen company's name.
        Assert.Equal(_CompayName & " - Brasatix Pos And Accounting Software", main.Text)
    End Sub

    <Fact>
    Public Sub GiftBandPointsAreCreditedToANamedCustomerOnlyWhileTheSwitchIsOn()
        Dim c As New Counter()
        ' A second buyer named Visitor. Bills made out to it must never earn points.
        Dim visitor As New linqBusiness With {.Business_Name = "Visitor", .User_Name = "Visitor", .Company_Code = c.Company, .Role = "Individual", .State = "Gujarat"}
        Using db As New DataClasses1DataContext
            db.linqBusinesses.InsertOnSubmit(visitor)
            db.SubmitChanges()
            db.ExecuteCommand("update Company set IsGift = 1 where id = {0}", c.Company)
            ' One band: bills from 100 to 1000 earn 10 points. Five teas, 5 × 52.5 = 262.5, fall
            ' in the band.
            db.ExecuteCommand("insert into Set_GiftCardValue (From_Value, To_Value, Point, Company_Code) values (100, 1000, 10, {0})", c.Company)
        End Using
        ' Each pass sells to the named customer, then to Visitor (chosen again after a save); the second pass, with the switch off, adds nothing.
        For Each pass In {1, 2}
            Dim p = Open(c)
            For Each buyer In {c.Customer, visitor.id}
                Scan(p, "T" & c.Code & "*5")
                SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
                ' The bill's Business_Name holds the buyer's id as text.
                Assert.Equal(CStr(buyer), LastSale(c).Business_Name)
            Next
            If pass = 1 Then ' the customer's bill of 300 edited down to 262.50 takes the band's points back
                p.LookUpEdit1.EditValue = c.Customer
                Scan(p, "T" & c.Code & "*5")
                ' Oldvalue is set as if the bill had been 300 before editing.
                ' EditGiftVoucharLedger then works from that against the current 262.5.
                p.GetType().GetField("Oldvalue", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(p, 300.0)
                Press(p, "EditGiftVoucharLedger")
            End If
            p.FindForm().Hide()
            Using db As New DataClasses1DataContext
                ' The same three balances are expected after both passes, so the second pass adds
                ' no row.
                Assert.Equal({0.0, 10.0, 0.0}, db.GiftLedgerDetails.Where(Function(g) g.Identy = c.Customer).OrderBy(Function(g) g.id).Select(Function(g) CDbl(g.Closing_Balance)).ToArray())
                Assert.Equal(0, db.GiftLedgerDetails.Count(Function(g) g.Identy = visitor.id))
                ' The switch is turned off after each pass. The second pass is therefore the
                ' switched-off case.
                db.ExecuteCommand("update Company set IsGift = 0 where id = {0}", c.Company)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ChosenCameraIsStoredForTheCounter()
        Dim c As New Counter()
        Dim p = Open(c)
        p.BarButtonItem10.PerformClick()
        ' The camera list opens on "Generated camera".
        Assert.Equal("Generated camera", p.ComboBoxEdit3.Text)
        Dim box = CType(p.Controls.Find("pictureBox1", True)(0), PictureBox)
        SalesTests.Pump(500)
        Dim shown = box.Image
        SalesTests.Pump(500)
        ' Half a second later the frame shown before has been replaced and disposed. A disposed
        ' GDI+ image throws ArgumentException when asked for its Width.
        Assert.Throws(Of ArgumentException)(Function() shown.Width) ' a frame that was replaced is let go
        p.SimpleButton24.PerformClick()
        p.SimpleButton25.PerformClick()
        p.SimpleButton29.PerformClick()
        p.FindForm().Hide()
        Using db As New NewsDBMLDataContext
            Dim s = db.ImageData_stores.Single(Function(i) i.Company_Id = c.Company)
            ' The stored device is index 0, saved under the counter's name.
            Assert.Equal(0, CInt(s.CaptureDevice))
            Assert.Equal(GblCounterName, s.Counter_Name)
        End Using
    End Sub
    <Fact>
    Public Sub WeightIsReadFromTheScaleThePortSettingNames()
        Dim c As New Counter()
        Dim scale = IO.Path.GetTempFileName()
        ' One reading from the scale, "01250", which the test expects to become a quantity of
        ' 1.25.
        IO.File.WriteAllText(scale, "01250" & vbLf)
        Dim setting = Application.StartupPath & "\PortSetting.txt"
        ' PortSetting.txt names the file to read as the scale.
        IO.File.WriteAllText(setting, scale)
        Try
            Dim p = Open(c)
            SalesTests.Pump(500)
            For i = 0 To p.TileView1.RowCount - 1
                If CStr(p.TileView1.GetRowCellValue(i, "Item Name")) = "Sugar " & c.Code Then p.TileView1.FocusedRowHandle = i
            Next
            ' Clicking the sugar tile reads the weight from the named scale.
            Press(p, "TileView1_ItemClick", p.TileView1, Nothing)
            p.FindForm().Hide()
            Assert.Equal(1.25, CDbl(p.GridView5.GetRowCellValue(0, p.colQuantity)), 3)
        Finally
            ' The setting is deleted in Finally, so later counters do not read this scale.
            IO.File.Delete(setting)
        End Try
    End Sub

    ''' <summary>Bills the tea and the sugar at the counter and returns the sale's id, the number the receipts are printed for.</summary>
    Friend Shared Function BilledTeaAndSugar(c As Counter) As Integer
        Dim p = Open(c)
        ScanTeaAndSugar(p, c, "20")
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        p.FindForm().Hide()
        ' The sale's id is the number the receipt reports are built for.
        Return LastSale(c).id
    End Function

    <Fact>
    Public Sub WithOutGstA5ReceiptReadsInvoiceWithoutTheGstRowsOnAnA5Page()
        Dim c As New Counter()
        Dim r As New POS_Sale_210mm(BilledTeaAndSugar(c))
        Dim csv = IO.Path.GetTempFileName()
        r.ExportToCsv(csv)
        ' Each CSV row is one exported text line. The checks below look for whole rows or rows
        ' that start with a given text.
        Dim rows = IO.File.ReadAllLines(csv)
        Assert.Contains("INVOICE", rows)
        For Each gst In {"TAX INVOICE", "GSTIN", "Taxable Value", "CESS", "CGST", "IGST", "SGST"}
            Assert.DoesNotContain(rows, Function(l) l.Contains(gst))
        Next
        For Each line In {"Tea " & c.Code, "Sugar " & c.Code, "NET AMOUNT"}
            Assert.Contains(rows, Function(l) l.StartsWith(line))
        Next
        ' Report page sizes are in hundredths of an inch. A5, 210 × 148 mm, is 8.27 × 5.83 inches,
        ' so 827 × 583 is an A5 page turned on its side.
        Assert.Equal({827.0F, 583.0F}, r.Pages.Select(Function(pg) {pg.Width, pg.Height}).Single())
    End Sub

    <Fact>
    Public Sub TwoInchReceiptsPrintEveryLabelOnItsOwnLineWithNoTextOverAnother()
        Dim id = BilledTeaAndSugar(New Counter())
        Using g = Drawing.Graphics.FromImage(New Drawing.Bitmap(1, 1))
            ' Inch units at a scale of 0.01 make MeasureString return hundredths of an inch, the
            ' same unit as the bricks' rectangles.
            g.PageUnit = Drawing.GraphicsUnit.Inch : g.PageScale = 0.01F
            For Each r As DevExpress.XtraReports.UI.XtraReport In {New POS_Sale_Report_without_GST1(id), New POS_SaleReport_with_5Pergst_2Inch(id)}
                Dim texts = r.Pages.Single().Bricks.Where(Function(b) b.Kind = "text" AndAlso b.Text <> "").ToList()
                For Each b In texts
                    ' The text must fit inside its brick once the left and right padding are taken
                    ' off.
                    Assert.True(g.MeasureString(b.Text, b.Font).Width <= b.Rect.Width - b.Padding.Left - b.Padding.Right, b.Text & " runs out of its place")
                    ' No other text brick may overlap this one.
                    Assert.DoesNotContain(texts, Function(o) o IsNot b AndAlso o.Rect.IntersectsWith(b.Rect))
                Next
            Next
        End Using
    End Sub

    ''' <summary>The bill's +, -, discount and information buttons keep their designed width as the focus moves between cells and rows.</summary>
    <Fact>
    Public Sub BillLineButtonsKeepTheirWidthAsTheFocusMoves()
        Dim c As New Counter()
        Dim p = Open(c)
        ScanTeaAndSugar(p, c, "20")
        For Each h In {0, 1}
            p.GridView5.FocusedRowHandle = h
            ' The focus is moved through each row's quantity, button and discount columns, with a
            ' pump after each move so the grid repaints.
            For Each col In {p.colQuantity, p.GridColumn15, p.GridColumn14, p.perdiscount}
                p.GridView5.FocusedColumn = col
                SalesTests.Pump(100)
            Next
        Next
        Dim g = Find(Of DataGridView)(p.GridControl2)
        p.FindForm().Hide()
        For Each col In {p.GridColumn15, p.GridColumn14, p.perdiscount, p.GridColumn8}
            ' Each button column must keep a width between 46 and 49, whatever had focus last.
            Assert.InRange(g.Columns(col.Name).Width, 46, 49)
        Next
    End Sub

    ''' <summary>The Grand Total shows in its designed font, colour and alignment.</summary>
    <Fact>
    Public Sub GrandTotalShowsLargeGreenAndRightAligned()
        Dim p = Open(New Counter())
        p.FindForm().Hide()
        ' Hiding the form does not change the label's font, colour or alignment, so they are read
        ' afterwards.
        Assert.Equal(15.75F, p.LabelControl10.Font.Size)
        Assert.Equal(Drawing.Color.Green, p.LabelControl10.ForeColor)
        Assert.Equal(Drawing.ContentAlignment.TopRight, p.LabelControl10.TextAlign)
    End Sub

    ''' <summary>A bill paid part in cash and part by card: each payment is credited on the balance the one before it left.</summary>
    <Fact>
    Public Sub EveryPaymentOfASplitBillIsCreditedOnTheBalanceBeforeIt()
        Dim c As New Counter()
        Dim p = Open(c)
        p.ChkPayOption.Checked = True
        Scan(p, "T" & c.Code)
        p.SimpleButton2.PerformClick()
        p.btn_Cash.PerformClick() : p.txtAmount.Text = "30" : p.btn_ok.PerformClick()
        p.btn_CreditCard.PerformClick() : p.txtAmount.Text = "22.5" : p.btn_ok.PerformClick()
        ' Saving the split bill credits each part as its own ledger row.
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton15.PerformClick())
        p.FindForm().Hide()
        Using db As New DataClasses1DataContext
            Dim rows = db.Business_Balance_Ledgers.Where(Function(l) l.Identy = c.Customer And l.Credit > 0 And l.Type = "Sale Item").OrderBy(Function(l) l.id).ToList()
            ' After the 447.5 left by the bill's debit, 30 in cash gives 477.5, and the 22.5 card
            ' part then reaches 500.
            Assert.Equal({477.5, 500.0}, rows.Select(Function(l) CDbl(l.Closing_Balance)).ToArray())
        End Using
    End Sub

    ''' <summary>A second customer from the same state: the bill carries that customer's GST number.</summary>
    <Fact>
    Public Sub ASecondCustomerFromTheSameStateGivesTheBillHisGstNumber()
        Dim c As New Counter()
        Dim other As Integer
        Using db As New DataClasses1DataContext
            ' A business customer in the same state with a GST number, to be copied onto the bill.
            Dim b As New linqBusiness With {.Business_Name = "Trader " & c.Code, .User_Name = "Trader " & c.Code, .Company_Code = c.Company, .Role = "Business", .State = "Gujarat", .GST_Tin = "24AAAAA0000A1Z5"}
            db.linqBusinesses.InsertOnSubmit(b)
            db.SubmitChanges()
            other = b.id
        End Using
        Dim p = Open(c)
        p.LookUpEdit1.EditValue = other
        Scan(p, "T" & c.Code)
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        p.FindForm().Hide()
        Assert.Equal("24AAAAA0000A1Z5", LastSale(c).GST_Tin)
    End Sub

    <Fact>
    Public Sub ChosenItemLayoutIsTheOneShown()
        Dim c As New Counter()
        Dim p = Open(c)
        ' Layout index 2 shows GridControl7.
        p.CmbLayout.SelectedIndex = 2
        ' Both are read before hiding, because Visible turns False for every child once the form
        ' is hidden.
        Dim third = p.GridControl7.Visible, first = p.GridControl1.Visible
        p.FindForm().Hide()
        Assert.True(third)
        Assert.False(first)
    End Sub

    ''' <summary>A bill paid in two cash parts: the second register row carries on from the first.</summary>
    <Fact>
    Public Sub TwoCashPartsOfOneBillFollowEachOtherInTheRegister()
        Dim c As New Counter()
        Dim p = Open(c)
        p.ChkPayOption.Checked = True
        Scan(p, "T" & c.Code)
        p.SimpleButton2.PerformClick()
        p.btn_Cash.PerformClick() : p.txtAmount.Text = "30" : p.btn_ok.PerformClick()
        ' Both parts are cash, so both go into the cash register.
        p.btn_Cash.PerformClick() : p.txtAmount.Text = "22.5" : p.btn_ok.PerformClick()
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton15.PerformClick())
        p.FindForm().Hide()
        Dim inv = LastSale(c)
        Using db As New DataClasses1DataContext
            Dim rows = db.Tbl_StaffMasters.Where(Function(s) s.Doc_No = inv.Invoice_ID).OrderBy(Function(s) s.ID).ToList()
            Assert.Equal(2, rows.Count)
            ' The second row takes the next serial number.
            Assert.Equal(rows(0).Sr_No + 1, rows(1).Sr_No)
            ' It opens at the 30 the first part left and closes at 30 + 22.5 = 52.5.
            Assert.Equal(30.0, CDbl(rows(1).Opening_Amount), 2)
            Assert.Equal(52.5, CDbl(rows(1).Closing_Amount), 2)
        End Using
    End Sub

    ''' <summary>Two of an item whose price includes GST and carries a discount per piece: the bill is the discounted price twice.</summary>
    <Fact>
    Public Sub TaxInclusiveItemWithAUnitDiscountBillsTheDiscountedPricePerPiece()
        Dim c As New Counter()
        Using db As New DataClasses1DataContext
            ' Soap: 118 with 18% GST included and a discount of 10 a piece.
            db.linqItems.InsertOnSubmit(New linqItem With {.Item_Name = "Soap " & c.Code, .SKU_Barcode = "P" & c.Code, .Company_Code = c.Company, .Selling_Price = 118, .Discount = 10, .Sell_Include_Tax = True, .IGST = 18, .CGST = 9, .SGST = 9, .CESS = 0, .Type = "Goods", .Status = True, .Measure = "Pcs", .AskWeight = False})
            db.SubmitChanges()
        End Using
        Dim p = Open(c)
        Scan(p, "P" & c.Code & "*2")
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        p.FindForm().Hide()
        ' Two pieces at 118 - 10 = 108 each come to 216.
        Assert.Equal(216.0, CDbl(LastSale(c).Grand_Total), 1)
    End Sub

    ''' <summary>Typing part of an item's name in the search box leaves only the tiles of the items so named.</summary>
    <Fact>
    Public Sub ItemSearchShowsOnlyTheItemsWhoseNameHoldsTheText()
        Dim c As New Counter()
        Dim p = Open(c)
        Dim all = p.TileView1.DataRowCount
        p.TextEdit1.Text = "Sugar " & c.Code
        SalesTests.Pump(300)
        Dim found = Enumerable.Range(0, p.TileView1.DataRowCount).Select(Function(h) CStr(p.TileView1.GetRowCellValue(h, "Item Name"))).ToArray()
        p.FindForm().Hide()
        Assert.True(all > 1)
        Assert.Equal({"Sugar " & c.Code}, found)
    End Sub

    ''' <summary>A bill of 52.50 paid in three parts with paise (50.10, 2.20 and 0.20) is settled.</summary>
    <Fact>
    Public Sub ThreePaidPartsWithPaiseSettleTheBill()
        Dim c As New Counter()
        Dim p = Open(c)
        p.ChkPayOption.Checked = True
        Scan(p, "T" & c.Code)
        p.SimpleButton2.PerformClick()
        ' 50.10 + 2.20 + 0.20 = 52.50, the bill's total.
        p.btn_Cash.PerformClick() : p.txtAmount.Text = "50.1" : p.btn_ok.PerformClick()
        p.btn_CreditCard.PerformClick() : p.txtAmount.Text = "2.2" : p.btn_ok.PerformClick()
        p.btn_Cash.PerformClick() : p.txtAmount.Text = "0.2" : p.btn_ok.PerformClick()
        ' Read before the click, because the button shows whether the three parts settle the bill.
        Dim settles = p.SimpleButton15.Enabled
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton15.PerformClick())
        p.FindForm().Hide()
        Assert.True(settles)
        Using db As New DataClasses1DataContext
            Dim inv = LastSale(c)
            Assert.Equal(52.5, CDbl(inv.Grand_Total), 2)
            ' Each part is stored as its own payment row.
            Assert.Equal(3, db.tblPaymentOptions.Count(Function(o) o.Invoice_ID = inv.Invoice_ID))
        End Using
    End Sub

    ''' <summary>A bill of 52.5 (one decimal digit) stores 50 paise as its round-up.</summary>
    <Fact>
    Public Sub ATotalWithOneDecimalDigitStoresItsRoundUp()
        Dim c As New Counter()
        Dim p = Open(c)
        Scan(p, "T" & c.Code)
        SalesTests.Answering(DialogResult.OK, Sub() p.SimpleButton2.PerformClick())
        p.FindForm().Hide()
        ' The 0.50 above 52 is stored in paise, as 50.
        Assert.Equal(50, CInt(LastSale(c).RoundUpValue))
    End Sub

    ''' <summary>The item discount dialog's percent line: a letter typed there leaves it working, and a percent typed then cleared gives no discount.</summary>
    <Fact>
    Public Sub DiscountPercentTakesALetterAndAClearedPercentGivesNoDiscount()
        ' The discount dialog is used on its own, without a bill.
        Using d As New frmdiscountbig
            d.stotal.Text = "150"
            d.sdiscount.Text = "1x"
            ' The KeyUp handler runs on the letter first. It must keep working after that.
            Press(d, "sdiscount_KeyUp", Nothing, New KeyEventArgs(Keys.X))
            d.sdiscount.Text = ""
            Press(d, "sdiscount_KeyUp", Nothing, New KeyEventArgs(Keys.Back))
            ' With the percent box cleared, the discount shown is 0.
            Assert.Equal("0", d.LabelControl9.Text)
        End Using
    End Sub

    ''' <summary>The all-items discount applied with its percent box left empty leaves the bill at full price.</summary>
    <Fact>
    Public Sub AllItemsDiscountWithAnEmptyPercentLeavesTheBillAtFullPrice()
        Dim c As New Counter()
        Dim p = Open(c)
        Scan(p, "T" & c.Code & "*2")
        ' The all-items discount dialog is applied with its percent box left empty.
        Answer(Of FrmDiscountAllItemWisePer)(Sub(d) d.SimpleButton2.PerformClick(), Sub() p.SimpleButton17.PerformClick())
        ' Read before hiding. Row 0's discount cell must stay at 0, so the two teas keep their
        ' full price.
        Dim discount = CDbl(p.GridView5.GetRowCellValue(0, p.GridColumn3))
        p.FindForm().Hide()
        Assert.Equal(0.0, discount, 2)
    End Sub
End Class
