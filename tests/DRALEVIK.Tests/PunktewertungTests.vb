'
' Ergebnislisten > Punktewertung : DSVAlpin_Teamwertung (Platz und Punkte pro Geschlecht, Report)
'
Public Class PunktewertungTests

    ''' <summary>
    ''' Läufer in der Bewerbsdatei (für die Liste der Verbände) und in tblTeilnehmer von Dralevik.mdb
    ''' (wie nach dem Import, Zeiten in Sekunden)
    ''' </summary>
    Private Sub LaeuferMitZeit(ByVal sPfad As String, ByVal id As Integer, ByVal sex As String, ByVal nation As String, ByVal zeitGesamt As Double)
        Laeufer(sPfad, id, sex, "Name" & id, nation, "SC " & nation)
        Ausfuehren(DralevikDb(), "INSERT INTO tblTeilnehmer (id, sex, nachname, vorname, startnr, verein, nation, ZeitGesamt) VALUES (" &
                   id & ", '" & sex & "', 'Name" & id & "', 'Vorname', " & id & ", 'SC " & nation & "', '" & nation & "', " & zeitGesamt.ToString("R", Globalization.CultureInfo.InvariantCulture) & ")")
    End Sub

    ''' <summary>
    ''' Öffnet DSVAlpin_Teamwertung, hakt die Nationen an und klickt den Knopf. Der Report wird mit
    ''' ShowDialog geöffnet; AufSta schließt ihn und merkt ihn in Berichte.
    ''' </summary>
    Private Sub Punktewertung(ByVal bVerband As Boolean, ByVal ParamArray nationen() As String)
        Berichte.Clear()
        AufSta(Sub()
                   Dim f = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_Teamwertung
                   f.Show()
                   f.Wertung_Verband.Checked = bVerband
                   f.Wertung_Verein.Checked = Not bVerband
                   For i As Integer = 0 To f.CheckedListBox_Verbaende.Items.Count - 1
                       f.CheckedListBox_Verbaende.SetItemChecked(i, nationen.Contains(CStr(f.CheckedListBox_Verbaende.Items(i))))
                   Next
                   f.Button_ErstellePunktewertung.PerformClick()
               End Sub)
    End Sub

    Private Function PlatzUndPunkte() As String()
        Dim liste As New List(Of String)
        For Each z As DataRow In Lesen(DralevikDb(), "SELECT id, PlatzProGeschlecht, PunkteProGeschlecht FROM tblTeilnehmer ORDER BY id").Rows
            liste.Add(z("id") & ":" & z("PlatzProGeschlecht") & "/" & z("PunkteProGeschlecht"))
        Next
        Return liste.ToArray()
    End Function

    <Fact>
    Public Sub PunktewertungNachVerband()
        DralevikDbErstellen()
        Dim sPfad As String = BewerbsdateiErstellen()
        LaeuferMitZeit(sPfad, 1, "W", "GER", 60.0)
        LaeuferMitZeit(sPfad, 2, "W", "AUT", 61.5)
        LaeuferMitZeit(sPfad, 3, "W", "SUI", 59.0)
        LaeuferMitZeit(sPfad, 4, "M", "GER", 70.0)
        LaeuferMitZeit(sPfad, 5, "M", "AUT", 0)
        LaeuferMitZeit(sPfad, 6, "M", "AUT", 72.0)

        ' Ohne Auswahl nur die Meldung
        Punktewertung(True)
        Assert.Equal({"Du hast keine Verbände ausgewählt!"}, Meldungen.ToArray())
        Assert.Empty(Berichte)

        Punktewertung(True, "AUT", "GER")
        Assert.Equal(4, DirectCast(Berichte.Single(), Global.DRALEVIK.DSVAlpin_ReportViewer_TeamwertungNachVerband).Dralevik_ResultateMitPunkteProGeschlecht.Tables("tblTeilnehmer").Rows.Count)
        Assert.Equal({"1:1/100", "2:2/80", "3:0/0", "4:1/100", "5:0/0", "6:2/80"}, PlatzUndPunkte())
    End Sub

    <Fact>
    Public Sub GleicheZeitGleicherPlatz()
        DralevikDbErstellen()
        Dim sPfad As String = BewerbsdateiErstellen()
        ' 60 s + 61 s, wie der Import sie aus Tagesbruchteilen summiert
        LaeuferMitZeit(sPfad, 1, "W", "GER", 120.99999999999993)
        LaeuferMitZeit(sPfad, 2, "W", "GER", 121.0)
        LaeuferMitZeit(sPfad, 3, "W", "GER", 121.5)

        Punktewertung(False, "GER")

        Assert.Equal(3, DirectCast(Berichte.Single(), Global.DRALEVIK.DSVAlpin_ReportViewer_TeamwertungNachVerein).Dralevik_ResultateMitPunkteProGeschlecht.Tables("tblTeilnehmer").Rows.Count)
        Assert.Equal({"1:1/100", "2:1/100", "3:2/80"}, PlatzUndPunkte())
    End Sub

End Class
