''' <summary>
''' Maps one row of the dbo.[Sale Invoice] table to an object for LINQ to SQL, with one property per
''' column for invoice identity, party and address details, tax totals and point-of-sale payment
''' figures. Each Column attribute names a private Storage field, so LINQ to SQL fills those fields
''' directly when loading rows and reads them when saving, without going through the setters. Code
''' that assigns a property does go through its setter, which compares the old and new values and,
''' only on a real change, raises PropertyChanging, stores the value, then raises PropertyChanged.
''' That pair of events lets a DataContext tracking the object notice edits and send an UPDATE on
''' SubmitChanges.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.[Sale Invoice]")> _
Public Class Sale_Invoice
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared by every instance and every setter, so raising PropertyChanging allocates nothing;
    ''' because its property name is empty, a listener cannot tell from these args which property is
    ''' about to change and has to wait for PropertyChanged to learn the name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Identity key: it stays 0 on a newly constructed invoice until LINQ to SQL inserts the row
    ''' and copies the database-generated value back here.
    ''' </summary>
    Private _id As Integer

    Private _Invoice_ID As String

    ''' <summary>
    ''' Nullable fields map to columns that allow NULL; Nothing is written as NULL and a NULL column
    ''' loads back as Nothing, which is distinct from a zero amount or a default date.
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

    ''' <summary>
    ''' These totals are stored values, not computed ones: nothing in this class keeps
    ''' Total_Taxable, Total_Tax, the IGST, SGST, CGST and CESS splits and Grand_Total consistent
    ''' with each other, so whatever code fills them must do it.
    ''' </summary>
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

    ''' <summary>
    ''' Month is kept as text while Year is an integer, so a period filter compares a string for one
    ''' and a number for the other.
    ''' </summary>
    Private _Month As String

    Private _Year As System.Nullable(Of Integer)

    Private _Salesman_ID As System.Nullable(Of Integer)

    Private _POSfinalpayment As System.Nullable(Of Double)

    Private _User_ID As System.Nullable(Of Integer)

    Private _Counter_Name As String

    Private _IsUpload As System.Nullable(Of Boolean)

    Private _OverAllDiscount As System.Nullable(Of Double)

    Private _POSOverAllDiscounnt As System.Nullable(Of Double)

    Private _RoundUpValue As System.Nullable(Of Integer)

    Private _GSTRATE As System.Nullable(Of Double)

    Private _GSTDISCOUNT As System.Nullable(Of Double)

    Private _CashAmount As System.Nullable(Of Double)

    ''' <summary>
    ''' Backs the ChangeAmount property and is linked to it only through the Storage string in the
    ''' attribute, so renaming this field means editing that string as well.
    ''' </summary>
    Private _ChangeAmout As System.Nullable(Of Double)

    ''' <summary>
    ''' No field is set, so a new invoice starts with id 0, every string Nothing and every Nullable
    ''' field without a value until it is assigned or loaded.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' IsDbGenerated keeps id out of the INSERT so the IDENTITY column supplies it, and
    ''' AutoSync.OnInsert reads the generated number back into _id once the insert succeeds.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_id", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            ' Integers compare by value, so assigning the current id again raises no events.
            If ((Me._id <> value) _
                        = True) Then

                ' PropertyChanging fires before the field is overwritten so a listener such as the
                ' DataContext change tracker can capture the original value first; raising it
                ' after the assignment would let the new value be recorded as the original.
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The bracketed Name maps to a column whose name contains a space; the setter does not check
    ''' the VarChar(50) length, so an over-long string reaches the database unchanged on submit.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Name:="[Invoice ID]", Storage:="_Invoice_ID", DbType:="VarChar(50)")> _
    Public Property Invoice_ID() As String
        Get
            Return Me._Invoice_ID
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and case-sensitive and treats Nothing and an empty string
            ' as different, so changing "inv1" to "INV1", or Nothing to "", raises both events,
            ' while assigning identical text raises none.
            If (String.Equals(Me._Invoice_ID, value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Invoice_ID")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Name:="[Invoice Date]", Storage:="_Invoice_Date", DbType:="Date")> _
    Public Property Invoice_Date() As System.Nullable(Of Date)
        Get
            Return Me._Invoice_Date
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable Equals boxes the incoming value and returns True when both sides lack a
            ' value or both hold the same date, so Nothing to Nothing is no change, while Nothing
            ' to a date, or one date to another, raises both events.
            If (Me._Invoice_Date.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_Date = value
                Me.SendPropertyChanged("Invoice_Date")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name is given, so the column name defaults to the property name Reference; renaming the
    ''' property changes which column LINQ to SQL reads and writes.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_Reference", DbType:="VarChar(50)")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Due Date]", Storage:="_Due_Date", DbType:="Date")> _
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
    ''' VarChar(MAX) places no fixed length limit on the text, unlike the VarChar(50) columns.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Name:="[Business Name]", Storage:="_Business_Name", DbType:="VarChar(MAX)")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Billing Address]", Storage:="_Billing_Address", DbType:="VarChar(MAX)")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Shipping Address]", Storage:="_Shipping_Address", DbType:="VarChar(MAX)")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")> _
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
    ''' The advance is mapped as text, not a number, so callers have to parse it before doing any
    ''' arithmetic with it.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_Advance", DbType:="VarChar(50)")> _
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
    ''' The column name contains dots and spaces, which the property name replaces with underscores;
    ''' only this Name string ties the two together.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Name:="[Eco. Ope. GSTTin]", Storage:="_Eco__Ope__GSTTin", DbType:="VarChar(MAX)")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Eco. Merchant Id]", Storage:="_Eco__Merchant_Id", DbType:="VarChar(MAX)")> _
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
    ''' Float columns map to Double, so amounts are binary floating point: adding 0.1 and 0.2 gives
    ''' 0.30000000000000004, and summed line values can differ from decimal arithmetic by tiny
    ''' fractions.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")> _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Setting 10.0 over 10.0 raises nothing, but replacing Nothing with 0.0 counts as a
            ' change because only one side holds a value.
            If (Me._Total_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Name:="[Total Taxable]", Storage:="_Total_Taxable", DbType:="Float")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Total Tax]", Storage:="_Total_Tax", DbType:="Float")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Total IGST]", Storage:="_Total_IGST", DbType:="Float")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Total SGST]", Storage:="_Total_SGST", DbType:="Float")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Total CGST]", Storage:="_Total_CGST", DbType:="Float")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Total CESS]", Storage:="_Total_CESS", DbType:="Float")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[GST Tin]", Storage:="_GST_Tin", DbType:="VarChar(50)")> _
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

    <System.Data.Linq.Mapping.Column(Storage:="_Role", DbType:="VarChar(50)")> _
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

    <System.Data.Linq.Mapping.Column(Name:="[Total Invoice]", Storage:="_Total_Invoice", DbType:="Float")> _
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
    ''' The brackets escape Group, which Visual Basic also uses as a query keyword; the column name
    ''' defaults to Group and callers still write invoice.Group.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_Group", DbType:="Int")> _
    Public Property [Group]() As System.Nullable(Of Integer)
        Get
            Return Me._Group
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Group.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Group = value
                ' The notification uses Group without brackets, matching the property name that
                ' binding code looks up.
                Me.SendPropertyChanged("Group")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_Month", DbType:="VarChar(50)")> _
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

    <System.Data.Linq.Mapping.Column(Storage:="_Year", DbType:="Int")> _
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

    <System.Data.Linq.Mapping.Column(Storage:="_Salesman_ID", DbType:="Int")> _
    Public Property Salesman_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Salesman_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Salesman_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Salesman_ID = value
                Me.SendPropertyChanged("Salesman_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The DbType is written in lower case here; SQL Server reads type names case-insensitively, so
    ''' this is the same Float mapping as the totals above.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_POSfinalpayment", DbType:="float")> _
    Public Property POSfinalpayment() As System.Nullable(Of Double)
        Get
            Return Me._POSfinalpayment
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._POSfinalpayment.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._POSfinalpayment = value
                Me.SendPropertyChanged("POSfinalpayment")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_User_ID", DbType:="int")> _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._User_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_Counter_Name", DbType:="varchar(100)")> _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Counter_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IsUpload has three states, True, False and Nothing for a NULL bit, and a Visual Basic If on
    ''' a Nothing value takes the False branch, just as it does for False.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_IsUpload", DbType:="bit")> _
    Public Property IsUpload() As System.Nullable(Of Boolean)
        Get
            Return Me._IsUpload
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._IsUpload.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IsUpload = value
                Me.SendPropertyChanged("IsUpload")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_OverAllDiscount", DbType:="float")> _
    Public Property OverAllDiscount() As System.Nullable(Of Double)
        Get
            Return Me._OverAllDiscount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._OverAllDiscount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._OverAllDiscount = value
                Me.SendPropertyChanged("OverAllDiscount")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_POSOverAllDiscounnt", DbType:="float")> _
    Public Property POSOverAllDiscounnt() As System.Nullable(Of Double)
        Get
            Return Me._POSOverAllDiscounnt
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._POSOverAllDiscounnt.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._POSOverAllDiscounnt = value
                Me.SendPropertyChanged("POSOverAllDiscounnt")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An Int column, so only whole-number rounding adjustments can be stored here, unlike the
    ''' Double amount fields.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_RoundUpValue", DbType:="int")> _
    Public Property RoundUpValue() As System.Nullable(Of Integer)
        Get
            Return Me._RoundUpValue
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._RoundUpValue.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._RoundUpValue = value
                Me.SendPropertyChanged("RoundUpValue")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_GSTRATE", DbType:="float")> _
    Public Property GSTRATE() As System.Nullable(Of Double)
        Get
            Return Me._GSTRATE
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._GSTRATE.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._GSTRATE = value
                Me.SendPropertyChanged("GSTRATE")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_GSTDISCOUNT", DbType:="float")> _
    Public Property GSTDISCOUNT() As System.Nullable(Of Double)
        Get
            Return Me._GSTDISCOUNT
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._GSTDISCOUNT.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._GSTDISCOUNT = value
                Me.SendPropertyChanged("GSTDISCOUNT")
            End If
        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_CashAmount", DbType:="float")> _
    Public Property CashAmount() As System.Nullable(Of Double)
        Get
            Return Me._CashAmount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CashAmount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CashAmount = value
                Me.SendPropertyChanged("CashAmount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Name is given, so the column is named after the property, ChangeAmount, while the Storage
    ''' string points at the field under its own spelling.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_ChangeAmout", DbType:="float")> _
    Public Property ChangeAmount() As System.Nullable(Of Double)
        Get
            Return Me._ChangeAmout
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._ChangeAmout.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._ChangeAmout = value
                ' The event carries the property name ChangeAmount rather than the field name,
                ' since binding refreshes by property name.
                Me.SendPropertyChanged("ChangeAmount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Raised just before a setter overwrites a field, always with the shared empty-name args.
    ''' </summary>
    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after a setter has stored a different value, naming the property that changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so a derived class can add work around each change; Visual Basic keeps the
    ''' handlers in the hidden PropertyChangingEvent field, which is Nothing while no handler is
    ''' attached, and then nothing is raised.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Creates new args on every call because each one carries the changed property's name; that
    ''' name must match the public property for bound controls to refresh.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
