''' <summary>
''' Fills tblTeilnehmer when the form loads; the report refresh comes after the fill so it uses the
''' loaded rows.
''' </summary>
Public Class DSVAlpin_ReportViewer_TeamwertungNachVerein

    Private Sub DSVAlpin_ReportViewer_TeamwertungNachVerein_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.tblTeilnehmerTableAdapter.Fill(Me.Dralevik_ResultateMitPunkteProGeschlecht.tblTeilnehmer)

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
