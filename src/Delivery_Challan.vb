' Maps one row of the dbo.[Delivery_Challan] table to an object for LINQ to SQL, with one property
' per column and the column bindings declared in attributes. Every setter runs the same sequence:
' compare the new value with the stored field, and only when they differ raise PropertyChanging,
' assign the field, then raise PropertyChanged with the property's name. The two Send routines at
' the end are the only code the setters share. Their events are how a change tracker or a bound
' control learns that a field was edited. The class computes nothing itself, so every total is
' stored exactly as assigned.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

''' <summary>
''' Queries and inserts through a LINQ to SQL DataContext target dbo.[Delivery_Challan]. Each mapped
''' property below must match a column there by name and type.
''' </summary>
<Table(Name:="dbo.[Delivery_Challan]")> _
Public Class Delivery_Challan
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name is reused for every PropertyChanging raise
    ''' from every object of this class. This avoids an allocation per edit, but a handler cannot
    ''' learn from these arguments which property is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Holds the database identity value; on a new object it stays 0 until an insert returns the
    ''' generated key.
    ''' </summary>
    Private _id As Integer

    ''' <summary>
    ''' Backs the Challan_ID property. The mapping finds this field through the Storage string
    ''' "_Invoice_ID", so renaming the field means changing that string too.
    ''' </summary>
    Private _Invoice_ID As String

    ''' <summary>
    ''' Backs Challan_Date, located the same way through the Storage string "_Invoice_Date".
    ''' </summary>
    Private _Invoice_Date As System.Nullable(Of Date)

    Private _Reference As String

    Private _Due_Date As System.Nullable(Of Date)

    Private _Business_Name As String

    Private _Billing_Address As String

    Private _Shipping_Address As String

    Private _Company_Code As System.Nullable(Of Integer)

    Private _Advance As String

    Private _Eco__Ope__GSTTin As String

    Private _Eco__Merchant_Id As String

    Private _Total_Discount As System.Nullable(Of Double)

    Private _Total_Taxable As System.Nullable(Of Double)

    Private _Total_Tax As System.Nullable(Of Double)

    Private _Total_IGST As System.Nullable(Of Double)

    Private _Total_SGST As System.Nullable(Of Double)

    Private _Total_CGST As System.Nullable(Of Double)

    Private _Total_CESS As System.Nullable(Of Double)

    Private _Grand_Total As System.Nullable(Of Double)

    Private _GST_Tin As String

    Private _Role As String

    Private _Total_Invoice As System.Nullable(Of Double)

    Private _Group As System.Nullable(Of Integer)

    Private _Month As String

    Private _Year As System.Nullable(Of Integer)

    ''' <summary>
    ''' Leaves every field at its default: id is 0, strings are Nothing and each nullable column is
    ''' empty, which LINQ to SQL writes as NULL on insert.
    ''' </summary>
    Public Sub New()
        MyBase.New()

    End Sub

    ''' <summary>
    ''' IsDbGenerated keeps id out of the INSERT, and AutoSync.OnInsert makes LINQ to SQL read the
    ''' new identity back into _id afterwards. For new rows the value comes from the database, not
    ''' from this setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            ' Returns without action when the value is unchanged. For example, assigning 7 over 7
            ' raises no events and marks nothing as modified.
            If ((Me._id = value) = False) Then
                ' Raised before the assignment so that a listener still sees the old value; a
                ' change tracker relies on this order to keep the original state.
                Me.SendPropertyChanging()
                Me._id = value
                ' Passes the property name, not the column name, so listeners match on "id".
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column [Challan ID] holds text of at most 50 characters. The property uses an underscore
    ''' because a member name cannot contain a space.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Challan ID]", Storage:="_Invoice_ID", DbType:="VarChar(50)")> _
    Public Property Challan_ID() As String
        Get
            Return Me._Invoice_ID
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals accepts Nothing on either side and compares ordinally. So
            ' Nothing to Nothing is no change, while "A1" to "a1", or Nothing to an empty string,
            ' counts as a change and raises both events.
            If (String.Equals(Me._Invoice_ID, value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Challan_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DbType Date keeps only the calendar day, so any time part set here is not stored and a
    ''' reloaded value comes back at midnight.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Challan Date]", Storage:="_Invoice_Date", DbType:="Date")> _
    Public Property Challan_Date() As System.Nullable(Of Date)
        Get
            Return Me._Invoice_Date
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals treats two empty values as equal, and an empty value and a set one
            ' as different. Moving from Nothing to a date raises events; Nothing to Nothing does
            ' not.
            If (Me._Invoice_Date.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_Date = value
                Me.SendPropertyChanged("Challan_Date")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Reference", DbType:="VarChar(50)")> _
    Public Property Reference() As String
        Get
            Return Me._Reference
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Reference, value) = False) Then
                Me.SendPropertyChanging()
                Me._Reference = value
                Me.SendPropertyChanged("Reference")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Due Date]", Storage:="_Due_Date", DbType:="Date")> _
    Public Property Due_Date() As System.Nullable(Of Date)
        Get
            Return Me._Due_Date
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Due_Date.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Due_Date = value
                Me.SendPropertyChanged("Due_Date")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(MAX) lets the name and both address columns below hold long text, unlike the
    ''' 50-character columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Business Name]", Storage:="_Business_Name", DbType:="VarChar(MAX)")> _
    Public Property Business_Name() As String
        Get
            Return Me._Business_Name
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Business_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Billing Address]", Storage:="_Billing_Address", DbType:="VarChar(MAX)")> _
    Public Property Billing_Address() As String
        Get
            Return Me._Billing_Address
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Billing_Address, value) = False) Then
                Me.SendPropertyChanging()
                Me._Billing_Address = value
                Me.SendPropertyChanged("Billing_Address")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Shipping Address]", Storage:="_Shipping_Address", DbType:="VarChar(MAX)")> _
    Public Property Shipping_Address() As String
        Get
            Return Me._Shipping_Address
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Shipping_Address, value) = False) Then
                Me.SendPropertyChanging()
                Me._Shipping_Address = value
                Me.SendPropertyChanged("Shipping_Address")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")> _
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

    ''' <summary>
    ''' Advance is kept as text of up to 50 characters rather than as a number like the totals
    ''' below, so any arithmetic on it needs a parse first.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Advance", DbType:="VarChar(50)")> _
    Public Property Advance() As String
        Get
            Return Me._Advance
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Advance, value) = False) Then
                Me.SendPropertyChanging()
                Me._Advance = value
                Me.SendPropertyChanged("Advance")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column name contains dots and spaces. That is why the Name argument is bracketed and the
    ''' property uses underscores in their place.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Eco. Ope. GSTTin]", Storage:="_Eco__Ope__GSTTin", DbType:="VarChar(MAX)")> _
    Public Property Eco__Ope__GSTTin() As String
        Get
            Return Me._Eco__Ope__GSTTin
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Eco__Ope__GSTTin, value) = False) Then
                Me.SendPropertyChanging()
                Me._Eco__Ope__GSTTin = value
                Me.SendPropertyChanged("Eco__Ope__GSTTin")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Eco. Merchant Id]", Storage:="_Eco__Merchant_Id", DbType:="VarChar(MAX)")> _
    Public Property Eco__Merchant_Id() As String
        Get
            Return Me._Eco__Merchant_Id
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Eco__Merchant_Id, value) = False) Then
                Me.SendPropertyChanging()
                Me._Eco__Merchant_Id = value
                Me.SendPropertyChanged("Eco__Merchant_Id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The totals from here through Grand_Total are SQL Float columns held as nullable Double. A
    ''' value such as 0.1 is stored as a binary approximation, so sums may differ in the last
    ''' digits.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")> _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Double equality makes 5.0 replaced by 5.0 raise nothing, while 5.0 replaced by
            ' Nothing raises both events. NaN replaced by NaN also counts as unchanged.
            If (Me._Total_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Taxable]", Storage:="_Total_Taxable", DbType:="Float")> _
    Public Property Total_Taxable() As System.Nullable(Of Double)
        Get
            Return Me._Total_Taxable
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Taxable.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Taxable = value
                Me.SendPropertyChanged("Total_Taxable")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Tax]", Storage:="_Total_Tax", DbType:="Float")> _
    Public Property Total_Tax() As System.Nullable(Of Double)
        Get
            Return Me._Total_Tax
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Tax.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Tax = value
                Me.SendPropertyChanged("Total_Tax")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total IGST]", Storage:="_Total_IGST", DbType:="Float")> _
    Public Property Total_IGST() As System.Nullable(Of Double)
        Get
            Return Me._Total_IGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_IGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_IGST = value
                Me.SendPropertyChanged("Total_IGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total SGST]", Storage:="_Total_SGST", DbType:="Float")> _
    Public Property Total_SGST() As System.Nullable(Of Double)
        Get
            Return Me._Total_SGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_SGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_SGST = value
                Me.SendPropertyChanged("Total_SGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total CGST]", Storage:="_Total_CGST", DbType:="Float")> _
    Public Property Total_CGST() As System.Nullable(Of Double)
        Get
            Return Me._Total_CGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_CGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_CGST = value
                Me.SendPropertyChanged("Total_CGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total CESS]", Storage:="_Total_CESS", DbType:="Float")> _
    Public Property Total_CESS() As System.Nullable(Of Double)
        Get
            Return Me._Total_CESS
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_CESS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_CESS = value
                Me.SendPropertyChanged("Total_CESS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")> _
    Public Property Grand_Total() As System.Nullable(Of Double)
        Get
            Return Me._Grand_Total
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Grand_Total.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Grand_Total = value
                Me.SendPropertyChanged("Grand_Total")
            End If
        End Set
    End Property

    ''' <summary>
    ''' GST_Tin is limited to 50 characters, unlike the VarChar(MAX) Eco. Ope. GSTTin column above.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[GST Tin]", Storage:="_GST_Tin", DbType:="VarChar(50)")> _
    Public Property GST_Tin() As String
        Get
            Return Me._GST_Tin
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._GST_Tin, value) = False) Then
                Me.SendPropertyChanging()
                Me._GST_Tin = value
                Me.SendPropertyChanged("GST_Tin")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Role", DbType:="VarChar(50)")> _
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Role, value) = False) Then
                Me.SendPropertyChanging()
                Me._Role = value
                Me.SendPropertyChanged("Role")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Another Float total. The class never derives it from the other totals, so keeping them
    ''' consistent is up to the code that sets them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Invoice]", Storage:="_Total_Invoice", DbType:="Float")> _
    Public Property Total_Invoice() As System.Nullable(Of Double)
        Get
            Return Me._Total_Invoice
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Invoice.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Invoice = value
                Me.SendPropertyChanged("Total_Invoice")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Brackets let the Visual Basic keyword Group serve as a member name. With no Name argument,
    ''' the column is also named Group.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Group", DbType:="Int")> _
    Public Property [Group]() As System.Nullable(Of Integer)
        Get
            Return Me._Group
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Group.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Group = value
                Me.SendPropertyChanged("Group")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Month is stored as text while Year below is an Int, so filtering by period compares a string
    ''' and a number separately.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Month", DbType:="VarChar(50)")> _
    Public Property Month() As String
        Get
            Return Me._Month
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Month, value) = False) Then
                Me.SendPropertyChanging()
                Me._Month = value
                Me.SendPropertyChanged("Month")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Year", DbType:="Int")> _
    Public Property Year() As System.Nullable(Of Integer)
        Get
            Return Me._Year
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Year.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Year = value
                Me.SendPropertyChanged("Year")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised by SendPropertyChanging with the shared empty-name arguments.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised by SendPropertyChanged with the name of the property that changed.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called from every setter before the field is written. It is Overridable so a derived class
    ''' can add work ahead of each change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the hidden delegate field Visual Basic generates for the event.
        ' It is Nothing while no handler is attached, and then nothing is raised.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Receives the property name from each setter, after the field already holds the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            ' A new arguments object is created for each raise, and only when a handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class
