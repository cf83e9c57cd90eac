' Stand-in for DevExpress.XtraReports.UserDesigner (not available here): the report designer's ribbon and dock
' pieces on the bar stand-ins, and a plain designer that opens a layout file, edits its elements in a property
' grid and saves it back.
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.UserDesigner
    Public Enum ReportCommand
        None
        NewReport
        NewReportWizard
        OpenFile
        SaveFile
        SaveFileAs
        SaveAll
        Close
        Undo
        Redo
        Cut
        Copy
        Paste
        Delete
        SelectAll
        AlignToGrid
        AlignLefts
        AlignVerticalCenters
        AlignRights
        AlignTops
        AlignHorizontalCenters
        AlignBottoms
        SizeToGrid
        MakeSameWidth
        MakeSameHeight
        MakeSameSize
        HorizSpaceMakeEqual
        HorizSpaceIncrease
        HorizSpaceDecrease
        HorizSpaceConcatenate
        VertSpaceMakeEqual
        VertSpaceIncrease
        VertSpaceDecrease
        VertSpaceConcatenate
        CenterHorizontally
        CenterVertically
        BringToFront
        SendToBack
        FontBold
        FontItalic
        FontUnderline
        ForeColor
        BackColor
        JustifyLeft
        JustifyCenter
        JustifyRight
        JustifyJustify
        Zoom
        ZoomIn
        ZoomOut
        ShowScriptsTab
        HtmlBackward
        HtmlForward
        HtmlHome
        HtmlRefresh
        HtmlFind
        [Exit]
        Bold = FontBold
        Italic = FontItalic
        SpaceEquallyHorizontally = HorizSpaceMakeEqual
        SpaceEquallyVertically = VertSpaceMakeEqual
        IncreaseHorizontalSpacing = HorizSpaceIncrease
        DecreaseHorizontalSpacing = HorizSpaceDecrease
        RemoveHorizontalSpacing = HorizSpaceConcatenate
        IncreaseVerticalSpacing = VertSpaceIncrease
        DecreaseVerticalSpacing = VertSpaceDecrease
        RemoveVerticalSpacing = VertSpaceConcatenate
    End Enum

    Public Enum XRDesignRibbonPageGroupKind
        Report
        Edit
        Font
        Alignment
        SizeAndLayout
        Zoom
        View
        Scripts
        HtmlNavigation
    End Enum

    Public Class CommandBarItem
        Inherits DevExpress.XtraBars.BarButtonItem
        Public Property Command As ReportCommand
    End Class

    Public Class CommandColorBarItem
        Inherits CommandBarItem
        Public Property CloseSubMenuOnClick As Boolean
    End Class

    Public Class ScriptsCommandBarItem
        Inherits CommandBarItem
    End Class

    Public Class BarDockPanelsListItem
        Inherits DevExpress.XtraBars.BarListItem
        Public Property ShowCustomizationItem As Boolean
        Public Property ShowDockPanels As Boolean
        Public Property ShowToolbars As Boolean
    End Class

    Public Class XRDesignBarButtonGroup
        Inherits DevExpress.XtraBars.BarButtonGroup
    End Class

    Public Class RecentlyUsedItemsComboBox
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    End Class

    Public Class DesignRepositoryItemComboBox
        Inherits DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    End Class

    Public Class XRDesignRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Public Property Kind As XRDesignRibbonPageGroupKind
    End Class

    Public Class XRDesignRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class

    Public Class XRHtmlRibbonPage
        Inherits DevExpress.XtraBars.Ribbon.RibbonPage
    End Class

    Public Class DesignControlContainer
        Inherits DevExpress.XtraBars.Docking.ControlContainer
    End Class

    Public Class ErrorListDockPanel : Inherits DevExpress.XtraBars.Docking.DockPanel : End Class
    Public Class GroupAndSortDockPanel
        Inherits DevExpress.XtraBars.Docking.DockPanel
        Public Property FloatVertical As Boolean
    End Class
    Public Class ToolBoxDockPanel
        Inherits DevExpress.XtraBars.Docking.DockPanel
        Public Property FloatVertical As Boolean
    End Class
    Public Class FieldListDockPanel : Inherits DevExpress.XtraBars.Docking.DockPanel : End Class
    Public Class ReportExplorerDockPanel : Inherits DevExpress.XtraBars.Docking.DockPanel : End Class
    Public Class PropertyGridDockPanel : Inherits DevExpress.XtraBars.Docking.DockPanel : End Class

    Public Class XRDesignDockManager
        Inherits DevExpress.XtraBars.Docking.DockManager
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
        Public Property ImageStream As DevExpress.Utils.ImageCollectionStreamer
        Public ReadOnly Property SavedVisiblePanels As New List(Of DevExpress.XtraBars.Docking.DockPanel)
    End Class

    Public Class XRDesignRibbonController
        Inherits Component
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Public Property XRDesignDockManager As XRDesignDockManager
        Public Property ImageCollection As Object
    End Class

    Public Class XRDesignPanelListener
        Public Property DesignControl As Object
    End Class

    ''' <summary>One opened report: its elements in a tree beside a property grid.</summary>
    Public Class XRDesignPanel
        Inherits UserControl
        Private ReadOnly _tree As New TreeView With {.Dock = DockStyle.Left, .Width = 260, .HideSelection = False}
        Private ReadOnly _grid As New PropertyGrid With {.Dock = DockStyle.Fill}
        Public Property Report As XtraReport
        Public Property FileName As String
        Public Property ReportState As Integer

        Public Sub New()
            Controls.Add(_grid)
            Controls.Add(_tree)
            AddHandler _tree.AfterSelect, Sub(s, e) _grid.SelectedObject = e.Node.Tag
        End Sub

        Public Sub OpenReport(report As XtraReport)
            Me.Report = report
            _tree.Nodes.Clear()
            Dim root = _tree.Nodes.Add(If(report.Name, "Report"))
            root.Tag = report
            For Each b In report.Bands
                AddNode(root, b)
            Next
            root.ExpandAll()
            _tree.SelectedNode = root
        End Sub

        Private Sub AddNode(parent As TreeNode, c As XRControl)
            Dim n = parent.Nodes.Add(If(c.Name, c.GetType.Name) & If(String.IsNullOrEmpty(c.Text), "", " — " & c.Text))
            n.Tag = c
            For Each x In c.Controls : AddNode(n, x) : Next
            If TypeOf c Is DetailReportBand Then
                For Each b In DirectCast(c, DetailReportBand).Bands : AddNode(n, b) : Next
            End If
            If TypeOf c Is XRTable Then
                For Each r In DirectCast(c, XRTable).Rows
                    Dim rn = n.Nodes.Add(If(r.Name, "Row"))
                    rn.Tag = r
                    For Each cell In r.Cells : AddNode(rn, cell) : Next
                Next
            End If
        End Sub

        Public Sub SaveReport()
            If Report IsNot Nothing AndAlso Report.Bands.Count > 0 AndAlso Not String.IsNullOrEmpty(FileName) Then Report.SaveLayout(FileName)
        End Sub

        Public Sub SaveReport(fileName As String)
            Me.FileName = fileName
            SaveReport()
        End Sub

        ''' <summary>
        ''' Only the save and close commands do anything here; every other command, such as undo,
        ''' alignment or zoom, is ignored, whereas the real design panel carries them out on the
        ''' design surface.
        ''' </summary>
        Public Sub ExecCommand(command As ReportCommand)
            Select Case command
                Case ReportCommand.SaveFile, ReportCommand.SaveAll : SaveReport()
                Case ReportCommand.Close : Parent?.Controls.Remove(Me)
            End Select
        End Sub
    End Class

    ''' <summary>Opens report layout files in design panels on its form.</summary>
    Public Class XRDesignMdiController
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
        Public Property Form As Form
        Public Property ContainerControl As Control
        Public ReadOnly Property DesignPanelListeners As New List(Of XRDesignPanelListener)
        Public Property ActiveDesignPanel As XRDesignPanel
        Public ReadOnly Property XtraTabbedMdiManager As New DevExpress.XtraBars.Docking2010.DocumentManager With {.View = New DevExpress.XtraBars.Docking2010.Views.Tabbed.TabbedView}

        Public Sub OpenReport(fileName As String)
            Dim r As New XtraReport
            If IO.File.Exists(fileName) Then r.LoadLayout(fileName)
            OpenReport(r)
            ActiveDesignPanel.FileName = fileName
        End Sub

        ''' <summary>
        ''' Every report opened here goes into one shared design panel and replaces the report it
        ''' showed before, whereas the real controller opens each report in its own tabbed document.
        ''' </summary>
        Public Sub OpenReport(report As XtraReport)
            Dim host = If(ContainerControl, CType(Form, Control))
            If ActiveDesignPanel Is Nothing Then
                ActiveDesignPanel = New XRDesignPanel With {.Dock = DockStyle.Fill}
                host?.Controls.Add(ActiveDesignPanel)
                ActiveDesignPanel.BringToFront()
            End If
            ActiveDesignPanel.OpenReport(report)
        End Sub

        Public Sub CreateNewReport()
            OpenReport(New XtraReport)
        End Sub
    End Class
End Namespace
