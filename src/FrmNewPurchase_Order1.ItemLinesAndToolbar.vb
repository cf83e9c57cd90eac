' This partial form class runs the item grid and toolbar of a purchase order screen. Picking an
' item in the search lookup copies its type, HSN/SAC, discount, rate, description and tax columns
' into the focused row, sets quantity to 1, and appends a fresh row. Row count changes delete rows
' showing "No Item" and reapply number and date formats. The button panel adds rows or deletes the
' focused one, recording deletions that carry an order id in iDeletedDictionary. The due date
' DateEdit2 is recomputed from DateEdit1 plus a day, month or year count whenever its inputs
' change.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class FrmNewPurchase_Order1
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Set while RowCountChanged deletes rows; each DeleteRow changes the row count and raises that
    ''' event again, and the flag keeps the nested call out of the delete loop.
    ''' </summary>
    Private deletingNoItemRows As Boolean

    ''' <summary>
    ''' Runs LeaveOrEditvalueEvent, fits columns and commits the row, then in ChangeAttenstion mode
    ''' reloads the grand total once from the invoice with id EditRecordID.
    ''' </summary>
    Private Sub GridView1_BeforeLeaveRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles GridView1.BeforeLeaveRow
        Try


            LeaveOrEditvalueEvent()
            GridView1.BestFitColumns()
            GridView1.UpdateCurrentRow()

            If globamode = Mode.ChangeAttenstion Then
                If flag = True Then
                    Dim db As New DataClasses1DataContext
                    ' FirstOrDefault gives Nothing when no invoice has that id, and the total text
                    ' is then left as it was.
                    Dim result = (From i In db.Purchase_Invoices Where i.id = EditRecordID Order By i.id Descending Select i).FirstOrDefault

                    If result IsNot Nothing Then
                        txtGrandtot.Text = result.Grand_Total.Value
                    End If
                    ' Cleared whether or not a record was found, so later row changes never
                    ' overwrite the total text again.
                    flag = False

                End If
            End If

        Catch ex As Exception
            ' Appends the handler name and exception text to Setting\log.txt under the startup
            ' folder before telling the user.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order1 GridView1.BeforeLeaveRow" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Item Not Found")
        End Try
    End Sub
    ''' <summary>
    ''' Reads column col from the row focused in the lookup's popup view; sender is late-bound, and
    ''' the result is an untyped Object that callers convert themselves.
    ''' </summary>
    Function GetFromSearchLookup(s As Object, col As String)
        Dim View As GridView = s.Properties.View
        Return View.GetRowCellValue(View.FocusedRowHandle, col)
    End Function

    Private Sub RepositoryItemSearchLookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEdit1.EditValueChanged
        Try
            ' The row is filled only when form validation passes; otherwise the chosen item is
            ' cleared below.
            If DxValidationProvider1.Validate Then
                Dim ItemName = GridView1.GetFocusedRowCellDisplayText(colItem)
                SetRowValue(GridView1, colType, GetFromSearchLookup(sender, "Type"))

                Try
                    ' The empty Catch means a date that cannot be converted skips the warning
                    ' without stopping the fill.
                    If Now >= Convert.ToDateTime(GetFromSearchLookup(sender, "ExpireDate")) Then Msg("W:Item Date expired")
                Catch ex As Exception
                End Try
                SetRowValue(GridView1, colhsn_sac, GetFromSearchLookup(sender, "HSN/SAC"))
                SetRowValue(GridView1, colQuantity, 1)
                ' An empty lookup discount becomes 0 rather than being copied as-is.
                If Convert.ToString(GetFromSearchLookup(sender, "Discount")) = "" Then
                    SetRowValue(GridView1, col1discount, 0.00)
                Else
                    SetRowValue(GridView1, col1discount, GetFromSearchLookup(sender, "Discount"))
                End If

                '========== Below Code use for Purchase Value Include Tax Price==============
                Try
                    ' When the price includes tax, IGST is divided out and discount times quantity
                    ' is added: price 118 with IGST 18 gives 100, and with discount 5 and quantity
                    ' 1 the rate becomes 105.00.
                    If GetFromSearchLookup(sender, "Purchase Include Tax") = True Then
                        Dim preTaxPrice As Double = 0
                        Dim newRate As Double = 0


                        preTaxPrice = (Convert.ToDouble(GetFromSearchLookup(sender, "Purchase Price")) / (1 + (Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) / 100)))

                        newRate = Math.Round(Convert.ToDouble(GetRowValue(GridView1, col1discount) * Convert.ToDouble(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "Quantity")) + preTaxPrice), 2)

                        SetRowValue(GridView1, col1rate, newRate.ToString)
                        Dim rateText = newRate.ToString
                        alert(Me, "Purchase value included", "This item current prise is " & GetFromSearchLookup(sender, "Purchase Price").ToString & ". But now it is " & rateText)
                    Else
                        If Convert.ToString(GetFromSearchLookup(sender, "Purchase Price")) = "" Then
                            SetRowValue(GridView1, col1rate, 0.00)
                        Else
                            SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                        End If
                    End If
                Catch ex As Exception
                    If Convert.ToString(GetFromSearchLookup(sender, "Purchase Price")) = "" Then
                        SetRowValue(GridView1, col1rate, 0.00)
                    Else
                        SetRowValue(GridView1, col1rate, GetFromSearchLookup(sender, "Purchase Price"))
                    End If
                End Try


                SetRowValue(GridView1, colDescription, GetFromSearchLookup(sender, "Description"))
                ' A visible IGST column means IGST is copied and CGST/SGST are zeroed; otherwise
                ' IGST is zeroed and CGST/SGST are copied, so a row never carries both kinds.
                If colIGST.Visible = True Then
                    ' A zero lookup rate is written as a literal zero instead of the lookup value.
                    If Convert.ToDouble(GetFromSearchLookup(sender, "IGST")) = CDbl("0.00") Then
                        SetRowValue(GridView1, colIGST, 0.00)
                    Else
                        SetRowValue(GridView1, colIGST, GetFromSearchLookup(sender, "IGST"))
                    End If
                    SetRowValue(GridView1, colCGST, 0)
                    SetRowValue(GridView1, colSGST, 0)
                Else
                    SetRowValue(GridView1, colIGST, 0)
                    If Convert.ToDouble(GetFromSearchLookup(sender, "CGST")) = CDbl("0.00") Then
                        SetRowValue(GridView1, colCGST, 0.00)
                    Else
                        SetRowValue(GridView1, colCGST, GetFromSearchLookup(sender, "CGST"))
                    End If
                    If Convert.ToDouble(GetFromSearchLookup(sender, "SGST")) = CDbl("0.00") Then
                        SetRowValue(GridView1, colSGST, 0)
                    Else
                        SetRowValue(GridView1, colSGST, GetFromSearchLookup(sender, "SGST"))
                    End If
                End If

                ' CESS is copied in both cases, independent of which GST columns are shown.
                If Convert.ToDouble(GetFromSearchLookup(sender, "CESS")) = CDbl("0.00") Then
                    SetRowValue(GridView1, colCESS, 0)
                Else
                    SetRowValue(GridView1, colCESS, GetFromSearchLookup(sender, "CESS"))
                End If


                ' Opens the editor on the third visible column and then the first before
                ' committing, so the row is posted with focus back on the item column.
                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns(2)
                GridView1.ShowEditor()
                GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
                GridView1.FocusedColumn = GridView1.VisibleColumns(0)
                GridView1.ShowEditor()
                GridView1.UpdateCurrentRow()

                ' Appends an empty row so the next item can be picked straight away.
                GridView1.AddNewRow()
            Else
                ' Clearing the item raises this event again; that pass finds it empty and stays quiet.
                If sender.EditValue IsNot Nothing Then
                    sender.EditValue = Nothing
                    Msg("Fill Data")
                End If
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order1 RepositoryItemSearchLookUpEdit1.EditValueChanged" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Error")
        End Try
    End Sub

    Private Sub GridView1_RowCountChanged(sender As Object, e As EventArgs) Handles GridView1.RowCountChanged
        If Not deletingNoItemRows Then
            deletingNoItemRows = True
            Try
                ' Walks backward so deleting a row does not shift the indices still to be checked.
                For i = GridView1.RowCount - 1 To 0 Step -1
                    If GridView1.GetRowCellDisplayText(i, colItem) = "No Item" Then
                        GridView1.DeleteRow(i)
                    End If
                Next
            Finally
                deletingNoItemRows = False
            End Try
        End If

        ' Formats are matched by type name and reapplied on every count change; each Double column
        ' gets two decimals and a Sum summary in the footer.
        For Each col As GridColumn In GridView1.Columns
            If col.ColumnType.ToString = "System.DateTime" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                col.DisplayFormat.FormatString = "dd MMMM yyyy, dddd"
            End If
            If col.ColumnType.ToString = "System.Double" Then
                col.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                col.DisplayFormat.FormatString = " {0:n2}"
                col.SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                col.SummaryItem.DisplayFormat = " {0:n2}"
            End If
        Next
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick
        ' A button captioned "new" adds a row and opens the editor on the first visible column;
        ' any other caption deletes the focused row.
        If e.Button.Properties.Caption = "new" Then
            GridView1.AddNewRow()

            GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
            GridView1.FocusedColumn = GridView1.VisibleColumns(0)
            GridView1.ShowEditor()
        Else
            Dim orderId As Integer
            ' An empty order id cell counts as 0, and only rows with a nonzero order id are
            ' recorded as deleted.
            If GridView1.GetFocusedRowCellValue(ColOrder_Id) = Nothing Then
                orderId = 0
            Else
                orderId = GridView1.GetFocusedRowCellValue(ColOrder_Id)
            End If

            ' CInt requires the item cell to hold a numeric id; a failure here stops the handler
            ' before the row is deleted.
            Dim removedRow As New DeletedList With {.ItemID = CInt(GridView1.GetFocusedRowCellValue(colItem)), .ItemQuantity = GridView1.GetFocusedRowCellValue(colQuantity), .OrderID = orderId}
            If removedRow.OrderID <> 0 Then iDeletedDictionary.Add(removedRow)
            GridView1.DeleteSelectedRows()

        End If

    End Sub

    ''' <summary>
    ''' Opens the New_Business child form, then refills the Business table for _CompanyCode so the
    ''' lookup lists can show the new entry.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Child(New New_Business(Mode.NewRow, 1), False)
        Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
    End Sub

    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus SpinEdit1 units chosen by ComboBoxEdit1: index 1 with a
    ''' spin value of 3 gives three months later. Any other index, including none selected, leaves
    ''' DateEdit2 unchanged.
    ''' </summary>
    Sub change()
        Select Case ComboBoxEdit1.SelectedIndex
            Case 0
                DateEdit2.DateTime = DateEdit1.DateTime.AddDays(SpinEdit1.Text)
            Case 1
                DateEdit2.DateTime = DateEdit1.DateTime.AddMonths(SpinEdit1.Text)
            Case 2
                DateEdit2.DateTime = DateEdit1.DateTime.AddYears(SpinEdit1.Text)
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Recomputes the due date whenever the count changes.
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged
        change()
    End Sub

    ''' <summary>
    ''' Recomputes the due date whenever the unit changes.
    ''' </summary>
    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        change()
    End Sub

    Private Sub DateEdit2_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DateEdit2.ButtonClick
        ' Only the combo button opens the flyout at the cursor and focuses the count, recomputing
        ' so DateEdit2 matches the current inputs.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
            FlyoutPanel2.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)
            SpinEdit1.Focus()
            change()
        End If
    End Sub

    ''' <summary>
    ''' Opens the Add_New_Item child form, then refills the Item table for _CompanyCode.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        Me.ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
    End Sub

    ''' <summary>
    ''' Focuses TextEdit2, runs validation so empty required fields are marked, and stores the
    ''' starting sum of colTotalAmt_ in OldValue.
    ''' </summary>
    Private Sub New_Purchase_Invoice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            TextEdit2.Focus()
            DxValidationProvider1.Validate()
            OldValue = GetTotal(colTotalAmt_)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order1 Show" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Msg("Error")
        End Try

    End Sub
    ''' <summary>
    ''' Pins the item column to the left while checked, so it stays visible during horizontal
    ''' scrolling.
    ''' </summary>
    Private Sub BarCheckItem1_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem1.CheckedChanged
        If BarCheckItem1.Checked Then
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Else
            colItem.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub
    ''' <summary>
    ''' Pins the total amount column to the right while checked.
    ''' </summary>
    Private Sub BarCheckItem2_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem2.CheckedChanged
        If BarCheckItem2.Checked Then
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Else
            colTotalAmt_.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.None
        End If
    End Sub
    ''' <summary>
    ''' Shows the type and HSN/SAC columns at visible positions 4 and 5 while checked, and hides
    ''' both otherwise.
    ''' </summary>
    Private Sub BarCheckItem3_CheckedChanged(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarCheckItem3.CheckedChanged
        If BarCheckItem3.Checked Then
            colType.Visible = True
            colhsn_sac.Visible = True
            colType.VisibleIndex = 4
            colhsn_sac.VisibleIndex = 5
        Else
            colType.Visible = False
            colhsn_sac.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Shows the discount flyout at the cursor; a failure is logged without a message to the user.
    ''' </summary>
    Private Sub RepBtnDiscount_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RepBtnDiscount.ButtonClick
        Try
            FlyoutPanel3.ShowBeakForm(System.Windows.Forms.Cursor.Position, False)

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "NewPurchase_Order1 RepBtnDiscount.ButtonClick" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

End Class
