<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpinErstellePunktewertung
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
        Me.CheckedListBox_Nationen = New System.Windows.Forms.CheckedListBox()
        Me.Label_Beschreibung1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListView_Punkteschema = New System.Windows.Forms.ListView()
        Me.Platz = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Punkte = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button_ErstellePunktewertung
        '
        Me.Button_ErstellePunktewertung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ErstellePunktewertung.Location = New System.Drawing.Point(13, 384)
        Me.Button_ErstellePunktewertung.Name = "Button_ErstellePunktewertung"
        Me.Button_ErstellePunktewertung.Size = New System.Drawing.Size(282, 23)
        Me.Button_ErstellePunktewertung.TabIndex = 6
        Me.Button_ErstellePunktewertung.Text = "Erstelle Punktewertung"
        Me.Button_ErstellePunktewertung.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(13, 413)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(282, 15)
        Me.ProgressBar1.TabIndex = 11
        '
        'CheckedListBox_Nationen
        '
        Me.CheckedListBox_Nationen.FormattingEnabled = True
        Me.CheckedListBox_Nationen.Location = New System.Drawing.Point(13, 125)
        Me.CheckedListBox_Nationen.Name = "CheckedListBox_Nationen"
        Me.CheckedListBox_Nationen.Size = New System.Drawing.Size(282, 244)
        Me.CheckedListBox_Nationen.TabIndex = 12
        '
        'Label_Beschreibung1
        '
        Me.Label_Beschreibung1.AutoSize = True
        Me.Label_Beschreibung1.Location = New System.Drawing.Point(10, 10)
        Me.Label_Beschreibung1.Name = "Label_Beschreibung1"
        Me.Label_Beschreibung1.Size = New System.Drawing.Size(482, 13)
        Me.Label_Beschreibung1.TabIndex = 13
        Me.Label_Beschreibung1.Text = "Bei der folgenden Punktewertung erhalten die Läufer Platzierungspunkte innerhalb " & _
            "ihres Geschlechts"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(465, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "gemäß des gewählten Punkteschemas. Diese Platzierungspunkte werden vereinsweise s" & _
            "ummiert."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Dies ergibt eine Vereinswertung."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(285, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Bitte wähle, welche Läufer in die Wertung einfließen sollen."
        '
        'ListView_Punkteschema
        '
        Me.ListView_Punkteschema.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Platz, Me.Punkte})
        Me.ListView_Punkteschema.Location = New System.Drawing.Point(322, 125)
        Me.ListView_Punkteschema.Name = "ListView_Punkteschema"
        Me.ListView_Punkteschema.Size = New System.Drawing.Size(170, 242)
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
        Me.Label1.Location = New System.Drawing.Point(319, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Punkteschema"
        '
        'DSVAlpinErstellePunktewertung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 444)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListView_Punkteschema)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_Beschreibung1)
        Me.Controls.Add(Me.CheckedListBox_Nationen)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button_ErstellePunktewertung)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DSVAlpinErstellePunktewertung"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "DSVAlpinErstellePunktewertung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_ErstellePunktewertung As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents CheckedListBox_Nationen As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label_Beschreibung1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListView_Punkteschema As System.Windows.Forms.ListView
    Friend WithEvents Platz As System.Windows.Forms.ColumnHeader
    Friend WithEvents Punkte As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
