#Region "Optionen"

Option Explicit On
Option Strict On
Option Infer On

#End Region

#Region "Imports"

Imports System.Data.OleDb
Imports System.Diagnostics

#End Region

Public Class DSVAlpinResultateImportieren

#Region "LOAD-Event"
    Private Sub DSVAlpinResultateImportieren_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Anpassung der Daten-Steuerelemente im Formular an die aktuellen Verhältnisse
        Button_ResultateImportieren.Enabled = True
        ' The progress bar stays hidden until an import starts.
        ProgressBar1.Visible = False

        Call Combobox_Disziplin_Fuellen()

    End Sub
#End Region

#Region "Funktionen"
    Private Sub Combobox_Disziplin_Fuellen()

        Dim dbConn As New OleDbConnection
        Dim dbCmd As New OleDbCommand

        Dim dbReader As OleDbDataReader

        dbConn.ConnectionString = CStr(My.Settings("DSVAlpinConnectionString"))
        dbCmd.Connection = dbConn

        ' Only active disciplines are listed, ordered by type. Jet/Access stores True as -1.
        dbCmd.CommandText = "SELECT tblDisziplin.dtyp, tblDisziplinTypen.dname, tblDisziplin.durchgaenge, tblDisziplin.bewerbsnummer " &
                            "FROM tblDisziplin " &
                            "INNER JOIN tblDisziplinTypen " &
                            "ON tblDisziplinTypen.dtyp = tblDisziplin.dtyp " &
                            "WHERE tblDisziplin.aktiv = -1 " &
                            "ORDER BY tblDisziplin.dtyp"

        Try
            'Verbindungsaufbau und Ausführung SQL
            dbConn.Open()
            dbReader = dbCmd.ExecuteReader()

            'Combobox löschen
            ComboBox_Disziplinname.Items.Clear()
            ' Only the name goes into the list, so the type is found again later by looking up
            ' this name.
            While dbReader.Read()
                'Disziplinnamen füllen
                ComboBox_Disziplinname.Items.Add(dbReader("dname"))
            End While

            'Verbindung schliessen
            dbReader.Close()
            dbConn.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If dbConn IsNot Nothing Then
                dbConn.Dispose()
            End If
        End Try

        'Combobox mit Defaultwert füllen
        ComboBox_Disziplinname.Text = "Disziplin wählen"

    End Sub
#End Region

#Region "Control-Events"
    Private Sub Button_ResultateImportieren_Click(sender As Object, e As EventArgs) Handles Button_ResultateImportieren.Click

        ' This must match exactly the placeholder text set at the end of
        ' Combobox_Disziplin_Fuellen. While it is still showing, a click does nothing.
        If ComboBox_Disziplinname.Text = "Disziplin wählen" Then

        Else
            ' Ask before anything changes, because the import below deletes the results imported
            ' earlier. Answering No leaves the main window's discipline settings as they were.
            If MsgBox("Alle bereits importierten Resultate werden gelöscht!" & vbNewLine &
                      "Möchtest Du fortfahren?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If

            'Deaktivieren der Buttons
            Button_ResultateImportieren.Enabled = False
            'Aktivieren und anpasen der Progressbar
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 0
            ' The four steps are detail loading, deleting, importing and preparing times. Each one
            ' sets Value to 1, 2, 3 or 4.
            ProgressBar1.Maximum = 4
            ProgressBar1.Value = 0
            ProgressBar1.Step = 1

            ' The combo box text is the discipline name, picked or typed. It is stored on the main
            ' window and used as the key for looking up the type.
            Dim disziplinname As String = ComboBox_Disziplinname.Text

            Dim dbConn As New OleDbConnection
            Dim dbCmd As New OleDbCommand
            Dim dbReader As OleDbDataReader

            '1. Schritt: Eintragen des Disziplintypen (disziplinname in Disziplintyp wandeln)

            'Abrufen des Disziplintyp
            Hauptmenue.DSVAlpinDisziplinName = disziplinname

            dbConn.ConnectionString = CStr(My.Settings("DSVAlpinConnectionString"))
            dbCmd.Connection = dbConn
            dbCmd.CommandText = "SELECT dtyp FROM tblDisziplinTypen WHERE dname = ?"
            dbCmd.Parameters.AddWithValue("@dname", disziplinname)

            Try
                'Verbindungsaufbau und Ausführung SQL
                dbConn.Open()
                dbReader = dbCmd.ExecuteReader

                dbReader.Read()
                ' Only the first row is read. If no type has this name, the read throws, the catch
                ' shows the message, DSVAlpinDisziplinTyp keeps its previous value and the import stops.
                Hauptmenue.DSVAlpinDisziplinTyp = CInt(dbReader("dtyp"))

                dbReader.Close()
                dbConn.Close()

            Catch ex As Exception
                Trace.TraceInformation(ex.Message)
                Trace.Flush()
                MsgBox(ex.Message)
                Button_ResultateImportieren.Enabled = True
                ProgressBar1.Visible = False
                Exit Sub
            Finally
                If dbConn IsNot Nothing Then
                    dbConn.Dispose()
                End If
            End Try

            ' The later queries have no placeholders, so the @dname parameter must not stay on the
            ' reused command.
            dbCmd.Parameters.Clear()

            '2. Schritt: Eintragen der Disziplin Auswertung

            'Abrufen der Disziplin Auswertung
            dbConn.ConnectionString = CStr(My.Settings("DSVAlpinConnectionString"))
            dbCmd.Connection = dbConn
            ' The tblListenkopf row with id = 0 holds the evaluation, and id = 1 holds the timing.
            ' A missing row gives an empty string, not an error.
            dbCmd.CommandText = "SELECT Value " &
                                "FROM tblListenkopf " &
                                "WHERE (disziplin = " & Hauptmenue.DSVAlpinDisziplinTyp & " AND id = 0)"

            Try
                'Verbindungsaufbau und Ausführung SQL
                dbConn.Open()
                dbReader = dbCmd.ExecuteReader()

                If dbReader.Read = True Then
                    Hauptmenue.DSVAlpinDisziplinAuswertung = CStr(dbReader("value"))
                Else
                    Hauptmenue.DSVAlpinDisziplinAuswertung = String.Empty
                End If

                dbReader.Close()
                dbConn.Close()

            Catch ex As Exception
                Trace.TraceInformation(ex.Message)
                Trace.Flush()
                MsgBox(ex.Message)
            Finally
                If dbConn IsNot Nothing Then
                    dbConn.Dispose()
                End If
            End Try

            '3. Schritt: Eintragen des Disziplin Timings

            'Abrufen des Disziplin Timings
            dbConn.ConnectionString = CStr(My.Settings("DSVAlpinConnectionString"))
            dbCmd.Connection = dbConn
            dbCmd.CommandText = "SELECT Value " &
                                "FROM tblListenkopf " &
                                "WHERE (disziplin = " & Hauptmenue.DSVAlpinDisziplinTyp & " AND id = 1)"

            Try
                'Verbindungsaufbau und Ausführung SQL
                dbConn.Open()
                dbReader = dbCmd.ExecuteReader()

                If dbReader.Read = True Then
                    Hauptmenue.DSVAlpinDisziplinTiming = CStr(dbReader("value"))
                Else
                    Hauptmenue.DSVAlpinDisziplinTiming = String.Empty
                End If

                dbReader.Close()
                dbConn.Close()

            Catch ex As Exception
                Trace.TraceInformation(ex.Message)
                Trace.Flush()
                MsgBox(ex.Message)
            Finally
                If dbConn IsNot Nothing Then
                    dbConn.Dispose()
                End If
            End Try

            '4. Schritt: Eintragen der Disziplindetails

            'Abrufen der Disziplindetails
            dbConn.ConnectionString = CStr(My.Settings("DSVAlpinConnectionString"))
            dbCmd.Connection = dbConn
            dbCmd.CommandText = "SELECT bewerbsnummer, bewerbsbezeichnung, durchgaenge " &
                                "FROM tblDisziplin " &
                                "WHERE dtyp = " & Hauptmenue.DSVAlpinDisziplinTyp.ToString

            Try
                'Verbindungsaufbau und Ausführung SQL
                dbConn.Open()
                dbReader = dbCmd.ExecuteReader

                ' Only the first row for this type is used. Bewerbsnummer and bewerbsbezeichnung
                ' are read as text, and the number of runs as an integer.
                dbReader.Read()

                Hauptmenue.DSVAlpinDisziplinBewerbsnummer = CStr(dbReader("bewerbsnummer"))
                Hauptmenue.DSVAlpinDisziplinBewerbsbezeichnung = CStr(dbReader("bewerbsbezeichnung"))

                Hauptmenue.DSVAlpinDisziplinAnzahlDurchgaenge = CInt(dbReader("durchgaenge"))

                dbReader.Close()
                dbConn.Close()

            Catch ex As Exception
                Trace.TraceInformation(ex.Message)
                Trace.Flush()
                MsgBox(ex.Message)
            Finally
                If dbConn IsNot Nothing Then
                    dbConn.Dispose()
                End If
            End Try

            ' The main window takes the new discipline values before the import, because the
            ' import is given DSVAlpinDisziplinTyp.
            Hauptmenue.InfofelderAktualisieren()
            Hauptmenue.MenueAktualisieren()

            'Ausfüllen der Progressbar
            ProgressBar1.Value = 1

            Dim myDSVAlpin As New DSVAlpin

            'Löschen der bereits importierten Resultate
            myDSVAlpin.DatenLoeschen()
            'Anpassung der Daten-Steuerelemente im Formular an die aktuellen Verhältnisse
            ProgressBar1.Value = 2

            'Importieren der Resultate
            myDSVAlpin.ResultateImportieren(Hauptmenue.DSVAlpinDisziplinTyp)
            'Anpassung der Daten-Steuerelemente im Formular an die aktuellen Verhältnisse
            ProgressBar1.Value = 3

            'Aufbereitung der Resultate
            myDSVAlpin.ZeitenAufbereiten()
            'Anpassung der Daten-Steuerelemente im Formular an die aktuellen Verhältnisse
            ProgressBar1.Value = 4

            myDSVAlpin = Nothing

            MsgBox("Die Resultate der Disziplin wurden erfolgreich importiert!")

            ' The dialog closes only after all four steps and the success message.
            Me.Close()

        End If

    End Sub

    Private Sub Label_Beschreibung1_Click(sender As Object, e As EventArgs) Handles Label_Beschreibung1.Click
    End Sub
#End Region

End Class
