''' <summary>
''' Stock record editor of frminventory: a new record with its opening quantity, an adjustment of
''' the quantity in hand, or a change of the warning levels (EditRecordID holds the record).
''' </summary>
Public Class frmNew_Inventory
    ''' <summary>
    ''' Set once by the constructor. Load and the save handler both branch on it: NewRow creates a
    ''' record, Adjust changes the quantity, and any other mode edits only the warning fields.
    ''' </summary>
    Dim globalmode As Mode

    Sub New(ByVal formMode As Mode)
        InitializeComponent()
        globalmode = formMode
    End Sub

    Private Sub frmNew_Inventory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Index 0 keeps the entered quantity positive. Index 1 makes the save handler negate it.
        ComboBoxEdit1.SelectedIndex = 0
        Dim db As New NewsDBMLDataContext
        Dim items = (From i In db.Itemslinqtables Where i.Company_Code = _CompanyCode Order By i.Item_Name Select New With {.id = i.id, .Item_Name = i.Item_Name}).ToList
        LookUpEdit1.Properties.DataSource = items
        LookUpEdit1.Properties.DisplayMember = "Item_Name"
        LookUpEdit1.Properties.ValueMember = "id"
        ' A new record keeps every field blank and editable.
        If globalmode = Mode.NewRow Then
            Text = "New Stock Record"
            Exit Sub
        End If
        Dim context As New DataClasses1DataContext
        Dim inv As tblInventorylinq = (From i In context.tblInventorylinqs Where i.id = EditRecordID Select i).FirstOrDefault
        ' If no row matches EditRecordID, the form stays empty and fully enabled.
        If inv Is Nothing Then Exit Sub
        LookUpEdit1.EditValue = inv.Item
        LookUpEdit1.Enabled = False
        TextEdit1.Text = inv.Warn_Quantity.ToString
        TextEdit2.Text = inv.ReOrder_Quantity.ToString
        CheckEdit1.Checked = inv.Notify.GetValueOrDefault
        MemoEdit1.Text = inv.Notes
        LabelControl6.Text = "In stock: " & inv.CreditDebit.GetValueOrDefault.ToString
        ' Adjust locks the warning fields. The other edit mode locks the quantity controls, so its
        ' save changes neither the stock amount nor the ledger.
        If globalmode = Mode.Adjust Then
            Text = "Adjust Stock"
            TextEdit1.Enabled = False
            TextEdit2.Enabled = False
            CheckEdit1.Enabled = False
        Else
            Text = "Change Attention"
            SpinEdit1.Enabled = False
            ComboBoxEdit1.Enabled = False
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim qty As Double = Convert.ToDouble(SpinEdit1.EditValue)
            ' For example, 5 with index 1 gives -5. An adjustment of a stock of 12 then stores 7
            ' and logs Sold = 5.
            If ComboBoxEdit1.SelectedIndex = 1 Then qty = -qty
            Dim context As New DataClasses1DataContext
            Dim inv As tblInventorylinq
            If globalmode = Mode.NewRow Then
                If LookUpEdit1.EditValue Is Nothing Then
                    Msg("Select an item.")
                    Exit Sub
                End If
                Dim itemId As Integer = CInt(LookUpEdit1.EditValue)
                ' Allows one stock record per item and company.
                If (From i In context.tblInventorylinqs Where i.Item = itemId And i.Company_Code = _CompanyCode).Any Then
                    Msg("This item already has a stock record; adjust it instead.")
                    Exit Sub
                End If
                inv = New tblInventorylinq With {.Item = itemId, .Company_Code = _CompanyCode, .CreditDebit = qty}
                context.tblInventorylinqs.InsertOnSubmit(inv)
            Else
                inv = (From i In context.tblInventorylinqs Where i.id = EditRecordID Select i).FirstOrDefault
                ' A null amount counts as 0 before the signed quantity is added.
                If globalmode = Mode.Adjust Then inv.CreditDebit = inv.CreditDebit.GetValueOrDefault + qty
            End If
            inv.Notes = MemoEdit1.Text
            If globalmode <> Mode.Adjust Then
                ' Val reads only the leading number, so "12abc" stores 12 and text with no number
                ' stores 0.
                inv.Warn_Quantity = CInt(Val(TextEdit1.Text))
                inv.ReOrder_Quantity = CInt(Val(TextEdit2.Text))
                inv.Notify = CheckEdit1.Checked
            End If
            ' The record is committed before the ledger row. If the ledger insert fails, the stock
            ' change stays saved and the form stays open.
            context.SubmitChanges()
            ' Only a nonzero change is logged. Available takes the total just saved.
            If globalmode <> Mode.ChangeAttenstion AndAlso qty <> 0 Then
                Using db As New NewsDBMLDataContext
                    Dim led As New tblinventoryledger
                    With led
                        If qty > 0 Then .Purchased = qty Else .Sold = -qty
                        .Available = inv.CreditDebit
                        .Date = Now
                        .Type = IIf(globalmode = Mode.NewRow, "Opening", "Adjust")
                        .Doc_No = "Not available"
                        .Note = MemoEdit1.Text
                        .Item = inv.Item
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName
                    End With
                    db.tblinventoryledgers.InsertOnSubmit(led)
                    db.SubmitChanges()
                End Using
            End If
            ' Tells the caller the save went through. Every error path leaves the dialog open
            ' instead.
            DialogResult = DialogResult.OK
            Close()
        Catch ex As Exception
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub frmNew_Inventory_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+S saves exactly as the button does. Ctrl+X closes without saving.
        If e.Control AndAlso e.KeyCode = Keys.S Then
            SimpleButton1_Click(Nothing, Nothing)
        ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
            Close()
        End If
    End Sub
End Class
