<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpin_ReportViewer_PenaltyDifferenzliste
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DSVAlpinPenaltyDQorNIZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dralevik_PenaltyDifferenzliste = New DRALEVIK.Dralevik_PenaltyDifferenzliste()
        Me.DSVAlpinBewerbsdatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss = New DRALEVIK.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DSVAlpinPenaltyDQorNIZTableAdapter = New DRALEVIK.Dralevik_PenaltyDifferenzlisteTableAdapters.DSVAlpinPenaltyDQorNIZTableAdapter()
        Me.DSVAlpinBewerbsdatenTableAdapter = New DRALEVIK.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFussTableAdapters.DSVAlpinBewerbsdatenTableAdapter()
        CType(Me.DSVAlpinPenaltyDQorNIZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dralevik_PenaltyDifferenzliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSVAlpinBewerbsdatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DSVAlpinPenaltyDQorNIZBindingSource
        '
        Me.DSVAlpinPenaltyDQorNIZBindingSource.DataMember = "DSVAlpinPenaltyDQorNIZ"
        Me.DSVAlpinPenaltyDQorNIZBindingSource.DataSource = Me.Dralevik_PenaltyDifferenzliste
        '
        'Dralevik_PenaltyDifferenzliste
        '
        Me.Dralevik_PenaltyDifferenzliste.DataSetName = "Dralevik_PenaltyDifferenzliste"
        Me.Dralevik_PenaltyDifferenzliste.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DSVAlpinBewerbsdatenBindingSource
        '
        Me.DSVAlpinBewerbsdatenBindingSource.DataMember = "DSVAlpinBewerbsdaten"
        Me.DSVAlpinBewerbsdatenBindingSource.DataSource = Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss
        '
        'Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss
        '
        Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss.DataSetName = "Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss"
        Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "Dralevik_PenaltyDifferenzliste"
        ReportDataSource1.Value = Me.DSVAlpinPenaltyDQorNIZBindingSource
        ReportDataSource2.Name = "Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss"
        ReportDataSource2.Value = Me.DSVAlpinBewerbsdatenBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DRALEVIK.DSVAlpin_Report_PenaltyDifferenzliste.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(775, 815)
        Me.ReportViewer1.TabIndex = 0
        '
        'DSVAlpinPenaltyDQorNIZTableAdapter
        '
        Me.DSVAlpinPenaltyDQorNIZTableAdapter.ClearBeforeFill = True
        '
        'DSVAlpinBewerbsdatenTableAdapter
        '
        Me.DSVAlpinBewerbsdatenTableAdapter.ClearBeforeFill = True
        '
        'DSVAlpin_ReportViewer_PenaltyDifferenzliste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 793)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "DSVAlpin_ReportViewer_PenaltyDifferenzliste"
        Me.Text = "DSVAlpin_ReportViewer_PenaltyDifferenzliste"
        CType(Me.DSVAlpinPenaltyDQorNIZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dralevik_PenaltyDifferenzliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSVAlpinBewerbsdatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DSVAlpinPenaltyDQorNIZBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dralevik_PenaltyDifferenzliste As DRALEVIK.Dralevik_PenaltyDifferenzliste
    Friend WithEvents DSVAlpinBewerbsdatenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss As DRALEVIK.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss
    Friend WithEvents DSVAlpinPenaltyDQorNIZTableAdapter As DRALEVIK.Dralevik_PenaltyDifferenzlisteTableAdapters.DSVAlpinPenaltyDQorNIZTableAdapter
    Friend WithEvents DSVAlpinBewerbsdatenTableAdapter As DRALEVIK.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFussTableAdapters.DSVAlpinBewerbsdatenTableAdapter
End Class
