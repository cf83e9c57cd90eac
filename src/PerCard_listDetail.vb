' Maps each row of dbo.PerCard_listDetail to one object for LINQ to SQL, using the same pattern as
' the item entity: private fields, column attributes that name those fields through Storage, and
' setters that notify only on a real change. Each setter calls SendPropertyChanging before writing
' its field and SendPropertyChanged with the property's name afterwards. Credit, Debit and
' CreditDebit are stored independently; nothing in the class derives one from the others.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

''' <summary>
''' The table attribute binds the class to dbo.PerCard_listDetail, schema included.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PerCard_listDetail")> _
Public Class PerCard_listDetail
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One empty-named args instance is shared by every PropertyChanging raise on every instance,
    ''' so that event never says which property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' The Storage strings in the attributes below name these fields, so a field rename must be
    ''' matched there.
    ''' </summary>
    Private _id As Integer

    Private _PreCardNo As String

    Private _Credit As System.Nullable(Of Double)

    Private _Debit As System.Nullable(Of Double)

    Private _CreditDebit As System.Nullable(Of Double)

    Private _PreCard_Date As System.Nullable(Of Date)

    Private _Type As String

    Private _Counter_Name As String

    Private _User_ID As System.Nullable(Of Integer)

    Private _Company_ID As System.Nullable(Of Integer)

    Private _Doc_No As String

    ''' <summary>
    ''' The constructor adds nothing, so every field starts at its default: 0 for _id and Nothing
    ''' for everything else.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database generates the identity key on insert, and AutoSync.OnInsert writes it back into
    ''' _id; before that, a new entity has id 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PreCardNo", DbType:="NVarChar(MAX)")>  _
    Public Property PreCardNo() As String
        Get
            Return Me._PreCardNo
        End Get
        Set(ByVal value As String)
            ' String.Equals treats Nothing and Nothing as equal, but Nothing and an empty string
            ' as different. The comparison is case-sensitive, so "ab" to "AB" raises both events.
            If (String.Equals(Me._PreCardNo, value) = false) Then
                Me.SendPropertyChanging
                Me._PreCardNo = value
                Me.SendPropertyChanged("PreCardNo")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Credit", DbType:="Float")>  _
    Public Property Credit() As System.Nullable(Of Double)
        Get
            Return Me._Credit
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Nullable.Equals makes Nothing and 0.0 different, so changing an unset credit to zero
            ' still notifies.
            If (Me._Credit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Credit = value
                Me.SendPropertyChanged("Credit")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Debit", DbType:="Float")>  _
    Public Property Debit() As System.Nullable(Of Double)
        Get
            Return Me._Debit
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Debit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Debit = value
                Me.SendPropertyChanged("Debit")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting Credit or Debit does not update this field; callers must assign it themselves if it
    ''' should reflect them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CreditDebit", DbType:="Float")>  _
    Public Property CreditDebit() As System.Nullable(Of Double)
        Get
            Return Me._CreditDebit
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CreditDebit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CreditDebit = value
                Me.SendPropertyChanged("CreditDebit")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the item expiry column, this column is DateTime, so the time of day is stored, and a
    ''' change in time alone counts as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PreCard_Date", DbType:="DateTime")>  _
    Public Property PreCard_Date() As System.Nullable(Of Date)
        Get
            Return Me._PreCard_Date
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._PreCard_Date.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._PreCard_Date = value
                Me.SendPropertyChanged("PreCard_Date")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(50)")>  _
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Type, value) = false) Then
                Me.SendPropertyChanging
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="VarChar(100)")>  _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Counter_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="Int")>  _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._User_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="Int")>  _
    Public Property Company_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains a space, so it is given in brackets while the property uses an
    ''' underscore.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Doc No]", Storage:="_Doc_No", DbType:="varchar(100)")>  _
    Public Property Doc_No() As String
        Get
            Return Me._Doc_No
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Doc_No, value) = false) Then
                Me.SendPropertyChanging
                Me._Doc_No = value
                Me.SendPropertyChanged("Doc_No")
            End If
        End Set
    End Property

    ''' <summary>
    ''' These events let LINQ to SQL and bound controls observe edits made through the setters
    ''' above.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the event's handler list, and it is Nothing when no handler is
    ''' attached, so no event is raised then.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Each call allocates args carrying the literal name from the setter, which must match the
    ''' property name for listeners to react correctly.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
