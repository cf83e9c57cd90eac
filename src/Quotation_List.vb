' Maps each row of dbo.[Quotation_List] to one LINQ to SQL object holding a single quotation line:
' item text, quantity, rate and discount, per-tax rates with their amounts, and the line total.
' Its [Quotation ID] column is an integer held in _Invoice_Code, whereas the Quotation class maps
' a column of the same name as varchar. No association attribute connects the two classes, so
' callers do any matching. Setters use the same compare, notify-changing, assign, notify-changed
' sequence as Quotation, through this class's own Send methods.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.[Quotation_List]")>
Public Class Quotation_List
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' Column Storage strings name these fields, so LINQ to SQL writes them directly when it loads
    ''' a row and bypasses the setters and their events.
    ''' </summary>
    Private _id As Integer
    Private _Item As String
    Private _Description As String
    Private _Type As String
    Private _HSN_SAC As String
    Private _Quantity As Nullable(Of Double)
    ''' <summary>
    ''' Each of these field names is the property name, such as _1_Rate, with one more underscore in
    ''' front; the property itself starts with an underscore because a VB identifier cannot begin
    ''' with a digit.
    ''' </summary>
    Private __1_Rate As Nullable(Of Double)
    Private __1_Discount As Nullable(Of Double)
    Private _Total_Discount As Nullable(Of Double)
    Private _Taxable_Values As Nullable(Of Double)
    Private _CGST As Nullable(Of Double)
    Private _CGST_Amt_ As Nullable(Of Double)
    Private _SGST As Nullable(Of Double)
    Private _SGST_Amt_ As Nullable(Of Double)
    Private _IGST As Nullable(Of Double)
    Private _IGST_Amt_ As Nullable(Of Double)
    Private _CESS As Nullable(Of Double)
    Private _CESS_Amt_ As Nullable(Of Double)
    Private _Total_Amt_ As Nullable(Of Double)
    ''' <summary>
    ''' _Invoice_Code backs the Quotation_ID property, not a property of its own name.
    ''' </summary>
    Private _Invoice_Code As Nullable(Of Integer)
    Private _Company_Code As Nullable(Of Integer)
    Private _Last_Quantity As Nullable(Of Double)
    Private _Salesman_ID As Nullable(Of Integer)

    ''' <summary>
    ''' Shared by every PropertyChanging call in this class, with an empty name, so listeners are
    ''' told a change is coming but not which column.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Fields keep their defaults, so Quotation_ID is Nothing; a line saved without setting it gets
    ''' NULL in [Quotation ID].
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The database generates this primary key. After SubmitChanges inserts the row,
    ''' AutoSync.OnInsert copies the generated number into _id, so it reads 0 before that.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(value As Integer)
            ' Assigning the value already held raises nothing, which keeps the change tracker from
            ' seeing an edit.
            If Me._id <> value Then
                ' Fired before the assignment so a tracker can still read the old value of the
                ' line.
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(MAX) puts no practical length limit on Item, Description and Type.
    ''' </summary>
    <Column(Storage:="_Item", DbType:="VarChar(MAX)")>
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set(value As String)
            If String.Equals(Me._Item, value) = False Then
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
        Set(value As String)
            If String.Equals(Me._Description, value) = False Then
                Me.SendPropertyChanging()
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Type is a VB keyword and must be bracketed here; the event string omits the brackets so it
    ''' matches the property name listeners see.
    ''' </summary>
    <Column(Storage:="_Type", DbType:="VarChar(MAX)")>
    Public Property [Type]() As String
        Get
            Return Me._Type
        End Get
        Set(value As String)
            If String.Equals(Me._Type, value) = False Then
                Me.SendPropertyChanging()
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts a string of any length; the 50-character limit of HSN/SAC is enforced
    ''' only by the database when the row is saved.
    ''' </summary>
    <Column(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>
    Public Property HSN_SAC() As String
        Get
            Return Me._HSN_SAC
        End Get
        Set(value As String)
            If String.Equals(Me._HSN_SAC, value) = False Then
                Me.SendPropertyChanging()
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Quantity is a nullable double, so 2 and 2.0 are the same value and reassigning either raises
    ''' no events; Nothing stands for NULL.
    ''' </summary>
    <Column(Storage:="_Quantity", DbType:="float")>
    Public Property Quantity() As Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set(value As Nullable(Of Double))
            If Me._Quantity.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The slash in [1/Rate] needs the brackets to be read as part of the column name.
    ''' </summary>
    <Column(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>
    Public Property _1_Rate() As Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set(value As Nullable(Of Double))
            If Me.__1_Rate.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property

    <Column(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>
    Public Property _1_Discount() As Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set(value As Nullable(Of Double))
            If Me.__1_Discount.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored exactly as set; the class never derives Total_Discount from _1_Discount or Quantity.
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

    <Column(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>
    Public Property Taxable_Values() As Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set(value As Nullable(Of Double))
            If Me._Taxable_Values.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each tax has a rate column and a separate amount column. Setting one leaves the other
    ''' unchanged, so changing CGST from 9 to 18 keeps CGST_Amt_ at its old amount until a caller
    ''' sets it.
    ''' </summary>
    <Column(Storage:="_CGST", DbType:="Float")>
    Public Property CGST() As Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set(value As Nullable(Of Double))
            If Me._CGST.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The trailing dot in the column name appears as a trailing underscore in the property name;
    ''' the event string uses the underscore form.
    ''' </summary>
    <Column(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>
    Public Property CGST_Amt_() As Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If Me._CGST_Amt_.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property

    <Column(Storage:="_SGST", DbType:="Float")>
    Public Property SGST() As Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set(value As Nullable(Of Double))
            If Me._SGST.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property

    <Column(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>
    Public Property SGST_Amt_() As Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If Me._SGST_Amt_.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property

    <Column(Storage:="_IGST", DbType:="Float")>
    Public Property IGST() As Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set(value As Nullable(Of Double))
            If Me._IGST.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property

    <Column(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>
    Public Property IGST_Amt_() As Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If Me._IGST_Amt_.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property

    <Column(Storage:="_CESS", DbType:="Float")>
    Public Property CESS() As Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set(value As Nullable(Of Double))
            If Me._CESS.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property

    <Column(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>
    Public Property CESS_Amt_() As Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If Me._CESS_Amt_.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Holds whatever line total it receives; it is not recomputed when Taxable_Values or any tax
    ''' amount changes.
    ''' </summary>
    <Column(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>
    Public Property Total_Amt_() As Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If Me._Total_Amt_.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Integer column whose value links this line to a quotation by number only. Nullable.Equals
    ''' treats Nothing to 5 as a change and 5 to 5 as none.
    ''' </summary>
    <Column(Name:="[Quotation ID]", Storage:="_Invoice_Code", DbType:="int")>
    Public Property Quotation_ID() As Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
        Set(value As Nullable(Of Integer))
            If Me._Invoice_Code.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Invoice_Code = value
                Me.SendPropertyChanged("Quotation_ID")
            End If
        End Set
    End Property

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

    ''' <summary>
    ''' A separate column from Quantity; setting Quantity does not update Last_Quantity, or the
    ''' reverse.
    ''' </summary>
    <Column(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="float")>
    Public Property Last_Quantity() As Nullable(Of Double)
        Get
            Return Me._Last_Quantity
        End Get
        Set(value As Nullable(Of Double))
            If Me._Last_Quantity.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Last_Quantity = value
                Me.SendPropertyChanged("Last_Quantity")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no Name given, this maps to a column named Salesman_ID.
    ''' </summary>
    <Column(Storage:="_Salesman_ID", DbType:="int")>
    Public Property Salesman_ID() As Nullable(Of Integer)
        Get
            Return Me._Salesman_ID
        End Get
        Set(value As Nullable(Of Integer))
            If Me._Salesman_ID.Equals(value) = False Then
                Me.SendPropertyChanging()
                Me._Salesman_ID = value
                Me.SendPropertyChanged("Salesman_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Overridable hook run once per actual change, before the field is written; it raises nothing
    ''' when no handler is attached.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If PropertyChangingEvent IsNot Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Passes the property's name in a new argument object after the field has changed, so handlers
    ''' read the new value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
