'
' DSVAlpin > Schiedsrichterbericht : DSVAlpin_Schiedsrichterbericht und sein Bericht
'
Public Class SchiedsrichterberichtTests

    <Fact>
    Public Sub GespeicherteEingabenErscheinenImBerichtUndImFormular()
        Dim sPfad As String
        Dim zeile As DataRow

        ' Builds a fresh Dralevik database and a race file with one runner.
        sPfad = BewerbsdateiMitLaeufer()
        ' The header row has 3 in its second column; the import copies it into the referee name.
        Ausfuehren(Jet & sPfad, "INSERT INTO tblListenkopf VALUES (2, 3, 'Hans Schiri')")

        AufSta(Sub()
                   ' The import fills the DSVAlpinBewerbsdaten row that the referee form then
                   ' shows.
                   RiesentorlaufImportieren(sPfad)

                   ' Vom Import gefüllt; Funkverbindung schreibt der Import nicht
                   Dim f = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_Schiedsrichterbericht
                   f.Show()
                   Assert.Equal("Hans Schiri", f.TextBox_SchiedsrichterName.Text)
                   ' One runner in the file gives 1 participant.
                   Assert.Equal("1", f.TextBox_AnzahlTeilnehmer.Text)
                   Assert.False(f.CheckBox_Funkverbindung.Checked)

                   f.TextBox_SchiedsrichterName.Text = "Eva Richter"
                   f.TextBox_AnzahlTeilnehmer.Text = "5"
                   f.CheckBox_FISHomologiert.Checked = True
                   ' The click saves the edits and opens the report. Closing the form makes the
                   ' next default instance a new one that loads from the database.
                   f.Button_SchiedsrichterberichtAnzeigen.PerformClick()
                   f.Close()

                   f = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_Schiedsrichterbericht
                   f.Show()
                   Assert.Equal("Eva Richter", f.TextBox_SchiedsrichterName.Text)
                   Assert.Equal("5", f.TextBox_AnzahlTeilnehmer.Text)
                   Assert.True(f.CheckBox_FISHomologiert.Checked)
                   ' The date comes from the import and survives the save.
                   Assert.Equal(New Date(2026, 1, 17), CDate(f.TextBox_Datum.Text))
               End Sub)

        ' Berichte holds the report opened by the button; its dataset row shows what was saved.
        zeile = DirectCast(Berichte.Single(), Global.DRALEVIK.DSVAlpin_ReportViewer_Schiedsrichterbericht).Dralevik_DSVAlpinBewerbsdaten.Tables("DSVAlpinBewerbsdaten").Rows(0)
        Assert.Equal("Eva Richter", zeile("SchiedsrichterName"))
        Assert.Equal(5, CInt(zeile("AnzahlTeilnehmer")))
        Assert.True(CBool(zeile("FISHomologiert")))
        ' Neither the import nor the test sets this flag, so it stays false.
        Assert.False(CBool(zeile("Funkverbindung")))
        ' nur Frage und Erfolgsmeldung des Imports, kein Fehler beim Laden und Speichern
        Assert.Equal(2, Meldungen.Count)
    End Sub

    <Fact>
    Public Sub UnpassenderTextWirdAbgelehntUndNichtsGespeichert()
        Dim sPfad As String
        Dim zeile As DataRow

        sPfad = BewerbsdateiMitLaeufer()

        AufSta(Sub()
                   RiesentorlaufImportieren(sPfad)

                   ' Datum und Zahl, die Jet nicht umwandeln kann: die ganze Änderung wird abgelehnt
                   Dim f = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_Schiedsrichterbericht
                   f.Show()
                   f.TextBox_SchiedsrichterName.Text = "Eva Richter"
                   ' 32.13 is not a valid date, so Jet rejects the whole update, including the
                   ' name.
                   f.TextBox_Datum.Text = "32.13.2026"
                   f.Button_SchiedsrichterberichtAnzeigen.PerformClick()
                   f.Close()
                   f = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_Schiedsrichterbericht
                   f.Show()
                   ' Non-numeric text for a number column fails in the same way.
                   f.TextBox_AnzahlTeilnehmer.Text = "sieben"
                   f.Button_SchiedsrichterberichtAnzeigen.PerformClick()
                   f.Close()
               End Sub)

        ' The first two messages are the import's question and success; each failed save adds the
        ' same Jet type-mismatch message.
        Assert.Equal({"Datentypen in Kriterienausdruck unverträglich.", "Datentypen in Kriterienausdruck unverträglich."}, Meldungen.Skip(2))
        ' beide Berichte öffnen, mit den Daten des Imports
        Assert.Equal(2, Berichte.Count)
        ' The last report shows the imported values: the import's date, one participant, and not
        ' the rejected name.
        zeile = DirectCast(Berichte.Last(), Global.DRALEVIK.DSVAlpin_ReportViewer_Schiedsrichterbericht).Dralevik_DSVAlpinBewerbsdaten.Tables("DSVAlpinBewerbsdaten").Rows(0)
        Assert.Equal(New Date(2026, 1, 17), CDate(zeile("Datum")))
        Assert.Equal(1, CInt(zeile("AnzahlTeilnehmer")))
        Assert.NotEqual("Eva Richter", zeile("SchiedsrichterName").ToString())
    End Sub

    ''' <summary>
    ''' Bewerbsdatei mit einer Läuferin und ihren zwei Läufen im Riesentorlauf.
    ''' </summary>
    Private Shared Function BewerbsdateiMitLaeufer() As String
        Dim sPfad As String

        DralevikDbErstellen()
        sPfad = BewerbsdateiErstellen()
        Laeufer(sPfad, 1, "W", "Huber", "GER", "SC Oberstdorf")
        ' 61.5 s and 60.25 s are two valid giant-slalom runs.
        Zeit(sPfad, 1, 2, 1, 0, 61.5)
        Zeit(sPfad, 1, 2, 2, 0, 60.25)
        Return sPfad
    End Function

    ''' <summary>
    ''' Öffnet den Bewerb und importiert die Resultate des Riesentorlaufs (im STA-Thread).
    ''' </summary>
    Private Shared Sub RiesentorlaufImportieren(ByVal sPfad As String)
        Dim imp As Global.DRALEVIK.DSVAlpin_ResultateImportieren

        BewerbOeffnen(sPfad)
        imp = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_ResultateImportieren
        imp.Show()
        ' Picks the first entry of the discipline list instead of selecting by name.
        imp.ComboBox_Disziplinname.SelectedIndex = 0
        imp.Button_ResultateImportieren.PerformClick()
    End Sub

End Class
