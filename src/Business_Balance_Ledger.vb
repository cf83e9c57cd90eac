' Maps rows of the dbo.[Business Balance Ledger] table for LINQ to SQL. Each row carries a date, a
' type, a document number, credit and debit amounts, a closing balance, a note and a non-nullable
' freezed flag. Properties read and write the private fields named in their Column attributes, and
' each setter notifies listeners before and after a real change. Nothing here computes or checks
' amounts, so Closing_Balance, Credit and Debit are stored exactly as the caller sets them.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.[Business Balance Ledger]")> _
Public Class Business_Balance_Ledger
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _Date As System.Nullable(Of Date)
	
	Private _Type As String
	
	Private _Doc_No As String
	
	Private _Bank_Name As System.Nullable(Of Integer)
	
	Private _Credit As System.Nullable(Of Double)
	
	Private _Debit As System.Nullable(Of Double)
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _Identy As System.Nullable(Of Integer)
	
	Private _freezed As Boolean
	
	Private _Closing_Balance As System.Nullable(Of Double)
	
	Private _Note As String
	
	''' <summary>
	''' LINQ to SQL builds entities through this parameterless constructor when it reads rows. The
	''' suppression is there because no code in this class calls it.
	''' </summary>
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
	Public Sub New()
		MyBase.New
	End Sub
	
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
	''' The brackets let the property use the Date keyword as its name. A SQL Date column keeps no
	''' time of day, so any time part set here is lost after a save and reload.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Date", Storage:="_Date", DbType:="Date")>  _
	Public Property [Date]() As System.Nullable(Of Date)
		Get
			Return Me._Date
		End Get
		Set
			If ((Me._Date.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Date = value
				Me.SendPropertyChanged("Date")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Without a Name, the column takes the property's name. The setter does not check the value
	''' against the VarChar(50) length.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(50)")>  _
	Public Property Type() As String
		Get
			Return Me._Type
		End Get
		Set
			' String.Equals compares ordinally and case-sensitively, so changing "abc" to "Abc"
			' raises both events. Nothing and an empty string also count as different values.
			If ((String.Equals(Me._Type, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Type = value
				Me.SendPropertyChanged("Type")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Doc No]", Storage:="_Doc_No", DbType:="VarChar(50)")>  _
	Public Property Doc_No() As String
		Get
			Return Me._Doc_No
		End Get
		Set
			If ((String.Equals(Me._Doc_No, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Doc_No = value
				Me.SendPropertyChanged("Doc_No")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Bank Name]", Storage:="_Bank_Name", DbType:="Int")>  _
	Public Property Bank_Name() As System.Nullable(Of Integer)
		Get
			Return Me._Bank_Name
		End Get
		Set
			If ((Me._Bank_Name.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Bank_Name = value
				Me.SendPropertyChanged("Bank_Name")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Credit", DbType:="Float")>  _
	Public Property Credit() As System.Nullable(Of Double)
		Get
			Return Me._Credit
		End Get
		Set
			' Double equality is exact: setting 0.1 + 0.2 over a stored 0.3 counts as a change,
			' because the sum is 0.30000000000000004.
			If ((Me._Credit.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Credit = value
				Me.SendPropertyChanged("Credit")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Debit", DbType:="Float")>  _
	Public Property Debit() As System.Nullable(Of Double)
		Get
			Return Me._Debit
		End Get
		Set
			If ((Me._Debit.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Debit = value
				Me.SendPropertyChanged("Debit")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Identy", DbType:="Int")>  _
	Public Property Identy() As System.Nullable(Of Integer)
		Get
			Return Me._Identy
		End Get
		Set
			If ((Me._Identy.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Identy = value
				Me.SendPropertyChanged("Identy")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Closing Balance]", Storage:="_Closing_Balance", DbType:="Float")>  _
	Public Property Closing_Balance() As System.Nullable(Of Double)
		Get
			Return Me._Closing_Balance
		End Get
		Set
			If ((Me._Closing_Balance.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Closing_Balance = value
				Me.SendPropertyChanged("Closing_Balance")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Note", DbType:="VarChar(255)")>  _
	Public Property Note() As String
		Get
			Return Me._Note
		End Get
		Set
			If ((String.Equals(Me._Note, value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Note = value
				Me.SendPropertyChanged("Note")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Bit NOT NULL maps to a plain Boolean, so a new entry defaults to False and is inserted as 0
	''' unless it is set first.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_freezed", DbType:="Bit NOT NULL")>  _
	Public Property freezed() As Boolean
		Get
			Return Me._freezed
		End Get
		Set
			' There is no Nullable here, so the plain = comparison is enough to detect a change.
			If ((Me._freezed = value) = false) Then
				Me.SendPropertyChanging
				Me._freezed = value
				Me.SendPropertyChanged("freezed")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' This runs before the field is written, so a listener such as a change tracker still sees the
	''' old values. Derived classes may override it.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
	End Sub
	
	''' <summary>
	''' The name passed in must match the property's name exactly. If a property is renamed without
	''' its string, bound listeners are not told of its changes.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
	End Sub
End Class
