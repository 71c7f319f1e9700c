<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PunktelisteImportieren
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
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label_Beschreibung2 = New System.Windows.Forms.Label()
        Me.Label_Beschreibung1 = New System.Windows.Forms.Label()
        Me.LabelLSVDatei = New System.Windows.Forms.Label()
        Me.Button_Importieren = New System.Windows.Forms.Button()
        Me.Textbox_LSVDatei = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Punkteliste (*.txt)|*.txt"
        Me.OpenFileDialog1.Title = "DSV-Punkteliste importieren"
        '
        'Label_Beschreibung2
        '
        Me.Label_Beschreibung2.AutoSize = True
        Me.Label_Beschreibung2.Location = New System.Drawing.Point(12, 39)
        Me.Label_Beschreibung2.Name = "Label_Beschreibung2"
        Me.Label_Beschreibung2.Size = New System.Drawing.Size(373, 13)
        Me.Label_Beschreibung2.TabIndex = 9
        Me.Label_Beschreibung2.Text = "Durch einen Klick in das folgende Textfeld öffnet sich der Dialog zur Auswahl."
        '
        'Label_Beschreibung1
        '
        Me.Label_Beschreibung1.AutoSize = True
        Me.Label_Beschreibung1.Location = New System.Drawing.Point(12, 19)
        Me.Label_Beschreibung1.Name = "Label_Beschreibung1"
        Me.Label_Beschreibung1.Size = New System.Drawing.Size(211, 13)
        Me.Label_Beschreibung1.TabIndex = 8
        Me.Label_Beschreibung1.Text = "Bitte wähle hier Deine LSV-Datei (*.txt) aus."
        '
        'LabelLSVDatei
        '
        Me.LabelLSVDatei.AutoSize = True
        Me.LabelLSVDatei.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLSVDatei.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelLSVDatei.Location = New System.Drawing.Point(12, 79)
        Me.LabelLSVDatei.Name = "LabelLSVDatei"
        Me.LabelLSVDatei.Size = New System.Drawing.Size(64, 13)
        Me.LabelLSVDatei.TabIndex = 7
        Me.LabelLSVDatei.Text = "LSV Datei"
        '
        'Button_Importieren
        '
        Me.Button_Importieren.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Importieren.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Importieren.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_Importieren.Image = My.Resources.Resources.icon_zahnrad
        Me.Button_Importieren.Location = New System.Drawing.Point(157, 102)
        Me.Button_Importieren.Name = "Button_Importieren"
        Me.Button_Importieren.Size = New System.Drawing.Size(150, 120)
        Me.Button_Importieren.TabIndex = 6
        Me.Button_Importieren.Text = vbCrLf & "Punkteliste" & vbCrLf & "importieren"
        Me.Button_Importieren.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_Importieren.UseVisualStyleBackColor = True
        '
        'Textbox_LSVDatei
        '
        Me.Textbox_LSVDatei.Location = New System.Drawing.Point(157, 76)
        Me.Textbox_LSVDatei.Name = "Textbox_LSVDatei"
        Me.Textbox_LSVDatei.Size = New System.Drawing.Size(323, 20)
        Me.Textbox_LSVDatei.TabIndex = 5
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(157, 236)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(150, 15)
        Me.ProgressBar1.TabIndex = 11
        '
        'PunktelisteImportieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 270)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label_Beschreibung2)
        Me.Controls.Add(Me.Label_Beschreibung1)
        Me.Controls.Add(Me.LabelLSVDatei)
        Me.Controls.Add(Me.Button_Importieren)
        Me.Controls.Add(Me.Textbox_LSVDatei)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PunktelisteImportieren"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "PunktelisteImportieren"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label_Beschreibung2 As System.Windows.Forms.Label
    Friend WithEvents Label_Beschreibung1 As System.Windows.Forms.Label
    Friend WithEvents LabelLSVDatei As System.Windows.Forms.Label
    Friend WithEvents Button_Importieren As System.Windows.Forms.Button
    Friend WithEvents Textbox_LSVDatei As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
