''' <summary>
''' Lists expense categories in a grid with one row per category name, and routes add, edit and
''' delete through frmNew_Category_xox. dublicate reloads the company's categories, collects the
''' distinct names from the grid, clears the grid and re-adds one row per name. It runs when the
''' form is first shown and after each of the three buttons, which the Ctrl+A, Ctrl+E and Ctrl+D
''' shortcuts also trigger. Edit and delete pass the focused name through EditRecordInvoiceID.
''' </summary>
Public Class frmCategory_List_xox

    Public Sub dublicate()

        WaitStart()

        TblExpensesCategoryxoxoTableAdapter.Fill(Me.DatasetExtra.tblExpensesCategoryxoxo, _CompanyCode)

        ' Keys are category names and the values are unused. Adding a name that is already present
        ' throws, so the catch below logs it and skips it, keeping only the first occurrence: rows
        ' A, B, A leave keys A and B.
        Dim scanned As New Dictionary(Of String, String)

        For i As Integer = 0 To GridView1.DataRowCount - 1

            Try
                scanned.Add(GridView1.GetRowCellValue(i, colCategoryName), "")
            Catch ex As Exception
                System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Category Listxox  dublicate" + Environment.NewLine + ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
        Next


        ' Every row is removed, then one new row per distinct name is added at the bottom and
        ' given its name in place.
        GridView1.OptionsSelection.MultiSelect = True
        GridView1.SelectAll()
        GridView1.DeleteSelectedRows()
        GridView1.OptionsBehavior.Editable = True
        GridView1.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        GridView1.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Grid.GridEditingMode.Inplace
        For Each item In scanned

            GridView1.AddNewRow()
            GridView1.SetFocusedRowCellValue(colCategoryName, item.Key)
        Next

        GridMajorProperty(GridView1, True, GridDesign.Simple, True)

        WaitStop()

    End Sub

    Private Sub frmCategory_List_xox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Child(New frmNew_Category_xox(Mode.NewRow), False)
        Call dublicate()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' The focused row's category name is stored in EditRecordInvoiceID before the form is
        ' created.
        EditRecordInvoiceID = GridView1.GetFocusedRowCellValue(colCategoryName)

        Child(New frmNew_Category_xox(Mode.EditRow), False)
        Call dublicate()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        EditRecordInvoiceID = GridView1.GetFocusedRowCellValue(colCategoryName)

        Child(New frmNew_Category_xox(Mode.DeleteRow), False)
        Call dublicate()
    End Sub

    Private Sub frmCategory_List_xox_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Call dublicate()
    End Sub
    Private Sub frmCategory_List_xox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' The shortcuts reuse the button handlers with Nothing arguments, which those handlers
            ' do not read.
            If e.Control = True AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.E Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click(Nothing, Nothing)

            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "CategoryLIstXox MyBase.KeyDown " + Environment.NewLine + ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub


End Class
