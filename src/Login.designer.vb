Option Strict Off
Option Explicit On

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Login")>  _
Partial Public Class Login
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
	
	Private _id As Integer
	
	Private _UserName As String
	
	Private _UserPassword As String
	
	Private _RoleMode As String
	
	Private _Json As String
	
	Private _userid As System.Nullable(Of Integer)
	
	Private _ISManager As System.Nullable(Of Boolean)
	
	Private _IsPOS As System.Nullable(Of Boolean)
	
	Private _Adjust_Pwd As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
	Public Property id() As Integer
		Get
			Return Me._id
		End Get
		Set
			If ((Me._id = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._id = value
				Me.SendPropertyChanged("id")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UserName", DbType:="VarChar(50)")>  _
	Public Property UserName() As String
		Get
			Return Me._UserName
		End Get
		Set
			If (String.Equals(Me._UserName, value) = false) Then
				Me.SendPropertyChanging
				Me._UserName = value
				Me.SendPropertyChanged("UserName")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UserPassword", DbType:="VarChar(50)")>  _
	Public Property UserPassword() As String
		Get
			Return Me._UserPassword
		End Get
		Set
			If (String.Equals(Me._UserPassword, value) = false) Then
				Me.SendPropertyChanging
				Me._UserPassword = value
				Me.SendPropertyChanged("UserPassword")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RoleMode", DbType:="VarChar(50)")>  _
	Public Property RoleMode() As String
		Get
			Return Me._RoleMode
		End Get
		Set
			If (String.Equals(Me._RoleMode, value) = false) Then
				Me.SendPropertyChanging
				Me._RoleMode = value
				Me.SendPropertyChanged("RoleMode")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Json", DbType:="VarChar(MAX)")>  _
	Public Property Json() As String
		Get
			Return Me._Json
		End Get
		Set
			If (String.Equals(Me._Json, value) = false) Then
				Me.SendPropertyChanging
				Me._Json = value
				Me.SendPropertyChanged("Json")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_userid", DbType:="Int")>  _
	Public Property userid() As System.Nullable(Of Integer)
		Get
			Return Me._userid
		End Get
		Set
			If (Me._userid.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._userid = value
				Me.SendPropertyChanged("userid")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISManager", DbType:="Bit")>  _
	Public Property ISManager() As System.Nullable(Of Boolean)
		Get
			Return Me._ISManager
		End Get
		Set
			If (Me._ISManager.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._ISManager = value
				Me.SendPropertyChanged("ISManager")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsPOS", DbType:="Bit")>  _
	Public Property IsPOS() As System.Nullable(Of Boolean)
		Get
			Return Me._IsPOS
		End Get
		Set
			If (Me._IsPOS.Equals(value) = false) Then
				Me.SendPropertyChanging
				Me._IsPOS = value
				Me.SendPropertyChanged("IsPOS")
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Adjust_Pwd", DbType:="VarChar(50)")>  _
	Public Property Adjust_Pwd() As String
		Get
			Return Me._Adjust_Pwd
		End Get
		Set
			If (String.Equals(Me._Adjust_Pwd, value) = false) Then
				Me.SendPropertyChanging
				Me._Adjust_Pwd = value
				Me.SendPropertyChanged("Adjust_Pwd")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If (Not (Me.PropertyChangingEvent) Is Nothing) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If (Not (Me.PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
