Option Explicit On

''' <summary>
''' Zugriff auf die Tabelle Punkteliste der Dralevik-Datenbank.
''' Jede Methode öffnet ihre eigene Verbindung aus der Einstellung DralevikConnectionString.
''' </summary>
Public Class Punkteliste

    '
    ' PunktelisteBez      Dateiname der importierten Punkteliste (leer, wenn die Tabelle leer ist)
    ' Datum               Datum der Punkteliste (aus der Schlusszeile der Datei)
    ' Anzahl              Anzahl der Läufer in der Punkteliste
    '
    Public PunktelisteBez As String = String.Empty
    Public Datum As Date
    Public Anzahl As Integer

#Region "Methoden"

    ''' <summary>
    ''' Liest Bezeichnung, Datum und Anzahl der Läufer der Punkteliste.
    ''' </summary>
    Public Sub LadePunkteliste()
        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand
        Dim reader As OleDb.OleDbDataReader

        Try
            conn.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
            cmd.Connection = conn
            conn.Open()

            cmd.CommandText = "SELECT COUNT(*) FROM Punkteliste"
            Anzahl = CInt(cmd.ExecuteScalar())

            cmd.CommandText = "SELECT TOP 1 Punkteliste, Datum FROM Punkteliste"
            reader = cmd.ExecuteReader()
            If reader.Read() Then
                PunktelisteBez = CStr(reader("Punkteliste"))
                If Not IsDBNull(reader("Datum")) Then
                    Datum = CDate(reader("Datum"))
                End If
            End If
            reader.Close()

            conn.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
        Finally
            If conn IsNot Nothing Then
                conn.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Löscht alle Läufer der Punkteliste.
    ''' </summary>
    Public Sub LoeschePunkteliste()
        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand

        Try
            conn.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
            conn.Open()

            cmd = New OleDb.OleDbCommand("DELETE FROM Punkteliste", conn)
            cmd.ExecuteNonQuery()

            conn.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
        Finally
            If conn IsNot Nothing Then
                conn.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Trägt das Datum der Punkteliste in alle Zeilen der Tabelle ein.
    ''' </summary>
    Public Sub DatumEintragen(ByVal dtDatum As Date)
        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand

        Try
            conn.ConnectionString = CStr(My.Settings("DralevikConnectionString"))
            conn.Open()

            cmd = New OleDb.OleDbCommand("UPDATE Punkteliste SET Datum = ?", conn)
            cmd.Parameters.AddWithValue("@Datum", dtDatum)
            cmd.ExecuteNonQuery()

            conn.Close()
            Datum = dtDatum

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
        Finally
            If conn IsNot Nothing Then
                conn.Dispose()
            End If
        End Try

    End Sub

#End Region

End Class
