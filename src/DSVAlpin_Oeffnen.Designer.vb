<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpin_Oeffnen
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
        Me.Textbox_PfadDSVAlpin = New System.Windows.Forms.TextBox()
        Me.Button_DSVAlpin_Oeffnen = New System.Windows.Forms.Button()
        Me.LabelDSVAlpinBewerbsdatei = New System.Windows.Forms.Label()
        Me.Label_Beschreibung1 = New System.Windows.Forms.Label()
        Me.Label_Beschreibung2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Textbox_PfadDSVAlpin
        '
        Me.Textbox_PfadDSVAlpin.Location = New System.Drawing.Point(160, 77)
        Me.Textbox_PfadDSVAlpin.Name = "Textbox_PfadDSVAlpin"
        Me.Textbox_PfadDSVAlpin.Size = New System.Drawing.Size(607, 20)
        Me.Textbox_PfadDSVAlpin.TabIndex = 0
        '
        'Button_DSVAlpin_Oeffnen
        '
        Me.Button_DSVAlpin_Oeffnen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_DSVAlpin_Oeffnen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DSVAlpin_Oeffnen.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_DSVAlpin_Oeffnen.Image = My.Resources.Resources.icon_zahnrad
        Me.Button_DSVAlpin_Oeffnen.Location = New System.Drawing.Point(160, 103)
        Me.Button_DSVAlpin_Oeffnen.Name = "Button_DSVAlpin_Oeffnen"
        Me.Button_DSVAlpin_Oeffnen.Size = New System.Drawing.Size(150, 120)
        Me.Button_DSVAlpin_Oeffnen.TabIndex = 1
        Me.Button_DSVAlpin_Oeffnen.Text = vbCrLf & "Bewerbsdatei" & vbCrLf & "öffnen"
        Me.Button_DSVAlpin_Oeffnen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_DSVAlpin_Oeffnen.UseVisualStyleBackColor = True
        '
        'LabelDSVAlpinBewerbsdatei
        '
        Me.LabelDSVAlpinBewerbsdatei.AutoSize = True
        Me.LabelDSVAlpinBewerbsdatei.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDSVAlpinBewerbsdatei.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LabelDSVAlpinBewerbsdatei.Location = New System.Drawing.Point(15, 80)
        Me.LabelDSVAlpinBewerbsdatei.Name = "LabelDSVAlpinBewerbsdatei"
        Me.LabelDSVAlpinBewerbsdatei.Size = New System.Drawing.Size(140, 13)
        Me.LabelDSVAlpinBewerbsdatei.TabIndex = 2
        Me.LabelDSVAlpinBewerbsdatei.Text = "DSVAlpin Bewerbsdatei"
        '
        'Label_Beschreibung1
        '
        Me.Label_Beschreibung1.AutoSize = True
        Me.Label_Beschreibung1.Location = New System.Drawing.Point(15, 20)
        Me.Label_Beschreibung1.Name = "Label_Beschreibung1"
        Me.Label_Beschreibung1.Size = New System.Drawing.Size(284, 13)
        Me.Label_Beschreibung1.TabIndex = 3
        Me.Label_Beschreibung1.Text = "Bitte wähle hier Deine DSVAlpin Bewerbsdatei (*.mdb) aus."
        '
        'Label_Beschreibung2
        '
        Me.Label_Beschreibung2.AutoSize = True
        Me.Label_Beschreibung2.Location = New System.Drawing.Point(15, 40)
        Me.Label_Beschreibung2.Name = "Label_Beschreibung2"
        Me.Label_Beschreibung2.Size = New System.Drawing.Size(373, 13)
        Me.Label_Beschreibung2.TabIndex = 4
        Me.Label_Beschreibung2.Text = "Durch einen Klick in das folgende Textfeld öffnet sich der Dialog zur Auswahl."
        '
        'DSVAlpin_Oeffnen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(777, 232)
        Me.Controls.Add(Me.Label_Beschreibung2)
        Me.Controls.Add(Me.Label_Beschreibung1)
        Me.Controls.Add(Me.LabelDSVAlpinBewerbsdatei)
        Me.Controls.Add(Me.Button_DSVAlpin_Oeffnen)
        Me.Controls.Add(Me.Textbox_PfadDSVAlpin)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DSVAlpin_Oeffnen"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "DSVAlpin Bewerbsdatei öffnen"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Textbox_PfadDSVAlpin As System.Windows.Forms.TextBox
    Friend WithEvents Button_DSVAlpin_Oeffnen As System.Windows.Forms.Button
    Friend WithEvents LabelDSVAlpinBewerbsdatei As System.Windows.Forms.Label
    Friend WithEvents Label_Beschreibung1 As System.Windows.Forms.Label
    Friend WithEvents Label_Beschreibung2 As System.Windows.Forms.Label
End Class
