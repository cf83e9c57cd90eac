' Reads and writes rows of the PrecardMaster SQL Server table through a typed DataSet table, using
' one lazily built SqlDataAdapter, one SqlConnection and two parameterized SELECT commands. Query
' methods pick a SELECT from the command array, install it as the adapter's SelectCommand, set its
' parameters and fill either the caller's table or a new one. Batch Update calls hand changed rows
' to the adapter's INSERT, UPDATE and DELETE commands. The direct Insert, Update and Delete
' methods set parameters on those same commands by position and run each command once. The
' Connection and Transaction setters push their value onto every command, so all commands share
' one connection and, when one is given, one transaction.
Namespace DrateNex_OfficeDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PrecardMasterTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on the first read of Adapter and holds the table mapping plus the INSERT, UPDATE
        ''' and DELETE commands. Each query method reassigns its SelectCommand, so it holds
        ''' whichever SELECT ran last.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Created on the first read of Connection, using the application settings. Every command
        ''' built in this class is bound to this object when the command is constructed.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Stays Nothing until a caller assigns Transaction. The getter returns it as it is and
        ''' never creates one.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds two SELECT commands: index 0 filters by company, and index 1 filters by id and
        ''' company. Query methods address them by these fixed indexes.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' The constructor sets this to True, so Fill and FillBy empty the target table first
        ''' unless a caller turns it off.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Creation is lazy, so the first call that touches Adapter builds every write
                ' command. InitAdapter in turn reads Connection, which may create the connection
                ' as well.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Creating the connection lazily means the commands built later in InitAdapter and
                ' InitCommandCollection all share this one instance.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before Adapter is read. A first read of Adapter runs
                ' InitAdapter, which copies Me.Connection into the new commands, so in this order
                ' they receive the new value rather than a connection built from settings.
                Me._connection = value
                ' Only the adapter's write commands are updated here. Its SelectCommand is always
                ' one of the CommandCollection entries, which the loop below covers.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the SELECT commands if needed. Because the
                ' field was set first, both entries end up on the new connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Assigning Nothing detaches every command from any transaction. SqlClient
                ' requires a command's transaction to belong to the command's connection when it
                ' runs, so assign Connection to the transaction's connection before this.
                Me._transaction = value
                Dim i As Integer = 0
                ' No per-entry null check is needed here, because InitCommandCollection fills both
                ' slots of the array.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds it if it does not exist yet. After this line all three
                ' write commands exist, and each one receives the transaction.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds the adapter and its three write commands. It is reached only through the
            ' Adapter getter.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Maps the adapter's default result name "Table" to the typed table PrecardMaster, so
            ' Fill and Update(dataSet, "PrecardMaster") resolve to the same DataTable.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PrecardMaster"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("PreCardNo", "PreCardNo")
            tableMapping.ColumnMappings.Add("CompanyId", "CompanyId")
            ' The database column CreditDebit maps to the DataSet column CreditDebit1, while the
            ' other three columns keep their names. Parameters below name CreditDebit as their
            ' source column, and the adapter resolves that name through this mapping, so during
            ' Update(table) they read from CreditDebit1.
            tableMapping.ColumnMappings.Add("CreditDebit", "CreditDebit1")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency: a row is deleted only when its id, CompanyId and CreditDebit
            ' still equal the values first read. PreCardNo is not compared. Each @IsNull_ flag
            ' lets a NULL original match a NULL column, since NULL = NULL is not true in SQL. For
            ' example, an original CompanyId of NULL gives @IsNull_CompanyId = 1, so the first
            ' branch matches rows whose CompanyId IS NULL.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PrecardMaster] WHERE (([id] = @Original_id) AND ((@IsNull_CompanyId "& _ 
                "= 1 AND [CompanyId] IS NULL) OR ([CompanyId] = @Original_CompanyId)) AND ((@IsNu"& _ 
                "ll_CreditDebit = 1 AND [CreditDebit] IS NULL) OR ([CreditDebit] = @Original_Cred"& _ 
                "itDebit)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The direct Delete method fills these five parameters by indexes 0 to 4, so their
            ' order matters. Original-version parameters read the row's values as first loaded,
            ' not as edited.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The True argument sets a source-column null mapping. During Update, the adapter sets
            ' this parameter to 1 when the row's original CompanyId is null and to 0 otherwise.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CompanyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyId", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CompanyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CreditDebit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditDebit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditDebit", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditDebit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' After the insert, the batch selects the new row by SCOPE_IDENTITY(). During Update,
            ' the adapter copies the database-assigned id and the stored values back into the
            ' DataRow.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PrecardMaster] ([PreCardNo], [CompanyId], [CreditDebit]) VALUES (@Pr"& _ 
                "eCardNo, @CompanyId, @CreditDebit);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, PreCardNo, Compan"& _ 
                "yId, CreditDebit FROM PrecardMaster WHERE (id = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters take the row's Current version. The direct Insert method fills
            ' them by indexes 0 to 2.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreCardNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreCardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditDebit", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditDebit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Applies the same concurrency check as the DELETE, then a SELECT on @id refreshes the
            ' DataRow. When the WHERE clause matches nothing, no row changes, and the batch Update
            ' raises a DBConcurrencyException for that row.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PrecardMaster] SET [PreCardNo] = @PreCardNo, [CompanyId] = @CompanyId, ["& _ 
                "CreditDebit] = @CreditDebit WHERE (([id] = @Original_id) AND ((@IsNull_CompanyId"& _ 
                " = 1 AND [CompanyId] IS NULL) OR ([CompanyId] = @Original_CompanyId)) AND ((@IsN"& _ 
                "ull_CreditDebit = 1 AND [CreditDebit] IS NULL) OR ([CreditDebit] = @Original_Cre"& _ 
                "ditDebit)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT id, PreCardNo, CompanyId, CreditDebit FROM Pre"& _ 
                "cardMaster WHERE (id = @id)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The nine parameters come in a fixed order: three new values (0 to 2), the original
            ' id (3), flag and value pairs for CompanyId (4, 5) and CreditDebit (6, 7), and the
            ' refresh key @id (8). The direct Update methods depend on these indexes.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreCardNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreCardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreditDebit", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditDebit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_id", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CompanyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyId", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CompanyId", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CreditDebit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditDebit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreditDebit", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreditDebit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @id reads the row's Current id. It is used only by the trailing SELECT, not by the
            ' WHERE clause.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection string comes from application settings. Nothing is opened here; the
            ' query and write methods open the connection when they need it.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.JalteNix.My.MySettings.Default.DrateNex_OfficeConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' A VB array with upper bound 1 has two slots, indexes 0 and 1.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0 returns every row for one company and is used by Fill and GetData.
            Me._commandCollection(0).CommandText = "SELECT        id, PreCardNo, CompanyId, CreditDebit"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            PrecardMast"& _ 
                "er"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (CompanyId = @CompanyId)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Index 1 returns rows by id, restricted to the company, so an id stored under another
            ' company yields nothing. FillBy and GetDataBy use it, with @id as parameter 0 and
            ' @CompanyId as parameter 1.
            Me._commandCollection(1).CommandText = "SELECT CompanyId, CreditDebit, PreCardNo, id FROM PrecardMaster WHERE (id = @id) "& _ 
                "AND (CompanyId = @CompanyId)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@id", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyId", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CompanyId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DrateNex_OfficeDataSet.PrecardMasterDataTable, ByVal CompanyId As Global.System.Nullable(Of Integer)) As Integer
            ' Installs command 0 on the shared adapter. The parameter value stays set on the
            ' command after this call returns.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Without a CompanyId the parameter becomes DBNull. Under SQL Server's default
            ' ANSI_NULLS setting, CompanyId = NULL is never true, so the table receives no rows.
            If (CompanyId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' With ClearBeforeFill False, the previous contents stay and the query's rows are
            ' added to them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' DataAdapter.Fill opens the connection if it is closed and closes it again
            ' afterwards. It returns the number of rows added or refreshed; for example, a company
            ' with 3 rows returns 3.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal CompanyId As Global.System.Nullable(Of Integer)) As DrateNex_OfficeDataSet.PrecardMasterDataTable
            ' Runs the same query as Fill but always loads into a new typed table, so
            ' ClearBeforeFill has no effect and no row count is returned.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (CompanyId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DrateNex_OfficeDataSet.PrecardMasterDataTable = New DrateNex_OfficeDataSet.PrecardMasterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As DrateNex_OfficeDataSet.PrecardMasterDataTable, ByVal id As Integer, ByVal CompanyId As Global.System.Nullable(Of Integer)) As Integer
            ' Installs command 1. id is a plain Integer, so it is always assigned directly; only
            ' CompanyId can be missing.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id,Integer)
            ' A missing CompanyId becomes DBNull, which makes the WHERE clause false for every
            ' row, so even an existing id returns nothing.
            If (CompanyId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CompanyId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy(ByVal id As Integer, ByVal CompanyId As Global.System.Nullable(Of Integer)) As DrateNex_OfficeDataSet.PrecardMasterDataTable
            ' Applies the same filter as FillBy but loads into a fresh table, which stays empty
            ' when nothing matches.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(id,Integer)
            If (CompanyId.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CompanyId.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As DrateNex_OfficeDataSet.PrecardMasterDataTable = New DrateNex_OfficeDataSet.PrecardMasterDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DrateNex_OfficeDataSet.PrecardMasterDataTable) As Integer
            ' The adapter walks the table's changed rows and runs INSERT, UPDATE or DELETE for
            ' each according to its RowState, skipping unchanged rows. It returns how many rows it
            ' wrote, and an UPDATE or DELETE that affects zero rows raises a
            ' DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DrateNex_OfficeDataSet) As Integer
            ' The name PrecardMaster matches the DataSetTable of the table mapping, which is how
            ' the adapter finds this table in the set.
            Return Me.Adapter.Update(dataSet, "PrecardMaster")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array, so the same per-RowState handling
            ' applies to just that row.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Only the given rows are written. Other changed rows in the same table keep their
            ' pending state.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_id As Integer, ByVal Original_CompanyId As Global.System.Nullable(Of Integer), ByVal Original_CreditDebit As Global.System.Nullable(Of Double)) As Integer
            ' Index 0 is @Original_id, and the indexes follow the order in which InitAdapter added
            ' the parameters.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Integer)
            ' Each nullable original becomes a flag and value pair. For example,
            ' Original_CompanyId = 5 sets flag 0 and value 5, so the WHERE requires CompanyId = 5;
            ' Nothing sets flag 1 and DBNull, so it requires CompanyId IS NULL.
            If (Original_CompanyId.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_CompanyId.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditDebit.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_CreditDebit.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' The state is recorded before opening, so the Finally block can restore it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Masks the state with Open, so any state that includes the Open bit counts as already
            ' open and is not opened again.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' Returns the number of rows deleted; 0 means no row still matched the original
                ' values.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes the connection only if this call opened it, so a connection the caller
                ' opened (for example, to run several commands under one Transaction) stays open.
                ' Because this runs in Finally, a failing command still closes a connection this
                ' call opened.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal PreCardNo As String, ByVal CompanyId As Global.System.Nullable(Of Integer), ByVal CreditDebit As Global.System.Nullable(Of Double)) As Integer
            ' A Nothing PreCardNo, like an empty nullable below, is sent as DBNull, so the column
            ' is stored as NULL.
            If (PreCardNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(PreCardNo,String)
            End If
            If (CompanyId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CompanyId.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CreditDebit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(CreditDebit.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' Uses the same pattern as Delete: open the connection if it is closed, then restore
            ' the prior state in Finally.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the INSERT's affected-row count. The trailing SELECT's
                ' rows are not read here, so the caller does not receive the new id.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PreCardNo As String, ByVal CompanyId As Global.System.Nullable(Of Integer), ByVal CreditDebit As Global.System.Nullable(Of Double), ByVal Original_id As Integer, ByVal Original_CompanyId As Global.System.Nullable(Of Integer), ByVal Original_CreditDebit As Global.System.Nullable(Of Double), ByVal id As Integer) As Integer
            ' New values use indexes 0 to 2, and Nothing is stored as NULL.
            If (PreCardNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PreCardNo,String)
            End If
            If (CompanyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CompanyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CreditDebit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(CreditDebit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            ' Original values use indexes 3 to 7 with the same flag and value scheme as Delete,
            ' and the row is updated only when they still match the database.
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Original_id,Integer)
            If (Original_CompanyId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Original_CompanyId.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Original_CreditDebit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_CreditDebit.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            ' Index 8 feeds only the refresh SELECT, whose rows ExecuteNonQuery does not return.
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(id,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' A result of 0 means the concurrency check found no matching row and nothing was
                ' changed.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal PreCardNo As String, ByVal CompanyId As Global.System.Nullable(Of Integer), ByVal CreditDebit As Global.System.Nullable(Of Double), ByVal Original_id As Integer, ByVal Original_CompanyId As Global.System.Nullable(Of Integer), ByVal Original_CreditDebit As Global.System.Nullable(Of Double)) As Integer
            ' Passes Original_id again as @id, so the trailing SELECT looks up the same key that
            ' the WHERE clause checked.
            Return Me.Update(PreCardNo, CompanyId, CreditDebit, Original_id, Original_CompanyId, Original_CreditDebit, Original_id)
        End Function
    End Class
    
End Namespace
