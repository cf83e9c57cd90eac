' Stand-in for DevExpress.XtraGrid.Views.Base.ColumnView (not available here): rows of the bound list
' (filtered and sorted by the view), focus, editing, summaries, shown in a virtual-mode DataGridView.
Imports DevExpress.Data
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base
    Public Class ColumnView
        Inherits BaseView

        Private _list As IList
        Private _props As PropertyDescriptorCollection
        Private _bl As IBindingList
        Private ReadOnly _rows As New List(Of Integer)
        Private _focused As Integer = GridControl.InvalidRowHandle
        Private _focusedKey As Object
        Private _focusedColumn As GridColumn
        Private _filterText As String = ""
        Private _filterEnabled As Boolean = True
        Private _busy As Integer
        Private _pendingNew As Object
        Private _lineRow As Boolean
        Private _newTouched As Boolean
        Private ReadOnly _unbound As New Dictionary(Of Object, Dictionary(Of String, Object))
        Private _layoutDirty As Boolean = True
        Private _syncing As Boolean
        Friend Grid As DataGridView
        Private _footer As Label
        Private _editor As DevExpress.XtraEditors.BaseEdit
        Private _editorColumn As GridColumn
        Private _editorRow As Integer

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property SortInfo As GridColumnSortInfoCollection
        Public ReadOnly Property GroupSummary As GridSummaryItemCollection
        Public ReadOnly Property FormatRules As New GridFormatRuleCollection
        Public ReadOnly Property OptionsView As New Views.Grid.GridOptionsView
        Public ReadOnly Property OptionsBehavior As New Views.Grid.GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New Views.Grid.GridOptionsSelection
        Public ReadOnly Property OptionsCustomization As New Views.Grid.GridOptionsCustomization
        Public ReadOnly Property OptionsFind As New Views.Grid.ColumnViewOptionsFind
        Public ReadOnly Property OptionsPrint As New Views.Grid.GridOptionsPrint
        Public ReadOnly Property OptionsMenu As New Views.Grid.GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New Views.Grid.GridOptionsNavigation
        Public ReadOnly Property OptionsDetail As New Views.Grid.GridOptionsDetail
        Public ReadOnly Property OptionsFilter As New Views.Grid.GridOptionsFilter
        Public ReadOnly Property OptionsLayout As New Views.Grid.GridOptionsLayout
        Public ReadOnly Property OptionsEditForm As New Views.Grid.GridOptionsEditForm
        Public ReadOnly Property OptionsClipboard As New Views.Grid.GridOptionsClipboard
        Public ReadOnly Property Appearance As New Views.Grid.GridViewAppearances
        Public ReadOnly Property AppearancePrint As New Views.Grid.GridViewAppearances
        Public Property FixedLineWidth As Integer = 2
        Public Property FocusRectStyle As Views.Grid.DrawFocusRectStyle
        Public Property RowHeight As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property FooterPanelHeight As Integer = -1
        Public Property GroupRowHeight As Integer = -1
        Public Property IndicatorWidth As Integer = -1
        Public Property RowSeparatorHeight As Integer
        Public Property LevelIndent As Integer = -1
        Public Property PreviewFieldName As String = ""
        Public Property PreviewIndent As Integer = -1
        Public Property PreviewLineCount As Integer = -1
        Public Property GroupFormat As String = ""
        Public Property NewItemRowText As String = ""
        Public Property HorzScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property VertScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Property ScrollStyle As Integer
        Public Property HorzScrollStep As Integer
        Public Property VertScrollTipFieldName As String = ""
        Public Property ActiveFilterEnabled As Boolean
            Get
                Return _filterEnabled
            End Get
            Set(value As Boolean)
                _filterEnabled = value
                FilterChanged()
            End Set
        End Property

        Public Event FocusedRowChanged As FocusedRowChangedEventHandler
        Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
        Public Event CellValueChanged As CellValueChangedEventHandler
        Public Event CellValueChanging As CellValueChangedEventHandler
        Public Event RowCountChanged As EventHandler
        Public Event RowUpdated As RowObjectEventHandler
        Public Event RowDeleted As RowDeletedEventHandler
        Public Event BeforeLeaveRow As RowAllowEventHandler
        Public Event InitNewRow As Views.Grid.InitNewRowEventHandler
        Public Event ValidateRow As ValidateRowEventHandler
        Public Event ColumnFilterChanged As EventHandler
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
        Public Event ShownEditor As EventHandler
        Public Event HiddenEditor As EventHandler
        Public Event ShowingEditor As CancelEventHandler
        Public Event ValidatingEditor As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventHandler
        Public Event SelectionChanged As EventHandler

        Public Sub New()
            OptionsView.Owner = Me : OptionsBehavior.Owner = Me
            Columns = New GridColumnCollection(Me)
            SortInfo = New GridColumnSortInfoCollection(Me)
            GroupSummary = New GridSummaryItemCollection(Me)
        End Sub

        Public Sub New(grid As GridControl)
            Me.New()
            Me.GridControl = grid
        End Sub

        Friend Overridable Function CreateColumn() As GridColumn
            Return New GridColumn
        End Function

#Region "Data"
        Public ReadOnly Property DataSource As Object
            Get
                Return _list
            End Get
        End Property

        Private Shared Function ResolveList(ds As Object, member As String) As IList
            If ds Is Nothing Then Return Nothing
            Dim l As Object = ds
            Try
                l = ListBindingHelper.GetList(ds, member)
            Catch ex As Exception
                If TypeOf ds Is IListSource Then l = DirectCast(ds, IListSource).GetList()
            End Try
            If TypeOf l Is IListSource Then l = DirectCast(l, IListSource).GetList()
            If TypeOf l Is IList Then Return DirectCast(l, IList)
            If TypeOf l Is IEnumerable Then
                Dim et = l.GetType().GetInterfaces().FirstOrDefault(Function(i) i.IsGenericType AndAlso i.GetGenericTypeDefinition() Is GetType(IEnumerable(Of )))
                If et IsNot Nothing Then
                    Return DirectCast(Activator.CreateInstance(GetType(BindingList(Of )).MakeGenericType(et.GetGenericArguments()(0)),
                        Activator.CreateInstance(GetType(List(Of )).MakeGenericType(et.GetGenericArguments()(0)), l)), IList)
                End If
                Dim a As New ArrayList
                For Each o In DirectCast(l, IEnumerable)
                    a.Add(o)
                Next
                Return a
            End If
            Return New ArrayList From {l}
        End Function

        Friend Sub Bind(ds As Object, member As String)
            If _bl IsNot Nothing Then RemoveHandler _bl.ListChanged, AddressOf OnListChanged
            If _bs IsNot Nothing Then RemoveHandler _bs.PositionChanged, AddressOf OnSourcePositionChanged
            _list = ResolveList(ds, member)
            _bs = TryCast(_list, BindingSource)
            If _bs IsNot Nothing Then AddHandler _bs.PositionChanged, AddressOf OnSourcePositionChanged
            _props = If(_list Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(_list))
            _propCache.Clear()
            _bl = TryCast(_list, IBindingList)
            If _bl IsNot Nothing Then AddHandler _bl.ListChanged, AddressOf OnListChanged
            _pendingNew = Nothing
            _unbound.Clear()
            If Columns.Count = 0 AndAlso _props IsNot Nothing AndAlso OptionsBehavior.AutoPopulateColumns Then PopulateColumns()
            _layoutDirty = True
            RaiseDataSourceChanged()
            Rebuild()
        End Sub

        Private _bs As BindingSource

        ' A BindingSource source follows the focused row (and the other way round), so editors bound
        ' to the same BindingSource show the focused record.
        Private Sub OnSourcePositionChanged(sender As Object, e As EventArgs)
            If _busy > 0 OrElse _bs Is Nothing Then Return
            Dim h = GetRowHandle(_bs.Position)
            If IsValidRowHandle(h) AndAlso h <> _focused Then MoveFocus(h, True)
        End Sub

        Private Sub SyncSourcePosition()
            If _bs Is Nothing OrElse Not IsValidRowHandle(_focused) OrElse _bs.Position = ListIndex(_focused) Then Return
            _busy += 1
            Try
                _bs.Position = ListIndex(_focused)
            Catch ex As Exception
            Finally
                _busy -= 1
            End Try
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If _busy > 0 Then Return
            If e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                _props = ListBindingHelper.GetListItemProperties(_list)
                _propCache.Clear()
                _layoutDirty = True
            End If
            If e.ListChangedType = ListChangedType.ItemAdded AndAlso e.NewIndex = _list.Count - 1 AndAlso _rows.Count = _list.Count - 1 AndAlso
               _pendingNew Is Nothing AndAlso String.IsNullOrWhiteSpace(_filterText) AndAlso Columns.All(Function(c) c.SortOrder = ColumnSortOrder.None AndAlso c.GroupIndex < 0 AndAlso Not c.FilterInfo.IsValue AndAlso String.IsNullOrEmpty(c.FilterInfo.FilterString)) AndAlso
               UpdateCount = 0 AndAlso InitCount = 0 Then
                ' A record appended to an unfiltered, unsorted list is appended to the rows.
                Dim oldFocused = _focused
                _rows.Add(e.NewIndex)
                If _focused = GridControl.InvalidRowHandle Then
                    _focused = 0
                    _focusedKey = RowKey(_list(_rows(0)))
                End If
                _footerDirty = True
                RefreshDisplay()
                If Quiet Then Return
                RaiseEvent RowCountChanged(Me, EventArgs.Empty)
                If _focused <> oldFocused Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(oldFocused, _focused))
                Return
            End If
            If e.ListChangedType = ListChangedType.ItemChanged AndAlso Grid IsNot Nothing Then
                Grid.Invalidate()
                _footerDirty = True
                UpdateFooter()
                Return
            End If
            Rebuild()
        End Sub

        Public Sub PopulateColumns()
            If _props Is Nothing Then Return
            _busy += 1
            Try
                Columns.Clear()
                Dim i = 0
                For Each p As PropertyDescriptor In _props
                    If GetType(IList).IsAssignableFrom(p.PropertyType) AndAlso Not p.PropertyType.IsArray Then Continue For
                    Dim c = CreateColumn()
                    c.FieldName = p.Name
                    c.Name = "col" & p.Name
                    c.VisibleIndex = i
                    Columns.Add(c)
                    i += 1
                Next
            Finally
                _busy -= 1
            End Try
            DataLayoutChanged()
        End Sub

        Public Sub PopulateColumns(list As Object)
            Bind(list, "")
            PopulateColumns()
        End Sub

        Private ReadOnly _propCache As New Dictionary(Of String, PropertyDescriptor)(StringComparer.OrdinalIgnoreCase)

        Private Function FindProp(field As String) As PropertyDescriptor
            If _props Is Nothing OrElse String.IsNullOrEmpty(field) Then Return Nothing
            Dim p As PropertyDescriptor = Nothing
            If Not _propCache.TryGetValue(field, p) Then
                p = _props.Find(field, True)
                _propCache(field) = p
            End If
            Return p
        End Function

        Friend Function GetFieldType(col As GridColumn) As Type
            Dim p = FindProp(col.FieldName)
            If p IsNot Nothing Then Return If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
            Select Case col.UnboundType
                Case UnboundColumnType.Integer : Return GetType(Integer)
                Case UnboundColumnType.Decimal : Return GetType(Decimal)
                Case UnboundColumnType.DateTime : Return GetType(Date)
                Case UnboundColumnType.String : Return GetType(String)
                Case UnboundColumnType.Boolean : Return GetType(Boolean)
            End Select
            Return GetType(Object)
        End Function

        Private Shared Function RowKey(item As Object) As Object
            Dim drv = TryCast(item, DataRowView)
            Return If(drv IsNot Nothing, CObj(drv.Row), item)
        End Function

        Friend Function GetListValue(listIndex As Integer, field As String) As Object
            If _list Is Nothing OrElse listIndex < 0 OrElse listIndex >= _list.Count Then Return Nothing
            Dim item = _list(listIndex)
            Dim p = FindProp(field)
            If p IsNot Nothing Then Return p.GetValue(item)
            Dim col = Columns.ColumnByFieldName(field)
            If col IsNot Nothing AndAlso Not String.IsNullOrEmpty(col.UnboundExpression) Then
                Try
                    Dim v = CriteriaOperator.Parse(col.UnboundExpression).Evaluate(Function(n) FieldOrUnknown(listIndex, n))
                    Return ConvertTo(v, GetFieldType(col))
                Catch ex As Exception
                    Return Nothing
                End Try
            End If
            Dim d As Dictionary(Of String, Object) = Nothing
            Dim v2 As Object = Nothing
            If _unbound.TryGetValue(RowKey(item), d) AndAlso d.TryGetValue(field.ToLowerInvariant(), v2) Then Return v2
            Return Nothing
        End Function

        Private Function FieldOrUnknown(listIndex As Integer, field As String) As Object
            If FindProp(field) Is Nothing AndAlso Columns.ColumnByFieldName(field) Is Nothing Then Return CriteriaOperator.UnknownField
            Return GetListValue(listIndex, field)
        End Function

        Friend Shared Function ConvertTo(value As Object, t As Type) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return value
            t = If(Nullable.GetUnderlyingType(t), t)
            If t Is GetType(Object) OrElse t.IsInstanceOfType(value) Then Return value
            If TypeOf value Is String Then
                Dim s = CStr(value).Trim()
                If s = "" AndAlso t IsNot GetType(String) Then Return Nothing
                If t Is GetType(Boolean) Then
                    If s = "1" Then Return True
                    If s = "0" Then Return False
                End If
                If t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single) OrElse t Is GetType(Integer) OrElse t Is GetType(Long) OrElse t Is GetType(Short) OrElse t Is GetType(Byte) Then
                    Dim d As Decimal
                    If Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then Return Convert.ChangeType(d, t)
                End If
            End If
            If t.IsEnum Then Return [Enum].ToObject(t, value)
            Return Convert.ChangeType(value, t)
        End Function

        Private Sub SetListValue(listIndex As Integer, field As String, value As Object)
            Dim item = _list(listIndex)
            Dim p = FindProp(field)
            If p IsNot Nothing Then
                If p.IsReadOnly Then Return
                Dim t = p.PropertyType
                If value Is Nothing OrElse IsDBNull(value) Then
                    value = If(TypeOf item Is DataRowView, DBNull.Value, Nothing)
                Else
                    value = ConvertTo(value, t)
                End If
                If TypeOf item Is DataRowView AndAlso value Is Nothing Then value = DBNull.Value
                p.SetValue(item, value)
            Else
                Dim key = RowKey(item)
                If Not _unbound.ContainsKey(key) Then _unbound(key) = New Dictionary(Of String, Object)
                _unbound(key)(field.ToLowerInvariant()) = value
            End If
        End Sub

        Private Function ParseFilters() As List(Of Func(Of Integer, Boolean))
            Dim res As New List(Of Func(Of Integer, Boolean))
            Dim texts As New List(Of String)
            ' Only the view's own filter text is switched off by ActiveFilterEnabled in this stub,
            ' and column filters (FilterInfo) still apply. In DevExpress, turning
            ' ActiveFilterEnabled off suspends the whole active filter, column filters included.
            If _filterEnabled AndAlso Not String.IsNullOrWhiteSpace(_filterText) Then texts.Add(_filterText)
            For Each c In Columns
                Dim fi = c.FilterInfo
                If fi.IsValue Then
                    Dim col = c
                    res.Add(Function(i) CriteriaOperator.Compare(GetListValue(i, col.FieldName), fi.Value) = 0)
                ElseIf Not String.IsNullOrWhiteSpace(fi.FilterString) Then
                    texts.Add(fi.FilterString)
                End If
            Next
            If _findText.Trim() <> "" Then
                Dim words = _findText.Trim().Split(" "c).Where(Function(w) w <> "").ToArray()
                Dim cols = VisibleColumns
                res.Add(Function(i) words.All(Function(w) cols.Any(Function(c) DisplayText(c, GetListValue(i, c.FieldName), i).IndexOf(w, StringComparison.OrdinalIgnoreCase) >= 0)))
            End If
            For Each t In texts
                Try
                    Dim crit = CriteriaOperator.Parse(t)
                    res.Add(Function(i) crit.Fit(Function(n) FieldOrUnknown(i, n)))
                Catch ex As Exception
                    Diagnostics.Debug.WriteLine("Filter ignored: " & t & " (" & ex.Message & ")")
                End Try
            Next
            Return res
        End Function

        Friend Sub FilterChanged()
            Rebuild()
            RaiseEvent ColumnFilterChanged(Me, EventArgs.Empty)
        End Sub

        Friend Sub DataLayoutChanged()
            _layoutDirty = True
            If _busy = 0 Then Rebuild()
        End Sub

        Public Overrides Sub LayoutChanged()
            _layoutDirty = True
            If _busy = 0 AndAlso UpdateCount = 0 AndAlso InitCount = 0 Then RefreshDisplay()
        End Sub

        ' Recomputes the view's rows (filter, sort) and keeps the focused record focused.
        Friend Sub Rebuild()
            If UpdateCount > 0 OrElse InitCount > 0 OrElse _busy > 0 Then
                _layoutDirty = True
                Return
            End If
            _busy += 1
            Dim oldCount = _rows.Count
            Dim oldFocused = _focused
            Dim oldKey = _focusedKey
            Try
                _rows.Clear()
                If _list IsNot Nothing Then
                    If _pendingNew IsNot Nothing AndAlso Not _list.Contains(_pendingNew) Then _pendingNew = Nothing
                    Dim filters = ParseFilters()
                    _pendingIndex = If(_pendingNew Is Nothing, -1, _list.IndexOf(_pendingNew))
                    Dim pendingIndex = _pendingIndex
                    For i = 0 To _list.Count - 1
                        If i = pendingIndex Then Continue For
                        Dim ok = True
                        For Each f In filters
                            Try
                                If Not f(i) Then ok = False : Exit For
                            Catch ex As Exception
                            End Try
                        Next
                        If ok Then _rows.Add(i)
                    Next
                    Dim sortCols = Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).
                        Concat(Columns.Where(Function(c) c.GroupIndex < 0 AndAlso c.SortOrder <> ColumnSortOrder.None).OrderBy(Function(c) c.SortIndex)).ToList()
                    If sortCols.Count > 0 Then
                        Dim keys = _rows.ToDictionary(Function(r) r, Function(r) sortCols.Select(Function(c) GetListValue(r, c.FieldName)).ToArray())
                        Dim sorted = _rows.OrderBy(Function(r) r, Comparer(Of Integer).Create(
                            Function(a, b)
                                For k = 0 To sortCols.Count - 1
                                    Dim r = CriteriaOperator.Compare(keys(a)(k), keys(b)(k))
                                    If r <> 0 Then Return If(sortCols(k).SortOrder = ColumnSortOrder.Descending, -r, r)
                                Next
                                Return 0
                            End Function)).ToList()
                        _rows.Clear()
                        _rows.AddRange(sorted)
                    End If
                End If
                Dim nf = GridControl.InvalidRowHandle
                If _pendingNew IsNot Nothing AndAlso _focusedKey Is RowKey(_pendingNew) Then
                    nf = GridControl.NewItemRowHandle
                ElseIf _focusedKey IsNot Nothing Then
                    For h = 0 To _rows.Count - 1
                        If RowKey(_list(_rows(h))) Is _focusedKey Then nf = h : Exit For
                    Next
                End If
                If nf = GridControl.InvalidRowHandle AndAlso _rows.Count > 0 Then nf = Math.Max(0, Math.Min(If(oldFocused < 0, 0, oldFocused), _rows.Count - 1))
                _focused = nf
                _focusedKey = If(IsValidRowHandle(nf), RowKey(_list(ListIndex(nf))), Nothing)
            Finally
                _busy -= 1
            End Try
            _footerDirty = True
            RefreshDisplay()
            If _focused <> oldFocused OrElse _focusedKey IsNot oldKey Then SyncSourcePosition()
            If Quiet Then Return
            If _rows.Count <> oldCount Then RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            If _focused <> oldFocused Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(oldFocused, _focused))
        End Sub

        Public Overrides Sub RefreshData()
            Rebuild()
        End Sub

        ' Until the grid on a form gets its window, data changes raise no focus or count events; the
        ' grid raises them when it is created (before the form's Load), as the data then first shows.
        Private ReadOnly Property Quiet As Boolean
            Get
                Return GridControl IsNot Nothing AndAlso GridControl.Parent IsNot Nothing AndAlso Not GridControl.IsHandleCreated
            End Get
        End Property

        Friend Sub OnGridCreated()
            If _rows.Count > 0 Then RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            If IsValidRowHandle(_focused) Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(GridControl.InvalidRowHandle, _focused))
        End Sub

        Friend Overrides Sub OnInitEnded()
            Rebuild()
        End Sub

        Public Sub RefreshRow(rowHandle As Integer)
            Dim d = DisplayIndexOf(rowHandle)
            If Grid IsNot Nothing AndAlso d >= 0 AndAlso d < Grid.RowCount Then Grid.InvalidateRow(d)
        End Sub

        Public Sub RefreshRowCell(rowHandle As Integer, column As GridColumn)
            RefreshRow(rowHandle)
        End Sub

        Public Overrides Sub EndUpdate()
            UpdateCount = Math.Max(0, UpdateCount - 1)
            If UpdateCount = 0 Then Rebuild()
        End Sub
#End Region

#Region "Row API"
        Public ReadOnly Property RowCount As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Public ReadOnly Property SelectedRowsCount As Integer
            Get
                Return GetSelectedRows().Length
            End Get
        End Property

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return ListIndex(rowHandle) >= 0
        End Function

        ' The record added by AddNewRow has the new-item handle until it is committed: it is shown as
        ' the grid's last line but is not one of the rows 0..RowCount-1.
        Private _pendingIndex As Integer = -1

        Friend Function ListIndex(rowHandle As Integer) As Integer
            If rowHandle >= 0 AndAlso rowHandle < _rows.Count Then Return _rows(rowHandle)
            If rowHandle <> GridControl.NewItemRowHandle OrElse _pendingNew Is Nothing Then Return -1
            If _pendingIndex < 0 OrElse _pendingIndex >= _list.Count OrElse _list(_pendingIndex) IsNot _pendingNew Then _pendingIndex = _list.IndexOf(_pendingNew)
            Return _pendingIndex
        End Function

        ' Where the grid shows its new-item line: the record being added, or (NewItemRowPosition of an
        ' editable grid view) an empty line that starts one when it is entered.
        Private ReadOnly Property NewLinePosition As Views.Grid.NewItemRowPosition
            Get
                If TypeOf Me Is Views.Grid.GridView AndAlso OptionsView.NewItemRowPosition <> Views.Grid.NewItemRowPosition.None AndAlso _list IsNot Nothing AndAlso
                   OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly AndAlso OptionsBehavior.AllowAddRows <> DefaultBoolean.False Then Return OptionsView.NewItemRowPosition
                Return If(_pendingNew Is Nothing, Views.Grid.NewItemRowPosition.None, Views.Grid.NewItemRowPosition.Bottom)
            End Get
        End Property

        Friend Function HandleAt(displayIndex As Integer) As Integer
            Dim pos = NewLinePosition
            If pos = Views.Grid.NewItemRowPosition.Top Then
                If displayIndex = 0 Then Return GridControl.NewItemRowHandle
                displayIndex -= 1
            ElseIf pos <> Views.Grid.NewItemRowPosition.None AndAlso displayIndex = _rows.Count Then
                Return GridControl.NewItemRowHandle
            End If
            If displayIndex >= 0 AndAlso displayIndex < _rows.Count Then Return displayIndex
            Return GridControl.InvalidRowHandle
        End Function

        Friend Function DisplayIndexOf(rowHandle As Integer) As Integer
            Dim pos = NewLinePosition
            If rowHandle = GridControl.NewItemRowHandle Then Return If(pos = Views.Grid.NewItemRowPosition.None, -1, If(pos = Views.Grid.NewItemRowPosition.Top, 0, _rows.Count))
            If rowHandle < 0 OrElse rowHandle >= _rows.Count Then Return -1
            Return If(pos = Views.Grid.NewItemRowPosition.Top, rowHandle + 1, rowHandle)
        End Function

        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        ''' <summary>
        ''' This stub always returns False because grouping only adds sort keys in Rebuild and never
        ''' creates group rows. In DevExpress, group rows have negative handles and IsGroupRow
        ''' returns True for them.
        ''' </summary>
        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return False
        End Function

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = GridControl.NewItemRowHandle
        End Function

        Public Function GetDataSourceRowIndex(rowHandle As Integer) As Integer
            Return ListIndex(rowHandle)
        End Function

        Public Function GetRowHandle(dataSourceIndex As Integer) As Integer
            Dim h = _rows.IndexOf(dataSourceIndex)
            If h < 0 AndAlso dataSourceIndex >= 0 AndAlso dataSourceIndex = ListIndex(GridControl.NewItemRowHandle) Then Return GridControl.NewItemRowHandle
            Return If(h < 0, GridControl.InvalidRowHandle, h)
        End Function

        Public Function GetVisibleRowHandle(visibleIndex As Integer) As Integer
            Return If(IsValidRowHandle(visibleIndex), visibleIndex, GridControl.InvalidRowHandle)
        End Function

        Public Function GetVisibleIndex(rowHandle As Integer) As Integer
            Return If(IsValidRowHandle(rowHandle), rowHandle, -1)
        End Function

        Public Function GetNextVisibleRow(rowVisibleIndex As Integer) As Integer
            Return If(IsValidRowHandle(rowVisibleIndex + 1), rowVisibleIndex + 1, GridControl.InvalidRowHandle)
        End Function

        Public Function GetPrevVisibleRow(rowVisibleIndex As Integer) As Integer
            Return If(IsValidRowHandle(rowVisibleIndex - 1), rowVisibleIndex - 1, GridControl.InvalidRowHandle)
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            Dim li = ListIndex(rowHandle)
            Return If(li >= 0, _list(li), Nothing)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim drv = TryCast(GetRow(rowHandle), DataRowView)
            Return If(drv Is Nothing, TryCast(GetRow(rowHandle), DataRow), drv.Row)
        End Function

        Public Function GetFocusedRow() As Object
            Return GetRow(_focused)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(_focused)
        End Function

        Public Function GetFocusedDataSourceRowIndex() As Integer
            Return GetDataSourceRowIndex(_focused)
        End Function

        Private Function FieldOf(column As Object) As String
            If TypeOf column Is GridColumn Then Return DirectCast(column, GridColumn).FieldName
            Return Convert.ToString(column)
        End Function

        Private Function ColumnOf(column As Object) As GridColumn
            If TypeOf column Is GridColumn Then Return DirectCast(column, GridColumn)
            Return Columns.ColumnByFieldName(Convert.ToString(column))
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            If column Is Nothing OrElse Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return GetListValue(ListIndex(rowHandle), column.FieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return GetListValue(ListIndex(rowHandle), fieldName)
        End Function

        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, fieldName As String) As Object
            Return GetListValue(listSourceRowIndex, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(_focused, column)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(_focused, fieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, column As Object) As String
            Dim col = ColumnOf(column)
            Dim v = GetRowCellValue(rowHandle, FieldOf(column))
            Return DisplayText(col, v, GetDataSourceRowIndex(rowHandle))
        End Function

        Public Function GetFocusedRowCellDisplayText(column As Object) As String
            Return GetRowCellDisplayText(_focused, column)
        End Function

        Public Function GetFocusedDisplayText() As String
            Return If(_focusedColumn Is Nothing, "", GetRowCellDisplayText(_focused, _focusedColumn))
        End Function

        Public Function GetFocusedValue() As Object
            Return If(_focusedColumn Is Nothing, Nothing, GetRowCellValue(_focused, _focusedColumn))
        End Function

        Friend Function DisplayText(col As GridColumn, v As Object, listIndex As Integer) As String
            Dim text As String
            If col Is Nothing Then
                text = If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v))
            ElseIf col.DisplayFormat.FormatType <> FormatType.None AndAlso Not String.IsNullOrEmpty(col.DisplayFormat.FormatString) Then
                text = col.DisplayFormat.GetDisplayText(v)
            ElseIf col.ColumnEdit IsNot Nothing Then
                text = col.ColumnEdit.GetDisplayText(v)
            Else
                text = If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v))
            End If
            If col IsNot Nothing Then
                Dim e As New CustomColumnDisplayTextEventArgs(col, v, listIndex, text)
                RaiseEvent CustomColumnDisplayText(Me, e)
                text = e.DisplayText
            End If
            Return text
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As Object, value As Object)
            If Not IsValidRowHandle(rowHandle) Then Return
            Dim col = ColumnOf(column)
            Dim field = FieldOf(column)
            RaiseEvent CellValueChanging(Me, New CellValueChangedEventArgs(rowHandle, col, value))
            If IsNewItemRow(rowHandle) Then _newTouched = True
            _busy += 1
            Try
                SetListValue(ListIndex(rowHandle), field, value)
            Finally
                _busy -= 1
            End Try
            _footerDirty = True
            RefreshRow(rowHandle)
            UpdateFooter()
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, col, GetRowCellValue(rowHandle, field)))
        End Sub

        Public Sub SetFocusedRowCellValue(column As Object, value As Object)
            SetRowCellValue(_focused, column, value)
        End Sub

        Public Sub SetFocusedValue(value As Object)
            If _focusedColumn IsNot Nothing Then SetRowCellValue(_focused, _focusedColumn, value)
        End Sub

        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                MoveFocus(value, True)
            End Set
        End Property

        Friend Function MoveFocus(value As Integer, raiseLeave As Boolean) As Boolean
            If value = GridControl.NewItemRowHandle AndAlso _pendingNew IsNot Nothing Then
            ElseIf value <> GridControl.InvalidRowHandle Then
                If _rows.Count = 0 Then
                    value = GridControl.InvalidRowHandle
                Else
                    value = Math.Max(0, Math.Min(value, _rows.Count - 1))
                End If
            End If
            If value = _focused Then
                SyncDisplayFocus()
                Return True
            End If
            CloseEditor()
            Dim dropped = LineIdle AndAlso IsNewItemRow(_focused)
            If dropped Then
                ' A new row left untouched is dropped, as if it had never been started.
                CancelNew()
            ElseIf raiseLeave AndAlso IsValidRowHandle(_focused) Then
                Dim e As New RowAllowEventArgs(_focused, True)
                RaiseEvent BeforeLeaveRow(Me, e)
                If Not e.Allow Then Return False
            End If
            If _pendingNew IsNot Nothing AndAlso IsNewItemRow(_focused) Then
                Dim targetKey = If(IsValidRowHandle(value), RowKey(_list(ListIndex(value))), Nothing)
                If Not UpdateCurrentRow() Then Return False
                If value <> GridControl.InvalidRowHandle Then value = Math.Min(value, _rows.Count - 1)
                For h = 0 To _rows.Count - 1
                    If targetKey IsNot Nothing AndAlso RowKey(_list(_rows(h))) Is targetKey Then value = h
                Next
                If value = _focused Then Return True
            End If
            Dim prev = _focused
            _focused = value
            _focusedKey = If(IsValidRowHandle(value), RowKey(_list(ListIndex(value))), Nothing)
            If dropped Then
                _footerDirty = True
                RefreshDisplay()
            Else
                SyncDisplayFocus()
            End If
            SyncSourcePosition()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, _focused))
            Return True
        End Function

        Public Property FocusedColumn As GridColumn
            Get
                If _focusedColumn Is Nothing OrElse Not _focusedColumn.Visible Then
                    _focusedColumn = VisibleColumns.FirstOrDefault()
                End If
                Return _focusedColumn
            End Get
            Set(value As GridColumn)
                If value Is FocusedColumn Then Return
                CloseEditor()
                Dim prev = _focusedColumn
                _focusedColumn = value
                SyncDisplayFocus()
                RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prev, value))
            End Set
        End Property

        Public Property FocusedValue As Object
            Get
                Return GetFocusedValue()
            End Get
            Set(value As Object)
                SetFocusedValue(value)
            End Set
        End Property

        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c.Visible AndAlso Shows(c)).OrderBy(Function(c) c.VisibleIndex).ToList()
            End Get
        End Property
        Friend Overridable Function Shows(c As GridColumn) As Boolean
            Return True
        End Function

        Public Function GetVisibleColumn(index As Integer) As GridColumn
            Dim v = VisibleColumns
            Return If(index >= 0 AndAlso index < v.Count, v(index), Nothing)
        End Function

        Public ReadOnly Property GroupedColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c.GroupIndex >= 0).OrderBy(Function(c) c.GroupIndex).ToList()
            End Get
        End Property

        ''' <summary>
        ''' Setting GroupCount does nothing in this stub, and the getter just counts the columns
        ''' with a GroupIndex. In DevExpress, setting it changes which sorted columns are grouped.
        ''' </summary>
        Public Property GroupCount As Integer
            Get
                Return GroupedColumns.Count
            End Get
            Set(value As Integer)
            End Set
        End Property

        Public ReadOnly Property SortedColumns As List(Of GridColumn)
            Get
                Return Columns.Where(Function(c) c.SortOrder <> ColumnSortOrder.None).OrderBy(Function(c) c.SortIndex).ToList()
            End Get
        End Property

        ' A record started by entering the new-item line that nothing was written into yet.
        Private ReadOnly Property LineIdle As Boolean
            Get
                Return _pendingNew IsNot Nothing AndAlso _lineRow AndAlso Not _newTouched
            End Get
        End Property

        ' Adds a record to the source and focuses it; UpdateCurrentRow (or leaving the row) commits it.
        Public Sub AddNewRow()
            If _list Is Nothing Then Return
            If LineIdle Then CancelNew()
            If _pendingNew IsNot Nothing Then UpdateCurrentRow()
            _lineRow = False
            CloseEditor()
            Dim item As Object = Nothing
            _busy += 1
            Try
                If _bl IsNot Nothing AndAlso _bl.AllowNew Then
                    item = _bl.AddNew()
                Else
                    Dim et = ListBindingHelper.GetListItemType(_list)
                    If et Is Nothing OrElse et Is GetType(Object) Then Return
                    item = Activator.CreateInstance(et)
                    _list.Add(item)
                End If
            Finally
                _busy -= 1
            End Try
            _pendingNew = item
            _focusedKey = RowKey(item)
            Dim prev = _focused
            Rebuild()
            If prev = _focused Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, _focused))
            RaiseEvent InitNewRow(Me, New Views.Grid.InitNewRowEventArgs(_focused))
            _newTouched = False
        End Sub

        Public Sub AddNewRow(values As Object)
            AddNewRow()
        End Sub

        Public Function UpdateCurrentRow() As Boolean
            PostEditor()
            If Not IsValidRowHandle(_focused) OrElse (LineIdle AndAlso IsNewItemRow(_focused)) Then Return True
            Dim h = _focused
            Dim item = _list(ListIndex(h))
            Dim v As New ValidateRowEventArgs(h, item)
            RaiseEvent ValidateRow(Me, v)
            If Not v.Valid Then
                If v.ErrorText <> "" Then MessageBox.Show(v.ErrorText, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            Dim drv = TryCast(item, DataRowView)
            _busy += 1
            Try
                If drv IsNot Nothing Then
                    If drv.IsEdit OrElse drv.IsNew Then drv.EndEdit()
                ElseIf TypeOf item Is IEditableObject Then
                    DirectCast(item, IEditableObject).EndEdit()
                End If
                If _pendingNew Is item AndAlso TypeOf _list Is ICancelAddNew Then DirectCast(_list, ICancelAddNew).EndNew(_list.IndexOf(item))
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            Finally
                _busy -= 1
            End Try
            Dim wasNew = _pendingNew Is item
            _pendingNew = Nothing
            If wasNew Then _lineRow = False
            If wasNew Then Rebuild()
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(_focused, item))
            Return True
        End Function

        Public Sub CancelUpdateCurrentRow()
            HideEditor()
            If _pendingNew IsNot Nothing Then
                CancelNew()
                Rebuild()
            End If
        End Sub

        Private Sub CancelNew()
            Dim item = _pendingNew
            Dim idx = ListIndex(GridControl.NewItemRowHandle)
            _pendingNew = Nothing
            _lineRow = False
            _busy += 1
            Try
                If TypeOf item Is DataRowView Then
                    DirectCast(item, DataRowView).CancelEdit()
                ElseIf TypeOf _list Is ICancelAddNew AndAlso idx >= 0 Then
                    DirectCast(_list, ICancelAddNew).CancelNew(idx)
                    If _list.Contains(item) Then _list.Remove(item)
                ElseIf idx >= 0 Then
                    _list.RemoveAt(idx)
                End If
            Finally
                _busy -= 1
            End Try
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            If Not IsValidRowHandle(rowHandle) Then Return
            CloseEditor()
            Dim idx = ListIndex(rowHandle)
            Dim item = _list(idx)
            _busy += 1
            Try
                If item Is _pendingNew Then
                    CancelNew()
                ElseIf TypeOf item Is DataRowView Then
                    DirectCast(item, DataRowView).Delete()
                Else
                    _list.RemoveAt(idx)
                End If
            Finally
                _busy -= 1
            End Try
            _unbound.Remove(RowKey(item))
            If rowHandle = _focused Then _focusedKey = Nothing
            Rebuild()
            RaiseEvent RowDeleted(Me, New RowDeletedEventArgs(rowHandle, item))
        End Sub

        Public Sub DeleteSelectedRows()
            For Each h In GetSelectedRows().OrderByDescending(Function(x) x)
                DeleteRow(h)
            Next
        End Sub

        Public Function GetSelectedRows() As Integer()
            Dim res As New List(Of Integer)
            If Grid IsNot Nothing AndAlso OptionsSelection.MultiSelect Then
                For Each r As DataGridViewRow In Grid.SelectedRows
                    If IsValidRowHandle(HandleAt(r.Index)) Then res.Add(HandleAt(r.Index))
                Next
                If res.Count = 0 Then
                    For Each c As DataGridViewCell In Grid.SelectedCells
                        If IsValidRowHandle(HandleAt(c.RowIndex)) AndAlso Not res.Contains(HandleAt(c.RowIndex)) Then res.Add(HandleAt(c.RowIndex))
                    Next
                End If
            End If
            If res.Count = 0 AndAlso IsValidRowHandle(_focused) Then res.Add(_focused)
            res.Sort()
            Return res.ToArray()
        End Function

        Public Sub SelectAll()
            ApplySelectionOptions()
            Grid?.SelectAll()
        End Sub

        Public Sub ClearSelection()
            Grid?.ClearSelection()
        End Sub

        Public Sub SelectRow(rowHandle As Integer)
            ApplySelectionOptions()
            Dim d = DisplayIndexOf(rowHandle)
            If Grid IsNot Nothing AndAlso d >= 0 AndAlso d < Grid.RowCount Then Grid.Rows(d).Selected = True
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            Dim d = DisplayIndexOf(rowHandle)
            If Grid IsNot Nothing AndAlso d >= 0 AndAlso d < Grid.RowCount Then Grid.Rows(d).Selected = False
        End Sub

        Public Sub SelectRange(startRowHandle As Integer, endRowHandle As Integer)
            For h = Math.Min(startRowHandle, endRowHandle) To Math.Max(startRowHandle, endRowHandle)
                SelectRow(h)
            Next
        End Sub

        Public Function IsRowSelected(rowHandle As Integer) As Boolean
            Return GetSelectedRows().Contains(rowHandle)
        End Function

        Public Sub MoveFirst()
            FocusedRowHandle = 0
        End Sub

        Public Sub MoveLast()
            FocusedRowHandle = _rows.Count - 1
        End Sub

        Public Sub MoveNext()
            FocusedRowHandle = _focused + 1
        End Sub

        Public Sub MovePrev()
            FocusedRowHandle = Math.Max(0, _focused - 1)
        End Sub

        Public Function LocateByValue(fieldName As String, value As Object) As Integer
            For h = 0 To _rows.Count - 1
                If CriteriaOperator.Compare(GetRowCellValue(h, fieldName), value) = 0 Then Return h
            Next
            Return GridControl.InvalidRowHandle
        End Function

        Public Function LocateByValue(startRowHandle As Integer, column As GridColumn, value As Object) As Integer
            For h = Math.Max(0, startRowHandle) To _rows.Count - 1
                If CriteriaOperator.Compare(GetRowCellValue(h, column), value) = 0 Then Return h
            Next
            Return GridControl.InvalidRowHandle
        End Function
#End Region

#Region "Filter, sort, summaries"
        ''' <summary>
        ''' This property holds only the filter text set here or through NonColumnFilter, and column
        ''' FilterInfo filters never appear in it. In DevExpress, ActiveFilterString also reflects
        ''' the column filters.
        ''' </summary>
        Public Property ActiveFilterString As String
            Get
                Return _filterText
            End Get
            Set(value As String)
                _filterText = If(value, "")
                FilterChanged()
            End Set
        End Property

        Public ReadOnly Property ActiveFilter As ViewFilter
            Get
                Return New ViewFilter(Me)
            End Get
        End Property

        ''' <summary>
        ''' The setter ignores the criteria it is given, so assigning ActiveFilterCriteria leaves
        ''' the rows unchanged in this stub. In DevExpress, it applies the criteria as the view's
        ''' filter.
        ''' </summary>
        Public Property ActiveFilterCriteria As CriteriaOperator
            Get
                Return CriteriaOperator.Parse(_filterText)
            End Get
            Set(value As CriteriaOperator)
            End Set
        End Property

        Public ReadOnly Property FilterPanelText As String
            Get
                Return _filterText
            End Get
        End Property

        Public Sub ClearColumnsFilter()
            _busy += 1
            Try
                For Each c In Columns
                    c.FilterInfo = ColumnFilterInfo.Empty
                Next
                _filterText = ""
            Finally
                _busy -= 1
            End Try
            FilterChanged()
        End Sub

        Private _findText As String = ""
        Private _findBox As TextBox

        ' The find panel's text keeps the rows where any visible column shows it.
        Public Sub ApplyFindFilter(text As String)
            _findText = If(text, "")
            If _findBox IsNot Nothing AndAlso _findBox.Text <> _findText Then _findBox.Text = _findText
            FilterChanged()
        End Sub

        Public ReadOnly Property FindFilterText As String
            Get
                Return _findText
            End Get
        End Property

        Public Sub ShowFindPanel()
            If _findBox IsNot Nothing Then _findBox.Visible = True : _findBox.Focus()
        End Sub

        Public Sub HideFindPanel()
            If _findBox IsNot Nothing AndAlso Not OptionsFind.AlwaysVisible Then _findBox.Visible = False
        End Sub

        Public Sub ClearFindFilter()
            ApplyFindFilter("")
        End Sub

        ''' <summary>
        ''' The column argument is ignored, and a plain input box edits the whole filter text.
        ''' DevExpress opens its filter editor dialog instead.
        ''' </summary>
        Public Sub ShowFilterEditor(column As GridColumn)
            Dim t = InputBoxFilter()
            If t IsNot Nothing Then ActiveFilterString = t
        End Sub

        Private Function InputBoxFilter() As String
            Dim t = Microsoft.VisualBasic.Interaction.InputBox("Filter (e.g. [Name] Like 'A%')", "Filter", _filterText)
            Return If(t = "" AndAlso _filterText <> "", Nothing, t)
        End Function

        Public Sub ClearSorting()
            _busy += 1
            Try
                For Each c In Columns
                    c.SortOrder = ColumnSortOrder.None
                Next
                SortInfo.Clear()
            Finally
                _busy -= 1
            End Try
            Rebuild()
        End Sub

        Public Sub ClearGrouping()
            _busy += 1
            Try
                For Each c In Columns
                    c.GroupIndex = -1
                Next
            Finally
                _busy -= 1
            End Try
            Rebuild()
        End Sub

        ''' <summary>
        ''' This has an empty body because the stub builds no group rows to expand. In DevExpress,
        ''' it expands every group row.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        ''' <summary>
        ''' This has an empty body because the stub builds no group rows to collapse. In DevExpress,
        ''' it collapses every group row.
        ''' </summary>
        Public Sub CollapseAllGroups()
        End Sub

        Friend Function CalcSummary(type As SummaryItemType, field As String, item As GridSummaryItem) As Object
            If type = SummaryItemType.Count Then Return _rows.Count
            If type = SummaryItemType.None Then Return Nothing
            Dim vals As New List(Of Object)
            ' The line being added counts with its values (a total shown while it is typed in).
            Dim pending = ListIndex(GridControl.NewItemRowHandle)
            For Each r In If(pending >= 0, _rows.Concat({pending}), _rows)
                Dim v = GetListValue(r, field)
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then vals.Add(v)
            Next
            Select Case type
                Case SummaryItemType.Min, SummaryItemType.Max
                    If vals.Count = 0 Then Return Nothing
                    Dim best = vals(0)
                    For Each v In vals
                        Dim c = CriteriaOperator.Compare(v, best)
                        If (type = SummaryItemType.Min AndAlso c < 0) OrElse (type = SummaryItemType.Max AndAlso c > 0) Then best = v
                    Next
                    Return best
            End Select
            Dim sum As Decimal = 0
            Dim n = 0
            For Each v In vals
                Dim d As Decimal
                If Decimal.TryParse(Convert.ToString(v), d) Then sum += d : n += 1
            Next
            If type = SummaryItemType.Average Then Return If(n = 0, CObj(Nothing), sum / n)
            Return sum
        End Function

        Public Function GetRowSummaryItem(rowHandle As Integer, column As GridColumn) As Object
            Return Nothing
        End Function

        Public Sub UpdateSummary()
            _footerDirty = True
            UpdateFooter()
        End Sub

        Public Sub UpdateTotalSummary()
            UpdateSummary()
        End Sub

        ''' <summary>
        ''' This has an empty body because the stub computes no group summaries. In DevExpress, it
        ''' recalculates the summaries shown in group rows.
        ''' </summary>
        Public Sub UpdateGroupSummary()
        End Sub
#End Region

#Region "Editing"
        Public ReadOnly Property IsEditing As Boolean
            Get
                Return _editor IsNot Nothing OrElse (Grid IsNot Nothing AndAlso Grid.IsCurrentCellInEditMode)
            End Get
        End Property

        Public ReadOnly Property ActiveEditor As DevExpress.XtraEditors.BaseEdit
            Get
                Return _editor
            End Get
        End Property

        Public Property EditingValue As Object
            Get
                If _editor IsNot Nothing Then Return _editor.EditValue
                If Grid IsNot Nothing AndAlso Grid.IsCurrentCellInEditMode Then Return Grid.CurrentCell.EditedFormattedValue
                Return GetFocusedValue()
            End Get
            Set(value As Object)
                If _editor IsNot Nothing Then _editor.EditValue = value Else SetFocusedValue(value)
            End Set
        End Property

        Public Sub ShowEditor()
            If Grid Is Nothing OrElse Grid.CurrentCell Is Nothing Then Return
            Dim col = ColumnAt(Grid.CurrentCell.ColumnIndex)
            If col IsNot Nothing AndAlso col.ColumnEdit IsNot Nothing AndAlso Not IsCheckColumn(col) Then
                If CanOpenEditor(col) AndAlso IsValidRowHandle(_focused) AndAlso (_editor Is Nothing OrElse _editorColumn IsNot col OrElse _editorRow <> _focused) Then
                    CloseOverlay(True)
                    ShowOverlay(_focused, col)
                End If
                Return
            End If
            Grid.BeginEdit(True)
        End Sub

        Public Sub HideEditor()
            If _editor IsNot Nothing Then CloseOverlay(False)
            If Grid IsNot Nothing AndAlso Grid.IsCurrentCellInEditMode Then Grid.CancelEdit() : Grid.EndEdit()
        End Sub

        Public Function PostEditor() As Boolean
            If _editor IsNot Nothing Then
                PushOverlayValue()
            ElseIf Grid IsNot Nothing AndAlso Grid.IsCurrentCellInEditMode AndAlso Grid.IsCurrentCellDirty Then
                Try
                    Grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
                Catch ex As Exception
                    Return False
                End Try
            End If
            Return True
        End Function

        Public Sub CloseEditor()
            PostEditor()
            If _editor IsNot Nothing Then CloseOverlay(True)
            If Grid IsNot Nothing AndAlso Grid.IsCurrentCellInEditMode Then
                Try
                    Grid.EndEdit()
                Catch ex As Exception
                End Try
            End If
        End Sub

        Friend Function RaiseValidatingEditor(value As Object, ByRef errorText As String) As Object
            Dim e As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(value)
            RaiseEvent ValidatingEditor(Me, e)
            errorText = If(e.Valid, Nothing, If(e.ErrorText, "Invalid value"))
            Return e.Value
        End Function

        ' Read-only columns still open their editor (its buttons work) but keep their value.
        Private Function CanOpenEditor(col As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso col.OptionsColumn.AllowEdit
        End Function

        Private Function IsEditable(col As GridColumn) As Boolean
            Return OptionsBehavior.Editable AndAlso Not OptionsBehavior.ReadOnly AndAlso col.OptionsColumn.AllowEdit AndAlso Not col.OptionsColumn.ReadOnly
        End Function

        Private Sub ShowOverlay(rowHandle As Integer, col As GridColumn)
            Dim ed As DevExpress.XtraEditors.BaseEdit
            Try
                ed = col.ColumnEdit.CreateEditor()
            Catch ex As Exception
                Return
            End Try
            If ed Is Nothing Then Return
            Dim ce As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, ce)
            If ce.Cancel Then
                ed.Dispose()
                Return
            End If
            _editor = ed : _editorColumn = col : _editorRow = rowHandle
            ed.InitEditValue(GetRowCellValue(rowHandle, col))
            PlaceOverlay()
            _syncing = True
            Try
                Grid.Controls.Add(ed)
            Finally
                _syncing = False
            End Try
            SyncDisplayFocus()
            ed.BringToFront()
            AddHandler ed.KeyDown, AddressOf OverlayKeyDown
            AddHandler ed.Leave, AddressOf OverlayLeave
            ed.Focus()
            Grid.BeginInvoke(New MethodInvoker(Sub() If _editor Is ed AndAlso Not ed.ContainsFocus Then ed.Focus()))
            RaiseEvent ShownEditor(Me, EventArgs.Empty)
        End Sub

        ' The open editor covers its cell, also after the columns are fitted or filled.
        Private Sub PlaceOverlay()
            If _editor Is Nothing Then Return
            Dim gc = Grid.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(g) g.Tag Is _editorColumn)
            If gc Is Nothing Then Return
            Dim rect = Grid.GetCellDisplayRectangle(gc.Index, DisplayIndexOf(_editorRow), False)
            _editor.Bounds = New Rectangle(rect.X, rect.Y, rect.Width, Math.Max(rect.Height, _editor.Height))
        End Sub

        Private Sub PushOverlayValue()
            If _editor Is Nothing OrElse Not IsEditable(_editorColumn) Then Return
            Dim cur = GetRowCellValue(_editorRow, _editorColumn)
            Dim nv = _editor.EditValue
            If Object.Equals(cur, nv) OrElse (nv Is Nothing AndAlso IsDBNull(cur)) Then Return
            Dim err As String = Nothing
            nv = RaiseValidatingEditor(nv, err)
            If err IsNot Nothing Then Return
            Try
                SetRowCellValue(_editorRow, _editorColumn, nv)
            Catch ex As Exception
            End Try
        End Sub

        Private Sub OverlayKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then
                CloseOverlay(False) : Grid.Focus()
            ElseIf e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                CloseOverlay(True) : Grid.Focus()
            End If
            RaiseKeyDown(e)
            If Not e.Handled AndAlso CommitNewLine(e.KeyCode, e.Shift) Then e.Handled = True
        End Sub

        Private Sub OverlayLeave(sender As Object, e As EventArgs)
            PushOverlayValue()
            If _editor IsNot Nothing AndAlso Not _editor.ContainsFocus Then Grid.BeginInvoke(New MethodInvoker(Sub() If _editor IsNot Nothing AndAlso Not _editor.ContainsFocus AndAlso Form.ActiveForm Is Grid.FindForm() Then CloseOverlay(True)))
        End Sub

        Private Sub CloseOverlay(post As Boolean)
            Dim ed = _editor
            If ed Is Nothing Then Return
            If post Then PushOverlayValue()
            _editor = Nothing
            RemoveHandler ed.KeyDown, AddressOf OverlayKeyDown
            RemoveHandler ed.Leave, AddressOf OverlayLeave
            Dim hadFocus = ed.ContainsFocus
            Grid.Controls.Remove(ed)
            If hadFocus Then Grid.Focus()
            If Grid.IsHandleCreated AndAlso Not Grid.IsDisposed Then Grid.BeginInvoke(New MethodInvoker(AddressOf ed.Dispose)) Else ed.Dispose()
            RaiseEvent HiddenEditor(Me, EventArgs.Empty)
        End Sub
#End Region

#Region "Display"
        Private _footerDirty As Boolean

        Protected Overrides Function CreateDisplay() As Control
            Dim host As New Panel With {.Dock = DockStyle.Fill}
            Grid = New ViewGrid With {
                .Dock = DockStyle.Fill, .VirtualMode = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .AllowUserToResizeRows = False, .SelectionMode = DataGridViewSelectionMode.CellSelect, .MultiSelect = False,
                .RowHeadersWidth = 24, .BackgroundColor = SystemColors.Window, .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2}
            _footer = New Label With {.Dock = DockStyle.Bottom, .AutoSize = False, .Height = 22, .Visible = False, .TextAlign = ContentAlignment.MiddleRight}
            _findBox = New TextBox With {.Dock = DockStyle.Top, .Visible = False}
            AddHandler _findBox.TextChanged, Sub() If _findBox.Text <> _findText Then ApplyFindFilter(_findBox.Text)
            host.Controls.Add(Grid)
            host.Controls.Add(_footer)
            host.Controls.Add(_findBox)
            AddHandler Grid.CellValueNeeded, AddressOf Grid_CellValueNeeded
            AddHandler Grid.CellValuePushed, AddressOf Grid_CellValuePushed
            AddHandler Grid.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler Grid.CellParsing, AddressOf Grid_CellParsing
            AddHandler Grid.CellValidating, AddressOf Grid_CellValidating
            AddHandler Grid.CellBeginEdit, AddressOf Grid_CellBeginEdit
            AddHandler Grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            AddHandler Grid.CellClick, AddressOf Grid_CellClick
            AddHandler Grid.CellContentClick, AddressOf Grid_CellContentClick
            AddHandler Grid.CellMouseClick, AddressOf Grid_CellMouseClick
            AddHandler Grid.ColumnHeaderMouseClick, AddressOf Grid_ColumnHeaderMouseClick
            AddHandler Grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Grid.Scroll, Sub(s, e) CloseOverlay(True)
            AddHandler Grid.ColumnWidthChanged, Sub(s, e) PlaceOverlay()
            AddHandler Grid.Leave, Sub(s, e) If _lineRow AndAlso _newTouched AndAlso IsNewItemRow(_focused) AndAlso Not Grid.Disposing Then UpdateCurrentRow()
            AddHandler Grid.Click, Sub(s, e) RaiseClick(e)
            AddHandler Grid.DoubleClick, Sub(s, e) RaiseDoubleClick(e)
            AddHandler Grid.KeyDown, AddressOf Grid_KeyDown
            AddHandler Grid.KeyUp, Sub(s, e) RaiseKeyUp(e)
            AddHandler Grid.KeyPress, AddressOf Grid_KeyPress
            AddHandler Grid.MouseDown, Sub(s, e) RaiseMouseDown(e)
            AddHandler Grid.MouseUp, Sub(s, e)
                                         RaiseMouseUp(e)
                                         If _fitPending Then _fitPending = False : Grid.BeginInvoke(New MethodInvoker(AddressOf BestFitColumns))
                                     End Sub
            AddHandler Grid.SelectionChanged, Sub(s, e) RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            Return host
        End Function

        Private Function ColumnAt(index As Integer) As GridColumn
            If Grid Is Nothing OrElse index < 0 OrElse index >= Grid.Columns.Count Then Return Nothing
            Return TryCast(Grid.Columns(index).Tag, GridColumn)
        End Function

        Private Function IsCheckColumn(col As GridColumn) As Boolean
            If col.ColumnEdit IsNot Nothing Then Return col.ColumnEdit.GetType().Name.Contains("CheckEdit")
            Return GetFieldType(col) Is GetType(Boolean)
        End Function

        Private Sub RebuildGridColumns()
            _layoutDirty = False
            Grid.Columns.Clear()
            Grid.ReadOnly = Not OptionsBehavior.Editable
            ApplySelectionOptions()
            _findBox.Visible = OptionsFind.AlwaysVisible
            Grid.RowHeadersVisible = OptionsView.ShowIndicator
            Grid.ColumnHeadersVisible = OptionsView.ShowColumnHeaders
            If OptionsView.ColumnAutoWidth Then Grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill Else Grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            For Each c In VisibleColumns
                Dim gc As DataGridViewColumn
                If IsCheckColumn(c) Then
                    gc = New DataGridViewCheckBoxColumn
                Else
                    gc = New DataGridViewTextBoxColumn
                End If
                gc.Tag = c
                gc.Name = c.Name
                gc.HeaderText = c.Caption
                ' As in DevExpress a column is never narrower than its MinWidth, and a FixedWidth one
                ' keeps its width when the others fill the view.
                gc.Width = Math.Max(20, Math.Max(c.Width, c.MinWidth))
                If c.MinWidth > gc.MinimumWidth Then gc.MinimumWidth = c.MinWidth
                If c.OptionsColumn.FixedWidth Then gc.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                gc.ReadOnly = Not IsEditable(c) OrElse Not c.OptionsColumn.AllowFocus
                gc.SortMode = DataGridViewColumnSortMode.Programmatic
                If c.SortOrder = ColumnSortOrder.Ascending Then gc.HeaderCell.SortGlyphDirection = SortOrder.Ascending
                If c.SortOrder = ColumnSortOrder.Descending Then gc.HeaderCell.SortGlyphDirection = SortOrder.Descending
                Select Case c.AppearanceCell.TextOptions.HAlignment
                    Case HorzAlignment.Far : gc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Case HorzAlignment.Center : gc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End Select
                Grid.Columns.Add(gc)
            Next
        End Sub

        Private Sub ApplySelectionOptions()
            If Grid Is Nothing Then Return
            Dim rows = OptionsSelection.MultiSelect OrElse FocusRectStyle = Views.Grid.DrawFocusRectStyle.RowFocus OrElse FocusRectStyle = Views.Grid.DrawFocusRectStyle.RowFullFocus
            Dim mode = If(rows, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
            If Grid.MultiSelect <> OptionsSelection.MultiSelect Then Grid.MultiSelect = OptionsSelection.MultiSelect
            If Grid.SelectionMode <> mode Then Grid.SelectionMode = mode
        End Sub

        Friend Overridable Sub RefreshDisplay()
            If Grid Is Nothing OrElse UpdateCount > 0 OrElse InitCount > 0 Then Return
            ' Rows and sums are computed on the caller's thread; the control is updated on its own.
            If Grid.InvokeRequired Then Grid.Invoke(New MethodInvoker(AddressOf RefreshDisplay)) : Return
            CloseOverlay(True)
            Dim wasSyncing = _syncing
            _syncing = True
            Try
                If _layoutDirty Then Grid.RowCount = 0 : RebuildGridColumns()
                Dim n = If(Grid.Columns.Count = 0, 0, _rows.Count + If(NewLinePosition = Views.Grid.NewItemRowPosition.None, 0, 1))
                If Grid.RowCount <> n Then Grid.RowCount = n
                Grid.Invalidate()
            Catch ex As Exception
                Diagnostics.Debug.WriteLine(ex.Message)
            Finally
                _syncing = wasSyncing
            End Try
            SyncDisplayFocus()
            UpdateFooter()
        End Sub

        Friend Overridable Sub SyncDisplayFocus()
            If Grid Is Nothing OrElse _syncing OrElse Grid.Columns.Count = 0 Then Return
            _syncing = True
            Try
                Dim d = DisplayIndexOf(_focused)
                If d >= 0 AndAlso d < Grid.RowCount Then
                    Dim ci = 0
                    Dim fc = _focusedColumn
                    If fc IsNot Nothing Then
                        For i = 0 To Grid.Columns.Count - 1
                            If Grid.Columns(i).Tag Is fc Then ci = i
                        Next
                    End If
                    If Grid.CurrentCell Is Nothing OrElse Grid.CurrentCell.RowIndex <> d OrElse Grid.CurrentCell.ColumnIndex <> ci Then
                        Grid.CurrentCell = Grid(ci, d)
                    End If
                End If
            Catch ex As Exception
            Finally
                _syncing = False
            End Try
        End Sub

        Private Sub UpdateFooter()
            If _footer Is Nothing Then Return
            _footer.Visible = OptionsView.ShowFooter
            If Not OptionsView.ShowFooter OrElse Not _footerDirty Then Return
            _footerDirty = False
            Dim parts As New List(Of String)
            For Each c In VisibleColumns
                For Each s In c.Summary
                    If s.SummaryType <> SummaryItemType.None Then parts.Add(s.GetDisplayText(s.SummaryValue))
                Next
            Next
            _footer.Text = String.Join("     ", parts)
        End Sub

        Private Sub Grid_CellValueNeeded(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            Dim h = HandleAt(e.RowIndex)
            If h = GridControl.NewItemRowHandle AndAlso _pendingNew Is Nothing AndAlso e.ColumnIndex = 0 AndAlso Not TypeOf Grid.Columns(0) Is DataGridViewCheckBoxColumn Then e.Value = NewItemRowText
            If col Is Nothing OrElse Not IsValidRowHandle(h) Then Return
            Dim v = GetRowCellValue(h, col)
            If TypeOf Grid.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                e.Value = CriteriaOperator.ToBool(v)
            Else
                e.Value = v
            End If
        End Sub

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            Dim h = HandleAt(e.RowIndex)
            If col Is Nothing OrElse Not IsValidRowHandle(h) Then Return
            Dim v = GetRowCellValue(h, col)
            If Not TypeOf Grid.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                e.Value = DisplayText(col, v, ListIndex(h))
                e.FormattingApplied = True
            End If
            Dim ap As AppearanceObject = Nothing
            Dim rs = TryCast(Me, Views.Grid.GridView)
            If rs IsNot Nothing Then ap = rs.RaiseRowStyle(h)
            If ap IsNot Nothing Then
                If Not ap.BackColor.IsEmpty Then e.CellStyle.BackColor = ap.BackColor
                If Not ap.ForeColor.IsEmpty Then e.CellStyle.ForeColor = ap.ForeColor
            End If
        End Sub

        Private Sub Grid_CellParsing(sender As Object, e As DataGridViewCellParsingEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing Then Return
            Try
                e.Value = ConvertTo(e.Value, GetFieldType(col))
                e.ParsingApplied = True
            Catch ex As Exception
            End Try
        End Sub

        Private Sub Grid_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If Not Grid.IsCurrentCellInEditMode Then Return
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing Then Return
            Dim v As Object = e.FormattedValue
            Try
                v = ConvertTo(v, GetFieldType(col))
            Catch ex As Exception
                Grid.Rows(e.RowIndex).ErrorText = ex.Message
                e.Cancel = True
                Return
            End Try
            Dim err As String = Nothing
            RaiseValidatingEditor(v, err)
            Grid.Rows(e.RowIndex).ErrorText = If(err, "")
            If err IsNot Nothing Then e.Cancel = True
        End Sub

        Private Sub Grid_CellValuePushed(sender As Object, e As DataGridViewCellValueEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse Not IsValidRowHandle(HandleAt(e.RowIndex)) Then Return
            Try
                SetRowCellValue(HandleAt(e.RowIndex), col, e.Value)
            Catch ex As Exception
                Grid.Rows(e.RowIndex).ErrorText = ex.Message
            End Try
        End Sub

        Private Sub Grid_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing Then Return
            If col.ColumnEdit IsNot Nothing AndAlso Not IsCheckColumn(col) Then
                e.Cancel = True
                Grid.BeginInvoke(New MethodInvoker(Sub() If _editor Is Nothing AndAlso HandleAt(e.RowIndex) = _focused AndAlso col Is _focusedColumn Then ShowOverlay(_focused, col)))
                Return
            End If
            Dim ce As New CancelEventArgs
            RaiseEvent ShowingEditor(Me, ce)
            e.Cancel = ce.Cancel
        End Sub

        Private Sub Grid_CurrentCellChanged(sender As Object, e As EventArgs)
            If _syncing OrElse Grid.CurrentCell Is Nothing Then Return
            CloseOverlay(True)
            Dim row = HandleAt(Grid.CurrentCell.RowIndex)
            Dim col = ColumnAt(Grid.CurrentCell.ColumnIndex)
            If row = GridControl.NewItemRowHandle AndAlso _pendingNew Is Nothing Then
                Grid.BeginInvoke(New MethodInvoker(Sub() EnterNewLine(col)))
                Return
            End If
            If row <> _focused Then
                Dim moved As Boolean
                _syncing = True
                Try
                    moved = MoveFocus(row, True)
                Finally
                    _syncing = False
                End Try
                If Not moved Then
                    Grid.BeginInvoke(New MethodInvoker(AddressOf SyncDisplayFocus))
                    Return
                End If
            End If
            If col IsNot Nothing AndAlso col IsNot FocusedColumn Then
                Dim prev = _focusedColumn
                _focusedColumn = col
                RaiseEvent FocusedColumnChanged(Me, New FocusedColumnChangedEventArgs(prev, col))
            End If
        End Sub

        ' Entering the empty new-item line (a click or the keys) starts a record there, as AddNewRow
        ' does, with the cell's in-place editor open.
        Private Sub EnterNewLine(col As GridColumn, Optional byUser As Boolean = False)
            If Grid Is Nothing OrElse _pendingNew IsNot Nothing OrElse Grid.CurrentCell Is Nothing OrElse HandleAt(Grid.CurrentCell.RowIndex) <> GridControl.NewItemRowHandle Then Return
            If Not byUser AndAlso Not Grid.ContainsFocus AndAlso Control.MouseButtons = MouseButtons.None Then Return
            If col IsNot Nothing AndAlso col IsNot FocusedColumn Then FocusedColumn = col
            If IsValidRowHandle(_focused) Then
                Dim e As New RowAllowEventArgs(_focused, True)
                RaiseEvent BeforeLeaveRow(Me, e)
                If Not e.Allow Then SyncDisplayFocus() : Return
            End If
            AddNewRow()
            _lineRow = _pendingNew IsNot Nothing
            If _pendingNew IsNot Nothing AndAlso col IsNot Nothing AndAlso col.ColumnEdit IsNot Nothing AndAlso Not IsCheckColumn(col) AndAlso CanOpenEditor(col) Then ShowOverlay(_focused, col)
        End Sub

        ' Enter, or Tab past the last column, commits the line being added; the empty new-item line
        ' then takes the focus for the next one.
        Private Function CommitNewLine(key As Keys, shift As Boolean) As Boolean
            If _pendingNew Is Nothing OrElse Not IsNewItemRow(_focused) OrElse Not _newTouched Then Return False
            If key <> Keys.Enter AndAlso Not (key = Keys.Tab AndAlso Not shift AndAlso FocusedColumn Is VisibleColumns.LastOrDefault()) Then Return False
            CloseEditor()
            If _pendingNew Is Nothing OrElse Not IsNewItemRow(_focused) OrElse Not UpdateCurrentRow() Then Return True
            Dim d = DisplayIndexOf(GridControl.NewItemRowHandle)
            If d >= 0 AndAlso Grid.Columns.Count > 0 Then Grid.CurrentCell = Grid(0, d)
            Return True
        End Function

        Private Sub Grid_CellClick(sender As Object, e As DataGridViewCellEventArgs)
            Dim gv = TryCast(Me, Views.Grid.GridView)
            If gv Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim col = ColumnAt(e.ColumnIndex)
            Dim h = HandleAt(e.RowIndex)
            gv.RaiseRowCellClick(New Views.Grid.RowCellClickEventArgs(h, col, MouseButtons.Left, 1, GetRowCellValue(h, col)))
        End Sub

        ' A click on a cell with an in-place editor opens it at once and passes the click on to a
        ' button of the editor under the mouse (e.g. a delete button in a ButtonEdit column); a
        ' hidden text box (HideTextEditor) is not what lies under the mouse.
        Private Sub Grid_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            Dim h = HandleAt(e.RowIndex)
            If e.Button = MouseButtons.Left AndAlso h = GridControl.NewItemRowHandle AndAlso _pendingNew Is Nothing Then EnterNewLine(col, True) : Return
            If e.Button <> MouseButtons.Left OrElse col Is Nothing OrElse col.ColumnEdit Is Nothing OrElse IsCheckColumn(col) OrElse Not IsValidRowHandle(h) Then Return
            If Not CanOpenEditor(col) Then Return
            If _editor Is Nothing OrElse _editorColumn IsNot col OrElse _editorRow <> h Then
                CloseOverlay(True)
                ShowOverlay(h, col)
            End If
            If _editor Is Nothing Then Return
            Dim c As Control = _editor
            Do
                Dim child = c.GetChildAtPoint(c.PointToClient(Cursor.Position), GetChildAtPointSkip.Invisible)
                If child Is Nothing Then Exit Do
                c = child
            Loop
            If TypeOf c Is IButtonControl Then DirectCast(c, IButtonControl).PerformClick()
            ' The button's handler may have closed the editor (e.g. by moving the focus on).
            If _editor Is Nothing Then Return
            ' A second click soon after, now landing on the editor, is the cell's double click.
            Dim opened = Environment.TickCount
            Dim ed = _editor
            Dim item = col.ColumnEdit
            Dim onDown As MouseEventHandler = Sub(s2, e2)
                                                  If ed Is _editor AndAlso Environment.TickCount - opened <= SystemInformation.DoubleClickTime Then
                                                      opened = 0
                                                      item.RaiseDoubleClick(ed, EventArgs.Empty)
                                                  End If
                                              End Sub
            Dim hook As Action(Of Control) = Nothing
            hook = Sub(ctl)
                       AddHandler ctl.MouseDown, onDown
                       For Each ch As Control In ctl.Controls
                           hook(ch)
                       Next
                   End Sub
            hook(ed)
        End Sub

        Private Sub Grid_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
            If TypeOf Grid.Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn AndAlso Not Grid.Columns(e.ColumnIndex).ReadOnly Then
                Grid.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        Private Sub Grid_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs)
            Dim col = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse Not OptionsCustomization.AllowSort OrElse col.OptionsColumn.AllowSort = DefaultBoolean.False Then Return
            Dim order = If(col.SortOrder = ColumnSortOrder.Ascending, ColumnSortOrder.Descending, ColumnSortOrder.Ascending)
            _busy += 1
            Try
                For Each c In Columns
                    If c IsNot col Then c.SortOrder = ColumnSortOrder.None
                Next
                col.SortOrder = order
            Finally
                _busy -= 1
            End Try
            _layoutDirty = True
            Rebuild()
        End Sub

        Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs)
            RaiseKeyDown(e)
            If e.Handled Then Return
            If CommitNewLine(e.KeyCode, e.Shift) Then e.Handled = True : Return
            If e.Control AndAlso e.KeyCode = Keys.F AndAlso OptionsFind.AllowFindPanel Then ShowFindPanel()
        End Sub

        ' A character typed on a cell with an in-place editor opens the editor with it.
        Private Sub Grid_KeyPress(sender As Object, e As KeyPressEventArgs)
            RaiseKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse _editor IsNot Nothing OrElse Grid.CurrentCell Is Nothing Then Return
            Dim col = ColumnAt(Grid.CurrentCell.ColumnIndex)
            If HandleAt(Grid.CurrentCell.RowIndex) = GridControl.NewItemRowHandle AndAlso _pendingNew Is Nothing Then EnterNewLine(col, True)
            If col Is Nothing OrElse col.ColumnEdit Is Nothing OrElse IsCheckColumn(col) OrElse Not IsEditable(col) OrElse Not IsValidRowHandle(_focused) Then Return
            If _editor Is Nothing Then ShowOverlay(_focused, col)
            Dim box = If(TypeOf _editor Is DevExpress.XtraEditors.TextEdit, DirectCast(_editor, DevExpress.XtraEditors.TextEdit).Inner, Nothing)
            If TypeOf box Is TextBoxBase OrElse TypeOf box Is ComboBox Then
                box.Text = e.KeyChar
                If TypeOf box Is TextBoxBase Then DirectCast(box, TextBoxBase).SelectionStart = 1 Else DirectCast(box, ComboBox).SelectionStart = 1
                e.Handled = True
            End If
        End Sub

        Private _fitPending As Boolean

        ' While a mouse button is down (a click on a cell) the widths wait for its release, so the
        ' click stays on the cell it was aimed at. FixedWidth columns keep their width; with
        ' ColumnAutoWidth the fitted widths are then stretched to fill the view, as in DevExpress.
        Public Sub BestFitColumns()
            If Grid Is Nothing Then Return
            If Control.MouseButtons <> MouseButtons.None Then _fitPending = True : Return
            Try
                For i = 0 To Grid.Columns.Count - 1
                    If ColumnAt(i).OptionsColumn.FixedWidth Then Continue For
                    Grid.AutoResizeColumn(i, DataGridViewAutoSizeColumnMode.DisplayedCells)
                    Grid.Columns(i).FillWeight = Grid.Columns(i).Width
                Next
                Grid.PerformLayout()
            Catch ex As Exception
            End Try
        End Sub

        Public Sub BestFitColumns(fitAll As Boolean)
            BestFitColumns()
        End Sub

        Friend Overrides Function GetExportTable() As List(Of String())
            Dim cols = VisibleColumns
            Dim t As New List(Of String())
            t.Add(cols.Select(Function(c) c.Caption).ToArray())
            For h = 0 To _rows.Count - 1
                Dim hh = h
                t.Add(cols.Select(Function(c) GetRowCellDisplayText(hh, c)).ToArray())
            Next
            If OptionsView.ShowFooter AndAlso cols.Any(Function(c) c.Summary.Count > 0) Then
                t.Add(cols.Select(Function(c) c.SummaryText).ToArray())
            End If
            Return t
        End Function
#End Region
    End Class

    ' The view's filter as the code reads and clears it.
    Public Class ViewFilter
        Private ReadOnly _view As ColumnView
        Friend Sub New(view As ColumnView)
            _view = view
        End Sub
        Public Sub Clear()
            _view.ClearColumnsFilter()
        End Sub
        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return String.IsNullOrEmpty(_view.ActiveFilterString) AndAlso _view.Columns.All(Function(c) String.IsNullOrEmpty(c.FilterInfo.FilterString) AndAlso Not c.FilterInfo.IsValue)
            End Get
        End Property
        Public Sub NonColumnFilter(filter As String)
            _view.ActiveFilterString = filter
        End Sub
        Public Overrides Function ToString() As String
            Return _view.ActiveFilterString
        End Function
    End Class

    ' The view's grid leaves Enter and Escape to an in-place editor that has the focus.
    Friend Class ViewGrid
        Inherits DataGridView

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Dim k = keyData And Keys.KeyCode
            If (k = Keys.Enter OrElse k = Keys.Escape) AndAlso Controls.OfType(Of DevExpress.XtraEditors.BaseEdit)().Any(Function(c) c.ContainsFocus) Then Return False
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        ' A paint that meets columns rebuilt since it was queued (Mono throws there) is painted again.
        Protected Overrides Sub WndProc(ByRef m As Message)
            If m.Msg <> &HF Then MyBase.WndProc(m) : Return
            Try
                MyBase.WndProc(m)
                _paintFailures = 0
            Catch ex As Exception When TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is ArgumentException
                _paintFailures += 1
                If _paintFailures < 3 Then BeginInvoke(New MethodInvoker(AddressOf Invalidate))
            End Try
        End Sub

        Private _paintFailures As Integer

        ' Mono's fill-column layout can throw on a resize (e.g. no rows, hidden columns); the grid keeps
        ' its old widths then.
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            Try
                MyBase.OnLayout(e)
            Catch ex As IndexOutOfRangeException
            End Try
        End Sub
    End Class

End Namespace
