' Defines four request bodies that DataContractSerializer writes as XML in the namespace given on
' each class. Each class only holds data in public fields. A caller fills the fields one at a time
' after the parameterless constructor, or all at once through the full constructor, whose
' parameters follow the fields' Order values. The classes share no state and do not call each
' other. Each one is serialized on its own, with elements in Order sequence.
Namespace wsRennenLive
    
    ''' <summary>
    ''' Elements are qualified by the DataContract namespace, so changing it changes every element's
    ''' name on the wire. DebuggerStepThrough makes the debugger step over these members, and
    ''' EditorBrowsable Advanced lets editors hide the type from completion lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices")>  _
    Public Class LiveTimingRunningChangeStateRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false means that when Benutzername is Nothing its element is left out
        ''' of the message entirely. Order 0 places it first when the field is set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Benutzername As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public passwort As String
        
        ''' <summary>
        ''' Rennen_ID uses the default EmitDefaultValue, so it is always written, even when it is 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Rennen_ID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public RennNr As String
        
        ''' <summary>
        ''' Status is always emitted, so False is sent as an explicit element rather than dropped.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Status As Boolean
        
        ''' <summary>
        ''' With this constructor the strings stay Nothing, Rennen_ID is 0 and Status is False.
        ''' Serializing such an instance writes only the Rennen_ID and Status elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required because each parameter has the same name as the field it fills. Without
        ''' it, the assignment would write the parameter back to itself.
        ''' </summary>
        Public Sub New(ByVal Benutzername As String, ByVal passwort As String, ByVal Rennen_ID As Integer, ByVal RennNr As String, ByVal Status As Boolean)
            MyBase.New
            Me.Benutzername = Benutzername
            Me.passwort = passwort
            Me.Rennen_ID = Rennen_ID
            Me.RennNr = RennNr
            Me.Status = Status
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices")>  _
    Public Class LaeuferDeleteRequestBody
        
        ''' <summary>
        ''' The element name comes from the field name and is case-sensitive. This body therefore
        ''' sends username where the first class sends Benutzername.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public passwort As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public RennNr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Rennen_ID As Integer
        
        ''' <summary>
        ''' Here id is at Order 4, ahead of disziplin and durchgang. In the Ergcode and Ausscheiden
        ''' bodies id comes after them, so moving a member changes the element sequence on the wire.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public id As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public disziplin As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public durchgang As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' For example, New(Nothing, "p", "7", 3, 0, 1, 2) omits username. It then writes passwort
        ''' "p", RennNr "7", Rennen_ID 3, id 0, disziplin 1 and durchgang 2, in that order. The zero
        ''' id is still sent.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal passwort As String, ByVal RennNr As String, ByVal Rennen_ID As Integer, ByVal id As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer)
            MyBase.New
            Me.username = username
            Me.passwort = passwort
            Me.RennNr = RennNr
            Me.Rennen_ID = Rennen_ID
            Me.id = id
            Me.disziplin = disziplin
            Me.durchgang = durchgang
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices")>  _
    Public Class LaeuferUpdateErgcodeRequestBody
        
        ''' <summary>
        ''' This body has the same string members as the delete body, also without emitting
        ''' defaults. Its integer members follow the order disziplin, durchgang, id.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public passwort As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public RennNr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Rennen_ID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public disziplin As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public durchgang As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public id As Integer
        
        ''' <summary>
        ''' ergcode is at Order 7, so it is always the last element, and it is sent even when it is
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public ergcode As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow Order exactly, so disziplin and durchgang come before id here,
        ''' unlike the delete constructor.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal passwort As String, ByVal RennNr As String, ByVal Rennen_ID As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer, ByVal id As Integer, ByVal ergcode As Integer)
            MyBase.New
            Me.username = username
            Me.passwort = passwort
            Me.RennNr = RennNr
            Me.Rennen_ID = Rennen_ID
            Me.disziplin = disziplin
            Me.durchgang = durchgang
            Me.id = id
            Me.ergcode = ergcode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices")>  _
    Public Class LaeuferAusscheidenRequestBody
        
        ''' <summary>
        ''' Its members match LaeuferUpdateErgcodeRequestBody without ergcode, and they are in the
        ''' same element order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public passwort As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public RennNr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Rennen_ID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public disziplin As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public durchgang As Integer
        
        ''' <summary>
        ''' id is last at Order 6 and is always emitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public id As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied into the field of the same name, with no checking. Null strings
        ''' pass through and are later omitted from the message.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal passwort As String, ByVal RennNr As String, ByVal Rennen_ID As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer, ByVal id As Integer)
            MyBase.New
            Me.username = username
            Me.passwort = passwort
            Me.RennNr = RennNr
            Me.Rennen_ID = Rennen_ID
            Me.disziplin = disziplin
            Me.durchgang = durchgang
            Me.id = id
        End Sub
    End Class
    
End Namespace
