' Maps each row of the dbo.Item table to one object for LINQ to SQL, with one property per column
' and each property backed by a private field. Every setter follows the same sequence: compare the
' new value with the stored one, call SendPropertyChanging, write the field, then call
' SendPropertyChanged with the property's name. Nothing is raised when the value is unchanged, so
' assigning the same value again does not mark the entity as modified. Because each
' ColumnAttribute names its field through Storage, LINQ to SQL fills the fields directly when it
' loads rows, so loading raises no events; only assignments through the properties do.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel



''' <summary>
''' The table name includes the dbo schema, so queries and inserts built from this class target that
''' schema explicitly.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Item")> _
Public Class Itemslinqtable1
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging raise,
    ''' which avoids an allocation per assignment. Handlers of PropertyChanging therefore cannot
    ''' tell which property is about to change; only PropertyChanged carries the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Each column attribute below refers to its backing field by name in the Storage string, so
    ''' renaming a field means updating that string too, or mapping fails.
    ''' </summary>
    Private _id As Integer

    Private _Item_Name As String

    Private _Type As String

    Private _HSN_SAC As String

    Private _HSN_SAC_Detail As String

    Private _IGST As System.Nullable(Of Double)

    Private _SGST As System.Nullable(Of Double)

    Private _CGST As System.Nullable(Of Double)

    Private _CESS As System.Nullable(Of Double)

    Private _SKU_Barcode As String

    Private _Cost As System.Nullable(Of Double)

    Private _Low_Stock_Alert As System.Nullable(Of Integer)

    Private _Get_Order_On_Alert As System.Nullable(Of Integer)

    Private _Selling_Price As System.Nullable(Of Double)

    Private _Purchase_Price As System.Nullable(Of Double)

    Private _Measure As String

    Private _Discount As System.Nullable(Of Double)

    Private _Description As String

    Private _Company_Code As System.Nullable(Of Integer)

    Private _ExpireDate As System.Nullable(Of Date)

    Private _Group As String

    Private _Send_SMS_On_Low_Stock As System.Nullable(Of Boolean)

    Private _Sell_Include_Tax As System.Nullable(Of Boolean)

    Private _Purchase_Include_Tax As System.Nullable(Of Boolean)

    Private _GujaratiName As String

    ''' <summary>
    ''' Nothing is initialized here, so a new instance starts with every string and nullable field
    ''' set to Nothing and _id set to 0.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database assigns the identity value (IsDbGenerated), and AutoSync.OnInsert copies it
    ''' back into _id after the insert is submitted. Until then, a new entity reports id 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            ' A plain integer comparison: assigning the current id again raises no events.
            If ((Me._id = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains a space, so Name gives it in brackets; the property name replaces
    ''' the space with an underscore. nvarchar keeps Unicode text, while most other text columns
    ''' here are VarChar.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Item Name]", Storage:="_Item_Name", DbType:="nvarchar(MAX)")>  _
    Public Property Item_Name() As String
        Get
            Return Me._Item_Name
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side. Nothing against Nothing
            ' counts as equal and raises nothing, but Nothing against an empty string differs and
            ' raises both events. The comparison is ordinal and case-sensitive, so changing "abc"
            ' to "ABC" counts as a change.
            If (String.Equals(Me._Item_Name, value) = false) Then
                ' PropertyChanging runs before the field is written, so a listener still sees the
                ' old value at that moment; swapping these two lines would hide the original value
                ' from it.
                Me.SendPropertyChanging
                Me._Item_Name = value
                Me.SendPropertyChanged("Item_Name")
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

    ''' <summary>
    ''' The slash in the column name is not valid in an identifier, so the bracketed Name maps it
    ''' while the property uses an underscore.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HSN_SAC, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC Detail]", Storage:="_HSN_SAC_Detail", DbType:="VarChar(MAX)")>  _
    Public Property HSN_SAC_Detail() As String
        Get
            Return Me._HSN_SAC_Detail
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._HSN_SAC_Detail, value) = false) Then
                Me.SendPropertyChanging
                Me._HSN_SAC_Detail = value
                Me.SendPropertyChanged("HSN_SAC_Detail")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A SQL Float column maps to Double; Nullable lets a database NULL be represented as Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Nullable.Equals treats two empty values as equal, but an empty value against 0.0 as
            ' different, so changing Nothing to 0 raises both events. Doubles are compared
            ' exactly, so 0.1 + 0.2 assigned over 0.3 counts as a change.
            If (Me._IGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._SGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CGST.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CESS.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SKU/Barcode]", Storage:="_SKU_Barcode", DbType:="VarChar(MAX)")>  _
    Public Property SKU_Barcode() As String
        Get
            Return Me._SKU_Barcode
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SKU_Barcode, value) = false) Then
                Me.SendPropertyChanging
                Me._SKU_Barcode = value
                Me.SendPropertyChanged("SKU_Barcode")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cost", DbType:="Float")>  _
    Public Property Cost() As System.Nullable(Of Double)
        Get
            Return Me._Cost
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Cost.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Cost = value
                Me.SendPropertyChanged("Cost")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The bracketed Name maps the spaced column name. An Int column maps to Nullable(Of Integer),
    ''' so NULL comes back as Nothing rather than 0.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Low Stock Alert]", Storage:="_Low_Stock_Alert", DbType:="Int")>  _
    Public Property Low_Stock_Alert() As System.Nullable(Of Integer)
        Get
            Return Me._Low_Stock_Alert
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Low_Stock_Alert.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Low_Stock_Alert = value
                Me.SendPropertyChanged("Low_Stock_Alert")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Get Order On Alert]", Storage:="_Get_Order_On_Alert", DbType:="Int")>  _
    Public Property Get_Order_On_Alert() As System.Nullable(Of Integer)
        Get
            Return Me._Get_Order_On_Alert
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Get_Order_On_Alert.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Get_Order_On_Alert = value
                Me.SendPropertyChanged("Get_Order_On_Alert")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Selling Price]", Storage:="_Selling_Price", DbType:="Float")>  _
    Public Property Selling_Price() As System.Nullable(Of Double)
        Get
            Return Me._Selling_Price
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Selling_Price.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Selling_Price = value
                Me.SendPropertyChanged("Selling_Price")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase Price]", Storage:="_Purchase_Price", DbType:="Float")>  _
    Public Property Purchase_Price() As System.Nullable(Of Double)
        Get
            Return Me._Purchase_Price
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Purchase_Price.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Purchase_Price = value
                Me.SendPropertyChanged("Purchase_Price")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Measure", DbType:="VarChar(50)")>  _
    Public Property Measure() As String
        Get
            Return Me._Measure
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Measure, value) = false) Then
                Me.SendPropertyChanging
                Me._Measure = value
                Me.SendPropertyChanged("Measure")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Discount", DbType:="Float")>  _
    Public Property Discount() As System.Nullable(Of Double)
        Get
            Return Me._Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Discount.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Discount = value
                Me.SendPropertyChanged("Discount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Description, value) = false) Then
                Me.SendPropertyChanging
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column type is Date, but the property holds a full Date value, and the setter's
    ''' comparison includes the time of day, so two values on the same day with different times
    ''' count as a change.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExpireDate", DbType:="Date")>  _
    Public Property ExpireDate() As System.Nullable(Of Date)
        Get
            Return Me._ExpireDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' An empty nullable against any date is unequal, so clearing the expiry date or
            ' setting it for the first time raises both events.
            If (Me._ExpireDate.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ExpireDate = value
                Me.SendPropertyChanged("ExpireDate")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Group", DbType:="VarChar(100)")>  _
    Public Property Group() As String
        Get
            Return Me._Group
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Group, value) = false) Then
                Me.SendPropertyChanging
                Me._Group = value
                Me.SendPropertyChanged("Group")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bit maps to a nullable Boolean, which has three states: Nothing, True and False.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Send SMS On Low Stock]", Storage:="_Send_SMS_On_Low_Stock", DbType:="Bit")>  _
    Public Property Send_SMS_On_Low_Stock() As System.Nullable(Of Boolean)
        Get
            Return Me._Send_SMS_On_Low_Stock
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            ' Nothing and False are unequal here, so setting an unset flag to False still raises
            ' both events.
            If (Me._Send_SMS_On_Low_Stock.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Send_SMS_On_Low_Stock = value
                Me.SendPropertyChanged("Send_SMS_On_Low_Stock")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sell Include Tax]", Storage:="_Sell_Include_Tax", DbType:="Bit")>  _
    Public Property Sell_Include_Tax() As System.Nullable(Of Boolean)
        Get
            Return Me._Sell_Include_Tax
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Sell_Include_Tax.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Sell_Include_Tax = value
                Me.SendPropertyChanged("Sell_Include_Tax")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase Include Tax]", Storage:="_Purchase_Include_Tax", DbType:="Bit")>  _
    Public Property Purchase_Include_Tax() As System.Nullable(Of Boolean)
        Get
            Return Me._Purchase_Include_Tax
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._Purchase_Include_Tax.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Purchase_Include_Tax = value
                Me.SendPropertyChanged("Purchase_Include_Tax")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This column is nvarchar(MAX), so text in any script is stored as Unicode.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GujaratiName", DbType:="nvarchar(MAX)")>  _
    Public Property GujaratiName() As String
        Get
            Return Me._GujaratiName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._GujaratiName, value) = false) Then
                Me.SendPropertyChanging
                Me._GujaratiName = value
                Me.SendPropertyChanged("GujaratiName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Both events implement the notification interfaces, which lets LINQ to SQL and data binding
    ''' subscribe without knowing this class.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Visual Basic exposes the handler list of the PropertyChanging event as
    ''' PropertyChangingEvent; it is Nothing while no handler is attached, and in that case nothing
    ''' is raised. The method is Overridable, so a derived class can change how the notification is
    ''' sent.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new args object is built per call to carry the name. Setters pass their property name as a
    ''' string literal, so renaming a property also needs the matching literal updated, or listeners
    ''' receive a stale name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing)  _
                    = false) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
