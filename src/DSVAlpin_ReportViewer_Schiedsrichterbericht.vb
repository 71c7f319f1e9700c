''' <summary>
''' On load, fills the competition data for the number held by Hauptmenue, then renders the report
''' from it.
''' </summary>
Public Class DSVAlpin_ReportViewer_Schiedsrichterbericht

    Private Sub DSVAlpin_ReportViewer_Schiedsrichterbericht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DSVAlpinBewerbsdatenTableAdapter.Fill(Me.Dralevik_DSVAlpinBewerbsdaten.DSVAlpinBewerbsdaten, Hauptmenue.DSVAlpinDisziplinBewerbsnummer)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
