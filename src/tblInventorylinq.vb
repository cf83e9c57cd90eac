' Maps each row of tblInventory to an object through LINQ to SQL attributes: an identity key plus
' nullable item, company, amount, notes, warning quantity, reorder quantity and notify columns.
' Every setter follows the same sequence: compare with the stored value, and only on a difference
' raise PropertyChanging, assign the field, then raise PropertyChanged with the property's own
' name. Raising the changing event before the write keeps the old value readable to listeners such
' as a DataContext change tracker. The equality guard means that reassigning an identical value
' marks nothing as changed.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.tblInventory")> _
Public Class tblInventorylinq
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared by all instances and all properties; because its property name is empty,
    ''' PropertyChanging never identifies the changing member, and only PropertyChanged does.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _id As Integer

    Private _Item As System.Nullable(Of Integer)

    Private _Company_Code As System.Nullable(Of Integer)

    Private _CreditDebit As System.Nullable(Of Double)

    Private _Notes As String

    Private _Warn_Quantity As System.Nullable(Of Integer)

    Private _ReOrder_Quantity As System.Nullable(Of Integer)

    Private _Notify As System.Nullable(Of Boolean)

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The key is generated by the identity column: it is left out of inserted values, and after
    ''' the row is inserted AutoSync.OnInsert copies the new key into _id.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="Int")> _
    Public Property Item() As System.Nullable(Of Integer)
        Get
            Return Me._Item
        End Get
        Set
            If (Me._Item.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")> _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The lower-case float maps to the same SQL type as Float in the other entity. The guard uses
    ''' Double equality through the Nullable, so replacing a stored 2.5 with 2.5 fires nothing, and
    ''' NaN over NaN also counts as equal.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CreditDebit", DbType:="float")> _
    Public Property CreditDebit() As System.Nullable(Of Double)
        Get
            Return Me._CreditDebit
        End Get
        Set
            If (Me._CreditDebit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CreditDebit = value
                Me.SendPropertyChanged("CreditDebit")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(MAX) holds text of any length, and the setter does no length check of its own.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Notes", DbType:="VarChar(MAX)")> _
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set
            ' String.Equals compares ordinally and case-sensitively, so changing "abc" to "ABC"
            ' raises both events, while Nothing over Nothing raises none.
            If (String.Equals(Me._Notes, value) = false) Then
                Me.SendPropertyChanging
                Me._Notes = value
                Me.SendPropertyChanged("Notes")
            End If
        End Set
    End Property

    ''' <summary>
    ''' These bracketed column names contain spaces, which the property names replace with
    ''' underscores; the same applies to ReOrder Quantity below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Warn Quantity]", Storage:="_Warn_Quantity", DbType:="Int")> _
    Public Property Warn_Quantity() As System.Nullable(Of Integer)
        Get
            Return Me._Warn_Quantity
        End Get
        Set
            If (Me._Warn_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Warn_Quantity = value
                Me.SendPropertyChanged("Warn_Quantity")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[ReOrder Quantity]", Storage:="_ReOrder_Quantity", DbType:="Int")> _
    Public Property ReOrder_Quantity() As System.Nullable(Of Integer)
        Get
            Return Me._ReOrder_Quantity
        End Get
        Set
            If (Me._ReOrder_Quantity.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ReOrder_Quantity = value
                Me.SendPropertyChanged("ReOrder_Quantity")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A nullable Boolean distinguishes an unset bit column (Nothing) from False, and the guard
    ''' treats them as different, so changing Nothing to False raises both events.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Notify", DbType:="Bit")> _
    Public Property Notify() As System.Nullable(Of Boolean)
        Get
            Return Me._Notify
        End Get
        Set
            If (Me._Notify.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Notify = value
                Me.SendPropertyChanged("Notify")
            End If
        End Set
    End Property


    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Overridable, so a subclass can add work that runs before each field write; the backing-field
    ''' check avoids raising the event when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub


    ''' <summary>
    ''' A new args object carrying the property name is built for each call, but only after
    ''' confirming a subscriber exists, so an entity nobody observes allocates nothing here.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
