' Saves a sale invoice return and posts it to a business balance ledger. save writes grid totals
' and user, counter and date details into the current return header row, then updates the Company
' table, then the return header table, then inserts one return line per grid row tagged with the
' header's id. Each stage runs only if the one before it succeeded. Linq_Management_ForNew
' compares the grid total with OldValue and, when they differ, appends a ledger entry for the
' business selected in TextEdit2, first creating a balance row and an Opening entry if that
' business has no ledger entries yet. LookUpColumn reads one field of the row selected in a lookup
' editor.
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class FrmSaleInvoice_Return
   Inherits DevExpress.XtraBars.Ribbon.RibbonForm

   ''' <summary>
   ''' Passing "noclose" saves without printing or closing the form; any other value prints the
   ''' report and closes after the lines are saved.
   ''' </summary>
   Public Sub save(noclose As String)
      ' Each row's Last Quantity is set to its current Quantity before anything is saved, so every
      ' stored line records the quantity as of this save.
      For i As Integer = 0 To GridView1.DataRowCount - 1
         GridView1.SetRowCellValue(i, colLastQuantity, GridView1.GetRowCellValue(i, colQuantity))
      Next
      GridView1.EndUpdate()
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "[Invoice ID]", TextEdit1.Text)
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "[Business Name]", TextEdit2.EditValue)
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Company Code", _CompanyCode)
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Company Code", _CompanyCode)
      ' Header totals are sums of grid columns from GetTotal. Total Invoice and Grand Total both
      ' come from the line total column.
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Invoice", GetTotal(colTotalAmt_))
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Discount", GetTotal(colTotalDiscount))
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Taxable", GetTotal(colTaxableValues))
      ' Total Tax adds the four tax column sums, e.g. IGST 0 + SGST 9 + CGST 9 + CESS 0 = 18.
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total Tax", GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_))
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total IGST", GetTotal(colIGSTAmt_))
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total SGST", GetTotal(colSGSTAmt_))
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CGST", GetTotal(colCGSTAmt_))
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Total CESS", GetTotal(colCESSAmt_))
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Grand Total", GetTotal(colTotalAmt_))
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Counter_Name", GblCounterName)
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "User_ID", _UserName)
      Dim monthNames() As String = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}
      ' DateTime.Month runs 1 to 12 and the array is zero-based, so March (3) reads monthNames(2).
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Month", monthNames(DateEdit1.DateTime.Month - 1))
      SetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "Year", DateEdit1.DateTime.Year)
      Try
         Me.Validate()
         Me.CompanyBindingSource.EndEdit()
         ' A failure in this block is reported and the return is not saved.
         Me.CompanyTableAdapter.Update(Me.DrateNex_OfficeDataSet.Company)
         Me.DrateNex_OfficeDataSet.Company.AcceptChanges()
         ' After the changes are accepted, the Company table is reloaded for the current company
         ' code only.
         Me.CompanyTableAdapter.FillBy(Me.DrateNex_OfficeDataSet.Company, _CompanyCode)
      Catch ex As Exception
         ErrorMessage(ex)
         Return
      End Try
      ' The return header is saved only if the Company update succeeded. A failure here returns
      ' before any return lines are written.
      Try
         Me.Validate()
         Me.Sale_Invoice_ReturnBindingSource.EndEdit()
         Me.Sale_Invoice_ReturnTableAdapter1.Update(Me.DrateNex_OfficeDataSet.Sale_Invoice_Return)
      Catch ex As Exception
         ErrorMessage(ex)
         Return
      End Try
      ' The header id is read from the current row after the update. It becomes the Invoice Code
      ' that links every line to this return.
      Dim _Id = GetCurrentRowValueViaBinding(Sale_Invoice_ReturnBindingSource, "id")
      For i As Integer = 0 To GridView1.DataRowCount - 1
         GridView1.SetRowCellValue(i, colInvoiceCode, _Id)
      Next

      Try
         Me.Validate()
         Dim db1 As New DataClasses1DataContext
         ' Each grid row becomes one return-list record. Numeric cells are converted to Double,
         ' and the header id is converted to Int32.
         For i As Integer = 0 To GridView1.DataRowCount - 1
            Dim returnLine As New Sale_Invoice_ReturnList With {
   .Item = GridView1.GetRowCellValue(i, colItem),
   .Description = Convert.ToString(GridView1.GetRowCellValue(i, colDescription)),
   .Type = Convert.ToString(GridView1.GetRowCellValue(i, colType)),
   .HSN_SAC = Convert.ToString(GridView1.GetRowCellValue(i, colhsn_sac)),
   .Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colQuantity)),
   ._1_Rate = Convert.ToDouble(GridView1.GetRowCellValue(i, col1rate)),
   ._1_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, col1discount)),
   .Total_Discount = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalDiscount)),
   .Taxable_Values = Convert.ToDouble(GridView1.GetRowCellValue(i, colTaxableValues)),
   .CGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGST)),
   .CGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCGSTAmt_)),
   .SGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGST)),
   .SGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colSGSTAmt_)),
   .IGST = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGST)),
   .IGST_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colIGSTAmt_)),
   .CESS = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESS)),
   .CESS_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colCESSAmt_)),
   .Total_Amt_ = Convert.ToDouble(GridView1.GetRowCellValue(i, colTotalAmt_)),
   .Invoice_Code = Convert.ToInt32(_Id),
   .Company_Code = _CompanyCode,
   .Last_Quantity = Convert.ToDouble(GridView1.GetRowCellValue(i, colLastQuantity))
  }
            db1.Sale_Invoice_ReturnLists.InsertOnSubmit(returnLine)
            ' Changes are submitted once per row, so if row 3 of 5 fails, rows 1 and 2 stay saved,
            ' and the report and close are skipped.
            db1.SubmitChanges()
         Next
         If noclose <> "noclose" Then
            Reporting(_Id)
            Me.Close()
         End If
      Catch ex As Exception
         ErrorMessage(ex)
         ' Besides showing the error, the exception text is appended to the log file in the
         ' Setting folder under the startup path.
         IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "SaleInvoice Return Save Event " + Environment.NewLine + ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
      End Try
   End Sub

   ''' <summary>
   ''' Finds the lookup's data source row for its current key and returns the named field. Any
   ''' failure returns "": a sender that is not a LookUpEdit, no matching row, or an unknown field.
   ''' </summary>
   Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
      Try
         Dim Lookedit As DevExpress.XtraEditors.LookUpEdit = CType(sender, DevExpress.XtraEditors.LookUpEdit)
         LookUpColumn = CType(Lookedit.Properties.GetDataSourceRowByKeyValue(Lookedit.EditValue), DataRowView).Item(Field)
      Catch ex As Exception
         LookUpColumn = ""
      End Try
   End Function

   ''' <summary>
   ''' Posts the return's effect on the customer's running balance. It relies on OldValue and
   ''' globamode being set beforehand, with OldValue holding the total before this save.
   ''' </summary>
   Sub Linq_Management_ForNew()
      Dim db As New DataClasses1DataContext

      ' When the total equals OldValue, no ledger entry is written at all.
      If GetTotal(colTotalAmt_) <> OldValue Then


         ' The entry with the highest id for this business and company is taken as the latest. Its
         ' Closing Balance is the running balance.
         Dim records = From i In db.Business_Balance_Ledgers Where ((i.Identy) = Val(TextEdit2.EditValue)) And i.Company_Code = _CompanyCode Order By i.id Descending

         Dim lastEntry = records.FirstOrDefault
         ' A business with no ledger entries first gets a Business_Balance row with CreditDebit 0,
         ' then an Opening entry with zero credit and zero closing balance.
         If lastEntry Is Nothing Then
            Dim db1 As New DataClasses1DataContext
            BusinessBalanceBindingSource.AddNew()
            SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Company Code", _CompanyCode)
            SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "Business", Val(TextEdit2.EditValue))
            SetCurrentRowValueViaBinding(BusinessBalanceBindingSource, "CreditDebit", 0)
            Try
               Me.Validate()
               BusinessBalanceBindingSource.EndEdit()
               Business_BalanceTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business_Balance)
            Catch ex As Exception
               ErrorMessage(ex)

               IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine + "New Business Save New" + Environment.NewLine + ex.Message.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
               ' If the balance row cannot be saved, the error is logged and no ledger entries are
               ' written.
               Exit Sub
            End Try
            Dim openingEntry As New Business_Balance_Ledger
            openingEntry.Date = Now
            openingEntry.Type = "Opening"
            openingEntry.Note = "Opening with 0 Credit "
            openingEntry.Doc_No = "Not Available"
            openingEntry.Company_Code = _CompanyCode
            openingEntry.Identy = Val(TextEdit2.EditValue)
            openingEntry.Credit = 0
            openingEntry.Closing_Balance = 0
            db1.Business_Balance_Ledgers.InsertOnSubmit(openingEntry)
            db1.SubmitChanges()
         End If


         ' Note, Credit and Debit depend on the mode. A new return credits the whole total. An
         ' edit posts only the change from OldValue, as a debit or a credit.
         Dim ledgerEntry As New Business_Balance_Ledger

         With ledgerEntry
            .Date = DateEdit1.DateTime
            .Type = "Sale Item Return"
            .Note = GetTotal(colTotalAmt_).ToString & " Ruppes Credit added"
            If globamode = Mode.EditRow Then
               .Type = "Sale Item Adjust"
               If OldValue > GetTotal(colTotalAmt_) Then
                  ' E.g. OldValue 500, new total 350: 150 is debited and the closing balance falls
                  ' by 150.
                  Dim difference = OldValue - GetTotal(colTotalAmt_)
                  .Note = difference.ToString & " Ruppes cleared from sale"
                  .Debit = difference

               ElseIf OldValue < GetTotal(colTotalAmt_) Then
                  ' E.g. OldValue 500, new total 650: 150 is credited and the closing balance
                  ' rises by 150.
                  Dim difference = GetTotal(colTotalAmt_) - OldValue
                  .Note = difference.ToString & " Ruppes added from sale"
                  .Credit = difference
               End If

            End If
            .Doc_No = TextEdit10.Text
            .Company_Code = _CompanyCode
            .Identy = Val(TextEdit2.EditValue)
            ' In new mode the whole total is credited, e.g. a 250 return gives Credit 250.
            If globamode = Mode.NewRow Then
               .Credit = GetTotal(colTotalAmt_)
            End If
            ' lastEntry was read before any Opening entry was added, so a first posting's closing
            ' balance is just the total; otherwise, e.g., prior 1000 + return 250 = 1250.
            If lastEntry Is Nothing Then
               .Closing_Balance = Convert.ToDouble(GetTotal(colTotalAmt_))
            Else
               .Closing_Balance = Convert.ToDouble(lastEntry.Closing_Balance) + Convert.ToDouble(GetTotal(colTotalAmt_))
            End If
            ' In edit mode this overwrites the closing balance computed just above, using the
            ' previous closing balance (0, the Opening entry's, when there was no prior entry)
            ' plus or minus the difference.
            If globamode = Mode.EditRow Then
               If OldValue > GetTotal(colTotalAmt_) Then
                  Dim difference = OldValue - GetTotal(colTotalAmt_)
                  .Closing_Balance = If(lastEntry Is Nothing, 0, lastEntry.Closing_Balance) + (-difference)
               ElseIf OldValue < GetTotal(colTotalAmt_) Then
                  Dim difference = GetTotal(colTotalAmt_) - OldValue
                  .Closing_Balance = If(lastEntry Is Nothing, 0, lastEntry.Closing_Balance) + difference
               End If
            End If

         End With
         ' The entry is inserted through db, the context opened at the start of the method, not
         ' the one used for the Opening entry.
         db.Business_Balance_Ledgers.InsertOnSubmit(ledgerEntry)
         db.SubmitChanges()
      End If
   End Sub

End Class
