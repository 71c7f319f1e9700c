Imports System.ServiceModel

Namespace wsRennenLive

    ''' <summary>
    ''' SOAP service contract for the live-results service. ConfigurationName must match the
    ''' contract attribute of the client endpoint in the application configuration, or the
    ''' configuration-based constructors cannot find it. Each operation is declared twice,
    ''' synchronous and Task-returning Async with the same Action, and WCF treats each pair as one
    ''' operation; ReplyAction "*" accepts a reply with any action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.ServiceContractAttribute([Namespace]:="https://login.dralevik.example/webservices", ConfigurationName:="wsRennenLive.wsRennenLiveSoap")> _
    Public Interface wsRennenLiveSoap

        ''' <summary>
        ''' Takes username and passwort and answers with a Boolean in BenutzerLoginResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/BenutzerLogin", ReplyAction:="*")>  _
        Function BenutzerLogin(ByVal request As BenutzerLoginRequest) As BenutzerLoginResponse

        ''' <summary>
        ''' Same message as BenutzerLogin; the Task completes with the whole response, whose Body
        ''' the caller must unwrap.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/BenutzerLogin", ReplyAction:="*")>  _
        Function BenutzerLoginAsync(ByVal request As BenutzerLoginRequest) As System.Threading.Tasks.Task(Of BenutzerLoginResponse)

        ''' <summary>
        ''' Takes credentials plus RennNr and answers with a Boolean in RennenLiveAllowedResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/RennenLiveAllowed", ReplyAction:="*")>  _
        Function RennenLiveAllowed(ByVal request As RennenLiveAllowedRequest) As RennenLiveAllowedResponse

        ''' <summary>
        ''' Task form of RennenLiveAllowed with the same request and response messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/RennenLiveAllowed", ReplyAction:="*")>  _
        Function RennenLiveAllowedAsync(ByVal request As RennenLiveAllowedRequest) As System.Threading.Tasks.Task(Of RennenLiveAllowedResponse)

        ''' <summary>
        ''' The only operation without credentials: RennNr goes in, an Integer RennenIDResult comes
        ''' back. The delete, insert and update operations take a Rennen_ID Integer next to RennNr.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/RennenID", ReplyAction:="*")>  _
        Function RennenID(ByVal request As RennenIDRequest) As RennenIDResponse

        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/RennenID", ReplyAction:="*")>  _
        Function RennenIDAsync(ByVal request As RennenIDRequest) As System.Threading.Tasks.Task(Of RennenIDResponse)

        ''' <summary>
        ''' Takes credentials, Rennen_ID, RennNr, disziplin and durchgang, unlike the two runner
        ''' operations without a runner id, and answers with a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/DatenAmServerLoeschen", ReplyAction:="*")>  _
        Function DatenAmServerLoeschen(ByVal request As DatenAmServerLoeschenRequest) As DatenAmServerLoeschenResponse

        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/DatenAmServerLoeschen", ReplyAction:="*")>  _
        Function DatenAmServerLoeschenAsync(ByVal request As DatenAmServerLoeschenRequest) As System.Threading.Tasks.Task(Of DatenAmServerLoeschenResponse)

        ''' <summary>
        ''' Carries a full runner record (identity, personal data, class and group names, all times
        ''' and ergcode) together with race keys and credentials.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/LaeuferInsert", ReplyAction:="*")>  _
        Function LaeuferInsert(ByVal request As LaeuferInsertRequest) As LaeuferInsertResponse

        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/LaeuferInsert", ReplyAction:="*")>  _
        Function LaeuferInsertAsync(ByVal request As LaeuferInsertRequest) As System.Threading.Tasks.Task(Of LaeuferInsertResponse)

        ''' <summary>
        ''' Carries only race keys, runner id, finish-related times and ergcode; names, start number
        ''' and start time are not part of this message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/LaeuferUpdate", ReplyAction:="*")>  _
        Function LaeuferUpdate(ByVal request As LaeuferUpdateRequest) As LaeuferUpdateResponse

        <System.ServiceModel.OperationContractAttribute(Action:="https://login.dralevik.example/webservices/LaeuferUpdate", ReplyAction:="*")>  _
        Function LaeuferUpdateAsync(ByVal request As LaeuferUpdateRequest) As System.Threading.Tasks.Task(Of LaeuferUpdateResponse)

    End Interface

    ''' <summary>
    ''' Client proxy on ClientBase: every call goes through MyBase.Channel, which ClientBase builds
    ''' from the endpoint chosen in the constructor, so all calls on one instance share that
    ''' channel. Each operation has a message-level entry, hidden from IntelliSense by
    ''' EditorBrowsable Advanced, and a parameter-level entry that builds the request body and calls
    ''' the message-level one through the interface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class wsRennenLiveSoapClient
        Inherits System.ServiceModel.ClientBase(Of wsRennenLiveSoap)
        Implements wsRennenLiveSoap

        ''' <summary>
        ''' Uses the single endpoint configured for this contract; ClientBase throws if the
        ''' configuration holds none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the endpoint by its name attribute in the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes binding and behaviour from the named endpoint but sends to remoteAddress instead
        ''' of its configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the previous constructor with the address given as an EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration entry; binding and address come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Sends the request exactly as the caller built it and returns the whole response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BenutzerLogin(ByVal request As BenutzerLoginRequest) As BenutzerLoginResponse Implements wsRennenLiveSoap.BenutzerLogin
            Return MyBase.Channel.BenutzerLogin(request)
        End Function

        ''' <summary>
        ''' Credentials are not stored by the client, so every call must pass them; only
        ''' BenutzerLoginResult is returned, and channel or service faults reach the caller as
        ''' exceptions rather than False.
        ''' </summary>
        Public Function BenutzerLogin(ByVal username As String, ByVal passwort As String) As Boolean
            Dim inValue As BenutzerLoginRequest = New BenutzerLoginRequest()
            inValue.Body = New BenutzerLoginRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            ' Calling through the interface dispatches to the member marked Implements, here the
            ' request-taking BenutzerLogin above.
            Dim retVal As BenutzerLoginResponse = CType(Me,wsRennenLiveSoap).BenutzerLogin(inValue)
            Return retVal.Body.BenutzerLoginResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BenutzerLoginAsync(ByVal request As BenutzerLoginRequest) As System.Threading.Tasks.Task(Of BenutzerLoginResponse) Implements wsRennenLiveSoap.BenutzerLoginAsync
            Return MyBase.Channel.BenutzerLoginAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous overload, this returns the Task of the whole response; read
        ''' Body.BenutzerLoginResult once it completes.
        ''' </summary>
        Public Function BenutzerLoginAsync(ByVal username As String, ByVal passwort As String) As System.Threading.Tasks.Task(Of BenutzerLoginResponse)
            Dim inValue As BenutzerLoginRequest = New BenutzerLoginRequest()
            inValue.Body = New BenutzerLoginRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            Return CType(Me,wsRennenLiveSoap).BenutzerLoginAsync(inValue)
        End Function

        ''' <summary>
        ''' Message-level call; the caller builds the request and unwraps the response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RennenLiveAllowed(ByVal request As RennenLiveAllowedRequest) As RennenLiveAllowedResponse Implements wsRennenLiveSoap.RennenLiveAllowed
            Return MyBase.Channel.RennenLiveAllowed(request)
        End Function

        ''' <summary>
        ''' Returns RennenLiveAllowedResult from the response body; credentials and RennNr are
        ''' copied unchanged.
        ''' </summary>
        Public Function RennenLiveAllowed(ByVal username As String, ByVal passwort As String, ByVal RennNr As String) As Boolean
            Dim inValue As RennenLiveAllowedRequest = New RennenLiveAllowedRequest()
            inValue.Body = New RennenLiveAllowedRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            inValue.Body.RennNr = RennNr
            Dim retVal As RennenLiveAllowedResponse = CType(Me,wsRennenLiveSoap).RennenLiveAllowed(inValue)
            Return retVal.Body.RennenLiveAllowedResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function RennenLiveAllowedAsync(ByVal request As RennenLiveAllowedRequest) As System.Threading.Tasks.Task(Of RennenLiveAllowedResponse) Implements wsRennenLiveSoap.RennenLiveAllowedAsync
            Return MyBase.Channel.RennenLiveAllowedAsync(request)
        End Function

        ''' <summary>
        ''' Returns the Task of the whole response; read Body.RennenLiveAllowedResult after
        ''' completion.
        ''' </summary>
        Public Function RennenLiveAllowedAsync(ByVal username As String, ByVal passwort As String, ByVal RennNr As String) As System.Threading.Tasks.Task(Of RennenLiveAllowedResponse)
            Dim inValue As RennenLiveAllowedRequest = New RennenLiveAllowedRequest()
            inValue.Body = New RennenLiveAllowedRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            inValue.Body.RennNr = RennNr
            Return CType(Me,wsRennenLiveSoap).RennenLiveAllowedAsync(inValue)
        End Function

        ''' <summary>
        ''' Implements wsRennenLiveSoap.RennenID under a different name, so on the class type the
        ''' name RennenID refers only to the String overload below; request-based calls use this
        ''' name or the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsRennenLive_wsRennenLiveSoap_RennenID(ByVal request As RennenIDRequest) As RennenIDResponse Implements wsRennenLiveSoap.RennenID
            Return MyBase.Channel.RennenID(request)
        End Function

        ''' <summary>
        ''' Sends no credentials; returns RennenIDResult as Integer.
        ''' </summary>
        Public Function RennenID(ByVal RennNr As String) As Integer
            Dim inValue As RennenIDRequest = New RennenIDRequest()
            inValue.Body = New RennenIDRequestBody()
            inValue.Body.RennNr = RennNr
            ' The cast is required: the class has no RennenID taking a RennenIDRequest, and the
            ' interface call reaches wsRennenLive_wsRennenLiveSoap_RennenID through Implements.
            Dim retVal As RennenIDResponse = CType(Me,wsRennenLiveSoap).RennenID(inValue)
            Return retVal.Body.RennenIDResult
        End Function

        ''' <summary>
        ''' Task form of the renamed request-level RennenID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function wsRennenLive_wsRennenLiveSoap_RennenIDAsync(ByVal request As RennenIDRequest) As System.Threading.Tasks.Task(Of RennenIDResponse) Implements wsRennenLiveSoap.RennenIDAsync
            Return MyBase.Channel.RennenIDAsync(request)
        End Function

        ''' <summary>
        ''' Returns the Task of the whole response; read Body.RennenIDResult after completion.
        ''' </summary>
        Public Function RennenIDAsync(ByVal RennNr As String) As System.Threading.Tasks.Task(Of RennenIDResponse)
            Dim inValue As RennenIDRequest = New RennenIDRequest()
            inValue.Body = New RennenIDRequestBody()
            inValue.Body.RennNr = RennNr
            Return CType(Me,wsRennenLiveSoap).RennenIDAsync(inValue)
        End Function

        ''' <summary>
        ''' Message-level delete call with a caller-built request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DatenAmServerLoeschen(ByVal request As DatenAmServerLoeschenRequest) As DatenAmServerLoeschenResponse Implements wsRennenLiveSoap.DatenAmServerLoeschen
            Return MyBase.Channel.DatenAmServerLoeschen(request)
        End Function

        ''' <summary>
        ''' Copies the six arguments one-to-one into the body and returns
        ''' DatenAmServerLoeschenResult.
        ''' </summary>
        Public Function DatenAmServerLoeschen(ByVal username As String, ByVal passwort As String, ByVal Rennen_ID As Integer, ByVal RennNr As String, ByVal disziplin As Integer, ByVal durchgang As Integer) As Boolean
            Dim inValue As DatenAmServerLoeschenRequest = New DatenAmServerLoeschenRequest()
            inValue.Body = New DatenAmServerLoeschenRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            inValue.Body.Rennen_ID = Rennen_ID
            inValue.Body.RennNr = RennNr
            inValue.Body.disziplin = disziplin
            inValue.Body.durchgang = durchgang
            Dim retVal As DatenAmServerLoeschenResponse = CType(Me,wsRennenLiveSoap).DatenAmServerLoeschen(inValue)
            Return retVal.Body.DatenAmServerLoeschenResult
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DatenAmServerLoeschenAsync(ByVal request As DatenAmServerLoeschenRequest) As System.Threading.Tasks.Task(Of DatenAmServerLoeschenResponse) Implements wsRennenLiveSoap.DatenAmServerLoeschenAsync
            Return MyBase.Channel.DatenAmServerLoeschenAsync(request)
        End Function

        ''' <summary>
        ''' Same argument copying as the synchronous overload; the caller reads
        ''' Body.DatenAmServerLoeschenResult from the completed Task.
        ''' </summary>
        Public Function DatenAmServerLoeschenAsync(ByVal username As String, ByVal passwort As String, ByVal Rennen_ID As Integer, ByVal RennNr As String, ByVal disziplin As Integer, ByVal durchgang As Integer) As System.Threading.Tasks.Task(Of DatenAmServerLoeschenResponse)
            Dim inValue As DatenAmServerLoeschenRequest = New DatenAmServerLoeschenRequest()
            inValue.Body = New DatenAmServerLoeschenRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            inValue.Body.Rennen_ID = Rennen_ID
            inValue.Body.RennNr = RennNr
            inValue.Body.disziplin = disziplin
            inValue.Body.durchgang = durchgang
            Return CType(Me,wsRennenLiveSoap).DatenAmServerLoeschenAsync(inValue)
        End Function

        ''' <summary>
        ''' Message-level insert call with a caller-built request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LaeuferInsert(ByVal request As LaeuferInsertRequest) As LaeuferInsertResponse Implements wsRennenLiveSoap.LaeuferInsert
            Return MyBase.Channel.LaeuferInsert(request)
        End Function

        ''' <summary>
        ''' Copies every argument unchanged into the request body and returns only
        ''' LaeuferInsertResult.
        ''' </summary>
        Public Function LaeuferInsert(ByVal username As String, ByVal passwort As String, ByVal RennNr As String, ByVal Rennen_ID As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer, ByVal id As Integer, ByVal startnr As String, ByVal sex As String, ByVal nachname As String, ByVal vorname As String, ByVal verein As String, ByVal nation As String, ByVal jahrgang As Integer, ByVal klnameIsNull As Boolean, ByVal klname As String, ByVal grnameIsNull As Boolean, ByVal grname As String, ByVal startIsNull As Boolean, ByVal start As Decimal, ByVal zielIsNull As Boolean, ByVal ziel As Decimal, ByVal nettoIsNull As Boolean, ByVal netto As Decimal, ByVal Zeit1IsNull As Boolean, ByVal Zeit1 As Decimal, ByVal Zeit2IsNull As Boolean, ByVal Zeit2 As Decimal, ByVal ZeitGesamtIsNull As Boolean, ByVal ZeitGesamt As Decimal, ByVal ergcode As Integer) As Boolean
            Dim inValue As LaeuferInsertRequest = New LaeuferInsertRequest()
            inValue.Body = New LaeuferInsertRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            inValue.Body.RennNr = RennNr
            inValue.Body.Rennen_ID = Rennen_ID
            inValue.Body.disziplin = disziplin
            inValue.Body.durchgang = durchgang
            inValue.Body.id = id
            inValue.Body.startnr = startnr
            inValue.Body.sex = sex
            inValue.Body.nachname = nachname
            inValue.Body.vorname = vorname
            inValue.Body.verein = verein
            inValue.Body.nation = nation
            inValue.Body.jahrgang = jahrgang
            ' klname, grname and the six Decimal times each travel with an IsNull flag; a Decimal
            ' cannot be Nothing, so a missing time is marked by its flag rather than its value.
            ' The client copies flag and value as given and does not check that they agree.
            inValue.Body.klnameIsNull = klnameIsNull
            inValue.Body.klname = klname
            inValue.Body.grnameIsNull = grnameIsNull
            inValue.Body.grname = grname
            inValue.Body.startIsNull = startIsNull
            inValue.Body.start = start
            inValue.Body.zielIsNull = zielIsNull
            inValue.Body.ziel = ziel
            inValue.Body.nettoIsNull = nettoIsNull
            inValue.Body.netto = netto
            inValue.Body.Zeit1IsNull = Zeit1IsNull
            inValue.Body.Zeit1 = Zeit1
            inValue.Body.Zeit2IsNull = Zeit2IsNull
            inValue.Body.Zeit2 = Zeit2
            inValue.Body.ZeitGesamtIsNull = ZeitGesamtIsNull
            inValue.Body.ZeitGesamt = ZeitGesamt
            inValue.Body.ergcode = ergcode
            ' Dispatches through the interface to the request-taking LaeuferInsert above.
            Dim retVal As LaeuferInsertResponse = CType(Me,wsRennenLiveSoap).LaeuferInsert(inValue)
            Return retVal.Body.LaeuferInsertResult
        End Function

        ''' <summary>
        ''' Task form of the message-level insert call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LaeuferInsertAsync(ByVal request As LaeuferInsertRequest) As System.Threading.Tasks.Task(Of LaeuferInsertResponse) Implements wsRennenLiveSoap.LaeuferInsertAsync
            Return MyBase.Channel.LaeuferInsertAsync(request)
        End Function

        ''' <summary>
        ''' Same argument list and copying as LaeuferInsert, but returns the Task of the whole
        ''' response instead of the unwrapped Boolean.
        ''' </summary>
        Public Function LaeuferInsertAsync(ByVal username As String, ByVal passwort As String, ByVal RennNr As String, ByVal Rennen_ID As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer, ByVal id As Integer, ByVal startnr As String, ByVal sex As String, ByVal nachname As String, ByVal vorname As String, ByVal verein As String, ByVal nation As String, ByVal jahrgang As Integer, ByVal klnameIsNull As Boolean, ByVal klname As String, ByVal grnameIsNull As Boolean, ByVal grname As String, ByVal startIsNull As Boolean, ByVal start As Decimal, ByVal zielIsNull As Boolean, ByVal ziel As Decimal, ByVal nettoIsNull As Boolean, ByVal netto As Decimal, ByVal Zeit1IsNull As Boolean, ByVal Zeit1 As Decimal, ByVal Zeit2IsNull As Boolean, ByVal Zeit2 As Decimal, ByVal ZeitGesamtIsNull As Boolean, ByVal ZeitGesamt As Decimal, ByVal ergcode As Integer) As System.Threading.Tasks.Task(Of LaeuferInsertResponse)
            Dim inValue As LaeuferInsertRequest = New LaeuferInsertRequest()
            inValue.Body = New LaeuferInsertRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            inValue.Body.RennNr = RennNr
            inValue.Body.Rennen_ID = Rennen_ID
            inValue.Body.disziplin = disziplin
            inValue.Body.durchgang = durchgang
            inValue.Body.id = id
            inValue.Body.startnr = startnr
            inValue.Body.sex = sex
            inValue.Body.nachname = nachname
            inValue.Body.vorname = vorname
            inValue.Body.verein = verein
            inValue.Body.nation = nation
            inValue.Body.jahrgang = jahrgang
            inValue.Body.klnameIsNull = klnameIsNull
            inValue.Body.klname = klname
            inValue.Body.grnameIsNull = grnameIsNull
            inValue.Body.grname = grname
            inValue.Body.startIsNull = startIsNull
            inValue.Body.start = start
            inValue.Body.zielIsNull = zielIsNull
            inValue.Body.ziel = ziel
            inValue.Body.nettoIsNull = nettoIsNull
            inValue.Body.netto = netto
            inValue.Body.Zeit1IsNull = Zeit1IsNull
            inValue.Body.Zeit1 = Zeit1
            inValue.Body.Zeit2IsNull = Zeit2IsNull
            inValue.Body.Zeit2 = Zeit2
            inValue.Body.ZeitGesamtIsNull = ZeitGesamtIsNull
            inValue.Body.ZeitGesamt = ZeitGesamt
            inValue.Body.ergcode = ergcode
            Return CType(Me,wsRennenLiveSoap).LaeuferInsertAsync(inValue)
        End Function

        ''' <summary>
        ''' Message-level update call with a caller-built request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LaeuferUpdate(ByVal request As LaeuferUpdateRequest) As LaeuferUpdateResponse Implements wsRennenLiveSoap.LaeuferUpdate
            Return MyBase.Channel.LaeuferUpdate(request)
        End Function

        ''' <summary>
        ''' Identifies the runner by RennNr, Rennen_ID, disziplin, durchgang and id and sends only
        ''' ziel, netto, Zeit1, Zeit2 and ZeitGesamt with their IsNull flags, plus ergcode; start
        ''' time and personal data cannot be changed through this call.
        ''' </summary>
        Public Function LaeuferUpdate(ByVal username As String, ByVal passwort As String, ByVal RennNr As String, ByVal Rennen_ID As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer, ByVal id As Integer, ByVal zielIsNull As Boolean, ByVal ziel As Decimal, ByVal nettoIsNull As Boolean, ByVal netto As Decimal, ByVal Zeit1IsNull As Boolean, ByVal Zeit1 As Decimal, ByVal Zeit2IsNull As Boolean, ByVal Zeit2 As Decimal, ByVal ZeitGesamtIsNull As Boolean, ByVal ZeitGesamt As Decimal, ByVal ergcode As Integer) As Boolean
            Dim inValue As LaeuferUpdateRequest = New LaeuferUpdateRequest()
            inValue.Body = New LaeuferUpdateRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            inValue.Body.RennNr = RennNr
            inValue.Body.Rennen_ID = Rennen_ID
            inValue.Body.disziplin = disziplin
            inValue.Body.durchgang = durchgang
            inValue.Body.id = id
            ' Each IsNull flag is set next to its value; as with the insert, the pair is copied
            ' without checking.
            inValue.Body.zielIsNull = zielIsNull
            inValue.Body.ziel = ziel
            inValue.Body.nettoIsNull = nettoIsNull
            inValue.Body.netto = netto
            inValue.Body.Zeit1IsNull = Zeit1IsNull
            inValue.Body.Zeit1 = Zeit1
            inValue.Body.Zeit2IsNull = Zeit2IsNull
            inValue.Body.Zeit2 = Zeit2
            inValue.Body.ZeitGesamtIsNull = ZeitGesamtIsNull
            inValue.Body.ZeitGesamt = ZeitGesamt
            inValue.Body.ergcode = ergcode
            ' Returns LaeuferUpdateResult; faults from the channel or the service reach the caller
            ' as exceptions.
            Dim retVal As LaeuferUpdateResponse = CType(Me,wsRennenLiveSoap).LaeuferUpdate(inValue)
            Return retVal.Body.LaeuferUpdateResult
        End Function

        ''' <summary>
        ''' Task form of the message-level update call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LaeuferUpdateAsync(ByVal request As LaeuferUpdateRequest) As System.Threading.Tasks.Task(Of LaeuferUpdateResponse) Implements wsRennenLiveSoap.LaeuferUpdateAsync
            Return MyBase.Channel.LaeuferUpdateAsync(request)
        End Function

        ''' <summary>
        ''' Same arguments as LaeuferUpdate; the caller reads Body.LaeuferUpdateResult from the
        ''' completed Task.
        ''' </summary>
        Public Function LaeuferUpdateAsync(ByVal username As String, ByVal passwort As String, ByVal RennNr As String, ByVal Rennen_ID As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer, ByVal id As Integer, ByVal zielIsNull As Boolean, ByVal ziel As Decimal, ByVal nettoIsNull As Boolean, ByVal netto As Decimal, ByVal Zeit1IsNull As Boolean, ByVal Zeit1 As Decimal, ByVal Zeit2IsNull As Boolean, ByVal Zeit2 As Decimal, ByVal ZeitGesamtIsNull As Boolean, ByVal ZeitGesamt As Decimal, ByVal ergcode As Integer) As System.Threading.Tasks.Task(Of LaeuferUpdateResponse)
            Dim inValue As LaeuferUpdateRequest = New LaeuferUpdateRequest()
            inValue.Body = New LaeuferUpdateRequestBody()
            inValue.Body.username = username
            inValue.Body.passwort = passwort
            inValue.Body.RennNr = RennNr
            inValue.Body.Rennen_ID = Rennen_ID
            inValue.Body.disziplin = disziplin
            inValue.Body.durchgang = durchgang
            inValue.Body.id = id
            inValue.Body.zielIsNull = zielIsNull
            inValue.Body.ziel = ziel
            inValue.Body.nettoIsNull = nettoIsNull
            inValue.Body.netto = netto
            inValue.Body.Zeit1IsNull = Zeit1IsNull
            inValue.Body.Zeit1 = Zeit1
            inValue.Body.Zeit2IsNull = Zeit2IsNull
            inValue.Body.Zeit2 = Zeit2
            inValue.Body.ZeitGesamtIsNull = ZeitGesamtIsNull
            inValue.Body.ZeitGesamt = ZeitGesamt
            inValue.Body.ergcode = ergcode
            Return CType(Me,wsRennenLiveSoap).LaeuferUpdateAsync(inValue)
        End Function

    End Class

End Namespace
