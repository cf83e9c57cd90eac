' Records a finished production batch: in NewRow mode the user picks an item that has a
' Producttion_Master recipe and enters a quantity, and the form scales the recipe's raw-material
' lines into GblProRowTable, prices them from Item.Cost and totals them. Saving writes the batch
' master row, one detail row per raw line, the finished item's stock increase and each raw item's
' stock decrease, with ledger entries, in one SQL transaction. In any other mode the form shows a
' saved batch read-only. Setting cmdPItem.EditValue drives the loading, and both change handlers
' branch on globamode, so the mode must be known before that value is assigned.
Imports System.Data.SqlClient
Imports DevExpress.XtraNavBar
Imports System.Security.Cryptography
Imports System.IO
Public Class FrmFinishProduction
    ''' <summary>
    ''' Shared by both change handlers, which rebuild it; CountTotal reads it for the labels and
    ''' BtnSave_Click saves it, so the grid and the saved detail rows are the same rows.
    ''' </summary>
    Dim GblProRowTable As New DataTable
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    Dim con As String = GblConectionString
    ''' <summary>
    ''' Fixed in the constructor; NewRow makes the handlers recompute from the recipe, while any
    ''' other value makes them only reload a saved record.
    ''' </summary>
    Dim globamode As Mode
    ''' <summary>
    ''' Holds the ID of the Producttion_Master row the last recipe lookup found, or -1 when no item
    ''' is chosen or the item has no recipe.
    ''' </summary>
    Dim ID As Integer = -1
    Public Sub New(ByVal Mode As Mode)
        ' Set before the EditValue assignments below, because the change handlers those
        ' assignments fire read it.
        globamode = Mode

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        GblProRowTable = ProductionRowTable()
        ' Bound once; rows the handlers add or clear later appear in the grid with no rebinding.
        GridControl1.DataSource = GblProRowTable
        If Mode = JalteNix.Mode.NewRow Then
            ' Shows the highest existing batch ID, then offers only items that have a recipe.
            GetID()
            ItemFill()
            txtdate.DateTime = Now.Date
        Else
            ' Edit mode is read-only: no save button, and neither the date nor the quantity can be
            ' changed.
            BtnSave.Visible = False
            txtdate.Enabled = False
            txtUnititem.Enabled = False
            Dim data As New DataTable
            Dim sqlcon As New SqlConnection(con)
            sqlcon.Open()
            ' Only the item referenced by the batch being edited is loaded, so the combo holds
            ' that single choice.
            Dim sqlcmd As SqlCommand = New SqlCommand("SELECT [id],[Item Name],[Type],[Cost] FROM [dbo].[Item] WHERE  id in (select  P_ItemID  from [dbo].[Finished_Production_Master] where Company_ID=" & _CompanyCode & " AND ID=" & EditRecordID & ")", sqlcon)
            Using sqlsdp As New SqlDataAdapter(sqlcmd)
                sqlsdp.Fill(data)
            End Using
            cmdPItem.Properties.DataSource = data
            cmdPItem.Properties.DisplayMember = "Item Name"
            cmdPItem.Properties.ValueMember = "id"
            If data(0).Item("id").ToString <> "" Then
                ' Assigning EditValue fires cmdPItem_EditValueChanged, which in this mode loads
                ' the saved quantity, date and raw lines into the grid.
                cmdPItem.EditValue = data(0).Item("id")
            End If
            ' Keeps saved quantities fixed, so GridView1_CellValueChanged never recosts a row in
            ' this mode.
            GridView1.Columns("Unit").OptionsColumn.AllowEdit = False
            cmdPItem.Enabled = False
            sqlcon.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rows.Add calls elsewhere pass values by position, so the column order P_ItemID, Unit,
    ''' Unit_Measurement, Item Name, Cost must stay as it is; Unit is Integer, so scaled quantities
    ''' are rounded when stored.
    ''' </summary>
    Function ProductionRowTable() As DataTable
        Dim table As New DataTable
        table.Columns.Add("P_ItemID", GetType(Integer))
        table.Columns.Add("Unit", GetType(Integer))
        table.Columns.Add("Unit_Measurement", GetType(String))
        table.Columns.Add("Item Name", GetType(String))
        table.Columns.Add("Cost", GetType(Double))
        Return table
    End Function

    ''' <summary>
    ''' Offers only items with at least one Producttion_Master recipe for the current company; any
    ''' error leaves the combo without a list and shows nothing.
    ''' </summary>
    Private Sub ItemFill()
        Try
            Dim data As New DataTable
            Dim sqlcon As New SqlConnection(con)
            sqlcon.Open()
            Dim sqlcmd As SqlCommand = New SqlCommand("select [Item Name],id from Item where id in(select Distinct P_ItemID  from [dbo].[Producttion_Master] where Company_ID=" & _CompanyCode & ")", sqlcon)
            Using sqlsdp As New SqlDataAdapter(sqlcmd)
                sqlsdp.Fill(data)
            End Using
            cmdPItem.Properties.DataSource = data
            cmdPItem.Properties.DisplayMember = "Item Name"
            cmdPItem.Properties.ValueMember = "id"
            sqlcon.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sums the Cost column into the total label and divides it by the batch quantity for the
    ''' per-unit label: costs 30 and 20 give 50, and 10 units give 5.
    ''' </summary>
    Private Sub CountTotal()
        Try
            Dim Grandtotal As Double
            Dim UnitTotal As Double
            ' With no rows both labels keep whatever they showed before.
            If GblProRowTable.Rows.Count > 0 Then
                Grandtotal = 0
                UnitTotal = 0
                For Each r As DataRow In GblProRowTable.Rows
                    If r.Item("Cost").ToString <> "" Then
                        UnitTotal = UnitTotal + Convert.ToDouble(r.Item("Cost").ToString)
                    End If
                Next
                ' An empty quantity leaves the per-unit cost at 0 while the total is still shown.
                If txtUnititem.Text <> "" Then
                    Grandtotal = UnitTotal / Convert.ToDouble(txtUnititem.Text)
                End If

                LabelControl9.Text = Math.Round(Grandtotal, 2).ToString
                LabelControl11.Text = Math.Round(UnitTotal, 2).ToString
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Puts the highest batch ID across all companies into LabelControl4, or 0 when the table is
    ''' empty.
    ''' </summary>
    Private Sub GetID()
        Dim data As New DataTable
        Dim sqlcon As New SqlConnection(con)
        sqlcon.Open()
        ' The CASE turns an empty table's NULL into 0, so the query returns one row even then.
        Dim sqlcmd As SqlCommand = New SqlCommand("Select case when (MAX(ID) is null) then 0 else MAX(ID) end from Finished_Production_Master", sqlcon)
        Using sqlsdp As New SqlDataAdapter(sqlcmd)
            sqlsdp.Fill(data)
        End Using
        If data.Rows.Count > 0 Then
            LabelControl4.Text = data.Rows(0).Item(0).ToString
        Else
            MessageBox.Show("Error in ID get")
        End If
        sqlcon.Close()
    End Sub

    Private Sub clear()
    End Sub

    ''' <summary>
    ''' In NewRow mode a new quantity rebuilds every raw line from the recipe, so quantities typed
    ''' into the grid are lost.
    ''' </summary>
    Private Sub txtUnititem_EditValueChanged(sender As Object, e As EventArgs) Handles txtUnititem.EditValueChanged
        Try
            ' Text that is exactly "0" leaves the grid as it was; empty or non-numeric text goes
            ' on and gives zero quantities through the RUnit catch.
            If txtUnititem.Text <> "0" Then
                If (globamode = Mode.NewRow) Then
                    ' Cleared first so a rebuild never adds to the lines of the last one.
                    GblProRowTable.Rows.Clear()

                    ' The Integer is used as a Boolean: any nonzero item id is True, while 0 or no
                    ' selection (Convert.ToInt32 of Nothing is 0) skips to ID = -1 with the grid
                    ' left empty.
                    If Convert.ToInt32(cmdPItem.EditValue) Then

                        Dim tablea As New DataTable

                        Dim SqlCona As New SqlConnection(con)
                        SqlCona.Open()
                        Dim sqlcmda As SqlCommand = New SqlCommand("select * from [dbo].[Producttion_Master]  where Company_ID = " & _CompanyCode & " and P_ItemID = " & Convert.ToInt32(cmdPItem.EditValue) & "", SqlCona)
                        Using Dta = New SqlDataAdapter(sqlcmda)
                            Dta.Fill(tablea)
                        End Using

                        If tablea.Rows.Count > 0 Then
                            ' Only the first recipe row is used; its Unit is the batch size the
                            ' raw-line quantities are written for.
                            Dim Unit = tablea.Rows(0)("Unit").ToString
                            ID = Convert.ToInt32(tablea.Rows(0)("ID").ToString)
                            lblpItem.Text = tablea.Rows(0)("Unit_Measurement").ToString

                            Dim RUnit As Double = 0
                            Try
                                If Unit.ToString <> "" Then
                                    ' Scales the batch to a percentage of the recipe size: a
                                    ' recipe for 50 units with 25 entered gives 25 * 100 / 50 =
                                    ' 50.
                                    RUnit = Convert.ToDouble(txtUnititem.Text.ToString) * 100 / Convert.ToDouble(Unit.ToString.Trim)
                                Else
                                    RUnit = 0
                                End If

                            Catch exa As Exception
                                ' A parse failure makes every quantity and cost below 0 instead of
                                ' stopping the rebuild.
                                RUnit = 0
                            End Try

                            Dim rawtable As New DataTable
                            ' Raw lines are matched through the recipe row's ID, not the item id;
                            ' the left join to Item supplies Item Name.
                            Dim sqlcmdra As SqlCommand = New SqlCommand("select * from [dbo].[Production_Row_Detail] as PR  left join item  on PR.P_Row_ID = item.id where PR.P_ItemID =" & Convert.ToInt32(ID) & " and PR.Company_ID =" & _CompanyCode & "", SqlCona)
                            Using dra = New SqlDataAdapter(sqlcmdra)
                                dra.Fill(rawtable)
                            End Using

                            For Each r As DataRow In rawtable.Rows
                                Dim cost As Double = 0
                                Dim RawQty As Double = 0
                                Dim tableS As New DataTable
                                Try
                                    ' Each line's cost comes from its own query on the same open
                                    ' connection.
                                    Dim sqlcmd As SqlCommand = New SqlCommand("Select Cost from [Item] where [id] = " & Convert.ToInt32(r.Item("P_Row_ID")) & "", SqlCona)
                                    Using Sqldap As New SqlDataAdapter(sqlcmd)
                                        Sqldap.Fill(tableS)
                                    End Using
                                    If tableS.Rows.Count > 0 Then
                                        ' A raw line of 8 at RUnit 50 needs 8 * 50 / 100 = 4; at
                                        ' an Item.Cost of 2.5 that costs 4 * 2.5 = 10.
                                        RawQty = (Convert.ToDouble(r.Item("Unit").ToString) * RUnit) / 100
                                        If tableS(0).Item("Cost").ToString <> "" Then
                                            cost = (RawQty) * Convert.ToDouble(tableS(0).Item("Cost").ToString)
                                        Else
                                            cost = 0
                                        End If

                                    Else
                                        ' A raw item missing from Item gets quantity and cost 0,
                                        ' but the line is still added.
                                        RawQty = 0
                                        cost = 0
                                    End If
                                Catch ex As Exception
                                    ' A failure here zeroes the cost but keeps any quantity
                                    ' already worked out.
                                    cost = 0
                                End Try

                                ' Convert.ToInt32 rounds half to even, so 4.5 is stored as 4,
                                ' while the cost was worked out from the unrounded 4.5.
                                GblProRowTable.Rows.Add(Convert.ToInt32(r.Item("P_Row_ID")), Convert.ToInt32(RawQty), Convert.ToString(r.Item("Unit_Measurement")), Convert.ToString(r.Item("Item Name")), Convert.ToDouble(cost))
                                ' Called after each line, so once the last line is added the
                                ' labels hold the full totals.
                                CountTotal()
                            Next
                        Else
                            ID = -1
                        End If
                        SqlCona.Close()
                    Else
                        ID = -1
                    End If
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The NewRow branch repeats txtUnititem_EditValueChanged step for step, so a change to one
    ''' must be made in the other; it also runs when the save resets the item to 0.
    ''' </summary>
    Private Sub cmdPItem_EditValueChanged(sender As Object, e As EventArgs) Handles cmdPItem.EditValueChanged
        Try
            If globamode = Mode.NewRow Then
                GblProRowTable.Rows.Clear()

                If Convert.ToInt32(cmdPItem.EditValue) Then

                    Dim tablea As New DataTable

                    Dim SqlCona As New SqlConnection(con)
                    SqlCona.Open()
                    Dim sqlcmda As SqlCommand = New SqlCommand("select * from [dbo].[Producttion_Master]  where Company_ID = " & _CompanyCode & " and P_ItemID = " & Convert.ToInt32(cmdPItem.EditValue) & "", SqlCona)
                    Using Dta = New SqlDataAdapter(sqlcmda)
                        Dta.Fill(tablea)
                    End Using

                    If tablea.Rows.Count > 0 Then
                        Dim Unit = tablea.Rows(0)("Unit").ToString
                        ID = Convert.ToInt32(tablea.Rows(0)("ID").ToString)
                        lblpItem.Text = tablea.Rows(0)("Unit_Measurement").ToString

                        Dim RUnit As Double = 0
                        Try
                            If Unit.ToString <> "" Then
                                RUnit = Convert.ToDouble(txtUnititem.Text.ToString) * 100 / Convert.ToDouble(Unit.ToString.Trim)
                            Else
                                RUnit = 0
                            End If

                        Catch exa As Exception
                            RUnit = 0
                        End Try

                        Dim rawtable As New DataTable
                        Dim sqlcmdra As SqlCommand = New SqlCommand("select * from [dbo].[Production_Row_Detail] as PR  left join item  on PR.P_Row_ID = item.id where PR.P_ItemID =" & Convert.ToInt32(ID) & " and PR.Company_ID =" & _CompanyCode & "", SqlCona)
                        Using dra = New SqlDataAdapter(sqlcmdra)
                            dra.Fill(rawtable)
                        End Using

                        For Each r As DataRow In rawtable.Rows
                            Dim cost As Double = 0
                            Dim RawQty As Double = 0
                            Dim tableS As New DataTable
                            Try
                                Dim sqlcmd As SqlCommand = New SqlCommand("Select Cost from [Item] where [id] = " & Convert.ToInt32(r.Item("P_Row_ID")) & "", SqlCona)
                                Using Sqldap As New SqlDataAdapter(sqlcmd)
                                    Sqldap.Fill(tableS)
                                End Using
                                If tableS.Rows.Count > 0 Then
                                    RawQty = (Convert.ToDouble(r.Item("Unit").ToString) * RUnit) / 100
                                    If tableS(0).Item("Cost").ToString <> "" Then
                                        cost = (RawQty) * Convert.ToDouble(tableS(0).Item("Cost").ToString)
                                    Else
                                        cost = 0
                                    End If

                                Else
                                    RawQty = 0
                                    cost = 0
                                End If
                            Catch ex As Exception
                                cost = 0
                            End Try

                            GblProRowTable.Rows.Add(Convert.ToInt32(r.Item("P_Row_ID")), Convert.ToInt32(RawQty), Convert.ToString(r.Item("Unit_Measurement")), Convert.ToString(r.Item("Item Name")), Convert.ToDouble(cost))
                            CountTotal()
                        Next
                    Else
                        ID = -1
                    End If
                    SqlCona.Close()
                Else
                    ID = -1
                End If

            Else
                ' Outside NewRow this reloads the batch being edited instead of recomputing it
                ' from the recipe.
                GblProRowTable.Rows.Clear()
                If Convert.ToInt32(cmdPItem.EditValue) Then
                    Dim Table As New DataTable
                    Dim SqlCon As New SqlConnection(con)
                    SqlCon.Open()
                    ' The batch is matched on its ID alone, without the company filter used
                    ' elsewhere.
                    Dim sqlcmd As SqlCommand = New SqlCommand("SELECT * FROM Finished_Production_Master WHERE ID = " & EditRecordID & "", SqlCon)
                    Using sqlsdp As New SqlDataAdapter(sqlcmd)
                        sqlsdp.Fill(Table)
                    End Using
                    If Table.Rows.Count > 0 Then
                        ' Setting the text fires txtUnititem_EditValueChanged, which does nothing
                        ' outside NewRow, so the saved lines are not overwritten.
                        txtUnititem.Text = Table.Rows(0).Item("Unit").ToString
                        lblpItem.Text = Table.Rows(0).Item("Unit_Measurement").ToString
                        txtdate.DateTime = Table.Rows(0).Item("FP_Date")
                        Dim DT As New DataTable
                        ' Here the detail P_ItemID is the raw item id itself, and Finish_PID links
                        ' each line to the batch.
                        Dim sqlcmdT As SqlCommand = New SqlCommand("select * from [dbo].[Finished_Production_Raw_Detail] left join [dbo].[Item] on [Finished_Production_Raw_Detail].P_ItemID = Item.id where [Finished_Production_Raw_Detail].Finish_PID=" & EditRecordID & " and [Finished_Production_Raw_Detail].[Company_ID]=" & _CompanyCode & "", SqlCon)

                        Using Dtaf As New SqlDataAdapter(sqlcmdT)
                            Dtaf.Fill(DT)
                        End Using
                        For Each r As DataRow In DT.Rows
                            Dim cost As Double = 0
                            Dim table2 As New DataTable
                            Dim sqlcmdq As SqlCommand = New SqlCommand("Select Cost from [Item] where [id] = " & Convert.ToInt32(r.Item("P_ItemID")) & "", SqlCon)
                            Using Sqldap As New SqlDataAdapter(sqlcmdq)
                                Sqldap.Fill(table2)
                            End Using
                            If table2.Rows.Count > 0 Then
                                If table2(0).Item("Cost").ToString <> "" Then
                                    ' Priced at the item's current cost, not the cost when the
                                    ' batch was saved: 10 units at 3 show 30.
                                    cost = Convert.ToDouble(r.Item("Unit")) * Convert.ToDouble(table2(0).Item("Cost").ToString)
                                Else
                                    cost = 0
                                End If

                            Else
                                cost = 0
                            End If
                            GblProRowTable.Rows.Add(Convert.ToInt32(r.Item("P_ItemID")), Convert.ToInt32(r.Item("Unit")), Convert.ToString(r.Item("Unit_Measurement")), Convert.ToString(r.Item("Item Name")), Convert.ToDouble(cost))
                            CountTotal()
                        Next
                    End If
                    SqlCon.Close()
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>The item's current stock as purchases and sales keep it: the Available of its latest inventory-ledger
    ''' entry, or the tblInventory figure when the item has no ledger entry yet.</summary>
    Private Function LedgerStock(con As SqlConnection, tr As SqlTransaction, item As Integer, creditDebit As Object) As Double
        Using cmd As New SqlCommand("SELECT TOP 1 Available FROM tblinventoryledger WHERE Item = @Item ORDER BY id DESC", con, tr)
            cmd.Parameters.AddWithValue("@Item", item)
            Dim v = cmd.ExecuteScalar()
            ' With no ledger entry Val reads the leading number of the CreditDebit text, e.g. "40"
            ' gives 40; a null or empty value gives 0.
            Return If(v Is Nothing OrElse IsDBNull(v), Val(Convert.ToString(creditDebit)), Convert.ToDouble(v))
        End Using
    End Function

    ''' <summary>
    ''' The batch is saved as a new record, and all of its writes share the transaction tr.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Dim Row As Integer
        Dim tr As SqlTransaction = Nothing
        Try
            If MessageBox.Show("Are you sure to save?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' Declining the prompt, an empty grid or no item chosen leaves the database
                ' untouched.
                If GblProRowTable.Rows.Count > 0 AndAlso Convert.ToInt32(cmdPItem.EditValue) <> 0 Then
                    Dim SqlCon As New SqlConnection(con)
                    SqlCon.Open()
                    tr = SqlCon.BeginTransaction()
                    ' The date goes in as an MM/dd/yyyy literal; Convert.ToInt32 rounds a
                    ' fractional quantity (2.5 gives 2) and non-numeric text throws, rolling back;
                    ' SCOPE_IDENTITY puts the new row's identity into @ID.
                    Dim sqlcmdM As New SqlCommand("INSERT INTO [dbo].[Finished_Production_Master] (P_ItemID,Company_ID,Unit,Unit_Measurement,FP_Date,Counter_Name,User_ID) VALUES (" & Convert.ToInt32(cmdPItem.EditValue) & "," & _CompanyCode & "," & Convert.ToInt32(txtUnititem.Text) & ",@Unit_Measurement,'" & txtdate.DateTime.Date.ToString("MM/dd/yyyy") & "',@Counter_Name,@User_ID); SET @ID = SCOPE_IDENTITY()", SqlCon, tr)
                    sqlcmdM.Parameters.AddWithValue("@Unit_Measurement", lblpItem.Text.ToString)
                    sqlcmdM.Parameters.AddWithValue("@Counter_Name", If(GblCounterName, ""))
                    sqlcmdM.Parameters.AddWithValue("@User_ID", _UserName)
                    sqlcmdM.Parameters.Add("@ID", SqlDbType.Int).Direction = ParameterDirection.Output
                    ' Row is the affected-row count, 1 on success, and is reused below as the
                    ' ledger [Doc No].
                    Row = sqlcmdM.ExecuteNonQuery()
                    If Row > 0 Then
                        Dim rowinv As Integer = 0
                        Dim rowinvL As Integer = 0
                        Try
                            Dim tblinv As New DataTable
                            ' Only the first inventory row for the item is updated. With no row,
                            ' the finished stock and its ledger entry are skipped. An error here
                            ' fails the whole save, like one in the raw materials below.
                            Dim sqlcmdinv As SqlCommand = New SqlCommand("Select CreditDebit,id from tblInventory WHERE [Company Code] =" & _CompanyCode & " AND Item=" & Convert.ToInt32(cmdPItem.EditValue) & " ", SqlCon, tr)
                            Using Sqldap As New SqlDataAdapter(sqlcmdinv)
                                Sqldap.Fill(tblinv)
                            End Using
                            If tblinv.Rows.Count > 0 Then
                                ' New finished stock is current stock plus the batch, e.g. 40 + 25
                                ' = 65. The ledger records the batch as Purchased.
                                Dim invavl As Double = LedgerStock(SqlCon, tr, Convert.ToInt32(cmdPItem.EditValue), tblinv.Rows(0).Item("CreditDebit")) + Convert.ToDouble(txtUnititem.Text.ToString.Trim)
                                rowinv = New SqlCommand("UPDATE tblInventory set CreditDebit =" & invavl & "  WHERE [Company Code] =" & _CompanyCode & " AND [id]=" & Convert.ToInt32(tblinv.Rows(0).Item("id").ToString) & " ", SqlCon, tr).ExecuteNonQuery()
                                ' The ledger [Doc No] receives Row, the master insert's
                                ' affected-row count, not the identity in iDCommand2.
                                Dim sqlcmdL As New SqlCommand("INSERT INTO [dbo].[tblinventoryledger] (Item,Purchased,Available,Date,Type,[Doc No],Note,Counter_Name,User_ID) VALUES (" & Convert.ToInt32(cmdPItem.EditValue) & ",@Sold," & invavl & ",'" & Now.Date.ToString("MM/dd/yyyy") & "','Consuption'," & Row & ",@Note ,@Counter_Name,@User_ID)", SqlCon, tr)
                                ' The @Sold parameter fills the Purchased column in this
                                ' statement.
                                sqlcmdL.Parameters.AddWithValue("@Sold", Convert.ToInt32(txtUnititem.Text))
                                sqlcmdL.Parameters.AddWithValue("@Note", "<color=gray> " & txtUnititem.Text & " Item Produced")
                                sqlcmdL.Parameters.AddWithValue("@Counter_Name", If(GblCounterName, ""))
                                sqlcmdL.Parameters.AddWithValue("@User_ID", _UserName)
                                rowinvL = sqlcmdL.ExecuteNonQuery()
                                If rowinv > 0 Then
                                End If
                            End If
                        Catch exx As Exception
                            Throw
                        End Try

                        ' The detail rows are linked to the Finished_Production_Master row inserted
                        ' above, by the identity that insert returned in @ID.
                        Dim iDCommand2 As Integer = Convert.ToInt32(sqlcmdM.Parameters("@ID").Value)

                        ' These statements run in the save's transaction, with no inner Try. An
                        ' exception rolls back every write of the save, shows the error and skips
                        ' the success message and reset.
                        For Each r As DataRow In GblProRowTable.Rows
                            ' Each grid row becomes one detail row linked by iDCommand2, keeping
                            ' the grid's rounded Integer quantity.
                            Dim sqlcmdA As New SqlCommand("INSERT INTO [dbo].[Finished_Production_Raw_Detail] ([Finish_PID],[P_ItemID],[Company_ID],[Unit],[Unit_Measurement]) VALUES (" & iDCommand2 & "," & r("P_ItemID").ToString & "," & _CompanyCode & "," & r("Unit").ToString & ",@Unit_Measurement)", SqlCon, tr)
                            sqlcmdA.Parameters.AddWithValue("@Unit_Measurement", r("Unit_Measurement").ToString)
                            Dim RowA As Integer = sqlcmdA.ExecuteNonQuery()
                            Dim tblinv As New DataTable
                            Dim sqlcmdinv As SqlCommand = New SqlCommand("SELECT CreditDebit,id FROM tblInventory WHERE [Company Code] =" & _CompanyCode & " AND Item=" & Convert.ToInt32(r.Item("P_ItemID")) & "", SqlCon, tr)
                            Using Sqldap As New SqlDataAdapter(sqlcmdinv)
                                Sqldap.Fill(tblinv)
                            End Using
                            If tblinv.Rows.Count > 0 Then
                                ' Raw stock drops by the line quantity, e.g. 100 - 10 = 90, and
                                ' nothing stops it going below zero. The ledger Sold is the
                                ' line quantity.
                                Dim invavl As Double = LedgerStock(SqlCon, tr, Convert.ToInt32(r.Item("P_ItemID")), tblinv.Rows(0).Item("CreditDebit")) - Convert.ToDouble(r.Item("Unit"))
                                rowinv = New SqlCommand("UPDATE tblInventory set CreditDebit =" & invavl & "  WHERE [Company Code] =" & _CompanyCode & " AND [id]=" & Convert.ToInt32(tblinv.Rows(0).Item("id").ToString) & " ", SqlCon, tr).ExecuteNonQuery()
                                ' Both ledger inserts use the Type 'Consuption', told apart by
                                ' whether Purchased or Sold is filled.
                                Dim sqlcmdL As New SqlCommand("INSERT INTO [dbo].[tblinventoryledger] (Item,Sold,Available,Date,Type,[Doc No],Note,Counter_Name,User_ID) VALUES (" & Convert.ToInt32(r.Item("P_ItemID")) & "," & Convert.ToInt32(r.Item("Unit")) & "," & invavl & ",'" & Now.Date.ToString("MM/dd/yyyy") & "','Consuption'," & Row & ",@Note ,@Counter_Name,@User_ID)", SqlCon, tr)
                                sqlcmdL.Parameters.AddWithValue("@Note", "<color=gray> " & r.Item("Unit").ToString & " Item Sold")
                                sqlcmdL.Parameters.AddWithValue("@Counter_Name", If(GblCounterName, ""))
                                sqlcmdL.Parameters.AddWithValue("@User_ID", _UserName)
                                rowinvL = sqlcmdL.ExecuteNonQuery()
                                If rowinv > 0 Then
                                End If
                            End If
                        Next

                        ' Committed only after every detail row and inventory change has
                        ' succeeded.
                        tr.Commit()
                        MessageBox.Show("Save SuccessFully......")
                        ' Resets for the next batch: setting EditValue to 0 fires
                        ' cmdPItem_EditValueChanged, which clears the grid and sets ID to -1, and
                        ' setting the quantity fires txtUnititem_EditValueChanged, which also
                        ' finds no item.
                        GetID()
                        txtdate.Text = Now.Date
                        cmdPItem.EditValue = 0
                        txtUnititem.Text = 1
                        LabelControl9.Text = 0
                        LabelControl11.Text = 0
                        GblProRowTable.Rows.Clear()
                    End If
                    ' Reached only when no exception was thrown; the connection is not closed on
                    ' the error path.
                    SqlCon.Close()
                End If

            End If

        Catch ex As Exception
            ' A save that fails part way is undone as a whole; after the commit there is nothing to undo.
            If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Recosts a grid line when its quantity is edited by hand; edit mode blocks that column, so
    ''' this only runs in NewRow mode.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            If e.RowHandle >= 0 Then
                ' Only Unit edits are handled, so the Cost value written below re-fires this event
                ' with FieldName Cost and is ignored, with no loop.
                If e.Column.FieldName = "Unit" Then
                    Dim cost As Double = 0
                    Dim sqlcon As New SqlConnection(con)
                    sqlcon.Open()
                    Dim sqlcmd As SqlCommand = New SqlCommand("Select Cost from [Item] where [id] = " & GetRowValue(GridView1, ColP_ID) & "", sqlcon)
                    Dim tables As New DataTable
                    Using Sqldap As New SqlDataAdapter(sqlcmd)
                        Sqldap.Fill(tables)
                    End Using
                    If tables.Rows.Count > 0 Then
                        If tables(0).Item("Cost").ToString <> "" Then
                            ' New line cost is quantity times the item's current cost: 6 * 2.5 =
                            ' 15.
                            cost = Convert.ToDouble(GetRowValue(GridView1, ColUnit)) * Convert.ToDouble(tables(0).Item("Cost").ToString)
                        Else
                            cost = 0
                        End If
                    Else
                        cost = 0
                    End If
                    ' Writes to the focused row, which is the row the user just edited, then
                    ' refreshes both totals.
                    Me.GridView1.SetRowCellValue(Me.GridView1.FocusedRowHandle, "Cost", cost)
                    CountTotal()
                    sqlcon.Close()
                End If
            End If
        Catch ex As Exception
            ' Appends the error message and the stack trace from its last "c" to Setting\log.txt
            ' before ErrorMessage is called.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Production Grid View Cell Value Change" & Environment.NewLine & ex.Message.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    Private Sub FrmFinishProduction_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                ' The shortcut calls the save handler directly, so it runs whether or not BtnSave
                ' is visible; Ctrl+X closes the form.
                BtnSave_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            End If
        Catch ex As Exception
            ' Key errors are only appended to Setting\log.txt, with no message shown.
            System.IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Finish Production MyBase.KeyDown " & Environment.NewLine & ex.ToString & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
