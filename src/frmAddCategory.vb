' Creates, edits or deletes one expense-category row that pairs a master category with a sub
' category for the current company code. The constructor fills all three tables for _CompanyCode
' and then, by mode, adds a blank row, narrows the view to EditRecordID, or deletes that record at
' once and closes. Each lookup's Plus button opens a flyout where a new master or sub category is
' typed and saved on its own. Every save follows the same order: write fields into the current
' row, Validate, EndEdit, then push the table through its adapter. Failures are appended to
' Setting\log.txt under the startup folder and reported through ErrorMessage.
Imports DevExpress.XtraEditors.Controls
Imports System.IO
Public Class frmAddCategory
    ''' <summary>
    ''' The Plus button starts a blank master-category row and opens the flyout next to the cursor.
    ''' The name typed into TextEdit1 stays pending until WindowsUIButtonPanel1 saves it.
    ''' </summary>
    Private Sub LookUpEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles LookUpEdit1.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
            MasterCategoryBindingSource.AddNew()
            FlyoutPanel1.ShowBeakForm(Cursor.Position, False)
            TextEdit1.Focus()
        End If
    End Sub
    Private Sub frmAddCategory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both flyout name boxes get GlobalModule's UserName mask.
        GlobalModule.Mask(TextEdit1, GlobalModule.EnumMask.UserName)
        GlobalModule.Mask(TextEdit2, GlobalModule.EnumMask.UserName)
    End Sub
    Private Sub LookUpEdit2_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles LookUpEdit2.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
            SubCategoryBindingSource.AddNew()
            FlyoutPanel2.ShowBeakForm(Cursor.Position, False)
            TextEdit2.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The save runs only when DxValidationProvider1 accepts every validated editor. If the save
    ''' fails, the form stays open so the user can retry.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If DxValidationProvider1.Validate Then
            Try
                ' The lookups are copied into the current row by hand, and the company code is
                ' stamped so the row matches the company filter that Fill uses.
                SetCurrentRowValueViaBinding(ExpensesOfCategoryBindingSource, "[Master Category]", LookUpEdit1.EditValue)
                SetCurrentRowValueViaBinding(ExpensesOfCategoryBindingSource, "[Sub Category]", LookUpEdit2.EditValue)
                SetCurrentRowValueViaBinding(ExpensesOfCategoryBindingSource, "[Company Code]", _CompanyCode)
                ' Validate pushes any value still held in the focused control into its binding
                ' before EndEdit commits the row. Skipping it could lose the last edit.
                Validate()
                ExpensesOfCategoryBindingSource.EndEdit()
                ' Update writes only the rows whose state changed, which here means the one added
                ' or edited row.
                Me.ExpensesOfCategoryTableAdapter.Update(Me.DatasetExtra.ExpensesOfCategory)
                Close()
            Catch ex As Exception
                ' Logs the handler name, the message and the stack trace from its last "c" onward.
                File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Add Category  SimpleButton1.Click" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try

        End If
    End Sub

    Sub New(mode As Mode)
        InitializeComponent()
        ' All three tables hold only rows for _CompanyCode, so both lookups list only this
        ' company's categories.
        Me.Sub_CategoryTableAdapter.Fill(Me.DatasetExtra.Sub_Category, _CompanyCode)
        Me.Master_CategoryTableAdapter.Fill(Me.DatasetExtra.Master_Category, _CompanyCode)
        Me.ExpensesOfCategoryTableAdapter.Fill(Me.DatasetExtra.ExpensesOfCategory, _CompanyCode)
        If mode = Mode.NewRow Then
            ExpensesOfCategoryBindingSource.AddNew()
        ElseIf mode = Mode.EditRow Then
            ' With EditRecordID 7 the filter is "id=7", which leaves that record as the current
            ' row. Its stored categories are then copied into the lookups.
            ExpensesOfCategoryBindingSource.Filter = "id=" & EditRecordID.ToString()
            LookUpEdit1.EditValue = GetCurrentRowValueViaBinding(ExpensesOfCategoryBindingSource, "[Master Category]")
            LookUpEdit2.EditValue = GetCurrentRowValueViaBinding(ExpensesOfCategoryBindingSource, "[Sub Category]")
        ElseIf mode = Mode.DeleteRow Then
            ' Find returns -1 when no row has this id. In that case nothing is removed, but the
            ' Update and Close below still run.
            Dim index As Integer = ExpensesOfCategoryBindingSource.Find("id", EditRecordID)
            If index >= 0 Then
                ExpensesOfCategoryBindingSource.Position = index
                ExpensesOfCategoryBindingSource.RemoveCurrent()
            End If
            Validate()
            ExpensesOfCategoryBindingSource.EndEdit()
            Me.ExpensesOfCategoryTableAdapter.Update(Me.DatasetExtra.ExpensesOfCategory)
            Close()
        End If

    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        Try
            ' Stamps the new category with the company code so the category-table Fill in the
            ' constructor loads it again.
            SetCurrentRowValueViaBinding(MasterCategoryBindingSource, "Company Code", _CompanyCode)
            Validate()
            ' After the Update succeeds, the flyout is hidden. On failure it stays open and the
            ' row remains pending.
            MasterCategoryBindingSource.EndEdit()
            Me.Master_CategoryTableAdapter.Update(Me.DatasetExtra.Master_Category)
            FlyoutPanel1.HideBeakForm()
            LookUpEdit1.ItemIndex = 5000
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Add Category  WindowsUIButtonPanel1.ButtonClick" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
            Exit Sub
        End Try
    End Sub

    Private Sub WindowsUIButtonPanel2_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel2.ButtonClick
        Try
            ' Same sequence as the master-category save, applied to the sub-category table and its
            ' flyout.
            SetCurrentRowValueViaBinding(SubCategoryBindingSource, "Company Code", _CompanyCode)
            Validate()
            SubCategoryBindingSource.EndEdit()
            Me.Sub_CategoryTableAdapter.Update(Me.DatasetExtra.Sub_Category)
            FlyoutPanel2.HideBeakForm()
            LookUpEdit2.ItemIndex = 5000
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Add Category  WindowsUIButtonPanel2.ButtonClick" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
            Exit Sub
        End Try

    End Sub
    Private Sub frmAddCategory_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+X closes the form without saving. Ctrl+S runs the same validated save as
            ' SimpleButton1; passing Nothing is harmless because that handler ignores its
            ' arguments.
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "AddCategory MyBase.KeyDown " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
