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
        
        Public Sub New(ByVal MTLKontrolResult As String)
            MyBase.New
            Me.MTLKontrolResult = MTLKontrolResult
        End Sub
    End Class
End Namespace
