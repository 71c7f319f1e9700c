'
' DSVAlpin > Resultate importieren : DSVAlpin_ResultateImportieren, DSVAlpin.ZeitenAufbereiten
'
Public Class ImportTests

    ''' <summary>
    ''' Bewerbsdatei mit fünf Läufern: 1 und 2 zwei gültige Läufe, 3 disqualifiziert im 2. Lauf,
    ''' 4 nicht im Ziel im 1. Lauf, 5 nicht am Start; im Slalom 1 gültig und 3 nicht im Ziel.
    ''' </summary>
    Private Function Bewerb(ByVal iTyp As Integer) As String
        ' The file gets five runners, then times through Zeit(path, runner, discipline, run,
        ' ergcode, seconds). Discipline 2 is the giant slalom and 3 the slalom. From the summary,
        ' ergcode 3 means disqualified, 2 means not finished and 1 means not started, and every
        ' invalid run is given 0 seconds.
        Dim sPfad As String = BewerbsdateiErstellen(iTyp)
        Laeufer(sPfad, 1, "W", "Huber", "GER", "SC Oberstdorf")
        Laeufer(sPfad, 2, "M", "Maier", "GER", "SC Oberstdorf")
        Laeufer(sPfad, 3, "W", "Schmid", "AUT", "SC Lech")
        Laeufer(sPfad, 4, "M", "Berger", "GER", "SV Kempten")
        Laeufer(sPfad, 5, "W", "Wolf", "GER", "SV Kempten")
        Zeit(sPfad, 1, 2, 1, 0, 50.5) : Zeit(sPfad, 1, 2, 2, 0, 51.25)
        Zeit(sPfad, 2, 2, 1, 0, 55) : Zeit(sPfad, 2, 2, 2, 0, 48)
        Zeit(sPfad, 3, 2, 1, 0, 49) : Zeit(sPfad, 3, 2, 2, 3, 46)
        Zeit(sPfad, 4, 2, 1, 2, 0) : Zeit(sPfad, 4, 2, 2, 0, 47)
        Zeit(sPfad, 5, 2, 1, 1, 0)
        Zeit(sPfad, 1, 3, 1, 0, 45.5) : Zeit(sPfad, 3, 3, 1, 2, 0)
        Return sPfad
    End Function

    Private Function Teilnehmer() As DataTable
        ' Ordered by id, so row i is runner i+1 in the assertions that index rows.
        Return Lesen(DralevikDb(), "SELECT id, Zeit1, Zeit2, ZeitGesamt, bewerbsnummer FROM tblTeilnehmer ORDER BY id")
    End Function

    <Fact>
    Public Sub ImportEinerDisziplinMitZweiDurchgaengen()
        Dim sPfad As String
        Dim dt As DataTable

        DralevikDbErstellen()
        sPfad = Bewerb(1)
        ' There are two header rows for discipline 2. Only the one with 3 in its second column is
        ' expected to come back as SchiedsrichterName below.
        Ausfuehren(Jet & sPfad, "INSERT INTO tblListenkopf VALUES (2, 3, 'Anna Richter')", "INSERT INTO tblListenkopf VALUES (2, 0, 'Max Rechner')")
        AufSta(Sub()
                   Dim h = Global.DRALEVIK.My.MyProject.Forms.Hauptmenue
                   Dim f = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_ResultateImportieren
                   BewerbOeffnen(sPfad)
                   f.Show()
                   ' The combo lists two disciplines because the file holds both giant-slalom and
                   ' slalom times.
                   Assert.Equal(2, f.ComboBox_Disziplinname.Items.Count)
                   f.ComboBox_Disziplinname.SelectedItem = "Riesentorlauf"
                   f.Button_ResultateImportieren.PerformClick()
                   Assert.Equal("GS0815", Global.DRALEVIK.My.MyProject.Forms.Hauptmenue_Bewerbsdatei.TextBox_DSVAlpinDisziplinBewerbsnummer.Text)
                   Assert.True(h.ToolStripMenuItem_DSVAlpin_Ergebnislisten.Enabled)

                   ' Ein vertippter Disziplinname : Meldung, der Import hält vor dem Löschen an
                   f = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_ResultateImportieren
                   f.Show()
                   ' Setting Text instead of SelectedItem enters a name that matches no
                   ' discipline.
                   f.ComboBox_Disziplinname.Text = "Riesentorlauff"
                   f.Button_ResultateImportieren.PerformClick()
                   ' The button still being enabled shows that this second attempt stopped before
                   ' changing any data.
                   Assert.True(f.Button_ResultateImportieren.Enabled)
               End Sub)

        ' The successful import adds a question at index 0 and the success message at index 1; the
        ' other two messages come from the mistyped attempt.
        Assert.Equal(4, Meldungen.Count)
        Assert.Equal("Die Resultate der Disziplin wurden erfolgreich importiert!", Meldungen(1))
        dt = Teilnehmer()
        Assert.Equal(5, dt.Rows.Count)
        Assert.Equal("GS0815", dt.Rows(0)("bewerbsnummer"))
        Assert.Equal(50.5, CDbl(dt.Rows(0)("Zeit1")), 6)
        Assert.Equal(51.25, CDbl(dt.Rows(0)("Zeit2")), 6)
        ' 50.5 + 51.25 = 101.75 seconds, the sum of runner 1's two valid runs.
        Assert.Equal(101.75, CDbl(dt.Rows(0)("ZeitGesamt")), 6)
        dt = Lesen(DralevikDb(), "SELECT * FROM DSVAlpinBewerbsdaten WHERE RennNr = 'GS0815' AND Saison = 2026")
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal(New Date(2026, 1, 17), CDate(dt.Rows(0)("Datum")))
        Assert.Equal("Cup Riesentorlauf", dt.Rows(0)("Veranstaltung"))
        Assert.Equal("Anna Richter", dt.Rows(0)("SchiedsrichterName"))
        ' All five runners count, including the one who never started; runner 5 is the only one
        ' with ergcode 1 in run 1.
        Assert.Equal(5, CInt(dt.Rows(0)("AnzahlTeilnehmer")))
        Assert.Equal(1, CInt(dt.Rows(0)("AnzahlTeilnehmerNichtAmStart1DG")))
        Assert.Equal(3, CInt(dt.Rows(0)("AnzahlTeilnehmerGewertet")))
        ' The first-run best time is runner 3's 49 s, faster than 50.5 and 55; runner 4's first
        ' run is invalid and is not considered.
        Assert.Equal("49", dt.Rows(0)("DG1Bestzeit"))
    End Sub

    ''' <summary>
    ''' ZeitGesamt der fünf Läufer: Bewerbstyp 6 wertet den besseren Lauf, sonst die Summe nur mit
    ''' zwei gültigen Läufen, mit einem Durchgang (Slalom) Zeit1; ungültige Läufe zählen nicht.
    ''' </summary>
    <Theory>
    <InlineData(1, 2, "101,75;103;0;0;0")>
    <InlineData(6, 2, "50,5;48;49;47;0")>
    <InlineData(1, 3, "45,5;0;0;0;0")>
    Public Sub ZeitGesamtNachBewerbstypUndDurchgaengen(ByVal iTyp As Integer, ByVal dtyp As Integer, ByVal sGesamt As String)
        Dim sPfad As String
        Dim dt As DataTable
        ' The expected totals are written with decimal commas, so they are parsed with de-DE
        ' below.
        Dim erwartet() As String = sGesamt.Split(";"c)

        DralevikDbErstellen()
        sPfad = Bewerb(iTyp)
        AufSta(Sub()
                   Dim d As New Global.DRALEVIK.DSVAlpin
                   BewerbOeffnen(sPfad)
                   ' Set by hand because calling DSVAlpin directly skips the import form; dtyp 2
                   ' means two runs, anything else means one.
                   Global.DRALEVIK.My.MyProject.Forms.Hauptmenue.DSVAlpinDisziplinAnzahlDurchgaenge = If(dtyp = 2, 2, 1)
                   ' The steps run in the same order as in the form: clear old data, import the
                   ' chosen discipline, then compute ZeitGesamt.
                   d.DatenLoeschen()
                   d.ResultateImportieren(dtyp)
                   d.ZeitenAufbereiten()
               End Sub)

        dt = Teilnehmer()
        For i As Integer = 0 To 4
            ' Example for type 6: runner 2 keeps the better 48 of 55 and 48, runner 3 keeps 49
            ' because the disqualified 46 is ignored, and runner 4 keeps 47 since run 1 was not
            ' finished. In type 1, runners 3 and 4 score 0 because they lack two valid runs.
            Assert.Equal(Double.Parse(erwartet(i), New Globalization.CultureInfo("de-DE")), CDbl(dt.Rows(i)("ZeitGesamt")), 6)
        Next
        ' The direct calls raise no messages, unlike the path through the form.
        Assert.Empty(Meldungen)
    End Sub

End Class
