' Maps each row of the dbo.[Sale_Invoice_Return] table to one object that LINQ to SQL can query,
' insert and update. Each object holds party names and addresses as text, invoice and due dates, a
' discount and per-tax totals, grand and invoice totals, a month and year, and a credit note
' number. Every column property wraps a private field named in its Storage setting. Every setter
' follows the same order: compare, raise PropertyChanging, assign, raise PropertyChanged. The two
' protected Send methods at the end are the only place either event is raised, and the
' DataContext's change tracker and any data bindings depend on them.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Bracketing the table name keeps it a valid quoted identifier in generated SQL; a DataContext
''' reaches the rows through GetTable(Of Sale_Invoice_Return).
''' </summary>
<Table(Name:="dbo.[Sale_Invoice_Return]")>
Public Class Sale_Invoice_Return
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' A single shared instance with an empty property name is reused for every PropertyChanging
    ''' notification on every object of this class, so handlers learn that something is about to
    ''' change but not which property; the change tracker needs no more than that.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    ''' <summary>
    ''' LINQ to SQL writes these fields directly through each Column's Storage name when rows are
    ''' loaded, so materializing a row goes around the setters and raises no events.
    ''' </summary>
    Private _id As Integer
    Private _Invoice_ID As String

    ''' <summary>
    ''' Nullable value fields stand for SQL NULL as Nothing; a newly constructed object has all of
    ''' them, and all strings, as Nothing, which inserts NULLs unless they are set first.
    ''' </summary>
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
    Private _CreditNoteNo As String
    ''' <summary>
    ''' The database assigns this key: IsDbGenerated leaves it out of INSERT statements, and
    ''' AutoSync.OnInsert reads the new identity back into _id after SubmitChanges, so a new object
    ''' reads 0 until it has been submitted.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id As Integer
        Get
            Return Me._id
        End Get
        Set(value As Integer)
            ' A plain <> comparison is enough here because an Integer field can never be Nothing.
            If ((Me._id <> value)) Then
                ' PropertyChanging must fire before the field is overwritten, because the
                ' DataContext copies the object's original values on this event; an edit made
                ' without it would not be detected as an update when changes are submitted.
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Column names containing spaces, such as Invoice ID, are bracketed so the generated SQL
    ''' quotes them, while the property name uses underscores in place of the spaces.
    ''' </summary>
    <Column(Name:="[Invoice ID]", Storage:="_Invoice_ID", DbType:="VarChar(50)")>
    Public Property Invoice_ID As String
        Get
            Return Me._Invoice_ID
        End Get
        Set(value As String)
            ' Shared String.Equals treats two Nothing values as equal and Nothing against text as
            ' different, so clearing a field that is already Nothing raises no events; an empty
            ' string and Nothing still count as different values.
            If ((String.Equals(Me._Invoice_ID, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Invoice_ID")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The SQL Date type holds only a calendar day, so any time of day carried by the assigned
    ''' value is not kept in the database.
    ''' </summary>
    <Column(Name:="[Invoice Date]", Storage:="_Invoice_Date", DbType:="Date")>
    Public Property Invoice_Date As Nullable(Of Date)
        Get
            Return Me._Invoice_Date
        End Get
        Set(value As Nullable(Of Date))
            ' Nullable Equals compares both the has-value flag and the value, so moving from
            ' Nothing to a date is a change while assigning Nothing over Nothing is not.
            If (Me._Invoice_Date.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_Date = value
                Me.SendPropertyChanged("Invoice_Date")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Without a Name setting, the column name is the same as the property name.
    ''' </summary>
    <Column(Storage:="_Reference", DbType:="VarChar(50)")>
    Public Property Reference As String
        Get
            Return Me._Reference
        End Get
        Set(value As String)
            If ((String.Equals(Me._Reference, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Reference = value
                Me.SendPropertyChanged("Reference")
            End If

        End Set
    End Property

    <Column(Name:="[Due Date]", Storage:="_Due_Date", DbType:="Date")>
    Public Property Due_Date As Nullable(Of Date)
        Get
            Return Me._Due_Date
        End Get
        Set(value As Nullable(Of Date))
            If (Me._Due_Date.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Due_Date = value
                Me.SendPropertyChanged("Due_Date")
            End If

        End Set
    End Property

    ''' <summary>
    ''' VarChar(MAX) sets no practical length limit; the VarChar(50) columns are different, and
    ''' since no setter checks length, longer strings for those are rejected by the server only when
    ''' changes are submitted.
    ''' </summary>
    <Column(Name:="[Business Name]", Storage:="_Business_Name", DbType:="VarChar(MAX)")>
    Public Property Business_Name As String
        Get
            Return Me._Business_Name
        End Get
        Set(value As String)
            If ((String.Equals(Me._Business_Name, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Business_Name = value
                Me.SendPropertyChanged("Business_Name")
            End If

        End Set
    End Property

    <Column(Name:="[Billing Address]", Storage:="_Billing_Address", DbType:="VarChar(MAX)")>
    Public Property Billing_Address As String
        Get
            Return Me._Billing_Address
        End Get
        Set(value As String)
            If ((String.Equals(Me._Billing_Address, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Billing_Address = value
                Me.SendPropertyChanged("Billing_Address")
            End If

        End Set
    End Property

    <Column(Name:="[Shipping Address]", Storage:="_Shipping_Address", DbType:="VarChar(MAX)")>
    Public Property Shipping_Address As String
        Get
            Return Me._Shipping_Address
        End Get
        Set(value As String)
            If ((String.Equals(Me._Shipping_Address, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Shipping_Address = value
                Me.SendPropertyChanged("Shipping_Address")
            End If

        End Set
    End Property

    <Column(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>
    Public Property Company_Code As Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If

        End Set
    End Property

    <Column(Storage:="_Advance", DbType:="VarChar(50)")>
    Public Property Advance As String
        Get
            Return Me._Advance
        End Get
        Set(value As String)
            If ((String.Equals(Me._Advance, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Advance = value
                Me.SendPropertyChanged("Advance")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The dots and spaces in this column name become double underscores in the property and field
    ''' names; the string passed to SendPropertyChanged must match the property name, not the column
    ''' name.
    ''' </summary>
    <Column(Name:="[Eco. Ope. GSTTin]", Storage:="_Eco__Ope__GSTTin", DbType:="VarChar(MAX)")>
    Public Property Eco__Ope__GSTTin As String
        Get
            Return Me._Eco__Ope__GSTTin
        End Get
        Set(value As String)
            If ((String.Equals(Me._Eco__Ope__GSTTin, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Eco__Ope__GSTTin = value
                Me.SendPropertyChanged("Eco__Ope__GSTTin")
            End If

        End Set
    End Property

    <Column(Name:="[Eco. Merchant Id]", Storage:="_Eco__Merchant_Id", DbType:="VarChar(MAX)")>
    Public Property Eco__Merchant_Id As String
        Get
            Return Me._Eco__Merchant_Id
        End Get
        Set(value As String)
            If ((String.Equals(Me._Eco__Merchant_Id, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Eco__Merchant_Id = value
                Me.SendPropertyChanged("Eco__Merchant_Id")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Float columns map to Double, so totals carry binary rounding: 0.1 + 0.2 gives
    ''' 0.30000000000000004, which the exact comparison in the setter treats as different from 0.3
    ''' and reports as a change.
    ''' </summary>
    <Column(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>
    Public Property Total_Discount As Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set(value As Nullable(Of Double))
            ' Double equality here counts NaN as equal to NaN, so assigning NaN twice in a row
            ' raises the events only the first time.
            If (Me._Total_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If

        End Set
    End Property

    <Column(Name:="[Total Taxable]", Storage:="_Total_Taxable", DbType:="Float")>
    Public Property Total_Taxable As Nullable(Of Double)
        Get
            Return Me._Total_Taxable
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Total_Taxable.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Taxable = value
                Me.SendPropertyChanged("Total_Taxable")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The class stores each total exactly as given; it does not add Total_IGST, Total_SGST,
    ''' Total_CGST and Total_CESS into Total_Tax or derive Grand_Total, so callers must keep these
    ''' values consistent themselves.
    ''' </summary>
    <Column(Name:="[Total Tax]", Storage:="_Total_Tax", DbType:="Float")>
    Public Property Total_Tax As Nullable(Of Double)
        Get
            Return Me._Total_Tax
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Total_Tax.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Tax = value
                Me.SendPropertyChanged("Total_Tax")
            End If

        End Set
    End Property

    <Column(Name:="[Total IGST]", Storage:="_Total_IGST", DbType:="Float")>
    Public Property Total_IGST As Nullable(Of Double)
        Get
            Return Me._Total_IGST
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Total_IGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_IGST = value
                Me.SendPropertyChanged("Total_IGST")
            End If

        End Set
    End Property

    <Column(Name:="[Total SGST]", Storage:="_Total_SGST", DbType:="Float")>
    Public Property Total_SGST As Nullable(Of Double)
        Get
            Return Me._Total_SGST
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Total_SGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_SGST = value
                Me.SendPropertyChanged("Total_SGST")
            End If

        End Set
    End Property

    <Column(Name:="[Total CGST]", Storage:="_Total_CGST", DbType:="Float")>
    Public Property Total_CGST As Nullable(Of Double)
        Get
            Return Me._Total_CGST
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Total_CGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_CGST = value
                Me.SendPropertyChanged("Total_CGST")
            End If

        End Set
    End Property

    <Column(Name:="[Total CESS]", Storage:="_Total_CESS", DbType:="Float")>
    Public Property Total_CESS As Nullable(Of Double)
        Get
            Return Me._Total_CESS
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Total_CESS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_CESS = value
                Me.SendPropertyChanged("Total_CESS")
            End If

        End Set
    End Property

    <Column(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")>
    Public Property Grand_Total As Nullable(Of Double)
        Get
            Return Me._Grand_Total
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Grand_Total.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Grand_Total = value
                Me.SendPropertyChanged("Grand_Total")
            End If

        End Set
    End Property

    <Column(Name:="[GST Tin]", Storage:="_GST_Tin", DbType:="VarChar(50)")>
    Public Property GST_Tin As String
        Get
            Return Me._GST_Tin
        End Get
        Set(value As String)
            If ((String.Equals(Me._GST_Tin, value) = False)) Then
                Me.SendPropertyChanging()
                Me._GST_Tin = value
                Me.SendPropertyChanged("GST_Tin")
            End If

        End Set
    End Property

    <Column(Storage:="_Role", DbType:="VarChar(50)")>
    Public Property Role As String
        Get
            Return Me._Role
        End Get
        Set(value As String)
            If ((String.Equals(Me._Role, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Role = value
                Me.SendPropertyChanged("Role")
            End If

        End Set
    End Property

    <Column(Name:="[Total Invoice]", Storage:="_Total_Invoice", DbType:="Float")>
    Public Property Total_Invoice As Nullable(Of Double)
        Get
            Return Me._Total_Invoice
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Total_Invoice.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Invoice = value
                Me.SendPropertyChanged("Total_Invoice")
            End If

        End Set
    End Property

    <Column(Storage:="_Group", DbType:="Int")>
    Public Property Group As Nullable(Of Integer)
        Get
            Return Me._Group
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._Group.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Group = value
                Me.SendPropertyChanged("Group")
            End If

        End Set
    End Property

    <Column(Storage:="_Month", DbType:="VarChar(50)")>
    Public Property Month As String
        Get
            Return Me._Month
        End Get
        Set(value As String)
            If ((String.Equals(Me._Month, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Month = value
                Me.SendPropertyChanged("Month")
            End If

        End Set
    End Property

    <Column(Storage:="_Year", DbType:="Int")>
    Public Property Year As Nullable(Of Integer)
        Get
            Return Me._Year
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._Year.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Year = value
                Me.SendPropertyChanged("Year")
            End If

        End Set
    End Property
    ''' <summary>
    ''' The type is declared in lowercase as varchar(255) with no Name setting, so the column is
    ''' called CreditNoteNo and holds strings up to 255 characters.
    ''' </summary>
    <Column(Storage:="_CreditNoteNo", DbType:="varchar(255)")>
    Public Property CreditNoteNo As String
        Get
            Return Me._CreditNoteNo
        End Get
        Set(value As String)
            If (String.Equals(Me._CreditNoteNo, value) = False) Then
                Me.SendPropertyChanging()
                Me._CreditNoteNo = value
                Me.SendPropertyChanged("CreditNoteNo")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Visual Basic creates a hidden PropertyChangingEvent field for this event, and
    ''' SendPropertyChanging tests that field below.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable so a derived class can add work around the notification; an override that skips
    ''' the base call would stop the change tracker from seeing edits.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' Testing the hidden delegate field first skips the raise when nothing has subscribed, as
        ' with an object never attached to a DataContext.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Each call builds new arguments carrying the literal name passed by the setter, so renaming a
    ''' property means changing that literal too, or bound controls listening for the old name stop
    ''' refreshing.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class
