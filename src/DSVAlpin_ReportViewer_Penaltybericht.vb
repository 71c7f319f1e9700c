''' <summary>
''' On load, fills the competition data for the discipline number held by Hauptmenue, then refreshes
''' the viewer so the report shows it.
''' </summary>
Public Class DSVAlpin_ReportViewer_Penaltybericht

    Private Sub DSVAlpin_ReportViewer_Penaltybericht_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.DSVAlpinBewerbsdatenTableAdapter.Fill(Me.Dralevik_DSVAlpinBewerbsdaten.DSVAlpinBewerbsdaten, Hauptmenue.DSVAlpinDisziplinBewerbsnummer)
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
