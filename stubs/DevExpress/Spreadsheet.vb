' Stand-in for DevExpress.Spreadsheet (not available here): a workbook on ClosedXML that loads and saves real
' .xlsx files, with worksheets and cell ranges addressed as "B2".
Imports ClosedXML.Excel

Namespace DevExpress.Spreadsheet
    Public Enum DocumentFormat
        Undefined
        Xlsx
        Xls
        Csv
    End Enum

    Public Class CellRange
        Private ReadOnly _range As IXLRange
        Friend Sub New(range As IXLRange)
            _range = range
        End Sub
        ''' <summary>The first cell's value; setting it fills every cell of the range.</summary>
        Public Property Value As Object
            Get
                Dim v = _range.FirstCell.Value
                If v.IsBlank Then Return Nothing
                If v.IsNumber Then Return v.GetNumber
                If v.IsBoolean Then Return v.GetBoolean
                If v.IsDateTime Then Return v.GetDateTime
                Return v.ToString
            End Get
            Set(v As Object)
                For Each c In _range.Cells
                    If v Is Nothing OrElse TypeOf v Is DBNull Then
                        c.Value = Blank.Value
                    ElseIf TypeOf v Is Date Then
                        c.Value = CDate(v)
                    ElseIf TypeOf v Is Boolean Then
                        c.Value = CBool(v)
                    ElseIf TypeOf v Is String Then
                        c.Value = CStr(v)
                    ElseIf IsNumeric(v) Then
                        c.Value = Convert.ToDouble(v)
                    Else
                        c.Value = v.ToString
                    End If
                Next
            End Set
        End Property
        Public Property Formula As String
            Get
                Return _range.FirstCell.FormulaA1
            End Get
            Set(v As String)
                _range.FirstCell.FormulaA1 = v.TrimStart("="c)
            End Set
        End Property
        Public Property NumberFormat As String
            Get
                Return _range.Style.NumberFormat.Format
            End Get
            Set(v As String)
                _range.Style.NumberFormat.Format = v
            End Set
        End Property
        Public ReadOnly Property DisplayText As String
            Get
                Return _range.FirstCell.GetFormattedString
            End Get
        End Property
    End Class

    Public Class Worksheet
        Friend ReadOnly Sheet As IXLWorksheet
        Friend Sub New(sheet As IXLWorksheet)
            Me.Sheet = sheet
        End Sub
        Public Property Name As String
            Get
                Return Sheet.Name
            End Get
            Set(v As String)
                Sheet.Name = v
            End Set
        End Property
        Public ReadOnly Property Cells(reference As String) As CellRange
            Get
                Return New CellRange(Sheet.Range(reference))
            End Get
        End Property
        Public ReadOnly Property Cells(row As Integer, column As Integer) As CellRange
            Get
                Return New CellRange(Sheet.Cell(row + 1, column + 1).AsRange)
            End Get
        End Property
        Public ReadOnly Property Range(reference As String) As CellRange
            Get
                Return New CellRange(Sheet.Range(reference))
            End Get
        End Property
    End Class

    Public Class WorksheetCollection
        Implements IEnumerable(Of Worksheet)
        Private ReadOnly _wb As XLWorkbook
        Friend Sub New(wb As XLWorkbook)
            _wb = wb
        End Sub
        Default Public ReadOnly Property Item(index As Integer) As Worksheet
            Get
                If index < 0 OrElse index >= _wb.Worksheets.Count Then Throw New ArgumentOutOfRangeException(NameOf(index))
                Return New Worksheet(_wb.Worksheet(index + 1))
            End Get
        End Property
        Default Public ReadOnly Property Item(name As String) As Worksheet
            Get
                Return New Worksheet(_wb.Worksheet(name))
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return _wb.Worksheets.Count
            End Get
        End Property
        Public Function Add() As Worksheet
            Return Add("Sheet" & (_wb.Worksheets.Count + 1))
        End Function
        Public Function Add(name As String) As Worksheet
            Return New Worksheet(_wb.Worksheets.Add(name))
        End Function
        Public Property ActiveWorksheet As Worksheet
            Get
                ' Reading always gives the first sheet in this stub, even after the setter has
                ' activated another one, whereas DevExpress returns the sheet that is currently
                ' active.
                Return Item(0)
            End Get
            Set(v As Worksheet)
                v.Sheet.SetTabActive()
            End Set
        End Property
        Public Function GetEnumerator() As IEnumerator(Of Worksheet) Implements IEnumerable(Of Worksheet).GetEnumerator
            Return _wb.Worksheets.Select(Function(w) New Worksheet(w)).GetEnumerator
        End Function
        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>A workbook kept in memory; a new one has one empty sheet.</summary>
    Public Class Workbook
        Implements IDisposable
        Private _wb As XLWorkbook
        Private _sheets As WorksheetCollection

        Public Sub New()
            _wb = New XLWorkbook
            _wb.Worksheets.Add("Sheet1")
            _sheets = New WorksheetCollection(_wb)
        End Sub

        Public ReadOnly Property Worksheets As WorksheetCollection
            Get
                Return _sheets
            End Get
        End Property

        Public Function LoadDocument(path As String) As Boolean
            _wb.Dispose()
            _wb = New XLWorkbook(path)
            _sheets = New WorksheetCollection(_wb)
            Return True
        End Function

        ''' <summary>
        ''' The format argument is ignored and the result is always True; ClosedXML reads only xlsx
        ''' packages, while DevExpress uses the format to choose a reader, including xls and csv.
        ''' </summary>
        Public Function LoadDocument(path As String, format As DocumentFormat) As Boolean
            Return LoadDocument(path)
        End Function

        Public Sub SaveDocument(path As String)
            _wb.SaveAs(path)
        End Sub

        ''' <summary>
        ''' Here too the format is ignored and ClosedXML writes an xlsx package, whereas DevExpress
        ''' writes the requested format, such as csv.
        ''' </summary>
        Public Sub SaveDocument(path As String, format As DocumentFormat)
            _wb.SaveAs(path)
        End Sub

        Public Sub SaveDocument(stream As IO.Stream, format As DocumentFormat)
            _wb.SaveAs(stream)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _wb.Dispose()
        End Sub
    End Class
End Namespace
