' Maps rows of the [dbo].[Set_GiftCardValue] table for LINQ to SQL: a generated key, two nullable
' integers, a required short text value and two more nullable integers. Each setter compares the
' new value with its storage field. Only on a difference does it raise PropertyChanging, write the
' field and raise PropertyChanged with the property's name. The events are how a DataContext
' learns of edits made through these properties, while values it loads go straight into the fields
' named by Storage.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[Set_GiftCardValue]")>  _
Public Class Set_GiftCardValue
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' One argument object with an empty name, reused by every instance for PropertyChanging so no
	''' allocation happens per set.
	''' </summary>
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _Id As Integer
	
	Private _From_Value As System.Nullable(Of Integer)
	
	Private _To_Value As System.Nullable(Of Integer)
	
	Private _Range_Value As String
	
	Private _Point As System.Nullable(Of Integer)
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' IsDbGenerated with AutoSync.OnInsert: the key is left out of the insert and read back into
	''' _Id afterwards.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property Id() As Integer
		Get
			Return Me._Id
		End Get
		Set
			If ((Me._Id = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._Id = value
				Me.SendPropertyChanged("Id")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable, so Nothing maps to NULL. Moving between Nothing and any number, 0 included, counts
	''' as a change.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_From_Value", DbType:="int")>  _
	Public Property From_Value() As System.Nullable(Of Integer)
		Get
			Return Me._From_Value
		End Get
		Set
			If (Me._From_Value.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._From_Value = value
				Me.SendPropertyChanged("From_Value")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_To_Value", DbType:="int")>  _
	Public Property To_Value() As System.Nullable(Of Integer)
		Get
			Return Me._To_Value
		End Get
		Set
			If (Me._To_Value.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._To_Value = value
				Me.SendPropertyChanged("To_Value")
			End If
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull false marks this column as required in the mapping, unlike the other columns here.
	''' The String property itself still accepts Nothing.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Range_Value", DbType:="varchar(50)", CanBeNull:=false)>  _
	Public Property Range_Value() As String
		Get
			Return Me._Range_Value
		End Get
		Set
			' String.Equals compares ordinally, so changing "A" to "a" raises both events.
			If (String.Equals(Me._Range_Value, value) = false) Then
				Me.SendPropertyChanging
				Me._Range_Value = value
				Me.SendPropertyChanged("Range_Value")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Point", DbType:="int")>  _
	Public Property Point() As System.Nullable(Of Integer)
		Get
			Return Me._Point
		End Get
		Set
			If (Me._Point.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Point = value
				Me.SendPropertyChanged("Point")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_Code", DbType:="int")>  _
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
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Runs before the field is written so change tracking can capture the prior state.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	''' <summary>
	''' Sends the exact property name, which must match the property for bindings listening by name
	''' to refresh.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
