' Stand-in for DevExpress (not available here): shared base types of the stand-in library.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    ' Display format: formats a value the way the grid and editors show it.
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(FormatString) Then Return Convert.ToString(value)
            Try
                Select Case FormatType
                    Case FormatType.Numeric
                        If TypeOf value Is String Then
                            Dim d As Decimal
                            If Decimal.TryParse(CStr(value), d) Then value = d
                        End If
                    Case FormatType.DateTime
                        If TypeOf value Is String Then
                            Dim t As Date
                            If Date.TryParse(CStr(value), t) Then value = t
                        End If
                End Select
                If FormatString.Contains("{0") Then Return String.Format(FormatString, value)
                If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(FormatString, Nothing)
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
        Public Property Trimming As Trimming
    End Class

    ' Looks of an element: plain properties that keep their value.
    Public Class AppearanceObject
        Private _font As Font
        Private Shared _defaultFont As Font
        Public Shared Property DefaultFont As Font
            Get
                Return If(_defaultFont, Control.DefaultFont)
            End Get
            Set(value As Font)
                _defaultFont = value
            End Set
        End Property
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property Font As Font
            Get
                Return If(_font, DefaultFont)
            End Get
            Set(value As Font)
                _font = value
            End Set
        End Property
        Public Property ForeColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Image As Image
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public Property FontStyleDelta As FontStyle
        Public Property FontSizeDelta As Integer

        ''' <summary>
        ''' This stub fills the bounds with the plain BackColor only and ignores BackColor2 and
        ''' GradientMode, unlike DevExpress, which paints a gradient when a second back colour is
        ''' set.
        ''' </summary>
        Public Sub FillRectangle(cache As Object, bounds As Rectangle)
            Dim g As Graphics = TryCast(If(TypeOf cache Is Drawing.GraphicsCache, DirectCast(cache, Drawing.GraphicsCache).Graphics, cache), Graphics)
            If g Is Nothing OrElse BackColor.IsEmpty Then Return
            Using b As New SolidBrush(BackColor)
                g.FillRectangle(b, bounds)
            End Using
        End Sub

        ''' <summary>
        ''' This stub draws with the default string layout and ignores the TextOptions alignment,
        ''' wrapping and trimming, unlike DevExpress, which lays the text out by TextOptions.
        ''' </summary>
        Public Sub DrawString(cache As Object, text As String, bounds As Rectangle)
            Dim g As Graphics = TryCast(If(TypeOf cache Is Drawing.GraphicsCache, DirectCast(cache, Drawing.GraphicsCache).Graphics, cache), Graphics)
            If g Is Nothing Then Return
            Using b As New SolidBrush(If(ForeColor.IsEmpty, Color.Black, ForeColor))
                g.DrawString(text, Font, b, bounds)
            End Using
        End Sub

        ''' <summary>
        ''' This stub copies only the font, fore, back and border colours and the image, so
        ''' BackColor2, the gradient, the text options and the Options flags keep their old values,
        ''' unlike DevExpress, whose Assign copies every appearance setting.
        ''' </summary>
        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            _font = source._font : ForeColor = source.ForeColor : BackColor = source.BackColor
            BorderColor = source.BorderColor : Image = source.Image
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class AppearanceObjectEx
        Inherits AppearanceObject
    End Class

    Public Class ToolTipItemCollection
        Inherits List(Of BaseToolTipItem)
    End Class

    Public MustInherit Class BaseToolTipItem
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property Text As String = ""
        Public Property LeftIndent As Integer
        Public Property Image As Image
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits BaseToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection
        Public Property MaxWidth As Integer
        Public Property FixedTooltipWidth As Boolean
        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.OfType(Of ToolTipItem)().Select(Function(i) i.Text))
        End Function
    End Class

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public Shared ReadOnly Property Empty As New KeyShortcut(Keys.None)
    End Class

    Public Structure PointFloat
        Public Property X As Single
        Public Property Y As Single
        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
    End Structure

    ' Holds an image collection's images as the designer stores them.
    <Serializable>
    <TypeConverter(GetType(ImageCollectionStreamerConverter))>
    Public Class ImageCollectionStreamer
        Public Images As New List(Of Image)
    End Class

    ''' <summary>Designer resources keep an image collection as bytes; the resource reader turns them back here.</summary>
    Public Class ImageCollectionStreamerConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(Byte()) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function

        ''' <summary>
        ''' This stub ignores the bytes and returns an empty streamer, so an ImageStream read back
        ''' from designer resources leaves the collection with no images, unlike DevExpress, which
        ''' restores the stored images from the data.
        ''' </summary>
        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
            If TypeOf value Is Byte() Then Return New ImageCollectionStreamer()
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
    End Class

    Public Class ImageCollectionImages
        Private ReadOnly _images As New List(Of Image)
        Private ReadOnly _keys As New List(Of String)
        Friend Owner As ImageCollection

        Public ReadOnly Property Count As Integer
            Get
                Return _images.Count
            End Get
        End Property

        Private Sub Grow(index As Integer)
            Do While _images.Count <= index
                Dim sz = If(Owner IsNot Nothing, Owner.ImageSize, New Size(16, 16))
                _images.Add(New Bitmap(Math.Max(1, sz.Width), Math.Max(1, sz.Height)))
                _keys.Add("")
            Loop
        End Sub

        Default Public Property Item(index As Integer) As Image
            Get
                If index < 0 OrElse index >= _images.Count Then Return Nothing
                Return _images(index)
            End Get
            Set(value As Image)
                Grow(index)
                _images(index) = value
            End Set
        End Property

        Default Public ReadOnly Property Item(key As String) As Image
            Get
                Dim i = _keys.FindIndex(Function(k) String.Equals(k, key, StringComparison.OrdinalIgnoreCase))
                If i < 0 Then i = _keys.FindIndex(Function(k) IO.Path.GetFileNameWithoutExtension(k).Equals(key, StringComparison.OrdinalIgnoreCase))
                Return If(i < 0, Nothing, _images(i))
            End Get
        End Property

        Public Sub SetKeyName(index As Integer, name As String)
            Grow(index)
            _keys(index) = name
        End Sub

        Public Function Add(img As Image) As Integer
            _images.Add(img) : _keys.Add("")
            Return _images.Count - 1
        End Function

        Public Sub Add(img As Image, key As String)
            _images.Add(img) : _keys.Add(key)
        End Sub

        Public Sub Insert(index As Integer, img As Image, key As String)
            index = Math.Max(0, Math.Min(index, _images.Count))
            _images.Insert(index, img) : _keys.Insert(index, key)
        End Sub

        Public Sub Clear()
            _images.Clear() : _keys.Clear()
        End Sub
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Images As New ImageCollectionImages
        Public Property ImageSize As New Size(16, 16)

        Public Sub New()
            Images.Owner = Me
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ImageStream As ImageCollectionStreamer
            Get
                Dim s As New ImageCollectionStreamer
                For i = 0 To Images.Count - 1
                    s.Images.Add(Images(i))
                Next
                Return s
            End Get
            Set(value As ImageCollectionStreamer)
                Images.Clear()
                If value Is Nothing Then Return
                For Each img In value.Images
                    Images.Add(img)
                Next
            End Set
        End Property

        Public Sub InsertImage(img As Image, name As String, resourceType As Type, index As Integer, resourceName As String)
            Images.Insert(index, img, name)
        End Sub

        Public Sub InsertGalleryImage(name As String, galleryName As String, img As Image, index As Integer)
            Images.Insert(index, img, name)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SharedImageCollection
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property ImageSource As New ImageCollection
        Public Property ParentControl As Control

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Drawing
    ' Drawing surface handed to custom-draw events.
    Public Class GraphicsCache
        Implements IDisposable
        Public ReadOnly Property Graphics As Graphics
        Public Sub New(g As Graphics)
            Graphics = g
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
