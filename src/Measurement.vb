' Maps one row of dbo.Measurement to an object for LINQ to SQL: an identity key plus two
' varchar(50) strings, Name and Value. Each setter raises PropertyChanging, writes its field and
' raises PropertyChanged with the property name, but only when the new value differs. Loading a
' row, which writes the fields directly, and reassigning an equal value both stay silent.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ServiceModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Measurement]")> _
Public Class Measurement
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
    End Sub

    Private _id As Integer

    Private _Name As String

    Private _Value As String

    ''' <summary>
    ''' The key property is the lowercase id, and PropertyChanged reports it as "id". That is the
    ''' exact case that listeners receive.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            If ((Me._id = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Name", DbType:="varchar(50)")> _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Name = value
                Me.SendPropertyChanged("Name")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Value", DbType:="varchar(50)")> _
    Public Property Value() As String
        Get
            Return Me._Value
        End Get
        Set(ByVal value As String)
            ' Visual Basic ignores case, so inside this setter the name value, in any casing,
            ' refers to the parameter, which shadows the Value property. The field can be reached
            ' only through Me._Value.
            If (String.Equals(Me._Value, value) = False) Then
                Me.SendPropertyChanging()
                Me._Value = value
                Me.SendPropertyChanged("Value")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
