' Maps one row of dbo.Business_PriceList to an object for LINQ to SQL. Its columns are the same as
' the category-wise class, except that Business_ID and a varchar(255) Business_Name take the place
' of the category ID and the category name. Setters notify only on a real change: a Changing event
' before the write, then a Changed event naming the property after it. Both events go through the
' two overridable Send methods at the end of the class.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ServiceModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Business_PriceList]")> _
Public Class Business_PriceList
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
    End Sub

    Private _ID As Integer

    Private _P_ItemID As System.Nullable(Of Integer)

    Private _Company_ID As System.Nullable(Of Integer)

    Private _Unit As System.Nullable(Of Integer)

    Private _Counter_Name As String

    Private _User_ID As System.Nullable(Of Integer)

    Private _Business_Name As String

    Private _PriceList_CatName As String

    ''' <summary>
    ''' The ID setter uses plain integer comparison, so assigning 0 over 0 raises nothing. When a
    ''' row is loaded, and after an insert when the generated identity is synced back, LINQ to SQL
    ''' writes straight into _ID, so neither of those writes raises events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_ItemID", DbType:="int")> _
    Public Property Business_ID() As System.Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Business_ID is kept in _P_ItemID, the field named in the Storage argument above.
            ' Renaming only one side breaks the mapping, because LINQ to SQL locates the field by
            ' that string.
            If (Me._P_ItemID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P_ItemID = value
                Me.SendPropertyChanged("Business_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")> _
    Public Property Company_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Unit", DbType:="int")> _
    Public Property PriceList_CategoryID() As System.Nullable(Of Integer)
        Get
            Return Me._Unit
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Unit.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Unit = value
                Me.SendPropertyChanged("PriceList_CategoryID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="varchar(100)")> _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Counter_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="int")> _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._User_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column holds up to 255 characters, which is wider than the 50 allowed for
    ''' PriceList_CatName. The setter itself accepts a string of any length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Business_Name", DbType:="varchar(255)")> _
    Public Property Business_Name() As String
        Get
            Return Me._Business_Name
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Business_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PriceList_CatName", DbType:="varchar(50)")> _
    Public Property PriceList_CatName() As String
        Get
            Return Me._PriceList_CatName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._PriceList_CatName, value) = False) Then
                Me.SendPropertyChanging()
                Me._PriceList_CatName = value
                Me.SendPropertyChanged("PriceList_CatName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Handlers attached here, such as the change tracker of a DataContext, hear about a pending
    ''' change before the field is written.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This method is Overridable, and every setter goes through it and SendPropertyChanged. A
    ''' subclass can therefore add work to, or hold back, all change notifications in one place.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        ' Each call creates a new argument holding the name passed in by the setter. That name
        ' must equal the public property name, for example "Business_ID" and not the field name
        ' "_P_ItemID", for bound controls to refresh.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
