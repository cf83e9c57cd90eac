' Stand-in for DevExpress.XtraGrid.Views.Base (not available here): the views' row API over the real data
' source, shown through a DataGridView in virtual mode.
Imports DevExpress.Data
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _display As Control
        Protected UpdateCount As Integer
        Protected InitCount As Integer

        Public Property GridControl As GridControl
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property ViewCaption As String = ""
        Public Property BorderStyle As Integer
        Public Property DetailHeight As Integer
        Public Property PaintStyleName As String = ""
        Public Property LevelName As String = ""

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event GotFocus As EventHandler
        Public Event LostFocus As EventHandler
        Public Event DataSourceChanged As EventHandler

        Public ReadOnly Property Display As Control
            Get
                If _display Is Nothing Then _display = CreateDisplay()
                Return _display
            End Get
        End Property

        Protected Overridable Function CreateDisplay() As Control
            Return New Panel
        End Function

        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
            GridControl?.ForwardClick(e)
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
            GridControl?.ForwardDoubleClick(e)
        End Sub

        Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
            If Not e.Handled Then GridControl?.ForwardKeyDown(e)
        End Sub

        Friend Sub RaiseKeyUp(e As KeyEventArgs)
            RaiseEvent KeyUp(Me, e)
        End Sub

        Friend Sub RaiseKeyPress(e As KeyPressEventArgs)
            RaiseEvent KeyPress(Me, e)
        End Sub

        Friend Sub RaiseMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
            GridControl?.ForwardMouseDown(e)
        End Sub

        Friend Sub RaiseMouseUp(e As MouseEventArgs)
            RaiseEvent MouseUp(Me, e)
            GridControl?.ForwardMouseUp(e)
        End Sub

        Friend Sub RaiseDataSourceChanged()
            RaiseEvent DataSourceChanged(Me, EventArgs.Empty)
        End Sub

        Public Overridable Sub BeginUpdate()
            UpdateCount += 1
        End Sub

        Public Overridable Sub EndUpdate()
            UpdateCount = Math.Max(0, UpdateCount - 1)
            If UpdateCount = 0 Then LayoutChanged()
        End Sub

        Public Sub BeginDataUpdate()
            BeginUpdate()
        End Sub

        Public Sub EndDataUpdate()
            EndUpdate()
        End Sub

        ''' <summary>
        ''' Empty here, so EndUpdate and EndInit at this level end in nothing; the library's
        ''' BaseView recalculates and repaints the view's layout in LayoutChanged.
        ''' </summary>
        Public Overridable Sub LayoutChanged()
        End Sub

        Public Sub Invalidate()
            If _display IsNot Nothing Then _display.Invalidate()
        End Sub

        ''' <summary>
        ''' Does nothing here unless a derived view overrides it; the library's RefreshData reloads
        ''' the view's rows from its data source.
        ''' </summary>
        Public Overridable Sub RefreshData()
        End Sub

        Public Sub Focus()
            Display.Focus()
        End Sub

        Public ReadOnly Property IsFocusedView As Boolean
            Get
                Return _display IsNot Nothing AndAlso _display.ContainsFocus
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            InitCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            InitCount = Math.Max(0, InitCount - 1)
            If InitCount = 0 Then OnInitEnded()
        End Sub

        Friend Overridable Sub OnInitEnded()
            LayoutChanged()
        End Sub

        ' Printing and export work on the rows as text (visible columns, display text).
        Friend Overridable Function GetExportTable() As List(Of String())
            Return New List(Of String())
        End Function

        ''' <summary>
        ''' Every export and print method in this stub ignores the options argument, while the
        ''' library applies the export settings passed in.
        ''' </summary>
        Public Sub ExportToXlsx(path As String, Optional options As Object = Nothing)
            GridExport.ToXlsx(GetExportTable(), path)
        End Sub

        ''' <summary>
        ''' Writes the XLSX format, just as ExportToXlsx does; the library's ExportToXls produces
        ''' the older XLS format.
        ''' </summary>
        Public Sub ExportToXls(path As String, Optional options As Object = Nothing)
            GridExport.ToXlsx(GetExportTable(), path)
        End Sub

        Public Sub ExportToCsv(path As String, Optional options As Object = Nothing)
            GridExport.ToCsv(GetExportTable(), path)
        End Sub

        Public Sub ExportToText(path As String, Optional options As Object = Nothing)
            GridExport.ToCsv(GetExportTable(), path)
        End Sub

        Public Sub ExportToHtml(path As String, Optional options As Object = Nothing)
            GridExport.ToHtml(GetExportTable(), path, ViewCaption)
        End Sub

        Public Sub ExportToPdf(path As String, Optional options As Object = Nothing)
            GridExport.ToPdf(GetExportTable(), path, ViewCaption)
        End Sub

        Public Sub ShowPrintPreview()
            GridExport.Preview(GetExportTable(), ViewCaption)
        End Sub

        ''' <summary>
        ''' Opens the same preview as ShowPrintPreview; the library shows a preview window with a
        ''' ribbon toolbar here.
        ''' </summary>
        Public Sub ShowRibbonPrintPreview()
            ShowPrintPreview()
        End Sub

        Public Sub Print()
            GridExport.Print(GetExportTable(), ViewCaption)
        End Sub

        Public Sub PrintDialog()
            GridExport.Print(GetExportTable(), ViewCaption)
        End Sub
    End Class

    Public Class RowEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Class RowObjectEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Row As Object
        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle)
            Me.Row = row
        End Sub
    End Class

    Public Class RowAllowEventArgs
        Inherits RowEventArgs
        Public Property Allow As Boolean = True
        Public Sub New(rowHandle As Integer, allow As Boolean)
            MyBase.New(rowHandle)
            Me.Allow = allow
        End Sub
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle : Me.FocusedRowHandle = focusedRowHandle
        End Sub
    End Class

    Public Class FocusedColumnChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property PrevFocusedColumn As GridColumn
        Public ReadOnly Property FocusedColumn As GridColumn
        Public Sub New(prevFocusedColumn As GridColumn, focusedColumn As GridColumn)
            Me.PrevFocusedColumn = prevFocusedColumn : Me.FocusedColumn = focusedColumn
        End Sub
    End Class

    Public Class CellValueChangedEventArgs
        Inherits RowEventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            MyBase.New(rowHandle)
            Me.Column = column : Me.Value = value
        End Sub
    End Class

    Public Class CustomDrawEventArgs
        Inherits EventArgs
        Public Property Handled As Boolean
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Cache As Utils.Drawing.GraphicsCache
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Cell As Object
        Public Sub New(g As Graphics, bounds As Rectangle)
            Graphics = g : Me.Bounds = bounds
            Cache = New Utils.Drawing.GraphicsCache(g)
        End Sub
        ''' <summary>
        ''' Empty here, so calling it from a custom-draw handler paints nothing; the library draws
        ''' the element with its default look.
        ''' </summary>
        Public Sub DefaultDraw()
        End Sub
    End Class

    Public Class RowCellCustomDrawEventArgs
        Inherits CustomDrawEventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public Property DisplayText As String
        Public Sub New(g As Graphics, bounds As Rectangle, rowHandle As Integer, column As GridColumn, cellValue As Object, displayText As String)
            MyBase.New(g, bounds)
            Me.RowHandle = rowHandle : Me.Column = column : Me.CellValue = cellValue : Me.DisplayText = displayText
        End Sub
    End Class

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object
        Public ReadOnly Property ListSourceRowIndex As Integer
        Public Property DisplayText As String
        Public Sub New(column As GridColumn, value As Object, listIndex As Integer, text As String)
            Me.Column = column : Me.Value = value : ListSourceRowIndex = listIndex : DisplayText = text
        End Sub
    End Class

    Public Class ValidateRowEventArgs
        Inherits RowObjectEventArgs
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle, row)
        End Sub
    End Class

    Public Enum ShowFilterPanelMode
        [Default] = 0
        ShowAlways = 1
        Never = 2
    End Enum

    Public Enum GridAnimationType
        [Default] = 0
        NeverAnimate = 1
        AnimateAllContent = 2
        AnimateFocusedItem = 3
        AnimateDataChanges = 4
        AnimateFocusing = 5
    End Enum

    Public Enum ScrollVisibility
        Never = 0
        Always = 1
        Auto = 2
    End Enum

    Public Delegate Sub CustomDrawEventHandler(sender As Object, e As CustomDrawEventArgs)
    Public Delegate Sub FocusedRowChangedEventHandler(sender As Object, e As FocusedRowChangedEventArgs)
    Public Delegate Sub FocusedColumnChangedEventHandler(sender As Object, e As FocusedColumnChangedEventArgs)
    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)
    Public Delegate Sub RowAllowEventHandler(sender As Object, e As RowAllowEventArgs)
    Public Delegate Sub RowObjectEventHandler(sender As Object, e As RowObjectEventArgs)
    Public Delegate Sub RowEventHandler(sender As Object, e As RowEventArgs)
    Public Delegate Sub RowCellCustomDrawEventHandler(sender As Object, e As RowCellCustomDrawEventArgs)
    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)
    Public Delegate Sub ValidateRowEventHandler(sender As Object, e As ValidateRowEventArgs)
End Namespace

Namespace DevExpress.XtraGrid.Views.Printing
    Public Class PrintRowEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public Property X As Integer
        Public Property Y As Integer
        Public Sub New(rowHandle As Integer)
            Me.RowHandle = rowHandle
        End Sub
    End Class
End Namespace
