Imports System.Data.SqlClient
Partial Public Class Frm_Quotation
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub Frm_Quotation_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try

            If e.Control = True AndAlso e.KeyCode = Keys.S Then
                ' Handlers are called with Nothing for sender and event args, so they must not
                ' depend on either argument.
                BarButtonItem1_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.X Then
                'close
                Me.Close()
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.B Then
                BarButtonItem5_ItemClick(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Keys.I Then
                BarButtonItem6_ItemClick(Nothing, Nothing)
            End If
        Catch ex As Exception
            ' Appends to log.txt in the Setting folder under the startup path, keeping the stack
            ' trace only from its last "c" onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "Quotation MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub FocusFirstColumn()
        GridView1.FocusedRowHandle = GridView1.FocusedRowHandle
        ' Needs at least one visible column, otherwise indexing fails and the handler-less
        ' exception propagates.
        GridView1.FocusedColumn = GridView1.VisibleColumns(0)
        ' Commits pending edits on the focused row.
        GridView1.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Plain holder with no validation; each property just stores and returns its backing field.
    ''' </summary>
    Public Class DeletedList
        Property ItemID As Integer
            Get
                Return _itemID
            End Get
            Set(value As Integer)
                _itemID = value
            End Set
        End Property
        Private _itemID As Integer
        Property ItemQuantity As Integer
            Get
                Return _itemQuantity
            End Get
            Set(value As Integer)
                _itemQuantity = value
            End Set
        End Property
        Private _itemQuantity As Integer
        Property QuotationID As Integer
            Get
                Return _quotationID
            End Get
            Set(value As Integer)
                _quotationID = value
            End Set
        End Property
        Private _quotationID As Integer

    End Class
End Class
