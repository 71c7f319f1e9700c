<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpin_ChangeBewerbstyp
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
        Me.ComboBox_NeuerBewerbstyp = New System.Windows.Forms.ComboBox()
        Me.Label_AktuellerBewerbstyp = New System.Windows.Forms.Label()
        Me.Label_NeuerBewerbstyp = New System.Windows.Forms.Label()
        Me.Textbox_AktuellerBewerbstyp = New System.Windows.Forms.TextBox()
        Me.Button_BewerbstypAendern = New System.Windows.Forms.Button()
        Me.Label_Beschreibung2 = New System.Windows.Forms.Label()
        Me.Label_Beschreibung1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ComboBox_NeuerBewerbstyp
        '
        Me.ComboBox_NeuerBewerbstyp.FormattingEnabled = True
        Me.ComboBox_NeuerBewerbstyp.Location = New System.Drawing.Point(150, 97)
        Me.ComboBox_NeuerBewerbstyp.Name = "ComboBox_NeuerBewerbstyp"
        Me.ComboBox_NeuerBewerbstyp.Size = New System.Drawing.Size(301, 21)
        Me.ComboBox_NeuerBewerbstyp.TabIndex = 0
        '
        'Label_AktuellerBewerbstyp
        '
        Me.Label_AktuellerBewerbstyp.AutoSize = True
        Me.Label_AktuellerBewerbstyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AktuellerBewerbstyp.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_AktuellerBewerbstyp.Location = New System.Drawing.Point(15, 80)
        Me.Label_AktuellerBewerbstyp.Name = "Label_AktuellerBewerbstyp"
        Me.Label_AktuellerBewerbstyp.Size = New System.Drawing.Size(126, 13)
        Me.Label_AktuellerBewerbstyp.TabIndex = 1
        Me.Label_AktuellerBewerbstyp.Text = "Aktueller Bewerbstyp"
        '
        'Label_NeuerBewerbstyp
        '
        Me.Label_NeuerBewerbstyp.AutoSize = True
        Me.Label_NeuerBewerbstyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_NeuerBewerbstyp.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label_NeuerBewerbstyp.Location = New System.Drawing.Point(15, 100)
        Me.Label_NeuerBewerbstyp.Name = "Label_NeuerBewerbstyp"
        Me.Label_NeuerBewerbstyp.Size = New System.Drawing.Size(110, 13)
        Me.Label_NeuerBewerbstyp.TabIndex = 2
        Me.Label_NeuerBewerbstyp.Text = "Neuer Bewerbstyp"
        '
        'Textbox_AktuellerBewerbstyp
        '
        Me.Textbox_AktuellerBewerbstyp.Location = New System.Drawing.Point(150, 77)
        Me.Textbox_AktuellerBewerbstyp.Name = "Textbox_AktuellerBewerbstyp"
        Me.Textbox_AktuellerBewerbstyp.Size = New System.Drawing.Size(301, 20)
        Me.Textbox_AktuellerBewerbstyp.TabIndex = 3
        '
        'Button_BewerbstypAendern
        '
        Me.Button_BewerbstypAendern.BackColor = System.Drawing.SystemColors.Control
        Me.Button_BewerbstypAendern.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_BewerbstypAendern.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_BewerbstypAendern.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_BewerbstypAendern.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_BewerbstypAendern.Image = My.Resources.Resources.icon_zahnrad
        Me.Button_BewerbstypAendern.Location = New System.Drawing.Point(150, 137)
        Me.Button_BewerbstypAendern.Name = "Button_BewerbstypAendern"
        Me.Button_BewerbstypAendern.Size = New System.Drawing.Size(150, 120)
        Me.Button_BewerbstypAendern.TabIndex = 4
        Me.Button_BewerbstypAendern.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bewerbstyp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ändern"
        Me.Button_BewerbstypAendern.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_BewerbstypAendern.UseVisualStyleBackColor = False
        '
        'Label_Beschreibung2
        '
        Me.Label_Beschreibung2.AutoSize = True
        Me.Label_Beschreibung2.Location = New System.Drawing.Point(15, 40)
        Me.Label_Beschreibung2.Name = "Label_Beschreibung2"
        Me.Label_Beschreibung2.Size = New System.Drawing.Size(436, 13)
        Me.Label_Beschreibung2.TabIndex = 6
        Me.Label_Beschreibung2.Text = "Mit diesem Formular kannst Du den Bewerbstyp des geöffneten DSVAlpin-Bewerbs ände" & _
    "rn."
        '
        'Label_Beschreibung1
        '
        Me.Label_Beschreibung1.AutoSize = True
        Me.Label_Beschreibung1.Location = New System.Drawing.Point(15, 20)
        Me.Label_Beschreibung1.Name = "Label_Beschreibung1"
        Me.Label_Beschreibung1.Size = New System.Drawing.Size(436, 13)
        Me.Label_Beschreibung1.TabIndex = 5
        Me.Label_Beschreibung1.Text = "Der Bewerbstyp kann mit DSVAlpin für einen bestehenden Bewerb nicht verändert wer" & _
    "den."
        '
        'DSVAlpin_ChangeBewerbstyp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 269)
        Me.Controls.Add(Me.Label_Beschreibung2)
        Me.Controls.Add(Me.Label_Beschreibung1)
        Me.Controls.Add(Me.Button_BewerbstypAendern)
        Me.Controls.Add(Me.Textbox_AktuellerBewerbstyp)
        Me.Controls.Add(Me.Label_NeuerBewerbstyp)
        Me.Controls.Add(Me.Label_AktuellerBewerbstyp)
        Me.Controls.Add(Me.ComboBox_NeuerBewerbstyp)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DSVAlpin_ChangeBewerbstyp"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "DSVAlpin Bewerbstyp ändern"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox_NeuerBewerbstyp As System.Windows.Forms.ComboBox
    Friend WithEvents Label_AktuellerBewerbstyp As System.Windows.Forms.Label
    Friend WithEvents Label_NeuerBewerbstyp As System.Windows.Forms.Label
    Friend WithEvents Textbox_AktuellerBewerbstyp As System.Windows.Forms.TextBox
    Friend WithEvents Button_BewerbstypAendern As System.Windows.Forms.Button
    Friend WithEvents Label_Beschreibung2 As System.Windows.Forms.Label
    Friend WithEvents Label_Beschreibung1 As System.Windows.Forms.Label
End Class
