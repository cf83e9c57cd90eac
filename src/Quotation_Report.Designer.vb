' Layout of the quotation: one row per line of the quotation, with its customer, company and bank.
Partial Class Quotation_Report
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim customSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim queryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series("Amount", DevExpress.XtraCharts.ViewType.Bar)
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrShape2 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrPictureBox4 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrShape4 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeaderBand1 = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrChart1 = New DevExpress.XtraReports.UI.XRChart()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox7 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooterBand1 = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.CalculatedField1 = New DevExpress.XtraReports.UI.CalculatedField()
        Me.CalculatedField2 = New DevExpress.XtraReports.UI.CalculatedField()
        Me.CalculatedField3 = New DevExpress.XtraReports.UI.CalculatedField()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SqlDataSource1.ConnectionName = "JalteNix.Settings.DrateNex_OfficeConnectionString"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        customSqlQuery1.Name = "Quotation"
        queryParameter1.Name = "id"
        queryParameter1.Type = GetType(Integer)
        queryParameter1.ValueInfo = "0"
        customSqlQuery1.Parameters.Add(queryParameter1)
        customSqlQuery1.Sql = "SELECT s.[id], s.[Quotation ID], s.[Quotation Date], s.[Due Date], s.[Reference], s.[Billing Address], s.[Shipping Address], s.[Grand Total]," & _
            " b.[Business Name] AS [Customer], b.[Mobile], b.[GST Tin], b.[State], b.[Role] AS [Business Role]," & _
            " c.[CompanyName], c.[CompanyAddress], c.[Company GST-Tin], c.[Tearm&Condition], c.[Notes], c.[ExtraLine], c.[Logo]," & _
            " k.[Bank Name], k.[A/C No], k.[IFSC Code], k.[Branch Name]," & _
            " i.[Item Name], l.[Description], l.[HSN/SAC], l.[Quantity], l.[1/Rate], l.[Total Discount], l.[Taxable Values], l.[CGST], l.[CGST Amt.]," & _
            " l.[SGST], l.[SGST Amt.], l.[IGST], l.[IGST Amt.], l.[CESS], l.[CESS Amt.], l.[Total Amt.]" & _
            " FROM [Quotation] s LEFT JOIN [Business] b ON b.[id] = s.[Business Name]" & _
            " LEFT JOIN [Company] c ON c.[id] = s.[Company Code] LEFT JOIN [Banks] k ON k.[id] = c.[ActiveBank]" & _
            " LEFT JOIN [Quotation_List] l ON l.[Quotation ID] = s.[id] LEFT JOIN [Item] i ON i.[id] = l.[Item]" & _
            " WHERE @id = 0 OR s.[id] = @id ORDER BY s.[id], l.[id]"
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {customSqlQuery1})
        Me.XrPictureBox1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Image", Nothing, "Quotation.Logo")})
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(90.0!, 80.0!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrLabel35.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CompanyName")})
        Me.XrLabel35.Font = New System.Drawing.Font("Segoe UI", 15.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(430.0!, 28.0!)
        Me.XrLabel5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CompanyAddress")})
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 28.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(430.0!, 34.0!)
        Me.XrLabel34.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Company GST-Tin", "GST - {0}")})
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 62.0!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(430.0!, 18.0!)
        Me.XrLabel7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Quotation ID", "Quotation ID: {0}")})
        Me.XrLabel7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel36.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Quotation Date", "Quotation Date: {0:dd-MM-yyyy}")})
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 20.0!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Due Date", "Due Date: {0:dd-MM-yyyy}")})
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(540.0!, 40.0!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(230.0!, 20.0!)
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrShape2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 86.0!)
        Me.XrShape2.Name = "XrShape2"
        Me.XrShape2.SizeF = New System.Drawing.SizeF(770.0!, 6.0!)
        Me.XrLabel9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(4.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(372.0!, 18.0!)
        Me.XrLabel9.Text = "Quotation To"
        Me.XrLabel8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Customer")})
        Me.XrLabel8.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(4.0!, 18.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(372.0!, 22.0!)
        Me.XrLabel6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Mobile")})
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(4.0!, 40.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(372.0!, 18.0!)
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(4.0!, 58.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(372.0!, 18.0!)
        Me.XrLabel13.Text = "[GST Tin] ([State])"
        Me.XrLabel3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Business Role")})
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(4.0!, 76.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(372.0!, 18.0!)
        Me.XrPanel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 96.0!)
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.SizeF = New System.Drawing.SizeF(380.0!, 100.0!)
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel9, Me.XrLabel8, Me.XrLabel6, Me.XrLabel13, Me.XrLabel3})
        Me.XrPictureBox4.LocationFloat = New DevExpress.Utils.PointFloat(392.0!, 98.0!)
        Me.XrPictureBox4.Name = "XrPictureBox4"
        Me.XrPictureBox4.SizeF = New System.Drawing.SizeF(16.0!, 16.0!)
        Me.XrLabel11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(412.0!, 96.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(358.0!, 18.0!)
        Me.XrLabel11.Text = "Billing Address"
        Me.XrLabel1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Billing Address")})
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(392.0!, 114.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(378.0!, 34.0!)
        Me.XrLabel12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(412.0!, 148.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(358.0!, 18.0!)
        Me.XrLabel12.Text = "Shipping Address"
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Shipping Address")})
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(392.0!, 166.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(378.0!, 30.0!)
        Me.XrShape4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 200.0!)
        Me.XrShape4.Name = "XrShape4"
        Me.XrShape4.SizeF = New System.Drawing.SizeF(770.0!, 6.0!)
        Me.XrLabel4.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 210.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(540.0!, 24.0!)
        Me.XrLabel4.Text = "QUOTATION"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Reference", "Ref: {0}")})
        Me.XrLabel31.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(545.0!, 210.0!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(225.0!, 24.0!)
        Me.ReportHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrLabel35, Me.XrLabel5, Me.XrLabel34, Me.XrLabel7, Me.XrLabel36, Me.XrLabel32, Me.XrShape2, Me.XrPanel2, Me.XrPictureBox4, Me.XrLabel11, Me.XrLabel1, Me.XrLabel12, Me.XrLabel2, Me.XrShape4, Me.XrLabel4, Me.XrLabel31})
        Me.ReportHeaderBand1.HeightF = 236.0!
        Me.ReportHeaderBand1.Name = "ReportHeaderBand1"
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(770.0!, 25.0!)
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell11})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow1.Weight = 1.0R
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Item"
        Me.XrTableCell1.Weight = 170.0R
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Qty."
        Me.XrTableCell2.Weight = 45.0R
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "HSN"
        Me.XrTableCell3.Weight = 60.0R
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Rate"
        Me.XrTableCell4.Weight = 60.0R
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Discount"
        Me.XrTableCell5.Weight = 55.0R
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Taxable"
        Me.XrTableCell6.Weight = 70.0R
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "CGST"
        Me.XrTableCell7.Weight = 60.0R
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "SGST"
        Me.XrTableCell8.Weight = 60.0R
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "IGST"
        Me.XrTableCell9.Weight = 60.0R
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "CESS"
        Me.XrTableCell10.Weight = 50.0R
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Total"
        Me.XrTableCell11.Weight = 80.0R
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(770.0!, 40.0!)
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.XrTableRow2.Weight = 1.0R
        Me.XrTableCell12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Item Name")})
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Weight = 170.0R
        Me.XrTableCell13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Quantity")})
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Weight = 45.0R
        Me.XrTableCell14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.HSN/SAC")})
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Weight = 60.0R
        Me.XrTableCell15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.1/Rate", "{0:n2}")})
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Weight = 60.0R
        Me.XrTableCell16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Total Discount", "{0:n2}")})
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Weight = 55.0R
        Me.XrTableCell17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Taxable Values", "{0:n2}")})
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Weight = 70.0R
        Me.XrTableCell18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CGST Amt.", "{0:n2}")})
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Weight = 60.0R
        Me.XrTableCell19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.SGST Amt.", "{0:n2}")})
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Weight = 60.0R
        Me.XrTableCell20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.IGST Amt.", "{0:n2}")})
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Weight = 60.0R
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CESS Amt.", "{0:n2}")})
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Weight = 50.0R
        Me.XrTableCell22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Total Amt.", "{0:n2}")})
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Weight = 80.0R
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell30, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell28})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Font = New System.Drawing.Font("Segoe UI", 7.5!)
        Me.XrTableRow3.Weight = 0.6R
        Me.XrTableCell23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Description")})
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Weight = 460.0R
        Me.XrTableCell30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CGST", "@ {0}%")})
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Weight = 60.0R
        Me.XrTableCell31.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.SGST", "@ {0}%")})
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Weight = 60.0R
        Me.XrTableCell32.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.IGST", "@ {0}%")})
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Weight = 60.0R
        Me.XrTableCell33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CESS", "@ {0}%")})
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Weight = 50.0R
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Weight = 80.0R
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader1.HeightF = 25.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 40.0!
        Me.Detail.Name = "Detail"
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(770.0!, 4.0!)
        Me.XrLabel15.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Item Name")})
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 4.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(170.0!, 20.0!)
        Me.XrLabel15.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Count, "Items - {0}")
        Me.XrLabel10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Quantity")})
        Me.XrLabel10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(170.0!, 4.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(45.0!, 20.0!)
        Me.XrLabel10.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:0.###}")
        Me.XrLabel14.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.1/Rate")})
        Me.XrLabel14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(275.0!, 4.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(60.0!, 20.0!)
        Me.XrLabel14.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Total Discount")})
        Me.XrLabel16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(335.0!, 4.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(55.0!, 20.0!)
        Me.XrLabel16.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Taxable Values")})
        Me.XrLabel18.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(390.0!, 4.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(70.0!, 20.0!)
        Me.XrLabel18.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CGST Amt.")})
        Me.XrLabel22.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(460.0!, 4.0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(60.0!, 20.0!)
        Me.XrLabel22.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel27.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.SGST Amt.")})
        Me.XrLabel27.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 4.0!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(60.0!, 20.0!)
        Me.XrLabel27.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.IGST Amt.")})
        Me.XrLabel24.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(580.0!, 4.0!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(60.0!, 20.0!)
        Me.XrLabel24.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CESS Amt.")})
        Me.XrLabel20.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 4.0!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(50.0!, 20.0!)
        Me.XrLabel20.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel33.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Total Amt.")})
        Me.XrLabel33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(690.0!, 4.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(80.0!, 20.0!)
        Me.XrLabel33.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrChart1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 32.0!)
        Me.XrChart1.Name = "XrChart1"
        Me.XrChart1.SizeF = New System.Drawing.SizeF(250.0!, 160.0!)
        Me.XrChart1.Series.AddRange(New DevExpress.XtraCharts.Series() {series1})
        Me.XrLabel23.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 32.0!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.XrLabel23.Text = "Bank Details"
        Me.XrLabel25.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Bank Name")})
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 50.0!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.XrLabel26.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.A/C No", "A/C: {0}")})
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 68.0!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.XrLabel28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.IFSC Code", "IFSC: {0}")})
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 86.0!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.XrLabel29.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Branch Name", "Branch: {0}")})
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 104.0!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.XrLabel21.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 128.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(250.0!, 18.0!)
        Me.XrLabel21.Text = "Tearms & Condition"
        Me.XrLabel19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Tearm&Condition")})
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 146.0!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(250.0!, 46.0!)
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 32.0!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(130.0!, 20.0!)
        Me.XrLabel38.Text = "Taxable amount"
        Me.XrLabel41.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Taxable Values")})
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 32.0!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(120.0!, 20.0!)
        Me.XrLabel41.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 52.0!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(130.0!, 20.0!)
        Me.XrLabel50.Text = "Total Tax"
        Me.XrLabel51.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CalculatedField1")})
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 52.0!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(120.0!, 20.0!)
        Me.XrLabel51.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 72.0!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(130.0!, 20.0!)
        Me.XrLabel52.Text = "Invoice Total"
        Me.XrLabel53.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Total Amt.")})
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 72.0!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(120.0!, 20.0!)
        Me.XrLabel53.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "{0:n2}")
        Me.XrLabel53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLabel57.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CalculatedField2")})
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 92.0!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(250.0!, 20.0!)
        Me.XrLabel57.Summary = New DevExpress.XtraReports.UI.XRSummary(DevExpress.XtraReports.UI.SummaryRunning.Report, DevExpress.XtraReports.UI.SummaryFunc.Sum, "Gross value: {0:n2}")
        Me.XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 114.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(250.0!, 4.0!)
        Me.XrLabel54.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 120.0!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(130.0!, 24.0!)
        Me.XrLabel54.Text = "Round Figure"
        Me.XrLabel55.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CalculatedField3", "₹ {0:n2}")})
        Me.XrLabel55.Font = New System.Drawing.Font("Segoe UI", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 120.0!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(120.0!, 24.0!)
        Me.XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLabel15, Me.XrLabel10, Me.XrLabel14, Me.XrLabel16, Me.XrLabel18, Me.XrLabel22, Me.XrLabel27, Me.XrLabel24, Me.XrLabel20, Me.XrLabel33, Me.XrChart1, Me.XrLabel23, Me.XrLabel25, Me.XrLabel26, Me.XrLabel28, Me.XrLabel29, Me.XrLabel21, Me.XrLabel19, Me.XrLabel38, Me.XrLabel41, Me.XrLabel50, Me.XrLabel51, Me.XrLabel52, Me.XrLabel53, Me.XrLabel57, Me.XrLine2, Me.XrLabel54, Me.XrLabel55})
        Me.GroupFooter1.HeightF = 200.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.XrLabel49.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.Notes")})
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(500.0!, 20.0!)
        Me.XrLabel17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.ExtraLine")})
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.0!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(500.0!, 20.0!)
        Me.XrLabel30.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Quotation.CompanyName", "For {0}")})
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 0.0!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(250.0!, 20.0!)
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrPictureBox7.LocationFloat = New DevExpress.Utils.PointFloat(620.0!, 20.0!)
        Me.XrPictureBox7.Name = "XrPictureBox7"
        Me.XrPictureBox7.SizeF = New System.Drawing.SizeF(150.0!, 30.0!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(520.0!, 50.0!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(250.0!, 20.0!)
        Me.XrLabel47.Text = "Authorized Signature"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.PageFooterBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel49, Me.XrLabel17, Me.XrLabel30, Me.XrPictureBox7, Me.XrLabel47})
        Me.PageFooterBand1.HeightF = 72.0!
        Me.PageFooterBand1.Name = "PageFooterBand1"
        Me.TopMargin.HeightF = 23.0!
        Me.TopMargin.Name = "TopMargin"
        Me.BottomMargin.HeightF = 25.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.CalculatedField1.DataMember = "Quotation"
        Me.CalculatedField1.Expression = "[CGST Amt.] + [SGST Amt.] + [IGST Amt.] + [CESS Amt.]"
        Me.CalculatedField1.Name = "CalculatedField1"
        Me.CalculatedField2.DataMember = "Quotation"
        Me.CalculatedField2.Expression = "[Quantity] * [1/Rate]"
        Me.CalculatedField2.Name = "CalculatedField2"
        Me.CalculatedField3.DataMember = "Quotation"
        Me.CalculatedField3.Expression = "Round([Grand Total])"
        Me.CalculatedField3.Name = "CalculatedField3"
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.ReportHeaderBand1, Me.GroupHeader1, Me.Detail, Me.GroupFooter1, Me.PageFooterBand1})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.CalculatedField1, Me.CalculatedField2, Me.CalculatedField3})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.DataMember = "Quotation"
        Me.DataSource = Me.SqlDataSource1
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Margins = New System.Drawing.Printing.Margins(27, 30, 23, 25)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "16.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeaderBand1 As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooterBand1 As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
End Class
