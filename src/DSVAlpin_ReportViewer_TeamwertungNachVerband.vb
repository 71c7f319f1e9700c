''' <summary>
''' On load, fills tblTeilnehmer through its table adapter, then refreshes ReportViewer1 so the
''' report shows those rows.
''' </summary>
Public Class DSVAlpin_ReportViewer_TeamwertungNachVerband

    Private Sub DSVAlpin_ReportViewer_TeamwertungNachVerband_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.tblTeilnehmerTableAdapter.Fill(Me.Dralevik_ResultateMitPunkteProGeschlecht.tblTeilnehmer)

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
