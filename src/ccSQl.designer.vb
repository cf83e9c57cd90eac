Option Strict On
Option Explicit On

Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<System.Data.Linq.Mapping.DatabaseAttribute(Name:="DrateNex Office")>  _
Partial Public Class DataClasses1DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource
	
  #Region "Extensibility Method Definitions"
  Partial Private Sub OnCreated()
  End Sub
  #End Region
	
	Public Sub New()
		MyBase.New(Global.JalteNix.My.MySettings.Default.DrateNex_OfficeConnectionString, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public ReadOnly Property Monthly_Reports() As System.Data.Linq.Table(Of Monthly_Report)
		Get
			Return Me.GetTable(Of Monthly_Report)
		End Get
	End Property
	
	Public ReadOnly Property Logintables() As System.Data.Linq.Table(Of Logintable)
		Get
			Return Me.GetTable(Of Logintable)
		End Get
	End Property
	
	Public ReadOnly Property AllowUserForCompanies() As System.Data.Linq.Table(Of AllowUserForCompany)
		Get
			Return Me.GetTable(Of AllowUserForCompany)
		End Get
	End Property
	
	Public ReadOnly Property Logins() As System.Data.Linq.Table(Of Login)
		Get
			Return Me.GetTable(Of Login)
		End Get
	End Property
	
	Public ReadOnly Property Companies() As System.Data.Linq.Table(Of Company)
		Get
			Return Me.GetTable(Of Company)
		End Get
	End Property
	
	Public ReadOnly Property Business_Balance_Ledgers() As System.Data.Linq.Table(Of Business_Balance_Ledger)
		Get
			Return Me.GetTable(Of Business_Balance_Ledger)
		End Get
	End Property
	
	Public ReadOnly Property Purchase_Invoices() As System.Data.Linq.Table(Of Purchase_Invoice)
		Get
			Return Me.GetTable(Of Purchase_Invoice)
		End Get
	End Property
	
	Public ReadOnly Property Bank_Balances() As System.Data.Linq.Table(Of Bank_Balance)
		Get
			Return Me.GetTable(Of Bank_Balance)
		End Get
	End Property
	
	Public ReadOnly Property Bank_Balance_Ledgers() As System.Data.Linq.Table(Of Bank_Balance_Ledger)
		Get
			Return Me.GetTable(Of Bank_Balance_Ledger)
		End Get
	End Property
	
	Public ReadOnly Property linqBusinesses() As System.Data.Linq.Table(Of linqBusiness)
		Get
			Return Me.GetTable(Of linqBusiness)
		End Get
	End Property
	
	Public ReadOnly Property Sale_Invoices() As System.Data.Linq.Table(Of Sale_Invoice)
		Get
			Return Me.GetTable(Of Sale_Invoice)
		End Get
	End Property
	
	Public ReadOnly Property Stbltates() As System.Data.Linq.Table(Of Stbltate)
		Get
			Return Me.GetTable(Of Stbltate)
		End Get
	End Property
	
	Public ReadOnly Property Sale_Invoice_Item_Lists() As System.Data.Linq.Table(Of Sale_Invoice_Item_List)
		Get
			Return Me.GetTable(Of Sale_Invoice_Item_List)
		End Get
	End Property
	
	Public ReadOnly Property tblHSNs() As System.Data.Linq.Table(Of tblHSN)
		Get
			Return Me.GetTable(Of tblHSN)
		End Get
	End Property
	
	Public ReadOnly Property Business_Balances() As System.Data.Linq.Table(Of Business_Balance)
		Get
			Return Me.GetTable(Of Business_Balance)
		End Get
	End Property
	
	Public ReadOnly Property tblInventorylinqs() As System.Data.Linq.Table(Of tblInventorylinq)
		Get
			Return Me.GetTable(Of tblInventorylinq)
		End Get
	End Property
	
	Public ReadOnly Property linqItems() As System.Data.Linq.Table(Of linqItem)
		Get
			Return Me.GetTable(Of linqItem)
		End Get
	End Property
	
	Public ReadOnly Property Parks() As System.Data.Linq.Table(Of Park)
		Get
			Return Me.GetTable(Of Park)
		End Get
	End Property
	
	Public ReadOnly Property Park_List1s() As System.Data.Linq.Table(Of Park_List1)
		Get
			Return Me.GetTable(Of Park_List1)
		End Get
	End Property
	
	Public ReadOnly Property tblReceipts() As System.Data.Linq.Table(Of tblReceipt)
		Get
			Return Me.GetTable(Of tblReceipt)
		End Get
	End Property
	
	Public ReadOnly Property tblPaymentOptions() As System.Data.Linq.Table(Of tblPaymentOption)
		Get
			Return Me.GetTable(Of tblPaymentOption)
		End Get
	End Property
	
	Public ReadOnly Property tblProductionMasters() As System.Data.Linq.Table(Of tblProductionMaster)
		Get
			Return Me.GetTable(Of tblProductionMaster)
		End Get
	End Property
	
	Public ReadOnly Property tblProductionDetails() As System.Data.Linq.Table(Of tblProductionDetail)
		Get
			Return Me.GetTable(Of tblProductionDetail)
		End Get
	End Property
	
	Public ReadOnly Property Tbl_StaffMasters() As System.Data.Linq.Table(Of Tbl_StaffMaster)
		Get
			Return Me.GetTable(Of Tbl_StaffMaster)
		End Get
	End Property
	
	Public ReadOnly Property Tbl_ItemGroups() As System.Data.Linq.Table(Of Tbl_ItemGroup)
		Get
			Return Me.GetTable(Of Tbl_ItemGroup)
		End Get
	End Property
	
	Public ReadOnly Property Delivery_Challans() As System.Data.Linq.Table(Of Delivery_Challan)
		Get
			Return Me.GetTable(Of Delivery_Challan)
		End Get
	End Property
	
	Public ReadOnly Property Delivery_Challan_Lists() As System.Data.Linq.Table(Of Delivery_Challan_List)
		Get
			Return Me.GetTable(Of Delivery_Challan_List)
		End Get
	End Property
	
	Public ReadOnly Property Quotations() As System.Data.Linq.Table(Of Quotation)
		Get
			Return Me.GetTable(Of Quotation)
		End Get
	End Property
	
	Public ReadOnly Property Quotation_Lists() As System.Data.Linq.Table(Of Quotation_List)
		Get
			Return Me.GetTable(Of Quotation_List)
		End Get
	End Property
	
	Public ReadOnly Property Tbl_BusinessGroups() As System.Data.Linq.Table(Of Tbl_BusinessGroup)
		Get
			Return Me.GetTable(Of Tbl_BusinessGroup)
		End Get
	End Property
	
	Public ReadOnly Property Purchase_Invoice_Orders() As System.Data.Linq.Table(Of Purchase_Invoice_Order)
		Get
			Return Me.GetTable(Of Purchase_Invoice_Order)
		End Get
	End Property
	
	Public ReadOnly Property Purchase_Invoice_Item_Lists() As System.Data.Linq.Table(Of Purchase_Invoice_Item_List)
		Get
			Return Me.GetTable(Of Purchase_Invoice_Item_List)
		End Get
	End Property
	
	Public ReadOnly Property Purchase_Invoice_Order_Lists() As System.Data.Linq.Table(Of Purchase_Invoice_Order_List)
		Get
			Return Me.GetTable(Of Purchase_Invoice_Order_List)
		End Get
	End Property
	
	Public ReadOnly Property Sale_Invoice_Returns() As System.Data.Linq.Table(Of Sale_Invoice_Return)
		Get
			Return Me.GetTable(Of Sale_Invoice_Return)
		End Get
	End Property
	
	Public ReadOnly Property Sale_Invoice_ReturnLists() As System.Data.Linq.Table(Of Sale_Invoice_ReturnList)
		Get
			Return Me.GetTable(Of Sale_Invoice_ReturnList)
		End Get
	End Property
	
	Public ReadOnly Property Master_Categories() As System.Data.Linq.Table(Of Master_Category)
		Get
			Return Me.GetTable(Of Master_Category)
		End Get
	End Property
	
	Public ReadOnly Property Multi_PriceMasters() As System.Data.Linq.Table(Of Multi_PriceMaster)
		Get
			Return Me.GetTable(Of Multi_PriceMaster)
		End Get
	End Property
	
	Public ReadOnly Property Production_Masters() As System.Data.Linq.Table(Of Production_Master)
		Get
			Return Me.GetTable(Of Production_Master)
		End Get
	End Property
	
	Public ReadOnly Property Production_Row_Details() As System.Data.Linq.Table(Of Production_Row_Detail)
		Get
			Return Me.GetTable(Of Production_Row_Detail)
		End Get
	End Property
	
	Public ReadOnly Property Business_CategoryWisePriceLists() As System.Data.Linq.Table(Of Business_CategoryWisePriceList)
		Get
			Return Me.GetTable(Of Business_CategoryWisePriceList)
		End Get
	End Property
	
	Public ReadOnly Property Business_PriceLists() As System.Data.Linq.Table(Of Business_PriceList)
		Get
			Return Me.GetTable(Of Business_PriceList)
		End Get
	End Property
	
	Public ReadOnly Property DayEndProcesses() As System.Data.Linq.Table(Of DayEndProcess)
		Get
			Return Me.GetTable(Of DayEndProcess)
		End Get
	End Property
	
	Public ReadOnly Property Measurements() As System.Data.Linq.Table(Of Measurement)
		Get
			Return Me.GetTable(Of Measurement)
		End Get
	End Property
	
	Public ReadOnly Property GiftLedgerDetails() As System.Data.Linq.Table(Of GiftLedgerDetail)
		Get
			Return Me.GetTable(Of GiftLedgerDetail)
		End Get
	End Property
	
	Public ReadOnly Property GiftLedgerMasters() As System.Data.Linq.Table(Of GiftLedgerMaster)
		Get
			Return Me.GetTable(Of GiftLedgerMaster)
		End Get
	End Property
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.GetInvoiceNo")>  _
	Public Function GetInvoiceNo(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CompanyID", DbType:="Int")> ByVal companyID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Retval", DbType:="Int")> ByRef retval As Global.System.Nullable(Of Integer)) As ISingleResult(Of GetInvoiceNoResult)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), companyID, retval)
		retval = CType(result.GetParameterValue(1),Global.System.Nullable(Of Integer))
		Return CType(result.ReturnValue,ISingleResult(Of GetInvoiceNoResult))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.GetInvoiceNo")>  _
	Public Function GetInvoiceNo1(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CompanyID", DbType:="Int")> ByVal companyID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Retval", DbType:="Int")> ByRef retval As Global.System.Nullable(Of Integer)) As ISingleResult(Of GetInvoiceNoResult1)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), companyID, retval)
		retval = CType(result.GetParameterValue(1),Global.System.Nullable(Of Integer))
		Return CType(result.ReturnValue,ISingleResult(Of GetInvoiceNoResult1))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.GetInvoiceNo")>  _
	Public Function GetInvoiceNo2(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CompanyID", DbType:="Int")> ByVal companyID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Retval", DbType:="BigInt")> ByRef retval As Global.System.Nullable(Of Long)) As ISingleResult(Of GetInvoiceNoResult2)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), companyID, retval)
		retval = CType(result.GetParameterValue(1),Global.System.Nullable(Of Long))
		Return CType(result.ReturnValue,ISingleResult(Of GetInvoiceNoResult2))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.GetInvoiceNo")>  _
	Public Function GetInvoiceNo3(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CompanyID", DbType:="Int")> ByVal companyID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Retval", DbType:="VarChar(MAX)")> ByRef retval As String) As ISingleResult(Of GetInvoiceNoResult3)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), companyID, retval)
		retval = CType(result.GetParameterValue(1),String)
		Return CType(result.ReturnValue,ISingleResult(Of GetInvoiceNoResult3))
	End Function
	
	<Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="dbo.GetInvoiceNo1")>  _
	Public Function GetInvoiceNo11(<Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="CompanyID", DbType:="Int")> ByVal companyID As Global.System.Nullable(Of Integer), <Global.System.Data.Linq.Mapping.ParameterAttribute(Name:="Retval", DbType:="VarChar(MAX)")> ByRef retval As String) As ISingleResult(Of GetInvoiceNo1Result)
		Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(System.Reflection.MethodInfo.GetCurrentMethod,System.Reflection.MethodInfo), companyID, retval)
		retval = CType(result.GetParameterValue(1),String)
		Return CType(result.ReturnValue,ISingleResult(Of GetInvoiceNo1Result))
	End Function
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.[Monthly Report]")>  _
Public Class Monthly_Report
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _Sale As System.Nullable(Of Integer)
	
	Private _Sale_IGST As System.Nullable(Of Double)
	
	Private _Sale_CGST As System.Nullable(Of Double)
	
	Private _Sale_SGST As System.Nullable(Of Double)
	
	Private _Sale_CESS As System.Nullable(Of Double)
	
	Private _Sale_Tax As System.Nullable(Of Double)
	
	Private _Sale_Money As System.Nullable(Of Double)
	
	Private _Purchase As System.Nullable(Of Integer)
	
	Private _Purchase_IGST As System.Nullable(Of Double)
	
	Private _Purchase_CGST As System.Nullable(Of Double)
	
	Private _Purchase_SGST As System.Nullable(Of Double)
	
	Private _Purchase_CESS As System.Nullable(Of Double)
	
	Private _Purchase_Tax As System.Nullable(Of Double)
	
	Private _Purchase_Money As System.Nullable(Of Double)
	
	Private _Difference As System.Nullable(Of Double)
	
	Private _Of As String
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sale", DbType:="Int")>  _
	Public Property Sale() As System.Nullable(Of Integer)
		Get
			Return Me._Sale
		End Get
		Set
			If (Me._Sale.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Sale = value
				Me.SendPropertyChanged("Sale")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sale IGST]", Storage:="_Sale_IGST", DbType:="Float")>  _
	Public Property Sale_IGST() As System.Nullable(Of Double)
		Get
			Return Me._Sale_IGST
		End Get
		Set
			If (Me._Sale_IGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Sale_IGST = value
				Me.SendPropertyChanged("Sale_IGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sale CGST]", Storage:="_Sale_CGST", DbType:="Float")>  _
	Public Property Sale_CGST() As System.Nullable(Of Double)
		Get
			Return Me._Sale_CGST
		End Get
		Set
			If (Me._Sale_CGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Sale_CGST = value
				Me.SendPropertyChanged("Sale_CGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sale SGST]", Storage:="_Sale_SGST", DbType:="Float")>  _
	Public Property Sale_SGST() As System.Nullable(Of Double)
		Get
			Return Me._Sale_SGST
		End Get
		Set
			If (Me._Sale_SGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Sale_SGST = value
				Me.SendPropertyChanged("Sale_SGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sale CESS]", Storage:="_Sale_CESS", DbType:="Float")>  _
	Public Property Sale_CESS() As System.Nullable(Of Double)
		Get
			Return Me._Sale_CESS
		End Get
		Set
			If (Me._Sale_CESS.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Sale_CESS = value
				Me.SendPropertyChanged("Sale_CESS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sale Tax]", Storage:="_Sale_Tax", DbType:="Float")>  _
	Public Property Sale_Tax() As System.Nullable(Of Double)
		Get
			Return Me._Sale_Tax
		End Get
		Set
			If (Me._Sale_Tax.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Sale_Tax = value
				Me.SendPropertyChanged("Sale_Tax")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Sale Money]", Storage:="_Sale_Money", DbType:="Float")>  _
	Public Property Sale_Money() As System.Nullable(Of Double)
		Get
			Return Me._Sale_Money
		End Get
		Set
			If (Me._Sale_Money.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Sale_Money = value
				Me.SendPropertyChanged("Sale_Money")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Purchase", DbType:="Int")>  _
	Public Property Purchase() As System.Nullable(Of Integer)
		Get
			Return Me._Purchase
		End Get
		Set
			If (Me._Purchase.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Purchase = value
				Me.SendPropertyChanged("Purchase")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase IGST]", Storage:="_Purchase_IGST", DbType:="Float")>  _
	Public Property Purchase_IGST() As System.Nullable(Of Double)
		Get
			Return Me._Purchase_IGST
		End Get
		Set
			If (Me._Purchase_IGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Purchase_IGST = value
				Me.SendPropertyChanged("Purchase_IGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase CGST]", Storage:="_Purchase_CGST", DbType:="Float")>  _
	Public Property Purchase_CGST() As System.Nullable(Of Double)
		Get
			Return Me._Purchase_CGST
		End Get
		Set
			If (Me._Purchase_CGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Purchase_CGST = value
				Me.SendPropertyChanged("Purchase_CGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase SGST]", Storage:="_Purchase_SGST", DbType:="Float")>  _
	Public Property Purchase_SGST() As System.Nullable(Of Double)
		Get
			Return Me._Purchase_SGST
		End Get
		Set
			If (Me._Purchase_SGST.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Purchase_SGST = value
				Me.SendPropertyChanged("Purchase_SGST")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase CESS]", Storage:="_Purchase_CESS", DbType:="Float")>  _
	Public Property Purchase_CESS() As System.Nullable(Of Double)
		Get
			Return Me._Purchase_CESS
		End Get
		Set
			If (Me._Purchase_CESS.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Purchase_CESS = value
				Me.SendPropertyChanged("Purchase_CESS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase Tax]", Storage:="_Purchase_Tax", DbType:="Float")>  _
	Public Property Purchase_Tax() As System.Nullable(Of Double)
		Get
			Return Me._Purchase_Tax
		End Get
		Set
			If (Me._Purchase_Tax.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Purchase_Tax = value
				Me.SendPropertyChanged("Purchase_Tax")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Purchase Money]", Storage:="_Purchase_Money", DbType:="Float")>  _
	Public Property Purchase_Money() As System.Nullable(Of Double)
		Get
			Return Me._Purchase_Money
		End Get
		Set
			If (Me._Purchase_Money.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Purchase_Money = value
				Me.SendPropertyChanged("Purchase_Money")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Difference", DbType:="Float")>  _
	Public Property Difference() As System.Nullable(Of Double)
		Get
			Return Me._Difference
		End Get
		Set
			If (Me._Difference.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Difference = value
				Me.SendPropertyChanged("Difference")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Of", DbType:="VarChar(50)")>  _
	Public Property [Of]() As String
		Get
			Return Me._Of
		End Get
		Set
			If (String.Equals(Me._Of, value) = false) Then
				Me.SendPropertyChanging
				Me._Of = value
				Me.SendPropertyChanged("Of")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Login")>  _
Partial Public Class Logintable
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _UserName As String
	
	Private _UserPassword As String
	
	Private _RoleMode As String
	
	Private _Json As String
	
	Private _ISManager As Boolean
	
	Private _IsPOS As Boolean
	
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
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UserName", DbType:="VarChar(50)")>  _
	Public Property UserName() As String
		Get
			Return Me._UserName
		End Get
		Set
			If (String.Equals(Me._UserName, value) = false) Then
				Me.SendPropertyChanging
				Me._UserName = value
				Me.SendPropertyChanged("UserName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UserPassword", DbType:="VarChar(50)")>  _
	Public Property UserPassword() As String
		Get
			Return Me._UserPassword
		End Get
		Set
			If (String.Equals(Me._UserPassword, value) = false) Then
				Me.SendPropertyChanging
				Me._UserPassword = value
				Me.SendPropertyChanged("UserPassword")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RoleMode", DbType:="VarChar(50)")>  _
	Public Property RoleMode() As String
		Get
			Return Me._RoleMode
		End Get
		Set
			If (String.Equals(Me._RoleMode, value) = false) Then
				Me.SendPropertyChanging
				Me._RoleMode = value
				Me.SendPropertyChanged("RoleMode")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Json", DbType:="VarChar(MAX)")>  _
	Public Property Json() As String
		Get
			Return Me._Json
		End Get
		Set
			If (String.Equals(Me._Json, value) = false) Then
				Me.SendPropertyChanging
				Me._Json = value
				Me.SendPropertyChanged("Json")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISManager", DbType:="bit")>  _
	Public Property ISManager() As Boolean
		Get
			Return Me._ISManager
		End Get
		Set
			If ((Me._ISManager = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ISManager = value
				Me.SendPropertyChanged("ISManager")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsPOS", DbType:="bit")>  _
	Public Property IsPOS() As Boolean
		Get
			Return Me._IsPOS
		End Get
		Set
			If ((Me._IsPOS = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._IsPOS = value
				Me.SendPropertyChanged("IsPOS")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
