' Links a business to a price list category and lists the existing links in a grid. Saving needs
' nonzero values in both lookups. It then uses LINQ to SQL to check whether that business and
' category pair already exists, and only if none is found does it insert a row stamped with the
' company, user and counter values from GlobalModule. It then refills the grid's dataset and
' clears the inputs. Deleting goes through the typed dataset and its table adapter instead.
' Keyboard shortcuts reuse the button handlers, and each handler appends any exception to a log
' file under the startup folder.
Imports System.IO
Imports DevExpress.XtraEditors
Public Class FrmBusinessAssignPriceList
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Try
            ' Convert.ToInt32 turns an empty EditValue (Nothing) into 0, so an unselected lookup
            ' fails this test; the non-short-circuit And evaluates both sides.
            If (Convert.ToInt32(LookUpEdit1.EditValue) <> 0) And (Convert.ToInt32(LookUpEdit2.EditValue) <> 0) Then
                Dim db As New DataClasses1DataContext
                Dim DtaITem As New Business_PriceList

                ' Looks for any existing row with this business and category; the ordering and
                ' Select do not change whether the result is Nothing, so insertion happens only
                ' when no match exists.
                If (db.Business_PriceLists.Where(Function(i) (i.Business_ID = Val(LookUpEdit1.EditValue)) And i.PriceList_CategoryID = Val(LookUpEdit2.EditValue)).OrderByDescending(Function(i) i.ID).Select(Function(i) i).FirstOrDefault) Is Nothing Then


                    ' CInt throws on non-numeric global values, which sends control to the Catch
                    ' and shows the not-saved message.
                    DtaITem.Company_ID = CInt(GlobalModule._CompanyCode)
                    DtaITem.User_ID = CInt(GlobalModule._UserName)
                    DtaITem.Counter_Name = GlobalModule.GblCounterName

                    DtaITem.Business_ID = Convert.ToInt32(LookUpEdit1.EditValue)
                    ' Display texts are stored alongside the IDs, so the row keeps the names shown
                    ' in the lookups at save time.
                    DtaITem.Business_Name = LookUpEdit1.Text
                    DtaITem.PriceList_CategoryID = Convert.ToInt32(LookUpEdit2.EditValue)
                    DtaITem.PriceList_CatName = LookUpEdit2.Text

                    db.Business_PriceLists.InsertOnSubmit(DtaITem)

                    db.SubmitChanges()
                    ' The grid is bound to the typed dataset, not the LINQ context, so it must be
                    ' refilled to show the row just inserted.
                    Me.Business_PriceListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business_PriceList, GlobalModule._CompanyCode)

                    ClearAll()
                Else

                    MessageBox.Show("Already Add This Price List", "Warring", MessageBoxButtons.OK)

                End If
            Else
                MessageBox.Show("Please Select Category or Price List", "Warring", MessageBoxButtons.OK)
            End If


        Catch ex As Exception
            MessageBox.Show("Price List Not Saved: " + ex.Message, "Error", MessageBoxButtons.OK)
            ' Each log entry holds a label, the full exception text and the stack trace from its
            ' last lowercase "c" onward.
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " Business Price List Save" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try
    End Sub
    Public Sub ClearAll()
        Try
            ' Clearing both values makes the next save fail the zero check until the user selects
            ' both lookups again.
            Me.LookUpEdit1.EditValue = Nothing
            Me.LookUpEdit2.EditValue = Nothing

            LookUpEdit1.Focus()

        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " Business Price List Clear" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    Private Sub FrmBusiness_CatAssingPriceList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' All three tables are filtered by the current company code; the assignment list loads
            ' last.
            Me.Master_CategoryTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Master_Category, GlobalModule._CompanyCode)
            Me.BusinessTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business, GlobalModule._CompanyCode)
            Me.Business_PriceListTableAdapter.Fill(Me.DrateNex_OfficeDataSet.Business_PriceList, GlobalModule._CompanyCode)
            LookUpEdit1.Focus()
            LookUpEdit1.SelectAll()

        Catch ex As Exception

            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " Business Price List Load " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
    Private Sub RepDelete_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepDelete.DoubleClick
        Try
            If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Rows are removed from the dataset first. Validate and EndEdit then commit any
                ' pending edit before Update sends the deletions to the database.
                GridView1.DeleteSelectedRows()
                Me.Validate()
                Me.Business_PriceListBindingSource.EndEdit()
                Me.Business_PriceListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business_PriceList)

            End If
        Catch ex As Exception
            ' If the update fails, the deleted rows are restored in the dataset so the grid
            ' matches the database again.
            Me.DrateNex_OfficeDataSet.Business_PriceList.RejectChanges()
            MessageBox.Show("Record Not Deleted: " + ex.Message, "Error", MessageBoxButtons.OK)
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " Business Price List DoubleClick " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))


        End Try
    End Sub
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " Business Price List Close " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Try
            ClearAll()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + " Business Price List SimpleButton3_Click" + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub
    Private Sub FrmBusiness_AssingPriceList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' The handlers ignore sender and e, so passing Nothing is enough; Ctrl+S saves,
                ' Ctrl+X closes, and Ctrl+R clears.
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then
                SimpleButton3_Click(Nothing, Nothing)

            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath + "\\Setting\\log.txt", Environment.NewLine + "Business Cat Assign Price List MyBase.KeyDown " + Environment.NewLine + ex.ToString + ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))

        End Try
    End Sub

    Private Sub FrmBusinessAssignPriceList_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Focus is set again once the form is visible, because focus set during Load may not take
        ' effect.
        LookUpEdit1.Focus()
    End Sub
End Class
