' Copies the results of one chosen discipline from the DSVAlpin database into the Dralevik
' database and its race header table. On load, the combo box is filled with the names of active
' disciplines. The click handler maps the chosen name back to its dtyp and stores it in
' Hauptmenue.DSVAlpinDisziplinTyp, which every later query reads, so that lookup must come first.
' ImportiereBewerbsdaten then writes a row in DSVAlpinBewerbsdaten from tblbewerb, tbldisziplin,
' tblListenkopf and tblZeit, and signals success through the BewerbsdatenImportiert field. Only on
' success does a DSVAlpin object delete old data, import the results and prepare the times, in
' that order.
Imports System.Data.OleDb

Public Class DSVAlpin_ResultateImportieren

    ''' <summary>
    ''' Set to False at the start of ImportiereBewerbsdaten and to True only as its last step. That
    ''' method catches its own exceptions, so this field is the click handler's only way to know
    ''' whether to go on to the deletion.
    ''' </summary>
    Private BewerbsdatenImportiert As Boolean

    ''' <summary>
    ''' The progress bar stays hidden until an import starts. The button is enabled again here
    ''' because the click handler disables it while it runs.
    ''' </summary>
    Private Sub DSVAlpinResultateImportieren_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Button_ResultateImportieren.Enabled = True
        ProgressBar1.Visible = False
        Combobox_Disziplin_Fuellen()
    End Sub

    ''' <summary>
    ''' Only dname is added to the list, although the query also returns dtyp, durchgaenge and
    ''' bewerbsnummer. The click handler therefore has to look dtyp up again by name. aktiv = -1
    ''' matches rows whose flag holds -1, the numeric form of True in VB and Jet.
    ''' </summary>
    Private Sub Combobox_Disziplin_Fuellen()
        Dim Connection As New OleDbConnection
        Dim Command As New OleDbCommand
        Dim Reader As OleDbDataReader

        ' The setting is read by name from My.Settings, so the source database can be changed
        ' without touching code.
        Connection.ConnectionString = My.Settings("DSVAlpinConnectionString")
        Command.Connection = Connection
        Command.CommandText = "SELECT tblDisziplin.dtyp, tblDisziplinTypen.dname, tblDisziplin.durchgaenge, tblDisziplin.bewerbsnummer FROM tblDisziplin INNER JOIN tblDisziplinTypen ON tblDisziplinTypen.dtyp = tblDisziplin.dtyp WHERE tblDisziplin.aktiv = -1 ORDER BY tblDisziplin.dtyp"
        Try
            Connection.Open()
            Reader = Command.ExecuteReader

            ' Clearing first keeps a repeated fill from listing the same discipline twice.
            ComboBox_Disziplinname.Items.Clear()
            While Reader.Read
                ComboBox_Disziplinname.Items.Add(Reader.Item("dname"))
            End While
            Reader.Close()

            Connection.Close()
        Catch ex As Exception
            ' On any error the list stays empty or partly filled, the message is traced and shown,
            ' and the form still opens with the placeholder text.
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            ' Runs whether or not Open succeeded, so the connection is released on every path.
            If Connection IsNot Nothing Then
                Connection.Dispose()
            End If
        End Try
        ' This exact placeholder text is what the click handler compares against to detect that
        ' nothing was chosen, so both strings must stay identical.
        ComboBox_Disziplinname.Text = "Disziplin wählen"

    End Sub

    ''' <summary>
    ''' Runs the import as a fixed chain: dtyp lookup, race header data, menu refresh, deletion,
    ''' result import, time preparation. It advances the progress bar one step after each stage and
    ''' returns early, with the button re-enabled, if either of the first two stages fails.
    ''' </summary>
    Private Sub Button_ResultateImportieren_Click(sender As Object, e As EventArgs) Handles Button_ResultateImportieren.Click
        Dim Connection As New OleDbConnection
        Dim Command As New OleDbCommand
        Dim Reader As OleDbDataReader
        Dim Disziplinname As String
        Dim DSVAlp As DSVAlpin

        ' With the placeholder still showing, the click does nothing at all.
        If ComboBox_Disziplinname.Text = "Disziplin wählen" Then
        Else
            ' The warning is about the later DatenLoeschen call. Answering No leaves every table
            ' and the UI untouched.
            If MsgBox("Alle bereits importierten Resultate werden gelöscht!" & System.Environment.NewLine _
                    & "Möchtest Du fortfahren?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
            '---- Zuerst den Fortschrittsbalken einrichten
            Button_ResultateImportieren.Enabled = False
            ' Maximum 5 matches the five checkpoints set below: 1 after the dtyp lookup, 2 after
            ' the header data, 3 after deletion, 4 after the result import, 5 after time
            ' preparation.
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 5
            ProgressBar1.Value = 0
            ProgressBar1.Step = 1
            '
            '---- Ermitteln des gewählten Disziplinnamens
            Disziplinname = ComboBox_Disziplinname.Text
            ' The name is kept in Hauptmenue for use outside this form. The dtyp found next is
            ' stored beside it.
            Hauptmenue.DSVAlpinDisziplinName = Disziplinname
            '
            '---- Herausfinden, welche Disziplintyp zu dieser Disziplin gehört, 
            '     indem in der Tabelle tblDisziplinTypen 
            '     der Disziplintext nach tblDisziplinTypen.dtyp abgefragt wird
            Connection.ConnectionString = My.Settings("DSVAlpinConnectionString")
            Command.Connection = Connection
            ' OleDb binds ? placeholders by position, so the name "dname" given to AddWithValue is
            ' only a label. The order of added parameters is what counts.
            Command.CommandText = "SELECT dtyp FROM tblDisziplinTypen WHERE dname = ?"
            Command.Parameters.AddWithValue("dname", Disziplinname)
            Try
                Connection.Open()
                Reader = Command.ExecuteReader
                Reader.Read()
                ' The result of Read is not checked. If no dtyp matches, Item throws, the catch
                ' shows the message, and the import stops there.
                Hauptmenue.DSVAlpinDisziplinTyp = Reader.Item("dtyp")
                ' The reader must be closed before the connection is closed and disposed in
                ' Finally.
                Reader.Close()
                Connection.Close()

            Catch ex As Exception
                Trace.TraceInformation(ex.Message)
                Trace.Flush()
                MsgBox(ex.Message)
                ' Restores the button and hides the bar, so the user can pick again and retry
                ' without reopening the form.
                Button_ResultateImportieren.Enabled = True
                ProgressBar1.Visible = False
                Exit Sub
            Finally
                If Connection IsNot Nothing Then
                    Connection.Dispose()
                End If
            End Try
            '
            '---- Fortschritt anzeigen
            ProgressBar1.Value = 1
            '
            '---- Alle Bewerbsdaten zunächst in die Bewerbsdatentabelle 
            '     aus der Listenkopf übertragen
            Call ImportiereBewerbsdaten()
            ' ImportiereBewerbsdaten has already shown its own error message, so this branch only
            ' resets the UI and stops before any data is deleted.
            If Not BewerbsdatenImportiert Then
                Button_ResultateImportieren.Enabled = True
                ProgressBar1.Visible = False
                Exit Sub
            End If
            '
            '---- Die Labels in der Benutzeroberfläche auffrischen 
            '     Nach der Eingabe des Bewerbsbezeichnung durch den Importmodul ist jetzt der Wert vorhanden
            '
            Hauptmenue.InfofelderAktualisieren()
            ' Hauptmenue reads the values that ImportiereBewerbsdaten stored in its properties
            ' (Bewerbsnummer, Bewerbsbezeichnung, Durchgaenge, Auswertung, Timing), so this
            ' refresh must follow that call.
            Hauptmenue.MenueAktualisieren()
            '
            '---- Fortschritt anzeigen
            ProgressBar1.Value = 2
            '
            '---- Bisher importierte Daten löschen
            DSVAlp = New DSVAlpin
            ' The DSVAlp calls run outside any Try in this handler. An exception from them leaves
            ' the handler without the success message and without closing the form. DatenLoeschen
            ' runs before ResultateImportieren so that the new results replace the old ones.
            DSVAlp.DatenLoeschen()
            '
            '---- Anzeige im Fortschrittsbalken CLEAR
            ProgressBar1.Value = 3
            '
            '---- Resultate der gewählten Disziplin aus dem DSVAlpin-Datenbestand importieren
            DSVAlp.ResultateImportieren(Hauptmenue.DSVAlpinDisziplinTyp)
            '
            '---- Anzeige im Fortschrittsbalken ZEIT
            ProgressBar1.Value = 4
            '
            '---- Die importierten Zeiten aufbereiten
            DSVAlp.ZeitenAufbereiten()
            '
            '---- Anzeige im Fortschrittsbalken FERTIG
            ProgressBar1.Value = 5
            '
            DSVAlp = Nothing
            ' This message appears whenever the steps return. Errors inside ImportiereBewerbsdaten
            ' and the dtyp lookup are shown there and stop the sequence before any deletion.
            MsgBox("Die Resultate der Disziplin wurden erfolgreich importiert!")

            '---- Nach Import Fenster schließen und wieder ins Hauptmenue zurückkehren
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Builds or refreshes the DSVAlpinBewerbsdaten row keyed by RennNr (the tbldisziplin
    ''' bewerbsnummer) and Saison (Hauptmenue.DSVAlpinSaison). It reads location, discipline data,
    ''' Listenkopf entries, entrant counts and best times from DSVAlpin, then sends one UPDATE that
    ''' always runs and a second one only when the row was just inserted. Any exception ends the
    ''' whole method with BewerbsdatenImportiert still False.
    ''' </summary>
    Private Sub ImportiereBewerbsdaten()
        Dim RSConnection As New OleDbConnection
        Dim RSCommand As New OleDbCommand
        Dim ALConnection As New OleDbConnection
        Dim ALCommand As New OleDbCommand
        ' DSVAlpinReader is only ever opened on ALCommand, so it reads the Dralevik table, not
        ' DSVAlpin.
        Dim DSVAlpinReader As OleDbDataReader
        Dim DraleVikReader As OleDbDataReader
        Dim Datum_Rangliste As Date
        Dim Disziplin As String
        Dim AnzahlDG As Integer
        Dim AnzahlTeilnehmer As Integer
        Dim AnzahlTanA1DG As Integer
        Dim AnzahlTGew As Integer
        Dim EDVKampfrichterName As String, EDVKampfrichterLV As String, EDVKampfrichter_VereinVerband As String
        Dim Organisator_Name As String, Organisator_Lv As String
        Dim Schiedsrichter_Name As String, Schiedsrichter_VereinVerband As String
        Dim Rennleiter_Name As String, Rennleiter_VereinVerband As String
        Dim Startrichter_Name As String, Startrichter_VereinVerband As String
        Dim Zielrichter_Name As String, Zielrichter_VereinVerband As String
        Dim V_Organisationsleiter_Name As String
        Dim V_Org_Auslosung As String, V_Org_medLeiter As String, V_Org_Siegerehrung As String
        Dim Trainervertreter_Name As String, Trainervertreter_VereinVerband As String
        Dim Torrichter_Name As String
        Dim Kabelverbindung As Boolean, Einschaltzeit As String
        Dim Timing_Plan_Sonstige_DG1 As String
        Dim DSVPunkteberechnug As Boolean
        Dim FISHomologiert As Boolean
        Dim Schneeverhaeltnisse As String, Wetter As String
        Dim TemperaturStart As String, TemperaturZiel As String
        Dim Unfaelle As String, Proteste As String, SanktionenGegenLaeufer As String
        Dim UnterstuetzungDerJury As String
        Dim DG1_Kurssetzer_name As String, DG1_Kurssetzer_Verband As String
        Dim DG1_Streckenlaenge As String
        Dim HMStart_DG1 As String, HMZiel_DG1 As String, Hoehendifferenz_DG1 As String
        Dim DG1_AnzTore As String, DG1_AnzRichtAend As String
        Dim DG1_Startzeit As String
        Dim Bestzeit1DGString As String, Bestzeit2DGString As String
        Dim DG2_Kurssetzer_name As String, DG2_Kurssetzer_Verband As String
        Dim DG2_Streckenlaenge As String
        Dim HMStart_DG2 As String, HMZiel_DG2 As String, Hoehendifferenz_DG2 As String
        Dim DG2_AnzTore As String, DG2_AnzRichtAend As String
        Dim DG2_Startzeit As String
        Dim Rettungsdienst_ausreichend As Boolean, Zielraum_geeignet As Boolean
        Dim ZeitmesssystemProbleme As String
        Dim SpezielleGefahren As String
        Dim StangenUndFlaggen As String
        Dim Streckenverbessung_durch_Jury As String
        Dim Bemerkung1 As String, Bemerkung2 As String, Bemerkung3 As String
        Dim Aussteller_Name As String
        Dim Aussteller_Telefon As String
        Dim Aussteller_EMail As String
        Dim Rennbezeichnung As String
        Dim Bewerbsnummer_tblDisziplin As String
        ' BM_LiftStart holds the SQL text for each statement sent to Dralevik in turn: the
        ' existence check, the INSERT and both UPDATEs.
        Dim BM_LiftStart As String
        Dim ImportierterBewerb As String
        Dim RennstreckeName As String
        '---- Testen, und falls noch nicht angelegt, 
        '     in der DRALEVIK Datenbank in Tabelle DSVAlpinBewerbsdaten einen neuen Bewerb anlegen
        '---- Der Befehl CommandText weist dem Command ein SQL-Statement zu. 
        '     Das ist der String, der direkt an die Datenbank gesendet wird.
        Dim IstBereitsImportiert As Boolean
        '
        '==================================================================================================
        '     Die Daten aus DSVAlpin-Listenkopf nach DSVAlpinBewerbsdaten kopieren
        '==================================================================================================

        RSConnection.ConnectionString = My.Settings("DSVAlpinConnectionString")
        ' The two connections point at two different databases through two separately named
        ' settings.
        ALConnection.ConnectionString = My.Settings("DralevikConnectionString")

        'Den Befehl dem Connection zuordnen
        RSCommand.Connection = RSConnection
        ALCommand.Connection = ALConnection

        ' Reset before the Try, so a failure anywhere inside leaves the caller seeing False.
        BewerbsdatenImportiert = False
        Try
            ALConnection.Open()
            ' Both databases stay open together. ALConnection is the Dralevik target and
            ' RSConnection is the DSVAlpin source.
            RSConnection.Open()

            '------------------------------------------------------------------------------------------
            '-- Ort zusammensetzen und dafür aus tblbewerb nach Ort und Nation abfragen 
            '   Anzeige als Ort mit der Nation in Klammern im Bewerbsdatenformular
            '------------------------------------------------------------------------------------------
            '
            RSCommand.CommandText = "SELECT ort, nation FROM tblbewerb"
            ' DraleVikReader reads from the DSVAlpin source through RSCommand, despite its name.
            ' Only the first tblbewerb row is used. For example, ort "Oberstdorf" and nation "GER"
            ' give "Oberstdorf(GER)" with no space.
            DraleVikReader = RSCommand.ExecuteReader()
            If DraleVikReader.Read Then
                ImportierterBewerb = DraleVikReader.Item("ort") + "(" & DraleVikReader.Item("nation") & ")"
            Else
                ' With no tblbewerb row, RennstreckeOrt is later written as an empty string.
                ImportierterBewerb = String.Empty
            End If
            DraleVikReader.Close()

            '------------------------------------------------------------------------------------------
            '-- Von Rennname abgekoppelte Variable für Bewerbsnummer
            '   tblDisziplin für diese DNr abfragen und Daten holen
            '------------------------------------------------------------------------------------------

            Bewerbsnummer_tblDisziplin = String.Empty
            Rennbezeichnung = String.Empty
            ' dtyp is concatenated as a bare number, so it must be numeric. Only the first
            ' matching row is read. With no row, Datum_Rangliste keeps the default Date,
            ' Rennbezeichnung and Bewerbsnummer_tblDisziplin stay empty, AnzahlDG stays 0, and the
            ' Hauptmenue properties keep their previous values.
            RSCommand.CommandText = "SELECT datum_rangliste, bewerbsbezeichnung, bewerbsnummer, durchgaenge FROM tbldisziplin" &
                                " WHERE dtyp = " & Hauptmenue.DSVAlpinDisziplinTyp
            DraleVikReader = RSCommand.ExecuteReader()
            If DraleVikReader.Read Then
                Datum_Rangliste = DraleVikReader.Item("datum_rangliste")
                Rennbezeichnung = DraleVikReader.Item("bewerbsbezeichnung")
                Bewerbsnummer_tblDisziplin = DraleVikReader.Item("bewerbsnummer")
                ' AnzahlDG later selects the run whose classified entrants are counted. For
                ' example, 2 runs means run 2 is counted.
                AnzahlDG = DraleVikReader.Item("durchgaenge")
                ' Hauptmenue gets these values here so the refresh in the click handler can show
                ' them.
                Hauptmenue.DSVAlpinDisziplinBewerbsnummer = Bewerbsnummer_tblDisziplin
                Hauptmenue.DSVAlpinDisziplinBewerbsbezeichnung = Rennbezeichnung
                Hauptmenue.DSVAlpinDisziplinAnzahlDurchgaenge = AnzahlDG
            End If
            DraleVikReader.Close()
            '------------------------------------------------------------------------------------------
            '-- Feststellen, ob Bewerb schon in DSVAlpinBewerbsdaten importiert ist
            '------------------------------------------------------------------------------------------
            '
            BM_LiftStart = "SELECT RennNr, Saison FROM DSVAlpinBewerbsdaten WHERE RennNr = '" & SqlText(Bewerbsnummer_tblDisziplin) & "' AND Saison = " & Hauptmenue.DSVAlpinSaison.ToString
            '
            ALCommand.CommandText = BM_LiftStart
            ' The row is looked up by both key parts. If it is missing, a row holding only RennNr
            ' and Saison is inserted, so both UPDATEs below have a row to change.
            DSVAlpinReader = ALCommand.ExecuteReader
            If Not DSVAlpinReader.Read Then
                IstBereitsImportiert = False
                BM_LiftStart = "INSERT INTO DSVAlpinBewerbsdaten (RennNr, Saison) VALUES ('" & SqlText(Bewerbsnummer_tblDisziplin) & "', " & Hauptmenue.DSVAlpinSaison.ToString & ")"
                ' A new command object is created for the INSERT on the same open Dralevik
                ' connection. ALCommand keeps pointing at it for later reuse.
                ALCommand = New OleDbCommand(BM_LiftStart, ALConnection)
                ALCommand.ExecuteNonQuery()
            Else
                ' IstBereitsImportiert decides whether the second UPDATE runs. On a re-import it
                ' is True and that UPDATE is skipped.
                IstBereitsImportiert = True
            End If
            DSVAlpinReader.Close()
            '
            '---- Initialisierung aller Daten, die auf alle Fälle auch bei noch nicht vorhandenen
            '     Listenkopfdaten gesetzt werden müssen
            '
            Organisator_Lv = String.Empty
            EDVKampfrichter_VereinVerband = String.Empty
            Startrichter_Name = String.Empty
            Startrichter_VereinVerband = String.Empty
            Zielrichter_Name = String.Empty
            Zielrichter_VereinVerband = String.Empty
            V_Org_Auslosung = String.Empty
            V_Org_medLeiter = String.Empty
            V_Org_Siegerehrung = String.Empty
            Torrichter_Name = String.Empty
            V_Organisationsleiter_Name = String.Empty
            ' Only DSVPunkteberechnug and Rettungsdienst_ausreichend default to True. The other
            ' flags default to False, and every text field defaults to empty.
            DSVPunkteberechnug = True
            Kabelverbindung = False
            Einschaltzeit = String.Empty
            Zielraum_geeignet = False
            Timing_Plan_Sonstige_DG1 = String.Empty
            ZeitmesssystemProbleme = String.Empty
            FISHomologiert = False
            DG1_Streckenlaenge = String.Empty
            DG2_Streckenlaenge = String.Empty
            SpezielleGefahren = String.Empty
            StangenUndFlaggen = String.Empty
            Streckenverbessung_durch_Jury = String.Empty
            Rettungsdienst_ausreichend = True
            Unfaelle = String.Empty
            Proteste = String.Empty
            SanktionenGegenLaeufer = String.Empty
            UnterstuetzungDerJury = String.Empty
            Bemerkung1 = String.Empty
            Bemerkung2 = String.Empty
            Bemerkung3 = String.Empty
            Aussteller_Name = String.Empty
            Aussteller_Telefon = String.Empty
            Aussteller_EMail = String.Empty

            '------------------------------------------------------------------------------------------
            '-- Import aller Auswertungsdaten aus dem DSVAlpin-Listenkopf 
            '------------------------------------------------------------------------------------------

            EDVKampfrichterName = ValueFromListenkopf(0)
            ' This value is later written to the Zeitmessgeraet column and to
            ' Hauptmenue.DSVAlpinDisziplinTiming.
            EDVKampfrichterLV = ValueFromListenkopf(1)
            Organisator_Name = ValueFromListenkopf(2)
            Schiedsrichter_Name = ValueFromListenkopf(3)
            Schiedsrichter_VereinVerband = ValueFromListenkopf(4)
            Rennleiter_Name = ValueFromListenkopf(5)
            Rennleiter_VereinVerband = ValueFromListenkopf(6)
            Trainervertreter_Name = ValueFromListenkopf(7)
            Trainervertreter_VereinVerband = ValueFromListenkopf(8)

            ' The ids read are 0–8, 15–18, 21–22 and 29–46 (skipping 34–39), plus 94. Ids between
            ' these are not read here.
            RennstreckeName = ValueFromListenkopf(15)
            HMStart_DG1 = ValueFromListenkopf(16)
            HMZiel_DG1 = ValueFromListenkopf(17)
            Hoehendifferenz_DG1 = ValueFromListenkopf(18)
            DG1_Kurssetzer_name = ValueFromListenkopf(21)
            DG1_Kurssetzer_Verband = ValueFromListenkopf(22)
            DG1_AnzTore = ValueFromListenkopf(29)
            DG1_AnzRichtAend = ValueFromListenkopf(30)
            DG1_Startzeit = ValueFromListenkopf(31)

            DG2_Kurssetzer_name = ValueFromListenkopf(32)
            DG2_Kurssetzer_Verband = ValueFromListenkopf(33)

            DG2_AnzTore = ValueFromListenkopf(40)
            DG2_AnzRichtAend = ValueFromListenkopf(41)
            DG2_Startzeit = ValueFromListenkopf(42)

            Wetter = ValueFromListenkopf(43)
            Schneeverhaeltnisse = ValueFromListenkopf(44)
            TemperaturStart = ValueFromListenkopf(45)
            TemperaturZiel = ValueFromListenkopf(46)
            Disziplin = ValueFromListenkopf(94)

            ' No Listenkopf ids are read for the second run's altitudes, so run 2 gets the same
            ' start, finish and difference values as run 1.
            HMStart_DG2 = HMStart_DG1
            HMZiel_DG2 = HMZiel_DG1
            Hoehendifferenz_DG2 = Hoehendifferenz_DG1

            '---- Anzahl Teilnehmer feststellen

            RSCommand.CommandText = "SELECT COUNT(*) AS AnzahlTeilnehmer FROM tblZeit" & _
                                    " WHERE disziplin = " & Hauptmenue.DSVAlpinDisziplinTyp & _
                                    " AND durchgang = 1"
            ' COUNT(*) always returns one row, so the Else branch is only a fallback. Each
            ' first-run row in tblZeit for this discipline counts as one entrant.
            DraleVikReader = RSCommand.ExecuteReader()
            If DraleVikReader.Read Then
                AnzahlTeilnehmer = DraleVikReader.Item("AnzahlTeilnehmer")
            Else
                AnzahlTeilnehmer = 0
            End If
            DraleVikReader.Close()
            '
            '---- Anzahl Teilnehmer nicht am Start 1DG feststellen

            RSCommand.CommandText = "SELECT COUNT(*) AS AnzahlTeilnehmerNichtAmStart1DG FROM tblZeit" & _
                                    " WHERE disziplin = " & Hauptmenue.DSVAlpinDisziplinTyp & _
                                    " AND durchgang = 1" & _
                                    " AND ergcode = 1"
            ' Counts first-run rows with ergcode 1, which the alias and the target column treat as
            ' not started.
            DraleVikReader = RSCommand.ExecuteReader()
            If DraleVikReader.Read Then
                AnzahlTanA1DG = DraleVikReader.Item("AnzahlTeilnehmerNichtAmStart1DG")
            Else
                AnzahlTanA1DG = 0
            End If
            DraleVikReader.Close()
            '
            '---- Anzahl Teilnehmer gewertet feststellen

            RSCommand.CommandText = "SELECT COUNT(*) AS AnzahlTeilnehmerGewertet FROM tblZeit" & _
                                    " WHERE disziplin = " & Hauptmenue.DSVAlpinDisziplinTyp & _
                                    " AND durchgang = " & AnzahlDG & _
                                    " AND ergcode = 0"
            ' Counts rows with ergcode 0 in the last run, given by AnzahlDG. With 2 runs this
            ' counts ergcode-0 rows of run 2. If no tbldisziplin row was found, AnzahlDG is 0 and
            ' the filter is durchgang = 0.
            DraleVikReader = RSCommand.ExecuteReader()
            If DraleVikReader.Read Then
                AnzahlTGew = DraleVikReader.Item("AnzahlTeilnehmerGewertet")
            Else
                AnzahlTGew = 0
            End If
            DraleVikReader.Close()
            '
            '---- Bestzeit 1. DG feststellen 

            RSCommand.CommandText = "SELECT TOP 1 netto AS Bestzeit FROM tblZeit" & _
                                    " WHERE disziplin = " & Hauptmenue.DSVAlpinDisziplinTyp & _
                                    " AND durchgang = 1" & _
                                    " AND ergcode = 0" & _
                                    " ORDER BY netto"
            ' Ascending order with TOP 1 gives the smallest netto among ergcode-0 rows of run 1.
            ' Multiplying by 86400 treats netto as a fraction of a day and turns it into seconds:
            ' for example, 0.000625 × 86400 = 54. ToString uses the current culture, so the
            ' decimal separator follows the system settings.
            DraleVikReader = RSCommand.ExecuteReader()
            If DraleVikReader.Read Then
                Bestzeit1DGString = (86400 * DraleVikReader.Item("Bestzeit")).ToString
            Else
                Bestzeit1DGString = String.Empty
            End If
            DraleVikReader.Close()
            '
            '---- Bestzeit 2. DG feststellen 

            RSCommand.CommandText = "SELECT TOP 1 netto AS Bestzeit FROM tblZeit" & _
                                    " WHERE disziplin = " & Hauptmenue.DSVAlpinDisziplinTyp & _
                                    " AND durchgang = 2" & _
                                    " AND ergcode = 0" & _
                                    " ORDER BY netto"
            ' Same calculation for run 2. A discipline without a second run gives an empty
            ' DG2Bestzeit.
            DraleVikReader = RSCommand.ExecuteReader()
            If DraleVikReader.Read Then
                Bestzeit2DGString = (86400 * DraleVikReader.Item("Bestzeit")).ToString
            Else
                Bestzeit2DGString = String.Empty
            End If
            DraleVikReader.Close()

            '-----------------------------------------------------------------------------------------------
            '---- Die bekannten Daten für bm überschreiben oder eintragen
            '---------------------------------------------------------------------
            BM_LiftStart = "UPDATE DSVAlpinBewerbsdaten SET Datum                            = '" & Datum_Rangliste & "'" &
                            ", Veranstaltung                    = '" & SqlText(Rennbezeichnung) & "'" &
                            ", OrganisatorName                  = '" & SqlText(Organisator_Name) & "'" &
                            ", Disziplin                        = '" & SqlText(Disziplin) & "'" &
                            ", SchiedsrichterName               = '" & SqlText(Schiedsrichter_Name) & "'" &
                            ", SchiedsrichterVereinVerband      = '" & SqlText(Schiedsrichter_VereinVerband) & "'" &
                            ", RennleiterName                   = '" & SqlText(Rennleiter_Name) & "'" &
                            ", RennleiterVereinVerband          = '" & SqlText(Rennleiter_VereinVerband) & "'" &
                            ", TrainervertreterName             = '" & SqlText(Trainervertreter_Name) & "'" &
                            ", TrainervertreterVereinVerband    = '" & SqlText(Trainervertreter_VereinVerband) & "'" &
                            ", EDVKampfrichterName              = '" & SqlText(EDVKampfrichterName) & "'" &
                            ", RennstreckeName                  = '" & SqlText(RennstreckeName) & "'" &
                            ", Zeitmessgeraet                   = '" & SqlText(EDVKampfrichterLV) & "'" &
                            ", RennstreckeOrt                   = '" & SqlText(ImportierterBewerb) & "'" &
                            ", Schneeverhaeltnisse              = '" & SqlText(Schneeverhaeltnisse) & "'" &
                            ", WitterungUndSicht                = '" & SqlText(Wetter) & "'" &
                            ", TemperaturStart                  = '" & SqlText(TemperaturStart) & "'" &
                            ", TemperaturZiel                   = '" & SqlText(TemperaturZiel) & "'" &
                            ", DG1KurssetzerName                = '" & SqlText(DG1_Kurssetzer_name) & "'" &
                            ", DG1KurssetzerVereinVerband       = '" & SqlText(DG1_Kurssetzer_Verband) & "'" &
                            ", DG1Streckenlaenge                = '" & SqlText(DG1_Streckenlaenge) & "'" &
                            ", DG1HMStart                       = '" & SqlText(HMStart_DG1) & "'" &
                            ", DG1HMZiel                        = '" & SqlText(HMZiel_DG1) & "'" &
                            ", DG1Hoehendifferenz               = '" & SqlText(Hoehendifferenz_DG1) & "'" &
                            ", DG1AnzahlTore                    = '" & SqlText(DG1_AnzTore) & "'" &
                            ", DG1AnzahlRichtungsaenderungen    = '" & SqlText(DG1_AnzRichtAend) & "'" &
                            ", DG1Startzeit                     = '" & SqlText(DG1_Startzeit) & "'" &
                            ", DG2KurssetzerName                = '" & SqlText(DG2_Kurssetzer_name) & "'" &
                            ", DG2KurssetzerVereinVerband       = '" & SqlText(DG2_Kurssetzer_Verband) & "'" &
                            ", DG2Streckenlaenge                = '" & SqlText(DG2_Streckenlaenge) & "'" &
                            ", DG2HMStart                       = '" & SqlText(HMStart_DG2) & "'" &
                            ", DG2HMZiel                        = '" & SqlText(HMZiel_DG2) & "'" &
                            ", DG2Hoehendifferenz               = '" & SqlText(Hoehendifferenz_DG2) & "'" &
                            ", DG2AnzahlTore                    = '" & SqlText(DG2_AnzTore) & "'" &
                            ", DG2AnzahlRichtungsaenderungen    = '" & SqlText(DG2_AnzRichtAend) & "'" &
                            ", DG2Startzeit                     = '" & SqlText(DG2_Startzeit) & "'" &
                            ", AnzahlTeilnehmer                 = " & AnzahlTeilnehmer &
                            ", AnzahlTeilnehmerNichtAmStart1DG  = " & AnzahlTanA1DG &
                            ", AnzahlTeilnehmerGewertet         = " & AnzahlTGew &
                            ", DG1Bestzeit                      = '" & SqlText(Bestzeit1DGString) & "'" &
                            ", DG2Bestzeit                      = '" & SqlText(Bestzeit2DGString) & "'" &
                            " WHERE (Saison = " & Hauptmenue.DSVAlpinSaison.ToString & " AND RennNr = '" & SqlText(Bewerbsnummer_tblDisziplin) & "')"

            ' This UPDATE runs on every import, so a re-import overwrites all Listenkopf-derived
            ' fields, counts and best times with the current DSVAlpin values. Datum_Rangliste
            ' enters the SQL through its string form in the current culture.
            ALCommand = New OleDbCommand(BM_LiftStart, ALConnection)
            ALCommand.ExecuteNonQuery()
            ' The defaults set above are written only for a newly inserted row. Values entered
            ' later in Dralevik for these columns therefore survive a re-import. Boolean values
            ' are concatenated as the words True and False.
            If Not IstBereitsImportiert Then
                '---- Update der noch nicht definierten Variablen, wenn der Bewerb noch nicht originär importiert ist
                '     Damit bei nachträglich definierten Variablen eine Veränderung später auch wirksam wird
                BM_LiftStart = "UPDATE DSVAlpinBewerbsdaten SET OrganisatorLSV                   = '" & SqlText(Organisator_Lv) & "'" &
                            ", EDVKampfrichterVereinVerband     = '" & SqlText(EDVKampfrichter_VereinVerband) & "'" &
                            ", StartrichterName                 = '" & SqlText(Startrichter_Name) & "'" &
                            ", StartrichterVereinVerband        = '" & SqlText(Startrichter_VereinVerband) & "'" &
                            ", ZielrichterName                  = '" & SqlText(Zielrichter_Name) & "'" &
                            ", ZielrichterVereinVerband         = '" & SqlText(Zielrichter_VereinVerband) & "'" &
                            ", OrganisationsleiterName          = '" & SqlText(V_Organisationsleiter_Name) & "'" &
                            ", Auslosung                        = '" & SqlText(V_Org_Auslosung) & "'" &
                            ", MedizinischerLeiter              = '" & SqlText(V_Org_medLeiter) & "'" &
                            ", Siegerehrung                     = '" & SqlText(V_Org_Siegerehrung) & "'" &
                            ", Torrichter                       = '" & SqlText(Torrichter_Name) & "'" &
                            ", Kabelverbindung                  = " & Kabelverbindung &
                            ", Einschaltzeit                    = '" & SqlText(Einschaltzeit) & "'" &
                            ", Synchronzeit                     = '" & SqlText(Timing_Plan_Sonstige_DG1) & "'" &
                            ", ProblemeZeitmessung              = '" & SqlText(ZeitmesssystemProbleme) & "'" &
                            ", SpezielleGefahren                = '" & SqlText(SpezielleGefahren) & "'" &
                            ", VerwendeteStangenUndFlaggen      = '" & SqlText(StangenUndFlaggen) & "'" &
                            ", StreckenverbesserungDurchJury    = '" & SqlText(Streckenverbessung_durch_Jury) & "'" &
                            ", Unfaelle                         = '" & SqlText(Unfaelle) & "'" &
                            ", Proteste                         = '" & SqlText(Proteste) & "'" &
                            ", SanktionenGegenLaeufer           = '" & SqlText(SanktionenGegenLaeufer) & "'" &
                            ", UnterstuetzungDerJury            = '" & SqlText(UnterstuetzungDerJury) & "'" &
                            ", Bemerkung1                       = '" & SqlText(Bemerkung1) & "'" &
                            ", Bemerkung2                       = '" & SqlText(Bemerkung2) & "'" &
                            ", Bemerkung3                       = '" & SqlText(Bemerkung3) & "'" &
                            ", AusstellerName                   = '" & SqlText(Aussteller_Name) & "'" &
                            ", AusstellerTelefon                = '" & SqlText(Aussteller_Telefon) & "'" &
                            ", AusstellerEmail                  = '" & SqlText(Aussteller_EMail) & "'" &
                            ", DSVPunkteberechnung              = " & DSVPunkteberechnug &
                            ", FISHomologiert                   = " & FISHomologiert &
                            ", RettungsdienstAusreichend        = " & Rettungsdienst_ausreichend &
                            " WHERE (Saison = " & Hauptmenue.DSVAlpinSaison.ToString & " AND RennNr = '" & SqlText(Bewerbsnummer_tblDisziplin) & "')"

                ' Uses the same key filter as the first UPDATE, so it changes exactly the row
                ' inserted above.
                ALCommand = New OleDbCommand(BM_LiftStart, ALConnection)
                ALCommand.ExecuteNonQuery()
            End If

            ' These are published only after both UPDATEs went through. Auswertung gets the EDV
            ' judge name, and Timing gets the value stored as Zeitmessgeraet.
            Hauptmenue.DSVAlpinDisziplinAuswertung = EDVKampfrichterName
            Hauptmenue.DSVAlpinDisziplinTiming = EDVKampfrichterLV
            ' Last statement in the Try, so it is reached only if every query, INSERT and UPDATE
            ' succeeded.
            BewerbsdatenImportiert = True

        Catch ex As Exception
            ' The message is traced and shown here. The caller then sees BewerbsdatenImportiert
            ' False and stops before deleting anything.
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            ' Both connections are disposed on every path, including when only one of them was
            ' opened before an error.
            If ALConnection IsNot Nothing Then
                ALConnection.Dispose()
            End If
            If RSConnection IsNot Nothing Then
                RSConnection.Dispose()
            End If
        End Try
    End Sub

    '---- Hochkommas für ein SQL-Textliteral verdoppeln
    Private Function SqlText(ByVal Value As String) As String
        ' Nothing becomes an empty string, so a missing value ends up as '' in the SQL.
        If Value Is Nothing Then Return String.Empty
        ' Each single quote is doubled, so the value cannot end the surrounding literal early. For
        ' example, Val d'Isère becomes Val d''Isère.
        Return Value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Value is the tblListenkopf id. The row is chosen by that id together with the current
    ''' Hauptmenue.DSVAlpinDisziplinTyp, so the dtyp must be set before any call. The result is the
    ''' stored text, or an empty string when no row matches or any error occurs.
    ''' </summary>
    Private Function ValueFromListenkopf(ByVal Value As Integer) As String
        Dim Connection As New OleDbConnection
        Dim Command As New OleDbCommand
        Dim Reader As OleDbDataReader
        Dim Returnvalue As String = String.Empty

        '---- muss hier separat geöffnet werden, da es sonst zu einem ständigen 
        '     Wechsel des Readers kommt
        Connection.ConnectionString = My.Settings("DSVAlpinConnectionString")
        Command.Connection = Connection

        Try
            '---- Wert aus dem DSVAlpin-Listenkopf ermitteln
            Connection.Open()

            ' Both numbers are concatenated into the statement, so the id and the dtyp must be
            ' numeric.
            Command.CommandText = "SELECT Value FROM tblListenkopf WHERE (disziplin = " & Hauptmenue.DSVAlpinDisziplinTyp & " AND id = " & Value & ")"

            Reader = Command.ExecuteReader
            If Reader.Read Then
                ' Only the first matching row is used if an id appears more than once for a
                ' discipline.
                Returnvalue = Reader.Item("value")
            Else
                Returnvalue = String.Empty
            End If
            Reader.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            ' Every failing call shows its own message box, so a broken connection can produce one
            ' box per id read above.
            MsgBox(ex.Message)
        Finally
            If Connection IsNot Nothing Then
                Connection.Dispose()
            End If
        End Try

        ' Returnvalue starts empty, so an exception before the assignment also returns an empty
        ' string.
        Return Returnvalue

    End Function

End Class
