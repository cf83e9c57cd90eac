Imports System
Imports System.Configuration
Imports System.Windows.Forms
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports System.IO
Imports System.Random
Imports AForge
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Drawing

Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ApplicationServices
Imports DevExpress.XtraSplashScreen
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports RestSharp
Imports System.Net.Sockets
Imports System.Threading
Imports DevExpress.XtraReports.UI
Imports DevExpress.UserSkins
Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Runs once, before the first Startup form is built. It shows the splash image from the
    ''' relative images folder, turns on touch-style scrolling, registers the bonus skins and
    ''' enables skinned form borders, then widens the permissions on the DATA folder.
    ''' </summary>
    Shared Sub New()
        SplashScreenManager.ShowImage(New Bitmap("images\splash.png"), True)
        WindowsFormsSettings.ScrollUIMode = ScrollUIMode.Touch
        BonusSkins.Register()
        SkinManager.EnableFormSkins()
        Try
            ' Removing the Release build folder from the path means a run from the build output
            ' finds the DATA folder beside the project, not inside bin.
            Dim appPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim dataDir As DirectoryInfo = New DirectoryInfo(appPath & "\DATA")
            Dim dirSecurity As DirectorySecurity = dataDir.GetAccessControl()
            ' Adds an Allow rule with FullControl for the world SID (the Everyone group). With
            ' ContainerInherit and ObjectInherit plus NoPropagateInherit, the rule reaches the
            ' folder's direct subfolders and files but is not passed further down.
            dirSecurity.AddAccessRule(New FileSystemAccessRule(New SecurityIdentifier(WellKnownSidType.WorldSid, Nothing), FileSystemRights.FullControl, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.NoPropagateInherit, AccessControlType.Allow))
            dataDir.SetAccessControl(dirSecurity)
        Catch ex As Exception
            ' A failure to read or write the folder's access control only appends to
            ' Setting\log.txt. The type still initialises and the form opens.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Startup New Premission" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace().LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The default font is set before InitializeComponent, so the controls created there use Segoe
    ''' UI 8.5. The ribbon colour and skin are then read from the stored settings for _ProductName.
    ''' </summary>
    Sub New()

        DevExpress.Utils.AppearanceObject.DefaultFont = New Drawing.Font("Segoe UI", 8.5)
        InitializeComponent()
        ProductRoutine()
        PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        ' The stored colour name picks the ribbon colour scheme. An empty or unrecognised value
        ' matches no case, so the scheme set in the designer stays.
        Select Case getreg(_ProductName, "color")

            Case "Green"
                RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Green
            Case "Blue"
                RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Blue
            Case "DarkBlue"
                RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.DarkBlue
            Case "Orange"
                RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Orange
            Case "Purple"
                RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Purple
            Case "Red"
                RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Red
            Case "Teal"
                RibbonControl1.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Teal
        End Select

        ' Stored theme names map to skin names, e.g. "Office Blue" applies "Office 2010 Blue". Any
        ' other value keeps the current skin.
        Select Case getreg(_ProductName, "Theme")
            Case "Office 2013"
                Me.LookAndFeel.SetSkinStyle("Office 2013 Light")
            Case "Office Blue"
                Me.LookAndFeel.SetSkinStyle("Office 2010 Blue")
            Case "Colorfull"
                Me.LookAndFeel.SetSkinStyle("Office 2016 Colorful")

            Case "Apple"
                Me.LookAndFeel.SetSkinStyle("DevExpress Style")

        End Select
        Try
            ' Closes the splash image opened by the shared constructor. If closing fails, only a
            ' bare message box appears and construction finishes normally.
            SplashScreenManager.CloseForm(False)
        Catch ex As Exception
            MsgBox("ERROR")

        End Try


    End Sub
    ''' <summary>
    ''' Background upload loop, started on its own thread from Startup_Load. On each pass it finds
    ''' this company's sale invoices not yet uploaded, loads their line items, and posts each one as
    ''' JSON to the configured URL plus "/salesinvoice". After a post it marks the local row as
    ''' uploaded.
    ''' </summary>
    Public Function SavingData_Api()
        Try

            ' The inner Try swallows every error of a pass, so one failing pass does not end the
            ' loop. The loop stops only when GblTrue becomes false.
            While GblTrue

                Try

                    ' The two-second pause runs before each pass. A pass therefore starts at most
                    ' about every two seconds, plus the time the uploads take.
                    Threading.Thread.Sleep(2000)

                    ' Nothing is uploaded while this setting is off, but the loop keeps polling so
                    ' uploads resume once the setting is turned on.
                    If getreg(_ProductName, "regFruitUploadInvoice") = True Then

                        Dim datacontext As New DataClasses1DataContext
                        ' AsEnumerable makes the company and IsUpload filter run in memory over
                        ' the loaded invoice rows. Each matching invoice is handled in turn.
                        Dim tblItems = (From i In datacontext.Sale_Invoices.AsEnumerable() Where i.Company_Code = _CompanyCode And i.IsUpload = False Select i)
                        For Each invoice In tblItems
                            ' Each invoice gets its own connection, which the Finally closes even
                            ' when building or posting the payload fails.
                            Dim conn As SqlConnection = New SqlConnection()
                            Try
                                Dim cmd As SqlCommand = New SqlCommand()

                                Dim details As New DataTable
                                conn = New SqlConnection(GblConectionString)
                                conn.Open()
                                ' Every column is converted to varchar(MAX), so the DataTable
                                ' holds only strings. ISNULL fills missing values with '' or 0,
                                ' and the left join keeps lines with no matching Item row, giving
                                ' itemcode 0.
                                cmd = New SqlCommand("SELECT convert(varchar(MAX),ISNULL( SaleList.[Item],'')) as item,convert(varchar(MAX),ISNULL(dbo.Item.[SKU/Barcode],0)) as itemcode, convert(varchar(MAX),ISNULL( SaleList.[Description],'')) as description,convert(varchar(MAX),SaleList.[Type]) as type,convert(varchar(MAX),SaleList.[HSN/SAC]) as hsn_sac,convert(varchar(MAX),SaleList.[Quantity]) as quantity,convert(varchar(MAX),SaleList.[1/Rate]) as rate ,convert(varchar(MAX),SaleList.[1/Discount]) as discount, convert(varchar(MAX),SaleList.[Total Discount]) as totaldiscount,convert(varchar(MAX),SaleList.[Taxable Values]) as taxablevalue,convert(varchar(MAX),SaleList.[CGST]) as cgst,convert(varchar(MAX),SaleList.[CGST Amt.]) as cgst_amt,convert(varchar(MAX),SaleList.[SGST]) as sgst,convert(varchar(MAX),SaleList.[SGST Amt.]) as sgst_amt,convert(varchar(MAX),SaleList.[IGST]) as igst ,convert(varchar(MAX),SaleList.[IGST Amt.]) as igst_amt ,convert(varchar(MAX),SaleList.[CESS]) as cess,convert(varchar(MAX),SaleList.[CESS Amt.]) as cess_amt ,convert(varchar(MAX),SaleList.[Total Amt.]) as total_amt,convert(varchar(MAX),ISNULL(SaleList.[Last Quantity],'')) as  lastquantity,convert(varchar(MAX),ISNULL( SaleList.[weightfrommachine],'')) as weightfrommachine,convert(varchar(MAX),ISNULL( SaleList.[stablerate],'')) as stablerate,convert(varchar(MAX),ISNULL( SaleList.[posweight],'')) as posweight,convert(varchar(MAX),ISNULL( SaleList.[mesure],'')) as measure,convert(varchar(MAX),ISNULL( SaleList.[saving],'')) as saving,convert(varchar(MAX),ISNULL( SaleList.[GSTDiscount],'')) as gstdiscount,convert(varchar(MAX),ISNULL( SaleList.[WithoutGSTRate_New],'')) as without_gstrate_new,convert(varchar(MAX),ISNULL( SaleList.[withoutGSTTotal],'')) as withoutgst_total,convert(varchar(MAX),ISNULL( SaleList.[B2cTaxable],'')) as b2ctaxable FROM [Sale Invoice Item List] as SaleList left join dbo.Item  on Item.id=SaleList.Item  where SaleList.[Company Code]=@CompanyCode and SaleList.[Invoice Code] =@InvoiceCode", conn)
                                cmd.Parameters.AddWithValue("@CompanyCode", _CompanyCode)
                                ' Line items are matched on the invoice row's id. The payload's
                                ' invoice_id, set below, comes from Invoice_ID.
                                cmd.Parameters.AddWithValue("@InvoiceCode", invoice.id)

                                Using sda As New SqlDataAdapter(cmd)
                                    sda.Fill(details)
                                End Using

                                Dim invSale As New InvoiceSale

                                Dim apifunc As New AplUpdate
                                invSale.invoice_id = invoice.Invoice_ID.ToString
                                ' Dates are sent as year-month-day text, e.g. the 5th of March
                                ' 2024 becomes "2024-03-05".
                                invSale.invoicedate = Convert.ToDateTime(invoice.Invoice_Date).ToString("yyyy-MM-dd")
                                ' A Nothing text field is sent as an empty string. IIf evaluates
                                ' both of its arguments before choosing one.
                                invSale.reference = IIf(invoice.Reference = Nothing, "", invoice.Reference)
                                invSale.due_date = Convert.ToDateTime(invoice.Due_Date).ToString("yyyy-MM-dd")
                                invSale.business_name = IIf(invoice.Business_Name = Nothing, "", invoice.Business_Name)
                                invSale.billing_address = IIf(invoice.Billing_Address = Nothing, "", invoice.Billing_Address)
                                invSale.shipping_address = IIf(invoice.Shipping_Address = Nothing, "", invoice.Shipping_Address)
                                ' Company code and counter id come from the stored settings, not
                                ' from the invoice row.
                                invSale.company_code = getreg(_ProductName, "regFruitCompanyID")
                                invSale.counter_id = getreg(_ProductName, "regFruitCounterid")
                                invSale.invoice_file = ""
                                invSale.advance = IIf(invoice.Advance = Nothing, "", invoice.Advance)
                                invSale.eco_ope_gsttin = IIf(invoice.Eco__Ope__GSTTin = Nothing, "", invoice.Eco__Ope__GSTTin)
                                invSale.eco_ope_merchantid = IIf(invoice.Eco__Merchant_Id = Nothing, "", invoice.Eco__Merchant_Id)
                                invSale.total_discount = invoice.Total_Discount.ToString
                                invSale.total_taxable = invoice.Total_Taxable.ToString
                                invSale.total_tax = invoice.Total_Tax.ToString
                                invSale.total_igst = invoice.Total_IGST.ToString
                                invSale.total_sgst = invoice.Total_SGST.ToString
                                invSale.total_cgst = invoice.Total_CGST.ToString
                                invSale.total_cess = invoice.Total_CESS.ToString
                                invSale.grand_total = invoice.Grand_Total.ToString
                                ' A missing GST number or role is sent as 0, not an empty string.
                                invSale.gstin = IIf(invoice.GST_Tin = Nothing, 0, invoice.GST_Tin)
                                invSale.role = IIf(invoice.Role = Nothing, 0, invoice.Role)
                                invSale.total_invoice = invoice.Total_Invoice.ToString
                                ' A value whose text is empty is sent as 0. The same rule applies
                                ' to the discount, round-up and GST rate fields below.
                                invSale.group = IIf(invoice.Group.ToString <> "", invoice.Group.ToString, 0)
                                invSale.month = invoice.Month.ToString
                                invSale.year = invoice.Year.ToString
                                invSale.overalldiscount = IIf(invoice.OverAllDiscount.ToString <> "", invoice.OverAllDiscount.ToString, 0)
                                invSale.posoveralldiscount = IIf(invoice.POSOverAllDiscounnt.ToString <> "", invoice.POSOverAllDiscounnt.ToString, 0)
                                invSale.posfinalpayment = invoice.POSfinalpayment.ToString
                                invSale.roundupvalue = IIf(invoice.RoundUpValue.ToString <> "", invoice.RoundUpValue.ToString, 0)
                                invSale.gstrate = IIf(invoice.GSTRATE.ToString <> "", invoice.GSTRATE.ToString, 0)
                                invSale.gstdiscount = IIf(invoice.GSTDISCOUNT.ToString <> "", invoice.GSTDISCOUNT.ToString, 0)
                                invSale.counter_name = invoice.Counter_Name
                                invSale.user_id = invoice.User_ID.ToString
                                invSale.sales_id = invoice.Salesman_ID.ToString
                                ' The payload already says isupload 1, before the local row is
                                ' marked.
                                invSale.isupload = 1
                                ' A null cash or change amount is sent as 0.
                                invSale.CashAmount = invoice.CashAmount.GetValueOrDefault()
                                invSale.ChangeAmount = invoice.ChangeAmount.GetValueOrDefault()
                                ' Json.NET writes the DataTable as an array of row objects keyed
                                ' by the column aliases in the query above.
                                invSale.items = details
                                Dim jsoninv = Newtonsoft.Json.JsonConvert.SerializeObject(invSale)
                                ' The returned text in bl is not inspected. If PostApI throws, the
                                ' invoice keeps IsUpload False and is tried again on the next
                                ' pass; otherwise it is marked uploaded.
                                Dim bl As String = apifunc.PostApI(getreg(_ProductName, "regFruitUrl") & "/salesinvoice", Newtonsoft.Json.JsonConvert.SerializeObject(invSale))

                                ' A separate data context is used, so the update runs against the
                                ' invoice row as it is now.
                                Dim datacontext12 As New DataClasses1DataContext

                                ' Indexing with (0) needs the row to still exist. If it is gone,
                                ' the exception is logged and the loop moves to the next invoice.
                                datacontext12.Sale_Invoices.Where(Function(i) i.Company_Code = _CompanyCode And i.id = invoice.id).ToList()(0).IsUpload = 1

                                Try
                                    ' A failed save is ignored without logging. The row then stays
                                    ' not uploaded and is posted again on a later pass.
                                    datacontext12.SubmitChanges()
                                Catch ex As Exception

                                End Try
                                conn.Close()
                            Catch ex As Exception
                                ' The error is logged for this invoice only, and the For Each
                                ' continues with the next one.
                                System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos SavingData_Api" & Environment.NewLine & ex.ToString)
                            Finally
                                conn.Close()
                            End Try
                        Next

                    End If

                Catch ex As Exception
                End Try


            End While
        Catch ex As Exception


            ' This is reached only once the loop has ended. After that, no more uploads happen
            ' until the thread is started again.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos SavingData_Api" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace().LastIndexOf("c")))

        End Try
    End Function
    ''' <summary>
    ''' Opens the business entry form with 0, the choice wired to the "Business (B2B)" menu item in
    ''' Startup_Load.
    ''' </summary>
    Public Sub b2bclick()
        Child(New New_Business(Mode.NewRow, 0), False)
    End Sub
    ''' <summary>
    ''' Same form as b2bclick but with 1, used by the "Individual (B2C)" menu item.
    ''' </summary>
    Private Sub b2cclick()
        Child(New New_Business(Mode.NewRow, 1), False)

    End Sub

End Class
