<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpin_Teamwertung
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
        Me.Button_ErstellePunktewertung = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CheckedListBox_Verbaende = New System.Windows.Forms.CheckedListBox()
        Me.Label_Beschreibung1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListView_Punkteschema = New System.Windows.Forms.ListView()
        Me.Platz = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Punkte = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Wertung_Verein = New System.Windows.Forms.RadioButton()
        Me.Wertung = New System.Windows.Forms.GroupBox()
        Me.Wertung_Verband = New System.Windows.Forms.RadioButton()
        Me.Wertung.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_ErstellePunktewertung
        '
        Me.Button_ErstellePunktewertung.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_ErstellePunktewertung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ErstellePunktewertung.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_ErstellePunktewertung.Image = Global.DRALEVIK.My.Resources.Resources.icon_zahnrad
        Me.Button_ErstellePunktewertung.Location = New System.Drawing.Point(342, 427)
        Me.Button_ErstellePunktewertung.Name = "Button_ErstellePunktewertung"
        Me.Button_ErstellePunktewertung.Size = New System.Drawing.Size(150, 120)
        Me.Button_ErstellePunktewertung.TabIndex = 6
        Me.Button_ErstellePunktewertung.Text = vbCrLf & "Erstelle" & vbCrLf & "Punktewertung"
        Me.Button_ErstellePunktewertung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_ErstellePunktewertung.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(341, 553)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(151, 15)
        Me.ProgressBar1.TabIndex = 11
        '
        'CheckedListBox_Verbaende
        '
        Me.CheckedListBox_Verbaende.FormattingEnabled = True
        Me.CheckedListBox_Verbaende.Location = New System.Drawing.Point(13, 169)
        Me.CheckedListBox_Verbaende.Name = "CheckedListBox_Verbaende"
        Me.CheckedListBox_Verbaende.Size = New System.Drawing.Size(282, 244)
        Me.CheckedListBox_Verbaende.TabIndex = 12
        '
        'Label_Beschreibung1
        '
        Me.Label_Beschreibung1.AutoSize = True
        Me.Label_Beschreibung1.Location = New System.Drawing.Point(10, 10)
        Me.Label_Beschreibung1.Name = "Label_Beschreibung1"
        Me.Label_Beschreibung1.Size = New System.Drawing.Size(482, 13)
        Me.Label_Beschreibung1.TabIndex = 13
        Me.Label_Beschreibung1.Text = "Bei der folgenden Punktewertung erhalten die Läufer Platzierungspunkte innerhalb " &
    "ihres Geschlechts"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "gemäß des gewählten Punkteschemas."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(285, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Bitte wähle, welche Läufer in die Wertung einfließen sollen."
        '
        'ListView_Punkteschema
        '
        Me.ListView_Punkteschema.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Platz, Me.Punkte})
        Me.ListView_Punkteschema.Location = New System.Drawing.Point(342, 169)
        Me.ListView_Punkteschema.Name = "ListView_Punkteschema"
        Me.ListView_Punkteschema.Size = New System.Drawing.Size(150, 242)
        Me.ListView_Punkteschema.TabIndex = 18
        Me.ListView_Punkteschema.UseCompatibleStateImageBehavior = False
        Me.ListView_Punkteschema.View = System.Windows.Forms.View.Details
        '
        'Platz
        '
        Me.Platz.Text = "Platz"
        '
        'Punkte
        '
        Me.Punkte.Text = "Punkte"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(339, 144)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Punkteschema"
        '
        'Wertung_Verein
        '
        Me.Wertung_Verein.AutoSize = True
        Me.Wertung_Verein.Checked = True
        Me.Wertung_Verein.Location = New System.Drawing.Point(6, 19)
        Me.Wertung_Verein.Name = "Wertung_Verein"
        Me.Wertung_Verein.Size = New System.Drawing.Size(411, 17)
        Me.Wertung_Verein.TabIndex = 20
        Me.Wertung_Verein.TabStop = True
        Me.Wertung_Verein.Text = "Vereinswertung (die Platzierungspunkte der Läufer werden vereinsweise summiert)"
        Me.Wertung_Verein.UseVisualStyleBackColor = True
        '
        'Wertung
        '
        Me.Wertung.Controls.Add(Me.Wertung_Verband)
        Me.Wertung.Controls.Add(Me.Wertung_Verein)
        Me.Wertung.Location = New System.Drawing.Point(13, 56)
        Me.Wertung.Name = "Wertung"
        Me.Wertung.Size = New System.Drawing.Size(479, 74)
        Me.Wertung.TabIndex = 21
        Me.Wertung.TabStop = False
        Me.Wertung.Text = "Wertung"
        '
        'Wertung_Verband
        '
        Me.Wertung_Verband.AutoSize = True
        Me.Wertung_Verband.Location = New System.Drawing.Point(6, 42)
        Me.Wertung_Verband.Name = "Wertung_Verband"
        Me.Wertung_Verband.Size = New System.Drawing.Size(434, 17)
        Me.Wertung_Verband.TabIndex = 21
        Me.Wertung_Verband.Text = "Verbandswertung (die Platzierungspunkte der  Läufer werden verbandsweise summiert" &
    ")"
        Me.Wertung_Verband.UseVisualStyleBackColor = True
        '
        'DSVAlpin_Teamwertung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 579)
        Me.Controls.Add(Me.Wertung)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListView_Punkteschema)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_Beschreibung1)
        Me.Controls.Add(Me.CheckedListBox_Verbaende)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button_ErstellePunktewertung)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DSVAlpin_Teamwertung"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Teamwertung"
        Me.Wertung.ResumeLayout(False)
        Me.Wertung.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_ErstellePunktewertung As Button
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents CheckedListBox_Verbaende As CheckedListBox
    Friend WithEvents Label_Beschreibung1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ListView_Punkteschema As ListView
    Friend WithEvents Platz As ColumnHeader
    Friend WithEvents Punkte As ColumnHeader
    Friend WithEvents Label1 As Label
    Friend WithEvents Wertung_Verein As RadioButton
    Friend WithEvents Wertung As GroupBox
    Friend WithEvents Wertung_Verband As RadioButton
End Class
