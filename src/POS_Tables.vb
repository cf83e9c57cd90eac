' Three LINQ to SQL entity classes are defined here, one for each of the tables
' dbo.Payment_Option, dbo.Producttion_Master and dbo.Production_Row_Detail. Each class keeps a
' private backing field per column, and the ColumnAttribute's Storage names that field. Every
' property setter follows the same sequence: compare the new value with the stored one, call
' SendPropertyChanging, write the field, then call SendPropertyChanged. Nothing is raised when the
' value is unchanged. Each class has one shared empty PropertyChangingEventArgs that all of its
' instances reuse.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
''' <summary>
''' LINQ to SQL uses this Name as written in the SQL it generates, so it must match the database
''' table exactly.
''' </summary>
<TableAttribute(Name:="dbo.Payment_Option")> _
Public Class tblPaymentOption
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One instance serves every property and every object of this class. Because the name is
    ''' empty, a PropertyChanging listener learns that the object is about to change but not which
    ''' property.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' Storage points the mapping at this field, so rows loaded from the database fill it directly
    ''' and no change events fire during loading.
    ''' </summary>
    Private _Pay_ID As Integer

    ''' <summary>
    ''' The Double is stored in a numeric(18, 2) column, so digits beyond the second decimal place
    ''' do not survive a save and reload.
    ''' </summary>
    Private _Amount As System.Nullable(Of Double)

    Private _PayType As String

    Private _Detail As String

    Private _Tra_ID As String

    Private _Invoice_ID As String

    Private _User_ID As System.Nullable(Of Integer)

    Private _Company_Code As System.Nullable(Of Integer)

    Private _Counter_Name As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' With IsDbGenerated and AutoSync.OnInsert, the database assigns the identity value and LINQ
    ''' to SQL writes it back here after the insert. A new object can leave Pay_ID at 0 until then.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Pay_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=True)> _
    Public Property Pay_ID() As Integer
        Get
            Return Me._Pay_ID
        End Get
        Set(ByVal value As Integer)
            ' Writing the same number again returns before either event fires, so the object is
            ' not reported as changed.
            If ((Me._Pay_ID = value)  _
                        = false) Then
                ' The changing notification goes out before the field is overwritten, which gives
                ' a listener the chance to read the old value first.
                Me.SendPropertyChanging
                Me._Pay_ID = value
                Me.SendPropertyChanged("Pay_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Amount", DbType:="numeric(18, 2)")> _
    Public Property Amount() As System.Nullable(Of Double)
        Get
            Return Me._Amount
        End Get
        Set(ByVal value As System.Nullable(Of Double))
            ' Nullable Equals treats two Nothing values as equal and Nothing as different from 0.
            ' Setting 0 over Nothing therefore raises both events, while setting Nothing over
            ' Nothing raises none.
            If (Not (Me._Amount.Equals(value)) = true) Then
                Me.SendPropertyChanging
                Me._Amount = value
                Me.SendPropertyChanged("Amount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PayType", DbType:="varchar(50)")> _
    Public Property PayType() As String
        Get
            Return Me._PayType
        End Get
        Set(ByVal value As String)
            ' The shared String.Equals accepts Nothing on either side and compares
            ' case-sensitively, so changing "Cash" to "cash" counts as a change.
            If (String.Equals(Me._PayType, value) = false) Then
                Me.SendPropertyChanging
                Me._PayType = value
                Me.SendPropertyChanged("PayType")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Detail", DbType:="varchar(50)")> _
    Public Property Detail() As String
        Get
            Return Me._Detail
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Detail, value) = false) Then
                Me.SendPropertyChanging
                Me._Detail = value
                Me.SendPropertyChanged("Detail")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Tra_ID", DbType:="varchar(50)")> _
    Public Property Tra_ID() As String
        Get
            Return Me._Tra_ID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Tra_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Tra_ID = value
                Me.SendPropertyChanged("Tra_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Invoice_ID", DbType:="varchar(50)")> _
    Public Property Invoice_ID() As String
        Get
            Return Me._Invoice_ID
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Invoice_ID, value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_ID = value
                Me.SendPropertyChanged("Invoice_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_User_ID", DbType:="int")> _
    Public Property User_ID() As System.Nullable(Of Integer)
        Get
            Return Me._User_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Moving from Nothing to 5 fires both events. Assigning 5 again over a stored 5 fires
            ' nothing.
            If (Me._User_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_Code", DbType:="int")> _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_Code.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    ''' <summary>
    ''' This column is declared as varchar(100), twice the width of the other string columns, and
    ''' the setter does not check the length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="varchar(100)")> _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Counter_Name, value) = false) Then
                Me.SendPropertyChanging
                Me._Counter_Name = value
                Me.SendPropertyChanged("Counter_Name")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VB creates a hidden PropertyChangingEvent field for this event. SendPropertyChanging tests
    ''' that field.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The hidden delegate is Nothing while no handler is attached, and then the call does nothing.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Unlike the changing notification, each call here builds new arguments that carry the
    ''' property name, so listeners can tell which column changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' LINQ to SQL uses this table name as written in the generated SQL, so it must match the database
''' table exactly.
''' </summary>
<TableAttribute(Name:="dbo.Producttion_Master")> _
Public Class tblProductionMaster
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' This field holds the database-generated identity key for a row of this table.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' No association attribute links this class to another, so any join on P_ItemID has to be
    ''' written in the query itself.
    ''' </summary>
    Private _P_ItemID As System.Nullable(Of Integer)

    Private _Company_ID As System.Nullable(Of Integer)

    Private _Unit As System.Nullable(Of Integer)

    Private _Unit_Measurement As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database assigns this key on insert, and AutoSync copies it back into _ID once the
    ''' insert succeeds.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=True)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' The events fire only when the integer actually differs from the stored one.
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_ItemID", DbType:="int")> _
    Public Property P_ItemID() As System.Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nullable comparison: going from Nothing to 5 raises both events, and going from 5 to
            ' Nothing does too.
            If (Me._P_ItemID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._P_ItemID = value
                Me.SendPropertyChanged("P_ItemID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")> _
    Public Property Company_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Unit", DbType:="int")> _
    Public Property Unit() As System.Nullable(Of Integer)
        Get
            Return Me._Unit
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Unit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Unit = value
                Me.SendPropertyChanged("Unit")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The setter compares strings case-sensitively and accepts Nothing without error.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Unit_Measurement", DbType:="varchar(50)")> _
    Public Property Unit_Measurement() As String
        Get
            Return Me._Unit_Measurement
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Unit_Measurement, value) = false) Then
                Me.SendPropertyChanging
                Me._Unit_Measurement = value
                Me.SendPropertyChanged("Unit_Measurement")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises only when a handler is attached. The reused empty arguments avoid creating a new
    ''' object on each call.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Each call allocates fresh arguments holding the name of the property that changed.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' This class maps the same column set as tblProductionMaster plus P_Row_ID. The two classes have
''' no mapped relationship.
''' </summary>
<TableAttribute(Name:="dbo.Production_Row_Detail")> _
Public Class tblProductionDetail
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' This instance is shared by every object of this class and carries no property name.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

    Private _ID As Integer

    Private _P_ItemID As System.Nullable(Of Integer)

    ''' <summary>
    ''' This is an ordinary nullable int column. Nothing in this class ties its value to any other
    ''' table.
    ''' </summary>
    Private _P_Row_ID As System.Nullable(Of Integer)

    Private _Company_ID As System.Nullable(Of Integer)

    Private _Unit As System.Nullable(Of Integer)

    Private _Unit_Measurement As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The database assigns this identity primary key, which is read back into _ID after insert.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=True)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            ' Setting an equal value returns without notifying, so the row is not flagged as
            ' changed.
            If ((Me._ID = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_ItemID", DbType:="int")> _
    Public Property P_ItemID() As System.Nullable(Of Integer)
        Get
            Return Me._P_ItemID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._P_ItemID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._P_ItemID = value
                Me.SendPropertyChanged("P_ItemID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_P_Row_ID", DbType:="int")> _
    Public Property P_Row_ID() As System.Nullable(Of Integer)
        Get
            Return Me._P_Row_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nothing and a number count as different, so clearing P_Row_ID raises both events.
            If (Me._P_Row_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._P_Row_ID = value
                Me.SendPropertyChanged("P_Row_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")> _
    Public Property Company_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_ID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Unit", DbType:="int")> _
    Public Property Unit() As System.Nullable(Of Integer)
        Get
            Return Me._Unit
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Unit.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Unit = value
                Me.SendPropertyChanged("Unit")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Unit_Measurement", DbType:="varchar(50)")> _
    Public Property Unit_Measurement() As String
        Get
            Return Me._Unit_Measurement
        End Get
        Set(ByVal value As String)
            ' The comparison is ordinal and handles Nothing, so changing "kg" to "KG" raises the
            ' events.
            If (String.Equals(Me._Unit_Measurement, value) = false) Then
                Me.SendPropertyChanging
                Me._Unit_Measurement = value
                Me.SendPropertyChanged("Unit_Measurement")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The changing event comes before the field write in every setter. Reordering these steps
    ''' would hand listeners the new value instead of the old one.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' This runs after the field has been updated, so handlers reading the property see the new
    ''' value.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
