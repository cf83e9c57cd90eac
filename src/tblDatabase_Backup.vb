' Maps rows of the DataBaseBakup_Path table, pairing a backup location string with an optional
' company id under a database-generated key. Setters raise PropertyChanging, store the value, then
' raise PropertyChanged. They skip all three steps when the value is unchanged.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

<Table(Name:="[dbo].[DataBaseBakup_Path]")>
Public Class tblDatabase_Backup
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private _ID As Integer


    Private _Backup_Path As String

    Private _Company_Id As System.Nullable(Of Integer)
    Public Sub New()


    End Sub
    ''' <summary>
    ''' The database fills in this identity on insert and copies it back into _ID through the
    ''' storage field. A new instance reads 0 until then.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If (Me._ID <> value) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_Backup_Path", DbType:="varchar(MAX)")>
    Public Property Backup_Path() As String
        Get
            Return Me._Backup_Path
        End Get
        Set(value As String)
            If (String.Equals(Me._Backup_Path, value) = False) Then
                Me.SendPropertyChanging()
                Me._Backup_Path = value
                Me.SendPropertyChanged("Backup_Path")
            End If
        End Set
    End Property

    <Column(Storage:="_Company_Id", DbType:="int")>
    Public Property Company_Id() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Id
        End Get
        Set(value As System.Nullable(Of Integer))
            ' A company id of Nothing means SQL NULL. Nothing and 0 compare unequal, so switching
            ' between them is treated as a change and raises both events.
            If (Me._Company_Id.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Id = value
                Me.SendPropertyChanged("Company_Id")
            End If
        End Set
    End Property
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Sends one shared, nameless argument object, so handlers cannot tell which property is about
    ''' to change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    ''' <summary>
    ''' Created once per type and reused by every SendPropertyChanging call.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
End Class
