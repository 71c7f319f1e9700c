'
' Hilfen der Tests
' : STA-Thread für die Standardinstanzen der Formulare, Beantworten von Meldungen,
'   Anlegen von Dralevik.mdb und einer DSVAlpin-Bewerbsdatei im Format des Stand-ins
'
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestHilfe

    ' Texte der Meldungen, die während AufSta angezeigt wurden
    Public Meldungen As New List(Of String)
    ' Antwort auf die nächste Meldung (Yes/No); ohne Eintrag OK bzw. Yes
    Public Antworten As New Queue(Of DialogResult)
    ' Modal geöffnete Berichte (DSVAlpin_ReportViewer_*), geschlossen, ihre Daten bleiben lesbar
    Public Berichte As New List(Of Form)

    ' Die OleDb-Klassen des Programms (Stand-in); System.Data.dll hat Klassen gleichen Namens
    Private Function OleDb(ByVal sKlasse As String, ByVal ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(Global.DRALEVIK.DB).Assembly.GetType("System.Data.OleDb." & sKlasse), args)
    End Function

    Public Const Jet As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="

    ''' <summary>
    ''' Führt die Aktion auf einem eigenen STA-Thread aus, beantwortet dabei jede Meldung und
    ''' schließt jeden modalen Bericht.
    ''' Offene Formulare des Threads werden danach geschlossen.
    ''' </summary>
    Public Sub AufSta(ByVal aktion As Action)
        Dim fehler As Exception = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Dim uhr As New Timer With {.Interval = 50}
                AddHandler uhr.Tick, AddressOf MeldungBeantworten
                uhr.Start()
                Try
                    aktion()
                Catch ex As Exception
                    fehler = ex
                Finally
                    uhr.Stop()
                    For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                        f.Dispose()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If fehler IsNot Nothing Then
            Throw New Exception(fehler.ToString(), fehler)
        End If
    End Sub

    Private Sub MeldungBeantworten(ByVal sender As Object, ByVal e As EventArgs)
        Dim antwort As DialogResult
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Meldungen.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                antwort = If(Antworten.Count > 0, Antworten.Dequeue(), DialogResult.Yes)
                f.DialogResult = antwort
                Exit For
            ElseIf f.Name.StartsWith("DSVAlpin_ReportViewer_") AndAlso f.Visible AndAlso f.Modal Then
                Berichte.Add(f)
                f.Close()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Neue Dralevik.mdb neben dem Programm, so wie Hauptmenue_Load sie anlegt.
    ''' </summary>
    Public Sub DralevikDbErstellen()
        Dim sPfad As String = Path.Combine(Application.StartupPath, "Dralevik.mdb")
        If File.Exists(sPfad) Then File.Delete(sPfad)
        Meldungen.Clear()
        Antworten.Clear()
        Berichte.Clear()
        Global.DRALEVIK.My.Settings("DralevikConnectionString") = Jet & Application.StartupPath & "\Dralevik.mdb"
        AufSta(Sub() Call New Global.DRALEVIK.DB().CreateAccessDatabase())
    End Sub

    ''' <summary>
    ''' Führt SQL-Befehle auf der Datenbank aus.
    ''' </summary>
    Public Sub Ausfuehren(ByVal sVerbindung As String, ByVal ParamArray sql() As String)
        Dim conn As Object = OleDb("OleDbConnection", sVerbindung)
        conn.Open()
        For Each s As String In sql
            OleDb("OleDbCommand", s, conn).ExecuteNonQuery()
        Next
        conn.Close()
    End Sub

    ''' <summary>
    ''' Liest die Zeilen einer Abfrage.
    ''' </summary>
    Public Function Lesen(ByVal sVerbindung As String, ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Dim conn As Object = OleDb("OleDbConnection", sVerbindung)
        conn.Open()
        OleDb("OleDbDataAdapter", sql, conn).Fill(dt)
        conn.Close()
        Return dt
    End Function

    Public Function DralevikDb() As String
        Return CStr(Global.DRALEVIK.My.Settings("DralevikConnectionString"))
    End Function

    ''' <summary>
    ''' Legt eine DSVAlpin-Bewerbsdatei an (tblBewerb mit einer Zeile, Bewerbstypen 1 und 6,
    ''' Riesentorlauf dtyp 2 mit zwei und Slalom dtyp 3 mit einem Durchgang) und setzt die
    ''' Einstellung DSVAlpinConnectionString darauf.
    ''' </summary>
    Public Function BewerbsdateiErstellen(Optional ByVal iTyp As Integer = 1) As String
        Dim sPfad As String = Path.Combine(Path.GetTempPath(), "dralevik_" & Guid.NewGuid().ToString("N"), "Bewerb.mdb")
        Directory.CreateDirectory(Path.GetDirectoryName(sPfad))
        Call New ADOX.Catalog().Create(Jet & sPfad)
        Ausfuehren(Jet & sPfad,
            "CREATE TABLE tblBewerb (bname TEXT(10), typ INTEGER, ort TEXT(50), nation TEXT(10), saison INTEGER)",
            "INSERT INTO tblBewerb VALUES ('CUP26', " & iTyp & ", 'Oberstdorf', 'GER', 2026)",
            "CREATE TABLE tblBewerbstyp (btyp INTEGER, typname TEXT(50))",
            "INSERT INTO tblBewerbstyp VALUES (1, 'Einzel')",
            "INSERT INTO tblBewerbstyp VALUES (6, 'Bessere Zeit')",
            "CREATE TABLE tblDisziplinTypen (dtyp INTEGER, dname TEXT(50))",
            "INSERT INTO tblDisziplinTypen VALUES (2, 'Riesentorlauf')",
            "INSERT INTO tblDisziplinTypen VALUES (3, 'Slalom')",
            "CREATE TABLE tblDisziplin (dtyp INTEGER, aktiv YESNO, durchgaenge INTEGER, bewerbsnummer TEXT(15), bewerbsbezeichnung TEXT(80), datum_rangliste DATE)",
            "INSERT INTO tblDisziplin VALUES (2, -1, 2, 'GS0815', 'Cup Riesentorlauf', #01/17/2026#)",
            "INSERT INTO tblDisziplin VALUES (3, -1, 1, 'SL0816', 'Cup Slalom', #01/18/2026#)",
            "CREATE TABLE tblTeilnehmer (id INTEGER, zugewiesen YESNO, sex TEXT(1), nachname TEXT(80), vorname TEXT(80), startnrgs INTEGER, startnrsl INTEGER, verein TEXT(80), nation TEXT(10), jahrgang INTEGER, klasse INTEGER, mannschaft INTEGER, svid INTEGER)",
            "CREATE TABLE tblZeit (teilnehmer INTEGER, disziplin INTEGER, durchgang INTEGER, ergcode INTEGER, netto DOUBLE, disqualtext TEXT(50), start DOUBLE, zwischen1 DOUBLE, zwischen2 DOUBLE, ziel DOUBLE)",
            "CREATE TABLE tblListenkopf (disziplin INTEGER, id INTEGER, [Value] TEXT(255))",
            "CREATE TABLE tblKlasse (id INTEGER, klname TEXT(50), gruppe INTEGER)",
            "CREATE TABLE tblGruppe (id INTEGER, grpname TEXT(50))")
        Global.DRALEVIK.My.Settings("DSVAlpinConnectionString") = Jet & sPfad
        Return sPfad
    End Function

    ''' <summary>
    ''' Ein Läufer der Bewerbsdatei mit gleicher Startnummer in beiden Disziplinen.
    ''' </summary>
    Public Sub Laeufer(ByVal sPfad As String, ByVal id As Integer, ByVal sex As String, ByVal nachname As String, ByVal nation As String, ByVal verein As String)
        Ausfuehren(Jet & sPfad, "INSERT INTO tblTeilnehmer VALUES (" & id & ", -1, '" & sex & "', '" & nachname & "', 'Vorname', " & id & ", " & id & ", '" & verein & "', '" & nation & "', 2010, 1, NULL, " & (1000 + id) & ")")
    End Sub

    ''' <summary>
    ''' Eine Zeile in tblZeit der Bewerbsdatei, die Zeit in Sekunden (gespeichert als Tagesbruchteil).
    ''' </summary>
    Public Sub Zeit(ByVal sPfad As String, ByVal id As Integer, ByVal disziplin As Integer, ByVal durchgang As Integer, ByVal ergcode As Integer, ByVal sekunden As Double)
        Ausfuehren(Jet & sPfad, "INSERT INTO tblZeit (teilnehmer, disziplin, durchgang, ergcode, netto) VALUES (" & id & ", " & disziplin & ", " & durchgang & ", " & ergcode & ", " & (sekunden / 86400).ToString(Globalization.CultureInfo.InvariantCulture) & ")")
    End Sub

    ''' <summary>
    ''' Macht, was DSVAlpin_Oeffnen hinter der Signaturprüfung tut (Zeilen 48-69).
    ''' </summary>
    Public Sub BewerbOeffnen(ByVal sPfad As String)
        Dim antwort As String = New Global.DRALEVIK.DSVAlpin().MDBTesten()
        Global.DRALEVIK.My.MyProject.Forms.Hauptmenue.BewerbsdateiPfad = sPfad
        Global.DRALEVIK.My.MyProject.Forms.Hauptmenue.BewerbsdateiTyp = "DSVAlpin"
        Global.DRALEVIK.My.MyProject.Forms.Hauptmenue.InfofelderAktualisieren()
        Global.DRALEVIK.My.MyProject.Forms.Hauptmenue.MenueAktualisieren()
    End Sub

End Module
