' Stand-in for DevExpress (not available here): shared base types of the stand-in library.
Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum
End Namespace
