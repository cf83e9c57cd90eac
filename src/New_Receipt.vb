' A Windows form that creates, edits or deletes one receipt for the current company and posts
' matching rows to the business and bank balance ledgers. The constructor picks its work from the
' mode. New mode loads the lookup tables, adds a receipt row and gives it a generated number. Edit
' and delete modes load the receipt by EditRecordID and keep its amount in OldValue. Saving
' happens from the button, from Ctrl+S, or by itself when a delete-mode form is shown. It
' renumbers a new receipt from the last stored one, writes the ledger rows, then updates the
' company counter and the receipt inside one TransactionScope.
Imports System.Text

Public Class New_Receipt
    ''' <summary>
    ''' Letters of the last stored receipt number, gathered on a new-receipt save alongside numbers.
    ''' </summary>
    Dim characters As New StringBuilder
    ''' <summary>
    ''' Digits of the last stored receipt number, filled only on a new-receipt save when a receipt
    ''' exists. Both ledger methods test whether it is empty to choose how they build Doc_No.
    ''' </summary>
    Dim numbers As New StringBuilder
    ''' <summary>
    ''' Filled on save with one "0" per _InvoiceLength and used as a custom numeric format, so a
    ''' length of 5 formats 42 as "00042".
    ''' </summary>
    Dim zeroPattern As New StringBuilder
    Dim gmode As Mode
    ''' <summary>
    ''' Receipt amount as loaded in edit or delete mode. In edit mode its difference from the new
    ''' amount decides whether the ledgers get a credit or a debit.
    ''' </summary>
    Dim OldValue As Double = 0
    Public Sub New(ByVal Mode As Mode)

        ' This call is required by the designer.
        gmode = Mode
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Select Case Mode
            ' The company row is loaded first because GETCODE reads and bumps its counter through
            ' CompanyBindingSource. The new receipt row must exist before the date and number are
            ' set on it.
            Case Mode.NewRow

                Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                Me.BanksTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ReceiptBindingSource.AddNew()
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "[Date]", Now())
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number", GETCODE())
            ' Only the receipt and lookups are loaded here; the receipt's bound values stay on the
            ' form for the automatic save.
            Case Mode.DeleteRow
                Me.BanksTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ReceiptTableAdapter.FillBy(DrateNex_OfficeDataSet.Receipt, EditRecordID)
                OldValue = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Amount")
                ' Delete mode saves as soon as the form is shown (closing it inside the constructor
                ' would dispose it before Child shows it), so the receipt is removed and reversed
                ' without the user touching the form.
                AddHandler Me.Shown, Sub() SimpleButton1_Click(Nothing, Nothing)
            ' Editing disables three layout items, so those values stay as loaded, and the amount
            ' is the main thing changed.
            Case Mode.EditRow
                LayoutControlItem4.Enabled = False
                LayoutControlItem3.Enabled = False
                LayoutControlItem1.Enabled = False
                Me.BanksTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks, _CompanyCode)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)

                ReceiptTableAdapter.FillBy(DrateNex_OfficeDataSet.Receipt, EditRecordID)
                OldValue = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Amount")
            ' These two modes do no loading beyond InitializeComponent.
            Case Mode.ChangeAttenstion
            Case Mode.Adjust
        End Select
    End Sub
    ''' <summary>
    ''' Builds a zero pattern of _InvoiceLength digits, reads the company's "New Receipt Last" with
    ''' Val, writes back that value plus one, and returns the prefix plus the formatted number. With
    ''' length 4 and a stored 41, it stores 42 and returns the prefix plus "0042". The local
    ''' zeroPattern shadows the field, which stays untouched.
    ''' </summary>
    Function GETCODE()
        Dim i As Integer
        Dim zeroPattern As New StringBuilder
        For i = 1 To _InvoiceLength
            zeroPattern.Append("0")
        Next
        Dim lastNumber As Integer
        lastNumber = Val(GetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last"))
        SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", lastNumber + 1)
        Return _NewReceiptPrefix + String.Format("{0:" & zeroPattern.ToString & "}", lastNumber + 1)
    End Function
    ''' <summary>
    ''' The bank lookup can be used only while the box is ticked.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            LayoutControlItem3.Enabled = True
        Else
            LayoutControlItem3.Enabled = False
        End If
    End Sub

    Private Sub CheckEdit1_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit1.MouseHover
        FlyHelp(CheckEdit1, FlyOutMode.ViaControll, DevExpress.Utils.BeakPanelBeakLocation.Right, "If this amount comes in bank directly," + vbNewLine + "then select bank also")
    End Sub

    ''' <summary>
    ''' Validation is skipped in delete mode because the save runs on its own when the form is
    ''' shown. The order is: renumber (new only), ledgers, company counter, receipt row.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If DxValidationProvider1.Validate() = True Or gmode = Mode.DeleteRow Then
            WaitStart()
            If gmode = Mode.NewRow Then
                Dim db = New DataClasses1DataContext
                ' The newest stored receipt for this company, by highest id, is the base for the
                ' number. A receipt saved by someone else after this form opened is therefore
                ' counted.
                Dim lastReceipt = (From i In db.tblReceipts Where i.CompanyCode = _CompanyCode Select i Order By i.id Descending).FirstOrDefault
                Dim n As Integer
                For n = 1 To _InvoiceLength
                    zeroPattern.Append("0")
                Next
                If Not lastReceipt Is Nothing Then
                    ' Every digit in the stored number is joined, including any digits in the
                    ' prefix, and letters are kept apart. For example, digits "00041" give 41, and
                    ' 41 + 1 = 42 is formatted with the zero pattern.
                    For Each c As Char In lastReceipt.ReceiptNumber
                        If [Char].IsNumber(c) Then
                            numbers.Append(c)
                        Else
                            If [Char].IsLetter(c) Then
                                characters.Append(c)
                            End If
                        End If
                    Next

                    ' This overwrites the counter value GETCODE set when the form opened. If no
                    ' receipt exists, the GETCODE number stays and numbers remains empty.
                    SetCurrentRowValueViaBinding(CompanyBindingSource, "New Receipt Last", CDbl(numbers.ToString()) + 1)
                    SetCurrentRowValueViaBinding(ReceiptBindingSource, "[Receipt Number]", _NewReceiptPrefix + String.Format("{0:" & zeroPattern.ToString & "}", CDbl(numbers.ToString()) + 1))
                End If
            End If
            ' A bank picked and then unticked is not kept on a new receipt, so a later edit or
            ' delete adjusts no bank that was never credited.
            If gmode = Mode.NewRow AndAlso Not CheckEdit1.Checked Then SetCurrentRowValueViaBinding(ReceiptBindingSource, "Account Name", DBNull.Value)
            ' Both ledgers are written and submitted, each through its own data context on the
            ' receipt's connection, before the receipt row is saved further down. They are kept only
            ' when the receipt row saves; otherwise the whole save is rolled back.
            Using scope As New Transactions.TransactionScope
                ' Both ledger methods read the form's current values and OldValue, so they run
                ' before the receipt row is changed or removed.
                BusinessLedger()
                BankLedger()
                ' Company, counter name and user are stamped on the receipt just before it is
                ' saved.
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "Company Code", _CompanyCode)
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "Counter_Name", GblCounterName)
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "User_ID", _UserName)
                ' The company counter is saved and reloaded here. An exception in this block is
                ' caught and ignored, and the receipt save still proceeds.
                Try
                    Me.Validate()
                    CompanyBindingSource.EndEdit()
                    ' Using the receipt adapter's connection keeps this update on the same
                    ' connection as the ledger contexts and the receipt.
                    Me.CompanyTableAdapter.Connection = Me.ReceiptTableAdapter.Connection
                    Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
                    Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
                    Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                Catch ex As Exception

                End Try

                ' The row is removed only after the ledger reversals were built from its
                ' still-bound values.
                If gmode = Mode.DeleteRow Then
                    ReceiptBindingSource.RemoveCurrent()
                End If
                Try
                    Me.Validate()
                    ReceiptBindingSource.EndEdit()
                    Me.ReceiptTableAdapter.Update(Me.DrateNex_OfficeDataSet.Receipt)
                    ' The scope is completed only after the receipt update succeeds. If it throws,
                    ' the scope ends uncompleted, so the ledger rows and counter change are not
                    ' kept.
                    scope.Complete()
                Catch ex As Exception
                    scope.Dispose()
                    ErrorMessage(ex)
                End Try
            End Using
            ' The form closes whether or not the save succeeded; a failure has already been shown
            ' by ErrorMessage.
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Runs only when a bank value is set and, for a new receipt, the bank checkbox is ticked.
    ''' Unticking the checkbox disables the lookup and leaves its value in place.
    ''' </summary>
    Sub BankLedger()
        If Not IsDBNull(LookUpEdit2.EditValue) AndAlso (CheckEdit1.Checked OrElse gmode <> Mode.NewRow) Then
            Dim context = New DataClasses1DataContext(ReceiptTableAdapter.Connection)
            Dim ledgercontext = context.Bank_Balance_Ledgers
            Dim latestrecord As Bank_Balance_Ledger
            ' The newest ledger row for this bank and company, by highest id, carries the running
            ' closing balance. If there is none, no bank row is written.
            latestrecord = (From i In ledgercontext Where i.identy = Val(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
            If Not latestrecord Is Nothing Then
                Dim newrecord = New Bank_Balance_Ledger
                With newrecord
                    ' A new receipt credits the full amount: closing 1000 plus amount 250 gives
                    ' 1250.
                    If gmode = Mode.NewRow Then
                        .Date = DateDateEdit.DateTime
                        .Type = "Payment"
                        .note = AmountSpinEdit.Text.ToString + " Rupees credit added"
                        ' While numbers is empty, the receipt row's own number is used. Otherwise
                        ' the number is rebuilt as prefix plus the stored digits plus one, the
                        ' same value the save put on the receipt.
                        If numbers.ToString = "" Then
                            .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                        Else
                            .Doc_No = _NewReceiptPrefix + String.Format("{0:" & zeroPattern.ToString & "}", CDbl(numbers.ToString()) + 1)
                        End If

                        .Company_Code = _CompanyCode
                        .identy = Val(LookUpEdit2.EditValue)
                        .Credit = Val(AmountSpinEdit.EditValue)
                        .Closing_Balance = Convert.ToDouble(latestrecord.Closing_Balance) + Val(AmountSpinEdit.EditValue)
                    End If
                    ' An edit posts only the difference. With OldValue 500 and a new 300, it
                    ' debits 200 and closing 1000 becomes 800. Equal amounts take the debit branch
                    ' with 0, and a row is still written.
                    If gmode = Mode.EditRow Then
                        .Date = DateDateEdit.DateTime
                        .Type = "Payment Adjust"
                        If OldValue < Val(AmountSpinEdit.EditValue) Then
                            Dim addition As Double
                            addition = Val(AmountSpinEdit.EditValue) - OldValue
                            .Credit = addition
                            .note = addition.ToString + " Adjust credit by Edit"
                            .Closing_Balance = Convert.ToDouble(latestrecord.Closing_Balance) + addition
                        Else
                            Dim subtraction As Double
                            subtraction = OldValue - Val(AmountSpinEdit.EditValue)
                            .Debit = subtraction
                            .note = subtraction.ToString + " Adjust debit by Edit"
                            .Closing_Balance = Convert.ToDouble(latestrecord.Closing_Balance) + (-subtraction)

                        End If
                        If numbers.ToString = "" Then
                            .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                        Else
                            .Doc_No = _NewReceiptPrefix + String.Format("{0:" & zeroPattern.ToString & "}", CDbl(numbers.ToString()) + 1)
                        End If
                        .Company_Code = _CompanyCode
                        .identy = Val(LookUpEdit2.EditValue)
                    End If
                    ' A delete debits the full amount, reversing the credit posted when the
                    ' receipt was created.
                    If gmode = Mode.DeleteRow Then
                        .Date = DateDateEdit.DateTime
                        .Type = "Payment Return Adjust"
                        .Debit = Val(AmountSpinEdit.EditValue)
                        .note = AmountSpinEdit.EditValue.ToString + " Adjust debit by Edit"
                        .Closing_Balance = Convert.ToDouble(latestrecord.Closing_Balance) + (-Val(AmountSpinEdit.EditValue))

                        If numbers.ToString = "" Then
                            .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                        Else
                            .Doc_No = _NewReceiptPrefix + String.Format("{0:" & zeroPattern.ToString & "}", CDbl(numbers.ToString()) + 1)
                        End If
                        .Company_Code = _CompanyCode
                        .identy = Val(LookUpEdit2.EditValue)
                    End If
                End With
                context.Bank_Balance_Ledgers.InsertOnSubmit(newrecord)
                context.SubmitChanges()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirrors BankLedger for the business picked in LookUpEdit1, with no checkbox or DBNull check,
    ''' so it runs on every save. It also writes nothing when that business has no earlier ledger
    ''' row.
    ''' </summary>
    Private Sub BusinessLedger()
        Dim context = New DataClasses1DataContext(ReceiptTableAdapter.Connection)
        Dim ledgercontext = context.Business_Balance_Ledgers
        Dim latestrecord As Business_Balance_Ledger
        latestrecord = (From i In ledgercontext Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        If Not latestrecord Is Nothing Then
            Dim newrecord = New Business_Balance_Ledger
            With newrecord
                If gmode = Mode.NewRow Then
                    .Date = DateDateEdit.DateTime
                    .Type = "Payment"
                    .Note = AmountSpinEdit.Text.ToString + " Rupees credit added"
                    If numbers.ToString = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                    Else
                        .Doc_No = _NewReceiptPrefix + String.Format("{0:" & zeroPattern.ToString & "}", CDbl(numbers.ToString()) + 1)
                    End If

                    .Company_Code = _CompanyCode
                    .Identy = Val(LookUpEdit1.EditValue)
                    .Credit = Val(AmountSpinEdit.EditValue)
                    .Closing_Balance = Convert.ToDouble(latestrecord.Closing_Balance) + Val(AmountSpinEdit.EditValue)
                End If
                If gmode = Mode.EditRow Then
                    .Date = DateDateEdit.DateTime
                    .Type = "Payment Adjust"
                    If OldValue < Val(AmountSpinEdit.EditValue) Then
                        Dim addition As Double
                        addition = Val(AmountSpinEdit.EditValue) - OldValue
                        .Credit = addition
                        .Note = addition.ToString + " Adjust credit by Edit"
                        .Closing_Balance = Convert.ToDouble(latestrecord.Closing_Balance) + addition
                    Else
                        Dim subtraction As Double
                        subtraction = OldValue - Val(AmountSpinEdit.EditValue)
                        .Debit = subtraction
                        .Note = subtraction.ToString + " Adjust debit by Edit"
                        .Closing_Balance = Convert.ToDouble(latestrecord.Closing_Balance) + (-subtraction)

                    End If
                    If numbers.ToString = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                    Else
                        .Doc_No = _NewReceiptPrefix + String.Format("{0:" & zeroPattern.ToString & "}", CDbl(numbers.ToString()) + 1)
                    End If
                    .Company_Code = _CompanyCode
                    .Identy = Val(LookUpEdit1.EditValue)
                End If
                If gmode = Mode.DeleteRow Then
                    .Date = DateDateEdit.DateTime
                    .Type = "Payment Return Adjust"
                    .Debit = Val(AmountSpinEdit.EditValue)
                    .Note = AmountSpinEdit.EditValue.ToString + " Adjust debit by Edit"
                    .Closing_Balance = Convert.ToDouble(latestrecord.Closing_Balance) + (-Val(AmountSpinEdit.EditValue))

                    If numbers.ToString = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number")
                    Else
                        .Doc_No = _NewReceiptPrefix + String.Format("{0:" & zeroPattern.ToString & "}", CDbl(numbers.ToString()) + 1)
                    End If
                    .Company_Code = _CompanyCode
                    .Identy = Val(LookUpEdit1.EditValue)
                End If
            End With
            context.Business_Balance_Ledgers.InsertOnSubmit(newrecord)
            context.SubmitChanges()
        End If
    End Sub
    Private Sub New_Receipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shows the picked business's latest closing balance, or "0.00" when it has no ledger row. It
    ''' uses a fresh context on the default connection, and any exception leaves the label as it
    ''' was.
    ''' </summary>
    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        Try
            If LookUpEdit1.EditValue <> 0 Then

                Dim latestrecord As Business_Balance_Ledger
                latestrecord = (From i In New DataClasses1DataContext().Business_Balance_Ledgers Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                If latestrecord Is Nothing Then
                    LblPayment.Text = "0.00"
                    Exit Sub
                End If
                LblPayment.Text = Convert.ToDouble(latestrecord.Closing_Balance)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+S saves through the same path as the button, and Ctrl+X closes the form.
    ''' </summary>
    Private Sub New_Receipt_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Failures are appended to log.txt under the Setting folder of the startup path. The
            ' entry holds the exception text and the stack trace from its last "c" onward.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Receipt MyBase.KeyDown " + Environment.NewLine + ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
