''' <summary>
''' Collects a mobile number and a name for a business, then either reuses the newest existing
''' business with that mobile in the current company or inserts a new one, storing its id in
''' GblBussiness before closing. The constructor opens a blank row on BusinessBindingSource, and
''' save fills role, company code, state and name into that row before committing it through the
''' table adapter. Each change to the mobile field runs the same lookup and copies a matching
''' business name into the name field. The button and Ctrl+S both call save only after the
''' validation provider passes.
''' </summary>
Public Class FrmQuickBusinessSave
    Dim roledefault As Integer
    Dim def As Mode = Nothing
    Sub New()
        InitializeComponent()
        ' Gives the binding source a current new row, which save later fills and commits.
        Me.BusinessBindingSource.AddNew()
    End Sub
    Sub save()


        Dim db As New DataClasses1DataContext
        Dim business As linqBusiness
        ' When several businesses share the mobile, ordering by id descending makes the most
        ' recently added one win.
        business = (From i In db.linqBusinesses Where i.Mobile = MobileTextEdit.Text And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault


        ' A match ends the save early, so no duplicate row is inserted and the pending new row is
        ' never committed.
        If Not business Is Nothing Then
            GblBussiness = business.id
            Me.Close()
            Exit Sub
        Else
        End If

        SetCurrentRowValueViaBinding(BusinessBindingSource, "Company Code", _CompanyCode)
        Try
            ' Save operation goes here
            SetCurrentRowValueViaBinding(BusinessBindingSource, "Role", "Individual")
            SetCurrentRowValueViaBinding(BusinessBindingSource, "Company Code", _CompanyCode)
            SetCurrentRowValueViaBinding(BusinessBindingSource, "State", _CompanyState)
            SetCurrentRowValueViaBinding(BusinessBindingSource, "User Name", TextEdit1.Text)
            Me.Validate()

            Me.BusinessBindingSource.EndEdit()
            Me.BusinessTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business)
            GblBussiness = GetCurrentRowValueViaBinding(BusinessBindingSource, "id")
        Catch ex As System.Exception
            ErrorMessage(ex)
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & "QuickBusiness Save" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
        ' Closes on both success and failure; after a failure GblBussiness keeps whatever value it
        ' held before.
        Me.Close()
    End Sub


    Private Sub New_Business_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mask(TextEdit1, GlobalModule.EnumMask.UserName)
        Mask(MobileTextEdit, GlobalModule.EnumMask.Phone)
        MobileTextEdit.Focus()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Me.DxValidationProvider1.Validate Then
            save()

        End If
    End Sub

    Private Sub New_Business_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine & " ADD Business MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub MobileTextEdit_EditValueChanged(sender As Object, e As EventArgs) Handles MobileTextEdit.EditValueChanged
        Mask(MobileTextEdit, 1)
        Try
            Dim db As New DataClasses1DataContext
            Dim business As linqBusiness


            business = (From i In db.linqBusinesses Where i.Mobile = MobileTextEdit.Text And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault


            If Not business Is Nothing Then
                ' Clearing on no match stops a name from an earlier lookup lingering against a
                ' different number.
                TextEdit1.Text = business.Business_Name
            Else
                TextEdit1.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
