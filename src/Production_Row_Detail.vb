' Maps rows of [dbo].[Production_Row_Detail] onto objects for LINQ to SQL with a generated key and
' nullable item, row, company, unit and unit-measurement columns. Each writable setter raises
' PropertyChanging, writes the field and then raises PropertyChanged, and does so only when the
' value differs. Five read-only properties return _P_ItemID under other names. One of them,
' P_Master_ID, also carries a Column mapping to P_ItemID with UpdateCheck.Never, and none of the
' five raises change events of its own.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.ComponentModel
<Table(Name:="[dbo].[Production_Row_Detail]")>
Public Class Production_Row_Detail
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One shared argument object with an empty name serves every PropertyChanging event of this
    ''' class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer
    Private _P_ItemID As Nullable(Of Integer)
    Private _P_Row_ID As Nullable(Of Integer)
    Private _Company_ID As Nullable(Of Integer)
    Private _Unit As Nullable(Of Integer)
    Private _Unit_Measurement As String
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

    ''' <summary>
    ''' The writable mapping of P_ItemID reports its changes under the name P_ItemID, so bindings to
    ''' the read-only aliases below get no notice when it changes.
    ''' </summary>
    <Column(Storage:="_P_ItemID", DbType:="int")>
    Public Property P_ItemID() As Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._P_ItemID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P_ItemID = value
                Me.SendPropertyChanged("P_ItemID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' P_Row_ID is a separate column and field from P_ItemID.
    ''' </summary>
    <Column(Storage:="_P_Row_ID", DbType:="int")>
    Public Property P_Row_ID() As Nullable(Of Integer)
        Get
            Return Me._P_Row_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._P_Row_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P_Row_ID = value
                Me.SendPropertyChanged("P_Row_ID")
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
            ' Nullable Equals tells Nothing from 0, so moving between them raises both events.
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
            ' String.Equals is ordinal and case-sensitive, so changing only the letter case raises
            ' both events.
            If (String.Equals(Me._Unit_Measurement, value) = False) Then
                Me.SendPropertyChanging()
                Me._Unit_Measurement = value
                Me.SendPropertyChanged("Unit_Measurement")
            End If
        End Set
    End Property

    ''' <summary>
    ''' P_ItemID holds the ID of the Producttion_Master row the line belongs to; these names read it.
    ''' </summary>
    <Column(Name:="P_ItemID", Storage:="_P_ItemID", DbType:="int", UpdateCheck:=UpdateCheck.Never)>
    Public ReadOnly Property P_Master_ID() As Nullable(Of Integer)
        Get
            ' With no setter, this value changes only through P_ItemID or when a row is loaded,
            ' and UpdateCheck.Never keeps it out of the conflict check on update.
            Return Me._P_ItemID
        End Get
    End Property

    ''' <summary>
    ''' Unmapped alias that returns the same field as P_ItemID.
    ''' </summary>
    Public ReadOnly Property P_ID() As Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
    End Property

    ''' <summary>
    ''' Another unmapped alias for _P_ItemID.
    ''' </summary>
    Public ReadOnly Property P_Main_ID() As Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
    End Property

    ''' <summary>
    ''' Returns _P_ItemID, not _P_Row_ID; the row value is read through P_Row_ID.
    ''' </summary>
    Public ReadOnly Property Row_ID() As Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
    End Property

    ''' <summary>
    ''' Another unmapped alias for _P_ItemID.
    ''' </summary>
    Public ReadOnly Property P_Item() As Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


#Region "End Table - Designer Name - Description"

    ''' <summary>
    ''' Raises nothing when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not ((Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Called after the write, so handlers see the new value under the property's own name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not ((Me.PropertyChangedEvent) Is Nothing))) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
End Class
