'
' DSVAlpin > Penalty-Regel : DSVAlpin_Penaltybericht (Penalties und Startliste 2. DG, Berichte,
' Penaltyzeiten in DSVAlpin eintragen)
'
Public Class PenaltyTests

    ''' <summary>
    ''' Riesentorlauf (dtyp 2, zwei Durchgänge), je Läufer { id, Geschlecht, Ergcode 1. DG, Sekunden }
    ''' </summary>
    Private Function Bewerb(ByVal ParamArray feld()() As Object) As String
        ' Every runner gets only a first run, always in discipline 2.
        Dim sPfad As String = BewerbsdateiErstellen()
        For Each l() As Object In feld
            Laeufer(sPfad, l(0), l(1), "Name" & l(0), "GER", "SC")
            ' The fields of each array are id, sex, ergcode of run 1 and seconds.
            Zeit(sPfad, l(0), 2, 1, l(2), l(3))
        Next
        Return sPfad
    End Function

    ' Je Geschlecht ein Gleichstand, ein Zeitüberschreiter (über 120 % der Bestzeit), ein NIZ, ein DQ
    Private Function KleinesFeld() As String
        ' Women: best 50 s, 120 % limit 60 s, so runner 4 at 61 s exceeds it and runners 2 and 3
        ' tie at 52. Men: best 40 s, limit 48 s, so runner 14 at 49 exceeds it and runners 12 and
        ' 13 tie at 41. Runners 5 and 15 have ergcode 2 (not finished); runners 6 and 16 have
        ' ergcode 3 (disqualified).
        Return Bewerb({1, "W", 0, 50.0}, {2, "W", 0, 52.0}, {3, "W", 0, 52.0}, {4, "W", 0, 61.0}, {5, "W", 2, 0.0}, {6, "W", 3, 0.0},
                      {11, "M", 0, 40.0}, {12, "M", 0, 41.0}, {13, "M", 0, 41.0}, {14, "M", 0, 49.0}, {15, "M", 2, 0.0}, {16, "M", 3, 0.0})
    End Function

    ''' <summary>
    ''' Öffnen hinter der Signaturprüfung, Import des Riesentorlaufs, "Penalties berechnen" (1. DG)
    ''' </summary>
    Private Function PenaltiesBerechnen(ByVal sPfad As String) As Global.DRALEVIK.DSVAlpin_Penaltybericht
        Dim i = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_ResultateImportieren
        Dim p = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_Penaltybericht
        ' The import has to run first, because the penalty values asserted later are read from the
        ' Dralevik database rows that it fills.
        BewerbOeffnen(sPfad)
        i.Show()
        i.ComboBox_Disziplinname.SelectedItem = "Riesentorlauf"
        i.Button_ResultateImportieren.PerformClick()
        p.Show()
        ' One click yields both the run-1 penalty values and the run-2 start positions that the
        ' tests read back.
        p.Button_CalcPenalties.PerformClick()
        Return p
    End Function

    Private Function Ids(ByVal sql As String) As String
        ' Joins the first column of each result row with spaces, so "4 14" reads as ids 4 and 14.
        Return String.Join(" ", Lesen(DralevikDb(), sql).Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()))
    End Function

    Private Function Startreihenfolge() As String
        ' Gives the ids of runners with a run-2 start position, in that order, then " bis " and
        ' the highest position. That position equals the runner count when positions run from 1
        ' without gaps.
        Return Ids("SELECT id FROM tblTeilnehmer WHERE startpos2dg IS NOT NULL ORDER BY startpos2dg") & " bis " & Ids("SELECT MAX(startpos2dg) FROM tblTeilnehmer")
    End Function

    ''' <summary>
    ''' Klickt den Knopf und gibt Überschriften und Zellen des geöffneten Berichts zurück ("|" dazwischen)
    ''' </summary>
    Private Function Bericht(ByVal knopf As Button) As String
        Dim inhalt As Control
        ' Cleared first so that Single() below sees only the report this click opens.
        Berichte.Clear()
        knopf.PerformClick()
        ' Finds ReportViewer1 anywhere inside the report form and takes its first child, which
        ' holds the labels and grids read below.
        inhalt = Berichte.Single().Controls.Find("ReportViewer1", True)(0).Controls(0)
        ' Label texts come first, then every grid cell row by row, all joined with "|".
        Return String.Join("|", inhalt.Controls.OfType(Of Label)().Select(Function(l) l.Text).Concat(
            inhalt.Controls.OfType(Of DataGridView)().SelectMany(Function(g) g.Rows.Cast(Of DataGridViewRow)()).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Select(Function(c) Convert.ToString(c.Value))))
    End Function

    <Fact>
    Public Sub PenaltiesBerechnenGibtWerteUndStartpositionen()
        DralevikDbErstellen()
        Dim sPfad As String = KleinesFeld()

        AufSta(Sub() PenaltiesBerechnen(sPfad))

        Assert.Contains("Penalties wurden berechnet!", Meldungen)
        Dim b As DataRow = Lesen(DralevikDb(), "SELECT * FROM DSVAlpinBewerbsdaten WHERE RennNr = 'GS0815'").Rows(0)
        ' Run 1, with start numbers 1 and 11 as the fastest woman and man.
        Assert.Equal("1 1 11", b("Penalty_Durchgang") & " " & b("Penalty_BestzeitWeiblichStnr") & " " & b("Penalty_BestzeitMaennlichStnr"))
        ' The penalty is 120 % of the best time: 1.2 × 50 s = 60 s, stored as a day fraction and
        ' converted back with 86400.
        Assert.Equal(60.0, CDbl(b("Penalty_BestzeitWeiblichPenalty")) * 86400, 6)
        ' 1.2 × 40 s = 48 s.
        Assert.Equal(48.0, CDbl(b("Penalty_BestzeitMaennlichPenalty")) * 86400, 6)
        Assert.Equal({"4", "5", "6", "14", "15", "16"}, {b("Penalty_WeiblichZeitueberschreitung"), b("Penalty_WeiblichNIZ"), b("Penalty_WeiblichDQ"),
                                                        b("Penalty_MaennlichZeitueberschreitung"), b("Penalty_MaennlichNIZ"), b("Penalty_MaennlichDQ")})
        ' Only the two runners over the 120 % limit get the flag.
        Assert.Equal("4 14", Ids("SELECT id FROM tblTeilnehmer WHERE Zeit1Zeitueberschreitung ORDER BY id"))
        ' Weniger als 15 gewertete: umgekehrte Reihenfolge ab Position 1, dann NIZ/DQ; die Männer danach
        Assert.Equal("4 3 2 1 6 5 14 13 12 11 16 15 bis 12", Startreihenfolge())
    End Sub

    <Fact>
    Public Sub StartreihenfolgeGleichstandAmFuenfzehntenPlatz()
        Dim feld As New List(Of Object())
        DralevikDbErstellen()
        For k As Integer = 1 To 14
            ' Runners 21 to 34 finish in 50.1 to 51.4 s, taking ranks 1 to 14.
            feld.Add({20 + k, "W", 0, 50.0 + k / 10})
        Next
        ' 35 und 36 gleich auf Platz 15, 37 langsamer, 38 Zeitüberschreiter; nur drei Männer
        feld.Add({35, "W", 0, 51.5}) : feld.Add({36, "W", 0, 51.5}) : feld.Add({37, "W", 0, 52.0}) : feld.Add({38, "W", 0, 70.0})
        feld.Add({41, "M", 0, 41.0}) : feld.Add({42, "M", 0, 40.0}) : feld.Add({43, "M", 0, 42.0})
        Dim sPfad As String = Bewerb(feld.ToArray())

        AufSta(Sub() PenaltiesBerechnen(sPfad))

        ' With the tie at 15, both 35 and 36 join the reversed block, giving 16 runners from 36
        ' down to 21. Then 37 follows, then 38 (70 s, over 1.2 × 50.1 = 60.12 s). The men 42 (40
        ' s), 41 and 43 are reversed to 43 41 42.
        Assert.Equal("36 35 34 33 32 31 30 29 28 27 26 25 24 23 22 21 37 38 43 41 42 bis 21", Startreihenfolge())
    End Sub

    <Fact>
    Public Sub PenaltiesFuerEinRennenNurMitFrauen()
        DralevikDbErstellen()
        ' Only women: runner 1 is best at 50 s, runner 2 is over the 60 s limit at 61 s, and
        ' runner 3 did not finish.
        Dim sPfad As String = Bewerb({1, "W", 0, 50.0}, {2, "W", 0, 61.0}, {3, "W", 2, 0.0})

        AufSta(Sub() PenaltiesBerechnen(sPfad))

        ' Ohne gültige Zeit eines Mannes bleiben seine Werte 0; die Frauen werden voll berechnet
        Assert.Contains("Penalties wurden berechnet!", Meldungen)
        Dim b As DataRow = Lesen(DralevikDb(), "SELECT * FROM DSVAlpinBewerbsdaten WHERE RennNr = 'GS0815'").Rows(0)
        Assert.Equal("1 2 3 0 0", b("Penalty_BestzeitWeiblichStnr") & " " & b("Penalty_WeiblichZeitueberschreitung") & " " & b("Penalty_WeiblichNIZ") & " " &
                     b("Penalty_BestzeitMaennlichStnr") & " " & b("Penalty_BestzeitMaennlichPenalty"))
        ' Reversing the times 61 and 50 gives 2 1, then 3 without a time, for three positions.
        Assert.Equal("2 1 3 bis 3", Startreihenfolge())
    End Sub

    <Fact>
    Public Sub BerichteZeigenDieBerechnetenDaten()
        Dim texte As New List(Of String)
        DralevikDbErstellen()
        Dim sPfad As String = KleinesFeld()

        AufSta(Sub()
                   Dim p = PenaltiesBerechnen(sPfad)
                   texte.Add(Bericht(p.Button_ShowPenaltybericht))
                   texte.Add(Bericht(p.Button_ShowStartliste2Dg))
                   ' The difference list is taken for run 2.
                   p.ComboBox_Durchgang.SelectedItem = 2
                   texte.Add(Bericht(p.Button_ShowDifferenzliste))
               End Sub)

        Assert.Contains("|RennNr|GS0815|", texte(0))
        Assert.Contains("|Penalty_WeiblichZeitueberschreitung|4|Penalty_MaennlichNIZ|15|", texte(0))
        ' The start list covers all twelve runners.
        Assert.Contains("tblTeilnehmer (12 Zeilen)", texte(1))
        Assert.Contains("|1|W|4|Name4|", texte(1))
        ' Four runners are in the NIZ/DQ part: 5, 6, 15 and 16.
        Assert.Contains("(NIZ/DQ) - Dralevik_PenaltyDifferenzliste (4 Zeilen)", texte(2))
        Assert.Contains("|1|16|M|Name16|Vorname|3|", texte(2))
    End Sub

    <Fact>
    Public Sub PenaltyzeitenInBeideDatenbankenMitKopie()
        Dim sKopie As String = Nothing
        DralevikDbErstellen()
        Dim sPfad As String = KleinesFeld()

        AufSta(Sub()
                   PenaltiesBerechnen(sPfad).Button_UpdatePenaltyzeitenInDSVAlpin.PerformClick()
                   ' Asks for the path of the copy made before the update for race GS0815; it is
                   ' compared with the file found on disk below.
                   sKopie = New Global.DRALEVIK.DSVAlpin().PfadMDBVorUpdate1("GS0815")
               End Sub)

        ' The copy lands next to the race file, named Bewerb_ followed by eight and six digits;
        ' exactly one copy is expected.
        Dim kopien() As String = Directory.GetFiles(Path.GetDirectoryName(sPfad), "Bewerb_*.mdb")
        Assert.Matches("Bewerb_\d{8}_\d{6}\.mdb$", kopien.Single())
        Assert.Contains(Meldungen, Function(m) m.StartsWith("Die Penaltyzeiten wurden in die DSV Bewerbsdatei eingetragen!") AndAlso m.Contains(Path.GetFileName(kopien(0))))
        Assert.Equal(kopien(0), sKopie)
        ' Zeitüberschreiter, NIZ und DQ mit der Penaltyzeit (Frauen 60 s, Männer 48 s) und Ergcode 0
        For Each db As String In {DralevikDb(), Jet & sPfad}
            ' Both databases must agree: runners 4, 5 and 6 now carry 60 s and 14, 15 and 16 carry
            ' 48 s, all with ergcode 0. Valid times are unchanged.
            Assert.Equal("1:0:50 2:0:52 3:0:52 4:0:60 5:0:60 6:0:60 11:0:40 12:0:41 13:0:41 14:0:48 15:0:48 16:0:48",
                         String.Join(" ", Lesen(db, "SELECT teilnehmer, ergcode, netto FROM tblZeit ORDER BY teilnehmer").Rows.Cast(Of DataRow)().Select(Function(r) r(0) & ":" & r(1) & ":" & Math.Round(CDbl(r(2)) * 86400, 6))))
        Next
        Dim t As DataTable = Lesen(DralevikDb(), "SELECT id, Zeit1, DG1PenaltyBemerkung FROM tblTeilnehmer WHERE id IN (4, 5, 16) ORDER BY id")
        ' The remark separates the time exceeder (ZÜ) from runners without a valid first run
        ' (DQ/NIZ); Zeit1 here holds seconds, not a day fraction.
        Assert.Equal("4:60:ZÜ 5:60:DQ/NIZ 16:48:DQ/NIZ", String.Join(" ", t.Rows.Cast(Of DataRow)().Select(Function(r) r(0) & ":" & r(1) & ":" & r(2))))
        ' Die Kopie hält die Originalzeiten
        Assert.Equal("2", Lesen(Jet & kopien(0), "SELECT ergcode FROM tblZeit WHERE teilnehmer = 5").Rows(0)(0).ToString())
    End Sub

End Class
