Option Explicit On

''' <summary>
''' Auswahl der Verbände (Nationen) für die Punktewertung. Die Tabelle AuswahlNation legt
''' DB.ErstelleTabelle_AuswahlNation an; PlatzProGeschlechtEintragen wertet nur Läufer dieser Nationen.
''' </summary>
Public Class AuswahlNation

    ''' <summary>
    ''' Trägt eine Nation in die Auswahl-Tabelle ein
    ''' </summary>
    ''' <param name="Nation">Nation, wie sie in tblTeilnehmer.nation steht</param>
    Public Sub Insert(ByVal Nation As String)
        Dim connect1 As New OleDb.OleDbConnection
        Dim command1 As New OleDb.OleDbCommand
        Dim strSQL As String

        connect1.ConnectionString = CStr(My.Settings("DralevikConnectionString"))

        Try
            connect1.Open()

            ' Die Nation geht als Parameter hinein, die Spalte ist TEXT(10) NOT NULL.
            strSQL = "INSERT INTO AuswahlNation (Nation) VALUES (?)"
            command1 = New OleDb.OleDbCommand(strSQL, connect1)
            command1.Parameters.AddWithValue("?", If(Nation, String.Empty))
            command1.ExecuteNonQuery()

            connect1.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not connect1 Is Nothing Then connect1.Dispose()
        End Try

    End Sub

End Class
