' Collects one new expense entry, either as a payment against a purchase or as a local expense,
' and saves it together with matching ledger rows. The constructor picks the mode from its Action
' argument, loads the company row, shows the layout items for that mode, fills that mode's data
' source and adds a blank expense row whose ID comes from GETCODE. Picking a purchase or a
' business copies the amount, party and balance into the editors. Each toolbar button calls save
' with a type label. save rebuilds the expense ID from the latest stored expense, fills the
' remaining columns, writes ledger rows through LINQ to SQL contexts, then commits the expense row
' through the table adapter and closes the form.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Text
Imports System.Threading.Tasks
Imports DevExpress.Utils

Public Class frmNew_Expenses

    Dim characters As New StringBuilder
    Dim numbers As New StringBuilder
    ''' <summary>
    ''' Holds one "0" per digit of _InvoiceLength and serves as the numeric format for expense IDs;
    ''' GETCODE appends to it, and save clears it before rebuilding it.
    ''' </summary>
    Dim zeroPattern As New StringBuilder
    ''' <summary>
    ''' Numeric part of the latest stored expense ID, parsed in save.
    ''' </summary>
    Dim Invoice_ID As Integer = 0
    ''' <summary>
    ''' Mode passed to the constructor; save reads it to choose between the purchase ledger path and
    ''' the local ledger path.
    ''' </summary>
    Dim act As String
    Private Sub AllPurchasesGridLookUpEdit_EditValueChanged(sender As Object, e As EventArgs) Handles AllPurchasesGridLookUpEdit.EditValueChanged

        ' The amount defaults to the selected purchase's grand total, so the whole purchase is
        ' paid unless the user edits it.
        AmountSpinEdit.EditValue = AllPurchasesGridLookUpEdit.Properties.View.GetFocusedRowCellValue(colGrandTotal)
        TextEdit1.Text = AllPurchasesGridLookUpEdit.Properties.View.GetFocusedRowCellValue(colVendorName)
        LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        ' Setting EditValue raises GridLookUpEdit1_EditValueChanged, which overwrites TextEdit1
        ' and refreshes the balance label. So TextEdit1 ends up with that handler's value, not the
        ' vendor name set just above.
        GridLookUpEdit1.EditValue = AllPurchasesGridLookUpEdit.Properties.View.GetFocusedRowCellValue(colBusiness_id)
        LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

    End Sub

    Private Sub frmNew_Expenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        GridMajorProperty(GridLookUpEdit1View, True, GridDesign.Advanced, True)
        GridMajorProperty(Me.GridView1, True, GridDesign.SimpleWithHeader, True)

        ' The delegate passed to Task.Run only calls Invoke, so the file read and both fills still
        ' run on the UI thread. Load returns before they finish.
        Task.Run(Sub()
                     Me.Invoke(
                         Sub()
                             ' The relative path resolves against the process's current directory.
                             ' Each line of the file becomes one bank choice.
                             Dim lines = System.IO.File.ReadAllLines("Banks.txt")
                             For Each line In lines
                                 ComboBoxEdit2.Properties.Items.Add(line)
                             Next

                             SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
                             SqlDataSource3.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString

                             ' Both lookups are filtered by the current company code through their
                             ' first query parameter, which must be set before Fill.
                             SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
                             SqlDataSource2.Fill()

                             SqlDataSource3.Queries(0).Parameters(0).Value = _CompanyCode
                             SqlDataSource3.Fill()

                         End Sub)

                 End Sub)


    End Sub

    Public Sub New(ByVal Action As String)
        ' This call is required by the designer.
        act = Action
        InitializeComponent()
        ' Loads the company row that GETCODE reads and updates through CompanyBindingSource. This
        ' must run before the AddNew block at the end of the constructor.
        Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
        ' Add any initialization after the InitializeComponent() call.

        If Action = "Purchase" Then
            ItemForAllPurchases.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
            SqlDataSource1.Fill()

            ' Each mode hides a different set of layout items, so the form shrinks by a fixed
            ' amount: 45 in purchase mode, 20 otherwise.
            Me.Height -= 45
        Else
            LayoutControlItem2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            ItemForCategory.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            SqlDataSource4.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource4.Queries(0).Parameters(0).Value = _CompanyCode
            SqlDataSource4.Fill()

            Me.Height -= 20
            lblPay.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
        ' Starts the single expense row this form edits. save later completes it and commits it
        ' with the table adapter.
        TblExpensesBindingSource.AddNew()
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Date", Now)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Amount", 1)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Expense ID", GETCODE())
    End Sub
    ''' <summary>
    ''' Builds an expense ID from the company's "New Expense Last" counter and writes the
    ''' incremented counter back into the company row. For example, with _InvoiceLength 5 and a
    ''' counter of 41, the counter becomes 42 and the result is _NewExpensePrefix followed by
    ''' "00042".
    ''' </summary>
    Function GETCODE()

        For i = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next

        Dim Newcustomer_prefix As Integer = Val(GetCurrentRowValueViaBinding(Me.CompanyBindingSource, "New Expense Last"))
        SetCurrentRowValueViaBinding(Me.CompanyBindingSource, "New Expense Last", Newcustomer_prefix + 1)
        Return _NewExpensePrefix & (String.Format("{0:" & zeroPattern.ToString & "}", Newcustomer_prefix + 1))
    End Function
    Private Sub CheckEdit1_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit1.MouseHover
        FlyHelp(sender, FlyOutMode.ViaControll, BeakPanelBeakLocation.Right, "We'll add credit after debit directly.")
    End Sub
    ''' <summary>
    ''' Adds a debit row to the chosen party's business ledger when a payment against a purchase is
    ''' saved. The party is Val(TextEdit1.Text), and the previous balance is the company's row for
    ''' that party with the highest id. If the party has no earlier row, nothing is inserted.
    ''' </summary>
    Sub LinqForPurchases()
        Dim db As New DataClasses1DataContext()

        Dim BusList As Business_Balance_Ledger = db.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(TextEdit1.Text) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault


        If BusList IsNot Nothing Then

            Dim newbusinesslist As New Business_Balance_Ledger
            newbusinesslist.Date = DateDateEdit.DateTime
            newbusinesslist.Type = "Expenses"
            newbusinesslist.Note = AmountSpinEdit.Text.ToString() & " Rupees paid and now debited"
            newbusinesslist.Doc_No = GetCurrentRowValueViaBinding(Me.TblExpensesBindingSource, "Expense ID")
            newbusinesslist.Company_Code = _CompanyCode
            newbusinesslist.Identy = Val(TextEdit1.Text)
            newbusinesslist.Debit = Val(AmountSpinEdit.EditValue)
            ' The new closing balance is the previous one minus the amount, rounded to 2 places.
            ' For example, 1500.50 minus 200 gives 1300.5.
            newbusinesslist.Closing_Balance = Math.Round(Convert.ToDouble(BusList.Closing_Balance) + Val(-AmountSpinEdit.EditValue), 2)
            db.Business_Balance_Ledgers.InsertOnSubmit(newbusinesslist)
            db.SubmitChanges()

        End If
    End Sub
    ''' <summary>
    ''' Adds a bank ledger row for the bank chosen in LookUpEdit1. It returns early when no bank is
    ''' chosen, and inserts nothing if that bank has no earlier row for the company.
    ''' </summary>
    Sub BankLedgerForPurchase()
        Dim db As New DataClasses1DataContext()
        If LookUpEdit1.Text = "" Then Exit Sub


        Dim BusList As Bank_Balance_Ledger

        BusList = db.Bank_Balance_Ledgers.Where(Function(i) i.identy = LookUpEdit1.EditValue And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault

        If BusList IsNot Nothing Then

            Dim newbusinesslist As New Bank_Balance_Ledger
            newbusinesslist.Date = DateDateEdit.DateTime
            newbusinesslist.Type = "Expenses"
            newbusinesslist.note = AmountSpinEdit.Text.ToString() & " Rupees paid and now debited"
            newbusinesslist.Doc_No = GetCurrentRowValueViaBinding(Me.TblExpensesBindingSource, "Expense ID")
            newbusinesslist.Company_Code = _CompanyCode
            newbusinesslist.identy = Val(LookUpEdit1.EditValue)
            newbusinesslist.Credit = Val(AmountSpinEdit.EditValue)
            ' The amount is recorded as Credit, yet it is subtracted from the bank's latest
            ' closing balance, again rounded to 2 places.
            newbusinesslist.Closing_Balance = Math.Round(Convert.ToDouble(BusList.Closing_Balance) + Val(-AmountSpinEdit.EditValue), 2)
            db.Bank_Balance_Ledgers.InsertOnSubmit(newbusinesslist)
            db.SubmitChanges()

        End If
    End Sub

    ''' <summary>
    ''' Completes and commits the expense row. what becomes the Type column and comes from the
    ''' toolbar buttons.
    ''' </summary>
    Sub save(ByVal what As String)

        Dim db As New NewsDBMLDataContext()
        Dim i As tblExpense


        ' Reads the company's most recently inserted expense so the new ID continues from the
        ' stored sequence, not from the constructor's counter.
        i = db.tblExpenses.Where(Function(i1) i1.Company_Code = _CompanyCode).OrderByDescending(Function(i1) i1.id).FirstOrDefault

        zeroPattern.Clear()
        For k = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next
        If i IsNot Nothing Then
            Dim Invoice As String = i.ExpenseID

            ' Strips the prefix and converts the rest to Integer. For example, prefix "EX" and
            ' "EX00041" give 41.
            Invoice_ID = (Invoice.Substring(_NewExpensePrefix.Length))
            ' Invoice_ID.ToString + 1 is numeric addition here, so "41" + 1 gives 42. That value
            ' becomes the new counter and, formatted with zeroPattern, the digits of the new ID:
            ' "00042".
            SetCurrentRowValueViaBinding(Me.CompanyBindingSource, "New Expense Last", Invoice_ID.ToString + 1)


            SetCurrentRowValueViaBinding(TblExpensesBindingSource, "[Expense ID]", _NewExpensePrefix & (String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID.ToString + 1)))

        End If


        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Type", what)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Company Code", _CompanyCode)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Counter_Name", GblCounterName)
        SetCurrentRowValueViaBinding(TblExpensesBindingSource, "User_ID", _UserName)

        ' Purchase mode writes a business debit and a bank entry; the other mode writes only the
        ' business ledger entry.
        If act = "Purchase" Then
            SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Payment Against Purchase", True)

            LinqForPurchases()
            BankLedgerForPurchase()

        Else
            SetCurrentRowValueViaBinding(TblExpensesBindingSource, "Payment Against Purchase", False)

            LinqForLocal()

        End If

        ' The ledger rows above were already submitted through their own data contexts. An
        ' exception in this block leaves them stored while the expense row stays uncommitted.
        Try

            ' Validate pushes any pending editor value into the binding, and EndEdit then closes
            ' the current row, before Update sends it to the database.
            Me.Validate()

            TblExpensesBindingSource.EndEdit()
            Me.TblExpensesTableAdapter.Update(Me.DatasetExtra.tblExpenses)
            Me.Close()

        Catch ex As Exception
            ' Logs the message and the tail of the stack trace, from its last "c" onward, to
            ' Setting\log.txt under the startup folder, then shows the error.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Expenses  Save Function" & Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        save("Un-Billed")
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        save("With GST")
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        save("Without GST")
    End Sub

    ''' <summary>
    ''' Shows the selected business's latest closing balance in LblPayment, or "0.00" when that
    ''' business has no ledger row for the company. It also copies the business id into TextEdit1,
    ''' which the ledger methods read.
    ''' </summary>
    Private Sub GridLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles GridLookUpEdit1.EditValueChanged
        Dim db As New DataClasses1DataContext()
        TextEdit1.Text = GridLookUpEdit1.Properties.View.GetFocusedRowCellValue(colid)

        If GridLookUpEdit1.Text <> "" Then


            Dim BusList As Business_Balance_Ledger = db.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(GridLookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault
            If BusList Is Nothing Then
                LblPayment.Text = "0.00"
            Else
                LblPayment.Text = Convert.ToDouble(BusList.Closing_Balance)


            End If


        End If
    End Sub
    ''' <summary>
    ''' Bank version of LinqForLocal. The first row adds the amount to the latest closing balance,
    ''' unrounded.
    ''' </summary>
    Sub BankLedgerForLocal()
        Dim db As New DataClasses1DataContext()
        If LookUpEdit1.Text = "" Then Exit Sub


        Dim BusList As Bank_Balance_Ledger

        BusList = db.Bank_Balance_Ledgers.Where(Function(i) i.identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault

        If BusList IsNot Nothing Then

            Dim newbusinesslist As New Bank_Balance_Ledger
            newbusinesslist.Date = DateDateEdit.DateTime
            newbusinesslist.Type = "Expenses"
            newbusinesslist.note = AmountSpinEdit.Text.ToString() & " Rupees paid"
            newbusinesslist.Doc_No = GetCurrentRowValueViaBinding(Me.TblExpensesBindingSource, "Expense ID")
            newbusinesslist.Company_Code = _CompanyCode
            newbusinesslist.identy = Val(LookUpEdit1.EditValue)
            newbusinesslist.Credit = Val(AmountSpinEdit.EditValue)
            newbusinesslist.Closing_Balance = Convert.ToDouble(BusList.Closing_Balance) + Val(AmountSpinEdit.EditValue)
            db.Bank_Balance_Ledgers.InsertOnSubmit(newbusinesslist)
            db.SubmitChanges()

            If CheckEdit1.Checked = True Then
                newbusinesslist = New Bank_Balance_Ledger
                newbusinesslist.Date = DateDateEdit.DateTime
                newbusinesslist.Type = "Expenses"
                newbusinesslist.note = AmountSpinEdit.Text.ToString() & " Rupees paid + debited also"
                newbusinesslist.Doc_No = GetCurrentRowValueViaBinding(Me.TblExpensesBindingSource, "Expense ID")
                newbusinesslist.Company_Code = _CompanyCode
                newbusinesslist.identy = Val(LookUpEdit1.EditValue)
                newbusinesslist.Credit = Val(AmountSpinEdit.EditValue)
                ' Both rows start from the same earlier balance, not a chained one. With a
                ' previous balance of 1000 and an amount of 100, the first row closes at 1100 and
                ' this one at 900.
                newbusinesslist.Closing_Balance = Convert.ToDouble(BusList.Closing_Balance) + Val(-AmountSpinEdit.EditValue)
                db.Bank_Balance_Ledgers.InsertOnSubmit(newbusinesslist)
                db.SubmitChanges()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Credits the chosen business in local expense mode, adding the amount to its latest closing
    ''' balance and rounding to 2 places. When CheckEdit1 is checked, it adds a second row with the
    ''' amount subtracted. Both rows start from the same earlier balance, so 500 plus or minus 50
    ''' gives 550 and 450.
    ''' </summary>
    Private Sub LinqForLocal()
        Dim db As New DataClasses1DataContext()

        Dim BusList As Business_Balance_Ledger = db.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(TextEdit1.Text) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault

        If BusList IsNot Nothing Then

            Dim newbusinesslist As New Business_Balance_Ledger
            newbusinesslist.Date = DateDateEdit.DateTime
            newbusinesslist.Type = "Expenses"
            newbusinesslist.Note = AmountSpinEdit.Text.ToString() & " Rupees paid"
            newbusinesslist.Doc_No = GetCurrentRowValueViaBinding(Me.TblExpensesBindingSource, "Expense ID")
            newbusinesslist.Company_Code = _CompanyCode
            newbusinesslist.Identy = Val(TextEdit1.Text)
            newbusinesslist.Credit = Val(AmountSpinEdit.EditValue)
            newbusinesslist.Closing_Balance = Math.Round(Convert.ToDouble(BusList.Closing_Balance) + Val(AmountSpinEdit.EditValue), 2)
            db.Business_Balance_Ledgers.InsertOnSubmit(newbusinesslist)
            db.SubmitChanges()
            If CheckEdit1.Checked = True Then
                newbusinesslist = New Business_Balance_Ledger
                newbusinesslist.Date = DateDateEdit.DateTime
                newbusinesslist.Type = "Expenses"
                newbusinesslist.Note = AmountSpinEdit.Text.ToString() & " Rupees paid + debited also"
                newbusinesslist.Doc_No = GetCurrentRowValueViaBinding(Me.TblExpensesBindingSource, "Expense ID")
                newbusinesslist.Company_Code = _CompanyCode
                newbusinesslist.Identy = Val(TextEdit1.Text)
                newbusinesslist.Credit = Val(AmountSpinEdit.EditValue)
                newbusinesslist.Closing_Balance = Math.Round(Convert.ToDouble(BusList.Closing_Balance) + Val(-AmountSpinEdit.EditValue), 2)
                db.Business_Balance_Ledgers.InsertOnSubmit(newbusinesslist)
                db.SubmitChanges()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the Plus button opens the category list. Afterwards the category source is refilled for
    ''' the current company, so categories added there can be picked.
    ''' </summary>
    Private Sub CategoryGridLookUpEdit_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles CategoryGridLookUpEdit.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Child(New frmCategory_List_xox, False)
            SqlDataSource4.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString
            SqlDataSource4.Queries(0).Parameters(0).Value = _CompanyCode
            SqlDataSource4.Fill()
        End If
    End Sub
End Class
