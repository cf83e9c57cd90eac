' Ribbon click handlers for the Startup form, each opening one screen in one of three ways. Report
' and entry screens replace the content of PanelControl1: a transition is started on the panel,
' the old child controls are cleared and disposed, and a new control is docked to fill it. Other
' screens, such as price lists, masters and settings, are opened as separate forms through Child.
' The email-setup handlers build a report form off-screen only to collect its grid column field
' names and hand them, with a title, to Email_WorkShop. The btnRGStart handler reads a URL through
' getreg, resets the shared offline flags and ping/pong times, and opens a WebSocket with its
' event handlers attached. Most handlers log exceptions by appending to log.txt in the Setting
' folder under the application startup path.
Imports System.IO
Imports JalteNix.GlobalModule.InventorySoftwareEnum
Imports JalteNix.GlobalModule
Imports DevExpress.XtraSplashScreen
Imports SuperSocket.ClientEngine
Imports WebSocket4Net

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Opens the email setup for the purchase category-wise report. The report form is built with
    ''' today's date as both dates but is never shown. The loop reads whatever columns GridView1
    ''' holds right after construction, so a grid with no columns at that point gives Email_WorkShop
    ''' an empty list.
    ''' </summary>
    Private Sub BarButtonItem218_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem218.ItemClick
        Try
            Dim layoutForm As New frmPurchaseCategorywiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)()
            ' Every column is added in the order of the Columns collection, hidden ones included,
            ' since the loop applies no filter.
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next


            ' The field-name list and the title string are the only data passed to the email
            ' screen; Child is reached here through its fully qualified Global name.
            Global.JalteNix.GlobalModule.Child(New Email_WorkShop(fieldNames, "Email Purchase CategoryWise Report"), False)
        Catch ex As Exception
            ' Each log entry is a newline, the label text, a newline, ex.ToString and then the
            ' stack trace from its last lowercase "c" to the end. AppendAllText creates log.txt
            ' when it is missing, but the Setting folder must already exist.
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Design Sales Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
   
    ''' <summary>
    ''' Same construct, collect and open sequence as the category-wise handler above, using the
    ''' purchase date-wise report's grid columns and its own title.
    ''' </summary>
    Private Sub BarButtonItem219_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem219.ItemClick
        Try
            Dim layoutForm As New frmPurchaseDatewiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)()
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next


            Global.JalteNix.GlobalModule.Child(New Email_WorkShop(fieldNames, "Email Purchase DateWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Design Sales Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

  
    ''' <summary>
    ''' Shows the monthly customer turnover report inside the main panel instead of a separate
    ''' window.
    ''' </summary>
    Private Sub BarButtonItem221_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem221.ItemClick
        Try

            ' The transition is started while the old content is still in place, so its starting
            ' state is the screen being replaced; clearing first would make it start from an empty
            ' panel.
            TransitionManager1.StartTransition(PanelControl1)
            ' Clearing first keeps only one report control in the panel and releases the old
            ' control.
            ClearAndDispose(PanelControl1)
            ' Dock Fill makes the report take the panel's whole client area and resize with it.
            PanelControl1.Controls.Add(New MonthlyCustomerTurnovereReport() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Monthly Turnover Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Shows the customer-by-product month-wise matrix with the same start-transition, clear and
    ''' add order as the turnover report; failures are logged under the same "Monthly Turnover
    ''' Report" label.
    ''' </summary>
    Private Sub BarButtonItem222_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem222.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New CustomerProductMatrixMonthWIse() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Monthly Turnover Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Loads the purchase order screen into the main panel. The Catch block is empty, so a failure
    ''' here leaves no log entry, and if the new control's constructor throws, the panel has already
    ''' been cleared.
    ''' </summary>
    Private Sub BarButtonItem223_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem223.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New FrmPurchase_Order() With {.Dock = DockStyle.Fill})
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the sale invoice return screen into the main panel; as with the purchase order
    ''' handler, its Catch block writes nothing.
    ''' </summary>
    Private Sub BarButtonItem224_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem224.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New SaleInvoice_Return() With {.Dock = DockStyle.Fill})
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the item-wise sales return report. ClearAndDispose runs before the new control is
    ''' constructed, so an exception from its constructor leaves the panel empty and is logged under
    ''' "Sales Return Item Wise Report".
    ''' </summary>
    Private Sub BarButtonItem225_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem225.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Sales_Return_ItemWise_Report() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Sales Return Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Email setup for the item-wise sales return report: the report form exists only so its
    ''' GridView1 field names can be passed to Email_WorkShop.
    ''' </summary>
    Private Sub BarButtonItem227_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem227.ItemClick
        Try
            Dim layoutForm As New frmSalesReturnItemwiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)()
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next
            Global.JalteNix.GlobalModule.Child(New Email_WorkShop(fieldNames, "Email Sales Return ItemWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Design Sales  Return Item Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Category-wise sales return variant of the same email setup; only the report form type, the
    ''' title and the log label differ.
    ''' </summary>
    Private Sub BarButtonItem228_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem228.ItemClick
        Try
            Dim layoutForm As New frmSalesReturnCategorywiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)()
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next
            Global.JalteNix.GlobalModule.Child(New Email_WorkShop(fieldNames, "Email Sales Return CategoryWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Design Sales Return Category Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Date-wise sales return variant of the email setup. The list holds one entry per grid column,
    ''' so a grid with six columns gives six field names.
    ''' </summary>
    Private Sub BarButtonItem229_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem229.ItemClick
        Try
            Dim layoutForm As New frmSalesReturnDatewiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)()
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next
            Global.JalteNix.GlobalModule.Child(New Email_WorkShop(fieldNames, "Email Sales Return DateWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Design Sales Return  Date Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Shows the category-wise sales return report in the main panel, replacing and disposing
    ''' whatever control was there.
    ''' </summary>
    Private Sub BarButtonItem230_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem230.ItemClick
        Try
           
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Sales_Retrun_CategoryWise_Report() With {.Dock = DockStyle.Fill})

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Sales  Return Category Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the date-wise sales return report in the main panel with the usual transition, clear
    ''' and add order.
    ''' </summary>
    Private Sub BarButtonItem231_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem231.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Sales_Return_DateWise_Reprot() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Sales Return Date Wise Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the inventory report in the main panel; failures are logged as "Inventory Report".
    ''' </summary>
    Private Sub BarButtonItem232_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem232.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New inventory_Report() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Inventory Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the inventory closing balance report; any earlier panel content, such as the inventory
    ''' report, is disposed before it is added.
    ''' </summary>
    Private Sub BarButtonItem233_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem233.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Inventory_ClosingBalance_Reprot() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Inventory Closing Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the inventory stock consumption report in the main panel, logging failures under their
    ''' own label.
    ''' </summary>
    Private Sub BarButtonItem234_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem234.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Inventory_StockConsumptionReport() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Inventory Stock Consumption Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the multi-price form through Child; this handler does not touch PanelControl1, so the
    ''' report currently in the panel stays in place.
    ''' </summary>
    Private Sub BarButtonItem235_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem235.ItemClick
        Try
            Child(New frmMultiPrice(), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Multi Price Frm " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Opens the business category price list form as a separate child window.
    ''' </summary>
    Private Sub BarButtonItem236_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem236.ItemClick
        Try
            Child(New FrmBusiness_CatAssignPriceList(), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Business Category Price list " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Opens the per-business price list form; failures are logged as "Business Price list".
    ''' </summary>
    Private Sub BarButtonItem237_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem237.ItemClick
        Try
            Child(New FrmBusinessAssignPriceList(), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Business Price list " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Shows the ledger report in the main panel.
    ''' </summary>
    Private Sub BarButtonItem238_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem238.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            ' The type is written with the full JalteNix namespace here, the same class the short
            ' name would resolve to inside this namespace.
            PanelControl1.Controls.Add(New JalteNix.LedgerReport() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Ledger Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the salesman master form through Child rather than in the panel.
    ''' </summary>
    Private Sub BarButtonItem239_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem239.ItemClick
        Try
            Child(New SalesMan_Master(), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Salesman Master" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the salesman-wise report in the main panel.
    ''' </summary>
    Private Sub BarButtonItem240_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem240.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New SalesManWiseReport() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Salesman Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the salesman item-wise report in the main panel, replacing any salesman-wise report
    ''' shown before.
    ''' </summary>
    Private Sub BarButtonItem241_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem241.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New SalesManItemWiseReport() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Salesman Item Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the day end process report in the main panel.
    ''' </summary>
    Private Sub BarButtonItem242_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem242.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New DayEndProcessReport() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Day End Process Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Opens the change password form; this call names GlobalModule.Child with a partial
    ''' qualification.
    ''' </summary>
    Private Sub BarButtonItem243_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem243.ItemClick
        Try
            GlobalModule.Child(New FrmAdjust_ChangePwd(), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + "Change Password" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the daily cash counter report in the main panel; the type name is fully qualified, as
    ''' in the ledger handler.
    ''' </summary>
    Private Sub BarButtonItem244_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem244.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New JalteNix.DailyCashCounterReport_Manage() With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + " Daily Cash Counter Report" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the backup database form as a separate child window.
    ''' </summary>
    Private Sub BarButtonItem245_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem245.ItemClick
        Try
            Child(New FrmBackupDatabase(), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + " Backup Path Set" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Opens the port setting form as a separate child window.
    ''' </summary>
    Private Sub BarButtonItem246_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem246.ItemClick
        Try
            Child(New FrmPortSetting(), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath + "\\" + "Setting\\" + "log.txt", Environment.NewLine + " Port Setting" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem247_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRGStart.ItemClick
        Try
            GblURL = CStr(getreg(_ProductName, "regURL"))

            'Socket Client Code
            Rg_Offline_WebSoc = New WebSocket("ws://" & GblURL & "/wsclient")
            If Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Open Then Rg_Offline_WebSoc.Close()

            ' Both offline flags are reset to False before the new socket opens, so values from an
            ' earlier connection do not carry over.
            Rg_Offline_Connect = False
            Rg_Offline = False
            ' PingTime and PongTime get the same instant, so their difference is zero until one of
            ' them is updated.
            PingTime = DateTime.Now
            PongTime = DateTime.Now

            ' Handlers are attached before Open because WebSocket4Net opens asynchronously and
            ' raises its events on its own threads; attaching after Open could miss an early
            ' Opened or Error. They are added to the new socket instance only.
            AddHandler Rg_Offline_WebSoc.Opened, AddressOf RgOffline_WebSocloggedIn
            AddHandler Rg_Offline_WebSoc.MessageReceived, AddressOf RgOffline_MessageReceived
            AddHandler Rg_Offline_WebSoc.Error, AddressOf RgOffline_WebSocError
            ' The Catch block is empty, so an exception from reading the registry value or from
            ' building and opening the socket ends the handler without a log entry.
            Rg_Offline_WebSoc.Open()
        Catch ex As Exception
        End Try
    End Sub

   
End Class
