' Stand-in for the Workstation licence library (not available here): a trial counted from first use, no key accepted.
Imports System.IO

Namespace Workstation

    ''' <summary>
    ''' The trial of a product starts the first time it is asked about and lasts the days given then.
    ''' The first-use day, those days and the latest day seen are kept in a file under the user's profile, so a
    ''' later start, or a clock set back, counts from the same days. No key or activation is accepted here.
    ''' </summary>
    Public Class LicenseManagement
        Private ReadOnly _firstUse As Date
        Private ReadOnly _lastSeen As Date
        Private _days As Integer

        Public Sub New(ByVal name As String, ByVal product As String, ByVal days As Integer)
            _days = days
            Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Workstation")
            Dim file = Path.Combine(folder, String.Join("_", (product & "_" & name).Split(Path.GetInvalidFileNameChars())) & ".trial")
            _firstUse = Today
            _lastSeen = Today
            If IO.File.Exists(file) Then
                Dim lines = IO.File.ReadAllLines(file)
                _firstUse = Date.ParseExact(lines(0), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
                If lines.Length > 1 Then _lastSeen = Date.ParseExact(lines(1), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
                If lines.Length > 2 Then _days = CInt(lines(2))
            End If
            If Today > _lastSeen Then _lastSeen = Today
            Directory.CreateDirectory(folder)
            IO.File.WriteAllLines(file, {_firstUse.ToString("yyyy-MM-dd"), _lastSeen.ToString("yyyy-MM-dd"), _days.ToString})
        End Sub

        Public ReadOnly Property ExpireDate As Date
            Get
                Return _firstUse.AddDays(_days)
            End Get
        End Property

        ''' <summary>Days left in the trial, counted from the later of today and the latest day seen.</summary>
        Public ReadOnly Property RestDays As Integer
            Get
                Return Math.Max(0, (ExpireDate - _lastSeen).Days)
            End Get
        End Property

        ''' <summary>"Trial" while days are left, "Expired" after; never "Licensed", as nothing activates here.</summary>
        Public Function License() As String
            Return If(RestDays > 0, "Trial", "Expired")
        End Function

        ''' <summary>Always fails: this stand-in has no licence to grant.</summary>
        Public Function ActivateProduct(Optional ByVal key As String = Nothing) As Boolean
            Return False
        End Function
    End Class

End Namespace
