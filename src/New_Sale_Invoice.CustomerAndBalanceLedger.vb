' Handles customer selection on the sale invoice form and records balance ledger entries for that
' customer. When the customer lookup changes, the handler reads columns of the selected row
' through LookUpColumn. It fills the address boxes and enables two bar buttons when Role or GST
' Tin has a value. It shows either the IGST columns or the SGST/CGST columns, copies GST Tin and
' Role into the current invoice row, and shows the customer's latest closing balance.
' Linq_Management_ForNew adds a ledger row when the invoice total differs from OldValue.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.Linq.SqlClient
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Partial Public Class New_Sale_Invoice
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String

        Try
            Dim lkp As LookUpEdit = CType(sender, LookUpEdit)
            ' Finds the lookup's data-source row for the current EditValue, treats it as a
            ' DataRowView and reads the named column.
            Return CType(lkp.Properties.GetDataSourceRowByKeyValue(lkp.EditValue), DataRowView)(Field)


        Catch ex As Exception
            ' Any failure, such as having no matching row, gives an empty string, so callers treat
            ' "" as "no value".
            Return ""
        End Try

    End Function

    Private Sub TextEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles TextEdit2.EditValueChanged

        TextEdit4.Text = LookUpColumn(sender, "Address")
        TextEdit3.Text = LookUpColumn(sender, "Address")
        BarButtonItem3.Tag = LookUpColumn(sender, "Role")
        ' The Tag holds the customer's Role, and the button is enabled only when that value is
        ' non-empty.
        If BarButtonItem3.Tag <> "" Then
            BarButtonItem3.Enabled = True
        Else
            BarButtonItem3.Enabled = False
        End If

        BarButtonItem2.Tag = LookUpColumn(sender, "GST Tin")
        If BarButtonItem2.Tag <> "" Then
            BarButtonItem2.Enabled = True
        Else
            BarButtonItem2.Enabled = False
        End If


        ' A customer in the company's own state gets the SGST and CGST columns. Any other state,
        ' including an empty one, gets IGST.
        If LookUpColumn(sender, "State") = _CompanyState Then

            colIGST.Visible = False
            colIGSTAmt_.Visible = False

            colSGST.Visible = True
            colSGSTAmt_.Visible = True
            colCGST.Visible = True
            colCGSTAmt_.Visible = True
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Hidden", "You're going to sale item to same country")
            End If

        Else

            colIGST.Visible = True
            colIGSTAmt_.Visible = True

            colSGST.Visible = False
            colSGSTAmt_.Visible = False
            colCGST.Visible = False
            colCGSTAmt_.Visible = False
            If TextEdit2.Text <> "" Then
                alert(Me, "IGST Visible", "You're going to sale item to different country")
            End If

        End If
        ' Copies the selected customer's GST Tin and Role into the current invoice row so they are
        ' saved with the invoice.
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
        SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))
        If TextEdit2.Text <> "" Then
            RibbonControl1.ApplicationDocumentCaption = LookUpColumn(sender, "State")
        Else
            RibbonControl1.ApplicationDocumentCaption = ""
        End If

        If TextEdit2.Text <> "" Then
            Dim db = New DataClasses1DataContext
            ' Takes the newest unfrozen entry, by highest id, for this customer and company. Val
            ' turns a non-numeric EditValue into 0.
            Dim lastEntry As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where (i.Identy = Val(TextEdit2.EditValue)) And i.Company_Code = _CompanyCode And i.freezed = False Order By i.id Descending Select i).FirstOrDefault
            If lastEntry Is Nothing Then
                ' A customer with no unfrozen ledger entries shows a zero balance.
                LblPayment.Text = "0.00"
            Else
                LblPayment.Text = Convert.ToDouble(lastEntry.Closing_Balance)
            End If
        End If
        If TextEdit2.Text <> "" Then
            ' Rows are selected in both cases. The button panel is usable only while a customer is
            ' chosen.
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = True
        Else
            GridView1.SelectAll()
            WindowsUIButtonPanel1.Enabled = False
        End If

    End Sub

    Sub Linq_Management_ForNew()
        Dim db = New DataClasses1DataContext


        ' Nothing is recorded when the total equals OldValue.
        If Not GetTotal(colTotalAmt_) = OldValue Then

            Dim lastEntry As Business_Balance_Ledger = (From i In db.Business_Balance_Ledgers Where (i.Identy = Val(TextEdit2.EditValue)) And i.Company_Code = _CompanyCode And i.freezed = False Order By i.id Descending Select i).FirstOrDefault
            ' A row is added only when the customer already has an unfrozen entry, because the new
            ' closing balance is built from it.
            If Not lastEntry Is Nothing Then

                Dim ledgerEntry As New Business_Balance_Ledger
                With ledgerEntry

                    .Date = DateEdit1.DateTime

                    .Type = "Sale Item"
                    .Note = GetTotal(colTotalAmt_).ToString & " Ruppes debit added"

                    ' In edit mode only the change is booked. For example, OldValue 120 and a new
                    ' total of 100 give Credit 20 and a closing balance 20 higher than the last
                    ' one.
                    If globamode = Mode.Edit Then
                        .Type = "Sale Item Adjust"
                        If OldValue > GetTotal(colTotalAmt_) Then
                            Dim difference = OldValue - GetTotal(colTotalAmt_)
                            .Note = difference.ToString & " Ruppes cleared from sale"

                            .Credit = difference
                        ElseIf OldValue < GetTotal(colTotalAmt_) Then


                            Dim difference = GetTotal(colTotalAmt_) - OldValue
                            .Note = difference.ToString & " Ruppes added from sale"

                            .Debit = difference


                        End If

                    End If
                    ' An Invoice_ID of 0 takes the document number as typed in TextEdit1.
                    If Invoice_ID = 0 Then
                        .Doc_No = TextEdit1.Text
                    Else
                        ' The number is Invoice_ID + 1 formatted with zeroPattern as a custom numeric
                        ' format. For example, with zeroPattern "0000" and Invoice_ID 41 the result is the
                        ' prefix followed by "0042". zeroPattern must hold a format before this runs.
                        .Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", CDbl(Invoice_ID.ToString) + 1)
                    End If
                    .Company_Code = _CompanyCode
                    .Identy = Val(TextEdit2.EditValue)
                    If globamode = Mode.NewRow Then
                        .Debit = GetTotal(colTotalAmt_)
                    End If
                    ' For a new invoice the total is subtracted from the last balance. For
                    ' example, 500 with a total of 120 gives 380. Edit mode replaces this value
                    ' below.
                    .Closing_Balance = lastEntry.Closing_Balance + -GetTotal(colTotalAmt_)

                    If globamode = Mode.Edit Then

                        If OldValue > GetTotal(colTotalAmt_) Then
                            Dim difference = OldValue - GetTotal(colTotalAmt_)

                            .Closing_Balance = lastEntry.Closing_Balance + difference
                        ElseIf OldValue < GetTotal(colTotalAmt_) Then


                            Dim difference = GetTotal(colTotalAmt_) - OldValue

                            .Closing_Balance = lastEntry.Closing_Balance + -difference


                        End If

                    End If

                End With

                ' The row is inserted and submitted immediately, through its own data context.
                db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
                db.SubmitChanges()

            End If
        End If


    End Sub

End Class
