Partial Class DSVAlpin_Schiedsrichterbericht
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_AlpinerSchiedsrichterbericht = New System.Windows.Forms.Label()
        Me.GroupBox_Kopfdaten = New System.Windows.Forms.GroupBox()
        Me.TextBox_RennNr = New System.Windows.Forms.TextBox()
        Me.TextBox_Datum = New System.Windows.Forms.TextBox()
        Me.Label_RennNr = New System.Windows.Forms.Label()
        Me.Label_Datum = New System.Windows.Forms.Label()
        Me.TextBox_Disziplin = New System.Windows.Forms.TextBox()
        Me.TextBox_Landesverband = New System.Windows.Forms.TextBox()
        Me.Label_Disziplin = New System.Windows.Forms.Label()
        Me.Label_Landesverband = New System.Windows.Forms.Label()
        Me.TextBox_Veranstaltung = New System.Windows.Forms.TextBox()
        Me.Label_Veranstaltung = New System.Windows.Forms.Label()
        Me.TextBox_OrganisatorName = New System.Windows.Forms.TextBox()
        Me.Label_OrganisatorName = New System.Windows.Forms.Label()
        Me.GroupBox_Kampfgericht = New System.Windows.Forms.GroupBox()
        Me.Label_StartrichterBemerkung = New System.Windows.Forms.Label()
        Me.Label_ZielrichterBemerkung = New System.Windows.Forms.Label()
        Me.Label_EDVKampfrichterBemerkung = New System.Windows.Forms.Label()
        Me.Label_RennleiterBemerkung = New System.Windows.Forms.Label()
        Me.Label_TrainervertreterBemerkung = New System.Windows.Forms.Label()
        Me.Label_SchidsrichterBemerkung = New System.Windows.Forms.Label()
        Me.Label_Startrichter = New System.Windows.Forms.Label()
        Me.Label_Zielrichter = New System.Windows.Forms.Label()
        Me.TextBox_StartrichterVereinVerband = New System.Windows.Forms.TextBox()
        Me.TextBox_ZielrichterVereinVerband = New System.Windows.Forms.TextBox()
        Me.TextBox_StartrichterName = New System.Windows.Forms.TextBox()
        Me.TextBox_ZielrichterName = New System.Windows.Forms.TextBox()
        Me.TextBox_EDVKampfrichterVereinVerband = New System.Windows.Forms.TextBox()
        Me.TextBox_EDVKampfrichterName = New System.Windows.Forms.TextBox()
        Me.Label_EDVKampfrichter = New System.Windows.Forms.Label()
        Me.TextBox_TrainervertreterVereinVerband = New System.Windows.Forms.TextBox()
        Me.TextBox_RennleiterVereinVerband = New System.Windows.Forms.TextBox()
        Me.TextBox_SchiedsrichterVereinVerband = New System.Windows.Forms.TextBox()
        Me.Label_Kampfgreicht_VereinVerband = New System.Windows.Forms.Label()
        Me.TextBox_TrainervertreterName = New System.Windows.Forms.TextBox()
        Me.TextBox_RennleiterName = New System.Windows.Forms.TextBox()
        Me.Label_Kampfgreicht_Name = New System.Windows.Forms.Label()
        Me.TextBox_SchiedsrichterName = New System.Windows.Forms.TextBox()
        Me.Label_Rennleiter = New System.Windows.Forms.Label()
        Me.Label_Trainervertreter = New System.Windows.Forms.Label()
        Me.Label_Schiedsrichter = New System.Windows.Forms.Label()
        Me.GroupBox_Organisation = New System.Windows.Forms.GroupBox()
        Me.Label_Torrichter = New System.Windows.Forms.Label()
        Me.Label_OrganisationsleiterName = New System.Windows.Forms.Label()
        Me.Label_Siegerehrung = New System.Windows.Forms.Label()
        Me.TextBox_Torrichter = New System.Windows.Forms.TextBox()
        Me.Label_MedizinischerLeiter = New System.Windows.Forms.Label()
        Me.TextBox_OrganisationsleiterName = New System.Windows.Forms.TextBox()
        Me.TextBox_Siegerehrung = New System.Windows.Forms.TextBox()
        Me.TextBox_MedizinischerLeiter = New System.Windows.Forms.TextBox()
        Me.TextBox_Auslosung = New System.Windows.Forms.TextBox()
        Me.Label_Auslosung = New System.Windows.Forms.Label()
        Me.GroupBox_Zeitmessung = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox_DSVPunkteberechnung = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Funkverbindung = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Kabelverbindung = New System.Windows.Forms.CheckBox()
        Me.TextBox_ProblemeZeitmessung = New System.Windows.Forms.TextBox()
        Me.TextBox_AnzahlTeilnehmerGewertet = New System.Windows.Forms.TextBox()
        Me.Label_AnzahlTeilnehmerGewertet = New System.Windows.Forms.Label()
        Me.Label_ProblemeZeitmessung = New System.Windows.Forms.Label()
        Me.Label_Synchronzeit = New System.Windows.Forms.Label()
        Me.TextBox_Synchronzeit = New System.Windows.Forms.TextBox()
        Me.Label_AnzahlTeilnehmerNichtAmStart1DG = New System.Windows.Forms.Label()
        Me.Label_Einschaltzeit = New System.Windows.Forms.Label()
        Me.TextBox_AnzahlTeilnehmerNichtAmStart1DG = New System.Windows.Forms.TextBox()
        Me.Label_AnzahlTeilnehmer = New System.Windows.Forms.Label()
        Me.TextBox_AnzahlTeilnehmer = New System.Windows.Forms.TextBox()
        Me.TextBox_Einschaltzeit = New System.Windows.Forms.TextBox()
        Me.TextBox_Zeitmessgeraet = New System.Windows.Forms.TextBox()
        Me.Label_Zeitmessgeraet = New System.Windows.Forms.Label()
        Me.GroupBox_Rennstrecke = New System.Windows.Forms.GroupBox()
        Me.Label_DG2 = New System.Windows.Forms.Label()
        Me.Label_DG1 = New System.Windows.Forms.Label()
        Me.TextBox_DG2AnzahlRichtungsaenderungen = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1AnzahlRichtungsaenderungen = New System.Windows.Forms.TextBox()
        Me.TextBox_DG2KurssetzerVereinVerband = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1KurssetzerVereinVerband = New System.Windows.Forms.TextBox()
        Me.TextBox_DG2Bestzeit = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1Bestzeit = New System.Windows.Forms.TextBox()
        Me.TextBox_DG2Startzeit = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1Startzeit = New System.Windows.Forms.TextBox()
        Me.TextBox_DG2AnzahlTore = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1AnzahlTore = New System.Windows.Forms.TextBox()
        Me.TextBox_DG2Hoehendifferenz = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1Hoehendifferenz = New System.Windows.Forms.TextBox()
        Me.TextBox_DG2HMZiel = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1HMZiel = New System.Windows.Forms.TextBox()
        Me.TextBox_DG2HMStart = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1HMStart = New System.Windows.Forms.TextBox()
        Me.TextBox_DG2Streckenlaenge = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1Streckenlaenge = New System.Windows.Forms.TextBox()
        Me.TextBox_DG2KurssetzerName = New System.Windows.Forms.TextBox()
        Me.TextBox_DG1KurssetzerName = New System.Windows.Forms.TextBox()
        Me.Label_Laufbestzeit = New System.Windows.Forms.Label()
        Me.Label_Startzeit = New System.Windows.Forms.Label()
        Me.Label_Ziel = New System.Windows.Forms.Label()
        Me.Label_Start = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_Hoehendifferenz = New System.Windows.Forms.Label()
        Me.Label_Streckenlaenge = New System.Windows.Forms.Label()
        Me.Label_Kurssetzer = New System.Windows.Forms.Label()
        Me.CheckBox_FISHomologiert = New System.Windows.Forms.CheckBox()
        Me.TextBox_Schneeverhaeltnisse = New System.Windows.Forms.TextBox()
        Me.Label_Schneeverhaeltnisse = New System.Windows.Forms.Label()
        Me.TextBox_RennstreckeOrt = New System.Windows.Forms.TextBox()
        Me.TextBox_RennstreckeName = New System.Windows.Forms.TextBox()
        Me.Label_Rennstrecke = New System.Windows.Forms.Label()
        Me.GroupBox_Sicherheit = New System.Windows.Forms.GroupBox()
        Me.TextBox_Unfaelle = New System.Windows.Forms.TextBox()
        Me.TextBox_StreckenverbesserungDurchJury = New System.Windows.Forms.TextBox()
        Me.TextBox_VerwendeteStangenUndFlaggen = New System.Windows.Forms.TextBox()
        Me.TextBox_SpezielleGefahren = New System.Windows.Forms.TextBox()
        Me.CheckBox_RettungsdienstAusreichend = New System.Windows.Forms.CheckBox()
        Me.Label_Unfaelle = New System.Windows.Forms.Label()
        Me.Label_Streckenverbesserung = New System.Windows.Forms.Label()
        Me.Label_VerwendeteStangen = New System.Windows.Forms.Label()
        Me.Label_SpezielleGefahren = New System.Windows.Forms.Label()
        Me.GroupBox_Rennabwicklung = New System.Windows.Forms.GroupBox()
        Me.TextBox_UnterstuetzungDerJury = New System.Windows.Forms.TextBox()
        Me.TextBox_SanktionenGegenLaeufer = New System.Windows.Forms.TextBox()
        Me.TextBox_Proteste = New System.Windows.Forms.TextBox()
        Me.TextBox_WitterungUndSicht = New System.Windows.Forms.TextBox()
        Me.Label_UnterstuetzungDerJury = New System.Windows.Forms.Label()
        Me.Label_SanktionenGegenLaeufer = New System.Windows.Forms.Label()
        Me.Label_Proteste = New System.Windows.Forms.Label()
        Me.Label_WitterungUndSicht = New System.Windows.Forms.Label()
        Me.GroupBox_Bemerkungen = New System.Windows.Forms.GroupBox()
        Me.TextBox_Bemerkung3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Bemerkung2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Bemerkung1 = New System.Windows.Forms.TextBox()
        Me.GroupBox_Aussteller = New System.Windows.Forms.GroupBox()
        Me.Button_SchiedsrichterberichtAnzeigen = New System.Windows.Forms.Button()
        Me.TextBox_AusstellerEmail = New System.Windows.Forms.TextBox()
        Me.TextBox_AusstellerTelefon = New System.Windows.Forms.TextBox()
        Me.TextBox_AusstellerName = New System.Windows.Forms.TextBox()
        Me.Label_AusstellerEmail = New System.Windows.Forms.Label()
        Me.Label_AusstellerTelefon = New System.Windows.Forms.Label()
        Me.Label_AusstellerName = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox_Kopfdaten.SuspendLayout()
        Me.GroupBox_Kampfgericht.SuspendLayout()
        Me.GroupBox_Organisation.SuspendLayout()
        Me.GroupBox_Zeitmessung.SuspendLayout()
        Me.GroupBox_Rennstrecke.SuspendLayout()
        Me.GroupBox_Sicherheit.SuspendLayout()
        Me.GroupBox_Rennabwicklung.SuspendLayout()
        Me.GroupBox_Bemerkungen.SuspendLayout()
        Me.GroupBox_Aussteller.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_AlpinerSchiedsrichterbericht
        '
        Me.Label_AlpinerSchiedsrichterbericht.AutoSize = True
        Me.Label_AlpinerSchiedsrichterbericht.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AlpinerSchiedsrichterbericht.Location = New System.Drawing.Point(12, 9)
        Me.Label_AlpinerSchiedsrichterbericht.Name = "Label_AlpinerSchiedsrichterbericht"
        Me.Label_AlpinerSchiedsrichterbericht.Size = New System.Drawing.Size(475, 17)
        Me.Label_AlpinerSchiedsrichterbericht.TabIndex = 16
        Me.Label_AlpinerSchiedsrichterbericht.Text = "Alpiner Schiedsrichterbericht für nationale Rennveranstaltungen"
        '
        'GroupBox_Kopfdaten
        '
        Me.GroupBox_Kopfdaten.Controls.Add(Me.TextBox_RennNr)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.TextBox_Datum)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.Label_RennNr)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.Label_Datum)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.TextBox_Disziplin)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.TextBox_Landesverband)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.Label_Disziplin)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.Label_Landesverband)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.TextBox_Veranstaltung)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.Label_Veranstaltung)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.TextBox_OrganisatorName)
        Me.GroupBox_Kopfdaten.Controls.Add(Me.Label_OrganisatorName)
        Me.GroupBox_Kopfdaten.Location = New System.Drawing.Point(15, 93)
        Me.GroupBox_Kopfdaten.Name = "GroupBox_Kopfdaten"
        Me.GroupBox_Kopfdaten.Size = New System.Drawing.Size(931, 63)
        Me.GroupBox_Kopfdaten.TabIndex = 27
        Me.GroupBox_Kopfdaten.TabStop = False
        '
        'TextBox_RennNr
        '
        Me.TextBox_RennNr.Location = New System.Drawing.Point(801, 35)
        Me.TextBox_RennNr.Name = "TextBox_RennNr"
        Me.TextBox_RennNr.Size = New System.Drawing.Size(83, 20)
        Me.TextBox_RennNr.TabIndex = 6
        '
        'TextBox_Datum
        '
        Me.TextBox_Datum.Location = New System.Drawing.Point(801, 15)
        Me.TextBox_Datum.Name = "TextBox_Datum"
        Me.TextBox_Datum.Size = New System.Drawing.Size(83, 20)
        Me.TextBox_Datum.TabIndex = 3
        '
        'Label_RennNr
        '
        Me.Label_RennNr.AutoSize = True
        Me.Label_RennNr.Location = New System.Drawing.Point(730, 38)
        Me.Label_RennNr.Name = "Label_RennNr"
        Me.Label_RennNr.Size = New System.Drawing.Size(50, 13)
        Me.Label_RennNr.TabIndex = 36
        Me.Label_RennNr.Text = "Renn-Nr."
        '
        'Label_Datum
        '
        Me.Label_Datum.AutoSize = True
        Me.Label_Datum.Location = New System.Drawing.Point(730, 18)
        Me.Label_Datum.Name = "Label_Datum"
        Me.Label_Datum.Size = New System.Drawing.Size(38, 13)
        Me.Label_Datum.TabIndex = 35
        Me.Label_Datum.Text = "Datum"
        '
        'TextBox_Disziplin
        '
        Me.TextBox_Disziplin.Location = New System.Drawing.Point(545, 35)
        Me.TextBox_Disziplin.Name = "TextBox_Disziplin"
        Me.TextBox_Disziplin.Size = New System.Drawing.Size(156, 20)
        Me.TextBox_Disziplin.TabIndex = 5
        '
        'TextBox_Landesverband
        '
        Me.TextBox_Landesverband.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Landesverband.Location = New System.Drawing.Point(545, 15)
        Me.TextBox_Landesverband.Name = "TextBox_Landesverband"
        Me.TextBox_Landesverband.Size = New System.Drawing.Size(156, 20)
        Me.TextBox_Landesverband.TabIndex = 2
        '
        'Label_Disziplin
        '
        Me.Label_Disziplin.AutoSize = True
        Me.Label_Disziplin.Location = New System.Drawing.Point(430, 38)
        Me.Label_Disziplin.Name = "Label_Disziplin"
        Me.Label_Disziplin.Size = New System.Drawing.Size(45, 13)
        Me.Label_Disziplin.TabIndex = 32
        Me.Label_Disziplin.Text = "Disziplin"
        '
        'Label_Landesverband
        '
        Me.Label_Landesverband.AutoSize = True
        Me.Label_Landesverband.Location = New System.Drawing.Point(430, 18)
        Me.Label_Landesverband.Name = "Label_Landesverband"
        Me.Label_Landesverband.Size = New System.Drawing.Size(81, 13)
        Me.Label_Landesverband.TabIndex = 31
        Me.Label_Landesverband.Text = "Landesverband"
        '
        'TextBox_Veranstaltung
        '
        Me.TextBox_Veranstaltung.Location = New System.Drawing.Point(112, 35)
        Me.TextBox_Veranstaltung.Name = "TextBox_Veranstaltung"
        Me.TextBox_Veranstaltung.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_Veranstaltung.TabIndex = 4
        '
        'Label_Veranstaltung
        '
        Me.Label_Veranstaltung.AutoSize = True
        Me.Label_Veranstaltung.Location = New System.Drawing.Point(6, 38)
        Me.Label_Veranstaltung.Name = "Label_Veranstaltung"
        Me.Label_Veranstaltung.Size = New System.Drawing.Size(72, 13)
        Me.Label_Veranstaltung.TabIndex = 29
        Me.Label_Veranstaltung.Text = "Veranstaltung"
        '
        'TextBox_OrganisatorName
        '
        Me.TextBox_OrganisatorName.Location = New System.Drawing.Point(112, 15)
        Me.TextBox_OrganisatorName.Name = "TextBox_OrganisatorName"
        Me.TextBox_OrganisatorName.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_OrganisatorName.TabIndex = 1
        '
        'Label_OrganisatorName
        '
        Me.Label_OrganisatorName.AutoSize = True
        Me.Label_OrganisatorName.Location = New System.Drawing.Point(6, 18)
        Me.Label_OrganisatorName.Name = "Label_OrganisatorName"
        Me.Label_OrganisatorName.Size = New System.Drawing.Size(61, 13)
        Me.Label_OrganisatorName.TabIndex = 27
        Me.Label_OrganisatorName.Text = "Organisator"
        '
        'GroupBox_Kampfgericht
        '
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_StartrichterBemerkung)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_ZielrichterBemerkung)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_EDVKampfrichterBemerkung)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_RennleiterBemerkung)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_TrainervertreterBemerkung)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_SchidsrichterBemerkung)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_Startrichter)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_Zielrichter)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_StartrichterVereinVerband)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_ZielrichterVereinVerband)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_StartrichterName)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_ZielrichterName)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_EDVKampfrichterVereinVerband)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_EDVKampfrichterName)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_EDVKampfrichter)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_TrainervertreterVereinVerband)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_RennleiterVereinVerband)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_SchiedsrichterVereinVerband)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_Kampfgreicht_VereinVerband)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_TrainervertreterName)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_RennleiterName)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_Kampfgreicht_Name)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.TextBox_SchiedsrichterName)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_Rennleiter)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_Trainervertreter)
        Me.GroupBox_Kampfgericht.Controls.Add(Me.Label_Schiedsrichter)
        Me.GroupBox_Kampfgericht.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Kampfgericht.Location = New System.Drawing.Point(15, 156)
        Me.GroupBox_Kampfgericht.Name = "GroupBox_Kampfgericht"
        Me.GroupBox_Kampfgericht.Size = New System.Drawing.Size(931, 179)
        Me.GroupBox_Kampfgericht.TabIndex = 28
        Me.GroupBox_Kampfgericht.TabStop = False
        Me.GroupBox_Kampfgericht.Text = "Jury/Kampfgericht"
        '
        'Label_StartrichterBemerkung
        '
        Me.Label_StartrichterBemerkung.AutoSize = True
        Me.Label_StartrichterBemerkung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_StartrichterBemerkung.Location = New System.Drawing.Point(559, 133)
        Me.Label_StartrichterBemerkung.Name = "Label_StartrichterBemerkung"
        Me.Label_StartrichterBemerkung.Size = New System.Drawing.Size(69, 13)
        Me.Label_StartrichterBemerkung.TabIndex = 53
        Me.Label_StartrichterBemerkung.Text = "Kampfgericht"
        '
        'Label_ZielrichterBemerkung
        '
        Me.Label_ZielrichterBemerkung.AutoSize = True
        Me.Label_ZielrichterBemerkung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ZielrichterBemerkung.Location = New System.Drawing.Point(559, 153)
        Me.Label_ZielrichterBemerkung.Name = "Label_ZielrichterBemerkung"
        Me.Label_ZielrichterBemerkung.Size = New System.Drawing.Size(69, 13)
        Me.Label_ZielrichterBemerkung.TabIndex = 52
        Me.Label_ZielrichterBemerkung.Text = "Kampfgericht"
        '
        'Label_EDVKampfrichterBemerkung
        '
        Me.Label_EDVKampfrichterBemerkung.AutoSize = True
        Me.Label_EDVKampfrichterBemerkung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_EDVKampfrichterBemerkung.Location = New System.Drawing.Point(559, 113)
        Me.Label_EDVKampfrichterBemerkung.Name = "Label_EDVKampfrichterBemerkung"
        Me.Label_EDVKampfrichterBemerkung.Size = New System.Drawing.Size(69, 13)
        Me.Label_EDVKampfrichterBemerkung.TabIndex = 51
        Me.Label_EDVKampfrichterBemerkung.Text = "Kampfgericht"
        '
        'Label_RennleiterBemerkung
        '
        Me.Label_RennleiterBemerkung.AutoSize = True
        Me.Label_RennleiterBemerkung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RennleiterBemerkung.Location = New System.Drawing.Point(559, 73)
        Me.Label_RennleiterBemerkung.Name = "Label_RennleiterBemerkung"
        Me.Label_RennleiterBemerkung.Size = New System.Drawing.Size(26, 13)
        Me.Label_RennleiterBemerkung.TabIndex = 50
        Me.Label_RennleiterBemerkung.Text = "Jury"
        '
        'Label_TrainervertreterBemerkung
        '
        Me.Label_TrainervertreterBemerkung.AutoSize = True
        Me.Label_TrainervertreterBemerkung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TrainervertreterBemerkung.Location = New System.Drawing.Point(559, 93)
        Me.Label_TrainervertreterBemerkung.Name = "Label_TrainervertreterBemerkung"
        Me.Label_TrainervertreterBemerkung.Size = New System.Drawing.Size(26, 13)
        Me.Label_TrainervertreterBemerkung.TabIndex = 49
        Me.Label_TrainervertreterBemerkung.Text = "Jury"
        '
        'Label_SchidsrichterBemerkung
        '
        Me.Label_SchidsrichterBemerkung.AutoSize = True
        Me.Label_SchidsrichterBemerkung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SchidsrichterBemerkung.Location = New System.Drawing.Point(559, 53)
        Me.Label_SchidsrichterBemerkung.Name = "Label_SchidsrichterBemerkung"
        Me.Label_SchidsrichterBemerkung.Size = New System.Drawing.Size(26, 13)
        Me.Label_SchidsrichterBemerkung.TabIndex = 48
        Me.Label_SchidsrichterBemerkung.Text = "Jury"
        '
        'Label_Startrichter
        '
        Me.Label_Startrichter.AutoSize = True
        Me.Label_Startrichter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Startrichter.Location = New System.Drawing.Point(6, 133)
        Me.Label_Startrichter.Name = "Label_Startrichter"
        Me.Label_Startrichter.Size = New System.Drawing.Size(58, 13)
        Me.Label_Startrichter.TabIndex = 47
        Me.Label_Startrichter.Text = "Startrichter"
        '
        'Label_Zielrichter
        '
        Me.Label_Zielrichter.AutoSize = True
        Me.Label_Zielrichter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Zielrichter.Location = New System.Drawing.Point(6, 153)
        Me.Label_Zielrichter.Name = "Label_Zielrichter"
        Me.Label_Zielrichter.Size = New System.Drawing.Size(53, 13)
        Me.Label_Zielrichter.TabIndex = 46
        Me.Label_Zielrichter.Text = "Zielrichter"
        '
        'TextBox_StartrichterVereinVerband
        '
        Me.TextBox_StartrichterVereinVerband.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_StartrichterVereinVerband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_StartrichterVereinVerband.Location = New System.Drawing.Point(433, 130)
        Me.TextBox_StartrichterVereinVerband.Name = "TextBox_StartrichterVereinVerband"
        Me.TextBox_StartrichterVereinVerband.Size = New System.Drawing.Size(105, 20)
        Me.TextBox_StartrichterVereinVerband.TabIndex = 16
        '
        'TextBox_ZielrichterVereinVerband
        '
        Me.TextBox_ZielrichterVereinVerband.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_ZielrichterVereinVerband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ZielrichterVereinVerband.Location = New System.Drawing.Point(433, 150)
        Me.TextBox_ZielrichterVereinVerband.Name = "TextBox_ZielrichterVereinVerband"
        Me.TextBox_ZielrichterVereinVerband.Size = New System.Drawing.Size(105, 20)
        Me.TextBox_ZielrichterVereinVerband.TabIndex = 18
        '
        'TextBox_StartrichterName
        '
        Me.TextBox_StartrichterName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_StartrichterName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_StartrichterName.Location = New System.Drawing.Point(112, 130)
        Me.TextBox_StartrichterName.Name = "TextBox_StartrichterName"
        Me.TextBox_StartrichterName.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_StartrichterName.TabIndex = 15
        '
        'TextBox_ZielrichterName
        '
        Me.TextBox_ZielrichterName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_ZielrichterName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ZielrichterName.Location = New System.Drawing.Point(112, 150)
        Me.TextBox_ZielrichterName.Name = "TextBox_ZielrichterName"
        Me.TextBox_ZielrichterName.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_ZielrichterName.TabIndex = 17
        '
        'TextBox_EDVKampfrichterVereinVerband
        '
        Me.TextBox_EDVKampfrichterVereinVerband.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_EDVKampfrichterVereinVerband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_EDVKampfrichterVereinVerband.Location = New System.Drawing.Point(433, 110)
        Me.TextBox_EDVKampfrichterVereinVerband.Name = "TextBox_EDVKampfrichterVereinVerband"
        Me.TextBox_EDVKampfrichterVereinVerband.Size = New System.Drawing.Size(105, 20)
        Me.TextBox_EDVKampfrichterVereinVerband.TabIndex = 14
        '
        'TextBox_EDVKampfrichterName
        '
        Me.TextBox_EDVKampfrichterName.BackColor = System.Drawing.Color.White
        Me.TextBox_EDVKampfrichterName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_EDVKampfrichterName.Location = New System.Drawing.Point(112, 110)
        Me.TextBox_EDVKampfrichterName.Name = "TextBox_EDVKampfrichterName"
        Me.TextBox_EDVKampfrichterName.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_EDVKampfrichterName.TabIndex = 13
        '
        'Label_EDVKampfrichter
        '
        Me.Label_EDVKampfrichter.AutoSize = True
        Me.Label_EDVKampfrichter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_EDVKampfrichter.Location = New System.Drawing.Point(6, 113)
        Me.Label_EDVKampfrichter.Name = "Label_EDVKampfrichter"
        Me.Label_EDVKampfrichter.Size = New System.Drawing.Size(91, 13)
        Me.Label_EDVKampfrichter.TabIndex = 39
        Me.Label_EDVKampfrichter.Text = "EDV Kampfrichter"
        '
        'TextBox_TrainervertreterVereinVerband
        '
        Me.TextBox_TrainervertreterVereinVerband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TrainervertreterVereinVerband.Location = New System.Drawing.Point(433, 90)
        Me.TextBox_TrainervertreterVereinVerband.Name = "TextBox_TrainervertreterVereinVerband"
        Me.TextBox_TrainervertreterVereinVerband.Size = New System.Drawing.Size(105, 20)
        Me.TextBox_TrainervertreterVereinVerband.TabIndex = 12
        '
        'TextBox_RennleiterVereinVerband
        '
        Me.TextBox_RennleiterVereinVerband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RennleiterVereinVerband.Location = New System.Drawing.Point(433, 70)
        Me.TextBox_RennleiterVereinVerband.Name = "TextBox_RennleiterVereinVerband"
        Me.TextBox_RennleiterVereinVerband.Size = New System.Drawing.Size(105, 20)
        Me.TextBox_RennleiterVereinVerband.TabIndex = 10
        '
        'TextBox_SchiedsrichterVereinVerband
        '
        Me.TextBox_SchiedsrichterVereinVerband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SchiedsrichterVereinVerband.Location = New System.Drawing.Point(433, 50)
        Me.TextBox_SchiedsrichterVereinVerband.Name = "TextBox_SchiedsrichterVereinVerband"
        Me.TextBox_SchiedsrichterVereinVerband.Size = New System.Drawing.Size(105, 20)
        Me.TextBox_SchiedsrichterVereinVerband.TabIndex = 8
        '
        'Label_Kampfgreicht_VereinVerband
        '
        Me.Label_Kampfgreicht_VereinVerband.AutoSize = True
        Me.Label_Kampfgreicht_VereinVerband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Kampfgreicht_VereinVerband.Location = New System.Drawing.Point(433, 29)
        Me.Label_Kampfgreicht_VereinVerband.Name = "Label_Kampfgreicht_VereinVerband"
        Me.Label_Kampfgreicht_VereinVerband.Size = New System.Drawing.Size(96, 13)
        Me.Label_Kampfgreicht_VereinVerband.TabIndex = 35
        Me.Label_Kampfgreicht_VereinVerband.Text = "Verein/Verband"
        '
        'TextBox_TrainervertreterName
        '
        Me.TextBox_TrainervertreterName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TrainervertreterName.Location = New System.Drawing.Point(112, 90)
        Me.TextBox_TrainervertreterName.Name = "TextBox_TrainervertreterName"
        Me.TextBox_TrainervertreterName.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_TrainervertreterName.TabIndex = 11
        '
        'TextBox_RennleiterName
        '
        Me.TextBox_RennleiterName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RennleiterName.Location = New System.Drawing.Point(112, 70)
        Me.TextBox_RennleiterName.Name = "TextBox_RennleiterName"
        Me.TextBox_RennleiterName.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_RennleiterName.TabIndex = 9
        '
        'Label_Kampfgreicht_Name
        '
        Me.Label_Kampfgreicht_Name.AutoSize = True
        Me.Label_Kampfgreicht_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Kampfgreicht_Name.Location = New System.Drawing.Point(109, 29)
        Me.Label_Kampfgreicht_Name.Name = "Label_Kampfgreicht_Name"
        Me.Label_Kampfgreicht_Name.Size = New System.Drawing.Size(39, 13)
        Me.Label_Kampfgreicht_Name.TabIndex = 32
        Me.Label_Kampfgreicht_Name.Text = "Name"
        '
        'TextBox_SchiedsrichterName
        '
        Me.TextBox_SchiedsrichterName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SchiedsrichterName.Location = New System.Drawing.Point(112, 50)
        Me.TextBox_SchiedsrichterName.Name = "TextBox_SchiedsrichterName"
        Me.TextBox_SchiedsrichterName.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_SchiedsrichterName.TabIndex = 7
        '
        'Label_Rennleiter
        '
        Me.Label_Rennleiter.AutoSize = True
        Me.Label_Rennleiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rennleiter.Location = New System.Drawing.Point(6, 73)
        Me.Label_Rennleiter.Name = "Label_Rennleiter"
        Me.Label_Rennleiter.Size = New System.Drawing.Size(55, 13)
        Me.Label_Rennleiter.TabIndex = 30
        Me.Label_Rennleiter.Text = "Rennleiter"
        '
        'Label_Trainervertreter
        '
        Me.Label_Trainervertreter.AutoSize = True
        Me.Label_Trainervertreter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Trainervertreter.Location = New System.Drawing.Point(6, 93)
        Me.Label_Trainervertreter.Name = "Label_Trainervertreter"
        Me.Label_Trainervertreter.Size = New System.Drawing.Size(79, 13)
        Me.Label_Trainervertreter.TabIndex = 29
        Me.Label_Trainervertreter.Text = "Trainervertreter"
        '
        'Label_Schiedsrichter
        '
        Me.Label_Schiedsrichter.AutoSize = True
        Me.Label_Schiedsrichter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Schiedsrichter.Location = New System.Drawing.Point(6, 53)
        Me.Label_Schiedsrichter.Name = "Label_Schiedsrichter"
        Me.Label_Schiedsrichter.Size = New System.Drawing.Size(74, 13)
        Me.Label_Schiedsrichter.TabIndex = 28
        Me.Label_Schiedsrichter.Text = "Schiedsrichter"
        '
        'GroupBox_Organisation
        '
        Me.GroupBox_Organisation.Controls.Add(Me.Label_Torrichter)
        Me.GroupBox_Organisation.Controls.Add(Me.Label_OrganisationsleiterName)
        Me.GroupBox_Organisation.Controls.Add(Me.Label_Siegerehrung)
        Me.GroupBox_Organisation.Controls.Add(Me.TextBox_Torrichter)
        Me.GroupBox_Organisation.Controls.Add(Me.Label_MedizinischerLeiter)
        Me.GroupBox_Organisation.Controls.Add(Me.TextBox_OrganisationsleiterName)
        Me.GroupBox_Organisation.Controls.Add(Me.TextBox_Siegerehrung)
        Me.GroupBox_Organisation.Controls.Add(Me.TextBox_MedizinischerLeiter)
        Me.GroupBox_Organisation.Controls.Add(Me.TextBox_Auslosung)
        Me.GroupBox_Organisation.Controls.Add(Me.Label_Auslosung)
        Me.GroupBox_Organisation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Organisation.Location = New System.Drawing.Point(15, 335)
        Me.GroupBox_Organisation.Name = "GroupBox_Organisation"
        Me.GroupBox_Organisation.Size = New System.Drawing.Size(931, 95)
        Me.GroupBox_Organisation.TabIndex = 29
        Me.GroupBox_Organisation.TabStop = False
        Me.GroupBox_Organisation.Text = "Organisation"
        '
        'Label_Torrichter
        '
        Me.Label_Torrichter.AutoSize = True
        Me.Label_Torrichter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Torrichter.Location = New System.Drawing.Point(430, 48)
        Me.Label_Torrichter.Name = "Label_Torrichter"
        Me.Label_Torrichter.Size = New System.Drawing.Size(52, 13)
        Me.Label_Torrichter.TabIndex = 41
        Me.Label_Torrichter.Text = "Torrichter"
        '
        'Label_OrganisationsleiterName
        '
        Me.Label_OrganisationsleiterName.AutoSize = True
        Me.Label_OrganisationsleiterName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OrganisationsleiterName.Location = New System.Drawing.Point(430, 68)
        Me.Label_OrganisationsleiterName.Name = "Label_OrganisationsleiterName"
        Me.Label_OrganisationsleiterName.Size = New System.Drawing.Size(93, 13)
        Me.Label_OrganisationsleiterName.TabIndex = 40
        Me.Label_OrganisationsleiterName.Text = "Organisationsleiter"
        '
        'Label_Siegerehrung
        '
        Me.Label_Siegerehrung.AutoSize = True
        Me.Label_Siegerehrung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Siegerehrung.Location = New System.Drawing.Point(430, 28)
        Me.Label_Siegerehrung.Name = "Label_Siegerehrung"
        Me.Label_Siegerehrung.Size = New System.Drawing.Size(70, 13)
        Me.Label_Siegerehrung.TabIndex = 39
        Me.Label_Siegerehrung.Text = "Siegerehrung"
        '
        'TextBox_Torrichter
        '
        Me.TextBox_Torrichter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Torrichter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Torrichter.Location = New System.Drawing.Point(545, 45)
        Me.TextBox_Torrichter.Name = "TextBox_Torrichter"
        Me.TextBox_Torrichter.Size = New System.Drawing.Size(294, 20)
        Me.TextBox_Torrichter.TabIndex = 22
        '
        'Label_MedizinischerLeiter
        '
        Me.Label_MedizinischerLeiter.AutoSize = True
        Me.Label_MedizinischerLeiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MedizinischerLeiter.Location = New System.Drawing.Point(6, 48)
        Me.Label_MedizinischerLeiter.Name = "Label_MedizinischerLeiter"
        Me.Label_MedizinischerLeiter.Size = New System.Drawing.Size(60, 13)
        Me.Label_MedizinischerLeiter.TabIndex = 35
        Me.Label_MedizinischerLeiter.Text = "Med. Leiter"
        '
        'TextBox_OrganisationsleiterName
        '
        Me.TextBox_OrganisationsleiterName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_OrganisationsleiterName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_OrganisationsleiterName.Location = New System.Drawing.Point(545, 65)
        Me.TextBox_OrganisationsleiterName.Name = "TextBox_OrganisationsleiterName"
        Me.TextBox_OrganisationsleiterName.Size = New System.Drawing.Size(294, 20)
        Me.TextBox_OrganisationsleiterName.TabIndex = 23
        '
        'TextBox_Siegerehrung
        '
        Me.TextBox_Siegerehrung.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Siegerehrung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Siegerehrung.Location = New System.Drawing.Point(545, 25)
        Me.TextBox_Siegerehrung.Name = "TextBox_Siegerehrung"
        Me.TextBox_Siegerehrung.Size = New System.Drawing.Size(294, 20)
        Me.TextBox_Siegerehrung.TabIndex = 21
        '
        'TextBox_MedizinischerLeiter
        '
        Me.TextBox_MedizinischerLeiter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_MedizinischerLeiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MedizinischerLeiter.Location = New System.Drawing.Point(112, 45)
        Me.TextBox_MedizinischerLeiter.Name = "TextBox_MedizinischerLeiter"
        Me.TextBox_MedizinischerLeiter.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_MedizinischerLeiter.TabIndex = 20
        '
        'TextBox_Auslosung
        '
        Me.TextBox_Auslosung.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Auslosung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Auslosung.Location = New System.Drawing.Point(112, 25)
        Me.TextBox_Auslosung.Name = "TextBox_Auslosung"
        Me.TextBox_Auslosung.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_Auslosung.TabIndex = 19
        '
        'Label_Auslosung
        '
        Me.Label_Auslosung.AutoSize = True
        Me.Label_Auslosung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auslosung.Location = New System.Drawing.Point(6, 28)
        Me.Label_Auslosung.Name = "Label_Auslosung"
        Me.Label_Auslosung.Size = New System.Drawing.Size(56, 13)
        Me.Label_Auslosung.TabIndex = 32
        Me.Label_Auslosung.Text = "Auslosung"
        '
        'GroupBox_Zeitmessung
        '
        Me.GroupBox_Zeitmessung.Controls.Add(Me.Label2)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.CheckBox_DSVPunkteberechnung)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.CheckBox_Funkverbindung)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.CheckBox_Kabelverbindung)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.TextBox_ProblemeZeitmessung)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.TextBox_AnzahlTeilnehmerGewertet)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.Label_AnzahlTeilnehmerGewertet)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.Label_ProblemeZeitmessung)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.Label_Synchronzeit)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.TextBox_Synchronzeit)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.Label_AnzahlTeilnehmerNichtAmStart1DG)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.Label_Einschaltzeit)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.TextBox_AnzahlTeilnehmerNichtAmStart1DG)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.Label_AnzahlTeilnehmer)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.TextBox_AnzahlTeilnehmer)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.TextBox_Einschaltzeit)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.TextBox_Zeitmessgeraet)
        Me.GroupBox_Zeitmessung.Controls.Add(Me.Label_Zeitmessgeraet)
        Me.GroupBox_Zeitmessung.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Zeitmessung.Location = New System.Drawing.Point(15, 430)
        Me.GroupBox_Zeitmessung.Name = "GroupBox_Zeitmessung"
        Me.GroupBox_Zeitmessung.Size = New System.Drawing.Size(931, 114)
        Me.GroupBox_Zeitmessung.TabIndex = 30
        Me.GroupBox_Zeitmessung.TabStop = False
        Me.GroupBox_Zeitmessung.Text = "Zeitmessung / Auswertung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(659, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Anzahl Teilnehmer"
        '
        'CheckBox_DSVPunkteberechnung
        '
        Me.CheckBox_DSVPunkteberechnung.AutoSize = True
        Me.CheckBox_DSVPunkteberechnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_DSVPunkteberechnung.Location = New System.Drawing.Point(6, 22)
        Me.CheckBox_DSVPunkteberechnung.Name = "CheckBox_DSVPunkteberechnung"
        Me.CheckBox_DSVPunkteberechnung.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CheckBox_DSVPunkteberechnung.Size = New System.Drawing.Size(391, 17)
        Me.CheckBox_DSVPunkteberechnung.TabIndex = 49
        Me.CheckBox_DSVPunkteberechnung.Text = "Soll das Rennen für die DSV-Punkteberechnung in Betracht gezogen werden"
        Me.CheckBox_DSVPunkteberechnung.UseVisualStyleBackColor = True
        '
        'CheckBox_Funkverbindung
        '
        Me.CheckBox_Funkverbindung.AutoSize = True
        Me.CheckBox_Funkverbindung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Funkverbindung.Location = New System.Drawing.Point(247, 68)
        Me.CheckBox_Funkverbindung.Name = "CheckBox_Funkverbindung"
        Me.CheckBox_Funkverbindung.Size = New System.Drawing.Size(103, 17)
        Me.CheckBox_Funkverbindung.TabIndex = 26
        Me.CheckBox_Funkverbindung.Text = "Funkverbindung"
        Me.CheckBox_Funkverbindung.UseVisualStyleBackColor = True
        '
        'CheckBox_Kabelverbindung
        '
        Me.CheckBox_Kabelverbindung.AutoSize = True
        Me.CheckBox_Kabelverbindung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Kabelverbindung.Location = New System.Drawing.Point(112, 68)
        Me.CheckBox_Kabelverbindung.Name = "CheckBox_Kabelverbindung"
        Me.CheckBox_Kabelverbindung.Size = New System.Drawing.Size(106, 17)
        Me.CheckBox_Kabelverbindung.TabIndex = 25
        Me.CheckBox_Kabelverbindung.Text = "Kabelverbindung"
        Me.CheckBox_Kabelverbindung.UseVisualStyleBackColor = True
        '
        'TextBox_ProblemeZeitmessung
        '
        Me.TextBox_ProblemeZeitmessung.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_ProblemeZeitmessung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ProblemeZeitmessung.Location = New System.Drawing.Point(160, 85)
        Me.TextBox_ProblemeZeitmessung.Name = "TextBox_ProblemeZeitmessung"
        Me.TextBox_ProblemeZeitmessung.Size = New System.Drawing.Size(468, 20)
        Me.TextBox_ProblemeZeitmessung.TabIndex = 29
        '
        'TextBox_AnzahlTeilnehmerGewertet
        '
        Me.TextBox_AnzahlTeilnehmerGewertet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_AnzahlTeilnehmerGewertet.Location = New System.Drawing.Point(858, 85)
        Me.TextBox_AnzahlTeilnehmerGewertet.Name = "TextBox_AnzahlTeilnehmerGewertet"
        Me.TextBox_AnzahlTeilnehmerGewertet.Size = New System.Drawing.Size(68, 20)
        Me.TextBox_AnzahlTeilnehmerGewertet.TabIndex = 32
        '
        'Label_AnzahlTeilnehmerGewertet
        '
        Me.Label_AnzahlTeilnehmerGewertet.AutoSize = True
        Me.Label_AnzahlTeilnehmerGewertet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AnzahlTeilnehmerGewertet.Location = New System.Drawing.Point(659, 88)
        Me.Label_AnzahlTeilnehmerGewertet.Name = "Label_AnzahlTeilnehmerGewertet"
        Me.Label_AnzahlTeilnehmerGewertet.Size = New System.Drawing.Size(50, 13)
        Me.Label_AnzahlTeilnehmerGewertet.TabIndex = 48
        Me.Label_AnzahlTeilnehmerGewertet.Text = "Gewertet"
        '
        'Label_ProblemeZeitmessung
        '
        Me.Label_ProblemeZeitmessung.AutoSize = True
        Me.Label_ProblemeZeitmessung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ProblemeZeitmessung.Location = New System.Drawing.Point(6, 88)
        Me.Label_ProblemeZeitmessung.Name = "Label_ProblemeZeitmessung"
        Me.Label_ProblemeZeitmessung.Size = New System.Drawing.Size(148, 13)
        Me.Label_ProblemeZeitmessung.TabIndex = 47
        Me.Label_ProblemeZeitmessung.Text = "Probleme mit der Zeitmessung"
        '
        'Label_Synchronzeit
        '
        Me.Label_Synchronzeit.AutoSize = True
        Me.Label_Synchronzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Synchronzeit.Location = New System.Drawing.Point(430, 68)
        Me.Label_Synchronzeit.Name = "Label_Synchronzeit"
        Me.Label_Synchronzeit.Size = New System.Drawing.Size(68, 13)
        Me.Label_Synchronzeit.TabIndex = 46
        Me.Label_Synchronzeit.Text = "Synchronzeit"
        '
        'TextBox_Synchronzeit
        '
        Me.TextBox_Synchronzeit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Synchronzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Synchronzeit.Location = New System.Drawing.Point(545, 65)
        Me.TextBox_Synchronzeit.Name = "TextBox_Synchronzeit"
        Me.TextBox_Synchronzeit.Size = New System.Drawing.Size(83, 20)
        Me.TextBox_Synchronzeit.TabIndex = 28
        '
        'Label_AnzahlTeilnehmerNichtAmStart1DG
        '
        Me.Label_AnzahlTeilnehmerNichtAmStart1DG.AutoSize = True
        Me.Label_AnzahlTeilnehmerNichtAmStart1DG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AnzahlTeilnehmerNichtAmStart1DG.Location = New System.Drawing.Point(659, 69)
        Me.Label_AnzahlTeilnehmerNichtAmStart1DG.Name = "Label_AnzahlTeilnehmerNichtAmStart1DG"
        Me.Label_AnzahlTeilnehmerNichtAmStart1DG.Size = New System.Drawing.Size(105, 13)
        Me.Label_AnzahlTeilnehmerNichtAmStart1DG.TabIndex = 44
        Me.Label_AnzahlTeilnehmerNichtAmStart1DG.Text = "Nicht am Start 1. DG"
        '
        'Label_Einschaltzeit
        '
        Me.Label_Einschaltzeit.AutoSize = True
        Me.Label_Einschaltzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Einschaltzeit.Location = New System.Drawing.Point(430, 48)
        Me.Label_Einschaltzeit.Name = "Label_Einschaltzeit"
        Me.Label_Einschaltzeit.Size = New System.Drawing.Size(66, 13)
        Me.Label_Einschaltzeit.TabIndex = 42
        Me.Label_Einschaltzeit.Text = "Einschaltzeit"
        '
        'TextBox_AnzahlTeilnehmerNichtAmStart1DG
        '
        Me.TextBox_AnzahlTeilnehmerNichtAmStart1DG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_AnzahlTeilnehmerNichtAmStart1DG.Location = New System.Drawing.Point(858, 65)
        Me.TextBox_AnzahlTeilnehmerNichtAmStart1DG.Name = "TextBox_AnzahlTeilnehmerNichtAmStart1DG"
        Me.TextBox_AnzahlTeilnehmerNichtAmStart1DG.Size = New System.Drawing.Size(68, 20)
        Me.TextBox_AnzahlTeilnehmerNichtAmStart1DG.TabIndex = 31
        '
        'Label_AnzahlTeilnehmer
        '
        Me.Label_AnzahlTeilnehmer.AutoSize = True
        Me.Label_AnzahlTeilnehmer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AnzahlTeilnehmer.Location = New System.Drawing.Point(659, 48)
        Me.Label_AnzahlTeilnehmer.Name = "Label_AnzahlTeilnehmer"
        Me.Label_AnzahlTeilnehmer.Size = New System.Drawing.Size(52, 13)
        Me.Label_AnzahlTeilnehmer.TabIndex = 40
        Me.Label_AnzahlTeilnehmer.Text = "Gemeldet"
        '
        'TextBox_AnzahlTeilnehmer
        '
        Me.TextBox_AnzahlTeilnehmer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_AnzahlTeilnehmer.Location = New System.Drawing.Point(858, 45)
        Me.TextBox_AnzahlTeilnehmer.Name = "TextBox_AnzahlTeilnehmer"
        Me.TextBox_AnzahlTeilnehmer.Size = New System.Drawing.Size(68, 20)
        Me.TextBox_AnzahlTeilnehmer.TabIndex = 30
        '
        'TextBox_Einschaltzeit
        '
        Me.TextBox_Einschaltzeit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Einschaltzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Einschaltzeit.Location = New System.Drawing.Point(545, 45)
        Me.TextBox_Einschaltzeit.Name = "TextBox_Einschaltzeit"
        Me.TextBox_Einschaltzeit.Size = New System.Drawing.Size(83, 20)
        Me.TextBox_Einschaltzeit.TabIndex = 27
        '
        'TextBox_Zeitmessgeraet
        '
        Me.TextBox_Zeitmessgeraet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Zeitmessgeraet.Location = New System.Drawing.Point(112, 45)
        Me.TextBox_Zeitmessgeraet.Name = "TextBox_Zeitmessgeraet"
        Me.TextBox_Zeitmessgeraet.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_Zeitmessgeraet.TabIndex = 24
        '
        'Label_Zeitmessgeraet
        '
        Me.Label_Zeitmessgeraet.AutoSize = True
        Me.Label_Zeitmessgeraet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Zeitmessgeraet.Location = New System.Drawing.Point(6, 48)
        Me.Label_Zeitmessgeraet.Name = "Label_Zeitmessgeraet"
        Me.Label_Zeitmessgeraet.Size = New System.Drawing.Size(73, 13)
        Me.Label_Zeitmessgeraet.TabIndex = 34
        Me.Label_Zeitmessgeraet.Text = "Zeitmessgerät"
        '
        'GroupBox_Rennstrecke
        '
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_DG2)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_DG1)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2AnzahlRichtungsaenderungen)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1AnzahlRichtungsaenderungen)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2KurssetzerVereinVerband)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1KurssetzerVereinVerband)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2Bestzeit)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1Bestzeit)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2Startzeit)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1Startzeit)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2AnzahlTore)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1AnzahlTore)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2Hoehendifferenz)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1Hoehendifferenz)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2HMZiel)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1HMZiel)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2HMStart)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1HMStart)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2Streckenlaenge)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1Streckenlaenge)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG2KurssetzerName)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_DG1KurssetzerName)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_Laufbestzeit)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_Startzeit)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_Ziel)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_Start)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label1)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_Hoehendifferenz)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_Streckenlaenge)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_Kurssetzer)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.CheckBox_FISHomologiert)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_Schneeverhaeltnisse)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_Schneeverhaeltnisse)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_RennstreckeOrt)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.TextBox_RennstreckeName)
        Me.GroupBox_Rennstrecke.Controls.Add(Me.Label_Rennstrecke)
        Me.GroupBox_Rennstrecke.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Rennstrecke.Location = New System.Drawing.Point(15, 544)
        Me.GroupBox_Rennstrecke.Name = "GroupBox_Rennstrecke"
        Me.GroupBox_Rennstrecke.Size = New System.Drawing.Size(931, 255)
        Me.GroupBox_Rennstrecke.TabIndex = 31
        Me.GroupBox_Rennstrecke.TabStop = False
        Me.GroupBox_Rennstrecke.Text = "Rennstrecke"
        '
        'Label_DG2
        '
        Me.Label_DG2.AutoSize = True
        Me.Label_DG2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DG2.Location = New System.Drawing.Point(430, 68)
        Me.Label_DG2.Name = "Label_DG2"
        Me.Label_DG2.Size = New System.Drawing.Size(47, 13)
        Me.Label_DG2.TabIndex = 58
        Me.Label_DG2.Text = "2. Lauf"
        '
        'Label_DG1
        '
        Me.Label_DG1.AutoSize = True
        Me.Label_DG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DG1.Location = New System.Drawing.Point(109, 68)
        Me.Label_DG1.Name = "Label_DG1"
        Me.Label_DG1.Size = New System.Drawing.Size(47, 13)
        Me.Label_DG1.TabIndex = 57
        Me.Label_DG1.Text = "1. Lauf"
        '
        'TextBox_DG2AnzahlRichtungsaenderungen
        '
        Me.TextBox_DG2AnzahlRichtungsaenderungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2AnzahlRichtungsaenderungen.Location = New System.Drawing.Point(479, 185)
        Me.TextBox_DG2AnzahlRichtungsaenderungen.Name = "TextBox_DG2AnzahlRichtungsaenderungen"
        Me.TextBox_DG2AnzahlRichtungsaenderungen.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_DG2AnzahlRichtungsaenderungen.TabIndex = 54
        '
        'TextBox_DG1AnzahlRichtungsaenderungen
        '
        Me.TextBox_DG1AnzahlRichtungsaenderungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1AnzahlRichtungsaenderungen.Location = New System.Drawing.Point(158, 185)
        Me.TextBox_DG1AnzahlRichtungsaenderungen.Name = "TextBox_DG1AnzahlRichtungsaenderungen"
        Me.TextBox_DG1AnzahlRichtungsaenderungen.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_DG1AnzahlRichtungsaenderungen.TabIndex = 44
        '
        'TextBox_DG2KurssetzerVereinVerband
        '
        Me.TextBox_DG2KurssetzerVereinVerband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2KurssetzerVereinVerband.Location = New System.Drawing.Point(599, 85)
        Me.TextBox_DG2KurssetzerVereinVerband.Name = "TextBox_DG2KurssetzerVereinVerband"
        Me.TextBox_DG2KurssetzerVereinVerband.Size = New System.Drawing.Size(119, 20)
        Me.TextBox_DG2KurssetzerVereinVerband.TabIndex = 48
        '
        'TextBox_DG1KurssetzerVereinVerband
        '
        Me.TextBox_DG1KurssetzerVereinVerband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1KurssetzerVereinVerband.Location = New System.Drawing.Point(278, 85)
        Me.TextBox_DG1KurssetzerVereinVerband.Name = "TextBox_DG1KurssetzerVereinVerband"
        Me.TextBox_DG1KurssetzerVereinVerband.Size = New System.Drawing.Size(119, 20)
        Me.TextBox_DG1KurssetzerVereinVerband.TabIndex = 38
        '
        'TextBox_DG2Bestzeit
        '
        Me.TextBox_DG2Bestzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2Bestzeit.Location = New System.Drawing.Point(433, 225)
        Me.TextBox_DG2Bestzeit.Name = "TextBox_DG2Bestzeit"
        Me.TextBox_DG2Bestzeit.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_DG2Bestzeit.TabIndex = 56
        '
        'TextBox_DG1Bestzeit
        '
        Me.TextBox_DG1Bestzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1Bestzeit.Location = New System.Drawing.Point(112, 225)
        Me.TextBox_DG1Bestzeit.Name = "TextBox_DG1Bestzeit"
        Me.TextBox_DG1Bestzeit.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_DG1Bestzeit.TabIndex = 46
        '
        'TextBox_DG2Startzeit
        '
        Me.TextBox_DG2Startzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2Startzeit.Location = New System.Drawing.Point(433, 205)
        Me.TextBox_DG2Startzeit.Name = "TextBox_DG2Startzeit"
        Me.TextBox_DG2Startzeit.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_DG2Startzeit.TabIndex = 55
        '
        'TextBox_DG1Startzeit
        '
        Me.TextBox_DG1Startzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1Startzeit.Location = New System.Drawing.Point(112, 205)
        Me.TextBox_DG1Startzeit.Name = "TextBox_DG1Startzeit"
        Me.TextBox_DG1Startzeit.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_DG1Startzeit.TabIndex = 45
        '
        'TextBox_DG2AnzahlTore
        '
        Me.TextBox_DG2AnzahlTore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2AnzahlTore.Location = New System.Drawing.Point(433, 185)
        Me.TextBox_DG2AnzahlTore.Name = "TextBox_DG2AnzahlTore"
        Me.TextBox_DG2AnzahlTore.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_DG2AnzahlTore.TabIndex = 53
        '
        'TextBox_DG1AnzahlTore
        '
        Me.TextBox_DG1AnzahlTore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1AnzahlTore.Location = New System.Drawing.Point(112, 185)
        Me.TextBox_DG1AnzahlTore.Name = "TextBox_DG1AnzahlTore"
        Me.TextBox_DG1AnzahlTore.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_DG1AnzahlTore.TabIndex = 43
        '
        'TextBox_DG2Hoehendifferenz
        '
        Me.TextBox_DG2Hoehendifferenz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2Hoehendifferenz.Location = New System.Drawing.Point(433, 165)
        Me.TextBox_DG2Hoehendifferenz.Name = "TextBox_DG2Hoehendifferenz"
        Me.TextBox_DG2Hoehendifferenz.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_DG2Hoehendifferenz.TabIndex = 52
        '
        'TextBox_DG1Hoehendifferenz
        '
        Me.TextBox_DG1Hoehendifferenz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1Hoehendifferenz.Location = New System.Drawing.Point(112, 165)
        Me.TextBox_DG1Hoehendifferenz.Name = "TextBox_DG1Hoehendifferenz"
        Me.TextBox_DG1Hoehendifferenz.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_DG1Hoehendifferenz.TabIndex = 42
        '
        'TextBox_DG2HMZiel
        '
        Me.TextBox_DG2HMZiel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2HMZiel.Location = New System.Drawing.Point(433, 145)
        Me.TextBox_DG2HMZiel.Name = "TextBox_DG2HMZiel"
        Me.TextBox_DG2HMZiel.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_DG2HMZiel.TabIndex = 51
        '
        'TextBox_DG1HMZiel
        '
        Me.TextBox_DG1HMZiel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1HMZiel.Location = New System.Drawing.Point(112, 145)
        Me.TextBox_DG1HMZiel.Name = "TextBox_DG1HMZiel"
        Me.TextBox_DG1HMZiel.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_DG1HMZiel.TabIndex = 41
        '
        'TextBox_DG2HMStart
        '
        Me.TextBox_DG2HMStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2HMStart.Location = New System.Drawing.Point(433, 125)
        Me.TextBox_DG2HMStart.Name = "TextBox_DG2HMStart"
        Me.TextBox_DG2HMStart.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_DG2HMStart.TabIndex = 50
        '
        'TextBox_DG1HMStart
        '
        Me.TextBox_DG1HMStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1HMStart.Location = New System.Drawing.Point(112, 125)
        Me.TextBox_DG1HMStart.Name = "TextBox_DG1HMStart"
        Me.TextBox_DG1HMStart.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_DG1HMStart.TabIndex = 40
        '
        'TextBox_DG2Streckenlaenge
        '
        Me.TextBox_DG2Streckenlaenge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2Streckenlaenge.Location = New System.Drawing.Point(433, 105)
        Me.TextBox_DG2Streckenlaenge.Name = "TextBox_DG2Streckenlaenge"
        Me.TextBox_DG2Streckenlaenge.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_DG2Streckenlaenge.TabIndex = 49
        '
        'TextBox_DG1Streckenlaenge
        '
        Me.TextBox_DG1Streckenlaenge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1Streckenlaenge.Location = New System.Drawing.Point(112, 105)
        Me.TextBox_DG1Streckenlaenge.Name = "TextBox_DG1Streckenlaenge"
        Me.TextBox_DG1Streckenlaenge.Size = New System.Drawing.Size(86, 20)
        Me.TextBox_DG1Streckenlaenge.TabIndex = 39
        '
        'TextBox_DG2KurssetzerName
        '
        Me.TextBox_DG2KurssetzerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG2KurssetzerName.Location = New System.Drawing.Point(433, 85)
        Me.TextBox_DG2KurssetzerName.Name = "TextBox_DG2KurssetzerName"
        Me.TextBox_DG2KurssetzerName.Size = New System.Drawing.Size(160, 20)
        Me.TextBox_DG2KurssetzerName.TabIndex = 47
        '
        'TextBox_DG1KurssetzerName
        '
        Me.TextBox_DG1KurssetzerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DG1KurssetzerName.Location = New System.Drawing.Point(112, 85)
        Me.TextBox_DG1KurssetzerName.Name = "TextBox_DG1KurssetzerName"
        Me.TextBox_DG1KurssetzerName.Size = New System.Drawing.Size(160, 20)
        Me.TextBox_DG1KurssetzerName.TabIndex = 37
        '
        'Label_Laufbestzeit
        '
        Me.Label_Laufbestzeit.AutoSize = True
        Me.Label_Laufbestzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Laufbestzeit.Location = New System.Drawing.Point(6, 228)
        Me.Label_Laufbestzeit.Name = "Label_Laufbestzeit"
        Me.Label_Laufbestzeit.Size = New System.Drawing.Size(64, 13)
        Me.Label_Laufbestzeit.TabIndex = 47
        Me.Label_Laufbestzeit.Text = "Laufbestzeit"
        '
        'Label_Startzeit
        '
        Me.Label_Startzeit.AutoSize = True
        Me.Label_Startzeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Startzeit.Location = New System.Drawing.Point(6, 208)
        Me.Label_Startzeit.Name = "Label_Startzeit"
        Me.Label_Startzeit.Size = New System.Drawing.Size(45, 13)
        Me.Label_Startzeit.TabIndex = 46
        Me.Label_Startzeit.Text = "Startzeit"
        '
        'Label_Ziel
        '
        Me.Label_Ziel.AutoSize = True
        Me.Label_Ziel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ziel.Location = New System.Drawing.Point(6, 148)
        Me.Label_Ziel.Name = "Label_Ziel"
        Me.Label_Ziel.Size = New System.Drawing.Size(49, 13)
        Me.Label_Ziel.TabIndex = 45
        Me.Label_Ziel.Text = "Ziel (Hm)"
        '
        'Label_Start
        '
        Me.Label_Start.AutoSize = True
        Me.Label_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Start.Location = New System.Drawing.Point(6, 128)
        Me.Label_Start.Name = "Label_Start"
        Me.Label_Start.Size = New System.Drawing.Size(54, 13)
        Me.Label_Start.TabIndex = 44
        Me.Label_Start.Text = "Start (Hm)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 188)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 13)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Tore / Richtungsänd."
        '
        'Label_Hoehendifferenz
        '
        Me.Label_Hoehendifferenz.AutoSize = True
        Me.Label_Hoehendifferenz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Hoehendifferenz.Location = New System.Drawing.Point(6, 168)
        Me.Label_Hoehendifferenz.Name = "Label_Hoehendifferenz"
        Me.Label_Hoehendifferenz.Size = New System.Drawing.Size(96, 13)
        Me.Label_Hoehendifferenz.TabIndex = 42
        Me.Label_Hoehendifferenz.Text = "Höhendifferenz (m)"
        '
        'Label_Streckenlaenge
        '
        Me.Label_Streckenlaenge.AutoSize = True
        Me.Label_Streckenlaenge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Streckenlaenge.Location = New System.Drawing.Point(5, 108)
        Me.Label_Streckenlaenge.Name = "Label_Streckenlaenge"
        Me.Label_Streckenlaenge.Size = New System.Drawing.Size(93, 13)
        Me.Label_Streckenlaenge.TabIndex = 41
        Me.Label_Streckenlaenge.Text = "Streckenlänge (m)"
        '
        'Label_Kurssetzer
        '
        Me.Label_Kurssetzer.AutoSize = True
        Me.Label_Kurssetzer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Kurssetzer.Location = New System.Drawing.Point(6, 88)
        Me.Label_Kurssetzer.Name = "Label_Kurssetzer"
        Me.Label_Kurssetzer.Size = New System.Drawing.Size(56, 13)
        Me.Label_Kurssetzer.TabIndex = 40
        Me.Label_Kurssetzer.Text = "Kurssetzer"
        '
        'CheckBox_FISHomologiert
        '
        Me.CheckBox_FISHomologiert.AutoSize = True
        Me.CheckBox_FISHomologiert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_FISHomologiert.Location = New System.Drawing.Point(566, 28)
        Me.CheckBox_FISHomologiert.Name = "CheckBox_FISHomologiert"
        Me.CheckBox_FISHomologiert.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox_FISHomologiert.TabIndex = 35
        Me.CheckBox_FISHomologiert.Text = "FIS-homologiert"
        Me.CheckBox_FISHomologiert.UseVisualStyleBackColor = True
        '
        'TextBox_Schneeverhaeltnisse
        '
        Me.TextBox_Schneeverhaeltnisse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Schneeverhaeltnisse.Location = New System.Drawing.Point(112, 45)
        Me.TextBox_Schneeverhaeltnisse.Name = "TextBox_Schneeverhaeltnisse"
        Me.TextBox_Schneeverhaeltnisse.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_Schneeverhaeltnisse.TabIndex = 36
        '
        'Label_Schneeverhaeltnisse
        '
        Me.Label_Schneeverhaeltnisse.AutoSize = True
        Me.Label_Schneeverhaeltnisse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Schneeverhaeltnisse.Location = New System.Drawing.Point(6, 48)
        Me.Label_Schneeverhaeltnisse.Name = "Label_Schneeverhaeltnisse"
        Me.Label_Schneeverhaeltnisse.Size = New System.Drawing.Size(100, 13)
        Me.Label_Schneeverhaeltnisse.TabIndex = 37
        Me.Label_Schneeverhaeltnisse.Text = "Schneeverhältnisse"
        '
        'TextBox_RennstreckeOrt
        '
        Me.TextBox_RennstreckeOrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RennstreckeOrt.Location = New System.Drawing.Point(433, 25)
        Me.TextBox_RennstreckeOrt.Name = "TextBox_RennstreckeOrt"
        Me.TextBox_RennstreckeOrt.Size = New System.Drawing.Size(119, 20)
        Me.TextBox_RennstreckeOrt.TabIndex = 34
        '
        'TextBox_RennstreckeName
        '
        Me.TextBox_RennstreckeName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RennstreckeName.Location = New System.Drawing.Point(112, 25)
        Me.TextBox_RennstreckeName.Name = "TextBox_RennstreckeName"
        Me.TextBox_RennstreckeName.Size = New System.Drawing.Size(285, 20)
        Me.TextBox_RennstreckeName.TabIndex = 33
        '
        'Label_Rennstrecke
        '
        Me.Label_Rennstrecke.AutoSize = True
        Me.Label_Rennstrecke.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rennstrecke.Location = New System.Drawing.Point(6, 28)
        Me.Label_Rennstrecke.Name = "Label_Rennstrecke"
        Me.Label_Rennstrecke.Size = New System.Drawing.Size(68, 13)
        Me.Label_Rennstrecke.TabIndex = 34
        Me.Label_Rennstrecke.Text = "Rennstrecke"
        '
        'GroupBox_Sicherheit
        '
        Me.GroupBox_Sicherheit.Controls.Add(Me.TextBox_Unfaelle)
        Me.GroupBox_Sicherheit.Controls.Add(Me.TextBox_StreckenverbesserungDurchJury)
        Me.GroupBox_Sicherheit.Controls.Add(Me.TextBox_VerwendeteStangenUndFlaggen)
        Me.GroupBox_Sicherheit.Controls.Add(Me.TextBox_SpezielleGefahren)
        Me.GroupBox_Sicherheit.Controls.Add(Me.CheckBox_RettungsdienstAusreichend)
        Me.GroupBox_Sicherheit.Controls.Add(Me.Label_Unfaelle)
        Me.GroupBox_Sicherheit.Controls.Add(Me.Label_Streckenverbesserung)
        Me.GroupBox_Sicherheit.Controls.Add(Me.Label_VerwendeteStangen)
        Me.GroupBox_Sicherheit.Controls.Add(Me.Label_SpezielleGefahren)
        Me.GroupBox_Sicherheit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Sicherheit.Location = New System.Drawing.Point(15, 799)
        Me.GroupBox_Sicherheit.Name = "GroupBox_Sicherheit"
        Me.GroupBox_Sicherheit.Size = New System.Drawing.Size(931, 133)
        Me.GroupBox_Sicherheit.TabIndex = 32
        Me.GroupBox_Sicherheit.TabStop = False
        Me.GroupBox_Sicherheit.Text = "Sicherheit"
        '
        'TextBox_Unfaelle
        '
        Me.TextBox_Unfaelle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Unfaelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Unfaelle.Location = New System.Drawing.Point(215, 85)
        Me.TextBox_Unfaelle.Name = "TextBox_Unfaelle"
        Me.TextBox_Unfaelle.Size = New System.Drawing.Size(711, 20)
        Me.TextBox_Unfaelle.TabIndex = 60
        '
        'TextBox_StreckenverbesserungDurchJury
        '
        Me.TextBox_StreckenverbesserungDurchJury.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_StreckenverbesserungDurchJury.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_StreckenverbesserungDurchJury.Location = New System.Drawing.Point(215, 65)
        Me.TextBox_StreckenverbesserungDurchJury.Name = "TextBox_StreckenverbesserungDurchJury"
        Me.TextBox_StreckenverbesserungDurchJury.Size = New System.Drawing.Size(711, 20)
        Me.TextBox_StreckenverbesserungDurchJury.TabIndex = 59
        '
        'TextBox_VerwendeteStangenUndFlaggen
        '
        Me.TextBox_VerwendeteStangenUndFlaggen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_VerwendeteStangenUndFlaggen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_VerwendeteStangenUndFlaggen.Location = New System.Drawing.Point(215, 45)
        Me.TextBox_VerwendeteStangenUndFlaggen.Name = "TextBox_VerwendeteStangenUndFlaggen"
        Me.TextBox_VerwendeteStangenUndFlaggen.Size = New System.Drawing.Size(711, 20)
        Me.TextBox_VerwendeteStangenUndFlaggen.TabIndex = 58
        '
        'TextBox_SpezielleGefahren
        '
        Me.TextBox_SpezielleGefahren.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_SpezielleGefahren.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SpezielleGefahren.Location = New System.Drawing.Point(215, 25)
        Me.TextBox_SpezielleGefahren.Name = "TextBox_SpezielleGefahren"
        Me.TextBox_SpezielleGefahren.Size = New System.Drawing.Size(711, 20)
        Me.TextBox_SpezielleGefahren.TabIndex = 57
        '
        'CheckBox_RettungsdienstAusreichend
        '
        Me.CheckBox_RettungsdienstAusreichend.AutoSize = True
        Me.CheckBox_RettungsdienstAusreichend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_RettungsdienstAusreichend.Location = New System.Drawing.Point(9, 108)
        Me.CheckBox_RettungsdienstAusreichend.Name = "CheckBox_RettungsdienstAusreichend"
        Me.CheckBox_RettungsdienstAusreichend.Size = New System.Drawing.Size(158, 17)
        Me.CheckBox_RettungsdienstAusreichend.TabIndex = 61
        Me.CheckBox_RettungsdienstAusreichend.Text = "Rettungsdienst ausreichend"
        Me.CheckBox_RettungsdienstAusreichend.UseVisualStyleBackColor = True
        '
        'Label_Unfaelle
        '
        Me.Label_Unfaelle.AutoSize = True
        Me.Label_Unfaelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unfaelle.Location = New System.Drawing.Point(6, 88)
        Me.Label_Unfaelle.Name = "Label_Unfaelle"
        Me.Label_Unfaelle.Size = New System.Drawing.Size(150, 13)
        Me.Label_Unfaelle.TabIndex = 71
        Me.Label_Unfaelle.Text = "Unfälle während des Rennens"
        '
        'Label_Streckenverbesserung
        '
        Me.Label_Streckenverbesserung.AutoSize = True
        Me.Label_Streckenverbesserung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Streckenverbesserung.Location = New System.Drawing.Point(6, 68)
        Me.Label_Streckenverbesserung.Name = "Label_Streckenverbesserung"
        Me.Label_Streckenverbesserung.Size = New System.Drawing.Size(183, 13)
        Me.Label_Streckenverbesserung.TabIndex = 70
        Me.Label_Streckenverbesserung.Text = "Streckenverbesserung durch die Jury"
        '
        'Label_VerwendeteStangen
        '
        Me.Label_VerwendeteStangen.AutoSize = True
        Me.Label_VerwendeteStangen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VerwendeteStangen.Location = New System.Drawing.Point(6, 48)
        Me.Label_VerwendeteStangen.Name = "Label_VerwendeteStangen"
        Me.Label_VerwendeteStangen.Size = New System.Drawing.Size(169, 13)
        Me.Label_VerwendeteStangen.TabIndex = 69
        Me.Label_VerwendeteStangen.Text = "Verwendete Stangen und Flaggen"
        '
        'Label_SpezielleGefahren
        '
        Me.Label_SpezielleGefahren.AutoSize = True
        Me.Label_SpezielleGefahren.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SpezielleGefahren.Location = New System.Drawing.Point(6, 28)
        Me.Label_SpezielleGefahren.Name = "Label_SpezielleGefahren"
        Me.Label_SpezielleGefahren.Size = New System.Drawing.Size(178, 13)
        Me.Label_SpezielleGefahren.TabIndex = 68
        Me.Label_SpezielleGefahren.Text = "Spezielle Gefahren der Rennstrecke"
        '
        'GroupBox_Rennabwicklung
        '
        Me.GroupBox_Rennabwicklung.Controls.Add(Me.TextBox_UnterstuetzungDerJury)
        Me.GroupBox_Rennabwicklung.Controls.Add(Me.TextBox_SanktionenGegenLaeufer)
        Me.GroupBox_Rennabwicklung.Controls.Add(Me.TextBox_Proteste)
        Me.GroupBox_Rennabwicklung.Controls.Add(Me.TextBox_WitterungUndSicht)
        Me.GroupBox_Rennabwicklung.Controls.Add(Me.Label_UnterstuetzungDerJury)
        Me.GroupBox_Rennabwicklung.Controls.Add(Me.Label_SanktionenGegenLaeufer)
        Me.GroupBox_Rennabwicklung.Controls.Add(Me.Label_Proteste)
        Me.GroupBox_Rennabwicklung.Controls.Add(Me.Label_WitterungUndSicht)
        Me.GroupBox_Rennabwicklung.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Rennabwicklung.Location = New System.Drawing.Point(15, 932)
        Me.GroupBox_Rennabwicklung.Name = "GroupBox_Rennabwicklung"
        Me.GroupBox_Rennabwicklung.Size = New System.Drawing.Size(931, 113)
        Me.GroupBox_Rennabwicklung.TabIndex = 33
        Me.GroupBox_Rennabwicklung.TabStop = False
        Me.GroupBox_Rennabwicklung.Text = "Rennabwicklung"
        '
        'TextBox_UnterstuetzungDerJury
        '
        Me.TextBox_UnterstuetzungDerJury.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_UnterstuetzungDerJury.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_UnterstuetzungDerJury.Location = New System.Drawing.Point(215, 85)
        Me.TextBox_UnterstuetzungDerJury.Name = "TextBox_UnterstuetzungDerJury"
        Me.TextBox_UnterstuetzungDerJury.Size = New System.Drawing.Size(711, 20)
        Me.TextBox_UnterstuetzungDerJury.TabIndex = 65
        '
        'TextBox_SanktionenGegenLaeufer
        '
        Me.TextBox_SanktionenGegenLaeufer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_SanktionenGegenLaeufer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SanktionenGegenLaeufer.Location = New System.Drawing.Point(215, 65)
        Me.TextBox_SanktionenGegenLaeufer.Name = "TextBox_SanktionenGegenLaeufer"
        Me.TextBox_SanktionenGegenLaeufer.Size = New System.Drawing.Size(711, 20)
        Me.TextBox_SanktionenGegenLaeufer.TabIndex = 64
        '
        'TextBox_Proteste
        '
        Me.TextBox_Proteste.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Proteste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Proteste.Location = New System.Drawing.Point(215, 45)
        Me.TextBox_Proteste.Name = "TextBox_Proteste"
        Me.TextBox_Proteste.Size = New System.Drawing.Size(711, 20)
        Me.TextBox_Proteste.TabIndex = 63
        '
        'TextBox_WitterungUndSicht
        '
        Me.TextBox_WitterungUndSicht.BackColor = System.Drawing.Color.White
        Me.TextBox_WitterungUndSicht.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WitterungUndSicht.Location = New System.Drawing.Point(215, 25)
        Me.TextBox_WitterungUndSicht.Name = "TextBox_WitterungUndSicht"
        Me.TextBox_WitterungUndSicht.Size = New System.Drawing.Size(711, 20)
        Me.TextBox_WitterungUndSicht.TabIndex = 62
        '
        'Label_UnterstuetzungDerJury
        '
        Me.Label_UnterstuetzungDerJury.AutoSize = True
        Me.Label_UnterstuetzungDerJury.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_UnterstuetzungDerJury.Location = New System.Drawing.Point(6, 88)
        Me.Label_UnterstuetzungDerJury.Name = "Label_UnterstuetzungDerJury"
        Me.Label_UnterstuetzungDerJury.Size = New System.Drawing.Size(200, 13)
        Me.Label_UnterstuetzungDerJury.TabIndex = 72
        Me.Label_UnterstuetzungDerJury.Text = "Unterstützung der Jury durch Organisator"
        '
        'Label_SanktionenGegenLaeufer
        '
        Me.Label_SanktionenGegenLaeufer.AutoSize = True
        Me.Label_SanktionenGegenLaeufer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SanktionenGegenLaeufer.Location = New System.Drawing.Point(6, 68)
        Me.Label_SanktionenGegenLaeufer.Name = "Label_SanktionenGegenLaeufer"
        Me.Label_SanktionenGegenLaeufer.Size = New System.Drawing.Size(158, 13)
        Me.Label_SanktionenGegenLaeufer.TabIndex = 71
        Me.Label_SanktionenGegenLaeufer.Text = "Sanktionen gegen Wettkämpfer"
        '
        'Label_Proteste
        '
        Me.Label_Proteste.AutoSize = True
        Me.Label_Proteste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Proteste.Location = New System.Drawing.Point(6, 48)
        Me.Label_Proteste.Name = "Label_Proteste"
        Me.Label_Proteste.Size = New System.Drawing.Size(46, 13)
        Me.Label_Proteste.TabIndex = 70
        Me.Label_Proteste.Text = "Proteste"
        '
        'Label_WitterungUndSicht
        '
        Me.Label_WitterungUndSicht.AutoSize = True
        Me.Label_WitterungUndSicht.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WitterungUndSicht.Location = New System.Drawing.Point(6, 28)
        Me.Label_WitterungUndSicht.Name = "Label_WitterungUndSicht"
        Me.Label_WitterungUndSicht.Size = New System.Drawing.Size(101, 13)
        Me.Label_WitterungUndSicht.TabIndex = 69
        Me.Label_WitterungUndSicht.Text = "Witterung und Sicht"
        '
        'GroupBox_Bemerkungen
        '
        Me.GroupBox_Bemerkungen.Controls.Add(Me.TextBox_Bemerkung3)
        Me.GroupBox_Bemerkungen.Controls.Add(Me.TextBox_Bemerkung2)
        Me.GroupBox_Bemerkungen.Controls.Add(Me.TextBox_Bemerkung1)
        Me.GroupBox_Bemerkungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Bemerkungen.Location = New System.Drawing.Point(15, 1045)
        Me.GroupBox_Bemerkungen.Name = "GroupBox_Bemerkungen"
        Me.GroupBox_Bemerkungen.Size = New System.Drawing.Size(931, 93)
        Me.GroupBox_Bemerkungen.TabIndex = 34
        Me.GroupBox_Bemerkungen.TabStop = False
        Me.GroupBox_Bemerkungen.Text = "Bemerkungen"
        '
        'TextBox_Bemerkung3
        '
        Me.TextBox_Bemerkung3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Bemerkung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Bemerkung3.Location = New System.Drawing.Point(9, 65)
        Me.TextBox_Bemerkung3.Name = "TextBox_Bemerkung3"
        Me.TextBox_Bemerkung3.Size = New System.Drawing.Size(917, 20)
        Me.TextBox_Bemerkung3.TabIndex = 68
        '
        'TextBox_Bemerkung2
        '
        Me.TextBox_Bemerkung2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Bemerkung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Bemerkung2.Location = New System.Drawing.Point(9, 45)
        Me.TextBox_Bemerkung2.Name = "TextBox_Bemerkung2"
        Me.TextBox_Bemerkung2.Size = New System.Drawing.Size(917, 20)
        Me.TextBox_Bemerkung2.TabIndex = 67
        '
        'TextBox_Bemerkung1
        '
        Me.TextBox_Bemerkung1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Bemerkung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Bemerkung1.Location = New System.Drawing.Point(9, 25)
        Me.TextBox_Bemerkung1.Name = "TextBox_Bemerkung1"
        Me.TextBox_Bemerkung1.Size = New System.Drawing.Size(917, 20)
        Me.TextBox_Bemerkung1.TabIndex = 66
        '
        'GroupBox_Aussteller
        '
        Me.GroupBox_Aussteller.Controls.Add(Me.Button_SchiedsrichterberichtAnzeigen)
        Me.GroupBox_Aussteller.Controls.Add(Me.TextBox_AusstellerEmail)
        Me.GroupBox_Aussteller.Controls.Add(Me.TextBox_AusstellerTelefon)
        Me.GroupBox_Aussteller.Controls.Add(Me.TextBox_AusstellerName)
        Me.GroupBox_Aussteller.Controls.Add(Me.Label_AusstellerEmail)
        Me.GroupBox_Aussteller.Controls.Add(Me.Label_AusstellerTelefon)
        Me.GroupBox_Aussteller.Controls.Add(Me.Label_AusstellerName)
        Me.GroupBox_Aussteller.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Aussteller.Location = New System.Drawing.Point(15, 1144)
        Me.GroupBox_Aussteller.Name = "GroupBox_Aussteller"
        Me.GroupBox_Aussteller.Size = New System.Drawing.Size(931, 91)
        Me.GroupBox_Aussteller.TabIndex = 35
        Me.GroupBox_Aussteller.TabStop = False
        Me.GroupBox_Aussteller.Text = "Aussteller"
        '
        'Button_SchiedsrichterberichtAnzeigen
        '
        Me.Button_SchiedsrichterberichtAnzeigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SchiedsrichterberichtAnzeigen.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_SchiedsrichterberichtAnzeigen.Location = New System.Drawing.Point(676, 57)
        Me.Button_SchiedsrichterberichtAnzeigen.Name = "Button_SchiedsrichterberichtAnzeigen"
        Me.Button_SchiedsrichterberichtAnzeigen.Size = New System.Drawing.Size(250, 23)
        Me.Button_SchiedsrichterberichtAnzeigen.TabIndex = 73
        Me.Button_SchiedsrichterberichtAnzeigen.Text = "Schiedsrichterbericht anzeigen"
        Me.Button_SchiedsrichterberichtAnzeigen.UseVisualStyleBackColor = True
        '
        'TextBox_AusstellerEmail
        '
        Me.TextBox_AusstellerEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_AusstellerEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_AusstellerEmail.Location = New System.Drawing.Point(676, 18)
        Me.TextBox_AusstellerEmail.Name = "TextBox_AusstellerEmail"
        Me.TextBox_AusstellerEmail.Size = New System.Drawing.Size(250, 20)
        Me.TextBox_AusstellerEmail.TabIndex = 71
        '
        'TextBox_AusstellerTelefon
        '
        Me.TextBox_AusstellerTelefon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_AusstellerTelefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_AusstellerTelefon.Location = New System.Drawing.Point(433, 22)
        Me.TextBox_AusstellerTelefon.Name = "TextBox_AusstellerTelefon"
        Me.TextBox_AusstellerTelefon.Size = New System.Drawing.Size(149, 20)
        Me.TextBox_AusstellerTelefon.TabIndex = 70
        '
        'TextBox_AusstellerName
        '
        Me.TextBox_AusstellerName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_AusstellerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_AusstellerName.Location = New System.Drawing.Point(112, 22)
        Me.TextBox_AusstellerName.Name = "TextBox_AusstellerName"
        Me.TextBox_AusstellerName.Size = New System.Drawing.Size(149, 20)
        Me.TextBox_AusstellerName.TabIndex = 69
        '
        'Label_AusstellerEmail
        '
        Me.Label_AusstellerEmail.AutoSize = True
        Me.Label_AusstellerEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AusstellerEmail.Location = New System.Drawing.Point(618, 25)
        Me.Label_AusstellerEmail.Name = "Label_AusstellerEmail"
        Me.Label_AusstellerEmail.Size = New System.Drawing.Size(32, 13)
        Me.Label_AusstellerEmail.TabIndex = 72
        Me.Label_AusstellerEmail.Text = "Email"
        '
        'Label_AusstellerTelefon
        '
        Me.Label_AusstellerTelefon.AutoSize = True
        Me.Label_AusstellerTelefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AusstellerTelefon.Location = New System.Drawing.Point(368, 25)
        Me.Label_AusstellerTelefon.Name = "Label_AusstellerTelefon"
        Me.Label_AusstellerTelefon.Size = New System.Drawing.Size(43, 13)
        Me.Label_AusstellerTelefon.TabIndex = 71
        Me.Label_AusstellerTelefon.Text = "Telefon"
        '
        'Label_AusstellerName
        '
        Me.Label_AusstellerName.AutoSize = True
        Me.Label_AusstellerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AusstellerName.Location = New System.Drawing.Point(6, 28)
        Me.Label_AusstellerName.Name = "Label_AusstellerName"
        Me.Label_AusstellerName.Size = New System.Drawing.Size(35, 13)
        Me.Label_AusstellerName.TabIndex = 70
        Me.Label_AusstellerName.Text = "Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Die "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(47, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "weiss"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(86, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(517, 13)
        Me.Label5.TabIndex = 74
        Me.Label5.Text = "hinterlegten Felder werden beim Import der Resultate automatisch vorbelegt, könne" & _
            "n aber verändert werden."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(47, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "gelb"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "Die "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(88, 66)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(476, 13)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "hinterlegten Felder sollten in jedem Fall ergänzt werden. Diese Werte werden daue" & _
            "rhaft gespeichert."
        '
        'DSVAlpin_Schiedsrichterbericht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(972, 745)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox_Aussteller)
        Me.Controls.Add(Me.GroupBox_Bemerkungen)
        Me.Controls.Add(Me.GroupBox_Rennabwicklung)
        Me.Controls.Add(Me.GroupBox_Sicherheit)
        Me.Controls.Add(Me.GroupBox_Rennstrecke)
        Me.Controls.Add(Me.GroupBox_Zeitmessung)
        Me.Controls.Add(Me.GroupBox_Organisation)
        Me.Controls.Add(Me.GroupBox_Kampfgericht)
        Me.Controls.Add(Me.GroupBox_Kopfdaten)
        Me.Controls.Add(Me.Label_AlpinerSchiedsrichterbericht)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DSVAlpin_Schiedsrichterbericht"
        Me.Padding = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.Text = "Schiedsrichterbericht"
        Me.GroupBox_Kopfdaten.ResumeLayout(False)
        Me.GroupBox_Kopfdaten.PerformLayout()
        Me.GroupBox_Kampfgericht.ResumeLayout(False)
        Me.GroupBox_Kampfgericht.PerformLayout()
        Me.GroupBox_Organisation.ResumeLayout(False)
        Me.GroupBox_Organisation.PerformLayout()
        Me.GroupBox_Zeitmessung.ResumeLayout(False)
        Me.GroupBox_Zeitmessung.PerformLayout()
        Me.GroupBox_Rennstrecke.ResumeLayout(False)
        Me.GroupBox_Rennstrecke.PerformLayout()
        Me.GroupBox_Sicherheit.ResumeLayout(False)
        Me.GroupBox_Sicherheit.PerformLayout()
        Me.GroupBox_Rennabwicklung.ResumeLayout(False)
        Me.GroupBox_Rennabwicklung.PerformLayout()
        Me.GroupBox_Bemerkungen.ResumeLayout(False)
        Me.GroupBox_Bemerkungen.PerformLayout()
        Me.GroupBox_Aussteller.ResumeLayout(False)
        Me.GroupBox_Aussteller.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
