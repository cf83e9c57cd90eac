''' <summary>
''' Reply of the image-recognition service: success, and in data the recognised item name (or
''' "Bill Now").
''' </summary>
Public Class ImageUplaodDetected
    Public Property success As Boolean
    Public Property data As String
End Class
