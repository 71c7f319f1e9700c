Option Explicit On

''' <summary>
''' Gemeinsames Füllen der TableAdapter aus Dralevik.mdb (Einstellung DralevikConnectionString)
''' </summary>
Friend Module TableAdapterFuellen

    ''' <summary>
    ''' Füllt die Tabelle mit dem Ergebnis der Abfrage; die Werte gehen der Reihe nach an die ?.
    ''' </summary>
    ''' <returns>Anzahl der gelesenen Zeilen</returns>
    Friend Function Fuellen(ByVal dataTable As DataTable, ByVal bLeeren As Boolean, ByVal strSQL As String, ByVal ParamArray werte() As Object) As Integer
        Dim aConn As New OleDb.OleDbConnection
        Dim aCmd As OleDb.OleDbCommand

        aConn.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
        aCmd = New OleDb.OleDbCommand(strSQL, aConn)
        For Each wert As Object In werte
            aCmd.Parameters.AddWithValue("?", wert)
        Next

        If bLeeren Then
            dataTable.Clear()
        End If

        Try
            aConn.Open()
            Fuellen = New OleDb.OleDbDataAdapter(aCmd).Fill(dataTable)
            aConn.Close()
        Finally
            aConn.Dispose()
        End Try

    End Function

End Module
