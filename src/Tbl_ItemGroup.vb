' Maps rows of the Item Group table to objects for LINQ to SQL: an identity key, a group name and
' an optional company code. Each setter compares the new value with its private field. Only on a
' real change does it raise PropertyChanging, write the field, and then raise PropertyChanged, so
' a DataContext tracking the object sees the old value first.
Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
''' <summary>
''' The brackets are needed because the table name contains a space. The Name arguments on the Group
''' Name and Company Code columns below map names with spaces in the same way.
''' </summary>
<Table(Name:="[dbo].[Item Group]")> _
Public Class Tbl_ItemGroup
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' One shared instance serves every change notification in this class, since PropertyChanging
    ''' here never names the property that is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _id As Integer

    Private _GroupName As String

    Private _CompanyCode As System.Nullable(Of Integer)

    ''' <summary>
    ''' The database assigns this key on insert, and AutoSync reads it back into _id afterwards, so
    ''' a new object holds 0 until the insert has run unless the key is set by hand.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Group Name", Storage:="_GroupName", DbType:="varchar(100)")> _
    Public Property GroupName() As String
        Get
            Return Me._GroupName
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side, so going from Nothing to ""
            ' counts as a change, while Nothing to Nothing does not.
            If (String.Equals(Me._GroupName, value) = false) Then
                Me.SendPropertyChanging
                Me._GroupName = value
                Me.SendPropertyChanged("GroupName")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Company Code", Storage:="_CompanyCode", DbType:="int")> _
    Public Property CompanyCode() As System.Nullable(Of Integer)
        Get
            Return Me._CompanyCode
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal, so setting Nothing over Nothing
            ' raises no events, while Nothing to 5 or 5 to 6 does.
            If (Me._CompanyCode.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyCode = value
                Me.SendPropertyChanged("CompanyCode")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the event's hidden backing delegate. When nothing has
        ' subscribed, the raise is skipped.
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
