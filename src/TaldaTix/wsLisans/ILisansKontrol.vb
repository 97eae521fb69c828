' Defines the client-side WCF service contract for a SOAP service with four operations, each
' offered as a blocking call and as a Task-based call. Each pair shares one Action and
' ReplyAction, so WCF treats both forms as the same wire operation and the caller may use either.
' Every operation takes one request message type and returns one response type, and those types
' carry the actual parameters and results.
Option Strict On
Option Explicit On


Namespace TaldaTix.wsLisans
    
    ''' <summary>
    ''' ConfigurationName is the name that an endpoint's contract setting in the application
    ''' configuration must match for a generated client or channel factory to find its binding and
    ''' address.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="wsLisans.ILisansKontrol")>  _
    Public Interface ILisansKontrol
        
        ''' <summary>
        ''' The Action is sent as the SOAP action header and the ReplyAction is expected on the
        ''' reply, so both must stay identical to the server's; XmlSerializerFormat makes the
        ''' messages use XmlSerializer, and SupportFaults lets fault details be serialized with it
        ''' too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILisansKontrol/MTLKontrol", ReplyAction:="http://tempuri.org/ILisansKontrol/MTLKontrolResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function MTLKontrol(ByVal request As MTLKontrolRequest) As MTLKontrolResponse
        
        ''' <summary>
        ''' Awaiting this task yields the same response type as the blocking call, since both map to
        ''' the same Action and ReplyAction.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILisansKontrol/MTLKontrol", ReplyAction:="http://tempuri.org/ILisansKontrol/MTLKontrolResponse")>  _
        Function MTLKontrolAsync(ByVal request As MTLKontrolRequest) As System.Threading.Tasks.Task(Of MTLKontrolResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILisansKontrol/MTLlst", ReplyAction:="http://tempuri.org/ILisansKontrol/MTLlstResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function MTLlst(ByVal request As MTLlstRequest) As MTLlstResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILisansKontrol/MTLlst", ReplyAction:="http://tempuri.org/ILisansKontrol/MTLlstResponse")>  _
        Function MTLlstAsync(ByVal request As MTLlstRequest) As System.Threading.Tasks.Task(Of MTLlstResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILisansKontrol/E_MukellefKontrol", ReplyAction:="http://tempuri.org/ILisansKontrol/E_MukellefKontrolResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function E_MukellefKontrol(ByVal request As E_MukellefKontrolRequest) As E_MukellefKontrolResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILisansKontrol/E_MukellefKontrol", ReplyAction:="http://tempuri.org/ILisansKontrol/E_MukellefKontrolResponse")>  _
        Function E_MukellefKontrolAsync(ByVal request As E_MukellefKontrolRequest) As System.Threading.Tasks.Task(Of E_MukellefKontrolResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILisansKontrol/E_Get_GIB_EFAT_Str", ReplyAction:="http://tempuri.org/ILisansKontrol/E_Get_GIB_EFAT_StrResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function E_Get_GIB_EFAT_Str(ByVal request As E_Get_GIB_EFAT_StrRequest) As E_Get_GIB_EFAT_StrResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILisansKontrol/E_Get_GIB_EFAT_Str", ReplyAction:="http://tempuri.org/ILisansKontrol/E_Get_GIB_EFAT_StrResponse")>  _
        Function E_Get_GIB_EFAT_StrAsync(ByVal request As E_Get_GIB_EFAT_StrRequest) As System.Threading.Tasks.Task(Of E_Get_GIB_EFAT_StrResponse)
    End Interface
    
End Namespace
