' Stand-in for SQL Server Management Objects (Microsoft.SqlServer.Management.Smo/.Common; the served
' package needs Windows-only parts of Microsoft.Data.SqlClient): a full database backup sent as BACKUP DATABASE.
Imports System.Data.SqlClient

Namespace Microsoft.SqlServer.Management.Common
    ''' <summary>A connection to the server, opened from the connection string the caller gives.</summary>
    Public Class ServerConnection
        Friend ReadOnly Connection As SqlConnection
        Public Sub New(connectionString As String)
            Connection = New SqlConnection(connectionString)
        End Sub
        Public Sub Connect()
            If Connection.State <> Data.ConnectionState.Open Then Connection.Open()
        End Sub
        Public Sub Disconnect()
            Connection.Close()
        End Sub
    End Class
End Namespace

Namespace Microsoft.SqlServer.Management.Smo
    Public Enum BackupActionType
        Database
        Files
        Log
    End Enum

    Public Enum DeviceType
        LogicalDevice
        Tape
        File
        Pipe
        VirtualDevice
        Url
    End Enum

    Public Class Server
        Friend ReadOnly Conn As Common.ServerConnection
        Public Sub New(serverConnection As Common.ServerConnection)
            Conn = serverConnection
        End Sub
    End Class

    Public Class BackupDeviceList
        Inherits List(Of KeyValuePair(Of String, DeviceType))
        Public Sub AddDevice(name As String, deviceType As DeviceType)
            Add(New KeyValuePair(Of String, DeviceType)(name, deviceType))
        End Sub
    End Class

    ''' <summary>A full backup of Database to the file devices, overwriting them when Initialize is set.</summary>
    Public Class Backup
        Public Property Database As String
        Public Property Action As BackupActionType
        Public Property BackupSetDescription As String
        Public Property BackupSetName As String
        Public Property Initialize As Boolean
        Public ReadOnly Property Devices As New BackupDeviceList

        Public Sub SqlBackup(srv As Server)
            srv.Conn.Connect()
            For Each d In Devices
                Using cmd As New SqlCommand("BACKUP DATABASE [" & Database.Replace("]", "]]") & "] TO DISK = @path WITH " &
                                            If(Initialize, "INIT", "NOINIT") & ", NAME = @name, DESCRIPTION = @desc", srv.Conn.Connection)
                    cmd.Parameters.AddWithValue("@path", d.Key)
                    cmd.Parameters.AddWithValue("@name", If(BackupSetName, ""))
                    cmd.Parameters.AddWithValue("@desc", If(BackupSetDescription, ""))
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Sub
    End Class
End Namespace
