' Links a business category to a price-list category, allowing at most one link per business
' category, and shows all links for the current company in a grid. On load, three tables filtered
' by _CompanyCode are filled. Saving inserts through a LINQ data context, so the grid's table is
' refilled afterwards and both lookups are reset. Deleting goes the other way, through the grid,
' binding source and table adapter. Most handlers append the exception and a stack-trace tail to
' Setting\log.txt under the startup path.
Option Strict On
Imports DevExpress.XtraEditors

Public Class FrmBusiness_CatAssignPriceList

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            ' An empty lookup gives Nothing, which converts to 0, and Clear sets -1, so both
            ' lookups must hold a positive id.
            If Convert.ToInt32(LookUpEdit1.EditValue) > 0 And Convert.ToInt32(LookUpEdit2.EditValue) > 0 Then
                Dim db As New DataClasses1DataContext
                Dim newEntry As New Business_CategoryWisePriceList
                ' The filter uses only the business category, so a category already linked to any
                ' price list blocks a second link. The descending order does not affect the
                ' existence check below.
                Dim existingLinks = From i In db.Business_CategoryWisePriceLists Where (i.Business_CategoryID) = Val(LookUpEdit1.EditValue) Order By i.ID Descending Select i

                ' FirstOrDefault runs the query. For example, if business category 5 is already
                ' linked to price list 2, trying to link 5 to price list 3 finds that row and goes
                ' to the warning instead.
                If existingLinks.FirstOrDefault Is Nothing Then
                    newEntry.Company_ID = _CompanyCode
                    newEntry.User_ID = _UserName
                    newEntry.Counter_Name = GblCounterName
                    newEntry.Business_CategoryID = Convert.ToInt32(LookUpEdit1.EditValue)
                    ' The display texts are stored next to the ids, so the row keeps the names as
                    ' they read when it was saved.
                    newEntry.Business_CatName = LookUpEdit1.Text
                    newEntry.PriceList_CategoryID = Convert.ToInt32(LookUpEdit2.EditValue)
                    newEntry.PriceList_CatName = LookUpEdit2.Text
                    db.Business_CategoryWisePriceLists.InsertOnSubmit(newEntry)
                    db.SubmitChanges()
                    ' The insert bypassed the dataset, so without this refill the grid would not
                    ' show the new row until the form is reopened.
                    Business_CategoryWisePriceListTableAdapter.Fill(DrateNex_OfficeDataSet.Business_CategoryWisePriceList, _CompanyCode)
                    Call ClearAll()
                Else
                    ' Nothing is saved here, and both lookups keep their current choices.
                    MessageBox.Show("Already Add This Price List", "Warring", MessageBoxButtons.OK)
                End If
            Else
                MessageBox.Show("Please Select Category or Price List", "Warring", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            MessageBox.Show("Record could not be saved." & Environment.NewLine & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The log entry is a header, the full exception text, then the part of the stack trace
            ' from its last letter c onward.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Assing Price List Save" & Environment.NewLine & ex.ToString & (ex.StackTrace).Substring((ex.StackTrace).LastIndexOf("c")))
        End Try
    End Sub
    ''' <summary>
    ''' Setting -1 matches no row, so both lookups show empty and the save check rejects them until
    ''' new choices are made. This runs after a successful save and from the reset button or Ctrl+R.
    ''' </summary>
    Public Sub ClearAll()
        Try
            LookUpEdit1.EditValue = -1
            LookUpEdit2.EditValue = -1
            LookUpEdit1.Focus()
        Catch Ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Assing Price List Clear All" & Environment.NewLine & Ex.ToString & (Ex.StackTrace).Substring((Ex.StackTrace).LastIndexOf("c")))
        End Try
    End Sub
    Private Sub frmBusiness_CatAssingPriceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Master_CategoryTableAdapter.Fill(DrateNex_OfficeDataSet.Master_Category, _CompanyCode)
            TblBusinessGroupTableAdapter.Fill(DrateNex_OfficeDataSet.tblBusinessGroup, _CompanyCode)
            Business_CategoryWisePriceListTableAdapter.Fill(DrateNex_OfficeDataSet.Business_CategoryWisePriceList, _CompanyCode)
            LookUpEdit1.Focus()
            LookUpEdit1.SelectAll()
        Catch Ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Assing Price List Load " & Environment.NewLine & Ex.ToString & (Ex.StackTrace).Substring((Ex.StackTrace).LastIndexOf("c")))
        End Try
    End Sub

    Private Sub RepDelete_DoubleClick(sender As Object, e As EventArgs) Handles RepDelete.DoubleClick
        Try
            ' DeleteSelectedRows only marks rows as deleted in the dataset. Validate and EndEdit
            ' commit any pending edit before Update sends the deletions to the database.
            If XtraMessageBox.Show("Are You Sure Delete This Record!", "Confirm", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                GridView1.DeleteSelectedRows()
                Me.Validate()
                Me.Business_CategoryWisePriceListBindingSource.EndEdit()
                Me.Business_CategoryWisePriceListTableAdapter.Update(Me.DrateNex_OfficeDataSet.Business_CategoryWisePriceList)
            End If
        Catch Ex As Exception
            ' This restores the rows marked deleted, and discards any other uncommitted change in
            ' the table, so the grid matches the database again after a failed update.
            Me.DrateNex_OfficeDataSet.Business_CategoryWisePriceList.RejectChanges()
            MessageBox.Show("Record could not be deleted." & Environment.NewLine & Ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Assing Price List DoubleClick " & Environment.NewLine & Ex.ToString & (Ex.StackTrace).Substring((Ex.StackTrace).LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Try
            Me.Close()
        Catch Ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Assing Price List Close " & Environment.NewLine & Ex.ToString & (Ex.StackTrace).Substring((Ex.StackTrace).LastIndexOf("c")))
        End Try
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Try
            ClearAll()
        Catch Ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Business Assing Price List SimpleBtn3.Click" & Environment.NewLine & Ex.ToString & (Ex.StackTrace).Substring((Ex.StackTrace).LastIndexOf("c")))
        End Try
    End Sub

    Private Sub frmBusiness_CatAssingPriceList_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' The shortcuts call the click handlers directly with Nothing arguments, which is
                ' harmless because neither handler reads sender or e.
                SimpleButton1_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then
                SimpleButton3_Click(Nothing, Nothing)
            End If
        Catch Ex As Exception
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Business Cat Assign Price List MyBase.KeyDown " & Environment.NewLine & Ex.ToString & (Ex.StackTrace).Substring((Ex.StackTrace).LastIndexOf("c")))
        End Try

    End Sub

    Private Sub FrmBusiness_CatAssignPriceList_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus only takes effect on a visible control. The call during Load runs before the form
        ' is shown, so focus is set again here.
        LookUpEdit1.Focus()
    End Sub
End Class
