''' <summary>
''' Shows a company's expense categories in a grid and lets the user add, edit and delete them. Load
''' styles the grid and fills three tables in DatasetExtra, filtered by _CompanyCode. Add and edit
''' open frmAddCategory in new-row or edit-row mode, then refill the same three tables. Delete works
''' on the grid rows and writes only ExpensesOfCategory back to the database. Ctrl key shortcuts
''' call the same button handlers.
''' </summary>
Public Class frmGroup_Category

    Private Sub frmGroup_Category_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, False, GridDesign.Simple, True)
        GridView1.OptionsView.ShowColumnHeaders = False
        GridView1.OptionsView.ShowGroupPanel = False
        GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        GridView1.OptionsFind.AlwaysVisible = False
        ' Each fill is filtered by the current _CompanyCode; the add and edit handlers repeat
        ' these three fills.
        Sub_CategoryTableAdapter.Fill(DatasetExtra.Sub_Category, _CompanyCode)
        Master_CategoryTableAdapter.Fill(DatasetExtra.Master_Category, _CompanyCode)
        ExpensesOfCategoryTableAdapter.Fill(DatasetExtra.ExpensesOfCategory, _CompanyCode)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Child(New frmAddCategory(Mode.NewRow), False)
        ' The tables are reloaded after the editor call returns, so changes saved through the
        ' editor appear in the grid.
        Sub_CategoryTableAdapter.Fill(DatasetExtra.Sub_Category, _CompanyCode)
        Master_CategoryTableAdapter.Fill(DatasetExtra.Master_Category, _CompanyCode)
        ExpensesOfCategoryTableAdapter.Fill(DatasetExtra.ExpensesOfCategory, _CompanyCode)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If CheckRow(GridView1) Then
            ' CheckRow guards this block, so nothing happens without a usable row; EditRecordID
            ' takes the colid value of the chosen row before the editor is created in edit mode.
            EditRecordID = GetRowValue(GridView1, colid)
            Child(New frmAddCategory(Mode.EditRow), False)
            Sub_CategoryTableAdapter.Fill(DatasetExtra.Sub_Category, _CompanyCode)
            Master_CategoryTableAdapter.Fill(DatasetExtra.Master_Category, _CompanyCode)
            ExpensesOfCategoryTableAdapter.Fill(DatasetExtra.ExpensesOfCategory, _CompanyCode)
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        GridView1.DeleteSelectedRows()
        Me.Validate()
        ' EndEdit commits any pending binding-source edit to the table, and then Update sends the
        ' row deletions to the database.
        ExpensesOfCategoryBindingSource.EndEdit()
        Me.ExpensesOfCategoryTableAdapter.Update(Me.DatasetExtra.ExpensesOfCategory)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub frmGroup_Category_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Ctrl+S and Ctrl+X both close the form, and Ctrl+A, Ctrl+E and Ctrl+D map to add,
            ' edit and delete; the handlers get Nothing and do not use their arguments.
            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                Call SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.A Then
                Call SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.E Then
                Call SimpleButton4_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.D Then
                Call SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Exceptions from any shortcut action are shown to the user and go to the log file;
            ' unsaved category changes are rolled back so the grid matches the database.
            Me.DatasetExtra.ExpensesOfCategory.RejectChanges()
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "GroupCategory MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
