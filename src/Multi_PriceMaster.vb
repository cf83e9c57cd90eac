' Maps rows of [dbo].[Multi_PriceMaster] onto objects for LINQ to SQL: an identity key plus
' nullable item, category, company, text, price and flag columns. Every setter returns at once
' when the value is unchanged. Otherwise it raises PropertyChanging, writes the field and raises
' PropertyChanged with the property's name. Several properties keep their value in differently
' named fields, and where a Column attribute gives no Name the column takes the property's name,
' so the storage name, property name and column name can all differ.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
<Table(Name:="[dbo].[Multi_PriceMaster]")>
Public Class Multi_PriceMaster
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Shared by all instances: PropertyChanging is always raised with an empty property name, so
    ''' one object is reused.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _id As Integer


    Private _Item As System.Nullable(Of Integer)

    Private _Description As String


    Private _Type As String

    Private _HSN_SAC As String


    ''' <summary>
    ''' Storage behind Category_ID; no property named Quantity reads it.
    ''' </summary>
    Private _Quantity As System.Nullable(Of Integer)

    ''' <summary>
    ''' Storage behind Price.
    ''' </summary>
    Private __1_Rate As System.Nullable(Of Double)

    ''' <summary>
    ''' Storage behind SellingPrice.
    ''' </summary>
    Private __1_Discount As System.Nullable(Of Double)


    ''' <summary>
    ''' Storage behind SellIncludeTax.
    ''' </summary>
    Private _Total_Discount As System.Nullable(Of Boolean)

    ''' <summary>
    ''' Storage behind Different.
    ''' </summary>
    Private _Taxable_Values As System.Nullable(Of Double)

    Private _Company_Code As System.Nullable(Of Integer)

    Private _Category_Name As String

    Private _Per As System.Nullable(Of Double)

#Region "Constructors"

#End Region

    ''' <summary>
    ''' Database identity key; AutoSync.OnInsert writes the generated value into _id after an
    ''' insert, and change events report it as ID.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property ID() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            If (Me._id <> value) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property is Item, but the mapped column is Item_ID.
    ''' </summary>
    <Column(Name:="Item_ID", Storage:="_Item", DbType:="int")>
    Public Property Item() As System.Nullable(Of Integer)
        Get
            Return Me._Item
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals treats Nothing as equal to Nothing, so clearing an already empty
            ' value raises no events.
            If (Me._Item.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property

    <Column(Storage:="_Description", DbType:="VarChar(MAX)")>
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Description, value) = False) Then
                Me.SendPropertyChanging()
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property

    <Column(Storage:="_Type", DbType:="VarChar(MAX)")>
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Type, value) = False) Then
                Me.SendPropertyChanging()
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains a slash, so it is bracketed; the property name uses an underscore
    ''' instead.
    ''' </summary>
    <Column(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HSN_SAC, value) = False) Then
                Me.SendPropertyChanging()
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no Name given, the column is Category_ID, while the value lives in _Quantity.
    ''' </summary>
    <Column(Storage:="_Quantity", DbType:="int")>
    Public Property Category_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Quantity
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Quantity.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Quantity = value
                Me.SendPropertyChanged("Category_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps column Price, declared numeric(18, 0), through the field __1_Rate, held on the client
    ''' as a nullable Double.
    ''' </summary>
    <Column(Storage:="__1_Rate", DbType:="numeric(18, 0)")>
    Public Property Price() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me.__1_Rate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Rate = value
                Me.SendPropertyChanged("Price")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps the bracketed [Selling Price] Float column through __1_Discount.
    ''' </summary>
    <Column(Name:="[Selling Price]", Storage:="__1_Discount", DbType:="Float")>
    Public Property SellingPrice() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me.__1_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Discount = value
                Me.SendPropertyChanged("SellingPrice")
            End If
        End Set
    End Property


    ''' <summary>
    ''' A nullable bit has three states, Nothing, True and False, and a move between any two of them
    ''' raises both events.
    ''' </summary>
    <Column(Name:="[Sell Include Tax]", Storage:="_Total_Discount", DbType:="bit")>
    Public Property SellIncludeTax() As System.Nullable(Of Boolean)
        Get
            Return Me._Total_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Total_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("SellIncludeTax")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name comes from the property, Different, while the field is _Taxable_Values.
    ''' </summary>
    <Column(Storage:="_Taxable_Values", DbType:="Float")>
    Public Property Different() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Taxable_Values.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Different")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column is spelled Compny_ID, while the property and its change name stay Company_Code.
    ''' </summary>
    <Column(Name:="Compny_ID", Storage:="_Company_Code", DbType:="Int")>
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    <Column(Storage:="_Category_Name", DbType:="varchar(100)")>
    Public Property Category_Name() As String
        Get
            Return Me._Category_Name
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Category_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Category_Name = value
                Me.SendPropertyChanged("Category_Name")
            End If
        End Set
    End Property

    <Column(Storage:="_Per", DbType:="float")>
    Public Property Per() As System.Nullable(Of Double)
        Get
            Return Me._Per
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Per.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Per = value
                Me.SendPropertyChanged("Per")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised before each real change, always with an empty property name.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after each real change, carrying the property's name rather than the column's.
    ''' </summary>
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
    ''' Called only after the field is written, so handlers read the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not ((Me.PropertyChangedEvent) Is Nothing))) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
End Class
