' Maps rows of dbo.Receipt to tblReceipt objects for LINQ to SQL, tying each property to a column
' through its ColumnAttribute. Loaded values go straight into the private fields named by Storage,
' so no events fire then. Later assignments go through setters that raise PropertyChanging, store
' the value and raise PropertyChanged, but only when the new value differs. A tracking DataContext
' uses that sequence to decide which receipts to update on SubmitChanges.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Data.Linq
Imports System.Data.Linq.Mapping


''' <summary>
''' The table name is fixed here; the class name plays no part in the mapping.
''' </summary>
<Table(Name:="dbo.Receipt")>
Public Class tblReceipt
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    ''' <summary>
    ''' One empty-name args object shared by all receipts, so PropertyChanging handlers cannot tell
    ''' which property is changing.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _id As Integer

    Private _BusinessName As System.Nullable(Of Integer)

    Private _Date As System.Nullable(Of Date)

    Private _Amount As System.Nullable(Of Double)

    Private _PaymentMethod As String

    Private _AccountName As String

    Private _Note As String

    Private _CompanyCode As System.Nullable(Of Integer)

    Private _ReceiptNumber As String

    Private _Counter_Name As String

    Private _User_ID As System.Nullable(Of Integer)

    Private _Invoice_No As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Identity key: the database supplies it on insert and AutoSync.OnInsert writes it back into
    ''' _id, so a new receipt reads id 0 until SubmitChanges completes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(value As Integer)
            If ((Me._id = value) = False) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Despite its name, this maps the int column [Business Name] and holds only a whole number or
    ''' Nothing.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Business Name]", Storage:="_BusinessName", DbType:="int")> _
    Public Property BusinessName() As System.Nullable(Of Integer)
        Get
            Return Me._BusinessName
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._BusinessName.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._BusinessName = value
                Me.SendPropertyChanged("BusinessName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Bracketed as [Date] because Date is a Visual Basic keyword; the date column type keeps no
    ''' time of day in the database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Date", Storage:="_Date", DbType:="date")> _
    Public Property [Date]() As System.Nullable(Of Date)
        Get
            Return Me._Date
        End Get
        Set(value As System.Nullable(Of Date))
            ' Nullable(Of Date).Equals compares the full DateTime, so 10:00 and 11:00 on the same
            ' day count as a change even though the stored date is the same.
            If (Me._Date.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Date = value
                Me.SendPropertyChanged("Date")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Amount", DbType:="float")> _
    Public Property Amount() As System.Nullable(Of Double)
        Get
            Return Me._Amount
        End Get
        Set(value As System.Nullable(Of Double))
            If (Me._Amount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Amount = value
                Me.SendPropertyChanged("Amount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Payment Method]", Storage:="_PaymentMethod", DbType:="varchar(50)")> _
    Public Property PaymentMethod() As String
        Get
            Return Me._PaymentMethod
        End Get
        Set(value As String)
            ' Ordinal, case-sensitive comparison: "Cash" to "cash" raises both events, and Nothing
            ' to an empty string is a change as well.
            If (String.Equals(Me._PaymentMethod, value) = False) Then
                Me.SendPropertyChanging()
                Me._PaymentMethod = value
                Me.SendPropertyChanged("PaymentMethod")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Account Name]", Storage:="_AccountName", DbType:="varchar(MAX)")> _
    Public Property AccountName() As String
        Get
            Return Me._AccountName
        End Get
        Set(value As String)
            If (String.Equals(Me._AccountName, value) = False) Then
                Me.SendPropertyChanging()
                Me._AccountName = value
                Me.SendPropertyChanged("AccountName")
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Note", DbType:="varchar(MAX)")> _
    Public Property Note() As String
        Get
            Return Me._Note
        End Get
        Set(value As String)
            If (String.Equals(Me._Note, value) = False) Then
                Me.SendPropertyChanging()
                Me._Note = value
                Me.SendPropertyChanged("Note")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps [Company Code]; Park_List1 maps a column with the same name to its Company_Code
    ''' property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_CompanyCode", DbType:="int")> _
    Public Property CompanyCode() As System.Nullable(Of Integer)
        Get
            Return Me._CompanyCode
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._CompanyCode.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._CompanyCode = value
                Me.SendPropertyChanged("CompanyCode")
            End If
        End Set
    End Property

    ''' <summary>
    ''' ReceiptNumber and Invoice_No are strings, unlike the numeric [Invoice Code] in Park_List1,
    ''' and this class declares no link between a receipt and those rows.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Receipt Number]", Storage:="_ReceiptNumber", DbType:="varchar(100)")> _
    Public Property ReceiptNumber() As String
        Get
            Return Me._ReceiptNumber
        End Get
        Set(value As String)
            If (String.Equals(Me._ReceiptNumber, value) = False) Then
                Me.SendPropertyChanging()
                Me._ReceiptNumber = value
                Me.SendPropertyChanged("ReceiptNumber")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Counter_Name and User_ID set no Name, so their property names are the column names; renaming
    ''' either property changes the column it maps to.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="varchar(100)")> _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(value As String)
            If (String.Equals(Me._Counter_Name, value) = False) Then
                Me.SendPropertyChanging()
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="int")> _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set(value As System.Nullable(Of Integer))
            If (Me._User_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Invoice_No", DbType:="VarChar(100)")> _
    Public Property Invoice_No() As String
        Get
            Return Me._Invoice_No
        End Get
        Set(value As String)
            If (String.Equals(Me._Invoice_No, value) = False) Then
                Me.SendPropertyChanging()
                Me._Invoice_No = value
                Me.SendPropertyChanged("Invoice_No")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Both events are raised only through the two Send methods below, which the setters call in
    ''' changing-then-changed order.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is Nothing until a handler is attached, for example by a tracking
        ' DataContext; with no handler, the call does nothing.
        If ((Me.PropertyChangingEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        ' Fires after the field holds the new value, so a handler reading the property sees the
        ' update.
        If ((Me.PropertyChangedEvent Is Nothing) = False) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
