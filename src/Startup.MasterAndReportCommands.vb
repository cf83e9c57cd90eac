' Ribbon button handlers for the main startup form, each of which opens one screen. Data-entry and
' import screens are built and passed to Child with False. Report screens replace what
' PanelControl1 holds: TransitionManager1.StartTransition is called on the panel, ClearAndDispose
' runs over it, and then the new control is added. The SMS and email alert handlers first build a
' report form only to read the FieldName of each column in its GridView1, then give that list and
' a title to SMS_WorkShop or Email_WorkShop. Most handlers catch exceptions and append a labelled
' entry to log.txt in the Setting folder under the startup path.
Imports System.ComponentModel
Imports System.Configuration
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Compression
Imports System.Reflection.MethodBase
Imports System.Reflection.Assembly
Imports System.Runtime.InteropServices
Imports System.ServiceModel
Imports DevExpress.Utils.Animation
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraRichEdit.Fields

Partial Public Class Startup
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Ribbon_Master"
    ''' <summary>
    ''' Opens a new business entry form in NewRow mode, with -1 as its second argument, through
    ''' Child. An exception from the constructor or from Child is caught and logged, so it does not
    ''' reach the ribbon.
    ''' </summary>
    Private Sub BarButtonItem167_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem167.ItemClick
        Try
            Child(New New_Business(Mode.NewRow, -1), False)
        Catch ex As Exception
            ' The entry is a line break, a fixed label, another line break, the full exception
            ' text, and then the part of the stack trace from its last lowercase "c" onward.
            ' AppendAllText creates log.txt if it is missing, but it throws if the Setting folder
            ' does not exist.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Business" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Works like the business handler but opens a receipt form, whose constructor takes only the
    ''' mode.
    ''' </summary>
    Private Sub BarButtonItem168_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem168.ItemClick
        Try
            Child(New New_Receipt(Mode.NewRow), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Receipt" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens the expense form with the argument "Purchase". The next handler opens the same form
    ''' class with an empty string, and the two log labels name them purchase and local.
    ''' </summary>
    Private Sub BarButtonItem172_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem172.ItemClick
        Try
            Child(New frmNew_Expenses("Purchase"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Expense Purchase" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem173_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem173.ItemClick
        Try
            Child(New frmNew_Expenses(""), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Expense Local" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

#Region "Sales"

    ''' <summary>
    ''' Opens the add-item form in NewRow mode with -1. A failure is logged under "New Item".
    ''' </summary>
    Private Sub BarButtonItem169_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem169.ItemClick
        Try
            Child(New Add_New_Item(Mode.NewRow, -1), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "New Item" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#End Region

#Region "Production"
    ''' <summary>
    ''' The production screen goes into the main panel instead of opening through Child.
    ''' StartTransition is called before the panel changes, so the DevExpress transition captures
    ''' the old content; calling it after the swap would capture the new screen instead. The new
    ''' control is docked with Fill, so it takes the panel's whole client area. Exceptions are
    ''' caught and dropped with no log entry.
    ''' </summary>
    Private Sub BarButtonItem191_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem191.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New FrmProduction With {.Dock = DockStyle.Fill})
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the same panel swap for the finish-production screen but has no Try block. An exception
    ''' from the constructor or from ClearAndDispose therefore leaves the handler and goes back to
    ''' whatever raised the ItemClick event.
    ''' </summary>
    Private Sub BarButtonItem192_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem192.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        ClearAndDispose(PanelControl1)
        PanelControl1.Controls.Add(New Frm_FinishProduction With {.Dock = DockStyle.Fill})
    End Sub
#End Region

#Region "Billing Counter"
    ''' <summary>
    ''' Opens the billing counter form through Child with the argument "Edit". A failure is ignored
    ''' without logging.
    ''' </summary>
    Private Sub BarButtonItem193_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem193.ItemClick
        Try
            Child(New Frm_BillingCounter("Edit"), False)
        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "Reports"

#Region "CaptionX"
    ''' <summary>
    ''' Puts the staff master report into PanelControl1 with the same StartTransition,
    ''' ClearAndDispose, Add order. Errors are dropped without logging.
    ''' </summary>
    Private Sub BarButtonItem194_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem194.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New StaffMaster_Report With {.Dock = DockStyle.Fill})
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Delivery Challan"
    ''' <summary>
    ''' Swaps in the delivery challan screen with no exception handling, so any failure leaves the
    ''' handler.
    ''' </summary>
    Private Sub BarButtonItem195_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem195.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        ClearAndDispose(PanelControl1)
        PanelControl1.Controls.Add(New DeliveryChallan With {.Dock = DockStyle.Fill})
    End Sub


#End Region

#Region "Quotation"
    ''' <summary>
    ''' Swaps in the quotation screen, also with no exception handling.
    ''' </summary>
    Private Sub BarButtonItem196_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem196.ItemClick
        TransitionManager1.StartTransition(PanelControl1)
        ClearAndDispose(PanelControl1)
        PanelControl1.Controls.Add(New FrmQuotation With {.Dock = DockStyle.Fill})
    End Sub

#End Region

#Region "ItemMaster"
    ''' <summary>
    ''' Passes FrmImport_Item as it stands instead of a New instance, so each click gives Child
    ''' whatever object that name refers to at that moment.
    ''' </summary>
    Private Sub BarButtonItem197_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem197.ItemClick
        Try
            Child(FrmImport_Item, False)
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Closing And Current Balance"
    ''' <summary>
    ''' Builds a current-balance form for today only as a column template; it is not shown here. The
    ''' FieldName of each column in its GridView1, in the grid's column order, becomes the list
    ''' given to the SMS designer. For example, if the grid has columns A, B and C, SMS_WorkShop
    ''' receives A, B, C with the title "SMS Alert Current Balance".
    ''' </summary>
    Private Sub BarButtonItem200_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem200.ItemClick
        Try

            ' Now.Date drops the time of day, so the template form gets midnight of the current
            ' date.
            Dim today = Now
            Dim layoutForm = New FrmPosCurrentSms(today.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)
            ' The columns are read right after the constructor returns, so the list holds only the
            ' columns present at that point.
            For Each column As GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next

            Child(New SMS_WorkShop(fieldNames, "SMS Alert Current Balance"), False)

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Curent Alter SMS" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Repeats the template step of the SMS handler, but the field list goes to Email_WorkShop
    ''' titled "Email Alert Current Balance". The template form still gets NotifyMode.SMS; only its
    ''' columns are used here.
    ''' </summary>
    Private Sub BarButtonItem201_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem201.ItemClick
        Try

            Dim today = Now
            Dim layoutForm = New FrmPosCurrentSms(today.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)
            For Each column As GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next

            Child(New Email_WorkShop(fieldNames, "Email Alert Current Balance"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Curent Alter Email" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Closing-balance variant. The template comes from FrmPosClosingSms, so the field names follow
    ''' that form's grid columns rather than those of the current-balance form.
    ''' </summary>
    Private Sub BarButtonItem199_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem199.ItemClick
        Try
            Dim today = Now
            Dim layoutForm = New FrmPosClosingSms(today.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)
            For Each column As GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next
            Child(New SMS_WorkShop(fieldNames, "SMS Alert Closing Balance"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Curent Alter SMS" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Opens the closing-balance email designer, fed from the same closing template built with
    ''' today's date.
    ''' </summary>
    Private Sub BarButtonItem202_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem202.ItemClick
        Try
            Dim today = Now
            Dim layoutForm = New FrmPosClosingSms(today.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)
            For Each column As GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next
            Child(New Email_WorkShop(fieldNames, "Email Alert Close Balance"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Closing Alter Email" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#End Region

#Region "Sales"
    ''' <summary>
    ''' Swaps in the item-wise sales report. A failure is logged under "Sales Item Wise Report".
    ''' </summary>
    Private Sub BarButtonItem203_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem203.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Sales_ItemWise_Report With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sales Item Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Swaps in the category-wise sales report with the same order of calls and the same kind of
    ''' logging.
    ''' </summary>
    Private Sub BarButtonItem204_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem204.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Sales_CategoryWise_Report With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sales Categoryh Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Builds the sales report form with 0, today as both ends of the range, SMS mode and Nothing
    ''' only to read its grid's field names. Those names go to the email designer.
    ''' </summary>
    Private Sub BarButtonItem205_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem205.ItemClick
        Try

            Dim layoutForm = New frmSalesItemwiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)
            For Each column As GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next
            Child(New Email_WorkShop(fieldNames, "Email Sales ItemWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Design Sales Item Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Category-wise version: the field names come from the grid of the category-wise sales form.
    ''' </summary>
    Private Sub BarButtonItem206_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem206.ItemClick
        Try

            Dim layoutForm = New frmSalesCategorywiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)
            For Each column As GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next
            Child(New Email_WorkShop(fieldNames, "Email Sales CategoryWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Design Sales Category Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Date-wise version. Both date arguments are today's date with the time removed, and only the
    ''' grid columns are read.
    ''' </summary>
    Private Sub BarButtonItem207_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem207.ItemClick
        Try

            Dim layoutForm = New frmSalesDatewiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)
            For Each column As GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next
            Child(New Email_WorkShop(fieldNames, "Email Sales DateWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Design Sales Date Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Puts the date-wise sales report into the main panel. A failure is logged under its own
    ''' label.
    ''' </summary>
    Private Sub BarButtonItem208_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem208.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Sales_DateWise_Reprot With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Sales Date Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Passes the import-contact form to Child as an existing reference, like the item import
    ''' handler, but here a failure is logged.
    ''' </summary>
    Private Sub BarButtonItem209_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem209.ItemClick
        Try
            Child(FrmImport_Contact, False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Import To Contact" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#End Region

#Region "Purchase"
    ''' <summary>
    ''' The purchase report swaps use the same StartTransition, ClearAndDispose, Add order as the
    ''' sales ones. Each logs under its own label.
    ''' </summary>
    Private Sub BarButtonItem212_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem212.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Purchase_ItemWise_Report With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Purchase Item Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Swaps in the category-wise purchase report.
    ''' </summary>
    Private Sub BarButtonItem213_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem213.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Purchase_CategoryWise_Report With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Purchase Categoryh Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Swaps in the date-wise purchase report.
    ''' </summary>
    Private Sub BarButtonItem214_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem214.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New Purchase_DateWise_Reprot With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Purchase Date Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

#Region "SpecificItemSalesMatrixcs"
    ''' <summary>
    ''' The item sales matrix screen fills PanelControl1. A failure is logged as "Specific Item
    ''' Sales Matrixcs Report".
    ''' </summary>
    Private Sub BarButtonItem215_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem215.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New SpecificItemSalesMatrixcs With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Specific Item Sales Matrixcs Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

#Region "SpecificItemPurchaseMatrixcs"
    ''' <summary>
    ''' The purchase matrix screen, swapped in the same way.
    ''' </summary>
    Private Sub BarButtonItem216_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem216.ItemClick
        Try
            TransitionManager1.StartTransition(PanelControl1)
            ClearAndDispose(PanelControl1)
            PanelControl1.Controls.Add(New SpecificItemPurchaseMatrixcs With {.Dock = DockStyle.Fill})
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Specific Item Purchase Matrixcs Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Builds the item-wise purchase report form only as a column template. Its field names go to
    ''' the email designer titled "Email Purchase ItemWise Report".
    ''' </summary>
    Private Sub BarButtonItem217_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem217.ItemClick
        Try

            Dim layoutForm = New frmPurchaseItemwiseReport(0, Now.Date, Now.Date, NotifyMode.SMS, Nothing)
            Dim fieldNames As New List(Of String)
            For Each column As GridColumn In layoutForm.GridView1.Columns
                fieldNames.Add(column.FieldName)
            Next
            Child(New Email_WorkShop(fieldNames, "Email Purchase ItemWise Report"), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Design Sales Item Wise Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
#End Region

End Class
