<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpin_BewersdateiMitOriginalzeiten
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
        Me.LabelDSVAlpinBewerbsdatei = New System.Windows.Forms.Label()
        Me.Textbox_PfadDSVAlpin1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Textbox_PfadDSVAlpin2 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Button_DSVAlpin_Oeffnen = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LabelDSVAlpinBewerbsdatei
        '
        Me.LabelDSVAlpinBewerbsdatei.AutoSize = True
        Me.LabelDSVAlpinBewerbsdatei.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDSVAlpinBewerbsdatei.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelDSVAlpinBewerbsdatei.Location = New System.Drawing.Point(12, 178)
        Me.LabelDSVAlpinBewerbsdatei.Name = "LabelDSVAlpinBewerbsdatei"
        Me.LabelDSVAlpinBewerbsdatei.Size = New System.Drawing.Size(405, 13)
        Me.LabelDSVAlpinBewerbsdatei.TabIndex = 4
        Me.LabelDSVAlpinBewerbsdatei.Text = "DSVAlpin gesicherte Bewerbsdatei VOR Penalty-Update 1. Durchgang"
        '
        'Textbox_PfadDSVAlpin1
        '
        Me.Textbox_PfadDSVAlpin1.Location = New System.Drawing.Point(15, 194)
        Me.Textbox_PfadDSVAlpin1.Name = "Textbox_PfadDSVAlpin1"
        Me.Textbox_PfadDSVAlpin1.Size = New System.Drawing.Size(821, 20)
        Me.Textbox_PfadDSVAlpin1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(12, 243)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(405, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "DSVAlpin gesicherte Bewerbsdatei VOR Penalty-Update 2. Durchgang"
        '
        'Textbox_PfadDSVAlpin2
        '
        Me.Textbox_PfadDSVAlpin2.Location = New System.Drawing.Point(15, 259)
        Me.Textbox_PfadDSVAlpin2.Name = "Textbox_PfadDSVAlpin2"
        Me.Textbox_PfadDSVAlpin2.Size = New System.Drawing.Size(821, 20)
        Me.Textbox_PfadDSVAlpin2.TabIndex = 5
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog1"
        '
        'Button_DSVAlpin_Oeffnen
        '
        Me.Button_DSVAlpin_Oeffnen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DSVAlpin_Oeffnen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DSVAlpin_Oeffnen.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_DSVAlpin_Oeffnen.Image = My.Resources.Resources.icon_zahnrad
        Me.Button_DSVAlpin_Oeffnen.Location = New System.Drawing.Point(686, 308)
        Me.Button_DSVAlpin_Oeffnen.Name = "Button_DSVAlpin_Oeffnen"
        Me.Button_DSVAlpin_Oeffnen.Size = New System.Drawing.Size(150, 120)
        Me.Button_DSVAlpin_Oeffnen.TabIndex = 7
        Me.Button_DSVAlpin_Oeffnen.Text = vbCrLf & vbCrLf & "DSVAlpin Bewerbsdatei mit Originalzeiten erstellen"
        Me.Button_DSVAlpin_Oeffnen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_DSVAlpin_Oeffnen.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(235, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Es werden folgende Schritte ausgeführt:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Location = New System.Drawing.Point(26, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(710, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Die gesicherte Bewerbsdatei VOR Penalty-Update 1. Durchgang wird in eine neue Bewe" &
    "rbsdatei _Originlazeiten.mdb kopiert"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Location = New System.Drawing.Point(26, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(810, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Die Zeiten des 2. Durchgangs werden aus der gesicherten Bewerbsdatei VOR Penalty-" &
    "Update 2. Durchgang in die neue Bewerbsdatei kopiert"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Location = New System.Drawing.Point(26, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(765, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "In der neuen Bewerbsdatei werden Zeiten des 2. Durchgangs von Läufern, die im ers" &
    "ten Durchgang ergcode 2 oder 3 haben gelöscht"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label6.Location = New System.Drawing.Point(12, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(428, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Das Resultat ist eine Bewerbsdatei mit den tatsächlich gefahrenen Zeiten."
        '
        'DSVAlpin_BewersdateiMitOriginalzeiten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 455)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button_DSVAlpin_Oeffnen)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Textbox_PfadDSVAlpin2)
        Me.Controls.Add(Me.LabelDSVAlpinBewerbsdatei)
        Me.Controls.Add(Me.Textbox_PfadDSVAlpin1)
        Me.Name = "DSVAlpin_BewersdateiMitOriginalzeiten"
        Me.Text = "DSVAlpin_BewersdateiMitOriginalzeiten"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelDSVAlpinBewerbsdatei As Label
    Friend WithEvents Textbox_PfadDSVAlpin1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Textbox_PfadDSVAlpin2 As TextBox
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents OpenFileDialog2 As OpenFileDialog
    Friend WithEvents Button_DSVAlpin_Oeffnen As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
End Class
