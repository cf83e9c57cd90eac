Partial Public Class DrateNex_OfficeDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMeasurement As MeasurementDataTable
    
    Private tableBanks1 As Banks1DataTable
    
    Private tableBusiness1 As Business1DataTable
    
    Private tablePark As ParkDataTable
    
    Private tablePark_List As Park_ListDataTable
    
    Private tableDelivery_Challan As Delivery_ChallanDataTable
    
    Private tableDelivery_Challan_List As Delivery_Challan_ListDataTable
    
    Private tableQuotation As QuotationDataTable
    
    Private tableQuotation_List As Quotation_ListDataTable
    
    Private tablePurchase_Invoice_Order As Purchase_Invoice_OrderDataTable
    
    Private tablePurchase_Invoice_Order_List As Purchase_Invoice_Order_ListDataTable
    
    Private tableSale_Invoice_Return As Sale_Invoice_ReturnDataTable
    
    Private tableSale_Invoice_ReturnList As Sale_Invoice_ReturnListDataTable
    
    Private tableMaster_Category As Master_CategoryDataTable
    
    Private tableMulti_PriceMaster As Multi_PriceMasterDataTable
    
    Private tableBusiness_CategoryWisePriceList As Business_CategoryWisePriceListDataTable
    
    Private tableBusiness_PriceList As Business_PriceListDataTable
    
    Private tableDayEndProcess As DayEndProcessDataTable
    
    Private tableSalesMan_Master As SalesMan_MasterDataTable
    
    Private tableDataBaseBakup_Path As DataBaseBakup_PathDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tablePrecardMaster As PrecardMasterDataTable
    
    Private tablePerCard_listDetail As PerCard_listDetailDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Measurement() As MeasurementDataTable
        Get
            Return Me.tableMeasurement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Banks1() As Banks1DataTable
        Get
            Return Me.tableBanks1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Business1() As Business1DataTable
        Get
            Return Me.tableBusiness1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Park() As ParkDataTable
        Get
            Return Me.tablePark
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Park_List() As Park_ListDataTable
        Get
            Return Me.tablePark_List
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Delivery_Challan() As Delivery_ChallanDataTable
        Get
            Return Me.tableDelivery_Challan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Delivery_Challan_List() As Delivery_Challan_ListDataTable
        Get
            Return Me.tableDelivery_Challan_List
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Quotation() As QuotationDataTable
        Get
            Return Me.tableQuotation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Quotation_List() As Quotation_ListDataTable
        Get
            Return Me.tableQuotation_List
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Invoice_Order() As Purchase_Invoice_OrderDataTable
        Get
            Return Me.tablePurchase_Invoice_Order
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Purchase_Invoice_Order_List() As Purchase_Invoice_Order_ListDataTable
        Get
            Return Me.tablePurchase_Invoice_Order_List
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sale_Invoice_Return() As Sale_Invoice_ReturnDataTable
        Get
            Return Me.tableSale_Invoice_Return
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sale_Invoice_ReturnList() As Sale_Invoice_ReturnListDataTable
        Get
            Return Me.tableSale_Invoice_ReturnList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Master_Category() As Master_CategoryDataTable
        Get
            Return Me.tableMaster_Category
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Multi_PriceMaster() As Multi_PriceMasterDataTable
        Get
            Return Me.tableMulti_PriceMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Business_CategoryWisePriceList() As Business_CategoryWisePriceListDataTable
        Get
            Return Me.tableBusiness_CategoryWisePriceList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Business_PriceList() As Business_PriceListDataTable
        Get
            Return Me.tableBusiness_PriceList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DayEndProcess() As DayEndProcessDataTable
        Get
            Return Me.tableDayEndProcess
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesMan_Master() As SalesMan_MasterDataTable
        Get
            Return Me.tableSalesMan_Master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataBaseBakup_Path() As DataBaseBakup_PathDataTable
        Get
            Return Me.tableDataBaseBakup_Path
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrecardMaster() As PrecardMasterDataTable
        Get
            Return Me.tablePrecardMaster
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerCard_listDetail() As PerCard_listDetailDataTable
        Get
            Return Me.tablePerCard_listDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DrateNex_OfficeDataSet = CType(MyBase.Clone,DrateNex_OfficeDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("State")) Is Nothing) Then
                MyBase.Tables.Add(New StateDataTable(ds.Tables("State")))
            End If
            If (Not (ds.Tables("Business")) Is Nothing) Then
                MyBase.Tables.Add(New BusinessDataTable(ds.Tables("Business")))
            End If
            If (Not (ds.Tables("Sale Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_InvoiceDataTable(ds.Tables("Sale Invoice")))
            End If
            If (Not (ds.Tables("HSN")) Is Nothing) Then
                MyBase.Tables.Add(New HSNDataTable(ds.Tables("HSN")))
            End If
            If (Not (ds.Tables("Item")) Is Nothing) Then
                MyBase.Tables.Add(New ItemDataTable(ds.Tables("Item")))
            End If
            If (Not (ds.Tables("Sale Invoice Item List")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_Invoice_Item_ListDataTable(ds.Tables("Sale Invoice Item List")))
            End If
            If (Not (ds.Tables("Purchase Invoice")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_InvoiceDataTable(ds.Tables("Purchase Invoice")))
            End If
            If (Not (ds.Tables("Purchase Invoice Item List")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Invoice_Item_ListDataTable(ds.Tables("Purchase Invoice Item List")))
            End If
            If (Not (ds.Tables("Receipt")) Is Nothing) Then
                MyBase.Tables.Add(New ReceiptDataTable(ds.Tables("Receipt")))
            End If
            If (Not (ds.Tables("Banks")) Is Nothing) Then
                MyBase.Tables.Add(New BanksDataTable(ds.Tables("Banks")))
            End If
            If (Not (ds.Tables("Business Balance")) Is Nothing) Then
                MyBase.Tables.Add(New Business_BalanceDataTable(ds.Tables("Business Balance")))
            End If
            If (Not (ds.Tables("Business Balance Ledger")) Is Nothing) Then
                MyBase.Tables.Add(New Business_Balance_LedgerDataTable(ds.Tables("Business Balance Ledger")))
            End If
            If (Not (ds.Tables("Login")) Is Nothing) Then
                MyBase.Tables.Add(New LoginDataTable(ds.Tables("Login")))
            End If
            If (Not (ds.Tables("tblBusinessGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblBusinessGroupDataTable(ds.Tables("tblBusinessGroup")))
            End If
            If (Not (ds.Tables("tblInventory")) Is Nothing) Then
                MyBase.Tables.Add(New tblInventoryDataTable(ds.Tables("tblInventory")))
            End If
            If (Not (ds.Tables("tblinventoryledger")) Is Nothing) Then
                MyBase.Tables.Add(New tblinventoryledgerDataTable(ds.Tables("tblinventoryledger")))
            End If
            If (Not (ds.Tables("Item Group")) Is Nothing) Then
                MyBase.Tables.Add(New Item_GroupDataTable(ds.Tables("Item Group")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("Bank Balance Ledger")) Is Nothing) Then
                MyBase.Tables.Add(New Bank_Balance_LedgerDataTable(ds.Tables("Bank Balance Ledger")))
            End If
            If (Not (ds.Tables("Bank Balance")) Is Nothing) Then
                MyBase.Tables.Add(New Bank_BalanceDataTable(ds.Tables("Bank Balance")))
            End If
            If (Not (ds.Tables("tblremember")) Is Nothing) Then
                MyBase.Tables.Add(New tblrememberDataTable(ds.Tables("tblremember")))
            End If
            If (Not (ds.Tables("Brand")) Is Nothing) Then
                MyBase.Tables.Add(New BrandDataTable(ds.Tables("Brand")))
            End If
            If (Not (ds.Tables("Product Type")) Is Nothing) Then
                MyBase.Tables.Add(New Product_TypeDataTable(ds.Tables("Product Type")))
            End If
            If (Not (ds.Tables("Tag")) Is Nothing) Then
                MyBase.Tables.Add(New TagDataTable(ds.Tables("Tag")))
            End If
            If (Not (ds.Tables("Variant Type")) Is Nothing) Then
                MyBase.Tables.Add(New Variant_TypeDataTable(ds.Tables("Variant Type")))
            End If
            If (Not (ds.Tables("tblOffer")) Is Nothing) Then
                MyBase.Tables.Add(New tblOfferDataTable(ds.Tables("tblOffer")))
            End If
            If (Not (ds.Tables("Measurement")) Is Nothing) Then
                MyBase.Tables.Add(New MeasurementDataTable(ds.Tables("Measurement")))
            End If
            If (Not (ds.Tables("Banks1")) Is Nothing) Then
                MyBase.Tables.Add(New Banks1DataTable(ds.Tables("Banks1")))
            End If
            If (Not (ds.Tables("Business1")) Is Nothing) Then
                MyBase.Tables.Add(New Business1DataTable(ds.Tables("Business1")))
            End If
            If (Not (ds.Tables("Park")) Is Nothing) Then
                MyBase.Tables.Add(New ParkDataTable(ds.Tables("Park")))
            End If
            If (Not (ds.Tables("Park_List")) Is Nothing) Then
                MyBase.Tables.Add(New Park_ListDataTable(ds.Tables("Park_List")))
            End If
            If (Not (ds.Tables("Delivery_Challan")) Is Nothing) Then
                MyBase.Tables.Add(New Delivery_ChallanDataTable(ds.Tables("Delivery_Challan")))
            End If
            If (Not (ds.Tables("Delivery_Challan_List")) Is Nothing) Then
                MyBase.Tables.Add(New Delivery_Challan_ListDataTable(ds.Tables("Delivery_Challan_List")))
            End If
            If (Not (ds.Tables("Quotation")) Is Nothing) Then
                MyBase.Tables.Add(New QuotationDataTable(ds.Tables("Quotation")))
            End If
            If (Not (ds.Tables("Quotation_List")) Is Nothing) Then
                MyBase.Tables.Add(New Quotation_ListDataTable(ds.Tables("Quotation_List")))
            End If
            If (Not (ds.Tables("Purchase_Invoice_Order")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Invoice_OrderDataTable(ds.Tables("Purchase_Invoice_Order")))
            End If
            If (Not (ds.Tables("Purchase_Invoice_Order_List")) Is Nothing) Then
                MyBase.Tables.Add(New Purchase_Invoice_Order_ListDataTable(ds.Tables("Purchase_Invoice_Order_List")))
            End If
            If (Not (ds.Tables("Sale_Invoice_Return")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_Invoice_ReturnDataTable(ds.Tables("Sale_Invoice_Return")))
            End If
            If (Not (ds.Tables("Sale_Invoice_ReturnList")) Is Nothing) Then
                MyBase.Tables.Add(New Sale_Invoice_ReturnListDataTable(ds.Tables("Sale_Invoice_ReturnList")))
            End If
            If (Not (ds.Tables("Master Category")) Is Nothing) Then
                MyBase.Tables.Add(New Master_CategoryDataTable(ds.Tables("Master Category")))
            End If
            If (Not (ds.Tables("Multi_PriceMaster")) Is Nothing) Then
                MyBase.Tables.Add(New Multi_PriceMasterDataTable(ds.Tables("Multi_PriceMaster")))
            End If
            If (Not (ds.Tables("Business_CategoryWisePriceList")) Is Nothing) Then
                MyBase.Tables.Add(New Business_CategoryWisePriceListDataTable(ds.Tables("Business_CategoryWisePriceList")))
            End If
            If (Not (ds.Tables("Business_PriceList")) Is Nothing) Then
                MyBase.Tables.Add(New Business_PriceListDataTable(ds.Tables("Business_PriceList")))
            End If
            If (Not (ds.Tables("DayEndProcess")) Is Nothing) Then
                MyBase.Tables.Add(New DayEndProcessDataTable(ds.Tables("DayEndProcess")))
            End If
            If (Not (ds.Tables("SalesMan_Master")) Is Nothing) Then
                MyBase.Tables.Add(New SalesMan_MasterDataTable(ds.Tables("SalesMan_Master")))
            End If
            If (Not (ds.Tables("DataBaseBakup_Path")) Is Nothing) Then
                MyBase.Tables.Add(New DataBaseBakup_PathDataTable(ds.Tables("DataBaseBakup_Path")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("PrecardMaster")) Is Nothing) Then
                MyBase.Tables.Add(New PrecardMasterDataTable(ds.Tables("PrecardMaster")))
            End If
            If (Not (ds.Tables("PerCard_listDetail")) Is Nothing) Then
                MyBase.Tables.Add(New PerCard_listDetailDataTable(ds.Tables("PerCard_listDetail")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
