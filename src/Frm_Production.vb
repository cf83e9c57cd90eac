' Lets a user build a production recipe: one produced item with a unit count and measure, plus a
' list of raw items, each with units and a cost. The raw list lives in GblProRowTable, which the
' grid displays and which the save writes back. The constructor builds that table and fills both
' item pickers, and in edit mode it also loads the stored master row and its detail rows. Adding a
' row, editing a grid Unit cell or changing the produced-item units all feed CountTotal, which
' shows the total and per-unit cost. Saving writes Producttion_Master and Production_Row_Detail,
' then calls Clear to reset the form.
Imports System.Data.SqlClient
Imports System.IO
Public Class Frm_Production
    ''' <summary>
    ''' Raw-item rows shown in the grid. Its P_ItemID column holds the raw item's Item id, and that
    ''' value is saved as Production_Row_Detail.P_Row_ID, not as P_ItemID.
    ''' </summary>
    Dim GblProRowTable As New DataTable
    Dim appFolder As String = Application.StartupPath.Replace("\bin\x86\Release", "")
    Private con As String
    ''' <summary>
    ''' Set once in the constructor; BtnSave_Click chooses between the insert path and the update
    ''' path from it.
    ''' </summary>
    Dim globamode As Mode

    Public Sub New(Mode As Mode)

        ' con must be set before anything else, because ItemFill and the edit-mode loading below
        ' both open connections with it.
        con = GblConectionString
        globamode = Mode
        GblProRowTable = ProductionRowTable()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call ItemFill()
        GridControl1.DataSource = GblProRowTable
        If Mode = Mode.NewRow Then
            BtnSave.Text = "Save"
        Else
            ' In edit mode the produced item cannot be changed, because the update is keyed on
            ' EditRecordID rather than on the picker's value.
            cmdPItem.Enabled = False
            BtnSave.Text = "Update"
            Dim dt As New DataTable
            Dim cn As New SqlConnection(con)
            cn.Open()
            ' Loads the master row for EditRecordID, limited to the current company. If no row
            ' matches, the produced-item fields keep their designer defaults.
            Dim cmd As New SqlCommand("SELECT ID,P_ItemID,Company_ID,Unit,Unit_Measurement FROM dbo.Producttion_Master WHERE ID=@ID AND Company_ID =@Company_ID", cn)
            cmd.Parameters.AddWithValue("@ID", EditRecordID)
            cmd.Parameters.AddWithValue("@Company_ID", _CompanyCode)
            Using sda As New SqlDataAdapter(cmd)
                sda.Fill(dt)
            End Using
            For Each dr As DataRow In dt.Rows
                cmdPItem.EditValue = Convert.ToInt32(dr("P_ItemID"))
                txtUnititem.Text = Convert.ToInt32(dr("Unit"))
                ' Assigned after EditValue, so the stored Unit_Measurement is what stays shown,
                ' even if the picker's change handler has already put the item's Measure there.
                lblpItem.Text = Convert.ToString(dr("Unit_Measurement"))
            Next

            Dim dts As New DataTable
            ' Detail rows are matched on P_ItemID = EditRecordID, because saves store the master
            ' ID in the detail's P_ItemID. The left join leaves Item Name as DBNull for a missing
            ' item, which Convert.ToString turns into an empty string.
            Dim cmds As New SqlCommand("SELECT [Production_Row_Detail].[ID],Item.[Item Name],[P_ItemID],[P_Row_ID],[Company_ID],[Unit],[Unit_Measurement] FROM [dbo].[Production_Row_Detail] left join Item on [Production_Row_Detail].P_Row_ID=Item.id where P_ItemID=@P_ItemID AND Company_ID =@Company_ID", cn)
            cmds.Parameters.AddWithValue("@P_ItemID", EditRecordID)
            cmds.Parameters.AddWithValue("@Company_ID", _CompanyCode)
            Using sda As New SqlDataAdapter(cmds)
                sda.Fill(dts)
            End Using
            cn.Close()
            ' Each detail row gets a cost of Unit × Item.Cost. For example, Unit 3 with Cost 12.5
            ' gives 37.5. A blank cost, a missing item or any failure gives 0 instead of stopping
            ' the load.
            For Each dr As DataRow In dts.Rows
                Dim Cost As Double = 0
                Try
                    Dim dt1 As New DataTable
                    ' Each row opens its own short-lived connection, separate from cn, which is
                    ' already closed at this point.
                    Using cntp As New SqlConnection(con)
                    cntp.Open()
                    Dim cmdp0 As New SqlCommand("Select Cost from [Item] where [id] = @id", cntp)
                    cmdp0.Parameters.AddWithValue("@id", Convert.ToInt32(dr("P_Row_ID")))
                    Using sdap0 As New SqlDataAdapter(cmdp0)
                        sdap0.Fill(dt1)
                    End Using
                    End Using
                    If dt1.Rows.Count > 0 Then
                        If Not dt1.Rows(0)("Cost").ToString() = "" Then
                            Cost = Convert.ToDouble(dr("Unit").ToString()) * Convert.ToDouble(dt1.Rows(0)("Cost").ToString())
                        Else
                            Cost = 0
                        End If
                    Else
                        Cost = 0
                    End If
                Catch ex As Exception
                    Cost = 0
                End Try

                ' The values are positional, so they must follow the column order set in
                ' ProductionRowTable: P_ItemID, Unit, Unit_Measurement, Item Name, Cost.
                GblProRowTable.Rows.Add(Convert.ToInt32(dr("P_Row_ID")), Convert.ToInt32(dr("Unit")), Convert.ToString(dr("Unit_Measurement")), Convert.ToString(dr("Item Name")), Convert.ToDouble(Cost))
                ' Runs after every row, so once the loop ends the labels hold the totals for all
                ' loaded rows.
                Call CountTotal()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Builds the empty schema for the raw-item table. Both BtnAdd_Click and the constructor add
    ''' rows by position, so reordering these columns would put values into the wrong fields.
    ''' </summary>
    Public Function ProductionRowTable() As DataTable
        Dim ProRow As New DataTable
        ProRow.Columns.Add("P_ItemID", GetType(Integer))
        ProRow.Columns.Add("Unit", GetType(Integer))
        ProRow.Columns.Add("Unit_Measurement", GetType(String))
        ProRow.Columns.Add("Item Name", GetType(String))
        ProRow.Columns.Add("Cost", GetType(Double))

        Return ProRow
    End Function
    ''' <summary>
    ''' Reads every Item row once and gives the same DataTable to both pickers. Each picker shows
    ''' Item Name and returns id as its EditValue; no filter on Type or company is applied.
    ''' </summary>
    Private Sub ItemFill()
        Dim dt As New DataTable
        Dim cn As New SqlConnection(con)
        cn.Open()
        Dim cmd As New SqlCommand("SELECT [id],[Item Name],[Type],[Cost] FROM [dbo].[Item]", cn)
        Using sda As New SqlDataAdapter(cmd)
            sda.Fill(dt)
        End Using
        cn.Close()
        cmdPItem.Properties.DataSource = dt
        cmdPItem.Properties.DisplayMember = "Item Name"
        cmdPItem.Properties.ValueMember = "id"

        cmdPRow.Properties.DataSource = dt
        cmdPRow.Properties.DisplayMember = "Item Name"
        cmdPRow.Properties.ValueMember = "id"
    End Sub
    ''' <summary>
    ''' Adds the selected raw item to the grid list. It refuses an unselected picker (value 0) and
    ''' any item already in the list.
    ''' </summary>
    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles BtnAdd.Click
        Try
            Dim ValueRowAlready As Boolean = False
            If Not cmdPRow.EditValue = 0 Then
                ' Scans all rows, since an item may appear only once in the list; a match only
                ' sets the flag and nothing is added.
                For Each i As DataRow In GblProRowTable.Rows
                    If i("P_ItemID") = cmdPRow.EditValue Then
                        ValueRowAlready = True
                    End If
                Next
                If ValueRowAlready = False Then
                    Dim Cost As Double = 0
                    Try
                        Dim dt0 As New DataTable
                        Dim cnt As New SqlConnection(con)
                        cnt.Open()
                        Dim cmd0 As New SqlCommand("Select Cost from [Item] where [id] = @id", cnt)
                        cmd0.Parameters.AddWithValue("@id", cmdPRow.EditValue)
                        Using sda0 As New SqlDataAdapter(cmd0)
                            sda0.Fill(dt0)
                        End Using
                        cnt.Close()
                        If dt0.Rows.Count > 0 Then
                            If Not dt0.Rows(0)("Cost").ToString() = "" Then
                                ' Cost is txtUnitRow × Item.Cost. For example, "4" × 2.5 gives 10.
                                ' Text that is not a number throws, and the inner Catch sets the
                                ' cost to 0.
                                Cost = Convert.ToDouble(txtUnitRow.Text.ToString()) * Convert.ToDouble(dt0.Rows(0)("Cost").ToString())
                            Else
                                Cost = 0
                            End If
                        Else
                            Cost = 0
                        End If
                    Catch ex As Exception
                        Cost = 0
                    End Try

                    ' The units are converted to Int32 here, so a value such as "2.5" throws at
                    ' this point and the outer Catch reports it; no row is added. The measure
                    ' comes from lblPRowItem, which cmdPRow_EditValueChanged fills.
                    GblProRowTable.Rows.Add(Convert.ToInt32(cmdPRow.EditValue), Convert.ToInt32(txtUnitRow.Text), Convert.ToString(lblPRowItem.Text), Convert.ToString(cmdPRow.Text), Convert.ToDouble(Cost))
                    ' Rebinding is needed because Clear sets the grid's DataSource to Nothing.
                    GridControl1.DataSource = GblProRowTable
                    Call CountTotal()
                Else
                    MessageBox.Show("Already Add In Raw Table")
                End If
            Else
                MessageBox.Show("Select Proper Raw Item")
            End If
        Catch ex As Exception
            ErrorMessage(ex)

        End Try
    End Sub
    ''' <summary>
    ''' Adds up the Cost column and divides the sum by the produced-item units. For example, costs
    ''' 37.5 and 10 with txtUnititem "2" give a total of 47.5 and a unit cost of 23.75. An empty
    ''' table leaves both labels unchanged, and any conversion error is swallowed.
    ''' </summary>
    Private Sub CountTotal()
        Try
            If GblProRowTable.Rows.Count > 0 Then
                Dim UnitCost As Double = 0
                Dim TotalCosts As Double = 0
                For Each dr As DataRow In GblProRowTable.Rows
                    If Not dr("Cost").ToString() = "" Then
                        TotalCosts += Convert.ToDouble(dr("Cost").ToString())
                    End If
                Next
                ' A blank unit field leaves UnitCost at 0 instead of dividing.
                If Not txtUnititem.Text = "" Then
                    UnitCost = TotalCosts / Convert.ToDouble(txtUnititem.Text)
                End If
                LabelControl9.Text = Math.Round(UnitCost, 2)
                LabelControl11.Text = Math.Round(TotalCosts, 2)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Frm_Production_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Shows the chosen produced item's Measure, which the save later stores as Unit_Measurement. A
    ''' value of 0, which Clear sets, skips the query.
    ''' </summary>
    Private Sub cmdPItem_EditValueChanged(sender As Object, e As EventArgs) Handles cmdPItem.EditValueChanged
        Try
            If Not cmdPItem.EditValue = 0 Then
                Dim dt As New DataTable
                Dim cn As New SqlConnection(con)
                cn.Open()
                Dim cmd As New SqlCommand("SELECT id,Measure,Type,[Item Name] FROM [dbo].[Item] WHERE id = @id", cn)
                cmd.Parameters.AddWithValue("@id", Convert.ToInt32(cmdPItem.EditValue))
                Using sda As New SqlDataAdapter(cmd)
                    sda.Fill(dt)
                End Using
                cn.Close()
                If dt.Rows.Count > 0 Then
                    lblpItem.Text = dt.Rows(0)("Measure").ToString()
                End If

            End If
        Catch ex As Exception
            ' Appends the message and part of the stack trace to Setting\log.txt under the startup
            ' folder before showing the error.
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "P Item " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as the produced-item picker, but it fills lblPRowItem, which BtnAdd_Click copies
    ''' into each new row.
    ''' </summary>
    Private Sub cmdPRow_EditValueChanged(sender As Object, e As EventArgs) Handles cmdPRow.EditValueChanged
        Try
            If Not cmdPRow.EditValue = 0 Then
                Dim dt As New DataTable
                Dim cn As New SqlConnection(con)
                cn.Open()
                Dim cmd As New SqlCommand("SELECT id,Measure,Type,[Item Name] FROM [dbo].[Item] WHERE id = @id", cn)
                cmd.Parameters.AddWithValue("@id", Convert.ToInt32(cmdPRow.EditValue))
                Using sda As New SqlDataAdapter(cmd)
                    sda.Fill(dt)
                End Using
                cn.Close()
                If dt.Rows.Count > 0 Then
                    lblPRowItem.Text = dt.Rows(0)("Measure").ToString()
                End If

            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "P Item Row " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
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
    ''' Resets the form for a new entry. It does not change globamode or EditRecordID, so after an
    ''' update the form stays in edit mode.
    ''' </summary>
    Private Sub Clear()
        ' Setting the pickers to 0 hits the 0 checks in their change handlers, so no query runs.
        cmdPItem.EditValue = 0
        cmdPRow.EditValue = 0
        txtUnititem.Text = "1"
        txtUnitRow.Text = "1"
        lblpItem.Text = ""
        lblPRowItem.Text = ""
        ' The labels are zeroed here, after txtUnititem is set, because that change can trigger
        ' CountTotal while the old rows are still in the table.
        LabelControl9.Text = "0"
        LabelControl11.Text = "0"
        GblProRowTable.Rows.Clear()
        GridControl1.DataSource = Nothing
    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        Try
            Call Clear()
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Clear" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Edit mode updates the master row and replaces its detail rows in one transaction; new mode
    ''' inserts them. Both require a non-empty raw list and a produced item other than 0.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        Try
            If globamode = Mode.EditRow Then 'Update
                If Not GblProRowTable.Rows.Count = 0 Then
                    If Not cmdPItem.EditValue = 0 Then
                        Dim var As Integer

                        Using cn As New SqlConnection(con)
                        cn.Open()
                        ' While this transaction is open, every command on cn must be given tr. If
                        ' the Using block ends without a commit, disposing the connection rolls
                        ' the work back.
                        Dim tr As SqlTransaction = cn.BeginTransaction()
                        ' Counts masters for the selected item and company. The update goes ahead
                        ' only when at least one exists, but the row it updates is EditRecordID.
                        Dim cmd As New SqlCommand("SELECT  count(*) FROM [dbo].[Producttion_Master]  where P_ItemID = @P_ItemID and Company_ID = @Company_ID", cn, tr)
                        cmd.Parameters.AddWithValue("@P_ItemID", cmdPItem.EditValue)
                        cmd.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                        Dim dt As New DataTable
                        Using sda As New SqlDataAdapter(cmd)
                            sda.Fill(dt)
                        End Using
                        If dt.Rows.Count > 0 Then
                            ' The count comes back as a string and is implicitly converted to
                            ' Integer.
                            var = dt.Rows(0)(0).ToString()
                        End If
                        If var > 0 Then
                            Dim cmd1 As New SqlCommand(" UPDATE [dbo].[Producttion_Master] SET [Unit] = @Unit,[Unit_Measurement] = @Unit_Measurement WHERE ID =@ID", cn, tr)
                            cmd1.Parameters.AddWithValue("@Unit", Convert.ToInt32(txtUnititem.Text))
                            cmd1.Parameters.AddWithValue("@Unit_Measurement", lblpItem.Text.ToString())
                            cmd1.Parameters.AddWithValue("@ID", EditRecordID)
                            ' If no master row was updated, only the message is shown, and the
                            ' uncommitted transaction ends when cn is disposed.
                            If cmd1.ExecuteNonQuery() > 0 Then
                                Dim cmdD As New SqlCommand("Delete From Production_Row_Detail where P_ItemID = @P_ItemID and Company_ID = @Company_ID", cn, tr)
                                cmdD.Parameters.AddWithValue("@P_ItemID", EditRecordID)
                                cmdD.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                                ' The old detail rows are re-inserted only when the delete removed
                                ' at least one row. When none were removed, "Delete Fail" is
                                ' shown, and the master row update above is rolled back.
                                If cmdD.ExecuteNonQuery() > 0 Then
                                    For Each dr As DataRow In GblProRowTable.Rows
                                        ' Uses the same mapping the constructor reads back: the
                                        ' master ID goes in P_ItemID and the grid's item id goes
                                        ' in P_Row_ID.
                                        Dim cmd2 As New SqlCommand("INSERT INTO [dbo].[Production_Row_Detail] ([P_ItemID],[P_Row_ID],[Company_ID],[Unit],[Unit_Measurement]) VALUES (@P_ItemID,@P_Row_ID,@Company_ID,@Unit,@Unit_Measurement)", cn, tr)
                                        cmd2.Parameters.AddWithValue("@P_ItemID", EditRecordID)
                                        cmd2.Parameters.AddWithValue("@P_Row_ID", dr("P_ItemID"))
                                        cmd2.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                                        cmd2.Parameters.AddWithValue("@Unit", dr("Unit"))
                                        cmd2.Parameters.AddWithValue("@Unit_Measurement", dr("Unit_Measurement").ToString())
                                        cmd2.ExecuteNonQuery()
                                    Next
                                    ' Commits before the message and Clear, so the delete, the
                                    ' update and all inserts persist together.
                                    tr.Commit()
                                    MessageBox.Show("Update SuccessFully.")
                                    cn.Close()
                                    Call Clear()
                                Else
                                    tr.Rollback()
                                    MessageBox.Show("Delete Fail")
                                End If
                            Else
                                MessageBox.Show("Production Update Fail")
                            End If
                        Else
                            MessageBox.Show("No Data Found.")
                        End If
                        End Using
                    Else
                        MessageBox.Show("Please select proper Production Item.")
                    End If
                Else
                    MessageBox.Show("Raw Items does not empty.")
                End If
            ElseIf globamode = Mode.NewRow Then
                ' In this mode an empty list or an unselected item does nothing and shows no
                ' message.
                If GblProRowTable.Rows.Count > 0 Then
                    If Not cmdPItem.EditValue = 0 Then
                        Dim var As Integer

                        Using cn As New SqlConnection(con)
                        cn.Open()
                        ' Only one master is allowed per produced item and company, so a non-zero
                        ' count blocks the insert with "Already Added."
                        Dim cmd As New SqlCommand("SELECT  count(*) FROM [dbo].[Producttion_Master]  where P_ItemID = @P_ItemID and Company_ID = @Company_ID", cn)
                        cmd.Parameters.AddWithValue("@P_ItemID", cmdPItem.EditValue)
                        cmd.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                        Dim dt As New DataTable
                        Using sda As New SqlDataAdapter(cmd)
                            sda.Fill(dt)
                        End Using
                        If dt.Rows.Count > 0 Then
                            var = dt.Rows(0)(0).ToString()
                        End If
                        If var = 0 Then
                            ' No transaction is used here, so each statement commits as it runs.
                            ' An exception during the detail inserts leaves the master row and any
                            ' details already written in place.
                            Dim cmd1 As New SqlCommand("INSERT INTO [dbo].[Producttion_Master] (P_ItemID,Company_ID,Unit,Unit_Measurement,Counter_Name,User_ID) VALUES (@P_ItemID,@Company_ID,@Unit,@Unit_Measurement,@Counter_Name,@User_ID)", cn)
                            cmd1.Parameters.AddWithValue("@P_ItemID", Convert.ToInt32(cmdPItem.EditValue))
                            cmd1.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                            cmd1.Parameters.AddWithValue("@Unit", Convert.ToInt32(txtUnititem.Text))
                            cmd1.Parameters.AddWithValue("@Unit_Measurement", lblpItem.Text.ToString())
                            cmd1.Parameters.AddWithValue("@Counter_Name", GblCounterName)
                            cmd1.Parameters.AddWithValue("@User_ID", _UserName)
                            If cmd1.ExecuteNonQuery() > 0 Then
                                Dim Prod_ID As Integer
                                ' The newly inserted master row's ID is read back as the highest
                                ' ID for this item and company. All detail rows for this save are keyed to it.
                                Dim cmd0 As New SqlCommand("SELECT MAX(ID) FROM [dbo].[Producttion_Master] WHERE P_ItemID = @P_ItemID AND Company_ID = @Company_ID", cn)
                                cmd0.Parameters.AddWithValue("@P_ItemID", Convert.ToInt32(cmdPItem.EditValue))
                                cmd0.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                                Using sda0 As New SqlDataAdapter(cmd0)
                                    Dim dt0 As New DataTable
                                    sda0.Fill(dt0)
                                    If dt0.Rows.Count > 0 Then
                                        Prod_ID = dt0.Rows(0)(0).ToString()
                                    End If
                                End Using

                                For Each dr As DataRow In GblProRowTable.Rows
                                    ' Each raw row is stored under the new master's ID, with its
                                    ' own Item id in P_Row_ID.
                                    Dim cmd2 As New SqlCommand("INSERT INTO [dbo].[Production_Row_Detail] ([P_ItemID],[P_Row_ID],[Company_ID],[Unit],[Unit_Measurement]) VALUES (@P_ItemID,@P_Row_ID,@Company_ID,@Unit,@Unit_Measurement)", cn)
                                    cmd2.Parameters.AddWithValue("@P_ItemID", Prod_ID)
                                    cmd2.Parameters.AddWithValue("@P_Row_ID", dr("P_ItemID"))
                                    cmd2.Parameters.AddWithValue("@Company_ID", _CompanyCode)
                                    cmd2.Parameters.AddWithValue("@Unit", dr("Unit"))
                                    cmd2.Parameters.AddWithValue("@Unit_Measurement", dr("Unit_Measurement").ToString())
                                    cmd2.ExecuteNonQuery()
                                Next
                                MessageBox.Show("Save SuccessFully......")
                                cn.Close()
                                Call Clear()
                            End If
                        Else
                            MessageBox.Show("Already Added.")
                        End If
                        End Using
                    End If
                End If
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Production Save " & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes a row's cost when its Unit cell changes, using the same Unit × Item.Cost formula
    ''' as BtnAdd_Click. Only rows with non-negative handles are handled.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Try
            ' The column check also stops the Cost write below from recomputing again, because
            ' that write raises this event for the Cost column.
            If e.RowHandle >= 0 AndAlso (e.Column.FieldName = "Unit") Then
                Dim Cost As Double = 0
                Dim cn As New SqlConnection(con)
                cn.Open()

                Dim cmd0 As New SqlCommand("Select Cost from [Item] where [id] = @id", cn)
                cmd0.Parameters.AddWithValue("@id", GlobalModule.GetRowValue(GridView1, ColP_ID))
                Dim dt0 As New DataTable
                Using sda0 As New SqlDataAdapter(cmd0)
                    sda0.Fill(dt0)
                End Using
                cn.Close()
                If dt0.Rows.Count > 0 Then
                    If Not dt0.Rows(0)("Cost").ToString() = "" Then
                        Cost = Convert.ToDouble(GetRowValue(GridView1, ColUnit)) * Convert.ToDouble(dt0.Rows(0)("Cost").ToString())
                    Else
                        Cost = 0
                    End If
                Else
                    Cost = 0
                End If
                ' The new cost goes into the focused row, and CountTotal then refreshes the
                ' totals.
                Me.GridView1.SetRowCellValue(Me.GridView1.FocusedRowHandle, "Cost", Convert.ToDouble(Cost))
                Call CountTotal()
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & " Production Grid View Cell Value Change" & Environment.NewLine & ex.Message.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
            ErrorMessage(ex)
        End Try
    End Sub

    ''' <summary>
    ''' An exact "0" skips the recompute, which would otherwise divide the total by zero in
    ''' CountTotal.
    ''' </summary>
    Private Sub txtUnititem_EditValueChanged(sender As Object, e As EventArgs) Handles txtUnititem.EditValueChanged
        Try
            If Not txtUnititem.Text = "0" Then
                Call CountTotal()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keyboard shortcuts: Ctrl+S saves, Ctrl+X closes, Ctrl+A adds a raw row and Ctrl+R clears.
    ''' The click handlers get Nothing for sender and args, which they never read.
    ''' </summary>
    Private Sub Frm_Production_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Try
            If e.Control AndAlso e.KeyCode = Keys.S Then
                Call BtnSave_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.X Then
                Me.Close()
            ElseIf e.Control AndAlso e.KeyCode = Keys.A Then
                Call BtnAdd_Click(Nothing, Nothing)
            ElseIf e.Control AndAlso e.KeyCode = Keys.R Then
                Call BtnClear_Click(Nothing, Nothing)
            Else
            End If
        Catch ex As Exception
            File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "Production MyBase.KeyDown " & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub
End Class
