Option Strict On
Option Explicit On


Namespace TaldaTix.wsLisans
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MTLKontrol", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class MTLKontrolRequest
        
        ''' <summary>
        ''' Element name, namespace and Order must match the service's MTLKontrol message;
        ''' IsNullable writes Nothing as a nil element instead of leaving it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Anahtar As String
        
        ''' <summary>
        ''' Parameterless constructor lets the serializer create the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Anahtar As String)
            MyBase.New
            Me.Anahtar = Anahtar
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MTLKontrolResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class MTLKontrolResponse
        
        ''' <summary>
        ''' The result arrives as plain text; this class does not interpret it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MTLKontrolResult As String
        
        ''' <summary>
        ''' Used when the reply is read back into this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills MTLKontrolResult in one step. MTLKontrol below returns only this field, so a reply
        ''' built this way yields exactly the given string, or Nothing if Nothing was passed.
        ''' </summary>
        Public Sub New(ByVal MTLKontrolResult As String)
            MyBase.New
            Me.MTLKontrolResult = MTLKontrolResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MTLlst", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class MTLlstRequest
        
        ''' <summary>
        ''' Same shape as MTLKontrolRequest: one Anahtar element at Order 0, here inside an MTLlst
        ''' wrapper. Passing Nothing sends a nil element rather than leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Anahtar As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Anahtar As String)
            MyBase.New
            Me.Anahtar = Anahtar
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MTLlstResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class MTLlstResponse
        
        ''' <summary>
        ''' The reply body carries a single typed DataTable. A nil MTLlstResult element leaves this
        ''' field Nothing, and MTLlst below passes that on unchanged, so callers must check it
        ''' before reading rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public MTLlstResult As dsEB.dtMTLLstDataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the table directly. The table is stored as given, not copied, so later changes to
        ''' it show through this response.
        ''' </summary>
        Public Sub New(ByVal MTLlstResult As dsEB.dtMTLLstDataTable)
            MyBase.New
            Me.MTLlstResult = MTLlstResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="E_MukellefKontrol", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class E_MukellefKontrolRequest
        
        ''' <summary>
        ''' Has no body members, so the request is only an empty E_MukellefKontrol wrapper element
        ''' and the operation takes no input.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="E_MukellefKontrolResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class E_MukellefKontrolResponse
        
        ''' <summary>
        ''' Declares no members either, so nothing from the reply body is exposed on this type. A
        ''' caller learns only whether the call returned or threw.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="E_Get_GIB_EFAT_Str", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class E_Get_GIB_EFAT_StrRequest
        
        ''' <summary>
        ''' Like E_MukellefKontrolRequest, this request sends only its empty E_Get_GIB_EFAT_Str
        ''' wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="E_Get_GIB_EFAT_StrResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class E_Get_GIB_EFAT_StrResponse
        
        ''' <summary>
        ''' No result field is declared, so whatever the service puts in this reply cannot be read
        ''' through this class.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class LisansKontrolClient
        Inherits System.ServiceModel.ClientBase(Of ILisansKontrol)
        Implements ILisansKontrol
        
        ''' <summary>
        ''' Reads the endpoint whose contract is wsLisans.ILisansKontrol from the program's config
        ''' file.
        ''' </summary>
        Public Sub New()
            ' ClientBase's default constructor looks up the endpoint by contract in the config
            ' file. It throws InvalidOperationException if no such endpoint exists or if more than
            ' one matches.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each interface method hands its message unchanged to the channel that ClientBase builds.
        ''' The channel opens on first use, and faults or transport errors reach the caller as
        ''' exceptions, not as return values.
        ''' </summary>
        Function ILisansKontrol_MTLKontrol(ByVal request As MTLKontrolRequest) As MTLKontrolResponse Implements ILisansKontrol.MTLKontrol
            Return MyBase.Channel.MTLKontrol(request)
        End Function
        
        ''' <summary>
        ''' Returns the channel's Task without awaiting it, so a failure may surface only when the
        ''' caller awaits the task.
        ''' </summary>
        Function ILisansKontrol_MTLKontrolAsync(ByVal request As MTLKontrolRequest) As System.Threading.Tasks.Task(Of MTLKontrolResponse) Implements ILisansKontrol.MTLKontrolAsync
            Return MyBase.Channel.MTLKontrolAsync(request)
        End Function
        
        ''' <summary>
        ''' These methods have no access modifier, so they are Public and can be called either by
        ''' these names or through ILisansKontrol.
        ''' </summary>
        Function ILisansKontrol_MTLlst(ByVal request As MTLlstRequest) As MTLlstResponse Implements ILisansKontrol.MTLlst
            Return MyBase.Channel.MTLlst(request)
        End Function
        
        Function ILisansKontrol_MTLlstAsync(ByVal request As MTLlstRequest) As System.Threading.Tasks.Task(Of MTLlstResponse) Implements ILisansKontrol.MTLlstAsync
            Return MyBase.Channel.MTLlstAsync(request)
        End Function
        
        ''' <summary>
        ''' E_MukellefKontrol has no string-based overload below, so callers build an empty
        ''' E_MukellefKontrolRequest and call this method or the interface method.
        ''' </summary>
        Function ILisansKontrol_E_MukellefKontrol(ByVal request As E_MukellefKontrolRequest) As E_MukellefKontrolResponse Implements ILisansKontrol.E_MukellefKontrol
            Return MyBase.Channel.E_MukellefKontrol(request)
        End Function
        
        Function ILisansKontrol_E_MukellefKontrolAsync(ByVal request As E_MukellefKontrolRequest) As System.Threading.Tasks.Task(Of E_MukellefKontrolResponse) Implements ILisansKontrol.E_MukellefKontrolAsync
            Return MyBase.Channel.E_MukellefKontrolAsync(request)
        End Function
        
        ''' <summary>
        ''' Like E_MukellefKontrol, this operation is reachable only with a message object, and its
        ''' response exposes no data.
        ''' </summary>
        Function ILisansKontrol_E_Get_GIB_EFAT_Str(ByVal request As E_Get_GIB_EFAT_StrRequest) As E_Get_GIB_EFAT_StrResponse Implements ILisansKontrol.E_Get_GIB_EFAT_Str
            Return MyBase.Channel.E_Get_GIB_EFAT_Str(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern as the other Async forms: the Task comes straight from the
        ''' channel, and any result or error arrives through it.
        ''' </summary>
        Function ILisansKontrol_E_Get_GIB_EFAT_StrAsync(ByVal request As E_Get_GIB_EFAT_StrRequest) As System.Threading.Tasks.Task(Of E_Get_GIB_EFAT_StrResponse) Implements ILisansKontrol.E_Get_GIB_EFAT_StrAsync
            Return MyBase.Channel.E_Get_GIB_EFAT_StrAsync(request)
        End Function
        
        ''' <summary>
        ''' Hides the message contract from callers: the key goes into a new request, the call runs
        ''' through the channel path above, and only the result string comes back. For example,
        ''' MTLKontrol("abc") sends an MTLKontrol element with Anahtar "abc" and returns the text of
        ''' MTLKontrolResult.
        ''' </summary>
        Public Function MTLKontrol(ByVal Anahtar As String) As String
            Dim inValue As MTLKontrolRequest = New MTLKontrolRequest()
            inValue.Anahtar = Anahtar
            ' The cast selects the Implements method that takes an MTLKontrolRequest, not this
            ' String overload with the same name.
            Dim retVal As MTLKontrolResponse = CType(Me,ILisansKontrol).MTLKontrol(inValue)
            Return retVal.MTLKontrolResult
        End Function
        
        ''' <summary>
        ''' Follows the same steps as MTLKontrol but returns the typed table. The result is Nothing
        ''' when the service sends a nil MTLlstResult.
        ''' </summary>
        Public Function MTLlst(ByVal Anahtar As String) As dsEB.dtMTLLstDataTable
            Dim inValue As MTLlstRequest = New MTLlstRequest()
            inValue.Anahtar = Anahtar
            ' The call blocks until the reply arrives. Any fault is thrown from here before retVal
            ' is assigned, so retVal is never read after a failed call.
            Dim retVal As MTLlstResponse = CType(Me,ILisansKontrol).MTLlst(inValue)
            Return retVal.MTLlstResult
        End Function
    End Class
End Namespace
