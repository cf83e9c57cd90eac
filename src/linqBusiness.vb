' Maps one row of the dbo.Business table to an object for LINQ to SQL, with each ColumnAttribute
' linking a property to a column, including bracketed multi-word names such as [GST Tin]. Reads go
' through Storage straight into the private fields. Writes through a setter run a fixed sequence:
' compare with the current value, stop if equal, otherwise call SendPropertyChanging, store the
' value, and call SendPropertyChanged with the property name. The shared empty PropertyChanging
' argument and the two protected raise methods are used by all the setters, so any change to
' notification behaviour belongs in those two methods rather than in individual properties.
Imports System.Data.Linq.Mapping
Imports System.Data.Linq
Imports System.Linq.Expressions

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Business")>  _
Public Class linqBusiness
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	''' <summary>
	''' Reused for every pre-change notification, so PropertyChanging handlers receive an empty
	''' PropertyName and must not rely on it to identify the field being changed.
	''' </summary>
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _Business_Name As String
	
	Private _Role As String
	
	Private _User_ID As String
	
	Private _User_Name As String
	
	Private _GST_Tin As String
	
	Private _Adhar_No As String
	
	Private _Pan_No As String
	
	Private _Mobile As String
	
	Private _State As String
	
	Private _Address As String
	
	Private _Company_Code As System.Nullable(Of Integer)
	
	Private _PinCode As System.Nullable(Of Integer)
	
	Private _City As String
	
	Private _Email_ID As String
	
	Private _LandLine_No As String
	
	Private _Group As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The key is generated by the database and synchronised back on insert, so a new instance
	''' keeps id at 0 until it has been inserted and the generated value has been copied in.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property id() As Integer
		Get
			Return Me._id
		End Get
		Set
			' Direct Integer equality suffices because the field is not nullable; assigning the
			' same number raises neither event.
			If ((Me._id = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._id = value
				Me.SendPropertyChanged("id")
			End If
		End Set
	End Property
	
	''' <summary>
	''' CanBeNull:=False and NOT NULL are only declared in the mapping: the setter still accepts
	''' Nothing and raises its events, so a missing business name is only rejected when the row is
	''' written to the database.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Business Name]", Storage:="_Business_Name", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property Business_Name() As String
		Get
			Return Me._Business_Name
		End Get
		Set
			' String.Equals with two arguments handles Nothing safely and is case-sensitive, so
			' changing "Abc Traders" to "ABC Traders" raises both events, and Nothing to Nothing
			' raises none.
			If (String.Equals(Me._Business_Name, value) = false) Then
				Me.SendPropertyChanging
				Me._Business_Name = value
				Me.SendPropertyChanged("Business_Name")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Role", DbType:="VarChar(50)")>  _
	Public Property Role() As String
		Get
			Return Me._Role
		End Get
		Set
			If (String.Equals(Me._Role, value) = false) Then
				Me.SendPropertyChanging
				Me._Role = value
				Me.SendPropertyChanged("Role")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[User ID]", Storage:="_User_ID", DbType:="VarChar(50)")>  _
	Public Property User_ID() As String
		Get
			Return Me._User_ID
		End Get
		Set
			If (String.Equals(Me._User_ID, value) = false) Then
				Me.SendPropertyChanging
				Me._User_ID = value
				Me.SendPropertyChanged("User_ID")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Like Business_Name, this column is declared non-nullable, but the setter itself performs no
	''' check, so Nothing or an empty string is accepted here and any rejection happens only when
	''' the database receives the row.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[User Name]", Storage:="_User_Name", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property User_Name() As String
		Get
			Return Me._User_Name
		End Get
		Set
			If (String.Equals(Me._User_Name, value) = false) Then
				Me.SendPropertyChanging
				Me._User_Name = value
				Me.SendPropertyChanged("User_Name")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[GST Tin]", Storage:="_GST_Tin", DbType:="VarChar(50)")>  _
	Public Property GST_Tin() As String
		Get
			Return Me._GST_Tin
		End Get
		Set
			If (String.Equals(Me._GST_Tin, value) = false) Then
				Me.SendPropertyChanging
				Me._GST_Tin = value
				Me.SendPropertyChanged("GST_Tin")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Identity-style numbers such as this one, Pan_No, GST_Tin, Mobile and LandLine_No are kept as
	''' VarChar(50) text, so leading zeros and separators pass through unchanged and the setter does
	''' no format checking.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Adhar No]", Storage:="_Adhar_No", DbType:="VarChar(50)")>  _
	Public Property Adhar_No() As String
		Get
			Return Me._Adhar_No
		End Get
		Set
			If (String.Equals(Me._Adhar_No, value) = false) Then
				Me.SendPropertyChanging
				Me._Adhar_No = value
				Me.SendPropertyChanged("Adhar_No")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Pan No]", Storage:="_Pan_No", DbType:="VarChar(50)")>  _
	Public Property Pan_No() As String
		Get
			Return Me._Pan_No
		End Get
		Set
			If (String.Equals(Me._Pan_No, value) = false) Then
				Me.SendPropertyChanging
				Me._Pan_No = value
				Me.SendPropertyChanged("Pan_No")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Mobile", DbType:="VarChar(50)")>  _
	Public Property Mobile() As String
		Get
			Return Me._Mobile
		End Get
		Set
			If (String.Equals(Me._Mobile, value) = false) Then
				Me.SendPropertyChanging
				Me._Mobile = value
				Me.SendPropertyChanged("Mobile")
			End If
		End Set
	End Property
	
	''' <summary>
	''' State is the third column mapped with CanBeNull:=False, after Business_Name and User_Name;
	''' as with those, the mapping alone carries the non-null rule.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_State", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
	Public Property State() As String
		Get
			Return Me._State
		End Get
		Set
			If (String.Equals(Me._State, value) = false) Then
				Me.SendPropertyChanging
				Me._State = value
				Me.SendPropertyChanged("State")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Address", DbType:="VarChar(MAX)")>  _
	Public Property Address() As String
		Get
			Return Me._Address
		End Get
		Set
			If (String.Equals(Me._Address, value) = false) Then
				Me.SendPropertyChanging
				Me._Address = value
				Me.SendPropertyChanged("Address")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company Code]", Storage:="_Company_Code", DbType:="Int")>  _
	Public Property Company_Code() As System.Nullable(Of Integer)
		Get
			Return Me._Company_Code
		End Get
		Set
			' Nullable(Of Integer).Equals returns True for two empty values and False for empty
			' against any number, so moving from Nothing to 0 counts as a change and raises both
			' events.
			If (Me._Company_Code.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._Company_Code = value
				Me.SendPropertyChanged("Company_Code")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Unlike the other identifying fields, the pin code is stored as a nullable Int, so it follows
	''' the Nullable.Equals rules: Nothing to 110001 raises both events, while 110001 to 110001
	''' raises neither.
	''' </summary>
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PinCode", DbType:="Int")>  _
	Public Property PinCode() As System.Nullable(Of Integer)
		Get
			Return Me._PinCode
		End Get
		Set
			If (Me._PinCode.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._PinCode = value
				Me.SendPropertyChanged("PinCode")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_City", DbType:="VarChar(MAX)")>  _
	Public Property City() As String
		Get
			Return Me._City
		End Get
		Set
			If (String.Equals(Me._City, value) = false) Then
				Me.SendPropertyChanging
				Me._City = value
				Me.SendPropertyChanged("City")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Email ID]", Storage:="_Email_ID", DbType:="VarChar(MAX)")>  _
	Public Property Email_ID() As String
		Get
			Return Me._Email_ID
		End Get
		Set
			If (String.Equals(Me._Email_ID, value) = false) Then
				Me.SendPropertyChanging
				Me._Email_ID = value
				Me.SendPropertyChanged("Email_ID")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[LandLine No]", Storage:="_LandLine_No", DbType:="VarChar(50)")>  _
	Public Property LandLine_No() As String
		Get
			Return Me._LandLine_No
		End Get
		Set
			If (String.Equals(Me._LandLine_No, value) = false) Then
				Me.SendPropertyChanging
				Me._LandLine_No = value
				Me.SendPropertyChanged("LandLine_No")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Group", DbType:="VarChar(100)")>  _
	Public Property Group() As String
		Get
			Return Me._Group
		End Get
		Set
			' The notified name is the property name "Group", which here matches the unbracketed
			' column name; for columns such as [Email ID], the notified name is instead the
			' underscore form, Email_ID.
			If (String.Equals(Me._Group, value) = false) Then
				Me.SendPropertyChanging
				Me._Group = value
				Me.SendPropertyChanged("Group")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	''' <summary>
	''' Nothing is raised while no handler is attached, because PropertyChangingEvent, the backing
	''' field Visual Basic creates for the event, is then Nothing. Being Overridable, the method
	''' gives a subclass one place to hook every pre-change notification.
	''' </summary>
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
		
	End Sub
	
	''' <summary>
	''' A new PropertyChangedEventArgs is created only when a handler exists, carrying the property
	''' name passed by the setter, which is always the property name and never the database column
	''' name.
	''' </summary>
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
		
	End Sub
End Class
