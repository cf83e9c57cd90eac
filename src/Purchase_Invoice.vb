' Maps rows of the dbo.[Purchase Invoice] table for LINQ to SQL, holding an invoice's dates,
' vendor details, tax and grand totals, period fields, counter and user. Every property has the
' same shape: the getter returns a private field that LINQ to SQL also fills directly. The setter
' raises PropertyChanging, writes the field and raises PropertyChanged only when the value
' differs. Columns whose names contain spaces are mapped through bracketed Name values, while the
' rest take the property name. No property derives or validates another, so totals and period
' fields stay consistent only if callers set them that way.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.[Purchase Invoice]")> _
Public Class Purchase_Invoice
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' This argument is created once for the type and reused on every set. It carries an empty
	''' property name, so PropertyChanging handlers cannot tell which property is changing.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	''' <summary>
	''' Nullable and string fields start as Nothing, so a new invoice inserts NULL into each of
	''' those columns unless they are set.
	''' </summary>
	Private _Invoice_Date As System.Nullable(Of Date)
	
	Private _Reference As String
	
	Private _Due_Date As System.Nullable(Of Date)
	
	Private _Vendor_Name As String
	
	Private _GST_Tin As String
	
	Private _Advance As String
	
	Private _Total_Invoice As System.Nullable(Of Double)
	
	Private _Total_Discount As System.Nullable(Of Double)
	
	Private _Total_Taxable As System.Nullable(Of Double)
	
	Private _Total_Tax As System.Nullable(Of Double)
	
	Private _Total_IGST As System.Nullable(Of Double)
	
	Private _Total_SGST As System.Nullable(Of Double)
	
	Private _Total_CGST As System.Nullable(Of Double)
	
	Private _Total_CESS As System.Nullable(Of Double)
	
	Private _Grand_Total As System.Nullable(Of Double)
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _Invoice_ID As String
	
	Private _Role As String
	
	Private _Month As String
	
	Private _Year As System.Nullable(Of Integer)
	
	Private _Counter_Name As String
	
	Private _User_ID As System.Nullable(Of Integer)
	
	''' <summary>
	''' A public parameterless constructor lets LINQ to SQL create an instance for each row it reads
	''' before it fills the fields.
	''' </summary>
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' IsDbGenerated keeps this value out of inserts. AutoSync.OnInsert copies back the identity
	''' the database assigns, so _id stays 0 on a new invoice until SubmitChanges.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property id() As Integer
		Get
			Return Me._id
		End Get
		Set
			If ((Me._id = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._id = value
				Me.SendPropertyChanged("id")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The column is a SQL Date, so only the day survives a save; a value set to 14:30 on some day
	''' reads back at 00:00 on that day.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice Date]", Storage:="_Invoice_Date", DbType:="Date")>  _
	Public Property Invoice_Date() As System.Nullable(Of Date)
		Get
			Return Me._Invoice_Date
		End Get
		Set
			' Nullable.Equals treats two empty values as equal and an empty value against a set
			' date as different, so clearing a date raises both events once.
			If ((Me._Invoice_Date.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Invoice_Date = value
				Me.SendPropertyChanged("Invoice_Date")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Reference", DbType:="VarChar(50)")>  _
	Public Property Reference() As String
		Get
			Return Me._Reference
		End Get
		Set
			If ((String.Equals(Me._Reference, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Reference = value
				Me.SendPropertyChanged("Reference")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nothing ties this date to Invoice_Date, so a due date before the invoice date is accepted.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Due Date]", Storage:="_Due_Date", DbType:="Date")>  _
	Public Property Due_Date() As System.Nullable(Of Date)
		Get
			Return Me._Due_Date
		End Get
		Set
			If ((Me._Due_Date.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Due_Date = value
				Me.SendPropertyChanged("Due_Date")
			End If
		End Set
	End Property
	
	''' <summary>
	''' VarChar(MAX) allows a vendor name of any length, unlike the 50-character text columns around
	''' it.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Vendor Name]", Storage:="_Vendor_Name", DbType:="VarChar(MAX)")>  _
	Public Property Vendor_Name() As String
		Get
			Return Me._Vendor_Name
		End Get
		Set
			' The comparison is ordinal and case-sensitive, so a change in letter case alone is
			' reported as a change.
			If ((String.Equals(Me._Vendor_Name, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Vendor_Name = value
				Me.SendPropertyChanged("Vendor_Name")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[GST Tin]", Storage:="_GST_Tin", DbType:="VarChar(50)")>  _
	Public Property GST_Tin() As String
		Get
			Return Me._GST_Tin
		End Get
		Set
			If ((String.Equals(Me._GST_Tin, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._GST_Tin = value
				Me.SendPropertyChanged("GST_Tin")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This is held as text rather than as a number, so any arithmetic on it needs the caller to
	''' parse it first.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Advance", DbType:="VarChar(50)")>  _
	Public Property Advance() As String
		Get
			Return Me._Advance
		End Get
		Set
			If ((String.Equals(Me._Advance, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Advance = value
				Me.SendPropertyChanged("Advance")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Each total is an independent Float column. Setting Total_Discount or Total_Tax does not
	''' update Total_Invoice, Total_Taxable or Grand_Total.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Invoice]", Storage:="_Total_Invoice", DbType:="Float")>  _
	Public Property Total_Invoice() As System.Nullable(Of Double)
		Get
			Return Me._Total_Invoice
		End Get
		Set
			' Double equality is exact: 12.5 written over a stored 12.50 raises nothing. Any
			' difference in the last bit, such as rounding in a recomputed total, raises both
			' events.
			If ((Me._Total_Invoice.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Total_Invoice = value
				Me.SendPropertyChanged("Total_Invoice")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Discount]", Storage:="_Total_Discount", DbType:="Float")>  _
	Public Property Total_Discount() As System.Nullable(Of Double)
		Get
			Return Me._Total_Discount
		End Get
		Set
			If ((Me._Total_Discount.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Total_Discount = value
				Me.SendPropertyChanged("Total_Discount")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Taxable]", Storage:="_Total_Taxable", DbType:="Float")>  _
	Public Property Total_Taxable() As System.Nullable(Of Double)
		Get
			Return Me._Total_Taxable
		End Get
		Set
			If ((Me._Total_Taxable.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Total_Taxable = value
				Me.SendPropertyChanged("Total_Taxable")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Tax]", Storage:="_Total_Tax", DbType:="Float")>  _
	Public Property Total_Tax() As System.Nullable(Of Double)
		Get
			Return Me._Total_Tax
		End Get
		Set
			If ((Me._Total_Tax.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Total_Tax = value
				Me.SendPropertyChanged("Total_Tax")
			End If
		End Set
	End Property
	
	''' <summary>
	''' IGST, SGST, CGST and CESS each have their own column, and no property here checks that they
	''' add up to Total_Tax.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total IGST]", Storage:="_Total_IGST", DbType:="Float")>  _
	Public Property Total_IGST() As System.Nullable(Of Double)
		Get
			Return Me._Total_IGST
		End Get
		Set
			If ((Me._Total_IGST.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Total_IGST = value
				Me.SendPropertyChanged("Total_IGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total SGST]", Storage:="_Total_SGST", DbType:="Float")>  _
	Public Property Total_SGST() As System.Nullable(Of Double)
		Get
			Return Me._Total_SGST
		End Get
		Set
			If ((Me._Total_SGST.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Total_SGST = value
				Me.SendPropertyChanged("Total_SGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total CGST]", Storage:="_Total_CGST", DbType:="Float")>  _
	Public Property Total_CGST() As System.Nullable(Of Double)
		Get
			Return Me._Total_CGST
		End Get
		Set
			If ((Me._Total_CGST.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Total_CGST = value
				Me.SendPropertyChanged("Total_CGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total CESS]", Storage:="_Total_CESS", DbType:="Float")>  _
	Public Property Total_CESS() As System.Nullable(Of Double)
		Get
			Return Me._Total_CESS
		End Get
		Set
			If ((Me._Total_CESS.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Total_CESS = value
				Me.SendPropertyChanged("Total_CESS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Grand Total]", Storage:="_Grand_Total", DbType:="Float")>  _
	Public Property Grand_Total() As System.Nullable(Of Double)
		Get
			Return Me._Grand_Total
		End Get
		Set
			If ((Me._Grand_Total.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Grand_Total = value
				Me.SendPropertyChanged("Grand_Total")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
	Public Property Company_Code() As System.Nullable(Of Integer)
		Get
			Return Me._Company_Code
		End Get
		Set
			If ((Me._Company_Code.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Company_Code = value
				Me.SendPropertyChanged("Company_Code")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Invoice_ID is a text identifier separate from the numeric id key, and nothing in this class
	''' keeps it unique.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice ID]", Storage:="_Invoice_ID", DbType:="VarChar(100)")>  _
	Public Property Invoice_ID() As String
		Get
			Return Me._Invoice_ID
		End Get
		Set
			If ((String.Equals(Me._Invoice_ID, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Invoice_ID = value
				Me.SendPropertyChanged("Invoice_ID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Role is plain text, with no check against any list of values.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Role", DbType:="VarChar(50)")>  _
	Public Property Role() As String
		Get
			Return Me._Role
		End Get
		Set
			If ((String.Equals(Me._Role, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Role = value
				Me.SendPropertyChanged("Role")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Month is text while Year is an integer, and neither is derived from Invoice_Date, so callers
	''' must set all three.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Month", DbType:="VarChar(50)")>  _
	Public Property Month() As String
		Get
			Return Me._Month
		End Get
		Set
			If ((String.Equals(Me._Month, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Month = value
				Me.SendPropertyChanged("Month")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Year", DbType:="Int")>  _
	Public Property Year() As System.Nullable(Of Integer)
		Get
			Return Me._Year
		End Get
		Set
			If ((Me._Year.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Year = value
				Me.SendPropertyChanged("Year")
			End If
		End Set
	End Property
	
	''' <summary>
	''' The lowercase varchar in DbType names the same SQL type as VarChar elsewhere. The setter
	''' does not enforce its 100-character limit.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="varchar(100)")> _
	Public Property Counter_Name() As String
		Get
			Return Me._Counter_Name
		End Get
		Set
			If ((String.Equals(Me._Counter_Name, value) = false) _
						= True) Then
				' The form with parentheses is the same call as the bare form used in the other
				' setters.
				Me.SendPropertyChanging()
				Me._Counter_Name = value
				Me.SendPropertyChanged("Counter_Name")
			End If
		End Set
	End Property
	
	''' <summary>
	''' This is Nullable, so an invoice may be saved with no user. Changing Nothing to a number
	''' raises both events.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="int")> _
	Public Property User_ID() As System.Nullable(Of Integer)
		Get
			Return Me._User_ID
		End Get
		Set
			If ((Me._User_ID.Equals(value) = false) _
						= True) Then
				Me.SendPropertyChanging()
				Me._User_ID = value
				Me.SendPropertyChanged("User_ID")
			End If
		End Set
	End Property
	''' <summary>
	''' With no handlers attached, RaiseEvent does nothing, so these objects also work outside a
	''' DataContext.
	''' </summary>
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' This is called before each field write, so a listener that captures original values sees the
	''' old state. An override that stops raising the event can leave change tracking unaware of the
	''' edit.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
	End Sub
	
	''' <summary>
	''' A new argument object is built on each call with the given name, which must match the
	''' property's name for bindings to react.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
	End Sub
End Class
