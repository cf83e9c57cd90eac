' Maps rows of the dbo.[Bank Balance] table for LINQ to SQL, with one property per column plus an
' identity key. The Column attributes give each column's SQL type and name the private field that
' LINQ to SQL fills directly, so loading a row runs no setter. Every setter follows one pattern:
' it skips an equal value, and otherwise raises PropertyChanging, writes the field and then raises
' PropertyChanged, which is the order a DataContext's change tracking relies on.
Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel

<Table(Name:="dbo.[Bank Balance]")> _
Public Class Bank_Balance
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name serves every changing notification, so
	''' listeners learn that the object is about to change but not which property.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _BankName As System.Nullable(Of Integer)
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _Clossing_Balance As System.Nullable(Of Double)
	
	<Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The database generates this key, and AutoSync.OnInsert writes it back into _id after an
	''' insert, so a new object reads 0 until it is submitted.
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BankName", DbType:="int")>  _
	Public Property BankName() As System.Nullable(Of Integer)
		Get
			Return Me._BankName
		End Get
		Set
			' The doubled comparison is true only when the values differ. Nothing against Nothing
			' is no change, while Nothing against 0 is a change, so both events fire.
			If ((Me._BankName.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._BankName = value
				Me.SendPropertyChanged("BankName")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Clossing Balance]", Storage:="_Clossing_Balance", DbType:="Float")>  _
	Public Property Clossing_Balance() As System.Nullable(Of Double)
		Get
			Return Me._Clossing_Balance
		End Get
		Set
			If ((Me._Clossing_Balance.Equals(value) = false)  _
						= true) Then
				Me.SendPropertyChanging
				Me._Clossing_Balance = value
				Me.SendPropertyChanged("Clossing_Balance")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
	End Sub
End Class
