' Maps rows of the dbo.[Master Category] table onto objects for LINQ to SQL, with an identity key,
' a text column and a nullable company code. Every setter compares the new value with the stored
' one. Only on a real change does it raise PropertyChanging before the write and PropertyChanged
' after it, so a change tracker can copy the old state first.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
<Table(Name:="dbo.[Master Category]")> _
Public Class Master_Category
    Implements INotifyPropertyChanging, INotifyPropertyChanged


    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging event raised
    ''' by every object of this class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _id As Integer


    Private _Master_Category As String

    Private _Company_Code As System.Nullable(Of Integer)

#Region "Constructors"

#End Region

    ''' <summary>
    ''' The database generates this key, and AutoSync.OnInsert copies the new value back into _id
    ''' after an insert.
    ''' </summary>
    <Column(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set
            If (Me._id <> value) Then
                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes the [Master Category] column but reports its changes under the name dli.
    ''' </summary>
    <Column(Name:="[Master Category]", Storage:="_Master_Category", DbType:="varchar(255)")> _
    Public Property dli() As String
        Get
            Return Me._Master_Category
        End Get
        Set
            ' String.Equals accepts Nothing on either side, so setting Nothing over Nothing raises
            ' no events.
            If (String.Equals(Me._Master_Category, value) = False) Then
                Me.SendPropertyChanging()
                Me._Master_Category = value
                Me.SendPropertyChanged("dli")
            End If
        End Set
    End Property

    <Column(Name:="[Company Code]", Storage:="_Company_Code", DbType:="int")> _
    Public Property Company_Code() As System.Nullable(Of Integer)
        Get
            Return Me._Company_Code
        End Get
        Set
            ' Nullable Equals treats two Nothing values as equal and Nothing against 5 as
            ' different, so only the second case raises events.
            If (Me._Company_Code.Equals(value) = False) Then
                Me.SendPropertyChanging()
                Me._Company_Code = value
                Me.SendPropertyChanged("Company_Code")
            End If
        End Set
    End Property

    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


#Region "End Table - Designer Name - Description"

    Protected Overridable Sub SendPropertyChanging()
        If (Not ((Me.PropertyChangingEvent) Is Nothing)) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' A new argument object is built for each raise because it carries the property's name.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not ((Me.PropertyChangedEvent) Is Nothing))) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
End Class
