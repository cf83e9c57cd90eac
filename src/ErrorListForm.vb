''' <summary>
''' Declares the class with no fields, properties, methods or events.
''' </summary>
Public Class ErrorListForm

End Class
