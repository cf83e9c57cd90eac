' Writes an edited point-of-sale invoice back to the database, taking every value from the item
' grid GridView5 and from labels on the form. The work runs in three passes: it stamps each grid
' row's last quantity, rewrites the header and deletes removed lines in one commit, then saves the
' grid rows one at a time. State shared with the rest of the form picks the records: OldInvoice
' selects the header, iDeletedDictionary lists the removed lines, GblSalesID keys the saved lines,
' and _CompanyCode limits every query to one company.
Imports System.Data.SqlClient

Imports DevExpress.XtraGrid.Views.Grid
Imports System.Net.Mail
Imports System.IO
Imports DevExpress.XtraGrid

Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports RestSharp
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports AForge.Video
Imports AForge.Video.DirectShow



Partial Public Class frmPOSMain
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Rewrites the header of an invoice that is being edited and deletes the lines removed from it,
    ''' then inserts or updates one item line per grid row. The header is committed before any line
    ''' is written. A failure in one line stops the save and is passed on; it does not undo the
    ''' header or the lines already saved.
    ''' </summary>
    Public Sub EditSave()
        Try

            For i = 0 To GridView5.DataRowCount - 1
                GridView5.SetRowCellValue(i, colLastQuantity, GridView5.GetRowCellValue(i, colQuantity))
            Next


            Dim db As New DataClasses1DataContext
            ' If no header matches, invoices(0) throws. The outer handler then logs the error, and no
            ' header or line is saved.
            Dim invoices = (From cust In db.Sale_Invoices Where cust.Invoice_ID = OldInvoice And cust.Company_Code = _CompanyCode).ToList()
            ' Cash and change are reset to 0 here, so an edited invoice keeps neither tender
            ' amount from its first save.
            invoices(0).CashAmount = 0
            invoices(0).ChangeAmount = 0
            invoices(0).IsUpload = False
            invoices(0).Company_Code = _CompanyCode
            ' The total is the sum of the grid's total-amount column less the number in
            ' LabelControl12. Val reads only the leading number and gives 0 for empty or
            ' non-numeric text. For example, a column sum of 1000 with the label "50" gives 950.
            invoices(0).Total_Invoice = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
            invoices(0).POSfinalpayment = Convert.ToDouble(LabelControl10.Text)
            invoices(0).Total_Discount = GetTotal(colTotalDiscount)
            invoices(0).Total_Taxable = GetTotal(colTaxableValues)
            ' Total tax is the sum of the four tax columns. For example, SGST 9, CGST 9, IGST 0
            ' and CESS 0 give 18.
            invoices(0).Total_Tax = GetTotal(colIGSTAmt_) + GetTotal(colSGSTAmt_) + GetTotal(colCGSTAmt_) + GetTotal(colCESSAmt_)
            invoices(0).Total_IGST = GetTotal(colIGSTAmt_)
            invoices(0).Total_SGST = GetTotal(colSGSTAmt_)
            invoices(0).Total_CGST = GetTotal(colCGSTAmt_)
            invoices(0).Total_CESS = GetTotal(colCESSAmt_)
            ' Grand_Total is worked out the same way as Total_Invoice, so the two fields hold
            ' equal values.
            invoices(0).Grand_Total = GetTotal(colTotalAmt_) - Val(LabelControl12.Text)
            invoices(0).Counter_Name = GblCounterName
            invoices(0).User_ID = _UserName
            Dim monthNames = {"January", "February", "March", "April", "May", "June", "july", "August", "September", "October", "November", "December"}

            ' Month and Year come from the time of this save, not from the original invoice date.
            ' In March, Month is 3, and index 2 gives "March". Names are stored exactly as they
            ' are spelled in the array.
            invoices(0).Month = monthNames(Date.Now.Month - 1)
            invoices(0).Year = Date.Now.Year
            ' Each line removed from the reopened bill takes its saved line out of the item list.
            For Each removedLine In iDeletedDictionary
                ' The item id is turned into a string so it can be compared with the stored Item
                ' value. The lookup uses the invoice id recorded with each removed line, and an
                ' entry with no saved line is skipped.
                Dim savedLine = (From cust In db.Sale_Invoice_Item_Lists Where cust.Invoice_Code = removedLine.InvoicrID And cust.Item = CStr(removedLine.ItemID) And cust.Company_Code = _CompanyCode).FirstOrDefault()
                If savedLine IsNot Nothing Then db.Sale_Invoice_Item_Lists.DeleteOnSubmit(savedLine)
            Next
            ' This commits the header and the removed lines. The item lines are saved one by one
            ' after it.
            db.SubmitChanges()
            ' Each row gets its own data context, so a row that fails leaves its pending changes in a
            ' context that is then dropped.
            For i As Integer = 0 To GridView5.DataRowCount - 1
                ' A fresh context per row means each lookup sees the rows committed by earlier
                ' iterations.
                Dim obj_Item_List As New DataClasses1DataContext
                Try
                    ' A non-numeric item code throws here. The inner handler passes it on, so the
                    ' save stops at this row.
                    Dim Item_I As Integer = CInt(GridView5.GetRowCellValue(i, colItem))
                    Dim Item_Quanity As Double = CDbl(GridView5.GetRowCellValue(i, colQuantity))
                    ' The key is invoice, item and company, so two grid rows with the same item do
                    ' not make two lines. The first row inserts the line and commits it. The
                    ' second row then finds that line and overwrites it, so the later row's values
                    ' win.
                    Dim existingLine = (From cust In obj_Item_List.Sale_Invoice_Item_Lists Where cust.Invoice_Code = GblSalesID And cust.Item = Item_I And cust.Company_Code = _CompanyCode).FirstOrDefault()

                    If existingLine Is Nothing Then
                        Dim newLine As New Sale_Invoice_Item_List

                        With newLine
                            .Item = Convert.ToString(GridView5.GetRowCellValue(i, colItem))
                            .Description = Convert.ToString(GridView5.GetRowCellValue(i, colDescription))
                            .Type = Convert.ToString(GridView5.GetRowCellValue(i, colType))
                            .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(i, GridColumn1))
                            .Quantity = Item_Quanity
                            ._1_Rate = Convert.ToDouble(GridView5.GetRowCellValue(i, GridColumn2))
                            ._1_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, GridColumn3))
                            .Total_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, colTotalDiscount))
                            .Taxable_Values = Convert.ToDouble(GridView5.GetRowCellValue(i, colTaxableValues))
                            .CGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colCGST))
                            .CGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colCGSTAmt_))
                            .SGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colSGST))
                            .SGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colSGSTAmt_))
                            .IGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colIGST))
                            .IGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colIGSTAmt_))
                            .CESS = Convert.ToDouble(GridView5.GetRowCellValue(i, colCESS))
                            .CESS_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colCESSAmt_))
                            .Total_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colTotalAmt_))
                            .Invoice_Code = GblSalesID
                            .Company_Code = _CompanyCode

                            .Last_Quantity = Convert.ToDouble(GridView5.GetRowCellValue(i, colLastQuantity))
                            ' Equals gives True only when the cell holds a boolean True. A null or
                            ' DBNull cell is stored as False instead of throwing.
                            .weightfrommachine = Equals(GridView5.GetRowCellValue(i, colweightfrommachine), True)
                            .stablerate = Convert.ToDouble(GridView5.GetRowCellValue(i, stablerate))
                            .posweight = Convert.ToString(GridView5.GetRowCellValue(i, colposweight))
                            .mesure = Convert.ToString(GridView5.GetRowCellValue(i, colmesure))
                            If IsDBNull(GridView5.GetRowCellValue(i, colsaving)) Then
                                .saving = 0
                            Else
                                .saving = Convert.ToDouble(GridView5.GetRowCellValue(i, colsaving))
                            End If
                            .GSTDiscount = Convert.ToDouble(GridView5.GetRowCellValue(i, colGSTDiscount))
                            .WithoutGSTRate_New = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                            .withoutGSTTotal = Convert.ToDouble(GridView5.GetRowCellValue(i, colwithoutGSTTotal))
                            .B2cTaxable = Convert.ToDouble(GridView5.GetRowCellValue(i, colB2cTaxable))
                            .GujaratiName = Convert.ToString(GridView5.GetRowCellValue(i, ColGujaratiName))
                            ' Convert.ToBoolean throws on text other than "True" or "False", which
                            ' also stops the save.
                            .Sell_IncludeTax = Convert.ToBoolean(GridView5.GetRowCellValue(i, ColSell_Include_Tax))

                            ' An empty salesman cell is stored as 0. Any other value must convert
                            ' to Int32, or the save stops at this row.
                            If GridView5.GetRowCellValue(i, ColSalesman_ID).ToString = "" Then
                                .Salesman_ID = 0
                            Else
                                .Salesman_ID = Convert.ToInt32(GridView5.GetRowCellValue(i, ColSalesman_ID))
                            End If

                        End With

                        obj_Item_List.Sale_Invoice_Item_Lists.InsertOnSubmit(newLine)
                        ' Each inserted line is committed at once, before the next row is read.
                        ' Rows before a failing row therefore stay saved.
                        obj_Item_List.SubmitChanges()
                    Else
                        ' The line is reloaded by id in a fresh context. Only the changes tracked
                        ' by this context are written by lineDb.SubmitChanges.
                        Dim lineDb As New DataClasses1DataContext
                        Dim lines = (From cust In lineDb.Sale_Invoice_Item_Lists Where cust.id = existingLine.id And cust.Company_Code = _CompanyCode).ToList()
                        ' lines(0) exists as long as the line found at 78 has not been deleted
                        ' since. This branch sets the same fields as the insert branch, so a
                        ' column added to one must also be added to the other.
                        With lines(0)
                            .Item = Convert.ToString(GridView5.GetRowCellValue(i, colItem))
                            .Description = Convert.ToString(GridView5.GetRowCellValue(i, colDescription))
                            .Type = Convert.ToString(GridView5.GetRowCellValue(i, colType))
                            .HSN_SAC = Convert.ToString(GridView5.GetRowCellValue(i, GridColumn1))
                            .Quantity = Item_Quanity
                            ._1_Rate = Convert.ToDouble(GridView5.GetRowCellValue(i, GridColumn2))
                            ._1_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, GridColumn3))
                            .Total_Discount = Convert.ToDouble(GridView5.GetRowCellValue(i, colTotalDiscount))
                            .Taxable_Values = Convert.ToDouble(GridView5.GetRowCellValue(i, colTaxableValues))
                            .CGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colCGST))
                            .CGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colCGSTAmt_))
                            .SGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colSGST))
                            .SGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colSGSTAmt_))
                            .IGST = Convert.ToDouble(GridView5.GetRowCellValue(i, colIGST))
                            .IGST_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colIGSTAmt_))
                            .CESS = Convert.ToDouble(GridView5.GetRowCellValue(i, colCESS))
                            .CESS_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colCESSAmt_))
                            .Total_Amt_ = Convert.ToDouble(GridView5.GetRowCellValue(i, colTotalAmt_))
                            .Invoice_Code = GblSalesID
                            .Company_Code = _CompanyCode
                            .Last_Quantity = Convert.ToDouble(GridView5.GetRowCellValue(i, colLastQuantity))
                            .weightfrommachine = Equals(GridView5.GetRowCellValue(i, colweightfrommachine), True)
                            .stablerate = Convert.ToDouble(GridView5.GetRowCellValue(i, stablerate))
                            .posweight = Convert.ToString(GridView5.GetRowCellValue(i, colposweight))
                            .mesure = Convert.ToString(GridView5.GetRowCellValue(i, colmesure))
                            If IsDBNull(GridView5.GetRowCellValue(i, colsaving)) Then
                                .saving = 0
                            Else
                                .saving = Convert.ToDouble(GridView5.GetRowCellValue(i, colsaving))
                            End If
                            .GSTDiscount = Convert.ToDouble(GridView5.GetRowCellValue(i, colGSTDiscount))
                            .WithoutGSTRate_New = Convert.ToDouble(GridView5.GetRowCellValue(i, colWithoutGSTRate_New))
                            .B2cTaxable = Convert.ToDouble(GridView5.GetRowCellValue(i, colB2cTaxable))
                            .withoutGSTTotal = Convert.ToDouble(GridView5.GetRowCellValue(i, colwithoutGSTTotal))

                            .GujaratiName = Convert.ToString(GridView5.GetRowCellValue(i, ColGujaratiName))
                            .Sell_IncludeTax = Convert.ToBoolean(GridView5.GetRowCellValue(i, ColSell_Include_Tax))
                            If GridView5.GetRowCellValue(i, ColSalesman_ID).ToString = "" Then
                                .Salesman_ID = 0
                            Else
                                .Salesman_ID = Convert.ToInt32(GridView5.GetRowCellValue(i, ColSalesman_ID))
                            End If

                        End With
                        ' Only this row's update is written. existingLine sits in obj_Item_List,
                        ' which is never submitted, so it adds nothing.
                        lineDb.SubmitChanges()
                    End If

                Catch ex As Exception
                    ' A bare Throw passes the exception to the outer handler with its stack trace
                    ' unchanged.
                    Throw
                End Try
            Next

        Catch ex As Exception
            ' Any error ends the save, is appended to the log file under the startup path and is
            ' passed on, so the caller tells the cashier and keeps the bill in edit mode.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "POS EDITSAVE" & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ' Rethrowing after logging keeps the original exception and stack for the caller.
            Throw
        End Try

    End Sub

End Class
