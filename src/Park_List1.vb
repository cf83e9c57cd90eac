' Maps rows of the dbo.[Park_List] table to Park_List1 objects for LINQ to SQL. Each mapped
' property names its column and SQL type in a ColumnAttribute. When rows are read, LINQ to SQL
' fills the private fields directly through each attribute's Storage setting, so loading raises no
' events. Later assignments go through setters that raise PropertyChanging before the write and
' PropertyChanged after it, and only when the value really differs; a tracking DataContext and any
' bound control rely on that pair to see edits. Two read-only properties expose the [Invoice Code]
' value under other names without being mapped.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


''' <summary>
''' Ties the class to dbo.[Park_List]; the DataContext matches columns through the ColumnAttribute
''' on each property, so property names matter only where an attribute gives no Name.
''' </summary>
<Table(Name:="dbo.[Park_List]")>
Public Class Park_List1
    Implements INotifyPropertyChanging, INotifyPropertyChanged

    ''' <summary>
    ''' One instance serves every object and every setter, and it carries an empty property name, so
    ''' a PropertyChanging handler learns only that this object is about to change, not which
    ''' property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Backing field for id; like the fields below, it is named in its property's Storage setting,
    ''' so LINQ to SQL reads and writes it directly when materializing or syncing a row.
    ''' </summary>
    Private _id As Integer

    Private _Item As String

    Private _Description As String

    Private _Type As String

    Private _HSN_SAC As String

    ''' <summary>
    ''' Nullable numeric fields stand for columns that allow NULL: Nothing is written as SQL NULL,
    ''' and a NULL column comes back as Nothing, not 0.
    ''' </summary>
    Private _Quantity As System.Nullable(Of Double)

    Private __1_Rate As System.Nullable(Of Double)

    Private __1_Discount As System.Nullable(Of Double)

    Private _Total_Discount As System.Nullable(Of Double)

    Private _Taxable_Values As System.Nullable(Of Double)

    Private _CGST As System.Nullable(Of Double)

    Private _CGST_Amt_ As System.Nullable(Of Double)

    Private _SGST As System.Nullable(Of Double)

    Private _SGST_Amt_ As System.Nullable(Of Double)

    Private _IGST As System.Nullable(Of Double)

    Private _IGST_Amt_ As System.Nullable(Of Double)

    Private _CESS As System.Nullable(Of Double)

    Private _CESS_Amt_ As System.Nullable(Of Double)

    Private _Total_Amt_ As System.Nullable(Of Double)

    Private _Invoice_Code As System.Nullable(Of Integer)

    Private _Company_Code As System.Nullable(Of Integer)

    Private _Saving As System.Nullable(Of Double)

    Private _mesure As String

    Private _Salesman_ID As System.Nullable(Of Integer)

    ''' <summary>
    ''' Leaves every field at its default, so an unsaved row has id 0 and all its other columns
    ''' Nothing, which is NULL.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database assigns id as an identity; IsDbGenerated keeps it out of the INSERT, and
    ''' AutoSync.OnInsert copies the generated key back into _id once SubmitChanges has inserted the
    ''' row.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            ' Plain integer comparison: assigning the current key raises neither event, so the
            ' object is not marked as changed.
            If ((Me._id = value) _
                        = False) Then
                ' The changing event has to fire before the field is written, because LINQ to SQL
                ' takes its copy of the original values when it sees this event; writing first
                ' would leave the new value in that copy, and the update could go undetected.
                Me.SendPropertyChanging()
                Me._id = value
                ' The string must match the property name exactly, since bound controls and other
                ' listeners find the property by this name.
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")> _
    Public Property Item() As String
        Get
            Return Me._Item
        End Get
        Set(ByVal value As String)
            ' Shared String.Equals is ordinal, case-sensitive and accepts Nothing on either side:
            ' "Bolt" to "bolt" fires both events, Nothing to Nothing fires none, and Nothing to an
            ' empty string counts as a change.
            If (String.Equals(Me._Item, value) = False) Then
                Me.SendPropertyChanging()
                Me._Item = value
                Me.SendPropertyChanged("Item")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")> _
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
    ''' Name gives the real column [HSN/SAC], which no identifier can spell; the attribute, not the
    ''' property name, decides which column is read and written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")> _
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="float")> _
    Public Property Quantity() As System.Nullable(Of Double)
        Get
            Return Me._Quantity
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Nullable(Of Double).Equals treats two Nothing values as equal and Nothing against 0
            ' as different, so clearing a quantity of 0 to Nothing raises both events. Double
            ' equality is exact: 2.0 and 2.0000001 differ, while NaN equals NaN, so assigning NaN
            ' twice fires only the first time.
            If (Me._Quantity.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Quantity = value
                Me.SendPropertyChanged("Quantity")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The column [1/Rate] cannot be an identifier, so the property is _1_Rate and its field adds
    ''' one more leading underscore as __1_Rate.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="float")> _
    Public Property _1_Rate() As System.Nullable(Of Double)
        Get
            Return Me.__1_Rate
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me.__1_Rate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Rate = value
                Me.SendPropertyChanged("_1_Rate")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as _1_Rate; the column, property and Storage field names must stay in step, or
    ''' the mapping cannot find its field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="float")> _
    Public Property _1_Discount() As System.Nullable(Of Double)
        Get
            Return Me.__1_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me.__1_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me.__1_Discount = value
                Me.SendPropertyChanged("_1_Discount")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Total_Discount is stored exactly as given; nothing in this class derives it from _1_Discount
    ''' or Quantity, so callers keep these figures consistent.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="float")> _
    Public Property Total_Discount() As System.Nullable(Of Double)
        Get
            Return Me._Total_Discount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Discount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Discount = value
                Me.SendPropertyChanged("Total_Discount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="float")> _
    Public Property Taxable_Values() As System.Nullable(Of Double)
        Get
            Return Me._Taxable_Values
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Taxable_Values.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Taxable_Values = value
                Me.SendPropertyChanged("Taxable_Values")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each rate column has its own amount column after it, and the class keeps them independent:
    ''' changing CGST leaves CGST_Amt_ as it was and raises events only for CGST.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="float")> _
    Public Property CGST() As System.Nullable(Of Double)
        Get
            Return Me._CGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CGST = value
                Me.SendPropertyChanged("CGST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The trailing underscore stands in for the dot in [CGST Amt.]; SGST_Amt_, IGST_Amt_,
    ''' CESS_Amt_ and Total_Amt_ follow the same rule.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="float")> _
    Public Property CGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CGST_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CGST_Amt_ = value
                Me.SendPropertyChanged("CGST_Amt_")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="float")> _
    Public Property SGST() As System.Nullable(Of Double)
        Get
            Return Me._SGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._SGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SGST = value
                Me.SendPropertyChanged("SGST")
            End If
        End Set
    End Property

    ''' <summary>
    ''' DbType reads Float here and float elsewhere; SQL type names ignore case, so both describe
    ''' the same double-precision column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")> _
    Public Property SGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._SGST_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._SGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._SGST_Amt_ = value
                Me.SendPropertyChanged("SGST_Amt_")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")> _
    Public Property IGST() As System.Nullable(Of Double)
        Get
            Return Me._IGST
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._IGST.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IGST = value
                Me.SendPropertyChanged("IGST")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")> _
    Public Property IGST_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._IGST_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._IGST_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._IGST_Amt_ = value
                Me.SendPropertyChanged("IGST_Amt_")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")> _
    Public Property CESS() As System.Nullable(Of Double)
        Get
            Return Me._CESS
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CESS.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CESS = value
                Me.SendPropertyChanged("CESS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")> _
    Public Property CESS_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._CESS_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._CESS_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CESS_Amt_ = value
                Me.SendPropertyChanged("CESS_Amt_")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Total_Amt_ is stored, not computed, so the setter accepts a total that disagrees with the
    ''' amounts above it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")> _
    Public Property Total_Amt_() As System.Nullable(Of Double)
        Get
            Return Me._Total_Amt_
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Total_Amt_.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Total_Amt_ = value
                Me.SendPropertyChanged("Total_Amt_")
            End If
        End Set
    End Property

    ''' <summary>
    ''' An int column held as Nullable(Of Integer); Invoice_ID and InSales further down return this
    ''' same field.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice Code]", Storage:="_Invoice_Code", DbType:="int")> _
    Public Property Invoice_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nothing to 5 or 5 to Nothing counts as a change; 5 to 5 does not.
            If (Me._Invoice_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_Code = value
                Me.SendPropertyChanged("Invoice_Code")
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

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Saving", DbType:="float")> _
    Public Property Saving() As System.Nullable(Of Double)
        Get
            Return Me._Saving
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Saving.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Saving = value
                Me.SendPropertyChanged("Saving")
            End If
        End Set
    End Property

    ''' <summary>
    ''' With no Name set, the column name comes from the property name, so renaming mesure, Saving,
    ''' CGST or any other unnamed property changes which column it maps to.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mesure", DbType:="varchar(100)")> _
    Public Property mesure() As String
        Get
            Return Me._mesure
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._mesure, value) = False) Then
                Me.SendPropertyChanging()
                Me._mesure = value
                Me.SendPropertyChanged("mesure")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Salesman_ID", DbType:="Int")> _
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
    ''' [Invoice Code] holds the id of the Park row the line belongs to; these names read it.
    ''' </summary>
    Public ReadOnly Property Invoice_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
    End Property

    ''' <summary>
    ''' Another unmapped alias of _Invoice_Code; neither alias has a setter or raises its own
    ''' notification, so a listener bound to Invoice_ID or InSales is not told when Invoice_Code
    ''' changes.
    ''' </summary>
    Public ReadOnly Property InSales() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Code
        End Get
    End Property

    ''' <summary>
    ''' Raised by SendPropertyChanging; a DataContext that tracks this object subscribes to it.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    ''' <summary>
    ''' Raised after each real change with the property's name, for data binding and other
    ''' listeners.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' PropertyChangingEvent is the hidden delegate field that Visual Basic creates for the event,
    ''' and it is Nothing until a handler is added. Overridable, so a subclass can add work before
    ''' each write.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new args object is built on each call because it carries the name; an override that stops
    ''' raising the event leaves bound controls stale.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
