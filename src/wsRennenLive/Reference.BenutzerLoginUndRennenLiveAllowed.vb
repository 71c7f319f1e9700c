Option Strict On
Option Explicit On


Namespace wsRennenLive
    
    ''' <summary>
    ''' Unwrapped request of the sign-in. The body member becomes the BenutzerLogin element, the
    ''' direct child of the SOAP body, in the service's namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class BenutzerLoginRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="BenutzerLogin", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As BenutzerLoginRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The credentials of the sign-in, in the same order and with the same element names as in
    ''' the other request bodies (username, passwort). A Nothing string is left out.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class BenutzerLoginRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public passwort As String
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class BenutzerLoginResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="BenutzerLoginResponse", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As BenutzerLoginResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' BenutzerLoginResult is not IsRequired, so a reply without the element reads as False, the
    ''' same as a refused sign-in.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class BenutzerLoginResponseBody
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public BenutzerLoginResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request of the permission check; its body, RennenLiveAllowedRequestBody, stands
    ''' in Reference.vb.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RennenLiveAllowedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RennenLiveAllowed", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As RennenLiveAllowedRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
End Namespace
