' Handles customer selection on a point-of-sale invoice form and writes ledger rows once a sale is
' saved. Choosing a customer compares the customer's State with _CompanyState to decide which tax
' columns the invoice grid uses. It also copies the customer's party details into the invoice
' binding and picks a price list, trying the customer first and then the customer's group.
' saveinventory appends stock ledger rows for the sold items and their production components.
' Linq_Management_ForNew appends a debit to the customer's balance ledger. Each ledger writer
' builds on the newest existing row and forms the document number the same way.
#Region "Imports"

Imports System.IO
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Data.Linq.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports System.Text
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.Utils.Frames
Imports DevExpress.Utils.DragDrop
Imports System.Messaging
Imports JalteNix.printing_class
Imports DevExpress.Office.PInvoke
Imports System.Data.SqlClient
Imports System.Net.Mail


#End Region

Partial Public Class frmPOSMain1
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "To Set Format Prefix "
#End Region

#Region "to default Type Sale or Invoice"

#End Region

#Region "Look Up First  column Value"

    ''' <summary>
    ''' Reads the data row behind the lookup's current EditValue and returns the named column. Any
    ''' exception yields an empty string, so callers compare against "" instead of catching. Such
    ''' exceptions include a sender that is not a LookUpEdit, a key with no row, or an unknown
    ''' field.
    ''' </summary>
    Public Function LookUpColumn(ByVal sender As Object, ByVal Field As String) As String
        Try
            Dim ctl = CType(sender, LookUpEdit)
            Dim drv = CType(ctl.Properties.GetDataSourceRowByKeyValue(ctl.EditValue), DataRowView)
            Return drv.Item(Field)
        Catch ex As Exception
            Return ""
        End Try
    End Function

#End Region

#Region "LookupPartyAccount Changed"


    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As System.EventArgs) Handles LookUpEdit1.EditValueChanged

        ' Only the tax-column switch and party fields are gated by globalchangenames. The
        ' price-list lookup below runs on every change.
        If globalchangenames = True Then
            ' The control's Tag holds the last State applied. Picking another customer from the
            ' same state skips the column switch and keeps the grid rows; the party fields are
            ' set for every customer.
            If LookUpColumn(sender, "State") <> Tag Then

                ' Each tax column's Tag is a True/False flag marking whether that column is in
                ' use. A customer in the company's own state turns on the SGST and CGST pairs and
                ' turns off IGST.
                If LookUpColumn(sender, "State") = _CompanyState Then
                    ' Object.Equals is used because Tag starts as Nothing. Object.Equals(Nothing,
                    ' True) is False, so the first same-state customer keeps the grid rows. Under
                    ' the Not in the other branch, the first different-state customer clears them.
                    If Object.Equals(colIGST.Tag, True) Then
                        GridView5.SelectAll()
                        GridView5.DeleteSelectedRows()
                        rr()
                    End If
                    colIGST.Tag = False
                    colIGSTAmt_.Tag = False

                    colSGST.Tag = True
                    colSGSTAmt_.Tag = True

                    colCGST.Tag = True
                    colCGSTAmt_.Tag = True


                Else
                    ' Every invoice row is removed when the tax layout switches either way.
                    If Not Object.Equals(colIGST.Tag, True) Then
                        GridView5.SelectAll()
                        GridView5.DeleteSelectedRows()
                        rr()
                    End If

                    colIGST.Tag = True
                    colIGSTAmt_.Tag = True

                    colSGST.Tag = False
                    colSGSTAmt_.Tag = False

                    colCGST.Tag = False
                    colCGSTAmt_.Tag = False

                End If


                ' Tag is stored last, so it records a State whose columns have already been set.
                Tag = LookUpColumn(sender, "State")
            End If

            ' A failed lookup writes an empty string into these invoice fields rather than leaving
            ' the old value.
            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "GST Tin",
                                         LookUpColumn(sender, "GST Tin"))

            SetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "Role",
                                         LookUpColumn(sender, "Role"))
        End If


        ' Price-list precedence: the newest customer-specific entry by ID wins, then the newest
        ' entry for the customer's Group. If neither exists, the editor is set to -1 and the check
        ' box is unchecked.
        Try
            Dim db As New DataClasses1DataContext

            Dim customerPriceList =
                (From j In db.Business_PriceLists
                Where j.Business_ID = Convert.ToInt32(LookUpEdit1.EditValue) And j.Company_ID = _CompanyCode
            ) _
            .OrderByDescending(Function(j) j.ID).Select(Function(j) j).FirstOrDefault

            If customerPriceList IsNot Nothing Then
                LookUpEdit2.EditValue = customerPriceList.PriceList_CategoryID
                CheckEdit1.Checked = True

            Else
                LookUpEdit2.EditValue = -1
                CheckEdit1.Checked = False

                ' If the Group column is empty, Convert.ToInt32("") throws. That lands in the
                ' silent general catch, leaving the -1 and unchecked values set just above.
                Dim groupPriceList =
                    (From j In db.Business_CategoryWisePriceLists
                    Where j.Business_CategoryID = Convert.ToInt32(LookUpColumn(sender, "Group")) And j.Company_ID = _CompanyCode
                ) _
                .OrderByDescending(Function(j) j.ID).Select(Function(j) j).FirstOrDefault

                If groupPriceList IsNot Nothing Then
                    LookUpEdit2.EditValue = groupPriceList.PriceList_CategoryID
                    CheckEdit1.Checked = True

                Else
                    LookUpEdit2.EditValue = -1
                    CheckEdit1.Checked = False

                End If

            End If


        Catch ex As SqlException
            ' Only database errors are reported to the user. Any other exception is ignored and
            ' leaves the price list as it was at that moment.
            LookUpEdit2.EditValue = -1
            CheckEdit1.Checked = False
            XtraMessageBox.Show("The price list for this customer could not be loaded." & Environment.NewLine & ex.Message)

        Catch ex As Exception

        End Try

    End Sub

#End Region


#Region "Save Inventory"

    ''' <summary>
    ''' Appends stock ledger rows for every invoice grid row. The first row is for the sold item,
    ''' based on its newest ledger row. If the item has a Production_Master, a further row is
    ''' written for each component, scaled by that component's Unit.
    ''' </summary>
    Public Sub saveinventory()
        Try

            Dim db As New NewsDBMLDataContext

            ' Each ledger row is committed before the next query. An item on two grid rows
            ' therefore deducts from the first row's new balance. If an exception occurs, rows
            ' already saved stay saved, the remaining grid rows are skipped and the error is
            ' passed to the caller.
            For rowIndex As Integer = 0 To GridView5.DataRowCount - 1

                ' Cell values are converted to Integer implicitly, so quantity and item ID must be
                ' numeric.
                Dim ItemID As Integer = GridView5.GetRowCellValue(rowIndex, colItem)
                Dim SoldItem As Integer = GridView5.GetRowCellValue(rowIndex, colQuantity)

                Dim result As tblinventoryledger =
                    (From i In db.tblinventoryledgers
                        Where i.Item = Val(ItemID)
                        ) _
                        .OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault

                Dim Rem_Item_Quantity As Double?

                ' An item that has no ledger row yet gets no sale entry; no opening balance is
                ' created for it.
                If result IsNot Nothing Then

                    Rem_Item_Quantity = result.Available

                    Dim inventoryled1 As New tblinventoryledger


                    inventoryled1.Sold = Convert.ToInt32(SoldItem)

                    ' For example, newest Available 10 and 3 sold gives Sold 3 and Available 7.
                    ' Convert.ToInt32 rounds a fractional balance to the nearest even integer
                    ' first, so 7.5 becomes 8.
                    inventoryled1.Available = (Convert.ToInt32(Rem_Item_Quantity) - Convert.ToInt32(SoldItem))


                    inventoryled1.Date = Now
                    inventoryled1.Note = "<color=gray>" & Convert.ToInt32(SoldItem).ToString & " Item Sold"

                    inventoryled1.Type = "Sale"

                    ' When Invoice_ID is empty, the current invoice row's own Invoice ID becomes
                    ' the document number.
                    If Invoice_ID.ToString = "" Then
                        inventoryled1.Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                    Else
                        ' Integer plus string is numeric here. Invoice_ID 41 gives 42, formatted
                        ' with the pattern in zeroPattern and prefixed with _NewSalePrefix.
                        inventoryled1.Doc_No = _NewSalePrefix & String.Format("{0:" & zeroPattern.ToString & "}", (Invoice_ID.ToString + 1))
                    End If


                    inventoryled1.Item = Val(ItemID)

                    inventoryled1.Counter_Name = GblCounterName
                    inventoryled1.User_ID = _UserName

                    db.tblinventoryledgers.InsertOnSubmit(inventoryled1)
                    db.SubmitChanges()

                End If


                '######################      DEDUCTION   ##################################
                Dim dc As New DataClasses1DataContext

                ' The newest Production_Master for this item and company supplies the component
                ' rows to deduct.
                Dim result0 As Production_Master =
                    (From i In dc.Production_Masters
                        Where i.P_ItemID = Val(ItemID) And i.Company_ID = _CompanyCode
                        ) _
                        .OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault

                If result0 IsNot Nothing Then

                    ' AsEnumerable loads the Production_Row_Details rows and filters them in
                    ' memory by the master's ID.
                    Dim ProductionResult As IEnumerable(Of Production_Row_Detail) =
                        From j In dc.Production_Row_Details.AsEnumerable()
                        Where j.Row_ID = result0.ID

                    Dim result1 = From i In ProductionResult

                    If result1 IsNot Nothing Then

                        For Each id As Production_Row_Detail In result1

                            'Stock Decreased
                            Dim result2 As tblinventoryledger =
                    (From i In db.tblinventoryledgers
                        Where i.Item = Val(id.P_Row_ID)
                        ) _
                        .OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault


                            If result2 IsNot Nothing Then

                                Dim resultRem As Double? = result2.Available

                                Dim inventoryled0 As New tblinventoryledger

                                ' Component quantity is sold quantity times Unit. For example, 3
                                ' sold with Unit 2 records Sold 6, and a newest component balance
                                ' of 20 becomes 14.
                                inventoryled0.Sold = (Convert.ToInt32(SoldItem) * Convert.ToInt32(id.Unit))

                                inventoryled0.Available = Convert.ToInt32(resultRem) - Convert.ToInt32(SoldItem) * Convert.ToInt32(id.Unit)

                                inventoryled0.Date = Now
                                inventoryled0.Note = "<color=gray>" & (Convert.ToInt32(SoldItem) * Convert.ToInt32(id.Unit)).ToString & " Item Sold"

                                inventoryled0.Type = "Sale"

                                If Invoice_ID.ToString = "" Then
                                    inventoryled0.Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                                Else
                                    inventoryled0.Doc_No = (_NewSalePrefix) + (String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID.ToString + 1))
                                End If

                                inventoryled0.Item = Val(id.P_Row_ID)

                                inventoryled0.Counter_Name = GblCounterName
                                inventoryled0.User_ID = _UserName

                                db.tblinventoryledgers.InsertOnSubmit(inventoryled0)
                                ' Component rows share db with the item rows and are committed one
                                ' by one. A component used by two sold items is therefore deducted
                                ' twice in sequence.
                                db.SubmitChanges()

                            End If

                        Next

                    End If

                End If

            Next

        Catch ex As Exception
            ' Logs a heading, the message and the stack trace from its last letter c onward, then
            ' rethrows so the caller sees the failure.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine() + "Pos Save Inventory" + Environment.NewLine() + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            Throw

        End Try

    End Sub


#End Region

#Region "Update balnce Ledger"

    ''' <summary>
    ''' Appends a balance ledger row for the selected customer in this company, debiting the grid's
    ''' total amount. Nothing is written unless the customer already has a ledger row.
    ''' </summary>
    Public Sub Linq_Management_ForNew()
        Try

            Dim mydatacontext As New DataClasses1DataContext

            Dim result As Business_Balance_Ledger = _
                    (From i In mydatacontext.Business_Balance_Ledgers
                        Where i.Identy = Val(LookUpEdit1.EditValue) _
                        And i.Company_Code = _CompanyCode
                        ) _
                    .OrderByDescending(Function(i) i.id).Select(Function(i) i).FirstOrDefault


            If result IsNot Nothing Then
                Dim New_Balance_Ledger As New Business_Balance_Ledger
                With New_Balance_Ledger
                    .Date = Date.Now
                    .Type = "Sale Item"

                    ' The note records the same total that is stored as Debit.
                    .Note = GetTotal(colTotalAmt_).ToString & " Ruppes debit added"

                    If Invoice_ID.ToString = "" Then
                        .Doc_No = GetCurrentRowValueViaBinding(SaleInvoiceBindingSource, "[Invoice ID]")
                    Else
                        .Doc_No = (_NewSalePrefix) + (String.Format("{0:" & zeroPattern.ToString & "}", Invoice_ID.ToString + 1))
                    End If

                    .Company_Code = _CompanyCode
                    .Identy = Val(LookUpEdit1.EditValue)
                    .Debit = GetTotal(colTotalAmt_)
                    ' The closing balance is the previous closing balance minus the sale total.
                    ' For example, 500 before and a 120 sale gives 380.
                    .Closing_Balance = Convert.ToDouble(result.Closing_Balance) + (-GetTotal(colTotalAmt_))

                End With
                mydatacontext.Business_Balance_Ledgers.InsertOnSubmit(New_Balance_Ledger)
                mydatacontext.SubmitChanges()
            End If
        Catch ex As Exception
            ' Unlike saveinventory, this method logs the error and swallows it, so the caller
            ' continues as if the ledger were updated.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine() + "Pos Linq" + Environment.NewLine() + ex.Message.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

#End Region

End Class
