' Stand-in for DevExpress.DataAccess (not available here): SqlDataSource runs its custom SQL or builds one
' SELECT from each SelectQuery and fills a DataSet through System.Data.SqlClient; ExcelDataSource reads a sheet.
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Reflection
Imports System.Text
Imports DevExpress.DataAccess.Native

Namespace DevExpress.Xpo.DB
    ''' <summary>
    ''' Imitates the data-access types: SelectQuery turns its tables, joins, columns, groups,
    ''' filters and sorting into one SQL Server SELECT. SqlDataSource runs each query over one
    ''' SqlConnection into a table of its Result DataSet, named after the query, and then adds the
    ''' master-detail relations between those tables. Adding a query to Queries creates its result
    ''' table at once, before Fill runs. ExcelDataSource loads one worksheet through ClosedXML.
    ''' </summary>
    Public Enum JoinType
        Inner
        LeftOuter
        LeftOuterJoin = LeftOuter
    End Enum
End Namespace

Namespace DevExpress.DataAccess.ConnectionParameters
    Public MustInherit Class DataConnectionParametersBase
    End Class

    Public Class CustomStringConnectionParameters
        Inherits DataConnectionParametersBase
        Public Property ConnectionString As String
        Public Sub New()
        End Sub
        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub
    End Class
End Namespace

Namespace DevExpress.DataAccess.Sql
    Public Enum AggregationType
        None
        Count
        Max
        Min
        Avg
        Sum
        CountDistinct
        AvgDistinct
        SumDistinct
    End Enum

    Public Class Table
        Public Property Name As String
        Public Property [Alias] As String
        Public Property MetaSerializable As String
        Public ReadOnly Property ActualName As String
            Get
                Return If(String.IsNullOrEmpty([Alias]), Name, [Alias])
            End Get
        End Property
    End Class

    Public MustInherit Class CriteriaOperatorBase
        Public Property Aggregate As AggregationType
    End Class

    Public Class ColumnExpression
        Inherits CriteriaOperatorBase
        Public Property Table As Table
        Public Property ColumnName As String
    End Class

    Public Class CustomExpression
        Inherits CriteriaOperatorBase
        Public Property Expression As String
    End Class

    Public Class Column
        Public Property Expression As CriteriaOperatorBase
        Public Property [Alias] As String
        Public Sub New()
        End Sub
        Public Sub New(expression As CriteriaOperatorBase)
            Me.Expression = expression
        End Sub
    End Class

    Public Class AllColumns
        Inherits Column
        Public Property Table As Table
    End Class

    Public Class Group
        Public Property Expression As CriteriaOperatorBase
    End Class

    Public Enum SortingDirection
        Ascending
        Descending
    End Enum

    Public Class SortingInfo
        Public Property Expression As CriteriaOperatorBase
        Public Property Direction As SortingDirection
    End Class

    Public Class RelationColumnInfo
        Public Property ParentKeyColumn As String
        Public Property NestedKeyColumn As String
        Public Sub New()
        End Sub
        Public Sub New(parentKeyColumn As String, nestedKeyColumn As String)
            Me.ParentKeyColumn = parentKeyColumn
            Me.NestedKeyColumn = nestedKeyColumn
        End Sub
    End Class

    Public Class Join
        Public Property Parent As Table
        Public Property Nested As Table
        Public Property Type As DevExpress.Xpo.DB.JoinType
        Public ReadOnly Property KeyColumns As New List(Of RelationColumnInfo)
    End Class

    Public Class QueryParameter
        Public Property Name As String
        Public Property Type As Type = GetType(String)
        Private _value As Object
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(v As Object)
                _value = v
            End Set
        End Property
        ''' <summary>The designer's stored default, read into Value when no value was given.</summary>
        Public Property ValueInfo As String
            Get
                Return If(_value Is Nothing, Nothing, Convert.ToString(_value, CultureInfo.InvariantCulture))
            End Get
            Set(v As String)
                If v Is Nothing Then _value = Nothing : Return
                Try
                    If Type Is GetType(Date) Then
                        _value = Date.Parse(v, CultureInfo.InvariantCulture)
                    ElseIf Type Is GetType(String) Then
                        _value = v
                    Else
                        _value = Convert.ChangeType(v, Type, CultureInfo.InvariantCulture)
                    End If
                Catch ex As Exception
                    _value = v
                End Try
            End Set
        End Property
        Public Sub New()
        End Sub
        Public Sub New(name As String, type As Type, value As Object)
            Me.Name = name : Me.Type = type : Me.Value = value
        End Sub
    End Class

    Public Class QueryParameterCollection
        Inherits List(Of QueryParameter)
        Default Public Overloads ReadOnly Property Item(name As String) As QueryParameter
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public MustInherit Class SqlQuery
        Public Property Name As String
        Public Property MetaSerializable As String
        Public ReadOnly Property Parameters As New QueryParameterCollection
        Public MustOverride Function GetSql() As String
    End Class

    Public Class CustomSqlQuery
        Inherits SqlQuery
        Public Property Sql As String
        Public Sub New()
        End Sub
        Public Sub New(name As String, sql As String)
            Me.Name = name : Me.Sql = sql
        End Sub
        Public Overrides Function GetSql() As String
            Return Sql
        End Function
    End Class

    Public Class SelectQuery
        Inherits SqlQuery
        Public ReadOnly Property Tables As New List(Of Table)
        Public ReadOnly Property Columns As New List(Of Column)
        Public ReadOnly Property Relations As New List(Of Join)
        Public ReadOnly Property Groups As New List(Of Group)
        Public ReadOnly Property Sorting As New List(Of SortingInfo)
        Public Property FilterString As String
        Public Property GroupFilterString As String
        Public Property Distinct As Boolean
        Public Property Top As Integer

        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Private Shared Function Q(name As String) As String
            Return "[" & name.Replace("]", "]]") & "]"
        End Function

        Private Function ExprSql(e As CriteriaOperatorBase, withAggregate As Boolean) As String
            Dim s As String
            If TypeOf e Is ColumnExpression Then
                Dim c = DirectCast(e, ColumnExpression)
                s = If(c.Table Is Nothing, "", Q(c.Table.ActualName) & ".") & Q(c.ColumnName)
            Else
                s = Criteria.ToSql(Criteria.Parse(DirectCast(e, CustomExpression).Expression), AddressOf FieldSql, Function(p) "@" & p)
            End If
            If Not withAggregate Then Return s
            Select Case e.Aggregate
                Case AggregationType.None : Return s
                Case AggregationType.CountDistinct : Return "COUNT(DISTINCT " & s & ")"
                Case AggregationType.SumDistinct : Return "SUM(DISTINCT " & s & ")"
                Case AggregationType.AvgDistinct : Return "AVG(DISTINCT " & s & ")"
                Case Else : Return e.Aggregate.ToString.ToUpperInvariant & "(" & s & ")"
            End Select
        End Function

        ''' <summary>Output column name of each column, made unique as the result table needs.</summary>
        Public Function ColumnNames() As List(Of String)
            Dim names As New List(Of String)
            For Each c In Columns
                If TypeOf c Is AllColumns Then names.Add(Nothing) : Continue For
                Dim n = c.Alias
                If String.IsNullOrEmpty(n) Then n = If(TypeOf c.Expression Is ColumnExpression, DirectCast(c.Expression, ColumnExpression).ColumnName, "Expr")
                Dim u = n, i = 0
                While names.Contains(u, StringComparer.OrdinalIgnoreCase)
                    i += 1 : u = n & "_" & i
                End While
                names.Add(u)
            Next
            Return names
        End Function

        Private Function FieldSql(name As String) As String
            For Each t In Tables
                If name.StartsWith(t.ActualName & ".", StringComparison.OrdinalIgnoreCase) Then
                    Return Q(t.ActualName) & "." & Q(name.Substring(t.ActualName.Length + 1))
                End If
            Next
            Dim names = ColumnNames()
            For i = 0 To Columns.Count - 1
                If names(i) IsNot Nothing AndAlso String.Equals(names(i), name, StringComparison.OrdinalIgnoreCase) Then Return ExprSql(Columns(i).Expression, True)
            Next
            Return Q(name)
        End Function

        Public Overrides Function GetSql() As String
            Dim sb As New StringBuilder("SELECT ")
            If Distinct Then sb.Append("DISTINCT ")
            If Top > 0 Then sb.Append("TOP " & Top & " ")
            Dim names = ColumnNames()
            Dim cols As New List(Of String)
            For i = 0 To Columns.Count - 1
                Dim c = Columns(i)
                If TypeOf c Is AllColumns Then
                    cols.Add(Q(DirectCast(c, AllColumns).Table.ActualName) & ".*")
                Else
                    cols.Add(ExprSql(c.Expression, True) & " AS " & Q(names(i)))
                End If
            Next
            If cols.Count = 0 Then cols.Add("*")
            sb.Append(String.Join(", ", cols))
            Dim nested = New HashSet(Of Table)(Relations.Select(Function(j) j.Nested))
            Dim first = If(Tables.FirstOrDefault(Function(t) Not nested.Contains(t)), Tables.FirstOrDefault)
            If first IsNot Nothing Then
                sb.Append(" FROM " & Q(first.Name) & " AS " & Q(first.ActualName))
                Dim done As New HashSet(Of Table) From {first}
                For Each j In Relations
                    Dim other = If(done.Contains(j.Nested), j.Parent, j.Nested)
                    sb.Append(If(j.Type = DevExpress.Xpo.DB.JoinType.LeftOuter, " LEFT OUTER JOIN ", " INNER JOIN "))
                    sb.Append(Q(other.Name) & " AS " & Q(other.ActualName) & " ON ")
                    sb.Append(String.Join(" AND ", j.KeyColumns.Select(Function(k) Q(j.Parent.ActualName) & "." & Q(k.ParentKeyColumn) & " = " & Q(j.Nested.ActualName) & "." & Q(k.NestedKeyColumn))))
                    done.Add(other)
                Next
                For Each t In Tables.Where(Function(x) Not done.Contains(x))
                    sb.Append(", " & Q(t.Name) & " AS " & Q(t.ActualName))
                Next
            End If
            Dim where = Criteria.ToSql(Criteria.Parse(FilterString), AddressOf FieldSql, Function(p) "@" & p)
            If where <> "" Then sb.Append(" WHERE " & where)
            Dim grp = Groups.Select(Function(g) ExprSql(g.Expression, False)).ToList
            If Columns.Any(Function(c) c.Expression IsNot Nothing AndAlso c.Expression.Aggregate <> AggregationType.None) Then
                For Each c In Columns.Where(Function(x) x.Expression IsNot Nothing AndAlso x.Expression.Aggregate = AggregationType.None)
                    Dim s = ExprSql(c.Expression, False)
                    If Not grp.Contains(s) Then grp.Add(s)
                Next
            End If
            If grp.Count > 0 Then sb.Append(" GROUP BY " & String.Join(", ", grp))
            Dim having = Criteria.ToSql(Criteria.Parse(GroupFilterString), AddressOf FieldSql, Function(p) "@" & p)
            If having <> "" Then sb.Append(" HAVING " & having)
            If Sorting.Count > 0 Then
                sb.Append(" ORDER BY " & String.Join(", ", Sorting.Select(Function(s) ExprSql(s.Expression, True) & If(s.Direction = SortingDirection.Descending, " DESC", ""))))
            End If
            Return sb.ToString
        End Function
    End Class

    Public Class SqlQueryCollection
        Inherits List(Of SqlQuery)
        Friend Owner As SqlDataSource
        Default Public Overloads ReadOnly Property Item(name As String) As SqlQuery
            Get
                Return Me.FirstOrDefault(Function(q) String.Equals(q.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public Overloads Sub Add(q As SqlQuery)
            MyBase.Add(q)
            Owner?.PrepareTable(q)
        End Sub
        Public Overloads Sub AddRange(qs As IEnumerable(Of SqlQuery))
            For Each q In qs : Add(q) : Next
        End Sub
    End Class

    Public Class MasterDetailInfo
        Private _name As String
        Public Property MasterQueryName As String
        Public Property DetailQueryName As String
        Public ReadOnly Property KeyColumns As New List(Of RelationColumnInfo)
        Public Property Name As String
            Get
                Return If(_name, MasterQueryName & DetailQueryName)
            End Get
            Set(v As String)
                _name = v
            End Set
        End Property
        Public Sub New()
        End Sub
        Public Sub New(masterQueryName As String, detailQueryName As String, parentKeyColumn As String, nestedKeyColumn As String)
            Me.MasterQueryName = masterQueryName : Me.DetailQueryName = detailQueryName
            KeyColumns.Add(New RelationColumnInfo(parentKeyColumn, nestedKeyColumn))
        End Sub
    End Class

    Public Class SqlDataConnection
        Public Property Name As String
        Public Property ConnectionString As String
        Public Property StoreConnectionNameOnly As Boolean
    End Class

    ''' <summary>Runs its queries against SQL Server and keeps the results in <see cref="Result"/>, one table per query.</summary>
    Public Class SqlDataSource
        Inherits Component
        Implements IListSource

        Public ReadOnly Property Queries As New SqlQueryCollection
        Public ReadOnly Property Relations As New List(Of MasterDetailInfo)
        Public ReadOnly Property Connection As New SqlDataConnection
        ''' <summary>
        ''' Result is a plain DataSet here, whereas the library's SqlDataSource.Result is a
        ''' ResultSet type of its own.
        ''' </summary>
        Public ReadOnly Property Result As New DataSet("SqlDataSource") With {.EnforceConstraints = False}
        Public Property Name As String
        Public Property ResultSchemaSerializable As String
        Public Property ConnectionParameters As DevExpress.DataAccess.ConnectionParameters.DataConnectionParametersBase

        Public Property ConnectionName As String
            Get
                Return Connection.Name
            End Get
            Set(v As String)
                Connection.Name = v
            End Set
        End Property

        Public Sub New()
            Queries.Owner = Me
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            container?.Add(Me)
        End Sub
        Public Sub New(connectionName As String)
            Me.New()
            Me.ConnectionName = connectionName
        End Sub

        Friend Sub PrepareTable(q As SqlQuery)
            If q Is Nothing OrElse String.IsNullOrEmpty(q.Name) Then Return
            Dim t = If(Result.Tables(q.Name), Result.Tables.Add(q.Name))
            Dim sq = TryCast(q, SelectQuery)
            If sq Is Nothing Then Return
            For Each n In sq.ColumnNames()
                If n IsNot Nothing AndAlso Not t.Columns.Contains(n) Then t.Columns.Add(n, GetType(Object))
            Next
        End Sub

        ''' <summary>The SqlClient connection string: the explicit one, else the named setting of the program.</summary>
        Public Function GetConnectionString() As String
            Dim cs = Connection.ConnectionString
            If String.IsNullOrEmpty(cs) AndAlso TypeOf ConnectionParameters Is DevExpress.DataAccess.ConnectionParameters.CustomStringConnectionParameters Then
                cs = DirectCast(ConnectionParameters, DevExpress.DataAccess.ConnectionParameters.CustomStringConnectionParameters).ConnectionString
            End If
            ' A named connection is read from the property of the program's settings class whose
            ' name is the text after the last dot; the library instead resolves the name from the
            ' configuration file's connection strings.
            If String.IsNullOrEmpty(cs) Then cs = SettingConnectionString(ConnectionName)
            If cs Is Nothing Then Throw New InvalidOperationException("No connection string for " & If(ConnectionName, Name))
            ' Only SQL Server through SqlClient is supported here, so any XpoProvider part is
            ' stripped; the library uses that part to choose the database provider.
            Return String.Join(";", cs.Split(";"c).Where(Function(p) Not p.Trim.StartsWith("XpoProvider", StringComparison.OrdinalIgnoreCase)))
        End Function

        Friend Shared Function SettingConnectionString(connectionName As String) As String
            If String.IsNullOrEmpty(connectionName) Then Return Nothing
            Dim key = connectionName.Substring(connectionName.LastIndexOf("."c) + 1)
            For Each asm In {Assembly.GetEntryAssembly()}.Concat(AppDomain.CurrentDomain.GetAssemblies()).Where(Function(a) a IsNot Nothing AndAlso Not a.IsDynamic AndAlso Not a.GlobalAssemblyCache).Distinct
                Dim types As Type()
                Try
                    types = asm.GetTypes()
                Catch ex As ReflectionTypeLoadException
                    types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray
                End Try
                For Each t In types.Where(Function(x) x.BaseType IsNot Nothing AndAlso x.BaseType.FullName = "System.Configuration.ApplicationSettingsBase")
                    Dim def = t.GetProperty("Default", BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static)
                    Dim p = t.GetProperty(key)
                    If def IsNot Nothing AndAlso p IsNot Nothing Then
                        Dim v = p.GetValue(def.GetValue(Nothing, Nothing), Nothing)
                        If v IsNot Nothing Then Return v.ToString
                    End If
                Next
            Next
            Return Nothing
        End Function

        Public Sub Fill()
            Using cn As New SqlConnection(GetConnectionString())
                cn.Open()
                For Each q In Queries
                    FillQuery(cn, q)
                Next
            End Using
            For Each r In Relations
                Dim m = Result.Tables(r.MasterQueryName), d = Result.Tables(r.DetailQueryName)
                If m Is Nothing OrElse d Is Nothing OrElse Result.Relations.Contains(r.Name) Then Continue For
                Try
                    Result.Relations.Add(r.Name, r.KeyColumns.Select(Function(k) m.Columns(k.ParentKeyColumn)).ToArray,
                                         r.KeyColumns.Select(Function(k) d.Columns(k.NestedKeyColumn)).ToArray, False)
                Catch ex As Exception
                    ' Key columns of different types: the report resolves this relation by value instead.
                End Try
            Next
        End Sub

        Public Sub Fill(queryNames As IEnumerable(Of String))
            Using cn As New SqlConnection(GetConnectionString())
                cn.Open()
                For Each q In Queries.Where(Function(x) queryNames.Contains(x.Name))
                    FillQuery(cn, q)
                Next
            End Using
        End Sub

        Private Sub FillQuery(cn As SqlConnection, q As SqlQuery)
            PrepareTable(q)
            Dim sql = q.GetSql()
            ' A query whose text is not there (e.g. a custom query with no SQL) gives no rows.
            If String.IsNullOrWhiteSpace(sql) Then Result.Tables(q.Name).Rows.Clear() : Return
            Dim tmp As New DataTable
            Using cmd As New SqlCommand(sql, cn)
                cmd.CommandTimeout = 120
                For Each p In q.Parameters
                    Dim v = p.Value
                    If TypeOf v Is DevExpress.DataAccess.Expression Then v = DirectCast(v, DevExpress.DataAccess.Expression).Evaluate()
                    cmd.Parameters.AddWithValue("@" & p.Name.TrimStart("@"c), If(v, DBNull.Value))
                Next
                Using rd = cmd.ExecuteReader()
                    tmp.Load(rd)
                End Using
            End Using
            Dim t = Result.Tables(q.Name)
            t.BeginLoadData()
            t.Rows.Clear()
            For Each c As DataColumn In tmp.Columns
                Dim ex = t.Columns(c.ColumnName)
                If ex Is Nothing Then
                    t.Columns.Add(c.ColumnName, c.DataType)
                ElseIf ex.DataType IsNot c.DataType AndAlso (ex.DataType Is GetType(Object) OrElse t.Rows.Count = 0) Then
                    ex.DataType = c.DataType
                End If
            Next
            For Each r As DataRow In tmp.Rows
                t.ImportRow(r)
            Next
            t.EndLoadData()
            t.AcceptChanges()
        End Sub

        Public ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return True
            End Get
        End Property

        Private _views As ResultViews

        Public Function GetList() As IList Implements IListSource.GetList
            If _views Is Nothing Then _views = New ResultViews(Result)
            Return _views
        End Function

        ' The result tables as lists. The designer binds a BindingSource (DataMember "Query") before it
        ' adds the queries, and Mono's BindingSource drops a member it can't find: a member asked for
        ' gets its (empty) result table at once, which its query fills later.
        Private Class ResultViews
            Inherits DataViewManager
            Implements ITypedList
            Sub New(ds As DataSet)
                MyBase.New(ds)
            End Sub
            Private Function GetItemProperties(accessors() As PropertyDescriptor) As PropertyDescriptorCollection Implements ITypedList.GetItemProperties
                Dim p = DirectCast(New DataViewManager(DataSet), ITypedList).GetItemProperties(accessors)
                If accessors IsNot Nothing AndAlso accessors.Length > 0 Then Return p
                Return New Members(DataSet, p)
            End Function
            Private Function GetListName(accessors() As PropertyDescriptor) As String Implements ITypedList.GetListName
                Return DirectCast(New DataViewManager(DataSet), ITypedList).GetListName(accessors)
            End Function
        End Class

        Private Class Members
            Inherits PropertyDescriptorCollection
            Private ReadOnly _ds As DataSet
            Sub New(ds As DataSet, p As PropertyDescriptorCollection)
                MyBase.New(p.Cast(Of PropertyDescriptor).ToArray())
                _ds = ds
            End Sub
            Public Overrides Function Find(name As String, ignoreCase As Boolean) As PropertyDescriptor
                Dim p = MyBase.Find(name, ignoreCase)
                If p IsNot Nothing OrElse String.IsNullOrEmpty(name) OrElse name.Contains(".") Then Return p
                _ds.Tables.Add(name)
                Return DirectCast(New DataViewManager(_ds), ITypedList).GetItemProperties(Nothing).Find(name, ignoreCase)
            End Function
        End Class
    End Class
End Namespace

Namespace DevExpress.DataAccess
    ''' <summary>A parameter value given as a criteria expression.</summary>
    Public Class Expression
        Public Property ExpressionString As String
        Public Property ResultType As Type
        Public Sub New(expressionString As String)
            Me.ExpressionString = expressionString
        End Sub
        Public Sub New(expressionString As String, resultType As Type)
            Me.New(expressionString)
            Me.ResultType = resultType
        End Sub
        Public Function Evaluate() As Object
            Return Criteria.Evaluate(Criteria.Parse(ExpressionString), Nothing)
        End Function
    End Class
End Namespace

Namespace DevExpress.DataAccess.Excel
    Public Class FieldInfo
        Public Property Name As String
        Public Property Type As Type = GetType(String)
        Public Property Selected As Boolean = True
    End Class

    Public MustInherit Class ExcelSettingsBase
    End Class

    Public Class ExcelWorksheetSettings
        Inherits ExcelSettingsBase
        Public Property WorksheetName As String
        ''' <summary>
        ''' Fill never reads CellRange and always takes the sheet's used range; the library limits
        ''' the import to the given range.
        ''' </summary>
        Public Property CellRange As String
        Public Sub New()
        End Sub
        Public Sub New(worksheetName As String)
            Me.WorksheetName = worksheetName
        End Sub
    End Class

    Public Class ExcelSourceOptions
        Public Property ImportSettings As ExcelSettingsBase
        Public Property UseFirstRowAsHeader As Boolean = True
        Public Property SkipEmptyRows As Boolean = True
        ''' <summary>
        ''' Fill does not read SkipHiddenRows or SkipHiddenColumns, so hidden rows and columns are
        ''' still imported; the library skips them when these options are set.
        ''' </summary>
        Public Property SkipHiddenRows As Boolean = True
        Public Property SkipHiddenColumns As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(importSettings As ExcelSettingsBase)
            Me.ImportSettings = importSettings
        End Sub
    End Class

    ''' <summary>Reads one worksheet of an .xlsx file (ClosedXML) into a table.</summary>
    Public Class ExcelDataSource
        Inherits Component
        Implements IListSource

        Public Property FileName As String
        Public Property Name As String
        Public Property ResultSchemaSerializable As String
        Public Property SourceOptions As New ExcelSourceOptions
        Public ReadOnly Property Schema As New List(Of FieldInfo)
        Public ReadOnly Property Result As New DataTable("Sheet")

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public Sub Fill()
            Result.Rows.Clear()
            ' Only workbooks that ClosedXML can open (.xlsx) are read here; the library's Excel
            ' source also reads .xls and CSV files.
            Using wb As New ClosedXML.Excel.XLWorkbook(FileName)
                Dim st = TryCast(SourceOptions?.ImportSettings, ExcelWorksheetSettings)
                Dim ws = If(st IsNot Nothing AndAlso Not String.IsNullOrEmpty(st.WorksheetName) AndAlso wb.Worksheets.Contains(st.WorksheetName),
                            wb.Worksheet(st.WorksheetName), wb.Worksheet(1))
                Dim used = ws.RangeUsed()
                If used Is Nothing Then Return
                Dim header = SourceOptions Is Nothing OrElse SourceOptions.UseFirstRowAsHeader
                Dim ncol = used.ColumnCount
                Dim names As New List(Of String)
                For c = 1 To ncol
                    Dim n = If(header, used.Cell(1, c).GetString(), "")
                    If n = "" Then n = If(c <= Schema.Count, Schema(c - 1).Name, "Column" & c)
                    names.Add(n)
                    If Not Result.Columns.Contains(n) Then
                        Dim fi = Schema.FirstOrDefault(Function(f) f.Name = n)
                        Result.Columns.Add(n, If(fi?.Type, GetType(String)))
                    End If
                Next
                For r = If(header, 2, 1) To used.RowCount
                    Dim row = Result.NewRow
                    Dim empty = True
                    For c = 1 To ncol
                        Dim cell = used.Cell(r, c)
                        If cell.IsEmpty() Then Continue For
                        empty = False
                        Dim col = Result.Columns(names(c - 1))
                        Try
                            row(col) = Convert.ChangeType(cell.GetFormattedString(), col.DataType, CultureInfo.CurrentCulture)
                        Catch ex As Exception
                            row(col) = DBNull.Value
                        End Try
                    Next
                    If Not empty OrElse Not SourceOptions.SkipEmptyRows Then Result.Rows.Add(row)
                Next
            End Using
        End Sub

        Public ReadOnly Property ContainsListCollection As Boolean Implements IListSource.ContainsListCollection
            Get
                Return False
            End Get
        End Property

        Public Function GetList() As IList Implements IListSource.GetList
            Return Result.DefaultView
        End Function
    End Class
End Namespace
