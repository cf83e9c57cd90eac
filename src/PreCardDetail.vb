' Maps each row of the dbo.PreCardDetail table to an object that LINQ to SQL can load, track and
' save. Each column attribute ties a public property to a private storage field, so the framework
' reads and writes the fields directly while application code goes through the setters. Every
' setter follows the same order: compare with the stored value, raise PropertyChanging, assign,
' then raise PropertyChanged with the property name. Skipping the comparison or the first event
' would let a DataContext miss an edit or record it wrongly.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Linq.Expressions
Imports System

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PreCardDetail")>  _
Public Class PreCardDetail
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name serves every PropertyChanging raise, so no
	''' object is allocated per set. Listeners therefore learn that something is about to change,
	''' but not which property.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	''' <summary>
	''' Backing field for the identity key; it stays 0 on a new object until an insert is submitted.
	''' </summary>
	Private _id As Integer
	
	Private _PreCardNo As String
	
	Private _Credit As System.Nullable(Of Double)
	
	Private _Debit As System.Nullable(Of Double)
	
	Private _PDate As System.Nullable(Of Date)
	
	Private _Type As String
	
	Private _Counter_Name As String
	
	Private _User_ID As System.Nullable(Of Integer)
	
	Private _Company_ID As System.Nullable(Of Integer)
	
	Private _CreditDebit As System.Nullable(Of Double)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The database generates this key and leaves it out of the insert. AutoSync.OnInsert then
	''' copies the new value back into _id, replacing anything set beforehand.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property id() As Integer
		Get
			Return Me._id
		End Get
		Set
			' Integer comparison: assigning the same id again raises no events and marks nothing
			' as changed.
			If ((Me._id = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._id = value
				Me.SendPropertyChanged("id")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PreCardNo", DbType:="NVarChar(MAX)")>  _
	Public Property PreCardNo() As String
		Get
			Return Me._PreCardNo
		End Get
		Set
			' Shared String.Equals accepts Nothing on either side and compares ordinally. A change
			' of letter case alone therefore counts as an edit, while Nothing to Nothing does not.
			If (String.Equals(Me._PreCardNo, value) = false) Then
				Me.SendPropertyChanging
				Me._PreCardNo = value
				Me.SendPropertyChanged("PreCardNo")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Credit", DbType:="Float")>  _
	Public Property Credit() As System.Nullable(Of Double)
		Get
			Return Me._Credit
		End Get
		Set
			' Nullable Equals treats two empty values as equal and an empty value as different
			' from any number. For example, Nothing to 0 still raises both events.
			If (Me._Credit.Equals(value) = false) Then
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
			If (Me._Debit.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Debit = value
				Me.SendPropertyChanged("Debit")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PDate", DbType:="Date")>  _
	Public Property PDate() As System.Nullable(Of Date)
		Get
			Return Me._PDate
		End Get
		Set
			' The DbType Date column keeps no time of day. After a reload this property holds only
			' the date part of whatever was assigned.
			If (Me._PDate.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._PDate = value
				Me.SendPropertyChanged("PDate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(50)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="VarChar(100)")>  _
	Public Property Counter_Name() As String
		Get
			Return Me._Counter_Name
		End Get
		Set
			If (String.Equals(Me._Counter_Name, value) = false) Then
				Me.SendPropertyChanging
				Me._Counter_Name = value
				Me.SendPropertyChanged("Counter_Name")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="Int")>  _
	Public Property User_ID() As System.Nullable(Of Integer)
		Get
			Return Me._User_ID
		End Get
		Set
			If (Me._User_ID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._User_ID = value
				Me.SendPropertyChanged("User_ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="Int")>  _
	Public Property Company_ID() As System.Nullable(Of Integer)
		Get
			Return Me._Company_ID
		End Get
		Set
			If (Me._Company_ID.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Company_ID = value
				Me.SendPropertyChanged("Company_ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CreditDebit", DbType:="Float")>  _
	Public Property CreditDebit() As System.Nullable(Of Double)
		Get
			Return Me._CreditDebit
		End Get
		Set
			If (Me._CreditDebit.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CreditDebit = value
				Me.SendPropertyChanged("CreditDebit")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Called before each assignment. A DataContext listening here records the object's original
	''' values, so this must run before the field is written.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			' A new argument object carries the property name, unlike the shared empty one used
			' for the changing event.
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
End Class
