<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpin_Penaltybericht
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
        Me.Label_NeuerBewerbstyp = New System.Windows.Forms.Label()
        Me.ComboBox_Durchgang = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_ShowStartliste2Dg = New System.Windows.Forms.Button()
        Me.Button_UpdatePenaltyzeitenInDSVAlpin = New System.Windows.Forms.Button()
        Me.Button_ShowDifferenzliste = New System.Windows.Forms.Button()
        Me.Button_CalcPenalties = New System.Windows.Forms.Button()
        Me.Button_ShowPenaltybericht = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'Label_NeuerBewerbstyp
        '
        Me.Label_NeuerBewerbstyp.AutoSize = True
        Me.Label_NeuerBewerbstyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_NeuerBewerbstyp.Location = New System.Drawing.Point(-111, 129)
        Me.Label_NeuerBewerbstyp.Name = "Label_NeuerBewerbstyp"
        Me.Label_NeuerBewerbstyp.Size = New System.Drawing.Size(110, 13)
        Me.Label_NeuerBewerbstyp.TabIndex = 76
        Me.Label_NeuerBewerbstyp.Text = "Neuer Bewerbstyp"
        '
        'ComboBox_Durchgang
        '
        Me.ComboBox_Durchgang.FormattingEnabled = True
        Me.ComboBox_Durchgang.Location = New System.Drawing.Point(93, 9)
        Me.ComboBox_Durchgang.Name = "ComboBox_Durchgang"
        Me.ComboBox_Durchgang.Size = New System.Drawing.Size(69, 21)
        Me.ComboBox_Durchgang.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Durchgang"
        '
        'Button_ShowStartliste2Dg
        '
        Me.Button_ShowStartliste2Dg.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_ShowStartliste2Dg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_ShowStartliste2Dg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ShowStartliste2Dg.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_ShowStartliste2Dg.Image = My.Resources.Resources.page_512
        Me.Button_ShowStartliste2Dg.Location = New System.Drawing.Point(324, 56)
        Me.Button_ShowStartliste2Dg.Name = "Button_ShowStartliste2Dg"
        Me.Button_ShowStartliste2Dg.Size = New System.Drawing.Size(150, 120)
        Me.Button_ShowStartliste2Dg.TabIndex = 4
        Me.Button_ShowStartliste2Dg.Text = vbCrLf & "Startliste 2. DG"
        Me.Button_ShowStartliste2Dg.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_ShowStartliste2Dg.UseVisualStyleBackColor = True
        '
        'Button_UpdatePenaltyzeitenInDSVAlpin
        '
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.Image = My.Resources.Resources.icon_zahnrad
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.Location = New System.Drawing.Point(480, 56)
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.Name = "Button_UpdatePenaltyzeitenInDSVAlpin"
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.Size = New System.Drawing.Size(150, 120)
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.TabIndex = 5
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.Text = vbCrLf & "Penaltyzeiten in " & vbCrLf & "DSVAlpin eintragen"
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_UpdatePenaltyzeitenInDSVAlpin.UseVisualStyleBackColor = True
        '
        'Button_ShowDifferenzliste
        '
        Me.Button_ShowDifferenzliste.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_ShowDifferenzliste.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ShowDifferenzliste.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_ShowDifferenzliste.Image = My.Resources.Resources.page_512
        Me.Button_ShowDifferenzliste.Location = New System.Drawing.Point(636, 56)
        Me.Button_ShowDifferenzliste.Name = "Button_ShowDifferenzliste"
        Me.Button_ShowDifferenzliste.Size = New System.Drawing.Size(150, 120)
        Me.Button_ShowDifferenzliste.TabIndex = 6
        Me.Button_ShowDifferenzliste.Text = "Kontrollliste"
        Me.Button_ShowDifferenzliste.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_ShowDifferenzliste.UseVisualStyleBackColor = True
        '
        'Button_CalcPenalties
        '
        Me.Button_CalcPenalties.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_CalcPenalties.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_CalcPenalties.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_CalcPenalties.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_CalcPenalties.Image = My.Resources.Resources.icon_zahnrad
        Me.Button_CalcPenalties.Location = New System.Drawing.Point(12, 56)
        Me.Button_CalcPenalties.Name = "Button_CalcPenalties"
        Me.Button_CalcPenalties.Size = New System.Drawing.Size(150, 120)
        Me.Button_CalcPenalties.TabIndex = 2
        Me.Button_CalcPenalties.Text = vbCrLf & "Penalties" & vbCrLf & "berechnen"
        Me.Button_CalcPenalties.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_CalcPenalties.UseVisualStyleBackColor = True
        '
        'Button_ShowPenaltybericht
        '
        Me.Button_ShowPenaltybericht.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_ShowPenaltybericht.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ShowPenaltybericht.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button_ShowPenaltybericht.Image = My.Resources.Resources.page_512
        Me.Button_ShowPenaltybericht.Location = New System.Drawing.Point(168, 56)
        Me.Button_ShowPenaltybericht.Name = "Button_ShowPenaltybericht"
        Me.Button_ShowPenaltybericht.Size = New System.Drawing.Size(150, 120)
        Me.Button_ShowPenaltybericht.TabIndex = 3
        Me.Button_ShowPenaltybericht.Text = vbCrLf & "Penaltybericht" & vbCrLf
        Me.Button_ShowPenaltybericht.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button_ShowPenaltybericht.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 183)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(150, 15)
        Me.ProgressBar1.TabIndex = 85
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(480, 183)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(150, 15)
        Me.ProgressBar2.TabIndex = 86
        '
        'DSVAlpin_Penaltybericht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 208)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button_ShowDifferenzliste)
        Me.Controls.Add(Me.Button_UpdatePenaltyzeitenInDSVAlpin)
        Me.Controls.Add(Me.Button_ShowStartliste2Dg)
        Me.Controls.Add(Me.Button_CalcPenalties)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_NeuerBewerbstyp)
        Me.Controls.Add(Me.ComboBox_Durchgang)
        Me.Controls.Add(Me.Button_ShowPenaltybericht)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DSVAlpin_Penaltybericht"
        Me.ShowInTaskbar = False
        Me.Text = "Penalty-Regel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_ShowPenaltybericht As System.Windows.Forms.Button
    Friend WithEvents Label_NeuerBewerbstyp As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Durchgang As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_CalcPenalties As System.Windows.Forms.Button
    Friend WithEvents Button_ShowStartliste2Dg As System.Windows.Forms.Button
    Friend WithEvents Button_UpdatePenaltyzeitenInDSVAlpin As System.Windows.Forms.Button
    Friend WithEvents Button_ShowDifferenzliste As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
End Class
