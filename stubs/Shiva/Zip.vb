' Stand-in for Shiva_ArchiveExpress (not available here): the program makes a Zip and zips with System.IO.Compression itself.
Namespace Shiva_ArchiveExpress

    ''' <summary>The program constructs this and calls none of its members.</summary>
    Public Class Zip
    End Class

End Namespace
