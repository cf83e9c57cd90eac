' Maps rows of the dbo.tblBusinessGroup table to objects for LINQ to SQL, with one property per
' column. Each setter compares the new value with its backing field. Only when they differ does it
' raise PropertyChanging, store the value, then raise PropertyChanged with the property name. The
' two protected Send methods raise both events, so listeners such as a DataContext's change
' tracker see every edit made through the properties.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[tblBusinessGroup]")>
Public Class Tbl_BusinessGroup
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every changing notification,
    ''' so listeners learn only that the object is about to change, not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _id As Integer

    Private _GroupName As String

    Private _CompanyCode As System.Nullable(Of Integer)

#Region "Extensibility Method Definitions"
    Sub New()
        MyBase.New()
    End Sub

#End Region
    ''' <summary>
    ''' The database generates the identity key, and AutoSync.OnInsert copies the generated value
    ''' back into _id after an insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DBType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            If ((Me._id = value) _
                        = False) Then
                ' Raised before the assignment so listeners can still read the old value.
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GroupName", DBType:="varchar(100)")>
    Public Property GroupName() As String
        Get
            Return Me._GroupName
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side; Nothing and an empty string
            ' count as different, so that edit raises events.
            If (String.Equals(Me._GroupName, value) = False) Then
                Me.SendPropertyChanging()
                Me._GroupName = value
                Me.SendPropertyChanged("GroupName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains a space, so it is mapped explicitly to the property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Company Code", Storage:="_CompanyCode", DBType:="int")>
    Public Property CompanyCode() As System.Nullable(Of Integer)
        Get
            Return Me._CompanyCode
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable.Equals treats two empty values as equal, but Nothing versus 0 as a change.
            If (Me._CompanyCode.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CompanyCode = value
                Me.SendPropertyChanged("CompanyCode")
            End If
        End Set
    End Property


    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
