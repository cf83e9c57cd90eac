' Maps one row of dbo.DayEndProcess to an object for LINQ to SQL. A row holds a date, three
' amounts with two decimal places, a counter name, user and company IDs, and a date-time. The
' class does no arithmetic, so Diff_Amount is stored exactly as assigned and is not computed from
' Amount and Close_Amount. As in the other entity classes, each setter raises PropertyChanging,
' writes its field and raises PropertyChanged, but only when the new value differs from the stored
' one.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ServiceModel

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="[dbo].[DayEndProcess]")> _
Public Class DayEndProcess
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

    Public Sub New()
    End Sub

    Private _ID As Integer

    Private _DayEndDate As System.Nullable(Of Date)

    Private _Amount As System.Nullable(Of Decimal)

    Private _Close_Amount As System.Nullable(Of Decimal)

    Private _Diff_Amount As System.Nullable(Of Decimal)

    Private _Counter_Name As String

    Private _User_ID As System.Nullable(Of Integer)

    Private _Company_ID As System.Nullable(Of Integer)

    Private _Time_Display As System.Nullable(Of Date)

    ''' <summary>
    ''' The key column is declared as int but is still marked as database-generated. LINQ to SQL
    ''' therefore leaves it out of inserts and reads the generated value back into _ID afterward.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID", AutoSync:=AutoSync.OnInsert, DbType:="int", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(ByVal value As Integer)
            If ((Me._ID = value) _
                        = False) Then
                Me.SendPropertyChanging()
                Me._ID = value
                Me.SendPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property is called DayEndDate, but the Name argument maps it to the column "Date", so
    ''' queries on DayEndDate are translated to that column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Date", Storage:="_DayEndDate", DbType:="date")> _
    Public Property DayEndDate() As System.Nullable(Of Date)
        Get
            Return Me._DayEndDate
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' The comparison includes the time of day, while the date column keeps only the day.
            ' Changing 10:00 to 11:00 on the same day raises both events, even though the value
            ' the column stores stays the same.
            If (Me._DayEndDate.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._DayEndDate = value
                Me.SendPropertyChanged("DayEndDate")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The numeric(18, 2) column keeps two decimal places. The property stores whatever Decimal is
    ''' assigned to it, without rounding.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Amount", DbType:="numeric(18, 2)")> _
    Public Property Amount() As System.Nullable(Of Decimal)
        Get
            Return Me._Amount
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Decimal equality ignores trailing zeros. With 10.5 stored, assigning 10.50 counts as
            ' no change and raises nothing, while assigning 10.51 raises both events.
            If (Me._Amount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Amount = value
                Me.SendPropertyChanged("Amount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Close_Amount", DbType:="numeric(18, 2)")> _
    Public Property Close_Amount() As System.Nullable(Of Decimal)
        Get
            Return Me._Close_Amount
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            If (Me._Close_Amount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Close_Amount = value
                Me.SendPropertyChanged("Close_Amount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Diff_Amount", DbType:="numeric(18, 2)")> _
    Public Property Diff_Amount() As System.Nullable(Of Decimal)
        Get
            Return Me._Diff_Amount
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Diff_Amount is compared and stored like the other amounts. When Amount or
            ' Close_Amount changes, it keeps whatever value was last assigned to it.
            If (Me._Diff_Amount.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Diff_Amount = value
                Me.SendPropertyChanged("Diff_Amount")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Counter_Name", DbType:="varchar(100)")> _
    Public Property Counter_Name() As String
        Get
            Return Me._Counter_Name
        End Get
        Set(ByVal value As String)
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
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._User_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._User_ID = value
                Me.SendPropertyChanged("User_ID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Company_ID", DbType:="int")> _
    Public Property Company_ID() As System.Nullable(Of Integer)
        Get
            Return Me._Company_ID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Company_ID.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_ID = value
                Me.SendPropertyChanged("Company_ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike DayEndDate, this column is datetime, so the column keeps the time of day assigned
    ''' here as well.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Time_Display", DbType:="datetime")> _
    Public Property Time_Display() As System.Nullable(Of Date)
        Get
            Return Me._Time_Display
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._Time_Display.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Time_Display = value
                Me.SendPropertyChanged("Time_Display")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This runs before each field write in this class and passes the shared argument whose
    ''' property name is empty. A listener that needs the property name has to wait for
    ''' PropertyChanged.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
