''' <summary>
''' Maps each row of dbo.State to an object for LINQ to SQL, holding a state name and two short
''' codes beside a database-generated identity key. LINQ to SQL fills the Storage fields directly
''' when loading; assignments through the properties raise PropertyChanging, store the value and
''' raise PropertyChanged only when the value differs, which lets a tracking DataContext detect
''' edits. The class name differs from the table name, so only the Table attribute links them.
''' </summary>
<System.Data.Linq.Mapping.Table(Name:="dbo.State")> _
Public Class Stbltate
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty name serves every PropertyChanging raise on every object
    ''' of this class.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _id As Integer

    Private _State As String

    Private _Tin As String

    Private _State_Code As String

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The IDENTITY column generates the key and AutoSync copies it into _id after insert; a new
    ''' object holds 0 until then.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_id", AutoSync:=System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True)> _
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            If ((Me._id <> value) _
                        = True) Then

                Me.SendPropertyChanging()
                Me._id = value
                Me.SendPropertyChanged("id")
            End If

        End Set
    End Property

    <System.Data.Linq.Mapping.Column(Storage:="_State", DbType:="VarChar(MAX)")> _
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._State, value) = False) Then
                Me.SendPropertyChanging()
                Me._State = value
                Me.SendPropertyChanged("State")
            End If
        End Set
    End Property

    ''' <summary>
    ''' VarChar(10) limits Tin and State_Code to ten characters in the database, and the setters do
    ''' not check that length.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Storage:="_Tin", DbType:="VarChar(10)")> _
    Public Property Tin() As String
        Get
            Return Me._Tin
        End Get
        Set(ByVal value As String)
            ' The comparison is ordinal and case-sensitive, so changing "ab" to "AB", or Nothing
            ' to "", counts as a change.
            If (String.Equals(Me._Tin, value) = False) Then
                Me.SendPropertyChanging()
                Me._Tin = value
                Me.SendPropertyChanged("Tin")
            End If
        End Set
    End Property

    ''' <summary>
    ''' The bracketed Name maps to a column with a space, while the change event reports the
    ''' property name State_Code.
    ''' </summary>
    <System.Data.Linq.Mapping.Column(Name:="[State Code]", Storage:="_State_Code", DbType:="VarChar(10)")> _
    Public Property State_Code() As String
        Get
            Return Me._State_Code
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._State_Code, value) = False) Then
                Me.SendPropertyChanging()
                Me._State_Code = value
                Me.SendPropertyChanged("State_Code")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If ((Me.PropertyChangingEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If

    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Me.PropertyChangedEvent Is Nothing) _
                    = False) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If

    End Sub
End Class
