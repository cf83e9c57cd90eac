' Creates a prepaid card master record with an opening balance, or records an adjustment to an
' existing card's balance, depending on the Mode passed to the constructor. The constructor fills
' two company-filtered SQL data sources, then either starts a new bound row or loads the record
' for EditRecordID. Saving (button or Ctrl+S) in Adjust mode checks the user's adjust password and
' inserts a ledger row holding the new running balance. In NewRow mode it rejects duplicate card
' numbers, writes the master through the table adapter, then calls SaveLedgerByLINQ for the
' opening ledger row. Combo index 0 means credit; any other index means debit, which is stored
' with a negative sign.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors

Public Class FrmPreCardEntry
    ''' <summary>
    ''' Set once by the constructor; it selects which branch of the save handler runs.
    ''' </summary>
    Public gloabmode As Mode

    ''' <summary>
    ''' Inserts the opening ledger row, whose CreditDebit equals the amount, negated for a debit.
    ''' For example, 50 as a debit stores Debit 50 and CreditDebit -50. It is called only after the
    ''' master update has run.
    ''' </summary>
    Public Sub SaveLedgerByLINQ()
        Dim db As New NewsDBMLDataContext
        Dim rec = New PerCard_listDetail()
        With rec
            .PreCardNo = txtPreCardNo.Text
            If ComboBoxEdit1.SelectedIndex = 0 Then
                .Credit = Convert.ToDouble(SpinEdit1.EditValue)

            Else
                .Debit = Convert.ToDouble(SpinEdit1.EditValue)

            End If
            If ComboBoxEdit1.SelectedIndex = 0 Then
                .CreditDebit = Convert.ToDouble(SpinEdit1.EditValue)

            Else
                .CreditDebit = -Convert.ToDouble(SpinEdit1.EditValue)

            End If
            .PreCard_Date = Now()
            .Type = "Opening"
            .Counter_Name = GblCounterName
            .User_ID = _UserName
            .Company_ID = _CompanyCode
            .Doc_No = "Not available"

        End With

        db.PerCard_listDetails.InsertOnSubmit(rec)
        db.SubmitChanges()
    End Sub

    Public Sub New(ByVal formMode As Mode)
        gloabmode = formMode
        ' This call is required by the designer.
        InitializeComponent()
        ' The XpoProvider prefix tells the DevExpress data source which database provider to use
        ' with the stored connection string.
        SqlDataSource1.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString()
        ' Each query's first parameter is the company code, so the lists hold only the current
        ' company's rows.
        Me.SqlDataSource1.Queries(0).Parameters(0).Value = _CompanyCode
        Me.SqlDataSource1.Fill()
        SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" & My.Settings.DrateNex_OfficeConnectionString()
        Me.SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
        Me.SqlDataSource2.Fill()
        ' NewRow adds an empty bound row to fill in; any other mode loads the existing master by
        ' EditRecordID and company.
        If formMode = Mode.NewRow Then
            PrecardMasterBindingSource.AddNew()

        Else
            PrecardMasterTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.PrecardMaster, EditRecordID, _CompanyCode)
        End If
        ' An adjustment keeps the card number fixed and shrinks the form.
        If formMode = Mode.Adjust Then
            txtPreCardNo.Enabled = False

            Me.Height = 205
        End If
    End Sub
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If gloabmode = Mode.Adjust Then
            If txtPreCardNo.Text <> "" Then
                Try
                    Dim db9 As New NewsDBMLDataContext
                    ' A login row must match both the current user id and the typed adjust
                    ' password; if none matches, the save stops.
                    Dim li As TblLogin = (From i In db9.TblLogins Where i.Adjust_Pwd = txtPassword.Text And i.id = _UserName Order By i.UserName Descending Select i).FirstOrDefault()
                    If li Is Nothing Then
                        MessageBox.Show("Password is incorrect")
                        Exit Sub
                    Else
                        Using db99 As New NewsDBMLDataContext
                            ' The ledger row with the highest id carries the card's running
                            ' balance. If the card has no ledger row, reading CreditDebit raises
                            ' an exception that the Catch reports.
                            Dim CreditDebit As Double? = (From i In db99.PerCard_listDetails Where i.PreCardNo = txtPreCardNo.Text And i.Company_ID = _CompanyCode Order By i.id Descending Select i).FirstOrDefault().CreditDebit
                            Dim rec1 = New PerCard_listDetail()
                            With rec1

                                .PreCardNo = txtPreCardNo.Text

                                If ComboBoxEdit1.SelectedIndex = 0 Then
                                    .Credit = Convert.ToDouble(SpinEdit1.EditValue)
                                    ' New balance is the previous balance plus or minus the
                                    ' amount. For example, previous 100 with credit 30 gives 130,
                                    ' and with debit 30 gives 70. A null previous balance converts
                                    ' to 0.
                                    .CreditDebit = Convert.ToDouble(CreditDebit) + Convert.ToDouble(SpinEdit1.EditValue)
                                Else
                                    .Debit = Convert.ToDouble(SpinEdit1.EditValue)
                                    .CreditDebit = Convert.ToDouble(CreditDebit) - Convert.ToDouble(SpinEdit1.EditValue)
                                End If
                                .PreCard_Date = Now()
                                .Type = "Adjust"
                                .Doc_No = "Not available"
                                .Counter_Name = GblCounterName
                                .User_ID = _UserName
                                .Company_ID = _CompanyCode
                            End With
                            db99.PerCard_listDetails.InsertOnSubmit(rec1)
                            db99.SubmitChanges()
                        End Using
                    End If
                    Me.Close()
                Catch ex As Exception
                    ErrorMessage(ex)
                End Try
            End If
        End If
        ' The new-record branch runs only when every validation rule on the form passes.
        If DxValidationProvider1.Validate() Then
            If gloabmode = Mode.NewRow Then
                Try
                    Dim db As New NewsDBMLDataContext
                    ' An id of 0 means no master row exists for this card number and company; any
                    ' other id means a duplicate.
                    If (From i In db.PrecardMasters Where i.PreCardNo = txtPreCardNo.Text And i.CompanyId = _CompanyCode Select i.id).FirstOrDefault() <> 0 Then
                        txtPreCardNo.Focus()
                        Msg("Item Already Existed!")
                        Exit Sub
                    End If

                    If ComboBoxEdit1.SelectedIndex = 0 Then
                        ' The master's CreditDebit follows the same sign convention as the ledger
                        ' row.
                        SetCurrentRowValueViaBinding(PrecardMasterBindingSource, "CreditDebit", SpinEdit1.EditValue)

                    Else
                        SetCurrentRowValueViaBinding(PrecardMasterBindingSource, "CreditDebit", -SpinEdit1.EditValue)

                    End If
                    SetCurrentRowValueViaBinding(PrecardMasterBindingSource, "CompanyId", _CompanyCode)
                    ' Validate and EndEdit push pending control edits into the DataSet row before
                    ' Update writes it.
                    Me.Validate()
                    Me.PrecardMasterBindingSource.EndEdit()
                    Me.PrecardMasterTableAdapter.Update(Me.DrateNex_OfficeDataSet.PrecardMaster)
                    ' The ledger row uses a separate LINQ context after the master update. If it
                    ' fails, the Catch reports the error and the form stays open.
                    SaveLedgerByLINQ()

                    Me.Close()
                Catch ex As Exception
                    ErrorMessage(ex)
                End Try
            End If
        End If
    End Sub
    Private Sub CheckEdit1_MouseLeave(sender As Object, e As EventArgs)
        FlyHelpClose()
    End Sub
    Private Sub frmNew_Inventory_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+S runs the same save path as the button; Ctrl+X closes the form.
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch EX As Exception
            ' Errors are appended to log.txt in the Setting folder under the startup path.
            Call File.AppendAllText(Application.StartupPath() & "\\Setting\\log.txt", Environment.NewLine & "AddMeasurement MyBase.KeyDown " & Environment.NewLine & EX.ToString & EX.StackTrace.Substring(EX.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        ' A zero amount forces the credit choice and locks it, since the direction changes nothing
        ' for zero.
        If SpinEdit1.EditValue = 0 Then
            ComboBoxEdit1.Enabled = False
            ComboBoxEdit1.SelectedIndex = 0

        Else
            ComboBoxEdit1.Enabled = True

        End If
    End Sub
End Class
