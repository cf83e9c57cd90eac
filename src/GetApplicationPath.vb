''' <summary>
''' Returns the full file path of the process's entry assembly.
''' </summary>
Public Class GetApplicationPath
    Public Function GetPath() As String
        Return System.Reflection.Assembly.GetEntryAssembly().Location
    End Function

End Class
