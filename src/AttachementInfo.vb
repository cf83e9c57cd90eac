''' <summary>
''' Holds a stream, a MIME type string and a content id, all set once in the constructor and exposed
''' only through read-only properties, so they cannot change afterward. The stream reference is
''' stored as given; this class never reads, rewinds or disposes it.
''' </summary>
Public Class AttachementInfo
    Private stream_Renamed As IO.Stream
    Private mimeType_Renamed As String
    Private contentId_Renamed As String

    Public Sub New(ByVal stream As IO.Stream, ByVal mimeType As String, ByVal contentId As String)
        stream_Renamed = stream
        mimeType_Renamed = mimeType
        contentId_Renamed = contentId
    End Sub

    Public ReadOnly Property Stream() As System.IO.Stream
        Get
            Return stream_Renamed
        End Get
    End Property

    Public ReadOnly Property MimeType() As String
        Get
            Return mimeType_Renamed
        End Get
    End Property

    Public ReadOnly Property ContentId() As String
        Get
            Return contentId_Renamed
        End Get
    End Property

End Class
