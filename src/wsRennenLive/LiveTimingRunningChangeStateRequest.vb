' Generated unwrapped WCF message contract that carries a single body object for the
' LiveTimingRunningChangeState operation of the live timing web service.
Option Strict On
Option Explicit On


Namespace wsRennenLive
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class LiveTimingRunningChangeStateRequest
        
        ''' <summary>
        ''' With IsWrapped false, this member becomes the message body element itself, named and
        ''' namespaced as given here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="LiveTimingRunningChangeState", [Namespace]:="https://login.livetiming.example/webservices", Order:=0)>  _
        Public Body As DRALEVIK.wsRennenLive.LiveTimingRunningChangeStateRequestBody
        
        ''' <summary>
        ''' Leaves Body as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRALEVIK.wsRennenLive.LiveTimingRunningChangeStateRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
End Namespace
