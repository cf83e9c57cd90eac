' Sales are posted to the inventory ledger, deducting both the sold item and each component of its
' latest recipe. The file also builds the empty DataTable shapes used for invoices, runs a
' watchdog loop that keeps the Rg_Offline_WebSoc connection alive through pings and reconnects,
' and starts or stops a local HTTP server on port 8200. Ribbon handlers either open a child form
' through Child or replace the contents of PanelControl1. On closing, the servers and worker
' threads are shut down and, for the main window, a process exit is scheduled. Start and stop
' actions record their state in the registry with setreg.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraLayout
Imports System.Drawing.Printing
Imports System.IO
Imports System.Web
Imports Newtonsoft.Json
Imports System.Data
Imports System.Data.Linq.Mapping

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Public Sub saveinventory(dt As DataTable, Invoice_ID As String, company_ID As Integer)
        ' Every row of dt must carry "Item" and "Quantity". Each ledger entry is committed by its
        ' own SubmitChanges, so an exception partway through leaves the earlier entries saved and
        ' only logs the error.
        Try
            Using db As New NewsDBMLDataContext
                For Each row As DataRow In dt.Rows
                    Dim lastEntry As tblinventoryledger
                    Dim quantity As Double
                    Dim _item As Integer = row("Item")
                    quantity = row("Quantity")

                    ' The newest ledger row for the item, by highest id, holds its running
                    ' balance. Because each insert is committed at once, an item that appears
                    ' twice in dt, or also as a component, is looked up against the entry just
                    ' written.
                    lastEntry = db.tblinventoryledgers.OrderByDescending(Function(i) i.id).Where(Function(i) i.Item = Val(_item)).FirstOrDefault()
                    ' No entry is written for an item that has no prior ledger row, so its sale
                    ' goes unrecorded here.
                    If lastEntry IsNot Nothing Then
                        Dim lastAvailable As Double? = lastEntry.Available
                        Dim ledgerEntry As tblinventoryledger
                        ledgerEntry = New tblinventoryledger
                        ledgerEntry.Sold = quantity
                        ' The new balance is the previous Available minus the quantity sold. For
                        ' example, a last balance of 10 and a sale of 3 give Available 7.
                        ledgerEntry.Available = Convert.ToDouble(lastAvailable) - quantity
                        ledgerEntry.Date = Now
                        ledgerEntry.Note = "<color=gray>" & quantity.ToString & " Item Sold"
                        ledgerEntry.Type = "Sale"
                        ledgerEntry.Doc_No = Invoice_ID.ToString
                        ledgerEntry.Item = Val(_item)
                        ledgerEntry.Counter_Name = GblCounterName
                        ledgerEntry.User_ID = _UserName
                        db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                        db.SubmitChanges()
                    End If

                    Using DX As New DataClasses1DataContext
                        ' Only the most recent production master (highest ID) for this item and
                        ' company is used as the recipe. Its component rows are deducted in
                        ' proportion to the quantity sold.
                        Dim recipe = DX.Production_Masters.OrderByDescending(Function(i) i.ID).Where(Function(i) i.P_ItemID = Val(_item) And i.Company_ID = company_ID).FirstOrDefault()
                        If recipe IsNot Nothing Then
                            ' AsEnumerable means the filter on the recipe ID runs in memory over
                            ' the rows this query returns.
                            For Each component As Production_Row_Detail In DX.Production_Row_Details.AsEnumerable().Where(Function(items) items.P_ID = recipe.ID).Select(Function(i) i)
                                Dim componentLastEntry As tblinventoryledger
                                ' Each component's balance is read from its own newest ledger row,
                                ' keyed by P_Row_ID, in the same ledger context as the sold item.
                                componentLastEntry = db.tblinventoryledgers.OrderByDescending(Function(i) i.id).Where(Function(i) i.Item = Val(component.P_Row_ID)).FirstOrDefault()
                                If componentLastEntry IsNot Nothing Then
                                    Dim lastAvailable As Double? = componentLastEntry.Available
                                    Dim ledgerEntry As tblinventoryledger
                                    ledgerEntry = New tblinventoryledger
                                    ' The component usage is the sold quantity times the per-unit
                                    ' amount. For example, selling 3 with Unit 0.25 gives Sold
                                    ' 0.75, and a last balance of 10 becomes 9.25.
                                    ledgerEntry.Sold = quantity * Convert.ToDouble(component.Unit)
                                    ledgerEntry.Available = Convert.ToDouble(lastAvailable) - quantity * Convert.ToDouble(component.Unit)
                                    ledgerEntry.Date = Now
                                    ledgerEntry.Note = "<color=gray>" & (quantity * Convert.ToDouble(component.Unit)).ToString & " Item Sold"
                                    ledgerEntry.Type = "Sale"
                                    ledgerEntry.Doc_No = Invoice_ID.ToString
                                    ledgerEntry.Item = Val(component.P_Row_ID)
                                    ledgerEntry.Counter_Name = GblCounterName
                                    ledgerEntry.User_ID = _UserName
                                    db.tblinventoryledgers.InsertOnSubmit(ledgerEntry)
                                    db.SubmitChanges()
                                End If
                            Next
                        End If
                    End Using
                Next
            End Using
        Catch ex As Exception
            ' Errors are appended to Setting\log.txt under the startup path, tagged "Pos Save
            ' Inventory", followed by the message and the part of the stack trace from its last
            ' "c" onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Pos Save Inventory" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub
    ''' <summary>
    ''' Returns an empty two-column string table pairing an invoice number with its detail text.
    ''' </summary>
    Public Function ReturnDataTable() As DataTable
        Dim DT As New DataTable
        DT.Columns.Add("InvoiceNo", GetType(String))
        DT.Columns.Add("Detail", GetType(String))
        Return DT
    End Function
    ''' <summary>
    ''' Returns an empty table shaped for invoice line details. It includes the "Item" and
    ''' "Quantity" columns that saveinventory reads, so rows of this shape can be passed to it.
    ''' </summary>
    Public Function DetailDataTable() As DataTable
        Dim DT As New DataTable
        DT.Columns.Add("Item", GetType(String))
        DT.Columns.Add("Type", GetType(String))
        DT.Columns.Add("HSN_SAC", GetType(String))
        DT.Columns.Add("Saving", GetType(Double))
        DT.Columns.Add("_1_Rate", GetType(Double))
        DT.Columns.Add("stablerate", GetType(Double))
        DT.Columns.Add("Taxable_Values", GetType(Double))
        DT.Columns.Add("_1_Discount", GetType(Double))
        DT.Columns.Add("Total_Discount", GetType(Double))
        DT.Columns.Add("SGST", GetType(Double))
        DT.Columns.Add("SGST_Amt_", GetType(Double))
        DT.Columns.Add("CGST", GetType(Double))
        DT.Columns.Add("CGST_Amt_", GetType(Double))
        DT.Columns.Add("CESS", GetType(Double))
        DT.Columns.Add("CESS_Amt_", GetType(Double))
        DT.Columns.Add("Total_Amt_", GetType(Double))
        DT.Columns.Add("mesure", GetType(String))
        DT.Columns.Add("weightfrommachine", GetType(Boolean))
        DT.Columns.Add("posweight", GetType(String))
        DT.Columns.Add("WithoutGSTRate_New", GetType(Double))
        DT.Columns.Add("withoutGSTTotal", GetType(Double))
        DT.Columns.Add("GSTDiscount", GetType(Double))
        DT.Columns.Add("B2cTaxable", GetType(Double))
        DT.Columns.Add("Quantity", GetType(Double))
        DT.Columns.Add("Company_Code", GetType(Integer))

        Return DT
    End Function
    ''' <summary>
    ''' The loop runs until Rg_Offline is cleared, checking the socket state about once a second
    ''' plus a state-specific wait. Each log line is inserted at the front of RgOffline_Log, so the
    ''' newest entry always comes first.
    ''' </summary>
    Private Sub RgOffline_CheckState()
        Try
            While Rg_Offline
                If Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Connecting Then
                    RgOffline_Log = RgOffline_Log.Insert(0, " WebSocket Connecting-->" & DateTime.Now & vbCrLf)
                    System.Threading.Thread.Sleep(3000)

                ElseIf Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Open Then
                    RgOffline_Log = RgOffline_Log.Insert(0, " WebSocket Open-->" & DateTime.Now & vbCrLf)
                    Try
                        ' A ping is sent only when more than PingInterval seconds have passed
                        ' since the last one, carrying the registered user name after "PING,".
                        If (DateTime.Now - PingTime).TotalSeconds > PingInterval Then
                            Rg_Offline_WebSoc.Send("PING," & getreg(_ProductName, "RegUserName") & "")
                            RgOffline_Log = RgOffline_Log.Insert(0, " PING-->" & DateTime.Now & vbCrLf)
                            PingTime = DateTime.Now
                            ' If the last pong is older than twice the interval, the connection is
                            ' restarted. For example, with PingInterval 30, a ping sent 61 seconds
                            ' after the last pong closes the socket, waits 3 seconds, reopens it,
                            ' and resets both timestamps so the restart is not repeated at once.
                            If (DateTime.Now - PongTime).TotalSeconds > (PingInterval + PingInterval) Then
                                RgOffline_Log = RgOffline_Log.Insert(0, " Restarting RgOffline Server -->" & DateTime.Now & vbCrLf)
                                Rg_Offline_WebSoc.Close()
                                System.Threading.Thread.Sleep(3000)
                                Rg_Offline_WebSoc.Open()
                                PingTime = DateTime.Now
                                PongTime = DateTime.Now
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                    ' Errors while pinging or restarting are ignored so the watchdog keeps
                    ' looping.
                    System.Threading.Thread.Sleep(1000)
                ElseIf Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Closing Then
                    RgOffline_Log = RgOffline_Log.Insert(0, " WebSocket Closing-->" & DateTime.Now & vbCrLf)
                    System.Threading.Thread.Sleep(3000)
                ElseIf Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Closed Then
                    RgOffline_Log = RgOffline_Log.Insert(0, " WebSocket Closed-->" & DateTime.Now & vbCrLf)
                    System.Threading.Thread.Sleep(3000)
                    ' Rg_Offline is checked again after the 3-second wait, so a stop requested
                    ' meanwhile prevents the reopen. Skipping the reopen when the state is
                    ' Connecting avoids opening the socket twice.
                    If Rg_Offline AndAlso Not Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Connecting Then
                        Rg_Offline_WebSoc.Open()
                    End If

                End If
                System.Threading.Thread.Sleep(1000)
            End While
        Catch ex1 As System.Threading.ThreadAbortException
        Catch ex As Exception
            ' Any other error ends the loop; it is logged with a separator line placed above it.
            RgOffline_Log = RgOffline_Log.Insert(0, DateTime.Now & "Error IN CheckStateRg_Offline :" & ex.Message & ex.StackTrace.ToString() & vbCrLf)
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub
    ''' <summary>
    ''' Errors are logged only while the socket is still connecting, meaning the connection attempt
    ''' itself failed; errors in other states leave no entry.
    ''' </summary>
    Private Sub RgOffline_WebSocError(ByVal sender As Object, ByVal e As EventArgs)
        Try

            If Rg_Offline_WebSoc.State = WebSocket4Net.WebSocketState.Connecting Then
                RgOffline_Log = RgOffline_Log.Insert(0, "Unable to Connect to Recharge Grid-->" & DateTime.Now & vbCrLf)
            End If
        Catch ex As Exception
            RgOffline_Log = RgOffline_Log.Insert(0, DateTime.Now & "Error IN Rg_Offline_WebSoc :" & ex.Message & ex.StackTrace.ToString() & vbCrLf)
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub
    Private Sub BarButtonItem251_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem251.ItemClick
        Try
            Child(New frmMain, False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BarButtonItem250_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem250.ItemClick
        Try
            Child(New FrmMain_LOGFile, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnRGStop_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRGStop.ItemClick
        Try
            ' Clearing Rg_Offline after closing the socket stops the watchdog loop at its next
            ' check, so it does not reopen the connection. RegStart 0 records the stopped state in
            ' the registry.
            Rg_Offline_WebSoc.Close()
            setreg(_ProductName, "RegStart", 0)

            btnRGStart.Enabled = True
            btnRGStop.Enabled = False
            Rg_Offline_Connect = False
            Rg_Offline = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem254_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem254.ItemClick
        Try
            Child(New FrmFruitVeg, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem253_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem253.ItemClick
        Try
            Child(New FrmLogingFruitVeg, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Startup_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' http is Nothing when the local server was never started. The inner Try lets the
            ' resulting exception be ignored so the rest of the shutdown still runs.
            Try
                http.Server.Close()
            Catch ex As Exception

            End Try
            If Rg_Offline_WebSoc IsNot Nothing Then
                Rg_Offline_WebSoc.Close()
            End If
            ' Aborting raises ThreadAbortException inside the worker threads; the watchdog loop
            ' catches it silently.
            If thr_RgOffline IsNot Nothing Then
                thr_RgOffline.Abort()
            End If
            If apiThread IsNot Nothing Then
                apiThread.Abort()
            End If
            ' Under Mono the quit message that Application.Exit posts after disposing this window is
            ' dropped and the process stays in its message loop, so the program ends once its main
            ' window has closed: from a timer tick, outside the lock Application.Exit holds here.
            If My.Application.ApplicationContext.MainForm Is Me Then
                Dim quit As New System.Windows.Forms.Timer With {.Interval = 1}
                ' Environment.Exit(0) ends the process with exit code 0 even if other foreground
                ' threads are still running.
                AddHandler quit.Tick, Sub() Environment.Exit(0)
                quit.Start()
            End If
        Catch ex1 As System.Threading.ThreadAbortException

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem252_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem252.ItemClick
        Try
            Child(New FrmDelete, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnLocalhostStart_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLocalhostStart.ItemClick
        Try
            ' Val("8200") yields 8200, so the server listens on that port and MyHandler handles
            ' each request.
            http = New RedCorona.Net.HttpServer(New RedCorona.Net.Server(Val("8200")))
            http.Handlers.Add(New MyHandler())

            ' RegLocalStart 1 records in the registry that the local server is running. Disabling
            ' the start button prevents a second server from being created on the same port.
            setreg(_ProductName, "RegLocalStart", 1)

            btnLocalhostStart.Enabled = False
            btnLocalhoststop.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message & ex.StackTrace, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnLocalhoststop_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLocalhoststop.ItemClick
        Try
            ' If the server was never started, http is Nothing; the exception is swallowed, so
            ' neither the registry flag nor the buttons change.
            http.Server.Close()

            setreg(_ProductName, "RegLocalStart", 0)

            btnLocalhostStart.Enabled = True
            btnLocalhoststop.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem258_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem258.ItemClick
        Try
            ' The transition starts before the panel is cleared, so it animates from the old
            ' content to the new. ClearAndDispose then removes the previous view before the docked
            ' replacement is added.
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            Dim Home As New Orderlist With {.Dock = DockStyle.Fill}
            PanelControl1.Controls.Add(Home)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BarButtonItem259_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem259.ItemClick
        Try
            Child(New FrmLogingZomato, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem260_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem260.ItemClick
        Try
            Child(New FrmAddGiftValue, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem261_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem261.ItemClick
        ' This handler has no Try, so an exception while building or adding the report is not
        ' caught here, unlike the other panel handlers.
        TransitionManager1.StartTransition(PanelControl1)
        ClearAndDispose(PanelControl1)
        Dim Home As New FrmGiftLedgerReport With {.Dock = DockStyle.Fill}
        PanelControl1.Controls.Add(Home)
    End Sub

    Private Sub BarButtonItem262_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem262.ItemClick
        Try
            Child(New FrmImagePermission, False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BarButtonItem263_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem263.ItemClick
        ' This handler also has no Try; the same clear-then-add sequence shows the customer-wise
        ' item display filling the panel.
        TransitionManager1.StartTransition(PanelControl1)
        ClearAndDispose(PanelControl1)
        Dim Home As New CustomerWiseItemDisplay With {.Dock = DockStyle.Fill}
        PanelControl1.Controls.Add(Home)
    End Sub

    Private Sub BarButtonItem264_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem264.ItemClick
        ' Same swap as the other panel handlers, without a Try, showing FrmPreCard docked to fill
        ' the panel.
        TransitionManager1.StartTransition(PanelControl1)
        ClearAndDispose(PanelControl1)
        Dim Home As New FrmPreCard With {.Dock = DockStyle.Fill}
        PanelControl1.Controls.Add(Home)
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer-created components are disposed only during an explicit dispose. The base class
        ' then releases the form's own resources in either case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
