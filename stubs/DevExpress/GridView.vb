' Stand-in for DevExpress.XtraGrid.Views.Grid (not available here): the table view, its options and event
' args; options and appearances are plain properties.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum NewItemRowPosition
        None = 0
        Top = 1
        Bottom = 2
    End Enum

    Public Enum DrawFocusRectStyle
        [Default] = 0
        None = 1
        CellFocus = 2
        RowFocus = 3
        RowFullFocus = 4
    End Enum

    Public Enum GroupFooterShowMode
        Hidden = 0
        VisibleIfExpanded = 1
        VisibleAlways = 2
    End Enum

    Public Enum GridEditingMode
        [Default] = 0
        Inplace = 1
        EditForm = 2
        EditFormInplace = 3
        EditFormInplaceHideCurrentRow = 4
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect = 0
        CellSelect = 1
        CheckBoxRowSelect = 2
    End Enum

    Public Class GridView
        Inherits ColumnView

        Public Event RowCellClick As RowCellClickEventHandler
        Public Event RowClick As RowClickEventHandler
        Public Event RowStyle As RowStyleEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event CustomDrawCell As RowCellCustomDrawEventHandler
        Public Event CustomDrawFooterCell As CustomDrawEventHandler
        Public Event CustomDrawRowIndicator As CustomDrawEventHandler
        Public Event CustomDrawEmptyForeground As CustomDrawEventHandler
        Public Event PopupMenuShowing As EventHandler
        Public Event ShowingPopupEditForm As ShowingPopupEditFormEventHandler
        Public Event MasterRowExpanded As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(grid As GridControl)
            MyBase.New(grid)
        End Sub

        Friend Sub RaiseRowCellClick(e As RowCellClickEventArgs)
            RaiseEvent RowCellClick(Me, e)
            RaiseEvent RowClick(Me, New RowClickEventArgs(e.RowHandle, e.Button, e.Clicks))
        End Sub

        Friend Function RaiseRowStyle(rowHandle As Integer) As AppearanceObject
            Dim e As New RowStyleEventArgs(rowHandle)
            RaiseEvent RowStyle(Me, e)
            If e.Appearance.BackColor.IsEmpty AndAlso e.Appearance.ForeColor.IsEmpty Then Return Nothing
            Return e.Appearance
        End Function

        Protected Overrides Function CreateDisplay() As Control
            Dim d = MyBase.CreateDisplay()
            AddHandler Grid.Paint, AddressOf Grid_Paint
            AddHandler Grid.CellPainting, AddressOf Grid_CellPainting
            Return d
        End Function

        ' CustomDrawCell gets the cell's graphics and bounds; a handler that sets Handled has drawn it,
        ' a changed DisplayText or colour is drawn here.
        Private Sub Grid_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If CustomDrawCellEvent Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim h = HandleAt(e.RowIndex)
            Dim col = TryCast(Grid.Columns(e.ColumnIndex).Tag, GridColumn)
            If col Is Nothing OrElse Not IsValidRowHandle(h) Then Return
            Dim text = If(TypeOf e.FormattedValue Is String, CStr(e.FormattedValue), Nothing)
            Dim a As New RowCellCustomDrawEventArgs(e.Graphics, e.CellBounds, h, col, GetRowCellValue(h, col), text)
            a.Cell = New ViewInfo.GridCellInfo With {.RowHandle = h, .Column = col, .Bounds = e.CellBounds, .CellValue = a.CellValue}
            Try
                RaiseEvent CustomDrawCell(Me, a)
            Catch ex As Exception
            End Try
            If a.Handled Then
                e.Handled = True
                Return
            End If
            If text Is Nothing OrElse (a.DisplayText = text AndAlso a.Appearance.BackColor.IsEmpty AndAlso a.Appearance.ForeColor.IsEmpty) Then Return
            Dim selected = (e.State And DataGridViewElementStates.Selected) <> 0
            If Not a.Appearance.BackColor.IsEmpty AndAlso Not selected Then e.CellStyle.BackColor = a.Appearance.BackColor
            e.PaintBackground(e.ClipBounds, selected)
            Dim fore = If(selected, e.CellStyle.SelectionForeColor, If(a.Appearance.ForeColor.IsEmpty, e.CellStyle.ForeColor, a.Appearance.ForeColor))
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
            If e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Then flags = flags Or TextFormatFlags.Right
            If e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter Then flags = flags Or TextFormatFlags.HorizontalCenter
            TextRenderer.DrawText(e.Graphics, a.DisplayText, If(a.Appearance.Options.UseFont, a.Appearance.Font, e.CellStyle.Font), Rectangle.Inflate(e.CellBounds, -2, 0), fore, flags)
            e.Handled = True
        End Sub

        Private Sub Grid_Paint(sender As Object, e As PaintEventArgs)
            If RowCount > 0 Then Return
            Try
                RaiseEvent CustomDrawEmptyForeground(Me, New CustomDrawEventArgs(e.Graphics, Grid.ClientRectangle))
            Catch ex As Exception
            End Try
        End Sub

        Public Function CalcHitInfo(pt As Point) As ViewInfo.GridHitInfo
            Dim hi As New ViewInfo.GridHitInfo
            If Grid Is Nothing Then Return hi
            Dim h = Grid.HitTest(pt.X, pt.Y)
            hi.RowHandle = HandleAt(h.RowIndex)
            If h.ColumnIndex >= 0 Then hi.Column = TryCast(Grid.Columns(h.ColumnIndex).Tag, GridColumn)
            hi.InRow = h.Type = DataGridViewHitTestType.Cell OrElse h.Type = DataGridViewHitTestType.RowHeader
            hi.InRowCell = h.Type = DataGridViewHitTestType.Cell
            hi.InColumnPanel = h.Type = DataGridViewHitTestType.ColumnHeader
            hi.HitPoint = pt
            Return hi
        End Function

        Public Property ViewCaptionHeight As Integer = -1

        ' The edit form: an editor per visible column; Update writes the values into the row.
        Public Sub ShowEditForm()
            ' Unlike DevExpress, where the edit form's style follows OptionsBehavior.EditingMode,
            ' this stub ignores EditingMode. It always builds and shows a modal dialog and writes
            ' the values only when Update is pressed.
            If Not IsValidRowHandle(FocusedRowHandle) Then Return
            Dim h = FocusedRowHandle
            Dim cols = Columns.Where(Function(c) (c.Visible OrElse c.OptionsEditForm.Visible = DefaultBoolean.True) AndAlso c.OptionsEditForm.Visible <> DefaultBoolean.False).OrderBy(Function(c) If(c.VisibleIndex < 0, 999, c.VisibleIndex)).ToList()
            Dim f As New Form With {.Text = "Edit", .StartPosition = FormStartPosition.CenterParent, .Width = Math.Max(300, OptionsEditForm.PopupEditFormWidth),
                                    .FormBorderStyle = FormBorderStyle.FixedDialog, .MaximizeBox = False, .MinimizeBox = False, .AutoScroll = True}
            Dim table As New TableLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .ColumnCount = 2, .Padding = New Padding(8)}
            table.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
            table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
            Dim editors As New List(Of KeyValuePair(Of GridColumn, Control))
            For Each c In cols
                Dim ed As Control = Nothing
                If c.ColumnEdit IsNot Nothing Then
                    Try
                        ed = c.ColumnEdit.CreateEditor()
                        DirectCast(ed, DevExpress.XtraEditors.BaseEdit).EditValue = GetRowCellValue(h, c)
                    Catch ex As Exception
                        ed = Nothing
                    End Try
                End If
                If ed Is Nothing Then
                    If GetFieldType(c) Is GetType(Boolean) Then
                        ed = New CheckBox With {.Checked = CriteriaOperatorBool(GetRowCellValue(h, c))}
                    Else
                        Dim v = GetRowCellValue(h, c)
                        ed = New TextBox With {.Text = If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v))}
                    End If
                End If
                ed.Dock = DockStyle.Fill
                ed.Enabled = c.OptionsColumn.AllowEdit AndAlso Not c.OptionsColumn.ReadOnly
                table.Controls.Add(New Label With {.Text = c.Caption, .AutoSize = True, .Anchor = AnchorStyles.Left})
                table.Controls.Add(ed)
                editors.Add(New KeyValuePair(Of GridColumn, Control)(c, ed))
            Next
            Dim ok As New Button With {.Text = "Update", .DialogResult = DialogResult.OK}
            Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 36}
            buttons.Controls.Add(cancel)
            buttons.Controls.Add(ok)
            f.Controls.Add(table)
            f.Controls.Add(buttons)
            f.AcceptButton = ok : f.CancelButton = cancel
            Dim e As New ShowingPopupEditFormEventArgs(f, h)
            RaiseEvent ShowingPopupEditForm(Me, e)
            If Not e.Allow Then Return
            f.Height = Math.Min(Screen.PrimaryScreen.WorkingArea.Height - 40, table.PreferredSize.Height + 90)
            Dim owner = If(GridControl IsNot Nothing, GridControl.FindForm(), Nothing)
            If f.ShowDialog(owner) = DialogResult.OK Then
                For Each kv In editors
                    If Not kv.Value.Enabled Then Continue For
                    Dim v As Object
                    If TypeOf kv.Value Is DevExpress.XtraEditors.BaseEdit Then
                        v = DirectCast(kv.Value, DevExpress.XtraEditors.BaseEdit).EditValue
                    ElseIf TypeOf kv.Value Is CheckBox Then
                        v = DirectCast(kv.Value, CheckBox).Checked
                    Else
                        v = kv.Value.Text
                    End If
                    Try
                        SetRowCellValue(h, kv.Key, v)
                    Catch ex As Exception
                        MessageBox.Show(kv.Key.Caption & ": " & ex.Message)
                    End Try
                Next
                UpdateCurrentRow()
            ElseIf IsNewItemRow(h) Then
                CancelUpdateCurrentRow()
            End If
            f.Dispose()
        End Sub

        Private Shared Function CriteriaOperatorBool(v As Object) As Boolean
            Return DevExpress.Data.Filtering.CriteriaOperator.ToBool(v)
        End Function

        ''' <summary>
        ''' This method does nothing in this stub. In DevExpress it closes an open edit form. Here
        ''' the edit form is modal, so it has already closed by the time ShowEditForm returns.
        ''' </summary>
        Public Sub CloseEditForm()
        End Sub

        ''' <summary>
        ''' This method does nothing in this stub, unlike DevExpress, where it hides an open edit
        ''' form.
        ''' </summary>
        Public Sub HideEditForm()
        End Sub

        ''' <summary>
        ''' This method does nothing in this stub, unlike DevExpress, where it opens the row's
        ''' detail and raises MasterRowExpanded. This stub never raises that event.
        ''' </summary>
        Public Sub ExpandMasterRow(rowHandle As Integer)
        End Sub

        ''' <summary>
        ''' This method does nothing in this stub, unlike DevExpress, where it collapses the row's
        ''' detail.
        ''' </summary>
        Public Sub CollapseMasterRow(rowHandle As Integer)
        End Sub

        ''' <summary>
        ''' This method does nothing in this stub, unlike DevExpress, where it opens the
        ''' Customization Form. HideCustomization below is empty for the same reason.
        ''' </summary>
        Public Sub ShowCustomization()
        End Sub

        Public Sub HideCustomization()
        End Sub

        ''' <summary>
        ''' DevExpress only scrolls the row into view and leaves focus where it is. This stub
        ''' instead moves the focus to the row.
        ''' </summary>
        Public Sub MakeRowVisible(rowHandle As Integer)
            FocusedRowHandle = rowHandle
        End Sub

        Public Property TopRowIndex As Integer
            Get
                Return If(Grid Is Nothing, 0, Math.Max(0, Grid.FirstDisplayedScrollingRowIndex))
            End Get
            Set(value As Integer)
                If Grid IsNot Nothing AndAlso value >= 0 AndAlso value < Grid.RowCount Then Grid.FirstDisplayedScrollingRowIndex = value
            End Set
        End Property
    End Class

    Public Class EditFormValidateEditorEventArgs
        Inherits DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs
        Public ReadOnly Property Column As GridColumn
        Public Sub New(column As GridColumn, value As Object)
            MyBase.New(value)
            Me.Column = column
        End Sub
    End Class

    Public Class GridColumnOptionsEditForm
        Public Property Visible As DefaultBoolean = DefaultBoolean.Default
        Public Property StartNewRow As Boolean
        Public Property ColumnSpan As Integer = 1
        Public Property RowSpan As Integer = 1
        Public Property Caption As String = ""
        Public Property CaptionLocation As Integer
        Public Property UseEditorColRowSpan As Boolean = True
        Public Property VisibleIndex As Integer
    End Class

    Public Class RowCellClickEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property Handled As Boolean
        Public Sub New(rowHandle As Integer, column As GridColumn, button As MouseButtons, clicks As Integer, Optional cellValue As Object = Nothing)
            ' X and Y are always 0 here, unlike DevExpress, where the click arguments carry the
            ' mouse location. The same holds for RowClickEventArgs.
            MyBase.New(button, clicks, 0, 0, 0)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue
        End Sub
    End Class

    Public Class RowClickEventArgs
        Inherits MouseEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Property Handled As Boolean
        Public Sub New(rowHandle As Integer, button As MouseButtons, clicks As Integer)
            MyBase.New(button, clicks, 0, 0, 0)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Class RowStyleEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property HighPriority As Boolean
        ''' <summary>
        ''' State is never set in this stub, so handlers always read 0. In DevExpress it reports the
        ''' row's focused or selected state.
        ''' </summary>
        Public ReadOnly Property State As Integer
        Public Sub New(rowHandle As Integer)
            MyBase.New(rowHandle)
        End Sub
    End Class

    Public Class RowCellStyleEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Sub New(rowHandle As Integer, column As GridColumn)
            MyBase.New(rowHandle)
            Me.Column = column
        End Sub
    End Class

    Public Class InitNewRowEventArgs
        Inherits RowEventArgs
        Public Sub New(rowHandle As Integer)
            MyBase.New(rowHandle)
        End Sub
    End Class

    Public Class ShowingPopupEditFormEventArgs
        Inherits EventArgs
        Public ReadOnly Property EditForm As Form
        Public ReadOnly Property RowHandle As Integer
        Public Property Allow As Boolean = True
        Public Sub New(editForm As Form, rowHandle As Integer)
            Me.EditForm = editForm : Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Delegate Sub ShowingPopupEditFormEventHandler(sender As Object, e As ShowingPopupEditFormEventArgs)
    Public Delegate Sub RowCellClickEventHandler(sender As Object, e As RowCellClickEventArgs)
    Public Delegate Sub RowClickEventHandler(sender As Object, e As RowClickEventArgs)
    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)
    Public Delegate Sub InitNewRowEventHandler(sender As Object, e As InitNewRowEventArgs)

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
        Private _showFooter As Boolean
        ' The grid shows or hides its footer at once, as a ribbon's Show Footer box expects.
        Public Property ShowFooter As Boolean
            Get
                Return _showFooter
            End Get
            Set(value As Boolean)
                If _showFooter = value Then Return
                _showFooter = value
                Owner?.LayoutChanged()
            End Set
        End Property
        Public Property ShowIndicator As Boolean = True
        Private _showColumnHeaders As Boolean = True
        ' The grid shows or hides its headers at once, not only at its next re-layout.
        Public Property ShowColumnHeaders As Boolean
            Get
                Return _showColumnHeaders
            End Get
            Set(value As Boolean)
                If _showColumnHeaders = value Then Return
                _showColumnHeaders = value
                Owner?.LayoutChanged()
            End Set
        End Property
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowVerticalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowHorizontalLines As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowGroupedColumns As Boolean
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowViewCaption As Boolean
        Public Property ShowPreview As Boolean
        Public Property ShowBands As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
        Public Property ShowGroupExpandCollapseButtons As Boolean = True
        Public Property ShowButtonMode As Integer
        Public Property ShowErrorPanel As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowCardCaption As Boolean = True
        Public Property ShowHeaderPanel As Boolean = True
        Public Property ShowCardExpandButton As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property ShowQuickCustomizeButton As Boolean = True
        Public Property ShowEmptyFields As Boolean = True
        Public Property ShowCardLines As Boolean = True
        Public Property ShowFieldCaptions As Boolean = True
        Public Property ShowViewModeButtons As Boolean = True
        Public Property ColumnAutoWidth As Boolean = True
        Public Property ColumnHeaderAutoHeight As DefaultBoolean = DefaultBoolean.Default
        Public Property RowAutoHeight As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Friend Owner As ColumnView
        Private _newItemRow As NewItemRowPosition
        Public Property NewItemRowPosition As NewItemRowPosition
            Get
                Return _newItemRow
            End Get
            Set(value As NewItemRowPosition)
                If _newItemRow = value Then Return
                _newItemRow = value
                Owner?.LayoutChanged()
            End Set
        End Property
        Public Property GroupFooterShowMode As GroupFooterShowMode = GroupFooterShowMode.VisibleIfExpanded
        Public Property GroupDrawMode As Integer
        Public Property AnimationType As GridAnimationType
        Public Property HeaderFilterButtonShowMode As Integer
        Public Property BestFitMaxRowCount As Integer = -1
        Public Property AllowCellMerge As Boolean
        Public Property AllowHtmlDrawHeaders As Boolean
        Public Property AllowHtmlDrawGroups As Boolean = True
        Public Property WaitAnimationOptions As Integer
        Public Property ViewMode As Integer
        Public Property CardColumnCount As Integer = 1
        Public Property ShowFilterPanel As Boolean
        Public Property AutoCalcPreviewLineCount As Boolean
    End Class

    Public Class GridOptionsBehavior
        Friend Owner As ColumnView
        Private _editable As Boolean = True
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                If _editable = value Then Return
                _editable = value
                Owner?.LayoutChanged()
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
        Public Property AutoPopulateColumns As Boolean = True
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
        Public Property EditingMode As GridEditingMode
        Public Property AutoSelectAllInEditor As Boolean = True
        Public Property AllowIncrementalSearch As Boolean
        Public Property AutoExpandAllGroups As Boolean
        Public Property AllowFixedGroups As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowPartialGroups As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowPixelScrolling As DefaultBoolean = DefaultBoolean.Default
        Public Property KeepFocusedRowOnUpdate As Boolean = True
        Public Property KeepGroupExpandedOnSorting As Boolean = True
        Public Property ImmediateUpdateRowPosition As Boolean = True
        Public Property FocusLeaveOnTab As Boolean
        Public Property SmartVertScrollBar As Boolean = True
        Public Property CopyToClipboardWithColumnHeaders As Boolean = True
        Public Property EditorShowMode As Integer
        Public Property AllowSortAnimation As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowValidationErrors As Boolean = True
        Public Property AlignGroupSummaryInGroupRow As DefaultBoolean = DefaultBoolean.Default
        Public Property AutoFocusNewCard As Boolean
        Public Property AllowExpandCollapse As Boolean = True
        Public Property AllowSwitchViewModes As Boolean = True
        Public Property AllowRuntimeCustomization As Boolean = True
        Public Property AutoFocusCardOnScrolling As Boolean
        Public Property AllowSmoothScrolling As Boolean
        Public Property AllowGroupExpandAnimation As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsSelection
        Public Property MultiSelect As Boolean
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property InvertSelection As Boolean
        Public Property UseIndicatorForSelection As Boolean = True
        Public Property ShowCheckBoxSelectorInColumnHeader As DefaultBoolean = DefaultBoolean.Default
        Public Property CheckBoxSelectorColumnWidth As Integer
        Public Property AllowCellMerge As Boolean
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowSort As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property AllowRowSizing As Boolean
        Public Property AllowBandMoving As Boolean = True
        Public Property AllowBandResizing As Boolean = True
        Public Property AllowChangeColumnParent As Boolean
        Public Property AllowChangeBandParent As Boolean
        Public Property ShowBandsInCustomizationForm As Boolean = True
        Public Property AllowFieldCustomization As Boolean = True
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowHotTrack As Boolean = True
        Public Property CustomizationFormSearchBoxVisible As Boolean
        Public Property CustomizationFormSnapMode As DevExpress.Utils.Controls.SnapMode
    End Class

    Public Class ColumnViewOptionsFind
        Public Property AlwaysVisible As Boolean
        Public Property AllowFindPanel As Boolean = True
        Public Property FindNullPrompt As String = ""
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowClearButton As Boolean = True
        Public Property ShowFindButton As Boolean = True
        Public Property FindDelay As Integer = 1000
        Public Property FindMode As Integer
        Public Property HighlightFindResults As Boolean = True
        Public Property SearchInPreview As Boolean
        Public Property Behavior As Integer
        Public Property Condition As Integer
        Public Property FindFilterColumns As String = "*"
        Public Property FindPanelLocation As Integer
        Public Property ClearFindOnClose As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property AutoWidth As Boolean = True
        Public Property PrintHeader As Boolean = True
        Public Property PrintFooter As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
        Public Property PrintHorzLines As Boolean = True
        Public Property PrintVertLines As Boolean = True
        Public Property PrintPreview As Boolean
        Public Property PrintSelectedRowsOnly As Boolean
        Public Property PrintDetails As Boolean
        Public Property ExpandAllDetails As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property UsePrintStyles As Boolean = True
        Public Property PrintFilterInfo As Boolean
        Public Property ShowPrintExportProgress As Boolean = True
        Public Property AllowCancelPrintExport As Boolean = True
        Public Property PrintBandHeader As Boolean = True
        Public Property PrintCardCaption As Boolean = True
        Public Property PrintEmptyFields As Boolean = True
        Public Property PrintMode As Integer
        Public Property RtfPageHeader As String = ""
        Public Property RtfPageFooter As String = ""
        Public Property RtfReportHeader As String = ""
        Public Property RtfReportFooter As String = ""
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowGroupSummaryEditorItem As Boolean
        Public Property ShowConditionalFormattingItem As Boolean
        Public Property ShowAddNewSummaryItem As DefaultBoolean = DefaultBoolean.Default
        Public Property DialogFormBorderEffect As Integer
        Public Property ShowFooterItem As Boolean
        Public Property ShowGroupSortSummaryItems As Boolean = True
        Public Property ShowSplitItem As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
        Public Property AutoMoveRowFocus As Boolean = True
        Public Property EnterMoveNextColumn As Boolean
        Public Property UseTabKey As Boolean = True
        Public Property UseOfficePageNavigation As Boolean = True
    End Class

    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
        Public Property AllowZoomDetail As Boolean = True
        Public Property SmartDetailExpand As Boolean = True
        Public Property AllowExpandEmptyDetails As Boolean
        Public Property ShowEmbeddedDetailIndent As DefaultBoolean = DefaultBoolean.Default
        Public Property DetailMode As Integer
        Public Property AutoZoomDetail As Boolean
    End Class

    Public Class GridOptionsFilter
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property ShowAllTableValuesInFilterPopup As Boolean
        Public Property UseNewCustomFilterDialog As Boolean
        Public Property DefaultFilterEditorView As Integer
        Public Property FilterEditorUseMenuForOperandsAndOperators As Boolean = True
        Public Property AllowFilterIncrementalSearch As Boolean = True
        Public Property ColumnFilterPopupMode As Integer
    End Class

    Public Class GridOptionsLayout
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
        Public Property StoreDataSettings As Boolean = True
        Public Property StoreVisualOptions As Boolean = True
        Public ReadOnly Property Columns As New OptionsLayoutColumns
    End Class

    Public Class OptionsLayoutColumns
        Public Property StoreAllOptions As Boolean
        Public Property StoreAppearance As Boolean
        Public Property AddNewColumns As Boolean = True
        Public Property RemoveOldColumns As Boolean = True
        Public Property StoreLayout As Boolean = True
    End Class

    Public Class GridOptionsEditForm
        Public Property ActionOnModifiedRowChange As Integer
        Public Property BindingMode As Integer
        Public Property EditFormColumnCount As Integer = 3
        Public Property FormCaptionFormat As String = ""
        Public Property PopupEditFormWidth As Integer = 800
        Public Property ShowOnDoubleClick As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowOnEnterKey As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowOnF2Key As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowUpdateCancelPanel As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsClipboard
        Public Property AllowCopy As DefaultBoolean = DefaultBoolean.Default
        Public Property CopyColumnHeaders As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowExcelFormat As DefaultBoolean = DefaultBoolean.Default
        Public Property ClipboardMode As Integer
    End Class

    ' The looks of a view's parts: plain properties.
    Public Class GridViewAppearances
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupButton As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property ViewCaption As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property TopNewRow As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FilterCloseButton As New AppearanceObject
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject
        Public ReadOnly Property DetailTip As New AppearanceObject
        Public ReadOnly Property CustomizationFormHint As New AppearanceObject
        Public ReadOnly Property BandPanel As New AppearanceObject
        Public ReadOnly Property BandPanelBackground As New AppearanceObject
        Public ReadOnly Property HeaderPanelBackground As New AppearanceObject
        Public ReadOnly Property Lines As New AppearanceObject
        Public ReadOnly Property EvenRowAlt As New AppearanceObject
        Public ReadOnly Property ItemNormal As New AppearanceObject
        Public ReadOnly Property ItemFocused As New AppearanceObject
        Public ReadOnly Property ItemHovered As New AppearanceObject
        Public ReadOnly Property ItemPressed As New AppearanceObject
        Public ReadOnly Property ItemSelected As New AppearanceObject
        Public ReadOnly Property ItemDisabled As New AppearanceObject
        Public ReadOnly Property EmptySpace As New AppearanceObject
        Public ReadOnly Property GroupText As New AppearanceObject
        Public ReadOnly Property Card As New AppearanceObject
        Public ReadOnly Property CardCaption As New AppearanceObject
        Public ReadOnly Property FocusedCardCaption As New AppearanceObject
        Public ReadOnly Property FieldCaption As New AppearanceObject
        Public ReadOnly Property FieldValue As New AppearanceObject
        Public ReadOnly Property FieldEditingValue As New AppearanceObject
        Public ReadOnly Property FocusedCard As New AppearanceObject
        Public ReadOnly Property SelectedCard As New AppearanceObject
        Public ReadOnly Property SeparatorLine As New AppearanceObject
        Public ReadOnly Property ItemDescriptionText As New AppearanceObject
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    Public Class GridHitInfo
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property InRow As Boolean
        Public Property InRowCell As Boolean
        Public Property InColumnPanel As Boolean
        Public Property InGroupPanel As Boolean
        Public Property HitPoint As Point
        Public ReadOnly Property InDataRow As Boolean
            Get
                Return InRow AndAlso RowHandle >= 0
            End Get
        End Property
        Public ReadOnly Property IsValid As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    Public Class GridCellInfo
        Public Property ViewInfo As Object
        Public Property RowHandle As Integer
        Public Property Column As GridColumn
        Public Property Bounds As Rectangle
        Public Property CellValue As Object
    End Class
End Namespace
