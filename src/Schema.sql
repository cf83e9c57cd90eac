-- Schema of the "DrateNex Office" database: every table the program reads or writes, the
-- GetInvoiceNo procedure and the rows a first start needs. Plain T-SQL; the database
-- stand-in (stubs/SqlServer) runs it once when it creates a new database.

CREATE TABLE [AllowUserForCompany] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserName] int,
    [Company] int
);

CREATE TABLE [Bank Balance] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BankName] int,
    [Company Code] int,
    [Clossing Balance] float
);

CREATE TABLE [Bank Balance Ledger] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] date,
    [Type] varchar(50),
    [Doc No] varchar(100),
    [Remark] varchar(max),
    [Credit] float,
    [Debit] float,
    [Company Code] int,
    [identy] int,
    [Closing Balance] float,
    [note] varchar(255),
    [Bank Name] int
);

CREATE TABLE [Banks] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Bank Name] varchar(50),
    [A/C No] varchar(max),
    [Company Code] int,
    [IFSC Code] varchar(100),
    [Branch Name] varchar(100)
);

CREATE TABLE [Brand] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(255),
    [ProductType] int,
    [Company Code] int
);

CREATE TABLE [Business] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Business Name] varchar(255),
    [Role] varchar(50),
    [User ID] varchar(50),
    [User Name] varchar(50),
    [GST Tin] varchar(50),
    [Adhar No] varchar(50),
    [Pan No] varchar(50),
    [Mobile] varchar(50),
    [State] varchar(50),
    [Address] varchar(max),
    [Company Code] int,
    [PinCode] int,
    [City] varchar(max),
    [Email ID] varchar(max),
    [LandLine No] varchar(50),
    [Group] varchar(100)
);

CREATE TABLE [Business Balance] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Company Code] int,
    [Business] int,
    [CreditDebit] float
);

CREATE TABLE [Business Balance Ledger] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] date,
    [Type] varchar(50),
    [Doc No] varchar(50),
    [Bank Name] int,
    [Credit] float,
    [Debit] float,
    [Company Code] int,
    [Identy] int,
    [Closing Balance] float,
    [Note] varchar(255),
    [freezed] bit NOT NULL DEFAULT 0
);

CREATE TABLE [Business_CategoryWisePriceList] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PriceList_CategoryID] int,
    [Company_ID] int,
    [Business_CategoryID] int,
    [Counter_Name] varchar(100),
    [User_ID] int,
    [Business_CatName] varchar(50),
    [PriceList_CatName] varchar(50)
);

CREATE TABLE [Business_PriceList] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Business_ID] int,
    [Company_ID] int,
    [PriceList_CategoryID] int,
    [User_ID] int,
    [Counter_Name] varchar(100),
    [Business_Name] varchar(255),
    [PriceList_CatName] varchar(50)
);

CREATE TABLE [Company] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CompanyName] varchar(255),
    [CompanyAddress] varchar(max),
    [Company GST-Tin] varchar(50),
    [Pan No] varchar(50),
    [CompanyState] varchar(50),
    [Phone] varchar(50),
    [Tearm&Condition] varchar(max),
    [Notes] varchar(max),
    [ExtraLine] varchar(max),
    [Logo] image,
    [From] varchar(max),
    [EmailPassword] varchar(max),
    [EmailDisplayName] varchar(max),
    [EmailHost] varchar(max),
    [SMSURL] varchar(max),
    [SMSResponse] varchar(50),
    [date] date,
    [Send Invoice Copy To Me] bit,
    [New Sale Prefix] varchar(50),
    [New Sale Last] int,
    [New Receipt Prefix] varchar(50),
    [New Receipt Last] int,
    [New Expense Prefix] varchar(50),
    [New Expense Last] int,
    [Invoice Length] int,
    [ActiveBank] int,
    [ActiveBak] int,
    [Park_perfix] varchar(50),
    [Park_LastID] int,
    [DeliveryChallnLast] int,
    [DelivryChallan_Perfix] varchar(50),
    [Qt_Perfix] varchar(50),
    [Qt_Last] int,
    [Alert_Email] nvarchar(max),
    [Alter_SMS] nvarchar(max),
    [GstPer] float,
    [IsGift] bit,
    [IsClientSms] bit,
    [IsSaleReturn] bit,
    [IsToken] bit,
    [IsCategoryWiseToken] bit,
    [IsExtraName] bit,
    [CN_Perfix] varchar(50),
    [CN_Last] int
);

CREATE TABLE [DataBaseBakup_Path] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Company_Id] int,
    [Backup_Path] varchar(max)
);

CREATE TABLE [DayEndProcess] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] date,
    [Amount] numeric(18,2),
    [Close_Amount] numeric(18,2),
    [Diff_Amount] numeric(18,2),
    [Counter_Name] varchar(100),
    [User_ID] int,
    [Company_ID] int,
    [Time_Display] datetime
);

CREATE TABLE [Delivery_Challan] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Challan ID] varchar(50),
    [Challan Date] date,
    [Reference] varchar(50),
    [Due Date] date,
    [Business Name] varchar(max),
    [Billing Address] varchar(max),
    [Shipping Address] varchar(max),
    [Company Code] int,
    [Advance] varchar(50),
    [Eco. Ope. GSTTin] varchar(max),
    [Eco. Merchant Id] varchar(max),
    [Total Discount] float,
    [Total Taxable] float,
    [Total Tax] float,
    [Total IGST] float,
    [Total SGST] float,
    [Total CGST] float,
    [Total CESS] float,
    [Grand Total] float,
    [GST Tin] varchar(50),
    [Role] varchar(50),
    [Total Invoice] float,
    [Group] int,
    [Month] varchar(50),
    [Year] int,
    [OverAllDiscount] float,
    [POSOverAllDiscounnt] float,
    [POSfinalpayment] float,
    [RoundUpValue] int,
    [GSTRATE] float,
    [GSTDISCOUNT] float,
    [User_ID] int,
    [Counter_Name] varchar(max)
);

CREATE TABLE [Delivery_Challan_List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max),
    [Description] varchar(max),
    [Type] varchar(max),
    [HSN/SAC] varchar(50),
    [Quantity] float,
    [1/Rate] float,
    [1/Discount] float,
    [Total Discount] float,
    [Taxable Values] float,
    [CGST] float,
    [CGST Amt.] float,
    [SGST] float,
    [SGST Amt.] float,
    [IGST] float,
    [IGST Amt.] float,
    [CESS] float,
    [CESS Amt.] float,
    [Total Amt.] float,
    [Challan ID] int,
    [Company Code] int,
    [Last Quantity] float,
    [weightfrommachine] bit,
    [stablerate] float,
    [posweight] varchar(100),
    [mesure] varchar(100),
    [saving] float,
    [GSTDiscount] float,
    [WithoutGSTRate_New] float,
    [withoutGSTTotal] float,
    [B2cTaxable] float
);

CREATE TABLE [ExpensesOfCategory] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Master Category] int,
    [Sub Category] int,
    [Company Code] int
);

CREATE TABLE [Finished_Production_Master] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FP_Date] date,
    [Unit] int,
    [Unit_Measurement] varchar(50),
    [Company_ID] int,
    [Counter_Name] varchar(100),
    [User_ID] int,
    [P_ItemID] int
);

CREATE TABLE [Finished_Production_Raw_Detail] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Unit] int,
    [Unit_Measurement] varchar(50),
    [Company_ID] int,
    [Finish_PID] int,
    [P_ItemID] int
);

CREATE TABLE [FTP] (
    [FId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FTP_Password] varchar(100),
    [IS_Cref] bit,
    [FTP_Url] varchar(500),
    [FTP_User_name] varchar(100),
    [IS_Allow] bit
);

CREATE TABLE [GiftLedgerDetail] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] date,
    [Type] varchar(50),
    [Doc_No] varchar(50),
    [Credit] float,
    [Debit] float,
    [Company_Code] int,
    [Identy] int,
    [Closing_Balance] float,
    [Note] varchar(255)
);

CREATE TABLE [GiftLedgerMaster] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Business_Id] int,
    [Company_Code] int,
    [CreditDebit] float
);

CREATE TABLE [HSN] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [HSN_Code] varchar(max),
    [Description] varchar(max),
    [Channel] varchar(max),
    [IGST] float,
    [CGST] float,
    [SGST] float,
    [CESS] float
);

CREATE TABLE [ImageData_store] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [cropX] int,
    [cropY] int,
    [cropWidth] int,
    [cropHeight] int,
    [CaptureDevice] nvarchar(max),
    [SaveFlag] bit,
    [Company_Id] int,
    [Counter_Name] varchar(50),
    [PictureWidth] int,
    [PictureHeight] int
);

CREATE TABLE [Item] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item Name] nvarchar(max),
    [Type] varchar(50),
    [HSN/SAC] varchar(50),
    [HSN/SAC Detail] varchar(max),
    [IGST] float,
    [SGST] float,
    [CGST] float,
    [CESS] float,
    [SKU/Barcode] varchar(max),
    [Cost] float,
    [Low Stock Alert] int,
    [Get Order On Alert] int,
    [Selling Price] float,
    [Purchase Price] float,
    [Measure] varchar(50),
    [Discount] float,
    [Description] varchar(max),
    [Company Code] int,
    [ExpireDate] date,
    [Group] varchar(100),
    [Send SMS On Low Stock] bit,
    [Sell Include Tax] bit,
    [Purchase Include Tax] bit,
    [Status] bit,
    [Product Type] int,
    [Tag] int,
    [Brand] int,
    [Variant Type] int,
    [Variant Name] varchar(255),
    [Find Key] int,
    [Image] image,
    [Hilight Tag] int,
    [RateEditable] bit,
    [AskWeight] bit,
    [Weight] float,
    [GujaratiName] nvarchar(max),
    [Is_Deleted] int NOT NULL DEFAULT 0
);

CREATE TABLE [Item Group] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Group Name] varchar(100),
    [Company Code] int
);

CREATE TABLE [Login] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserName] varchar(50),
    [UserPassword] varchar(50),
    [RoleMode] varchar(50),
    [Json] varchar(max),
    [userid] int,
    [ISManager] bit,
    [IsPOS] bit,
    [Adjust_Pwd] varchar(50)
);

CREATE TABLE [Master Category] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Master Category] varchar(255),
    [Company Code] int
);

CREATE TABLE [MasterSettings] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ProductVerson] varchar(50)
);

CREATE TABLE [Measurement] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50),
    [Value] varchar(50)
);

CREATE TABLE [Monthly Report] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Sale] int,
    [Sale IGST] float,
    [Sale CGST] float,
    [Sale SGST] float,
    [Sale CESS] float,
    [Sale Tax] float,
    [Sale Money] float,
    [Purchase] int,
    [Purchase IGST] float,
    [Purchase CGST] float,
    [Purchase SGST] float,
    [Purchase CESS] float,
    [Purchase Tax] float,
    [Purchase Money] float,
    [Difference] float,
    [Of] varchar(50)
);

CREATE TABLE [Multi_PriceMaster] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item_ID] int,
    [Category_ID] int,
    [Category_Name] varchar(100),
    [Price] numeric(18,0),
    [Compny_ID] int,
    [Description] varchar(max),
    [Type] varchar(max),
    [HSN/SAC] varchar(50),
    [Selling Price] float,
    [Sell Include Tax] bit,
    [Different] float,
    [Per] float
);

CREATE TABLE [Park] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice ID] varchar(50),
    [Business Name] varchar(max),
    [Company Code] int,
    [Total Discount] float,
    [Total Taxable] float,
    [Total Tax] float,
    [Total IGST] float,
    [Total SGST] float,
    [Total CGST] float,
    [Total CESS] float,
    [Grand Total] float,
    [Total Invoice] float,
    [User_ID] int,
    [Counter_Name] varchar(100),
    [Salesman_ID] int
);

CREATE TABLE [Park_List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max),
    [Description] varchar(max),
    [Type] varchar(max),
    [HSN/SAC] varchar(50),
    [1/Rate] float,
    [1/Discount] float,
    [Total Discount] float,
    [Taxable Values] float,
    [CGST] float,
    [CGST Amt.] float,
    [SGST] float,
    [SGST Amt.] float,
    [IGST] float,
    [IGST Amt.] float,
    [CESS] float,
    [CESS Amt.] float,
    [Total Amt.] float,
    [Invoice Code] int,
    [Company Code] int,
    [Quantity] float,
    [Saving] float,
    [weightfrommachine] bit,
    [stablerate] float,
    [posweight] varchar(100),
    [mesure] varchar(100),
    [GSTDiscount] float,
    [WithoutGSTRate_New] float,
    [withoutGSTTotal] float,
    [B2cTaxable] float,
    [Salesman_ID] int
);

CREATE TABLE [Payment_Option] (
    [Pay_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Amount] numeric(18,2),
    [PayType] varchar(50),
    [Detail] varchar(50),
    [Tra_ID] varchar(50),
    [Invoice_ID] varchar(50),
    [User_ID] int,
    [Company_Code] int,
    [Counter_Name] varchar(100)
);

CREATE TABLE [PerCard_listDetail] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PreCardNo] nvarchar(max),
    [Credit] float,
    [Debit] float,
    [CreditDebit] float,
    [PreCard_Date] datetime,
    [Type] varchar(50),
    [Counter_Name] varchar(100),
    [User_ID] int,
    [Company_ID] int,
    [Doc No] varchar(100)
);

CREATE TABLE [PreCardDetail] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PreCardNo] nvarchar(max),
    [Credit] float,
    [Debit] float,
    [PDate] date,
    [Type] varchar(50),
    [Counter_Name] varchar(100),
    [User_ID] int,
    [Company_ID] int,
    [CreditDebit] float
);

CREATE TABLE [PrecardMaster] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PreCardNo] nvarchar(max),
    [CompanyId] int,
    [CreditDebit] float
);

CREATE TABLE [Product Type] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(255),
    [Company Code] int
);

CREATE TABLE [Production_Row_Detail] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [P_ItemID] int,
    [P_Row_ID] int,
    [Company_ID] int,
    [Unit] int,
    [Unit_Measurement] varchar(50)
);

CREATE TABLE [Producttion_Master] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [P_ItemID] int,
    [Company_ID] int,
    [Unit] int,
    [Unit_Measurement] varchar(50),
    [Counter_Name] varchar(100),
    [User_ID] int
);

CREATE TABLE [Purchase Invoice] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice ID] varchar(max),
    [Invoice Date] date,
    [Reference] varchar(50),
    [Due Date] date,
    [Vendor Name] varchar(max),
    [GST Tin] varchar(50),
    [Advance] varchar(50),
    [Total Invoice] float,
    [Total Discount] float,
    [Total Taxable] float,
    [Total Tax] float,
    [Total IGST] float,
    [Total SGST] float,
    [Total CGST] float,
    [Total CESS] float,
    [Grand Total] float,
    [Company Code] int,
    [Role] varchar(50),
    [Year] int,
    [Month] varchar(50),
    [Counter_Name] varchar(100),
    [User_ID] int
);

CREATE TABLE [Purchase Invoice Item List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max),
    [Description] varchar(max),
    [Type] varchar(max),
    [HSN/SAC] varchar(50),
    [Quantity] float,
    [1/Rate] float,
    [1/Discount] float,
    [Total Discount] float,
    [Taxable Values] float,
    [CGST] float,
    [CGST Amt.] float,
    [SGST] float,
    [SGST Amt.] float,
    [IGST] float,
    [IGST Amt.] float,
    [CESS] float,
    [CESS Amt.] float,
    [Total Amt.] float,
    [Invoice Code] varchar(50),
    [Company Code] int,
    [Last Quantity] float
);

CREATE TABLE [Purchase_Invoice_Order] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice Date] date,
    [Reference] varchar(50),
    [Due Date] date,
    [Vendor Name] varchar(max),
    [GST Tin] varchar(50),
    [Advance] varchar(50),
    [Total Invoice] float,
    [Total Discount] float,
    [Total Taxable] float,
    [Total Tax] float,
    [Total IGST] float,
    [Total SGST] float,
    [Total CGST] float,
    [Total CESS] float,
    [Grand Total] float,
    [Company Code] int,
    [Role] varchar(50),
    [Year] int,
    [Month] varchar(50),
    [Counter_Name] varchar(100),
    [User_ID] int,
    [Order_ID] varchar(100),
    [Billing Address] varchar(max),
    [Shipping Address] varchar(max)
);

CREATE TABLE [Purchase_Invoice_Order_List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max),
    [Description] varchar(max),
    [Type] varchar(max),
    [HSN/SAC] varchar(50),
    [Quantity] float,
    [1/Rate] float,
    [1/Discount] float,
    [Total Discount] float,
    [Taxable Values] float,
    [CGST] float,
    [CGST Amt.] float,
    [SGST] float,
    [SGST Amt.] float,
    [IGST] float,
    [IGST Amt.] float,
    [CESS] float,
    [CESS Amt.] float,
    [Total Amt.] float,
    [Company Code] int,
    [Last Quantity] float,
    [Order_Id] int
);

CREATE TABLE [Quotation] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Quotation ID] varchar(50),
    [Quotation Date] date,
    [Reference] varchar(50),
    [Due Date] date,
    [Business Name] varchar(max),
    [Billing Address] varchar(max),
    [Shipping Address] varchar(max),
    [Company Code] int,
    [Advance] varchar(50),
    [Eco. Ope. GSTTin] varchar(max),
    [Eco. Merchant Id] varchar(max),
    [Total Discount] float,
    [Total Taxable] float,
    [Total Tax] float,
    [Total IGST] float,
    [Total SGST] float,
    [Total CGST] float,
    [Total CESS] float,
    [Grand Total] float,
    [GST Tin] varchar(50),
    [Role] varchar(50),
    [Total Invoice] float,
    [Group] int,
    [Month] varchar(50),
    [Year] int,
    [OverAllDiscount] float,
    [POSOverAllDiscounnt] float,
    [POSfinalpayment] float,
    [RoundUpValue] int,
    [GSTRATE] float,
    [GSTDISCOUNT] float,
    [User_ID] int,
    [Counter_Name] varchar(max)
);

CREATE TABLE [Quotation_List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max),
    [Description] varchar(max),
    [Type] varchar(max),
    [HSN/SAC] varchar(50),
    [Quantity] float,
    [1/Rate] float,
    [1/Discount] float,
    [Total Discount] float,
    [Taxable Values] float,
    [CGST] float,
    [CGST Amt.] float,
    [SGST] float,
    [SGST Amt.] float,
    [IGST] float,
    [IGST Amt.] float,
    [CESS] float,
    [CESS Amt.] float,
    [Total Amt.] float,
    [Quotation ID] int,
    [Company Code] int,
    [Last Quantity] float,
    [weightfrommachine] bit,
    [stablerate] float,
    [posweight] varchar(100),
    [mesure] varchar(100),
    [saving] float,
    [GSTDiscount] float,
    [WithoutGSTRate_New] float,
    [withoutGSTTotal] float,
    [B2cTaxable] float,
    [Salesman_ID] int
);

CREATE TABLE [Receipt] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Business Name] int,
    [Date] date,
    [Amount] float,
    [Payment Method] varchar(50),
    [Note] varchar(max),
    [Company Code] int,
    [Receipt Number] varchar(100),
    [Account Name] varchar(max),
    [Counter_Name] varchar(100),
    [User_ID] int,
    [Invoice_No] varchar(100)
);

CREATE TABLE [Sale Invoice] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice ID] varchar(50),
    [Invoice Date] date,
    [Reference] varchar(50),
    [Due Date] date,
    [Business Name] varchar(max),
    [Billing Address] varchar(max),
    [Shipping Address] varchar(max),
    [Company Code] int,
    [Advance] varchar(50),
    [Eco. Ope. GSTTin] varchar(max),
    [Eco. Merchant Id] varchar(max),
    [Total Invoice] float,
    [Total Discount] float,
    [Total Taxable] float,
    [Total Tax] float,
    [Total IGST] float,
    [Total SGST] float,
    [Total CGST] float,
    [Total CESS] float,
    [Grand Total] float,
    [GST Tin] varchar(50),
    [Role] varchar(50),
    [Group] int,
    [Month] varchar(50),
    [Year] int,
    [OverAllDiscount] float,
    [POSOverAllDiscounnt] float,
    [POSfinalpayment] float,
    [RoundUpValue] int,
    [GSTRATE] float,
    [GSTDISCOUNT] float,
    [Counter_Name] varchar(100),
    [User_ID] int,
    [Salesman_ID] int,
    [IsUpload] bit,
    [CashAmount] float,
    [ChangeAmount] float
);

CREATE TABLE [Sale Invoice Item List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max),
    [Description] varchar(max),
    [Type] varchar(max),
    [HSN/SAC] varchar(50),
    [1/Rate] float,
    [1/Discount] float,
    [Total Discount] float,
    [Taxable Values] float,
    [CGST] float,
    [CGST Amt.] float,
    [SGST] float,
    [SGST Amt.] float,
    [IGST] float,
    [IGST Amt.] float,
    [CESS] float,
    [CESS Amt.] float,
    [Total Amt.] float,
    [Invoice Code] int,
    [Company Code] int,
    [weightfrommachine] bit,
    [stablerate] float,
    [posweight] varchar(100),
    [mesure] varchar(100),
    [saving] float,
    [GSTDiscount] float,
    [WithoutGSTRate_New] float,
    [withoutGSTTotal] float,
    [B2cTaxable] float,
    [Last Quantity] float,
    [Quantity] float,
    [Salesman_ID] int,
    [GujaratiName] nvarchar(max),
    [Sell_IncludeTax] bit
);

CREATE TABLE [Sale_Invoice_Return] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice ID] varchar(50),
    [Invoice Date] date,
    [Reference] varchar(50),
    [Due Date] date,
    [Business Name] varchar(max),
    [Billing Address] varchar(max),
    [Shipping Address] varchar(max),
    [Company Code] int,
    [Advance] varchar(50),
    [Eco. Ope. GSTTin] varchar(max),
    [Eco. Merchant Id] varchar(max),
    [Total Invoice] float,
    [Total Discount] float,
    [Total Taxable] float,
    [Total Tax] float,
    [Total IGST] float,
    [Total SGST] float,
    [Total CGST] float,
    [Total CESS] float,
    [Grand Total] float,
    [GST Tin] varchar(50),
    [Role] varchar(50),
    [Group] int,
    [Month] varchar(50),
    [Year] int,
    [OverAllDiscount] float,
    [POSOverAllDiscounnt] float,
    [POSfinalpayment] float,
    [RoundUpValue] int,
    [GSTRATE] float,
    [GSTDISCOUNT] float,
    [Counter_Name] varchar(100),
    [User_ID] int,
    [CreditNoteNo] varchar(255)
);

CREATE TABLE [Sale_Invoice_ReturnList] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max),
    [Description] varchar(max),
    [Type] varchar(max),
    [HSN/SAC] varchar(50),
    [1/Rate] float,
    [1/Discount] float,
    [Total Discount] float,
    [Taxable Values] float,
    [CGST] float,
    [CGST Amt.] float,
    [SGST] float,
    [SGST Amt.] float,
    [IGST] float,
    [IGST Amt.] float,
    [CESS] float,
    [CESS Amt.] float,
    [Total Amt.] float,
    [Invoice Code] int,
    [Company Code] int,
    [weightfrommachine] bit,
    [stablerate] float,
    [posweight] varchar(100),
    [mesure] varchar(100),
    [saving] float,
    [GSTDiscount] float,
    [WithoutGSTRate_New] float,
    [withoutGSTTotal] float,
    [B2cTaxable] float,
    [Last Quantity] float,
    [Quantity] float
);

CREATE TABLE [SalesMan_Master] (
    [Salesman_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Saleman_Code] varchar(50),
    [Saleman_Name] varchar(250),
    [Moblie_No] varchar(50),
    [Company_ID] int,
    [Counter_Name] varchar(50),
    [User_ID] int
);

CREATE TABLE [Set_GiftCardValue] (
    [Id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [From_Value] int,
    [To_Value] int,
    [Range_Value] varchar(50),
    [Point] int,
    [Company_Code] int
);

CREATE TABLE [SMS Studio] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [SMS Expenses] varbinary(max),
    [Company Code] int
);

CREATE TABLE [Staff] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Staff] varchar(255),
    [Company Code] int
);

CREATE TABLE [Staff_Master] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Sr_No] int,
    [P_Date] datetime,
    [Billing_Counter] varchar(50),
    [UserName] int,
    [Type] varchar(50),
    [Amount] numeric(18,2),
    [Cr_Dr] varchar(50),
    [Closing_Amount] numeric(18,2),
    [Remark] varchar(250),
    [Doc_No] varchar(50),
    [Company_Code] int,
    [Opening_Amount] numeric(18,2),
    [Sift_No] int,
    [Yearly_Update] bit NOT NULL DEFAULT 0
);

CREATE TABLE [State] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [State] varchar(max),
    [Tin] varchar(10),
    [State Code] varchar(10)
);

CREATE TABLE [Sub Category] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Sub Category] varchar(255),
    [Company Code] int
);

CREATE TABLE [Tag] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(255),
    [Company Code] int
);

CREATE TABLE [tblBusinessGroup] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Company Code] int,
    [GroupName] varchar(100)
);

CREATE TABLE [tblExpenses] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [AllPurchases] varchar(255),
    [Date] date,
    [InvoiceID] varchar(max),
    [Amount] float,
    [Business/Customer] varchar(255),
    [Adjust Credit/Debit] bit,
    [Payment Method] varchar(100),
    [My Bank] varchar(max),
    [Customer Bank] varchar(max),
    [Notes] varchar(max),
    [Remark] varchar(max),
    [Type] varchar(max),
    [Payment Against Purchase] bit,
    [Expense ID] varchar(255),
    [Company Code] int,
    [Category] int,
    [Counter_Name] varchar(max),
    [User_ID] int
);

CREATE TABLE [tblExpensesCategoryxoxo] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CategoryName] varchar(max),
    [SubCategory] varchar(max),
    [Company Code] int
);

CREATE TABLE [tblInventory] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] int,
    [Company Code] int,
    [Notes] varchar(max),
    [Warn Quantity] int,
    [ReOrder Quantity] int,
    [Notify] bit,
    [CreditDebit] float
);

CREATE TABLE [tblinventoryledger] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] int,
    [Date] date,
    [Type] varchar(50),
    [Doc No] varchar(100),
    [Note] varchar(200),
    [Counter_Name] varchar(100),
    [User_ID] int,
    [Sold] float,
    [Purchased] float,
    [Available] float
);

CREATE TABLE [tblOffer] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(255),
    [Company Code] int
);

CREATE TABLE [Variant Type] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Type] varchar(255),
    [Company Code] int
);

GO
-- The next sale invoice number of a company: its "New Sale Last" plus one, stored back so that two
-- counters never get the same number. The callers read @Retval as text and convert it.
CREATE PROCEDURE [GetInvoiceNo] @CompanyID int, @Retval varchar(max) OUTPUT
AS
BEGIN
    UPDATE [Company] SET [New Sale Last] = ISNULL([New Sale Last], 0) + 1 WHERE [id] = @CompanyID;
    SELECT @Retval = CONVERT(varchar(20), [New Sale Last]) FROM [Company] WHERE [id] = @CompanyID;
END
GO

-- Sign_in mode A expects the user ADMIN; the sign-in hint gives Admin / Admin.
INSERT INTO [Login] ([UserName], [UserPassword], [RoleMode], [Json], [userid], [ISManager], [IsPOS], [Adjust_Pwd]) VALUES ('Admin', 'Admin', 'Admin', '{"Expenses":1,"Receipt":1}', NULL, 1, 1, 'Admin');
INSERT INTO [MasterSettings] ([ProductVerson]) VALUES ('1.1.2');

-- States and union territories with their GST state codes.
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Jammu and Kashmir', '01', 'JK');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Himachal Pradesh', '02', 'HP');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Punjab', '03', 'PB');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Chandigarh', '04', 'CH');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Uttarakhand', '05', 'UK');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Haryana', '06', 'HR');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Delhi', '07', 'DL');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Rajasthan', '08', 'RJ');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Uttar Pradesh', '09', 'UP');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Bihar', '10', 'BR');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Sikkim', '11', 'SK');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Arunachal Pradesh', '12', 'AR');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Nagaland', '13', 'NL');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Manipur', '14', 'MN');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Mizoram', '15', 'MZ');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Tripura', '16', 'TR');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Meghalaya', '17', 'ML');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Assam', '18', 'AS');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('West Bengal', '19', 'WB');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Jharkhand', '20', 'JH');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Odisha', '21', 'OD');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Chhattisgarh', '22', 'CG');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Madhya Pradesh', '23', 'MP');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Gujarat', '24', 'GJ');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Dadra and Nagar Haveli and Daman and Diu', '26', 'DN');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Maharashtra', '27', 'MH');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Karnataka', '29', 'KA');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Goa', '30', 'GA');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Lakshadweep', '31', 'LD');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Kerala', '32', 'KL');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Tamil Nadu', '33', 'TN');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Puducherry', '34', 'PY');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Andaman and Nicobar Islands', '35', 'AN');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Telangana', '36', 'TS');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Andhra Pradesh', '37', 'AP');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Ladakh', '38', 'LA');
INSERT INTO [State] ([State], [Tin], [State Code]) VALUES ('Other Territory', '97', 'OT');

-- Units of measurement (name and GST unit code).
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Pieces', 'PCS');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Numbers', 'NOS');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Kilograms', 'KGS');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Grams', 'GMS');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Litres', 'LTR');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Millilitres', 'MLT');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Metres', 'MTR');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Centimetres', 'CMS');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Boxes', 'BOX');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Packs', 'PAC');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Dozens', 'DOZ');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Bottles', 'BTL');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Bags', 'BAG');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Sets', 'SET');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Pairs', 'PRS');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Units', 'UNT');
INSERT INTO [Measurement] ([Name], [Value]) VALUES ('Others', 'OTH');
