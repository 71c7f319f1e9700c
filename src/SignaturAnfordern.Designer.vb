<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SignaturAnfordern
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
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.LabelDSVAlpinBewerbsdatei = New System.Windows.Forms.Label()
    Me.Button_DSVAlpin_Oeffnen = New System.Windows.Forms.Button()
    Me.Textbox_PfadDSVAlpin = New System.Windows.Forms.TextBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.TextBox_Signatur = New System.Windows.Forms.TextBox()
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
    Me.SuspendLayout()
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(12, 41)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(911, 17)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "Um eine Bewerbsbezogene Einmal-Signatur anzufordern, wende Dich bitte unter Angab" & _
    "e der Renn-Nummer und der Ausrichterbezeichnung an"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.BackColor = System.Drawing.Color.Yellow
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(12, 9)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(23, 17)
    Me.Label1.TabIndex = 4
    Me.Label1.Text = "..."
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(12, 152)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(158, 20)
    Me.Label3.TabIndex = 5
    Me.Label3.Text = "Signatur eintragen"
    '
    'LabelDSVAlpinBewerbsdatei
    '
    Me.LabelDSVAlpinBewerbsdatei.AutoSize = True
    Me.LabelDSVAlpinBewerbsdatei.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelDSVAlpinBewerbsdatei.Location = New System.Drawing.Point(12, 197)
    Me.LabelDSVAlpinBewerbsdatei.Name = "LabelDSVAlpinBewerbsdatei"
    Me.LabelDSVAlpinBewerbsdatei.Size = New System.Drawing.Size(179, 16)
    Me.LabelDSVAlpinBewerbsdatei.TabIndex = 8
    Me.LabelDSVAlpinBewerbsdatei.Text = "DSVAlpin Bewerbsdatei"
    '
    'Button_DSVAlpin_Oeffnen
    '
    Me.Button_DSVAlpin_Oeffnen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button_DSVAlpin_Oeffnen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_DSVAlpin_Oeffnen.ForeColor = System.Drawing.SystemColors.ControlDarkDark
    Me.Button_DSVAlpin_Oeffnen.Image = My.Resources.Resources.icon_zahnrad
    Me.Button_DSVAlpin_Oeffnen.Location = New System.Drawing.Point(217, 281)
    Me.Button_DSVAlpin_Oeffnen.Name = "Button_DSVAlpin_Oeffnen"
    Me.Button_DSVAlpin_Oeffnen.Size = New System.Drawing.Size(150, 120)
    Me.Button_DSVAlpin_Oeffnen.TabIndex = 7
    Me.Button_DSVAlpin_Oeffnen.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Signatur" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eintragen"
    Me.Button_DSVAlpin_Oeffnen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
    Me.Button_DSVAlpin_Oeffnen.UseVisualStyleBackColor = True
    '
    'Textbox_PfadDSVAlpin
    '
    Me.Textbox_PfadDSVAlpin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Textbox_PfadDSVAlpin.Location = New System.Drawing.Point(217, 196)
    Me.Textbox_PfadDSVAlpin.Name = "Textbox_PfadDSVAlpin"
    Me.Textbox_PfadDSVAlpin.Size = New System.Drawing.Size(703, 23)
    Me.Textbox_PfadDSVAlpin.TabIndex = 6
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(58, 78)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(182, 17)
    Me.Label4.TabIndex = 9
    Me.Label4.Text = "support@zeitmessung.example"
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(13, 243)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(156, 16)
    Me.Label5.TabIndex = 10
    Me.Label5.Text = "Dralevik Signatur"
    '
    'TextBox_Signatur
    '
    Me.TextBox_Signatur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TextBox_Signatur.Location = New System.Drawing.Point(217, 242)
    Me.TextBox_Signatur.Name = "TextBox_Signatur"
    Me.TextBox_Signatur.Size = New System.Drawing.Size(703, 22)
    Me.TextBox_Signatur.TabIndex = 11
    '
    'OpenFileDialog1
    '
    Me.OpenFileDialog1.FileName = "OpenFileDialog1"
    '
    'SignaturAnfordern
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(945, 416)
    Me.Controls.Add(Me.TextBox_Signatur)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.LabelDSVAlpinBewerbsdatei)
    Me.Controls.Add(Me.Button_DSVAlpin_Oeffnen)
    Me.Controls.Add(Me.Textbox_PfadDSVAlpin)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Label2)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "SignaturAnfordern"
    Me.Text = "Signatur"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents LabelDSVAlpinBewerbsdatei As System.Windows.Forms.Label
  Friend WithEvents Button_DSVAlpin_Oeffnen As System.Windows.Forms.Button
  Friend WithEvents Textbox_PfadDSVAlpin As System.Windows.Forms.TextBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents TextBox_Signatur As System.Windows.Forms.TextBox
  Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
