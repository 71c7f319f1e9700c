''' <summary>
''' Collects a DSVAlpin file path and a signature, then has DRALEVIK.DSVAlpin.SignaturEintragen
''' write that signature into the file. Clicking the path textbox opens the file dialog, whose
''' FileOk handler copies the chosen name into that textbox. The button exits silently while the
''' placeholder text or an empty signature remains; otherwise it confirms, opens DSVAlpin_Oeffnen
''' with the same path, and closes this form.
''' </summary>
Public Class SignaturAnfordern

  Private Sub OpenFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
    Textbox_PfadDSVAlpin.Text = OpenFileDialog1.FileName
  End Sub

  Private Sub PfadDSVAlpin_Click(sender As Object, e As EventArgs) Handles Textbox_PfadDSVAlpin.Click
    OpenFileDialog1.ShowDialog()
  End Sub

  Private Sub Button_DSVAlpin_Oeffnen_Click(sender As System.Object, e As System.EventArgs) Handles Button_DSVAlpin_Oeffnen.Click

    If Textbox_PfadDSVAlpin.Text = "--- DSVAlpin Bewerbsdatei wählen ---" Then
      Exit Sub
    End If

    If TextBox_Signatur.Text = String.Empty Then
      Exit Sub
    End If

    Dim DA As New DRALEVIK.DSVAlpin

    DA.SignaturEintragen(Textbox_PfadDSVAlpin.Text, TextBox_Signatur.Text)
    DA = Nothing

    MsgBox("Die Dralevik-Signatur wurde erfolgreich eingetragen." & vbCrLf & "Du kannst Deinen Bewerb nun öffnen!")

    DSVAlpin_Oeffnen.Show()
    DSVAlpin_Oeffnen.Textbox_PfadDSVAlpin.Text = Textbox_PfadDSVAlpin.Text
    Me.Close()
  End Sub


End Class
