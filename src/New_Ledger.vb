' Records a business's balance in a ledger, either as an opening entry or as an adjustment to an
' existing one. The constructor picks the mode: "adjust" stores the business id and hides the
' business picker, while any other mode adds a blank balance row on load. Saving writes the
' balance row through the typed dataset table adapter and the ledger entry through a LINQ data
' context. Credit, the first combo item, raises the closing balance and debit lowers it.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Public Class New_Ledger
    ''' <summary>
    ''' Holds "adjust" only when the constructor was given that mode; otherwise the form opens a new
    ''' balance.
    ''' </summary>
    Dim identy As String
    Dim id As Integer

    ''' <summary>
    ''' Adjust mode adds no row, so only the amount needs input.
    ''' </summary>
    Private Sub New_Ledger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If identy = "adjust" Then
            SpinEdit1.Focus()
        Else
            BusinessBalanceBindingSource.AddNew()

            BusinessLookUpEdit.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Appends an adjustment after the newest ledger entry for the stored business id and current
    ''' company, taking the newest as the highest id.
    ''' </summary>
    Sub Linq_Management()
        Dim db As New DataClasses1DataContext
        Dim lastEntry As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where i.Identy = id And
                                                 i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
        ' With no earlier entry nothing is saved and the form stays open.
        If lastEntry IsNot Nothing Then
            Dim ledgerEntry As New Business_Balance_Ledger
            With ledgerEntry
                .Date = Now
                .Type = "Adjust"
                .Doc_No = "Not Available"
                .Company_Code = _CompanyCode
                .Identy = id
                If ComboBoxEdit1.SelectedIndex = 0 Then
                    .Credit = Val(SpinEdit1.EditValue)
                Else
                    .Debit = Val(SpinEdit1.EditValue)
                End If
                ' The closing balance carries forward: a last closing of 500 with 200 credit gives
                ' 700, with 200 debit gives 300.
                .Closing_Balance = IIf(ComboBoxEdit1.SelectedIndex = 0, Val(lastEntry.Closing_Balance + CDbl(SpinEdit1.Text)), Val(lastEntry.Closing_Balance + -CDbl(SpinEdit1.Text)))
            End With
            db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
            db.SubmitChanges()
            Me.Close()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If identy = "adjust" Then
            ' A zero amount is refused before any ledger lookup.
            If SpinEdit1.Text <> 0 Then
                Linq_Management()
            Else
                Msg("Please Enter Balance")
                SpinEdit1.Focus()
            End If
        Else
            If BusinessLookUpEdit.Text <> "" Then
                Try
                    ' Stamps the current company on the bound row before validation and update.
                    SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Company Code", _CompanyCode)
                    Me.Validate()
                    Me.BusinessBalanceBindingSource.EndEdit()
                    Me.Business_BalanceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business_Balance)
                Catch ex As Exception
                    ErrorMessage(ex)
                    ' If the balance row fails to save, no opening ledger entry is written.
                    Exit Sub
                End Try
                Dim db As New DataClasses1DataContext
                Dim a As New Business_Balance_Ledger
                With a
                    .Date = Now
                    .Type = "Opening"
                    .Note = "Opening with " + SpinEdit1.Text.ToString + IIf(ComboBoxEdit1.SelectedIndex = 0, " Credit", " Debit")
                    .Doc_No = "Not Available"
                    .Company_Code = _CompanyCode
                    .Identy = CInt(Val(BusinessLookUpEdit.EditValue))
                    If ComboBoxEdit1.SelectedIndex = 0 Then
                        .Credit = Val(SpinEdit1.EditValue)
                    Else
                        .Debit = Val(SpinEdit1.EditValue)
                    End If
                    ' An opening has no prior balance, so the closing balance is the amount
                    ' itself, negated for debit: 200 debit gives -200.
                    .Closing_Balance = IIf(ComboBoxEdit1.SelectedIndex = 0, Val(SpinEdit1.Text), Val(-CDbl(SpinEdit1.Text)))
                End With
                db.Business_Balance_Ledgers.InsertOnSubmit(a)
                db.SubmitChanges()
                Me.Close()
            Else
                Msg("Please Select Ledger Name")
                BusinessLookUpEdit.Focus()
            End If
        End If
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        ' A zero amount has no direction, so the combo is locked back to credit.
        If SpinEdit1.EditValue = 0 Then
            ComboBoxEdit1.Enabled = False
            ComboBoxEdit1.SelectedIndex = 0
        Else
            ComboBoxEdit1.Enabled = True
        End If
    End Sub

    Sub New(modeness As String, idddd As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        ' Loads the business list for the current company; adjust mode then refills it by the
        ' given id.
        Business1TableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business1, _CompanyCode)
        If modeness = "adjust" Then
            Business1TableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Business1, idddd)
            Me.Text = "Adjust Balance"
            ' Shrinks the form and lifts the button by 25 to close the gap left by the hidden
            ' business field.
            Me.Height -= 25
            SimpleButton1.Top -= 25
            ItemForBusiness.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem1.Text = "Amount"
            identy = "adjust"
            id = idddd
            BusinessLookUpEdit.EditValue = id
        End If

    End Sub
End Class
