' Defines the SOAP message shapes a WCF client sends and receives for five service operations:
' four return a Boolean and RennenID returns an Integer. Each wrapper class is an unwrapped
' MessageContract with one Body member, and the MessageBodyMember Name on that member becomes the
' SOAP body element. Each Body is a DataContract class whose DataMember Order values fix the
' sequence of its child elements. Every request body carries RennNr, and all except
' RennenIDRequestBody also carry username and passwort ahead of it. Strings left as Nothing are
' dropped from the XML, while Integer, Boolean and Decimal members are always written.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization

Namespace wsRennenLive
    
    ''' <summary>
    ''' Request body of three strings, serialized as DataContract child elements in the shared
    ''' service namespace. DebuggerStepThrough makes the debugger skip over these trivial members,
    ''' and EditorBrowsable Advanced keeps the type out of default IntelliSense lists. The same
    ''' attribute set is repeated on every class below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RennenLiveAllowedRequestBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a field left as Nothing is omitted from the XML entirely
        ''' instead of being sent as a nil element. Order 0, 1 and 2 pin the sequence to username,
        ''' passwort, RennNr. Without Order, the serializer would fall back to sorting by member
        ''' name, which could move RennNr ahead of the other two.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public passwort As String
        
        ''' <summary>
        ''' Same omission rule: if RennNr is Nothing, the service sees only the two preceding
        ''' elements.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public RennNr As String
        
        ''' <summary>
        ''' Leaves all three strings as Nothing. A body built this way and sent unchanged therefore
        ''' serializes as an element with no children, because every member is dropped.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required on each assignment because the parameters have the same names as the
        ''' fields and shadow them. Without it, each line would assign the parameter to itself and
        ''' leave the field as Nothing.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal passwort As String, ByVal RennNr As String)
            MyBase.New
            Me.username = username
            Me.passwort = passwort
            Me.RennNr = RennNr
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract: IsWrapped false adds no operation-named wrapper element. The
    ''' Body member itself is the SOAP body element, named RennenLiveAllowedResponse by the
    ''' attribute on it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RennenLiveAllowedResponse
        
        ''' <summary>
        ''' This is the only body member, at Order 0, so the reply body holds exactly one element.
        ''' Its Name and Namespace must match what the service writes for the reply to bind to this
        ''' field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RennenLiveAllowedResponse", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As RennenLiveAllowedResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference it is given, so the caller and this message share the same body
        ''' object. Later changes to that object show up here too.
        ''' </summary>
        Public Sub New(ByVal Body As RennenLiveAllowedResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the single Boolean result of the RennenLiveAllowed call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RennenLiveAllowedResponseBody
        
        ''' <summary>
        ''' This Boolean has no EmitDefaultValue false, so False is written out just like True. When
        ''' reading, a reply without this element leaves the field at its default False, which looks
        ''' the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public RennenLiveAllowedResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RennenLiveAllowedResult As Boolean)
            MyBase.New
            Me.RennenLiveAllowedResult = RennenLiveAllowedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper whose body element is named RennenID. It follows the same unwrapped,
    ''' single-Body layout as the response wrappers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RennenIDRequest
        
        ''' <summary>
        ''' The element name RennenID differs from the class name. The name in this attribute, not
        ''' the class name, is what appears on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RennenID", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As RennenIDRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As RennenIDRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request body in this file without username or passwort. It carries just the RennNr
    ''' string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RennenIDRequestBody
        
        ''' <summary>
        ''' A Nothing RennNr is omitted, which leaves the RennenID element empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public RennNr As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RennNr As String)
            MyBase.New
            Me.RennNr = RennNr
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper whose body element is named RennenIDResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RennenIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RennenIDResponse", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As RennenIDResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As RennenIDResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The only result body here that returns an Integer instead of a Boolean.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RennenIDResponseBody
        
        ''' <summary>
        ''' Always emitted, so a result of 0 is sent as 0. When reading, a missing element also
        ''' leaves 0, so the two cases cannot be told apart from this field alone.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public RennenIDResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RennenIDResult As Integer)
            MyBase.New
            Me.RennenIDResult = RennenIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper whose body element is named DatenAmServerLoeschen.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DatenAmServerLoeschenRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DatenAmServerLoeschen", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As DatenAmServerLoeschenRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DatenAmServerLoeschenRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Six members. Unlike the two Laeufer request bodies, Rennen_ID (Order 2) comes before RennNr
    ''' (Order 3) here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DatenAmServerLoeschenRequestBody
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public username As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public passwort As String
        
        ''' <summary>
        ''' The Integer members Rennen_ID, disziplin and durchgang have no EmitDefaultValue false.
        ''' They are always sent, as 0 when never set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Rennen_ID As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public RennNr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public disziplin As Integer
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public durchgang As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional order is username, passwort, Rennen_ID, RennNr, disziplin, durchgang,
        ''' matching Order 0 to 5. Arguments reused from a LaeuferInsertRequestBody or
        ''' LaeuferUpdateRequestBody call must have RennNr and Rennen_ID swapped to fit this list.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal passwort As String, ByVal Rennen_ID As Integer, ByVal RennNr As String, ByVal disziplin As Integer, ByVal durchgang As Integer)
            MyBase.New
            Me.username = username
            Me.passwort = passwort
            Me.Rennen_ID = Rennen_ID
            Me.RennNr = RennNr
            Me.disziplin = disziplin
            Me.durchgang = durchgang
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper whose body element is named DatenAmServerLoeschenResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DatenAmServerLoeschenResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="DatenAmServerLoeschenResponse", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As DatenAmServerLoeschenResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DatenAmServerLoeschenResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DatenAmServerLoeschenResponseBody
        
        ''' <summary>
        ''' Always written. A reply without this element leaves False, the same as an explicit
        ''' False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public DatenAmServerLoeschenResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DatenAmServerLoeschenResult As Boolean)
            MyBase.New
            Me.DatenAmServerLoeschenResult = DatenAmServerLoeschenResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper whose body element is named LaeuferInsert.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LaeuferInsertRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="LaeuferInsert", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As LaeuferInsertRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LaeuferInsertRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Largest body in the file: 31 members, Order 0 to 30. Orders 0 to 6 (username through id)
    ''' match the first seven members of LaeuferUpdateRequestBody. They are followed by strings and
    ''' jahrgang, then Boolean and value pairs, and finally ergcode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LaeuferInsertRequestBody
        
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
        ''' The Integer id is always emitted, so it goes out as 0 if the caller never sets it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public id As Integer
        
        ''' <summary>
        ''' startnr is a String, not a number. Like every string from here through nation, a Nothing
        ''' value is dropped from the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public startnr As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public sex As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public nachname As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public vorname As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public verein As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public nation As String
        
        ''' <summary>
        ''' jahrgang is an Integer with default emission, so it is always present, as 0 when unset.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public jahrgang As Integer
        
        ''' <summary>
        ''' Each IsNull Boolean sits at the Order just before its partner, here klnameIsNull at 14
        ''' and klname at 15. Because the flag is always emitted, the service receives it even when
        ''' klname itself was left as Nothing and omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public klnameIsNull As Boolean
        
        ''' <summary>
        ''' Dropped from the XML when Nothing, while klnameIsNull before it is still written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
        Public klname As String
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public grnameIsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
        Public grname As String
        
        ''' <summary>
        ''' For the Decimal pairs the flag is the only marker in the message. start is always
        ''' written, so an unset start goes out as 0, and no other member distinguishes that from a
        ''' genuine 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=18)>  _
        Public startIsNull As Boolean
        
        ''' <summary>
        ''' Decimal keeps fractional values such as 12.34 exact in transfer, unlike a binary
        ''' floating type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=19)>  _
        Public start As Decimal
        
        ''' <summary>
        ''' Same pattern as start: zielIsNull at Order 20 precedes ziel at 21.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=20)>  _
        Public zielIsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=21)>  _
        Public ziel As Decimal
        
        ''' <summary>
        ''' nettoIsNull at 22 precedes netto at 23.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=22)>  _
        Public nettoIsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=23)>  _
        Public netto As Decimal
        
        ''' <summary>
        ''' The Zeit1 pair takes Orders 24 and 25, and the Zeit2 pair below takes 26 and 27.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=24)>  _
        Public Zeit1IsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=25)>  _
        Public Zeit1 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=26)>  _
        Public Zeit2IsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=27)>  _
        Public Zeit2 As Decimal
        
        ''' <summary>
        ''' The last flag and value pair, ZeitGesamtIsNull at 28 and ZeitGesamt at 29.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=28)>  _
        Public ZeitGesamtIsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=29)>  _
        Public ZeitGesamt As Decimal
        
        ''' <summary>
        ''' ergcode is the final member at Order 30. Like every Integer here, it is always emitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=30)>  _
        Public ergcode As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter list follows Order 0 to 30 exactly, so each IsNull flag is passed
        ''' immediately before its value. Neighbouring Decimals such as ziel and netto share a type,
        ''' so swapping them still compiles and sends the values under the wrong elements.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal passwort As String, ByVal RennNr As String, ByVal Rennen_ID As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer, ByVal id As Integer, ByVal startnr As String, ByVal sex As String, ByVal nachname As String, ByVal vorname As String, ByVal verein As String, ByVal nation As String, ByVal jahrgang As Integer, ByVal klnameIsNull As Boolean, ByVal klname As String, ByVal grnameIsNull As Boolean, ByVal grname As String, ByVal startIsNull As Boolean, ByVal start As Decimal, ByVal zielIsNull As Boolean, ByVal ziel As Decimal, ByVal nettoIsNull As Boolean, ByVal netto As Decimal, ByVal Zeit1IsNull As Boolean, ByVal Zeit1 As Decimal, ByVal Zeit2IsNull As Boolean, ByVal Zeit2 As Decimal, ByVal ZeitGesamtIsNull As Boolean, ByVal ZeitGesamt As Decimal, ByVal ergcode As Integer)
            MyBase.New
            Me.username = username
            Me.passwort = passwort
            Me.RennNr = RennNr
            Me.Rennen_ID = Rennen_ID
            Me.disziplin = disziplin
            Me.durchgang = durchgang
            Me.id = id
            Me.startnr = startnr
            Me.sex = sex
            Me.nachname = nachname
            Me.vorname = vorname
            Me.verein = verein
            Me.nation = nation
            Me.jahrgang = jahrgang
            Me.klnameIsNull = klnameIsNull
            Me.klname = klname
            Me.grnameIsNull = grnameIsNull
            Me.grname = grname
            Me.startIsNull = startIsNull
            Me.start = start
            Me.zielIsNull = zielIsNull
            Me.ziel = ziel
            Me.nettoIsNull = nettoIsNull
            Me.netto = netto
            Me.Zeit1IsNull = Zeit1IsNull
            Me.Zeit1 = Zeit1
            Me.Zeit2IsNull = Zeit2IsNull
            Me.Zeit2 = Zeit2
            Me.ZeitGesamtIsNull = ZeitGesamtIsNull
            Me.ZeitGesamt = ZeitGesamt
            Me.ergcode = ergcode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper whose body element is named LaeuferInsertResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LaeuferInsertResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="LaeuferInsertResponse", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As LaeuferInsertResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LaeuferInsertResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the single Boolean result of LaeuferInsert.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LaeuferInsertResponseBody
        
        ''' <summary>
        ''' Always written. A reply without this element leaves the default False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public LaeuferInsertResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LaeuferInsertResult As Boolean)
            MyBase.New
            Me.LaeuferInsertResult = LaeuferInsertResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper whose body element is named LaeuferUpdate.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LaeuferUpdateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="LaeuferUpdate", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As LaeuferUpdateRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LaeuferUpdateRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Starts with the same seven members as the insert body. After those it has only the ziel,
    ''' netto, Zeit1, Zeit2 and ZeitGesamt pairs and ergcode, numbered 7 to 17. It has no members
    ''' for startnr through grname or for the start pair, so an update sent through it cannot carry
    ''' those values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LaeuferUpdateRequestBody
        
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
        ''' id at Order 6 matches the insert body's id at Order 6.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public id As Integer
        
        ''' <summary>
        ''' Orders here are shifted relative to the insert body: zielIsNull is 7 here but 20 there.
        ''' Code that fills both bodies must map fields by name, not by position.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public zielIsNull As Boolean
        
        ''' <summary>
        ''' Always written, so an unset ziel is sent as 0 alongside its flag.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public ziel As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public nettoIsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public netto As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=11)>  _
        Public Zeit1IsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=12)>  _
        Public Zeit1 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13)>  _
        Public Zeit2IsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=14)>  _
        Public Zeit2 As Decimal
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15)>  _
        Public ZeitGesamtIsNull As Boolean
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16)>  _
        Public ZeitGesamt As Decimal
        
        ''' <summary>
        ''' ergcode closes the body at Order 17 and is always emitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=17)>  _
        Public ergcode As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 17. This means RennNr comes before Rennen_ID, as in the
        ''' insert body but unlike DatenAmServerLoeschenRequestBody.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal passwort As String, ByVal RennNr As String, ByVal Rennen_ID As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer, ByVal id As Integer, ByVal zielIsNull As Boolean, ByVal ziel As Decimal, ByVal nettoIsNull As Boolean, ByVal netto As Decimal, ByVal Zeit1IsNull As Boolean, ByVal Zeit1 As Decimal, ByVal Zeit2IsNull As Boolean, ByVal Zeit2 As Decimal, ByVal ZeitGesamtIsNull As Boolean, ByVal ZeitGesamt As Decimal, ByVal ergcode As Integer)
            MyBase.New
            Me.username = username
            Me.passwort = passwort
            Me.RennNr = RennNr
            Me.Rennen_ID = Rennen_ID
            Me.disziplin = disziplin
            Me.durchgang = durchgang
            Me.id = id
            Me.zielIsNull = zielIsNull
            Me.ziel = ziel
            Me.nettoIsNull = nettoIsNull
            Me.netto = netto
            Me.Zeit1IsNull = Zeit1IsNull
            Me.Zeit1 = Zeit1
            Me.Zeit2IsNull = Zeit2IsNull
            Me.Zeit2 = Zeit2
            Me.ZeitGesamtIsNull = ZeitGesamtIsNull
            Me.ZeitGesamt = ZeitGesamt
            Me.ergcode = ergcode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper whose body element is named LaeuferUpdateResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LaeuferUpdateResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="LaeuferUpdateResponse", [Namespace]:="https://login.dralevik.example/webservices", Order:=0)>  _
        Public Body As LaeuferUpdateResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LaeuferUpdateResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the single Boolean result of LaeuferUpdate.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="https://login.dralevik.example/webservices"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LaeuferUpdateResponseBody
        
        ''' <summary>
        ''' Always written. A reply missing this element leaves False, the same as a failed result.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public LaeuferUpdateResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LaeuferUpdateResult As Boolean)
            MyBase.New
            Me.LaeuferUpdateResult = LaeuferUpdateResult
        End Sub
    End Class
    
End Namespace
