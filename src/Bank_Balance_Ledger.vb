' Maps one row of the dbo.[Bank Balance Ledger] table to an object for LINQ to SQL, with the
' TableAttribute naming the table and each ColumnAttribute linking a property to its column.
' Storage names the private field, so LINQ to SQL can fill fields directly when it loads rows
' instead of going through the setters. Every setter compares the new value with the stored one
' and returns early when they match. Otherwise it calls SendPropertyChanging, assigns the field,
' then calls SendPropertyChanged, and that order lets change tracking record the old value before
' it is overwritten.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.[Bank Balance Ledger]")>  _
Public Class Bank_Balance_Ledger
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' A single shared instance with an empty property name serves every PropertyChanging
	''' notification, so no allocation is made per change, but handlers cannot tell from it which
	''' property is about to change.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _Date As System.Nullable(Of Date)
	
	Private _Type As String
	
	Private _Doc_No As String
	
	Private _Remark As String
	
	Private _Credit As System.Nullable(Of Double)
	
	Private _Debit As System.Nullable(Of Double)
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _identy As System.Nullable(Of Integer)
	
	Private _Closing_Balance As System.Nullable(Of Double)
	
	Private _note As String
	
	Private _Bank_Name As Integer
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The identity column is generated by the database, and AutoSync.OnInsert copies the generated
	''' value back into _id after an insert.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property id() As Integer
		Get
			Return Me._id
		End Get
		Set
			' A plain Integer comparison is enough here because the field cannot be Nothing, so
			' setting id to its current value raises no events.
			If ((Me._id = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._id = value
				Me.SendPropertyChanged("id")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Date", Storage:="_Date", DbType:="Date")>  _
	Public Property [Date]() As System.Nullable(Of Date)
		Get
			Return Me._Date
		End Get
		Set
			' Nullable.Equals treats two empty values as equal and an empty value as unequal to
			' any date, so going from Nothing to a date, or back, raises both events, while
			' Nothing to Nothing raises none.
			If (Me._Date.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Date = value
				' The name raised here is "Date" without brackets, so handlers keyed on the
				' property name must match that exact string.
				Me.SendPropertyChanged("Date")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="VarChar(50)")>  _
	Public Property Type() As String
		Get
			Return Me._Type
		End Get
		Set
			' The shared String.Equals accepts Nothing on either side and compares ordinally with
			' case, so "cash" to "Cash" counts as a change while Nothing to Nothing does not.
			If (String.Equals(Me._Type, value) = false) Then
				Me.SendPropertyChanging
				Me._Type = value
				Me.SendPropertyChanged("Type")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Doc No]", Storage:="_Doc_No", DbType:="VarChar(100)")>  _
	Public Property Doc_No() As String
		Get
			Return Me._Doc_No
		End Get
		Set
			If (String.Equals(Me._Doc_No, value) = false) Then
				Me.SendPropertyChanging
				Me._Doc_No = value
				Me.SendPropertyChanged("Doc_No")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Remark", DbType:="VarChar(MAX)")>  _
	Public Property Remark() As String
		Get
			Return Me._Remark
		End Get
		Set
			If (String.Equals(Me._Remark, value) = false) Then
				Me.SendPropertyChanging
				Me._Remark = value
				Me.SendPropertyChanged("Remark")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Credit", DbType:="Float")>  _
	Public Property Credit() As System.Nullable(Of Double)
		Get
			Return Me._Credit
		End Get
		Set
			' Nullable(Of Double).Equals uses Double.Equals, which treats NaN as equal to NaN, so
			' assigning NaN over NaN raises no events even though NaN = NaN is False.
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_identy", DbType:="Int")>  _
	Public Property identy() As System.Nullable(Of Integer)
		Get
			Return Me._identy
		End Get
		Set
			If (Me._identy.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._identy = value
				Me.SendPropertyChanged("identy")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nothing in this class derives the closing balance from Credit or Debit; it is stored and
	''' notified like any other column, so callers must keep it consistent themselves.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Closing Balance]", Storage:="_Closing_Balance", DbType:="Float")>  _
	Public Property Closing_Balance() As System.Nullable(Of Double)
		Get
			Return Me._Closing_Balance
		End Get
		Set
			If (Me._Closing_Balance.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Closing_Balance = value
				Me.SendPropertyChanged("Closing_Balance")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_note", DbType:="VarChar(255)")>  _
	Public Property note() As String
		Get
			Return Me._note
		End Get
		Set
			If (String.Equals(Me._note, value) = false) Then
				Me.SendPropertyChanging
				Me._note = value
				Me.SendPropertyChanged("note")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Bank Name", Storage:="_Bank_Name", DbType:="int")>  _
	Public Property Bank_Name() As Integer
		Get
			Return Me._Bank_Name
		End Get
		Set
			' Bank_Name is a non-nullable Integer mapped to an int column, so it uses direct
			' equality like id, and a new object starts at 0.
			If ((Me._Bank_Name = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._Bank_Name = value
				Me.SendPropertyChanged("Bank_Name")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' PropertyChangingEvent is the backing delegate Visual Basic creates for the event, and it
	''' stays Nothing while no handler is attached, in which case nothing is raised. The method is
	''' Overridable, so a subclass can intercept every setter's pre-change notification.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	''' <summary>
	''' The argument object is built only when at least one handler is attached, and propertyName
	''' must be the exact string each setter passes, such as "Closing_Balance", not the database
	''' column name.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
End Class
