Option Strict On
Option Explicit On

Namespace wsCURP

    ''' <summary>
    ''' Contrato del servicio de validacion de CURP (SOAP RPC/encoded, espacio urn:ValidateMexico).
    ''' Cada operacion recibe y regresa su mensaje, cuya parte se llama "return".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="urn:ValidateMexico", ConfigurationName:="wsCURP.ValidateMexicoPortType")>  _
    Public Interface ValidateMexicoPortType

        ''' <summary>
        ''' The request's single part goes out as an RPC/encoded SOAP body inside a Curp wrapper
        ''' element in urn:ValidateMexico, with Action urn:ValidateMexico#Curp; SupportFaults lets
        ''' the XmlSerializer handle SOAP faults as well. ReplyAction "*" leaves the reply untied to
        ''' a specific action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ValidateMexico#Curp", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function Curp(ByVal request As wsCURP.CurpRequest) As wsCURP.CurpResponse

        ''' <summary>
        ''' The task-based twin of Curp must keep the same Action, since WCF takes a method and its
        ''' Async twin as one operation; it has no XmlSerializerFormat attribute of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ValidateMexico#Curp", ReplyAction:="*")>  _
        Function CurpAsync(ByVal request As wsCURP.CurpRequest) As System.Threading.Tasks.Task(Of wsCURP.CurpResponse)

        ''' <summary>
        ''' Follows the same RPC/encoded pattern as Curp: a VariosCurpRequest carrying a
        ''' DatosEntrada is answered by a VariosCurpResponse carrying a RespuestaVariosCurps.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ValidateMexico#VariosCurp", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function VariosCurp(ByVal request As wsCURP.VariosCurpRequest) As wsCURP.VariosCurpResponse

        ''' <summary>
        ''' Keeps Action urn:ValidateMexico#VariosCurp so it stays paired with VariosCurp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ValidateMexico#VariosCurp", ReplyAction:="*")>  _
        Function VariosCurpAsync(ByVal request As wsCURP.VariosCurpRequest) As System.Threading.Tasks.Task(Of wsCURP.VariosCurpResponse)

        ''' <summary>
        ''' Sends a ConsultaSaldoReq and receives a ConsultaSaldoRes, with the same serializer
        ''' settings as the other synchronous calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ValidateMexico#ConsultaSaldo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function ConsultaSaldo(ByVal request As wsCURP.ConsultaSaldoRequest) As wsCURP.ConsultaSaldoResponse

        ''' <summary>
        ''' The awaitable form of ConsultaSaldo, which shares its Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ValidateMexico#ConsultaSaldo", ReplyAction:="*")>  _
        Function ConsultaSaldoAsync(ByVal request As wsCURP.ConsultaSaldoRequest) As System.Threading.Tasks.Task(Of wsCURP.ConsultaSaldoResponse)

        ''' <summary>
        ''' Pairs a ConsultaPeticionesReq request with a ConsultaPeticionesRes reply; its request
        ''' type has only a parameterless constructor, so [return] is assigned after the request is
        ''' built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ValidateMexico#ConsultaPeticiones", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=True, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function ConsultaPeticiones(ByVal request As wsCURP.ConsultaPeticionesRequest) As wsCURP.ConsultaPeticionesResponse

        ''' <summary>
        ''' Shares its Action with ConsultaPeticiones and forms one operation with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:ValidateMexico#ConsultaPeticiones", ReplyAction:="*")>  _
        Function ConsultaPeticionesAsync(ByVal request As wsCURP.ConsultaPeticionesRequest) As System.Threading.Tasks.Task(Of wsCURP.ConsultaPeticionesResponse)
    End Interface

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Curp", WrapperNamespace:="urn:ValidateMexico", IsWrapped:=True)>  _
    Partial Public Class CurpRequest

        ''' <summary>
        ''' This is the single body part, at Order 0; the empty Namespace makes the return element
        ''' unqualified inside the Curp wrapper, which is itself in urn:ValidateMexico. The name is
        ''' bracketed because return is a VB keyword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As wsCURP.CurpReq

        ''' <summary>
        ''' Leaves [return] as Nothing, so the caller must assign it before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Fills the only body part in one step; CurpRequest and ConsultaSaldoRequest are the only
        ''' request types here with such a constructor.
        ''' </summary>
        Public Sub New(ByVal [return] As wsCURP.CurpReq)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurpResponse", WrapperNamespace:="urn:ValidateMexico", IsWrapped:=True)>  _
    Partial Public Class CurpResponse

        ''' <summary>
        ''' The reply's unqualified return element inside the CurpResponse wrapper, read into a
        ''' CurpRes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As wsCURP.CurpRes

        ''' <summary>
        ''' Response types have only this constructor; [return] is filled when the reply is
        ''' deserialized.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VariosCurp", WrapperNamespace:="urn:ValidateMexico", IsWrapped:=True)>  _
    Partial Public Class VariosCurpRequest

        ''' <summary>
        ''' Unlike the Curp request, this part is a DatosEntrada and no constructor takes it, so
        ''' callers set [return] directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As wsCURP.DatosEntrada

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VariosCurpResponse", WrapperNamespace:="urn:ValidateMexico", IsWrapped:=True)>  _
    Partial Public Class VariosCurpResponse

        ''' <summary>
        ''' Holds the RespuestaVariosCurps read from the VariosCurpResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As wsCURP.RespuestaVariosCurps

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaSaldo", WrapperNamespace:="urn:ValidateMexico", IsWrapped:=True)>  _
    Partial Public Class ConsultaSaldoRequest

        ''' <summary>
        ''' The ConsultaSaldoReq goes out as the unqualified return element of the ConsultaSaldo
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As wsCURP.ConsultaSaldoReq

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Works the same way as the one-argument constructor of CurpRequest.
        ''' </summary>
        Public Sub New(ByVal [return] As wsCURP.ConsultaSaldoReq)
            MyBase.New()
            Me.[return] = [return]
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaSaldoResponse", WrapperNamespace:="urn:ValidateMexico", IsWrapped:=True)>  _
    Partial Public Class ConsultaSaldoResponse

        ''' <summary>
        ''' The reply's return element, deserialized into a ConsultaSaldoRes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As wsCURP.ConsultaSaldoRes

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaPeticiones", WrapperNamespace:="urn:ValidateMexico", IsWrapped:=True)>  _
    Partial Public Class ConsultaPeticionesRequest

        ''' <summary>
        ''' The only body part of the ConsultaPeticiones wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As wsCURP.ConsultaPeticionesReq

        Public Sub New()
            MyBase.New()
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConsultaPeticionesResponse", WrapperNamespace:="urn:ValidateMexico", IsWrapped:=True)>  _
    Partial Public Class ConsultaPeticionesResponse

        ''' <summary>
        ''' Carries the ConsultaPeticionesRes taken from the reply wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As wsCURP.ConsultaPeticionesRes

        Public Sub New()
            MyBase.New()
        End Sub
    End Class
End Namespace
