' Maps three SQL Server tables to LINQ to SQL entity classes: a ledger of stock movements, an item
' catalogue with tax, price and stock-alert settings, and a settings table holding one text value.
' Each class keeps one private field per column, and its Column attributes point LINQ to SQL at
' those fields through Storage. Rows loaded from the database therefore fill the fields directly,
' without running setters or raising events. Code that edits an entity goes through the public
' setters, which compare old and new values. Only on a real change do they raise PropertyChanging
' before storing and PropertyChanged after, and the DataContext listens to PropertyChanging to
' decide which rows SubmitChanges writes.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


<Table(Name:="dbo.tblinventoryledger")> _
Partial Public Class tblinventoryledger
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging event
    ''' from every ledger row, so no allocation happens per change. Listeners learn that the object
    ''' is about to change but not which property; a change tracker only needs that signal to
    ''' snapshot the original values before the first edit.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New _
        PropertyChangingEventArgs(String.Empty)

#Region "Private Fields"
    ''' <summary>
    ''' Backing field for the identity key. LINQ to SQL writes it directly through the Storage
    ''' mapping, both when materializing a row and when reading back the generated value after an
    ''' insert.
    ''' </summary>
    Private _id As Integer
    ''' <summary>
    ''' Nullable fields start as Nothing on a new instance, so an insert sends NULL for any of these
    ''' columns the caller never set.
    ''' </summary>
    Private _Item As Nullable(Of Integer)
    Private _Sold As Nullable(Of Double)
    Private _Purchased As Nullable(Of Double)
    Private _Available As Nullable(Of Double)
    ''' <summary>
    ''' Backing field for the column named Date; the property over it needs brackets because Date is
    ''' a Visual Basic keyword.
    ''' </summary>
    Private _Date As Nullable(Of Date)
    ''' <summary>
    ''' String fields also start as Nothing and are sent as NULL if never assigned.
    ''' </summary>
    Private _Type As String
    Private _Doc_No As String
    Private _Note As String
    Private _Counter_Name As String
    Private _User_ID As Nullable(Of Integer)
#End Region

    ''' <summary>
    ''' Leaves every field at its type default: id is 0 and the Nullable and String fields are
    ''' Nothing. No setter runs, so no change events fire during construction.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

#Region "Public Properties"

    ''' <summary>
    ''' Because the key is IsDbGenerated, a value assigned to id before an insert is not sent.
    ''' AutoSync.OnInsert makes SubmitChanges copy the new identity into _id afterwards, through the
    ''' field and so without events.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            ' Plain Integer comparison: assigning the current value again returns at once, so the
            ' entity is not marked as modified.
            If ((Me._id = value) = False) Then
                ' Raised before the assignment, so a listener still sees the old value and can
                ' record it as the original.
                Me.SendPropertyChanging()
                Me._id = value
                ' Raised after the assignment with the property's name, so listeners that read the
                ' property get the new value.
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Column(Storage:="_Item", DbType:="Int")>
    Public Property Item() As Nullable(Of Integer)
        Get
            Return Me._Item
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Nullable Equals treats two Nothing values as equal and Nothing against a value as
            ' different. With _Item at Nothing, setting 0 raises both events, while setting
            ' Nothing again raises none.
            If (Me._Item.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property

    <Column(Storage:="_Sold", DbType:="float")>
    Public Property Sold() As Nullable(Of Double)
        Get
            Return Me._Sold
        End Get
        Set(ByVal value As Nullable(Of Double))
            ' Equals on a Nullable(Of Double) goes through Double.Equals, which counts NaN as
            ' equal to NaN, so storing NaN twice fires only once. Replacing 2.0 with 2.0 also
            ' fires nothing.
            If (Me._Sold.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Sold = value
                Me.SendPropertyChanged("Sold")
            End If
        End Set
    End Property

    <Column(Storage:="_Purchased", DbType:="float")>
    Public Property Purchased() As Nullable(Of Double)
        Get
            Return Me._Purchased
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._Purchased.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Purchased = value
                Me.SendPropertyChanged("Purchased")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Available is its own float column and is not computed from Sold or Purchased anywhere in
    ''' this class; whatever the caller assigns is what gets stored.
    ''' </summary>
    <Column(Storage:="_Available", DbType:="float")>
    Public Property Available() As Nullable(Of Double)
        Get
            Return Me._Available
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._Available.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Available = value
                Me.SendPropertyChanged("Available")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Name gives the column name explicitly. The member itself is written [Date] so that Date is
    ''' read as an identifier, not as the Date type keyword.
    ''' </summary>
    <Column(Name:="Date", Storage:="_Date", DbType:="Date")>
    Public Property [Date]() As Nullable(Of Date)
        Get
            Return Me._Date
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Compares full Date values including the time of day. Replacing a value with the same
            ' day at a different time counts as a change, even though the column type is Date.
            If (Me._Date.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Date = value
                ' The name sent is "Date", without brackets, since the brackets exist only in
                ' Visual Basic source.
                Me.SendPropertyChanged("Date")
            End If
        End Set
    End Property

    <Column(Storage:="_Type", DbType:="VarChar(50)")>
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals is an ordinal, case-sensitive comparison that accepts Nothing
            ' on either side. "Sale" to "sale" raises events, Nothing to "" raises events, and
            ' Nothing to Nothing does not.
            If String.Equals(Me._Type, value) = False Then
                Me.SendPropertyChanging()
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The brackets quote a column name that contains a space; the property uses an underscore in
    ''' its place.
    ''' </summary>
    <Column(Name:="[Doc No]", Storage:="_Doc_No", DbType:="VarChar(100)")>
    Public Property Doc_No() As String
        Get
            Return Me._Doc_No
        End Get
        Set(ByVal value As String)
            ' The setter does not check the length against VarChar(100); any length is accepted
            ' here.
            If String.Equals(Me._Doc_No, value) = False Then
                Me.SendPropertyChanging()
                Me._Doc_No = value
                Me.SendPropertyChanged("Doc_No")
            End If
        End Set
    End Property

    <Column(Name:="[Note]", Storage:="_Note", DbType:="varchar(50)")>
    Public Property Note() As String
        Get
            Return Me._Note
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._Note, value) = False Then
                Me.SendPropertyChanging()
                Me._Note = value
                Me.SendPropertyChanged("Note")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no Name given, the mapped column name is taken from the member, so this maps to a
    ''' column called Counter_Name.
    ''' </summary>
    <Column(Storage:="_Counter_Name", DbType:="varchar(100)")>
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._Counter_Name, value) = False Then
                Me.SendPropertyChanging()
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same default-name rule as above: this maps to a column called User_ID.
    ''' </summary>
    <Column(Storage:="_User_ID", DbType:="int")>
    Public Property User_ID() As Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._User_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property

#End Region

#Region "Notify property changing"

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Protected Overridable, so a derived class can change or suppress the notification. Every
    ''' setter in the class calls this before writing its field.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field Visual Basic keeps for the event.
        ' With no subscriber, for example an entity not attached to any DataContext, nothing is
        ' raised.
        If (Not PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
#End Region

#Region "Notify property changed"

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Creates fresh event args on each call, carrying the given name. Callers pass the property
    ''' name as a string literal, so renaming a property also means changing that string.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region
End Class

<Table(Name:="dbo.Item")> _
Partial Public Class Itemslinqtable
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Same shared empty-name args as in the ledger class; each class holds its own instance.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New _
        PropertyChangingEventArgs(String.Empty)

#Region "Private Fields"
    ''' <summary>
    ''' Identity key field, filled by LINQ to SQL on load and after insert, as in the ledger class.
    ''' </summary>
    Private _id As Integer
    Private _Item_Name As String
    Private _Type As String
    Private _HSN_SAC As String
    Private _HSN_SAC_Detail As String
    ''' <summary>
    ''' The tax rates are separate nullable float columns. Nothing in this class checks them against
    ''' one another or against any range.
    ''' </summary>
    Private _IGST As Nullable(Of Double)
    Private _SGST As Nullable(Of Double)
    Private _CGST As Nullable(Of Double)
    Private _CESS As Nullable(Of Double)
    Private _SKU_Barcode As String
    ''' <summary>
    ''' Cost, prices and Discount are stored as given; no value here is derived from another.
    ''' </summary>
    Private _Cost As Nullable(Of Double)
    Private _Low_Stock_Alert As Nullable(Of Integer)
    Private _Get_Order_On_Alert As Nullable(Of Integer)
    Private _Selling_Price As Nullable(Of Double)
    Private _Purchase_Price As Nullable(Of Double)
    Private _Measure As String
    Private _Discount As Nullable(Of Double)
    Private _Description As String
    Private _Company_Code As Nullable(Of Integer)
    Private _ExpireDate As Nullable(Of Date)
    Private _Group As String
    ''' <summary>
    ''' These Bit columns map to Nullable(Of Boolean), so each flag can be True, False or Nothing,
    ''' which maps to NULL.
    ''' </summary>
    Private _Send_SMS_On_Low_Stock As Nullable(Of Boolean)
    Private _Sell_Include_Tax As Nullable(Of Boolean)
    Private _Purchase_Include_Tax As Nullable(Of Boolean)
    Private _GujaratiName As String
    ''' <summary>
    ''' Unlike the other optional numbers, this is a plain Integer, so it can never hold Nothing and
    ''' a new instance carries 0.
    ''' </summary>
    Private _Is_Deleted As Integer
    Private _Image As System.Data.Linq.Binary
#End Region

    Public Sub New()
        MyBase.New()
    End Sub

#Region "Public Properties"

    ''' <summary>
    ''' Same database-generated key rules as the ledger's id: not sent on insert, and copied back
    ''' into _id afterwards.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            If ((Me._id = value) = False) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' nvarchar(MAX) stores Unicode text, as does GujaratiName, while most other text columns here
    ''' are varchar.
    ''' </summary>
    <Column(Name:="[Item Name]", Storage:="_Item_Name", DbType:="nvarchar(MAX)")>
    Public Property Item_Name() As String
        Get
            Return Me._Item_Name
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._Item_Name, value) = False Then
                Me.SendPropertyChanging()
                Me._Item_Name = value
                Me.SendPropertyChanged("Item_Name")
            End If
        End Set
    End Property

    <Column(Storage:="_Type", DbType:="VarChar(50)")>
    Public Property Type() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._Type, value) = False Then
                Me.SendPropertyChanging()
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property

    ''' <summary>
    ''' A slash in a column name needs bracket quoting; the property name replaces it with an
    ''' underscore.
    ''' </summary>
    <Column(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._HSN_SAC, value) = False Then
                Me.SendPropertyChanging()
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property

    <Column(Name:="[HSN/SAC Detail]", Storage:="_HSN_SAC_Detail", DbType:="VarChar(MAX)")>
    Public Property HSN_SAC_Detail() As String
        Get
            Return Me._HSN_SAC_Detail
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._HSN_SAC_Detail, value) = False Then
                Me.SendPropertyChanging()
                Me._HSN_SAC_Detail = value
                Me.SendPropertyChanged("HSN_SAC_Detail")
            End If
        End Set
    End Property

    <Column(Storage:="_IGST", DbType:="Float")>
    Public Property IGST() As Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set(ByVal value As Nullable(Of Double))
            ' Example: _IGST at 18 replaced by 18.0 compares equal and raises nothing, while 18
            ' replaced by Nothing raises both events.
            If (Me._IGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property

    <Column(Storage:="_SGST", DbType:="Float")>
    Public Property SGST() As Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._SGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property

    <Column(Storage:="_CGST", DbType:="Float")>
    Public Property CGST() As Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._CGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property

    <Column(Storage:="_CESS", DbType:="Float")>
    Public Property CESS() As Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._CESS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(MAX) with no length check in the setter; nothing here checks that the value is
    ''' unique across items.
    ''' </summary>
    <Column(Name:="[SKU/Barcode]", Storage:="_SKU_Barcode", DbType:="VarChar(MAX)")>
    Public Property SKU_Barcode() As String
        Get
            Return Me._SKU_Barcode
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._SKU_Barcode, value) = False Then
                Me.SendPropertyChanging()
                Me._SKU_Barcode = value
                Me.SendPropertyChanged("SKU_Barcode")
            End If
        End Set
    End Property

    <Column(Storage:="_Cost", DbType:="Float")>
    Public Property Cost() As Nullable(Of Double)
        Get
            Return Me._Cost
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._Cost.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Cost = value
                Me.SendPropertyChanged("Cost")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The two alert settings are nullable Int columns. This class only holds them and does not
    ''' compare them with any stock quantity.
    ''' </summary>
    <Column(Name:="[Low Stock Alert]", Storage:="_Low_Stock_Alert", DbType:="Int")>
    Public Property Low_Stock_Alert() As Nullable(Of Integer)
        Get
            Return Me._Low_Stock_Alert
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Low_Stock_Alert.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Low_Stock_Alert = value
                Me.SendPropertyChanged("Low_Stock_Alert")
            End If
        End Set
    End Property

    <Column(Name:="[Get Order On Alert]", Storage:="_Get_Order_On_Alert", DbType:="Int")>
    Public Property Get_Order_On_Alert() As Nullable(Of Integer)
        Get
            Return Me._Get_Order_On_Alert
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Get_Order_On_Alert.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Get_Order_On_Alert = value
                Me.SendPropertyChanged("Get_Order_On_Alert")
            End If
        End Set
    End Property

    <Column(Name:="[Selling Price]", Storage:="_Selling_Price", DbType:="Float")>
    Public Property Selling_Price() As Nullable(Of Double)
        Get
            Return Me._Selling_Price
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._Selling_Price.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Selling_Price = value
                Me.SendPropertyChanged("Selling_Price")
            End If
        End Set
    End Property

    <Column(Name:="[Purchase Price]", Storage:="_Purchase_Price", DbType:="Float")>
    Public Property Purchase_Price() As Nullable(Of Double)
        Get
            Return Me._Purchase_Price
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._Purchase_Price.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Purchase_Price = value
                Me.SendPropertyChanged("Purchase_Price")
            End If
        End Set
    End Property

    <Column(Storage:="_Measure", DbType:="VarChar(50)")>
    Public Property Measure() As String
        Get
            Return Me._Measure
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._Measure, value) = False Then
                Me.SendPropertyChanging()
                Me._Measure = value
                Me.SendPropertyChanged("Measure")
            End If
        End Set
    End Property

    <Column(Storage:="_Discount", DbType:="Float")>
    Public Property Discount() As Nullable(Of Double)
        Get
            Return Me._Discount
        End Get
        Set(ByVal value As Nullable(Of Double))
            If (Me._Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Discount = value
                Me.SendPropertyChanged("Discount")
            End If
        End Set
    End Property

    <Column(Storage:="_Description", DbType:="VarChar(MAX)")>
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._Description, value) = False Then
                Me.SendPropertyChanging()
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property

    <Column(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>
    Public Property Company_Code() As Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(ByVal value As Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    <Column(Storage:="_ExpireDate", DbType:="Date")>
    Public Property ExpireDate() As Nullable(Of Date)
        Get
            Return Me._ExpireDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            If (Me._ExpireDate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ExpireDate = value
                Me.SendPropertyChanged("ExpireDate")
            End If
        End Set
    End Property

    <Column(Storage:="_Group", DbType:="VarChar(100)")>
    Public Property Group() As String
        Get
            Return Me._Group
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._Group, value) = False Then
                Me.SendPropertyChanging()
                Me._Group = value
                Me.SendPropertyChanged("Group")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each Bit column needs brackets because its name contains spaces.
    ''' </summary>
    <Column(Name:="[Send SMS On Low Stock]", Storage:="_Send_SMS_On_Low_Stock", DbType:="Bit")>
    Public Property Send_SMS_On_Low_Stock() As Nullable(Of Boolean)
        Get
            Return Me._Send_SMS_On_Low_Stock
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' Nothing and False count as different, so clearing a False flag to Nothing raises
            ' both events.
            If (Me._Send_SMS_On_Low_Stock.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Send_SMS_On_Low_Stock = value
                Me.SendPropertyChanged("Send_SMS_On_Low_Stock")
            End If
        End Set
    End Property

    <Column(Name:="[Sell Include Tax]", Storage:="_Sell_Include_Tax", DbType:="Bit")>
    Public Property Sell_Include_Tax() As Nullable(Of Boolean)
        Get
            Return Me._Sell_Include_Tax
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._Sell_Include_Tax.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Sell_Include_Tax = value
                Me.SendPropertyChanged("Sell_Include_Tax")
            End If
        End Set
    End Property

    <Column(Name:="[Purchase Include Tax]", Storage:="_Purchase_Include_Tax", DbType:="Bit")>
    Public Property Purchase_Include_Tax() As Nullable(Of Boolean)
        Get
            Return Me._Purchase_Include_Tax
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            If (Me._Purchase_Include_Tax.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Purchase_Include_Tax = value
                Me.SendPropertyChanged("Purchase_Include_Tax")
            End If
        End Set
    End Property

    <Column(Storage:="_GujaratiName", DbType:="nvarchar(MAX)")>
    Public Property GujaratiName() As String
        Get
            Return Me._GujaratiName
        End Get
        Set(ByVal value As String)
            If String.Equals(Me._GujaratiName, value) = False Then
                Me.SendPropertyChanging()
                Me._GujaratiName = value
                Me.SendPropertyChanged("GujaratiName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' UpdateCheck.Never leaves this column out of the optimistic-concurrency check that LINQ to
    ''' SQL adds to UPDATE and DELETE statements. A concurrent change to the image alone therefore
    ''' does not cause a change conflict.
    ''' </summary>
    <Column(Storage:="_Image", DbType:="Image", UpdateCheck:=UpdateCheck.Never)>
    Public Property Image() As System.Data.Linq.Binary
        Get
            Return Me._Image
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            ' Shared Object.Equals returns True when both are Nothing and False when only one is;
            ' otherwise it uses Binary's own Equals. This lets the setter handle setting the first
            ' image or clearing it.
            If Object.Equals(Me._Image, value) = False Then
                Me.SendPropertyChanging()
                Me._Image = value
                Me.SendPropertyChanged("Image")
            End If
        End Set
    End Property

    ''' <summary>
    ''' 0 for a live item. Rows written without it get the column default 0.
    ''' </summary>
    <Column(Storage:="_Is_Deleted", DbType:="Int NOT NULL")>
    Public Property Is_Deleted() As Integer
        Get
            ' Returns 0 on a new instance, since the field is never Nothing.
            Return Me._Is_Deleted
        End Get
        Set(ByVal value As Integer)
            ' Uses <> because the field is a plain Integer. Setting 1 over 0 raises both events,
            ' and setting 0 over 0 raises none.
            If (Me._Is_Deleted <> value) Then
                Me.SendPropertyChanging()
                Me._Is_Deleted = value
                Me.SendPropertyChanged("Is_Deleted")
            End If
        End Set
    End Property

#End Region

#Region "Notify property changing"

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Same pattern as in the ledger class: the shared empty-name args are raised only when a
    ''' subscriber exists.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
#End Region

#Region "Notify property changed"

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Each call allocates new args with the given name; the strings passed by the setters match
    ''' the property names exactly.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region
End Class

''' <summary>
''' Not declared Partial, unlike the two classes above, so no other part can add members to it.
''' </summary>
<Table(Name:="dbo.MasterSettings")> _
Public Class MasterSetting
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New _
        PropertyChangingEventArgs(String.Empty)

#Region "Private Fields"
    ''' <summary>
    ''' Identity key field, filled by LINQ to SQL on load and after insert, like the keys above.
    ''' </summary>
    Private _id As Integer

    ''' <summary>
    ''' Backing field for the single text column. The property that exposes it has a different name,
    ''' ProductVerson, and raises its events under that name.
    ''' </summary>
    Private _DatabaseBuild As String
#End Region

    Public Sub New()
        MyBase.New()
    End Sub

#Region "Public Properties"

    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            If ((Me._id = value) = False) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The Column has no Name, so the mapped column name comes from the property, ProductVerson,
    ''' and not from the field _DatabaseBuild.
    ''' </summary>
    <Column(Storage:="_DatabaseBuild", DbType:="varchar(50)")>
    Public Property ProductVerson() As String
        Get
            Return Me._DatabaseBuild
        End Get
        Set(ByVal value As String)
            ' Ordinal, case-sensitive comparison: rewriting the same text raises nothing, while a
            ' change in letter case raises both events.
            If String.Equals(Me._DatabaseBuild, value) = False Then
                Me.SendPropertyChanging()
                Me._DatabaseBuild = value
                ' Event consumers see "ProductVerson", the property name, not the field name.
                Me.SendPropertyChanged("ProductVerson")
            End If
        End Set
    End Property


#End Region

#Region "Notify property changing"

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raises the shared empty-name args before any field changes, only when a subscriber is
    ''' attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not PropertyChangingEvent Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
#End Region

#Region "Notify property changed"

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Reports the property name after the field has already been updated, so a listener reading
    ''' ProductVerson sees the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not PropertyChangedEvent Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
#End Region
End Class
