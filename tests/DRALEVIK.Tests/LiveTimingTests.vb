'
' DSVAlpin > LiveTiming : LiveTiming (Spiegeln von tblZeit nach tblLive) und LiveTimingPopulate
' (DSVAlpin befüllen). Beide beginnen hinter der Berechtigungsprüfung: aufgerufen wird, was der
' Timer aufruft.
'
Public Class LiveTimingTests

    ''' <summary>
    ''' Bewerbsdatei mit Läufern 1..n, Klasse 1 in Gruppe 1.
    ''' </summary>
    Private Function Bewerb(ByVal n As Integer) As String
        ' Each runner i is named "Huber" & i; the later class and group names expect runners to
        ' sit in class 1 unless changed.
        Dim sPfad As String = BewerbsdateiErstellen()
        For i As Integer = 1 To n
            Laeufer(sPfad, i, "W", "Huber" & i, "GER", "SC Oberstdorf")
        Next
        ' Class 1 ("Schüler") points at group 1 ("Jugend"), which supplies the klname and grname
        ' that the live rows carry.
        Ausfuehren(Jet & sPfad, "INSERT INTO tblKlasse VALUES (1, 'Schüler', 1)", "INSERT INTO tblGruppe VALUES (1, 'Jugend')")
        Return sPfad
    End Function

    ' Bewerbsdatei im Dateidialog des Formulars wählen (FileOk)
    Private Sub Waehlen(ByVal dialog As OpenFileDialog, ByVal sPfad As String)
        dialog.FileName = sPfad
        ' OnFileOk is protected on FileDialog, so it is reached through reflection. Raising it
        ' fires the form's FileOk handler with FileName already set, without showing a dialog.
        GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, {New ComponentModel.CancelEventArgs()})
    End Sub

    ' Was ein Tick des Timers aufruft
    Private Sub Tick(ByVal f As Form, ByVal sMethode As String)
        ' Looks up a non-public instance method by name and invokes it without arguments. This
        ' does what a timer tick does, but each step runs synchronously under the test's control.
        f.GetType().GetMethod(sMethode, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
    End Sub

    <Fact>
    Public Sub HoleZeitenSpiegeltStreckeZielUndUeberfaellige()
        DralevikDbErstellen()
        Dim sPfad As String = Bewerb(3)
        ' 1 und 2 auf der Strecke (Start als Tagesbruchteil), 3 schon im Ziel
        Ausfuehren(Jet & sPfad, "INSERT INTO tblZeit (teilnehmer, disziplin, durchgang, start) VALUES (1, 3, 1, 0.4)",
                   "INSERT INTO tblZeit (teilnehmer, disziplin, durchgang, start) VALUES (2, 3, 1, 0.5)")
        ' Runner 3 gets a complete valid run of 61.5 s before live timing starts.
        Zeit(sPfad, 3, 3, 1, 0, 61.5)
        ' A NULL club exercises the guest case when rows are copied into tblLive.
        Ausfuehren(Jet & sPfad, "UPDATE tblTeilnehmer SET verein = NULL WHERE id = 3")   ' Gast ohne Verein

        AufSta(Sub()
                   Dim f = Global.DRALEVIK.My.MyProject.Forms.LiveTiming
                   f.Show()
                   Waehlen(f.OpenFileDialog1, sPfad)
                   ' Choosing the file fills the race name from it.
                   Assert.Equal("CUP26", f.TextBox_bname.Text)
                   f.ComboBox_Disziplin.SelectedValue = "3"
                   f.ComboBox_Durchgang.SelectedValue = "1"
                   f.ComboBox_MaxLaufzeit.SelectedValue = "30"

                   Tick(f, "HoleZeiten")
                   Tick(f, "HoleZeiten")
                   ' After two ticks, runners 1 and 2, who have a start but no finish, are listed
                   ' on course; runner 3 is already finished.
                   Assert.Equal(2, f.ListView_AufDerStrecke.Items.Count)
                   Tick(f, "HoleZeiten")                ' 1 überfällig: NIZ
                   Tick(f, "HoleZeiten")                ' 3 ungesehen im Ziel
                   ' 70 seconds become a day fraction (70/86400) and are written with invariant
                   ' culture, so the SQL literal uses a decimal point.
                   Ausfuehren(Jet & sPfad, "UPDATE tblZeit SET ergcode = 0, netto = " & (70 / 86400).ToString(Globalization.CultureInfo.InvariantCulture) & " WHERE teilnehmer = 2")
                   Tick(f, "HoleZeiten")                ' 2 im Ziel

                   Assert.Equal(0, f.ListView_AufDerStrecke.Items.Count)
                   Assert.Equal(2, f.ListView_InDerWertung.Items.Count)
                   Assert.Equal("NIZ", f.ListView_NichtInDerWertung.Items(0).SubItems(12).Text)
                   ' All three runners now have an outcome: runner 1 as NIZ, runners 2 and 3 in
                   ' the ranking.
                   Assert.Equal("3 von 3", f.TextBox_HinweisAbgeschlossen.Text)
                   Dim dt As DataTable = Lesen(DralevikDb(), "SELECT id, ergcode, zeit1, grname FROM tblLive ORDER BY id")
                   ' Ergcode 2 marks runner 1 as not finished; runners 2 and 3 carry 0.
                   Assert.Equal({2, 0, 0}, dt.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ergcode"))).ToArray())
                   ' zeit1 is stored as a day fraction, so multiplying by 86400 gives back the 70
                   ' seconds.
                   Assert.Equal(70.0, CDbl(dt.Rows(1)("zeit1")) * 86400, 6)
                   Assert.Equal(61.5, CDbl(dt.Rows(2)("zeit1")) * 86400, 6)
                   ' Runner 1's group name comes through class 1 to group 1.
                   Assert.Equal("Jugend", dt.Rows(0)("grname"))

                   f.Button_tblLiveAllesLoeschen.PerformClick()
                   Assert.Equal(0, f.ListView_InDerWertung.Items.Count + f.ListView_NichtInDerWertung.Items.Count)
                   ' Only the first count drops to 0; the 3 stays because it follows the runners
                   ' in the chosen file.
                   Assert.Equal("0 von 3", f.TextBox_HinweisAbgeschlossen.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub VolleTabelleUndLaeuferOhneKlasse()
        DralevikDbErstellen()
        Dim sPfad As String = Bewerb(3)
        ' 101 abgeschlossene Läufer aus einem früheren Rennen in tblLive
        Ausfuehren(DralevikDb(), Enumerable.Range(101, 101).Select(Function(k) "INSERT INTO tblLive (id, startnr, sex, nachname, vorname, jahrgang, verein, nation, klname, grname, disziplin, durchgang, " &
                   "Zeit1, Zeit2, ZeitGesamt, ergcode, uebertragen, TimeIn) VALUES (" & k & ", " & k & ", 'W', 'Alt', 'Vorname', 2010, 'SC', 'GER', 'Schüler', 'Jugend', 3, 1, 0, 0, 0, 0, 0, '2026-12-17 10:00:00')").ToArray())
        ' 1 und 2 auf der Strecke; 2 in einer Klasse ohne Zeile, 3 in einer Klasse ohne Gruppe
        Ausfuehren(Jet & sPfad, "INSERT INTO tblZeit (teilnehmer, disziplin, durchgang, start) VALUES (1, 3, 1, 0.4)",
                   "INSERT INTO tblZeit (teilnehmer, disziplin, durchgang, start) VALUES (2, 3, 1, 0.4)",
                   "UPDATE tblTeilnehmer SET klasse = 9 WHERE id = 2", "UPDATE tblTeilnehmer SET klasse = 2 WHERE id = 3",
                   "INSERT INTO tblKlasse VALUES (2, 'Damen', 9)")
        Zeit(sPfad, 3, 3, 1, 0, 61.5)

        AufSta(Sub()
                   Dim f = Global.DRALEVIK.My.MyProject.Forms.LiveTiming
                   f.Show()
                   ' Before a file is chosen, the display shows the 101 existing rows against 0.
                   Assert.Equal("101 von 0", f.TextBox_HinweisAbgeschlossen.Text)
                   Waehlen(f.OpenFileDialog1, sPfad)
                   f.ComboBox_Disziplin.SelectedValue = "3"
                   f.ComboBox_Durchgang.SelectedValue = "1"
                   f.ComboBox_MaxLaufzeit.SelectedValue = "30"
                   ' Four ticks, the same number the first test needs to settle all three runners.
                   For i As Integer = 1 To 4
                       Tick(f, "HoleZeiten")
                   Next
               End Sub)

        ' id < 100 skips the 101 pre-filled rows, so only the three runners of this file are
        ' checked.
        Dim dt As DataTable = Lesen(DralevikDb(), "SELECT id, nachname, klname, grname FROM tblLive WHERE id < 100 ORDER BY id")
        ' Runner 2's class 9 has no tblKlasse row, so both names are empty. Runner 3's class 2
        ' points to group 9, which has no tblGruppe row, so only grname is empty. The empty fields
        ' show up as doubled or trailing spaces in the join.
        Assert.Equal("1 Huber1 Schüler Jugend|2 Huber2  |3 Huber3 Damen ", String.Join("|", dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))))
    End Sub

    <Fact>
    Public Sub BefuellenSchreibtZeitenInDieBewerbsdatei()
        DralevikDbErstellen()
        Dim sPfad As String = Bewerb(3)

        AufSta(Sub()
                   Dim f = Global.DRALEVIK.My.MyProject.Forms.LiveTimingPopulate
                   f.Show()
                   f.ComboBox_Disziplin.SelectedValue = "3"
                   Waehlen(f.OpenFileDialog1, sPfad)
                   ' Starting the timer and then stopping Timer1 leaves only the manual ticks
                   ' below driving the form.
                   f.Button_TimerStart.PerformClick()
                   f.Timer1.Stop()
                   ' je Läufer Start und Ziel, dann das Ende
                   For i As Integer = 1 To 7
                       ' Seven ticks: a start and a finish for each of the three runners, then one
                       ' tick that ends the filling and shows the message checked below.
                       Tick(f, "ZeitEintragen")
                   Next
                   Assert.Equal(3, f.ListView_tblZeit.Items.Count)
                   Assert.Equal("3 von 3", f.TextBox_HinweisAbgeschlossen.Text)
               End Sub)

        Assert.Contains("Befüllen beendet!", Meldungen)
        Dim dt As DataTable = Lesen(Jet & sPfad, "SELECT * FROM tblZeit WHERE disziplin = 3 AND durchgang = 1 AND ergcode = 0")
        Assert.Equal(3, dt.Rows.Count)
        For Each r As DataRow In dt.Rows
            ' netto is a day fraction; converted to seconds, each generated run lies between 55
            ' and about 125.
            Assert.InRange(CDbl(r("netto")) * 86400, 55, 125.01)
            ' The finish equals start plus net time, compared to nine decimal places.
            Assert.Equal(CDbl(r("start")) + CDbl(r("netto")), CDbl(r("ziel")), 9)
        Next
    End Sub

End Class
