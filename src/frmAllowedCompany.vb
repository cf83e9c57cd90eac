' Lets a user be granted access to companies: the form loads the allowed-company, login and
' company tables, shows companies in GridView1, and filters the grants in GridView2 to the user
' picked in LookUpEdit1. Adding a grant saves it at once. Removals stay pending until the OK
' button or Ctrl+S writes every change and closes the form.
Imports DevExpress.XtraGrid.Views.Grid
Public Class frmAllowedCompany

    Private Sub frmAllowedCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AllowUserForCompanyTableAdapter.Fill(Me.DatasetExtra.AllowUserForCompany)
        Me.LoginTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Login)
        Me.CompanyTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Company)
        GlobalModule.GridMajorProperty(GridView1, True, GridDesign.Simple, True)
        GridView1.OptionsView.ShowColumnHeaders = False
        GridView1.OptionsFind.AlwaysVisible = False

        GlobalModule.GridMajorProperty(GridView2, True, GridDesign.Simple, True)
        GridView2.OptionsFind.AlwaysVisible = False
        GridView1.OptionsView.ShowGroupPanel = False
        GridView2.OptionsView.ShowGroupPanel = False
        GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        GridView2.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        ' Selecting the first user changes EditValue, so EditValueChanged applies that user's
        ' filter as the form opens.
        LookUpEdit1.ItemIndex = 0
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        GridView2.ActiveFilterString = UserFilter()
    End Sub

    Private Function UserFilter() As String
        ' With no user selected, only grants whose UserName is null are shown; otherwise the value
        ' is appended as is, e.g. 5 gives "[UserName]=5".
        If LookUpEdit1.EditValue Is Nothing OrElse IsDBNull(LookUpEdit1.EditValue) Then Return "[UserName] Is Null"
        Return "[UserName]=" & LookUpEdit1.EditValue.ToString()
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' The filter is cleared and the grid made editable so the new row can be added and
            ' filled. The Finally block restores both, even on failure.
            GridView2.ActiveFilterString = ""
            GridView2.OptionsBehavior.Editable = True

            ' GridView1 keeps no new-item row, so its focused row is always an existing company
            ' whose id is copied.
            GridView1.OptionsView.NewItemRowPosition = NewItemRowPosition.None
            GridView2.AddNewRow()
            GridView2.SetFocusedRowCellValue(colUserName, LookUpEdit1.EditValue)
            GridView2.SetFocusedRowCellValue(colCompany, GridView1.GetFocusedRowCellValue(colid))

            ' Validate and EndEdit push the new row into the table so the following Update finds
            ' it as Added.
            Validate()
            Me.AllowUserForCompanyBindingSource.EndEdit()
            ' Only the added company is saved at once; its insert reads back the new id. Rows marked
            ' deleted stay pending for OK or Ctrl+S.
            Me.AllowUserForCompanyTableAdapter.Update(Me.DatasetExtra.AllowUserForCompany.Select("", "", DataViewRowState.Added))
        Catch ex As Exception
            ' Errors go to Setting\log.txt under the startup folder, with the stack trace cut from
            ' its last "c", before being shown.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" & "log.txt", Environment.NewLine + "Allowed Company  SimpleButton1.Click" & Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        Finally
            GridView2.OptionsBehavior.Editable = False
            GridView2.ActiveFilterString = UserFilter()
        End Try

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Rows are only marked deleted in the dataset and are written by SimpleButton3.
        GridView2.DeleteSelectedRows()

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            Me.Validate()
            Me.AllowUserForCompanyBindingSource.EndEdit()
            ' Saves every pending change, including deletions and unsaved edits, before closing.
            Me.AllowUserForCompanyTableAdapter.Update(Me.DatasetExtra.AllowUserForCompany)
            Me.Close()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" & "log.txt", Environment.NewLine + "Allowed Company  SimpleButton3.Click" & Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub frmAllowedCompany_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True And e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True And e.KeyCode = Keys.S Then 'save
                ' The shortcuts call the button handlers directly. Those handlers ignore sender
                ' and e, so Nothing is passed.
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf e.Control = True And e.KeyCode = Keys.D Then
                SimpleButton2_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Failures here are only logged. The called handlers already show their own errors.
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\" & "log.txt", Environment.NewLine + "Allowd Company MyBase.KeyDown " & Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
End Class
