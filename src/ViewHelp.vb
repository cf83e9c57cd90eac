''' <summary>
''' Peek content of an OfficeNavigationBar item (GlobalModule.OfficeBarPicking): a line telling what
''' the view of that name shows.
''' </summary>
Public Class ViewHelp
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Builds the peek content: one label holding the text at (12,12), in a control fixed at 260 by
    ''' 44, so every subclass only supplies its line.
    ''' </summary>
    Public Sub New(ByVal text As String)
        Dim label As New DevExpress.XtraEditors.LabelControl With {.Text = text, .Location = New Point(12, 12)}
        Controls.Add(label)
        Size = New Size(260, 44)
    End Sub
End Class

''' <summary>
''' Each subclass below differs from the base only in the line it passes to the base constructor.
''' </summary>
Public Class ListViewHelp2
    Inherits ViewHelp

    Public Sub New()
        MyBase.New("List: one row a record, in columns.")
    End Sub
End Class

Public Class CardViewHelp
    Inherits ViewHelp

    Public Sub New()
        MyBase.New("Card: each record as a card of its fields.")
    End Sub
End Class

Public Class CarouselViewhelp
    Inherits ViewHelp

    Public Sub New()
        MyBase.New("Slide: the records one after another.")
    End Sub
End Class

Public Class TileViewHelp2
    Inherits ViewHelp

    Public Sub New()
        MyBase.New("Tile: each record as a tile.")
    End Sub
End Class
