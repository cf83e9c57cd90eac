' Maps rows of dbo.tblExpenses to objects for LINQ to SQL. Several properties are backed by fields
' whose names differ from the property, and some carry explicit column names. Each value therefore
' has three names: the SQL column from Name (or the property name when Name is absent), the field
' from Storage, and the property name used in change notifications. Setters ignore equal values;
' otherwise they raise PropertyChanging, store the value, and raise PropertyChanged.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq

<Table(Name:="dbo.tblExpenses")>
Public Class tblExpense
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private _id As Integer

    Private _Item As String

    Private _Company_Code As System.Nullable(Of Integer)

    Private _CreditDebit As String

    Private _Notes As String

    Private _Warn_Quantity As System.Nullable(Of Double)

    Private _ReOrder_Quantity As String


    Public Sub New()
    End Sub
    ''' <summary>
    ''' The database assigns this identity on insert, and AutoSync.OnInsert writes it back into _id.
    ''' A new instance stays at 0 until it is submitted.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(value As Integer)
            If (Me._id <> value) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column Expense ID is stored in _Item, while notifications carry ExpenseID. Renaming the
    ''' field or the property means updating the matching Storage value or notification string.
    ''' </summary>
    <Column(Name:="Expense ID", Storage:="_Item", DbType:="varchar(255)")>
    Public Property ExpenseID() As String
        Get
            Return Me._Item
        End Get
        Set(value As String)
            If (String.Equals(Me._Item, value) = False) Then
                Me.SendPropertyChanging()
                Me._Item = value
                Me.SendPropertyChanged("ExpenseID")
            End If
        End Set
    End Property

    <Column(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name is given, so the SQL column is taken from the property name AllPurchases, while the
    ''' value is kept in _CreditDebit.
    ''' </summary>
    <Column(Storage:="_CreditDebit", DbType:="varchar(255)")>
    Public Property AllPurchases() As String
        Get
            Return Me._CreditDebit
        End Get
        Set(value As String)
            If (String.Equals(Me._CreditDebit, value) = False) Then
                Me.SendPropertyChanging()
                Me._CreditDebit = value
                Me.SendPropertyChanged("AllPurchases")
            End If
        End Set
    End Property

    <Column(Name:="[Business/Customer]", Storage:="_Notes", DbType:="varchar(255)")>
    Public Property BusinessCustomer() As String
        Get
            Return Me._Notes
        End Get
        Set(value As String)
            If (String.Equals(Me._Notes, value) = False) Then
                Me.SendPropertyChanging()
                Me._Notes = value
                Me.SendPropertyChanged("BusinessCustomer")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Nullable Double Equals counts two NaN values as equal and Nothing as different from 0.0.
    ''' Setting NaN again raises nothing, but changing Nothing to 0.0 raises both events.
    ''' </summary>
    <Column(Storage:="_Warn_Quantity", DbType:="float")>
    Public Property Amount() As System.Nullable(Of Double)
        Get
            Return Me._Warn_Quantity
        End Get
        Set(value As System.Nullable(Of Double))
            If (Me._Warn_Quantity.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Warn_Quantity = value
                Me.SendPropertyChanged("Amount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The brackets quote the space in the SQL column name. The value itself sits in
    ''' _ReOrder_Quantity.
    ''' </summary>
    <Column(Name:="[Payment Method]", Storage:="_ReOrder_Quantity", DbType:="varchar(100)")>
    Public Property PaymentMethod() As String
        Get
            Return Me._ReOrder_Quantity
        End Get
        Set(value As String)
            If (String.Equals(Me._ReOrder_Quantity, value) = False) Then
                Me.SendPropertyChanging()
                Me._ReOrder_Quantity = value
                Me.SendPropertyChanged("PaymentMethod")
            End If
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised before each store so a listener can see the entity while it still holds the old
    ''' value. The single shared argument carries an empty property name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Me.PropertyChangingEvent IsNot Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(propertyName As [String])
        If (Me.PropertyChangedEvent IsNot Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    ''' <summary>
    ''' One instance serves every entity of this type, since its empty name never changes.
    ''' </summary>
    Private Shared emptyChangingEventArgs As New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
End Class
