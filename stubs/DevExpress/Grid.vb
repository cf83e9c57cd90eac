' Stand-in for DevExpress.XtraGrid (not available here): a grid control that shows its main view in a
' Windows Forms DataGridView and runs the view's row API on the real data source.
Imports DevExpress.Data
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = -2147483648
        Public Const NewItemRowHandle As Integer = -2147483647
        Public Const AutoFilterRowHandle As Integer = -2147483646

        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _mainView As BaseView
        Private _initCount As Integer
        Private _created As Boolean

        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        ''' <summary>
        ''' Nodes added here create no detail views in this stub, while in DevExpress level nodes
        ''' define the master-detail views the grid shows.
        ''' </summary>
        Public ReadOnly Property LevelTree As New GridLevelNode
        Public Property MenuManager As Object
        Public Property UseEmbeddedNavigator As Boolean
        Public Property ShowOnlyPredefinedDetails As Boolean
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property ToolTipController As DevExpress.Utils.ToolTipController
        Public ReadOnly Property EmbeddedNavigator As New GridEmbeddedNavigator

        Public Sub New()
            Size = New Size(400, 200)
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Rebind()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                If _mainView Is Nothing Then SetMainView(New Views.Grid.GridView)
                Return _mainView
            End Get
            Set(value As BaseView)
                SetMainView(value)
            End Set
        End Property

        Private Sub SetMainView(value As BaseView)
            If _mainView Is value Then Return
            If _mainView IsNot Nothing Then Controls.Remove(_mainView.Display)
            _mainView = value
            If value Is Nothing Then Return
            value.GridControl = Me
            If Not ViewCollection.Contains(value) Then ViewCollection.Add(value)
            value.Display.Dock = DockStyle.Fill
            Controls.Add(value.Display)
            value.Display.BringToFront()
            Rebind()
        End Sub

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return MainView
            End Get
        End Property

        ''' <summary>
        ''' The getter always returns MainView and the setter ignores its value, while in DevExpress
        ''' the focused view can be a detail view and setting it moves focus to that view.
        ''' </summary>
        Public Property FocusedView As BaseView
            Get
                Return MainView
            End Get
            Set(value As BaseView)
            End Set
        End Property

        Public ReadOnly Property Views As List(Of BaseView)
            Get
                Return ViewCollection
            End Get
        End Property

        ' Mouse and key events of the view's display also reach the grid control's own events.
        Friend Sub ForwardClick(e As EventArgs)
            OnClick(e)
        End Sub

        Friend Sub ForwardDoubleClick(e As EventArgs)
            OnDoubleClick(e)
        End Sub

        Friend Sub ForwardKeyDown(e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        Friend Sub ForwardMouseDown(e As MouseEventArgs)
            OnMouseDown(e)
        End Sub

        Friend Sub ForwardMouseUp(e As MouseEventArgs)
            OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _created Then Return
            _created = True
            TryCast(_mainView, ColumnView)?.OnGridCreated()
        End Sub

        Private Sub Rebind()
            If _initCount > 0 OrElse _mainView Is Nothing Then Return
            Dim cv = TryCast(_mainView, ColumnView)
            If cv IsNot Nothing Then cv.Bind(_dataSource, _dataMember)
        End Sub

        Public Sub RefreshDataSource()
            Dim cv = TryCast(_mainView, ColumnView)
            If cv IsNot Nothing Then cv.RefreshData()
        End Sub

        Public Sub ForceInitialize()
            Rebind()
        End Sub

        Public Sub BeginUpdate()
            _mainView?.BeginUpdate()
        End Sub

        Public Sub EndUpdate()
            _mainView?.EndUpdate()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initCount = Math.Max(0, _initCount - 1)
            If _initCount = 0 Then Rebind()
        End Sub

        Public Sub ShowPrintPreview()
            MainView.ShowPrintPreview()
        End Sub

        ''' <summary>
        ''' This shows the same standard preview as ShowPrintPreview, while DevExpress opens a
        ''' ribbon-style preview window here.
        ''' </summary>
        Public Sub ShowRibbonPrintPreview()
            MainView.ShowPrintPreview()
        End Sub

        Public Sub Print()
            MainView.Print()
        End Sub

        ''' <summary>
        ''' The options argument is ignored by this and the other export methods, while DevExpress
        ''' applies the export options passed in.
        ''' </summary>
        Public Sub ExportToXlsx(path As String, Optional options As Object = Nothing)
            MainView.ExportToXlsx(path)
        End Sub

        Public Sub ExportToXls(path As String, Optional options As Object = Nothing)
            MainView.ExportToXls(path)
        End Sub

        Public Sub ExportToCsv(path As String, Optional options As Object = Nothing)
            MainView.ExportToCsv(path)
        End Sub

        Public Sub ExportToPdf(path As String, Optional options As Object = Nothing)
            MainView.ExportToPdf(path)
        End Sub

        Public Sub ExportToHtml(path As String, Optional options As Object = Nothing)
            MainView.ExportToHtml(path)
        End Sub

        ''' <summary>
        ''' This writes CSV through the view's CSV export, while DevExpress has a text export of its
        ''' own; options are ignored as in the other exports.
        ''' </summary>
        Public Sub ExportToText(path As String, Optional options As Object = Nothing)
            MainView.ExportToCsv(path)
        End Sub
    End Class

    Public Class NavigatorButton
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Hint As String = ""
        Public Property ImageIndex As Integer = -1
    End Class

    Public Class NavigatorButtons
        Public ReadOnly Property First As New NavigatorButton
        Public ReadOnly Property Prev As New NavigatorButton
        Public ReadOnly Property [Next] As New NavigatorButton
        Public ReadOnly Property Last As New NavigatorButton
        Public ReadOnly Property PrevPage As New NavigatorButton
        Public ReadOnly Property NextPage As New NavigatorButton
        Public ReadOnly Property Append As New NavigatorButton
        Public ReadOnly Property Remove As New NavigatorButton
        Public ReadOnly Property Edit As New NavigatorButton
        Public ReadOnly Property EndEdit As New NavigatorButton
        Public ReadOnly Property CancelEdit As New NavigatorButton
    End Class

    ' The grid's record navigator; its buttons are plain properties (the grid shows no navigator bar).
    Public Class GridEmbeddedNavigator
        Public ReadOnly Property Buttons As New NavigatorButtons
        Public ReadOnly Property CustomButtons As New List(Of Object)
        Public Property TextStringFormat As String = ""
        Public Property TextLocation As Integer
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class GridLevelNode
        Public Property LevelTemplate As BaseView
        Public Property RelationName As String = ""
        Public ReadOnly Property Nodes As New List(Of GridLevelNode)
    End Class

    Public Class GridSummaryItem
        Friend Owner As Object
        Public Property SummaryType As SummaryItemType = SummaryItemType.None
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
        Public Property Tag As Object
        Public Property Mode As SummaryMode
        Public Property ShowInGroupColumnFooter As GridColumn
        Friend CustomValue As Object
        Friend HasCustomValue As Boolean

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType : Me.FieldName = fieldName : Me.DisplayFormat = displayFormat
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            Me.New(summaryType, fieldName, displayFormat)
            Me.Tag = tag
        End Sub

        Friend Overridable ReadOnly Property View As ColumnView
            Get
                Return TryCast(Owner, ColumnView)
            End Get
        End Property

        Friend Overridable ReadOnly Property EffectiveField As String
            Get
                Return FieldName
            End Get
        End Property

        Public ReadOnly Property SummaryValue As Object
            Get
                If SummaryType = SummaryItemType.Custom Then Return CustomValue
                Dim v = View
                If v Is Nothing Then Return Nothing
                Return v.CalcSummary(SummaryType, EffectiveField, Me)
            End Get
        End Property

        Public Function GetDisplayText(value As Object, Optional forGroup As Boolean = False) As String
            If String.IsNullOrEmpty(DisplayFormat) Then Return Convert.ToString(value)
            Try
                Return String.Format(DisplayFormat, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function

        Public Sub SetSummary(summaryType As SummaryItemType, displayFormat As String)
            Me.SummaryType = summaryType : Me.DisplayFormat = displayFormat
        End Sub
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, displayFormat As String, tag As Object)
            MyBase.New(summaryType, fieldName, displayFormat, tag)
        End Sub

        Friend Overrides ReadOnly Property View As ColumnView
            Get
                Dim c = TryCast(Owner, GridColumn)
                Return If(c IsNot Nothing, c.View, MyBase.View)
            End Get
        End Property

        Friend Overrides ReadOnly Property EffectiveField As String
            Get
                Dim c = TryCast(Owner, GridColumn)
                Return If(String.IsNullOrEmpty(FieldName) AndAlso c IsNot Nothing, c.FieldName, FieldName)
            End Get
        End Property
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Sub New()
        End Sub

        Public Sub New(summaryType As SummaryItemType, fieldName As String, showInGroupColumnFooter As GridColumn, displayFormat As String)
            MyBase.New(summaryType, fieldName, displayFormat)
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
        End Sub
    End Class

    Public Class GridSummaryItemCollection
        Inherits ObjectModel.Collection(Of GridSummaryItem)
        Friend Owner As Object

        Public Sub New(owner As Object)
            Me.Owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridSummaryItem)
            item.Owner = Owner
            MyBase.InsertItem(index, item)
        End Sub

        Public Sub AddRange(items As IEnumerable(Of GridSummaryItem))
            For Each i In items
                Add(i)
            Next
        End Sub

        Public Overloads Function Add(summaryType As SummaryItemType, fieldName As String, Optional displayFormat As String = "") As GridSummaryItem
            Dim i = If(TypeOf Owner Is GridColumn, New GridColumnSummaryItem(summaryType, fieldName, displayFormat), New GridGroupSummaryItem(summaryType, fieldName, Nothing, displayFormat))
            Add(i)
            Return i
        End Function
    End Class

    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Column As GridColumn
        Public Property ColumnApplyTo As GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Enabled As Boolean = True
        Public Property Rule As Object
        Public Property Tag As Object
        Public Property StopIfTrue As Boolean
    End Class

    Public Class GridFormatRuleCollection
        Inherits List(Of GridFormatRule)
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Enum FixedStyle
        None = 0
        Left = 1
        Right = 2
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowFocus As Boolean = True
        Public Property AllowSort As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowGroup As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowMove As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property AllowShowHide As Boolean = True
        Public Property AllowMerge As DefaultBoolean = DefaultBoolean.Default
        Public Property FixedWidth As Boolean
        Public Property ShowCaption As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property ShowInExpressionEditor As Boolean = True
        Public Property TabStop As Boolean = True
        Public Property Printable As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowIncrementalSearch As Boolean = True
        Public Property ImmediateUpdateRowPosition As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowFilter As Boolean = True
        Public Property AllowAutoFilter As Boolean = True
        Public Property AutoFilterCondition As Integer
        Public Property FilterPopupMode As Integer
        Public Property ImmediateUpdateAutoFilter As Boolean = True
    End Class

    Public Class ColumnFilterInfo
        Friend ReadOnly FilterString As String
        Friend ReadOnly Value As Object
        Friend ReadOnly IsValue As Boolean

        Public Sub New()
            FilterString = ""
        End Sub

        Public Sub New(filter As Object)
            If TypeOf filter Is String Then
                FilterString = CStr(filter)
            Else
                Value = filter : IsValue = True
            End If
        End Sub

        Public Shared ReadOnly Property Empty As New ColumnFilterInfo

        Public ReadOnly Property FilterText As String
            Get
                Return FilterString
            End Get
        End Property
    End Class

    Public Class GridColumnSortInfo
        Public Property Column As GridColumn
        Public Property SortOrder As ColumnSortOrder = ColumnSortOrder.Ascending

        Public Sub New()
        End Sub

        Public Sub New(column As GridColumn, sortOrder As ColumnSortOrder)
            Me.Column = column : Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GridColumnSortInfoCollection
        Inherits List(Of GridColumnSortInfo)
        Private ReadOnly _view As ColumnView

        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        Public Overloads Sub Add(info As GridColumnSortInfo)
            If info.Column IsNot Nothing Then info.Column.SetSort(info.SortOrder, Count)
            MyBase.Add(info)
        End Sub

        Public Overloads Function Add(column As GridColumn, order As ColumnSortOrder) As GridColumnSortInfo
            Dim i As New GridColumnSortInfo(column, order)
            Add(i)
            Return i
        End Function

        Public Overloads Sub AddRange(infos As IEnumerable(Of GridColumnSortInfo))
            For Each i In infos.ToList()
                Add(i)
            Next
        End Sub

        ''' <summary>
        ''' groupCount is ignored here, so nothing is grouped, while DevExpress groups by the first
        ''' groupCount entries of infos.
        ''' </summary>
        Public Sub ClearAndAddRange(infos As GridColumnSortInfo(), Optional groupCount As Integer = 0)
            _view.ClearSorting()
            AddRange(infos)
        End Sub

        Public Overloads Sub Clear()
            For Each i In ToList()
                i.Column?.SetSort(ColumnSortOrder.None, -1)
            Next
            MyBase.Clear()
        End Sub
    End Class

    Public Class GridColumn
        Inherits Component

        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _sortOrder As ColumnSortOrder
        Private _sortIndex As Integer = -1
        Private _groupIndex As Integer = -1
        Private _filter As ColumnFilterInfo = ColumnFilterInfo.Empty
        Private _caption As String
        Private _fieldName As String = ""
        Friend _view As ColumnView

        Public Sub New()
            Summary = New GridSummaryItemCollection(Me)
        End Sub

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property Image As Image
        Public Property ImageAlignment As StringAlignment
        Public Property ImageOptions As New Object
        Public Property MinWidth As Integer
        Public Property MaxWidth As Integer
        Public Property Fixed As FixedStyle
        Public Property UnboundType As UnboundColumnType
        Public Property UnboundExpression As String = ""
        Public Property CustomizationCaption As String = ""
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property GroupFormat As New FormatInfo
        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property OptionsEditForm As New Views.Grid.GridColumnOptionsEditForm
        Public ReadOnly Property Summary As GridSummaryItemCollection

        Public ReadOnly Property View As ColumnView
            Get
                Return _view
            End Get
        End Property

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed(True)
            End Set
        End Property

        Public Property Caption As String
            Get
                Return If(String.IsNullOrEmpty(_caption), _fieldName, _caption)
            End Get
            Set(value As String)
                _caption = value
                Changed(False)
            End Set
        End Property

        Public ReadOnly Property SummaryItem As GridSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem)
                Return Summary(0)
            End Get
        End Property

        Public ReadOnly Property SummaryText As String
            Get
                If Summary.Count = 0 Then Return ""
                Return Summary(0).GetDisplayText(Summary(0).SummaryValue)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                If value AndAlso _visibleIndex < 0 Then
                    _visibleIndex = If(_view Is Nothing, 0, _view.Columns.Where(Function(c) c IsNot Me AndAlso c._visible).Count())
                ElseIf Not value Then
                    _visibleIndex = -1
                End If
                Changed(False)
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                _visible = value >= 0
                Changed(False)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Changed(False)
            End Set
        End Property

        Public Property SortOrder As ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As ColumnSortOrder)
                If value <> ColumnSortOrder.None AndAlso _sortIndex < 0 AndAlso _view IsNot Nothing Then
                    _sortIndex = _view.Columns.Where(Function(c) c._sortOrder <> ColumnSortOrder.None).Count()
                End If
                SetSort(value, If(value = ColumnSortOrder.None, -1, Math.Max(0, _sortIndex)))
            End Set
        End Property

        Public Property SortIndex As Integer
            Get
                Return _sortIndex
            End Get
            Set(value As Integer)
                SetSort(If(value < 0, ColumnSortOrder.None, If(_sortOrder = ColumnSortOrder.None, ColumnSortOrder.Ascending, _sortOrder)), value)
            End Set
        End Property

        Public Property SortMode As Integer

        Friend Sub SetSort(order As ColumnSortOrder, index As Integer)
            _sortOrder = order : _sortIndex = index
            Changed(True)
        End Sub

        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = value
                Changed(True)
            End Set
        End Property

        Public Property FilterInfo As ColumnFilterInfo
            Get
                Return _filter
            End Get
            Set(value As ColumnFilterInfo)
                _filter = If(value, ColumnFilterInfo.Empty)
                _view?.FilterChanged()
            End Set
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                Return If(_view Is Nothing, -1, _view.Columns.IndexOf(Me))
            End Get
        End Property

        Public ReadOnly Property ColumnType As Type
            Get
                Return If(_view Is Nothing, GetType(Object), _view.GetFieldType(Me))
            End Get
        End Property

        ''' <summary>
        ''' This returns Nothing when ColumnEdit is unset, while DevExpress returns the default
        ''' editor used for the column's data type.
        ''' </summary>
        Public ReadOnly Property RealColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return ColumnEdit
            End Get
        End Property

        Public ReadOnly Property IsUnbound As Boolean
            Get
                Return UnboundType <> UnboundColumnType.Bound
            End Get
        End Property

        Public Function GetCaption() As String
            Return Caption
        End Function

        ''' <summary>
        ''' This fits every column of the view, while in DevExpress only this column is resized.
        ''' </summary>
        Public Sub BestFit()
            _view?.BestFitColumns()
        End Sub

        Public Sub ClearFilter()
            FilterInfo = ColumnFilterInfo.Empty
        End Sub

        Private Sub Changed(data As Boolean)
            If _view Is Nothing Then Return
            If data Then _view.DataLayoutChanged() Else _view.LayoutChanged()
        End Sub

        Public Overrides Function ToString() As String
            Return Caption
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As ColumnView

        Public Sub New(view As ColumnView)
            _view = view
        End Sub

        Public ReadOnly Property View As ColumnView
            Get
                Return _view
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByAnyName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function

        Private Function ColumnByAnyName(name As String) As GridColumn
            Return If(ColumnByFieldName(name), If(ColumnByName(name), Me.FirstOrDefault(Function(c) String.Equals(c.Caption, name, StringComparison.OrdinalIgnoreCase))))
        End Function

        Public Function ColumnByName(name As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item._view = _view
            MyBase.InsertItem(index, item)
            _view.DataLayoutChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index)._view = Nothing
            MyBase.RemoveItem(index)
            _view.DataLayoutChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c._view = Nothing
            Next
            MyBase.ClearItems()
            _view.DataLayoutChanged()
        End Sub

        Public Sub AddRange(columns As IEnumerable(Of GridColumn))
            For Each c In columns
                Add(c)
            Next
        End Sub

        Public Function AddField(fieldName As String) As GridColumn
            Dim c = _view.CreateColumn()
            c.FieldName = fieldName
            c.Name = "col" & fieldName
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String, Optional caption As String = Nothing) As GridColumn
            Dim c = AddField(fieldName)
            If caption IsNot Nothing Then c.Caption = caption
            c.Visible = True
            Return c
        End Function
    End Class
End Namespace
