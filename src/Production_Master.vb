' Maps rows of [dbo].[Producttion_Master] onto objects for LINQ to SQL: a database-generated key
' plus nullable item, company, unit, unit-measurement, counter-name and user columns. Each setter
' compares the new value with the stored one, and only on a change does it raise PropertyChanging,
' write the field and then raise PropertyChanged with the property's name. That order lets a
' tracking DataContext see the old state before the write. No Column attribute here gives a Name,
' so every column takes its property's name.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
''' <summary>
''' The table name is spelled Producttion_Master, while the class is Production_Master.
''' </summary>
<Table(Name:="[dbo].[Producttion_Master]")>
Public Class Production_Master 
     Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared argument object with an empty name serves every PropertyChanging event this class
    ''' raises.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Each Column attribute points its Storage at one of these fields, so LINQ to SQL fills them
    ''' directly when loading rows and no change events fire during a load.
    ''' </summary>
    Private _ID As Integer
    Private _P_ItemID As Nullable(Of Integer)
    Private _Company_ID As Nullable(Of Integer)
    Private _Unit As Nullable(Of Integer)
    Private _Unit_Measurement As String
    Private _Counter_Name As String
    Private _User_ID As Nullable(Of Integer)

#Region "Constructors"

#End Region

    ''' <summary>
    ''' Identity key; AutoSync.OnInsert copies the generated value into _ID after an insert.
    ''' </summary>
    <Column(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If (Me._ID <> value) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Column(Storage:="_P_ItemID", DbType:="int")>
    Public Property P_ItemID() As Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Equals makes Nothing equal Nothing, so repeating an empty value raises no
            ' events.
            If (Me._P_ItemID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P_ItemID = value
                Me.SendPropertyChanged("P_ItemID")
            End If
        End Set
    End Property

    <Column(Storage:="_Company_ID", DbType:="int")>
    Public Property Company_ID() As Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Company_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_ID")
            End If
        End Set
    End Property

    <Column(Storage:="_Unit", DbType:="int")>
    Public Property Unit() As Nullable(Of Integer)
        Get
            Return Me._Unit
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Unit.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Unit = value
                Me.SendPropertyChanged("Unit")
            End If
        End Set
    End Property

    <Column(Storage:="_Unit_Measurement", DbType:="varchar(50)")>
    Public Property Unit_Measurement() As String
        Get
            Return Me._Unit_Measurement
        End Get
        Set(ByVal value As String)
            ' String.Equals here is ordinal and case-sensitive, so changing only the letter case
            ' counts as a change and raises both events.
            If (String.Equals(Me._Unit_Measurement, value) = False) Then
                Me.SendPropertyChanging()
                Me._Unit_Measurement = value
                Me.SendPropertyChanged("Unit_Measurement")
            End If
        End Set
    End Property

    <Column(Storage:="_Counter_Name", DbType:="varchar(100)")>
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(ByVal value As String)
            ' The same ordinal check applies to Counter_Name: "A" over "a" raises events.
            If (String.Equals(Me._Counter_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property

    <Column(Storage:="_User_ID", DbType:="int")>
    Public Property User_ID() As Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' A change from Nothing to 0 counts as a change, because Nullable Equals tells an
            ' empty value from zero.
            If (Me._User_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Raised before each real change, always with an empty name.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after each real change, carrying the property's name.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


#Region "End Table - Designer Name - Description"

    ''' <summary>
    ''' Skips the raise when no handler is attached, because the event's backing field is Nothing
    ''' then.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not ((Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called after the field is written, so handlers read the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not ((Me.PropertyChangedEvent) Is Nothing))) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
End Class
