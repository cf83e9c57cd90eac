' Maps each row of the dbo.Login table to an object through LINQ to SQL attributes, with one
' column-bound property per field. Every setter follows the same order: compare the old and new
' value, raise PropertyChanging, store the value, then raise PropertyChanged with the property's
' name. Assigning an equal value does nothing, so no events fire and the entity is not treated as
' changed. Nothing in the nullable properties stands for SQL NULL.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

<Table(Name:="dbo.Login")>
Public Class TblLogin
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

#Region "Private Fields"

    ''' <summary>
    ''' Holds the identity key. It stays 0 on a new instance until an insert, after which
    ''' AutoSync.OnInsert copies the database-generated value back here.
    ''' </summary>
    Private _id As Integer

    Private _UserName As String

    Private _UserPassword As String

    Private _RoleMode As String

    Private _Json As String

    Private _userid As System.Nullable(Of Integer)

    Private _ISManager As System.Nullable(Of Boolean)

    Private _IsPOS As System.Nullable(Of Boolean)

    Private _Adjust_Pwd As String

#End Region

    Public Sub New()
    End Sub

#Region "Public Properties"
    ''' <summary>
    ''' Because the column is IsDbGenerated, the server assigns the identity on insert. LINQ to SQL
    ''' writes it back through the _id storage field rather than this setter, so that write fires no
    ''' change events.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(value As Integer)
            If (Me._id <> value) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Column(Storage:="_UserName", DbType:="varchar(50)")>
    Public Property UserName() As String
        Get
            Return Me._UserName
        End Get
        Set(value As String)
            ' The shared String.Equals accepts Nothing on either side and compares
            ' case-sensitively. Changing "abc" to "ABC" raises both events, and so does changing
            ' Nothing to an empty string.
            If (String.Equals(Me._UserName, value) = False) Then
                Me.SendPropertyChanging()
                Me._UserName = value
                Me.SendPropertyChanged("UserName")
            End If
        End Set
    End Property

    <Column(Storage:="_UserPassword", DbType:="varchar(50)")>
    Public Property UserPassword() As String
        Get
            Return Me._UserPassword
        End Get
        Set(value As String)
            If (String.Equals(Me._UserPassword, value) = False) Then
                Me.SendPropertyChanging()
                Me._UserPassword = value
                Me.SendPropertyChanged("UserPassword")
            End If
        End Set
    End Property

    <Column(Storage:="_RoleMode", DbType:="varchar(50)")>
    Public Property RoleMode() As String
        Get
            Return Me._RoleMode
        End Get
        Set(value As String)
            If (String.Equals(Me._RoleMode, value) = False) Then
                Me.SendPropertyChanging()
                Me._RoleMode = value
                Me.SendPropertyChanged("RoleMode")
            End If
        End Set
    End Property

    <Column(Storage:="_Json", DbType:="varchar(MAX)")>
    Public Property Json() As String
        Get
            Return Me._Json
        End Get
        Set(value As String)
            If (String.Equals(Me._Json, value) = False) Then
                Me.SendPropertyChanging()
                Me._Json = value
                Me.SendPropertyChanged("Json")
            End If
        End Set
    End Property

    <Column(Storage:="_userid", DbType:="int")>
    Public Property userid() As System.Nullable(Of Integer)
        Get
            Return Me._userid
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and Nothing versus 0 as
            ' different. Clearing an id of 0 to Nothing therefore still fires both events.
            If (Me._userid.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._userid = value
                Me.SendPropertyChanged("userid")
            End If
        End Set
    End Property


    <Column(Storage:="_ISManager", DbType:="bit")>
    Public Property ISManager() As System.Nullable(Of Boolean)
        Get
            Return Me._ISManager
        End Get
        Set(value As System.Nullable(Of Boolean))
            If (Me._ISManager.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ISManager = value
                Me.SendPropertyChanged("ISManager")
            End If
        End Set
    End Property

    <Column(Storage:="_IsPOS", DbType:="Bit")>
    Public Property IsPOS() As System.Nullable(Of Boolean)
        Get
            Return Me._IsPOS
        End Get
        Set(value As System.Nullable(Of Boolean))
            If (Me._IsPOS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IsPOS = value
                Me.SendPropertyChanged("IsPOS")
            End If
        End Set
    End Property

    <Column(Storage:="_Adjust_Pwd", DbType:="varchar(50)")>
    Public Property Adjust_Pwd() As String
        Get
            Return Me._Adjust_Pwd
        End Get
        Set(value As String)
            If (String.Equals(Me._Adjust_Pwd, value) = False) Then
                Me.SendPropertyChanging()
                Me._Adjust_Pwd = value
                Me.SendPropertyChanged("Adjust_Pwd")
            End If
        End Set
    End Property
#End Region
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Passes one shared argument object with an empty property name, so handlers learn only that
    ''' something on this entity is about to change. The check skips raising when no handler is
    ''' subscribed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing event, this builds a fresh argument object carrying the exact property
    ''' name the setter passed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    ''' <summary>
    ''' Shared by all instances because its empty name never varies.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
End Class
