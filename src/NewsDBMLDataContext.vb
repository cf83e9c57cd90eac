' A LINQ to SQL data context whose entity classes are mapped through attributes read by one shared
' AttributeMappingSource. Callers can build it from the connection string in application settings,
' from an explicit connection string, or from an existing IDbConnection, and can optionally pass
' their own mapping source. Each property returns the Table(Of T) for one entity type through
' GetTable, and queries, inserts and SubmitChanges go through those tables. Change tracking lives
' in each context instance, so an entity should be updated and submitted through the context that
' loaded it.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
''' <summary>
''' Gives the database name that the attribute mapping refers to; the connection string used still
''' decides which server is reached.
''' </summary>
<Database(Name:="DrateNex Office")>
Public Class NewsDBMLDataContext
    Inherits System.Data.Linq.DataContext

    ''' <summary>
    ''' Shared so the attribute metadata is built once and reused by every instance made through the
    ''' constructors that take no mapping source.
    ''' </summary>
    Private Shared mappingSource As MappingSource = New AttributeMappingSource()

    ''' <summary>
    ''' Reads the settings connection string each time an instance is built, so a changed setting
    ''' applies only to contexts created afterward.
    ''' </summary>
    Public Sub New()
        MyBase.New(Global.JalteNix.My.MySettings.Default.DrateNex_OfficeConnectionString, mappingSource)
    End Sub

    Public Sub New(connection As String)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' The context uses the caller's connection instead of opening its own from a string, so the
    ''' caller decides that connection's lifetime.
    ''' </summary>
    Public Sub New(connection As System.Data.IDbConnection)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' Here the parameter hides the shared field, so the caller's mapping source is passed on, not
    ''' the shared one.
    ''' </summary>
    Public Sub New(connection As String, mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    Public Sub New(connection As System.Data.IDbConnection, mappingSource As MappingSource)
        MyBase.New(connection, mappingSource)
    End Sub

    ''' <summary>
    ''' GetTable maps the entity type through its Table and Column attributes; a type without them
    ''' makes the call fail when the property is read.
    ''' </summary>
    Public ReadOnly Property SMS_Studios() As Table(Of SMS_Studio)
        Get
            Return Me.GetTable(Of SMS_Studio)()
        End Get
    End Property

    Public ReadOnly Property tblInventories() As Table(Of tblInventory)
        Get
            Return Me.GetTable(Of tblInventory)()
        End Get
    End Property

    Public ReadOnly Property tblinventoryledgers() As Table(Of tblinventoryledger)
        Get
            Return Me.GetTable(Of tblinventoryledger)()
        End Get
    End Property


    ''' <summary>
    ''' Like the other table properties, this only forwards to GetTable, so every read within one
    ''' context returns the table for the same entity type.
    ''' </summary>
    Public ReadOnly Property Itemslinqtables As System.Data.Linq.Table(Of Itemslinqtable)
        Get
            Return Me.GetTable(Of Itemslinqtable)
        End Get
    End Property
    Public ReadOnly Property MasterSettings As System.Data.Linq.Table(Of MasterSetting)
        Get
            Return Me.GetTable(Of MasterSetting)
        End Get
    End Property
    Public ReadOnly Property TblLogins As System.Data.Linq.Table(Of TblLogin)
        Get
            Return Me.GetTable(Of TblLogin)
        End Get
    End Property
    Public ReadOnly Property tblExpenses As System.Data.Linq.Table(Of tblExpense)
        Get
            Return Me.GetTable(Of tblExpense)
        End Get
    End Property
    Public ReadOnly Property tblSalesMan_Masters As System.Data.Linq.Table(Of tblSalesMan_Master)
        Get
            Return Me.GetTable(Of tblSalesMan_Master)
        End Get
    End Property
    Public ReadOnly Property tblDatabase_Backups As System.Data.Linq.Table(Of tblDatabase_Backup)
        Get
            Return Me.GetTable(Of tblDatabase_Backup)
        End Get
    End Property
    Public ReadOnly Property Set_GiftCardValues As System.Data.Linq.Table(Of Set_GiftCardValue)
        Get
            Return Me.GetTable(Of Set_GiftCardValue)
        End Get
    End Property
    Public ReadOnly Property ImageData_stores As System.Data.Linq.Table(Of ImageData_store)
        Get
            Return Me.GetTable(Of ImageData_store)
        End Get
    End Property
    Public ReadOnly Property PrecardMasters As System.Data.Linq.Table(Of PrecardMaster)
        Get
            Return Me.GetTable(Of PrecardMaster)
        End Get
    End Property
    Public ReadOnly Property PreCardDetails As System.Data.Linq.Table(Of PreCardDetail)
        Get
            Return Me.GetTable(Of PreCardDetail)
        End Get
    End Property
    Public ReadOnly Property PerCard_listDetails As System.Data.Linq.Table(Of PerCard_listDetail)
        Get
            Return Me.GetTable(Of PerCard_listDetail)
        End Get
    End Property
    ''' <summary>
    ''' Exposes Itemslinqtable1 as an entity type of its own, with its own table, separate from
    ''' Itemslinqtables.
    ''' </summary>
    Public ReadOnly Property Itemslinqtable1s As System.Data.Linq.Table(Of Itemslinqtable1)
        Get
            Return Me.GetTable(Of Itemslinqtable1)
        End Get
    End Property
End Class
