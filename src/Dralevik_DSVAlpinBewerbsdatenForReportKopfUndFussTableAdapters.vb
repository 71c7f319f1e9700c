Option Explicit On

Namespace Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFussTableAdapters

    ''' <summary>
    ''' Liest Kopf- und Fußdaten eines Rennens aus DSVAlpinBewerbsdaten in Dralevik.mdb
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
        ''' Füllt die Tabelle mit der Zeile des Rennens RennNr
        ''' </summary>
        ''' <returns>Anzahl der gelesenen Zeilen</returns>
        Public Overridable Function Fill(ByVal dataTable As Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss.DSVAlpinBewerbsdatenDataTable, ByVal RennNr As String) As Integer
            Dim strSQL As String

            strSQL = "SELECT RennNr, Saison, Veranstaltung, Disziplin, Datum, OrganisatorName, OrganisatorLSV, " &
                 "Penalty_Durchgang, Penalty_BestzeitWeiblichPenalty, Penalty_BestzeitMaennlichPenalty " &
                 "FROM DSVAlpinBewerbsdaten WHERE RennNr = ?"
            Return TableAdapterFuellen.Fuellen(dataTable, ClearBeforeFill, strSQL, If(RennNr, String.Empty))

        End Function

    End Class

End Namespace
