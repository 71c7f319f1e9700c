Option Explicit On

Namespace Dralevik_PenaltyDifferenzlisteTableAdapters

    ''' <summary>
    ''' Liest die NIZ/DQ-Liste (DSVAlpinPenaltyZUoderDQoderNIZ) mit den Namen aus tblTeilnehmer aus Dralevik.mdb
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class DSVAlpinPenaltyDQorNIZTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Tabelle vor dem Füllen leeren
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Füllt die Tabelle mit allen NIZ/DQ-Einträgen, nach Durchgang und Startnummer
        ''' </summary>
        ''' <returns>Anzahl der gelesenen Zeilen</returns>
        Public Overridable Function Fill(ByVal dataTable As Dralevik_PenaltyDifferenzliste.DSVAlpinPenaltyDQorNIZDataTable) As Integer
            Dim strSQL As String

            strSQL = "SELECT DSVAlpinPenaltyZUoderDQoderNIZ.RennNr AS RennNr, DSVAlpinPenaltyZUoderDQoderNIZ.durchgang AS durchgang, " &
                 "DSVAlpinPenaltyZUoderDQoderNIZ.startnr AS startnr, DSVAlpinPenaltyZUoderDQoderNIZ.ergcode AS ergcode, " &
                 "tblTeilnehmer.sex AS sex, tblTeilnehmer.nachname AS nachname, tblTeilnehmer.vorname AS vorname " &
                 "FROM DSVAlpinPenaltyZUoderDQoderNIZ LEFT JOIN tblTeilnehmer ON tblTeilnehmer.startnr = DSVAlpinPenaltyZUoderDQoderNIZ.startnr " &
                 "ORDER BY DSVAlpinPenaltyZUoderDQoderNIZ.durchgang, DSVAlpinPenaltyZUoderDQoderNIZ.startnr"
            Return TableAdapterFuellen.Fuellen(dataTable, ClearBeforeFill, strSQL)

        End Function

    End Class

End Namespace
