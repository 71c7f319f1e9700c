<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpin_ReportViewer_TeamwertungNachVerein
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
        Me.tblTeilnehmerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dralevik_ResultateMitPunkteProGeschlecht = New DRALEVIK.Dralevik_ResultateMitPunkteProGeschlecht()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tblTeilnehmerTableAdapter = New DRALEVIK.Dralevik_ResultateMitPunkteProGeschlechtTableAdapters.tblTeilnehmerTableAdapter()
        CType(Me.tblTeilnehmerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dralevik_ResultateMitPunkteProGeschlecht, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblTeilnehmerBindingSource
        '
        Me.tblTeilnehmerBindingSource.DataMember = "tblTeilnehmer"
        Me.tblTeilnehmerBindingSource.DataSource = Me.Dralevik_ResultateMitPunkteProGeschlecht
        '
        'Dralevik_ResultateMitPunkteProGeschlecht
        '
        Me.Dralevik_ResultateMitPunkteProGeschlecht.DataSetName = "Dralevik_ResultateMitPunkteProGeschlecht"
        Me.Dralevik_ResultateMitPunkteProGeschlecht.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "tblTeilnehmer"
        ReportDataSource1.Value = Me.tblTeilnehmerBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "DRALEVIK.DSVAlpin_Report_TeamwertungNachVerein.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(775, 815)
        Me.ReportViewer1.TabIndex = 0
        '
        'tblTeilnehmerTableAdapter
        '
        Me.tblTeilnehmerTableAdapter.ClearBeforeFill = True
        '
        'DSVAlpin_ReportViewer_TeamwertungNachVerein
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 793)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "DSVAlpin_ReportViewer_TeamwertungNachVerein"
        Me.Text = "Teamwertung nach Verein"
        CType(Me.tblTeilnehmerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dralevik_ResultateMitPunkteProGeschlecht, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tblTeilnehmerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dralevik_ResultateMitPunkteProGeschlecht As DRALEVIK.Dralevik_ResultateMitPunkteProGeschlecht
    Friend WithEvents tblTeilnehmerTableAdapter As DRALEVIK.Dralevik_ResultateMitPunkteProGeschlechtTableAdapters.tblTeilnehmerTableAdapter
End Class
