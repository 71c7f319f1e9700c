<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hauptmenue_Punkteliste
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
        Me.GroupBox_Punkteliste = New System.Windows.Forms.GroupBox()
        Me.Label_PunktelisteHinweis = New System.Windows.Forms.Label()
        Me.TextBox_PunktelisteDatum = New System.Windows.Forms.TextBox()
        Me.TextBox_Punkteliste = New System.Windows.Forms.TextBox()
        Me.Label_PunktelisteDatum = New System.Windows.Forms.Label()
        Me.Label_Punkteliste = New System.Windows.Forms.Label()
        Me.GroupBox_Punkteliste.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Punkteliste
        '
        Me.GroupBox_Punkteliste.Controls.Add(Me.Label_PunktelisteHinweis)
        Me.GroupBox_Punkteliste.Controls.Add(Me.TextBox_PunktelisteDatum)
        Me.GroupBox_Punkteliste.Controls.Add(Me.TextBox_Punkteliste)
        Me.GroupBox_Punkteliste.Controls.Add(Me.Label_PunktelisteDatum)
        Me.GroupBox_Punkteliste.Controls.Add(Me.Label_Punkteliste)
        Me.GroupBox_Punkteliste.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_Punkteliste.Name = "GroupBox_Punkteliste"
        Me.GroupBox_Punkteliste.Size = New System.Drawing.Size(314, 123)
        Me.GroupBox_Punkteliste.TabIndex = 21
        Me.GroupBox_Punkteliste.TabStop = False
        Me.GroupBox_Punkteliste.Text = "Punkteliste"
        '
        'Label_PunktelisteHinweis
        '
        Me.Label_PunktelisteHinweis.AutoSize = True
        Me.Label_PunktelisteHinweis.Location = New System.Drawing.Point(6, 85)
        Me.Label_PunktelisteHinweis.Name = "Label_PunktelisteHinweis"
        Me.Label_PunktelisteHinweis.Size = New System.Drawing.Size(96, 13)
        Me.Label_PunktelisteHinweis.TabIndex = 15
        Me.Label_PunktelisteHinweis.Text = "PunktelisteHinweis"
        '
        'TextBox_PunktelisteDatum
        '
        Me.TextBox_PunktelisteDatum.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_PunktelisteDatum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_PunktelisteDatum.Location = New System.Drawing.Point(77, 51)
        Me.TextBox_PunktelisteDatum.Name = "TextBox_PunktelisteDatum"
        Me.TextBox_PunktelisteDatum.ReadOnly = True
        Me.TextBox_PunktelisteDatum.Size = New System.Drawing.Size(225, 20)
        Me.TextBox_PunktelisteDatum.TabIndex = 14
        '
        'TextBox_Punkteliste
        '
        Me.TextBox_Punkteliste.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox_Punkteliste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Punkteliste.Location = New System.Drawing.Point(77, 26)
        Me.TextBox_Punkteliste.Name = "TextBox_Punkteliste"
        Me.TextBox_Punkteliste.ReadOnly = True
        Me.TextBox_Punkteliste.Size = New System.Drawing.Size(225, 20)
        Me.TextBox_Punkteliste.TabIndex = 13
        '
        'Label_PunktelisteDatum
        '
        Me.Label_PunktelisteDatum.AutoSize = True
        Me.Label_PunktelisteDatum.Location = New System.Drawing.Point(6, 53)
        Me.Label_PunktelisteDatum.Name = "Label_PunktelisteDatum"
        Me.Label_PunktelisteDatum.Size = New System.Drawing.Size(44, 13)
        Me.Label_PunktelisteDatum.TabIndex = 12
        Me.Label_PunktelisteDatum.Text = "Datum: "
        '
        'Label_Punkteliste
        '
        Me.Label_Punkteliste.AutoSize = True
        Me.Label_Punkteliste.Location = New System.Drawing.Point(6, 28)
        Me.Label_Punkteliste.Name = "Label_Punkteliste"
        Me.Label_Punkteliste.Size = New System.Drawing.Size(65, 13)
        Me.Label_Punkteliste.TabIndex = 11
        Me.Label_Punkteliste.Text = "Punkteliste: "
        '
        'Hauptmenue_Punkteliste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(314, 123)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox_Punkteliste)
        Me.Enabled = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Hauptmenue_Punkteliste"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Hauptmenue_Punkteliste"
        Me.GroupBox_Punkteliste.ResumeLayout(False)
        Me.GroupBox_Punkteliste.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_Punkteliste As System.Windows.Forms.GroupBox
    Friend WithEvents Label_PunktelisteHinweis As System.Windows.Forms.Label
    Friend WithEvents TextBox_PunktelisteDatum As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Punkteliste As System.Windows.Forms.TextBox
    Friend WithEvents Label_PunktelisteDatum As System.Windows.Forms.Label
    Friend WithEvents Label_Punkteliste As System.Windows.Forms.Label
End Class
