' Mirrors a running alpine race into the local table tblLive so that a form can show which racers
' are on course, which have finished with a result, and which are out. A timer calls HoleZeiten on
' each tick, and HoleZeiten does at most one thing per tick: it marks one overdue racer, or adds
' one newly started racer, or records one finish. The four Erster… lookups decide which of these
' happens by comparing tblZeit in the chosen competition file against tblLive. HoleTeilnehmerDaten
' copies one racer into the shared p_ fields, which the INSERT and UPDATE statements are then
' built from. Listview_Fuellen redraws one of the three lists and updates the progress counters.
' Starting requires a chosen file, a run, a discipline, a maximum run time and a login that the
' web service accepts.
Imports System.Data.OleDb

''' <summary>
''' Runs on a single connection that is opened in Load and used by every query, so the command and
''' reader objects below are shared across methods.
''' </summary>
Public Class LiveTiming

    ''' <summary>
    ''' Opened once in the Load handler; every OleDbCommand in this form runs on it, so a query must
    ''' not start while another reader on it is still open.
    ''' </summary>
    Private Mycon As New OleDbConnection
    ''' <summary>
    ''' Reused by the list and lookup methods, which each change CommandText and close their reader
    ''' before returning so that the next query can use the command.
    ''' </summary>
    Private Mycmd As New OleDbCommand

    ''' <summary>
    ''' The p_ fields hold the one racer most recently read by HoleTeilnehmerDaten. HoleZeiten
    ''' builds its SQL from them right after that call, so their values are valid only until the
    ''' next read.
    ''' </summary>
    Private p_id As Integer
    Private p_startnr As Integer
    Private p_sex As String
    Private p_nachname As String
    Private p_vorname As String
    Private p_jahrgang As Integer
    Private p_verein As String
    Private p_nation As String
    Private p_klname As String
    Private p_grpname As String
    Private p_disziplin As Integer
    Private p_durchgang As Integer
    ''' <summary>
    ''' Start time of the last racer read. ErsterBekannterLaeuferUeberfaellig measures overdue
    ''' racers against this value, so the overdue check depends on which racer was loaded last. It
    ''' starts at 0 until the first racer is read.
    ''' </summary>
    Private p_start As Double
    Private p_ziel As Double
    Private p_netto As Double
    ''' <summary>
    ''' Text copies of the Double times with any comma replaced by a dot, so they can go straight
    ''' into SQL as numeric literals whatever the local decimal separator is.
    ''' </summary>
    Private p_strgstart As String
    Private p_strgziel As String
    Private p_strgnetto As String
    Private p_zeit1 As Double
    Private p_zeit2 As Double
    Private p_zeitgesamt As Double
    Private p_strgzeit1 As String
    Private p_strgzeit2 As String
    Private p_strgzeitgesamt As String
    ''' <summary>
    ''' Result code as displayed by Listview_Fuellen: 0 Normal, 1 NAS, 2 NIZ. In tblLive, NULL means
    ''' the racer is still on course.
    ''' </summary>
    Private p_ergcode As Integer
    Private p_uebertragen As Boolean
    Private p_Time As Date


    ''' <summary>
    ''' Total racers in the competition file, set when a file is picked. It is the progress bar
    ''' maximum and the "von" figure.
    ''' </summary>
    Private AnzahlGesamt As Integer
    ''' <summary>
    ''' These two counts are refreshed only when their own list is redrawn, so their sum can mix
    ''' counts taken at different moments.
    ''' </summary>
    Private AnzahlInDerWertung As Integer
    Private AnzahlNichtInDerWertung As Integer

    ''' <summary>
    ''' Opens the connection before anything else, because the three Listview_Fuellen calls at the
    ''' end already query tblLive.
    ''' </summary>
    Private Sub DSVAlpin_LiveTiming_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Mycon.ConnectionString = My.Settings.Item("DralevikConnectionString")
        Mycmd.Connection = Mycon
        Mycon.Open()

        Button_LiveTimingBeenden.Enabled = False
        TextBox_TimerStatus.Text = "LiveTiming gestoppt"
        TextBox_TimerStatus.BackColor = Color.Red

        Combobox_Schnittstelle_Fuellen()
        Combobox_Durchgang_Fuellen()
        Combobox_Disziplin_Fuellen()
        Combobox_MaxLAufzeit_Fuellen()

        TextBox_LastRacerInStartnr.Text = String.Empty
        TextBox_LastRacerInInfo.Text = String.Empty

        ' Id 0 is passed so that, for normal ids, no row is highlighted; these calls also set the
        ' counters and the progress text from rows already in tblLive.
        Listview_Fuellen("ListView_AufDerStrecke", 0)
        Listview_Fuellen("ListView_InDerWertung", 0)
        Listview_Fuellen("ListView_NichtInDerWertung", 0)


    End Sub


    ''' <summary>
    ''' A dictionary bound through a BindingSource yields KeyValuePair items, so "Key" is what
    ''' SelectedValue returns and "Value" is the text shown.
    ''' </summary>
    Private Sub Combobox_Schnittstelle_Fuellen()
        Dim MyCombobox1 As New Dictionary(Of String, String)()

        MyCombobox1.Add("DSVAlpin", "DSVAlpin")

        Me.ComboBox_Schnittstelle.DataSource = New BindingSource(MyCombobox1, Nothing)
        ComboBox_Schnittstelle.DisplayMember = "Value"
        ComboBox_Schnittstelle.ValueMember = "Key"
        ComboBox_Schnittstelle.SelectedItem = "DSVAlpin"
    End Sub

    Private Sub Combobox_Durchgang_Fuellen()
        Dim MyCombobox2 As New Dictionary(Of String, String)()

        ' The empty entry is the "nothing chosen" value that CheckEingabefelder rejects.
        MyCombobox2.Add(String.Empty, String.Empty)
        MyCombobox2.Add("1", "1")
        MyCombobox2.Add("2", "2")

        Me.ComboBox_Durchgang.DataSource = New BindingSource(MyCombobox2, Nothing)
        ComboBox_Durchgang.DisplayMember = "Value"
        ComboBox_Durchgang.ValueMember = "Key"
        ComboBox_Durchgang.SelectedItem = String.Empty
    End Sub

    ''' <summary>
    ''' The keys 0 to 5 are put directly into the tblZeit.disziplin filter, and the query methods
    ''' also use them to pick which start-number column of tblTeilnehmer to sort and read by.
    ''' </summary>
    Private Sub Combobox_Disziplin_Fuellen()
        Dim MyCombobox As New Dictionary(Of String, String)()

        MyCombobox.Add(String.Empty, String.Empty)
        MyCombobox.Add("0", "AF")
        MyCombobox.Add("1", "SG")
        MyCombobox.Add("2", "SL")
        MyCombobox.Add("3", "RS")
        MyCombobox.Add("4", "KO-SL")
        MyCombobox.Add("5", "PS")

        Me.ComboBox_Disziplin.DataSource = New BindingSource(MyCombobox, Nothing)
        ComboBox_Disziplin.DisplayMember = "Value"
        ComboBox_Disziplin.ValueMember = "Key"
        ComboBox_Disziplin.SelectedItem = String.Empty
    End Sub

    ''' <summary>
    ''' Maximum run time in seconds. ErsterBekannterLaeuferUeberfaellig divides it by 86400, which
    ''' turns it into a fraction of a day.
    ''' </summary>
    Private Sub Combobox_MaxLAufzeit_Fuellen()
        Dim MyCombobox4 As New Dictionary(Of String, String)()

        MyCombobox4.Add(String.Empty, String.Empty)
        MyCombobox4.Add("10", "10")
        MyCombobox4.Add("30", "30")
        MyCombobox4.Add("60", "60")
        MyCombobox4.Add("120", "120")
        MyCombobox4.Add("300", "300")

        Me.ComboBox_MaxLaufzeit.DataSource = New BindingSource(MyCombobox4, Nothing)
        ComboBox_MaxLaufzeit.DisplayMember = "Value"
        ComboBox_MaxLaufzeit.ValueMember = "Key"
        ComboBox_MaxLaufzeit.SelectedItem = "30"
    End Sub

    ''' <summary>
    ''' ListviewName must be one of the three list names, because it picks both the target control
    ''' and the ergcode filter. Any row whose id equals id is highlighted yellow and scrolled into
    ''' view. Passing 0 normally highlights nothing.
    ''' </summary>
    Private Sub Listview_Fuellen(ListviewName As String, id As Integer)
        Dim MyListView As ListView
        Dim MyCommand As String
        Dim MyReader As OleDbDataReader
        Dim i As Integer

        ' Clears earlier highlights in all three lists, including the ones not being redrawn, so
        ' that at most one row across the form stays yellow.
        For i = 0 To ListView_AufDerStrecke.Items.Count - 1
            ListView_AufDerStrecke.Items(i).BackColor = Color.White
        Next

        For i = 0 To ListView_InDerWertung.Items.Count - 1
            ListView_InDerWertung.Items(i).BackColor = Color.White
        Next

        For i = 0 To ListView_NichtInDerWertung.Items.Count - 1
            ListView_NichtInDerWertung.Items(i).BackColor = Color.White
        Next

        ' Each list shows one state of tblLive: ergcode 0 is finished and ranked, NULL is on
        ' course, and 1 or 2 is not ranked. Each list is sorted with the highest start number
        ' first.
        If ListviewName = "ListView_InDerWertung" Then
            MyListView = ListView_InDerWertung
            MyCommand = "SELECT id, startnr, sex, nachname, vorname, jahrgang, verein, nation, klname, grname, disziplin, durchgang, " &
                             "Zeit1, Zeit2, ZeitGesamt, ergcode, " &
                             "TimeIn, uebertragen " &
                        "FROM tblLive " &
                             "WHERE ergcode = 0 " &
                             "ORDER BY startnr DESC"
        ElseIf ListviewName = "ListView_AufDerStrecke" Then
            MyListView = ListView_AufDerStrecke
            MyCommand = "SELECT id, startnr, sex, nachname, vorname, jahrgang, verein, nation, klname, grname, disziplin, durchgang, " &
                             "Zeit1, Zeit2, ZeitGesamt, ergcode, " &
                             "TimeIn, uebertragen " &
                        "FROM tblLive " &
                             "WHERE ergcode IS NULL " &
                             "ORDER BY startnr DESC"
        ElseIf ListviewName = "ListView_NichtInDerWertung" Then
            MyListView = ListView_NichtInDerWertung
            MyCommand = "SELECT id, startnr, sex, nachname, vorname, jahrgang, verein, nation, klname, grname, disziplin, durchgang, " &
                             "Zeit1, Zeit2, ZeitGesamt, ergcode, " &
                             "TimeIn, uebertragen " &
                        "FROM tblLive " &
                             "WHERE ergcode = 1 OR ergcode = 2 " &
                             "ORDER BY startnr DESC"
        End If

        ' The list is cleared before reading, so the row index i used below points to the item
        ' that was just added.
        MyListView.Items.Clear()
        Mycmd.CommandText = MyCommand
        MyReader = Mycmd.ExecuteReader()

        ' A counter is reset before reading, so an empty result leaves it at 0 rather than at its
        ' old value.
        i = 0
        If ListviewName = "ListView_InDerWertung" Then AnzahlInDerWertung = 0
        If ListviewName = "ListView_NichtInDerWertung" Then AnzahlNichtInDerWertung = 0
        ' Column order of the sub-items has to match the ListView column layout: id first, then
        ' the racer data, the result text, the entry time and the three times.
        While MyReader.Read()
            With MyListView.Items.Add(MyReader("id"))
                .SubItems.Add(MyReader("startnr"))
                .SubItems.Add(MyReader("sex"))
                .SubItems.Add(MyReader("nachname"))
                .SubItems.Add(MyReader("vorname"))
                .SubItems.Add(MyReader("jahrgang"))
                .SubItems.Add(MyReader("verein"))
                .SubItems.Add(MyReader("nation"))
                .SubItems.Add(MyReader("klname"))
                .SubItems.Add(MyReader("grname"))
                .SubItems.Add(MyReader("disziplin"))
                .SubItems.Add(MyReader("durchgang"))
                ' A NULL ergcode is a racer still on course and shows an empty result cell.
                If IsDBNull(MyReader("ergcode")) Then
                    .SubItems.Add("")
                Else
                    Select Case MyReader("ergcode")
                        Case 0
                            .SubItems.Add("Normal")
                        Case 1
                            .SubItems.Add("NAS")
                        Case 2
                            .SubItems.Add("NIZ")
                    End Select

                End If
                ' TimeIn is the moment this form wrote the row, not a race time.
                .SubItems.Add(Format(MyReader("TimeIn"), "HH:mm:ss"))
                .SubItems.Add(MyReader("zeit1"))
                .SubItems.Add(MyReader("zeit2"))
                .SubItems.Add(MyReader("zeitgesamt"))
                .SubItems.Add(MyReader("uebertragen"))
            End With

            ' i is still the index of the row added above, since it is increased only after this
            ' check.
            If MyReader("id") = id Then
                MyListView.Items(i).BackColor = Color.Yellow
                MyListView.EnsureVisible(i)
            End If
            i = i + 1
            If ListviewName = "ListView_InDerWertung" Then
                AnzahlInDerWertung = i
            ElseIf ListviewName = "ListView_NichtInDerWertung" Then
                AnzahlNichtInDerWertung = i
            End If

        End While
        MyReader.Close()

        ' Example: 12 ranked plus 3 not ranked gives Anzahl 15, and with AnzahlGesamt 40 the box
        ' reads "15 von 40".
        Dim Anzahl As Integer = AnzahlInDerWertung + AnzahlNichtInDerWertung
        ' The value must lie within ProgressBar1.Maximum, which is set to AnzahlGesamt only when
        ' live timing starts; rows left in tblLive may count more, so the bar stops at its maximum.
        ProgressBar1.Value = Math.Min(Anzahl, ProgressBar1.Maximum)
        TextBox_HinweisAbgeschlossen.Text = Anzahl & " von " & AnzahlGesamt
    End Sub

    ''' <summary>
    ''' The checks run in order and stop at the first failure, so the web service is contacted only
    ''' once every input field is filled.
    ''' </summary>
    Private Sub Button_LiveTimingStarten_Click(sender As System.Object, e As System.EventArgs) Handles Button_LiveTimingStarten.Click
        If CheckEingabefelder() = False Then
            Exit Sub
        End If
        If CheckDralevik_BenutzerLogin() = False Then
            MsgBox("Falscher DRALEVIK Login!")
            Exit Sub
        End If
        If CheckDralevik_RennenLiveAllowed() = False Then
            MsgBox("Du hast für dieses Rennen keine Berechtigung!")
            Exit Sub
        End If
        ' The race id is fetched before the timer starts, because the id box is cleared again when
        ' live timing is stopped.
        GetRennenID()

        Timer1.Start()
        Button_LiveTimingStarten.Enabled = False
        Button_LiveTimingBeenden.Enabled = True
        TextBox_TimerStatus.Text = "LiveTiming gestartet"
        TextBox_TimerStatus.BackColor = Color.Green

        ' AnzahlGesamt comes from the file picked earlier; CheckEingabefelder has already made
        ' sure that a file path is set.
        ProgressBar1.Maximum = AnzahlGesamt
        ProgressBar1.Step = 1
        ProgressBar1.Value = 0
    End Sub

    ''' <summary>
    ''' Returns False after showing one message for the first empty field, checked in the order they
    ''' appear. The combo boxes count as empty while their empty-key entry is selected.
    ''' </summary>
    Private Function CheckEingabefelder() As Boolean
        If Textbox_PfadDSVAlpin.Text = String.Empty Then
            MsgBox("Wähle zuerst eine Bewerbsdatei!")
            Return False
        End If
        If ComboBox_Durchgang.SelectedValue = String.Empty Then
            MsgBox("Wähle zuerst einen Durchgang!")
            Return False
        End If
        If ComboBox_Disziplin.SelectedValue = String.Empty Then
            MsgBox("Wähle zuerst eine Disziplin!")
            Return False
        End If
        If ComboBox_MaxLaufzeit.SelectedValue = String.Empty Then
            MsgBox("Wähle zuerst eine max. Laufzeit!")
            Return False
        End If
        If TextBox_Login.Text = String.Empty Then
            MsgBox("Gib einen DRALEVIK Login an!")
            Return False
        End If
        If TextBox_Passwort.Text = String.Empty Then
            MsgBox("Gib ein DRALEVIK Passwort an!")
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Stops polling and clears the race id and the last-racer display; rows already in tblLive
    ''' stay as they are.
    ''' </summary>
    Private Sub Button_LiveTimingBeenden_Click(sender As System.Object, e As System.EventArgs) Handles Button_LiveTimingBeenden.Click
        Timer1.Stop()
        Button_LiveTimingStarten.Enabled = True
        Button_LiveTimingBeenden.Enabled = False
        TextBox_TimerStatus.Text = "LiveTiming gestoppt"
        TextBox_TimerStatus.BackColor = Color.Red
        TextBox_Rennen_ID.Text = String.Empty
        TextBox_LastRacerInStartnr.Text = String.Empty
        TextBox_LastRacerInInfo.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Shows when the last poll ran, then does one step of the live update.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        Textbox_TimerMessage.Text = Format(Date.Now, "HH:mm:ss")
        HoleZeiten()
    End Sub


    ''' <summary>
    ''' Works through the cases in a fixed order and does only the first that applies: mark an
    ''' overdue racer NIZ, add a new racer on course, record the finish of a known racer, or add a
    ''' racer who finished without ever being seen on course. Because of that order, a backlog is
    ''' cleared one row per tick.
    ''' </summary>
    Private Sub HoleZeiten()
        Dim RowsAffected As Integer
        Dim idLiveTiming As Integer
        Dim MyCommand As OleDbCommand
        Dim SQLStatement2 As String
        Dim SQLStatement As String

        Dim Disziplin = ""
        Select Case ComboBox_Disziplin.SelectedValue
            Case "0"
                Disziplin = "startnrdh"
            Case "1"
                Disziplin = "startnrsg"
            Case "2"
                Disziplin = "startnrsl"
            Case "3"
                Disziplin = "startnrgs"
            Case "4"
                Disziplin = "startnrks"
            Case "5"
                Disziplin = "startnrps"
        End Select

        ' Returns 0 when nobody is overdue; the UPDATE below then matches no row unless tblLive
        ' holds an id 0, and the code moves on to the next case.
        idLiveTiming = ErsterBekannterLaeuferUeberfaellig()
        ' Code 2 is shown as NIZ, which moves the racer from the on-course list to the not-ranked
        ' list.
        SQLStatement2 = "UPDATE tblLive SET ergcode = 2 WHERE id = " & idLiveTiming
        MyCommand = New OleDbCommand(SQLStatement2, Mycon)

        RowsAffected = MyCommand.ExecuteNonQuery
        MyCommand.Dispose()

        ' RowsAffected is the only sign of whether a racer was marked, so the other cases run only
        ' when no row changed.
        If RowsAffected > 0 Then

            Listview_Fuellen("ListView_AufDerStrecke", 0)
            Listview_Fuellen("ListView_NichtInDerWertung", idLiveTiming)

        Else
            idLiveTiming = ErsterUnbekannterLaeuferAufDerStrecke()
            If idLiveTiming > 0 Then

                ' Fills the p_ fields and sets p_start to this racer's start, which the next
                ' overdue check measures against.
                HoleTeilnehmerDaten(idLiveTiming)

                ' OleDb fills "?" placeholders by position, not by name, so the seven AddWithValue
                ' calls below must stay in the order sex, nachname, vorname, verein, nation,
                ' klname, grname. The NULL ergcode is what puts the racer into the on-course list.
                SQLStatement = "INSERT INTO tblLive (id, startnr, sex, nachname, vorname, jahrgang, verein, nation, klname, " &
                                                    "grname, disziplin, durchgang, start, ziel, netto, " &
                                                    "Zeit1, Zeit2, ZeitGesamt, " &
                                                    "ergcode, " &
                                                    "uebertragen, TimeIn) " &
                                        "VALUES (" &
                                                    p_id.ToString & ", " &
                                                    p_startnr.ToString & ", ?, ?, ?, " &
                                                    p_jahrgang.ToString & ", ?, ?, ?, ?, " &
                                                    p_disziplin.ToString & ", " &
                                                    p_durchgang.ToString & ", " &
                                                    p_strgstart.ToString & ", " &
                                                    p_strgziel.ToString & ", " &
                                                    p_strgnetto.ToString & ", " &
                                                    p_strgzeit1 & ", " &
                                                    p_strgzeit2 & ", " &
                                                    p_strgzeitgesamt & ", NULL, " &
                                                    p_uebertragen.ToString & ", '" &
                                                    p_Time.ToString & "')"

                MyCommand = New OleDbCommand(SQLStatement, Mycon)
                ' If(x, String.Empty) turns a Nothing string into an empty one before it is bound.
                MyCommand.Parameters.AddWithValue("@sex", If(p_sex, String.Empty))
                MyCommand.Parameters.AddWithValue("@nachname", If(p_nachname, String.Empty))
                MyCommand.Parameters.AddWithValue("@vorname", If(p_vorname, String.Empty))
                MyCommand.Parameters.AddWithValue("@verein", If(p_verein, String.Empty))
                MyCommand.Parameters.AddWithValue("@nation", If(p_nation, String.Empty))
                MyCommand.Parameters.AddWithValue("@klname", If(p_klname, String.Empty))
                MyCommand.Parameters.AddWithValue("@grname", If(p_grpname, String.Empty))

                MyCommand.ExecuteNonQuery()
                MyCommand.Dispose()
                TextBox_LastRacerInStartnr.Text = p_startnr.ToString
                TextBox_LastRacerInInfo.Text = p_id.ToString & ", " & p_nachname & " " & p_vorname & ", " & Format(p_Time, "HH:mm:ss")
                ' The new racer is highlighted in the on-course list.
                Listview_Fuellen("ListView_AufDerStrecke", p_id)

            Else
                ' A racer already in tblLive with NULL ergcode whose tblZeit row now has a result.
                idLiveTiming = ErsterBekannterLaeuferAbgeschlossen()
                If idLiveTiming > 0 Then

                    HoleTeilnehmerDaten(idLiveTiming)


                    ' Only the result and the times change; the racer's data and TimeIn keep the
                    ' values from when the racer was first added.
                    SQLStatement = "UPDATE tblLive SET " &
                                        "ergcode    = " & p_ergcode & ", " &
                                        "zeit1      = " & p_strgzeit1 & ", " &
                                        "zeit2      = " & p_strgzeit2 & ", " &
                                        "zeitgesamt = " & p_strgzeitgesamt & " " &
                                        "WHERE id   = " & idLiveTiming


                    MyCommand = New OleDbCommand(SQLStatement, Mycon)

                    MyCommand.ExecuteNonQuery()
                    MyCommand.Dispose()
                    TextBox_LastRacerInStartnr.Text = p_startnr.ToString
                    TextBox_LastRacerInInfo.Text = p_id.ToString & ", " & p_nachname & " " & p_vorname & ", " & Format(p_Time, "HH:mm:ss")

                    ' The racer leaves the on-course list, so that list is redrawn along with the
                    ' list the racer now belongs to: ergcode 0 goes to the ranked list, any other
                    ' code to the not-ranked list.
                    If p_ergcode = 0 Then
                        Listview_Fuellen("ListView_AufDerStrecke", idLiveTiming)
                        Listview_Fuellen("ListView_InDerWertung", idLiveTiming)
                    Else
                        Listview_Fuellen("ListView_AufDerStrecke", idLiveTiming)
                        Listview_Fuellen("ListView_NichtInDerWertung", idLiveTiming)
                    End If
                Else
                    ' Covers a racer whose result appeared in tblZeit before any tick had seen
                    ' them on course, so they go straight into tblLive with their result code.
                    idLiveTiming = ErsterUnbekannterLaeuferAbgeschlossen()
                    If idLiveTiming > 0 Then
                        HoleTeilnehmerDaten(idLiveTiming)

                        ' Same column list and positional parameters as the insert above, but
                        ' ergcode carries the racer's result instead of NULL.
                        SQLStatement = "INSERT INTO tblLive (id, startnr, sex, nachname, vorname, jahrgang, verein, nation, klname, " &
                                                            "grname, disziplin, durchgang, start, ziel, netto, " &
                                                            "Zeit1, Zeit2, ZeitGesamt, " &
                                                            "ergcode, " &
                                                            "uebertragen, TimeIn) " &
                                                "VALUES (" &
                                                            p_id.ToString & ", " &
                                                            p_startnr.ToString & ", ?, ?, ?, " &
                                                            p_jahrgang.ToString & ", ?, ?, ?, ?, " &
                                                            p_disziplin.ToString & ", " &
                                                            p_durchgang.ToString & ", " &
                                                            p_strgstart.ToString & ", " &
                                                            p_strgziel.ToString & ", " &
                                                            p_strgnetto.ToString & ", " &
                                                            p_strgzeit1 & ", " &
                                                            p_strgzeit2 & ", " &
                                                            p_strgzeitgesamt & ", " &
                                                            p_ergcode.ToString & ", " &
                                                            p_uebertragen.ToString & ", '" &
                                                            p_Time.ToString & "')"


                        MyCommand = New OleDbCommand(SQLStatement, Mycon)
                        MyCommand.Parameters.AddWithValue("@sex", If(p_sex, String.Empty))
                        MyCommand.Parameters.AddWithValue("@nachname", If(p_nachname, String.Empty))
                        MyCommand.Parameters.AddWithValue("@vorname", If(p_vorname, String.Empty))
                        MyCommand.Parameters.AddWithValue("@verein", If(p_verein, String.Empty))
                        MyCommand.Parameters.AddWithValue("@nation", If(p_nation, String.Empty))
                        MyCommand.Parameters.AddWithValue("@klname", If(p_klname, String.Empty))
                        MyCommand.Parameters.AddWithValue("@grname", If(p_grpname, String.Empty))

                        MyCommand.ExecuteNonQuery()
                        MyCommand.Dispose()

                        TextBox_LastRacerInStartnr.Text = p_startnr.ToString
                        TextBox_LastRacerInInfo.Text = p_id.ToString & ", " & p_nachname & " " & p_vorname & ", " & Format(p_Time, "HH:mm:ss")

                        ' No on-course refresh is needed here, since this racer was never in that
                        ' list.
                        If p_ergcode = 0 Then
                            Listview_Fuellen("ListView_InDerWertung", p_id)
                        Else
                            Listview_Fuellen("ListView_NichtInDerWertung", p_id)
                        End If

                    Else
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the tblZeit.teilnehmer of the racer with the lowest start number for the chosen
    ''' discipline and run who has no result yet and is not in tblLive, or 0 if there is none.
    ''' </summary>
    Private Function ErsterUnbekannterLaeuferAufDerStrecke() As Integer
        Dim SQLStatement As String
        Dim MyReader As OleDbDataReader

        Dim Disziplin = ""
        Select Case ComboBox_Disziplin.SelectedValue
            Case "0"
                Disziplin = "startnrdh"
            Case "1"
                Disziplin = "startnrsg"
            Case "2"
                Disziplin = "startnrsl"
            Case "3"
                Disziplin = "startnrgs"
            Case "4"
                Disziplin = "startnrks"
            Case "5"
                Disziplin = "startnrps"
        End Select

        ' The IN clause makes Jet read tblZeit and tblTeilnehmer from the competition file at the
        ' chosen path, while the subquery on tblLive runs against the connected database. The
        ' discipline and run values go into the SQL as literal numbers.
        SQLStatement = "SELECT TOP 1 tblZeit.teilnehmer, tblTeilnehmer." & Disziplin & " AS startnr " &
                        "FROM tblZeit INNER JOIN tblTeilnehmer ON tblTeilnehmer.id = tblZeit.teilnehmer IN '" & Textbox_PfadDSVAlpin.Text & "' " &
                        "WHERE tblZeit.disziplin = " & ComboBox_Disziplin.SelectedValue & " AND " &
                              "tblZeit.durchgang = " & ComboBox_Durchgang.SelectedValue & " AND " &
                              "tblZeit.ergcode IS NULL AND " &
                              "tblZeit.teilnehmer NOT IN (SELECT id FROM tblLive) " &
                        "ORDER BY tblTeilnehmer." & Disziplin

        Mycmd.CommandText = SQLStatement

        MyReader = Mycmd.ExecuteReader()

        ' TOP 1 together with ORDER BY on the start-number column returns the lowest start number,
        ' so racers are picked up in start order.
        If MyReader.Read Then
            ErsterUnbekannterLaeuferAufDerStrecke = MyReader("teilnehmer")
        Else
            ErsterUnbekannterLaeuferAufDerStrecke = 0
        End If
        MyReader.Close()
    End Function

    ''' <summary>
    ''' Returns the racer with the lowest start number who now has a result in tblZeit but is still
    ''' on course (NULL ergcode) in tblLive, or 0.
    ''' </summary>
    Private Function ErsterBekannterLaeuferAbgeschlossen() As Integer
        Dim SQLStatement As String
        Dim MyReader As OleDbDataReader

        'Wir suchen nach Zeiten in tblZeit
        '- bei denen für die aktuelle Disziplin und den aktuellen Durchgang
        '- bei denen der Eintrag im ergcode nicht NULL ist
        '- bei denen sich der Fahrer bereits in tblLive befindet (=> Der Fahrer wurde schon einmal geladen
        '- bei denen der Fahrer in tblLive noch keinen ergcode hat.


        Dim Disziplin = ""
        Select Case ComboBox_Disziplin.SelectedValue
            Case "0"
                Disziplin = "startnrdh"
            Case "1"
                Disziplin = "startnrsg"
            Case "2"
                Disziplin = "startnrsl"
            Case "3"
                Disziplin = "startnrgs"
            Case "4"
                Disziplin = "startnrks"
            Case "5"
                Disziplin = "startnrps"
        End Select

        ' The subquery limits the result to racers that tblLive shows on course; ranked or removed
        ' racers are not picked up again.
        SQLStatement = "SELECT TOP 1 tblZeit.teilnehmer, tblTeilnehmer." & Disziplin & " AS startnr " &
                        "FROM tblZeit INNER JOIN tblTeilnehmer ON tblTeilnehmer.id = tblZeit.teilnehmer IN '" & Textbox_PfadDSVAlpin.Text & "' " &
                        "WHERE tblZeit.disziplin = " & ComboBox_Disziplin.SelectedValue & " AND " &
                              "tblZeit.durchgang = " & ComboBox_Durchgang.SelectedValue & " AND " &
                              "tblZeit.ergcode IS NOT NULL AND " &
                              "tblZeit.teilnehmer IN (SELECT id FROM tblLive WHERE ergcode IS NULL) " &
                        "ORDER BY tblTeilnehmer." & Disziplin

        Mycmd.CommandText = SQLStatement

        MyReader = Mycmd.ExecuteReader()

        If MyReader.Read Then
            ErsterBekannterLaeuferAbgeschlossen = MyReader("teilnehmer")
        Else
            ErsterBekannterLaeuferAbgeschlossen = 0
        End If
        MyReader.Close()
    End Function

    ''' <summary>
    ''' Returns the racer with the lowest start number who has a result in tblZeit and no row at all
    ''' in tblLive, or 0.
    ''' </summary>
    Private Function ErsterUnbekannterLaeuferAbgeschlossen() As Integer
        Dim SQLStatement As String
        Dim MyReader As OleDbDataReader

        'Wir suchen nach Zeiten in tblZeit
        '- bei denen für die aktuelle Disziplin und den aktuellen Durchgang
        '- bei denen der Eintrag im ergcode nicht NULL ist
        '- bei denen sich der Fahrer noch nicht in tblLive befindet

        Dim Disziplin = ""
        Select Case ComboBox_Disziplin.SelectedValue
            Case "0"
                Disziplin = "startnrdh"
            Case "1"
                Disziplin = "startnrsg"
            Case "2"
                Disziplin = "startnrsl"
            Case "3"
                Disziplin = "startnrgs"
            Case "4"
                Disziplin = "startnrks"
            Case "5"
                Disziplin = "startnrps"
        End Select


        ' Differs from the on-course lookup only in requiring a non-NULL ergcode in tblZeit.
        SQLStatement = "SELECT TOP 1 tblZeit.teilnehmer, tblTeilnehmer." & Disziplin & " AS startnr " &
                       "FROM tblZeit INNER JOIN tblTeilnehmer ON tblTeilnehmer.id = tblZeit.teilnehmer IN '" & Textbox_PfadDSVAlpin.Text & "' " &
                       "WHERE tblZeit.disziplin = " & ComboBox_Disziplin.SelectedValue & " AND " &
                             "tblZeit.durchgang = " & ComboBox_Durchgang.SelectedValue & " AND " &
                             "tblZeit.ergcode IS NOT NULL AND " &
                             "tblZeit.teilnehmer NOT IN (SELECT id FROM tblLive) " &
                       "ORDER BY tblTeilnehmer." & Disziplin

        Mycmd.CommandText = SQLStatement

        MyReader = Mycmd.ExecuteReader()

        If MyReader.Read Then
            ErsterUnbekannterLaeuferAbgeschlossen = MyReader("teilnehmer")
        Else
            ErsterUnbekannterLaeuferAbgeschlossen = 0
        End If
        MyReader.Close()
    End Function

    ''' <summary>
    ''' Returns the id of the racer on course with the lowest start number whose start time is more
    ''' than the maximum run time before p_start, or 0.
    ''' </summary>
    Private Function ErsterBekannterLaeuferUeberfaellig() As Integer
        Dim SQLStatement As String
        Dim MyReader As OleDbDataReader

        Dim Disziplin = ""
        Select Case ComboBox_Disziplin.SelectedValue
            Case "0"
                Disziplin = "startnrdh"
            Case "1"
                Disziplin = "startnrsg"
            Case "2"
                Disziplin = "startnrsl"
            Case "3"
                Disziplin = "startnrgs"
            Case "4"
                Disziplin = "startnrks"
            Case "5"
                Disziplin = "startnrps"
        End Select

        ' Times are fractions of a day, so seconds are divided by 86400. Example: with 30 s and
        ' p_start 0.5, the limit is 0.5 − 0.000347 = 0.499653. Before any racer is read, p_start
        ' is 0, the limit is negative, and no start time at or above 0 can fall below it.
        SQLStatement = "SELECT TOP 1 id FROM tblLive " &
                        "WHERE ergcode IS NULL AND start < " & Replace(p_start - (ComboBox_MaxLaufzeit.SelectedValue / 86400), ",", ".") & " " &
                        "ORDER BY startnr"

        Mycmd.CommandText = SQLStatement

        MyReader = Mycmd.ExecuteReader()

        If MyReader.Read Then
            ErsterBekannterLaeuferUeberfaellig = MyReader("id")
        Else
            ErsterBekannterLaeuferUeberfaellig = 0
        End If
        MyReader.Close()
    End Function

    ''' <summary>
    ''' Counts the rows of tblLive that are still on course, and returns 0 if the reader yields no
    ''' row.
    ''' </summary>
    Private Function AnzahlLaeuferAufDerStrecke() As Integer
        Dim SQLStatement As String
        Dim MyReader As OleDbDataReader

        SQLStatement = "SELECT COUNT(*) AS Anzahl FROM tblLive " &
                        "WHERE ergcode IS NULL"

        Mycmd.CommandText = SQLStatement

        MyReader = Mycmd.ExecuteReader()

        If MyReader.Read Then
            AnzahlLaeuferAufDerStrecke = MyReader("Anzahl")
        Else
            AnzahlLaeuferAufDerStrecke = 0
        End If
        MyReader.Close()
    End Function


    ''' <summary>
    ''' Loads one racer from the competition file into the p_ fields for the chosen discipline and
    ''' run. Every branch of HoleZeiten calls it before building its SQL.
    ''' </summary>
    Private Sub HoleTeilnehmerDaten(teilnehmer As Integer)
        Dim SQLStatement As String
        Dim MyReader As OleDbDataReader
        Dim Disziplin = ""
        Select Case ComboBox_Disziplin.SelectedValue
            Case "0"
                Disziplin = "startnrdh"
            Case "1"
                Disziplin = "startnrsg"
            Case "2"
                Disziplin = "startnrsl"
            Case "3"
                Disziplin = "startnrgs"
            Case "4"
                Disziplin = "startnrks"
            Case "5"
                Disziplin = "startnrps"
        End Select

        ' The LEFT JOINs keep racers without a class or group row. The start number is read from
        ' the discipline's own column, and the same name is used below to read it.
        SQLStatement = "SELECT tblZeit.teilnehmer, tblTeilnehmer." & Disziplin & ", " &
                            "tblTeilnehmer.sex, tblTeilnehmer.nachname, tblTeilnehmer.vorname, tblTeilnehmer.jahrgang, " &
                            "tblTeilnehmer.verein, tblTeilnehmer.nation, tblKlasse.klname, tblGruppe.grpname, " &
                            "tblZeit.disziplin, tblZeit.durchgang, tblZeit.start, tblZeit.ziel, tblZeit.netto, 0, 0, " &
                            "tblZeit.ergcode, " &
                            "0 " &
                        "FROM ((tblTeilnehmer INNER JOIN tblZeit ON tblTeilnehmer.id = tblZeit.teilnehmer) " &
                                "LEFT JOIN tblKlasse ON tblTeilnehmer.klasse = tblKlasse.id) " &
                             "LEFT JOIN tblGruppe ON tblGruppe.id = tblKlasse.gruppe IN '" & Textbox_PfadDSVAlpin.Text & "' " &
                        "WHERE tblZeit.disziplin = " & ComboBox_Disziplin.SelectedValue & " AND " &
                              "tblZeit.durchgang = " & ComboBox_Durchgang.SelectedValue & " AND " &
                              "tblZeit.teilnehmer = " & teilnehmer

        Mycmd.CommandText = SQLStatement
        MyReader = Mycmd.ExecuteReader()

        ' A racer without a class or group row is still found, with empty klname and grpname.
        ' If no row matches, every p_ field keeps the values of the racer read before.
        If MyReader.Read() Then

            p_id = MyReader("teilnehmer")
            p_startnr = MyReader(Disziplin)
            p_sex = MyReader("sex")
            p_nachname = MyReader("nachname")
            p_vorname = MyReader("vorname")
            p_jahrgang = MyReader("jahrgang")
            p_verein = IIf(IsDBNull(MyReader("verein")), String.Empty, MyReader("verein"))
            p_nation = MyReader("nation")
            p_klname = IIf(IsDBNull(MyReader("klname")), String.Empty, MyReader("klname"))
            p_grpname = IIf(IsDBNull(MyReader("grpname")), String.Empty, MyReader("grpname"))
            p_disziplin = MyReader("disziplin")
            p_durchgang = MyReader("durchgang")
            ' Missing times become 0, so the dot-separated text written below is always a valid
            ' number.
            p_start = IIf(IsDBNull(MyReader("start")), 0, MyReader("start"))
            p_ziel = IIf(IsDBNull(MyReader("ziel")), 0, MyReader("ziel"))
            p_netto = IIf(IsDBNull(MyReader("netto")), 0, MyReader("netto"))
            ' The net time is stored as Zeit1, while Zeit2 and ZeitGesamt are set to 0.
            p_zeit1 = IIf(IsDBNull(MyReader("netto")), 0, MyReader("netto"))
            p_zeit2 = 0
            p_zeitgesamt = 0

            ' ToString follows the current culture, which may use a comma; replacing it gives an
            ' SQL-safe decimal such as 0.5123 instead of 0,5123.
            p_strgstart = Replace(p_start.ToString, ",", ".")
            p_strgziel = Replace(p_ziel.ToString, ",", ".")
            p_strgnetto = Replace(p_netto.ToString, ",", ".")
            p_strgzeit1 = Replace(p_zeit1.ToString, ",", ".")
            p_strgzeit2 = Replace(p_zeit2.ToString, ",", ".")
            p_strgzeitgesamt = Replace(p_zeitgesamt.ToString, ",", ".")

            ' A NULL result code is read as 0, so a racer read while still on course has p_ergcode
            ' 0. The on-course insert writes NULL explicitly instead of using this value.
            p_ergcode = IIf(IsDBNull(MyReader("ergcode")), 0, MyReader("ergcode"))
            p_uebertragen = False

            ' The read time becomes TimeIn and the time shown for the last racer.
            p_Time = Date.Now
        End If
        MyReader.Close()
    End Sub


    ''' <summary>
    ''' Picking a file sets the path that every competition-file query uses, and reads the
    ''' competition name and the total number of racers from it.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Textbox_PfadDSVAlpin.Text = OpenFileDialog1.FileName

        Dim Bewerb As New DSVAlpin
        TextBox_bname.Text = Bewerb.GetBname(Textbox_PfadDSVAlpin.Text)
        ' Sets AnzahlGesamt, which the Start button later uses as the progress bar maximum.
        AnzahlGesamt = Bewerb.AnzahlLaeuferGesamt(Textbox_PfadDSVAlpin.Text)
        Bewerb = Nothing

    End Sub

    Private Sub Textbox_PfadDSVAlpin_Click(sender As Object, e As System.EventArgs) Handles Textbox_PfadDSVAlpin.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each check creates a new SOAP client and returns the service's Boolean answer as is.
    ''' </summary>
    Private Function CheckDralevik_BenutzerLogin() As Boolean
        Dim ws As New wsRennenLive.wsRennenLiveSoapClient

        CheckDralevik_BenutzerLogin = ws.BenutzerLogin(TextBox_Login.Text, TextBox_Passwort.Text)
    End Function

    Private Function CheckDralevik_RennenLiveAllowed() As Boolean
        Dim ws As New wsRennenLive.wsRennenLiveSoapClient

        ' The permission is checked against the competition name read from the chosen file.
        CheckDralevik_RennenLiveAllowed = ws.RennenLiveAllowed(TextBox_Login.Text, TextBox_Passwort.Text, TextBox_bname.Text)
    End Function

    ''' <summary>
    ''' Writes the service's race id for the competition name into TextBox_Rennen_ID.
    ''' </summary>
    Private Sub GetRennenID()
        Dim ws As New wsRennenLive.wsRennenLiveSoapClient
        TextBox_Rennen_ID.Text = ws.RennenID(TextBox_bname.Text)
    End Sub

    ''' <summary>
    ''' Sends fixed credentials to the service's login method and shows the raw answer; the form's
    ''' login fields are not used.
    ''' </summary>
    Private Sub Button_Webservice_Click(sender As Object, e As System.EventArgs) Handles Button_Webservice.Click
        Dim ws As New wsRennenLive.wsRennenLiveSoapClient

        MsgBox(ws.BenutzerLogin("<LOGIN>", "<PASSWORT>"))
    End Sub

    ''' <summary>
    ''' With tblLive empty, the "NOT IN tblLive" lookups match every racer again, so later ticks
    ''' rebuild the table from the competition file. The redraws reset the counters to 0.
    ''' </summary>
    Private Sub Button_tblLiveAllesLoeschen_Click(sender As System.Object, e As System.EventArgs) Handles Button_tblLiveAllesLoeschen.Click
        Dim SQLstatement As String
        Dim MyCommand As OleDbCommand

        SQLstatement = "DELETE * FROM tblLive"
        MyCommand = New OleDbCommand(SQLstatement, Mycon)

        MyCommand.ExecuteNonQuery()
        MyCommand.Dispose()

        Listview_Fuellen("ListView_AufDerStrecke", 0)
        Listview_Fuellen("ListView_InDerWertung", 0)
        Listview_Fuellen("ListView_NichtInDerWertung", 0)

    End Sub


    ''' <summary>
    ''' Runs the same input checks as the Start button and fetches the race id fresh, because the
    ''' server delete needs the id, the competition name, the discipline and the run.
    ''' </summary>
    Private Sub Button_DatenAmServerloeschen_Click(sender As System.Object, e As System.EventArgs) Handles Button_DatenAmServerloeschen.Click
        Dim ws As New wsRennenLive.wsRennenLiveSoapClient
        Dim GeloeschteDatensaetze As Boolean

        If CheckEingabefelder() = False Then
            Exit Sub
        End If

        GetRennenID()
        GeloeschteDatensaetze = ws.DatenAmServerLoeschen(TextBox_Login.Text, _
                                                         TextBox_Passwort.Text, _
                                                         TextBox_Rennen_ID.Text, _
                                                         TextBox_bname.Text, _
                                                         ComboBox_Disziplin.SelectedValue, _
                                                         ComboBox_Durchgang.SelectedValue)

        If GeloeschteDatensaetze = False Then
            MsgBox("Die Daten am Server konnten nicht gelöscht werden!")
            Exit Sub
        End If

        ' Runs only after the server confirmed the delete, so local rows are marked untransferred
        ' only when the server data is actually gone.
        AlleDatensaetzeAlsNichtUebertragenMarkieren()
        MsgBox("Daten am Server gelöscht!")


    End Sub

    Private Sub AlleDatensaetzeAlsNichtUebertragenMarkieren()
        Dim SQLstatement As String
        Dim MyCommand As OleDbCommand

        ' No WHERE clause: every row in tblLive is reset, whatever its discipline or run.
        SQLstatement = "UPDATE tblLive SET uebertragen = false"
        MyCommand = New OleDbCommand(SQLstatement, Mycon)

        MyCommand.ExecuteNonQuery()
        MyCommand.Dispose()

        Listview_Fuellen("ListView_AufDerStrecke", 0)
        Listview_Fuellen("ListView_InDerWertung", 0)
        Listview_Fuellen("ListView_NichtInDerWertung", 0)
    End Sub
End Class
