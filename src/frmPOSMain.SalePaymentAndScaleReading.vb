' Records the money side of a completed sale, works out the net amount payable and reads steady
' values from a weighing scale. gettingoverallvalues writes the net total into LabelControl10, and
' Save_StaffMaster and Save_PaymentOption both read that label as the sale amount, so the label
' must be current before either save runs. Both save methods take the document number from the
' same Invoice_ID rule. The belvivex methods look up an item by filtering a tile view and firing
' its item click. serialtohere polls the scale text shared under readLock, and the small handlers
' at the end copy values onto controls or fields.
Imports DevExpress.XtraEditors
Imports Bunifu
Imports System.Drawing.Imaging

Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Adds a "BUY"/"CR" row to the staff ledger, but only for Cash payments. The new opening
    ''' amount is the user's last closing amount, and the label amount is added to it. For example,
    ''' a previous closing of 500 and a sale of 120 give an opening of 500 and a closing of 620.
    ''' </summary>
    Sub Save_StaffMaster()

        Try

            Dim db As New DataClasses1DataContext

            ' The opening balance comes from this user's latest row on this counter. If there is
            ' none, the opening amount starts at zero.
            Dim q = db.Tbl_StaffMasters.Where(Function(i) i.UserName = _UserName And i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault

            ' When the program runs from the bin\x86\Release folder, that folder is stripped off
            ' so the counter file is read from the project folder. Any other startup path is left
            ' unchanged.
            Dim exPath = Application.StartupPath.Replace("\bin\x86\Release", "")
            Dim gFilename As String = exPath & "\BillingCounter.txt"
            Dim data_No As String = ""

            ' Only the first line of BillingCounter.txt is used. If the file is missing, data_No
            ' stays "" and the row is stored with that value as its Billing_Counter.
            If IO.File.Exists(exPath & "\BillingCounter.txt") Then
                Using reader As IO.TextReader = New IO.StreamReader(gFilename)
                    data_No = reader.ReadLine()
                End Using
            End If

            ' Unlike q, this lookup ignores the user, so Sr_No runs in sequence per company and
            ' counter across all users.
            Dim StaffLedger = db.Tbl_StaffMasters.Where(Function(i) i.Company_Code = _CompanyCode And i.Billing_Counter = GblCounterName).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault
            Dim objStaffLedger As New Tbl_StaffMaster

            If RadioGroup2.Text = "Cash" Then
                objStaffLedger.Sr_No = If(Not StaffLedger Is Nothing, StaffLedger.Sr_No + 1, 1)
                objStaffLedger.P_Date = Date.Now
                objStaffLedger.Billing_Counter = data_No
                objStaffLedger.UserName = _UserName
                objStaffLedger.Type = "BUY"
                ' Amount and Closing_Amount convert the label text implicitly. Text that is not
                ' numeric throws, the error is logged and no row is saved.
                objStaffLedger.Amount = LabelControl10.Text
                objStaffLedger.Cr_Dr = "CR"
                objStaffLedger.Opening_Amount = If(q Is Nothing, 0, q.Closing_Amount)
                objStaffLedger.Closing_Amount = If(q Is Nothing, 0, q.Closing_Amount) + LabelControl10.Text
                If q IsNot Nothing Then objStaffLedger.Sift_No = q.Sift_No
                objStaffLedger.Remark = ""

                ' When Invoice_ID is empty, the document number is read from the current row of
                ' SaleInvoiceBindingSource. The same choice is repeated for every document number
                ' in this file.
                If Invoice_ID.ToString = "" Then
                    objStaffLedger.Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                Else
                    ' The text of zeroPattern is the numeric format, e.g. with "0000" an ID of 42 becomes
                    ' the prefix followed by "0042".
                    objStaffLedger.Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID)
                End If


                objStaffLedger.Company_Code = _CompanyCode
                db.Tbl_StaffMasters.InsertOnSubmit(objStaffLedger)
                db.SubmitChanges()
            End If
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "---Pos Save Staff Master---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Writes a payment row for every pay type, with PayType upper-cased. If a customer is selected
    ''' and the type is not "ON A/C", it also writes a credit to the customer's balance ledger and a
    ''' receipt.
    ''' </summary>
    Sub Save_PaymentOption()

        Try
            Dim db As New DataClasses1DataContext


            Dim PaymentOption As New tblPaymentOption

            With PaymentOption

                .Company_Code = _CompanyCode
                .User_ID = _UserName
                .Amount = LabelControl10.Text
                .PayType = RadioGroup2.Text.ToString.ToUpper
                .Detail = ""
                .Tra_ID = ""

                If Invoice_ID.ToString = "" Then
                    .Invoice_ID = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                Else
                    .Invoice_ID = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID)
                End If

                .Counter_Name = GblCounterName
                db.tblPaymentOptions.InsertOnSubmit(PaymentOption)
                ' This commit is separate from the later inserts, so the payment row stays saved
                ' even if the ledger or receipt step fails and is only logged.
                db.SubmitChanges()
            End With

            ' An empty or Nothing customer selection skips the balance ledger and the receipt.
            If LookUpEdit1.EditValue IsNot Nothing AndAlso LookUpEdit1.EditValue.ToString <> "" Then

                ' Picks the customer's latest ledger row by descending id, matching Identy
                ' numerically against the lookup value.
                Dim objBussinessLastBalance As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where CDbl(i.Identy) = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                ' A customer with no earlier ledger row gets no credit entry, yet the receipt
                ' below is still written, because that block sits outside this check.
                If Not objBussinessLastBalance Is Nothing Then

                    Dim objBussinessTransaction As Business_Balance_Ledger


                    ' This test is case-sensitive against the radio text, whereas PayType above
                    ' stores the upper-cased form.
                    If RadioGroup2.Text <> "ON A/C" Then
                        objBussinessTransaction = New Business_Balance_Ledger
                        With objBussinessTransaction
                            .Date = (Date.Now)
                            .Type = "Sale Item"
                            .Note = CDbl(LabelControl10.Text).ToString & "Ruppes Credit added"
                            If Invoice_ID.ToString = "" Then
                                .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                            Else
                                .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID)
                            End If

                            .Company_Code = _CompanyCode
                            .Identy = Val(LookUpEdit1.EditValue)
                            .Credit = LabelControl10.Text
                            ' Running balance: a last closing of 1000 plus a sale of 250 gives
                            ' 1250.
                            .Closing_Balance = objBussinessLastBalance.Closing_Balance + LabelControl10.Text
                        End With
                        db.Business_Balance_Ledgers.InsertOnSubmit(objBussinessTransaction)
                        db.SubmitChanges()
                    End If
                End If

                Dim Receipt As tblReceipt


                If RadioGroup2.Text <> "ON A/C" Then
                    Receipt = New tblReceipt
                    With Receipt
                        .BusinessName = Val(LookUpEdit1.EditValue)
                        .Date = (Date.Now)
                        .Amount = LabelControl10.Text
                        .PaymentMethod = RadioGroup2.Text.ToString
                        .CompanyCode = _CompanyCode
                        ' The receipt number comes from GETCODE_Receipt each time a receipt is
                        ' built.
                        .ReceiptNumber = GETCODE_Receipt()
                        .Counter_Name = GblCounterName
                        .User_ID = _UserName

                        If Invoice_ID.ToString = "" Then
                            .Invoice_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                        Else
                            .Invoice_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID)
                        End If

                    End With

                    db.tblReceipts.InsertOnSubmit(Receipt)
                    db.SubmitChanges()
                End If
            End If

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "---Pos Save_PaymentOption---" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    ''' <summary>
    ''' Computes the net amount as invoice amount (LabelControl8) minus overall discount
    ''' (LabelControl12). Any label that fails to parse counts as 0. The result goes to
    ''' LabelControl10, and its round-off digits go to the bound invoice row.
    ''' </summary>
    Sub gettingoverallvalues()

        Try

            Dim totalDiscount As Object
            Dim invoiceAmount As Object
            Dim overallDiscount As Object

            Try
                totalDiscount = Convert.ToDouble(LabelControl6.Text)
            Catch ex As Exception
                totalDiscount = 0
            End Try
            Try
                invoiceAmount = Convert.ToDouble(LabelControl8.Text)
            Catch ex As Exception
                invoiceAmount = 0
            End Try

            Try
                overallDiscount = Convert.ToDouble(LabelControl12.Text)
            Catch ex As Exception
                overallDiscount = 0
            End Try

            ' Forces at least a decimal point into the text. For example, 150 minus 0.25 shows
            ' "149.75", while 150 minus 0 shows "150.00".
            LabelControl10.Text = IIf(((invoiceAmount - overallDiscount).ToString.Contains(".")), (invoiceAmount - overallDiscount).ToString, (invoiceAmount - overallDiscount).ToString & ".00")

            Try

                ' The two digits after the point become the round-off, e.g. "149.75" gives 75.
                ' With one decimal digit, as in "149.5", a zero is appended first, giving 50.
                Dim roundUpValue As String = (LabelControl10.Text & "0").Substring(LabelControl10.Text.IndexOf(".") + 1, 2)
                ' The round-off is written to the current row of SaleInvoiceBindingSource. Any
                ' failure here, such as text without a point, is ignored.
                SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "RoundUpValue", Convert.ToInt32(roundUpValue))
            Catch ex As Exception
            End Try

            ' If this integer conversion fails, the error is swallowed and LabelControl10 keeps
            ' the decimal text set above.
            Try
                LabelControl10.Text = Convert.ToInt32(IIf(((invoiceAmount - overallDiscount).ToString.Contains(".")), (invoiceAmount - overallDiscount).ToString, (invoiceAmount - overallDiscount).ToString & ".00")).ToString
            Catch ex As Exception
            End Try

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS GETTINGOVERALLVALUES" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Filters TileView1 to ids that start with the id focused in GridLookUpEdit1, then runs the
    ''' item click handler while that filter is active. Afterwards it clears TextEdit2 for the next
    ''' entry.
    ''' </summary>
    Sub belvivex()

        Try

            Dim str As String = TileView1.ActiveFilterString
            ' The focused id is placed into the filter text as it stands, without quotes.
            TileView1.ActiveFilterString = "StartsWith([id], " & GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString & ")"

            If TileView1.DataRowCount = 0 Then

                Msg("First enter search criteria")

            Else

                TileView1_ItemClick(Nothing, Nothing)
                TextEdit2.Text = ""
                TextEdit2.Focus()

            End If
            ' The saved filter is put back in both branches. If an exception is thrown after the
            ' filter is set, the temporary filter stays in place.
            TileView1.ActiveFilterString = str

        Catch ex As Exception

            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS BELVIVEX" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try

    End Sub

    Sub belvivex1()
        Try

            Dim str As String = TileView3.ActiveFilterString
            ' Same steps as belvivex, applied to TileView3.
            TileView3.ActiveFilterString = "StartsWith([id], " & GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString & ")"

            If TileView3.DataRowCount = 0 Then

                Msg("First enter search criteria")

            Else

                TileView3_ItemClick(Nothing, Nothing)
                TextEdit2.Text = ""
                TextEdit2.Focus()

            End If
            TileView3.ActiveFilterString = str

        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS BELVIVEX1" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Sub belvivex2()
        Try

            Dim str As String = TileView4.ActiveFilterString
            ' Same steps as belvivex, applied to TileView4.
            TileView4.ActiveFilterString = "StartsWith([id], " & GridLookUpEdit1.Properties.View.GetFocusedRowCellValue("id").ToString & ")"

            If TileView4.DataRowCount = 0 Then

                Msg("First enter search criteria")

            Else

                TileView4_ItemClick(Nothing, Nothing)
                TextEdit2.Text = ""
                TextEdit2.Focus()

            End If
            TileView4.ActiveFilterString = str

        Catch ex As Exception

            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & "POS BELVIVEX2" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    ''' <summary>
    ''' Holds gno for the whole polling loop and reads the shared lastString under readLock on each
    ''' pass. It returns once six readings in a row have an equal first and sixth value. The return
    ''' type is Object.
    ''' </summary>
    Private Function serialtohere()
        Try
            Dim readings(6) As Integer
            Dim readingIndex As Integer = -1

            ' Only one caller at a time can poll the scale, because the loop runs inside this
            ' lock.
            SyncLock gno
                While True

                    Try
                        Dim lastString As String = "0"


                        SyncLock readLock
                            lastString = Me.lastString.Trim
                        End SyncLock

                        ' An empty reading ends the call at once. The inner and outer handlers
                        ' turn it into a logged "No" exception.
                        If lastString = "" Then
                            Throw New Exception("No")
                        End If

                        readingIndex += 1
                        Dim CheckIntString As Double = 0
                        If Double.TryParse(lastString.Trim, CheckIntString) Then
                            ' readings holds Integers, so numeric text is converted to an Integer
                            ' when stored. Text that is not numeric is stored as 0.
                            readings(readingIndex) = lastString.Trim
                        Else
                            readings(readingIndex) = 0
                        End If

                        ' Fires after the sixth reading (index 5). Only the first and sixth are
                        ' compared. For example, 12, 12, 13, 12, 12, 12 passes, while 12 … 14
                        ' clears all six and starts again.
                        If readingIndex > 4 Then

                            If readings(0) = readings(5) Then
                                ' When CheckEdit4 is checked, the latest raw text is returned with
                                ' any decimals. Otherwise the first reading is returned as an
                                ' Integer.
                                If CheckEdit4.Checked Then
                                    Return lastString.Trim
                                Else
                                    Return readings(0)
                                End If
                            Else
                                readings(0) = 0
                                readings(1) = 0
                                readings(2) = 0
                                readings(3) = 0
                                readings(4) = 0
                                readings(5) = 0
                                readingIndex = -1
                            End If
                        End If
                    Catch ex As Exception
                        ' Every failure inside the loop, including an overflow when storing a
                        ' reading, reaches the caller as the same "No" message.
                        Throw New Exception("No")
                    End Try


                End While
            End SyncLock


        Catch ex As Exception

            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\" & "log.txt", Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw New Exception("No")
        End Try

    End Function

    Private Sub GetExceptionHandler(ByVal Msg As String)
        lblExceptoin.Text = Msg

    End Sub

    ''' <summary>
    ''' Any text other than "Red" shows the green image.
    ''' </summary>
    Private Sub update_ImageHandler(ByVal ImgText As String)
        If ImgText = "Red" Then
            PicRgOff.Image = My.Resources.Resources.Red
        Else
            PicRgOff.Image = My.Resources.Resources.Green
        End If
    End Sub

    Private Sub update_RgOffImgHandlerGet(ByVal ImgText As Image)
        PictureBox3.Image = ImgText
    End Sub

    Private Sub update_RgOffImgHandlerItemName(ByVal ImgText As String, ByVal Extraname As String)
        lblItemName.Text = ImgText
        LblExtraname.Text = Extraname
    End Sub

    Private Sub update_RgOffImgHandlerDiffTime(ByVal stratdate As Date, ByVal Enddate As Date)
        ' The label shows the text that dateDiff returns for the two dates.
        lblTimeDiff.Text = dateDiff(stratdate, Enddate)
    End Sub
    ''' <summary>
    ''' The PictureBox passed in is kept in cropIamge, and cropIamgeT receives one the same way
    ''' below.
    ''' </summary>
    Private Sub update_RgOffImgHandler(ByVal ImgText As PictureBox)
        cropIamge = ImgText
    End Sub
    Private Sub update_RgOffImgHandlerT(ByVal ImgText As PictureBox)
        cropIamgeT = ImgText
    End Sub

End Class
