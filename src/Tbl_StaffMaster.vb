' Maps rows of dbo.Staff_Master to objects for LINQ to SQL: a database-generated ID, nullable
' numbers, dates, amounts and text columns, and one required bit. Every setter follows the same
' path: compare with the private field, and only if the value differs, raise PropertyChanging,
' store it, then raise PropertyChanged with the property's name. Because each column names its
' Storage field, LINQ to SQL fills those fields directly when loading rows, so loading raises no
' change events.
Imports System
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
<Table(Name:="dbo.Staff_Master")>
Public Class Tbl_StaffMaster
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Shared across all instances. The changing notification carries no property name, so one
    ''' empty-name args object is reused instead of allocating one per set.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _Sr_No As System.Nullable(Of Integer)

    Private _P_Date As System.Nullable(Of Date)

    Private _Billing_Counter As String

    Private _Status As System.Nullable(Of Integer)

    Private _Type As String

    Private _Amount As System.Nullable(Of Double)

    Private _Cr_Dr As String

    Private _Closing_Amount As Nullable(Of Double)

    Private _Remark As String

    Private _Doc_No As String

    Private _Company_Code As System.Nullable(Of Integer)

    Private _Opening_Amount As System.Nullable(Of Double)

    Private _Sift_No As System.Nullable(Of Integer)

    Private _Yearly_Update As Boolean

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' IsDbGenerated with AutoSync.OnInsert means the identity value is read back into _ID after
    ''' the insert. Until then, a new entity's ID stays 0 unless assigned.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) _
                        = False) Then
                ' Raising PropertyChanging before the field changes lets a tracking DataContext
                ' capture the original value. Raising it after the assignment would record the new
                ' value as the original, and the update would be lost or misjudged.
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sr_No", DbType:="int")>
    Public Property Sr_No() As System.Nullable(Of Integer)
        Get
            Return Me._Sr_No
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable Equals compares HasValue first: Nothing against Nothing is equal and raises
            ' nothing, while Nothing to 3 or 3 to 4 is a change.
            If (Me._Sr_No.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Sr_No = value
                Me.SendPropertyChanged("Sr_No")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_Date", DbType:="datetime")>
    Public Property P_Date() As System.Nullable(Of Date)
        Get
            Return Me._P_Date
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._P_Date.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._P_Date = value
                Me.SendPropertyChanged("P_Date")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Billing_Counter", DbType:="varchar(50)")>
    Public Property Billing_Counter() As String
        Get
            Return Me._Billing_Counter
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' "abc" and "ABC" count as different and trigger both notifications.
            If (String.Equals(Me._Billing_Counter, value) = False) Then
                Me.SendPropertyChanging()
                Me._Billing_Counter = value
                Me.SendPropertyChanged("Billing_Counter")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This property reads and writes the _Status field, which is the int column mapped here. Its
    ''' notifications use the name UserName, so bindings must listen for that name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Status", DbType:="int")>
    Public Property UserName() As System.Nullable(Of Integer)
        Get
            Return Me._Status
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Status.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Status = value
                Me.SendPropertyChanged("UserName")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Brackets let the keyword Type serve as the property name. The notification string below is
    ''' the plain name "Type".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Type", DbType:="varchar(50)")>
    Public Property [Type]() As String
        Get
            Return Me._Type
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Type, value) = False) Then
                Me.SendPropertyChanging()
                Me._Type = value
                Me.SendPropertyChanged("Type")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Amount", DbType:="numeric(18, 2)")>
    Public Property Amount() As System.Nullable(Of Double)
        Get
            Return Me._Amount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Double.Equals decides the change, so any difference in the Double value, however
            ' small, raises both events. Closing_Amount and Opening_Amount behave the same way.
            If (Me._Amount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Amount = value
                Me.SendPropertyChanged("Amount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Cr_Dr", DbType:="varchar(50)")>
    Public Property Cr_Dr() As String
        Get
            Return Me._Cr_Dr
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Cr_Dr, value) = False) Then
                Me.SendPropertyChanging()
                Me._Cr_Dr = value
                Me.SendPropertyChanged("Cr_Dr")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Closing_Amount", DbType:="numeric(18, 2)")>
    Public Property Closing_Amount() As System.Nullable(Of Double)
        Get
            Return Me._Closing_Amount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Closing_Amount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Closing_Amount = value
                Me.SendPropertyChanged("Closing_Amount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Remark", DbType:="varchar(250)")>
    Public Property Remark() As String
        Get
            Return Me._Remark
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Remark, value) = False) Then
                Me.SendPropertyChanging()
                Me._Remark = value
                Me.SendPropertyChanged("Remark")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Doc_No", DbType:="varchar(50)")>
    Public Property Doc_No() As String
        Get
            Return Me._Doc_No
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Doc_No, value) = False) Then
                Me.SendPropertyChanging()
                Me._Doc_No = value
                Me.SendPropertyChanged("Doc_No")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_Code", DbType:="int")>
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Opening_Amount", DbType:="numeric(18, 2)")>
    Public Property Opening_Amount() As System.Nullable(Of Double)
        Get
            Return Me._Opening_Amount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            If (Me._Opening_Amount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Opening_Amount = value
                Me.SendPropertyChanged("Opening_Amount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sift_No", DbType:="int")>
    Public Property Sift_No() As System.Nullable(Of Integer)
        Get
            Return Me._Sift_No
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Sift_No.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Sift_No = value
                Me.SendPropertyChanged("Sift_No")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other non-key fields, this one is not nullable. A new instance holds False, so an
    ''' insert that never sets it writes 0 to the NOT NULL bit column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Yearly_Update", DbType:="Bit NOT NULL")>
    Public Property Yearly_Update() As Boolean
        Get
            Return Me._Yearly_Update
        End Get
        Set(ByVal value As Boolean)
            ' Plain inequality is enough here because a Boolean cannot be Nothing.
            If (Me._Yearly_Update <> value) Then
                Me.SendPropertyChanging()
                Me._Yearly_Update = value
                Me.SendPropertyChanged("Yearly_Update")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        ' When no handler is attached to the backing delegate, nothing is raised.
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Every setter above routes through this method and SendPropertyChanging. Both are
    ''' Overridable, so a derived class can change or extend how notifications go out.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
