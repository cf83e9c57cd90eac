' Maps each row of the Business Balance table to an object through LINQ to SQL attributes, with
' one private field per column. Each property setter compares the incoming value with the stored
' one. Only when they differ does it call SendPropertyChanging, write the field, and then call
' SendPropertyChanged with the property name. Raising the changing event before the write lets a
' change tracker such as a DataContext see the object before it is modified, and assigning an
' equal value raises no events at all.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.[Business Balance]")> _
Public Class Business_Balance
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every changing notification,
    ''' so listeners learn only that some property is about to change, not which one.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _id As Integer

    Private _Business As System.Nullable(Of Integer)

    Private _Company_Code As System.Nullable(Of Integer)

    Private _CreditDebit As System.Nullable(Of Double)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The database assigns this identity key: IsDbGenerated keeps it out of inserted values, and
    ''' AutoSync.OnInsert reads the generated value back into _id once the insert is submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Business", DbType:="Int")> _
    Public Property Business() As System.Nullable(Of Integer)
        Get
            Return Me._Business
        End Get
        Set
            ' Nullable Equals treats two empty values as equal, so setting Nothing over Nothing
            ' raises no events, while setting Nothing over 5 raises both.
            If (Me._Business.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Business = value
                Me.SendPropertyChanged("Business")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The bracketed name maps to a column whose name contains a space; the property uses an
    ''' underscore in its place.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")> _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CreditDebit", DbType:="Float")> _
    Public Property CreditDebit() As System.Nullable(Of Double)
        Get
            Return Me._CreditDebit
        End Get
        Set
            If (Me._CreditDebit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CreditDebit = value
                Me.SendPropertyChanged("CreditDebit")
            End If
        End Set
    End Property


    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    Protected Overridable Sub SendPropertyChanging()
        ' Checking the event's hidden backing field skips raising when nothing has subscribed.
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub


    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
