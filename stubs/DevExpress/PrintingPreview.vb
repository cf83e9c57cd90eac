' Stand-in for DevExpress.XtraPrinting.Preview (not available here): print preview ribbon pages, groups and
' items on the bar and ribbon stand-ins; each item keeps the command it stands for.
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraPrinting.Preview
    Public Enum PrintPreviewRibbonPageGroupKind
        Print
        PageSetup
        Navigation
        Zoom
        Background
        Export
        Document
        Close
    End Enum

    Public Class PrintPreviewBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
        ''' <summary>
        ''' The Command is only stored here and nothing runs it on a click, whereas DevExpress runs
        ''' that printing system command when the item is clicked.
        ''' </summary>
        Public Property Command As PrintingSystemCommand
        Public Property ContextSpecifier As Object
        Public Property Enabled2 As Boolean
    End Class

    Public Class PrintPreviewStaticItem
        Inherits DevExpress.XtraBars.BarStaticItem
        Public Property Type As String
    End Class

    Public Class ProgressBarEditItem
        Inherits DevExpress.XtraBars.BarEditItem
        Public Property ContextSpecifier As Object
    End Class

    Public Class ZoomTrackBarEditItem
        Inherits DevExpress.XtraBars.BarEditItem
        Public Property ContextSpecifier As Object
        Public Property Range As Integer()
    End Class

    Public Class PrintPreviewRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Public Property Kind As PrintPreviewRibbonPageGroupKind
        Public Property ContextSpecifier As Object
    End Class

    Public Class PrintPreviewRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
        Public Property ContextSpecifier As Object
    End Class
End Namespace
