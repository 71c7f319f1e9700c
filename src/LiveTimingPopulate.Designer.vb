<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LiveTimingPopulate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Textbox_PfadDSVAlpin = New System.Windows.Forms.TextBox()
        Me.ComboBox_Schnittstelle = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox_Disziplin = New System.Windows.Forms.ComboBox()
        Me.Label_Disziplin = New System.Windows.Forms.Label()
        Me.Label_Durchgang = New System.Windows.Forms.Label()
        Me.ComboBox_Durchgang = New System.Windows.Forms.ComboBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button_ZeitenLoeschen = New System.Windows.Forms.Button()
        Me.Label_TimerIntervall = New System.Windows.Forms.Label()
        Me.ComboBox_TimerIntervall = New System.Windows.Forms.ComboBox()
        Me.Button_TimerStart = New System.Windows.Forms.Button()
        Me.Button_TimerStop = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox_TimerHinweis = New System.Windows.Forms.TextBox()
        Me.ListView_tblZeit = New System.Windows.Forms.ListView()
        Me.startnr = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.teilnehmer = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sex = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.nachname = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.vorname = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.jahrgang = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.disziplin = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.durchgang = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ergcode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.start = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ziel = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.netto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TextBox_TimerHinweisStatus = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_LaufzeitMin = New System.Windows.Forms.TextBox()
        Me.TextBox_LaufzeitMax = New System.Windows.Forms.TextBox()
        Me.TextBox_MaxAnzLaeuferAufDerStrecke = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_bname = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ListView_tblZeitTmp = New System.Windows.Forms.ListView()
        Me.tmp_startnr = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tmp_id = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tmp_sex = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tmp_nachname = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tmp_vorname = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tmp_jahrgang = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tmp_disziplin = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tmp_durchgang = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tmp_ergcode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_TimerStartnr = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TextBox_HinweisAbgeschlossen = New System.Windows.Forms.TextBox()
        Me.Button_AusscheidungDurchfuehren = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Textbox_PfadDSVAlpin
        '
        Me.Textbox_PfadDSVAlpin.Location = New System.Drawing.Point(148, 110)
        Me.Textbox_PfadDSVAlpin.Name = "Textbox_PfadDSVAlpin"
        Me.Textbox_PfadDSVAlpin.Size = New System.Drawing.Size(330, 20)
        Me.Textbox_PfadDSVAlpin.TabIndex = 36
        '
        'ComboBox_Schnittstelle
        '
        Me.ComboBox_Schnittstelle.FormattingEnabled = True
        Me.ComboBox_Schnittstelle.Location = New System.Drawing.Point(148, 32)
        Me.ComboBox_Schnittstelle.Name = "ComboBox_Schnittstelle"
        Me.ComboBox_Schnittstelle.Size = New System.Drawing.Size(206, 21)
        Me.ComboBox_Schnittstelle.TabIndex = 35
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Schnittstelle"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Bewerbsdatei"
        '
        'ComboBox_Disziplin
        '
        Me.ComboBox_Disziplin.FormattingEnabled = True
        Me.ComboBox_Disziplin.Location = New System.Drawing.Point(148, 84)
        Me.ComboBox_Disziplin.Name = "ComboBox_Disziplin"
        Me.ComboBox_Disziplin.Size = New System.Drawing.Size(69, 21)
        Me.ComboBox_Disziplin.TabIndex = 32
        '
        'Label_Disziplin
        '
        Me.Label_Disziplin.AutoSize = True
        Me.Label_Disziplin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Disziplin.Location = New System.Drawing.Point(13, 88)
        Me.Label_Disziplin.Name = "Label_Disziplin"
        Me.Label_Disziplin.Size = New System.Drawing.Size(54, 13)
        Me.Label_Disziplin.TabIndex = 31
        Me.Label_Disziplin.Text = "Disziplin"
        '
        'Label_Durchgang
        '
        Me.Label_Durchgang.AutoSize = True
        Me.Label_Durchgang.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Durchgang.Location = New System.Drawing.Point(13, 60)
        Me.Label_Durchgang.Name = "Label_Durchgang"
        Me.Label_Durchgang.Size = New System.Drawing.Size(69, 13)
        Me.Label_Durchgang.TabIndex = 30
        Me.Label_Durchgang.Text = "Durchgang"
        '
        'ComboBox_Durchgang
        '
        Me.ComboBox_Durchgang.FormattingEnabled = True
        Me.ComboBox_Durchgang.Location = New System.Drawing.Point(148, 57)
        Me.ComboBox_Durchgang.Name = "ComboBox_Durchgang"
        Me.ComboBox_Durchgang.Size = New System.Drawing.Size(69, 21)
        Me.ComboBox_Durchgang.TabIndex = 29
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button_ZeitenLoeschen
        '
        Me.Button_ZeitenLoeschen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ZeitenLoeschen.Location = New System.Drawing.Point(12, 231)
        Me.Button_ZeitenLoeschen.Name = "Button_ZeitenLoeschen"
        Me.Button_ZeitenLoeschen.Size = New System.Drawing.Size(150, 23)
        Me.Button_ZeitenLoeschen.TabIndex = 37
        Me.Button_ZeitenLoeschen.Text = "Zeiten löschen"
        Me.Button_ZeitenLoeschen.UseVisualStyleBackColor = True
        '
        'Label_TimerIntervall
        '
        Me.Label_TimerIntervall.AutoSize = True
        Me.Label_TimerIntervall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TimerIntervall.Location = New System.Drawing.Point(13, 152)
        Me.Label_TimerIntervall.Name = "Label_TimerIntervall"
        Me.Label_TimerIntervall.Size = New System.Drawing.Size(106, 13)
        Me.Label_TimerIntervall.TabIndex = 38
        Me.Label_TimerIntervall.Text = "Timer Intervall [s]"
        '
        'ComboBox_TimerIntervall
        '
        Me.ComboBox_TimerIntervall.FormattingEnabled = True
        Me.ComboBox_TimerIntervall.Location = New System.Drawing.Point(148, 149)
        Me.ComboBox_TimerIntervall.Name = "ComboBox_TimerIntervall"
        Me.ComboBox_TimerIntervall.Size = New System.Drawing.Size(69, 21)
        Me.ComboBox_TimerIntervall.TabIndex = 39
        '
        'Button_TimerStart
        '
        Me.Button_TimerStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TimerStart.Location = New System.Drawing.Point(172, 231)
        Me.Button_TimerStart.Name = "Button_TimerStart"
        Me.Button_TimerStart.Size = New System.Drawing.Size(150, 23)
        Me.Button_TimerStart.TabIndex = 40
        Me.Button_TimerStart.Text = "Timer starten"
        Me.Button_TimerStart.UseVisualStyleBackColor = True
        '
        'Button_TimerStop
        '
        Me.Button_TimerStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_TimerStop.Location = New System.Drawing.Point(328, 231)
        Me.Button_TimerStop.Name = "Button_TimerStop"
        Me.Button_TimerStop.Size = New System.Drawing.Size(150, 23)
        Me.Button_TimerStop.TabIndex = 41
        Me.Button_TimerStop.Text = "Timer stoppen"
        Me.Button_TimerStop.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TextBox_TimerHinweis
        '
        Me.TextBox_TimerHinweis.Location = New System.Drawing.Point(599, 233)
        Me.TextBox_TimerHinweis.Name = "TextBox_TimerHinweis"
        Me.TextBox_TimerHinweis.ReadOnly = True
        Me.TextBox_TimerHinweis.Size = New System.Drawing.Size(306, 20)
        Me.TextBox_TimerHinweis.TabIndex = 42
        '
        'ListView_tblZeit
        '
        Me.ListView_tblZeit.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.teilnehmer, Me.startnr, Me.sex, Me.nachname, Me.vorname, Me.jahrgang, Me.disziplin, Me.durchgang, Me.ergcode, Me.start, Me.ziel, Me.netto})
        Me.ListView_tblZeit.FullRowSelect = True
        Me.ListView_tblZeit.Location = New System.Drawing.Point(13, 308)
        Me.ListView_tblZeit.Name = "ListView_tblZeit"
        Me.ListView_tblZeit.Size = New System.Drawing.Size(1117, 204)
        Me.ListView_tblZeit.TabIndex = 43
        Me.ListView_tblZeit.UseCompatibleStateImageBehavior = False
        Me.ListView_tblZeit.View = System.Windows.Forms.View.Details
        '
        'startnr
        '
        Me.startnr.Text = "startnr"
        '
        'teilnehmer
        '
        Me.teilnehmer.Text = "id"
        '
        'sex
        '
        Me.sex.Text = "sex"
        Me.sex.Width = 40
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
        'disziplin
        '
        Me.disziplin.Text = "disziplin"
        '
        'durchgang
        '
        Me.durchgang.Text = "durchgang"
        Me.durchgang.Width = 80
        '
        'ergcode
        '
        Me.ergcode.Text = "ergcode"
        Me.ergcode.Width = 150
        '
        'start
        '
        Me.start.Text = "start"
        Me.start.Width = 100
        '
        'ziel
        '
        Me.ziel.Text = "ziel"
        Me.ziel.Width = 100
        '
        'netto
        '
        Me.netto.Text = "netto"
        Me.netto.Width = 100
        '
        'TextBox_TimerHinweisStatus
        '
        Me.TextBox_TimerHinweisStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TimerHinweisStatus.Location = New System.Drawing.Point(911, 233)
        Me.TextBox_TimerHinweisStatus.Name = "TextBox_TimerHinweisStatus"
        Me.TextBox_TimerHinweisStatus.ReadOnly = True
        Me.TextBox_TimerHinweisStatus.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_TimerHinweisStatus.TabIndex = 44
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(524, 13)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Mit diesem Modul kannst Du Deine Bewerbsdatei automatisch befüllen und damit Deine" &
    " Zeitnahme simulieren."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 179)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 46
        Me.Label2.Text = "Laufzeit Min. [s]"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(247, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Laufzeit Max. [s]"
        '
        'TextBox_LaufzeitMin
        '
        Me.TextBox_LaufzeitMin.Location = New System.Drawing.Point(148, 176)
        Me.TextBox_LaufzeitMin.Name = "TextBox_LaufzeitMin"
        Me.TextBox_LaufzeitMin.Size = New System.Drawing.Size(69, 20)
        Me.TextBox_LaufzeitMin.TabIndex = 49
        '
        'TextBox_LaufzeitMax
        '
        Me.TextBox_LaufzeitMax.Location = New System.Drawing.Point(365, 176)
        Me.TextBox_LaufzeitMax.Name = "TextBox_LaufzeitMax"
        Me.TextBox_LaufzeitMax.Size = New System.Drawing.Size(69, 20)
        Me.TextBox_LaufzeitMax.TabIndex = 50
        '
        'TextBox_MaxAnzLaeuferAufDerStrecke
        '
        Me.TextBox_MaxAnzLaeuferAufDerStrecke.Location = New System.Drawing.Point(365, 205)
        Me.TextBox_MaxAnzLaeuferAufDerStrecke.Name = "TextBox_MaxAnzLaeuferAufDerStrecke"
        Me.TextBox_MaxAnzLaeuferAufDerStrecke.Size = New System.Drawing.Size(69, 20)
        Me.TextBox_MaxAnzLaeuferAufDerStrecke.TabIndex = 52
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 205)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(208, 13)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Max. Anzahl Läufer auf der Strecke"
        '
        'TextBox_bname
        '
        Me.TextBox_bname.Location = New System.Drawing.Point(546, 110)
        Me.TextBox_bname.Name = "TextBox_bname"
        Me.TextBox_bname.ReadOnly = True
        Me.TextBox_bname.Size = New System.Drawing.Size(101, 20)
        Me.TextBox_bname.TabIndex = 53
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 290)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "tblZeit"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 528)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "tblZeitTmp"
        '
        'ListView_tblZeitTmp
        '
        Me.ListView_tblZeitTmp.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.tmp_id, Me.tmp_startnr, Me.tmp_sex, Me.tmp_nachname, Me.tmp_vorname, Me.tmp_jahrgang, Me.tmp_disziplin, Me.tmp_durchgang, Me.tmp_ergcode})
        Me.ListView_tblZeitTmp.FullRowSelect = True
        Me.ListView_tblZeitTmp.Location = New System.Drawing.Point(13, 544)
        Me.ListView_tblZeitTmp.Name = "ListView_tblZeitTmp"
        Me.ListView_tblZeitTmp.Size = New System.Drawing.Size(1114, 137)
        Me.ListView_tblZeitTmp.TabIndex = 56
        Me.ListView_tblZeitTmp.UseCompatibleStateImageBehavior = False
        Me.ListView_tblZeitTmp.View = System.Windows.Forms.View.Details
        '
        'tmp_startnr
        '
        Me.tmp_startnr.Text = "startnr"
        '
        'tmp_id
        '
        Me.tmp_id.Text = "id"
        '
        'tmp_sex
        '
        Me.tmp_sex.Text = "sex"
        Me.tmp_sex.Width = 40
        '
        'tmp_nachname
        '
        Me.tmp_nachname.Text = "nachname"
        Me.tmp_nachname.Width = 100
        '
        'tmp_vorname
        '
        Me.tmp_vorname.Text = "vorname"
        Me.tmp_vorname.Width = 100
        '
        'tmp_jahrgang
        '
        Me.tmp_jahrgang.Text = "jahrgang"
        '
        'tmp_disziplin
        '
        Me.tmp_disziplin.Text = "disziplin"
        '
        'tmp_durchgang
        '
        Me.tmp_durchgang.Text = "durchgang"
        Me.tmp_durchgang.Width = 80
        '
        'tmp_ergcode
        '
        Me.tmp_ergcode.Text = "ergcode"
        Me.tmp_ergcode.Width = 140
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(487, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "bname"
        '
        'TextBox_TimerStartnr
        '
        Me.TextBox_TimerStartnr.Location = New System.Drawing.Point(490, 233)
        Me.TextBox_TimerStartnr.Name = "TextBox_TimerStartnr"
        Me.TextBox_TimerStartnr.ReadOnly = True
        Me.TextBox_TimerStartnr.Size = New System.Drawing.Size(103, 20)
        Me.TextBox_TimerStartnr.TabIndex = 58
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(490, 264)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(571, 10)
        Me.ProgressBar1.TabIndex = 59
        '
        'TextBox_HinweisAbgeschlossen
        '
        Me.TextBox_HinweisAbgeschlossen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_HinweisAbgeschlossen.Location = New System.Drawing.Point(700, 280)
        Me.TextBox_HinweisAbgeschlossen.Name = "TextBox_HinweisAbgeschlossen"
        Me.TextBox_HinweisAbgeschlossen.ReadOnly = True
        Me.TextBox_HinweisAbgeschlossen.Size = New System.Drawing.Size(103, 13)
        Me.TextBox_HinweisAbgeschlossen.TabIndex = 60
        '
        'Button_AusscheidungDurchfuehren
        '
        Me.Button_AusscheidungDurchfuehren.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_AusscheidungDurchfuehren.Location = New System.Drawing.Point(13, 687)
        Me.Button_AusscheidungDurchfuehren.Name = "Button_AusscheidungDurchfuehren"
        Me.Button_AusscheidungDurchfuehren.Size = New System.Drawing.Size(222, 23)
        Me.Button_AusscheidungDurchfuehren.TabIndex = 61
        Me.Button_AusscheidungDurchfuehren.Text = "Ausscheidung durchführen"
        Me.Button_AusscheidungDurchfuehren.UseVisualStyleBackColor = True
        '
        'LiveTimingPopulate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1142, 726)
        Me.Controls.Add(Me.Button_AusscheidungDurchfuehren)
        Me.Controls.Add(Me.TextBox_HinweisAbgeschlossen)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TextBox_TimerStartnr)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ListView_tblZeitTmp)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox_bname)
        Me.Controls.Add(Me.TextBox_MaxAnzLaeuferAufDerStrecke)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_LaufzeitMax)
        Me.Controls.Add(Me.TextBox_LaufzeitMin)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_TimerHinweisStatus)
        Me.Controls.Add(Me.ListView_tblZeit)
        Me.Controls.Add(Me.TextBox_TimerHinweis)
        Me.Controls.Add(Me.Button_TimerStop)
        Me.Controls.Add(Me.Button_TimerStart)
        Me.Controls.Add(Me.ComboBox_TimerIntervall)
        Me.Controls.Add(Me.Label_TimerIntervall)
        Me.Controls.Add(Me.Button_ZeitenLoeschen)
        Me.Controls.Add(Me.Textbox_PfadDSVAlpin)
        Me.Controls.Add(Me.ComboBox_Schnittstelle)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox_Disziplin)
        Me.Controls.Add(Me.Label_Disziplin)
        Me.Controls.Add(Me.Label_Durchgang)
        Me.Controls.Add(Me.ComboBox_Durchgang)
        Me.Name = "LiveTimingPopulate"
        Me.ShowInTaskbar = False
        Me.Text = "LiveTimingPopulate"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Textbox_PfadDSVAlpin As TextBox
    Friend WithEvents ComboBox_Schnittstelle As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ComboBox_Disziplin As ComboBox
    Friend WithEvents Label_Disziplin As Label
    Friend WithEvents Label_Durchgang As Label
    Friend WithEvents ComboBox_Durchgang As ComboBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Button_ZeitenLoeschen As Button
    Friend WithEvents Label_TimerIntervall As Label
    Friend WithEvents ComboBox_TimerIntervall As ComboBox
    Friend WithEvents Button_TimerStart As Button
    Friend WithEvents Button_TimerStop As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents TextBox_TimerHinweis As TextBox
    Friend WithEvents ListView_tblZeit As ListView
    Friend WithEvents teilnehmer As ColumnHeader
    Friend WithEvents disziplin As ColumnHeader
    Friend WithEvents durchgang As ColumnHeader
    Friend WithEvents ergcode As ColumnHeader
    Friend WithEvents start As ColumnHeader
    Friend WithEvents ziel As ColumnHeader
    Friend WithEvents netto As ColumnHeader
    Friend WithEvents TextBox_TimerHinweisStatus As TextBox
    Friend WithEvents startnr As ColumnHeader
    Friend WithEvents sex As ColumnHeader
    Friend WithEvents nachname As ColumnHeader
    Friend WithEvents vorname As ColumnHeader
    Friend WithEvents jahrgang As ColumnHeader
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox_LaufzeitMin As TextBox
    Friend WithEvents TextBox_LaufzeitMax As TextBox
    Friend WithEvents TextBox_MaxAnzLaeuferAufDerStrecke As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TextBox_bname As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents ListView_tblZeitTmp As ListView
    Friend WithEvents tmp_startnr As ColumnHeader
    Friend WithEvents tmp_id As ColumnHeader
    Friend WithEvents tmp_sex As ColumnHeader
    Friend WithEvents tmp_nachname As ColumnHeader
    Friend WithEvents tmp_vorname As ColumnHeader
    Friend WithEvents tmp_jahrgang As ColumnHeader
    Friend WithEvents tmp_disziplin As ColumnHeader
    Friend WithEvents tmp_durchgang As ColumnHeader
    Friend WithEvents tmp_ergcode As ColumnHeader
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox_TimerStartnr As TextBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents TextBox_HinweisAbgeschlossen As TextBox
    Friend WithEvents Button_AusscheidungDurchfuehren As Button
End Class
