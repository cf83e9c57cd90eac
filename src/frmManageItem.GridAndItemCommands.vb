' Implements the item-management control's grid behaviour and its command actions, plus a nested
' holder for popup option editors. Grid events draw a type icon beside each item name, switch
' between the grid and tile layouts, and redraw a three-point price chart for the focused row. The
' command routines act on the focused row of GridView1 through CheckRow and GetRowValue, and those
' that open a child form or change data call refresh afterwards. PopupOptions keeps references to
' bar editors and to the owning control (db); its handlers change GridView1 options or rewrite the
' AskWeight and Sell_Include_Tax flags for the focused row's whole group.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.Data
Imports System.Data.SqlClient


Partial Public Class frmManageItem
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub GridView1_CustomDrawCell(sender As Object, e As RowCellCustomDrawEventArgs) Handles GridView1.CustomDrawCell

        If e.Column.FieldName = "Item Name" Then
            Dim gridInfo As GridCellInfo = TryCast(e.Cell, GridCellInfo)
            Try
                ' The icon file name is the first character of the row's type value; a type
                ' starting with "X" loads Images\X.png, resolved against the process working
                ' directory. A missing file, or a null or empty type, throws, and the catch leaves
                ' that cell drawn without an icon.
                TryCast(gridInfo.ViewInfo, TextEditViewInfo).ContextImage = New Bitmap("Images\" + GridView1.GetRowCellValue(e.RowHandle, colType).ToString().Substring(0, 1) + ".png")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub OfficeNavigationBar1_ItemClick(sender As Object, e As NavigationBarItemEventArgs) Handles OfficeNavigationBar1.ItemClick

        ' StartTransition captures the control as it looks now and EndTransition animates to the
        ' new state, so the view swap and regrouping must stay between the two calls.
        TransitionManager1.StartTransition(Me)
        If e.Item.Text = "Tile" Then
            GridControl1.MainView = TileView1
            ' Grouping is set on whichever view has just become MainView, so both layouts open
            ' grouped by Group Name.
            TileView1.Columns("Group Name").GroupIndex = 0
        Else
            GridControl1.MainView = GridView1
            GridView1.Columns("Group Name").GroupIndex = 0
        End If
        TransitionManager1.EndTransition()
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Try
            ' Clearing first keeps exactly the focused row's three prices on the chart. If reading
            ' a price throws, the catch leaves the chart cleared or only partly filled.
            ChartControl1.Series(0).Points.Clear()
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Selling Price", New Object() {GetRowValue(GridView1, colSellingPrice)}))
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Purchase Price", New Object() {GetRowValue(GridView1, colPurchasePrice)}))
            ChartControl1.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint("Hidden Cost", New Object() {GetRowValue(GridView1, colCost)}))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub AddNewItem()
        Child(New Add_New_Item(Mode.NewRow, -1), False)
        refresh()
    End Sub

    Private Sub DeleteItem()
        ' AndAlso means the confirmation is only asked when CheckRow accepts the focused row.
        If CheckRow(GridView1) AndAlso Question("Are you sure to delete this record?") Then
            Using db As New NewsDBMLDataContext
                ' Val turns the id cell into a number, and non-numeric text becomes 0. When no
                ' record matches, SubmitChanges has nothing to send, but the grid row is still
                ' removed and the alert still shown.
                Dim item = (From i In db.Itemslinqtable1s Where i.id = Val(GetRowValue(GridView1, colid)) Select i).FirstOrDefault()
                If item IsNot Nothing Then db.Itemslinqtable1s.DeleteOnSubmit(item)
                db.SubmitChanges()
            End Using
            GridView1.DeleteSelectedRows()
            alert(FindForm(), "Row Deleted", "We have succesfully deleted the row just you clicked")
            refresh()
        End If
    End Sub

    Private Sub EditItemPrice()
        Child(New FrmItemEditPrice("NewRow"), False)
        refresh()
    End Sub

    Private Sub ExportItems()
        ExporttoItem()
    End Sub

    Private Sub RefreshItems()
        refresh()
    End Sub

    Private Sub GenerateBarcode()
        ' A barcode is only generated when the GridColumn3 cell is neither "0" nor empty.
        If CheckRow(GridView1) And GetRowValue(GridView1, GridColumn3).ToString() <> "0" And GetRowValue(GridView1, GridColumn3).ToString() <> "" Then
            EditRecordID = CInt(GetRowValue(GridView1, colid))
            Child(New frmBarCode_Generator(CStr(GetRowValue(GridView1, colItemName)), CStr(GetRowValue(GridView1, GridColumn3)), CDbl(GetRowValue(GridView1, colSellingPrice))), False)
        Else
            Msg("May be you've not filled barcode number in selected item")
        End If
    End Sub

    Private Sub EditItem()
        If CheckRow(GridView1) Then
            ' EditRecordID is set before the child form is built, so anything that reads it while
            ' the form is created or loaded sees the focused row's id. Mode.EditRow is what
            ' separates this call from AddNewItem.
            EditRecordID = CInt(GetRowValue(GridView1, colid))
            Child(New Add_New_Item(Mode.EditRow, -1), False)
            refresh()
        End If
    End Sub

    Private Sub PrintPreviewItems()
        GridView1.ShowPrintPreview()
    End Sub

    Private Sub PrintItems()
        GridView1.Print()
    End Sub

    Private Sub ClearItemSorting()
        GridView1.ClearSorting()
        refresh()
    End Sub

    Private Sub ClearItemGrouping()
        GridView1.ClearGrouping()
        refresh()
    End Sub

    Private Sub ClearItemFilter()
        ' An empty filter string removes the active filter on GridView1.
        GridView1.ActiveFilterString = ""
        refresh()
    End Sub

    Private Function IsInSelectedGroup(i As linqItem) As Boolean
        ' Matches an item when its company code equals _CompanyCode and its Group equals the
        ' focused row's category cell. The two functions below apply the same test.
        Return i.Company_Code = _CompanyCode And i.Group = GetRowValue(GridView1, ColCategory)
    End Function

    Private Function IsInSelectedGroup2(i As linqItem) As Boolean
        Return i.Company_Code = _CompanyCode And i.Group = GetRowValue(GridView1, ColCategory)
    End Function

    Private Function IsInSelectedGroup3(i As linqItem) As Boolean
        Return i.Company_Code = _CompanyCode And i.Group = GetRowValue(GridView1, ColCategory)
    End Function

    Partial Friend NotInheritable Class PopupOptions
        ''' <summary>
        ''' Each field refers to a bar editor owned elsewhere, and the handlers below read these
        ''' fields directly, so they must be assigned before the handlers run.
        ''' </summary>
        Public WeightByDefault As DevExpress.XtraBars.BarEditItem
        Public ShowFooter As DevExpress.XtraBars.BarEditItem
        Public DDetailsByPixel As DevExpress.XtraBars.BarEditItem
        Public AllAskWeight As DevExpress.XtraBars.BarEditItem
        Public AllSellIncludeTax As DevExpress.XtraBars.BarEditItem
        Public OptionItem6 As DevExpress.XtraBars.BarEditItem
        Public OptionItem7 As DevExpress.XtraBars.BarEditItem
        Public OptionItem8 As DevExpress.XtraBars.BarEditItem
        Public OptionItem9 As DevExpress.XtraBars.BarEditItem
        Public db As frmManageItem

        ''' <summary>
        ''' Copies only the editor references, not db, so a copy needs db set before any handler
        ''' uses GridView1. A Nothing argument leaves every field unset.
        ''' </summary>
        Public Sub New(other As PopupOptions)
            If other IsNot Nothing Then
                WeightByDefault = other.WeightByDefault
                ShowFooter = other.ShowFooter
                DDetailsByPixel = other.DDetailsByPixel
                AllAskWeight = other.AllAskWeight
                AllSellIncludeTax = other.AllSellIncludeTax
                OptionItem6 = other.OptionItem6
                OptionItem7 = other.OptionItem7
                OptionItem8 = other.OptionItem8
                OptionItem9 = other.OptionItem9
            End If
        End Sub

        Friend Sub WeightByDefault_EditValueChanged(sender As Object, e As EventArgs)
            ' Reads the editor's new value: ticked turns fixed groups on. It starts unticked, as Load
            ' turns them off. DDetailsByPixel_EditValueChanged still reads its item's value inverted.
            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                db.GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.True
            Else
                db.GridView1.OptionsBehavior.AllowFixedGroups = DefaultBoolean.False
            End If
        End Sub

        Friend Sub ShowFooter_EditValueChanged(sender As Object, e As EventArgs)
            ' CBool treats a Nothing EditValue as False, so a cleared editor hides the footer.
            If CBool(CType(sender, DevExpress.XtraEditors.BaseEdit).EditValue) Then
                db.GridView1.OptionsView.ShowFooter = True
            Else
                db.GridView1.OptionsView.ShowFooter = False
            End If
        End Sub

        Friend Sub DDetailsByPixel_EditValueChanged()
            ' Reads the stored DDetailsByPixel item rather than a sender, so that field must refer
            ' to the editor that raised the change.
            If DDetailsByPixel.EditValue = False Then
                db.GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.True
            Else
                db.GridView1.OptionsBehavior.AllowPixelScrolling = DefaultBoolean.False
            End If
        End Sub

        Friend Sub AllAskWeight_EditValueChanged()
            If CheckRow(db.GridView1) Then
                WaitStart()
                ' AsEnumerable makes the whole linqItems table load, and the company and group
                ' filter then runs in memory. The query is deferred until the For Each, so the
                ' focused row's category is read at that moment.
                Dim groupItems = From i In New DataClasses1DataContext().linqItems.AsEnumerable() Where i.Company_Code = _CompanyCode And i.Group = GetRowValue(db.GridView1, db.ColCategory) Select i


                For Each item In groupItems
                    ' The checkbox is read again for every item. A group of three items opens
                    ' three separate contexts and sends three separate SubmitChanges calls.
                    If AllAskWeight.EditValue = True Then
                        With New DataClasses1DataContext
                            ' item comes from the same table under the same company filter, so this
                            ' lookup by id normally finds that row. If it finds none, ToList()(0)
                            ' throws.
                            .linqItems.Where(Function(i) (i.Company_Code = _CompanyCode) And (i.id = item.id)).ToList()(0).AskWeight = True
                            Try
                                ' A failed save is swallowed, so the loop moves on to the next
                                ' item and that item keeps its old AskWeight value.
                                .SubmitChanges()
                            Catch
                            End Try
                        End With
                    Else
                        With New DataClasses1DataContext
                            .linqItems.Where(Function(i) (i.Company_Code = _CompanyCode) And (i.id = item.id)).ToList()(0).AskWeight = False
                            Try
                                .SubmitChanges
                            Catch
                            End Try
                        End With
                    End If
                Next

                ' WaitStop only runs if the loop finishes, because an exception from the lookup
                ' leaves this method before reaching it.
                WaitStop()
            End If
        End Sub

        Friend Sub AllSellIncludeTax_EditValueChanged()
            If CheckRow(db.GridView1) Then
                WaitStart()
                ' Works like AllAskWeight_EditValueChanged: it uses the same in-memory group
                ' filter over the full table, one context and save per item, and failed saves are
                ' ignored.
                Dim groupItems = From i In New DataClasses1DataContext().linqItems.AsEnumerable() Where i.Company_Code = _CompanyCode And i.Group = GetRowValue(db.GridView1, db.ColCategory) Select i


                For Each item In groupItems
                    If AllSellIncludeTax.EditValue = True Then
                        With New DataClasses1DataContext
                            ' As with AskWeight, the row is fetched again by company and id, and
                            ' ToList()(0) throws when no row matches.
                            .linqItems.Where(Function(i) (i.Company_Code = _CompanyCode) And (i.id = item.id)).ToList()(0).Sell_Include_Tax = True
                            Try
                                .SubmitChanges()
                            Catch
                            End Try
                        End With
                    Else
                        With New DataClasses1DataContext
                            .linqItems.Where(Function(i) (i.Company_Code = _CompanyCode) And (i.id = item.id)).ToList()(0).Sell_Include_Tax = False
                            Try
                                .SubmitChanges()
                            Catch
                            End Try
                        End With
                    End If
                Next

                WaitStop()
            End If
        End Sub
    End Class
End Class
