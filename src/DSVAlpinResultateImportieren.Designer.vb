<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpinResultateImportieren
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
        Me.ComboBox_Disziplinname = New System.Windows.Forms.ComboBox()
        Me.Button_ResultateImportieren = New System.Windows.Forms.Button()
        Me.Label_Beschreibung2 = New System.Windows.Forms.Label()
        Me.Label_Beschreibung1 = New System.Windows.Forms.Label()
        Me.Label_Disziplin = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'ComboBox_Disziplinname
        '
        Me.ComboBox_Disziplinname.FormattingEnabled = True
        Me.ComboBox_Disziplinname.Location = New System.Drawing.Point(79, 77)
        Me.ComboBox_Disziplinname.Name = "ComboBox_Disziplinname"
        Me.ComboBox_Disziplinname.Size = New System.Drawing.Size(250, 21)
        Me.ComboBox_Disziplinname.TabIndex = 1
        '
        'Button_ResultateImportieren
        '
        Me.Button_ResultateImportieren.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ResultateImportieren.Location = New System.Drawing.Point(79, 115)
        Me.Button_ResultateImportieren.Name = "Button_ResultateImportieren"
        Me.Button_ResultateImportieren.Size = New System.Drawing.Size(250, 23)
        Me.Button_ResultateImportieren.TabIndex = 5
        Me.Button_ResultateImportieren.Text = "Resultate importieren"
        Me.Button_ResultateImportieren.UseVisualStyleBackColor = True
        '
        'Label_Beschreibung2
        '
        Me.Label_Beschreibung2.AutoSize = True
        Me.Label_Beschreibung2.Location = New System.Drawing.Point(15, 40)
        Me.Label_Beschreibung2.Name = "Label_Beschreibung2"
        Me.Label_Beschreibung2.Size = New System.Drawing.Size(313, 13)
        Me.Label_Beschreibung2.TabIndex = 9
        Me.Label_Beschreibung2.Text = "Wähle die gewünschte Disziplin, um die Resultate zu importieren."
        '
        'Label_Beschreibung1
        '
        Me.Label_Beschreibung1.AutoSize = True
        Me.Label_Beschreibung1.Location = New System.Drawing.Point(15, 20)
        Me.Label_Beschreibung1.Name = "Label_Beschreibung1"
        Me.Label_Beschreibung1.Size = New System.Drawing.Size(248, 13)
        Me.Label_Beschreibung1.TabIndex = 8
        Me.Label_Beschreibung1.Text = "Der gewählte Bewerb umfasst folgende Disziplinen."
        '
        'Label_Disziplin
        '
        Me.Label_Disziplin.AutoSize = True
        Me.Label_Disziplin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Disziplin.Location = New System.Drawing.Point(15, 80)
        Me.Label_Disziplin.Name = "Label_Disziplin"
        Me.Label_Disziplin.Size = New System.Drawing.Size(54, 13)
        Me.Label_Disziplin.TabIndex = 7
        Me.Label_Disziplin.Text = "Disziplin"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(79, 144)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(250, 15)
        Me.ProgressBar1.TabIndex = 10
        '
        'DSVAlpinResultateImportieren
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 168)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label_Beschreibung2)
        Me.Controls.Add(Me.Label_Beschreibung1)
        Me.Controls.Add(Me.Label_Disziplin)
        Me.Controls.Add(Me.Button_ResultateImportieren)
        Me.Controls.Add(Me.ComboBox_Disziplinname)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DSVAlpinResultateImportieren"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "DSVAlpinResultateImportieren"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox_Disziplinname As System.Windows.Forms.ComboBox
    Friend WithEvents Button_ResultateImportieren As System.Windows.Forms.Button
    Friend WithEvents Label_Beschreibung2 As System.Windows.Forms.Label
    Friend WithEvents Label_Beschreibung1 As System.Windows.Forms.Label
    Friend WithEvents Label_Disziplin As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
