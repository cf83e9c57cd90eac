' A LINQ to SQL entity mapped to dbo.tblInventory, where each property is backed by the private
' field named in its Column Storage, so the data context fills those fields directly when loading
' rows and skips the setters. Each setter raises PropertyChanging before the field changes and
' PropertyChanged after it. This lets the context's change tracker keep the original values and
' mark the entity as modified. Assigning a value equal to the current one raises nothing.
Imports System
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.tblInventory")> _
Public Class tblInventory
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared args instance with an empty property name is reused for every PropertyChanging
    ''' event, so listeners cannot tell which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _id As Integer

    ''' <summary>
    ''' Nullable fields hold the nullable columns; Nothing here reads and writes as SQL NULL.
    ''' </summary>
    Private _Item As System.Nullable(Of Integer)

    Private _Company_Code As System.Nullable(Of Integer)

    Private _CreditDebit As System.Nullable(Of Double)

    Private _Notes As String

    Private _Warn_Quantity As System.Nullable(Of Integer)

    Private _ReOrder_Quantity As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database assigns this identity key, and AutoSync.OnInsert copies it back into _id after
    ''' the insert, so a new entity shows 0 until SubmitChanges and then holds the assigned value.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(value As Integer)
            ' The equality guard keeps a same-value assignment from raising events, so the entity
            ' is not marked as modified.
            If ((Me._id = value) = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Column(Storage:="_Item", DbType:="Int")> _
    Public Property Item() As System.Nullable(Of Integer)
        Get
            Return Me._Item
        End Get
        Set(value As System.Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and Nothing against 5 as unequal,
            ' so clearing an already-null Item raises no events.
            If (Me._Item.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The database column name contains a space, so it is given explicitly and differs from the
    ''' property name.
    ''' </summary>
    <Column(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")> _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    <Column(Storage:="_CreditDebit", DbType:="float")> _
    Public Property CreditDebit() As System.Nullable(Of Double)
        Get
            Return Me._CreditDebit
        End Get
        Set(value As System.Nullable(Of Double))
            ' Doubles are compared exactly, so storing 0.1 + 0.2 over 0.3 counts as a change,
            ' because the sum is 0.30000000000000004.
            If (Me._CreditDebit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CreditDebit = value
                Me.SendPropertyChanged("CreditDebit")
            End If
        End Set
    End Property

    <Column(Storage:="_Notes", DbType:="VarChar(MAX)")> _
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set(value As String)
            ' The comparison is ordinal and case-sensitive, and Nothing differs from an empty
            ' string, so switching between those two raises both events.
            If (String.Equals(Me._Notes, value) = false) Then
                Me.SendPropertyChanging
                Me._Notes = value
                Me.SendPropertyChanged("Notes")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This column mapping gives no DbType and uses a column name containing a space.
    ''' </summary>
    <Column(Name:="Warn Quantity", Storage:="_Warn_Quantity")> _
    Public Property Warn_Quantity() As System.Nullable(Of Integer)
        Get
            Return Me._Warn_Quantity
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._Warn_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Warn_Quantity = value
                Me.SendPropertyChanged("Warn_Quantity")
            End If
        End Set
    End Property

    <Column(Name:="ReOrder Quantity", Storage:="_ReOrder_Quantity")> _
    Public Property ReOrder_Quantity() As System.Nullable(Of Integer)
        Get
            Return Me._ReOrder_Quantity
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._ReOrder_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ReOrder_Quantity = value
                Me.SendPropertyChanged("ReOrder_Quantity")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable, so a derived entity can add work before each change; PropertyChangingEvent is
    ''' the backing delegate of the event.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, each call builds new args carrying the property's name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
