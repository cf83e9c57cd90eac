' Stand-in for DevExpress.XtraReports layout files (not available here): SaveLayout/LoadLayout write and read
' a report (bands, controls, bindings, data source queries) as plain XML of its public properties.
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Partial Public Class XtraReport
        Public Sub SaveLayout(path As String)
            Using fs As New FileStream(path, FileMode.Create)
                SaveLayout(fs)
            End Using
        End Sub

        Public Sub SaveLayout(stream As Stream)
            Call New LayoutWriter().Write(Me, stream)
        End Sub

        ''' <summary>
        ''' In this stub, SaveLayoutToXml writes exactly the same output as SaveLayout. That output
        ''' is a flat XML of public property values with _Class, _Id and _Ref attributes.
        ''' DevExpress's own SaveLayoutToXml writes its XML layout serializer format instead, so
        ''' files written here do not share that schema.
        ''' </summary>
        Public Sub SaveLayoutToXml(path As String)
            SaveLayout(path)
        End Sub

        Public Sub LoadLayout(path As String)
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
                LoadLayout(fs)
            End Using
        End Sub

        Public Sub LoadLayout(stream As Stream)
            Call New LayoutReader().Read(Me, stream)
        End Sub

        Public Sub LoadLayoutFromXml(path As String)
            LoadLayout(path)
        End Sub
    End Class

    Friend Module LayoutRules
        ''' <summary>Properties that are derived from others or link back to a parent.</summary>
        Public ReadOnly Skipped As New HashSet(Of String) From {
            "Parent", "Report", "Band", "Site", "Container", "LocationF", "LeftF", "TopF", "RightF", "BottomF", "BoundsF", "WidthF", "HeightF",
            "ActualName", "PrintingSystem", "Pages", "ImageSource", "SeriesSerializable", "FirstRow", "Capacity", "Result", "Connection",
            "ContainsListCollection", "Unit", "SerializableRtfString", "ValueInfo", "DesignMode", "Events", "Kind"}

        Public Function IsSimple(t As Type) As Boolean
            Return t.IsPrimitive OrElse t.IsEnum OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse t Is GetType(Date) OrElse
                t Is GetType(Color) OrElse t Is GetType(Font) OrElse t Is GetType(SizeF) OrElse t Is GetType(PointFloat) OrElse
                t Is GetType(PaddingInfo) OrElse t Is GetType(Printing.Margins) OrElse t Is GetType(Type) OrElse
                t Is GetType(TimeSpan) OrElse t Is GetType(Double()) OrElse (t.IsGenericType AndAlso t.GetGenericTypeDefinition Is GetType(Nullable(Of )))
        End Function

        Public Function Props(t As Type) As IEnumerable(Of PropertyInfo)
            Return t.GetProperties(BindingFlags.Public Or BindingFlags.Instance).
                Where(Function(p) p.CanRead AndAlso p.GetIndexParameters.Length = 0 AndAlso Not Skipped.Contains(p.Name) AndAlso
                          p.DeclaringType.Namespace IsNot Nothing AndAlso p.DeclaringType.Namespace.StartsWith("DevExpress")).
                GroupBy(Function(p) p.Name).Select(Function(g) g.First)
        End Function

        Public Function ToText(v As Object) As String
            Dim inv = CultureInfo.InvariantCulture
            Select Case True
                Case TypeOf v Is Color : Return DirectCast(v, Color).ToArgb.ToString("X8")
                Case TypeOf v Is Font
                    Dim f = DirectCast(v, Font)
                    Return If(String.IsNullOrEmpty(f.OriginalFontName), f.FontFamily.Name, f.OriginalFontName) & ";" & f.Size.ToString(inv) & ";" & CInt(f.Style) & ";" & CInt(f.Unit)
                Case TypeOf v Is SizeF : Return DirectCast(v, SizeF).Width.ToString(inv) & ";" & DirectCast(v, SizeF).Height.ToString(inv)
                Case TypeOf v Is PointFloat : Return DirectCast(v, PointFloat).X.ToString(inv) & ";" & DirectCast(v, PointFloat).Y.ToString(inv)
                Case TypeOf v Is PaddingInfo
                    Dim p = DirectCast(v, PaddingInfo)
                    Return String.Join(";", p.Left, p.Right, p.Top, p.Bottom, p.Dpi.ToString(inv))
                Case TypeOf v Is Printing.Margins
                    Dim m = DirectCast(v, Printing.Margins)
                    Return String.Join(";", m.Left, m.Right, m.Top, m.Bottom)
                Case TypeOf v Is Type : Return DirectCast(v, Type).FullName
                Case TypeOf v Is Date : Return DirectCast(v, Date).ToString("o", inv)
                Case TypeOf v Is Double() : Return String.Join(";", DirectCast(v, Double()).Select(Function(d) d.ToString(inv)))
                Case TypeOf v Is IFormattable : Return DirectCast(v, IFormattable).ToString(Nothing, inv)
            End Select
            Return v.ToString
        End Function

        Public Function FromText(s As String, t As Type) As Object
            Dim inv = CultureInfo.InvariantCulture
            If t.IsGenericType AndAlso t.GetGenericTypeDefinition Is GetType(Nullable(Of )) Then t = t.GetGenericArguments(0)
            Dim parts = s.Split(";"c)
            Select Case True
                Case t Is GetType(String) : Return s
                Case t.IsEnum : Return [Enum].Parse(t, s)
                Case t Is GetType(Color) : Return Color.FromArgb(Integer.Parse(s, NumberStyles.HexNumber))
                Case t Is GetType(Font) : Return New Font(parts(0), Single.Parse(parts(1), inv), CType(CInt(parts(2)), FontStyle), CType(CInt(parts(3)), GraphicsUnit))
                Case t Is GetType(SizeF) : Return New SizeF(Single.Parse(parts(0), inv), Single.Parse(parts(1), inv))
                Case t Is GetType(PointFloat) : Return New PointFloat(Single.Parse(parts(0), inv), Single.Parse(parts(1), inv))
                Case t Is GetType(PaddingInfo) : Return New PaddingInfo(CInt(parts(0)), CInt(parts(1)), CInt(parts(2)), CInt(parts(3)), Single.Parse(parts(4), inv))
                Case t Is GetType(Printing.Margins) : Return New Printing.Margins(CInt(parts(0)), CInt(parts(1)), CInt(parts(2)), CInt(parts(3)))
                Case t Is GetType(Type) : Return Type.GetType(s)
                Case t Is GetType(Date) : Return Date.Parse(s, inv, DateTimeStyles.RoundtripKind)
                Case t Is GetType(TimeSpan) : Return TimeSpan.Parse(s, inv)
                Case t Is GetType(Double()) : Return parts.Where(Function(x) x <> "").Select(Function(x) Double.Parse(x, inv)).ToArray
            End Select
            Return Convert.ChangeType(s, t, inv)
        End Function

        Public Function IsModel(o As Object) As Boolean
            Return o IsNot Nothing AndAlso o.GetType.Namespace IsNot Nothing AndAlso o.GetType.Namespace.StartsWith("DevExpress")
        End Function
    End Module

    Friend Class LayoutWriter
        Private ReadOnly _ids As New Dictionary(Of Object, String)(ReferenceEqualityComparer.Instance)
        Private ReadOnly _defaults As New Dictionary(Of Type, Object)
        Private _doc As XmlDocument

        Public Sub Write(report As XtraReport, stream As Stream)
            _doc = New XmlDocument
            _doc.AppendChild(_doc.CreateXmlDeclaration("1.0", "utf-8", Nothing))
            _doc.AppendChild(Build("XtraReport", report, GetType(XtraReport), True))
            Using w = XmlWriter.Create(stream, New XmlWriterSettings With {.Indent = True, .CloseOutput = False})
                _doc.Save(w)
            End Using
        End Sub

        Private Function DefaultOf(t As Type) As Object
            Dim d As Object = Nothing
            If Not _defaults.TryGetValue(t, d) Then
                Try
                    d = Activator.CreateInstance(t)
                Catch ex As Exception
                End Try
                _defaults(t) = d
            End If
            Return d
        End Function

        ''' <summary>The element of one object; Nothing when it holds only default values and may be left out.</summary>
        Private Function Build(element As String, o As Object, asType As Type, always As Boolean) As XmlElement
            Dim e = _doc.CreateElement(element)
            Dim shared_ = TypeOf o Is DevExpress.DataAccess.Sql.Table OrElse TypeOf o Is DevExpress.DataAccess.Sql.SqlDataSource OrElse TypeOf o Is XtraReport
            If shared_ AndAlso _ids.ContainsKey(o) Then
                e.SetAttribute("_Ref", _ids(o))
                Return e
            End If
            e.SetAttribute("_Class", If(asType, o.GetType()).FullName)
            If shared_ Then
                _ids(o) = "#" & _ids.Count
                e.SetAttribute("_Id", _ids(o))
            End If
            Dim dt = o.GetType()
            If TypeOf o Is XtraReport Then dt = GetType(XtraReport)
            Dim def = DefaultOf(dt)
            Dim ctl = TryCast(o, XRControl)
            Dim content = False
            For Each p In Props(o.GetType)
                If ctl IsNot Nothing AndAlso Not ctl.HasOwn(p.Name) Then Continue For
                Dim v As Object
                Try
                    v = p.GetValue(o, Nothing)
                Catch ex As Exception
                    Continue For
                End Try
                If v Is Nothing OrElse TypeOf v Is [Delegate] Then Continue For
                Dim name = p.Name
                If IsSimple(p.PropertyType) Then
                    If Not p.CanWrite OrElse (TypeOf v Is Color AndAlso DirectCast(v, Color).IsEmpty) Then Continue For
                    Dim text = ToText(v)
                    If def IsNot Nothing AndAlso (ctl Is Nothing OrElse Not XRControl.Ambient.Contains(name)) Then
                        Dim dv As Object = Nothing
                        Try
                            dv = p.GetValue(def, Nothing)
                        Catch ex As Exception
                        End Try
                        If dv IsNot Nothing AndAlso ToText(dv) = text Then Continue For
                    End If
                    e.SetAttribute(name, text) : content = True
                ElseIf TypeOf v Is Image Then
                    Using ms As New MemoryStream
                        DirectCast(v, Image).Save(ms, Imaging.ImageFormat.Png)
                        Dim c = _doc.CreateElement(name)
                        c.InnerText = Convert.ToBase64String(ms.ToArray)
                        e.AppendChild(c) : content = True
                    End Using
                ElseIf TypeOf v Is IList AndAlso Not v.GetType.IsArray Then
                    Dim items = DirectCast(v, IList).Cast(Of Object).Where(Function(x) IsModel(x)).ToList
                    If items.Count = 0 Then Continue For
                    Dim c = _doc.CreateElement(name)
                    For Each it In items : c.AppendChild(Build("Item", it, Nothing, True)) : Next
                    e.AppendChild(c) : content = True
                ElseIf IsModel(v) AndAlso Not TypeOf v Is Control Then
                    Dim dv As Object = Nothing
                    If def IsNot Nothing Then
                        Try
                            dv = p.GetValue(def, Nothing)
                        Catch ex As Exception
                        End Try
                    End If
                    Dim c = Build(name, v, Nothing, dv Is Nothing OrElse dv.GetType IsNot v.GetType)
                    If c IsNot Nothing Then e.AppendChild(c) : content = True
                ElseIf p.PropertyType Is GetType(Object) AndAlso IsSimple(v.GetType) Then
                    e.SetAttribute(name, ToText(v))
                    e.SetAttribute(name & ".Type", v.GetType.FullName)
                    content = True
                End If
            Next
            If Not content AndAlso Not always AndAlso Not e.HasAttribute("_Id") Then Return Nothing
            Return e
        End Function
    End Class

    Friend Class LayoutReader
        Private ReadOnly _ids As New Dictionary(Of String, Object)

        Public Sub Read(report As XtraReport, stream As Stream)
            Dim doc As New XmlDocument
            doc.Load(stream)
            report.Bands.Clear()
            report.CalculatedFields.Clear()
            report.ComponentStorage.Clear()
            ReadInto(doc.DocumentElement, report)
        End Sub

        Private Function Create(e As XmlElement) As Object
            If e.HasAttribute("_Ref") Then Return _ids(e.GetAttribute("_Ref"))
            Dim tn = e.GetAttribute("_Class")
            Dim t = GetType(XtraReport).Assembly.GetType(tn)
            If t Is Nothing Then t = Type.GetType(tn)
            If t Is Nothing Then Return Nothing
            Dim o = Activator.CreateInstance(t)
            ReadInto(e, o)
            Return o
        End Function

        Private Sub ReadInto(e As XmlElement, o As Object)
            If e.HasAttribute("_Id") Then _ids(e.GetAttribute("_Id")) = o
            Dim t = o.GetType
            For Each a As XmlAttribute In e.Attributes
                If a.Name.StartsWith("_") OrElse a.Name.EndsWith(".Type") Then Continue For
                Dim p = t.GetProperty(a.Name, BindingFlags.Public Or BindingFlags.Instance)
                If p Is Nothing OrElse Not p.CanWrite Then Continue For
                Try
                    Dim pt = p.PropertyType
                    If pt Is GetType(Object) AndAlso e.HasAttribute(a.Name & ".Type") Then pt = Type.GetType(e.GetAttribute(a.Name & ".Type"))
                    p.SetValue(o, FromText(a.Value, pt), Nothing)
                Catch ex As Exception
                End Try
            Next
            For Each c In e.ChildNodes.OfType(Of XmlElement)
                Dim p = t.GetProperty(c.Name, BindingFlags.Public Or BindingFlags.Instance)
                If p Is Nothing Then Continue For
                Try
                    If GetType(Image).IsAssignableFrom(p.PropertyType) Then
                        p.SetValue(o, Image.FromStream(New MemoryStream(Convert.FromBase64String(c.InnerText))), Nothing)
                    ElseIf GetType(IList).IsAssignableFrom(p.PropertyType) AndAlso Not p.PropertyType.IsArray Then
                        Dim list = p.GetValue(o, Nothing)
                        If list Is Nothing Then Continue For
                        DirectCast(list, IList).Clear()
                        For Each it In c.ChildNodes.OfType(Of XmlElement)
                            Dim item = Create(it)
                            If item IsNot Nothing Then CallByName(list, "Add", CallType.Method, item)
                        Next
                    ElseIf c.HasAttribute("_Ref") OrElse p.CanWrite Then
                        Dim existing = If(p.CanRead AndAlso Not c.HasAttribute("_Ref"), p.GetValue(o, Nothing), Nothing)
                        If existing IsNot Nothing AndAlso existing.GetType.FullName = c.GetAttribute("_Class") AndAlso Not c.HasAttribute("_Id") Then
                            ReadInto(c, existing)
                        Else
                            p.SetValue(o, Create(c), Nothing)
                        End If
                    Else
                        Dim existing = p.GetValue(o, Nothing)
                        If existing IsNot Nothing Then ReadInto(c, existing)
                    End If
                Catch ex As Exception
                End Try
            Next
        End Sub
    End Class

    Friend Class ReferenceEqualityComparer
        Implements IEqualityComparer(Of Object)
        Public Shared ReadOnly Instance As New ReferenceEqualityComparer
        Public Shadows Function Equals(x As Object, y As Object) As Boolean Implements IEqualityComparer(Of Object).Equals
            Return x Is y
        End Function
        Public Shadows Function GetHashCode(obj As Object) As Integer Implements IEqualityComparer(Of Object).GetHashCode
            Return Runtime.CompilerServices.RuntimeHelpers.GetHashCode(obj)
        End Function
    End Class
End Namespace
