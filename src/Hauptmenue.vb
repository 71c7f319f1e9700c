' Main MDI window of the program: its public fields hold the state of the currently opened
' competition file, its menu handlers open child forms, and MenueAktualisieren enables menu items
' from that state. On load it empties the DSVAlpin connection setting, points the Dralevik setting
' at the database beside the executable, has DB create the Access tables and DSVAlpin clear its
' data, then docks the info panels. Opening a DSVAlpin file sets the connection string first, then
' runs the Signatur and database checks, and only then sets BewerbsdateiPfad before refreshing
' panels and menus; closing reverses this. OpenLSV imports a fixed-width points list into the
' Dralevik database, with FileLineCount sizing the loop.
Imports System.IO
Public Class Hauptmenue
    '##########################################################################################################################
    '
    ' Globale Variablen
    '
    ' : Bewerbsinformationen, die aus der Bewerbsdatei kommen werden hier zwischengespeichert
    '
    ' BewerbsdateiPfad                    Pfad & Name der geladenen Bewerbsdatei
    ' BewerbsdateiTyp                     Art der Bewerbsdatei (derzeit "DSVAlpin")
    '
    ' DSVAlpinBewerbstyp                  DSVAlpin Bewerbstyp : Aktive Bewerbsart (Anzeigetyp)
    ' DSVAlpinBewerbstypname              DSVAlpin Bewerbsbezeichnung : Name der Bewerbsart
    ' DSVAlpinBewerbsname                 DSVAlpin Bewerbsname : Name des Wettkampfs
    ' DSVAlpinOrt                         DSVAlpin Ort des Bewerbs
    ' DSVAlpinNation                      DSVAlpin Nationsbezeichnung des Ausrichterverins
    ' DSVAlpinAusrichter                  DSVAlpin Vereinsbezeichnung des Ausrichters
    ' DSVAlpinSaison                      DSVAlpin Saison
    '
    ' DSVAlpinDisziplinBewerbsnummer      DSVAlpin Bewerbsnummer einer Disziplin (SCH2 / GSX02 / ...)
    ' DSVAlpinDisziplinTyp                DSVAlpin Bewerbstyp des Bewerbes
    ' DSVAlpinDisziplinName               DSVAlpin Bewerbsname (Riesentorlauf / Slalom ...)
    ' DSVAlpinDisziplinBewerbsbezeichnung DSVAlpin Bewerbsbezeichnung (VS-Slalom Schüler 2 / VS-Riesentorlauf Schüler 1 ...)
    ' DSVAlpinDisziplinAnzahlDurchgaenge  DSVAlpin Anzahl Durchgänge
    ' DSVAlpinDisziplinAuswertung         DSVAlpin Wertungstyp (LDT / GDT ...)
    ' DSVAlpinDisziplinTiming             DSVAlpin Zeitnehmertyp (FinishJudge / Semafor ...)
    '
    Public BewerbsdateiPfad As String
    ''' <summary>
    ''' Within this file, BewerbsdateiTyp is only ever set to "DSVAlpin" when a file is accepted and
    ''' emptied on closing; BewerbsdateiPfad, not this field, is what MenueAktualisieren tests.
    ''' </summary>
    Public BewerbsdateiTyp As String
    ''' <summary>
    ''' Reset to 0 by the close handler; the meaning of 0 to 3 is listed in that handler's comment.
    ''' </summary>
    Public DSVAlpinBewerbstyp As Integer
    Public DSVAlpinBewerbstypname As String
    Public DSVAlpinBewerbsname As String
    Public DSVAlpinOrt As String
    Public DSVAlpinNation As String
    Public DSVAlpinAusrichter As String
    Public DSVAlpinSaison As Integer
    Public DSVAlpinDisziplinBewerbsnummer As String
    Public DSVAlpinDisziplinBewerbsbezeichnung As String
    Public DSVAlpinDisziplinAnzahlDurchgaenge As Integer
    ''' <summary>
    ''' MenueAktualisieren treats 0 as "no discipline chosen" and then disables the result list,
    ''' referee report and penalty report menus; any other value enables them.
    ''' </summary>
    Public DSVAlpinDisziplinTyp As Integer
    Public DSVAlpinDisziplinName As String
    Public DSVAlpinDisziplinAuswertung As String
    Public DSVAlpinDisziplinTiming As String

    '##########################################################################################################################
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '
        ' Hintergrundfarbe von Mdi aendern
        '
        For Each ctl As Control In Me.Controls
            ' Every control is cast in turn; only the MdiClient, which paints the MDI background,
            ' survives the cast, and the InvalidCastException from every other control is
            ' swallowed so the loop goes on.
            Try
                Dim mdi As MdiClient = CType(ctl, MdiClient)
                mdi.BackColor = Color.White
            Catch exc As InvalidCastException
            End Try
        Next

        ' The live-timing menu and both its entries start hidden; their click handlers further
        ' down stay wired but can't be reached until something makes the items visible.
        ToolStripMenuItem_DSVAlpin_LiveTiming.Visible = False
        ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming.Visible = False
        ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen.Visible = False
        '
        ' Schreiben der Settingsdatei
        ' : Damit wird versucht, das File nach einem Ueberschreiben des Programms wieder herzustellen
        '   Manchmal geht's ...
        '
        ' 05.05.2018 : Settingsdatei scheint weg zu bleiben
        '
        My.Settings.Item("DSVAlpinConnectionString") = String.Empty
        ' Dralevik.mdb always lives beside the executable.
        My.Settings.Item("DralevikConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                                                         Application.StartupPath & "\Dralevik.mdb"

        '
        ' Schreiben der Access-Datenbanktabellen des Draleviks
        '
        Dim objDB As New DB
        ' Runs after the Dralevik connection string is set in this method.
        objDB.CreateAccessDatabase()
        objDB = Nothing
        '
        ' Loeschen aller DSVAlpin-Datentabellen
        '
        Dim objDSVAlpin As DSVAlpin
        ' Runs after DSVAlpinConnectionString has been emptied above, so the DSVAlpin data is
        ' cleared at every start while no competition database is set.
        objDSVAlpin = New DSVAlpin
        objDSVAlpin.DatenLoeschen()
        objDSVAlpin = Nothing

        '
        ' Aktualisierung der Infofelder
        '
        InfofelderAktualisieren()
        '
        ' MenueUpdate
        ' : Aktivierung oder Deaktivierung von Menüpunkten
        '
        MenueAktualisieren()

        '
        ' MdiParent SubForms definieren
        '
        Hauptmenue_Punkteliste.MdiParent = Me
        ' Show is called before Location is set, so each panel is placed after it exists as an MDI
        ' child; the two panels sit side by side at x=10 and x=330.
        Hauptmenue_Punkteliste.Show()
        Hauptmenue_Punkteliste.Location = New Point(10, 10)

        Hauptmenue_Bewerbsdatei.MdiParent = Me
        Hauptmenue_Bewerbsdatei.Show()
        Hauptmenue_Bewerbsdatei.Location = New Point(330, 10)

        Hauptmenue_Logo.MdiParent = Me
        Hauptmenue_Logo.Show()
        ' The logo is placed from the form size at load time, e.g. a 1200 x 800 window puts it at
        ' (580, 620).
        Hauptmenue_Logo.Location = New Point(Me.Width - 620, Me.Height - 180)
        '
        ' Versionsbezeichnung darstellen
        '
        Hauptmenue_Logo.Label_Version.Text = "Version " & My.Settings.Version

    End Sub
    ''' <summary>
    ''' Clears the competition fields first so the following refreshes see the closed state: an
    ''' empty BewerbsdateiPfad sends MenueAktualisieren into its "no file" branch, and
    ''' DSVAlpinDisziplinTyp 0 disables the list menus.
    ''' </summary>
    Private Sub ToolStripMenuItem_DSVAlpin_BewerbSchliessen_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_DSVAlpin_BewerbSchliessen.Click

        '
        ' Loeschen aller globalen Variablen : Bewerbsinfos und Ausrichterinfos
        '
        BewerbsdateiPfad = String.Empty
        BewerbsdateiTyp = String.Empty
        '
        ' DSVCup Bewerbstyp :
        ' 0 = unbestimmt / 1 = Einzel / 2 = DSVCup / 3 = DSVTeamwertung
        '
        DSVAlpinBewerbstyp = 0
        DSVAlpinBewerbstypname = String.Empty
        DSVAlpinBewerbsname = String.Empty

        DSVAlpinDisziplinBewerbsnummer = String.Empty
        DSVAlpinDisziplinTyp = 0
        DSVAlpinDisziplinName = String.Empty
        DSVAlpinDisziplinBewerbsbezeichnung = String.Empty
        DSVAlpinDisziplinAnzahlDurchgaenge = 0
        DSVAlpinDisziplinAuswertung = String.Empty
        DSVAlpinDisziplinTiming = String.Empty

        '
        ' Refresh der Infofelder
        '
        InfofelderAktualisieren()

        '
        ' MenueUpdate
        ' : Aktivierung oder Deaktivierung von Menüpunkten
        '
        MenueAktualisieren()

        '
        ' Entfernen der Connectionstrings zu den Bewerbsdatenbanken
        '
        My.Settings.Item("DSVAlpinConnectionString") = String.Empty

    End Sub
    ''' <summary>
    ''' Shows the form for changing the competition type; the menu item is enabled only while
    ''' BewerbsdateiPfad is non-empty.
    ''' </summary>
    Private Sub ToolStripMenuItem_DSVAlpin_BewerbstypAendern_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_DSVAlpin_BewerbstypAendern.Click
        '
        ' Anzeige des Fensters zur Bewerbstypänderung
        '
        DSVAlpin_ChangeBewerbstyp.MdiParent = Me
        DSVAlpin_ChangeBewerbstyp.Show()

    End Sub
    ''' <summary>
    ''' Reachable only while no file is open; the opposite of the close, type-change and import
    ''' entries in MenueAktualisieren.
    ''' </summary>
    Private Sub ToolStripMenuItem_DSVAlpin_BewerbOeffnen_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_DSVAlpin_BewerbOeffnen.Click
        '
        ' Anzeige des Fensters zum Öffnen einer DSVAlpin Bewerbsdatei
        '
        DSVAlpin_Oeffnen.MdiParent = Me
        DSVAlpin_Oeffnen.Show()
    End Sub
    ''' <summary>
    ''' Enabled only while a competition file is open, per MenueAktualisieren.
    ''' </summary>
    Private Sub ToolStripMenuItem_DSVAlpin_ResultateImportieren_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_DSVAlpin_ResultateImportieren.Click
        '
        ' 2019-01-13 : neu
        '   Menüsteuerung
        '
        DSVAlpin_ResultateImportieren.MdiParent = Me
        DSVAlpin_ResultateImportieren.Show()
    End Sub
    ''' <summary>
    ''' Public so other forms can refresh both info panels; within this file it is called at load,
    ''' after closing and after a file is accepted, each time after the global fields have been
    ''' changed.
    ''' </summary>
    Public Sub InfofelderAktualisieren()
        '
        ' Punkteliste
        ' : Die Punkteliste wird nur einmalig pro Programmlauf geladen
        '
        Hauptmenue_Punkteliste.FuelleBlockPunkteliste()

        '
        ' Bewerbsdatei
        '
        Hauptmenue_Bewerbsdatei.FuelleFelder()
    End Sub
    ''' <summary>
    ''' Two independent checks: the first switches items on whether a file is open, the second on
    ''' the discipline type. Penaltybericht is written in both, so the second check decides it; e.g.
    ''' a file open with DSVAlpinDisziplinTyp 0 leaves open disabled, close/type change/import
    ''' enabled, and lists, referee and penalty reports disabled.
    ''' </summary>
    Public Sub MenueAktualisieren()
        '
        ' Je nach Bewerbszustand : Schalten von Menuepunkten
        '
        If BewerbsdateiPfad = String.Empty Then
            ToolStripMenuItem_DSVAlpin_BewerbOeffnen.Enabled = True
            ToolStripMenuItem_DSVAlpin_BewerbSchliessen.Enabled = False
            ToolStripMenuItem_DSVAlpin_BewerbstypAendern.Enabled = False
            ToolStripMenuItem_DSVAlpin_ResultateImportieren.Enabled = False
            ToolStripMenuItem_DSVAlpin_Penaltybericht.Enabled = False
        Else
            ToolStripMenuItem_DSVAlpin_BewerbOeffnen.Enabled = False
            ToolStripMenuItem_DSVAlpin_BewerbSchliessen.Enabled = True
            ToolStripMenuItem_DSVAlpin_BewerbstypAendern.Enabled = True
            ToolStripMenuItem_DSVAlpin_ResultateImportieren.Enabled = True
            ToolStripMenuItem_DSVAlpin_Penaltybericht.Enabled = False
        End If
        '
        ' Listenausdrucke
        ' : unterer Listenladenbereich
        '
        If DSVAlpinDisziplinTyp = 0 Then
            ToolStripMenuItem_DSVAlpin_Ergebnislisten.Enabled = False
            ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht.Enabled = False
            ToolStripMenuItem_DSVAlpin_Penaltybericht.Enabled = False
        Else
            ToolStripMenuItem_DSVAlpin_Ergebnislisten.Enabled = True
            ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht.Enabled = True
            ToolStripMenuItem_DSVAlpin_Penaltybericht.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Shows the about form as an MDI child.
    ''' </summary>
    Private Sub InfoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_Info.Click
        '
        ' Anzeige AboutFormular
        '
        Info.MdiParent = Me
        Info.Show()
    End Sub
    Private Sub LogoPositionieren()

    End Sub
    Private Sub Hauptmenue_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged
        LogoPositionieren()
    End Sub
    ''' <summary>
    ''' Opens DSVAlpin_Teamwertung, which drives report creation; its parent menu Ergebnislisten is
    ''' enabled only when DSVAlpinDisziplinTyp is non-zero.
    ''' </summary>
    Private Sub _
        ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung_Click(sender As System.Object, e As System.EventArgs) _
        Handles ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung.Click
        '
        ' 2019-02-04 : Neu
        '   Aufruf des Dialogs zur Ansteuerung der Reportserstellung
        '
        DSVAlpin_Teamwertung.MdiParent = Me
        DSVAlpin_Teamwertung.Show()

    End Sub
    Private Sub PunktelisteImportierenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Order matters: the connection string is written before Signatur runs, since that class
    ''' checks the selected file; BewerbsdateiPfad is set only after the checks, so a rejected file
    ''' leaves the menus in their previous state.
    ''' </summary>
    Private Sub OpenDSVAlpin_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenDSVAlpin.FileOk
        '
        ' Schreiben Connectionstring zur Access-Datenbank 'DSVAlpinConnectionString'
        ' : Damit ist die Zugriffsmöglichkeit auf die Bewerbstabellen ab sofort möglich.
        '
        Dim sDSVAlpinPfad As String
        sDSVAlpinPfad = OpenDSVAlpin.FileName
        My.Settings.Item("DSVAlpinConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                                                        sDSVAlpinPfad
        '
        ' Erlaubte Datei ladbar ?
        ' : Wird von der Klasse Signatur überprüft
        '
        Dim s As New Signatur
        Dim bBewerbErlaubt As Boolean
        Dim sHinweis As String
        Dim sAusrichter As String

        ' SignaturTesten is called before BewerbErlaubt, Hinweis and Ausrichter are read, so those
        ' values come from this run of the check.
        s.SignaturTesten()
        bBewerbErlaubt = s.BewerbErlaubt
        sHinweis = s.Hinweis
        sAusrichter = s.Ausrichter

        s = Nothing
        ' A rejected file shows the hint text and returns before DSVAlpinAusrichter, the path or
        ' the menus are touched.
        If Not bBewerbErlaubt Then
            MsgBox(sHinweis)
            Exit Sub
        End If
        '
        ' Ausrichter setzen
        '
        DSVAlpinAusrichter = sAusrichter


        '
        ' Zugriff auf die DSVAlpin Client-Datenbank testen
        '
        Dim oDSVAlpin As New DSVAlpin
        Dim sTestString As String
        ' A non-empty result from MDBTesten is only shown to the user; the method goes on and
        ' marks the file as opened either way.
        sTestString = oDSVAlpin.MDBTesten()
        oDSVAlpin = Nothing
        If sTestString.Length > 0 Then
            MsgBox(sTestString)
        End If
        '
        ' Bewerbsdateipfad festlegen
        '
        BewerbsdateiPfad = sDSVAlpinPfad
        '
        ' Bewerbsart : DSVAlpin
        '
        BewerbsdateiTyp = "DSVAlpin"

        '
        ' Refresh der Infofelder
        '
        InfofelderAktualisieren()

        '
        ' MenueUpdate
        ' : Aktivierung oder Deaktivierung von Menüpunkten
        '
        MenueAktualisieren()

    End Sub
    ''' <summary>
    ''' Imports a fixed-width points list chosen in OpenLSV: confirm, clear the table, count lines,
    ''' insert one row per data line through one shared connection, then read the trailer line for
    ''' the import date.
    ''' </summary>
    Private Sub OpenLSV_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenLSV.FileOk
        '
        ' 2018-04-22
        ' Deklaration von Connection/Command
        '
        Dim cnt As New Data.OleDb.OleDbConnection
        Dim cmd As New Data.OleDb.OleDbCommand

        Dim sLSVPfad As String
        sLSVPfad = OpenLSV.FileName

        Dim iGesamtZeilen As Integer
        Dim iRowCounter As Integer

        '
        ' Begin
        ' : Entfernung der existierenden Daten
        '
        If MsgBox("Die bereits importierte Punkteliste wird gelöscht!" & vbCrLf & _
                  "Möchtest Du fortfahren?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            ' Answering No leaves the existing points list untouched, since nothing has been
            ' deleted yet.
            Exit Sub
        End If

        '
        ' Anzeige Progressbar
        '
        Progress.Show()
        Progress.Label1.Text = "LSV Datei einlesen ...."
        Progress.Refresh()

        '
        ' Loeschen der Daten der Tabelle 'Punkteliste'
        '
        Dim oPunkteliste As New Punkteliste
        ' The old list is deleted before the file is parsed, so if parsing fails midway the table
        ' holds only the rows inserted before the failing line.
        oPunkteliste.LoeschePunkteliste()

        '
        ' Auslesen aller Zeilen
        '
        iGesamtZeilen = FileLineCount(sLSVPfad) - 1
        Dim sr_saver As StreamReader = Nothing

        Try
            '
            ' Vorbereitung der Progressbar
            '
            Progress.ProgressBar1.Minimum = 0
            ' Maximum equals the number of data lines, so the bar is full exactly when the last
            ' row has been inserted.
            Progress.ProgressBar1.Maximum = iGesamtZeilen
            Progress.ProgressBar1.Value = 0
            Progress.ProgressBar1.Step = 1

            '
            ' Verwendung der Dralevik-Datenbank als Speicher
            '
            cnt.ConnectionString = CStr(My.Settings.Item("DralevikConnectionString"))
            cmd.Connection = cnt
            ' One connection serves all inserts and is closed right after the loop, before the
            ' date is written through Punkteliste.
            cnt.Open()
            '
            ' Definition Stream & Reader
            '
            Dim fs As New FileStream(sLSVPfad, FileMode.Open, FileAccess.Read)
            sr_saver = New StreamReader(fs)
            sr_saver.BaseStream.Seek(0, SeekOrigin.Begin)

            Dim dtLSVImportdatum As Date
            Dim sLine As String

            '
            ' Durchlaufen aller Datenzeilen
            '
            For iRowCounter = 1 To iGesamtZeilen
                '
                ' Zeile in die SQlAccess Haupttabelle schreiben
                '

                Dim iSVID As Integer
                Dim iJahrgang As Integer
                Dim sNachname As String
                Dim sVorname As String
                Dim sVerein As String
                Dim sNation As String
                Dim dPunkte As Double
                Dim sSex As String
                '
                ' Einlesen des SQLInsert-Strings
                '
                Dim sSQLInsert As String

                sLine = sr_saver.ReadLine

                ' Fixed columns: SVID 0-5, Nachname 10-29, Vorname 30-43, Jahrgang 44-47, Verein
                ' 54-83, Nation 84-95, Punkte 96-102, Sex at 105; a line shorter than 106
                ' characters makes Substring throw, which the Catch reports with the row number.
                iSVID = CInt(RTrim(sLine.Substring(0, 6)))
                sNachname = RTrim(sLine.Substring(10, 20))
                sVorname = RTrim(sLine.Substring(30, 14))
                iJahrgang = CInt(sLine.Substring(44, 4))
                sVerein = RTrim(sLine.Substring(54, 30))
                sNation = RTrim(sLine.Substring(84, 12))
                ' LTrim strips the left padding of the right-aligned points; CDbl parses with the
                ' current culture's decimal separator.
                dPunkte = CDbl(LTrim(sLine.Substring(96, 7)))
                sSex = sLine.Substring(105, 1)
                '
                ' DB-Update
                '
                sSQLInsert = "INSERT INTO Punkteliste (Punkteliste, SVID, Nachname, Vorname, Jahrgang, Verein, Nation, Punkte, Sex) VALUES (" & _
                     "?, ?, ?, ?, ?, ?, ?, ?, ?)"

                ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue calls
                ' below must stay in the same order as the column list.
                cmd.CommandText = sSQLInsert
                cmd.Parameters.Clear()
                ' Only the file name is stored in the Punkteliste column, e.g. a path ending in
                ' "\liste.txt" stores "liste.txt".
                cmd.Parameters.AddWithValue("@Punkteliste", Path.GetFileName(sLSVPfad))
                cmd.Parameters.AddWithValue("@SVID", iSVID)
                cmd.Parameters.AddWithValue("@Nachname", sNachname)
                cmd.Parameters.AddWithValue("@Vorname", sVorname)
                cmd.Parameters.AddWithValue("@Jahrgang", iJahrgang)
                cmd.Parameters.AddWithValue("@Verein", sVerein)
                cmd.Parameters.AddWithValue("@Nation", sNation)
                cmd.Parameters.AddWithValue("@Punkte", dPunkte)
                cmd.Parameters.AddWithValue("@Sex", sSex)
                cmd.ExecuteNonQuery()

                '
                ' Progress setzen
                '
                Progress.ProgressBar1.Value = iRowCounter
                Progress.Refresh()
            Next
            cnt.Close()

            '
            ' Einlesen & Speichern des Importdatums in der Einstellungentabelle
            '
            sLine = sr_saver.ReadLine
            ' The trailer line carries the date in characters 30-39; CDate parses it with the
            ' current culture.
            dtLSVImportdatum = CDate(sLine.Substring(30, 10))
            oPunkteliste.DatumEintragen(dtLSVImportdatum)


            sr_saver.Close()
            fs.Close()
            oPunkteliste = Nothing
            '
            ' Refresh der Infofelder
            '
            Hauptmenue_Punkteliste.FuelleBlockPunkteliste()

            ' Progress is closed here on success and in the Catch on failure.
            Progress.Close()

            ' The count reported comes from the line count, which equals the inserts made once the
            ' loop has finished.
            MsgBox("Es wurden " & iGesamtZeilen.ToString & " Läufer eingelesen.")

        Catch ex As Exception
            ' iRowCounter tells where it failed: 0 if before the loop, the failing row inside it,
            ' and iGesamtZeilen + 1 when the trailer date fails, e.g. 101 for a 100-runner file.
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            Progress.Close()
            MsgBox("Fehler beim Einlesen der Punkteliste in Zeile " & iRowCounter.ToString & ":" & vbCrLf & ex.Message)

        Finally
            ' Runs on both paths; disposing the StreamReader also disposes the FileStream beneath
            ' it, and the connection is disposed even if it was never opened.
            If sr_saver IsNot Nothing Then
                sr_saver.Dispose()
            End If
            If cnt IsNot Nothing Then
                cnt.Dispose()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Counts CR bytes (13) in 16384-byte chunks, so lines are counted by their CR only; a final
    ''' line without CR adds nothing. The array declared with (BufferSize) has one extra element,
    ''' but Read fills at most BufferSize bytes.
    ''' </summary>
    Private Function FileLineCount(ByVal Filename As String) As Integer
        FileLineCount = 0
        Dim stream As New FileStream(Filename, FileMode.Open, FileAccess.Read)
        Try
            Const BufferSize As Integer = 16384
            Dim buffer(BufferSize) As Byte
            Dim bytesRead, newlineIndex As Integer
            Do
                ' Reading the buffer and checking
                ' if we have reached the end of the stream.
                bytesRead = stream.Read(buffer, 0, BufferSize)

                newlineIndex = -1
                ' Searching for the Cr-byte (13)
                Do
                    ' Each search starts just after the previous CR and covers only the bytes
                    ' still read, e.g. bytesRead 10 with a CR at 4 next searches from 5 over 5
                    ' bytes; when bytesRead is 0 the count is 0 and the outer loop ends.
                    newlineIndex = Array.IndexOf(buffer, CType(13, Byte), newlineIndex + 1, bytesRead - newlineIndex - 1)
                    If newlineIndex >= 0 Then
                        FileLineCount += 1
                    End If
                Loop While newlineIndex >= 0

            Loop While bytesRead <> 0
            stream.Close()
        Finally
            If stream IsNot Nothing Then
                stream.Dispose()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Shows the PunktelisteImportieren form as an MDI child.
    ''' </summary>
    Private Sub DSVToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_Stammdaten_Importieren_DSVPunkteliste.Click
        PunktelisteImportieren.MdiParent = Me
        PunktelisteImportieren.Show()
    End Sub
    Private Sub _
        ToolStripMenuItem_DSVAlpin_Penaltybericht_Click(sender As System.Object, e As System.EventArgs) _
        Handles ToolStripMenuItem_DSVAlpin_Penaltybericht.Click
        ' Reachable only while DSVAlpinDisziplinTyp is non-zero, since the second check in
        ' MenueAktualisieren decides this item.
        DSVAlpin_Penaltybericht.MdiParent = Me
        DSVAlpin_Penaltybericht.Show()

    End Sub
    Private Sub _
        ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht_Click(sender As System.Object, e As System.EventArgs) _
        Handles ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht.Click
        '
        ' 2019-01-29 : Neu
        '   Menüsteuerung
        '
        DSVAlpin_Schiedsrichterbericht.MdiParent = Me
        DSVAlpin_Schiedsrichterbericht.Show()
    End Sub

    ''' <summary>
    ''' Shows the live timing form; its menu entry is hidden at load.
    ''' </summary>
    Private Sub ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming_Click(sender As Object,
                                                                        e As EventArgs) Handles _
        ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming.Click
        LiveTiming.MdiParent = Me
        LiveTiming.Show()
    End Sub

    Private Sub _
        ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen_Click(sender As Object, e As EventArgs) Handles _
        ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen.Click
        '
        ' Neu 2019-01-29
        '
        ' Anzeige des Befüllungsprogramms
        '   Live Timing
        '   DSVAlpin Befüllung
        '
        LiveTimingPopulate.MdiParent = Me
        ' Shows the form that fills live-timing data from DSVAlpin; this entry is also hidden at
        ' load.
        LiveTimingPopulate.Show()
    End Sub
End Class
