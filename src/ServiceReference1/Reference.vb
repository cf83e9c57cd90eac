' A SOAP client for a remote service with two operations, RegisterdClient and Activate, built on
' WCF's ClientBase. Each operation comes in two forms. The interface form takes and returns
' request and response wrapper objects and passes them straight to the channel. The convenience
' form takes plain arguments, builds the request body, calls the interface form through a cast to
' CloudStudioSoap, and unwraps the result. ActivateRequestBody is the data contract that carries
' Activate's eight arguments on the wire.
Namespace ServiceReference1
    
    ''' <summary>
    ''' Body of an Activate request; the DataMember Order values 0 to 7 fix the element order in the
    ''' serialized message, independent of declaration order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class ActivateRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a string field left as Nothing is left out of the message
        ''' entirely rather than sent as an empty or nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ProductId As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public UserName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Phone As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public SupportExpire As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public UpdateExpire As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Note As String
        
        ''' <summary>
        ''' The two Date fields keep the default EmitDefaultValue, so they are always serialized; an
        ''' unset field goes out as Date's default value (the year 1 date) rather than being
        ''' omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public RegisterDate As Date
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public SupportExpired As Date
        
        ''' <summary>
        ''' Leaves every string Nothing and both dates at their default, so a body built this way
        ''' sends only the two date elements until fields are set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter shares its name with a field, and VB names are case-insensitive, so the
        ''' Me. qualifier is what makes each line assign the field instead of the parameter to
        ''' itself.
        ''' </summary>
        Public Sub New(ByVal ProductId As String, ByVal UserName As String, ByVal Phone As String, ByVal SupportExpire As String, ByVal UpdateExpire As String, ByVal Note As String, ByVal RegisterDate As Date, ByVal SupportExpired As Date)
            MyBase.New
            Me.ProductId = ProductId
            Me.UserName = UserName
            Me.Phone = Phone
            Me.SupportExpire = SupportExpire
            Me.UpdateExpire = UpdateExpire
            Me.Note = Note
            Me.RegisterDate = RegisterDate
            Me.SupportExpired = SupportExpired
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase creates the channel to the service and opens it on first use. The caller owns the
    ''' instance and should close it when done, or abort it after a communication fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudStudioSoapClient
        Inherits System.ServiceModel.ClientBase(Of JalteNix.ServiceReference1.CloudStudioSoap)
        Implements JalteNix.ServiceReference1.CloudStudioSoap
        
        ''' <summary>
        ''' Called without a name, the client talks SOAP over HTTP to the address in the setting
        ''' CloudStudioSoapUrl.
        ''' </summary>
        Public Sub New()
            ' The address is read from the setting once, here; changing the setting later does not
            ' redirect an existing client.
            MyBase.New(New System.ServiceModel.BasicHttpBinding(), New System.ServiceModel.EndpointAddress(CStr(My.Settings("CloudStudioSoapUrl"))))
        End Sub
        
        ''' <summary>
        ''' Both the binding and the address come from the named endpoint element in the
        ''' application's configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration but replaces its address with
        ''' remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses no configuration at all; the caller supplies both the transport settings and the
        ''' target.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ServiceReference1_CloudStudioSoap_RegisterdClient(ByVal request As JalteNix.ServiceReference1.RegisterdClientRequest) As JalteNix.ServiceReference1.RegisterdClientResponse Implements JalteNix.ServiceReference1.CloudStudioSoap.RegisterdClient
            Return MyBase.Channel.RegisterdClient(request)
        End Function
        
        ''' <summary>
        ''' Example: RegisterdClient("P1") sends a request whose body has ProductId "P1" and returns
        ''' that reply's RegisterdClientResult array. Any fault or transport failure reaches the
        ''' caller as an exception, because nothing here catches it.
        ''' </summary>
        Public Function RegisterdClient(ByVal ProductId As String) As JalteNix.ServiceReference1.ArrayOfAnyType
            Dim inValue As JalteNix.ServiceReference1.RegisterdClientRequest = New JalteNix.ServiceReference1.RegisterdClientRequest()
            inValue.Body = New JalteNix.ServiceReference1.RegisterdClientRequestBody()
            inValue.Body.ProductId = ProductId
            ' The call goes through the interface rather than the class, which dispatches to the
            ' explicit implementation above and from there to the channel.
            Dim retVal As JalteNix.ServiceReference1.RegisterdClientResponse = CType(Me,JalteNix.ServiceReference1.CloudStudioSoap).RegisterdClient(inValue)
            Return retVal.Body.RegisterdClientResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ServiceReference1_CloudStudioSoap_RegisterdClientAsync(ByVal request As JalteNix.ServiceReference1.RegisterdClientRequest) As System.Threading.Tasks.Task(Of JalteNix.ServiceReference1.RegisterdClientResponse) Implements JalteNix.ServiceReference1.CloudStudioSoap.RegisterdClientAsync
            Return MyBase.Channel.RegisterdClientAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the task for the whole response, so after
        ''' awaiting it the caller must read Body.RegisterdClientResult itself.
        ''' </summary>
        Public Function RegisterdClientAsync(ByVal ProductId As String) As System.Threading.Tasks.Task(Of JalteNix.ServiceReference1.RegisterdClientResponse)
            Dim inValue As JalteNix.ServiceReference1.RegisterdClientRequest = New JalteNix.ServiceReference1.RegisterdClientRequest()
            inValue.Body = New JalteNix.ServiceReference1.RegisterdClientRequestBody()
            inValue.Body.ProductId = ProductId
            Return CType(Me,JalteNix.ServiceReference1.CloudStudioSoap).RegisterdClientAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This overload and the eight-argument one below share a name and are distinguished only
        ''' by their parameter lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Activate(ByVal request As JalteNix.ServiceReference1.ActivateRequest) As JalteNix.ServiceReference1.ActivateResponse Implements JalteNix.ServiceReference1.CloudStudioSoap.Activate
            Return MyBase.Channel.Activate(request)
        End Function
        
        ''' <summary>
        ''' Copies each argument into the matching body field and returns the Boolean ActivateResult
        ''' from the reply. Strings passed as Nothing are left out of the request, while both dates
        ''' are always sent.
        ''' </summary>
        Public Function Activate(ByVal ProductId As String, ByVal UserName As String, ByVal Phone As String, ByVal SupportExpire As String, ByVal UpdateExpire As String, ByVal Note As String, ByVal RegisterDate As Date, ByVal SupportExpired As Date) As Boolean
            Dim inValue As JalteNix.ServiceReference1.ActivateRequest = New JalteNix.ServiceReference1.ActivateRequest()
            inValue.Body = New JalteNix.ServiceReference1.ActivateRequestBody()
            inValue.Body.ProductId = ProductId
            inValue.Body.UserName = UserName
            inValue.Body.Phone = Phone
            inValue.Body.SupportExpire = SupportExpire
            inValue.Body.UpdateExpire = UpdateExpire
            inValue.Body.Note = Note
            inValue.Body.RegisterDate = RegisterDate
            inValue.Body.SupportExpired = SupportExpired
            Dim retVal As JalteNix.ServiceReference1.ActivateResponse = CType(Me,JalteNix.ServiceReference1.CloudStudioSoap).Activate(inValue)
            Return retVal.Body.ActivateResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ActivateAsync(ByVal request As JalteNix.ServiceReference1.ActivateRequest) As System.Threading.Tasks.Task(Of JalteNix.ServiceReference1.ActivateResponse) Implements JalteNix.ServiceReference1.CloudStudioSoap.ActivateAsync
            Return MyBase.Channel.ActivateAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same body as the synchronous overload, but returns the task for the full
        ''' ActivateResponse; the Boolean is found at Body.ActivateResult once the task completes.
        ''' </summary>
        Public Function ActivateAsync(ByVal ProductId As String, ByVal UserName As String, ByVal Phone As String, ByVal SupportExpire As String, ByVal UpdateExpire As String, ByVal Note As String, ByVal RegisterDate As Date, ByVal SupportExpired As Date) As System.Threading.Tasks.Task(Of JalteNix.ServiceReference1.ActivateResponse)
            Dim inValue As JalteNix.ServiceReference1.ActivateRequest = New JalteNix.ServiceReference1.ActivateRequest()
            inValue.Body = New JalteNix.ServiceReference1.ActivateRequestBody()
            inValue.Body.ProductId = ProductId
            inValue.Body.UserName = UserName
            inValue.Body.Phone = Phone
            inValue.Body.SupportExpire = SupportExpire
            inValue.Body.UpdateExpire = UpdateExpire
            inValue.Body.Note = Note
            inValue.Body.RegisterDate = RegisterDate
            inValue.Body.SupportExpired = SupportExpired
            Return CType(Me,JalteNix.ServiceReference1.CloudStudioSoap).ActivateAsync(inValue)
        End Function
        
    End Class
    
End Namespace
