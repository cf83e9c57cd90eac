Imports System.Runtime.InteropServices

''' <summary>
''' What GlobalModule.GetPC_ID asks of CreateObject("Scripting.FileSystemObject") where Windows' COM
''' object is missing (Mono finds this class by its ProgId): the drive of a path and its serial number.
''' </summary>
<ComVisible(True), ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    Public Class Drive
        Public ReadOnly Property Path As String
        Public ReadOnly Property IsReady As Boolean
        ''' <summary>The volume's serial: the first 8 hex digits of its filesystem UUID, or of this machine's id where the volume has none (e.g. in a container).</summary>
        Public ReadOnly Property SerialNumber As Integer

        Public Sub New(ByVal path As String)
            Me.Path = path
            Dim id = VolumeUuid(path)
            If id Is Nothing AndAlso IO.File.Exists("/etc/machine-id") Then id = IO.File.ReadAllText("/etc/machine-id")
            IsReady = IO.Directory.Exists(path) AndAlso id IsNot Nothing
            If IsReady Then SerialNumber = Convert.ToInt32(id.Replace("-", "").Trim().Substring(0, 8), 16)
        End Sub

        ''' <summary>ID_FS_UUID that udev recorded for the block device mounted at path, if any.</summary>
        Private Shared Function VolumeUuid(ByVal path As String) As String
            Dim mount = Mounts().FirstOrDefault(Function(m) m(4) = path)
            If mount Is Nothing Then Return Nothing
            Dim udev = "/run/udev/data/b" & mount(2)
            If Not IO.File.Exists(udev) Then Return Nothing
            Return IO.File.ReadAllLines(udev).Where(Function(l) l.StartsWith("E:ID_FS_UUID=")).Select(Function(l) l.Substring(13)).FirstOrDefault()
        End Function
    End Class

    Friend Shared Function Mounts() As IEnumerable(Of String())
        Return IO.File.ReadAllLines("/proc/self/mountinfo").Select(Function(l) l.Split(" "c))
    End Function

    ''' <summary>The mount point that holds path: the longest mount point it starts with.</summary>
    Public Function GetDriveName(ByVal path As String) As String
        Dim full = IO.Path.GetFullPath(path).TrimEnd("/"c) & "/"
        Return Mounts().Select(Function(m) m(4)).Where(Function(p) full.StartsWith(p.TrimEnd("/"c) & "/")).OrderByDescending(Function(p) p.Length).FirstOrDefault()
    End Function

    Public Function GetDrive(ByVal driveName As String) As Drive
        Return New Drive(driveName)
    End Function
End Class

''' <summary>
''' What Add_New_Item asks of CreateObject("SAPI.SpVoice") where Windows' speech object is missing:
''' Speak says the text through espeak-ng and returns when it is said; without espeak-ng it says nothing.
''' </summary>
<ComVisible(True), ProgId("SAPI.SpVoice")>
Public Class SpVoice

    Public Function Speak(ByVal text As String, Optional ByVal flags As Integer = 0) As Integer
        Try
            Using p = Process.Start(New ProcessStartInfo("espeak-ng", """" & text.Replace("""", "") & """") With {.UseShellExecute = False, .CreateNoWindow = True})
                p.WaitForExit()
            End Using
        Catch ex As ComponentModel.Win32Exception
        End Try
        Return 1
    End Function
End Class
