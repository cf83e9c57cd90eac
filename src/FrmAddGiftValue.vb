' Maintains the current company's gift card value bands, each a from price, a to price, a display
' range and a point value, in a grid with an entry panel above it. The grid is filled from a typed
' dataset table on load. Double-clicking a row copies it into the text boxes and stores its Id in
' UserId, which switches saving from adding a new row to writing onto an existing one. Saving runs
' the designer validation provider, then Validation's range and overlap checks, then save, then
' ClearAll, which returns the form to add mode. Key filters keep the price boxes numeric, and most
' handlers append failures to a log file under the startup folder.
Imports DevExpress.XtraEditors

Public Class FrmAddGiftValue
    ''' <summary>
    ''' Id of the row being edited, or 0 in add mode. The grid double-click sets it and ClearAll
    ''' resets it. Validation reads it to leave the band's own row out, save reads it to choose add
    ''' or update, and the delete button reads it to refuse deleting while editing.
    ''' </summary>
    Dim UserId As Integer = 0

    ''' <summary>
    ''' Keeps txtPrice in step with both ends as "from - to". With 100 and 250 typed it reads "100 -
    ''' 250", and save stores this text as Range_Value. The to box's TextChanged and both Leave
    ''' events rebuild it the same way.
    ''' </summary>
    Private Sub txtFromPrice_TextChanged(sender As Object, e As EventArgs) Handles txtFromPrice.TextChanged
        Try

            txtPrice.Text = txtFromPrice.Text.Trim + " - " + txtToPrice.Text.Trim
        Catch ex As Exception
            ' The handler name, the message and the stack trace from its last "c" onward are
            ' appended to Setting\log.txt under the startup folder. The other handlers log the
            ' same way.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value txtFromPrice.TextChanged " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub txtToPrice_TextChanged(sender As Object, e As EventArgs) Handles txtToPrice.TextChanged
        Try

            txtPrice.Text = txtFromPrice.Text.Trim + " - " + txtToPrice.Text.Trim
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value txtToPrice.TextChanged " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub txtToPrice_Leave(sender As Object, e As EventArgs) Handles txtToPrice.Leave
        Try
            txtPrice.Text = txtFromPrice.Text.Trim + " - " + txtToPrice.Text.Trim
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value txtToPrice.Leave " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub txtFromPrice_Leave(sender As Object, e As EventArgs) Handles txtFromPrice.Leave
        Try
            txtPrice.Text = txtFromPrice.Text.Trim + " - " + txtToPrice.Text.Trim
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value txtFromPrice.Leave " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub txtFromPrice_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFromPrice.KeyPress
        Try
            ' Only digits, a point and backspace (code 8) pass this first test. Any other key is
            ' swallowed by setting Handled.
            If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "." And Not (Asc(e.KeyChar) = "8") Then
                e.Handled = True
            ElseIf SingleDecimal(sender, e.KeyChar) = True Then
                e.Handled = True
            Else
                ' Splitting on the point counts the decimals already typed. With "1.23" the part
                ' after the point has two characters, so one more digit is still taken, giving
                ' "1.234". From then on every key but backspace is refused, wherever the caret
                ' sits, because the whole text is checked.
                Dim val() As String = txtFromPrice.Text.Trim.ToString.Split("."c)
                If val.Length > 1 Then
                    If val(1).Length > 2 AndAlso Not Asc(e.KeyChar) = "8" Then
                        e.Handled = True
                    End If
                End If
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value txtFromPrice.KeyPress " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub txtGiftPrice_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtGiftPrice.KeyPress
        Try
            ' Same filter as the from price box, applied to the point value.
            If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "." And Not (Asc(e.KeyChar) = "8") Then
                e.Handled = True
            ElseIf SingleDecimal(sender, e.KeyChar) = True Then
                e.Handled = True
            Else
                Dim val() As String = txtGiftPrice.Text.Trim.ToString.Split("."c)
                If val.Length > 1 Then
                    If val(1).Length > 2 AndAlso Not Asc(e.KeyChar) = "8" Then
                        e.Handled = True
                    End If
                End If
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value txtGiftPrice.KeyPress " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Same filter for the to price box, reading txtToPrice's own text.
    ''' </summary>
    Private Sub txtToSize_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtToPrice.KeyPress
        Try
            If Not Char.IsDigit(e.KeyChar) And e.KeyChar <> "." And Not (Asc(e.KeyChar) = "8") Then
                e.Handled = True
            ElseIf SingleDecimal(sender, e.KeyChar) = True Then
                e.Handled = True
            Else
                Dim val() As String = txtToPrice.Text.Trim.ToString.Split("."c)
                If val.Length > 1 Then
                    If val(1).Length > 2 AndAlso Not Asc(e.KeyChar) = "8" Then
                        e.Handled = True
                    End If
                End If
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value txtToPrice.KeyPress " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure, showing a message and focusing the
    ''' box to correct. True means save may go ahead.
    ''' </summary>
    Private Function Validation() As Boolean
        ' Zero is refused for both ends; Val reads a lone point, which the key filter lets through,
        ' as 0, so the CDbl calls below only see a number.
        If txtFromPrice.Text = "" OrElse Val(txtFromPrice.Text) = 0 Then
            MsgBox("Please Enter FromPrice", MsgBoxStyle.Critical, "Price")
            txtFromPrice.Focus()
            Return False
        ElseIf txtToPrice.Text = "" OrElse Val(txtToPrice.Text) = 0 Then
            MsgBox("Please Enter ToPrice", MsgBoxStyle.Critical, "Price")
            txtToPrice.Focus()
            Return False
        ElseIf CDbl(txtFromPrice.Text) > CDbl(txtToPrice.Text) Then
            MsgBox("FromPrice must be Less Then OR Equal To ToPrice", MsgBoxStyle.Critical, "Price")
            txtFromPrice.Focus()
            Return False
        Else
            ' A fresh data context is made for each check. AsEnumerable makes the Where run in
            ' memory over the rows read, so the CDbl calls are evaluated for each row. The Id test
            ' leaves out the band being edited, because UserId holds its Id.
            Dim db As New NewsDBMLDataContext
            ' A band is rejected when another band of this company contains its from
            ' price, contains its to price, or lies wholly inside it. With 100-200 stored, 150-300
            ' hits the first test, 50-120 the second and 50-250 the third. Touching ends also
            ' count, so 200-300 is refused.
            Dim Duplicate_List = From i In db.Set_GiftCardValues.AsEnumerable
                                 Where i.Company_Code = GlobalModule._CompanyCode And i.Id <> UserId And ((i.From_Value <= CDbl(txtFromPrice.Text) And i.To_Value >= CDbl(txtFromPrice.Text)) Or (i.From_Value <= CDbl(txtToPrice.Text) And i.To_Value >= CDbl(txtToPrice.Text)) Or (i.From_Value >= CDbl(txtFromPrice.Text) And i.To_Value <= CDbl(txtToPrice.Text)))
                                 Select i

            If Duplicate_List IsNot Nothing Then
                ' Count runs the query. The loop below runs it again to gather each clashing
                ' band's Range_Value, one per line, into the message.
                Dim Duplicate_Size As Integer = Duplicate_List.Count
                If Duplicate_Size > 0 Then
                    Dim size As String = "Already Available Size : " & vbCrLf
                    For Each item In Duplicate_List
                        size = size & item.Range_Value & vbCrLf
                    Next
                    If Duplicate_Size >= 1 Then
                        MsgBox(size.ToString, MsgBoxStyle.Critical, "aa Save Data")
                        Return False
                    ElseIf UserId = 0 AndAlso Duplicate_Size = 1 Then
                        MsgBox(size.ToString, MsgBoxStyle.Critical, " dd Save Data")
                        Return False
                    End If
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns True when the key should be refused: any character other than a digit, a point or
    ''' backspace, or a point when sender's text already has one. So "12" accepts ".", but "12.5"
    ''' refuses a second one. Sender must be a Control for the cast to work.
    ''' </summary>
    Public Function SingleDecimal(ByVal sender As Object, ByVal eChar As Char) As Boolean
        If "0123456789.".IndexOf(eChar) > -1 OrElse eChar = (ChrW(Keys.Back)) Then
            If (eChar = ".") Then
                If DirectCast(sender, Control).Text.IndexOf(eChar) > -1 Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If

        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Writes the entry panel to the dataset and then to the database. In add mode, AddNew starts a
    ''' new row in the binding source before the values are set. In update mode no row is added, so
    ''' the values, Id included, go onto the binding source's existing row.
    ''' </summary>
    Sub save()
        Try
            If UserId = 0 Then
                Set_GiftCardValueSource.AddNew()
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "From_Value", txtFromPrice.Text)
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "To_Value", txtToPrice.Text)
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "Range_Value", txtPrice.Text)
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "Point", txtGiftPrice.Text)
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "Company_Code", GlobalModule._CompanyCode)
                ' Validate commits any pending control edit, and EndEdit commits the row into the
                ' DataTable. Only then does Update see the row as added or changed and send it to
                ' the database, so without EndEdit the row would not be saved.
                Validate()
                Set_GiftCardValueSource.EndEdit()
                Set_GiftCardValueTableAdapter.Update(DatasetExtra1.Set_GiftCardValue)
            Else
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "Id", UserId)
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "From_Value", txtFromPrice.Text)
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "To_Value", txtToPrice.Text)
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "Range_Value", txtPrice.Text)
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "Point", txtGiftPrice.Text)
                SetCurrentRowValueViaBinding(Set_GiftCardValueSource, "Company_Code", GlobalModule._CompanyCode)
                Validate()
                Set_GiftCardValueSource.EndEdit()
                Set_GiftCardValueTableAdapter.Update(DatasetExtra1.Set_GiftCardValue)
            End If
        Catch ex As Exception
            ' On failure the error is logged and the form closes before the message is shown.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Me.Close()
            GlobalModule.ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to add mode: UserId goes back to 0, the boxes are emptied, the grid is
    ''' enabled again and the button is labelled Add. It is declared without a return type, so it
    ''' returns Nothing, and no caller uses the result.
    ''' </summary>
    Private Function ClearAll()
        Try
            UserId = 0
            txtFromPrice.Text = ""
            txtToPrice.Text = ""
            txtPrice.Text = ""
            txtGiftPrice.Text = ""
            txtPrice.Text = ""

            GridControl1.Enabled = True
            btnSave.Text = "Add"
            txtFromPrice.Focus()
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value ClearALL" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.ErrorMessage(ex)
        End Try
    End Function

    Private Sub Add_Users_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Only rows of the current company code are loaded, which matches the company filter
            ' used in Validation.
            Set_GiftCardValueTableAdapter.Fill(DatasetExtra1.Set_GiftCardValue, GlobalModule._CompanyCode)
            GlobalModule.GridMajorProperty(GridView1, True, GridDesign.SimpleWithHeader, True)
            GridView1.OptionsFind.AlwaysVisible = False
            GridView1.OptionsView.ShowGroupPanel = False
            GridView1.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False

        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value Load" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The designer validation provider runs first, then the range and overlap checks. The form
        ' is cleared only after save has been called.
        If DxValidationProvider1.Validate Then
            If Validation() = True Then
                save()
                ClearAll()
            End If
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ClearAll()
    End Sub


    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ' Deleting is allowed only in add mode. While a row is loaded for update, the user is
            ' told to finish that first.
            If UserId <= 0 Then
                If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' Removing the row from the grid raises RowDeleted, which sends the deletion
                    ' to the database.
                    GridView1.DeleteSelectedRows()
                End If
            Else
                XtraMessageBox.Show("Frist Update then Delete!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value Delete " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub GridView1_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridView1.RowDeleted
        Try
            ' Without this Update, the row would be gone only from the dataset and would stay in
            ' the database table.
            Validate()
            Set_GiftCardValueSource.EndEdit()
            Set_GiftCardValueTableAdapter.Update(DatasetExtra1.Set_GiftCardValue)
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value Row Delete " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.ErrorMessage(ex)
        End Try
    End Sub

    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles GridView1.DoubleClick
        Try
            ' UserId takes the focused row's Id, which switches save to update mode.
            UserId = Convert.ToInt32(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Id"))
            ' Loading the from and to boxes fires their TextChanged handlers, which rebuild
            ' txtPrice from half-loaded values. Setting txtPrice from Range_Value afterwards makes
            ' the stored text win.
            txtFromPrice.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "From_Value"))
            txtToPrice.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "To_Value"))
            txtPrice.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Range_Value"))
            txtGiftPrice.Text = Convert.ToString(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Point"))
            ' Disabling the grid stops another row from being picked until ClearAll enables it
            ' again.
            GridControl1.Enabled = False
            btnSave.Text = "Update"
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Add Gift Value Row Double Click " + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            GlobalModule.ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+X closes, Ctrl+A saves, Ctrl+R clears and Ctrl+D deletes, each by calling the matching
    ''' button handler directly. Those handlers do not use sender or e, so passing Nothing is
    ''' enough.
    ''' </summary>
    Private Sub Add_Users_New_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then
                SimpleButton2_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.D Then
                SimpleButton3_Click_1(Nothing, Nothing)
            End If
        Catch ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "CategoryLIst MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
