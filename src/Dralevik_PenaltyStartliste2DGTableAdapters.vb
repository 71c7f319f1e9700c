Option Explicit On

Namespace Dralevik_PenaltyStartliste2DGTableAdapters

    ''' <summary>
    ''' Liest die Startliste des 2. Durchgangs (tblTeilnehmer mit startpos2dg) aus Dralevik.mdb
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
        ''' Füllt die Tabelle mit allen Läufern, die eine Startposition im 2. DG haben, nach Geschlecht und Startposition
        ''' </summary>
        ''' <returns>Anzahl der gelesenen Zeilen</returns>
        Public Overridable Function Fill(ByVal dataTable As Dralevik_PenaltyStartliste2DG.tblTeilnehmerDataTable) As Integer
            Dim strSQL As String

            strSQL = "SELECT id, zugewiesen, sex, nachname, vorname, startnr, verein, nation, jahrgang, klasse, mannschaft, svid, " &
                 "Zeit1, Zeit2, ZeitGesamt, Punktewertung, PlatzProGeschlecht, PunkteProGeschlecht, Ort, Ausrichter, " &
                 "Bewerbsbezeichnung, Bewerbsnummer, Disziplin, Auswertung, Timing, Version, " &
                 "Zeit1Zeitueberschreitung, Zeit2Zeitueberschreitung, startpos2dg, DG1PenaltyBemerkung " &
                 "FROM tblTeilnehmer WHERE startpos2dg IS NOT NULL ORDER BY sex, startpos2dg"
            Return TableAdapterFuellen.Fuellen(dataTable, ClearBeforeFill, strSQL)

        End Function

    End Class

End Namespace
