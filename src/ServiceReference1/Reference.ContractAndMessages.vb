Namespace ServiceReference1

    ''' <summary>
    ''' Contract for the SOAP service in the tempuri.org namespace. ConfigurationName is the name a
    ''' client endpoint in the application config must use. Each operation appears twice, once
    ''' blocking and once returning a Task, and both forms carry the same Action, so they describe
    ''' one operation on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/", ConfigurationName:="ServiceReference1.CloudStudioSoap")>
    Public Interface CloudStudioSoap

        ''' <summary>
        ''' Sends a RegisterdClientRequest, whose body holds only a ProductId, and blocks until the
        ''' reply arrives. ReplyAction "*" accepts a reply with any action header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RegisterdClient", ReplyAction:="*")>
        Function RegisterdClient(ByVal request As JalteNix.ServiceReference1.RegisterdClientRequest) As JalteNix.ServiceReference1.RegisterdClientResponse

        ''' <summary>
        ''' Performs the same message exchange as RegisterdClient but returns at once with a Task
        ''' that completes with the response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RegisterdClient", ReplyAction:="*")>
        Function RegisterdClientAsync(ByVal request As JalteNix.ServiceReference1.RegisterdClientRequest) As System.Threading.Tasks.Task(Of JalteNix.ServiceReference1.RegisterdClientResponse)

        ''' <summary>
        ''' Activate's reply carries a single Boolean in ActivateResponseBody.ActivateResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Activate", ReplyAction:="*")>
        Function Activate(ByVal request As JalteNix.ServiceReference1.ActivateRequest) As JalteNix.ServiceReference1.ActivateResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Activate", ReplyAction:="*")>
        Function ActivateAsync(ByVal request As JalteNix.ServiceReference1.ActivateRequest) As System.Threading.Tasks.Task(Of JalteNix.ServiceReference1.ActivateResponse)
    End Interface

    ''' <summary>The service's list of untyped values (xs:anyType items).</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfAnyType", [Namespace]:="http://tempuri.org/", ItemName:="anyType")>
    Public Class ArrayOfAnyType
        Inherits System.Collections.Generic.List(Of Object)
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>
    Partial Public Class RegisterdClientRequest

        ''' <summary>
        ''' With IsWrapped False no extra wrapper element is added, so this member itself becomes
        ''' the SOAP body element, named RegisterdClient in the tempuri.org namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RegisterdClient", [Namespace]:="http://tempuri.org/", Order:=0)>
        Public Body As JalteNix.ServiceReference1.RegisterdClientRequestBody

        ''' <summary>
        ''' Leaves Body as Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As JalteNix.ServiceReference1.RegisterdClientRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>
    Partial Public Class RegisterdClientRequestBody

        ''' <summary>
        ''' EmitDefaultValue False drops ProductId from the XML when it is Nothing, instead of
        ''' sending a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>
        Public ProductId As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets ProductId directly. A Nothing argument is accepted and, because of the data member
        ''' setting above, no ProductId element is sent.
        ''' </summary>
        Public Sub New(ByVal ProductId As String)
            MyBase.New
            Me.ProductId = ProductId
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>
    Partial Public Class RegisterdClientResponse

        ''' <summary>
        ''' The reply body element is RegisterdClientResponse, and its only member is the result
        ''' list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RegisterdClientResponse", [Namespace]:="http://tempuri.org/", Order:=0)>
        Public Body As JalteNix.ServiceReference1.RegisterdClientResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As JalteNix.ServiceReference1.RegisterdClientResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>
    Partial Public Class RegisterdClientResponseBody

        ''' <summary>
        ''' A Nothing result is left out of the XML, and an absent element deserializes to Nothing,
        ''' so callers must check for Nothing before reading the list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)>
        Public RegisterdClientResult As JalteNix.ServiceReference1.ArrayOfAnyType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal RegisterdClientResult As JalteNix.ServiceReference1.ArrayOfAnyType)
            MyBase.New
            Me.RegisterdClientResult = RegisterdClientResult
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>
    Partial Public Class ActivateRequest

        ''' <summary>
        ''' As in the RegisterdClient request, the unwrapped body member named Activate becomes the
        ''' SOAP body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Activate", [Namespace]:="http://tempuri.org/", Order:=0)>
        Public Body As JalteNix.ServiceReference1.ActivateRequestBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As JalteNix.ServiceReference1.ActivateRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>
    Partial Public Class ActivateResponse

        ''' <summary>
        ''' The response body element is named ActivateResponse, which is the operation name plus
        ''' Response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActivateResponse", [Namespace]:="http://tempuri.org/", Order:=0)>
        Public Body As JalteNix.ServiceReference1.ActivateResponseBody

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal Body As JalteNix.ServiceReference1.ActivateResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>
    Partial Public Class ActivateResponseBody

        ''' <summary>
        ''' EmitDefaultValue keeps its default here, so a False result is still written. When
        ''' reading, a missing element leaves ActivateResult at False, which cannot be told apart
        ''' from a returned False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>
        Public ActivateResult As Boolean

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ActivateResult As Boolean)
            MyBase.New
            Me.ActivateResult = ActivateResult
        End Sub
    End Class
End Namespace
