' Maps rows of the SalesMan_Master table, keyed by a database-generated id. Each row holds a name,
' a code, phone text and a counter name, together with optional company and user ids. Every setter
' returns early on an equal value; otherwise it raises PropertyChanging, stores the value, and
' raises PropertyChanged with the property's own name spelled exactly as declared, so handlers
' matching on names must use these exact strings. Nothing in the nullable fields stands for SQL
' NULL.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

<Table(Name:="[dbo].[SalesMan_Master]")>
Public Class tblSalesMan_Master
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

#Region "Private Fields"
    ''' <summary>
    ''' Stays 0 until the row is inserted. AutoSync.OnInsert then copies the server-assigned
    ''' identity here through Storage.
    ''' </summary>
    Private _Salesman_ID As Integer

    Private _Saleman_Name As String


    Private _Moblie_No As String


    Private _Company_ID As System.Nullable(Of Integer)


    Private _Counter_Name As String

    Private _User_ID As System.Nullable(Of Integer)


    Private _Saleman_Code As String
#End Region

    ''' <summary>
    ''' Leaves the strings and nullable ids as Nothing, so an entity submitted without setting them
    ''' writes NULL for those columns.
    ''' </summary>
    Public Sub New()
    End Sub
#Region "Public Properties"
    <Column(Storage:="_Salesman_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property Salesman_ID() As Integer
        Get
            Return Me._Salesman_ID
        End Get
        Set(value As Integer)
            ' Only a different id triggers events; assigning the same number twice is silent.
            If (Me._Salesman_ID <> value) Then
                Me.SendPropertyChanging()
                Me._Salesman_ID = value
                Me.SendPropertyChanged("Salesman_ID")
            End If
        End Set
    End Property

    <Column(Storage:="_Saleman_Name", DbType:="varchar(250)")>
    Public Property Saleman_Name() As String
        Get
            Return Me._Saleman_Name
        End Get
        Set(value As String)
            ' String.Equals is case-sensitive and handles Nothing, so "abc" to "ABC" counts as a
            ' change but Nothing to Nothing does not.
            If (String.Equals(Me._Saleman_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Saleman_Name = value
                Me.SendPropertyChanged("Saleman_Name")
            End If
        End Set
    End Property


    <Column(Storage:="_Moblie_No", DbType:="varchar(50)")>
    Public Property Moblie_No() As String
        Get
            Return Me._Moblie_No
        End Get
        Set(value As String)
            If (String.Equals(Me._Moblie_No, value) = False) Then
                Me.SendPropertyChanging()
                Me._Moblie_No = value
                Me.SendPropertyChanged("Moblie_No")
            End If
        End Set
    End Property


    <Column(Storage:="_Company_ID", DbType:="int")>
    Public Property Company_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nothing and 0 are unequal here, so changing an unset company id to 0 raises both
            ' events.
            If (Me._Company_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_ID")
            End If
        End Set
    End Property


    <Column(Storage:="_Counter_Name", DbType:="varchar(50)")>
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(value As String)
            If (String.Equals(Me._Counter_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property


    <Column(Storage:="_User_ID", DbType:="int")>
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._User_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property


    <Column(Storage:="_Saleman_Code", DbType:="varchar(50)")>
    Public Property Saleman_Code() As String
        Get
            Return Me._Saleman_Code
        End Get
        Set(value As String)
            If (String.Equals(Me._Saleman_Code, value) = False) Then
                Me.SendPropertyChanging()
                Me._Saleman_Code = value
                Me.SendPropertyChanged("Saleman_Code")
            End If
        End Set
    End Property
#End Region

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' When no handler is attached, nothing is raised. Otherwise handlers receive a shared argument
    ''' whose property name is empty.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Builds new arguments on each call, carrying the property name passed by the setter.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    ''' <summary>
    ''' Created once for the type and reused by every changing notification.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
End Class
