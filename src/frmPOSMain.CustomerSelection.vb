' Lets the cashier pick or create the customer on the point-of-sale screen and then sets up the
' sale for that customer. The button opens either a quick-customer form or a full new-business
' form, reloads the business list and selects the new or fallback customer in LookUpEdit1. That
' change of selection then sets the tax columns by state, copies customer fields into the current
' invoice row, picks a price list and shows ledger and gift balances. Me.Tag keeps the last
' customer state handled, and colIGST.Tag keeps whether inter-state tax is active.
Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub SimpleButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            ' In quick mode the business list is reloaded before selecting, so a customer just
            ' added can be found in the lookup; GblBussiness is selected when set, otherwise the
            ' company's visitor record.
            If ChkQuickCust.Checked = True Then
                Child(New FrmQuickBusinessSave, False)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
                If GblBussiness <> Nothing Then
                    LookUpEdit1.EditValue = GblBussiness
                Else
                    Dim dc As New DataClasses1DataContext
                    ' The visitor row must have both User_Name and Business_Name equal to
                    ' "Visitor" in this company; when none exists FirstOrDefault gives 0 and the
                    ' selection is left as it was.
                    Dim visitorId = (From i In dc.linqBusinesses Where ((i.User_Name = "Visitor" And i.Business_Name = "Visitor") And i.Company_Code = _CompanyCode) Select i.id).FirstOrDefault

                    If visitorId <> Nothing Then
                        LookUpEdit1.EditValue = visitorId
                    End If
                End If
                ' Clearing GblBussiness stops a later click from selecting the same customer
                ' again.
                GblBussiness = Nothing
            Else
                Child(New New_Business(Mode.NewRow, 0), False)
                Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, _CompanyCode)
            End If
        Catch ex As Exception
            ' Failures are only appended to the log file; the cashier is not told.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "POS SIMPLEBUTTON1_CLICK" + Environment.NewLine + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub LookUpEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LookUpEdit1.EditValueChanged
        Try
            ' A Nothing or zero selection converts to 0, so clearing the lookup changes nothing on
            ' the screen.
            If Convert.ToInt32(LookUpEdit1.EditValue) <> Nothing Then
                If globalchangenames = True Then
                    ' Tax columns are reset only when the customer's state differs from the last
                    ' one handled in Me.Tag, so choosing another customer from the same state
                    ' keeps the grid rows.
                    If LookUpColumn(sender, "State") <> Me.Tag Then
                        ' Same state as the company turns CGST and SGST on and IGST off; any other
                        ' state does the reverse.
                        If LookUpColumn(sender, "State") = _CompanyState Then
                            ' Moving away from IGST mode deletes every grid row and calls rr(), so
                            ' no line keeps tax from the other scheme.
                            If Object.Equals(Me.colIGST.Tag, True) Then
                                Me.GridView5.SelectAll()
                                Me.GridView5.DeleteSelectedRows()
                                rr()
                            End If
                            Me.colIGST.Tag = False
                            Me.colIGSTAmt_.Tag = False
                            Me.colSGST.Tag = True
                            Me.colSGSTAmt_.Tag = True
                            Me.colCGST.Tag = True
                            Me.colCGSTAmt_.Tag = True
                        Else
                            ' Moving into IGST mode from any other mode clears the grid the same
                            ' way.
                            If Not Object.Equals(Me.colIGST.Tag, True) Then
                                Me.GridView5.SelectAll()
                                Me.GridView5.DeleteSelectedRows()
                                rr()
                            End If
                            Me.colIGST.Tag = True
                            Me.colIGSTAmt_.Tag = True
                            Me.colSGST.Tag = False
                            Me.colSGSTAmt_.Tag = False
                            Me.colCGST.Tag = False
                            Me.colCGSTAmt_.Tag = False


                        End If
                        Me.Tag = LookUpColumn(sender, "State")
                    End If
                    SetCurrentRowValueViaBinding(Me.SaleInvoiceBindingSource, "GST Tin", LookUpColumn(sender, "GST Tin"))
                    SetCurrentRowValueViaBinding(Me.SaleInvoiceBindingSource, "Role", LookUpColumn(sender, "Role"))
                    Dim dc As New DataClasses1DataContext()
                    ' The customer's own price list wins, and the highest ID is taken as the
                    ' latest. The customer's group list is used only when the customer has none
                    ' and the group column is not empty.
                    Dim customerPriceList = (From j In dc.Business_PriceLists Where j.Business_ID = Convert.ToInt32(Me.LookUpEdit1.EditValue) And j.Company_ID = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault
                    If customerPriceList IsNot Nothing Then
                        LookUpEdit2.EditValue = customerPriceList.PriceList_CategoryID
                        CheckEdit1.Checked = True

                    Else
                        CheckEdit1.Checked = False
                        If LookUpColumn(sender, "Group") <> "" Then
                            Dim groupPriceList = (From j In dc.Business_CategoryWisePriceLists Where j.Business_CategoryID = Convert.ToInt32(LookUpColumn(sender, "Group")) And j.Company_ID = _CompanyCode Order By j.ID Descending Select j).FirstOrDefault
                            If groupPriceList IsNot Nothing Then
                                Me.LookUpEdit2.EditValue = groupPriceList.PriceList_CategoryID

                                CheckEdit1.Checked = True

                            Else
                                CheckEdit1.Checked = False

                            End If
                        End If

                    End If
                    ' Each balance is the closing balance of the ledger row with the highest id
                    ' for this customer and company, or 0 when there is no row.
                    Dim ledger = (From i In dc.Business_Balance_Ledgers Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                    If ledger IsNot Nothing Then
                        lblBalance.Text = Convert.ToDouble(ledger.Closing_Balance)


                    Else
                        lblBalance.Text = 0
                    End If
                    Dim gift_ledger = (From i In dc.GiftLedgerDetails Where i.Identy = Val(LookUpEdit1.EditValue) And i.Company_Code = _CompanyCode Order By i.id Descending Select i).FirstOrDefault
                    If gift_ledger IsNot Nothing Then
                        lbl_GiftValue.Text = Convert.ToDouble(gift_ledger.Closing_Balance)

                    Else
                        lbl_GiftValue.Text = 0
                    End If
                End If

            End If


        Catch ex As SqlClient.SqlException
            ' A database error drops the price list, so the previous customer's list is not kept
            ' for this one, and the cashier is told.
            LookUpEdit2.EditValue = -1
            CheckEdit1.Checked = False
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + " POS LookUpEdit1.EditValueChanged" + Environment.NewLine + ex.ToString)
            MessageBox.Show("The price list for this customer could not be loaded." & Environment.NewLine & ex.Message)
        Catch ex As Exception
            ' Any other error is only logged and leaves the screen as it was.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + " POS LookUpEdit1.EditValueChanged" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

End Class
