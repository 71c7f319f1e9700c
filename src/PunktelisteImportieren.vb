' Imports a fixed-width LSV points list chosen by the user into the Punkteliste table. The textbox
' acts as the file picker: clicking it opens the dialog, and a confirmed file name replaces the
' placeholder text. The import button checks for that placeholder before doing anything. An import
' asks before replacing an existing list, clears it through Punkteliste, and counts line ends with
' FileLineCount to size the progress bar and the read loop. It then inserts one row per line,
' stores the date found on the line after them, and refreshes the main menu's list.
Imports System.IO

Public Class PunktelisteImportieren


    Private Sub PunktelisteImportieren_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button_Importieren.Enabled = True
        ' The import button compares against this exact text, so both strings must stay identical.
        Textbox_LSVDatei.Text = "--- LSV-Datei wählen ---"
        ProgressBar1.Visible = False
    End Sub

    Private Sub Textbox_LSVDatei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Textbox_LSVDatei.Click
        OpenFileDialog1.ShowDialog()
    End Sub


    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Me.Textbox_LSVDatei.Text = OpenFileDialog1.FileName


    End Sub

    Private Sub Button_Importieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Importieren.Click

        'DB-Connect für das Schreiben in die DB
        Dim conn As New OleDb.OleDbConnection
        'DB-Command für das Schreiben in die DB
        Dim cmd As New OleDb.OleDbCommand

        ' The placeholder still showing means no file was chosen, so the click is ignored and the
        ' form stays open.
        If Textbox_LSVDatei.Text = "--- LSV-Datei wählen ---" Then

        Else

            ' A non-empty list name on the main menu form signals an earlier import. Answering No
            ' leaves the table untouched, because deletion only happens after this check.
            If Hauptmenue_Punkteliste.TextBox_Punkteliste.Text <> String.Empty Then

                If MsgBox("Die bereits importierte Punkteliste wird gelöscht!" & vbCrLf & "Möchtest Du fortfahren?", MsgBoxStyle.YesNo) = vbNo Then
                    Exit Sub
                End If

            End If

            ' This blocks a second click during the import; only the next Load enables the button
            ' again.
            Button_Importieren.Enabled = False

            Dim objPunkteliste As New Punkteliste
            Call objPunkteliste.LoeschePunkteliste()

            Dim ITN As Integer
            Dim LNachname As String
            Dim LVorname As String
            Dim Jahrgang As Integer
            Dim Verein As String
            Dim Nation As String
            Dim SQL As String
            Dim Punkte As Double
            Dim Geschlecht As String
            Dim Datum As Date


            'Anzeige der Loading-Progressbar mit der Anzahl der Zeilen in der CSV-Datei
            Dim iDateizeilen As Integer
            Dim fs As FileStream = Nothing
            Dim r As StreamReader = Nothing

            Try
                ' FileLineCount counts carriage returns, and one is subtracted because the last
                ' line carries the date rather than a runner. A file with 101 line ends yields 100
                ' inserted rows.
                iDateizeilen = FileLineCount(Textbox_LSVDatei.Text) - 1

                ProgressBar1.Visible = True
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = iDateizeilen
                ProgressBar1.Value = 0
                ProgressBar1.Step = 1

                'Verbindungsstring
                conn.ConnectionString = My.Settings.Item("DralevikConnectionString")
                cmd.Connection = conn
                conn.Open()


                ' open existing file for reading.
                fs = New FileStream(Textbox_LSVDatei.Text, FileMode.Open, FileAccess.Read)
                r = New StreamReader(fs)
                ' Set the position to the beginning of the file.
                r.BaseStream.Seek(0, SeekOrigin.Begin)

                For iCounter As Integer = 1 To iDateizeilen

                    Dim tempstring As String = r.ReadLine

                    '* DSV-LSV     Berechnung         22.09.2015  08:59:26       *       Seite:     1
                    '                           Qualifikationsliste             *
                    '------------------------------------------------------------------------------------
                    '  opn  NNN NACHNAME        VORNAME        Jahrgang VEREIN                                                   NAT:          PT
                    '------------------------------------------------------------------------------------

                    ITN = RTrim(tempstring.Substring(0, 6))
                    ' Fields sit at fixed character positions: surname 10–29, first name 30–43,
                    ' birth year 44–47, club 54–83, nation 84–95, points 96–102, and sex at 105. A
                    ' line shorter than 106 characters makes Substring throw, which ends the
                    ' import in the Catch block.
                    LNachname = RTrim(tempstring.Substring(10, 20))
                    LVorname = RTrim(tempstring.Substring(30, 14))
                    ' Jahrgang and Punkte are filled by implicit string conversion, so a
                    ' non-numeric field also throws.
                    Jahrgang = tempstring.Substring(44, 4)
                    Verein = RTrim(tempstring.Substring(54, 30))
                    Nation = RTrim(tempstring.Substring(84, 12))
                    Punkte = LTrim(tempstring.Substring(96, 7))
                    Geschlecht = tempstring.Substring(105, 1)

                    SQL = "INSERT INTO Punkteliste (Punkteliste, SVID, Nachname, Vorname, Jahrgang, Verein, Nation, Punkte, Sex) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"

                    'Schreiben in das DB


                    cmd.CommandText = SQL
                    ' The same command is reused for every row, so the previous row's parameters
                    ' must be removed first.
                    cmd.Parameters.Clear()
                    ' OleDb binds the ? placeholders by position, not by name, so these calls must
                    ' follow the column order of the INSERT. The file name without its folder
                    ' becomes the list name on every row.
                    cmd.Parameters.AddWithValue("@Punkteliste", Path.GetFileName(Textbox_LSVDatei.Text))
                    cmd.Parameters.AddWithValue("@SVID", ITN)
                    cmd.Parameters.AddWithValue("@Nachname", LNachname)
                    cmd.Parameters.AddWithValue("@Vorname", LVorname)
                    cmd.Parameters.AddWithValue("@Jahrgang", Jahrgang)
                    cmd.Parameters.AddWithValue("@Verein", Verein)
                    cmd.Parameters.AddWithValue("@Nation", Nation)
                    cmd.Parameters.AddWithValue("@Punkte", Punkte)
                    cmd.Parameters.AddWithValue("@Sex", Geschlecht)
                    cmd.ExecuteNonQuery()

                    ProgressBar1.Value = iCounter
                Next

                conn.Close()


                'Ermittel des Datums aus der LSV-Datei
                '* DSV-LSV     Berechnung         22.09.2015  08:59:26       *       Seite:     1
                Dim datumszeile As String = r.ReadLine
                ' The next line after the loop is the file's final line. Characters 30–39 of it
                ' are converted to a Date, matching the date position in the header sample.
                Datum = datumszeile.Substring(30, 10)

                'Eintragen des Datums in die DB.
                Call objPunkteliste.DatumEintragen(Datum)

                r.Close()
                fs.Close()

                objPunkteliste = Nothing
                ' This refreshes the main menu so it shows the newly imported list.
                Call Hauptmenue_Punkteliste.FuelleBlockPunkteliste()

                MsgBox("Es wurden " & iDateizeilen.ToString & " Läufer eingelesen.")
                Me.Close()

            Catch ex As Exception

                Trace.TraceInformation(ex.Message)
                Trace.Flush()
                ' Rows inserted before the failure remain in the table, because no transaction
                ' wraps the loop.
                MsgBox("Fehler beim Import der Punkteliste:" & vbCrLf & ex.Message)

            Finally
                ' On success these objects were already closed above; on failure they are closed
                ' only here.
                If r IsNot Nothing Then
                    r.Close()
                End If
                If fs IsNot Nothing Then
                    fs.Close()
                End If
                If conn IsNot Nothing Then
                    conn.Dispose()
                End If
            End Try

            ' The form closes after a failed import as well as after a successful one.
            Me.Close()

        End If

    End Sub


    ''' <summary>
    ''' Counts carriage-return bytes (13) in chunks of 16384 bytes. A final line without a trailing
    ''' CR, or a file with LF-only line ends, adds nothing to the count.
    ''' </summary>
    Private Function FileLineCount(ByVal Filename As String) As Integer
        Dim lineCount As Integer = 0
        Using stream = New FileStream(Filename, FileMode.Open, FileAccess.Read)
            Dim data(16384) As Byte
            Dim dataRead As Integer
            Dim pos As Integer
            Do
                dataRead = stream.Read(data, 0, 16384)
                pos = -1
                Do
                    ' The search covers only the bytes read in this chunk, starting just after the
                    ' previous hit. With pos at -1 the count is dataRead, and when dataRead is 0
                    ' the count is 0, which ends both loops.
                    pos = Array.IndexOf(Of Byte)(data, CType(13, Byte), pos + 1, dataRead - pos - 1)
                    If pos >= 0 Then
                        lineCount += 1
                    End If
                Loop While pos >= 0
            Loop While Not dataRead = 0
            stream.Close()
        End Using
        FileLineCount = lineCount
    End Function


End Class
