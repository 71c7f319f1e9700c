''' <summary>
''' Copies the competition-file data held on Hauptmenue into this form's text boxes through
''' FuelleFelder: path and type are always shown, and the DSVAlpin group box is shown and filled
''' only when the type is "DSVAlpin", otherwise hidden and emptied.
''' </summary>
Public Class Hauptmenue_Bewerbsdatei


#Region "Methoden"
    ''' <summary>
    ''' Die Funktion <c>FuelleFelder</c> füllt alle Formularfelder im Formular Hauptmenue_Bewerbsdatei, welches das Hauptmenü in einem Unterformular darstellt. 
    ''' </summary>
    Public Sub FuelleFelder()

        ' Values are read from Hauptmenue at call time, so FuelleFelder must be called again after
        ' they change to refresh the display.
        Me.Textbox_BewerbsdateiPfad.Text = Hauptmenue.BewerbsdateiPfad
        Me.TextBox_BewerbsdateiTyp.Text = Hauptmenue.BewerbsdateiTyp

        'DSVAlpin-Felder aus Hauptmenue
        If Hauptmenue.BewerbsdateiTyp = "DSVAlpin" Then
            Me.GroupBox_DSVAlpin.Visible = True
            Me.TextBox_DSVAlpinBewerbsname.Text = Hauptmenue.DSVAlpinBewerbsname
            Me.TextBox_DSVAlpinBewerbstypname.Text = Hauptmenue.DSVAlpinBewerbstypname
            ' Place and nation share one box, e.g. "Oberstdorf" and "GER" give "Oberstdorf (GER)".
            Me.TextBox_DSVAlpinOrt.Text = Hauptmenue.DSVAlpinOrt + " (" + Hauptmenue.DSVAlpinNation + ")"
            Me.TextBox_DSVAlpinAusrichter.Text = Hauptmenue.DSVAlpinAusrichter
            Me.TextBox_DSVAlpinSaison.Text = Hauptmenue.DSVAlpinSaison
            Me.TextBox_DSVAlpinDisziplinBewerbsnummer.Text = Hauptmenue.DSVAlpinDisziplinBewerbsnummer
            Me.TextBox_DSVAlpinBewerbsbezeichnung.Text = Hauptmenue.DSVAlpinDisziplinBewerbsbezeichnung
            Me.TextBox_DSVAlpinDisziplinName.Text = Hauptmenue.DSVAlpinDisziplinName
            ' A run count of 0 shows as an empty box, while 2 shows "2".
            Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge.Text = IIf(Hauptmenue.DSVAlpinDisziplinAnzahlDurchgaenge = 0, String.Empty, Hauptmenue.DSVAlpinDisziplinAnzahlDurchgaenge.ToString)
        Else
            ' Clearing every field keeps values from an earlier DSVAlpin file from lingering after
            ' switching to another file type.
            Me.GroupBox_DSVAlpin.Visible = False
            Me.TextBox_DSVAlpinBewerbsname.Text = String.Empty
            Me.TextBox_DSVAlpinBewerbstypname.Text = String.Empty
            Me.TextBox_DSVAlpinOrt.Text = String.Empty
            Me.TextBox_DSVAlpinAusrichter.Text = String.Empty
            Me.TextBox_DSVAlpinSaison.Text = String.Empty
            Me.TextBox_DSVAlpinDisziplinBewerbsnummer.Text = String.Empty
            Me.TextBox_DSVAlpinBewerbsbezeichnung.Text = String.Empty
            Me.TextBox_DSVAlpinDisziplinName.Text = String.Empty
            Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge.Text = String.Empty
        End If

    End Sub

#End Region

End Class
