'
' Programmstart : Aufbau von Dralevik.mdb (DB.CreateAccessDatabase) und leere Punkteliste
'
Public Class StartTests

    ''' <summary>
    ''' Reads every row only to get the column names, lowercased so the comparisons below do not
    ''' depend on the schema's spelling.
    ''' </summary>
    Private Function Spalten(ByVal sTabelle As String) As List(Of String)
        Dim liste As New List(Of String)
        For Each c As DataColumn In Lesen(DralevikDb(), "SELECT * FROM " & sTabelle).Columns
            liste.Add(c.ColumnName.ToLower())
        Next
        Return liste
    End Function

    <Fact>
    Public Sub DatenbankWirdAngelegtUndBeimZweitenStartNurErgaenzt()
        Dim tabellen() As String = {"tblTeilnehmer", "tblZeit", "Punkteschema", "Punkteliste", "DSVAlpinBewerbsdaten", "DSVAlpinPenaltyZUoderDQoderNIZ", "tblLive", "tblZeitTmp"}
        Dim erste As New Dictionary(Of String, List(Of String))

        DralevikDbErstellen()
        For Each t As String In tabellen
            erste(t) = Spalten(t)
            Assert.NotEmpty(erste(t))
        Next
        Assert.Contains("startpos2dg", erste("tblTeilnehmer"))
        Assert.Contains("version", erste("tblTeilnehmer"))
        ' The fresh database holds exactly 30 rows for scheme WC-30.
        Assert.Equal(30, CInt(Lesen(DralevikDb(), "SELECT COUNT(*) AS n FROM Punkteschema WHERE Punkteschema = 'WC-30'").Rows(0)("n")))

        ' Zweiter Start auf der vorhandenen Datei
        AufSta(Sub() Call New Global.DRALEVIK.DB().CreateAccessDatabase())
        For Each t As String In tabellen
            Assert.Equal(erste(t), Spalten(t))
        Next
        ' Without a WHERE clause, a total of 30 after the second run means no scheme rows were
        ' added or duplicated.
        Assert.Equal(30, CInt(Lesen(DralevikDb(), "SELECT COUNT(*) AS n FROM Punkteschema").Rows(0)("n")))
        ' Meldungen is cleared only before the first run, so this checks that neither run showed a
        ' message.
        Assert.Empty(Meldungen)
    End Sub

    <Fact>
    Public Sub LeerePunktelisteHatKeineLaeufer()
        Dim liste As New Global.DRALEVIK.Punkteliste

        DralevikDbErstellen()
        ' Loads from the freshly created, empty Punkteliste table.
        liste.LadePunkteliste()

        Assert.Equal(0, liste.Anzahl)
        Assert.Equal(String.Empty, liste.PunktelisteBez)
    End Sub

End Class
