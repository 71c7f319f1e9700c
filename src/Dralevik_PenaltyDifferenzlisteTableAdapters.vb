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
            Dim aConn As New OleDb.OleDbConnection
            Dim aCmd As OleDb.OleDbCommand
            Dim adapter As OleDb.OleDbDataAdapter
            Dim strSQL As String

            aConn.ConnectionString = CStr(My.Settings("DralevikConnectionString"))

            strSQL = "SELECT DSVAlpinPenaltyZUoderDQoderNIZ.RennNr AS RennNr, DSVAlpinPenaltyZUoderDQoderNIZ.durchgang AS durchgang, " &
                 "DSVAlpinPenaltyZUoderDQoderNIZ.startnr AS startnr, DSVAlpinPenaltyZUoderDQoderNIZ.ergcode AS ergcode, " &
                 "tblTeilnehmer.sex AS sex, tblTeilnehmer.nachname AS nachname, tblTeilnehmer.vorname AS vorname " &
                 "FROM DSVAlpinPenaltyZUoderDQoderNIZ LEFT JOIN tblTeilnehmer ON tblTeilnehmer.startnr = DSVAlpinPenaltyZUoderDQoderNIZ.startnr " &
                 "ORDER BY DSVAlpinPenaltyZUoderDQoderNIZ.durchgang, DSVAlpinPenaltyZUoderDQoderNIZ.startnr"
            aCmd = New OleDb.OleDbCommand(strSQL, aConn)

            If ClearBeforeFill Then
                dataTable.Clear()
            End If

            Try
                aConn.Open()
                adapter = New OleDb.OleDbDataAdapter(aCmd)
                Fill = adapter.Fill(dataTable)
                aConn.Close()
            Finally
                If aConn IsNot Nothing Then aConn.Dispose()
            End Try

        End Function

    End Class

End Namespace
