' Stand-in for DevExpress.XtraReports (not available here): XtraReport and its plain page builder — bands
' are laid out top to bottom for each data row, with each control's bound value, into pages of bricks.
Imports System.Drawing.Printing
Imports System.Globalization
Imports DevExpress.DataAccess.Native
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>One drawn item of a page, in hundredths of an inch from the page's corner.</summary>
    Public Class ReportBrick
        Public Kind As String  ' text, image, line, shape, barcode
        Public Rect As RectangleF
        Public Text As String
        Public Font As Font
        Public ForeColor As Color = Color.Black
        Public BackColor As Color = Color.Empty
        Public BorderColor As Color = Color.Black
        Public Borders As BorderSide
        Public BorderWidth As Single = 1
        Public DashStyle As BorderDashStyle
        Public Alignment As TextAlignment = TextAlignment.TopLeft
        Public WordWrap As Boolean = True
        Public Padding As PaddingInfo
        Public Image As Image
        Public Sizing As ImageSizeMode
        Public Bars As Integer()
        Public LineWidth As Single = 1
        Public LineStyle As Drawing2D.DashStyle
        Public Ellipse As Boolean
        Public PageInfo As PageInfo
        Public PageInfoFormat As String
    End Class

    Public Class ReportPage
        Public ReadOnly Bricks As New List(Of ReportBrick)
        Public Width As Single, Height As Single
    End Class

    Partial Public Class XtraReport
        Inherits XRControl

        Public ReadOnly Property Bands As New BandCollection With {.Owner = Me}
        Public ReadOnly Property CalculatedFields As New List(Of CalculatedField)
        Public ReadOnly Property Parameters As New DevExpress.XtraReports.Parameters.ParameterCollection
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)
        Public ReadOnly Property StyleSheet As New XRControlStyleSheet
        Public ReadOnly Property Watermark As New Watermark
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property DataAdapter As Object
        Public Property FilterString As String
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property Landscape As Boolean
        Public Property PrinterName As String
        Public Property ReportUnit As ReportUnit
        Public Property ScriptLanguage As DevExpress.XtraReports.ScriptLanguage
        Public Property ScriptsSource As String
        Public Property ScriptReferencesString As String
        Public Property Version As String
        Public Property DisplayName As String
        Public Property RequestParameters As Boolean = True
        Public Property ShowPrintMarginsWarning As Boolean = True
        Public Property ShowPrintStatusDialog As Boolean = True
        Public Property ShowPreviewMarginLines As Boolean = True
        Public Property ExportOptions As New ExportOptions
        Public Property DrawWatermark As Boolean
        Public Property SnapGridSize As Single

        Friend Engine As ReportEngine
        Private _pages As List(Of ReportPage)
        Private _ps As PrintingSystem

        Public Sub New()
            Font = New Font("Times New Roman", 9.75F)
        End Sub

        Public Property Unit As ReportUnit
            Get
                Return ReportUnit
            End Get
            Set(v As ReportUnit)
                ReportUnit = v
            End Set
        End Property

        Public ReadOnly Property PrintingSystem As PrintingSystem
            Get
                If _ps Is Nothing Then _ps = New PrintingSystem With {.Owner = Me, .Document = Me}
                Return _ps
            End Get
        End Property

        ''' <summary>The pages built by the last CreateDocument (built on first use).</summary>
        Public ReadOnly Property Pages As List(Of ReportPage)
            Get
                If _pages Is Nothing Then CreateDocument()
                Return _pages
            End Get
        End Property

        Public Sub CreateDocument()
            Dim e As New ReportEngine(Me)
            Engine = e
            Try
                _pages = e.Build()
            Finally
                Engine = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' buildPagesInBackground is ignored in this stub, so pages are always built synchronously
        ''' before the call returns, whereas DevExpress can build them on a background thread when
        ''' the argument is true.
        ''' </summary>
        Public Sub CreateDocument(buildPagesInBackground As Boolean)
            CreateDocument()
        End Sub

        Public Shared Function FromFile(path As String, loadState As Boolean) As XtraReport
            Dim r As New XtraReport
            r.LoadLayout(path)
            Return r
        End Function

        Public Shared Function FromStream(stream As IO.Stream, loadState As Boolean) As XtraReport
            Dim r As New XtraReport
            r.LoadLayout(stream)
            Return r
        End Function

        Public Event DataSourceDemanded As EventHandler
        Public Event ParametersRequestSubmit As EventHandler
        Friend Sub OnDataSourceDemanded()
            RaiseEvent DataSourceDemanded(Me, EventArgs.Empty)
        End Sub

        Public Function FindBand(t As Type) As Band
            Return Bands.GetBandByType(t)
        End Function
    End Class

    ''' <summary>Builds the pages of one report.</summary>
    Friend Class ReportEngine
        Implements ICriteriaContext

        Private Class Rel
            Public Name, Master, Detail As String
            Public ParentCols, ChildCols As String()
        End Class

        Private Class Level
            Public Query As String
            Public Row As DataRow
            Public Rows As List(Of DataRow)
            Public Index As Integer
            Public Parent As Level
        End Class

        Private ReadOnly R As XtraReport
        Private ReadOnly Tables As New Dictionary(Of String, DataTable)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly Rels As New List(Of Rel)
        Private ReadOnly Templates As New Dictionary(Of XRControl, String)
        Private ReadOnly Pages As New List(Of ReportPage)
        Private _cur As Level
        Private _page As ReportPage
        Private _y As Single, _limit As Single, _col As Integer, _colTop As Single
        Private ReadOnly _measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))

        Public Sub New(report As XtraReport)
            R = report
            _measure.PageUnit = GraphicsUnit.Inch
            _measure.PageScale = 0.01F
        End Sub

        ' ---------- data ----------

        Private Sub LoadData()
            Dim ds = R.DataSource
            If ds Is Nothing Then R.OnDataSourceDemanded() : ds = R.DataSource
            Dim sqls = New List(Of SqlDataSource)
            If TypeOf ds Is SqlDataSource Then sqls.Add(DirectCast(ds, SqlDataSource))
            For Each b In AllBands(R.Bands).OfType(Of DetailReportBand)()
                If TypeOf b.DataSource Is SqlDataSource AndAlso Not sqls.Contains(DirectCast(b.DataSource, SqlDataSource)) Then sqls.Add(DirectCast(b.DataSource, SqlDataSource))
            Next
            For Each s In sqls
                s.Fill()
                For Each t As DataTable In s.Result.Tables : Tables(t.TableName) = t : Next
                For Each m In s.Relations
                    Rels.Add(New Rel With {.Name = m.Name, .Master = m.MasterQueryName, .Detail = m.DetailQueryName,
                             .ParentCols = m.KeyColumns.Select(Function(k) k.ParentKeyColumn).ToArray, .ChildCols = m.KeyColumns.Select(Function(k) k.NestedKeyColumn).ToArray})
                Next
            Next
            If TypeOf ds Is IListSource AndAlso Not TypeOf ds Is SqlDataSource AndAlso Not TypeOf ds Is DataSet AndAlso Not TypeOf ds Is DataTable Then ds = DirectCast(ds, IListSource).GetList()
            If TypeOf ds Is DataView Then ds = DirectCast(ds, DataView).Table
            If TypeOf ds Is DataSet Then
                For Each t As DataTable In DirectCast(ds, DataSet).Tables : Tables(t.TableName) = t : Next
                For Each dr As DataRelation In DirectCast(ds, DataSet).Relations
                    Rels.Add(New Rel With {.Name = dr.RelationName, .Master = dr.ParentTable.TableName, .Detail = dr.ChildTable.TableName,
                             .ParentCols = dr.ParentColumns.Select(Function(c) c.ColumnName).ToArray, .ChildCols = dr.ChildColumns.Select(Function(c) c.ColumnName).ToArray})
                Next
            ElseIf TypeOf ds Is DataTable Then
                Dim t = DirectCast(ds, DataTable)
                If String.IsNullOrEmpty(t.TableName) Then t.TableName = "Table"
                Tables(t.TableName) = t
                If String.IsNullOrEmpty(R.DataMember) Then R.DataMember = t.TableName
            End If
        End Sub

        Private ReadOnly _related As New Dictionary(Of Tuple(Of Rel, DataRow), List(Of DataRow))

        Private Function Related(rel As Rel, master As DataRow) As List(Of DataRow)
            Dim t As DataTable = Nothing
            If master Is Nothing OrElse Not Tables.TryGetValue(rel.Detail, t) Then Return New List(Of DataRow)
            Dim key = Tuple.Create(rel, master)
            Dim res As List(Of DataRow) = Nothing
            If _related.TryGetValue(key, res) Then Return res
            res = t.Rows.Cast(Of DataRow).Where(Function(d)
                                                     For i = 0 To rel.ParentCols.Length - 1
                                                         If Not master.Table.Columns.Contains(rel.ParentCols(i)) OrElse Not d.Table.Columns.Contains(rel.ChildCols(i)) Then Return False
                                                         Dim a = Criteria.Norm(master(rel.ParentCols(i))), b = Criteria.Norm(d(rel.ChildCols(i)))
                                                         If a Is Nothing OrElse b Is Nothing OrElse Criteria.Compare(a, b) <> 0 Then Return False
                                                     Next
                                                     Return True
                                                 End Function).ToList
            _related(key) = res
            Return res
        End Function

        Private Function LevelRow(query As String) As DataRow
            Dim l = _cur
            While l IsNot Nothing
                If String.Equals(l.Query, query, StringComparison.OrdinalIgnoreCase) Then Return l.Row
                l = l.Parent
            End While
            Dim t As DataTable = Nothing
            If Tables.TryGetValue(query, t) AndAlso t.Rows.Count > 0 Then Return t.Rows(0)
            Return Nothing
        End Function

        ''' <summary>Follows "Query.Relation.Relation…" and gives the last query with its rows (all related rows at the last step).</summary>
        Private Function NavigateRows(path As String, ByRef query As String, ByRef rest As String) As List(Of DataRow)
            query = Nothing : rest = If(path, "")
            For Each q In Tables.Keys.OrderByDescending(Function(k) k.Length)
                If rest.Equals(q, StringComparison.OrdinalIgnoreCase) OrElse rest.StartsWith(q & ".", StringComparison.OrdinalIgnoreCase) Then
                    query = q : rest = If(rest.Length > q.Length, rest.Substring(q.Length + 1), "")
                    Exit For
                End If
            Next
            If query Is Nothing Then Return Nothing
            Dim rows As New List(Of DataRow)
            Dim row = LevelRow(query)
            If rest = "" Then Return Tables(query).Rows.Cast(Of DataRow).ToList
            Do
                Dim q = query, rs = rest
                Dim rel = Rels.Where(Function(x) String.Equals(x.Master, q, StringComparison.OrdinalIgnoreCase) AndAlso
                                              (rs.Equals(x.Name, StringComparison.OrdinalIgnoreCase) OrElse rs.StartsWith(x.Name & ".", StringComparison.OrdinalIgnoreCase))).
                               OrderByDescending(Function(x) x.Name.Length).FirstOrDefault
                If rel Is Nothing Then Return If(row Is Nothing, New List(Of DataRow), New List(Of DataRow) From {row})
                rows = Related(rel, row)
                query = rel.Detail
                rest = If(rest.Length > rel.Name.Length, rest.Substring(rel.Name.Length + 1), "")
                If rest = "" Then Return rows
                Dim inLevel = LevelRowOnly(query)
                row = If(inLevel IsNot Nothing AndAlso rows.Contains(inLevel), inLevel, rows.FirstOrDefault)
            Loop
        End Function

        Private Function LevelRowOnly(query As String) As DataRow
            Dim l = _cur
            While l IsNot Nothing
                If String.Equals(l.Query, query, StringComparison.OrdinalIgnoreCase) Then Return l.Row
                l = l.Parent
            End While
            Return Nothing
        End Function

        ''' <summary>Value of a binding path or field name in the current row context.</summary>
        Public Function Resolve(path As String, ByRef found As Boolean) As Object
            found = False
            If String.IsNullOrEmpty(path) Then Return Nothing
            If path.StartsWith("Parameters.", StringComparison.OrdinalIgnoreCase) Then
                Dim p = R.Parameters(path.Substring(11))
                found = p IsNot Nothing
                Return p?.Value
            End If
            Dim q As String = Nothing, rest As String = Nothing
            Dim rows = NavigateRows(path, q, rest)
            If q IsNot Nothing AndAlso rest <> "" Then
                Dim v = ColumnOf(q, If(rows IsNot Nothing AndAlso rows.Count = 1, rows(0), LevelRow(q)), rest, found)
                If found Then Return v
            End If
            ' A path relative to a level being printed: try the innermost level first.
            Dim l = _cur
            While l IsNot Nothing
                If l.Query IsNot Nothing Then
                    Dim rows2 = NavigateRows(l.Query & "." & path, q, rest)
                    If q IsNot Nothing AndAlso rest <> "" Then
                        Dim row = If(rows2 IsNot Nothing AndAlso rows2.Count = 1, rows2(0), If(String.Equals(q, l.Query, StringComparison.OrdinalIgnoreCase), l.Row, rows2?.FirstOrDefault))
                        Dim v = ColumnOf(q, row, rest, found)
                        If found Then Return v
                    End If
                End If
                l = l.Parent
            End While
            Dim cf = R.CalculatedFields.FirstOrDefault(Function(c) String.Equals(c.Name, path, StringComparison.OrdinalIgnoreCase))
            If cf IsNot Nothing Then found = True : Return Calculate(cf, Nothing, Nothing)
            Return Nothing
        End Function

        Private Function ColumnOf(query As String, row As DataRow, column As String, ByRef found As Boolean) As Object
            Dim t = Tables(query)
            If t.Columns.Contains(column) Then
                found = True
                Return If(row Is Nothing, Nothing, Criteria.Norm(row(column)))
            End If
            Dim cf = R.CalculatedFields.FirstOrDefault(Function(c) String.Equals(c.Name, column, StringComparison.OrdinalIgnoreCase))
            If cf IsNot Nothing Then
                found = True
                Return Calculate(cf, query, row)
            End If
            Return Nothing
        End Function

        Private ReadOnly _calcDepth As New HashSet(Of CalculatedField)
        Private Function Calculate(cf As CalculatedField, query As String, row As DataRow) As Object
            If _calcDepth.Contains(cf) Then Return Nothing
            _calcDepth.Add(cf)
            Dim saved = _cur
            Try
                If query IsNot Nothing Then _cur = New Level With {.Query = query, .Row = row, .Parent = _cur}
                _aggregateMember = cf.DataMember
                Return Criteria.Evaluate(Criteria.Parse(cf.Expression), Me)
            Catch ex As Exception
                Return Nothing
            Finally
                _cur = saved
                _calcDepth.Remove(cf)
            End Try
        End Function

        Private _aggregateMember As String

        Public Function ColumnValue(name As String) As Object
            Dim f As Boolean
            Return Resolve(name, f)
        End Function

        Private Function GetField(name As String) As Object Implements ICriteriaContext.GetField
            Dim f As Boolean
            Return Resolve(name, f)
        End Function

        Private Function GetParameter(name As String) As Object Implements ICriteriaContext.GetParameter
            Return R.Parameters(name)?.Value
        End Function

        Private Function Aggregate(func As String, arg As CriteriaNode) As Object Implements ICriteriaContext.Aggregate
            Dim q As String = Nothing, rest As String = Nothing
            Dim rows As List(Of DataRow)
            If Not String.IsNullOrEmpty(_aggregateMember) Then
                rows = NavigateRows(_aggregateMember, q, rest)
                If rows IsNot Nothing AndAlso rows.Count <= 1 AndAlso _cur IsNot Nothing AndAlso String.Equals(_cur.Query, q, StringComparison.OrdinalIgnoreCase) AndAlso _cur.Rows IsNot Nothing Then rows = _cur.Rows
            Else
                q = _cur?.Query : rows = If(_cur?.Rows, New List(Of DataRow))
            End If
            If rows Is Nothing Then Return Nothing
            Dim vals As New List(Of Object)
            Dim saved = _cur, savedMember = _aggregateMember
            _aggregateMember = Nothing
            For Each row In rows
                _cur = New Level With {.Query = q, .Row = row, .Parent = saved}
                vals.Add(If(arg Is Nothing, 1, Criteria.Evaluate(arg, Me)))
            Next
            _cur = saved : _aggregateMember = savedMember
            Return Summarize(func, vals)
        End Function

        Private Shared Function Summarize(func As String, vals As List(Of Object)) As Object
            Dim nn = vals.Where(Function(v) v IsNot Nothing).ToList
            Select Case func.ToLowerInvariant
                Case "count", "recordnumber" : Return vals.Count
                Case "dcount" : Return nn.Select(Function(v) Criteria.Str(v)).Distinct.Count
                Case "sum", "runningsum" : Return nn.Sum(Function(v) Criteria.ToDec(v))
                Case "dsum" : Return nn.Select(Function(v) Criteria.ToDec(v)).Distinct.Sum
                Case "avg", "davg" : Return If(nn.Count = 0, CObj(Nothing), nn.Average(Function(v) Criteria.ToDec(v)))
                Case "min" : Return If(nn.Count = 0, CObj(Nothing), nn.Min(Function(v) Criteria.ToDec(v)))
                Case "max" : Return If(nn.Count = 0, CObj(Nothing), nn.Max(Function(v) Criteria.ToDec(v)))
                Case "median"
                    If nn.Count = 0 Then Return Nothing
                    Dim s = nn.Select(Function(v) Criteria.ToDec(v)).OrderBy(Function(d) d).ToList
                    Return If(s.Count Mod 2 = 1, s(s.Count \ 2), (s(s.Count \ 2 - 1) + s(s.Count \ 2)) / 2D)
            End Select
            Return Nothing
        End Function

        ' ---------- pages ----------

        Private Shared Iterator Function AllBands(bands As IEnumerable(Of Band)) As IEnumerable(Of Band)
            For Each b In bands
                Yield b
                If TypeOf b Is DetailReportBand Then
                    For Each c In AllBands(DirectCast(b, DetailReportBand).Bands) : Yield c : Next
                End If
            Next
        End Function

        Private Shared Iterator Function AllControls(c As XRControl) As IEnumerable(Of XRControl)
            For Each x In c.Controls
                Yield x
                For Each y In AllControls(x) : Yield y : Next
            Next
            If TypeOf c Is XRTable Then
                For Each row In DirectCast(c, XRTable).Rows
                    Yield row
                    For Each cell In row.Cells
                        Yield cell
                        For Each y In AllControls(cell) : Yield y : Next
                    Next
                Next
            End If
        End Function

        Private ReadOnly Property Usable As Single
            Get
                Return R.PageWidth - R.Margins.Left - R.Margins.Right
            End Get
        End Property

        Private Function BandOf(Of T As Band)(bands As IEnumerable(Of Band)) As T
            Return bands.OfType(Of T).FirstOrDefault
        End Function

        Public Function Build() As List(Of ReportPage)
            R.OnBeforePrint(New PrintEventArgs)
            LoadData()
            For Each b In AllBands(R.Bands)
                For Each c In AllControls(b)
                    Templates(c) = c.Text
                Next
            Next
            Try
                NewPage()
                Dim q As String = Nothing, rest As String = Nothing
                Dim member = R.DataMember
                If String.IsNullOrEmpty(member) AndAlso TypeOf R.DataSource Is SqlDataSource Then member = DirectCast(R.DataSource, SqlDataSource).Queries.FirstOrDefault?.Name
                Dim rows = If(String.IsNullOrEmpty(member), Nothing, NavigateRows(member, q, rest))
                If rows IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(R.FilterString) Then rows = Filter(q, rows, R.FilterString)
                PrintContainer(R.Bands, q, rows, True)
                FinishPage()
                Dim n = Pages.Count
                For i = 0 To n - 1
                    For Each b In Pages(i).Bricks.Where(Function(x) x.PageInfo <> PageInfo.None)
                        b.Text = PageInfoText(b, i, n)
                    Next
                Next
            Finally
                For Each kv In Templates : kv.Key.Text = kv.Value : Next
                R.OnAfterPrint()
            End Try
            Return Pages
        End Function

        Private Shared Function PageInfoText(b As ReportBrick, i As Integer, n As Integer) As String
            Dim fmt = b.PageInfoFormat
            Select Case b.PageInfo
                Case PageInfo.Number : Return String.Format(If(String.IsNullOrEmpty(fmt), "{0}", fmt), i + 1)
                Case PageInfo.NumberOfTotal : Return String.Format(If(String.IsNullOrEmpty(fmt), "Page {0} of {1}", fmt), i + 1, n)
                Case PageInfo.Total : Return String.Format(If(String.IsNullOrEmpty(fmt), "{0}", fmt), n)
                Case PageInfo.DateTime : Return String.Format(If(String.IsNullOrEmpty(fmt), "{0}", fmt), Date.Now)
                Case PageInfo.UserName : Return Environment.UserName
            End Select
            Return ""
        End Function

        Private Function Filter(query As String, rows As List(Of DataRow), criteria As String) As List(Of DataRow)
            Dim node = DataAccess.Native.Criteria.Parse(criteria)
            Dim saved = _cur
            Dim res = rows.Where(Function(row)
                                     _cur = New Level With {.Query = query, .Row = row, .Parent = saved}
                                     Return DataAccess.Native.Criteria.Truth(DataAccess.Native.Criteria.Evaluate(node, Me))
                                 End Function).ToList
            _cur = saved
            Return res
        End Function

        Private Sub PrintContainer(bands As BandCollection, query As String, rows As List(Of DataRow), isReport As Boolean)
            Dim detail = BandOf(Of DetailBand)(bands)
            Dim headers = bands.OfType(Of GroupHeaderBand).OrderByDescending(Function(b) b.Level).ToList
            Dim footers = bands.OfType(Of GroupFooterBand).OrderBy(Function(b) b.Level).ToList
            Dim subs = bands.OfType(Of DetailReportBand).OrderBy(Function(b) b.Level).ToList
            Dim parent = _cur
            If rows Is Nothing Then rows = New List(Of DataRow) From {Nothing}
            If Not isReport AndAlso rows.Count = 0 Then Return
            Dim scope As New Level With {.Query = query, .Row = rows.FirstOrDefault, .Rows = rows, .Parent = parent}
            _cur = scope
            Dim rh = BandOf(Of ReportHeaderBand)(bands)
            If rh IsNot Nothing Then PlaceBand(rh)
            ' Group fields of the outermost header decide where groups break.
            Dim sortBy = headers.AsEnumerable.Reverse.SelectMany(Function(h) h.GroupFields).Concat(If(detail?.SortFields, New List(Of GroupField))).
                Where(Function(g) g.SortOrder <> XRColumnSortOrder.None AndAlso Not String.IsNullOrEmpty(g.FieldName)).ToList
            If sortBy.Count > 0 AndAlso rows.Count > 1 AndAlso rows(0) IsNot Nothing Then rows = SortRows(query, rows, sortBy, parent)
            Dim fields = headers.SelectMany(Function(h) h.GroupFields).Select(Function(g) g.FieldName).ToList
            Dim groups As New List(Of List(Of DataRow))
            If fields.Count = 0 Then
                groups.Add(rows)
            Else
                Dim key As String = Nothing
                For Each row In rows
                    _cur = New Level With {.Query = query, .Row = row, .Rows = rows, .Parent = parent}
                    Dim k = String.Join(ChrW(1), fields.Select(Function(f) Criteria.Str(ColumnValue(f))))
                    If groups.Count = 0 OrElse k <> key Then groups.Add(New List(Of DataRow))
                    groups(groups.Count - 1).Add(row)
                    key = k
                Next
            End If
            For Each g In groups
                _cur = New Level With {.Query = query, .Row = g.FirstOrDefault, .Rows = g, .Parent = parent}
                For Each h In headers : PlaceBand(h) : Next
                For i = 0 To g.Count - 1
                    _cur = New Level With {.Query = query, .Row = g(i), .Rows = g, .Index = i, .Parent = parent}
                    If detail IsNot Nothing Then PlaceBand(detail)
                    Dim rowLevel = _cur
                    For Each s In subs
                        _cur = rowLevel
                        Dim q2 As String = Nothing, rest As String = Nothing
                        Dim rows2 = NavigateRows(s.DataMember, q2, rest)
                        If rows2 IsNot Nothing AndAlso Not String.IsNullOrWhiteSpace(s.FilterString) Then rows2 = Filter(q2, rows2, s.FilterString)
                        If rows2 IsNot Nothing Then PrintContainer(s.Bands, q2, rows2, False)
                    Next
                    _cur = rowLevel
                Next
                _cur = New Level With {.Query = query, .Row = g.LastOrDefault, .Rows = g, .Index = g.Count - 1, .Parent = parent}
                For Each f In footers : PlaceBand(f) : Next
            Next
            _cur = New Level With {.Query = query, .Row = rows.LastOrDefault, .Rows = rows, .Index = rows.Count - 1, .Parent = parent}
            Dim rf = BandOf(Of ReportFooterBand)(bands)
            If rf IsNot Nothing Then PlaceBand(rf)
            _cur = parent
        End Sub

        Private Function SortRows(query As String, rows As List(Of DataRow), fields As List(Of GroupField), parent As Level) As List(Of DataRow)
            Dim keys = rows.Select(Function(row)
                                       _cur = New Level With {.Query = query, .Row = row, .Rows = rows, .Parent = parent}
                                       Return fields.Select(Function(f) ColumnValue(f.FieldName)).ToArray
                                   End Function).ToList
            Dim idx = Enumerable.Range(0, rows.Count).ToList
            idx.Sort(Function(a, b)
                         For i = 0 To fields.Count - 1
                             Dim c = Criteria.Compare(keys(a)(i), keys(b)(i))
                             If c <> 0 Then Return If(fields(i).SortOrder = XRColumnSortOrder.Descending, -c, c)
                         Next
                         Return a.CompareTo(b)
                     End Function)
            Return idx.Select(Function(i) rows(i)).ToList
        End Function

        Private Sub NewPage()
            _page = New ReportPage With {.Width = R.PageWidth, .Height = R.PageHeight}
            Pages.Add(_page)
            Dim tm = BandOf(Of TopMarginBand)(R.Bands)
            If tm IsNot Nothing Then RenderBand(tm, 0, tm.HeightF)
            _y = R.Margins.Top
            Dim pf = BandOf(Of PageFooterBand)(R.Bands)
            _limit = R.PageHeight - R.Margins.Bottom - If(pf?.HeightF, 0)
            _col = 0
            Dim ph = BandOf(Of PageHeaderBand)(R.Bands)
            If ph IsNot Nothing Then _y += RenderBand(ph, _y, _limit - _y)
        End Sub

        Private Sub FinishPage()
            Dim pf = BandOf(Of PageFooterBand)(R.Bands)
            If pf IsNot Nothing Then RenderBand(pf, R.PageHeight - R.Margins.Bottom - pf.HeightF, pf.HeightF)
            Dim bm = BandOf(Of BottomMarginBand)(R.Bands)
            If bm IsNot Nothing Then RenderBand(bm, R.PageHeight - R.Margins.Bottom, bm.HeightF)
        End Sub

        Private Sub PlaceBand(b As Band)
            If Not b.Visible Then Return
            If b.PageBreak = PageBreak.BeforeBand AndAlso _y > R.Margins.Top Then FinishPage() : NewPage()
            Dim det = TryCast(b, DetailBand)
            Dim cols = If(det IsNot Nothing AndAlso det.MultiColumn.Mode <> MultiColumnMode.None, Math.Max(1, det.MultiColumn.ColumnCount), 1)
            If cols > 1 AndAlso det.MultiColumn.Mode = MultiColumnMode.UseColumnWidth AndAlso det.MultiColumn.ColumnWidth > 0 Then
                cols = Math.Max(1, CInt(Math.Floor((Usable + det.MultiColumn.ColumnSpacing) / (det.MultiColumn.ColumnWidth + det.MultiColumn.ColumnSpacing))))
            End If
            If cols > 1 Then
                Dim w = If(det.MultiColumn.ColumnWidth > 0, det.MultiColumn.ColumnWidth + det.MultiColumn.ColumnSpacing, Usable / cols)
                If _col = 0 Then
                    If _y + b.HeightF > _limit AndAlso _y > R.Margins.Top Then FinishPage() : NewPage()
                    _colTop = _y
                End If
                Dim h = RenderBand(b, _colTop, b.HeightF, _col * w)
                _col += 1
                _y = Math.Max(_y, _colTop + h)
                If _col >= cols Then _col = 0
                Return
            End If
            _col = 0
            Dim snapshot = _page.Bricks.Count
            Dim used = RenderBand(b, _y, b.HeightF)
            ' A band that overflows is moved whole to a fresh page, and if it is still too tall
            ' there it simply runs past the limit, since the second render is accepted as is;
            ' DevExpress can instead split a band's content across pages when the band is not kept
            ' together.
            If _y + used > _limit AndAlso _y > R.Margins.Top + 1 Then
                _page.Bricks.RemoveRange(snapshot, _page.Bricks.Count - snapshot)
                FinishPage()
                NewPage()
                used = RenderBand(b, _y, b.HeightF)
            End If
            _y += used
            If b.PageBreak = PageBreak.AfterBand Then FinishPage() : NewPage()
        End Sub

        ''' <summary>Draws a band's controls at the given top; returns the height used (grown to fit text).</summary>
        Private Function RenderBand(b As Band, top As Single, height As Single, Optional left As Single = 0) As Single
            Dim bottom = RenderControls(b.Controls, R.Margins.Left + left, top)
            If TypeOf b Is TopMarginBand OrElse TypeOf b Is BottomMarginBand Then Return height
            Return Math.Max(b.HeightF, bottom - top)
        End Function

        Private Function RenderControls(controls As IEnumerable(Of XRControl), x As Single, y As Single) As Single
            Dim bottom = y
            Dim shift As Single = 0
            For Each c In controls.OrderBy(Function(k) k.TopF)
                If Not c.Visible Then Continue For
                Dim b = RenderControl(c, x, y)
                bottom = Math.Max(bottom, b)
            Next
            Return bottom
        End Function

        Private Function Bind(c As XRControl) As Boolean
            Dim tpl As String = Nothing
            If Templates.TryGetValue(c, tpl) Then c.Text = tpl
            Dim text As String = Nothing
            For Each b In c.DataBindings
                Dim found As Boolean
                Dim v = Resolve(b.DataMember, found)
                Select Case b.PropertyName.ToLowerInvariant
                    Case "text" : text = FormatValue(v, b.FormatString)
                    Case "image" : If TypeOf c Is XRPictureBox Then DirectCast(c, XRPictureBox).Image = ToImage(v)
                    Case "tag" : c.Tag = v
                    Case "visible" : c.Visible = Criteria.Truth(v)
                    Case "checked" : If TypeOf c Is XRCheckBox Then DirectCast(c, XRCheckBox).Checked = Criteria.Truth(v)
                    Case "rtf" : If TypeOf c Is XRRichText Then DirectCast(c, XRRichText).Rtf = Criteria.Str(v)
                End Select
            Next
            For Each eb In c.ExpressionBindings
                Dim v As Object = Nothing
                Try
                    _aggregateMember = Nothing
                    v = Criteria.Evaluate(Criteria.Parse(eb.Expression), Me)
                Catch ex As Exception
                End Try
                Select Case eb.PropertyName.ToLowerInvariant
                    Case "text" : text = FormatValue(v, TryCast(c, XRLabel)?.TextFormatString)
                    Case "imagesource", "image" : If TypeOf c Is XRPictureBox Then DirectCast(c, XRPictureBox).Image = ToImage(v)
                    Case "visible" : c.Visible = Criteria.Truth(v)
                    Case "forecolor" : If v IsNot Nothing Then c.ForeColor = ColorTranslator.FromHtml(Criteria.Str(v))
                    Case "backcolor" : If v IsNot Nothing Then c.BackColor = ColorTranslator.FromHtml(Criteria.Str(v))
                End Select
            Next
            Dim lbl = TryCast(c, XRLabel)
            If lbl IsNot Nothing AndAlso lbl.Summary IsNot Nothing AndAlso lbl.Summary.Running <> SummaryRunning.None Then
                Dim v = SummaryValue(lbl)
                Dim e As New TextFormatEventArgs(v, FormatValue(v, If(lbl.Summary.FormatString, lbl.TextFormatString)))
                lbl.OnSummaryCalculated(e)
                text = e.Text
            ElseIf text Is Nothing AndAlso Not String.IsNullOrEmpty(c.Text) AndAlso c.Text.Contains("[") Then
                text = Placeholders(c.Text)
            ElseIf text IsNot Nothing AndAlso lbl IsNot Nothing AndAlso Not String.IsNullOrEmpty(lbl.TextFormatString) AndAlso c.DataBindings.All(Function(x) String.IsNullOrEmpty(x.FormatString)) Then
                text = FormatValue(text, lbl.TextFormatString)
            End If
            If text IsNot Nothing Then c.Text = text
            Dim pe As New PrintEventArgs
            c.OnBeforePrint(pe)
            Return Not pe.Cancel
        End Function

        Private Function SummaryValue(lbl As XRLabel) As Object
            Dim path = lbl.DataBindings("Text")?.DataMember
            Dim rows As List(Of DataRow) = Nothing, q As String = Nothing
            If path IsNot Nothing Then
                Dim rest As String = Nothing
                Dim prefix = path.Substring(0, Math.Max(0, path.LastIndexOf("."c)))
                ' The rows summed are those of the deepest list the path names, within the current row.
                Dim cut = path.Length
                Do
                    cut = path.LastIndexOf("."c, cut - 1)
                    If cut <= 0 Then Exit Do
                    Dim r2 = NavigateRows(path.Substring(0, cut), q, rest)
                    If q IsNot Nothing AndAlso rest = "" Then rows = r2 : Exit Do
                Loop
            End If
            If rows Is Nothing OrElse (_cur IsNot Nothing AndAlso String.Equals(q, _cur.Query, StringComparison.OrdinalIgnoreCase) AndAlso _cur.Rows IsNot Nothing) Then
                q = _cur?.Query : rows = If(_cur?.Rows, New List(Of DataRow))
                ' SummaryRunning.Page gets no per-page reset in this stub: it summarizes the
                ' current level's rows just as a group summary would, whereas DevExpress restarts
                ' a page summary on every page.
                If lbl.Summary.Running = SummaryRunning.Report AndAlso TypeOf lbl.Band Is DetailBand Then rows = rows.Take(_cur.Index + 1).ToList
            End If
            Dim vals As New List(Of Object)
            Dim saved = _cur
            For Each row In rows
                _cur = New Level With {.Query = q, .Row = row, .Parent = saved}
                Dim f As Boolean
                vals.Add(If(path Is Nothing, 1, Resolve(path, f)))
            Next
            _cur = saved
            Return Summarize(lbl.Summary.Func.ToString, vals)
        End Function

        Private Function Placeholders(text As String) As String
            Return System.Text.RegularExpressions.Regex.Replace(text, "\[([^\[\]]+)\]",
                Function(m)
                    Dim f As Boolean
                    Dim v = Resolve(m.Groups(1).Value, f)
                    Return If(f, FormatValue(v, Nothing), m.Value)
                End Function)
        End Function

        Public Shared Function FormatValue(v As Object, fmt As String) As String
            v = Criteria.Norm(v)
            If String.IsNullOrEmpty(fmt) Then Return Criteria.Str(v)
            Try
                Return String.Format(CultureInfo.CurrentCulture, fmt, v)
            Catch ex As FormatException
                Return Criteria.Str(v)
            End Try
        End Function

        Private Shared Function ToImage(v As Object) As Image
            Try
                If TypeOf v Is Image Then Return DirectCast(v, Image)
                If TypeOf v Is Byte() Then
                    Dim b = DirectCast(v, Byte())
                    If b.Length = 0 Then Return Nothing
                    Return Image.FromStream(New IO.MemoryStream(b))
                End If
                If TypeOf v Is String AndAlso IO.File.Exists(CStr(v)) Then Return Image.FromFile(CStr(v))
            Catch ex As Exception
            End Try
            Return Nothing
        End Function

        Private Function TextHeight(c As XRControl, text As String, width As Single) As Single
            If String.IsNullOrEmpty(text) Then Return 0
            Dim p = c.Padding
            Dim w = Math.Max(1, width - p.Left - p.Right)
            Dim sz = If(c.WordWrap, _measure.MeasureString(text, c.Font, CInt(w)), _measure.MeasureString(text, c.Font))
            Return sz.Height + p.Top + p.Bottom + 1
        End Function

        Private Function TextBrick(c As XRControl, rect As RectangleF) As ReportBrick
            Return New ReportBrick With {.Kind = "text", .Rect = rect, .Text = c.Text, .Font = c.Font, .ForeColor = c.ForeColor,
                .BackColor = c.BackColor, .BorderColor = c.BorderColor, .Borders = c.Borders, .BorderWidth = c.BorderWidth,
                .DashStyle = c.BorderDashStyle, .Alignment = c.TextAlignment, .WordWrap = c.WordWrap, .Padding = c.Padding}
        End Function

        ''' <summary>Adds the bricks of one control placed in a parent at (x, y); returns its bottom.</summary>
        Private Function RenderControl(c As XRControl, x As Single, y As Single) As Single
            Dim rect As New RectangleF(x + c.LeftF, y + c.TopF, c.WidthF, c.HeightF)
            If TypeOf c Is XRTable Then Return RenderTable(DirectCast(c, XRTable), rect)
            If Not Bind(c) OrElse Not c.Visible Then Return y
            ' The page count passed here is always 0 in this stub, while DevExpress supplies the
            ' document's actual page count; the page index is that of the page currently being
            ' filled.
            c.OnPrintOnPage(New PrintOnPageEventArgs(Pages.Count - 1, 0))
            Dim brick As ReportBrick
            Select Case True
                Case TypeOf c Is XRPictureBox
                    Dim pb = DirectCast(c, XRPictureBox)
                    If pb.Image Is Nothing AndAlso Not String.IsNullOrEmpty(pb.ImageUrl) Then pb.Image = ToImage(pb.ImageUrl)
                    brick = New ReportBrick With {.Kind = "image", .Rect = rect, .Image = pb.Image, .Sizing = pb.Sizing, .Borders = c.Borders, .BorderColor = c.BorderColor, .BorderWidth = c.BorderWidth, .BackColor = c.BackColor}
                Case TypeOf c Is XRLine
                    Dim ln = DirectCast(c, XRLine)
                    brick = New ReportBrick With {.Kind = "line", .Rect = rect, .ForeColor = c.ForeColor, .LineWidth = ln.LineWidth, .LineStyle = ln.LineStyle}
                Case TypeOf c Is XRShape
                    Dim sh = DirectCast(c, XRShape)
                    brick = New ReportBrick With {.Kind = "shape", .Rect = rect, .ForeColor = c.ForeColor, .BackColor = sh.FillColor, .LineWidth = sh.LineWidth,
                                                  .Ellipse = TypeOf sh.Shape Is DevExpress.XtraPrinting.Shape.ShapeEllipse}
                Case TypeOf c Is XRBarCode
                    Dim bc = DirectCast(c, XRBarCode)
                    brick = TextBrick(c, rect)
                    brick.Kind = "barcode"
                    brick.Bars = bc.Symbology?.Encode(c.Text)
                    brick.LineWidth = If(bc.AutoModule, 0, bc.Module)
                    If Not bc.ShowText Then brick.Text = ""
                Case TypeOf c Is XRChart
                    Dim ch = DirectCast(c, XRChart)
                    Dim bmp As New Bitmap(Math.Max(1, CInt(rect.Width)), Math.Max(1, CInt(rect.Height)))
                    Using g = Graphics.FromImage(bmp)
                        DevExpress.XtraCharts.ChartPainter.Paint(g, New Rectangle(0, 0, bmp.Width, bmp.Height), ch.Series, ch.Legend, ch.Titles)
                    End Using
                    brick = New ReportBrick With {.Kind = "image", .Rect = rect, .Image = bmp, .Sizing = ImageSizeMode.StretchImage}
                Case TypeOf c Is XRRichText
                    ' The RTF is reduced to plain text and drawn as an ordinary text brick, so its
                    ' fonts, colors and paragraph formatting are lost, unlike DevExpress, which
                    ' renders the rich formatting.
                    c.Text = DevExpress.XtraRichEdit.RtfText.ToPlain(DirectCast(c, XRRichText).Rtf)
                    brick = TextBrick(c, rect)
                Case TypeOf c Is XRCheckBox
                    brick = TextBrick(c, rect)
                    brick.Text = If(DirectCast(c, XRCheckBox).Checked, "☑ ", "☐ ") & c.Text
                Case TypeOf c Is XRPageInfo
                    Dim pi = DirectCast(c, XRPageInfo)
                    brick = TextBrick(c, rect)
                    brick.PageInfo = pi.PageInfo
                    brick.PageInfoFormat = If(pi.TextFormatString, pi.Format)
                Case TypeOf c Is XRSubreport
                    Dim sr = DirectCast(c, XRSubreport)
                    If sr.ReportSource IsNot Nothing Then
                        Dim bottom = rect.Top
                        ' Only the first page of the subreport is copied into this page, and
                        ' anything beyond it is dropped; DevExpress carries subreport content over
                        ' onto further pages.
                        For Each p In sr.ReportSource.Pages.Take(1)
                            For Each b In p.Bricks
                                Dim nb = b
                                nb.Rect = New RectangleF(b.Rect.X - sr.ReportSource.Margins.Left + rect.X, b.Rect.Y - sr.ReportSource.Margins.Top + rect.Y, b.Rect.Width, b.Rect.Height)
                                _page.Bricks.Add(nb)
                                bottom = Math.Max(bottom, nb.Rect.Bottom)
                            Next
                        Next
                        Return bottom
                    End If
                    Return rect.Bottom
                Case Else
                    brick = TextBrick(c, rect)
                    If TypeOf c Is XRPanel Then brick.Text = ""
            End Select
            If brick.Kind = "text" AndAlso c.CanGrow AndAlso Not TypeOf c Is XRPanel Then
                Dim h = TextHeight(c, brick.Text, rect.Width)
                If h > rect.Height Then brick.Rect.Height = h
            End If
            ' CanShrink here only collapses an empty control without children to zero height;
            ' DevExpress also shrinks a control whose text needs less than its designed height
            ' down to that text.
            If brick.Kind = "text" AndAlso c.CanShrink AndAlso String.IsNullOrEmpty(brick.Text) AndAlso c.Controls.Count = 0 Then brick.Rect.Height = 0
            _page.Bricks.Add(brick)
            Dim bottomY = brick.Rect.Bottom
            If c.Controls.Count > 0 Then
                Dim inner = RenderControls(c.Controls, rect.X, rect.Y)
                If inner > bottomY Then
                    bottomY = inner
                    brick.Rect.Height = inner - rect.Y
                End If
            End If
            c.OnAfterPrint()
            Return bottomY
        End Function

        Private Function RenderTable(t As XRTable, rect As RectangleF) As Single
            If Not Bind(t) OrElse Not t.Visible Then Return rect.Top
            Dim rowsW = t.Rows.Where(Function(r) r.Visible).Sum(Function(r) r.Weight)
            If rowsW <= 0 Then rowsW = 1
            Dim y = rect.Top
            For Each row In t.Rows.Where(Function(r) r.Visible)
                Dim h = CSng(rect.Height * row.Weight / rowsW)
                Bind(row)
                Dim cellsW = row.Cells.Sum(Function(c) c.Weight)
                If cellsW <= 0 Then cellsW = 1
                Dim first = _page.Bricks.Count
                Dim x = rect.Left
                Dim rowH = h
                For Each cell In row.Cells
                    Dim w = CSng(rect.Width * cell.Weight / cellsW)
                    If cell.Visible AndAlso Bind(cell) AndAlso cell.Visible Then
                        cell.OnPrintOnPage(New PrintOnPageEventArgs(Pages.Count - 1, 0))
                        Dim b = TextBrick(cell, New RectangleF(x, y, w, h))
                        _page.Bricks.Add(b)
                        If cell.CanGrow Then rowH = Math.Max(rowH, TextHeight(cell, b.Text, w))
                        If cell.Controls.Count > 0 Then rowH = Math.Max(rowH, RenderControls(cell.Controls, x, y) - y)
                        cell.OnAfterPrint()
                    End If
                    x += w
                Next
                For i = first To _page.Bricks.Count - 1
                    Dim b = _page.Bricks(i)
                    If b.Kind = "text" AndAlso Math.Abs(b.Rect.Top - y) < 0.01 AndAlso b.Rect.Height = h Then b.Rect.Height = rowH
                Next
                y += rowH
            Next
            t.OnAfterPrint()
            Return y
        End Function
    End Class
End Namespace
