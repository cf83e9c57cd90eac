''' <summary>
''' A form for editing the rows of one expense category in a grid and saving them through a table
''' adapter. The constructor takes a mode. Edit mode loads the rows that match the current record ID
''' and company code. Delete mode deletes and saves those rows, then closes the form once it is
''' shown. On save, the name typed in the text box and the company code are written to every row
''' before the table is updated. Ctrl shortcuts call the same handlers as the buttons.
''' </summary>
Public Class frmNew_Category_xox
    Private Sub frmNew_Category_xox_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GridMajorProperty(GridView1, True, GridDesign.Simple, True)
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        ' Rows are written and saved only when validation passes. Otherwise nothing changes and
        ' the form stays open.
        If DxValidationProvider1.Validate = True Then
            ' Every grid row gets the same category name and company code. With zero rows the loop
            ' is skipped and Update has no changes to write.
            For i = 0 To GridView1.DataRowCount - 1
                GridView1.SetRowCellValue(i, colCategoryName, TextEdit1.Text)
                GridView1.SetRowCellValue(i, colCompanyCode, _CompanyCode)
            Next
            Try
                ' EndEdit commits the pending edit to the table before Update, so the last edited
                ' value is included in the save.
                TblExpensesCategoryxoxoBindingSource.EndEdit()
                Me.TblExpensesCategoryxoxoTableAdapter.Update(Me.DatasetExtra.tblExpensesCategoryxoxo)
                Me.Close()
            Catch ex As Exception
                ' The form closes only after a successful update, so a failed save leaves the rows
                ' on screen. The log keeps the stack trace from its last "c" onward.
                IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine & "Category Listxox  SimpleButton1.Click" & System.Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ErrorMessage(ex)
            End Try
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        AddNewRow(GridView1, 200)
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        EditRow(GridView1, 200)
    End Sub

    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        GridView1.DeleteSelectedRows()

    End Sub
    Sub New(mode As Mode)
        InitializeComponent()
        Select Case mode
            Case Mode.EditRow
                ' Edit mode loads the existing rows before the form appears. Add mode starts with
                ' the table empty.
                TblExpensesCategoryxoxoTableAdapter.FillBy(DatasetExtra.tblExpensesCategoryxoxo, EditRecordInvoiceID, _CompanyCode)
            Case Mode.DeleteRow
                TblExpensesCategoryxoxoTableAdapter.FillBy(DatasetExtra.tblExpensesCategoryxoxo, EditRecordInvoiceID, _CompanyCode)
                ' Every row of the category is deleted and saved at once; the form closes as it shows.
                For Each row As DataRow In DatasetExtra.tblExpensesCategoryxoxo.Select()
                    row.Delete()
                Next
                TblExpensesCategoryxoxoTableAdapter.Update(DatasetExtra.tblExpensesCategoryxoxo)
                AddHandler Me.Shown, Sub() Me.Close()
        End Select
    End Sub

    Private Sub frmNew_Category_xox_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown

        ' The text box takes its name from the first grid row only, because a save writes that
        ' same name to every row.
        TextEdit1.Text = GridView1.GetRowCellValue(0, colCategoryName)

    End Sub

    Private Sub frmNew_Category_xox_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' The shortcuts call the button handlers with null arguments. Ctrl+X closes the form
            ' only when no cell is being edited. Errors here are logged but not shown to the user.
            If e.Control = True And e.KeyCode = Windows.Forms.Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True And e.KeyCode = Windows.Forms.Keys.X AndAlso Not GridView1.IsEditing Then
                Me.Close()
            ElseIf e.Control = True And e.KeyCode = Windows.Forms.Keys.A Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control = True And e.KeyCode = Windows.Forms.Keys.E Then
                SimpleButton3_Click(Nothing, Nothing)
            ElseIf e.Control = True And e.KeyCode = Windows.Forms.Keys.D Then
                SimpleButton4_Click(Nothing, Nothing)
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", System.Environment.NewLine & "New Categoryxox MyBase.KeyDown " & System.Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
End Class
