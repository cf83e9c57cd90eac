Option Strict On
Option Explicit On

<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Item")>  _
Public Class linqItem
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _Item_Name As String
	
	Private _Type As String
	
	Private _HSN_SAC As String
	
	Private _HSN_SAC_Detail As String
	
	Private _IGST As System.Nullable(Of Double)
	
	Private _SGST As System.Nullable(Of Double)
	
	Private _CGST As System.Nullable(Of Double)
	
	Private _CESS As System.Nullable(Of Double)
	
	Private _SKU_Barcode As String
	
	Private _Cost As System.Nullable(Of Double)
	
	Private _Low_Stock_Alert As System.Nullable(Of Integer)
	
	Private _Get_Order_On_Alert As System.Nullable(Of Integer)
	
	Private _Selling_Price As System.Nullable(Of Double)
	
	Private _Purchase_Price As System.Nullable(Of Double)
	
	Private _Measure As String
	
	Private _Discount As System.Nullable(Of Double)
	
	Private _Description As String
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _ExpireDate As System.Nullable(Of Date)
	
	Private _Group As String
	
	Private _Send_SMS_On_Low_Stock As System.Nullable(Of Boolean)
	
	Private _Sell_Include_Tax As System.Nullable(Of Boolean)
	
	Private _Purchase_Include_Tax As System.Nullable(Of Boolean)
	
	Private _Status As System.Nullable(Of Boolean)
	
	Private _Product_Type As System.Nullable(Of Integer)
	
	Private _Brand As System.Nullable(Of Integer)
	
	Private _Tag As System.Nullable(Of Integer)
	
	Private _Variant_Type As System.Nullable(Of Integer)
	
	Private _Variant_Name As String
	
	Private _Find_Key As System.Nullable(Of Integer)
	
	Private _Image As System.Data.Linq.Binary
	
	Private _AskWeight As System.Nullable(Of Boolean)
	
	Private _GujaratiName As String
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Item Name]", Storage:="_Item_Name", DbType:="nvarchar(MAX)")>  _
	Public Property Item_Name() As String
		Get
			Return Me._Item_Name
		End Get
		Set
			If (String.Equals(Me._Item_Name, value) = false) Then
				Me.SendPropertyChanging
				Me._Item_Name = value
				Me.SendPropertyChanged("Item_Name")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[HSN/SAC Detail]", Storage:="_HSN_SAC_Detail", DbType:="VarChar(MAX)")>  _
	Public Property HSN_SAC_Detail() As String
		Get
			Return Me._HSN_SAC_Detail
		End Get
		Set
			If (String.Equals(Me._HSN_SAC_Detail, value) = false) Then
				Me.SendPropertyChanging
				Me._HSN_SAC_Detail = value
				Me.SendPropertyChanged("HSN_SAC_Detail")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[SKU/Barcode]", Storage:="_SKU_Barcode", DbType:="VarChar(MAX)")>  _
	Public Property SKU_Barcode() As String
		Get
			Return Me._SKU_Barcode
		End Get
		Set
			If (String.Equals(Me._SKU_Barcode, value) = false) Then
				Me.SendPropertyChanging
				Me._SKU_Barcode = value
				Me.SendPropertyChanged("SKU_Barcode")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cost", DbType:="Float")>  _
	Public Property Cost() As System.Nullable(Of Double)
		Get
			Return Me._Cost
		End Get
		Set
			If (Me._Cost.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Cost = value
				Me.SendPropertyChanged("Cost")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Low Stock Alert]", Storage:="_Low_Stock_Alert", DbType:="Int")>  _
	Public Property Low_Stock_Alert() As System.Nullable(Of Integer)
		Get
			Return Me._Low_Stock_Alert
		End Get
		Set
			If (Me._Low_Stock_Alert.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Low_Stock_Alert = value
				Me.SendPropertyChanged("Low_Stock_Alert")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Get Order On Alert]", Storage:="_Get_Order_On_Alert", DbType:="Int")>  _
	Public Property Get_Order_On_Alert() As System.Nullable(Of Integer)
		Get
			Return Me._Get_Order_On_Alert
		End Get
		Set
			If (Me._Get_Order_On_Alert.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Get_Order_On_Alert = value
				Me.SendPropertyChanged("Get_Order_On_Alert")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Selling Price]", Storage:="_Selling_Price", DbType:="Float")>  _
	Public Property Selling_Price() As System.Nullable(Of Double)
		Get
			Return Me._Selling_Price
		End Get
		Set
			If (Me._Selling_Price.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Selling_Price = value
				Me.SendPropertyChanged("Selling_Price")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase Price]", Storage:="_Purchase_Price", DbType:="Float")>  _
	Public Property Purchase_Price() As System.Nullable(Of Double)
		Get
			Return Me._Purchase_Price
		End Get
		Set
			If (Me._Purchase_Price.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Purchase_Price = value
				Me.SendPropertyChanged("Purchase_Price")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Measure", DbType:="VarChar(50)")>  _
	Public Property Measure() As String
		Get
			Return Me._Measure
		End Get
		Set
			If (String.Equals(Me._Measure, value) = false) Then
				Me.SendPropertyChanging
				Me._Measure = value
				Me.SendPropertyChanged("Measure")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Discount", DbType:="Float")>  _
	Public Property Discount() As System.Nullable(Of Double)
		Get
			Return Me._Discount
		End Get
		Set
			If (Me._Discount.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Discount = value
				Me.SendPropertyChanged("Discount")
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExpireDate", DbType:="Date")>  _
	Public Property ExpireDate() As System.Nullable(Of Date)
		Get
			Return Me._ExpireDate
		End Get
		Set
			If (Me._ExpireDate.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ExpireDate = value
				Me.SendPropertyChanged("ExpireDate")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Group", DbType:="VarChar(100)")>  _
	Public Property Group() As String
		Get
			Return Me._Group
		End Get
		Set
			If (String.Equals(Me._Group, value) = false) Then
				Me.SendPropertyChanging
				Me._Group = value
				Me.SendPropertyChanged("Group")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Send SMS On Low Stock]", Storage:="_Send_SMS_On_Low_Stock", DbType:="Bit")>  _
	Public Property Send_SMS_On_Low_Stock() As System.Nullable(Of Boolean)
		Get
			Return Me._Send_SMS_On_Low_Stock
		End Get
		Set
			If (Me._Send_SMS_On_Low_Stock.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Send_SMS_On_Low_Stock = value
				Me.SendPropertyChanged("Send_SMS_On_Low_Stock")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sell Include Tax]", Storage:="_Sell_Include_Tax", DbType:="Bit")>  _
	Public Property Sell_Include_Tax() As System.Nullable(Of Boolean)
		Get
			Return Me._Sell_Include_Tax
		End Get
		Set
			If (Me._Sell_Include_Tax.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Sell_Include_Tax = value
				Me.SendPropertyChanged("Sell_Include_Tax")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase Include Tax]", Storage:="_Purchase_Include_Tax", DbType:="Bit")>  _
	Public Property Purchase_Include_Tax() As System.Nullable(Of Boolean)
		Get
			Return Me._Purchase_Include_Tax
		End Get
		Set
			If (Me._Purchase_Include_Tax.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Purchase_Include_Tax = value
				Me.SendPropertyChanged("Purchase_Include_Tax")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="Bit")>  _
	Public Property Status() As System.Nullable(Of Boolean)
		Get
			Return Me._Status
		End Get
		Set
			If (Me._Status.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Status = value
				Me.SendPropertyChanged("Status")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Product Type]", Storage:="_Product_Type", DbType:="Int")>  _
	Public Property Product_Type() As System.Nullable(Of Integer)
		Get
			Return Me._Product_Type
		End Get
		Set
			If (Me._Product_Type.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Product_Type = value
				Me.SendPropertyChanged("Product_Type")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Brand", DbType:="Int")>  _
	Public Property Brand() As System.Nullable(Of Integer)
		Get
			Return Me._Brand
		End Get
		Set
			If (Me._Brand.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Brand = value
				Me.SendPropertyChanged("Brand")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Tag", DbType:="Int")>  _
	Public Property Tag() As System.Nullable(Of Integer)
		Get
			Return Me._Tag
		End Get
		Set
			If (Me._Tag.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Tag = value
				Me.SendPropertyChanged("Tag")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Variant Type]", Storage:="_Variant_Type", DbType:="Int")>  _
	Public Property Variant_Type() As System.Nullable(Of Integer)
		Get
			Return Me._Variant_Type
		End Get
		Set
			If (Me._Variant_Type.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Variant_Type = value
				Me.SendPropertyChanged("Variant_Type")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Variant Name]", Storage:="_Variant_Name", DbType:="VarChar(255)")>  _
	Public Property Variant_Name() As String
		Get
			Return Me._Variant_Name
		End Get
		Set
			If (String.Equals(Me._Variant_Name, value) = false) Then
				Me.SendPropertyChanging
				Me._Variant_Name = value
				Me.SendPropertyChanged("Variant_Name")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Find Key]", Storage:="_Find_Key", DbType:="Int")>  _
	Public Property Find_Key() As System.Nullable(Of Integer)
		Get
			Return Me._Find_Key
		End Get
		Set
			If (Me._Find_Key.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Find_Key = value
				Me.SendPropertyChanged("Find_Key")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Image", DbType:="Image", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
	Public Property Image() As System.Data.Linq.Binary
		Get
			Return Me._Image
		End Get
		Set
			If (Object.Equals(Me._Image, value) = false) Then
				Me.SendPropertyChanging
				Me._Image = value
				Me.SendPropertyChanged("Image")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AskWeight", DbType:="bit")>  _
	Public Property AskWeight() As System.Nullable(Of Boolean)
		Get
			Return Me._AskWeight
		End Get
		Set
			If (Me._AskWeight.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._AskWeight = value
				Me.SendPropertyChanged("AskWeight")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_GujaratiName", DbType:="nvarchar(MAX)")>  _
	Public Property GujaratiName() As String
		Get
			Return Me._GujaratiName
		End Get
		Set
			If (String.Equals(Me._GujaratiName, value) = false) Then
				Me.SendPropertyChanging
				Me._GujaratiName = value
				Me.SendPropertyChanged("GujaratiName")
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
