'------------------------------------------------------------------------------------------------
' Stand-in für den Live-Timing-Webservice von DRALEVIK (wsRennenLive, SOAP 1.1).
' Der echte Server ist nicht zu haben; dieser kleine Server beantwortet auf 127.0.0.1 die vier
' Operationen, die LiveTiming.vb über wsRennenLiveSoapClient aufruft:
'   BenutzerLogin          Anmeldung (schlichter Stand-in): True bei nicht leerem Benutzer und
'                          nicht leerem Passwort
'   RennenLiveAllowed      Berechtigung, ein Rennen live zu veröffentlichen, eine Lizenzprüfung:
'                          der Stand-in antwortet IMMER False
'   RennenID               gibt jeder RennNr ihre eigene ID und behält sie (Datei RennenIDs.txt
'                          neben LiveServer.exe)
'   DatenAmServerLoeschen  True, wenn Rennen_ID zu RennNr gehört und der Server das Rennen kennt
' Aufruf: mono LiveServer.exe [Port]    (Standard 8731, wie die Endpunkt-Adresse in src/app.config)
'------------------------------------------------------------------------------------------------
Module LiveServer

    Private Const NS As String = "https://login.dralevik.example/webservices"
    Private ReadOnly SoapNS As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    ' Vergebene IDs: RennNr -> Rennen_ID
    Private ReadOnly Rennen As New Dictionary(Of String, Integer)
    Private RennenDatei As String

    Sub Main(ByVal args As String())
        Dim Port As Integer = 8731
        If args.Length > 0 Then Port = Integer.Parse(args(0))

        RennenDatei = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RennenIDs.txt")
        RennenLaden()

        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Listener.Start()
        Console.WriteLine("LiveServer (Stand-in wsRennenLive) hört auf http://127.0.0.1:" & Port & "/")

        ' Eine Anfrage nach der anderen; das genügt für einen Client.
        Do
            Dim Kontext As HttpListenerContext = Listener.GetContext()
            Try
                Bearbeiten(Kontext)
            Catch ex As Exception
                Console.WriteLine("Fehler: " & ex.Message)
                Try
                    Fehler(Kontext, "soap:Server", ex.Message)
                Catch
                End Try
            End Try
        Loop
    End Sub

    '--------------------------------------------------------------------------------------------
    ' Eine SOAP-Anfrage lesen, die Operation ausführen und die Antwort schicken
    '--------------------------------------------------------------------------------------------
    Private Sub Bearbeiten(ByVal Kontext As HttpListenerContext)
        If Kontext.Request.HttpMethod <> "POST" Then
            Senden(Kontext, 405, "text/plain; charset=utf-8", "Nur SOAP 1.1 per POST.")
            Exit Sub
        End If

        Dim Dokument As XDocument
        Try
            Dokument = XDocument.Load(Kontext.Request.InputStream)
        Catch ex As Xml.XmlException
            Fehler(Kontext, "soap:Client", "Kein gültiges XML: " & ex.Message)
            Exit Sub
        End Try

        ' <soap:Envelope><soap:Body><Operation xmlns=NS>...</Operation></soap:Body></soap:Envelope>
        Dim Body As XElement = Nothing
        If Dokument.Root.Name = SoapNS + "Envelope" Then Body = Dokument.Root.Element(SoapNS + "Body")
        Dim Operation As XElement = If(Body Is Nothing, Nothing, Body.Elements().FirstOrDefault())
        If Operation Is Nothing OrElse Operation.Name.NamespaceName <> NS Then
            Fehler(Kontext, "soap:Client", "Kein SOAP-1.1-Aufruf im Namensraum " & NS)
            Exit Sub
        End If

        Dim Name As String = Operation.Name.LocalName
        Dim Aktion As String = If(Kontext.Request.Headers("SOAPAction"), "").Trim(""""c)
        If Aktion <> NS & "/" & Name Then
            Fehler(Kontext, "soap:Client", "SOAPAction '" & Aktion & "' passt nicht zu " & Name)
            Exit Sub
        End If

        Dim Ergebnis As String
        Select Case Name
            Case "BenutzerLogin"
                Ergebnis = Wahrheit(Wert(Operation, "username") <> "" AndAlso Wert(Operation, "passwort") <> "")
            Case "RennenLiveAllowed"
                ' Lizenzprüfung: der Stand-in erteilt keine Berechtigung
                Ergebnis = Wahrheit(False)
            Case "RennenID"
                Ergebnis = CStr(RennenIDGeben(Wert(Operation, "RennNr")))
            Case "DatenAmServerLoeschen"
                Dim ID, Bekannt As Integer
                Ergebnis = Wahrheit(Integer.TryParse(Wert(Operation, "Rennen_ID"), ID) AndAlso
                                    Rennen.TryGetValue(Wert(Operation, "RennNr"), Bekannt) AndAlso
                                    ID = Bekannt)
            Case Else
                Fehler(Kontext, "soap:Client", "Unbekannte Operation " & Name)
                Exit Sub
        End Select
        Console.WriteLine(Name & " -> " & Ergebnis)

        Dim Antwort As New XElement(SoapNS + "Envelope",
                                    New XAttribute(XNamespace.Xmlns + "soap", SoapNS.NamespaceName),
                                    New XElement(SoapNS + "Body",
                                                 New XElement(XName.Get(Name & "Response", NS),
                                                              New XElement(XName.Get(Name & "Result", NS), Ergebnis))))
        Senden(Kontext, 200, "text/xml; charset=utf-8", Antwort.ToString(SaveOptions.DisableFormatting))
    End Sub

    ' Text eines Parameters der Operation (leer, wenn er fehlt)
    Private Function Wert(ByVal Operation As XElement, ByVal Name As String) As String
        Dim Element As XElement = Operation.Elements().FirstOrDefault(Function(e) e.Name.LocalName = Name)
        Return If(Element Is Nothing, "", Element.Value.Trim())
    End Function

    Private Function Wahrheit(ByVal b As Boolean) As String
        Return If(b, "true", "false")
    End Function

    '--------------------------------------------------------------------------------------------
    ' Rennen-IDs: jede RennNr bekommt beim ersten Aufruf die nächste freie ID und behält sie
    '--------------------------------------------------------------------------------------------
    Private Function RennenIDGeben(ByVal RennNr As String) As Integer
        If RennNr = "" Then Return 0
        Dim ID As Integer
        If Not Rennen.TryGetValue(RennNr, ID) Then
            ID = If(Rennen.Count = 0, 1, Rennen.Values.Max() + 1)
            Rennen.Add(RennNr, ID)
            File.WriteAllLines(RennenDatei, Rennen.Select(Function(r) r.Key & vbTab & r.Value), New UTF8Encoding(False))
        End If
        Return ID
    End Function

    Private Sub RennenLaden()
        If Not File.Exists(RennenDatei) Then Exit Sub
        For Each Zeile As String In File.ReadAllLines(RennenDatei, Encoding.UTF8)
            Dim Teile As String() = Zeile.Split(vbTab(0))
            If Teile.Length = 2 Then Rennen(Teile(0)) = Integer.Parse(Teile(1))
        Next
    End Sub

    '--------------------------------------------------------------------------------------------
    ' Antworten
    '--------------------------------------------------------------------------------------------
    Private Sub Fehler(ByVal Kontext As HttpListenerContext, ByVal Code As String, ByVal Text As String)
        Console.WriteLine("Fault: " & Text)
        Dim Antwort As New XElement(SoapNS + "Envelope",
                                    New XAttribute(XNamespace.Xmlns + "soap", SoapNS.NamespaceName),
                                    New XElement(SoapNS + "Body",
                                                 New XElement(SoapNS + "Fault",
                                                              New XElement("faultcode", Code),
                                                              New XElement("faultstring", Text))))
        Senden(Kontext, 500, "text/xml; charset=utf-8", Antwort.ToString(SaveOptions.DisableFormatting))
    End Sub

    Private Sub Senden(ByVal Kontext As HttpListenerContext, ByVal Status As Integer, ByVal Typ As String, ByVal Text As String)
        Dim Daten As Byte() = New UTF8Encoding(False).GetBytes(Text)
        Kontext.Response.StatusCode = Status
        Kontext.Response.ContentType = Typ
        Kontext.Response.ContentLength64 = Daten.Length
        Kontext.Response.OutputStream.Write(Daten, 0, Daten.Length)
        Kontext.Response.Close()
    End Sub

End Module
