Imports JalteNix
Imports JalteNix.GlobalModule

Public Class PurchaseTests

    ''' <summary>A new company with one supplier (opening balance 100) and one item (opening stock 10), as
    ''' NewCompany, New_Business and Add_New_Item leave them; the company is chosen as Select_Company does.</summary>
    Private Shared Function NewShop(ByRef supplier As Integer, ByRef item As Integer) As Integer
        UseTestDatabase()
        Using db As New DataClasses1DataContext()
            Dim c As New Company With {.CompanyName = "Shop " & Guid.NewGuid().ToString("N").Substring(0, 6), .CompanyState = "Gujarat"}
            db.Companies.InsertOnSubmit(c) : db.SubmitChanges()
            Dim b As New linqBusiness With {.Business_Name = "Supplier", .User_Name = "Ravi", .Role = "Vendor", .Mobile = "9000000002", .State = "Gujarat", .Company_Code = c.id}
            Dim i As New linqItem With {.Item_Name = "Flour", .Measure = "KG", .Type = "Goods", .Purchase_Price = 40, .Cost = 40, .Selling_Price = 50, .CGST = 2.5, .SGST = 2.5, .IGST = 5, .CESS = 0, .Discount = 0, .Company_Code = c.id}
            db.linqBusinesses.InsertOnSubmit(b) : db.linqItems.InsertOnSubmit(i) : db.SubmitChanges()
            db.Business_Balance_Ledgers.InsertOnSubmit(New Business_Balance_Ledger With {.Date = Now, .Type = "Opening", .Credit = 100, .Closing_Balance = 100, .Company_Code = c.id, .Identy = b.id, .Doc_No = "Not Available"})
            db.SubmitChanges()
            Using n As New NewsDBMLDataContext()
                ' The stock opening row goes through the second data context. Its Available of 10
                ' is the running stock that Stock reads back.
                n.tblinventoryledgers.InsertOnSubmit(New tblinventoryledger With {.Date = Now, .Type = "Opening", .Item = i.id, .Purchased = 10, .Available = 10, .Doc_No = "Not available"})
                n.SubmitChanges()
            End Using
            ' These globals are what the forms read to know the current company, counter and user.
            ' Later queries in the tests filter on _CompanyCode.
            _CompanyCode = c.id : _CompanyState = "Gujarat" : GblCounterName = "C1" : _UserName = 1
            supplier = b.id : item = i.id
            Return c.id
        End Using
    End Function

    ''' <summary>Answers each modal dialog the code shows (message boxes, Child's dialogs) with the given button and keeps its text.</summary>
    Private Class Answer
        Implements IDisposable
        Public ReadOnly Texts As New List(Of String)
        Private ReadOnly T As New Windows.Forms.Timer With {.Interval = 100}
        Sub New(Optional result As Windows.Forms.DialogResult = Windows.Forms.DialogResult.OK)
            AddHandler T.Tick, Sub()
                                   ' OpenForms is copied with ToList first. Setting DialogResult
                                   ' closes the modal form, and that changes the collection while
                                   ' the loop is still running over it.
                                   For Each f As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToList()
                                       If f.Modal Then
                                           ' Each entry holds the form's type name, the text of
                                           ' its top-level controls and the current ErrorReport. A
                                           ' failed assertion then shows what the dialog said.
                                           Texts.Add(f.GetType().Name & ": " & String.Join(" ", f.Controls.Cast(Of Windows.Forms.Control).Select(Function(x) x.Text)) & " " & ErrorReport)
                                           f.DialogResult = result
                                       End If
                                   Next
                               End Sub
            T.Start()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            T.Dispose()
        End Sub
    End Class

    ''' <summary>Types a value into a grid cell through its cell editor, as a user does.</summary>
    Private Shared Sub TypeCell(v As DevExpress.XtraGrid.Views.Grid.GridView, col As DevExpress.XtraGrid.Columns.GridColumn, value As Object)
        v.FocusedColumn = col
        v.ShowEditor()
        If v.ActiveEditor IsNot Nothing Then v.ActiveEditor.EditValue = value : v.CloseEditor() Else v.SetRowCellValue(v.FocusedRowHandle, col, value)
        SalesTests.Pump(50)
    End Sub

    ''' <summary>A new purchase invoice typed as a user does: number, supplier, a line picked in the grid, Save.</summary>
    Private Shared Function NewInvoice(supplier As Integer, item As Integer, qty As Double) As Purchase_Invoice
        Using a As New Answer(), f As New New_Purchase_Invoice(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            f.TextEdit1.EditValue = "PI-" & qty
            f.TextEdit2.EditValue = supplier
            ' The panel's first button is pressed before the grid cells are typed into, as a user
            ' would press it.
            f.WindowsUIButtonPanel1.PerformClick(f.WindowsUIButtonPanel1.Buttons(0))
            TypeCell(f.GridView1, f.colItem, item)
            TypeCell(f.GridView1, f.colQuantity, qty)
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            ' An empty Texts means the save raised no dialog at all, whether message box or error.
            Assert.Empty(a.Texts)
        End Using
        Using db As New DataClasses1DataContext()
            Return db.Purchase_Invoices.Where(Function(i) i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).First()
        End Using
    End Function

    ''' <summary>
    ''' Reads the latest inventory ledger row of the item by id, whose Available is the running
    ''' stock. First throws when the item has no ledger row.
    ''' </summary>
    Private Shared Function Stock(item As Integer) As Double
        Using n As New NewsDBMLDataContext()
            Return n.tblinventoryledgers.Where(Function(l) l.Item = item).OrderByDescending(Function(l) l.id).First().Available
        End Using
    End Function

    ''' <summary>
    ''' Reads the latest Closing_Balance of the party in the current company. It throws when the
    ''' party has no ledger row there.
    ''' </summary>
    Private Shared Function Balance(party As Integer) As Double
        Using db As New DataClasses1DataContext()
            Return db.Business_Balance_Ledgers.Where(Function(l) l.Identy = party And l.Company_Code = _CompanyCode).OrderByDescending(Function(l) l.id).First().Closing_Balance
        End Using
    End Function

    ''' <summary>Docks a list screen in a window as the ribbon does and loads its rows.</summary>
    Private Shared Function Host(Of T As Windows.Forms.Control)(list As T) As T
        Dim f As New Windows.Forms.Form
        list.Dock = Windows.Forms.DockStyle.Fill
        f.Controls.Add(list)
        f.Show() : SalesTests.Pump(800)
        Return list
    End Function

    <Fact>
    Public Sub NewPurchaseInvoicePostsStockAndSupplierBalance()
        Dim supplier, item As Integer
        NewShop(supplier, item)
        Dim inv = NewInvoice(supplier, item, 2.5)
        Assert.Equal("PI-2.5", inv.Invoice_ID)
        Assert.Equal(CStr(supplier), inv.Vendor_Name)
        Assert.Equal(105.0, CDbl(inv.Grand_Total), 2)
        Using db As New DataClasses1DataContext()
            Assert.Equal(2.5, db.Purchase_Invoice_Item_Lists.Single(Function(l) l.Invoice_Code = CStr(inv.id)).Quantity)
        End Using
        Assert.Equal(12.5, Stock(item))
        Assert.Equal(205.0, Balance(supplier), 2)
    End Sub

    <Fact>
    Public Sub EditedPurchaseInvoicePostsOnlyTheChangeAndBecomesAnOrder()
        Dim supplier, item As Integer
        NewShop(supplier, item)
        Dim inv = NewInvoice(supplier, item, 2)
        ' EditRecordID is the global that tells the form which saved record to load in edit mode.
        EditRecordID = inv.id
        Using a As New Answer(), f As New New_Purchase_Invoice(Mode.EditRow)
            f.Show() : SalesTests.Pump()
            f.GridView1.FocusedRowHandle = 0
            TypeCell(f.GridView1, f.colQuantity, 3.5)
            ' Focus moves to another column before saving, as when a user leaves the quantity
            ' cell.
            f.GridView1.FocusedColumn = f.colDescription
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Assert.Equal(13.5, Stock(item))
        Assert.Equal(247.0, Balance(supplier), 2)
        Using db As New DataClasses1DataContext()
            Assert.Equal(147.0, CDbl(db.Purchase_Invoices.Single(Function(i) i.id = inv.id).Grand_Total), 2)
        End Using
        EditRecordID = inv.id
        ' The order form in ChangeAttenstion mode loads the invoice named by EditRecordID and
        ' saves it as an order under a new number. The order must carry the same supplier, total
        ' and quantity.
        Using a As New Answer(), f As New FrmNewPurchase_Order1(Mode.ChangeAttenstion)
            f.Show() : SalesTests.Pump()
            f.TextEdit1.EditValue = "PO-1"
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Using db As New DataClasses1DataContext()
            Dim o = db.Purchase_Invoice_Orders.Single(Function(i) i.Company_Code = _CompanyCode)
            Assert.Equal(CStr(supplier), o.Vendor_Name)
            Assert.Equal(147.0, CDbl(o.Grand_Total), 2)
            Assert.Equal(3.5, db.Purchase_Invoice_Order_Lists.Single(Function(l) l.Order_Id = o.id).Quantity)
        End Using
    End Sub

    <Fact>
    Public Sub PurchaseOrderIsWrittenPrintedAndBecomesAnInvoice()
        Dim supplier, item As Integer
        NewShop(supplier, item)
        Using a As New Answer(), f As New FrmNewPurchase_Order(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            f.TextEdit1.EditValue = "PO-7"
            f.TextEdit2.EditValue = supplier
            f.WindowsUIButtonPanel1.PerformClick(f.WindowsUIButtonPanel1.Buttons(0))
            TypeCell(f.GridView1, f.colItem, item)
            TypeCell(f.GridView1, f.colQuantity, 4.5)
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Dim order As Purchase_Invoice_Order
        Using db As New DataClasses1DataContext()
            order = db.Purchase_Invoice_Orders.Single(Function(i) i.Company_Code = _CompanyCode)
            Assert.Equal(189.0, CDbl(order.Grand_Total), 2)
            Assert.Equal(4.5, db.Purchase_Invoice_Order_Lists.Single(Function(l) l.Order_Id = order.id).Quantity)
        End Using
        EditRecordID = order.id
        Using a As New Answer(), f As New FrmNewPurchase_Order(Mode.EditRow)
            f.Show() : SalesTests.Pump()
            ' Edit mode must load exactly the one saved line, not a duplicate of it.
            Assert.Equal(1, f.GridView1.DataRowCount)
            f.GridView1.FocusedRowHandle = 0
            TypeCell(f.GridView1, f.colQuantity, 5)
            f.GridView1.FocusedColumn = f.colDescription
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Using db As New DataClasses1DataContext()
            Assert.Equal(210.0, CDbl(db.Purchase_Invoice_Orders.Single(Function(i) i.id = order.id).Grand_Total), 2)
            Assert.Equal(5.0, db.Purchase_Invoice_Order_Lists.Single(Function(l) l.Order_Id = order.id).Quantity)
        End Using
        Dim report = DevExpress.XtraReports.UI.XtraReport.FromFile("Report\Rpt_PurchaseOrder1.repx", True)
        ' The filter narrows the report to this order, so the exported CSV must contain its
        ' number.
        report.FilterString = "id=" & order.id
        Dim csv = IO.Path.GetTempFileName()
        report.ExportToCsv(csv)
        Assert.Contains("PO-7", IO.File.ReadAllText(csv))
        EditRecordID = order.id
        ' ChangeAttenstion mode on this invoice form loads the order named by EditRecordID and
        ' saves it as invoice PI-70.
        Using a As New Answer(), f As New New_Purchase_Invoice1(Mode.ChangeAttenstion)
            f.Show() : SalesTests.Pump()
            f.TextEdit1.EditValue = "PI-70"
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Using db As New DataClasses1DataContext()
            Dim inv = db.Purchase_Invoices.Single(Function(i) i.Company_Code = _CompanyCode)
            Assert.Equal(CStr(supplier), inv.Vendor_Name)
            Assert.Equal(210.0, CDbl(inv.Grand_Total), 2)
            Assert.Equal(5.0, db.Purchase_Invoice_Item_Lists.Single(Function(l) l.Invoice_Code = CStr(inv.id)).Quantity)
        End Using
        Assert.Equal(15.0, Stock(item))
        Assert.Equal(310.0, Balance(supplier), 2)
        Dim list = Host(New FrmPurchase_Order)
        ' Yes answers the delete confirmation. The order header and all its lines must then be
        ' gone.
        Using a As New Answer(Windows.Forms.DialogResult.Yes)
            SalesTests.Focus(list.GridView1, order.id) : SalesTests.Press(list, "itemRemove_ItemClick") : SalesTests.Pump()
        End Using
        list.FindForm().Dispose()
        Using db As New DataClasses1DataContext()
            Assert.Equal(0, db.Purchase_Invoice_Orders.Count(Function(i) i.id = order.id))
            Assert.Equal(0, db.Purchase_Invoice_Order_Lists.Count(Function(l) l.Order_Id = order.id))
        End Using
    End Sub

    <Fact>
    Public Sub PercentageOnTheTotalDiscountOfAnOrderLineIsTakenOnTheWholeLine()
        Dim supplier, item As Integer
        NewShop(supplier, item)
        Using a As New Answer(), f As New FrmNewPurchase_Order(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            f.TextEdit1.EditValue = "PO-8"
            f.TextEdit2.EditValue = supplier
            f.WindowsUIButtonPanel1.PerformClick(f.WindowsUIButtonPanel1.Buttons(0))
            TypeCell(f.GridView1, f.colItem, item)
            TypeCell(f.GridView1, f.colQuantity, 4.5)
            ' The discount is entered while the Total Discount column has focus. The panel's first
            ' button applies the 10 typed into TextEdit13.
            f.GridView1.FocusedColumn = f.colTotalDiscount
            f.TextEdit13.Text = "10"
            f.WindowsUIButtonPanel5.PerformClick(f.WindowsUIButtonPanel5.Buttons(0))
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Using db As New DataClasses1DataContext()
            Dim order = db.Purchase_Invoice_Orders.Single(Function(i) i.Company_Code = _CompanyCode)
            Assert.Equal(18.0, CDbl(db.Purchase_Invoice_Order_Lists.Single(Function(l) l.Order_Id = order.id).Total_Discount), 2)
            Assert.Equal(170.1, CDbl(order.Grand_Total), 2)
        End Using
    End Sub

    <Fact>
    Public Sub ExpenseCategoryThenLocalExpenseAndPurchasePayment()
        Dim supplier, item As Integer
        NewShop(supplier, item)
        Using a As New Answer(), f As New frmNew_Category_xox(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            f.TextEdit1.EditValue = "Travel"
            ' The subcategory row is added and written through the grid. UpdateCurrentRow commits
            ' it before SimpleButton1 saves.
            f.GridView1.AddNewRow()
            f.GridView1.SetRowCellValue(f.GridView1.FocusedRowHandle, f.colSubCategory, "Fuel")
            f.GridView1.UpdateCurrentRow()
            f.SimpleButton1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Dim cat As Integer
        Using db As New DataClasses1DataContext()
            ' The new category's id is read back with raw SQL so the expense form can be pointed
            ' at it.
            cat = db.ExecuteQuery(Of Integer)("SELECT id FROM tblExpensesCategoryxoxo WHERE [Company Code] = {0} AND CategoryName = 'Travel' AND SubCategory = 'Fuel'", _CompanyCode).Single()
        End Using
        ' The empty-string argument opens the form for a plain expense. BarButtonItem3 saves it.
        Using a As New Answer(), f As New frmNew_Expenses("")
            f.Show() : SalesTests.Pump()
            f.CategoryGridLookUpEdit.EditValue = cat
            f.GridLookUpEdit1.EditValue = supplier
            f.AmountSpinEdit.EditValue = 30
            f.BarButtonItem3.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Dim inv = NewInvoice(supplier, item, 2)
        ' The "Purchase" argument opens the form for a payment against an invoice chosen in
        ' AllPurchasesGridLookUpEdit, and BarButtonItem1 saves it.
        Using a As New Answer(), f As New frmNew_Expenses("Purchase")
            f.Show() : SalesTests.Pump()
            f.AllPurchasesGridLookUpEdit.EditValue = inv.id
            f.AmountSpinEdit.EditValue = 50
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Dim local As Integer
        Using n As New NewsDBMLDataContext()
            ' Ordering by id puts the local expense of 30 first and the payment of 50 second. The
            ' first id is kept for the SMS check.
            Dim ex = n.tblExpenses.Where(Function(e) e.Company_Code = _CompanyCode).OrderBy(Function(e) e.id).ToList()
            Assert.Equal(2, ex.Count)
            Assert.Equal(30.0, CDbl(ex(0).Amount), 2)
            local = ex(0).id
            Assert.Equal(50.0, CDbl(ex(1).Amount), 2)
        End Using
        Assert.Equal(100.0 + 30 + 84 - 50, Balance(supplier), 2)
        Dim register = Host(New frmExpanses)
        ' The refresh method is called late-bound by name. The register must then list both
        ' expenses.
        CallByName(register, "refresh", CallType.Method) : SalesTests.Pump()
        Assert.Equal(2, register.GridView1.RowCount)
        ' Collects every item of every group on the startup form's selected ribbon page. The
        ' Report and Receipt buttons must each have their own drop-down menu.
        Dim buttons = Global.JalteNix.My.MyProject.Forms.Startup.RibbonControl1.SelectedPage.Groups.SelectMany(Function(g) g.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)).Select(Function(l) l.Item).ToList()
        Dim menuOf = Function(caption As String) CType(buttons.Single(Function(i) i.Caption = caption), DevExpress.XtraBars.BarButtonItem).DropDownControl
        Assert.NotSame(menuOf("Report"), menuOf("Receipt"))
        register.FindForm().Dispose()
        ' The expense SMS must go to the supplier's mobile number set up in NewShop.
        Assert.Contains("to=9000000002", SalesTests.SentSms(New frmExprensesNotify(local, NotifyMode.SMS, Nothing)))
    End Sub

    <Fact>
    Public Sub ExpenseGroupGetsNewMasterAndSubCategory()
        Dim supplier, item As Integer
        NewShop(supplier, item)
        Using a As New Answer(), f As New frmAddCategory(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            ' The lookup's second button opens entry of a new master category. The panel's first
            ' button adds the typed name.
            f.LookUpEdit1.PerformClick(f.LookUpEdit1.Properties.Buttons(1))
            f.TextEdit1.EditValue = "Office"
            f.WindowsUIButtonPanel1.PerformClick(f.WindowsUIButtonPanel1.Buttons(0))
            f.LookUpEdit1.ItemIndex = f.DatasetExtra.Master_Category.Rows.Count - 1
            f.LookUpEdit2.PerformClick(f.LookUpEdit2.Properties.Buttons(1))
            f.TextEdit2.EditValue = "Stationery"
            f.WindowsUIButtonPanel2.PerformClick(f.WindowsUIButtonPanel2.Buttons(0))
            f.LookUpEdit2.ItemIndex = f.DatasetExtra.Sub_Category.Rows.Count - 1
            f.SimpleButton1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Using db As New DataClasses1DataContext()
            Assert.Equal(1, db.ExecuteQuery(Of Integer)("SELECT COUNT(*) FROM ExpensesOfCategory e JOIN [Master Category] m ON m.id = e.[Master Category] JOIN [Sub Category] s ON s.id = e.[Sub Category] WHERE e.[Company Code] = {0} AND m.[Master Category] = 'Office' AND s.[Sub Category] = 'Stationery'", _CompanyCode).Single())
        End Using
        Using f As New frmGroup_Category()
            f.Show() : SalesTests.Pump()
            Assert.Equal(1, f.GridView1.RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub BillOfMaterialThenFinishedProductionConsumesIt()
        Dim supplier, flour As Integer
        NewShop(supplier, flour)
        Dim bread As Integer
        Using db As New DataClasses1DataContext()
            Dim i As New linqItem With {.Item_Name = "Bread", .Measure = "KG", .Type = "Goods", .Cost = 0, .Company_Code = _CompanyCode}
            db.linqItems.InsertOnSubmit(i) : db.SubmitChanges() : bread = i.id
        End Using
        ' Both items get a row in tblInventory, with CreditDebit 10 for flour and 0 for bread,
        ' before production forms read them.
        Using t As New DrateNex_OfficeDataSetTableAdapters.tblInventoryTableAdapter()
            Dim inv As New DrateNex_OfficeDataSet.tblInventoryDataTable
            For Each it In {flour, bread}
                Dim r = inv.NewRow() : r("Item") = it : r("Company Code") = _CompanyCode : r("CreditDebit") = If(it = flour, 10, 0) : inv.Rows.Add(r)
            Next
            t.Update(inv)
        End Using
        Using a As New Answer(), f As New Frm_Production(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            f.cmdPItem.EditValue = bread
            f.txtUnititem.EditValue = "1"
            f.cmdPRow.EditValue = flour
            f.txtUnitRow.EditValue = "2"
            f.BtnAdd.PerformClick()
            f.BtnSave.PerformClick() : SalesTests.Pump()
            ' Saving the bill of material shows exactly one dialog.
            Assert.Single(a.Texts)
        End Using
        NewInvoice(supplier, flour, 2.5)
        ' A batch of 2.5 is refused with an error; a raw line whose quantity is cleared fails the save part way, and nothing of it is kept.
        Using a As New Answer(Windows.Forms.DialogResult.Yes), f As New FrmFinishProduction(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            f.cmdPItem.EditValue = bread
            f.txtUnititem.EditValue = "2.5"
            f.BtnSave.PerformClick() : SalesTests.Pump()
            f.txtUnititem.EditValue = "3"
            f.GridView1.SetRowCellValue(0, "Unit", DBNull.Value)
            f.BtnSave.PerformClick() : SalesTests.Pump()
            ' The two refused saves together raise four dialogs, and each is answered Yes.
            Assert.Equal(4, a.Texts.Count)
        End Using
        Using a As New Answer(Windows.Forms.DialogResult.Yes), f As New FrmFinishProduction(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            f.cmdPItem.EditValue = bread
            f.txtUnititem.EditValue = "3"
            f.BtnSave.PerformClick() : SalesTests.Pump()
        End Using
        Assert.Equal(6.5, Stock(flour))
        Assert.Equal(3.0, Stock(bread))
        Using n As New NewsDBMLDataContext()
            ' The last ledger rows record the run itself: flour Sold 6 and bread Purchased 3.
            Assert.Equal(6.0, n.tblinventoryledgers.Where(Function(l) l.Item = flour).OrderByDescending(Function(l) l.id).First().Sold)
            Assert.Equal(3.0, n.tblinventoryledgers.Where(Function(l) l.Item = bread).OrderByDescending(Function(l) l.id).First().Purchased)
        End Using
        Using db As New DataClasses1DataContext()
            ' Finds the finished production of 3 bread so it can be opened in show mode. Its one
            ' raw line must read 6 units, that is 3 × 2.
            EditRecordID = db.ExecuteQuery(Of Integer)("SELECT ID FROM Finished_Production_Master WHERE Company_ID = {0} AND P_ItemID = {1} AND Unit = 3", _CompanyCode, bread).Single()
        End Using
        Using f As New FrmFinishProduction(Mode.show)
            f.Show() : SalesTests.Pump()
            Assert.Equal(1, f.GridView1.RowCount)
            Assert.Equal(6, CInt(f.GridView1.GetRowCellValue(0, "Unit")))
        End Using
        Dim bom As Integer
        ' A production master with no detail rows, inserted directly, so the list must also delete
        ' a row that has nothing under it.
        Dim bare As New Production_Master With {.P_ItemID = flour, .Company_ID = _CompanyCode, .Unit = 1}
        Using db As New DataClasses1DataContext()
            ' Single works here because the bill of material saved above is the company's only row
            ' in that table.
            bom = db.ExecuteQuery(Of Integer)("SELECT ID FROM Producttion_Master WHERE Company_ID = {0}", _CompanyCode).Single()
            db.Production_Masters.InsertOnSubmit(bare) : db.SubmitChanges()
        End Using
        Dim list = Host(New FrmProduction)
        Using a As New Answer(Windows.Forms.DialogResult.Yes)
            SalesTests.Focus(list.GridView1, bom, "ID") : SalesTests.Press(list, "DeleteRecord") : SalesTests.Pump()
            ' A production item without detail rows is deleted and leaves the list as well.
            SalesTests.Focus(list.GridView1, bare.ID, "ID") : SalesTests.Press(list, "DeleteRecord") : SalesTests.Pump()
            Assert.Equal(0, list.GridView1.RowCount)
        End Using
        list.FindForm().Dispose()
        Using db As New DataClasses1DataContext()
            ' Deleting the bill of material must remove its header and its row details.
            Assert.Equal(0, db.ExecuteQuery(Of Integer)("SELECT COUNT(*) FROM Producttion_Master WHERE ID = {0}", bom).Single())
            Assert.Equal(0, db.ExecuteQuery(Of Integer)("SELECT COUNT(*) FROM Production_Row_Detail WHERE P_ItemID = {0}", bom).Single())
        End Using
    End Sub
    <Fact>
    Public Sub PercentageOnTheTotalDiscountOfAnInvoiceLineIsTakenOnTheWholeLine()
        Dim supplier, item As Integer
        NewShop(supplier, item)
        Using a As New Answer(), f As New New_Purchase_Invoice(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            f.TextEdit1.EditValue = "PI-P"
            f.TextEdit2.EditValue = supplier
            f.WindowsUIButtonPanel1.PerformClick(f.WindowsUIButtonPanel1.Buttons(0))
            TypeCell(f.GridView1, f.colItem, item)
            TypeCell(f.GridView1, f.colQuantity, 4.5)
            f.GridView1.FocusedColumn = f.colTotalDiscount
            f.TextEdit13.Text = "10"
            f.WindowsUIButtonPanel5.PerformClick(f.WindowsUIButtonPanel5.Buttons(0))
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Using db As New DataClasses1DataContext()
            Dim inv = db.Purchase_Invoices.Single(Function(i) i.Company_Code = _CompanyCode)
            Assert.Equal(18.0, CDbl(db.Purchase_Invoice_Item_Lists.Single(Function(l) l.Invoice_Code = CStr(inv.id)).Total_Discount), 2)
            Assert.Equal(170.1, CDbl(inv.Grand_Total), 2)
        End Using
    End Sub

    <Fact>
    Public Sub FlatDiscountOnAWeighedInvoiceLineIsApplied()
        Dim supplier, item As Integer
        NewShop(supplier, item)
        Using a As New Answer(), f As New New_Purchase_Invoice(Mode.NewRow)
            f.Show() : SalesTests.Pump()
            f.TextEdit1.EditValue = "PI-W"
            f.TextEdit2.EditValue = supplier
            f.WindowsUIButtonPanel1.PerformClick(f.WindowsUIButtonPanel1.Buttons(0))
            TypeCell(f.GridView1, f.colItem, item)
            TypeCell(f.GridView1, f.colQuantity, 0.5)
            ' The flat discount is entered while col1discount has focus. The panel's first button
            ' applies the 2 typed into TextEdit15.
            f.GridView1.FocusedColumn = f.col1discount
            f.TextEdit15.Text = "2"
            f.WindowsUIButtonPanel7.PerformClick(f.WindowsUIButtonPanel7.Buttons(0))
            f.BarButtonItem1.PerformClick() : SalesTests.Pump()
            Assert.Empty(a.Texts)
        End Using
        Using db As New DataClasses1DataContext()
            Dim inv = db.Purchase_Invoices.Single(Function(i) i.Company_Code = _CompanyCode)
            Assert.Equal(1.0, CDbl(db.Purchase_Invoice_Item_Lists.Single(Function(l) l.Invoice_Code = CStr(inv.id)).Total_Discount), 2)
        End Using
    End Sub
End Class
