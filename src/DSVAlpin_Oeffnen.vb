''' <summary>
''' Lets the user choose a DSVAlpin competition file and, if it passes checks, makes it the file
''' open in Hauptmenue. Clicking the text box opens the file dialog, whose confirmed path replaces
''' the placeholder. The open button stores a Jet OLE DB connection string in settings, then runs
''' the signature check and the database check in that order. On success it passes path, type and
''' organizer to Hauptmenue and refreshes it.
''' </summary>
Public Class DSVAlpin_Oeffnen

    Private Sub DSVAlpinOeffnen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button_DSVAlpin_Oeffnen.Enabled = True
        ' This placeholder doubles as the marker the open handler compares against to detect that
        ' no file was chosen.
        Textbox_PfadDSVAlpin.Text = "--- DSVAlpin Bewerbsdatei wählen ---"

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Textbox_PfadDSVAlpin.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub PfadDSVAlpin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Textbox_PfadDSVAlpin.Click
        OpenFileDialog1.ShowDialog()

    End Sub

    Private Sub Button_DSVAlpin_Oeffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DSVAlpin_Oeffnen.Click

        ' While the placeholder remains, clicking does nothing; any other text is used as the
        ' path.
        If (Textbox_PfadDSVAlpin.Text = "--- DSVAlpin Bewerbsdatei wählen ---") Then

        Else
            ' Disabled during the checks and re-enabled only when the database check fails.
            Button_DSVAlpin_Oeffnen.Enabled = False

            'Pfad der Datei in Settings schreiben
            My.Settings.Item("DSVAlpinConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Textbox_PfadDSVAlpin.Text

            'Datei auf Signatur testen
            Dim mySignatur As New Signatur
            mySignatur.SignaturTesten()
            ' Results are copied to locals before the object is released.
            Dim bewerbErlaubt As Boolean = mySignatur.BewerbErlaubt
            Dim hinweis As String = mySignatur.Hinweis
            Dim ausrichter As String = mySignatur.Ausrichter
            mySignatur = Nothing
            ' Without a valid signature, the request form receives the hint and path, and this
            ' form closes without touching Hauptmenue.
            If Not (bewerbErlaubt) Then
                SignaturAnfordern.Show()
                SignaturAnfordern.Label1.Text = hinweis
                SignaturAnfordern.Textbox_PfadDSVAlpin.Text = Textbox_PfadDSVAlpin.Text
                Me.Close()
                Exit Sub
            End If

            'DSVAlpin Ausrichter an Hauptmenue übergeben
            Hauptmenue.DSVAlpinAusrichter = ausrichter

            Dim meinDSVAlpin As New DSVAlpin
            Dim antwortMDBTesten As String = meinDSVAlpin.MDBTesten()
            meinDSVAlpin = Nothing
            ' A non-empty answer is an error text; it is shown and the user may retry.
            If antwortMDBTesten.Length > 0 Then
                MsgBox(antwortMDBTesten)
                Button_DSVAlpin_Oeffnen.Enabled = True
                Exit Sub
            End If

            'Pfad der Datei und Style in Hauptmenue-Variablen übertragen
            Hauptmenue.BewerbsdateiPfad = Textbox_PfadDSVAlpin.Text
            Hauptmenue.BewerbsdateiTyp = "DSVAlpin"

            'Infofelder im Hauptmenue aktualisieren
            Hauptmenue.InfofelderAktualisieren()

            'Menü aktualisieren
            Hauptmenue.MenueAktualisieren()


            'Fenster schließen
            Me.Close()
        End If

    End Sub

End Class
