' Stand-in for DevExpress.XtraEditors look-up editors (not available here): lists bound to Properties.DataSource, EditValue is the key.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""
        Private _list As IList
        Private _props As PropertyDescriptorCollection

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value : ResetList()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property KeyMember As String = ""
        ''' <summary>
        ''' ThrowExceptionOnInvalidLookUpEditValueType is only stored in this stub. KeyEquals
        ''' matches keys of different types loosely, by number and then by case-insensitive text.
        ''' DevExpress, with this flag set, throws when the edit value's type differs from the key
        ''' field's.
        ''' </summary>
        Public Property ThrowExceptionOnInvalidLookUpEditValueType As Boolean
        ''' <summary>
        ''' CaseSensitiveSearch is only stored in this stub. Typed text is always matched ignoring
        ''' case, as OnUserText and CommitTyped show, whereas DevExpress searches case-sensitively
        ''' when it is set.
        ''' </summary>
        Public Property CaseSensitiveSearch As Boolean
        Public Property AcceptEditorTextAsNewValue As DefaultBoolean
        Public Event ProcessNewValue As ProcessNewValueEventHandler
        Friend Sub RaiseProcessNewValue(sender As Object, e As ProcessNewValueEventArgs)
            RaiseEvent ProcessNewValue(sender, e)
        End Sub

        Private Sub ResetList()
            If TypeOf _list Is IBindingList Then RemoveHandler CType(_list, IBindingList).ListChanged, AddressOf SourceChanged
            _list = Nothing : _props = Nothing
            OnPropertiesChanged()
        End Sub
        Private _refreshPending As Boolean
        ' Rows added or changed: the editor refreshes once, after the current batch of changes.
        Private Sub SourceChanged(sender As Object, e As ListChangedEventArgs)
            If _refreshPending Then Return
            Dim ed = OwnerEdit
            If ed Is Nothing OrElse Not ed.IsHandleCreated Then Return
            _refreshPending = True
            ed.BeginInvoke(New MethodInvoker(Sub()
                                                 _refreshPending = False
                                                 OnPropertiesChanged()
                                             End Sub))
        End Sub

        ' The rows of DataSource (a DataTable gives its DataRowViews).
        Public Function GetList() As IList
            If _list Is Nothing Then
                Dim src = _dataSource
                If src Is Nothing Then Return New ArrayList()
                Dim l = TryCast(ListBindingHelper.GetList(src), IList)
                If l Is Nothing AndAlso TypeOf ListBindingHelper.GetList(src) Is IEnumerable Then
                    l = New ArrayList(CType(ListBindingHelper.GetList(src), IEnumerable).Cast(Of Object)().ToArray())
                End If
                _list = If(l, New ArrayList())
                _props = ListBindingHelper.GetListItemProperties(src)
                If TypeOf _list Is IBindingList Then AddHandler CType(_list, IBindingList).ListChanged, AddressOf SourceChanged
            End If
            Return _list
        End Function

        ' The value of a member of one row; an empty member gives the row itself.
        Public Function GetRowValue(row As Object, member As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(member) Then Return row
            GetList()
            Dim pd = If(_props Is Nothing, Nothing, _props.Find(member, True))
            If pd Is Nothing Then pd = TypeDescriptor.GetProperties(row).Find(member, True)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(row)
        End Function

        Public Function GetKeyValue(index As Integer) As Object
            Dim l = GetList()
            If index < 0 OrElse index >= l.Count Then Return Nothing
            Return GetRowValue(l(index), ValueMember)
        End Function

        Friend Shared Function KeyEquals(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) OrElse b Is Nothing OrElse IsDBNull(b) Then Return False
            If a.Equals(b) Then Return True
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String AndAlso Not TypeOf b Is String Then Return CDec(a) = CDec(b)
            Return String.Equals(Convert.ToString(a), Convert.ToString(b), StringComparison.OrdinalIgnoreCase)
        End Function

        Public Function GetIndexByKeyValue(keyValue As Object) As Integer
            If keyValue Is Nothing OrElse IsDBNull(keyValue) Then Return -1
            Dim l = GetList()
            For i = 0 To l.Count - 1
                If KeyEquals(GetRowValue(l(i), ValueMember), keyValue) Then Return i
            Next
            Return -1
        End Function

        Public Function GetDataSourceRowByKeyValue(keyValue As Object) As Object
            Dim i = GetIndexByKeyValue(keyValue)
            Return If(i >= 0, GetList()(i), Nothing)
        End Function
        Public Function GetRowByKeyValue(keyValue As Object) As Object
            Return GetDataSourceRowByKeyValue(keyValue)
        End Function
        Public Function GetDataSourceRowByDisplayValue(displayValue As Object) As Object
            Dim l = GetList()
            For Each r In l
                If KeyEquals(GetRowValue(r, DisplayMember), displayValue) Then Return r
            Next
            Return Nothing
        End Function
        Public Function GetDisplayValueByKeyValue(keyValue As Object) As Object
            Return GetRowValue(GetDataSourceRowByKeyValue(keyValue), DisplayMember)
        End Function
        Public Function GetKeyValueByDisplayValue(displayValue As Object) As Object
            Return GetRowValue(GetDataSourceRowByDisplayValue(displayValue), ValueMember)
        End Function
        Public Function GetKeyValueByDisplayText(displayText As String) As Object
            Return GetKeyValueByDisplayValue(displayText)
        End Function
        Public Function GetDataSourceValue(fieldName As String, rowIndex As Integer) As Object
            Dim l = GetList()
            If rowIndex < 0 OrElse rowIndex >= l.Count Then Return Nothing
            Return GetRowValue(l(rowIndex), fieldName)
        End Function
        Public Function GetDataSourceRowIndex(fieldName As String, value As Object) As Integer
            Dim l = GetList()
            For i = 0 To l.Count - 1
                If KeyEquals(GetRowValue(l(i), fieldName), value) Then Return i
            Next
            Return -1
        End Function

        Friend Function RowText(row As Object) As String
            Dim v = GetRowValue(row, DisplayMember)
            Return If(v Is Nothing OrElse IsDBNull(v), "", Convert.ToString(v))
        End Function

        Public Overrides Function GetDisplayText(format As FormatInfo, editValue As Object) As String
            Dim text As String
            If editValue Is Nothing OrElse IsDBNull(editValue) Then
                text = NullText
            Else
                Dim row = GetDataSourceRowByKeyValue(editValue)
                text = If(row Is Nothing, "", RowText(row))
            End If
            Dim e As New CustomDisplayTextEventArgs(editValue, text)
            RaiseCustomDisplayText(If(CObj(OwnerEdit), Me), e)
            Return e.DisplayText
        End Function
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property SearchMode As SearchMode = SearchMode.AutoComplete
        Public Property AutoSearchColumnIndex As Integer
        Public Property BestFitMode As BestFitMode
        Public Property DropDownRows As Integer = 7
        Public Property DropDownItemHeight As Integer
        Public Property HeaderClickMode As Object
        Public Property SortColumnIndex As Integer
        Public Property HighlightedItemStyle As Object
        Public Property UseDropDownRowsAsMaxCount As Boolean
        Public Sub PopulateColumns()
            Columns.Clear()
            GetList()
            For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(DataSource)
                Columns.Add(New LookUpColumnInfo(pd.Name, pd.DisplayName))
            Next
        End Sub
        Public Sub ForceInitialize()
        End Sub
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New LookUpEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemGridLookUpEditBase
        Inherits RepositoryItemLookUpEditBase
        Public Property View As DevExpress.XtraGrid.Views.Grid.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Public Property PopupFilterMode As PopupFilterMode
        Public Property ShowAddNewButton As Boolean
        Public Property ShowClearButton As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property ImmediatePopup As Boolean
        Public Property AutoComplete As Boolean = True
        Public Property AllowFocused As Boolean = True
        Public Property PopupView As Object
        Public ReadOnly Property RepositoryItems As New RepositoryItemCollection
        Public Property ViewType As Object
        Public Event AddNewValue As EventHandler
        Public Function GetRowHandleByKeyValue(keyValue As Object) As Integer
            Return GetIndexByKeyValue(keyValue)
        End Function
        Public Sub ForceInitialize()
        End Sub
    End Class

    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New GridLookUpEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class

    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemGridLookUpEditBase
        Public Property ShowSearchButton As Boolean = True
        Public Property FindFilterColumns As String = "*"
        Public Overrides Function CreateEditor() As BaseEdit
            Dim e As New SearchLookUpEdit()
            e.SetProperties(Me)
            Return e
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    ' A drop-down list of DataSource rows showing DisplayMember; EditValue is the row's ValueMember.
    Public Class LookUpEditBase
        Inherits PopupListEdit
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemLookUpEditBase()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property
        Protected Overrides Function ListItems() As IList
            Return Properties.GetList()
        End Function
        Protected Overrides Function SameKey(a As Object, b As Object) As Boolean
            Return RepositoryItemLookUpEditBase.KeyEquals(a, b)
        End Function
        Protected Overrides Function ItemText(item As Object) As String
            Return Properties.RowText(item)
        End Function
        Protected Overrides Function ValueAt(listIndex As Integer) As Object
            Return Properties.GetKeyValue(listIndex)
        End Function
        Protected Overrides Function IndexOfValue(value As Object) As Integer
            Return Properties.GetIndexByKeyValue(value)
        End Function
        Protected Overrides Sub RaiseSelectedIndexChanged()
        End Sub
        Protected Overrides Sub OnUserText(text As String)
            If Box.DropDownStyle = ComboBoxStyle.DropDownList Then Return
            ' While the user types, the row is taken on Enter or on leaving (CommitTyped), not from the
            ' completion the box offers after the first letters.
            If text <> "" AndAlso Box.ContainsFocus Then Return
            Dim l = ListItems()
            For i = 0 To l.Count - 1
                If String.Equals(ItemText(l(i)), text, StringComparison.CurrentCultureIgnoreCase) Then
                    SetEditValue(ValueAt(i), False)
                    Return
                End If
            Next
            If text = "" Then SetEditValue(Nothing, False)
        End Sub
        ' Typed text that names no row picks the first row starting with it, or else containing it.
        Private Sub CommitTyped()
            If Box.DropDownStyle = ComboBoxStyle.DropDownList OrElse Properties.ReadOnly Then Return
            Dim text = Box.Text
            If text = "" OrElse text = DisplayText Then Return
            Dim l = ListItems()
            Dim found = -1
            For i = 0 To l.Count - 1
                Dim t = ItemText(l(i))
                If String.Equals(t, text, StringComparison.CurrentCultureIgnoreCase) Then found = i : Exit For
                If found < 0 AndAlso t.StartsWith(text, StringComparison.CurrentCultureIgnoreCase) Then found = i
            Next
            If found < 0 Then
                For i = 0 To l.Count - 1
                    If ItemText(l(i)).IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then found = i : Exit For
                Next
            End If
            If found >= 0 Then SetEditValue(ValueAt(found), True)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then CommitTyped()
            MyBase.OnKeyDown(e)
        End Sub
        Protected Overrides Sub OnInnerLeave()
            If Box.DropDownStyle = ComboBoxStyle.DropDownList OrElse Properties.ReadOnly Then Return
            CommitTyped()
            If Box.Text <> "" AndAlso IndexOfValue(EditValue) < 0 OrElse Box.Text <> "" AndAlso Box.Text <> DisplayText Then
                Dim e As New ProcessNewValueEventArgs(Box.Text)
                Properties.RaiseProcessNewValue(Me, e)
                If e.Handled Then
                    Properties.GetList()
                    FillListSafe()
                End If
            End If
            UpdateDisplaySafe()
        End Sub
        Private Sub FillListSafe()
            Updating += 1
            Try
                FillList()
            Finally
                Updating -= 1
            End Try
        End Sub
        ' A BindingSource as DataSource follows the picked row.
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim bs = TryCast(Properties.DataSource, BindingSource)
            If bs Is Nothing Then Return
            Dim i = IndexOfValue(EditValue)
            If i >= 0 AndAlso i < bs.Count AndAlso bs.Position <> i Then bs.Position = i
        End Sub
        Public Function GetSelectedDataRow() As Object
            Return Properties.GetDataSourceRowByKeyValue(EditValue)
        End Function
        Public Function GetColumnValue(fieldName As String) As Object
            Return Properties.GetRowValue(GetSelectedDataRow(), fieldName)
        End Function
        Public Property ItemIndex As Integer
            Get
                Return IndexOfValue(EditValue)
            End Get
            Set(value As Integer)
                Dim l = ListItems()
                EditValue = If(value >= 0 AndAlso value < l.Count, ValueAt(value), Nothing)
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                If EditValue Is Nothing OrElse IsDBNull(EditValue) Then Return ""
                Return DisplayText
            End Get
            Set(value As String)
                Dim k = Properties.GetKeyValueByDisplayValue(value)
                If k IsNot Nothing OrElse String.IsNullOrEmpty(value) Then EditValue = k
            End Set
        End Property
        Public Custom Event ProcessNewValue As ProcessNewValueEventHandler
            AddHandler(value As ProcessNewValueEventHandler)
                AddHandler Properties.ProcessNewValue, value
            End AddHandler
            RemoveHandler(value As ProcessNewValueEventHandler)
                RemoveHandler Properties.ProcessNewValue, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ProcessNewValueEventArgs)
                Properties.RaiseProcessNewValue(sender, e)
            End RaiseEvent
        End Event
    End Class

    Public Class LookUpEdit
        Inherits LookUpEditBase
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
    End Class

    Public Class GridLookUpEditBase
        Inherits LookUpEditBase
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemGridLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEditBase
            Get
                Return CType(MyBase.Properties, RepositoryItemGridLookUpEditBase)
            End Get
        End Property
        ' Keeps Properties.View on the picked row, so code reading the view's focused row gets it.
        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim v = Properties.View
            If v Is Nothing OrElse Properties.DataSource Is Nothing Then Return
            Try
                If v.GridControl Is Nothing Then
                    Dim gc As New DevExpress.XtraGrid.GridControl()
                    gc.MainView = v
                End If
                If v.GridControl.DataSource IsNot Properties.DataSource Then v.GridControl.DataSource = Properties.DataSource
                Dim i = Properties.GetIndexByKeyValue(EditValue)
                v.FocusedRowHandle = If(i >= 0, v.GetRowHandle(i), DevExpress.XtraGrid.GridControl.InvalidRowHandle)
            Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is NullReferenceException
            End Try
        End Sub
    End Class

    Public Class GridLookUpEdit
        Inherits GridLookUpEditBase
        Public Shadows ReadOnly Property Properties As RepositoryItemGridLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemGridLookUpEdit)
            End Get
        End Property
    End Class

    Public Class SearchLookUpEdit
        Inherits GridLookUpEditBase
        Protected Overrides Function CreateProperties() As RepositoryItem
            Return New RepositoryItemSearchLookUpEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSearchLookUpEdit
            Get
                Return CType(MyBase.Properties, RepositoryItemSearchLookUpEdit)
            End Get
        End Property
    End Class
End Namespace
