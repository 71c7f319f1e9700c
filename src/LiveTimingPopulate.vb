''' <summary>
''' Fills a competition file with simulated timing data, so live timing can be tried out without a
''' real race. On each tick a timer calls ZeitEintragen. Each call either sends the next unstarted
''' participant to the start or brings the next runner on course to the finish with a random run
''' time, writing to tblZeit in the chosen Jet file. Planned non-starters and non-finishers are
''' first parked in tblZeitTmp in the settings database, and only the Ausscheidung button writes
''' them to tblZeit. A discipline and then a file must be chosen before the timer can start. Both
''' list views are refilled after every change, which also refreshes LastStartTime.
''' </summary>
Public Class LiveTimingPopulate
    ''' <summary>
    ''' Scratch holder for whichever connection string was assigned last.
    ''' Button_ZeitenLoeschen_Click and Listview_tblZeit_Fuellen overwrite it before each use, so no
    ''' value in it carries meaning from one call to the next.
    ''' </summary>
    Dim ConnectionString As String
    ''' <summary>
    ''' Held as a Jet date value counted in days, so one second is 1/86400. Listview_tblZeit_Fuellen
    ''' resets it to 0 on every refill and then takes the start of the highest start number that has
    ''' one. fct_Startzeit adds one timer interval to it.
    ''' </summary>
    Dim LastStartTime As Double 'letzte Startzeit - für Berechnungen
    ''' <summary>
    ''' Total number of participants, read from the file in OpenFileDialog1_FileOk. It is the
    ''' ProgressBar maximum and the target that ZeitEintragen counts toward before it stops the
    ''' timer.
    ''' </summary>
    Dim AnzahlGesamt As Integer

    ''' <summary>
    ''' All actions stay disabled until OpenFileDialog1_FileOk has a competition file to work on.
    ''' </summary>
    Private Sub LiveTimingPopulate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FelderInitialisieren()

        Button_TimerStart.Enabled = False
        Button_TimerStop.Enabled = False
        Button_ZeitenLoeschen.Enabled = False
        Button_AusscheidungDurchfuehren.Enabled = False
    End Sub

    ''' <summary>
    ''' Resets every input to its default: run times between 55 and 125 seconds and at most 2
    ''' runners on course at once.
    ''' </summary>
    Private Sub FelderInitialisieren()
        Combobox_Schnittstelle_Fuellen()
        Combobox_Durchgang_Fuellen()
        Combobox_Disziplin_Fuellen()
        Combobox_TimerIntervall_Fuellen()
        TextBox_LaufzeitMin.Text = 55
        TextBox_LaufzeitMax.Text = 125
        TextBox_MaxAnzLaeuferAufDerStrecke.Text = 2
        TextBox_TimerHinweis.Text = String.Empty
        TextBox_TimerHinweisStatus.Text = String.Empty
        TextBox_TimerStartnr.Text = String.Empty
        TextBox_HinweisAbgeschlossen.Text = String.Empty

        ProgressBar1.Value = 0
    End Sub

    Private Sub Combobox_Schnittstelle_Fuellen()
        Dim dic As New Dictionary(Of String, String)
        dic.Add("DSVAlpin", "DSVAlpin")
        ComboBox_Schnittstelle.DataSource = New BindingSource(dic, Nothing)
        ComboBox_Schnittstelle.DisplayMember = "Value"
        ComboBox_Schnittstelle.ValueMember = "Key"
        ComboBox_Schnittstelle.SelectedValue = "DSVAlpin"
    End Sub

    ''' <summary>
    ''' The keys are the run numbers, and they go directly into every SQL statement as durchgang.
    ''' </summary>
    Private Sub Combobox_Durchgang_Fuellen()
        Dim dic As New Dictionary(Of String, String)
        dic.Add("1", "1")
        dic.Add("2", "2")
        ComboBox_Durchgang.DataSource = New BindingSource(dic, Nothing)
        ComboBox_Durchgang.DisplayMember = "Value"
        ComboBox_Durchgang.ValueMember = "Key"
        ComboBox_Durchgang.SelectedValue = "1"
    End Sub

    ''' <summary>
    ''' The empty first entry means no discipline is chosen, which the click and start checks test
    ''' for. Keys 0 to 5 are put into SQL as disziplin, and fct_strStartnr uses them to pick the
    ''' start number column.
    ''' </summary>
    Private Sub Combobox_Disziplin_Fuellen()
        Dim dic As New Dictionary(Of String, String)
        dic.Add("", "")
        dic.Add("0", "AF")
        dic.Add("1", "SG")
        dic.Add("2", "SL")
        dic.Add("3", "RS")
        dic.Add("4", "KO-SL")
        dic.Add("5", "PS")
        ComboBox_Disziplin.DataSource = New BindingSource(dic, Nothing)
        ComboBox_Disziplin.DisplayMember = "Value"
        ComboBox_Disziplin.ValueMember = "Key"
        ComboBox_Disziplin.SelectedItem = ""
    End Sub

    ''' <summary>
    ''' Values are seconds. Button_TimerStart_Click turns the selection into the tick interval, and
    ''' fct_Startzeit uses it as the gap between simulated starts.
    ''' </summary>
    Private Sub Combobox_TimerIntervall_Fuellen()
        ComboBox_TimerIntervall.Items.Add(2)
        ComboBox_TimerIntervall.Items.Add(5)
        ComboBox_TimerIntervall.Items.Add(10)
        ComboBox_TimerIntervall.Items.Add(15)
        ComboBox_TimerIntervall.Items.Add(30)
        ComboBox_TimerIntervall.Items.Add(60)
        ComboBox_TimerIntervall.SelectedItem = 2
    End Sub

    ''' <summary>
    ''' A discipline is required first because the list fills run right after a file is chosen, and
    ''' they build column names through fct_strStartnr.
    ''' </summary>
    Private Sub Textbox_PfadDSVAlpin_Click(sender As Object, e As EventArgs) Handles Textbox_PfadDSVAlpin.Click
        If Me.ComboBox_Disziplin.SelectedValue = "" Then
            MsgBox("Bitte wähle zuerst eine Disziplin!")
        Else
            OpenFileDialog1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Runs once the user confirms a file. It reads the file's name and participant count, enables
    ''' the actions and fills both lists.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Textbox_PfadDSVAlpin.Text = OpenFileDialog1.FileName

        Dim dsvObj As New DSVAlpin
        ' The value in TextBox_bname filters tblZeitTmp rows in the count, delete, candidate and
        ' DNF queries, so pending rows of different files stay apart.
        TextBox_bname.Text = dsvObj.GetBname(Textbox_PfadDSVAlpin.Text)
        ' This must be set before the timer starts, since ZeitEintragen and the ProgressBar
        ' maximum depend on it.
        AnzahlGesamt = dsvObj.AnzahlLaeuferGesamt(Textbox_PfadDSVAlpin.Text)
        dsvObj = Nothing

        Button_TimerStart.Enabled = True
        Button_TimerStop.Enabled = False
        Button_ZeitenLoeschen.Enabled = True
        Button_AusscheidungDurchfuehren.Enabled = True

        ' Filling the tblZeit list also sets LastStartTime, so a resumed session starts its next
        ' runner after the latest recorded start.
        Listview_tblZeit_Fuellen()
        Listview_tblZeitTmp_Fuellen()
    End Sub

    Private Sub OpenConnections()

    End Sub

    ''' <summary>
    ''' Clears the simulated data for the selected discipline and run from both the competition file
    ''' and the settings database, so a run can be generated again.
    ''' </summary>
    Private Sub Button_ZeitenLoeschen_Click(sender As Object, e As EventArgs) Handles Button_ZeitenLoeschen.Click
        Dim intRows As Integer
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmd As System.Data.OleDb.OleDbCommand
        Dim strSQL As String

        'tblZeit
        If Textbox_PfadDSVAlpin.Text = String.Empty Then
            MsgBox("Bitte wähle zuerst eine Bewerbsdatei!")
            Exit Sub
        Else
            ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Textbox_PfadDSVAlpin.Text
        End If

        cnn.ConnectionString = ConnectionString
        cnn.Open()
        ' Only the row count of this first delete is reported at the end; removed tblZeitTmp rows
        ' are not counted.
        strSQL = "DELETE * FROM tblZeit WHERE disziplin = " & Me.ComboBox_Disziplin.SelectedValue & " AND " & "durchgang = " & Me.ComboBox_Durchgang.SelectedValue
        cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
        intRows = cmd.ExecuteNonQuery()
        cnn.Close()

        'tblZeitTmp
        ConnectionString = My.Settings.DralevikConnectionString
        cnn.ConnectionString = ConnectionString
        cnn.Open()
        ' OLE DB binds the ? placeholder by position, so the parameter added below fills bname.
        ' Pending rows of other files are therefore left alone.
        strSQL = "DELETE * FROM tblZeitTmp " _
                & "WHERE bname = ? AND " _
                & "disziplin = " & Me.ComboBox_Disziplin.SelectedValue & " AND " _
                & "durchgang = " & Me.ComboBox_Durchgang.SelectedValue

        cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
        cmd.Parameters.AddWithValue("bname", Me.TextBox_bname.Text)
        cmd.ExecuteNonQuery()
        cnn.Close()

        Listview_tblZeit_Fuellen()
        Listview_tblZeitTmp_Fuellen()
        TextBox_TimerHinweis.Text = String.Empty
        TextBox_TimerHinweisStatus.Text = String.Empty
        TextBox_TimerStartnr.Text = String.Empty
        TextBox_HinweisAbgeschlossen.Text = String.Empty
        MsgBox("Es wurden " & intRows.ToString & " Zeiten gelöscht!")
    End Sub

    ''' <summary>
    ''' Checks every required input before any tick runs. After that the timer runs ZeitEintragen
    ''' until ZeitEintragen stops it or Stop is clicked.
    ''' </summary>
    Private Sub Button_TimerStart_Click(sender As Object, e As EventArgs) Handles Button_TimerStart.Click
        'Pflichtfelder checken
        If Me.ComboBox_Schnittstelle.SelectedValue = "" Then
            MsgBox("Bitte wähle zuerst eine Schnittstelle!")
            Exit Sub
        End If

        If Me.ComboBox_Disziplin.SelectedValue = "" Then
            MsgBox("Bitte wähle zuerst eine Disziplin!")
            Exit Sub
        End If

        If Me.Textbox_PfadDSVAlpin.Text = "" Then
            MsgBox("Bitte wähle zuerst eine Bewerbsdatei!")
            Exit Sub
        End If

        If Me.TextBox_LaufzeitMin.Text = "" Then
            MsgBox("Bitte wähle zuerst eine LaufzeitMin!")
            Exit Sub
        End If

        If Me.TextBox_LaufzeitMax.Text = "" Then
            MsgBox("Bitte wähle zuerst eine LaufzeitMax!")
            Exit Sub
        End If

        ' Keeps the random run-time range in ZeitEintragen from being empty or reversed.
        If CInt(Me.TextBox_LaufzeitMin.Text) >= CInt(Me.TextBox_LaufzeitMax.Text) Then
            MsgBox("LaufzeitMin >= LaufzeitMax!")
            Exit Sub
        End If


        If Me.TextBox_MaxAnzLaeuferAufDerStrecke.Text = "" Then
            MsgBox("Bitte wähle zuerst MaxAnzLaeuferAufDerStrecke!")
            Exit Sub
        End If

        'Alles OK, Timer starten
        Button_ZeitenLoeschen.Enabled = False
        ' Deleting times and applying eliminations stay disabled while ticks write data, until
        ' TimerStop enables them again.
        Button_TimerStart.Enabled = False
        Button_TimerStop.Enabled = True
        Button_AusscheidungDurchfuehren.Enabled = False

        ' Seconds are converted to milliseconds: a selection of 5 gives 5000.
        Timer1.Interval = Me.ComboBox_TimerIntervall.SelectedItem * 1000
        ProgressBar1.Maximum = AnzahlGesamt
        ProgressBar1.Step = 1
        ProgressBar1.Value = 0
        Timer1.Start()
    End Sub

    Private Sub Button_TimerStop_Click(sender As Object, e As EventArgs) Handles Button_TimerStop.Click
        'Timer stoppen
        TimerStop()
    End Sub

    ''' <summary>
    ''' Used both by the Stop button and by ZeitEintragen once every participant is accounted for.
    ''' It undoes every button change made by Button_TimerStart_Click.
    ''' </summary>
    Private Sub TimerStop()
        Button_ZeitenLoeschen.Enabled = True
        Button_TimerStart.Enabled = True
        Button_TimerStop.Enabled = False
        Button_AusscheidungDurchfuehren.Enabled = True
        Timer1.Stop()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ZeitEintragen()
    End Sub

    ''' <summary>
    ''' Counts pending tblZeitTmp rows with the given ergcode for the current file, discipline and
    ''' run. ZeitEintragen passes 1 for non-starters and 2 for non-finishers.
    ''' </summary>
    Private Function fct_AnzahlAbgeschlossenTmp(ergcode As Integer) As Integer
        Dim rsData As System.Data.OleDb.OleDbDataReader
        Dim strSQL As String
        Dim intAnzahl As Integer
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmdSelect As New System.Data.OleDb.OleDbCommand()

        cnn.ConnectionString = My.Settings.DralevikConnectionString
        cmdSelect.Connection = cnn

        'Anzahl der Athleten mit gewünschter ergcode

        strSQL = _
                "SELECT COUNT(*) AS Anzahl " & _
                "FROM tblZeitTmp " & _
                "WHERE bname = ? AND disziplin = " & Me.ComboBox_Disziplin.SelectedValue & " AND " & _
                "durchgang = " & Me.ComboBox_Durchgang.SelectedValue & " AND ergcode = " & ergcode

        cmdSelect.CommandText = strSQL
        ' Fills the positional ? for bname, the only bound value in the statement.
        cmdSelect.Parameters.AddWithValue("bname", Me.TextBox_bname.Text)

        cnn.Open()
        rsData = cmdSelect.ExecuteReader()
        ' COUNT(*) always yields exactly one row, so a single Read is enough.
        rsData.Read()

        intAnzahl = rsData("Anzahl")
        rsData.Close()
        cmdSelect.Dispose()
        cnn.Close()

        Return intAnzahl
    End Function

    ''' <summary>
    ''' Counts rows in the competition file with a normal finish (ergcode 0) in the current
    ''' discipline and run.
    ''' </summary>
    Private Function fct_AnzahlImZiel() As Integer
        Dim rsData As System.Data.OleDb.OleDbDataReader
        Dim strSQL As String
        Dim intAnzahl As Integer
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmdSelect As New System.Data.OleDb.OleDbCommand()

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Textbox_PfadDSVAlpin.Text
        cmdSelect.Connection = cnn

        'Anzahl der Athleten im Ziel

        strSQL = _
                "SELECT COUNT(*) AS Anzahl " & _
                "FROM tblZeit " & _
                "WHERE disziplin = " & Me.ComboBox_Disziplin.SelectedValue & " AND " & _
                "durchgang = " & Me.ComboBox_Durchgang.SelectedValue & " AND ergcode = 0"

        cmdSelect.CommandText = strSQL

        cnn.Open()
        rsData = cmdSelect.ExecuteReader()
        rsData.Read()

        intAnzahl = rsData("Anzahl")
        rsData.Close()
        cmdSelect.Dispose()
        cnn.Close()

        Return intAnzahl
    End Function

    ''' <summary>
    ''' Counts started rows without a result yet (ergcode NULL). This includes runners already
    ''' parked in tblZeitTmp as non-finishers, whose tblZeit row is still NULL.
    ''' </summary>
    Private Function fct_AnzahlNochNichtImZiel() As Integer
        Dim rsData As System.Data.OleDb.OleDbDataReader
        Dim strSQL As String
        Dim intAnzahl As Integer
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmdSelect As New System.Data.OleDb.OleDbCommand()

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Textbox_PfadDSVAlpin.Text
        cmdSelect.Connection = cnn

        strSQL = _
                "SELECT COUNT(*) AS Anzahl " & _
                "FROM tblZeit " & _
                "WHERE disziplin = " & Me.ComboBox_Disziplin.SelectedValue & " AND " & _
                "durchgang = " & Me.ComboBox_Durchgang.SelectedValue & " AND ergcode IS NULL"

        cmdSelect.CommandText = strSQL

        cnn.Open()
        rsData = cmdSelect.ExecuteReader()
        rsData.Read()

        intAnzahl = rsData("Anzahl")
        rsData.Close()
        cmdSelect.Dispose()
        cnn.Close()

        Return intAnzahl
    End Function

    ''' <summary>
    ''' Runs one simulation step per tick. It rebuilds the race state from both databases, then
    ''' finishes one runner or starts one, and stops the timer once everyone is accounted for. It
    ''' returns the participant id it handled, or 0 when nothing was left.
    ''' </summary>
    Private Function ZeitEintragen() As Integer
        Dim intZiel As Integer
        Dim intHinweisID As Integer

        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmdSelect As New System.Data.OleDb.OleDbCommand()
        Dim rsData As System.Data.OleDb.OleDbDataReader
        Dim strSQL As String
        Dim intratio As Double
        Dim intAnzahlAbgeschlossenTmp As Integer
        Dim intAnzahlAbgeschlossenDNF As Integer
        Dim intAnzahlImZiel As Integer
        Dim intAnzahlNochNichtImZiel As Integer
        Dim intAnzahlOffen As Integer
        Dim strNetto As String
        Dim strNachname As String
        Dim strVorname As String
        Dim intJahrgang As Integer
        Dim strHinweis As String
        Dim strHinweisStatus As String
        Dim intTeilnehmerID As Integer
        Dim clrHinweis As Color

        Dim bname As String
        Dim durchgang As Integer
        Dim disziplin As Integer
        Dim hinweisgetimert As Integer = 0

        ' The selection is read once, so all statements in this step use the same discipline, run
        ' and file name.
        durchgang = Me.ComboBox_Durchgang.SelectedValue
        disziplin = Me.ComboBox_Disziplin.SelectedValue
        bname = Me.TextBox_bname.Text


        'Ermittlung der offenen Positionen
        intAnzahlAbgeschlossenTmp = fct_AnzahlAbgeschlossenTmp(1)
        intAnzahlAbgeschlossenDNF = fct_AnzahlAbgeschlossenTmp(2)
        ' Pending non-starters and non-finishers count as done. Example: 8 normal finishes, 1
        ' pending code 1 and 1 pending code 2 give 10 done.
        intAnzahlImZiel = fct_AnzahlImZiel() + intAnzahlAbgeschlossenTmp + intAnzahlAbgeschlossenDNF
        ' Pending non-finishers are removed from the on-course count because their tblZeit row
        ' still has ergcode NULL. Example: 3 NULL rows, 1 of them pending code 2, leaves 2 on
        ' course.
        intAnzahlNochNichtImZiel = fct_AnzahlNochNichtImZiel() - intAnzahlAbgeschlossenDNF
        intAnzahlOffen = AnzahlGesamt - intAnzahlImZiel - intAnzahlNochNichtImZiel

        ' When everyone is already done, no branch runs and hinweisgetimert stays 0, so the timer
        ' is stopped below.
        If intAnzahlImZiel < AnzahlGesamt Then
            ' A runner is finished when the course is full or the end is near. With 2 allowed, 2
            ' on course forces a finish; with 50 in total, no one new starts once more than 48 are
            ' done. In the finish branch, the run time is drawn in hundredths: for 55 to 125,
            ' (12500 - 5500 + 1) * Rnd() + 5500 lies from 5500 to just under 12501, which becomes
            ' 55.00 to about 125.01 seconds after dividing by 100.
            If intAnzahlNochNichtImZiel >= CInt(TextBox_MaxAnzLaeuferAufDerStrecke.Text) Or intAnzahlImZiel > AnzahlGesamt - CInt(TextBox_MaxAnzLaeuferAufDerStrecke.Text) Then
                'Ins Ziel
                'Ermittlung der Netto Zeit in Sekunden
                intratio = ((CInt(TextBox_LaufzeitMax.Text) * 100 - CInt(TextBox_LaufzeitMin.Text) * 100 + 1) * Rnd() + CInt(TextBox_LaufzeitMin.Text) * 100) / 100
                'Sekunden in Tagesbruchteil umrechnen (Datentyp Date)
                intratio = intratio / 86400

                'DateTime wird als Dezimaltrennzeichen Punkt verwendet
                strNetto = Replace(intratio, ",", ".")

                'Ermittlung der ID eines Athleten noch nicht im Ziel in der Startnummernreihenfolge
                cnn.ConnectionString = My.Settings.DralevikConnectionString
                ' The settings database is opened, but the IN clause reads tblZeit and
                ' tblTeilnehmer from the competition file. The tblZeitTmp subquery stays local, so
                ' one query spans both stores.
                cmdSelect.Connection = cnn
                ' Picks the lowest start number among runners on course (ergcode NULL) that are
                ' not parked in tblZeitTmp, so a runner already marked as a non-finisher is not
                ' picked again.
                strSQL = _
                           "SELECT TOP 1 tblZeit.teilnehmer, tblTeilnehmer." & fct_strStartnr() & " as startnr, tblTeilnehmer.nachname, tblTeilnehmer.vorname, tblTeilnehmer.jahrgang " _
                            & "FROM tblZeit " _
                            & "INNER JOIN tblTeilnehmer ON tblTeilnehmer.id = tblZeit.teilnehmer " _
                            & "IN '" & Textbox_PfadDSVAlpin.Text & "' " _
                            & "WHERE tblZeit.disziplin = " & disziplin & " AND " _
                            & "tblZeit.durchgang = " & durchgang & " AND " _
                            & "tblZeit.ergcode IS NULL AND " _
                            & "tblTeilnehmer.id NOT IN (SELECT id FROM tblZeitTmp WHERE bname = ?" _
                                & " AND disziplin = " & disziplin _
                                & " AND durchgang = " & durchgang & ") " _
                            & "ORDER BY " & fct_strStartnr()

                cmdSelect.CommandText = strSQL
                cmdSelect.Parameters.AddWithValue("bname", bname)
                cnn.Open()
                rsData = cmdSelect.ExecuteReader()
                rsData.Read()

                intTeilnehmerID = rsData("teilnehmer")
                intHinweisID = rsData("startnr")
                strNachname = rsData("nachname")
                strVorname = rsData("vorname")
                intJahrgang = rsData("jahrgang")
                rsData.Close()
                cmdSelect.Dispose()
                cnn.Close()

                'Dazwischen eine Ausscheidung 2 (DNF) durchführen
                If intAnzahlImZiel > 0 And intAnzahlImZiel Mod 10 = 0 Then
                    ' The choice depends on the count before this step. At 10, 20, 30 and so on
                    ' done, the chosen runner is parked in tblZeitTmp as a non-finisher (code 2)
                    ' instead of getting a finish time. Its tblZeit row keeps ergcode NULL until
                    ' the Ausscheidung button applies the code.
                    strHinweisStatus = "2 - Nicht im Ziel"
                    clrHinweis = Color.Red
                    Insert_tblZeitTemp(intTeilnehmerID, 2)
                    ' The count is raised locally, so the progress display shows the state after
                    ' this step without counting again.
                    intAnzahlImZiel += 1
                    Listview_tblZeit_Fuellen(intTeilnehmerID)
                    Listview_tblZeitTmp_Fuellen(intTeilnehmerID)
                    hinweisgetimert = 1
                Else
                    ' A normal finish: Update_tblZeit_ImZiel sets ziel from start plus the drawn
                    ' time and sets ergcode to 0.
                    strHinweisStatus = "0 - im Ziel"
                    intAnzahlImZiel += 1
                    clrHinweis = Color.Green
                    Update_tblZeit_ImZiel(intTeilnehmerID, strNetto, 0)
                    Listview_tblZeit_Fuellen(intTeilnehmerID)
                    Listview_tblZeitTmp_Fuellen()
                    hinweisgetimert = 1
                End If

                strHinweis = intTeilnehmerID.ToString & ", " _
                    & strNachname & " " _
                    & strVorname & ", " _
                    & intJahrgang.ToString
                TextBox_TimerStartnr.Text = intHinweisID.ToString
                TextBox_TimerHinweis.Text = strHinweis
                TextBox_TimerHinweisStatus.Text = strHinweisStatus
                TextBox_TimerHinweisStatus.ForeColor = clrHinweis
            Else
                'Ersten freien kandidaten suchen und an Start schicken
                cnn.ConnectionString = My.Settings.DralevikConnectionString
                cmdSelect.Connection = cnn
                ' The next candidate is the lowest start number with no tblZeit row in this
                ' discipline and run and no tblZeitTmp row. Both subqueries are needed because a
                ' planned non-starter has only a tblZeitTmp row.
                strSQL = _
                            "SELECT TOP 1 tblTeilnehmer.id, tblTeilnehmer.nachname, tblTeilnehmer.vorname, tblTeilnehmer.jahrgang, tblTeilnehmer." & fct_strStartnr() & " AS startnr " _
                                & "FROM tblTeilnehmer IN '" & Textbox_PfadDSVAlpin.Text & "' " _
                                & "WHERE tblTeilnehmer.id NOT IN (SELECT teilnehmer FROM tblZeit IN '" & Textbox_PfadDSVAlpin.Text & "' WHERE disziplin = " & disziplin & " AND durchgang = " & durchgang & ") AND " _
                                & "tblTeilnehmer.id NOT IN (SELECT id FROM tblZeitTmp WHERE bname = ?" _
                                & " AND disziplin = " & disziplin _
                                & " AND durchgang = " & durchgang & ") " _
                                & "ORDER BY " & fct_strStartnr()

                cmdSelect.CommandText = strSQL
                cmdSelect.Parameters.AddWithValue("bname", bname)
                cnn.Open()
                rsData = cmdSelect.ExecuteReader()

                rsData.Read()

                intTeilnehmerID = rsData("id")
                intHinweisID = rsData("startnr")
                strNachname = rsData("nachname")
                strVorname = rsData("vorname")
                intJahrgang = rsData("jahrgang")
                rsData.Close()
                cmdSelect.Dispose()
                cnn.Close()

                strHinweisStatus = String.Empty

                If intAnzahlImZiel > 0 And intAnzahlImZiel Mod 15 = 0 Then
                    'Vom Start nehmen 1-Nicht am Start
                    strHinweisStatus = "1 - Nicht am Start"
                    ' At 15, 30, 45 and so on done, the candidate is parked in tblZeitTmp as a
                    ' non-starter (code 1) and counted as done at once, since it never runs. It
                    ' gets no tblZeit row until Ausscheidung.
                    clrHinweis = Color.Red
                    intAnzahlImZiel += 1
                    Insert_tblZeitTemp(intTeilnehmerID, 1)
                    Listview_tblZeit_Fuellen()
                    Listview_tblZeitTmp_Fuellen(intTeilnehmerID)
                    hinweisgetimert = 1
                Else
                    'An Start schicken
                    strHinweisStatus = "gestartet"
                    clrHinweis = Color.Blue
                    ' The tblZeit refresh that follows moves LastStartTime to this start, so
                    ' consecutive starts are one timer interval apart.
                    Insert_tblZeit_Gestartet(intTeilnehmerID, fct_Startzeit()) 'erstmalig gestartet
                    Listview_tblZeit_Fuellen(intTeilnehmerID)
                    Listview_tblZeitTmp_Fuellen()
                    hinweisgetimert = 1
                End If

                strHinweis = intTeilnehmerID.ToString & ", " _
                    & strNachname & " " _
                    & strVorname & ", " _
                    & intJahrgang.ToString
                TextBox_TimerStartnr.Text = intHinweisID.ToString
                TextBox_TimerHinweis.Text = strHinweis
                TextBox_TimerHinweisStatus.Text = strHinweisStatus
                TextBox_TimerHinweisStatus.ForeColor = clrHinweis
            End If

            ' Shows done against total. The count only rises while below AnzahlGesamt, and by at
            ' most one per step, so it never passes the ProgressBar maximum.
            TextBox_HinweisAbgeschlossen.Text = intAnzahlImZiel & " von " & AnzahlGesamt
            ProgressBar1.Value = intAnzahlImZiel
        End If

        ' Stays 0 when neither branch ran, because intTeilnehmerID was never assigned.
        intZiel = intTeilnehmerID

        ' Every branch sets hinweisgetimert, so it is 0 only when all participants were done on
        ' entry.
        If hinweisgetimert = 0 Then
            TimerStop()
            MsgBox("Befüllen beendet!")
        End If

        Return intZiel
    End Function

    ''' <summary>
    ''' Start time for a new starter: LastStartTime plus one timer interval in days. Example: an
    ''' interval of 5 after a last start of 0 gives 5/86400 of a day.
    ''' </summary>
    Private Function fct_Startzeit() As String
        Dim dateDate As Double

        dateDate = LastStartTime + Me.ComboBox_TimerIntervall.SelectedItem / 86400

        'DateTime wird als Dezimaltrennzeichen Punkt verwendet
        Return Replace(dateDate, ",", ".")
    End Function

    ''' <summary>
    ''' Creates the tblZeit row that marks a participant as started. The start value is the day
    ''' fraction from fct_Startzeit, placed directly into the SQL. ergcode is left NULL, which is
    ''' what makes the participant count as on course.
    ''' </summary>
    Private Sub Insert_tblZeit_Gestartet(id As Integer, strStart As String)
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmd As New System.Data.OleDb.OleDbCommand()
        Dim strSQL As String

        strSQL = "INSERT INTO tblZeit (teilnehmer, disziplin, durchgang, start) VALUES (" _
            & id & ", " _
            & Me.ComboBox_Disziplin.SelectedValue & ", " _
            & Me.ComboBox_Durchgang.SelectedValue & ", " _
            & strStart & ")"

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Textbox_PfadDSVAlpin.Text

        cnn.Open()
        cmd.Connection = cnn
        cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Applies a non-starter by inserting a tblZeit row with only the ergcode and no start time.
    ''' Button_AusscheidungDurchfuehren_Click calls it with code 1.
    ''' </summary>
    Private Sub Insert_tblZeit2_NichtAmStart(id As Integer, ergcode As Integer)
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmd As New System.Data.OleDb.OleDbCommand()
        Dim strSQL As String

        strSQL = "INSERT INTO tblZeit (teilnehmer, disziplin, durchgang, ergcode) VALUES (" _
            & id & ", " _
            & Me.ComboBox_Disziplin.SelectedValue & ", " _
            & Me.ComboBox_Durchgang.SelectedValue & ", " _
            & ergcode & ")"

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Textbox_PfadDSVAlpin.Text

        cnn.Open()
        cmd.Connection = cnn
        cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Finishes a runner. The SQL computes ziel as start plus the run time, both in days, and netto
    ''' stores the run time itself. Example: 90 seconds is 90/86400 of a day added to start.
    ''' </summary>
    Private Sub Update_tblZeit_ImZiel(id As Integer, netto As String, ergcode As Integer)
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmd As New System.Data.OleDb.OleDbCommand()
        Dim strSQL As String

        strSQL = "UPDATE tblZeit SET ziel = start + " & netto & ", netto = " & netto & ", ergcode = " & ergcode & " " _
                & "WHERE (teilnehmer = " & id & " AND " _
                & "disziplin = " & Me.ComboBox_Disziplin.SelectedValue & " AND " _
                & "durchgang = " & Me.ComboBox_Durchgang.SelectedValue & ")"

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Textbox_PfadDSVAlpin.Text

        cnn.Open()
        cmd.Connection = cnn
        cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Applies a non-finisher by setting ergcode 2 on the existing started row, which keeps its
    ''' start time.
    ''' </summary>
    Private Sub Update_tblZeit_NichtImZiel(id As Integer)
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmd As New System.Data.OleDb.OleDbCommand()
        Dim strSQL As String

        strSQL = "UPDATE tblZeit SET ergcode = 2 WHERE (teilnehmer = " & id & " AND " _
        & "disziplin = " & Me.ComboBox_Disziplin.SelectedValue & " AND " _
        & "durchgang = " & Me.ComboBox_Durchgang.SelectedValue & ")"

        cnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Textbox_PfadDSVAlpin.Text

        cnn.Open()
        cmd.Connection = cnn
        cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Parks a planned non-starter (1) or non-finisher (2) in the settings database, keyed by file
    ''' name, discipline, run and participant id. It can be reviewed there before Ausscheidung
    ''' writes it to the competition file.
    ''' </summary>
    Private Sub Insert_tblZeitTemp(id As Integer, ergcode As Integer)
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmd As New System.Data.OleDb.OleDbCommand()
        Dim strSQL As String

        strSQL = "INSERT INTO tblZeitTmp (bname, disziplin, durchgang, id, ergcode) VALUES (?, " _
            & Me.ComboBox_Disziplin.SelectedValue & ", " _
            & Me.ComboBox_Durchgang.SelectedValue & ", " _
            & id & ", " _
            & ergcode & ")"

        cnn.ConnectionString = My.Settings.DralevikConnectionString 'Eigene DB mit TestZeiten 

        cnn.Open()
        cmd.Connection = cnn
        cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
        cmd.Parameters.AddWithValue("bname", Me.TextBox_bname.Text)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Matches on id alone, so tblZeitTmp rows for that participant under any bname, discipline or
    ''' run are removed.
    ''' </summary>
    Private Sub Delete_tblZeitTemp(id As Integer)
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmd As New System.Data.OleDb.OleDbCommand()
        Dim strSQL As String

        strSQL = "DELETE FROM tblZeitTmp WHERE id = " & id

        cnn.ConnectionString = My.Settings.DralevikConnectionString 'Eigene DB mit TestZeiten 

        cnn.Open()
        cmd.Connection = cnn
        cmd = New System.Data.OleDb.OleDbCommand(strSQL, cnn)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Maps the discipline key to the tblTeilnehmer column that holds start numbers. Every query
    ''' that orders by or shows start numbers uses it, so a discipline must be selected before any
    ''' of them run.
    ''' </summary>
    Private Function fct_strStartnr() As String
        Dim strStartnr As String
        Select Case Me.ComboBox_Disziplin.SelectedValue
            Case "0"
                strStartnr = "startnrdh"
            Case "1"
                strStartnr = "startnrsg"
            Case "2"
                strStartnr = "startnrsl"
            Case "3"
                strStartnr = "startnrgs"
            Case "4"
                strStartnr = "startnrks"
            Case "5"
                strStartnr = "startnrps"
            Case Else
                'Fall soll nicht eintreten!!
        End Select
        Return strStartnr
    End Function

    ''' <summary>
    ''' Refills the pending list from scratch, joining tblTeilnehmer from the competition file
    ''' through the bracketed path. Rows are not filtered by bname, discipline or run. The given id,
    ''' if any, is highlighted.
    ''' </summary>
    Private Sub Listview_tblZeitTmp_Fuellen(Optional id As Integer = 0)
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmd As New System.Data.OleDb.OleDbCommand()
        Dim rs As System.Data.OleDb.OleDbDataReader
        Dim strErgcode As String
        Dim i As Integer

        ListView_tblZeitTmp.Items.Clear()

        cnn.ConnectionString = My.Settings.DralevikConnectionString
        cmd.Connection = cnn
        cmd.CommandText = _
            "SELECT tblZeitTmp.id, tblZeitTmp.bname, tblZeitTmp.disziplin, tblZeitTmp.durchgang, tblZeitTmp.ergcode, tblTeilnehmer.vorname, tblTeilnehmer.nachname, tblTeilnehmer.sex, tblTeilnehmer.jahrgang, tblTeilnehmer." & fct_strStartnr() & " AS startnr " _
            & "FROM tblZeitTmp " _
            & "INNER JOIN [" & Textbox_PfadDSVAlpin.Text & "].tblTeilnehmer ON tblTeilnehmer.id = tblZeitTmp.id " _
            & "ORDER BY tblTeilnehmer." & fct_strStartnr() & " DESC"

        cnn.Open()
        rs = cmd.ExecuteReader

        ' i is the index of the item just added; it matches Items(i) because the list was cleared
        ' first.
        i = 0
        Do While rs.Read
            strErgcode = String.Empty

            If IsDBNull(rs("ergcode")) Then
                strErgcode = ""
            Else
                Select Case rs("ergcode")
                    Case 0
                        strErgcode = "0 - Normal"
                    Case 1
                        strErgcode = "1 - Nicht am Start"
                    Case 2
                        strErgcode = "2 - Nicht im Ziel"
                End Select
            End If

            ' The column order fixes the sub-item indexes, and
            ' Button_AusscheidungDurchfuehren_Click reads the ergcode text from SubItems(8).
            With Me.ListView_tblZeitTmp.Items.Add(rs("id"))
                .SubItems.Add(rs("startnr"))
                .SubItems.Add(rs("sex"))
                .SubItems.Add(rs("nachname"))
                .SubItems.Add(rs("vorname"))
                .SubItems.Add(rs("jahrgang"))
                .SubItems.Add(rs("disziplin"))
                .SubItems.Add(rs("durchgang"))
                .SubItems.Add(strErgcode)

                If rs("ergcode") = 2 Then
                    Me.ListView_tblZeitTmp.Items(i).BackColor = Color.DarkSalmon
                End If

                ' This is checked after the salmon colour, so the highlighted row shows yellow
                ' even when it is a non-finisher.
                If rs("id") = id Then
                    Me.ListView_tblZeitTmp.Items(i).BackColor = Color.Yellow
                End If
            End With
            i = i + 1
        Loop
        rs.Close()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Refills the main list with all tblZeit rows of the file, highest start number first, and
    ''' recomputes LastStartTime. The DNF column counts tblZeitTmp rows for this participant in the
    ''' current file, discipline and run.
    ''' </summary>
    Private Sub Listview_tblZeit_Fuellen(Optional id As Integer = 0)
        Dim cnn As New System.Data.OleDb.OleDbConnection()
        Dim cmd As New System.Data.OleDb.OleDbCommand()
        Dim rs As System.Data.OleDb.OleDbDataReader
        Dim strErgcode As String
        Dim i As Integer

        ConnectionString = My.Settings.DralevikConnectionString
        ' Reset so the value always comes from the current data. With no start recorded it stays
        ' 0, and the first simulated start lands one interval after zero.
        LastStartTime = 0
        ListView_tblZeit.Items.Clear()
        cnn.ConnectionString = ConnectionString
        cmd.Connection = cnn
        cmd.CommandText = "SELECT tblZeit.teilnehmer, tblZeit.disziplin, tblZeit.durchgang, tblZeit.ergcode, tblZeit.start, tblZeit.zwischen1, tblZeit.zwischen2, tblZeit.ziel, tblZeit.netto, tblZeit.disqualtext, tblTeilnehmer.sex, tblTeilnehmer.nachname, tblTeilnehmer.vorname, tblTeilnehmer.jahrgang, tblTeilnehmer." & fct_strStartnr() & " AS startnr, " _
        & "(SELECT COUNT(*) FROM tblZeitTmp WHERE (bname = ? AND disziplin = " & Me.ComboBox_Disziplin.SelectedValue & " AND " _
        & "durchgang = " & Me.ComboBox_Durchgang.SelectedValue & " AND id = tblZeit.teilnehmer)) AS DNF " _
        & "FROM tblZeit INNER JOIN tblTeilnehmer ON tblTeilnehmer.id = tblZeit.teilnehmer " _
        & "IN '" & Textbox_PfadDSVAlpin.Text & "' " _
        & "ORDER BY tblTeilnehmer." & fct_strStartnr() & " DESC"
        ' Fills the ? in the DNF subquery.
        cmd.Parameters.AddWithValue("bname", Me.TextBox_bname.Text)
        cnn.Open()
        rs = cmd.ExecuteReader
        i = 0
        Do While rs.Read
            strErgcode = String.Empty

            If IsDBNull(rs("ergcode")) Then
                strErgcode = ""
            Else
                Select Case rs("ergcode")
                    Case 0
                        strErgcode = "0 - Normal"
                    Case 1
                        strErgcode = "1 - Nicht am Start"
                    Case 2
                        strErgcode = "2 - Nicht im Ziel"
                End Select
            End If

            With Me.ListView_tblZeit.Items.Add(rs("teilnehmer"))
                .SubItems.Add(rs("startnr"))
                .SubItems.Add(rs("sex"))
                .SubItems.Add(rs("nachname"))
                .SubItems.Add(rs("vorname"))
                .SubItems.Add(rs("jahrgang"))
                .SubItems.Add(rs("disziplin"))
                .SubItems.Add(rs("durchgang"))
                .SubItems.Add(strErgcode)
                .SubItems.Add(IIf(IsDBNull(rs("start")), String.Empty, rs("start")))
                .SubItems.Add(IIf(IsDBNull(rs("ziel")), String.Empty, rs("ziel")))
                .SubItems.Add(IIf(IsDBNull(rs("netto")), String.Empty, rs("netto")))

                ' DNF is 1 when the participant has a pending tblZeitTmp row with either code.
                If rs("DNF") = 1 Then
                    Me.ListView_tblZeit.Items(i).BackColor = Color.DarkSalmon
                End If

                If rs("teilnehmer") = id Then
                    Me.ListView_tblZeit.Items(i).BackColor = Color.Yellow
                    Me.ListView_tblZeit.EnsureVisible(i)
                End If

                ' Rows arrive highest start number first, so the first non-NULL start belongs to
                ' the highest-numbered started participant. Once it is set, later rows are
                ' ignored.
                If LastStartTime = 0 And Not IsDBNull(rs("start")) Then
                    LastStartTime = rs("start")
                End If
            End With

            i = i + 1
        Loop
        rs.Close()
        cnn.Close()
    End Sub

    ''' <summary>
    ''' Applies the pending elimination selected in the tblZeitTmp list to the competition file and
    ''' removes it from tblZeitTmp.
    ''' </summary>
    Private Sub Button_AusscheidungDurchfuehren_Click(sender As Object, e As EventArgs) Handles Button_AusscheidungDurchfuehren.Click
        Dim id As Integer

        If Me.ListView_tblZeitTmp.SelectedItems.Count > 0 Then

            ' The item text is the participant id.
            id = Me.ListView_tblZeitTmp.SelectedItems(0).Text

            If Me.ListView_tblZeitTmp.SelectedItems(0).SubItems(8).Text = "1 - Nicht am Start" Then
                Insert_tblZeit2_NichtAmStart(id, 1)
                Delete_tblZeitTemp(id)
            ElseIf Me.ListView_tblZeitTmp.SelectedItems(0).SubItems(8).Text = "2 - Nicht im Ziel" Then
                Update_tblZeit_NichtImZiel(id)
                Delete_tblZeitTemp(id)
            End If

            Listview_tblZeit_Fuellen(id)
            Listview_tblZeitTmp_Fuellen(id)
        End If

        ' Selects the first remaining row again, so repeated clicks work through the list from the
        ' top.
        If Me.ListView_tblZeitTmp.Items.Count > 0 Then
            Me.ListView_tblZeitTmp.Items(0).Focused = True
            Me.ListView_tblZeitTmp.Items(0).Selected = True
        End If
    End Sub
End Class
