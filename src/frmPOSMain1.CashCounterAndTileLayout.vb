' Keeps a per-user cash ledger for the billing counter, and switches, filters and sorts the item
' tiles on the POS screen. The staff-manage panel saves one Tbl_StaffMaster row per submit, taking
' its opening balance from the user's latest row and its closing balance from the chosen
' transaction type and amount. The tile handlers share the CmbLayout text to decide which of four
' item tile views is shown and which one receives a group filter, while the sort choice is applied
' to all four at once. The bar buttons open the parked-invoice panel, a report, a receipt screen
' or the staff panel. Every handler traps its exceptions and appends them to Setting\log.txt under
' a short header, so failures leave the screen unchanged but are never shown to the user.
Imports System.IO
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Net.Sockets
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Web
Imports DevExpress.Utils
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports System.Dynamic
Imports SuperSocket.ClientEngine
Imports DevExpress
Imports System.Data.SqlClient
Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Resets the staff-manage inputs, with CR as the default direction for an Adjust entry.
    ''' </summary>
    Private Sub Clear_StaffManage()
        Try 
            ComboBoxEdit1.Text = ""
            ComboBoxEdit2.Text = "CR"
            TextEdit3.Text = ""
            TextEdit4.Text = ""
        Catch ex As Exception
            ' Each log entry is a header naming the handler, the full exception text, and the
            ' stack trace from its last "c" onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Clear StaffManage" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Saves one ledger row, but only when Validation() returns True; a failure at any step lands
    ''' in the catch, so nothing is inserted and the inputs are kept.
    ''' </summary>
    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        Try
            If Validation() Then
                Dim db As New DataClasses1DataContext
                ' The newest row by ID for this user, company and GblCounterName supplies the
                ' opening balance and the shift number of the new row.
                Dim lastUserEntry = (From i In db.Tbl_StaffMasters
                                  Where i.UserName = _UserName _
                                      And i.Company_Code = _CompanyCode _
                                      And i.Billing_Counter = GblCounterName _
                                Order By i.ID Descending Select i).FirstOrDefault
                ' Removes the Release build output folder from the path so the counter file is
                ' read from the application folder; any other startup path is used unchanged.
                Dim appFolder = Application.StartupPath.Replace("\bin\x86\Release", "")
                Dim Billingpath As String = appFolder & "\BillingCounter.txt"
                Dim BillingCounter As String = ""
                ' Only the first line of the file is used, and the counter stays an empty string
                ' when the file is missing. The lookups in this method filter on GblCounterName,
                ' so they find a saved row again only if it carries that same counter name.
                If File.Exists(appFolder & "\BillingCounter.txt") Then
                    Using sr As TextReader = New StreamReader(Billingpath)
                        BillingCounter = sr.ReadLine
                    End Using
                End If
                ' Runs the same filter and order as lastUserEntry and is used only for numbering:
                ' Sr_No is the previous row's number plus one, or 1 for a user with no rows yet.
                Dim lastEntry = (From i In db.Tbl_StaffMasters
                                 Where i.Company_Code = _CompanyCode _
                                     And i.UserName = _UserName _
                                     And i.Billing_Counter = GblCounterName _
                                     Order By i.ID Descending Select i).FirstOrDefault
                ' Substitutes an empty entity when the user has no earlier row, so the reads of
                ' Closing_Amount and Sift_No below do not fail and the opening balance converts to
                ' 0.
                If lastUserEntry Is Nothing Then lastUserEntry = New Tbl_StaffMaster
                Dim newEntry = New Tbl_StaffMaster With {
                                            .Sr_No = If(lastEntry Is Nothing, 1, lastEntry.Sr_No + 1),
                                            .P_Date = Date.Now,
                                            .Billing_Counter = BillingCounter,
                                            .UserName = _UserName,
                                            .Type = ComboBoxEdit1.Text,
                                            .Amount = Convert.ToDouble(TextEdit3.Text),
                                            .Opening_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount)
                                            }
                ' Closing balance is the previous closing plus or minus the amount. For example,
                ' with 500 carried over, Deposit 120 gives 620 and WithDraw 120 gives 380. For
                ' Adjust, any direction other than "CR" is subtracted and stored as typed. A type
                ' outside these five leaves Cr_Dr and Closing_Amount unset.
                If ComboBoxEdit1.Text = "Adjust" Then
                    If ComboBoxEdit2.Text = "CR" Then
                        newEntry.Cr_Dr = ComboBoxEdit2.Text
                        newEntry.Closing_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount) + Convert.ToDouble(TextEdit3.Text)
                    Else
                        newEntry.Cr_Dr = ComboBoxEdit2.Text
                        newEntry.Closing_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                    End If
                ElseIf ComboBoxEdit1.Text = "WithDraw" Then
                    newEntry.Cr_Dr = "DR"
                    newEntry.Closing_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                ElseIf ComboBoxEdit1.Text = "Deposit" Then
                    newEntry.Cr_Dr = "CR"
                    newEntry.Closing_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount) + Convert.ToDouble(TextEdit3.Text)
                ElseIf ComboBoxEdit1.Text = "Cash Purchase" Then
                    newEntry.Cr_Dr = "DR"
                    newEntry.Closing_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                ElseIf ComboBoxEdit1.Text = "Cash Expense" Then
                    newEntry.Cr_Dr = "DR"
                    newEntry.Closing_Amount = Convert.ToDouble(lastUserEntry.Closing_Amount) - Convert.ToDouble(TextEdit3.Text)
                End If
                newEntry.Remark = TextEdit4.Text
                newEntry.Doc_No = ""
                newEntry.Company_Code = _CompanyCode
                ' The shift number is copied from the user's last row, so consecutive entries stay
                ' in the same shift.
                newEntry.Sift_No = lastUserEntry.Sift_No
                db.Tbl_StaffMasters.InsertOnSubmit(newEntry)
                ' The inputs are cleared only after SubmitChanges succeeds, so a failed save keeps
                ' what was typed for another try.
                db.SubmitChanges()
                Clear_StaffManage()
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage Submit" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The CR/DR selector is shown only for Adjust, because the other types fix the direction in
    ''' the submit handler.
    ''' </summary>
    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        Try
            If ComboBoxEdit1.Text = "Adjust" Then
                ComboBoxEdit2.Visible = True
            Else
                ComboBoxEdit2.Visible = False
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage ComboBox Select Change" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Opens a new-row PosReceipt through Child, exactly as BarButtonItem4_ItemClick does; this
    ''' method has no Handles clause of its own.
    ''' </summary>
    Private Sub btnReceipt_Click(sender As Object, e As EventArgs)
        Try
            Child(New PosReceipt(Mode.NewRow), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Filters the item tiles of the current layout to the pressed group; a tile with an empty
    ''' group name is ignored.
    ''' </summary>
    Private Sub TileView2_ItemPress(sender As Object, e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView2.ItemPress
        Try
            If GetRowValue(TileView2, colGroupName) <> "" Then
                Try
                    Dim groupName As String

                    Dim db As New DataClasses1DataContext
                    groupName = GetRowValue(TileView2, colGroupName)

                    ' When several groups in the company share the name, the one with the highest
                    ' id is used.
                    Dim GetGrp As Tbl_ItemGroup = (From i In db.Tbl_ItemGroups
                                                   Where i.GroupName = groupName _
                                                   And i.CompanyCode = _CompanyCode _
                                                   Order By i.id Descending Select i).FirstOrDefault
                    ' If no group matches, the item filter is left as it was.
                    If GetGrp IsNot Nothing Then
                        ' The layout-to-view mapping has to match CmbLayout_SelectedIndexChanged.
                        ' Only the view for the current layout gets the filter; the other views
                        ' keep their previous group filter until they are the active one on a
                        ' press.
                        If CmbLayout.Text = "LayOut2" Then
                            TileView3.Columns("Group").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(GetGrp.id)
                        ElseIf CmbLayout.Text = "LayOut3" Then
                            TileView4.Columns("Group").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(GetGrp.id)
                        ElseIf CmbLayout.Text = "LayOut4" Then
                            TileView5.Columns("Group").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(GetGrp.id)
                        Else
                            TileView1.Columns("Group").FilterInfo = New DevExpress.XtraGrid.Columns.ColumnFilterInfo(GetGrp.id)
                        End If
                    End If

                Catch ex As Exception
                    IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Filter" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Category" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Sorts all four item views together, so switching layouts later keeps the chosen order. Any
    ''' text other than Ascending or Descending removes the item-name sort.
    ''' </summary>
    Private Sub ComboBoxEdit3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbOrder.SelectedIndexChanged
        Try
            If CmbOrder.Text = "Ascending" Then
                TileView1.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                TileView3.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                TileView4.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                TileView5.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            ElseIf CmbOrder.Text = "Descending" Then
                TileView1.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                TileView3.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                TileView4.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                TileView5.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Else
                TileView1.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
                TileView3.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
                TileView4.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
                TileView5.Columns("Item Name").SortOrder = DevExpress.Data.ColumnSortOrder.None
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Order By Tileview" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Leaves exactly one of the four grids visible. Any layout text other than LayOut2, LayOut3 or
    ''' LayOut4 falls back to GridControl1, the same fallback used by the group filter.
    ''' </summary>
    Private Sub CmbLayout_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CmbLayout.SelectedIndexChanged
        Try
            If CmbLayout.Text = "LayOut2" Then
                GridControl6.Visible = True
                GridControl1.Visible = False
                GridControl7.Visible = False
                GridControl8.Visible = False
            ElseIf CmbLayout.Text = "LayOut3" Then
                GridControl7.Visible = True
                GridControl6.Visible = False
                GridControl1.Visible = False
                GridControl8.Visible = False
            ElseIf CmbLayout.Text = "LayOut4" Then
                GridControl8.Visible = True
                GridControl7.Visible = False
                GridControl6.Visible = False
                GridControl1.Visible = False
            Else
                GridControl1.Visible = True
                GridControl6.Visible = False
                GridControl7.Visible = False
                GridControl8.Visible = False
            End If
        Catch ex As Exception
            ' Errors here are logged under the same header as the sort handler.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Order By Tileview" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub


    ''' <summary>
    ''' Shows the parked-invoice panel with this company's Park rows and disables three panels while
    ''' it is open.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try
            Panel1.Visible = True
            ' The fill runs after Panel1 is made visible, so a fill failure leaves the panel shown
            ' but the other panels still enabled.
            ParkTableAdapter.Fill(DrateNex_OfficeDataSet.Park, _CompanyCode)
            Panel1.BringToFront()
            PanelControl3.Enabled = False
            PanelControl1.Enabled = False
            PanelControl12.Enabled = False
        Catch ex As Exception
            ' This handler logs only the exception message and the stack tail, not the full
            ' exception text.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Parkes Invoice" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Try
            ' Opens the staff ledger report screen through Child.
            Child(New StaffMasterRpt_Pos, False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Report" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Toggles the staff-manage panel. Opening it also brings it to the front, clears the inputs
    ''' and puts focus on the transaction type.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        Try
            If PnlStaffManage.Visible = True Then
                PnlStaffManage.Visible = False
            Else
                PnlStaffManage.BringToFront()
                PnlStaffManage.Visible = True
                Clear_StaffManage()
                ComboBoxEdit1.Focus()
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        Try
            Child(New PosReceipt(Mode.NewRow), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
