''' <summary>
''' On load, fills the report's datasets and then renders the report from them.
''' </summary>
Public Class DSVAlpin_ReportViewer_PenaltyStartliste2DG

    Private Sub DSVAlpin_ReportViewer_PenaltyStartliste2DG_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Competition rows are limited to the number held by Hauptmenue, while the participant
        ' table below is loaded unfiltered.
        Me.DSVAlpinBewerbsdatenTableAdapter.Fill(Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss.DSVAlpinBewerbsdaten, Hauptmenue.DSVAlpinDisziplinBewerbsnummer)

        Me.TblTeilnehmerTableAdapter.Fill(Me.Dralevik_PenaltyStartliste2DG.tblTeilnehmer)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
