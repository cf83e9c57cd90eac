' Maps rows of the dbo.PrecardMaster table for LINQ to SQL, with an identity key and three
' nullable or string columns. Properties write through the private storage fields named in their
' column attributes. They announce each real change with a PropertyChanging event before the write
' and a PropertyChanged event after it, which lets a DataContext track edits for later submission.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Linq.Expressions
Imports System

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PrecardMaster")>  _
Public Class PrecardMaster
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' Shared across all instances. The empty name means changing listeners are not told which
	''' property is involved.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _PreCardNo As String
	
	Private _CompanyId As System.Nullable(Of Integer)
	
	Private _CreditDebit As System.Nullable(Of Double)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Generated by the database on insert and copied back into _id by AutoSync.OnInsert, so a new
	''' object reads 0 until then.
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PreCardNo", DbType:="NVarChar(MAX)")>  _
	Public Property PreCardNo() As String
		Get
			Return Me._PreCardNo
		End Get
		Set
			' Ordinal comparison that accepts Nothing: "a" to "A" is a change, Nothing to Nothing
			' is not.
			If (String.Equals(Me._PreCardNo, value) = false) Then
				Me.SendPropertyChanging
				Me._PreCardNo = value
				Me.SendPropertyChanged("PreCardNo")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CompanyId", DbType:="Int")>  _
	Public Property CompanyId() As System.Nullable(Of Integer)
		Get
			Return Me._CompanyId
		End Get
		Set
			' Nullable Equals: Nothing to Nothing is no change and raises nothing, while Nothing
			' to 5 raises both events.
			If (Me._CompanyId.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._CompanyId = value
				Me.SendPropertyChanged("CompanyId")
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
	''' Overridable, but an override that stops raising this event would leave a listening
	''' DataContext without the original values.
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
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
End Class
