Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[GiftLedgerDetail]")>  _
Public Class GiftLedgerDetail
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _Date As System.Nullable(Of Date)
	
	Private _Type As String
	
	Private _Doc_No As String
	
	Private _Credit As System.Nullable(Of Double)
	
	Private _Debit As System.Nullable(Of Double)
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _Identy As System.Nullable(Of Integer)
	
	Private _Closing_Balance As System.Nullable(Of Double)
	
	Private _Note As String
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Date", Storage:="_Date", DbType:="Date")>  _
	Public Property [Date]() As System.Nullable(Of Date)
		Get
			Return Me._Date
		End Get
		Set
			If (Me._Date.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Date = value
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
			If (String.Equals(Me._Type, value) = false) Then
				Me.SendPropertyChanging
				Me._Type = value
				Me.SendPropertyChanged("Type")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Doc_No", DbType:="VarChar(50)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Credit", DbType:="Float")>  _
	Public Property Credit() As System.Nullable(Of Double)
		Get
			Return Me._Credit
		End Get
		Set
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_Code", DbType:="Int")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Identy", DbType:="Int")>  _
	Public Property Identy() As System.Nullable(Of Integer)
		Get
			Return Me._Identy
		End Get
		Set
			If (Me._Identy.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Identy = value
				Me.SendPropertyChanged("Identy")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Closing_Balance", DbType:="Float")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Note", DbType:="VarChar(255)")>  _
	Public Property Note() As String
		Get
			Return Me._Note
		End Get
		Set
			If (String.Equals(Me._Note, value) = false) Then
				Me.SendPropertyChanging
				Me._Note = value
				Me.SendPropertyChanged("Note")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[GiftLedgerMaster]")>  _
Public Class GiftLedgerMaster
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _Business As System.Nullable(Of Integer)
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _CreditDebit As System.Nullable(Of Double)
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Business", DbType:="Int")>  _
	Public Property Business_Id() As System.Nullable(Of Integer)
		Get
			Return Me._Business
		End Get
		Set
			If (Me._Business.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Business = value
				Me.SendPropertyChanged("Business_Id")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_Code", DbType:="Int")>  _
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
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

Public Class GetInvoiceNoResult
    
    Private _Retval As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Retval", DbType:="Int")>  _
    Public Property Retval() As System.Nullable(Of Integer)
        Get
            Return Me._Retval
        End Get
        Set
            If (Me._Retval.Equals(value) = false) Then
                Me._Retval = value
            End If
        End Set
    End Property
End Class

Public Class GetInvoiceNoResult1
    
    Private _Retval As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Retval", DbType:="Int")>  _
    Public Property Retval() As System.Nullable(Of Integer)
        Get
            Return Me._Retval
        End Get
        Set
            If (Me._Retval.Equals(value) = false) Then
                Me._Retval = value
            End If
        End Set
    End Property
End Class

Public Class GetInvoiceNoResult2
    
    Private _Retval As System.Nullable(Of Long)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Retval", DbType:="BigInt")>  _
    Public Property Retval() As System.Nullable(Of Long)
        Get
            Return Me._Retval
        End Get
        Set
            If (Me._Retval.Equals(value) = false) Then
                Me._Retval = value
            End If
        End Set
    End Property
End Class

Public Class GetInvoiceNoResult3
    
    Private _Retval As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Retval", DbType:="VarChar(MAX)")>  _
    Public Property Retval() As String
        Get
            Return Me._Retval
        End Get
        Set
            If (String.Equals(Me._Retval, value) = false) Then
                Me._Retval = value
            End If
        End Set
    End Property
End Class

Public Class GetInvoiceNo1Result
    
    Private _Retval As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Retval", DbType:="VarChar(MAX)")>  _
    Public Property Retval() As String
        Get
            Return Me._Retval
        End Get
        Set
            If (String.Equals(Me._Retval, value) = false) Then
                Me._Retval = value
            End If
        End Set
    End Property
End Class
