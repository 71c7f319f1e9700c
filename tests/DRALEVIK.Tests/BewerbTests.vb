'
' DSVAlpin > Bewerb Öffnen (Signaturprüfung), Signatur eintragen, Bewerb Schliessen, Bewerbstyp ändern
'
Public Class BewerbTests

    <Fact>
    Public Sub OhneUndMitFalscherSignaturWirdDerBewerbAbgelehnt()
        Dim sPfad As String

        DralevikDbErstellen()
        sPfad = BewerbsdateiErstellen()
        ' Every step runs inside AufSta, while the message text and the file contents are checked
        ' only after it returns.
        AufSta(Sub()
                   Dim h = Global.DRALEVIK.My.MyProject.Forms.Hauptmenue
                   Dim oeffnen = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_Oeffnen
                   Dim anfordern = Global.DRALEVIK.My.MyProject.Forms.SignaturAnfordern

                   ' Datei ohne Signatur
                   oeffnen.Show()
                   oeffnen.Textbox_PfadDSVAlpin.Text = sPfad
                   oeffnen.Button_DSVAlpin_Oeffnen.PerformClick()
                   ' Opening a file without a signature must fill SignaturAnfordern with the
                   ' refusal text and carry the path over, so the user can enter a signature
                   ' without choosing the file again.
                   Assert.Equal("Bewerbe können nur mit gültiger Dralevik-Signatur geöffnet werden!", anfordern.Label1.Text)
                   Assert.Equal(sPfad, anfordern.Textbox_PfadDSVAlpin.Text)

                   ' Signatur eintragen : schreibt den Text, öffnet DSVAlpin_Oeffnen mit dem Pfad
                   anfordern.TextBox_Signatur.Text = "keine gültige Signatur"
                   ' Entering any non-empty text counts as entering a signature, even an invalid
                   ' one; the success message asserted below is expected for exactly this text.
                   anfordern.Button_DSVAlpin_Oeffnen.PerformClick()
                   ' The form is fetched again through My.MyProject.Forms instead of the local
                   ' variable, so the assertion sees whichever instance is current after the
                   ' click.
                   Assert.Equal(sPfad, Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_Oeffnen.Textbox_PfadDSVAlpin.Text)

                   ' Erneutes Öffnen scheitert an der Signatur
                   Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_Oeffnen.Button_DSVAlpin_Oeffnen.PerformClick()
                   ' Validity is judged only when the file is opened again, so this second attempt
                   ' fails while the first write succeeded.
                   Assert.StartsWith("Fehler in der Signatur.", Global.DRALEVIK.My.MyProject.Forms.SignaturAnfordern.Label1.Text)
                   ' Appending "" turns Nothing into an empty string, so this assertion holds
                   ' whether BewerbsdateiPfad was never set or was cleared.
                   Assert.Equal(String.Empty, h.BewerbsdateiPfad & "")
               End Sub)

        Assert.Contains("Die Dralevik-Signatur wurde erfolgreich eingetragen." & vbCrLf & "Du kannst Deinen Bewerb nun öffnen!", Meldungen)
        ' The invalid text must be stored unchanged in tblBewerb.
        Assert.Equal("keine gültige Signatur", Lesen(Jet & sPfad, "SELECT DralevikSignatur FROM tblBewerb").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub LeereSignaturSchreibtNichts()
        Dim sPfad As String

        DralevikDbErstellen()
        sPfad = BewerbsdateiErstellen()
        AufSta(Sub()
                   Dim anfordern = Global.DRALEVIK.My.MyProject.Forms.SignaturAnfordern
                   anfordern.Show()
                   anfordern.Textbox_PfadDSVAlpin.Text = sPfad
                   anfordern.Button_DSVAlpin_Oeffnen.PerformClick()
               End Sub)

        ' With an empty signature, the file must not even gain a DralevikSignatur column, so the
        ' test checks the column names, not a value.
        Assert.DoesNotContain("DralevikSignatur", Lesen(Jet & sPfad, "SELECT * FROM tblBewerb").Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
    End Sub

    <Fact>
    Public Sub GeoeffneterBewerbFuelltDasPanelUndWirdGeschlossen()
        Dim sPfad As String

        DralevikDbErstellen()
        sPfad = BewerbsdateiErstellen()
        AufSta(Sub()
                   Dim h = Global.DRALEVIK.My.MyProject.Forms.Hauptmenue
                   Dim panel = Global.DRALEVIK.My.MyProject.Forms.Hauptmenue_Bewerbsdatei

                   BewerbOeffnen(sPfad)
                   ' These expected values only hold for the file built by BewerbsdateiErstellen
                   ' above; changing that file means changing these assertions.
                   Assert.Equal(sPfad, panel.Textbox_BewerbsdateiPfad.Text)
                   Assert.Equal("DSVAlpin", panel.TextBox_BewerbsdateiTyp.Text)
                   Assert.Equal("CUP26", panel.TextBox_DSVAlpinBewerbsname.Text)
                   Assert.Equal("Einzel", panel.TextBox_DSVAlpinBewerbstypname.Text)
                   Assert.Equal("Oberstdorf (GER)", panel.TextBox_DSVAlpinOrt.Text)
                   Assert.Equal("2026", panel.TextBox_DSVAlpinSaison.Text)
                   Assert.True(h.ToolStripMenuItem_DSVAlpin_BewerbSchliessen.Enabled)
                   Assert.True(h.ToolStripMenuItem_DSVAlpin_BewerbstypAendern.Enabled)
                   Assert.True(h.ToolStripMenuItem_DSVAlpin_ResultateImportieren.Enabled)
                   ' While a file is open, only the opening entry is disabled; closing must
                   ' reverse each of these states and hide the DSVAlpin group box.
                   Assert.False(h.ToolStripMenuItem_DSVAlpin_BewerbOeffnen.Enabled)

                   h.ToolStripMenuItem_DSVAlpin_BewerbSchliessen.PerformClick()
                   Assert.Equal(String.Empty, panel.Textbox_BewerbsdateiPfad.Text)
                   Assert.False(panel.GroupBox_DSVAlpin.Visible)
                   Assert.True(h.ToolStripMenuItem_DSVAlpin_BewerbOeffnen.Enabled)
                   Assert.False(h.ToolStripMenuItem_DSVAlpin_ResultateImportieren.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub BewerbstypWirdGeaendert()
        Dim sPfad As String

        DralevikDbErstellen()
        sPfad = BewerbsdateiErstellen()
        ' A row is put into tblZeit beforehand so that the empty table asserted at the end shows
        ' the type change cleared it.
        Ausfuehren(DralevikDb(), "INSERT INTO tblZeit (teilnehmer, disziplin, durchgang) VALUES (1, 2, 1)")
        AufSta(Sub()
                   Dim aendern = Global.DRALEVIK.My.MyProject.Forms.DSVAlpin_ChangeBewerbstyp

                   BewerbOeffnen(sPfad)
                   aendern.Show()
                   Assert.Equal("Einzel", aendern.Textbox_AktuellerBewerbstyp.Text)
                   ' For the current type "Einzel", exactly two other types are offered.
                   Assert.Equal(2, aendern.ComboBox_NeuerBewerbstyp.Items.Count)
                   aendern.ComboBox_NeuerBewerbstyp.SelectedItem = "Bessere Zeit"
                   aendern.Button_BewerbstypAendern.PerformClick()
                   Assert.Equal("Bessere Zeit", Global.DRALEVIK.My.MyProject.Forms.Hauptmenue_Bewerbsdatei.TextBox_DSVAlpinBewerbstypname.Text)
               End Sub)

        ' The file keeps the type as a number, so the change to "Bessere Zeit" is checked as the
        ' stored value 6.
        Assert.Equal(6, CInt(Lesen(Jet & sPfad, "SELECT typ FROM tblBewerb").Rows(0)(0)))
        Assert.Equal(0, Lesen(DralevikDb(), "SELECT * FROM tblZeit").Rows.Count)
        ' The confirmation must be the latest message, so it is read with Last().
        Assert.StartsWith("Der Bewerbstyp wurde in 'Bessere Zeit' geändert.", Meldungen.Last())
    End Sub

End Class
