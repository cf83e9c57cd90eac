' Maps two SQL Server tables to LINQ to SQL entity classes: invoice line items and per-code tax
' rates. Every settable property follows one setter pattern: compare the new value with the stored
' one, raise PropertyChanging, write the backing field, then raise PropertyChanged with the
' property name. A DataContext that tracks these objects relies on that order to capture original
' values. The line-item class reaches its invoice header through an EntityRef joined on
' Invoice_Code to the header's id. The rate class has no association.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

''' <summary>
''' The Name maps the class to a table whose name contains spaces, so it is bracketed; columns with
''' spaces, slashes or periods are mapped the same way through each ColumnAttribute Name.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.[Sale Invoice Item List]")>  _
Public Class Sale_Invoice_Item_List
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every PropertyChanging raise
	''' on every row, so no object is allocated per change, and handlers cannot learn from it which
	''' property is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Holds the identity key; on insert the database generates it and LINQ to SQL writes it back
	''' here.
	''' </summary>
	Private _id As Integer
	
	Private _Item As String
	
	Private _Description As String
	
	Private _Type As String
	
	Private _HSN_SAC As String
	
	Private _Quantity As System.Nullable(Of Double)
	
	''' <summary>
	''' Storage strings must match field names exactly, and each field is an underscore plus the
	''' property name, so property _1_Rate gets the field __1_Rate.
	''' </summary>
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
	
	''' <summary>
	''' Holds the header row for this line; it is read through the Sale_Invoice property and keyed
	''' by Invoice_Code.
	''' </summary>
	Private _Sale_Invoice As EntityRef(Of Sale_Invoice)
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _Last_Quantity As System.Nullable(Of Double)
	
	Private _Salesman_ID As System.Nullable(Of Integer)
	
	Private _saving As System.Nullable(Of Double)
	
	Private _GSTDiscount As System.Nullable(Of Double)
	
	Private _WithoutGSTRate_New As System.Nullable(Of Double)
	
	Private _withoutGSTTotal As System.Nullable(Of Double)
	
	Private _B2cTaxable As System.Nullable(Of Double)
	
	Private _posweight As String
	
	Private _mesure As String
	
	Private _stablerate As System.Nullable(Of Double)
	
	Private _weightfrommachine As System.Nullable(Of Boolean)
	
	Private _GujaratiName As String
	
	Private _Sell_IncludeTax As System.Nullable(Of Boolean)
	
	Public Sub New()
		MyBase.New
		' EntityRef is a structure, so this gives it its default value and no invoice is attached
		' when the object is constructed.
		Me._Sale_Invoice = CType(Nothing, EntityRef(Of Sale_Invoice))
	End Sub
	
	''' <summary>
	''' IsDbGenerated with AutoSync.OnInsert makes LINQ to SQL read the generated identity back
	''' after an insert and write it straight into _id through Storage, so the setter and its events
	''' are bypassed.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property id() As Integer
		Get
			Return Me._id
		End Get
		Set
			' An equal value returns early, so setting a property to its current value raises no
			' events.
			If ((Me._id = value)  _
						= false) Then
				' PropertyChanging must come before the field is written; a tracking DataContext
				' takes its snapshot of original values on this event, and raising it after the
				' assignment would record the new value as the original.
				Me.SendPropertyChanging
				Me._id = value
				Me.SendPropertyChanged("id")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")>  _
	Public Property Item() As String
		Get
			Return Me._Item
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side: two Nothing values are
			' equal, but Nothing and an empty string are not, so changing Nothing to "" raises
			' both events.
			If (String.Equals(Me._Item, value) = false) Then
				Me.SendPropertyChanging
				Me._Item = value
				Me.SendPropertyChanged("Item")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
	Public Property Description() As String
		Get
			Return Me._Description
		End Get
		Set
			If (String.Equals(Me._Description, value) = false) Then
				Me.SendPropertyChanging
				Me._Description = value
				Me.SendPropertyChanged("Description")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(MAX)")>  _
	Public Property Type() As String
		Get
			Return Me._Type
		End Get
		Set
			If (String.Equals(Me._Type, value) = false) Then
				Me.SendPropertyChanging
				Me._Type = value
				Me.SendPropertyChanged("Type")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column name contains a slash, which a VB identifier cannot hold, so the property is
	''' HSN_SAC and the real name is bracketed here.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC]", Storage:="_HSN_SAC", DbType:="VarChar(50)")>  _
	Public Property HSN_SAC() As String
		Get
			Return Me._HSN_SAC
		End Get
		Set
			If (String.Equals(Me._HSN_SAC, value) = false) Then
				Me.SendPropertyChanging
				Me._HSN_SAC = value
				Me.SendPropertyChanged("HSN_SAC")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Quantity", DbType:="float")>  _
	Public Property Quantity() As System.Nullable(Of Double)
		Get
			Return Me._Quantity
		End Get
		Set
			' Nullable Equals treats two Nothing values as equal and Nothing versus 0 as
			' different, so clearing a quantity of 0 to Nothing raises events; with Double.Equals,
			' NaN equals NaN, so setting NaN twice raises events only once.
			If (Me._Quantity.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Quantity = value
				Me.SendPropertyChanged("Quantity")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column name begins with a digit and contains a slash, so the property carries a leading
	''' underscore and the slash becomes an underscore.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Rate]", Storage:="__1_Rate", DbType:="Float")>  _
	Public Property _1_Rate() As System.Nullable(Of Double)
		Get
			Return Me.__1_Rate
		End Get
		Set
			If (Me.__1_Rate.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me.__1_Rate = value
				Me.SendPropertyChanged("_1_Rate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[1/Discount]", Storage:="__1_Discount", DbType:="Float")>  _
	Public Property _1_Discount() As System.Nullable(Of Double)
		Get
			Return Me.__1_Discount
		End Get
		Set
			If (Me.__1_Discount.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me.__1_Discount = value
				Me.SendPropertyChanged("_1_Discount")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
	Public Property Total_Discount() As System.Nullable(Of Double)
		Get
			Return Me._Total_Discount
		End Get
		Set
			If (Me._Total_Discount.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Total_Discount = value
				Me.SendPropertyChanged("Total_Discount")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Taxable Values]", Storage:="_Taxable_Values", DbType:="Float")>  _
	Public Property Taxable_Values() As System.Nullable(Of Double)
		Get
			Return Me._Taxable_Values
		End Get
		Set
			If (Me._Taxable_Values.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Taxable_Values = value
				Me.SendPropertyChanged("Taxable_Values")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
	Public Property CGST() As System.Nullable(Of Double)
		Get
			Return Me._CGST
		End Get
		Set
			If (Me._CGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CGST = value
				Me.SendPropertyChanged("CGST")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The trailing underscore in the property name stands in the identifier for the period in the
	''' column name.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CGST Amt.]", Storage:="_CGST_Amt_", DbType:="Float")>  _
	Public Property CGST_Amt_() As System.Nullable(Of Double)
		Get
			Return Me._CGST_Amt_
		End Get
		Set
			If (Me._CGST_Amt_.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CGST_Amt_ = value
				Me.SendPropertyChanged("CGST_Amt_")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
	Public Property SGST() As System.Nullable(Of Double)
		Get
			Return Me._SGST
		End Get
		Set
			If (Me._SGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._SGST = value
				Me.SendPropertyChanged("SGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SGST Amt.]", Storage:="_SGST_Amt_", DbType:="Float")>  _
	Public Property SGST_Amt_() As System.Nullable(Of Double)
		Get
			Return Me._SGST_Amt_
		End Get
		Set
			If (Me._SGST_Amt_.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._SGST_Amt_ = value
				Me.SendPropertyChanged("SGST_Amt_")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
	Public Property IGST() As System.Nullable(Of Double)
		Get
			Return Me._IGST
		End Get
		Set
			If (Me._IGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IGST = value
				Me.SendPropertyChanged("IGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[IGST Amt.]", Storage:="_IGST_Amt_", DbType:="Float")>  _
	Public Property IGST_Amt_() As System.Nullable(Of Double)
		Get
			Return Me._IGST_Amt_
		End Get
		Set
			If (Me._IGST_Amt_.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IGST_Amt_ = value
				Me.SendPropertyChanged("IGST_Amt_")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
	Public Property CESS() As System.Nullable(Of Double)
		Get
			Return Me._CESS
		End Get
		Set
			If (Me._CESS.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CESS = value
				Me.SendPropertyChanged("CESS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[CESS Amt.]", Storage:="_CESS_Amt_", DbType:="Float")>  _
	Public Property CESS_Amt_() As System.Nullable(Of Double)
		Get
			Return Me._CESS_Amt_
		End Get
		Set
			If (Me._CESS_Amt_.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CESS_Amt_ = value
				Me.SendPropertyChanged("CESS_Amt_")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Amt.]", Storage:="_Total_Amt_", DbType:="Float")>  _
	Public Property Total_Amt_() As System.Nullable(Of Double)
		Get
			Return Me._Total_Amt_
		End Get
		Set
			If (Me._Total_Amt_.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Total_Amt_ = value
				Me.SendPropertyChanged("Total_Amt_")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This is ThisKey of the Sale_Invoice association. The setter writes only the key and never
	''' touches _Sale_Invoice, so an invoice entity already loaded into that reference is not
	''' replaced by it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice Code]", Storage:="_Invoice_Code", DbType:="int")>  _
	Public Property Invoice_Code() As System.Nullable(Of Integer)
		Get
			Return Me._Invoice_Code
		End Get
		Set
			If (Me._Invoice_Code.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Invoice_Code = value
				Me.SendPropertyChanged("Invoice_Code")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Stored as a plain nullable integer with no association in this file, so nothing here checks
	''' it against any other table.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
	Public Property Company_Code() As System.Nullable(Of Integer)
		Get
			Return Me._Company_Code
		End Get
		Set
			If (Me._Company_Code.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Company_Code = value
				Me.SendPropertyChanged("Company_Code")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Last Quantity]", Storage:="_Last_Quantity", DbType:="float")>  _
	Public Property Last_Quantity() As System.Nullable(Of Double)
		Get
			Return Me._Last_Quantity
		End Get
		Set
			If (Me._Last_Quantity.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Last_Quantity = value
				Me.SendPropertyChanged("Last_Quantity")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Salesman_ID", DbType:="Int")>  _
	Public Property Salesman_ID() As System.Nullable(Of Integer)
		Get
			Return Me._Salesman_ID
		End Get
		Set
			If (Me._Salesman_ID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Salesman_ID = value
				Me.SendPropertyChanged("Salesman_ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_saving", DbType:="float")>  _
	Public Property saving() As System.Nullable(Of Double)
		Get
			Return Me._saving
		End Get
		Set
			If (Me._saving.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._saving = value
				Me.SendPropertyChanged("saving")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GSTDiscount", DbType:="float")>  _
	Public Property GSTDiscount() As System.Nullable(Of Double)
		Get
			Return Me._GSTDiscount
		End Get
		Set
			If (Me._GSTDiscount.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._GSTDiscount = value
				Me.SendPropertyChanged("GSTDiscount")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_WithoutGSTRate_New", DbType:="float")>  _
	Public Property WithoutGSTRate_New() As System.Nullable(Of Double)
		Get
			Return Me._WithoutGSTRate_New
		End Get
		Set
			If (Me._WithoutGSTRate_New.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._WithoutGSTRate_New = value
				Me.SendPropertyChanged("WithoutGSTRate_New")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_withoutGSTTotal", DbType:="float")>  _
	Public Property withoutGSTTotal() As System.Nullable(Of Double)
		Get
			Return Me._withoutGSTTotal
		End Get
		Set
			If (Me._withoutGSTTotal.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._withoutGSTTotal = value
				Me.SendPropertyChanged("withoutGSTTotal")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B2cTaxable", DbType:="float")>  _
	Public Property B2cTaxable() As System.Nullable(Of Double)
		Get
			Return Me._B2cTaxable
		End Get
		Set
			If (Me._B2cTaxable.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._B2cTaxable = value
				Me.SendPropertyChanged("B2cTaxable")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_posweight", DbType:="varchar(100)")>  _
	Public Property posweight() As String
		Get
			Return Me._posweight
		End Get
		Set
			If (String.Equals(Me._posweight, value) = false) Then
				Me.SendPropertyChanging
				Me._posweight = value
				Me.SendPropertyChanged("posweight")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_mesure", DbType:="varchar(100)")>  _
	Public Property mesure() As String
		Get
			Return Me._mesure
		End Get
		Set
			If (String.Equals(Me._mesure, value) = false) Then
				Me.SendPropertyChanging
				Me._mesure = value
				Me.SendPropertyChanged("mesure")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_stablerate", DbType:="float")>  _
	Public Property stablerate() As System.Nullable(Of Double)
		Get
			Return Me._stablerate
		End Get
		Set
			If (Me._stablerate.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._stablerate = value
				Me.SendPropertyChanged("stablerate")
			End If
		End Set
	End Property
	
	''' <summary>
	''' A SQL bit maps to a nullable Boolean, so a row can hold True, False or Nothing for NULL, and
	''' Nothing is a value distinct from False.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_weightfrommachine", DbType:="bit")>  _
	Public Property weightfrommachine() As System.Nullable(Of Boolean)
		Get
			Return Me._weightfrommachine
		End Get
		Set
			If (Me._weightfrommachine.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._weightfrommachine = value
				Me.SendPropertyChanged("weightfrommachine")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike the other text columns here, which are varchar, this column is nvarchar, so it holds
	''' Unicode text in full.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GujaratiName", DbType:="nvarchar(MAX)")>  _
	Public Property GujaratiName() As String
		Get
			Return Me._GujaratiName
		End Get
		Set
			If (String.Equals(Me._GujaratiName, value) = false) Then
				Me.SendPropertyChanging
				Me._GujaratiName = value
				Me.SendPropertyChanged("GujaratiName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sell_IncludeTax", DbType:="Bit")>  _
	Public Property Sell_IncludeTax() As System.Nullable(Of Boolean)
		Get
			Return Me._Sell_IncludeTax
		End Get
		Set
			If (Me._Sell_IncludeTax.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Sell_IncludeTax = value
				Me.SendPropertyChanged("Sell_IncludeTax")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The invoice header whose id is this line's Invoice Code.
	''' </summary>
	<Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Sale_Invoice_Sale_Invoice_Item_List", Storage:="_Sale_Invoice", ThisKey:="Invoice_Code", OtherKey:="id", IsForeignKey:=true)>  _
	Public ReadOnly Property Sale_Invoice() As Sale_Invoice
		Get
			' Entity returns whatever the reference holds; for a row fetched by a DataContext it
			' may be loaded on first access. With no setter, the link can be changed from this
			' side only through Invoice_Code.
			Return Me._Sale_Invoice.Entity
		End Get
	End Property
	
	''' <summary>
	''' PropertyChanging is raised by every setter before its field changes, always with the shared
	''' empty-name arguments.
	''' </summary>
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	''' <summary>
	''' PropertyChanged is raised after the field changes and carries the exact property name as a
	''' string, so a renamed property needs its string updated too.
	''' </summary>
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' PropertyChangingEvent is the delegate field VB generates for the event; it is Nothing
		' while no handler is attached, and in that case nothing is raised.
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			' Unlike the Changing side, a new arguments object is built on each call so that it
			' can carry the property name.
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' Maps one row of the HSN table, holding a code, its description, a channel and four rate columns;
''' no association links it to the invoice classes, so any joining to line items must be written in
''' queries.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.HSN")>  _
Public Class tblHSN
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' Like the line-item class, this class keeps its own shared empty-name arguments, reused for
	''' every PropertyChanging raise on every instance.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID As Integer
	
	Private _HSN_Code As String
	
	Private _Description As String
	
	Private _Channel As String
	
	Private _IGST As System.Nullable(Of Double)
	
	Private _CGST As System.Nullable(Of Double)
	
	Private _SGST As System.Nullable(Of Double)
	
	Private _CESS As System.Nullable(Of Double)
	
	Public Sub New()
		' There is no EntityRef to set up here, so the constructor only calls the base
		' constructor.
		MyBase.New
	End Sub
	
	''' <summary>
	''' Same identity mapping as the line-item key: the database generates the value on insert, and
	''' it is written back to _ID without going through the setter.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property ID() As Integer
		Get
			Return Me._ID
		End Get
		Set
			' Integer comparison with "="; an unchanged ID returns early and raises no events.
			If ((Me._ID = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID = value
				Me.SendPropertyChanged("ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HSN_Code", DbType:="VarChar(MAX)")>  _
	Public Property HSN_Code() As String
		Get
			Return Me._HSN_Code
		End Get
		Set
			' String.Equals treats Nothing and an empty code as different, so changing Nothing to
			' "" is reported as a change.
			If (String.Equals(Me._HSN_Code, value) = false) Then
				Me.SendPropertyChanging
				Me._HSN_Code = value
				Me.SendPropertyChanged("HSN_Code")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Description", DbType:="VarChar(MAX)")>  _
	Public Property Description() As String
		Get
			Return Me._Description
		End Get
		Set
			If (String.Equals(Me._Description, value) = false) Then
				Me.SendPropertyChanging
				Me._Description = value
				Me.SendPropertyChanged("Description")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Channel", DbType:="VarChar(MAX)")>  _
	Public Property Channel() As String
		Get
			Return Me._Channel
		End Get
		Set
			If (String.Equals(Me._Channel, value) = false) Then
				Me.SendPropertyChanging
				Me._Channel = value
				Me.SendPropertyChanged("Channel")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IGST", DbType:="Float")>  _
	Public Property IGST() As System.Nullable(Of Double)
		Get
			Return Me._IGST
		End Get
		Set
			' Nullable Equals: Nothing equals Nothing, and Nothing differs from 0, so clearing a
			' zero rate raises events.
			If (Me._IGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IGST = value
				Me.SendPropertyChanged("IGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CGST", DbType:="Float")>  _
	Public Property CGST() As System.Nullable(Of Double)
		Get
			Return Me._CGST
		End Get
		Set
			If (Me._CGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CGST = value
				Me.SendPropertyChanged("CGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SGST", DbType:="Float")>  _
	Public Property SGST() As System.Nullable(Of Double)
		Get
			Return Me._SGST
		End Get
		Set
			If (Me._SGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._SGST = value
				Me.SendPropertyChanged("SGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CESS", DbType:="Float")>  _
	Public Property CESS() As System.Nullable(Of Double)
		Get
			Return Me._CESS
		End Get
		Set
			If (Me._CESS.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CESS = value
				Me.SendPropertyChanged("CESS")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		' Nothing here means no handler is attached, so no PropertyChanging event is raised.
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			' A fresh arguments object is made per call so that the changed property's name
			' reaches listeners.
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
