<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hauptmenue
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem_Stammdaten = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Stammdaten_Importieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Stammdaten_Importieren_DSVPunkteliste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_BewerbOeffnen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_BewerbSchliessen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_BewerbstypAendern = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_ResultateImportieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_Penaltybericht = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Info = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenDSVAlpin = New System.Windows.Forms.OpenFileDialog()
        Me.OpenLSV = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Stammdaten, Me.ToolStripMenuItem_DSVAlpin, Me.ToolStripMenuItem_Info})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1321, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem_Stammdaten
        '
        Me.ToolStripMenuItem_Stammdaten.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Stammdaten_Importieren})
        Me.ToolStripMenuItem_Stammdaten.Name = "ToolStripMenuItem_Stammdaten"
        Me.ToolStripMenuItem_Stammdaten.Size = New System.Drawing.Size(79, 20)
        Me.ToolStripMenuItem_Stammdaten.Text = "Stammdaten"
        '
        'ToolStripMenuItem_Stammdaten_Importieren
        '
        Me.ToolStripMenuItem_Stammdaten_Importieren.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Stammdaten_Importieren_DSVPunkteliste})
        Me.ToolStripMenuItem_Stammdaten_Importieren.Name = "ToolStripMenuItem_Stammdaten_Importieren"
        Me.ToolStripMenuItem_Stammdaten_Importieren.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem_Stammdaten_Importieren.Text = "Importieren"
        '
        'ToolStripMenuItem_Stammdaten_Importieren_DSVPunkteliste
        '
        Me.ToolStripMenuItem_Stammdaten_Importieren_DSVPunkteliste.Name = "ToolStripMenuItem_Stammdaten_Importieren_DSVPunkteliste"
        Me.ToolStripMenuItem_Stammdaten_Importieren_DSVPunkteliste.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem_Stammdaten_Importieren_DSVPunkteliste.Text = "DSV-Punkteliste ..."
        '
        'ToolStripMenuItem_DSVAlpin
        '
        Me.ToolStripMenuItem_DSVAlpin.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_DSVAlpin_BewerbOeffnen, Me.ToolStripMenuItem_DSVAlpin_BewerbSchliessen, Me.ToolStripMenuItem_DSVAlpin_BewerbstypAendern, Me.ToolStripMenuItem_DSVAlpin_ResultateImportieren, Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten, Me.ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht, Me.ToolStripMenuItem_DSVAlpin_Penaltybericht, Me.ToolStripMenuItem_DSVAlpin_LiveTiming})
        Me.ToolStripMenuItem_DSVAlpin.Name = "ToolStripMenuItem_DSVAlpin"
        Me.ToolStripMenuItem_DSVAlpin.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem_DSVAlpin.Text = "DSVAlpin"
        '
        'ToolStripMenuItem_DSVAlpin_BewerbOeffnen
        '
        Me.ToolStripMenuItem_DSVAlpin_BewerbOeffnen.Name = "ToolStripMenuItem_DSVAlpin_BewerbOeffnen"
        Me.ToolStripMenuItem_DSVAlpin_BewerbOeffnen.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem_DSVAlpin_BewerbOeffnen.Text = "Bewerb Öffnen"
        '
        'ToolStripMenuItem_DSVAlpin_BewerbSchliessen
        '
        Me.ToolStripMenuItem_DSVAlpin_BewerbSchliessen.Name = "ToolStripMenuItem_DSVAlpin_BewerbSchliessen"
        Me.ToolStripMenuItem_DSVAlpin_BewerbSchliessen.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem_DSVAlpin_BewerbSchliessen.Text = "Bewerb Schliessen"
        '
        'ToolStripMenuItem_DSVAlpin_BewerbstypAendern
        '
        Me.ToolStripMenuItem_DSVAlpin_BewerbstypAendern.Name = "ToolStripMenuItem_DSVAlpin_BewerbstypAendern"
        Me.ToolStripMenuItem_DSVAlpin_BewerbstypAendern.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem_DSVAlpin_BewerbstypAendern.Text = "Bewerbstyp ändern"
        '
        'ToolStripMenuItem_DSVAlpin_ResultateImportieren
        '
        Me.ToolStripMenuItem_DSVAlpin_ResultateImportieren.Name = "ToolStripMenuItem_DSVAlpin_ResultateImportieren"
        Me.ToolStripMenuItem_DSVAlpin_ResultateImportieren.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem_DSVAlpin_ResultateImportieren.Text = "Resultate importieren"
        '
        'ToolStripMenuItem_DSVAlpin_Ergebnislisten
        '
        Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung})
        Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten.Name = "ToolStripMenuItem_DSVAlpin_Ergebnislisten"
        Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten.Text = "Ergebnislisten"
        '
        'ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung
        '
        Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung.Name = "ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung"
        Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung.Text = "Punktewertung"
        '
        'ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht
        '
        Me.ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht.Name = "ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht"
        Me.ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht.Text = "Schiedsrichterbericht"
        '
        'ToolStripMenuItem_DSVAlpin_Penaltybericht
        '
        Me.ToolStripMenuItem_DSVAlpin_Penaltybericht.Name = "ToolStripMenuItem_DSVAlpin_Penaltybericht"
        Me.ToolStripMenuItem_DSVAlpin_Penaltybericht.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem_DSVAlpin_Penaltybericht.Text = "Penalty-Regel"
        '
        'ToolStripMenuItem_DSVAlpin_LiveTiming
        '
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming, Me.ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen})
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming.Name = "ToolStripMenuItem_DSVAlpin_LiveTiming"
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming.Text = "LiveTiming"
        '
        'ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming
        '
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming.Name = "ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming"
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming.Text = "LiveTiming"
        '
        'ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen
        '
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen.Name = "ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen"
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen.Text = "DSVAlpin befüllen"
        '
        'ToolStripMenuItem_Info
        '
        Me.ToolStripMenuItem_Info.Name = "ToolStripMenuItem_Info"
        Me.ToolStripMenuItem_Info.Size = New System.Drawing.Size(39, 20)
        Me.ToolStripMenuItem_Info.Text = "Info"
        '
        'OpenDSVAlpin
        '
        Me.OpenDSVAlpin.DereferenceLinks = False
        Me.OpenDSVAlpin.Filter = "DSVAlpin Bewerbsdatei (*.mdb)|*.mdb"
        Me.OpenDSVAlpin.Title = "DSVAlpin Bewerbsdatei öffnen"
        '
        'OpenLSV
        '
        Me.OpenLSV.DereferenceLinks = False
        Me.OpenLSV.Filter = "Punkteliste (*.txt)|*.txt"
        Me.OpenLSV.Title = "DSV-Punkteliste importieren"
        '
        'Hauptmenue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1321, 678)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Hauptmenue"
        Me.Text = "DRALEVIK"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem_DSVAlpin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_BewerbOeffnen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_BewerbSchliessen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_BewerbstypAendern As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_Ergebnislisten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_ResultateImportieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_Ergebnislisten_Punktewertung As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Info As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Stammdaten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenDSVAlpin As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenLSV As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripMenuItem_Stammdaten_Importieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Stammdaten_Importieren_DSVPunkteliste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_Schiedsrichterbericht As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_Penaltybericht As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_LiveTiming As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_LiveTiming_LifeTiming As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_DSVAlpin_LiveTiming_DSVAlpinBefuellen As System.Windows.Forms.ToolStripMenuItem

End Class
