' Maps each row of the dbo.[Quotation] table to one LINQ to SQL object, with one property per
' column and the column's SQL type given in its Column attribute. Every setter follows the same
' sequence: compare the new value with the stored field, and only when they differ raise
' PropertyChanging, assign the field, then raise PropertyChanged with the property's name. The two
' Send methods at the end are the only places events are raised, and one shared empty argument
' object serves every PropertyChanging call. The class computes and checks nothing; it stores
' whatever header and total values it is given.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.[Quotation]")>
Public Class Quotation
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' The Storage strings in the Column attributes name these fields, so LINQ to SQL fills them
    ''' directly when it loads a row and skips the setters, and loading raises no change events. A
    ''' renamed field needs its Storage string renamed too, because that string is the only link.
    ''' </summary>
    Private _id As Integer
    ''' <summary>
    ''' _Invoice_ID holds the value exposed as Quotation_ID and stored in the [Quotation ID] column;
    ''' the field, property and column names all differ, and only the Storage string ties them
    ''' together.
    ''' </summary>
    Private _Invoice_ID As String
    Private _Invoice_Date As Nullable(Of Date)
    Private _Reference As String
    Private _Due_Date As Nullable(Of Date)
    Private _Business_Name As String
    Private _Billing_Address As String
    Private _Shipping_Address As String
    Private _Company_Code As Nullable(Of Integer)
    Private _Advance As String
    Private _Eco__Ope__GSTTin As String
    Private _Eco__Merchant_Id As String
    ''' <summary>
    ''' Nothing in any Nullable field stands for SQL NULL, so a new object starts with every total
    ''' as NULL rather than zero.
    ''' </summary>
    Private _Total_Discount As Nullable(Of Double)
    Private _Total_Taxable As Nullable(Of Double)
    Private _Total_Tax As Nullable(Of Double)
    Private _Total_IGST As Nullable(Of Double)
    Private _Total_SGST As Nullable(Of Double)
    Private _Total_CGST As Nullable(Of Double)
    Private _Total_CESS As Nullable(Of Double)
    Private _Grand_Total As Nullable(Of Double)
    Private _GST_Tin As String
    Private _Role As String
    Private _Total_Invoice As Nullable(Of Double)
    Private _Group As Nullable(Of Integer)
    Private _Month As String
    Private _Year As Nullable(Of Integer)

    ''' <summary>
    ''' One instance serves every PropertyChanging call, so no object is allocated per change; its
    ''' property name is empty, so listeners learn that the object is about to change but not which
    ''' property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Leaves every field at its default: id is 0, and every string and Nullable field is Nothing,
    ''' so an unsaved quotation would be inserted with NULL in each nullable column.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' SQL Server generates the identity value on insert; AutoSync.OnInsert makes LINQ to SQL read
    ''' it back into _id after SubmitChanges, so id stays 0 on a new object until it is saved. As
    ''' the primary key, it is the value updates and deletes locate the row by.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(value As Integer)
            ' A plain Integer comparison is enough because id cannot be Nothing; setting the same
            ' number again raises no events.
            If Me._id <> value Then
                ' PropertyChanging must fire before the field is overwritten, because a change
                ' tracker listening to it copies the object's current values at that moment.
                ' Raising it after the assignment would record the new value as the original.
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Column names with spaces are written in square brackets so SQL Server reads them as one
    ''' identifier; without a Name, the column name would default to the property name.
    ''' </summary>
    <Column(Name:="[Quotation ID]", Storage:="_Invoice_ID", DbType:="varchar(50)")>
    Public Property Quotation_ID() As String
        Get
            Return Me._Invoice_ID
        End Get
        Set(value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally and
            ' case-sensitively. Changing "abc" to "ABC" counts as a change, and so does changing
            ' Nothing to an empty string, which turns a stored NULL into an empty string.
            If String.Equals(Me._Invoice_ID, value) = False Then
                Me.SendPropertyChanging()
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Quotation_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The date column keeps only the day, but the comparison below uses the full Date value
    ''' including time of day. A value that differs only in its time therefore counts as a change,
    ''' even though the saved column stays the same.
    ''' </summary>
    <Column(Name:="[Quotation Date]", Storage:="_Invoice_Date", DbType:="date")>
    Public Property Quotation_Date() As Nullable(Of Date)
        Get
            Return Me._Invoice_Date
        End Get
        Set(value As Nullable(Of Date))
            ' Nullable.Equals treats two Nothing values as equal and Nothing versus a date as
            ' unequal, so clearing a date that was set raises both events and saves NULL.
            If Me._Invoice_Date.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Invoice_Date = value
                Me.SendPropertyChanged("Quotation_Date")
            End If
        End Set
    End Property

    <Column(Storage:="_Reference", DbType:="varchar(50)")>
    Public Property Reference() As String
        Get
            Return Me._Reference
        End Get
        Set(value As String)
            If String.Equals(Me._Reference, value) = False Then
                Me.SendPropertyChanging()
                Me._Reference = value
                Me.SendPropertyChanged("Reference")
            End If
        End Set
    End Property

    <Column(Name:="[Due Date]", Storage:="_Due_Date", DbType:="Date")>
    Public Property Due_Date() As Nullable(Of Date)
        Get
            Return Me._Due_Date
        End Get
        Set(value As Nullable(Of Date))
            If Me._Due_Date.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Due_Date = value
                Me.SendPropertyChanged("Due_Date")
            End If
        End Set
    End Property

    <Column(Name:="[Business Name]", Storage:="_Business_Name", DbType:="VarChar(MAX)")>
    Public Property Business_Name() As String
        Get
            Return Me._Business_Name
        End Get
        Set(value As String)
            If String.Equals(Me._Business_Name, value) = False Then
                Me.SendPropertyChanging()
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If
        End Set
    End Property

    <Column(Name:="[Billing Address]", Storage:="_Billing_Address", DbType:="VarChar(MAX)")>
    Public Property Billing_Address() As String
        Get
            Return Me._Billing_Address
        End Get
        Set(value As String)
            If String.Equals(Me._Billing_Address, value) = False Then
                Me.SendPropertyChanging()
                Me._Billing_Address = value
                Me.SendPropertyChanged("Billing_Address")
            End If
        End Set
    End Property

    <Column(Name:="[Shipping Address]", Storage:="_Shipping_Address", DbType:="VarChar(MAX)")>
    Public Property Shipping_Address() As String
        Get
            Return Me._Shipping_Address
        End Get
        Set(value As String)
            If String.Equals(Me._Shipping_Address, value) = False Then
                Me.SendPropertyChanging()
                Me._Shipping_Address = value
                Me.SendPropertyChanged("Shipping_Address")
            End If
        End Set
    End Property

    ''' <summary>
    ''' No association attribute accompanies this integer, so LINQ to SQL loads no related object
    ''' for it; it holds only the number.
    ''' </summary>
    <Column(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>
    Public Property Company_Code() As Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(value As Nullable(Of Integer))
            If Me._Company_Code.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    <Column(Storage:="_Advance", DbType:="VarChar(50)")>
    Public Property Advance() As String
        Get
            Return Me._Advance
        End Get
        Set(value As String)
            If String.Equals(Me._Advance, value) = False Then
                Me.SendPropertyChanging()
                Me._Advance = value
                Me.SendPropertyChanged("Advance")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Dots in the column name become double underscores in the property name. The string passed to
    ''' SendPropertyChanged must match the property name exactly, because listeners compare against
    ''' that text.
    ''' </summary>
    <Column(Name:="[Eco. Ope. GSTTin]", Storage:="_Eco__Ope__GSTTin", DbType:="VarChar(MAX)")>
    Public Property Eco__Ope__GSTTin() As String
        Get
            Return Me._Eco__Ope__GSTTin
        End Get
        Set(value As String)
            If String.Equals(Me._Eco__Ope__GSTTin, value) = False Then
                Me.SendPropertyChanging()
                Me._Eco__Ope__GSTTin = value
                Me.SendPropertyChanged("Eco__Ope__GSTTin")
            End If
        End Set
    End Property

    <Column(Name:="[Eco. Merchant Id]", Storage:="_Eco__Merchant_Id", DbType:="VarChar(MAX)")>
    Public Property Eco__Merchant_Id() As String
        Get
            Return Me._Eco__Merchant_Id
        End Get
        Set(value As String)
            If String.Equals(Me._Eco__Merchant_Id, value) = False Then
                Me.SendPropertyChanging()
                Me._Eco__Merchant_Id = value
                Me.SendPropertyChanged("Eco__Merchant_Id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Float maps to SQL Server's 8-byte float, which matches Double. Nullable(Of Double).Equals
    ''' uses Double.Equals, so NaN equals NaN and reassigning NaN raises no events, while 0.1 + 0.2
    ''' and 0.3 are unequal and count as a change.
    ''' </summary>
    <Column(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>
    Public Property Total_Discount() As Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set(value As Nullable(Of Double))
            If Me._Total_Discount.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property

    <Column(Name:="[Total Taxable]", Storage:="_Total_Taxable", DbType:="Float")>
    Public Property Total_Taxable() As Nullable(Of Double)
        Get
            Return Me._Total_Taxable
        End Get
        Set(value As Nullable(Of Double))
            If Me._Total_Taxable.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Total_Taxable = value
                Me.SendPropertyChanged("Total_Taxable")
            End If
        End Set
    End Property

    <Column(Name:="[Total Tax]", Storage:="_Total_Tax", DbType:="Float")>
    Public Property Total_Tax() As Nullable(Of Double)
        Get
            Return Me._Total_Tax
        End Get
        Set(value As Nullable(Of Double))
            If Me._Total_Tax.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Total_Tax = value
                Me.SendPropertyChanged("Total_Tax")
            End If
        End Set
    End Property

    <Column(Name:="[Total IGST]", Storage:="_Total_IGST", DbType:="Float")>
    Public Property Total_IGST() As Nullable(Of Double)
        Get
            Return Me._Total_IGST
        End Get
        Set(value As Nullable(Of Double))
            If Me._Total_IGST.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Total_IGST = value
                Me.SendPropertyChanged("Total_IGST")
            End If
        End Set
    End Property

    <Column(Name:="[Total SGST]", Storage:="_Total_SGST", DbType:="Float")>
    Public Property Total_SGST() As Nullable(Of Double)
        Get
            Return Me._Total_SGST
        End Get
        Set(value As Nullable(Of Double))
            If Me._Total_SGST.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Total_SGST = value
                Me.SendPropertyChanged("Total_SGST")
            End If
        End Set
    End Property

    <Column(Name:="[Total CGST]", Storage:="_Total_CGST", DbType:="Float")>
    Public Property Total_CGST() As Nullable(Of Double)
        Get
            Return Me._Total_CGST
        End Get
        Set(value As Nullable(Of Double))
            If Me._Total_CGST.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Total_CGST = value
                Me.SendPropertyChanged("Total_CGST")
            End If
        End Set
    End Property

    <Column(Name:="[Total CESS]", Storage:="_Total_CESS", DbType:="Float")>
    Public Property Total_CESS() As Nullable(Of Double)
        Get
            Return Me._Total_CESS
        End Get
        Set(value As Nullable(Of Double))
            If Me._Total_CESS.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Total_CESS = value
                Me.SendPropertyChanged("Total_CESS")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter stores whatever total it receives; nothing in this class adds Total_Taxable,
    ''' Total_Tax or the other totals to derive Grand_Total, so callers keep them consistent.
    ''' </summary>
    <Column(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")>
    Public Property Grand_Total() As Nullable(Of Double)
        Get
            Return Me._Grand_Total
        End Get
        Set(value As Nullable(Of Double))
            If Me._Grand_Total.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Grand_Total = value
                Me.SendPropertyChanged("Grand_Total")
            End If
        End Set
    End Property

    <Column(Name:="[GST Tin]", Storage:="_GST_Tin", DbType:="VarChar(50)")>
    Public Property GST_Tin() As String
        Get
            Return Me._GST_Tin
        End Get
        Set(value As String)
            If String.Equals(Me._GST_Tin, value) = False Then
                Me.SendPropertyChanging()
                Me._GST_Tin = value
                Me.SendPropertyChanged("GST_Tin")
            End If
        End Set
    End Property

    <Column(Storage:="_Role", DbType:="VarChar(50)")>
    Public Property Role() As String
        Get
            Return Me._Role
        End Get
        Set(value As String)
            If String.Equals(Me._Role, value) = False Then
                Me.SendPropertyChanging()
                Me._Role = value
                Me.SendPropertyChanged("Role")
            End If
        End Set
    End Property

    <Column(Name:="[Total Invoice]", Storage:="_Total_Invoice", DbType:="Float")>
    Public Property Total_Invoice() As Nullable(Of Double)
        Get
            Return Me._Total_Invoice
        End Get
        Set(value As Nullable(Of Double))
            If Me._Total_Invoice.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Total_Invoice = value
                Me.SendPropertyChanged("Total_Invoice")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Group is a VB keyword, so the property name is bracketed. The brackets are not part of the
    ''' name, which is why the event string is plain "Group".
    ''' </summary>
    <Column(Storage:="_Group", DbType:="Int")>
    Public Property [Group]() As Nullable(Of Integer)
        Get
            Return Me._Group
        End Get
        Set(value As Nullable(Of Integer))
            If Me._Group.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Group = value
                Me.SendPropertyChanged("Group")
            End If
        End Set
    End Property

    <Column(Storage:="_Month", DbType:="VarChar(50)")>
    Public Property Month() As String
        Get
            Return Me._Month
        End Get
        Set(value As String)
            If String.Equals(Me._Month, value) = False Then
                Me.SendPropertyChanging()
                Me._Month = value
                Me.SendPropertyChanged("Month")
            End If
        End Set
    End Property

    <Column(Storage:="_Year", DbType:="Int")>
    Public Property Year() As Nullable(Of Integer)
        Get
            Return Me._Year
        End Get
        Set(value As Nullable(Of Integer))
            If Me._Year.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Year = value
                Me.SendPropertyChanged("Year")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable so a derived class can add work to every pre-change notification; each setter
    ''' calls it once per actual change.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field VB creates for the event; it is Nothing
        ' while no handler is attached, and in that case nothing is raised.
        If PropertyChangingEvent IsNot Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Creates a new argument object per call that carries the given name, so a listener can tell
    ''' which property changed. Setters call it only after the field holds the new value, so
    ''' handlers that read the property see the updated data.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
