' Windows form whose buttons each run one AplUpdate operation: updating item prices, inserting or
' updating items, inserting only new items, or uploading stock or sales items. Each handler shows
' the wait indicator, creates a fresh AplUpdate, makes its call and stops the indicator on both
' the success and failure paths. Exceptions are caught in each handler and appended to the shared
' Setting log with a tag naming the button.
Imports System.IO
Imports DevExpress.XtraEditors
Public Class FrmFruitVeg
    ''' <summary>
    ''' Each handler replaces this instance with a new AplUpdate before using it, so no state
    ''' carries over from one button click to the next.
    ''' </summary>
    Dim ObjUpItem As New AplUpdate
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles btnPriceOFAllItem.Click
        Dim StateProductsmodel As New RechargeClass.Rootobject
        Try
            WaitStart()
            ObjUpItem = New AplUpdate
            ' Only a return of exactly 1 counts as success; any other value shows the error box.
            Dim SaveAns As Integer = ObjUpItem.UpdateItemPrice()
            If SaveAns = 1 Then
                XtraMessageBox.Show("SuccessFully Update", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                XtraMessageBox.Show("Not Update Item Price", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            WaitStop()
        Catch ex As Exception
            ' WaitStop also runs in the catch, so the wait indicator is dismissed even when the
            ' update throws.
            WaitStop()
            XtraMessageBox.Show("Not Update Item Price", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Failures show the error box to the user and are appended to the log under the
            ' Setting folder.
            File.AppendAllText(Application.StartupPath() & "\\Setting\\log.txt", Environment.NewLine & "====== FRUITVEG FRM BTNPRICEOFALLITEM ==== " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles BtnUpdateAllItem.Click
        Try
            WaitStart()
            ObjUpItem = New AplUpdate
            ' Categories and measures are inserted or updated before the items. Its return value
            ' is not checked, so only the InsertUpdateItem result decides which message appears.
            ObjUpItem.InsertUpdateCategoryandMeasure()
            Dim insertResult As Object = ObjUpItem.InsertUpdateItem()
            ' insertResult is declared as Object, so this comparison with 1 is resolved at runtime
            ' against whatever InsertUpdateItem returned.
            If insertResult = 1 Then
                XtraMessageBox.Show("SuccessFully Insert", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                XtraMessageBox.Show("Some Error Occur", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            WaitStop()
        Catch ex As Exception
            WaitStop()
            XtraMessageBox.Show("Some Error Occur", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            File.AppendAllText(Application.StartupPath() & "\\Setting\\log.txt", Environment.NewLine & "====== FRUITVEG FRM BTNUPDATEALLITEM ==== " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try

    End Sub

    Private Sub BtnUpdateNewItemOnly_Click(sender As Object, e As EventArgs) Handles BtnUpdateNewItemOnly.Click
        Try
            WaitStart()
            ObjUpItem = New AplUpdate
            ObjUpItem.InsertUpdateCategoryandMeasure()
            ' This follows the same sequence as the update-all button, but calls InsertOnlyItem
            ' for the items step.
            Dim insertResult As Object = ObjUpItem.InsertOnlyItem()
            If insertResult = 1 Then
                XtraMessageBox.Show("SuccessFully Insert", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                XtraMessageBox.Show("Some Error Occur", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            WaitStop()
        Catch ex As Exception
            WaitStop()
            XtraMessageBox.Show("Some Error Occur", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            File.AppendAllText(Application.StartupPath() & "\\Setting\\log.txt", Environment.NewLine & "====== FRUITVEG FRM BTNUPDATENEWITEMONLY ==== " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub btnUploadCurrentStock_Click(sender As Object, e As EventArgs) Handles btnUploadCurrentStock.Click
        Try
            WaitStart()
            ObjUpItem = New AplUpdate
            ' No result is checked and no message box appears, so a successful upload gives no
            ' feedback; only an exception leaves a trace, in the log file.
            ObjUpItem.UploadStock(1)
            WaitStop()
        Catch ex As Exception
            WaitStop()
            File.AppendAllText(Application.StartupPath() & "\\Setting\\log.txt", Environment.NewLine & "====== FRUITVEG FRM BTNUPLOADCURRENTSTOCK ==== " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub BtnUploadSalesItem_Click(sender As Object, e As EventArgs) Handles BtnUploadSalesItem.Click
        Try
            WaitStart()
            ObjUpItem = New AplUpdate
            ' As with the stock upload, success is silent and failures are only written to the
            ' log.
            ObjUpItem.UploadSalesItem(1)
            WaitStop()
        Catch ex As Exception
            WaitStop()
            File.AppendAllText(Application.StartupPath() & "\\Setting\\log.txt", Environment.NewLine & "====== FRUITVEG FRM btnuploadsalesitem ==== " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
