Option Strict Off
Option Explicit On

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Company")>
Public Class Company
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _id As Integer

    Private _CompanyAddress As String

    Private _Company_GST_Tin As String

    Private _Pan_No As String

    Private _CompanyState As String

    Private _Phone As String

    Private _Tearm_Condition As String

    Private _Notes As String

    Private _ExtraLine As String

    Private _Logo As System.Data.Linq.Binary

    Private _From As String

    Private _EmailPassword As String

    Private _EmailDisplayName As String

    Private _EmailHost As String

    Private _SMSURL As String

    Private _SMSResponse As String

    Private _Last_Receipt As String

    Private _Receipt_Prefix As System.Nullable(Of Integer)

    Private _Expense_Prefix As String

    Private _Last_Expense_id As System.Nullable(Of Integer)

    Private _New_Sale_Prefix As String

    Private _New_ceiptLasRet As System.Nullable(Of Integer)

    Private _Invoice_Length As System.Nullable(Of Integer)

    Private _ActiveBank As System.Nullable(Of Integer)

    Private _ActiveBak As System.Nullable(Of Integer)

    Private _SendInvoiceCopyToMe As System.Nullable(Of Boolean)

    Private _date As System.Nullable(Of Date)

    Private _Park_perfix As String

    Private _Park_LastID As System.Nullable(Of Integer)

    Private _DeliveryChallnLast As System.Nullable(Of Integer)

    Private _DelivryChallan_Perfix As String

    Private _Qt_Perfix As String

    Private _Qt_Last As System.Nullable(Of Integer)

    Private _Alter_SMS As String

    Private _Alert_Email As String

    Private _CompanyName As String

    Private _IsGift As System.Nullable(Of Boolean)

    Private _IsClientSms As System.Nullable(Of Boolean)

    Private _IsSaleReturn As System.Nullable(Of Boolean)

    Private _IsToken As System.Nullable(Of Boolean)

    Private _IsCategoryWiseToken As System.Nullable(Of Boolean)

    Private _CN_Perfix As String

    Private _CN_Last As System.Nullable(Of Integer)

    Public Sub New()
        MyBase.New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_id", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            If ((Me._id = value) _
            = false) Then
                Me.SendPropertyChanging
                Me._id = value
                Me.SendPropertyChanged("id")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CompanyAddress", DbType:="VarChar(MAX)")>
    Public Property CompanyAddress() As String
        Get
            Return Me._CompanyAddress
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CompanyAddress, value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyAddress = value
                Me.SendPropertyChanged("CompanyAddress")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Company GST-Tin]", Storage:="_Company_GST_Tin", DbType:="VarChar(50)")>
    Public Property Company_GST_Tin() As String
        Get
            Return Me._Company_GST_Tin
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Company_GST_Tin, value) = false) Then
                Me.SendPropertyChanging
                Me._Company_GST_Tin = value
                Me.SendPropertyChanged("Company_GST_Tin")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Pan No]", Storage:="_Pan_No", DbType:="VarChar(50)")>
    Public Property Pan_No() As String
        Get
            Return Me._Pan_No
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Pan_No, value) = false) Then
                Me.SendPropertyChanging
                Me._Pan_No = value
                Me.SendPropertyChanged("Pan_No")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CompanyState", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>
    Public Property CompanyState() As String
        Get
            Return Me._CompanyState
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CompanyState, value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyState = value
                Me.SendPropertyChanged("CompanyState")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Phone", DbType:="VarChar(50)")>
    Public Property Phone() As String
        Get
            Return Me._Phone
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Phone, value) = false) Then
                Me.SendPropertyChanging
                Me._Phone = value
                Me.SendPropertyChanged("Phone")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[Tearm&Condition]", Storage:="_Tearm_Condition", DbType:="VarChar(MAX)")>
    Public Property Tearm_Condition() As String
        Get
            Return Me._Tearm_Condition
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Tearm_Condition, value) = false) Then
                Me.SendPropertyChanging
                Me._Tearm_Condition = value
                Me.SendPropertyChanged("Tearm_Condition")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Notes", DbType:="VarChar(MAX)")>
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Notes, value) = false) Then
                Me.SendPropertyChanging
                Me._Notes = value
                Me.SendPropertyChanged("Notes")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ExtraLine", DbType:="VarChar(MAX)")>
    Public Property ExtraLine() As String
        Get
            Return Me._ExtraLine
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._ExtraLine, value) = false) Then
                Me.SendPropertyChanging
                Me._ExtraLine = value
                Me.SendPropertyChanged("ExtraLine")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Logo", DbType:="Image", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>
    Public Property Logo() As System.Data.Linq.Binary
        Get
            Return Me._Logo
        End Get
        Set(ByVal value As System.Data.Linq.Binary)
            If (Object.Equals(Me._Logo, value) = false) Then
                Me.SendPropertyChanging
                Me._Logo = value
                Me.SendPropertyChanged("Logo")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_From", DbType:="VarChar(MAX)")>
    Public Property From() As String
        Get
            Return Me._From
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._From, value) = false) Then
                Me.SendPropertyChanging
                Me._From = value
                Me.SendPropertyChanged("From")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EmailPassword", DbType:="VarChar(MAX)")>
    Public Property EmailPassword() As String
        Get
            Return Me._EmailPassword
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EmailPassword, value) = false) Then
                Me.SendPropertyChanging
                Me._EmailPassword = value
                Me.SendPropertyChanged("EmailPassword")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EmailDisplayName", DbType:="VarChar(MAX)")>
    Public Property EmailDisplayName() As String
        Get
            Return Me._EmailDisplayName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EmailDisplayName, value) = false) Then
                Me.SendPropertyChanging
                Me._EmailDisplayName = value
                Me.SendPropertyChanged("EmailDisplayName")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EmailHost", DbType:="VarChar(MAX)")>
    Public Property EmailHost() As String
        Get
            Return Me._EmailHost
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._EmailHost, value) = false) Then
                Me.SendPropertyChanging
                Me._EmailHost = value
                Me.SendPropertyChanged("EmailHost")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SMSURL", DbType:="VarChar(MAX)")>
    Public Property SMSURL() As String
        Get
            Return Me._SMSURL
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SMSURL, value) = false) Then
                Me.SendPropertyChanging
                Me._SMSURL = value
                Me.SendPropertyChanged("SMSURL")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SMSResponse", DbType:="VarChar(50)")>
    Public Property SMSResponse() As String
        Get
            Return Me._SMSResponse
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SMSResponse, value) = false) Then
                Me.SendPropertyChanging
                Me._SMSResponse = value
                Me.SendPropertyChanged("SMSResponse")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[New Receipt Prefix]", Storage:="_Last_Receipt", DbType:="varchar(50)")>
    Public Property New_Receipt_Prefix() As String
        Get
            Return Me._Last_Receipt
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Last_Receipt, value) = false) Then
                Me.SendPropertyChanging
                Me._Last_Receipt = value
                Me.SendPropertyChanged("New_Receipt_Prefix")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[New Sale Last]", Storage:="_Receipt_Prefix", DbType:="int ")>
    Public Property New_Sale_Last() As System.Nullable(Of Integer)
        Get
            Return Me._Receipt_Prefix
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Receipt_Prefix.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Receipt_Prefix = value
                Me.SendPropertyChanged("New_Sale_Last")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[New Expense Prefix]", Storage:="_Expense_Prefix", DbType:="VarChar(50)")>
    Public Property Expense_Prefix() As String
        Get
            Return Me._Expense_Prefix
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Expense_Prefix, value) = false) Then
                Me.SendPropertyChanging
                Me._Expense_Prefix = value
                Me.SendPropertyChanged("Expense_Prefix")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="[New Expense Last]", Storage:="_Last_Expense_id", DbType:="Int")>
    Public Property Last_Expense_id() As System.Nullable(Of Integer)
        Get
            Return Me._Last_Expense_id
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Last_Expense_id.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Last_Expense_id = value
                Me.SendPropertyChanged("Last_Expense_id")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="New Sale Prefix", Storage:="_New_Sale_Prefix", DbType:="varchar(50)")>
    Public Property New_Sale_Prefix() As String
        Get
            Return Me._New_Sale_Prefix
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._New_Sale_Prefix, value) = false) Then
                Me.SendPropertyChanging
                Me._New_Sale_Prefix = value
                Me.SendPropertyChanged("New_Sale_Prefix")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="New Receipt Last", Storage:="_New_ceiptLasRet", DbType:="int")>
    Public Property New_ceiptLasRet() As System.Nullable(Of Integer)
        Get
            Return Me._New_ceiptLasRet
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._New_ceiptLasRet.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._New_ceiptLasRet = value
                Me.SendPropertyChanged("New_ceiptLasRet")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Invoice Length", Storage:="_Invoice_Length", DbType:="int")>
    Public Property Invoice_Length() As System.Nullable(Of Integer)
        Get
            Return Me._Invoice_Length
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Invoice_Length.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Invoice_Length = value
                Me.SendPropertyChanged("Invoice_Length")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ActiveBank", DbType:="int")>
    Public Property ActiveBank() As System.Nullable(Of Integer)
        Get
            Return Me._ActiveBank
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ActiveBank.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ActiveBank = value
                Me.SendPropertyChanged("ActiveBank")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ActiveBak", DbType:="int")>
    Public Property ActiveBak() As System.Nullable(Of Integer)
        Get
            Return Me._ActiveBak
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._ActiveBak.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._ActiveBak = value
                Me.SendPropertyChanged("ActiveBak")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="Send Invoice Copy To Me", Storage:="_SendInvoiceCopyToMe", DbType:="bit")>
    Public Property SendInvoiceCopyToMe() As System.Nullable(Of Boolean)
        Get
            Return Me._SendInvoiceCopyToMe
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._SendInvoiceCopyToMe.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._SendInvoiceCopyToMe = value
                Me.SendPropertyChanged("SendInvoiceCopyToMe")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="date", Storage:="_date", DbType:="Date")>
    Public Property [date]() As System.Nullable(Of Date)
        Get
            Return Me._date
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If (Me._date.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._date = value
                Me.SendPropertyChanged("date")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Park_perfix", DbType:="varchar(50)")>
    Public Property Park_perfix() As String
        Get
            Return Me._Park_perfix
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Park_perfix, value) = false) Then
                Me.SendPropertyChanging
                Me._Park_perfix = value
                Me.SendPropertyChanged("Park_perfix")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Park_LastID", DbType:="int")>
    Public Property Park_LastID() As System.Nullable(Of Integer)
        Get
            Return Me._Park_LastID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Park_LastID.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Park_LastID = value
                Me.SendPropertyChanged("Park_LastID")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DeliveryChallnLast", DbType:="int")>
    Public Property DeliveryChallnLast() As System.Nullable(Of Integer)
        Get
            Return Me._DeliveryChallnLast
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._DeliveryChallnLast.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._DeliveryChallnLast = value
                Me.SendPropertyChanged("DeliveryChallnLast")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DelivryChallan_Perfix", DbType:="varchar(50)")>
    Public Property DelivryChallan_Perfix() As String
        Get
            Return Me._DelivryChallan_Perfix
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._DelivryChallan_Perfix, value) = false) Then
                Me.SendPropertyChanging
                Me._DelivryChallan_Perfix = value
                Me.SendPropertyChanged("DelivryChallan_Perfix")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Qt_Perfix", DbType:="varchar(50)")>
    Public Property Qt_Perfix() As String
        Get
            Return Me._Qt_Perfix
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Qt_Perfix, value) = false) Then
                Me.SendPropertyChanging
                Me._Qt_Perfix = value
                Me.SendPropertyChanged("Qt_Perfix")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Qt_Last", DbType:="int")>
    Public Property Qt_Last() As System.Nullable(Of Integer)
        Get
            Return Me._Qt_Last
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._Qt_Last.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._Qt_Last = value
                Me.SendPropertyChanged("Qt_Last")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Alter_SMS", DbType:="nvarchar(MAX)")>
    Public Property Alter_SMS() As String
        Get
            Return Me._Alter_SMS
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Alter_SMS, value) = false) Then
                Me.SendPropertyChanging
                Me._Alter_SMS = value
                Me.SendPropertyChanged("Alter_SMS")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Alert_Email", DbType:="nvarchar(MAX)")>
    Public Property Alert_Email() As String
        Get
            Return Me._Alert_Email
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._Alert_Email, value) = false) Then
                Me.SendPropertyChanging
                Me._Alert_Email = value
                Me.SendPropertyChanged("Alert_Email")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CompanyName", DbType:="varchar(255) NOT NULL", CanBeNull:=false)>
    Public Property CompanyName() As String
        Get
            Return Me._CompanyName
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CompanyName, value) = false) Then
                Me.SendPropertyChanging
                Me._CompanyName = value
                Me.SendPropertyChanged("CompanyName")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsGift", DbType:="bit")>
    Public Property IsGift() As System.Nullable(Of Boolean)
        Get
            Return Me._IsGift
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._IsGift.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IsGift = value
                Me.SendPropertyChanged("IsGift")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsClientSms", DbType:="bit")>
    Public Property IsClientSms() As System.Nullable(Of Boolean)
        Get
            Return Me._IsClientSms
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._IsClientSms.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IsClientSms = value
                Me.SendPropertyChanged("IsClientSms")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsSaleReturn", DbType:="bit")>
    Public Property IsSaleReturn() As System.Nullable(Of Boolean)
        Get
            Return Me._IsSaleReturn
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._IsSaleReturn.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IsSaleReturn = value
                Me.SendPropertyChanged("IsSaleReturn")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsToken", DbType:="bit")>
    Public Property IsToken() As System.Nullable(Of Boolean)
        Get
            Return Me._IsToken
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._IsToken.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IsToken = value
                Me.SendPropertyChanged("IsToken")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IsCategoryWiseToken", DbType:="bit")>
    Public Property IsCategoryWiseToken() As System.Nullable(Of Boolean)
        Get
            Return Me._IsCategoryWiseToken
        End Get
        Set(ByVal value As System.Nullable(Of Boolean))
            If (Me._IsCategoryWiseToken.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._IsCategoryWiseToken = value
                Me.SendPropertyChanged("IsCategoryWiseToken")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CN_Perfix", DbType:="varchar(50)")>
    Public Property CN_Perfix() As String
        Get
            Return Me._CN_Perfix
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._CN_Perfix, value) = false) Then
                Me.SendPropertyChanging
                Me._CN_Perfix = value
                Me.SendPropertyChanged("CN_Perfix")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CN_Last", DbType:="int")>
    Public Property CN_Last() As System.Nullable(Of Integer)
        Get
            Return Me._CN_Last
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If (Me._CN_Last.Equals(value) = false) Then
                Me.SendPropertyChanging
                Me._CN_Last = value
                Me.SendPropertyChanged("CN_Last")
            End If
        End Set
    End Property

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Overridable Sub SendPropertyChanging()
        If Me.PropertyChangingEvent IsNot Nothing Then
            RaiseEvent PropertyChanging(Me, Company.emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
        If Me.PropertyChangedEvent IsNot Nothing Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
