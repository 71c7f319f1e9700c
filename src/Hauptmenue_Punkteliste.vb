Public Class Hauptmenue_Punkteliste

    ''' <summary>
    ''' Lädt die Punkteliste und Ausgabe der Anzahl der in der Liste befindlichen Namen.
    ''' </summary>
    ''' <remarks>ObjPunkteliste.Anzahl</remarks>
    Public Sub FuelleBlockPunkteliste()

        Dim ObjPunkteliste As Punkteliste
        ObjPunkteliste = New Punkteliste
        ObjPunkteliste.LadePunkteliste()

        Me.TextBox_Punkteliste.Text = ObjPunkteliste.PunktelisteBez
        ' IIf evaluates both branches, so Datum is always read; the date shows blank only when the
        ' list holds no runners.
        Me.TextBox_PunktelisteDatum.Text = IIf(ObjPunkteliste.Anzahl = 0, String.Empty, ObjPunkteliste.Datum)
        ' A count of zero is still shown.
        Me.Label_PunktelisteHinweis.Text = "Es befinden sich " + ObjPunkteliste.Anzahl.ToString + " Läufer in der Punkteliste."

        ObjPunkteliste = Nothing


    End Sub

End Class
