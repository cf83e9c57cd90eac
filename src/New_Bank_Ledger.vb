' This form records a bank's opening balance or adjusts its current balance, depending on the mode
' given to the constructor. The constructor stores that mode in identy, and the click handler and
' Load handler branch on it. In adjust mode the click handler calls Linq_Management, which appends
' an "Adjust" ledger row carried on from the newest existing row. Otherwise it saves the bound
' Bank_Balance row through the table adapter and then inserts an "Opening..." ledger row.
Imports DevExpress
Public Class New_Bank_Ledger
    ''' <summary>
    ''' Adds an "Adjust" row whose closing balance is the previous closing balance plus a credit or
    ''' minus a debit, for example 500 with DR 200 gives 300.
    ''' </summary>
    Sub Linq_Management()
        Dim db As New DataClasses1DataContext
        With db.Bank_Balance_Ledgers
            ' Takes the newest ledger row (highest id) for this bank and company as the base
            ' balance; a bank with no row yet starts from 0.
            Dim balance As Bank_Balance_Ledger =
.OrderByDescending(Function(i) i.id).Where(Function(i) i.identy = Val(BankNameTextEdit.EditValue) And i.Company_Code = _CompanyCode).Select(Function(i) i).FirstOrDefault
            Dim last As Double = If(balance Is Nothing, 0, Val(balance.Closing_Balance))
            Dim bank As New Bank_Balance_Ledger
            With bank
                .Date = Now
                .Type = "Adjust"
                .Doc_No = "Not Available"
                .Company_Code = _CompanyCode
                .identy = Val(BankNameTextEdit.EditValue)
                ' Only the text "CR" counts as a credit; any other combo text is booked as a debit
                ' with a negated amount.
                If ComboBoxEdit1.Text = "CR" Then
                    .Credit = Val(SpinEdit1.Text)
                    .Closing_Balance = last + Val(SpinEdit1.Text)
                Else
                    .Debit = Val(SpinEdit1.Text)
                    .Closing_Balance = last + Val(-SpinEdit1.Text)
                End If
            End With
            db.Bank_Balance_Ledgers.InsertOnSubmit(bank)
            db.SubmitChanges()
            Me.Close()
        End With

    End Sub

    ''' <summary>
    ''' Chooses the save path by the mode the constructor stored; only adjust mode rejects a zero
    ''' amount.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If identy = "adjust" Then
            If SpinEdit1.Text <> 0 Then
                Linq_Management()
            Else
                Msg("Please Enter Balance")
                SpinEdit1.Focus()
            End If
        Else
            Try
                If BankNameTextEdit.Text <> "" Then
                    ' The company code goes into the current row before Validate and EndEdit, so
                    ' it is committed with the row that Update then writes.
                    SetCurrentRowValueViaBinding(Me.BankBalanceBindingSource, "Company Code", _CompanyCode)
                    Me.Validate()
                    Me.BankBalanceBindingSource.EndEdit()
                    Me.Bank_BalanceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Bank_Balance)
                    Dim db As New DataClasses1DataContext
                    Dim ob As New Bank_Balance_Ledger
                    With ob
                        .identy = Val(BankNameTextEdit.EditValue)
                        .Company_Code = _CompanyCode
                        .Date = Now
                        .Type = "Opening..."
                        .Doc_No = "Not Available"
                        ' The opening row's closing balance is the amount itself, not added to any
                        ' earlier row; a debit is stored as negative.
                        If ComboBoxEdit1.Text = "CR" Then
                            .Credit = Val(SpinEdit1.Text)
                            .Closing_Balance = Val(SpinEdit1.Text)
                        Else
                            .Debit = Val(SpinEdit1.Text)
                            .Closing_Balance = Val(-SpinEdit1.Text)
                        End If

                    End With
                    db.Bank_Balance_Ledgers.InsertOnSubmit(ob)
                    db.SubmitChanges()
                    Me.Close()
                Else
                    Msg("Please Select Bank Name")
                    BankNameTextEdit.Focus()
                End If
            Catch ex As Exception
                ErrorMessage(ex)
            End Try
        End If


    End Sub
    ''' <summary>
    ''' These are set only by the adjust-mode constructor, so otherwise identy stays unset and the
    ''' handlers take the opening path.
    ''' </summary>
    Dim identy As String, id As Integer
    ''' <summary>
    ''' A zero amount locks the CR/DR choice back to the first entry.
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        If SpinEdit1.EditValue = 0 Then
            ComboBoxEdit1.Enabled = False
            ComboBoxEdit1.SelectedIndex = 0
        Else
            ComboBoxEdit1.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' In adjust mode the form shrinks by 25 pixels and hides the bank picker, and recordId becomes
    ''' the bank's EditValue, which the ledger lookup and insert use.
    ''' </summary>
    Sub New(modeness As String, recordId As Integer)
        InitializeComponent()
        Me.Banks1TableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks1, _CompanyCode)
        If modeness = "adjust" Then
            Me.Text = "Adjust Balance"
            Me.Height = Me.Height - 25
            Me.SimpleButton1.Top = SimpleButton1.Top - 25

            ItemForBankName.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem1.Text = "Amount"
            identy = "adjust"
            id = recordId
            BankNameTextEdit.EditValue = id
        End If
    End Sub

    ''' <summary>
    ''' Opening mode starts a new bound row for the user to fill in; adjust mode only focuses the
    ''' amount.
    ''' </summary>
    Private Sub New_Bank_Ledger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If identy <> "adjust" Then
            Me.BankBalanceBindingSource.AddNew()
            BankNameTextEdit.Focus()

        Else
            SpinEdit1.Focus()
        End If
    End Sub

End Class
