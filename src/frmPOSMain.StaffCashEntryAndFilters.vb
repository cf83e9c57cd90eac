' Event handlers on the POS screen: they close the payment and detail panels, delete payment rows,
' reset the item tile filters, record a staff cash movement and filter item tiles by group. Every
' handler catches its exceptions and appends a tagged message and the tail of the stack trace to
' Setting\log.txt under the startup path, so a failure never reaches the user. The staff cash
' handler reads the latest ledger row for the user, derives the new closing balance from it and
' inserts one new row. The group tile handler chooses which tile view to filter from the current
' layout choice.
Imports System.ComponentModel
Imports System.IO
Imports System.Net.Sockets
Imports DevExpress.Office.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports System.Windows.Forms
Imports RestSharp
Imports WebSocket4Net
Imports JalteNix.IWR_WebService_Demo.WebService


Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Closing the payment option unbinds GridControl4, hides the panel and disables
    ''' SimpleButton15, so that button stays off until other code enables it again.
    ''' </summary>
    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Try
            GridControl4.DataSource = Nothing
            PnlPaymentOption.Visible = False
            SimpleButton15.Enabled = False
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Close" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' After the delete, the sum of the dtDetail Amount column is checked against the total in
    ''' LabelControl10. For example, with a total of 500 and rows of 200 and 300, deleting the 300
    ''' row leaves a sum of 200, so SimpleButton15 is disabled. This handler only ever disables the
    ''' button. If no rows remain, Compute returns DBNull, the conversion throws, and the error is
    ''' only logged.
    ''' </summary>
    Private Sub RBtnDelete_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles RBtnDelete.ButtonClick
        Try
            GridView6.DeleteSelectedRows()
            If Convert.ToDecimal(dtDetail.Compute("SUM(Amount)", "")) <> Convert.ToDecimal(LabelControl10.Text) Then
                SimpleButton15.Enabled = False
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS RBtnDelete_ButtonClick" & Environment.NewLine & ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Hides the detail panel and resets the form through Clear().
    ''' </summary>
    Private Sub SimpleButton16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton16.Click
        Try
            PnlDetail.Visible = False
            Clear()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Close Detail" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Clears the filters on TileView1 and TileView3 to TileView6, but not on the group view
    ''' TileView2. It then reloads both item sources for the current company.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Try
            TileView1.ActiveFilter.Clear()
            TileView3.ActiveFilter.Clear()
            TileView4.ActiveFilter.Clear()
            TileView5.ActiveFilter.Clear()
            TileView6.ActiveFilter.Clear()

            ItemTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Item, _CompanyCode)
            ' The XpoProvider prefix and the company parameter must be set before Fill, or the
            ' query runs with the old connection or value.
            Me.SqlDataSource2.Connection.ConnectionString = "XpoProvider=MSSqlServer;" + My.Settings.DrateNex_OfficeConnectionString
            Me.SqlDataSource2.Queries(0).Parameters(0).Value = _CompanyCode
            Me.SqlDataSource2.Fill()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Clear" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Saves one staff cash ledger row, and only when Validation() passes.
    ''' </summary>
    Private Sub SimpleButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton18.Click
        Try
            If Validation() = True Then
                Dim db As DataClasses1DataContext
                db = New DataClasses1DataContext
                ' Takes the newest row, by highest ID, for this user, company and GblCounterName.
                ' If there is none, the later reads of its Closing_Amount throw, the error is
                ' logged and nothing is inserted.
                Dim lastUserEntry = (From i In db.Tbl_StaffMasters Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).FirstOrDefault
                Dim BillingCounter As String
                ' The counter saved on the row is the first line of BillingCounter.txt in the
                ' startup folder with "\bin\x86\Release" removed, or an empty string if that file
                ' does not exist. The lookups above filter on GblCounterName instead.
                Dim path = Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt"
                BillingCounter = ""
                If System.IO.File.Exists(Application.StartupPath.Replace("\bin\x86\Release", "") & "\BillingCounter.txt") = True Then
                    Using reader As TextReader = New StreamReader(path)
                        BillingCounter = reader.ReadLine
                    End Using
                End If

                ' Same filter as above; this row is used only for the serial number.
                Dim lastEntry = (From i In db.Tbl_StaffMasters Where i.Company_Code = _CompanyCode And i.UserName = _UserName And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).FirstOrDefault
                ' An Adjust entry needs the adjust password of the TblLogins row whose id equals
                ' the user name. Otherwise a message is shown and the handler exits before
                ' anything is saved.
                If ComboBoxEdit1.Text = "Adjust" Then
                    Dim adjustLogin = (From i In New NewsDBMLDataContext().TblLogins Where i.Adjust_Pwd = txtPassword.Text And i.id = _UserName).OrderByDescending(Function(i) i.UserName).FirstOrDefault
                    If adjustLogin Is Nothing Then
                        MessageBox.Show("Password is incorrect")
                        Exit Sub
                    End If
                End If

                Dim newEntry As New Tbl_StaffMaster
                With newEntry
                    ' Serial numbers continue from the last row and start at 1 when there is none.
                    .Sr_No = If(lastEntry Is Nothing, 1, lastEntry.Sr_No + 1)
                    .P_Date = Date.Now
                    .Billing_Counter = BillingCounter
                    .UserName = _UserName
                    .Type = ComboBoxEdit1.Text
                    ' Text in TextEdit3 that is not numeric throws a FormatException, which is
                    ' only logged.
                    .Amount = Convert.ToDouble(TextEdit3.Text)
                    .Opening_Amount = Convert.ToDouble(CObj(lastUserEntry.Closing_Amount))
                    ' With a previous closing of 1000 and an amount of 250, Deposit gives 1250
                    ' (CR) and WithDraw, Cash Purchase and Cash Expense give 750 (DR). For Adjust,
                    ' CR in ComboBoxEdit2 adds the amount, any other value subtracts it, and that
                    ' value is stored as Cr_Dr. Any other type leaves Cr_Dr and Closing_Amount
                    ' unset.
                    If ComboBoxEdit1.Text = "Adjust" Then
                        If ComboBoxEdit2.Text = "CR" Then
                            .Cr_Dr = ComboBoxEdit2.Text
                            .Closing_Amount = Convert.ToDouble(CObj(lastUserEntry.Closing_Amount)) + Convert.ToDouble(TextEdit3.Text)
                        Else
                            .Cr_Dr = ComboBoxEdit2.Text
                            .Closing_Amount = Convert.ToDouble(CObj(lastUserEntry.Closing_Amount)) - Convert.ToDouble(TextEdit3.Text)
                        End If
                    ElseIf ComboBoxEdit1.Text = "WithDraw" Then
                        .Cr_Dr = "DR"
                        .Closing_Amount = Convert.ToDouble(CObj(lastUserEntry.Closing_Amount)) - Convert.ToDouble(TextEdit3.Text)
                    ElseIf ComboBoxEdit1.Text = "Deposit" Then
                        .Cr_Dr = "CR"
                        .Closing_Amount = Convert.ToDouble(CObj(lastUserEntry.Closing_Amount)) + Convert.ToDouble(TextEdit3.Text)
                    ElseIf ComboBoxEdit1.Text = "Cash Purchase" Then
                        .Cr_Dr = "DR"
                        .Closing_Amount = Convert.ToDouble(CObj(lastUserEntry.Closing_Amount)) - Convert.ToDouble(TextEdit3.Text)
                    ElseIf ComboBoxEdit1.Text = "Cash Expense" Then
                        .Cr_Dr = "DR"
                        .Closing_Amount = Convert.ToDouble(CObj(lastUserEntry.Closing_Amount)) - Convert.ToDouble(TextEdit3.Text)
                    End If
                    .Remark = TextEdit4.Text
                    .Doc_No = ""
                    .Company_Code = _CompanyCode
                    ' The shift number is carried over from the previous row of this user.
                    .Sift_No = lastUserEntry.Sift_No
                End With
                ' The form is cleared only after SubmitChanges succeeds, so a failed save keeps
                ' the entered values.
                db.Tbl_StaffMasters.InsertOnSubmit(newEntry)
                db.SubmitChanges()
                Clear_StaffManage()
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage Submit" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' The CR/DR selector is relevant only to Adjust entries, so it is shown only for them.
    ''' </summary>
    Private Sub ComboBoxEdit1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        Try
            If ComboBoxEdit1.Text = "Adjust" Then
                ComboBoxEdit2.Visible = True
            Else
                ComboBoxEdit2.Visible = False
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Staff Manage ComboBox Select Change" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Opens a new receipt through Child in NewRow mode, passing False.
    ''' </summary>
    Private Sub btnReceipt_Click(sender As Object, e As EventArgs)
        Try
            Child(New PosReceipt(Mode.NewRow), False)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt " & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Pressing a group tile filters the item tiles of the active layout by that group's id.
    ''' </summary>
    Private Sub TileView2_ItemPress(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Tile.TileViewItemClickEventArgs) Handles TileView2.ItemPress
        Try
            ' A tile with an empty group name changes nothing.
            If GetRowValue(TileView2, colGroupName) <> "" Then

                Try
                    Dim db As New DataClasses1DataContext
                    Dim groupName As String = CStr(GetRowValue(TileView2, colGroupName))
                    ' The name is resolved to the newest Tbl_ItemGroups row for the company. If
                    ' nothing matches, the filters stay as they are.
                    Dim itemGroup = (From i In db.Tbl_ItemGroups Where i.GroupName = groupName And i.CompanyCode = _CompanyCode).OrderByDescending(Function(i) i.id).FirstOrDefault
                    If itemGroup Is Nothing = False Then
                        ' LayOut2 uses TileView3, LayOut3 uses TileView4, LayOut4 uses TileView5,
                        ' and any other text falls back to TileView1.
                        If CmbLayout.Text = "LayOut2" Then
                            TileView3.Columns("Group").FilterInfo = (New DevExpress.XtraGrid.Columns.ColumnFilterInfo(itemGroup.id))
                        ElseIf CmbLayout.Text = "LayOut3" Then
                            TileView4.Columns("Group").FilterInfo = (New DevExpress.XtraGrid.Columns.ColumnFilterInfo(itemGroup.id))
                        ElseIf CmbLayout.Text = "LayOut4" Then
                            TileView5.Columns("Group").FilterInfo = (New DevExpress.XtraGrid.Columns.ColumnFilterInfo(itemGroup.id))
                        Else
                            TileView1.Columns("Group").FilterInfo = (New DevExpress.XtraGrid.Columns.ColumnFilterInfo(itemGroup.id))
                        End If
                    End If
                Catch ex As Exception
                    ' Lookup and filter errors are logged under "POS Filter", and errors in
                    ' reading the row are logged under "POS Category".
                    IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Filter" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                End Try
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Category" & Environment.NewLine & ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
