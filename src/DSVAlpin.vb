' Carries one race between two Access databases through OleDb: the DSVAlpin file, reached by the
' DSVAlpinConnectionString setting or a path argument, and the working database behind
' DralevikConnectionString. The import runs as MDBTesten, which puts the competition header into
' Hauptmenue fields, then ResultateImportieren, ZeitenAufbereiten, PlatzProGeschlechtEintragen and
' PunkteProGeschlechtEintragen, each reading the columns the one before wrote. CalcStartpos2DG
' orders the second run in consecutive blocks per sex through the shared conOfClass connection,
' whose write helpers expect it already open. The penalty methods overwrite a racer's run time in
' both databases at once.
Option Explicit On

Public Class DSVAlpin
    ''' <summary>
    ''' Shared by MDBTesten, the start position functions and the penalty methods. Each of these
    ''' sets ConnectionString before opening, because the field points at DSVAlpin in MDBTesten and
    ''' at the Dralevik database elsewhere. Startpos2DgEintragen, Startpos2DgErhoehen and
    ''' PenaltyzeitEintragen set nothing and run on it while a caller holds it open with a reader.
    ''' </summary>
    Dim conOfClass As New OleDb.OleDbConnection

#Region "Einlesen/Ausschreiben"

    ''' <summary>
    ''' Testet die Connection zur erwähnten MDB-Datenbank
    ''' </summary>
    ''' <returns>Fehlermeldung, wenn Verbindungsaufbau zur Datenbank nicht möglich ist</returns>
    ''' <remarks>Es soll lediglich Connection-String geprüft werden; der Inhalt der Datenbank ist nicht von Bedeutung</remarks>
    Public Function MDBTesten() As String
        ' Reads only the first row of the join and copies it into Hauptmenue. If the query returns
        ' no row, Read yields False and the field access throws; with no Try here, that exception
        ' goes to the caller rather than coming back as text.
        Dim cmd As New OleDb.OleDbCommand

        conOfClass.ConnectionString = CStr(My.Settings("DSVAlpinConnectionString"))
        cmd.Connection = conOfClass

        Dim reader As OleDb.OleDbDataReader
        Dim strSQL As String

        ' The INNER JOIN drops a tblBewerb row whose typ has no match in tblBewerbstyp, so such a
        ' competition gives no row at all.
        strSQL = "SELECT tblBewerb.bname AS bname, tblBewerb.typ AS typ, tblBewerb.ort AS ort, tblBewerb.nation AS nation, tblBewerbstyp.typname AS typname, tblBewerb.saison AS saison FROM tblBewerb INNER JOIN tblBewerbstyp ON tblBewerbstyp.btyp = tblBewerb.typ"
        cmd.CommandText = strSQL

        conOfClass.Open()
        reader = cmd.ExecuteReader()
        reader.Read()

        ' These fields feed later steps: DSVAlpinBewerbstyp decides in ZeitenAufbereiten how the
        ' total time is formed, and DSVAlpinOrt and DSVAlpinNation make up the ort column written
        ' by ResultateImportieren.
        Hauptmenue.DSVAlpinBewerbsname = CStr(reader("bname"))
        Hauptmenue.DSVAlpinBewerbstyp = CInt(reader("typ"))
        Hauptmenue.DSVAlpinBewerbstypname = CStr(reader("typname"))
        Hauptmenue.DSVAlpinOrt = CStr(reader("ort"))
        Hauptmenue.DSVAlpinNation = CStr(reader("nation"))
        Hauptmenue.DSVAlpinSaison = CInt(reader("saison"))

        reader.Close()

        conOfClass.Close()


        ' The returned text is empty on every path that reaches this line; any failure leaves the
        ' function through an exception before this point.
        Dim ReturnString As String = String.Empty

        'release memory 
        If conOfClass IsNot Nothing Then
            conOfClass.Dispose()
        End If

        Return ReturnString 'Info für erfolgreiche Übernahme zurückgeben!

    End Function

    ''' <summary>
    ''' Die Startliste wird eingelesen.
    ''' </summary>
    Public Sub ResultateImportieren(ByVal Disziplin As Integer)
        ' Rebuilds the Dralevik copy of one discipline in four steps, each in its own Try: clear
        ' tblTeilnehmer, copy the start list, clear tblZeit, then copy the times of this
        ' discipline. A failing step is traced and shown in a message box, and the following steps
        ' still run.
        Dim Zeit As String
        Dim connect1 As New OleDb.OleDbConnection
        Dim connect2 As New OleDb.OleDbConnection
        Dim command2 As New OleDb.OleDbCommand()
        Dim reader As OleDb.OleDbDataReader
        Dim StrSQL As String
        Dim command4 As New OleDb.OleDbCommand()

        connect2.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        Try

            'Alle Racer aus der Startliste löschen
            connect2.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
            connect2.Open()
            ' DELETE * FROM is the Jet/Access form of the statement; it removes every racer so the
            ' following inserts do not meet ids already present.
            StrSQL = "DELETE * FROM tblTeilnehmer"
            command4 = New OleDb.OleDbCommand(StrSQL, connect2)
            command4.ExecuteNonQuery()
            connect2.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not connect2 Is Nothing Then
                connect2.Dispose()
            End If
        End Try


        'Startliste wird gelesen
        Try

            connect2.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
            connect2.Open()

            ' The start list is read from DSVAlpin over connect1 and written to Dralevik over
            ' connect2. Both are open at once, so each row is inserted while the reader moves on.
            connect1.ConnectionString = CStr(My.Settings("DSVAlpinConnectionString"))
            connect1.Open()
            command2.Connection = connect1
            ' Disziplin 2 takes the start number from startnrgs and 3 from startnrsl, both renamed
            ' to startnr. Any other value sets no CommandText, so ExecuteReader fails into the
            ' Catch of this step.
            If Disziplin = 2 Then
                command2.CommandText = "select id, zugewiesen, sex, nachname, vorname, startnrgs as startnr, verein, nation, jahrgang, klasse, mannschaft, svid from tblTeilnehmer"
            ElseIf Disziplin = 3 Then
                command2.CommandText = "select id, zugewiesen, sex, nachname, vorname, startnrsl as startnr, verein, nation, jahrgang, klasse, mannschaft, svid from tblTeilnehmer"
            End If

            reader = command2.ExecuteReader


            While reader.Read

                ' Twelve placeholders take the racer's own columns, the six literal zeros reset
                ' times, points and places, and eight more take competition data. Zeit1, Zeit2 and
                ' ZeitGesamt are filled later by ZeitenAufbereiten.
                StrSQL = "INSERT INTO tblTeilnehmer " _
                        & "(id, zugewiesen, sex, nachname, vorname, startnr, verein, nation, jahrgang, klasse, mannschaft, svid, Zeit1, Zeit2, ZeitGesamt, Punktewertung, PlatzProGeschlecht, PunkteProGeschlecht, bewerbsbezeichnung, bewerbsnummer, disziplin, ort, ausrichter, auswertung, timing, version) " _
                        & "VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " _
                        & "0, 0, 0, 0, 0, 0, " _
                        & "?, ?, ?, ?, ?, ?, ?, ?)"

                ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls
                ' must follow the column order of the INSERT exactly; the @ names are only labels.
                command4 = New OleDb.OleDbCommand(StrSQL, connect2)
                command4.Parameters.AddWithValue("@id", reader("id"))
                command4.Parameters.AddWithValue("@zugewiesen", reader("zugewiesen"))
                command4.Parameters.AddWithValue("@sex", reader("sex").ToString)
                command4.Parameters.AddWithValue("@nachname", reader("nachname").ToString)
                command4.Parameters.AddWithValue("@vorname", reader("vorname").ToString)
                command4.Parameters.AddWithValue("@startnr", reader("startnr"))
                command4.Parameters.AddWithValue("@verein", reader("verein").ToString)
                command4.Parameters.AddWithValue("@nation", reader("nation").ToString)
                command4.Parameters.AddWithValue("@jahrgang", reader("jahrgang"))
                command4.Parameters.AddWithValue("@klasse", reader("klasse").ToString)
                ' A missing team is stored as the text "0", every other value as its text form.
                command4.Parameters.AddWithValue("@mannschaft", IIf(IsDBNull(reader("mannschaft")), "0", reader("mannschaft")).ToString)
                command4.Parameters.AddWithValue("@svid", reader("svid"))
                ' Appending an empty string turns a Nothing field into empty text, so the
                ' parameter never carries Nothing.
                command4.Parameters.AddWithValue("@bewerbsbezeichnung", Hauptmenue.DSVAlpinDisziplinBewerbsbezeichnung & "")
                command4.Parameters.AddWithValue("@bewerbsnummer", Hauptmenue.DSVAlpinDisziplinBewerbsnummer & "")
                command4.Parameters.AddWithValue("@disziplin", Hauptmenue.DSVAlpinDisziplinName & "")
                ' Place and nation are combined into one text; for example, Ort "Talort" and
                ' Nation "AUT" give "Talort (AUT)".
                command4.Parameters.AddWithValue("@ort", Hauptmenue.DSVAlpinOrt & " (" & Hauptmenue.DSVAlpinNation & ")")
                command4.Parameters.AddWithValue("@ausrichter", Hauptmenue.DSVAlpinAusrichter & "")
                command4.Parameters.AddWithValue("@auswertung", Hauptmenue.DSVAlpinDisziplinAuswertung & "")
                command4.Parameters.AddWithValue("@timing", Hauptmenue.DSVAlpinDisziplinTiming & "")
                command4.Parameters.AddWithValue("@version", My.Settings.Version & "")
                command4.ExecuteNonQuery()

            End While

            reader.Close()
            connect1.Close()
            connect2.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not connect1 Is Nothing Then
                connect1.Dispose()
            End If

            If Not connect2 Is Nothing Then
                connect2.Dispose()
            End If
        End Try

        Try
            'Zeitenliste löschen

            connect2.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
            connect2.Open()
            StrSQL = "DELETE * FROM tblZeit"
            command4 = New OleDb.OleDbCommand(StrSQL, connect2)
            command4.ExecuteNonQuery()
            connect2.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not connect2 Is Nothing Then
                connect2.Dispose()
            End If
        End Try

        Try
            'Zeiten Importieren

            'Verbindung zur MDB und zur MDE herstellen
            connect2.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
            connect2.Open()
            connect1.ConnectionString = CStr(My.Settings("DSVAlpinConnectionString"))
            connect1.Open()

            'Daten aus MDB übernehmen
            command2.Connection = connect1
            ' Only times of the requested discipline come over. The Dralevik tblZeit therefore
            ' holds a single discipline, and later queries there filter by durchgang only.
            command2.CommandText = "select teilnehmer, disziplin, durchgang, ergcode, netto from tblZeit WHERE disziplin = " & Disziplin.ToString
            reader = command2.ExecuteReader

            While reader.Read

                'Zeiten für + und - als "0" erfassen
                Zeit = CStr(IIf(IsDBNull(reader("netto")), "0", Replace(reader("netto").ToString, ",", ".")))

                'Zeiten in MDE schreiben
                StrSQL = "INSERT INTO tblZeit " _
                        & "(teilnehmer, disziplin, durchgang, ergcode, netto ) " _
                        & "VALUES (" _
                        & reader("teilnehmer") & ", " _
                        & reader("disziplin") & ", " _
                        & reader("durchgang") & ", " _
                        & reader("ergcode") & ", " _
                        & Zeit & ")"
                ' All five values are concatenated into the statement as text. Teilnehmer,
                ' disziplin, durchgang and ergcode go in as the reader renders them, and netto
                ' goes in as the prepared Zeit.
                command4 = New OleDb.OleDbCommand(StrSQL, connect2)
                command4.ExecuteNonQuery()

            End While

            reader.Close()
            connect1.Close()


        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not connect1 Is Nothing Then
                connect1.Dispose()
            End If
            If Not connect2 Is Nothing Then
                connect2.Dispose()
            End If
        End Try


    End Sub


    ''' <summary>
    ''' Importierte Zeiten aufbereiten, Platzierungen berechnen
    ''' </summary>
    Public Sub ZeitenAufbereiten()

        ' Rebuilds Zeit1, Zeit2 and ZeitGesamt in tblTeilnehmer from tblZeit in four stages: zero,
        ' copy each run, combine, then convert to seconds. Because it starts again from tblZeit
        ' after zeroing, a second call gives the same figures instead of multiplying by 86400
        ' twice. The combining and the > 0 checks run on the raw fractions of a day, which is why
        ' the conversion comes last.
        Dim connect1 As New OleDb.OleDbConnection
        Dim command1 As New OleDb.OleDbCommand
        connect1.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        connect1.Open() 'Verbindung öffnen


        'Zeiten initialisieren
        Dim strSQL As String
        ' Zeroing first means a racer without a valid time in a run keeps 0 there rather than a
        ' value from an earlier call.
        strSQL = "UPDATE tblTeilnehmer SET Zeit1 = 0, Zeit2 = 0, ZeitGesamt = 0"
        command1 = New OleDb.OleDbCommand(strSQL, connect1)
        command1.ExecuteNonQuery()

        'Zeiten für 1. DG übertragen
        strSQL = "UPDATE tblTeilnehmer, tblZeit SET tblTeilnehmer.Zeit1 = tblZeit.netto WHERE tblZeit.teilnehmer = tblTeilnehmer.id AND tblZeit.durchgang = 1 AND tblZeit.ergcode = 0 "
        command1 = New OleDb.OleDbCommand(strSQL, connect1)
        command1.ExecuteNonQuery()

        'Zeiten für 2. DG übertragen
        strSQL = "UPDATE tblTeilnehmer, tblZeit SET tblTeilnehmer.Zeit2 = tblZeit.netto WHERE tblZeit.teilnehmer = tblTeilnehmer.id AND tblZeit.durchgang = 2 AND tblZeit.ergcode = 0 "
        command1 = New OleDb.OleDbCommand(strSQL, connect1)
        command1.ExecuteNonQuery()

        'beide DGs werden gewertet
        If Hauptmenue.DSVAlpinBewerbstyp = 6 Or Hauptmenue.DSVAlpinBewerbstyp = 7 Then

            'ZeitGesamt ist die bessere Zeit aus DG1 und DG2
            strSQL = "UPDATE tblTeilnehmer SET ZeitGesamt = Zeit1 WHERE Zeit1 > 0 AND Zeit2 = 0"
            ' For Bewerbstyp 6 or 7 the better run counts, and these four updates cover every case
            ' with at least one valid time: only run 1, only run 2, run 1 not slower, and run 2
            ' faster. Example in seconds: Zeit1 50.2 and Zeit2 49.8 give 49.8; equal times take
            ' the Zeit1 branch; Zeit1 50.2 and Zeit2 0 give 50.2.
            command1 = New OleDb.OleDbCommand(strSQL, connect1)
            command1.ExecuteNonQuery()

            strSQL = "UPDATE tblTeilnehmer SET ZeitGesamt = Zeit2 WHERE Zeit2 > 0 AND Zeit1 = 0"
            command1 = New OleDb.OleDbCommand(strSQL, connect1)
            command1.ExecuteNonQuery()

            strSQL = "UPDATE tblTeilnehmer SET ZeitGesamt = Zeit1 WHERE Zeit1 > 0 AND Zeit2 > 0 AND Zeit1 <= Zeit2"
            command1 = New OleDb.OleDbCommand(strSQL, connect1)
            command1.ExecuteNonQuery()

            strSQL = "UPDATE tblTeilnehmer SET ZeitGesamt = Zeit2 WHERE Zeit1 > 0 AND Zeit2 > 0 AND Zeit2 < Zeit1"
            command1 = New OleDb.OleDbCommand(strSQL, connect1)
            command1.ExecuteNonQuery()

        Else

            ' Otherwise the runs add up. With one run, ZeitGesamt is Zeit1 even when that is 0.
            ' With two runs, the sum is written only when both are valid, so a racer missing
            ' either run keeps 0 and is left out of the ranking, which selects ZeitGesamt > 0.
            If Hauptmenue.DSVAlpinDisziplinAnzahlDurchgaenge = 1 Then
                strSQL = "UPDATE tblTeilnehmer SET ZeitGesamt = Zeit1"
            ElseIf Hauptmenue.DSVAlpinDisziplinAnzahlDurchgaenge = 2 Then
                strSQL = "UPDATE tblTeilnehmer SET ZeitGesamt = Zeit1 + Zeit2 WHERE (Zeit1 > 0 AND Zeit2 > 0)"
            End If
            command1 = New OleDb.OleDbCommand(strSQL, connect1)
            command1.ExecuteNonQuery()

        End If


        'Zeiten in Sekunden umrechnen
        strSQL = "UPDATE tblTeilnehmer SET Zeit1 = Zeit1 * 86400, Zeit2 = Zeit2 * 86400, ZeitGesamt = ZeitGesamt * 86400"
        command1 = New OleDb.OleDbCommand(strSQL, connect1)
        command1.ExecuteNonQuery()


        connect1.Close() 'Verbindung schliessen

    End Sub

    ''' <summary>
    ''' Berechnet die Platzierung nach Geschlecht
    ''' </summary>
    Public Sub PlatzProGeschlechtEintragen()
        Dim Platz As Integer = 0
        Dim aktNETTO As Double = 0

        Dim aktSex As String = String.Empty

        Dim connect1 As New OleDb.OleDbConnection
        Dim command1 As New OleDb.OleDbCommand
        Dim command2 As New OleDb.OleDbCommand
        Dim reader As OleDb.OleDbDataReader
        Dim strSQL As String
        Dim intID As Integer
        connect1.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        command1.Connection = connect1

        Try

            connect1.Open()
            'Platz initialisieren
            strSQL = "UPDATE tblTeilnehmer SET PlatzProGeschlecht = 0"
            command1 = New OleDb.OleDbCommand(strSQL, connect1)
            command1.ExecuteNonQuery()

            ' Only racers with a total time and a nation listed in AuswahlNation are ranked; all
            ' others keep the 0 set just before. The loop relies on the ordering by sex and then
            ' time: places count up within one sex and restart when it changes.
            command1.CommandText = "SELECT id, sex, ZeitGesamt FROM tblTeilnehmer WHERE (ZeitGesamt > 0 AND nation IN (SELECT Nation FROM AuswahlNation)) ORDER BY sex, ZeitGesamt"
            reader = command1.ExecuteReader

            While reader.Read

                ' A new sex restarts at place 1. Equal times share a place, and the next slower
                ' time adds only 1, so 50.1, 50.1 and 51.0 give places 1, 1 and 2. Times are compared
                ' to the hundredth: a sum of two runs in fractions of a day is not exact (120.9999999).
                If reader("sex") <> aktSex Then
                    aktSex = CStr(reader("sex"))
                    Platz = 1
                ElseIf Math.Round(CDbl(reader("ZeitGesamt")), 2) > Math.Round(aktNETTO, 2) Then
                    Platz += 1
                End If

                ' aktNETTO is updated on every row, so each time is compared with the one directly
                ' before it, not with the first of a tie group.
                intID = CInt(reader("id"))
                aktNETTO = CDbl(reader("ZeitGesamt"))

                ' Both numbers are integers formatted into the text. The update runs on the same
                ' connection while the reader is still open.
                strSQL = "UPDATE tblTeilnehmer SET PlatzProGeschlecht = " & Platz.ToString & " WHERE id = " & intID.ToString

                command2 = New OleDb.OleDbCommand(strSQL, connect1)
                command2.ExecuteNonQuery()

            End While

            reader.Close()
            connect1.Close()


        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not connect1 Is Nothing Then connect1.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Turns each racer's PlatzProGeschlecht into points by joining on Punkteschema.Platz, so it
    ''' has to run after PlatzProGeschlechtEintragen. Tied racers share a place and so receive the
    ''' same points. A place without a row in Punkteschema keeps the 0 written first.
    ''' </summary>
    Public Sub PunkteProGeschlechtEintragen()
        Dim connect1 As New OleDb.OleDbConnection
        Dim connect2 As New OleDb.OleDbConnection
        Dim command1 As New OleDb.OleDbCommand
        Dim command2 As New OleDb.OleDbCommand
        Dim strSQL As String

        connect2.ConnectionString = CStr(My.Settings("DralevikConnectionString"))

        Try
            connect2.Open()

            'Punkte initialisieren
            strSQL = "UPDATE tblTeilnehmer SET PunkteProGeschlecht = 0"
            command2 = New OleDb.OleDbCommand(strSQL, connect2)
            command2.ExecuteNonQuery()

            'Punkte laut Punkteschema eintragen
            strSQL = "UPDATE tblTeilnehmer, Punkteschema SET tblTeilnehmer.PunkteProGeschlecht = Punkteschema.Punkte WHERE tblTeilnehmer.PlatzProGeschlecht = Punkteschema.Platz"
            command2 = New OleDb.OleDbCommand(strSQL, connect2)
            command2.ExecuteNonQuery()

            connect2.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not connect2 Is Nothing Then connect2.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Bestehenden Bewerb aus den Tabellen löschen
    ''' </summary>
    Public Sub DatenLoeschen()
        ' Empties both working tables of the Dralevik database over one connection and leaves the
        ' DSVAlpin file untouched. tblTeilnehmer goes first, then tblZeit, and an error in the
        ' first statement skips the second.
        Dim connect1 As New OleDb.OleDbConnection
        Dim connect2 As New OleDb.OleDbConnection
        Dim command1 As New OleDb.OleDbCommand
        Dim command2 As New OleDb.OleDbCommand

        Dim strSQL As String

        connect2.ConnectionString = CStr(My.Settings("DralevikConnectionString"))


        Try

            connect2.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
            connect2.Open()

            'Alle Racer aus der Startliste löschen
            strSQL = "DELETE * FROM tblTeilnehmer"
            command2 = New OleDb.OleDbCommand(strSQL, connect2)
            command2.ExecuteNonQuery()

            'Zeitenliste löschen
            strSQL = "DELETE * FROM tblZeit"
            command2 = New OleDb.OleDbCommand(strSQL, connect2)
            command2.ExecuteNonQuery()

            connect2.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not connect2 Is Nothing Then
                connect2.Dispose()
            End If

        End Try


    End Sub

#End Region

#Region "Weitere Anwendungen"

    ''' <summary>
    ''' Bezeichnung des Bewerbs lesen und zurückgeben
    ''' </summary>
    ''' <returns>Bewerbsbezeichnung</returns>
    Public Function GetBname(ByVal PfadDSVAlpin As String) As String
        ' Opens the file at PfadDSVAlpin directly with the Jet 4.0 provider instead of the
        ' configured connection string, then returns bname of the first tblBewerb row. An empty
        ' table makes the field access throw.
        Dim connect1 As New OleDb.OleDbConnection
        Dim command1 As New OleDb.OleDbCommand
        connect1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PfadDSVAlpin
        connect1.Open()
        command1.Connection = connect1
        Dim reader As OleDb.OleDbDataReader
        Dim strSQL As String
        Dim bname As String
        strSQL = "SELECT bname  FROM tblBewerb"
        command1.CommandText = strSQL
        reader = command1.ExecuteReader()
        reader.Read()
        bname = CStr(reader("bname"))
        reader.Close()
        connect1.Close()
        Return bname

    End Function

    ''' <summary>
    ''' Zählt, wie viele Teilnehmer in der DSVAlpin-Startliste sind
    ''' </summary>
    ''' <param name="PfadDSVAlpin">Pfad und Dateiname der DSVAlpin-Datenbank</param>
    ''' <returns>Anzahl Teilnehmer</returns>
    ''' <remarks>Gesamtanzahl - über beide Disziplinen!</remarks>
    Public Function AnzahlLaeuferGesamt(ByVal PfadDSVAlpin As String) As Integer
        ' Counts every row of tblTeilnehmer in the given file, with no filter on sex or
        ' discipline. COUNT(*) always yields one row, so an empty table returns 0 rather than
        ' failing.
        Dim connect1 As New OleDb.OleDbConnection
        Dim command1 As New OleDb.OleDbCommand
        Dim reader As OleDb.OleDbDataReader
        Dim strSQL As String
        Dim Anzahl As Integer

        connect1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PfadDSVAlpin
        command1.Connection = connect1


        strSQL = "SELECT COUNT(*) AS Anzahl FROM tblTeilnehmer"
        command1.CommandText = strSQL
        connect1.Open()
        reader = command1.ExecuteReader()
        reader.Read()
        Anzahl = CInt(reader("Anzahl"))
        reader.Close()
        command1.Dispose()
        connect1.Close()

        Return Anzahl

    End Function

    ''' <summary>
    ''' Für die Zeitüberschreitung wird das Penalty-Flag gesetzt
    ''' </summary>
    ''' <param name="id">ID des Racers</param>
    ''' <param name="Durchgang">Aktueller Durchgang, in dem die Zeitüberschreitung stattgefunden hat</param>
    Public Sub MarkiereZeitueberschreitung(ByVal id As Integer, ByVal Durchgang As Integer)
        ' Sets the overrun flag for the given run: Durchgang 1 writes Zeit1Zeitueberschreitung and
        ' 2 writes Zeit2Zeitueberschreitung.
        Dim connect1 As New OleDb.OleDbConnection
        Dim command1 As New OleDb.OleDbCommand

        Dim strSQL As String

        connect1.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        connect1.Open()

        If Durchgang = 1 Then
            strSQL = "UPDATE tblTeilnehmer SET Zeit1Zeitueberschreitung = 1 WHERE id = " & id.ToString
        ElseIf Durchgang = 2 Then
            strSQL = "UPDATE tblTeilnehmer SET Zeit2Zeitueberschreitung = 1 WHERE id = " & id.ToString
        End If

        command1 = New OleDb.OleDbCommand(strSQL, connect1)
        command1.ExecuteNonQuery()

        connect1.Close()

    End Sub

#End Region

#Region "Startposition DG2"

    ''' <summary>
    ''' Berechnet die Startposition für den zweiten Durchgang
    ''' </summary>
    ''' <param name="AnzahlTopX">Anzahl der besten Fahrer, die im 2. Durchgang in umgekehrter Reihenfolge starten</param>
    ''' <param name="Durchgang">Durchgang</param>
    Public Sub CalcStartpos2DG(ByVal AnzahlTopX As Integer, ByVal Durchgang As Integer)
        ' Loads both best-time penalty limits once and keeps only the two numbers. For each sex
        ' they form the border between the regular block and the overrun block.
        Dim Penalty As New Penalty
        Penalty.LadePenalty()
        Dim Penalty_BestzeitWeibl As Double = Penalty.Penalty_BestzeitWeiblichPenalty
        Dim Penalty_BestzeitManl As Double = Penalty.Penalty_BestzeitMaennlichPenalty
        Penalty = Nothing

        ' Each Insert function takes the first free position and returns the next one, so the
        ' blocks follow each other without gaps: women first, then men continuing the numbering.
        ' Example with AnzahlTopX 15, and women having 20 valid times under the limit, 2 above and
        ' 1 NIZ/DQ: TopX gets 1..15, the rest 16..20, the overruns 21..22 and NIZ/DQ 23, so the
        ' men begin at 24.
        Dim intNaechsterSPMF As Integer = 1

        ' Later blocks select only racers whose startpos2dg is NULL. The call therefore relies on
        ' unplaced racers having no start position yet, and the TopX block must run first.
        intNaechsterSPMF = InsertStartposForTopX(intNaechsterSPMF, AnzahlTopX, "W")
        intNaechsterSPMF = InsertStartposForRegulaerenRest(intNaechsterSPMF, "W", Penalty_BestzeitWeibl)
        intNaechsterSPMF = InsertStartposForZeitueberschreiter(intNaechsterSPMF, "W", Penalty_BestzeitWeibl)
        intNaechsterSPMF = InsertStartposForNIZundDQ(intNaechsterSPMF, "W", Durchgang)

        intNaechsterSPMF = InsertStartposForTopX(intNaechsterSPMF, AnzahlTopX, "M")
        intNaechsterSPMF = InsertStartposForRegulaerenRest(intNaechsterSPMF, "M", Penalty_BestzeitManl)
        intNaechsterSPMF = InsertStartposForZeitueberschreiter(intNaechsterSPMF, "M", Penalty_BestzeitManl)
        intNaechsterSPMF = InsertStartposForNIZundDQ(intNaechsterSPMF, "M", Durchgang)

    End Sub

    ''' <summary>
    ''' Die TopX-Läufer starten im 2. Durchgang in umgekehrter Reihenfolge
    ''' </summary>
    ''' <param name="ErsteStartposImBlock">Startposition des Blockes</param>
    ''' <param name="AnzahlTopX">Anzahl der besten Fahrer, die in umgekehrter Reihenfolge starten</param>
    ''' <param name="Geschlecht">Geschlecht</param>
    ''' <returns>Höchste genommene Startposition für diesen Block</returns>
    Private Function InsertStartposForTopX(ByVal ErsteStartposImBlock As Integer, ByVal AnzahlTopX As Integer, ByVal Geschlecht As String) As Integer

        ' Places the fastest AnzahlTopX finishers of run 1 in reverse order: the fastest gets the
        ' last position of the block and the slowest of them the first. A tie with the racer on
        ' the first position widens the block instead of cutting the tie. Returns the first
        ' position after the block.
        Dim cmd As New OleDb.OleDbCommand
        Dim cmd1 As New OleDb.OleDbCommand
        conOfClass.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        cmd.Connection = conOfClass


        Dim reader As OleDb.OleDbDataReader
        Dim strSQL As String

        conOfClass.Open()
        ' Only ergcode 0 times of run 1 count. Equal times are ordered by start number, so the
        ' lower number starts later in the reversed block.
        strSQL = "SELECT tblTeilnehmer.id, tblZeit.netto FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE tblTeilnehmer.sex = '" & Geschlecht & "' AND tblZeit.ergcode = 0 AND tblZeit.Durchgang = 1 ORDER BY tblZeit.netto, tblTeilnehmer.startnr"
        cmd.CommandText = strSQL
        reader = cmd.ExecuteReader()

        ' Filling starts at the last position of the block: with ErsteStartposImBlock 1 and
        ' AnzahlTopX 15, the fastest racer gets 15.
        Dim aktStartposForTopX As Integer = ErsteStartposImBlock - 1 + AnzahlTopX     'bei TopX von unten nach oben befüllen
        Dim ZusaetlicheBlockBelegung As Integer
        Dim letzteZeit As Double

        ' Counts the positions the block has beyond AnzahlTopX, plus one, so that Erste - 1 +
        ' AnzahlTopX + ZusaetlicheBlockBelegung is the first free position after it: 16 for a
        ' block of 15 without ties.
        ZusaetlicheBlockBelegung = 1
        While reader.Read() And aktStartposForTopX <= ErsteStartposImBlock - 1 + AnzahlTopX

            letzteZeit = CDbl(reader("netto"))
            Startpos2DgEintragen(aktStartposForTopX, CInt(reader("id")))

            ' Each row moves the position down by one until the first position of the block is
            ' reached. Once the racer on that first position is placed, the inner loop checks the
            ' following rows for equal times.
            If aktStartposForTopX <= ErsteStartposImBlock - 1 + AnzahlTopX And aktStartposForTopX > ErsteStartposImBlock Then
                aktStartposForTopX = aktStartposForTopX - 1
            ElseIf aktStartposForTopX = ErsteStartposImBlock Then
                'TopX-Block schon voll gefüllt, aber sind weitere Zeiten gleich?
                While True
                    ' Running out of rows here means the block is full and closes at its normal
                    ' end plus any tie extensions.
                    If Not reader.Read() Then
                        aktStartposForTopX = ErsteStartposImBlock - 1 + AnzahlTopX + ZusaetlicheBlockBelegung
                        Exit While
                    End If
                    ' A time equal to the racer just placed joins the block: every placed racer of
                    ' this sex moves up one, and the newcomer takes the freed first position.
                    ' Example: with 15 racers on 1..15 and a 16th racer equal to the one on 1, the
                    ' 15 move to 2..16, the 16th starts first, and the next block begins at 17.
                    If reader("netto") = letzteZeit Then
                        'Wenn die Zeit gleich ist, wird der Block nach vorne erweitert
                        ZusaetlicheBlockBelegung = ZusaetlicheBlockBelegung + 1
                        Startpos2DgErhoehen(Geschlecht)
                        Startpos2DgEintragen(ErsteStartposImBlock, CInt(reader("id")))
                    Else
                        'Einfügeposition nach .Read
                        aktStartposForTopX = ErsteStartposImBlock - 1 + AnzahlTopX + ZusaetlicheBlockBelegung
                        Exit While
                    End If
                    ' letzteZeit follows the newest tie, so a chain of equal times keeps extending
                    ' the block.
                    letzteZeit = CDbl(reader("netto"))
                End While
            End If

        End While

        reader.Close()

        ' Weniger gültige Zeiten als AnzahlTopX: die Läufer stehen oben im Block (z.B. 15..13) und
        ' rücken an den Blockanfang (3..1), damit die folgenden Blöcke keine belegte Position bekommen.
        If aktStartposForTopX <= ErsteStartposImBlock - 1 + AnzahlTopX Then
            ' The shift is aktStartposForTopX - Erste + 1, the number of positions left empty. The
            ' update touches only this sex, whose only placed racers at this point are the ones of
            ' this block.
            cmd1 = New OleDb.OleDbCommand("UPDATE tblTeilnehmer SET startpos2dg = startpos2dg - ? WHERE sex = ? AND startpos2dg IS NOT NULL", conOfClass)
            cmd1.Parameters.AddWithValue("@Verschiebung", aktStartposForTopX - ErsteStartposImBlock + 1)
            cmd1.Parameters.AddWithValue("@sex", Geschlecht)
            cmd1.ExecuteNonQuery()
            ' After the shift the block holds Erste up to Erste + count - 1, and the next free
            ' position is returned. For three racers with Erste 1 and AnzahlTopX 15, the loop
            ' ended at 12 and the result is 0 + 15 - 12 + 1 = 4. Without any valid time nothing
            ' moves, and Erste itself comes back.
            aktStartposForTopX = ErsteStartposImBlock - 1 + AnzahlTopX - aktStartposForTopX + ErsteStartposImBlock
        End If

        conOfClass.Close()

        Return aktStartposForTopX

    End Function

    ''' <summary>
    ''' Der Rest der regulär gefahrenen Zeiten wird in der Reihenfolge der Zeiten eingesetzt.
    ''' </summary>
    ''' <param name="ErsteStartposImBlock">Startposition des Blockes</param>
    ''' <param name="Geschlecht">Geschlecht</param>
    ''' <param name="PenaltyZeit">Ab dieser Zeit beginnt ein Zeitüberschreiter bzw. wird eine Penaltyzeit vergeben</param>
    ''' <returns>Höchste genommene Startposition für diesen Block</returns>
    Private Function InsertStartposForRegulaerenRest(ByVal ErsteStartposImBlock As Integer, ByVal Geschlecht As String, ByVal PenaltyZeit As Double) As Integer
        ' Places the remaining run-1 finishers whose time does not exceed PenaltyZeit on rising
        ' positions, fastest first, directly after the TopX block; among equal times the higher
        ' start number goes first. Returns the position after the last one used, which is
        ' ErsteStartposImBlock itself when no racer qualifies.
        Dim cmd As New OleDb.OleDbCommand
        Dim strSQL As String

        Dim aktStartposForRegulaerenRest As Integer = ErsteStartposImBlock

        conOfClass.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        cmd.Connection = conOfClass


        Dim reader As OleDb.OleDbDataReader

        conOfClass.Open()
        ' PenaltyZeit is compared with tblZeit.netto, so it must be in the same unit as that
        ' column. Its comma is replaced by a point because the number is pasted into the SQL. A
        ' time exactly at the limit stays in this block.
        strSQL = "SELECT tblTeilnehmer.id, tblZeit.netto FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE tblTeilnehmer.sex = '" & Geschlecht & "' AND tblTeilnehmer.startpos2dg IS NULL AND tblZeit.ergcode = 0 AND tblZeit.netto <= " & Replace(PenaltyZeit.ToString, ",", ".") & " AND tblZeit.Durchgang = 1 ORDER BY tblZeit.netto, tblTeilnehmer.startnr DESC"
        cmd.CommandText = strSQL
        reader = cmd.ExecuteReader()

        'regulärer Rest der regulär gefahrenen Zeiten wird von unten nach oben befüllt
        While reader.Read()
            Startpos2DgEintragen(aktStartposForRegulaerenRest, CInt(reader("id")))
            aktStartposForRegulaerenRest = aktStartposForRegulaerenRest + 1
        End While

        reader.Close()
        conOfClass.Close()

        Return aktStartposForRegulaerenRest

    End Function

    ''' <summary>
    ''' Zeitüberschreiter nehmen die anderen Zeiten - ab der Penaltyzeit - nach oben hin auf.
    ''' </summary>
    ''' <param name="ErsteStartposImBlock">Startposition des Blockes</param>
    ''' <param name="Geschlecht">Geschlecht</param>
    ''' <param name="PenaltyZeit">Ab dieser Zeit beginnt ein Zeitüberschreiter bzw. wird eine Penaltyzeit vergeben</param>
    ''' <returns>Letzte Startposition für diesen Block</returns>
    Private Function InsertStartposForZeitueberschreiter(ByVal ErsteStartposImBlock As Integer, ByVal Geschlecht As String, ByVal PenaltyZeit As Double) As Integer
        ' Places run-1 finishers slower than PenaltyZeit after the regular rest, fastest first,
        ' each on the next higher position. Together with the <= in
        ' InsertStartposForRegulaerenRest, each unplaced ergcode 0 racer lands in one of the two
        ' blocks.
        Dim cmd As New OleDb.OleDbCommand
        Dim strSQL As String

        Dim aktStartposForZeitueberschreiter As Integer = ErsteStartposImBlock

        conOfClass.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        cmd.Connection = conOfClass


        Dim reader As OleDb.OleDbDataReader

        conOfClass.Open()
        strSQL = "SELECT tblTeilnehmer.id, tblZeit.netto FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE tblTeilnehmer.sex = '" & Geschlecht & "' AND tblTeilnehmer.startpos2dg IS NULL AND tblZeit.ergcode = 0 AND tblZeit.netto > " & Replace(PenaltyZeit.ToString, ",", ".") & " AND tblZeit.Durchgang = 1 ORDER BY tblZeit.netto"
        cmd.CommandText = strSQL
        reader = cmd.ExecuteReader()

        'Zeitüberschreiter von oben nach unten befüllen
        While reader.Read()
            Startpos2DgEintragen(aktStartposForZeitueberschreiter, CInt(reader("id")))
            aktStartposForZeitueberschreiter = aktStartposForZeitueberschreiter + 1
        End While

        reader.Close()
        conOfClass.Close()

        Return aktStartposForZeitueberschreiter

    End Function

    ''' <summary>
    ''' NIZ/DQ ganz unten reihen
    ''' </summary>
    ''' <param name="ErsteStartposImBlock">Startposition des Blockes</param>
    ''' <param name="Geschlecht">Geschlecht</param>
    Private Function InsertStartposForNIZundDQ(ByVal ErsteStartposImBlock As Integer, ByVal Geschlecht As String, ByVal Durchgang As Integer) As Integer
        ' Appends the racers whose run-1 row carries ergcode 2 or 3 at the end of the sex's order,
        ' sorted by netto and then by descending start number. Returns the next free position;
        ' after the women's call, the men's TopX block starts there.
        Dim cmd As New OleDb.OleDbCommand
        Dim strSQL As String

        Dim aktStartposForNizUndDQ As Integer = ErsteStartposImBlock
        conOfClass.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        cmd.Connection = conOfClass
        Dim reader As OleDb.OleDbDataReader

        conOfClass.Open()
        strSQL = "SELECT tblTeilnehmer.id, tblTeilnehmer.startnr, tblZeit.netto, tblZeit.ergcode FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE tblTeilnehmer.sex = '" & Geschlecht & "' AND tblTeilnehmer.startpos2dg IS NULL AND (tblZeit.ergcode = 2 OR tblZeit.ergcode = 3) AND tblZeit.Durchgang = 1 ORDER BY tblZeit.netto, tblTeilnehmer.startnr DESC"
        cmd.CommandText = strSQL
        reader = cmd.ExecuteReader()

        While reader.Read

            Startpos2DgEintragen(aktStartposForNizUndDQ, CInt(reader("id")))
            aktStartposForNizUndDQ = aktStartposForNizUndDQ + 1

        End While

        reader.Close()
        conOfClass.Close()

        Return aktStartposForNizUndDQ
    End Function

    ''' <summary>
    ''' Schreibt die Startposition für den 2. DG in die tblTeilnehmer
    ''' </summary>
    ''' <param name="startpos2dg">Startposition</param>
    ''' <param name="id">ID des Racers</param>
    Private Sub Startpos2DgEintragen(ByVal startpos2dg As Integer, ByVal id As Integer)
        ' Writes one position with an UPDATE on conOfClass, which the calling Insert function has
        ' already opened and on which its reader is still open. ExecuteNonQuery requires an open
        ' connection, so calling this outside those functions throws.
        Dim cmd As New OleDb.OleDbCommand
        Dim strSQL As String

        cmd.Connection = conOfClass
        strSQL = "UPDATE tblTeilnehmer SET startpos2dg = " & startpos2dg.ToString & " WHERE id = " & id.ToString
        cmd = New OleDb.OleDbCommand(strSQL, conOfClass)
        cmd.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Erhöht die Startposition für den 2. DG im Block um einen Platz nach oben
    ''' </summary>
    Private Sub Startpos2DgErhoehen(ByVal Geschlecht As String)
        ' Moves every placed racer of the given sex one position later. It is called only while
        ' the TopX block is the only placed block for that sex, so the block's first position
        ' becomes free for the tied racer.
        Dim cmd As New OleDb.OleDbCommand
        Dim strSQL As String

        cmd.Connection = conOfClass
        strSQL = "UPDATE tblTeilnehmer SET startpos2dg = startpos2dg + 1 WHERE tblTeilnehmer.sex = '" & Geschlecht & "'" & _
        " AND startpos2dg IS NOT NULL"
        cmd = New OleDb.OleDbCommand(strSQL, conOfClass)
        cmd.ExecuteNonQuery()

    End Sub

#End Region

#Region "Manuelle Penaltyzeiten"

    ''' <summary>
    ''' Die überschrittene Zeit wird als Penalty-Zeit (Handicap) eingetragen
    ''' </summary>
    ''' <param name="Durchgang">Durchgangsnummer (1 oder 2)</param>
    ''' <param name="Geschlecht">Geschlecht</param>
    ''' <param name="PenaltyZeit">Penaltyzeit</param>
    Public Sub InsertPenaltyzeitFuerZeitueberschreiter(ByVal Durchgang As Integer, ByVal Geschlecht As String, ByVal PenaltyZeit As Double)

        ' For every finisher (ergcode 0) of the given sex and run who is slower than PenaltyZeit,
        ' replaces the time with PenaltyZeit in both databases and marks the racer with "ZÜ".
        Dim cmd As New OleDb.OleDbCommand
        Dim strSQL As String
        conOfClass.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        cmd.Connection = conOfClass
        conOfClass.Open()

        Dim reader As OleDb.OleDbDataReader
        ' The sex goes in as a parameter, while the run number and the point-decimal PenaltyZeit
        ' are pasted into the text. PenaltyZeit shares the unit of tblZeit.netto.
        strSQL = "SELECT tblTeilnehmer.id, tblZeit.netto FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE tblTeilnehmer.sex = ? AND tblZeit.durchgang = " & Durchgang & " AND tblZeit.ergcode = 0 AND tblZeit.netto > " & Replace(PenaltyZeit.ToString, ",", ".") & " ORDER BY tblZeit.netto, tblTeilnehmer.startnr DESC"
        cmd.CommandText = strSQL
        cmd.Parameters.AddWithValue("@sex", If(Geschlecht, String.Empty))
        reader = cmd.ExecuteReader()

        'Penaltyzeit für jeden Zeitüberschreiter eintragen
        While reader.Read()
            ' PenaltyzeitEintragen runs on conOfClass while this reader is open; the DSVAlpin
            ' update uses a connection of its own.
            PenaltyzeitEintragen(CInt(reader("id")), PenaltyZeit, Durchgang, "ZÜ")
            ' The Dralevik tblZeit holds one discipline only, but the DSVAlpin table holds all of
            ' them, so the discipline type from Hauptmenue picks the right row there.
            PenaltyzeitInDSVAlpinEintragen(CInt(reader("id")), Hauptmenue.DSVAlpinDisziplinTyp, PenaltyZeit, Durchgang)
        End While

        reader.Close()
        conOfClass.Close()

    End Sub

    ''' <summary>
    ''' Nicht in der Ziel gekommene Fahrer starten mit einer definierten Zeit im 2. Durchgang
    ''' Im DSVAlpin-Stil - nicht automatisch
    ''' </summary>
    ''' <param name="Durchgang">Durchgangsnummer (1 oder 2)</param>
    ''' <param name="Geschlecht">Geschlecht</param>
    ''' <param name="PenaltyZeit">Penaltyzeit in Sekunden</param>
    Public Sub InsertPenaltyzeitFuerDQundNIZ(ByVal Durchgang As Integer, ByVal Geschlecht As String, ByVal PenaltyZeit As Double)

        ' Gives every racer of the sex whose row for this run carries ergcode 2 or 3 the
        ' PenaltyZeit, marked "DQ/NIZ". Because the new ergcode is 0, later calls of
        ' ZeitenAufbereiten or the start position functions treat these racers as finishers with
        ' that time.
        Dim cmd As New OleDb.OleDbCommand
        Dim strSQL As String

        conOfClass.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        cmd.Connection = conOfClass
        conOfClass.Open()

        Dim reader As OleDb.OleDbDataReader
        strSQL = "SELECT tblTeilnehmer.id, tblZeit.netto FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id " & _
        "WHERE tblTeilnehmer.sex = ? AND tblZeit.durchgang = " & Durchgang & _
        " AND (tblZeit.ergcode = 2 OR tblZeit.ergcode = 3) ORDER BY tblZeit.netto, tblTeilnehmer.startnr DESC"
        cmd.CommandText = strSQL
        cmd.Parameters.AddWithValue("@sex", If(Geschlecht, String.Empty))
        reader = cmd.ExecuteReader()

        While reader.Read

            'Penaltyzeit eintragen
            PenaltyzeitEintragen(CInt(reader("id")), PenaltyZeit, Durchgang, "DQ/NIZ")
            PenaltyzeitInDSVAlpinEintragen(CInt(reader("id")), Hauptmenue.DSVAlpinDisziplinTyp, PenaltyZeit, Durchgang)

        End While

        reader.Close()
        conOfClass.Close()

    End Sub

    ''' <summary>
    ''' Trägt die Penaltyzeit ein
    ''' </summary>
    ''' <param name="id">ID des Racers</param>
    ''' <param name="PenaltyZeit">Penaltyzeit</param>
    ''' <param name="Durchgang">Aktueller Durchgang</param>
    ''' <param name="PenaltyBemerkung">ZÜ oder DQ/NIZ</param>
    Private Sub PenaltyzeitEintragen(ByVal id As Integer, ByVal PenaltyZeit As Double, ByVal Durchgang As Integer, ByVal PenaltyBemerkung As String)
        ' Writes the penalty in three updates. tblZeit gets the raw value and ergcode 0; Zeit1 or
        ' Zeit2 gets it in seconds, rounded to hundredths, together with the remark; then
        ' ZeitGesamt is recomputed from the stored run times. Example: PenaltyZeit 0.0007 gives
        ' netto 0.0007 and a run time of 60.48 s.
        Dim cmd As New OleDb.OleDbCommand
        Dim strSQL As String

        cmd.Connection = conOfClass
        ' CStr follows the current culture, so the comma is replaced to keep the number valid in
        ' the SQL text.
        strSQL = "UPDATE tblZeit SET netto = " & Replace(CStr(PenaltyZeit), ",", ".") & ", ergcode = 0 WHERE teilnehmer = " & id.ToString & " AND durchgang = " & Durchgang.ToString
        cmd = New OleDb.OleDbCommand(strSQL, conOfClass)
        cmd.ExecuteNonQuery()

        If Durchgang = 1 Then
            strSQL = "UPDATE tblTeilnehmer SET Zeit1 = " & Replace(CStr(Math.Round(86400 * PenaltyZeit, 2)), ",", ".") & ", DG1PenaltyBemerkung = '" & PenaltyBemerkung & "' WHERE id = " & id.ToString
        ElseIf Durchgang = 2 Then
            strSQL = "UPDATE tblTeilnehmer SET Zeit2 = " & Replace(CStr(Math.Round(86400 * PenaltyZeit, 2)), ",", ".") & ", DG2PenaltyBemerkung = '" & PenaltyBemerkung & "' WHERE id = " & id.ToString
        End If
        cmd = New OleDb.OleDbCommand(strSQL, conOfClass)
        cmd.ExecuteNonQuery()

        ' Run 1 makes the total equal to Zeit1. Run 2 adds Zeit1 and Zeit2 as they stand in the
        ' row, both already in seconds.
        If Durchgang = 1 Then
            strSQL = "UPDATE tblTeilnehmer SET ZeitGesamt = Zeit1 WHERE id = " & id.ToString
        ElseIf Durchgang = 2 Then
            strSQL = "UPDATE tblTeilnehmer SET ZeitGesamt = Zeit1 + Zeit2 WHERE id = " & id.ToString
        End If
        cmd = New OleDb.OleDbCommand(strSQL, conOfClass)
        cmd.ExecuteNonQuery()

    End Sub

    ''' <summary>
    ''' Penaltyzeit in DSVAlpin eintragen
    ''' </summary>
    ''' <param name="id">ID des Racers</param>
    ''' <param name="PenaltyZeit">Penaltyzeit</param>
    ''' <param name="Durchgang">DG1 oder DG2</param>
    Private Sub PenaltyzeitInDSVAlpinEintragen(ByVal id As Integer, ByVal Disziplin As Integer, ByVal PenaltyZeit As Double, ByVal Durchgang As Integer)

        ' Applies the same raw PenaltyZeit and ergcode 0 to the DSVAlpin tblZeit over its own
        ' connection, narrowed by discipline as well as by racer and run.
        Dim cmd As New OleDb.OleDbCommand
        Dim connect1 As New OleDb.OleDbConnection
        Dim strSQL As String
        connect1.ConnectionString = CStr(My.Settings("DSVAlpinConnectionString"))
        connect1.Open()
        cmd.Connection = connect1

        strSQL = "UPDATE tblZeit SET netto = " & Replace(CStr(PenaltyZeit), ",", ".") & ", ergcode = 0 WHERE teilnehmer = " & id.ToString & " AND disziplin = " & Disziplin.ToString & " AND durchgang = " & Durchgang.ToString
        cmd = New OleDb.OleDbCommand(strSQL, connect1)
        cmd.ExecuteNonQuery()


        connect1.Close()

    End Sub

#End Region

#Region "Signatur"

    ''' <summary>
    ''' Schreibt die Signatur als Zeichenkette
    ''' </summary>
    Public Sub SignaturEintragen(ByVal PfadDSVAlpin As String, ByVal Signatur As String)
        ' Stores the text on every tblBewerb row of the file at PfadDSVAlpin, since the UPDATE has
        ' no WHERE. If the file lacks the column, it is added first.
        Dim connect1 As New OleDb.OleDbConnection
        Dim command1 As New OleDb.OleDbCommand
        Dim strSQL As String

        connect1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PfadDSVAlpin
        connect1.Open()
        Dim datenbank As New DRALEVIK.DB

        'Spalte vorhanden oder install
        If datenbank.DoesFieldExist("tblBewerb", "DralevikSignatur", connect1.ConnectionString) = False Then
            ' LONGTEXT is a memo column in Access, so a signature longer than 255 characters fits.
            strSQL = "ALTER TABLE tblBewerb ADD COLUMN DralevikSignatur LONGTEXT"
            command1 = New OleDb.OleDbCommand(strSQL, connect1)
            command1.ExecuteNonQuery()
        End If

        'Signatur eintragen
        strSQL = "UPDATE tblBewerb SET DralevikSignatur = ?"
        command1 = New OleDb.OleDbCommand(strSQL, connect1)
        ' The parameter is typed LongVarWChar to match that memo column; a Nothing signature is
        ' written as empty text.
        command1.Parameters.Add("@Signatur", OleDb.OleDbType.LongVarWChar).Value = If(Signatur, String.Empty)
        command1.ExecuteNonQuery()

        datenbank = Nothing
        connect1.Close()

    End Sub

#End Region

#Region "Kopien der Bewerbsdatei"

    ''' <summary>
    ''' Pfad der ältesten Kopie der Bewerbsdatei, die "Penaltyzeiten in DSVAlpin eintragen" neben
    ''' der Bewerbsdatei angelegt hat (Name_yyyyMMdd_HHmmss.Erweiterung); leer, wenn es keine gibt.
    ''' </summary>
    Public Function PfadMDBVorUpdate1(ByVal Bewerbsnummer As String) As String
        ' Index 0 of the sorted list is the oldest copy; the argument plays no part in the search.
        Return PfadMDBVorUpdate(0)
    End Function

    ''' <summary>
    ''' Pfad der zweitältesten Kopie der Bewerbsdatei; leer, wenn es keine gibt.
    ''' </summary>
    Public Function PfadMDBVorUpdate2(ByVal Bewerbsnummer As String) As String
        ' Index 1 of the sorted list is the second oldest copy.
        Return PfadMDBVorUpdate(1)
    End Function

    ''' <summary>
    ''' Sucht die Kopien der geöffneten Bewerbsdatei und liefert die Kopie an der Stelle Index
    ''' (älteste zuerst, der Zeitstempel im Namen sortiert sie).
    ''' </summary>
    Private Function PfadMDBVorUpdate(ByVal Index As Integer) As String
        ' Lists the files next to the open competition file whose name is its own name plus an
        ' underscore, eight digits, an underscore and six digits. Sorts them and returns the one
        ' at Index, or empty text when the path is unset, the file is missing or Index is past the
        ' end.
        Dim sPfad As String = Hauptmenue.BewerbsdateiPfad
        Dim sKopf As String
        Dim sErweiterung As String
        Dim Kopien As New List(Of String)

        If String.IsNullOrEmpty(sPfad) OrElse Not IO.File.Exists(sPfad) Then
            Return String.Empty
        End If

        sErweiterung = IO.Path.GetExtension(sPfad)
        sKopf = IO.Path.GetFileNameWithoutExtension(sPfad)

        ' The wildcard also admits names such as Bewerb_alt.mdb; the regex on the next line
        ' narrows them to the exact stamp form.
        For Each sDatei As String In IO.Directory.GetFiles(IO.Path.GetDirectoryName(IO.Path.GetFullPath(sPfad)), sKopf & "_*" & sErweiterung)
            ' Regex.Escape keeps dots or brackets in the file name literal, and the anchors reject
            ' longer names that merely start with the stamp.
            If Text.RegularExpressions.Regex.IsMatch(IO.Path.GetFileNameWithoutExtension(sDatei), "^" & Text.RegularExpressions.Regex.Escape(sKopf) & "_\d{8}_\d{6}$") Then
                Kopien.Add(sDatei)
            End If
        Next
        ' The stamp has fixed width, with digits running from year to second, so ordinal text
        ' order is time order and index 0 is the oldest copy.
        Kopien.Sort(StringComparer.Ordinal)

        If Index < Kopien.Count Then
            Return Kopien(Index)
        End If
        Return String.Empty
    End Function

#End Region

End Class
