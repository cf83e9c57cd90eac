' Maps one row of dbo.Business_CategoryWisePriceList to an object that LINQ to SQL can load, track
' and save, with each property tied to a column through a private backing field. Each setter
' compares the new value with the stored one. Only when they differ does it raise
' PropertyChanging, write the field, and then raise PropertyChanged with the property's name. LINQ
' to SQL reads and writes the backing fields directly when it loads rows, so only assignments made
' through the properties raise events.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ServiceModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Business_CategoryWisePriceList]")> _
Public Class Business_CategoryWisePriceList
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' A single instance, shared by every object of this class, is passed on each PropertyChanging
    ''' event. Its property name is empty, so a handler learns that something on the sender is about
    ''' to change, but not which property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
    End Sub

    Private _ID As Integer

    ''' <summary>
    ''' _P_ItemID is the storage for Business_CategoryID, and _Unit below is the storage for
    ''' PriceList_CategoryID. The Storage strings in the ColumnAttributes must match these field
    ''' names exactly, because LINQ to SQL finds the fields by those names.
    ''' </summary>
    Private _P_ItemID As System.Nullable(Of Integer)

    Private _Company_ID As System.Nullable(Of Integer)

    Private _Unit As System.Nullable(Of Integer)

    Private _Counter_Name As String

    Private _User_ID As System.Nullable(Of Integer)

    Private _Business_CatName As String

    Private _PriceList_CatName As String

    ''' <summary>
    ''' The database fills in this primary key. LINQ to SQL leaves it out of the insert, and
    ''' AutoSync.OnInsert then copies the generated identity into _ID directly, so that write raises
    ''' no events.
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
    Public Property Business_CategoryID() As System.Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable equality treats two Nothing values as equal, and Nothing against a number
            ' as different. Setting Nothing over Nothing raises no events, while setting 5 over
            ' Nothing raises both.
            If (Me._P_ItemID.Equals(value) = False) Then
                ' PropertyChanging is raised before the field is written so that a listener can
                ' still read the old value at that point.
                Me.SendPropertyChanging()
                Me._P_ItemID = value
                Me.SendPropertyChanged("Business_CategoryID")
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
            ' String.Equals compares ordinally and is case-sensitive, so changing "abc" to "ABC"
            ' counts as a change, as does changing Nothing to an empty string. The setter does not
            ' check the varchar(100) length.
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Business_CatName", DbType:="varchar(50)")> _
    Public Property Business_CatName() As String
        Get
            Return Me._Business_CatName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Business_CatName, value) = False) Then
                Me.SendPropertyChanging()
                Me._Business_CatName = value
                Me.SendPropertyChanged("Business_CatName")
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

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field that Visual Basic creates for the
        ' event. It is Nothing until a handler is attached, and in that case nothing is raised.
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
