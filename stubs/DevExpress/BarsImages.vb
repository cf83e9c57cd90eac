' Stand-in for DevExpress.Images (not available here): the stock image library, answering every name with a blank placeholder image.
Namespace DevExpress.Images
    Public Class ImageResourceCache
        Public Shared ReadOnly Property [Default] As New ImageResourceCache()
        Public Function GetImage(name As String) As Image
            Dim size = If(name IsNot Nothing AndAlso name.Contains("16x16"), 16, 32)
            Return New Bitmap(size, size)
        End Function
    End Class
End Namespace
