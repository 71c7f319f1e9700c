<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LiveTiming
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label_Durchgang = New System.Windows.Forms.Label()
        Me.ComboBox_Durchgang = New System.Windows.Forms.ComboBox()
        Me.Label_Disziplin = New System.Windows.Forms.Label()
        Me.ComboBox_Disziplin = New System.Windows.Forms.ComboBox()
        Me.Label_Beschreibung1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button_LiveTimingStarten = New System.Windows.Forms.Button()
        Me.Button_LiveTimingBeenden = New System.Windows.Forms.Button()
        Me.ListView_InDerWertung = New System.Windows.Forms.ListView()
        Me.id = New System.Windows.Forms.ColumnHeader()
        Me.startnr = New System.Windows.Forms.ColumnHeader()
        Me.sex = New System.Windows.Forms.ColumnHeader()
        Me.nachname = New System.Windows.Forms.ColumnHeader()
        Me.vorname = New System.Windows.Forms.ColumnHeader()
        Me.jahrgang = New System.Windows.Forms.ColumnHeader()
        Me.verein = New System.Windows.Forms.ColumnHeader()
        Me.nation = New System.Windows.Forms.ColumnHeader()
        Me.klname = New System.Windows.Forms.ColumnHeader()
        Me.grname = New System.Windows.Forms.ColumnHeader()
        Me.disziplin = New System.Windows.Forms.ColumnHeader()
        Me.durchgang = New System.Windows.Forms.ColumnHeader()
        Me.ergcode = New System.Windows.Forms.ColumnHeader()
        Me.TimeIn = New System.Windows.Forms.ColumnHeader()
        Me.zeit1 = New System.Windows.Forms.ColumnHeader()
        Me.zeit2 = New System.Windows.Forms.ColumnHeader()
        Me.zeitgesamt = New System.Windows.Forms.ColumnHeader()
        Me.uebertragen = New System.Windows.Forms.ColumnHeader()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Textbox_TimerMessage = New System.Windows.Forms.TextBox()
        Me.TextBox_TimerStatus = New System.Windows.Forms.TextBox()
        Me.TextBox_LastRacerInInfo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox_Schnittstelle = New System.Windows.Forms.ComboBox()
        Me.Textbox_PfadDSVAlpin = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ListView_NichtInDerWertung = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListView_AufDerStrecke = New System.Windows.Forms.ListView()
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader35 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader36 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_bname = New System.Windows.Forms.TextBox()
        Me.TextBox_LastRacerInStartnr = New System.Windows.Forms.TextBox()
        Me.TextBox_HinweisAbgeschlossen = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button_Webservice = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox_MaxLaufzeit = New System.Windows.Forms.ComboBox()
        Me.Button_tblLiveAllesLoeschen = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_Login = New System.Windows.Forms.TextBox()
        Me.TextBox_Passwort = New System.Windows.Forms.TextBox()
        Me.TextBox_Rennen_ID = New System.Windows.Forms.TextBox()
        Me.Button_DatenAmServerloeschen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_Durchgang
        '
        Me.Label_Durchgang.AutoSize = True
        Me.Label_Durchgang.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Durchgang.Location = New System.Drawing.Point(10, 142)
        Me.Label_Durchgang.Name = "Label_Durchgang"
        Me.Label_Durchgang.Size = New System.Drawing.Size(69, 13)
        Me.Label_Durchgang.TabIndex = 4
        Me.Label_Durchgang.Text = "Durchgang"
        '
        'ComboBox_Durchgang
        '
        Me.ComboBox_Durchgang.FormattingEnabled = True
        Me.ComboBox_Durchgang.Location = New System.Drawing.Point(99, 138)
        Me.ComboBox_Durchgang.Name = "ComboBox_Durchgang"
        Me.ComboBox_Durchgang.Size = New System.Drawing.Size(69, 21)
        Me.ComboBox_Durchgang.TabIndex = 3
        '
        'Label_Disziplin
        '
        Me.Label_Disziplin.AutoSize = True
        Me.Label_Disziplin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Disziplin.Location = New System.Drawing.Point(185, 142)
        Me.Label_Disziplin.Name = "Label_Disziplin"
        Me.Label_Disziplin.Size = New System.Drawing.Size(54, 13)
        Me.Label_Disziplin.TabIndex = 5
        Me.Label_Disziplin.Text = "Disziplin"
        '
        'ComboBox_Disziplin
        '
        Me.ComboBox_Disziplin.FormattingEnabled = True
        Me.ComboBox_Disziplin.Location = New System.Drawing.Point(245, 138)
        Me.ComboBox_Disziplin.Name = "ComboBox_Disziplin"
        Me.ComboBox_Disziplin.Size = New System.Drawing.Size(69, 21)
        Me.ComboBox_Disziplin.TabIndex = 6
        '
        'Label_Beschreibung1
        '
        Me.Label_Beschreibung1.AutoSize = True
        Me.Label_Beschreibung1.Location = New System.Drawing.Point(12, 9)
        Me.Label_Beschreibung1.Name = "Label_Beschreibung1"
        Me.Label_Beschreibung1.Size = New System.Drawing.Size(441, 13)
        Me.Label_Beschreibung1.TabIndex = 7
        Me.Label_Beschreibung1.Text = "Mit diesem Modul kannst Du die Laufzeiten online an den DRALEVIK-Server übertra" & _
    "gen."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(499, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Das Programm lauscht im Sekunden-Intervall auf der ausgewählten Bewerbsdatei (Dur" & _
    "chgang & Disziplin)."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(401, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Sobald ein Teilnehmer eine neue Laufzeit erhält, wird diese automatisch übertrage" & _
    "n."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(339, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Das Programm läuft nach dem Starten des LiveTimings im Hintergrund."
        '
        'Button_LiveTimingStarten
        '
        Me.Button_LiveTimingStarten.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_LiveTimingStarten.Location = New System.Drawing.Point(12, 193)
        Me.Button_LiveTimingStarten.Name = "Button_LiveTimingStarten"
        Me.Button_LiveTimingStarten.Size = New System.Drawing.Size(202, 23)
        Me.Button_LiveTimingStarten.TabIndex = 11
        Me.Button_LiveTimingStarten.Text = "LiveTiming starten"
        Me.Button_LiveTimingStarten.UseVisualStyleBackColor = True
        '
        'Button_LiveTimingBeenden
        '
        Me.Button_LiveTimingBeenden.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_LiveTimingBeenden.Location = New System.Drawing.Point(220, 193)
        Me.Button_LiveTimingBeenden.Name = "Button_LiveTimingBeenden"
        Me.Button_LiveTimingBeenden.Size = New System.Drawing.Size(202, 23)
        Me.Button_LiveTimingBeenden.TabIndex = 12
        Me.Button_LiveTimingBeenden.Text = "LiveTiming beenden"
        Me.Button_LiveTimingBeenden.UseVisualStyleBackColor = True
        '
        'ListView_InDerWertung
        '
        Me.ListView_InDerWertung.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.id, Me.startnr, Me.sex, Me.nachname, Me.vorname, Me.jahrgang, Me.verein, Me.nation, Me.klname, Me.grname, Me.disziplin, Me.durchgang, Me.ergcode, Me.TimeIn, Me.zeit1, Me.zeit2, Me.zeitgesamt, Me.uebertragen})
        Me.ListView_InDerWertung.FullRowSelect = True
        Me.ListView_InDerWertung.Location = New System.Drawing.Point(12, 355)
        Me.ListView_InDerWertung.Name = "ListView_InDerWertung"
        Me.ListView_InDerWertung.Size = New System.Drawing.Size(1479, 175)
        Me.ListView_InDerWertung.TabIndex = 19
        Me.ListView_InDerWertung.UseCompatibleStateImageBehavior = False
        Me.ListView_InDerWertung.View = System.Windows.Forms.View.Details
        '
        'id
        '
        Me.id.Text = "id"
        Me.id.Width = 30
        '
        'startnr
        '
        Me.startnr.Text = "startnr"
        Me.startnr.Width = 45
        '
        'sex
        '
        Me.sex.Text = "sex"
        Me.sex.Width = 30
        '
        'nachname
        '
        Me.nachname.Text = "nachname"
        Me.nachname.Width = 100
        '
        'vorname
        '
        Me.vorname.Text = "vorname"
        Me.vorname.Width = 100
        '
        'jahrgang
        '
        Me.jahrgang.Text = "jahrgang"
        '
        'verein
        '
        Me.verein.Text = "verein"
        Me.verein.Width = 150
        '
        'nation
        '
        Me.nation.Text = "nation"
        '
        'klname
        '
        Me.klname.Text = "klname"
        Me.klname.Width = 100
        '
        'grname
        '
        Me.grname.Text = "grname"
        Me.grname.Width = 100
        '
        'disziplin
        '
        Me.disziplin.Text = "disziplin"
        Me.disziplin.Width = 50
        '
        'durchgang
        '
        Me.durchgang.Text = "durchgang"
        Me.durchgang.Width = 70
        '
        'ergcode
        '
        Me.ergcode.Text = "ergcode"
        Me.ergcode.Width = 100
        '
        'TimeIn
        '
        Me.TimeIn.Text = "TimeIn"
        Me.TimeIn.Width = 80
        '
        'zeit1
        '
        Me.zeit1.Text = "zeit1"
        Me.zeit1.Width = 100
        '
        'zeit2
        '
        Me.zeit2.Text = "zeit2"
        Me.zeit2.Width = 100
        '
        'zeitgesamt
        '
        Me.zeitgesamt.Text = "zeitgesamt"
        Me.zeitgesamt.Width = 100
        '
        'uebertragen
        '
        Me.uebertragen.Text = "uebertragen"
        Me.uebertragen.Width = 70
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Textbox_TimerMessage
        '
        Me.Textbox_TimerMessage.Location = New System.Drawing.Point(1354, 170)
        Me.Textbox_TimerMessage.Name = "Textbox_TimerMessage"
        Me.Textbox_TimerMessage.Size = New System.Drawing.Size(137, 20)
        Me.Textbox_TimerMessage.TabIndex = 20
        '
        'TextBox_TimerStatus
        '
        Me.TextBox_TimerStatus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_TimerStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TimerStatus.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox_TimerStatus.Location = New System.Drawing.Point(446, 191)
        Me.TextBox_TimerStatus.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextBox_TimerStatus.Name = "TextBox_TimerStatus"
        Me.TextBox_TimerStatus.Size = New System.Drawing.Size(242, 25)
        Me.TextBox_TimerStatus.TabIndex = 22
        Me.TextBox_TimerStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_LastRacerInInfo
        '
        Me.TextBox_LastRacerInInfo.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_LastRacerInInfo.Location = New System.Drawing.Point(851, 138)
        Me.TextBox_LastRacerInInfo.Name = "TextBox_LastRacerInInfo"
        Me.TextBox_LastRacerInInfo.Size = New System.Drawing.Size(267, 20)
        Me.TextBox_LastRacerInInfo.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Bewerbsdatei"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Schnittstelle"
        '
        'ComboBox_Schnittstelle
        '
        Me.ComboBox_Schnittstelle.FormattingEnabled = True
        Me.ComboBox_Schnittstelle.Location = New System.Drawing.Point(99, 90)
        Me.ComboBox_Schnittstelle.Name = "ComboBox_Schnittstelle"
        Me.ComboBox_Schnittstelle.Size = New System.Drawing.Size(140, 21)
        Me.ComboBox_Schnittstelle.TabIndex = 27
        '
        'Textbox_PfadDSVAlpin
        '
        Me.Textbox_PfadDSVAlpin.Location = New System.Drawing.Point(99, 114)
        Me.Textbox_PfadDSVAlpin.Name = "Textbox_PfadDSVAlpin"
        Me.Textbox_PfadDSVAlpin.Size = New System.Drawing.Size(416, 20)
        Me.Textbox_PfadDSVAlpin.TabIndex = 28
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 338)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "In der Wertung"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 542)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Nicht in der Wertung"
        '
        'ListView_NichtInDerWertung
        '
        Me.ListView_NichtInDerWertung.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader1, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader18})
        Me.ListView_NichtInDerWertung.FullRowSelect = True
        Me.ListView_NichtInDerWertung.Location = New System.Drawing.Point(12, 558)
        Me.ListView_NichtInDerWertung.Name = "ListView_NichtInDerWertung"
        Me.ListView_NichtInDerWertung.Size = New System.Drawing.Size(1479, 175)
        Me.ListView_NichtInDerWertung.TabIndex = 31
        Me.ListView_NichtInDerWertung.UseCompatibleStateImageBehavior = False
        Me.ListView_NichtInDerWertung.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "id"
        Me.ColumnHeader2.Width = 30
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "startnr"
        Me.ColumnHeader1.Width = 45
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "sex"
        Me.ColumnHeader3.Width = 30
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "nachname"
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "vorname"
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "jahrgang"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "verein"
        Me.ColumnHeader7.Width = 150
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "nation"
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "klname"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "grname"
        Me.ColumnHeader10.Width = 100
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "disziplin"
        Me.ColumnHeader11.Width = 50
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "durchgang"
        Me.ColumnHeader12.Width = 70
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "ergcode"
        Me.ColumnHeader16.Width = 100
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "TimeIn"
        Me.ColumnHeader17.Width = 80
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "zeit1"
        Me.ColumnHeader13.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "zeit2"
        Me.ColumnHeader14.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "zeitgesamt"
        Me.ColumnHeader15.Width = 100
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "uebertragen"
        Me.ColumnHeader18.Width = 70
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 222)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "Auf der Strecke"
        '
        'ListView_AufDerStrecke
        '
        Me.ListView_AufDerStrecke.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader20, Me.ColumnHeader19, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader36})
        Me.ListView_AufDerStrecke.FullRowSelect = True
        Me.ListView_AufDerStrecke.Location = New System.Drawing.Point(12, 237)
        Me.ListView_AufDerStrecke.Name = "ListView_AufDerStrecke"
        Me.ListView_AufDerStrecke.Size = New System.Drawing.Size(1479, 97)
        Me.ListView_AufDerStrecke.TabIndex = 33
        Me.ListView_AufDerStrecke.UseCompatibleStateImageBehavior = False
        Me.ListView_AufDerStrecke.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "id"
        Me.ColumnHeader20.Width = 30
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "startnr"
        Me.ColumnHeader19.Width = 45
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "sex"
        Me.ColumnHeader21.Width = 30
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "nachname"
        Me.ColumnHeader22.Width = 100
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "vorname"
        Me.ColumnHeader23.Width = 100
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "jahrgang"
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "verein"
        Me.ColumnHeader25.Width = 150
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "nation"
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "klname"
        Me.ColumnHeader27.Width = 100
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "grname"
        Me.ColumnHeader28.Width = 100
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "disziplin"
        Me.ColumnHeader29.Width = 50
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "durchgang"
        Me.ColumnHeader30.Width = 70
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "ergcode"
        Me.ColumnHeader34.Width = 100
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "TimeIn"
        Me.ColumnHeader35.Width = 80
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "zeit1"
        Me.ColumnHeader31.Width = 100
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "zeit2"
        Me.ColumnHeader32.Width = 100
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "zeitgesamt"
        Me.ColumnHeader33.Width = 100
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "uebertragen"
        Me.ColumnHeader36.Width = 70
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(538, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 13)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "bname"
        '
        'TextBox_bname
        '
        Me.TextBox_bname.Location = New System.Drawing.Point(597, 114)
        Me.TextBox_bname.Name = "TextBox_bname"
        Me.TextBox_bname.ReadOnly = True
        Me.TextBox_bname.Size = New System.Drawing.Size(101, 20)
        Me.TextBox_bname.TabIndex = 58
        '
        'TextBox_LastRacerInStartnr
        '
        Me.TextBox_LastRacerInStartnr.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_LastRacerInStartnr.Location = New System.Drawing.Point(796, 138)
        Me.TextBox_LastRacerInStartnr.Name = "TextBox_LastRacerInStartnr"
        Me.TextBox_LastRacerInStartnr.Size = New System.Drawing.Size(49, 20)
        Me.TextBox_LastRacerInStartnr.TabIndex = 60
        '
        'TextBox_HinweisAbgeschlossen
        '
        Me.TextBox_HinweisAbgeschlossen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_HinweisAbgeschlossen.Location = New System.Drawing.Point(824, 204)
        Me.TextBox_HinweisAbgeschlossen.Name = "TextBox_HinweisAbgeschlossen"
        Me.TextBox_HinweisAbgeschlossen.ReadOnly = True
        Me.TextBox_HinweisAbgeschlossen.Size = New System.Drawing.Size(103, 13)
        Me.TextBox_HinweisAbgeschlossen.TabIndex = 62
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(796, 170)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(321, 10)
        Me.ProgressBar1.TabIndex = 61
        '
        'Button_Webservice
        '
        Me.Button_Webservice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Webservice.Location = New System.Drawing.Point(801, 39)
        Me.Button_Webservice.Name = "Button_Webservice"
        Me.Button_Webservice.Size = New System.Drawing.Size(202, 23)
        Me.Button_Webservice.TabIndex = 63
        Me.Button_Webservice.Text = "Webservice"
        Me.Button_Webservice.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(339, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Max. Laufzeit [s]"
        '
        'ComboBox_MaxLaufzeit
        '
        Me.ComboBox_MaxLaufzeit.FormattingEnabled = True
        Me.ComboBox_MaxLaufzeit.Location = New System.Drawing.Point(446, 139)
        Me.ComboBox_MaxLaufzeit.Name = "ComboBox_MaxLaufzeit"
        Me.ComboBox_MaxLaufzeit.Size = New System.Drawing.Size(69, 21)
        Me.ComboBox_MaxLaufzeit.TabIndex = 65
        '
        'Button_tblLiveAllesLoeschen
        '
        Me.Button_tblLiveAllesLoeschen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_tblLiveAllesLoeschen.ForeColor = System.Drawing.Color.Brown
        Me.Button_tblLiveAllesLoeschen.Location = New System.Drawing.Point(582, 39)
        Me.Button_tblLiveAllesLoeschen.Name = "Button_tblLiveAllesLoeschen"
        Me.Button_tblLiveAllesLoeschen.Size = New System.Drawing.Size(202, 23)
        Me.Button_tblLiveAllesLoeschen.TabIndex = 66
        Me.Button_tblLiveAllesLoeschen.Text = "Daten in temp. tblLive löschen"
        Me.Button_tblLiveAllesLoeschen.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 167)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(172, 13)
        Me.Label11.TabIndex = 67
        Me.Label11.Text = "Zugangsdaten DRALEVIK"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(185, 167)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "Login"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(382, 167)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 13)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Passwort"
        '
        'TextBox_Login
        '
        Me.TextBox_Login.Location = New System.Drawing.Point(245, 164)
        Me.TextBox_Login.Name = "TextBox_Login"
        Me.TextBox_Login.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_Login.TabIndex = 70
        '
        'TextBox_Passwort
        '
        Me.TextBox_Passwort.Location = New System.Drawing.Point(446, 164)
        Me.TextBox_Passwort.Name = "TextBox_Passwort"
        Me.TextBox_Passwort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox_Passwort.Size = New System.Drawing.Size(131, 20)
        Me.TextBox_Passwort.TabIndex = 71
        '
        'TextBox_Rennen_ID
        '
        Me.TextBox_Rennen_ID.Location = New System.Drawing.Point(704, 114)
        Me.TextBox_Rennen_ID.Name = "TextBox_Rennen_ID"
        Me.TextBox_Rennen_ID.ReadOnly = True
        Me.TextBox_Rennen_ID.Size = New System.Drawing.Size(54, 20)
        Me.TextBox_Rennen_ID.TabIndex = 72
        '
        'Button_DatenAmServerloeschen
        '
        Me.Button_DatenAmServerloeschen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DatenAmServerloeschen.ForeColor = System.Drawing.Color.Brown
        Me.Button_DatenAmServerloeschen.Location = New System.Drawing.Point(582, 68)
        Me.Button_DatenAmServerloeschen.Name = "Button_DatenAmServerloeschen"
        Me.Button_DatenAmServerloeschen.Size = New System.Drawing.Size(202, 23)
        Me.Button_DatenAmServerloeschen.TabIndex = 73
        Me.Button_DatenAmServerloeschen.Text = "Daten am Server löschen"
        Me.Button_DatenAmServerloeschen.UseVisualStyleBackColor = True
        '
        'LiveTiming
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1510, 745)
        Me.Controls.Add(Me.Button_DatenAmServerloeschen)
        Me.Controls.Add(Me.TextBox_Rennen_ID)
        Me.Controls.Add(Me.TextBox_Passwort)
        Me.Controls.Add(Me.TextBox_Login)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button_tblLiveAllesLoeschen)
        Me.Controls.Add(Me.ComboBox_MaxLaufzeit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button_Webservice)
        Me.Controls.Add(Me.TextBox_HinweisAbgeschlossen)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TextBox_LastRacerInStartnr)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox_bname)
        Me.Controls.Add(Me.ListView_AufDerStrecke)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ListView_NichtInDerWertung)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Textbox_PfadDSVAlpin)
        Me.Controls.Add(Me.ComboBox_Schnittstelle)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_LastRacerInInfo)
        Me.Controls.Add(Me.TextBox_TimerStatus)
        Me.Controls.Add(Me.Textbox_TimerMessage)
        Me.Controls.Add(Me.ListView_InDerWertung)
        Me.Controls.Add(Me.Button_LiveTimingBeenden)
        Me.Controls.Add(Me.Button_LiveTimingStarten)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_Beschreibung1)
        Me.Controls.Add(Me.ComboBox_Disziplin)
        Me.Controls.Add(Me.Label_Disziplin)
        Me.Controls.Add(Me.Label_Durchgang)
        Me.Controls.Add(Me.ComboBox_Durchgang)
        Me.Name = "LiveTiming"
        Me.ShowInTaskbar = False
        Me.Text = "LiveTiming"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Durchgang As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Durchgang As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Disziplin As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Disziplin As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Beschreibung1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_LiveTimingStarten As System.Windows.Forms.Button
    Friend WithEvents Button_LiveTimingBeenden As System.Windows.Forms.Button
    Friend WithEvents ListView_InDerWertung As System.Windows.Forms.ListView
    Friend WithEvents id As System.Windows.Forms.ColumnHeader
    Friend WithEvents sex As System.Windows.Forms.ColumnHeader
    Friend WithEvents nachname As System.Windows.Forms.ColumnHeader
    Friend WithEvents vorname As System.Windows.Forms.ColumnHeader
    Friend WithEvents jahrgang As System.Windows.Forms.ColumnHeader
    Friend WithEvents klname As System.Windows.Forms.ColumnHeader
    Friend WithEvents verein As System.Windows.Forms.ColumnHeader
    Friend WithEvents nation As System.Windows.Forms.ColumnHeader
    Friend WithEvents grname As System.Windows.Forms.ColumnHeader
    Friend WithEvents disziplin As System.Windows.Forms.ColumnHeader
    Friend WithEvents durchgang As System.Windows.Forms.ColumnHeader
    Friend WithEvents zeit1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents zeit2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents zeitgesamt As System.Windows.Forms.ColumnHeader
    Friend WithEvents ergcode As System.Windows.Forms.ColumnHeader
    Friend WithEvents uebertragen As System.Windows.Forms.ColumnHeader
    Friend WithEvents startnr As System.Windows.Forms.ColumnHeader
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Textbox_TimerMessage As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TimerStatus As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_LastRacerInInfo As System.Windows.Forms.TextBox
    Friend WithEvents TimeIn As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Schnittstelle As System.Windows.Forms.ComboBox
    Friend WithEvents Textbox_PfadDSVAlpin As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ListView_NichtInDerWertung As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ListView_AufDerStrecke As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader29 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader30 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader31 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader32 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader33 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader34 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader35 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader36 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_bname As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_LastRacerInStartnr As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_HinweisAbgeschlossen As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button_Webservice As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_MaxLaufzeit As System.Windows.Forms.ComboBox
    Friend WithEvents Button_tblLiveAllesLoeschen As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Login As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Passwort As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Rennen_ID As System.Windows.Forms.TextBox
    Friend WithEvents Button_DatenAmServerloeschen As System.Windows.Forms.Button
End Class
