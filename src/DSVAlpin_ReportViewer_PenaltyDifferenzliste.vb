''' <summary>
''' On load, fills two report datasets through table adapters, then refreshes the viewer so the
''' report renders with the loaded rows.
''' </summary>
Public Class DSVAlpin_ReportViewer_PenaltyDifferenzliste

    Private Sub DSVAlpin_ReportViewer_PenaltyDifferenzliste_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Header and footer rows are filtered by Hauptmenue.DSVAlpinDisziplinBewerbsnummer.
        Me.DSVAlpinBewerbsdatenTableAdapter.Fill(Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss.DSVAlpinBewerbsdaten, Hauptmenue.DSVAlpinDisziplinBewerbsnummer)
        ' Unlike the header fill, this passes no discipline number, so the whole penalty table
        ' loads.
        Me.DSVAlpinPenaltyDQorNIZTableAdapter.Fill(Me.Dralevik_PenaltyDifferenzliste.DSVAlpinPenaltyDQorNIZ)
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
