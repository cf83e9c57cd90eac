' Writes stock ledger entries for a sale return form and computes the tax totals for each row of
' the item grid. Each ledger write reads the item's newest tblinventoryledger row by highest id,
' derives a new Available from it, and submits at once, so a later row for the same item builds on
' the entry just written. saveinventory adds returned quantities back to stock.
' Saveinventoryfor_edit_time first reverses the rows queued in iDeletedDictionary and then posts
' the difference between colQuantity and colLastQuantity. deletinginventoryoperation queues every
' grid row into that list and reverses them all. LeaveOrEditvalueEvent fills the discount,
' taxable, GST, CESS and total columns, and the Load handler styles those computed columns and
' wires yu to the grid's Leave event.
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports Bunifu

Imports System.Transactions
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft
Partial Public Class FrmSaleInvoice_Return
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Run when an existing return is saved after editing. Removed lines are reversed first, then
    ''' each remaining grid row posts only its change since the last save. An item with no ledger
    ''' history gets no entry at all.
    ''' </summary>
    Public Sub Saveinventoryfor_edit_time()
        Dim DB As New NewsDBMLDataContext
        For Each removedRow As DeletedList In iDeletedDictionary
            Dim itemId = removedRow.ItemID
            Dim quantity As Double = removedRow.ItemQuantity
            ' The newest ledger row by id holds the running stock figure, and each new entry
            ' continues from it.
            Dim lastEntry = (From i In DB.tblinventoryledgers Where i.Item = Val(itemId) Order By i.id Descending Select i).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim lastavailable = lastEntry.Available
                ' Reverses a removed return line by taking its quantity back out of stock. For
                ' example, Available 10 with quantity 3 gives 7 and Sold 3.
                Dim data1 As New tblinventoryledger With {
                    .Date = Now,
                    .Doc_No = TextEdit10.Text,
                    .Item = Val(itemId),
                      .Available = Convert.ToDouble(lastavailable) - quantity,
                    .Type = "Sale Item Return Deleted",
                    .Note = "<color=red>" & quantity.ToString & " Item Returned",
                  .Counter_Name = GblCounterName,
                  .User_ID = _UserName,
                    .Sold = quantity
            }
                DB.tblinventoryledgers.InsertOnSubmit(data1)
                ' Submitting inside the loop makes the next lookup for the same item see this
                ' entry.
                DB.SubmitChanges()
            End If

        Next
        For i = 0 To GridView1.DataRowCount - 1
            Dim itemId As Integer = GridView1.GetRowCellValue(i, colItem)
            Dim quantity As Double = GridView1.GetRowCellValue(i, colQuantity)
            Dim lastEntry = (From i1 In DB.tblinventoryledgers Where i1.Item = Val(itemId) Order By i1.id Descending Select i1).FirstOrDefault
            ' A null colLastQuantity is compared as -1, so a newly added row passes this check
            ' unless its quantity is -1. A row whose quantity is unchanged writes nothing.
            If lastEntry IsNot Nothing And GridView1.GetRowCellValue(i, colQuantity) <> IIf(IsDBNull(GridView1.GetRowCellValue(i, colLastQuantity)), -1, GridView1.GetRowCellValue(i, colLastQuantity)) Then
                Dim lastavailable = lastEntry.Available
                Dim data As New tblinventoryledger
                ' A null last quantity marks a row added during this edit, so its full quantity
                ' goes back into stock.
                If (IsDBNull(GridView1.GetRowCellValue(i, colLastQuantity))) Then
                    data.Date = Now
                    data.Doc_No = TextEdit10.Text
                    data.Item = Val(itemId)
                    ' This Type is overwritten two lines below, so the stored value is "Sale Item
                    ' Return".
                    data.Type = "Sale Item Return Again"
                    data.Available = Convert.ToDouble(lastavailable) + Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity))
                    data.Type = "Sale Item Return"
                    data.Sold = -Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity))
                    data.Note = "<color=Red>" & GridView1.GetRowCellValue(i, colQuantity).ToString & " Item Sale Retrun From Edit Invoice"
                    data.Counter_Name = GblCounterName
                    data.User_ID = _UserName
                Else
                    With data
                        .Date = Now
                        .Doc_No = TextEdit10.Text
                        .Item = Val(itemId)
                        ' The return quantity was lowered, so the difference leaves stock again.
                        ' For example, last quantity 5, new quantity 3 and Available 10 give
                        ' Available 8 and Sold 2.
                        If (GridView1.GetRowCellValue(i, colQuantity) < GridView1.GetRowCellValue(i, colLastQuantity)) Then
                            .Type = "Sale Item Return"

                            .Note = Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity) - Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity)))).ToString & "Item Returned"
                            .Available = Convert.ToDouble(lastavailable) - Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity) - GridView1.GetRowCellValue(i, colQuantity))
                            .Sold = Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity) - GridView1.GetRowCellValue(i, colQuantity))
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        Else
                            .Type = "Sale Item Return"

                            ' The return quantity was raised, so Sold becomes the negated
                            ' increase, and subtracting it adds stock. For example, last quantity
                            ' 5, new quantity 7 and Available 10 give Sold -2 and Available 12.
                            .Sold = -Convert.ToDouble(Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity)) - Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity)))
                            .Note = "<color=Red>" & data.Sold.ToString & " Item sale from Edit"
                            .Available = Convert.ToDouble(lastavailable) - Convert.ToDouble(data.Sold)
                            .Counter_Name = GblCounterName
                            .User_ID = _UserName
                        End If
                    End With
                End If
                DB.tblinventoryledgers.InsertOnSubmit(data)
                DB.SubmitChanges()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Posts a fresh return: each grid row adds its quantity to the item's last Available and
    ''' records a negative Sold. For example, Available 10 with quantity 3 gives 13 and Sold -3.
    ''' </summary>
    Public Sub saveinventory()
        Dim DB As New NewsDBMLDataContext
        For i = 0 To GridView1.DataRowCount - 1
            Dim itemId As Integer = GridView1.GetRowCellValue(i, colItem)
            Dim quantity As Double = GridView1.GetRowCellValue(i, colQuantity)
            Dim lastEntry = (From i1 In DB.tblinventoryledgers Where i1.Item = Val(itemId) Order By i1.id Descending Select i1).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim lastavailable = lastEntry.Available

                Dim data1 As New tblinventoryledger With {
                   .Type = "Sale Return",
                    .Counter_Name = GblCounterName,
                    .User_ID = _UserName,
                  .Sold = -CDbl(quantity),
                    .Available = Convert.ToDouble(lastavailable) + CDbl(quantity),
                    .Date = Now,
                    .Doc_No = TextEdit10.Text,
                    .Note = "<color=Red>" & CDbl(quantity).ToString & " Item Sold",
                    .Item = Val(itemId)
            }
                DB.tblinventoryledgers.InsertOnSubmit(data1)
                DB.SubmitChanges()
            End If
        Next


    End Sub
    ''' <summary>
    ''' Each step reads columns set by the steps before it, so the order matters: total discount,
    ''' then taxable value, then taxes, then total. For example, rate 100, quantity 2 and discount 5
    ''' give a total discount of 10 and a taxable value of 190. With SGST 9 and CGST 9, each tax is
    ''' 17.1, and with CESS 0 the total is 224.2.
    ''' </summary>
    Public Sub LeaveOrEditvalueEvent()
        SetRowValue(GridView1, colTotalDiscount, GetRowValue(GridView1, col1discount) * GetRowValue(GridView1, colQuantity))
        SetRowValue(GridView1, colTaxableValues, (GetRowValue(GridView1, col1rate) * GetRowValue(GridView1, colQuantity)) - GetRowValue(GridView1, colTotalDiscount))
        SetRowValue(GridView1, colcompanycode, _CompanyCode)
        ' When the caption matches the company state, the row is charged SGST plus CGST. Otherwise
        ' only IGST applies, and the unused tax columns are zeroed so stale amounts don't enter
        ' the total.
        If RibbonControl1.ApplicationDocumentCaption = _CompanyState Then
            SetRowValue(GridView1, colSGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colSGST)) / 100)
            SetRowValue(GridView1, colCGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCGST)) / 100)
            SetRowValue(GridView1, colIGSTAmt_, 0)
        Else
            SetRowValue(GridView1, colIGSTAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colIGST)) / 100)
            SetRowValue(GridView1, colSGSTAmt_, 0)
            SetRowValue(GridView1, colCGSTAmt_, 0)
        End If
        ' CESS applies in both cases, on the same taxable value.
        SetRowValue(GridView1, colCESSAmt_, (GetRowValue(GridView1, colTaxableValues) * GetRowValue(GridView1, colCESS)) / 100)
        Dim totaltaxablefor1product As Double = Val(GetRowValue(GridView1, colTaxableValues))
        Dim totaldiscountfor1product As Double = Val(GetRowValue(GridView1, colTotalDiscount))
        Dim totaltaxamt = Val(GetRowValue(GridView1, colCGSTAmt_)) + Val(GetRowValue(GridView1, colSGSTAmt_)) + Val(GetRowValue(GridView1, colIGSTAmt_)) + Val(GetRowValue(GridView1, colCESSAmt_))
        SetRowValue(GridView1, colTotalAmt_, Val(GetRowValue(GridView1, colTaxableValues)) + totaltaxamt)
    End Sub
    ''' <summary>
    ''' Every grid row is appended to iDeletedDictionary, and then the whole list is reversed. Any
    ''' entries already in the list are therefore written as well.
    ''' </summary>
    Public Sub deletinginventoryoperation()
        For i = 0 To GridView1.DataRowCount - 1
            Dim removedRow As New DeletedList With {
                 .ItemID = GridView1.GetRowCellValue(i, colItem),
                 .ItemQuantity = GridView1.GetRowCellValue(i, colQuantity)
            }
            iDeletedDictionary.Add(removedRow)
        Next
        Dim DB As New NewsDBMLDataContext
        For Each removedRow As DeletedList In iDeletedDictionary
            Dim itemId = removedRow.ItemID
            Dim quantity As Double = removedRow.ItemQuantity
            Dim lastEntry = (From i In DB.tblinventoryledgers Where i.Item = Val(itemId) Order By i.id Descending Select i).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim lastavailable = lastEntry.Available
                ' Takes the returned quantity back out of stock, which mirrors the addition made
                ' in saveinventory.
                Dim data1 As New tblinventoryledger With {
                    .Date = Now,
                    .Doc_No = TextEdit10.Text,
                    .Item = Val(itemId),
                    .Available = Convert.ToDouble(lastavailable) - quantity,
                     .Type = "Sale Item Return",
                    .Note = "<color=red>" & quantity.ToString & " Return (Delete Sale Invoice)",
                  .Counter_Name = GblCounterName,
                  .User_ID = _UserName,
                    .Sold = quantity
            }
                DB.tblinventoryledgers.InsertOnSubmit(data1)
                DB.SubmitChanges()
            End If

        Next
    End Sub

    ''' <summary>
    ''' Sets DateEdit2 to DateEdit1 plus the SpinEdit1 value, counted in days, months or years by
    ''' combo index 0, 1 or 2. For example, index 1 with 3 gives three months later. Any other index
    ''' leaves DateEdit2 unchanged.
    ''' </summary>
    Sub change()
        Select Case ComboBoxEdit1.SelectedIndex
            Case 0

                ' SpinEdit1.Text is converted implicitly to a number here, so non-numeric text
                ' throws.
                Me.DateEdit2.DateTime = Me.DateEdit1.DateTime.AddDays(Me.SpinEdit1.Text)

            Case 1

                Me.DateEdit2.DateTime = Me.DateEdit1.DateTime.AddMonths(Me.SpinEdit1.Text)

            Case 2

                Me.DateEdit2.DateTime = Me.DateEdit1.DateTime.AddYears(Me.SpinEdit1.Text)
        End Select
    End Sub
    Private Sub New_Sale_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Computed columns are greyed and their captions are built from field names with
        ' underscores shown as dots, so "CGSTAmt_" shows as "CGSTAmt.".
        For Each col1 As DevExpress.XtraGrid.Columns.GridColumn In {colTotalDiscount, colTaxableValues, colCGSTAmt_, colSGSTAmt_, colIGSTAmt_, colIGSTAmt_, colType, colCESSAmt_, colTotalAmt_}
            col1.AppearanceCell.ForeColor = Color.DarkGray
            col1.Image = My.Resources.BuildingBlocksSaveHeader
            col1.Caption = col1.FieldName.ToString.Replace("_", ".")
        Next
        ' Hooks yu so that an edit in progress is committed when focus leaves the item grid.
        AddHandler GridControl1.Leave, AddressOf yu
        ' The Item key column stays in the lookup view but hidden, while the descriptive columns
        ' are shown for searching.
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item").Visible = False
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Item Name").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Type").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("HSN/SAC").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("SKU/Barcode").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("ExpireDate").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.AddField("Sell Include Tax").Visible = True
        RepositoryItemSearchLookUpEdit1.View.Columns.Item("Sell Include Tax").Caption = "Include Tax"
        ' The lookup list is grouped by Type, and all groups open expanded so items are visible
        ' without clicking.
        RepositoryItemSearchLookUpEdit1.View.Columns.Item("Type").GroupIndex = 0
        RepositoryItemSearchLookUpEdit1.View.OptionsBehavior.AutoExpandAllGroups = True
    End Sub

    Private Sub AdvanceTextEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AdvanceTextEdit.SelectedIndexChanged
        ' The two layout items appear only for "TSC" and are hidden for every other choice.
        If AdvanceTextEdit.EditValue = "TSC" Then
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            LayoutControlItem8.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            LayoutControlItem7.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
    ' Commits the line being edited when focus leaves the item grid (as Frm_DeliveryChallan.ys).
    Private Sub yu()
        ' Moving focus to the first visible column ends any open cell edit, so UpdateCurrentRow
        ' posts the typed value to the row.
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        GridView1.UpdateCurrentRow()
    End Sub
End Class
