' Stand-in for DevExpress.Office (not available here): document images and unit conversion used by the
' rich text mail export.
Imports System.IO

Namespace DevExpress.Office.Utils
    Public Enum OfficeImageFormat
        None
        Bmp
        Emf
        Exif
        Gif
        Icon
        Jpeg
        MemoryBmp
        Png
        Tiff
        Wmf
    End Enum

    Public Class OfficeImage
        Public ReadOnly Property NativeImage As Image
        Public Sub New(image As Image)
            NativeImage = image
        End Sub

        Public ReadOnly Property RawFormat As OfficeImageFormat
            Get
                Dim f = NativeImage.RawFormat
                If f.Equals(Imaging.ImageFormat.Jpeg) Then Return OfficeImageFormat.Jpeg
                If f.Equals(Imaging.ImageFormat.Gif) Then Return OfficeImageFormat.Gif
                If f.Equals(Imaging.ImageFormat.Png) Then Return OfficeImageFormat.Png
                If f.Equals(Imaging.ImageFormat.Bmp) Then Return OfficeImageFormat.Bmp
                Return OfficeImageFormat.MemoryBmp
            End Get
        End Property

        Public Function GetImageBytes(format As OfficeImageFormat) As Byte()
            Using ms As New MemoryStream
                Dim f = Imaging.ImageFormat.Png
                Select Case format
                    Case OfficeImageFormat.Jpeg : f = Imaging.ImageFormat.Jpeg
                    Case OfficeImageFormat.Gif : f = Imaging.ImageFormat.Gif
                    Case OfficeImageFormat.Bmp : f = Imaging.ImageFormat.Bmp
                End Select
                NativeImage.Save(ms, f)
                Return ms.ToArray
            End Using
        End Function

        Public Shared Function GetContentType(format As OfficeImageFormat) As String
            Select Case format
                Case OfficeImageFormat.Jpeg : Return "image/jpeg"
                Case OfficeImageFormat.Gif : Return "image/gif"
                Case OfficeImageFormat.Bmp, OfficeImageFormat.MemoryBmp : Return "image/bmp"
                Case OfficeImageFormat.Tiff : Return "image/tiff"
            End Select
            Return "image/png"
        End Function
    End Class

    ''' <summary>Document units are 1/300 inch.</summary>
    Public NotInheritable Class Units
        Private Sub New()
        End Sub
        Public Shared Function PixelsToDocuments(p As Point, dpiX As Single, dpiY As Single) As Point
            Return New Point(CInt(p.X * 300 / dpiX), CInt(p.Y * 300 / dpiY))
        End Function
        Public Shared Function DocumentsToPixels(p As Point, dpiX As Single, dpiY As Single) As Point
            Return New Point(CInt(p.X * dpiX / 300), CInt(p.Y * dpiY / 300))
        End Function
        Public Shared Function PixelsToDocuments(r As Rectangle, dpiX As Single, dpiY As Single) As Rectangle
            Return New Rectangle(CInt(r.X * 300 / dpiX), CInt(r.Y * 300 / dpiY), CInt(r.Width * 300 / dpiX), CInt(r.Height * 300 / dpiY))
        End Function
        Public Shared Function DocumentsToPixels(r As Rectangle, dpiX As Single, dpiY As Single) As Rectangle
            Return New Rectangle(CInt(r.X * dpiX / 300), CInt(r.Y * dpiY / 300), CInt(r.Width * dpiX / 300), CInt(r.Height * dpiY / 300))
        End Function
    End Class
End Namespace
