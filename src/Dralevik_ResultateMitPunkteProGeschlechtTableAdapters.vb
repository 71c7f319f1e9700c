Option Explicit On

Namespace Dralevik_ResultateMitPunkteProGeschlechtTableAdapters

    ''' <summary>
    ''' Liest die Läufer mit Platz und Punkten pro Geschlecht (Punktewertung) aus Dralevik.mdb
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class tblTeilnehmerTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Tabelle vor dem Füllen leeren
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Füllt die Tabelle mit den gewerteten Läufern (PlatzProGeschlecht > 0), nach Geschlecht und Platz
        ''' </summary>
        ''' <returns>Anzahl der gelesenen Zeilen</returns>
        Public Overridable Function Fill(ByVal dataTable As Dralevik_ResultateMitPunkteProGeschlecht.tblTeilnehmerDataTable) As Integer
            Dim strSQL As String

            strSQL = "SELECT id, zugewiesen, sex, nachname, vorname, verein, nation, jahrgang, klasse, mannschaft, svid, " &
                 "Zeit1, Zeit2, ZeitGesamt, PlatzProGeschlecht, PunkteProGeschlecht, " &
                 "Bewerbsbezeichnung, Bewerbsnummer, Disziplin, Ort, Ausrichter, Auswertung, Timing, Version " &
                 "FROM tblTeilnehmer WHERE PlatzProGeschlecht > 0 ORDER BY sex, PlatzProGeschlecht"
            Return TableAdapterFuellen.Fuellen(dataTable, ClearBeforeFill, strSQL)

        End Function

    End Class

End Namespace
