' Handles one Business record through a form opened in one of three modes: adding a new row,
' deleting a row, or editing a row. The mode and role passed to the constructor are kept in
' fields, and the Load handler later reads them to prefill the Role column. Saving starts from the
' button click or Ctrl+S, which checks the GST Tin and then calls save. For a new record, save can
' also create a Business_Balance row and an opening ledger entry. Every caught error is appended
' to a log file under the startup folder.
Imports System.IO

Public Class New_Business
    ''' <summary>
    ''' Set only in NewRow mode. In that mode the Load handler reads 0 as "Business" and 1 as
    ''' "Individual".
    ''' </summary>
    Dim roledefault As Integer
    ''' <summary>
    ''' Stores the constructor's mode so that save and the Load handler can tell a new record from
    ''' an existing one.
    ''' </summary>
    Dim def As Mode = Nothing
    Sub New(ByVal Mode As Mode, ByVal Role As Integer)

        ' Stored before InitializeComponent so the mode is available to everything that runs
        ' afterwards.
        def = Mode

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Select Case Mode
            Case Mode.NewRow

                ' Adds a blank Business row that the bound editors fill in. The Role value is only
                ' kept for now and is applied to the row in the Load handler.
                BusinessBindingSource.AddNew()
                roledefault = Role
            Case Mode.DeleteRow

                ' In delete and edit modes, Role is passed to FillBy as its filter value.
                ' RemoveCurrent then acts on the first loaded row.
                Me.BusinessTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Business, Role)

                ' Removes the row and writes the deletion to the database straight away, without
                ' showing the form for input.
                Me.BusinessBindingSource.RemoveCurrent()
                Try
                    Me.Validate()
                    BusinessBindingSource.EndEdit()
                    BusinessTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business)
                    Me.Close()
                Catch ex As Exception
                    ErrorMessage(ex)
                    ' The log entry holds a label, the message, and the stack trace from its last
                    ' "c" onward. If the trace has no "c", LastIndexOf returns -1 and Substring
                    ' throws.
                    File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\" & "Setting" & "\\" & "log.txt", Environment.NewLine + "New Business initialize" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try

            Case Mode.EditRow
                ' Hides LayoutControlItem14 when an existing row is being edited.
                LayoutControlItem14.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Me.BusinessTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Business, Role)

        End Select

    End Sub
    Sub save()
        ' Stamps the current company code on the row before it is written, so a new row is filed
        ' under the company that is logged in.
        SetCurrentRowValueViaBinding(BusinessBindingSource, "Company Code", _CompanyCode)
        Try

            Me.Validate()
            BusinessBindingSource.EndEdit()
            ' If this update fails, the error is logged and the form stays open, so the user can
            ' correct the data and try again.
            BusinessTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business)

        Catch ex As Exception
            ErrorMessage(ex)
            File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\" & "Setting" & "\\" & "log.txt", Environment.NewLine + "New Business Save Function" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Exit Sub
        End Try
        ' Balance rows are only created for new records, and only when CheckEdit1 is ticked.
        If def = Mode.NewRow Then
            If CheckEdit1.Checked Then
                BusinessBalanceBindingSource.AddNew()
                SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Company Code", _CompanyCode)
                ' Links the balance row to the Business id read back from the binding after the
                ' Update above.
                SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Business", GetCurrentRowValueViaBinding(BusinessBindingSource, "id"))
                Try
                    Me.Validate()
                    BusinessBalanceBindingSource.EndEdit()
                    Business_BalanceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business_Balance)
                Catch ex As Exception
                    ErrorMessage(ex)
                    File.AppendAllText(System.Windows.Forms.Application.StartupPath & "\\" & "Setting" & "\\" & "log.txt", Environment.NewLine + "New Business Save New" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                    Exit Sub
                End Try

                ' The opening entry is written through a separate LINQ data context, not through
                ' the dataset, so it is submitted on its own.
                Dim context As New DataClasses1DataContext()
                Dim openingEntry As New Business_Balance_Ledger()

                With openingEntry
                    .Date = Now
                    .Type = "Opening"
                    ' Worked example: SpinEdit1 = 500 and ComboBoxEdit1 index 1 give the note
                    ' "Opening with 500 Debit" and Debit = 500.
                    .Note = "Opening with " + SpinEdit1.Text.ToString() + IIf(ComboBoxEdit1.SelectedIndex = 0, " Credit", " Debit")
                    .Doc_No = "Not Available"
                    .Company_Code = _CompanyCode
                    .Identy = CInt(Val(GetCurrentRowValueViaBinding(BusinessBindingSource, "id")))
                    If ComboBoxEdit1.SelectedIndex = 0 Then
                        .Credit = Val(SpinEdit1.EditValue)
                    Else
                        .Debit = Val(SpinEdit1.EditValue)
                    End If
                    ' Index 0 (Credit) keeps the amount positive and any other index makes it
                    ' negative. With 500 as a debit, Closing_Balance is -500.
                    .Closing_Balance = IIf(ComboBoxEdit1.SelectedIndex = 0, Val(SpinEdit1.Text), Val(-SpinEdit1.Text))
                End With
                context.Business_Balance_Ledgers.InsertOnSubmit(openingEntry)
                context.SubmitChanges()
            End If
        End If

        Me.Close()

    End Sub

    Private Sub New_Business_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim context As New DataClasses1DataContext()
        ' Loads every state name from Stbltates into the State combo box.
        Dim States = (From i In context.Stbltates Select i)
        For Each row In States
            StateComboBoxEdit.Properties.Items.Add(row.State)
        Next

        TabbedControlGroup1.SelectedTabPageIndex = 0
        Mask(TextEdit1, EnumMask.UserName)
        Mask(MobileTextEdit, EnumMask.Phone)
        Mask(TextEdit3, EnumMask.UserName)
        Mask(TextEdit8, EnumMask.Gmail)
        If def = Mode.NewRow Then
            ' A role value other than 0 or 1 leaves the Role column unset, but the index is still
            ' passed to the combo box below.
            If roledefault = 0 Then
                SetCurrentRowValueViaBinding(BusinessBindingSource, "Role", "Business")
            ElseIf roledefault = 1 Then
                SetCurrentRowValueViaBinding(BusinessBindingSource, "Role", "Individual")
            End If
            RoleImageComboBoxEdit.SelectedIndex = roledefault
        End If
        ' Loads only the business groups of the current company into the group lookup.
        TblBusinessGroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblBusinessGroup, _CompanyCode)
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' The validation provider must pass first. After that, the GST rules depend on the current
        ' row's Role value.
        If DxValidationProvider1.Validate = True Then

            If GetCurrentRowValueViaBinding(BusinessBindingSource, "Role").ToString = "Business" Then
                ' A Business record needs a GST Tin. Both an empty value and "0" count as missing.
                If GetCurrentRowValueViaBinding(BusinessBindingSource, "GST Tin").ToString = "0" Or GetCurrentRowValueViaBinding(BusinessBindingSource, "GST Tin").ToString = "" Then
                    Msg("GST Number not fill up")
                    Exit Sub
                End If
                Dim context001 As New DataClasses1DataContext()
                ' Looks for another business in the same company with the same GST Tin. The
                ' current row's id is excluded, so an edited record does not match itself.
                Dim Prd = (From i In context001.linqBusinesses Where i.Company_Code = _CompanyCode And i.id.ToString <> GetCurrentRowValueViaBinding(BusinessBindingSource, "id").ToString And i.GST_Tin = GetCurrentRowValueViaBinding(BusinessBindingSource, "GST Tin").ToString).FirstOrDefault
                If Not Prd Is Nothing Then
                    Msg("GST Tin number already available.")
                    Exit Sub

                End If
            Else 'If Individual
                ' Individual records are saved with an empty GST Tin.
                SetCurrentRowValueViaBinding(BusinessBindingSource, "GST Tin", "")
            End If

            save()

        End If

    End Sub

    Private Sub RoleTextEdit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If RoleImageComboBoxEdit.SelectedIndex = 0 Then
            LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub StateTextEdit_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If RoleImageComboBoxEdit.SelectedIndex = 0 Then
            LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub GroupLookUpEdit_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles GroupLookUpEdit.ButtonClick
        ' Only the Delete-kind button opens the business-group form. The groups are reloaded
        ' afterwards so that changes made there appear in the lookup.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            Child(New frmBusiness_Group, False)
            Me.TblBusinessGroupTableAdapter.Fill(Me.DrateNex_OfficeDataSet.tblBusinessGroup, _CompanyCode)
            If IsDBNull(GroupLookUpEdit.EditValue) Then
                GroupLookUpEdit.ItemIndex = 5000
            End If
        End If
    End Sub

    Private Sub GroupLookUpEdit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupLookUpEdit.MouseEnter
        FlyHelp(sender, FlyOutMode.ViaControll, DevExpress.Utils.BeakPanelBeakLocation.Right, "This will categorize the business/customer" & vbNewLine + "like customer,wholeseller etc..")
    End Sub

    Private Sub RoleImageComboBoxEdit_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RoleImageComboBoxEdit.SelectedIndexChanged

        Try
            ' Compares the selected value with the text "Individual". Any exception raised while
            ' doing so is caught and ignored.
            If RoleImageComboBoxEdit.EditValue = "Individual" Then
                LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Else
                LayoutControlItem4.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            End If
        Catch ex As Exception

        End Try

    End Sub


    Private Sub GroupLookUpEdit_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupLookUpEdit.EditValueChanged

    End Sub

    Private Sub TextEdit7_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        ' A zero amount disables the Credit/Debit choice and resets it to index 0. A zero opening
        ' balance is therefore always recorded as a credit.
        If SpinEdit1.EditValue = 0 Then
            ComboBoxEdit1.Enabled = False
            ComboBoxEdit1.SelectedIndex = 0
        Else
            ComboBoxEdit1.Enabled = True
        End If
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ' Shows LayoutControlItem13 and LayoutControlItem15 only while CheckEdit1 is ticked.
        If CheckEdit1.Checked Then
            LayoutControlItem13.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem15.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem13.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem15.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub


    Private Sub CheckEdit1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit1.MouseHover
        FlyHelp(CheckEdit1, FlyOutMode.ViaControll, DevExpress.Utils.BeakPanelBeakLocation.Right, "Add this user into balancing ledger")
    End Sub

    Private Sub New_Business_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' Ctrl+S runs the same validation and save as the button. The handler ignores its
                ' arguments, so passing Nothing is fine.
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Exceptions from the shortcuts are only written to the log; no error message is shown
            ' to the user.
            File.AppendAllText(Application.StartupPath & "\\" & "Setting" & "\\" & "log.txt", Environment.NewLine + " ADD Business MyBase.KeyDown " & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub New_Business_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        ' Puts the cursor in the first input box once the form is on screen.
        TextEdit1.Focus()
    End Sub
End Class
