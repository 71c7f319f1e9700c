<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hauptmenue_Bewerbsdatei
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox_Bewerbsdatei = New System.Windows.Forms.GroupBox()
        Me.GroupBox_DSVAlpin = New System.Windows.Forms.GroupBox()
        Me.Label_DSVAlpin_Saison = New System.Windows.Forms.Label()
        Me.TextBox_DSVAlpinSaison = New System.Windows.Forms.TextBox()
        Me.TextBox_DSVAlpinAusrichter = New System.Windows.Forms.TextBox()
        Me.Label_DSVAlpin_Ausrichter = New System.Windows.Forms.Label()
        Me.TextBox_DSVAlpinOrt = New System.Windows.Forms.TextBox()
        Me.Label_DSVAlpin_Ort = New System.Windows.Forms.Label()
        Me.TextBox_DSVAlpinBewerbsbezeichnung = New System.Windows.Forms.TextBox()
        Me.Label_DSVAlpin_Bewerbsbezeichnung = New System.Windows.Forms.Label()
        Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge = New System.Windows.Forms.TextBox()
        Me.TextBox_DSVAlpinDisziplinName = New System.Windows.Forms.TextBox()
        Me.TextBox_DSVAlpinDisziplinBewerbsnummer = New System.Windows.Forms.TextBox()
        Me.TextBox_DSVAlpinBewerbstypname = New System.Windows.Forms.TextBox()
        Me.TextBox_DSVAlpinBewerbsname = New System.Windows.Forms.TextBox()
        Me.Label_DSVAlpin_Disziplin = New System.Windows.Forms.Label()
        Me.Label_DSVAlpin_Bewerbsnummer = New System.Windows.Forms.Label()
        Me.Label_DSVAlpin_AnzahlDurchgaenge = New System.Windows.Forms.Label()
        Me.Label_DSVAlpin_Bewerbstypname = New System.Windows.Forms.Label()
        Me.Label_DSVAlpin_Bewerbsname = New System.Windows.Forms.Label()
        Me.TextBox_BewerbsdateiTyp = New System.Windows.Forms.TextBox()
        Me.Textbox_BewerbsdateiPfad = New System.Windows.Forms.TextBox()
        Me.Label_BewerbsdateiTyp = New System.Windows.Forms.Label()
        Me.Label_BewerbsdateiPfad = New System.Windows.Forms.Label()
        Me.GroupBox_Bewerbsdatei.SuspendLayout()
        Me.GroupBox_DSVAlpin.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Bewerbsdatei
        '
        Me.GroupBox_Bewerbsdatei.Controls.Add(Me.GroupBox_DSVAlpin)
        Me.GroupBox_Bewerbsdatei.Controls.Add(Me.TextBox_BewerbsdateiTyp)
        Me.GroupBox_Bewerbsdatei.Controls.Add(Me.Textbox_BewerbsdateiPfad)
        Me.GroupBox_Bewerbsdatei.Controls.Add(Me.Label_BewerbsdateiTyp)
        Me.GroupBox_Bewerbsdatei.Controls.Add(Me.Label_BewerbsdateiPfad)
        Me.GroupBox_Bewerbsdatei.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Bewerbsdatei.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_Bewerbsdatei.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox_Bewerbsdatei.Name = "GroupBox_Bewerbsdatei"
        Me.GroupBox_Bewerbsdatei.Size = New System.Drawing.Size(610, 380)
        Me.GroupBox_Bewerbsdatei.TabIndex = 11
        Me.GroupBox_Bewerbsdatei.TabStop = False
        Me.GroupBox_Bewerbsdatei.Text = "Bewerbsdatei"
        '
        'GroupBox_DSVAlpin
        '
        Me.GroupBox_DSVAlpin.Controls.Add(Me.Label_DSVAlpin_Saison)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.TextBox_DSVAlpinSaison)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.TextBox_DSVAlpinAusrichter)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.Label_DSVAlpin_Ausrichter)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.TextBox_DSVAlpinOrt)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.Label_DSVAlpin_Ort)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.TextBox_DSVAlpinBewerbsbezeichnung)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.Label_DSVAlpin_Bewerbsbezeichnung)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.TextBox_DSVAlpinDisziplinName)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.TextBox_DSVAlpinDisziplinBewerbsnummer)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.TextBox_DSVAlpinBewerbstypname)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.TextBox_DSVAlpinBewerbsname)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.Label_DSVAlpin_Disziplin)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.Label_DSVAlpin_Bewerbsnummer)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.Label_DSVAlpin_AnzahlDurchgaenge)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.Label_DSVAlpin_Bewerbstypname)
        Me.GroupBox_DSVAlpin.Controls.Add(Me.Label_DSVAlpin_Bewerbsname)
        Me.GroupBox_DSVAlpin.Location = New System.Drawing.Point(13, 85)
        Me.GroupBox_DSVAlpin.Name = "GroupBox_DSVAlpin"
        Me.GroupBox_DSVAlpin.Size = New System.Drawing.Size(587, 279)
        Me.GroupBox_DSVAlpin.TabIndex = 14
        Me.GroupBox_DSVAlpin.TabStop = False
        Me.GroupBox_DSVAlpin.Text = "DSVAlpin"
        '
        'Label_DSVAlpin_Saison
        '
        Me.Label_DSVAlpin_Saison.AutoSize = True
        Me.Label_DSVAlpin_Saison.Location = New System.Drawing.Point(10, 125)
        Me.Label_DSVAlpin_Saison.Name = "Label_DSVAlpin_Saison"
        Me.Label_DSVAlpin_Saison.Size = New System.Drawing.Size(45, 13)
        Me.Label_DSVAlpin_Saison.TabIndex = 22
        Me.Label_DSVAlpin_Saison.Text = "Saison :"
        '
        'TextBox_DSVAlpinSaison
        '
        Me.TextBox_DSVAlpinSaison.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_DSVAlpinSaison.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_DSVAlpinSaison.Location = New System.Drawing.Point(187, 123)
        Me.TextBox_DSVAlpinSaison.Name = "TextBox_DSVAlpinSaison"
        Me.TextBox_DSVAlpinSaison.ReadOnly = True
        Me.TextBox_DSVAlpinSaison.Size = New System.Drawing.Size(383, 20)
        Me.TextBox_DSVAlpinSaison.TabIndex = 21
        '
        'TextBox_DSVAlpinAusrichter
        '
        Me.TextBox_DSVAlpinAusrichter.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_DSVAlpinAusrichter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_DSVAlpinAusrichter.Location = New System.Drawing.Point(187, 98)
        Me.TextBox_DSVAlpinAusrichter.Name = "TextBox_DSVAlpinAusrichter"
        Me.TextBox_DSVAlpinAusrichter.ReadOnly = True
        Me.TextBox_DSVAlpinAusrichter.Size = New System.Drawing.Size(383, 20)
        Me.TextBox_DSVAlpinAusrichter.TabIndex = 20
        '
        'Label_DSVAlpin_Ausrichter
        '
        Me.Label_DSVAlpin_Ausrichter.AutoSize = True
        Me.Label_DSVAlpin_Ausrichter.Location = New System.Drawing.Point(10, 100)
        Me.Label_DSVAlpin_Ausrichter.Name = "Label_DSVAlpin_Ausrichter"
        Me.Label_DSVAlpin_Ausrichter.Size = New System.Drawing.Size(60, 13)
        Me.Label_DSVAlpin_Ausrichter.TabIndex = 19
        Me.Label_DSVAlpin_Ausrichter.Text = "Ausrichter :"
        '
        'TextBox_DSVAlpinOrt
        '
        Me.TextBox_DSVAlpinOrt.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_DSVAlpinOrt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_DSVAlpinOrt.Location = New System.Drawing.Point(187, 73)
        Me.TextBox_DSVAlpinOrt.Name = "TextBox_DSVAlpinOrt"
        Me.TextBox_DSVAlpinOrt.ReadOnly = True
        Me.TextBox_DSVAlpinOrt.Size = New System.Drawing.Size(383, 20)
        Me.TextBox_DSVAlpinOrt.TabIndex = 5
        '
        'Label_DSVAlpin_Ort
        '
        Me.Label_DSVAlpin_Ort.AutoSize = True
        Me.Label_DSVAlpin_Ort.Location = New System.Drawing.Point(10, 75)
        Me.Label_DSVAlpin_Ort.Name = "Label_DSVAlpin_Ort"
        Me.Label_DSVAlpin_Ort.Size = New System.Drawing.Size(27, 13)
        Me.Label_DSVAlpin_Ort.TabIndex = 18
        Me.Label_DSVAlpin_Ort.Text = "Ort :"
        '
        'TextBox_DSVAlpinBewerbsbezeichnung
        '
        Me.TextBox_DSVAlpinBewerbsbezeichnung.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_DSVAlpinBewerbsbezeichnung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_DSVAlpinBewerbsbezeichnung.Location = New System.Drawing.Point(187, 188)
        Me.TextBox_DSVAlpinBewerbsbezeichnung.Name = "TextBox_DSVAlpinBewerbsbezeichnung"
        Me.TextBox_DSVAlpinBewerbsbezeichnung.ReadOnly = True
        Me.TextBox_DSVAlpinBewerbsbezeichnung.Size = New System.Drawing.Size(383, 20)
        Me.TextBox_DSVAlpinBewerbsbezeichnung.TabIndex = 7
        '
        'Label_DSVAlpin_Bewerbsbezeichnung
        '
        Me.Label_DSVAlpin_Bewerbsbezeichnung.AutoSize = True
        Me.Label_DSVAlpin_Bewerbsbezeichnung.Location = New System.Drawing.Point(10, 190)
        Me.Label_DSVAlpin_Bewerbsbezeichnung.Name = "Label_DSVAlpin_Bewerbsbezeichnung"
        Me.Label_DSVAlpin_Bewerbsbezeichnung.Size = New System.Drawing.Size(115, 13)
        Me.Label_DSVAlpin_Bewerbsbezeichnung.TabIndex = 16
        Me.Label_DSVAlpin_Bewerbsbezeichnung.Text = "Bewerbsbezeichnung :"
        '
        'TextBox_DSVAlpinDisziplinAnzahlDurchgaenge
        '
        Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge.Location = New System.Drawing.Point(187, 238)
        Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge.Name = "TextBox_DSVAlpinDisziplinAnzahlDurchgaenge"
        Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge.ReadOnly = True
        Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge.Size = New System.Drawing.Size(47, 20)
        Me.TextBox_DSVAlpinDisziplinAnzahlDurchgaenge.TabIndex = 9
        '
        'TextBox_DSVAlpinDisziplinName
        '
        Me.TextBox_DSVAlpinDisziplinName.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_DSVAlpinDisziplinName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_DSVAlpinDisziplinName.Location = New System.Drawing.Point(187, 213)
        Me.TextBox_DSVAlpinDisziplinName.Name = "TextBox_DSVAlpinDisziplinName"
        Me.TextBox_DSVAlpinDisziplinName.ReadOnly = True
        Me.TextBox_DSVAlpinDisziplinName.Size = New System.Drawing.Size(383, 20)
        Me.TextBox_DSVAlpinDisziplinName.TabIndex = 8
        '
        'TextBox_DSVAlpinDisziplinBewerbsnummer
        '
        Me.TextBox_DSVAlpinDisziplinBewerbsnummer.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_DSVAlpinDisziplinBewerbsnummer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_DSVAlpinDisziplinBewerbsnummer.Location = New System.Drawing.Point(187, 163)
        Me.TextBox_DSVAlpinDisziplinBewerbsnummer.Name = "TextBox_DSVAlpinDisziplinBewerbsnummer"
        Me.TextBox_DSVAlpinDisziplinBewerbsnummer.ReadOnly = True
        Me.TextBox_DSVAlpinDisziplinBewerbsnummer.Size = New System.Drawing.Size(383, 20)
        Me.TextBox_DSVAlpinDisziplinBewerbsnummer.TabIndex = 6
        '
        'TextBox_DSVAlpinBewerbstypname
        '
        Me.TextBox_DSVAlpinBewerbstypname.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_DSVAlpinBewerbstypname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_DSVAlpinBewerbstypname.Location = New System.Drawing.Point(187, 48)
        Me.TextBox_DSVAlpinBewerbstypname.Name = "TextBox_DSVAlpinBewerbstypname"
        Me.TextBox_DSVAlpinBewerbstypname.ReadOnly = True
        Me.TextBox_DSVAlpinBewerbstypname.Size = New System.Drawing.Size(383, 20)
        Me.TextBox_DSVAlpinBewerbstypname.TabIndex = 4
        '
        'TextBox_DSVAlpinBewerbsname
        '
        Me.TextBox_DSVAlpinBewerbsname.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_DSVAlpinBewerbsname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_DSVAlpinBewerbsname.Location = New System.Drawing.Point(187, 23)
        Me.TextBox_DSVAlpinBewerbsname.Name = "TextBox_DSVAlpinBewerbsname"
        Me.TextBox_DSVAlpinBewerbsname.ReadOnly = True
        Me.TextBox_DSVAlpinBewerbsname.Size = New System.Drawing.Size(383, 20)
        Me.TextBox_DSVAlpinBewerbsname.TabIndex = 3
        '
        'Label_DSVAlpin_Disziplin
        '
        Me.Label_DSVAlpin_Disziplin.AutoSize = True
        Me.Label_DSVAlpin_Disziplin.Location = New System.Drawing.Point(10, 215)
        Me.Label_DSVAlpin_Disziplin.Name = "Label_DSVAlpin_Disziplin"
        Me.Label_DSVAlpin_Disziplin.Size = New System.Drawing.Size(51, 13)
        Me.Label_DSVAlpin_Disziplin.TabIndex = 7
        Me.Label_DSVAlpin_Disziplin.Text = "Disziplin :"
        '
        'Label_DSVAlpin_Bewerbsnummer
        '
        Me.Label_DSVAlpin_Bewerbsnummer.AutoSize = True
        Me.Label_DSVAlpin_Bewerbsnummer.Location = New System.Drawing.Point(10, 165)
        Me.Label_DSVAlpin_Bewerbsnummer.Name = "Label_DSVAlpin_Bewerbsnummer"
        Me.Label_DSVAlpin_Bewerbsnummer.Size = New System.Drawing.Size(91, 13)
        Me.Label_DSVAlpin_Bewerbsnummer.TabIndex = 6
        Me.Label_DSVAlpin_Bewerbsnummer.Text = "Bewerbsnummer :"
        '
        'Label_DSVAlpin_AnzahlDurchgaenge
        '
        Me.Label_DSVAlpin_AnzahlDurchgaenge.AutoSize = True
        Me.Label_DSVAlpin_AnzahlDurchgaenge.Location = New System.Drawing.Point(10, 240)
        Me.Label_DSVAlpin_AnzahlDurchgaenge.Name = "Label_DSVAlpin_AnzahlDurchgaenge"
        Me.Label_DSVAlpin_AnzahlDurchgaenge.Size = New System.Drawing.Size(125, 13)
        Me.Label_DSVAlpin_AnzahlDurchgaenge.TabIndex = 5
        Me.Label_DSVAlpin_AnzahlDurchgaenge.Text = "Anzahl der Durchgänge :"
        '
        'Label_DSVAlpin_Bewerbstypname
        '
        Me.Label_DSVAlpin_Bewerbstypname.AutoSize = True
        Me.Label_DSVAlpin_Bewerbstypname.Location = New System.Drawing.Point(10, 50)
        Me.Label_DSVAlpin_Bewerbstypname.Name = "Label_DSVAlpin_Bewerbstypname"
        Me.Label_DSVAlpin_Bewerbstypname.Size = New System.Drawing.Size(71, 13)
        Me.Label_DSVAlpin_Bewerbstypname.TabIndex = 4
        Me.Label_DSVAlpin_Bewerbstypname.Text = "Bewerbstyp : "
        '
        'Label_DSVAlpin_Bewerbsname
        '
        Me.Label_DSVAlpin_Bewerbsname.AutoSize = True
        Me.Label_DSVAlpin_Bewerbsname.Location = New System.Drawing.Point(10, 25)
        Me.Label_DSVAlpin_Bewerbsname.Name = "Label_DSVAlpin_Bewerbsname"
        Me.Label_DSVAlpin_Bewerbsname.Size = New System.Drawing.Size(83, 13)
        Me.Label_DSVAlpin_Bewerbsname.TabIndex = 3
        Me.Label_DSVAlpin_Bewerbsname.Text = "Bewerbsname : "
        '
        'TextBox_BewerbsdateiTyp
        '
        Me.TextBox_BewerbsdateiTyp.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_BewerbsdateiTyp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_BewerbsdateiTyp.Location = New System.Drawing.Point(200, 53)
        Me.TextBox_BewerbsdateiTyp.Name = "TextBox_BewerbsdateiTyp"
        Me.TextBox_BewerbsdateiTyp.ReadOnly = True
        Me.TextBox_BewerbsdateiTyp.Size = New System.Drawing.Size(400, 20)
        Me.TextBox_BewerbsdateiTyp.TabIndex = 2
        '
        'Textbox_BewerbsdateiPfad
        '
        Me.Textbox_BewerbsdateiPfad.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Textbox_BewerbsdateiPfad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Textbox_BewerbsdateiPfad.Location = New System.Drawing.Point(200, 28)
        Me.Textbox_BewerbsdateiPfad.Name = "Textbox_BewerbsdateiPfad"
        Me.Textbox_BewerbsdateiPfad.ReadOnly = True
        Me.Textbox_BewerbsdateiPfad.Size = New System.Drawing.Size(400, 20)
        Me.Textbox_BewerbsdateiPfad.TabIndex = 1
        '
        'Label_BewerbsdateiTyp
        '
        Me.Label_BewerbsdateiTyp.AutoSize = True
        Me.Label_BewerbsdateiTyp.Location = New System.Drawing.Point(10, 55)
        Me.Label_BewerbsdateiTyp.Name = "Label_BewerbsdateiTyp"
        Me.Label_BewerbsdateiTyp.Size = New System.Drawing.Size(170, 13)
        Me.Label_BewerbsdateiTyp.TabIndex = 11
        Me.Label_BewerbsdateiTyp.Text = "Typ der geöffneten Bewerbsdatei: "
        '
        'Label_BewerbsdateiPfad
        '
        Me.Label_BewerbsdateiPfad.AutoSize = True
        Me.Label_BewerbsdateiPfad.Location = New System.Drawing.Point(10, 30)
        Me.Label_BewerbsdateiPfad.Name = "Label_BewerbsdateiPfad"
        Me.Label_BewerbsdateiPfad.Size = New System.Drawing.Size(174, 13)
        Me.Label_BewerbsdateiPfad.TabIndex = 10
        Me.Label_BewerbsdateiPfad.Text = "Pfad der geöffneten Bewerbsdatei: "
        '
        'Hauptmenue_Bewerbsdatei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(610, 380)
        Me.Controls.Add(Me.GroupBox_Bewerbsdatei)
        Me.Enabled = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Hauptmenue_Bewerbsdatei"
        Me.Text = "Hauptmenue_Bewerbsdatei"
        Me.GroupBox_Bewerbsdatei.ResumeLayout(False)
        Me.GroupBox_Bewerbsdatei.PerformLayout()
        Me.GroupBox_DSVAlpin.ResumeLayout(False)
        Me.GroupBox_DSVAlpin.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_Bewerbsdatei As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_DSVAlpin As System.Windows.Forms.GroupBox
    Friend WithEvents Label_DSVAlpin_Saison As System.Windows.Forms.Label
    Friend WithEvents TextBox_DSVAlpinSaison As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DSVAlpinAusrichter As System.Windows.Forms.TextBox
    Friend WithEvents Label_DSVAlpin_Ausrichter As System.Windows.Forms.Label
    Friend WithEvents TextBox_DSVAlpinOrt As System.Windows.Forms.TextBox
    Friend WithEvents Label_DSVAlpin_Ort As System.Windows.Forms.Label
    Friend WithEvents TextBox_DSVAlpinBewerbsbezeichnung As System.Windows.Forms.TextBox
    Friend WithEvents Label_DSVAlpin_Bewerbsbezeichnung As System.Windows.Forms.Label
    Friend WithEvents TextBox_DSVAlpinDisziplinAnzahlDurchgaenge As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DSVAlpinDisziplinName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DSVAlpinDisziplinBewerbsnummer As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DSVAlpinBewerbstypname As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DSVAlpinBewerbsname As System.Windows.Forms.TextBox
    Friend WithEvents Label_DSVAlpin_Disziplin As System.Windows.Forms.Label
    Friend WithEvents Label_DSVAlpin_Bewerbsnummer As System.Windows.Forms.Label
    Friend WithEvents Label_DSVAlpin_AnzahlDurchgaenge As System.Windows.Forms.Label
    Friend WithEvents Label_DSVAlpin_Bewerbstypname As System.Windows.Forms.Label
    Friend WithEvents Label_DSVAlpin_Bewerbsname As System.Windows.Forms.Label
    Friend WithEvents TextBox_BewerbsdateiTyp As System.Windows.Forms.TextBox
    Friend WithEvents Textbox_BewerbsdateiPfad As System.Windows.Forms.TextBox
    Friend WithEvents Label_BewerbsdateiTyp As System.Windows.Forms.Label
    Friend WithEvents Label_BewerbsdateiPfad As System.Windows.Forms.Label
End Class
