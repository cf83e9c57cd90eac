' Records a point-of-sale receipt paid by a customer. In new mode, the constructor loads the
' company, bank and customer lists, adds a receipt row, stamps the date and draws a receipt number
' from the company's counter. Saving, by the button or Ctrl+S, writes the company counter, then
' the receipt, then a customer ledger row, an optional bank ledger row and, for cash, a staff
' counter row, before printing and closing. Each ledger balance is a running total: a new row
' takes the newest row's closing balance for the same key and company and adds the amount.
Imports System.IO
Imports DevExpress.XtraReports.UI
Public Class PosReceipt
    ''' <summary>
    ''' The mode given at construction. It decides whether the constructor prepares a new row,
    ''' whether validation is needed on save and whether ledger rows get their values filled.
    ''' </summary>
    Dim gmode As Mode
    Dim OldValue As Double = 0
    Sub New(ByVal Mode As Mode)
        gmode = Mode
        InitializeComponent()
        Select Case Mode
            Case Mode.NewRow
                ' The company row must be loaded before GETCODE runs, because GETCODE reads "New
                ' Receipt Last" from the current company row.
                CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
                BanksTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Banks, _CompanyCode)
                BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                ' AddNew makes the new receipt the current row, so the two value sets below write
                ' into it.
                ReceiptBindingSource.AddNew()
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "[Date]", Now)
                ' GETCODE also raises the company counter, but only in memory. The counter reaches
                ' the database when the save button updates the Company table.
                SetCurrentRowValueViaBinding(ReceiptBindingSource, "Receipt Number", GETCODE())

        End Select
    End Sub
    ''' <summary>
    ''' Builds a zero-padded number from _InvoiceLength zeros used as a custom format. With a length
    ''' of 4 and a last number of 41, the format "{0:0000}" gives "0042", and _NewReceiptPrefix is
    ''' put in front. A number wider than the padding is kept whole, so 12345 stays 12345.
    ''' </summary>
    Function GETCODE() As Object
        Dim ZERO As New System.Text.StringBuilder
        For I = 1 To _InvoiceLength
            ZERO.Append("0")
        Next
        ' Val reads only the leading numeric part. An empty or non-numeric counter counts as 0, so
        ' the first code gets number 1.
        Dim LastNumber As Integer = CInt(Val(GetCurrentRowValueViaBinding(Me.CompanyBindingSource, "New Receipt Last")))
        SetCurrentRowValueViaBinding(Me.CompanyBindingSource, "New Receipt Last", LastNumber + 1)
        Return _NewReceiptPrefix & String.Format("{0:" & ZERO.ToString & "}", LastNumber + 1)
    End Function

    ''' <summary>
    ''' The bank picker's layout item can be used only while the box is ticked.
    ''' </summary>
    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            LayoutControlItem3.Enabled = True
        Else
            LayoutControlItem3.Enabled = False
        End If
    End Sub

    Private Sub CheckEdit1_MouseHover(sender As Object, e As EventArgs) Handles CheckEdit1.MouseHover
        FlyHelp(CheckEdit1, FlyOutMode.ViaControll, DevExpress.Utils.BeakPanelBeakLocation.Right, "If this amount comes in bank directly," & vbNewLine & "then select bank also")
    End Sub

    ''' <summary>
    ''' Adds a cash-receipt row to the staff counter table. Its serial number continues from the
    ''' company's newest row, while its closing amount continues from this user's newest row in the
    ''' company. The serial therefore runs company-wide and the balance runs per user.
    ''' </summary>
    Private Sub Save_StaffMaster()
        Try

            Dim db As New DataClasses1DataContext
            Dim OPReport As String = ""
            Dim lastUserEntry = db.Tbl_StaffMasters.Where(Function(i) i.UserName = _UserName And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
            ' Removing the release output path makes the counter file be looked for in the project
            ' folder when the program runs from there, and in the start-up folder otherwise.
            Dim appFolder As String = System.Windows.Forms.Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim fileName As String = appFolder & "\BillingCounter.txt"
            Dim BillingCounter As String = ""
            ' Only the file's first line is used as the counter name. A missing file leaves the
            ' name empty.
            If File.Exists(appFolder & "\BillingCounter.txt") Then
                Using reader As TextReader = New StreamReader(fileName)
                    BillingCounter = reader.ReadLine()
                End Using
            End If
            Dim lastEntry = db.Tbl_StaffMasters.Where(Function(i) i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
            Dim staffEntry As New Tbl_StaffMaster
            With staffEntry
                If lastEntry IsNot Nothing Then
                    .Sr_No = lastEntry.Sr_No + 1
                Else
                    .Sr_No = 1
                End If
                .P_Date = System.DateTime.Now
                .Billing_Counter = BillingCounter
                .UserName = _UserName
                .Type = "Cash Receipt"
                .Amount = Convert.ToDouble(AmountSpinEdit.Text)
                .Cr_Dr = "CR"
                ' Cash taken in adds to the counter, for example 1000 + 250 = 1250.
                .Closing_Amount = If(lastUserEntry IsNot Nothing, Convert.ToDouble(lastUserEntry.Closing_Amount), 0) + Convert.ToDouble(AmountSpinEdit.Text)
                .Remark = AmountSpinEdit.Text & "Cash Receipt"
                .Doc_No = GetCurrentRowValueViaBinding(Me.ReceiptBindingSource, "Receipt Number")
                .Company_Code = _CompanyCode
            End With
            db.Tbl_StaffMasters.InsertOnSubmit(staffEntry)
            db.SubmitChanges()

        Catch ex As Exception

            ' The error is logged and shown but not rethrown, so the caller goes on to print the
            ' receipt.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "POS Staff Manage Submit" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Builds the receipt report for the given number and sends it straight to the printer with no
    ''' status dialog. A print failure is only logged, and the user is then offered a preview.
    ''' </summary>
    Function Reporting(ByVal id As String)
        Try
            WaitStart()
            Dim rpt As Object = New XtraReport1(id)
            Dim Pt As New ReportPrintTool(rpt)
            WaitStop()
            Try
                Pt.PrintingSystem.ShowPrintStatusDialog = False
                ' CreateDocument(False) builds the pages synchronously, so they exist before Print
                ' is called.
                rpt.CreateDocument(False)
                Pt.Print()
            Catch ex As Exception
                File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Pos Reprot Print" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            End Try
            If Question("Do you want to show printed report") Then
                Pt.ShowPreviewDialog()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Pos Reprot" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Function
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Delete mode skips validation and saves whatever values are bound.
        If DxValidationProvider1.Validate() = True Or gmode = Mode.DeleteRow Then
            WaitStart()
            ' A bank picked and then unticked is not kept on a new receipt, so a later edit or
            ' delete adjusts no bank that was never credited.
            If gmode = Mode.NewRow AndAlso Not CheckEdit1.Checked Then SetCurrentRowValueViaBinding(ReceiptBindingSource, "Account Name", DBNull.Value)
            ' The company code, counter and user are stamped on every save, replacing anything
            ' bound to those fields.
            SetCurrentRowValueViaBinding(Me.ReceiptBindingSource, "Company Code", _CompanyCode)
            SetCurrentRowValueViaBinding(Me.ReceiptBindingSource, "Counter_Name", GblCounterName)
            SetCurrentRowValueViaBinding(Me.ReceiptBindingSource, "User_ID", _UserName)
            Try
                ' The company counter is saved first. A failure here is shown and logged, but the
                ' receipt save below still runs.
                Me.Validate()
                Me.CompanyBindingSource.EndEdit()
                Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
            Catch ex As Exception
                ErrorMessage(ex)
                System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt Company Update" & Environment.NewLine & ex.ToString())
            End Try
            Try
                Me.Validate()
                Me.ReceiptBindingSource.EndEdit()
                Me.ReceiptTableAdapter.Update(Me.DrateNex_OfficeDataSet.Receipt)
            Catch ex As Exception
                ErrorMessage(ex)
                System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS Receipt Button" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
                ' When the receipt fails to save, the wait indicator stops and the form stays
                ' open, so the save can be tried again.
                WaitStop()
                Exit Sub
            End Try
            ' The ledger rows are written only once the receipt row has saved, so a failed save can
            ' be tried again without posting twice. They read "Receipt Number" from the saved row.
            BusinessLedger()
            BankLedger()
            ' A staff counter row is written only when the payment mode text is exactly "Cash".
            If ImageComboBoxEdit1.Text = "Cash" Then
                Save_StaffMaster()
            End If
            ' The receipt number read back from the saved row selects the report to print.
            Dim Name = GetCurrentRowValueViaBinding(Me.ReceiptBindingSource, "Receipt Number")
            Reporting(Name)
            Me.Close()

        End If
    End Sub
    ''' <summary>
    ''' Credits the chosen bank's ledger. Nothing is written when the bank has no earlier ledger row
    ''' for this company, because the closing balance is built from that row. For example, a closing
    ''' balance of 10000 plus 1500 gives 11500.
    ''' </summary>
    Sub BankLedger()
        ' This runs when a bank value is set and, for a new receipt, the check box is ticked.
        If Not IsDBNull(LookUpEdit2.EditValue) AndAlso (CheckEdit1.Checked OrElse gmode <> Mode.NewRow) Then
            Dim db = New DataClasses1DataContext
            Dim lastEntry = db.Bank_Balance_Ledgers.Where(Function(i) i.identy = Val(LookUpEdit2.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
            If lastEntry IsNot Nothing Then
                Dim ledgerEntry As New Bank_Balance_Ledger
                If gmode = Mode.NewRow Then
                    ledgerEntry.Date = DateDateEdit.DateTime
                    ledgerEntry.Type = "Payment"
                    ledgerEntry.note = AmountSpinEdit.Text.ToString & " Rupees Credit Added"
                    ledgerEntry.Doc_No = GetCurrentRowValueViaBinding(Me.ReceiptBindingSource, "Receipt Number")
                    ledgerEntry.Company_Code = _CompanyCode
                    ledgerEntry.identy = Val(LookUpEdit2.EditValue)
                    ledgerEntry.Credit = Val(AmountSpinEdit.EditValue)
                    ledgerEntry.Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + Val(AmountSpinEdit.EditValue)
                End If
                db.Bank_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                db.SubmitChanges()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Credits the chosen customer's ledger. Unlike the bank ledger, it writes a row even when the
    ''' customer has no earlier one.
    ''' </summary>
    Private Sub BusinessLedger()
        Dim db = New DataClasses1DataContext
        ' The closing balance is the newest closing (0 for a customer without ledger rows) plus the
        ' amount, for example 500 + 200 = 700.
        Dim lastEntry = db.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
        Dim ledgerEntry As New Business_Balance_Ledger
        If gmode = Mode.NewRow Then
            ledgerEntry.Date = DateDateEdit.DateTime
            ledgerEntry.Type = "Payment"
            ledgerEntry.Note = AmountSpinEdit.Text.ToString & " Rupees credit added"
            ledgerEntry.Doc_No = GetCurrentRowValueViaBinding(Me.ReceiptBindingSource, "Receipt Number")
            ledgerEntry.Company_Code = _CompanyCode
            ledgerEntry.Identy = Val(LookUpEdit1.EditValue)
            ledgerEntry.Credit = Val(AmountSpinEdit.EditValue)
            ledgerEntry.Closing_Balance = If(lastEntry IsNot Nothing, Convert.ToDouble(lastEntry.Closing_Balance), 0) + Val(AmountSpinEdit.EditValue)
        End If
        db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
        db.SubmitChanges()
    End Sub

    Private Sub New_Receipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shows the chosen customer's current running balance. Any error, such as a value that cannot
    ''' be compared, is swallowed, and the label keeps its previous text.
    ''' </summary>
    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged
        Try
            ' A value of zero means no customer is chosen, and the label is left unchanged.
            If LookUpEdit1.EditValue <> 0 Then

                Dim db = New DataClasses1DataContext
                Dim lastEntry = db.Business_Balance_Ledgers.Where(Function(i) i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode).OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault
                If lastEntry Is Nothing Then
                    LblPayment.Text = "0.00"
                Else
                    LblPayment.Text = Convert.ToDouble(lastEntry.Closing_Balance)

                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Ctrl+S runs the same save path as the button, including validation. Ctrl+X closes the form
    ''' without saving.
    ''' </summary>
    Private Sub PosReceipt_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control = True AndAlso e.KeyCode = Windows.Forms.Keys.S Then
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control = True AndAlso e.KeyCode = Windows.Forms.Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "Pos Receipt MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
