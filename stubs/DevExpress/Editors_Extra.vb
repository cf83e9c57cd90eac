' Stand-in for DevExpress.XtraEditors (not available here): format rules, tile settings and small shared types, kept as plain values.
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' Editor enums and settings classes are held as plain property bags. Format-condition rules
    ''' only carry their condition, values and appearance, and the tile and scroll enums only name
    ''' choices. Nothing here evaluates, lays out or draws them.
    ''' </summary>
    Public Enum FilterDateType
        None = 0
        SpecificDate = 1
        BeyondThisYear = 2
        LaterThisYear = 4
        LaterThisMonth = 8
        NextWeek = 16
        LaterThisWeek = 32
        Tomorrow = 64
        Today = 128
        Yesterday = 256
        EarlierThisWeek = 512
        LastWeek = 1024
        EarlierThisMonth = 2048
        EarlierThisYear = 4096
        PriorThisYear = 8192
    End Enum
    Public Enum FormatConditionComparisonType
        Greater
        GreaterOrEqual
        Less
        LessOrEqual
        LessThan
    End Enum
    Public Enum FormatConditionValueType
        Automatic
        Number
        Percent
    End Enum
    Public Enum FormatConditionUniqueDuplicateType
        Unique
        Duplicate
    End Enum
    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    Public MustInherit Class FormatConditionRuleBase
        Public Property PredefinedName As String = ""
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Tag As Object
    End Class
    Public MustInherit Class FormatConditionRuleAppearanceBase
        Inherits FormatConditionRuleBase
    End Class
    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleAppearanceBase
        Public Property Expression As String = ""
    End Class
    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleAppearanceBase
        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public Property Value2 As Object
        Public Property Expression As String = ""
    End Class
    Public Class FormatConditionRuleDateOccuring
        Inherits FormatConditionRuleAppearanceBase
        Public Property DateType As FilterDateType
    End Class
    Public Class FormatConditionRuleUniqueDuplicate
        Inherits FormatConditionRuleAppearanceBase
        Public Property FormatType As FormatConditionUniqueDuplicateType
    End Class
    Public Class FormatConditionRuleDataBar
        Inherits FormatConditionRuleBase
        Public Property Minimum As Decimal
        Public Property Maximum As Decimal
        Public Property MinimumType As FormatConditionValueType
        Public Property MaximumType As FormatConditionValueType
        Public Property DrawAxis As Boolean = True
        Public Property ShowBarOnly As Boolean
        Public ReadOnly Property AppearanceNegative As New AppearanceObject
    End Class
    Public Class FormatConditionRuleIconSet
        Inherits FormatConditionRuleBase
        Public Property IconSet As FormatConditionIconSet
    End Class
    Public Class FormatConditionIconSet
        Public Property Name As String = ""
        Public Property CategoryName As String = ""
        Public Property ValueType As FormatConditionValueType
        Public ReadOnly Property Icons As New List(Of FormatConditionIconSetIcon)
    End Class
    Public Class FormatConditionIconSetIcon
        Public Property PredefinedName As String = ""
        Public Property Value As Decimal
        Public Property ValueComparison As FormatConditionComparisonType
        Public Property Icon As Image
    End Class

    Public Enum TileItemContentAlignment
        [Default]
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
        Manual
    End Enum
    Public Enum TileControlScrollMode
        [Default]
        None
        ScrollButtons
        ScrollBar
        SmoothScrolling
        Hybrid
    End Enum
    Public Enum TileItemBorderVisibility
        Auto
        Always
        Never
        HoverAndPressed
    End Enum
    Public Enum TileItemImageScaleMode
        [Default]
        NoScale
        Stretch
        StretchHorizontal
        StretchVertical
        ZoomInside
        ZoomOutside
        Squeeze
    End Enum
    Public Enum TileControlImageToTextAlignment
        [Default]
        None
        Left
        Top
        Right
        Bottom
    End Enum

    Public Enum ScrollUIMode
        [Default]
        Desktop
        Touch
        Fluent
    End Enum

    Public Class WindowsFormsSettings
        Public Shared Property ScrollUIMode As ScrollUIMode
        Public Shared Property DefaultFont As Font
        Public Shared Property AllowDpiScale As Boolean
        Public Shared Property TouchUIMode As DefaultBoolean
        ''' <summary>
        ''' This is empty in this stub, whereas the real method turns on skinning of form title bars
        ''' and borders.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub
        ''' <summary>
        ''' This is empty in this stub, so the process DPI awareness is left unchanged, unlike the
        ''' real method.
        ''' </summary>
        Public Shared Sub SetDPIAware()
        End Sub
    End Class

    Public Class NavigatorCustomButton
        Public Sub New()
        End Sub
        Public Sub New(imageIndex As Integer, hint As String)
            Me.ImageIndex = imageIndex : Me.Hint = hint
        End Sub
        Public Property ImageIndex As Integer = -1
        Public Property Hint As String = ""
        Public Property Tag As Object
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Behaviors
    Public Class StubGlyphBehaviorSourceForImageComboBox
    End Class
End Namespace

Namespace DevExpress.XtraEditors.ViewInfo
    ' What a grid cell's editor shows; ContextImage is kept as set.
    Public Class BaseEditViewInfo
        Public Property EditValue As Object
        Public Property DisplayText As String = ""
        Public Property Bounds As Rectangle
        Public Property Item As Object
    End Class
    Public Class TextEditViewInfo
        Inherits BaseEditViewInfo
        Public Property ContextImage As Image
    End Class
End Namespace
