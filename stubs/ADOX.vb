' Stand-in für ADOX (Microsoft ADO Ext. for DDL and Security, COM-Klasse ADOX.Catalog).
'
' ADOX ist eine COM-Komponente von Windows; unter Mono bricht schon Activator.CreateInstance des
' COM-Typs den ganzen Prozess ab. Das Programm braucht von ADOX nur Catalog.Create, das die leere
' Datenbankdatei anlegt. Die Datenbankdateien sind hier SQLite-Dateien (siehe OleDb.vb, der
' Stand-in für den Jet-OLE-DB-Provider); Create legt deshalb eine leere SQLite-Datei an.
Imports System.IO
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

Namespace Global.ADOX

    ''' <summary>
    ''' Katalog einer Datenbank. Nur Create wird benutzt.
    ''' </summary>
    Public Class Catalog

        ' HRESULTs, wie ADOX sie liefert
        Private Const E_FAIL As Integer = &H80004005
        Private Const DB_E_DUPLICATEDATASOURCE As Integer = &H80040E17

        ''' <summary>
        ''' Legt die leere Datenbankdatei an, die "Data Source" in der Verbindungszeichenfolge nennt.
        ''' Wie ADOX schlägt das mit einer COMException fehl, wenn die Datei schon besteht.
        ''' </summary>
        Public Function Create(ByVal ConnectString As String) As Object
            Dim datei As String = Global.System.Data.OleDb.OleDbConnection.DateiAusVerbindung(ConnectString)

            If datei = "" Then
                Throw New COMException("Die Verbindungszeichenfolge nennt keine Datenbankdatei (Data Source).", E_FAIL)
            End If
            If File.Exists(datei) Then
                Throw New COMException("Die Datenbank '" & datei & "' ist bereits vorhanden.", DB_E_DUPLICATEDATASOURCE)
            End If

            Try
                ' Eine Tabelle anlegen und wieder löschen schreibt den SQLite-Dateikopf; die Datei
                ' ist danach eine gültige, leere Datenbank.
                Using verbindung As New SqliteConnection("Data Source=" & datei & ";Version=3")
                    verbindung.Open()
                    Using befehl As New SqliteCommand("CREATE TABLE Jet_Neu (x INTEGER); DROP TABLE Jet_Neu;", verbindung)
                        befehl.ExecuteNonQuery()
                    End Using
                    verbindung.Close()
                End Using
            Catch ex As Exception
                Throw New COMException("Die Datenbank '" & datei & "' konnte nicht angelegt werden: " & ex.Message, E_FAIL)
            End Try

            Return Nothing
        End Function

    End Class

End Namespace
