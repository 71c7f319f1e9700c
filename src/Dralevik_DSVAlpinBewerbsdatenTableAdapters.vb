Option Explicit On

Namespace Dralevik_DSVAlpinBewerbsdatenTableAdapters

    ''' <summary>
    ''' Liest die Bewerbsdaten (Schiedsrichterbericht, Penalty) eines Rennens aus Dralevik.mdb
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class DSVAlpinBewerbsdatenTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Tabelle vor dem Füllen leeren
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Füllt die Tabelle mit der Zeile des Rennens RennNr (Spalten ohne Datenbankspalte bleiben leer)
        ''' </summary>
        ''' <returns>Anzahl der gelesenen Zeilen</returns>
        Public Overridable Function Fill(ByVal dataTable As Dralevik_DSVAlpinBewerbsdaten.DSVAlpinBewerbsdatenDataTable, ByVal RennNr As String) As Integer
            ' The query text is a fixed string, and RennNr reaches the database only through the
            ' single ? placeholder, so characters in a race number cannot alter the statement.
            Dim strSQL As String

            ' Each name in this select list must exist in DSVAlpinBewerbsdaten, since the string
            ' is not checked when the program is compiled; a column added to the data table but
            ' not listed here keeps no value.
            strSQL = "SELECT RennNr, Saison, OrganisatorName, OrganisatorLSV, Datum, Veranstaltung, Disziplin, " &
                 "SchiedsrichterName, SchiedsrichterVereinVerband, RennleiterName, RennleiterVereinVerband, " &
                 "TrainervertreterName, TrainervertreterVereinVerband, EDVKampfrichterName, " &
                 "EDVKampfrichterVereinVerband, StartrichterName, StartrichterVereinVerband, ZielrichterName, " &
                 "ZielrichterVereinVerband, Auslosung, RennstreckeName, MedizinischerLeiter, Siegerehrung, " &
                 "Torrichter, OrganisationsleiterName, DSVPunkteberechnung, Zeitmessgeraet, Kabelverbindung, " &
                 "AnzahlTeilnehmer, Einschaltzeit, Funkverbindung, AnzahlTeilnehmerNichtAmStart1DG, " &
                 "Synchronzeit, ProblemeZeitmessung, AnzahlTeilnehmerGewertet, RennstreckeOrt, " &
                 "Schneeverhaeltnisse, FISHomologiert, TemperaturStart, TemperaturZiel, DG1KurssetzerName, " &
                 "DG1KurssetzerVereinVerband, DG1Streckenlaenge, DG1HMStart, DG1HMZiel, DG1Hoehendifferenz, " &
                 "DG1AnzahlTore, DG1AnzahlRichtungsaenderungen, DG1Bestzeit, DG1Startzeit, DG2KurssetzerName, " &
                 "DG2KurssetzerVereinVerband, DG2Streckenlaenge, DG2HMStart, DG2HMZiel, DG2Hoehendifferenz, " &
                 "DG2AnzahlTore, DG2AnzahlRichtungsaenderungen, DG2Bestzeit, DG2Startzeit, BemerkungKurssetzer, " &
                 "BemerkungStreckenlaenge, BemerkungHoehendifferenz, BemerkungAnzahlToreUndRichtungsaenderungen, " &
                 "BemerkungBestzeit, SpezielleGefahren, VerwendeteStangenUndFlaggen, " &
                 "StreckenverbesserungDurchJury, RettungsdienstAusreichend, Unfaelle, WitterungUndSicht, " &
                 "Proteste, SanktionenGegenLaeufer, UnterstuetzungDerJury, Bemerkung1, Bemerkung2, Bemerkung3, " &
                 "AusstellerName, AusstellerTelefon, AusstellerEmail, Penalty_BestzeitWeiblichStnr, " &
                 "Penalty_BestzeitWeiblichNachname, Penalty_BestzeitWeiblichVorname, " &
                 "Penalty_BestzeitWeiblichNetto, Penalty_BestzeitWeiblichNetto20, " &
                 "Penalty_BestzeitWeiblichPenalty, Penalty_BestzeitMaennlichStnr, " &
                 "Penalty_BestzeitMaennlichNachname, Penalty_BestzeitMaennlichVorname, " &
                 "Penalty_BestzeitMaennlichNetto, Penalty_BestzeitMaennlichNetto20, " &
                 "Penalty_BestzeitMaennlichPenalty, Penalty_Durchgang, Penalty_WeiblichNIZ, Penalty_WeiblichDQ, " &
                 "Penalty_WeiblichZeitueberschreitung, Penalty_MaennlichNIZ, Penalty_MaennlichDQ, " &
                 "Penalty_MaennlichZeitueberschreitung " &
                 "FROM DSVAlpinBewerbsdaten WHERE RennNr = ?"
            ' RennNr is the only value after the SQL, so it fills the one ? placeholder; If turns
            ' Nothing into an empty string, so Fill(table, Nothing) looks for rows whose RennNr is
            ' empty instead of sending a null. ClearBeforeFill is passed on unchanged.
            Return TableAdapterFuellen.Fuellen(dataTable, ClearBeforeFill, strSQL, If(RennNr, String.Empty))

        End Function

    End Class

End Namespace
