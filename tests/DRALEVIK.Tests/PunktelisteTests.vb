'
' Stammdaten > Importieren > DSV-Punkteliste : PunktelisteImportieren
'
Public Class PunktelisteTests

    ''' <summary>
    ''' Eine Läuferzeile in festen Spalten: SVID 0-5, Nachname 10-29, Vorname 30-43, Jahrgang 44-47,
    ''' Verein 54-83, Nation 84-95, Punkte 96-102, Geschlecht 105.
    ''' </summary>
    Private Function Zeile(ByVal svid As Integer, ByVal nachname As String, ByVal punkte As String, ByVal sex As String) As String
        ' svid is padded to 10 characters (0-9). Then widths of 20, 14 and 4 plus 6 blanks put the
        ' club at 54 and the nation at 84. The 7-wide, right-aligned points land at 96 and, after
        ' two spaces, the sex at 105.
        Return svid.ToString().PadRight(10) & nachname.PadRight(20) & "Anna".PadRight(14) & "2009" & "".PadRight(6) &
               "SC Oberstdorf".PadRight(30) & "GER".PadRight(12) & punkte.PadLeft(7) & "  " & sex
    End Function

    Private Function Datei(ByVal sName As String, ByVal ParamArray zeilen() As String) As String
        Dim sPfad As String = Path.Combine(Path.GetTempPath(), sName)
        ' Lines are separated by CRLF and followed by a footer: a 30-wide label, then date and
        ' time, from which the import takes the list date.
        File.WriteAllText(sPfad, String.Join(vbCrLf, zeilen) & vbCrLf & "* DSV-LSV     Berechnung".PadRight(30) & "22.09.2015  08:59:26" & vbCrLf)
        Return sPfad
    End Function

    Private Sub Importieren(ByVal sPfad As String)
        AufSta(Sub()
                   Dim f = Global.DRALEVIK.My.MyProject.Forms.PunktelisteImportieren
                   ' The Hauptmenue_Punkteliste block is filled before the import form opens.
                   Global.DRALEVIK.My.MyProject.Forms.Hauptmenue_Punkteliste.FuelleBlockPunkteliste()
                   f.Show()
                   f.Textbox_LSVDatei.Text = sPfad
                   f.Button_Importieren.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub ImportErsetztDieListe()
        Dim liste As New Global.DRALEVIK.Punkteliste

        DralevikDbErstellen()
        ' Points use a decimal comma; "12,50" is expected back as 12.5.
        Importieren(Datei("liste1.txt", Zeile(4711, "Huber", "12,50", "W"), Zeile(4712, "Maier", "7,25", "M"), Zeile(4713, "Schmid", "0,00", "W")))

        Assert.Contains("Es wurden 3 Läufer eingelesen.", Meldungen)
        Dim dt As DataTable = Lesen(DralevikDb(), "SELECT * FROM Punkteliste ORDER BY svid")
        Assert.Equal(3, dt.Rows.Count)
        Assert.Equal("Huber", dt.Rows(0)("Nachname"))
        Assert.Equal(12.5, CDbl(dt.Rows(0)("Punkte")))
        Assert.Equal("M", dt.Rows(1)("Sex"))
        Assert.Equal("SC Oberstdorf", dt.Rows(2)("Verein"))
        liste.LadePunkteliste()
        ' The list's name is the file name without its folder.
        Assert.Equal("liste1.txt", liste.PunktelisteBez)
        Assert.Equal(3, liste.Anzahl)
        Assert.Equal(New Date(2015, 9, 22), liste.Datum)

        ' Zweiter Import : Frage mit Ja beantwortet, die alte Liste wird ersetzt
        Meldungen.Clear()
        Importieren(Datei("liste2.txt", Zeile(5000, "Berger", "3,00", "M")))
        ' There are two messages here: the replace question, answered yes, and the count message.
        Assert.Equal(2, Meldungen.Count)
        liste.LadePunkteliste()
        ' Only the one runner of the second file remains, so the old three are replaced, not
        ' merged.
        Assert.Equal(1, liste.Anzahl)
        Assert.Equal("liste2.txt", liste.PunktelisteBez)
    End Sub

    <Fact>
    Public Sub UnlesbareZeileBrichtDenImportAb()
        Dim liste As New Global.DRALEVIK.Punkteliste

        DralevikDbErstellen()
        ' "kaputt" is too short for the fixed columns and sits between two valid lines.
        Importieren(Datei("liste3.txt", Zeile(4711, "Huber", "12,50", "W"), "kaputt", Zeile(4713, "Schmid", "0,00", "W")))

        liste.LadePunkteliste()
        ' Only the line before the bad one is kept; the third runner is not imported.
        Assert.Equal(1, liste.Anzahl)
        Assert.DoesNotContain("Es wurden 3 Läufer eingelesen.", Meldungen)
        Assert.Contains(Meldungen, Function(m) m.StartsWith("Fehler beim Import der Punkteliste:"))
    End Sub

End Class
