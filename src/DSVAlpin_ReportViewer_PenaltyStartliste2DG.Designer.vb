<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpin_ReportViewer_PenaltyStartliste2DG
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
        Me.DSVAlpinBewerbsdatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss = New DRALEVIK.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss()
        Me.tblTeilnehmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dralevik_PenaltyStartliste2DG = New DRALEVIK.Dralevik_PenaltyStartliste2DG()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DSVAlpinBewerbsdatenTableAdapter = New DRALEVIK.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFussTableAdapters.DSVAlpinBewerbsdatenTableAdapter()
        Me.tblTeilnehmerTableAdapter = New DRALEVIK.Dralevik_PenaltyStartliste2DGTableAdapters.tblTeilnehmerTableAdapter()
        CType(Me.DSVAlpinBewerbsdatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTeilnehmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dralevik_PenaltyStartliste2DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'tblTeilnehmerBindingSource
        '
        Me.tblTeilnehmerBindingSource.DataMember = "tblTeilnehmer"
        Me.tblTeilnehmerBindingSource.DataSource = Me.Dralevik_PenaltyStartliste2DG
        '
        'Dralevik_PenaltyStartliste2DG
        '
        Me.Dralevik_PenaltyStartliste2DG.DataSetName = "Dralevik_PenaltyStartliste2DG"
        Me.Dralevik_PenaltyStartliste2DG.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "KopfUndFuss"
        ReportDataSource1.Value = Me.DSVAlpinBewerbsdatenBindingSource
        ReportDataSource2.Name = "tblTeilnehmer"
        ReportDataSource2.Value = Me.tblTeilnehmerBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DRALEVIK.DSVAlpin_Report_PenaltyStartliste2DG.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(775, 815)
        Me.ReportViewer1.TabIndex = 0
        '
        'DSVAlpinBewerbsdatenTableAdapter
        '
        Me.DSVAlpinBewerbsdatenTableAdapter.ClearBeforeFill = True
        '
        'tblTeilnehmerTableAdapter
        '
        Me.tblTeilnehmerTableAdapter.ClearBeforeFill = True
        '
        'DSVAlpin_ReportViewer_PenaltyStartliste2DG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 793)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "DSVAlpin_ReportViewer_PenaltyStartliste2DG"
        Me.Text = "Penalty Startliste 2. DG"
        CType(Me.DSVAlpinBewerbsdatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTeilnehmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dralevik_PenaltyStartliste2DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DSVAlpinBewerbsdatenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss As DRALEVIK.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss
    Friend WithEvents tblTeilnehmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dralevik_PenaltyStartliste2DG As DRALEVIK.Dralevik_PenaltyStartliste2DG
    Friend WithEvents DSVAlpinBewerbsdatenTableAdapter As DRALEVIK.Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFussTableAdapters.DSVAlpinBewerbsdatenTableAdapter
    Friend WithEvents tblTeilnehmerTableAdapter As DRALEVIK.Dralevik_PenaltyStartliste2DGTableAdapters.tblTeilnehmerTableAdapter
End Class
