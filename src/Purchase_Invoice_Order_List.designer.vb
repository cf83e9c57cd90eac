
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.[Purchase_Invoice_Order_List]")>  _
Public Class Purchase_Invoice_Order_List
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As Global.System.ComponentModel.PropertyChangingEventArgs = New Global.System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _Item As String
	
	Private _Description As String
	
	Private _Type As String
	
	Private _HSN_SAC As String
	
	Private _Quantity As System.Nullable(Of Double)
	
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
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _Last_Quantity As System.Nullable(Of Double)
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Item", DbType:="VarChar(MAX)")>  _
	Public Property Item() As String
		Get
			Return Me._Item
		End Get
		Set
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
			If (Me._Quantity.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Quantity = value
				Me.SendPropertyChanged("Quantity")
			End If
		End Set
	End Property
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Invoice_Code", DbType:="int")>  _
	Public Property Order_Id() As System.Nullable(Of Integer)
		Get
			Return Me._Invoice_Code
		End Get
		Set
			If (Me._Invoice_Code.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Invoice_Code = value
				Me.SendPropertyChanged("Order_Id")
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
	
	Protected Overridable Sub SendPropertyChanging() 
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String) 
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
