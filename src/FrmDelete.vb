' Clears one company's data from the database, one category per button, with each handler matching
' rows on the shared _CompanyCode value. Before deleting, most handlers look for a single row in a
' table that depends on the target, and refuse with a warning if one exists. This sets the order
' the user must follow: inventory, then sale invoices, then items, then item categories; ledger
' balances come before contacts. Rows are removed one at a time, each with its own SubmitChanges
' call, so a failure part way leaves the earlier rows deleted. Any exception stops the wait
' indicator and is appended to a log file under the startup folder.
Imports System.IO
Imports DevExpress.XtraEditors
Public Class FrmDelete
    Dim ObjUpItem As New AplUpdate
    ''' <summary>
    ''' Deletes every item row for the company, but only when the company has no inventory row and
    ''' no sale invoice row.
    ''' </summary>
    Private Sub BtnDeleteAllItem_Click(sender As Object, e As EventArgs) Handles BtnDeleteAllItem.Click
        Try
            ' Nothing is deleted and no wait indicator starts unless Question returns True;
            ' WaitStop further down runs either way.
            If Question("Are you sure to delete  record?") = True Then
                WaitStart()
                Dim db As New NewsDBMLDataContext


                '''FOR ITEM SUPPLYER PURCHASE SALE 
                Dim dbInventory = db.tblInventories.Where(Function(i) i.Company_Code = _CompanyCode).FirstOrDefault

                ' FirstOrDefault gives Nothing only when no inventory row exists for the company,
                ' so any inventory row blocks the item delete.
                If dbInventory Is Nothing Then
                    Dim dbData As New DataClasses1DataContext
                    ' This check uses the second data context, since sale invoices are read
                    ' through DataClasses1DataContext rather than NewsDBMLDataContext.
                    Dim dbSaleInvoice = dbData.Sale_Invoices.Where(Function(i) i.Company_Code = _CompanyCode).FirstOrDefault
                    If dbSaleInvoice Is Nothing Then
                        Dim dts = (From i In db.Itemslinqtable1s Where i.Company_Code = _CompanyCode Select i)
                        If dts IsNot Nothing Then
                            ' SubmitChanges inside the loop sends one delete for each item, so ten
                            ' items mean ten round trips, and an error on the sixth leaves five
                            ' already gone.
                            For Each products In dts
                                db.Itemslinqtable1s.DeleteOnSubmit(products)
                                db.SubmitChanges()
                            Next
                            XtraMessageBox.Show("SuccessFully Deleted All Item", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        XtraMessageBox.Show("Please Frist Sale Invoice Delete", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                Else
                    XtraMessageBox.Show("Please Frist Inventory Delete", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
            WaitStop()
        Catch ex As Exception
            WaitStop()
            ' Each entry begins on a new line with a banner naming the form and button, then the
            ' full exception text, then the part of the stack trace that starts at its last letter
            ' c.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "====== FRM DELETE BTNDELETEALLITEM ==== " & Environment.NewLine & ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Removes every inventory row for the company, together with each row's inventory ledger
    ''' entries.
    ''' </summary>
    Private Sub BtnDelInventory_Click(sender As Object, e As EventArgs) Handles BtnDelInventory.Click
        Try
            If Question("Are you sure to delete  record?") = True Then
                WaitStart()
                Using db As New NewsDBMLDataContext
                    ' The Using block disposes this context even when an exception leaves the loop
                    ' early.
                    Dim query = (From i In db.tblInventories Where i.Company_Code = _CompanyCode Select i)
                    If query IsNot Nothing Then
                        For Each products In query
                            Try
                                ' Any exception for one inventory row is passed on by the inner
                                ' Catch to the outer handler, which logs it; rows already removed
                                ' stay removed and the success message does not appear.
                                Dim pId = products.Item.Value
                                ' Val turns the item value into a Double before the compare, so
                                ' item 12 matches ledger rows whose Item equals 12.
                                Dim query1 = From i In db.tblinventoryledgers Where i.Item = Val(pId) Select i
                                If query1 IsNot Nothing Then
                                    For Each products1 In query1
                                        db.tblinventoryledgers.DeleteOnSubmit(products1)
                                        db.SubmitChanges()
                                    Next
                                End If
                                ' Ledger entries for the item are submitted first, and only then
                                ' is the inventory row itself removed.
                                db.tblInventories.DeleteOnSubmit(products)
                                db.SubmitChanges()
                            Catch ex As Exception
                                Throw
                            End Try

                        Next
                        ' Reached only when every row deleted without error; otherwise the outer
                        ' Catch logs the exception instead.
                        XtraMessageBox.Show("SuccessFully Deleted Inventory...!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End Using
            End If
            WaitStop()
        Catch ex As Exception
            WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "====== DELETE FRM BTNDELINVENTORY ==== " & Environment.NewLine & ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Removes every business balance row for the company, each after the balance ledger rows that
    ''' match it.
    ''' </summary>
    Private Sub btndelLerdge_Click(sender As Object, e As EventArgs) Handles btndelLerdge.Click
        Try
            If Question("Are you sure to delete  record?") = True Then
                WaitStart()
                Using db As New DataClasses1DataContext
                    Dim query = (From i In db.Business_Balances Where i.Company_Code = _CompanyCode Select i)
                    If query IsNot Nothing Then
                        ' A failing balance row is passed on by the inner Catch to the outer
                        ' handler, which logs it and ends the loop without a success message.
                        For Each products In query
                            Try
                                ' Val reads the Business value up to its first non-numeric
                                ' character, so "42" and "42x" both match Identy 42, and a value
                                ' with no leading digits matches 0.
                                Dim query1 = From i In db.Business_Balance_Ledgers Where i.Identy = Val(products.Business) Select i
                                For Each products1 In query1
                                    db.Business_Balance_Ledgers.DeleteOnSubmit(products1)
                                    db.SubmitChanges()
                                Next
                                ' The balance row goes only after all of its ledger rows have been
                                ' submitted as deleted.
                                db.Business_Balances.DeleteOnSubmit(products)
                                db.SubmitChanges()
                            Catch ex As Exception
                                Throw
                            End Try

                        Next
                        XtraMessageBox.Show("SuccessFully Deleted Lager Account...!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End Using
            End If
            WaitStop()
        Catch ex As Exception
            WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "====== DELETE FRM BTNDELLERDGE ==== " & Environment.NewLine & ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the company's sale invoices along with their item lines, payment options and staff
    ''' master rows, but only when no inventory row remains.
    ''' </summary>
    Private Sub btnDelSaleInvoice_Click(sender As Object, e As EventArgs) Handles btnDelSaleInvoice.Click
        Try
            If Question("Are you sure to delete  record?") = True Then
                WaitStart()
                Dim dbData As New DataClasses1DataContext
                '''FOR ITEM SUPPLYER PURCHASE SALE 
                Dim db As New NewsDBMLDataContext
                ' The inventory check uses NewsDBMLDataContext, while every delete below goes
                ' through dbData.
                Dim dbInventory = db.tblInventories.Where(Function(i) i.Company_Code = _CompanyCode).FirstOrDefault
                If dbInventory Is Nothing Then
                    ' Invoice item lines are removed first, ahead of the invoice headers at the
                    ' end of this block.
                    Dim dbSaleInvoiceItem = (From i In dbData.Sale_Invoice_Item_Lists Where i.Company_Code = _CompanyCode Select i)
                    If dbSaleInvoiceItem IsNot Nothing Then
                        For Each products In dbSaleInvoiceItem
                            dbData.Sale_Invoice_Item_Lists.DeleteOnSubmit(products)
                            dbData.SubmitChanges()
                        Next
                        ' Payment option rows are cleared for the whole company, not only for the
                        ' invoices being deleted.
                        Dim dbSaleInvoicePayment = (From i In dbData.tblPaymentOptions Where i.Company_Code = _CompanyCode Select i)
                        If dbSaleInvoicePayment IsNot Nothing Then
                            For Each products In dbSaleInvoicePayment
                                dbData.tblPaymentOptions.DeleteOnSubmit(products)
                                dbData.SubmitChanges()
                            Next
                        End If

                        ' Staff master rows for the company are also removed as part of clearing
                        ' sale invoices.
                        Dim dbStaffMaster = (From i In dbData.Tbl_StaffMasters Where i.Company_Code = _CompanyCode Select i)
                        If dbStaffMaster IsNot Nothing Then
                            For Each products In dbStaffMaster
                                dbData.Tbl_StaffMasters.DeleteOnSubmit(products)
                                dbData.SubmitChanges()
                            Next
                        End If

                        ' Invoice headers are deleted last, after the item lines, payments and
                        ' staff rows above.
                        Dim query = (From i In dbData.Sale_Invoices Where i.Company_Code = _CompanyCode Select i)
                        If query IsNot Nothing Then
                            For Each products In query
                                dbData.Sale_Invoices.DeleteOnSubmit(products)
                                dbData.SubmitChanges()
                            Next
                            ' Shown only once all four groups have been removed; a failure in any
                            ' group goes to the Catch and logs instead.
                            XtraMessageBox.Show("SuccessFully Deleted Sale Invoice...!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    End If
                Else
                    XtraMessageBox.Show("Please Frist Inventory Delete", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
            WaitStop()
        Catch ex As Exception
            WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "====== DELETE FRM BTNDELSALEINVOICE ==== " & Environment.NewLine & ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Deletes all item groups for the company when no row in Itemslinqtables exists for it; this
    ''' handler asks for no confirmation and starts no wait indicator.
    ''' </summary>
    Private Sub btnCategrory_Click(sender As Object, e As EventArgs) Handles btnCategrory.Click
        Try
            '''FOR ITEM SUPPLYER PURCHASE SALE
            Dim db As New NewsDBMLDataContext
            Dim dbData As New DataClasses1DataContext
            Dim dbItem = db.Itemslinqtables.Where(Function(i) i.Company_Code = _CompanyCode).FirstOrDefault

            If dbItem Is Nothing Then
                ' Item groups are matched on the CompanyCode property rather than Company_Code.
                Dim dbData1 = (From i In dbData.Tbl_ItemGroups Where i.CompanyCode = _CompanyCode Select i)
                For Each products In dbData1
                    dbData.Tbl_ItemGroups.DeleteOnSubmit(products)
                    dbData.SubmitChanges()
                Next
                XtraMessageBox.Show("SuccessFully Deleted Item Category...!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' Any row in Itemslinqtables for the company blocks the delete, and no item group
                ' row is touched.
                XtraMessageBox.Show("Please Frist Item Delete", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            WaitStop()
        Catch ex As Exception
            WaitStop()
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "====== DELETE FRM BTNCATEGRORY ==== " & Environment.NewLine & ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Deletes all contact rows for the company, but only when the company has no business balance
    ''' rows; like the category handler, it asks for no confirmation.
    ''' </summary>
    Private Sub btnContact_Click(sender As Object, e As EventArgs) Handles btnContact.Click
        Try
            Dim dbData As New DataClasses1DataContext
            ' A single business balance row is enough to block the delete, so the ledger handler
            ' must run first.
            Dim dbData1 = dbData.Business_Balances.Where(Function(i) i.Company_Code = _CompanyCode).FirstOrDefault
            If dbData1 Is Nothing Then
                Dim dbData2 = (From i In dbData.linqBusinesses Where i.Company_Code = _CompanyCode Select i)
                ' Each contact is submitted on its own, so rows deleted before an error stay
                ' deleted.
                For Each products In dbData2
                    dbData.linqBusinesses.DeleteOnSubmit(products)
                    dbData.SubmitChanges()
                Next
                XtraMessageBox.Show("SuccessFully Deleted Contact...!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                XtraMessageBox.Show("Please Frist Lager Delete", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            WaitStop()
        Catch ex As Exception
            WaitStop()
            ' The banner names this button so its log entries can be told apart from those of the
            ' other handlers.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "====== DELETE FRM BTNCONTACT ==== " & Environment.NewLine & ex.ToString() + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
