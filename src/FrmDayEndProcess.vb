' A WinForms dialog closes a billing counter's day. It takes the expected amount, lets the user
' type the counted close amount, and shows the difference when that field loses focus. Saving
' checks the adjust password, a numeric close amount and that today has no day-end row for this
' company and counter. It then writes a day-end row through the binding source and table adapter,
' and afterwards adds a ledger row through Save_StaffMaster. Both rows take the difference from
' the label text, so the label must already hold a number. Errors are appended to Setting\log.txt
' under the startup path.
Imports DevExpress.XtraEditors
Imports System.IO
Public Class FrmDayEndProcess
    Public Sub New(Amount As Double)
        InitializeComponent()
        txtAmount.Text = Amount.ToString()
    End Sub
    ''' <summary>
    ''' Adds an "Adjust" row to the staff cash ledger, taking its opening amount and shift from the
    ''' user's latest row. Returns False when the row could not be written.
    ''' </summary>
    Function Save_StaffMaster() As Boolean
        Try
            Dim Db As New DataClasses1DataContext()
            ' This is the latest ledger row for this user at this company and counter. It supplies
            ' the opening amount and shift number.
            Dim CountUser = (From i In Db.Tbl_StaffMasters
                                Where i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName
                                Order By i.ID Descending
                                Select i).FirstOrDefault

            ' Removing the bin\x86\Release suffix makes the counter file resolve from the project
            ' folder in that layout. Any other startup path is used unchanged.
            Dim StartupPath As String = Application.StartupPath.Replace("\bin\x86\Release", "")

            Dim counterFile As String = StartupPath & "\BillingCounter.txt"
            Dim CounterName As String = ""
            ' If the file is missing, CounterName stays empty and the new row gets an empty
            ' Billing_Counter. The queries above filter by GblCounterName instead.
            If File.Exists(StartupPath & "\BillingCounter.txt") Then
                Using reader As TextReader = New StreamReader(counterFile)
                    CounterName = reader.ReadLine()
                End Using
            End If
            '-------- Update Starting Balance ------------
            Dim LastCloseingBal = (From i In Db.Tbl_StaffMasters
                             Where i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName
                             Order By i.ID Descending
                             Select i).FirstOrDefault
            ' Cr_Dr compares the expected and counted amounts: expected 1000 and counted 1200
            ' gives CR, while equal amounts or counted 900 give DR. Closing_Amount is the parsed
            ' difference label, 200 in the first case.
            Dim Add_Staff As New Tbl_StaffMaster With
                {.Sr_No = If(LastCloseingBal IsNot Nothing, LastCloseingBal.Sr_No + 1, 1),
                 .P_Date = Date.Now,
                 .Billing_Counter = CounterName,
                 .UserName = _UserName,
                 .Type = "Adjust",
                 .Amount = Convert.ToDouble(txtCloseAmount.Text),
                 .Cr_Dr = If(Convert.ToDouble(txtAmount.Text) < Convert.ToDouble(txtCloseAmount.Text), "CR", "DR"),
                 .Closing_Amount = Convert.ToDouble(lblDiffAmt.Text),
                 .Opening_Amount = If(CountUser IsNot Nothing, Convert.ToDouble(CountUser.Closing_Amount), Nothing),
                 .Sift_No = If(CountUser IsNot Nothing, CountUser.Sift_No, Nothing),
                 .Remark = "Day End Process",
                 .Doc_No = "",
                 .Company_Code = _CompanyCode}
            Db.Tbl_StaffMasters.InsertOnSubmit(Add_Staff)
            Db.SubmitChanges()
            Return True
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---DAY END PROCESS SAVE STAFF ---" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Return False
        End Try
    End Function
    
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            Dim Obj_DbContext As New NewsDBMLDataContext()

            ' The entered password must match Adjust_Pwd on the login row whose id equals the
            ' current user name.
            Dim AdjustPwd = (From i In Obj_DbContext.TblLogins Where i.Adjust_Pwd = txtPassword.Text And i.id = _UserName Order By i.UserName Descending Select i).FirstOrDefault
            If AdjustPwd Is Nothing Then
                XtraMessageBox.Show("Password is incorrect!!!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' Only the close amount is checked here. The expected amount and difference label are
            ' parsed later, and a parse failure there lands in the catch block.
            If Not IsNumeric(txtCloseAmount.Text) Then
                XtraMessageBox.Show("Please Enter Close Amount.!!!!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Dim Db_Datacontext As New DataClasses1DataContext
            ' Now.Date drops the time, so this allows one day-end row per calendar day per company
            ' and counter.
            Dim Obj_Check = (From i In Db_Datacontext.DayEndProcesses Where i.DayEndDate = Now.Date And i.Company_ID = _CompanyCode And i.Counter_Name = GblCounterName Order By i.DayEndDate Descending Select i).FirstOrDefault
            If Obj_Check IsNot Nothing Then
                XtraMessageBox.Show("Today Exists record.!!!", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' AddNew makes a new current row, and the calls that follow fill its columns by name.
            DayEndProcessBindingSource.AddNew()
            SetCurrentRowValueViaBinding(DayEndProcessBindingSource, "Date", Now.Date)
            SetCurrentRowValueViaBinding(DayEndProcessBindingSource, "Amount", txtAmount.Text)
            SetCurrentRowValueViaBinding(DayEndProcessBindingSource, "Close_Amount", txtCloseAmount.Text)
            SetCurrentRowValueViaBinding(DayEndProcessBindingSource, "Diff_Amount", lblDiffAmt.Text)
            SetCurrentRowValueViaBinding(DayEndProcessBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(DayEndProcessBindingSource, "User_ID", _UserName)
            SetCurrentRowValueViaBinding(DayEndProcessBindingSource, "Company_ID", _CompanyCode)
            SetCurrentRowValueViaBinding(DayEndProcessBindingSource, "Time_Display", Date.Now)
            ' Validate and EndEdit push pending control edits into the DataTable. Without them,
            ' Update could send the row without its last values.
            Me.Validate()
            Me.DayEndProcessBindingSource.EndEdit()
            Me.DayEndProcessTableAdapter.Update(Me.DrateNex_OfficeDataSet.DayEndProcess)
            ' The ledger entry is posted only after the day-end row is written. If Update throws,
            ' this is skipped; if either fails, the form stays open.
            If Not Save_StaffMaster() Then Exit Sub
            Me.Close()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---DAY END PROCESS SAVE BTN---" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub FrmDayEndProcess_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Focus starts on the close amount, because leaving that field is what fills the
            ' difference label.
            txtCloseAmount.Focus()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---DAY END PROCESS LOAD EVENT---" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub txtCloseAmount_Leave(sender As Object, e As EventArgs) Handles txtCloseAmount.Leave
        Try
            ' The difference is counted minus expected, so 1200 - 1000 gives 200 and a shortfall
            ' gives a negative value. Non-numeric text throws, the error is logged, and the label
            ' keeps its previous text.
            lblDiffAmt.Text = Convert.ToDouble(txtCloseAmount.Text) - Convert.ToDouble(txtAmount.Text)
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "---DAY END PROCESS LEAVE EVENT---" + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

End Class
