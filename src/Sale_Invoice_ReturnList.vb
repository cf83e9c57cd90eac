' Maps each row of dbo.[Sale_Invoice_ReturnList] to an object for LINQ to SQL. A row holds item,
' description, type and HSN/SAC text, a quantity and last quantity, a rate and discount, a taxable
' value, CGST, SGST, IGST and CESS columns each paired with a matching Amt. column, a total
' amount, and invoice and company codes. It follows the same pattern as Sale_Invoice_Return: each
' setter compares, raises PropertyChanging, assigns, then raises PropertyChanged with its own
' property name. No method computes anything, and every amount is stored exactly as assigned.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' This mapping declares no association to another table, so any join on Invoice_Code or
''' Company_Code is written by comparing values in a query.
''' </summary>
<Table(Name:="dbo.[Sale_Invoice_ReturnList]")>
Public Class Sale_Invoice_ReturnList
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' The same single set of changing-event arguments with an empty name is reused, so handlers
    ''' cannot tell which property of the line is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Query results fill these fields directly through each Column's Storage name, which goes
    ''' around the setters and their events.
    ''' </summary>
    Private _id As Integer

    Private _Item As String

    Private _Description As String

    Private _Type As String

    Private _HSN_SAC As String

    ''' <summary>
    ''' Nothing stands for NULL in the column, and a new line object starts with all of these fields
    ''' unset.
    ''' </summary>
    Private _Quantity As Nullable(Of Double)

    ''' <summary>
    ''' Because the property is named _1_Rate, its field gets a second leading underscore; the
    ''' Storage string must spell __1_Rate exactly, or LINQ to SQL cannot bind the column to the
    ''' field.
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

    Private _Invoice_Code As Nullable(Of Integer)

    Private _Company_Code As Nullable(Of Integer)

    Private _Last_Quantity As Nullable(Of Double)

    ''' <summary>
    ''' IsDbGenerated keeps this key out of inserts, and AutoSync.OnInsert copies the identity back
    ''' after SubmitChanges. Until then every new line reads 0, so lines created together cannot be
    ''' told apart by id before they are submitted.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property id As Integer
        Get
            Return Me._id
        End Get
        Set(value As Integer)
            If ((Me._id <> value)) Then
                ' Raised before the assignment so a tracking DataContext can keep the old value
                ' and issue an UPDATE for this line on SubmitChanges.
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If

        End Set
    End Property

    <Column(Storage:="_Item", DbType:="VarChar(MAX)")>
    Public Property Item As String
        Get
            Return Me._Item
        End Get
        Set(value As String)
            ' String.Equals handles Nothing on either side, but Nothing and an empty string still
            ' count as different values.
            If ((String.Equals(Me._Item, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If

        End Set
    End Property

    <Column(Storage:="_Description", DbType:="VarChar(MAX)")>
    Public Property Description As String
        Get
            Return Me._Description
        End Get
        Set(value As String)
            If ((String.Equals(Me._Description, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Description = value
                Me.SendPropertyChanged("Description")
            End If

        End Set
    End Property

    <Column(Storage:="_Type", DbType:="VarChar(MAX)")>
    Public Property Type As String
        Get
            Return Me._Type
        End Get
        Set(value As String)
            If ((String.Equals(Me._Type, value) = False)) Then
                Me.SendPropertyChanging()
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If

        End Set
    End Property

    ''' <summary>
    ''' A slash cannot appear in an identifier, so the property uses an underscore while the
    ''' bracketed Name keeps the real column name HSN/SAC.
    ''' </summary>
    <Column(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>
    Public Property HSN_SAC As String
        Get
            Return Me._HSN_SAC
        End Get
        Set(value As String)
            If ((String.Equals(Me._HSN_SAC, value) = False)) Then
                Me.SendPropertyChanging()
                Me._HSN_SAC = value
                Me.SendPropertyChanged("HSN_SAC")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The DbType is lowercase float here and Float elsewhere; SQL Server type names are
    ''' case-insensitive, so both map to Double.
    ''' </summary>
    <Column(Storage:="_Quantity", DbType:="float")>
    Public Property Quantity As Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set(value As Nullable(Of Double))
            ' Nullable Equals treats Nothing and 0.0 as different, so moving an unset quantity to
            ' 0 counts as a change and raises both events.
            If (Me._Quantity.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If

        End Set
    End Property

    ''' <summary>
    ''' A Visual Basic identifier cannot begin with a digit, so the property for column 1/Rate takes
    ''' a leading underscore.
    ''' </summary>
    <Column(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>
    Public Property _1_Rate As Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set(value As Nullable(Of Double))
            If (Me.__1_Rate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If

        End Set
    End Property

    <Column(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>
    Public Property _1_Discount As Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set(value As Nullable(Of Double))
            If (Me.__1_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If

        End Set
    End Property

    ''' <summary>
    ''' Line totals are stored as given; the class does not compute Total_Discount from _1_Discount
    ''' and Quantity, or Total_Amt_ from the tax amounts, so callers must keep them consistent.
    ''' </summary>
    <Column(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>
    Public Property Total_Discount As Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Total_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If

        End Set
    End Property

    <Column(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>
    Public Property Taxable_Values As Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Taxable_Values.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If

        End Set
    End Property

    <Column(Storage:="_CGST", DbType:="Float")>
    Public Property CGST As Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set(value As Nullable(Of Double))
            If (Me._CGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If

        End Set
    End Property

    ''' <summary>
    ''' The trailing underscore stands in for the dot in CGST Amt.; each tax has one plain column
    ''' and one Amt. column, both Float.
    ''' </summary>
    <Column(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>
    Public Property CGST_Amt_ As Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If (Me._CGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If

        End Set
    End Property

    <Column(Storage:="_SGST", DbType:="Float")>
    Public Property SGST As Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set(value As Nullable(Of Double))
            If (Me._SGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If

        End Set
    End Property

    <Column(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>
    Public Property SGST_Amt_ As Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If (Me._SGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If

        End Set
    End Property

    <Column(Storage:="_IGST", DbType:="Float")>
    Public Property IGST As Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set(value As Nullable(Of Double))
            If (Me._IGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If

        End Set
    End Property

    <Column(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>
    Public Property IGST_Amt_ As Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If (Me._IGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If

        End Set
    End Property

    <Column(Storage:="_CESS", DbType:="Float")>
    Public Property CESS As Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set(value As Nullable(Of Double))
            If (Me._CESS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If

        End Set
    End Property

    <Column(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>
    Public Property CESS_Amt_ As Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If (Me._CESS_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If

        End Set
    End Property

    <Column(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>
    Public Property Total_Amt_ As Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Total_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If

        End Set
    End Property

    ''' <summary>
    ''' A nullable int with no foreign key declared in this mapping; assigning Nothing stores NULL.
    ''' </summary>
    <Column(Name:="[Invoice Code]", Storage:="_Invoice_Code", DbType:="int")>
    Public Property Invoice_Code As Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
        Set(value As Nullable(Of Integer))
            If (Me._Invoice_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_Code = value
                Me.SendPropertyChanged("Invoice_Code")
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

    ''' <summary>
    ''' Nothing in this class relates Last_Quantity to Quantity; the two columns are set
    ''' independently.
    ''' </summary>
    <Column(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="float")>
    Public Property Last_Quantity As Nullable(Of Double)
        Get
            Return Me._Last_Quantity
        End Get
        Set(value As Nullable(Of Double))
            If (Me._Last_Quantity.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Last_Quantity = value
                Me.SendPropertyChanged("Last_Quantity")
            End If

        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Overridable as in Sale_Invoice_Return; an override must still raise the event, or tracking
    ''' stops detecting edits.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' New arguments are allocated only when a handler is attached, and the name string must
        ' match the property for bindings to refresh.
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub

End Class
