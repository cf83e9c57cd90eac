Option Strict On
Option Explicit On

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.[Park]")>  _
Public Class Park
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _Invoice_ID As String
	
	Private _Business_Name As String
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _Total_Discount As System.Nullable(Of Double)
	
	Private _Total_Taxable As System.Nullable(Of Double)
	
	Private _Total_Tax As System.Nullable(Of Double)
	
	Private _Total_IGST As System.Nullable(Of Double)
	
	Private _Total_SGST As System.Nullable(Of Double)
	
	Private _Total_CGST As System.Nullable(Of Double)
	
	Private _Total_CESS As System.Nullable(Of Double)
	
	Private _Grand_Total As System.Nullable(Of Double)
	
	Private _Total_Invoice As System.Nullable(Of Double)
	
	Private _Counter_Name As String
	
	Private _User_ID As System.Nullable(Of Integer)
	
	Private _Salesman_ID As System.Nullable(Of Integer)
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Invoice ID]", Storage:="_Invoice_ID", DbType:="VarChar(50)")>  _
	Public Property Invoice_ID() As String
		Get
			Return Me._Invoice_ID
		End Get
		Set
			If (String.Equals(Me._Invoice_ID, value) = false) Then
				Me.SendPropertyChanging
				Me._Invoice_ID = value
				Me.SendPropertyChanged("Invoice_ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Business Name]", Storage:="_Business_Name", DbType:="VarChar(MAX)")>  _
	Public Property Business_Name() As String
		Get
			Return Me._Business_Name
		End Get
		Set
			If (String.Equals(Me._Business_Name, value) = false) Then
				Me.SendPropertyChanging
				Me._Business_Name = value
				Me.SendPropertyChanged("Business_Name")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Taxable]", Storage:="_Total_Taxable", DbType:="Float")>  _
	Public Property Total_Taxable() As System.Nullable(Of Double)
		Get
			Return Me._Total_Taxable
		End Get
		Set
			If (Me._Total_Taxable.Equals(value) = false) Then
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
			If (Me._Total_Tax.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Total_Tax = value
				Me.SendPropertyChanged("Total_Tax")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total IGST]", Storage:="_Total_IGST", DbType:="Float")>  _
	Public Property Total_IGST() As System.Nullable(Of Double)
		Get
			Return Me._Total_IGST
		End Get
		Set
			If (Me._Total_IGST.Equals(value) = false) Then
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
			If (Me._Total_SGST.Equals(value) = false) Then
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
			If (Me._Total_CGST.Equals(value) = false) Then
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
			If (Me._Total_CESS.Equals(value) = false) Then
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
			If (Me._Grand_Total.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Grand_Total = value
				Me.SendPropertyChanged("Grand_Total")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Total Invoice]", Storage:="_Total_Invoice", DbType:="float")>  _
	Public Property Total_Invoice() As System.Nullable(Of Double)
		Get
			Return Me._Total_Invoice
		End Get
		Set
			If (Me._Total_Invoice.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Total_Invoice = value
				Me.SendPropertyChanged("Total_Invoice")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="varchar(100)")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="int")>  _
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Salesman_ID", DbType:="int")>  _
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
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
