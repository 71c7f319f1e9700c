' Drives the penalty workflow for one selected run of a competition: a combo box is filled with
' run numbers 1 to N from Hauptmenue, and the chosen run decides which buttons are enabled.
' Calculating penalties runs Penalty first and then DSVAlpin's start-order calculation, with a
' two-step progress bar. Writing penalty times first makes a timestamped copy of the competition
' file, then loads the stored penalty values and passes them per gender to DSVAlpin. The report
' buttons hide both progress bars and open modal report viewers.
Imports System.IO
Public Class DSVAlpin_Penaltybericht


    Private Sub Button_SchiedsrichterberichtAnzeigen_Click(sender As Object, e As EventArgs) Handles Button_ShowPenaltybericht.Click
        ProgressBar1.Visible = False
        ProgressBar2.Visible = False
        DSVAlpin_ReportViewer_Penaltybericht.ShowDialog()
    End Sub

    ''' <summary>
    ''' All buttons start disabled and are only enabled by ButtonsEinAusblenden once a run 1 or 2 is
    ''' selected. With zero runs configured, none is selected, so every button stays disabled.
    ''' </summary>
    Private Sub DSVAlpin_ErstelleDSVAlpinPenaltybericht_Load(sender As Object, e As EventArgs) Handles Me.Load
        Button_CalcPenalties.Enabled = False
        Button_ShowPenaltybericht.Enabled = False
        Button_UpdatePenaltyzeitenInDSVAlpin.Enabled = False
        Button_ShowStartliste2Dg.Enabled = False
        Button_ShowDifferenzliste.Enabled = False
        ProgressBar1.Visible = False
        ProgressBar2.Visible = False

        'Alle Durchgänge in Combobox ausgeben
        Combobox_Durchgang_Fuellen()

        'Buttons ein- und ausblenden
        ButtonsEinAusblenden()

        'Fokus auf Durchgang setzen
        ComboBox_Durchgang.Focus()

    End Sub

    'Combobox mit den Durchgängen (Anzahl Durchgänge wurde in Disziplinauswahl gewählt und in DSVAlpinDisziplinAnzahlDurchgaenge abgelegt)
    Private Sub Combobox_Durchgang_Fuellen()
        Dim DisziplinAnzahl As Integer = Hauptmenue.DSVAlpinDisziplinAnzahlDurchgaenge
        Dim i As Integer = 1

        ComboBox_Durchgang.Items.Clear()
        ' Adds the Integers 1 to DisziplinAnzahl in order. For example, a count of 2 yields items
        ' 1 and 2. A count of 0 or less leaves the list empty.
        While True
            If i > DisziplinAnzahl Then
                Exit While
            Else
                ComboBox_Durchgang.Items.Add(i)
                i = i + 1
            End If
        End While
        ' Items are boxed Integers, so assigning 1 selects the first item when it exists. The
        ' selection change raises SelectedIndexChanged, which updates the buttons.
        ComboBox_Durchgang.SelectedItem = 1
    End Sub

    'Startreihenfolge für den angegebenen Durchgang berechnen
    Private Sub Startliste2DgBerechnen_Click(sender As Object, e As EventArgs)

        ' Performs the same start-order calculation as the second step of
        ' PenaltiesBerechnen_Click, but without penalty calculation or progress display.
        Cursor = Cursors.WaitCursor

        Dim CDSVAlpin As New DSVAlpin
        CDSVAlpin.CalcStartpos2DG(15, ComboBox_Durchgang.SelectedItem)
        CDSVAlpin = Nothing

        Cursor = Cursors.Default

        MsgBox("Startreihenfolge wurde berechnet!")

    End Sub

    ''' <summary>
    ''' The progress bar counts two phases: penalties calculated (value 1) and start order
    ''' calculated (value 2).
    ''' </summary>
    Private Sub PenaltiesBerechnen_Click(sender As Object, e As EventArgs) Handles Button_CalcPenalties.Click

        ProgressBar2.Visible = False
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 2
        ProgressBar1.Value = 0
        ProgressBar1.Step = 1

        Cursor = Cursors.WaitCursor

        Dim CPenalty As New Penalty
        CPenalty.PenaltyBerechnenUndEintragen(ComboBox_Durchgang.SelectedItem)
        ' Deletion through Delete_DSVAlpinPenaltyZUoderDQoderNIZ happens only for run 1. For run
        ' 2, entries already present are kept before FuelleDQorNIZ runs.
        If ComboBox_Durchgang.SelectedItem = 1 Then
            CPenalty.Delete_DSVAlpinPenaltyZUoderDQoderNIZ(Hauptmenue.DSVAlpinBewerbsname)
        End If
        ' Reads the women's and men's best-time penalty values from the same Penalty instance
        ' after PenaltyBerechnenUndEintragen has run on it.
        CPenalty.FuelleDQorNIZ(Hauptmenue.DSVAlpinBewerbsname, ComboBox_Durchgang.SelectedItem, CPenalty.Penalty_BestzeitWeiblichPenalty, CPenalty.Penalty_BestzeitMaennlichPenalty)
        CPenalty = Nothing
        ProgressBar1.Value = 1

        'Startreihenfolge für den angegebenen Durchgang berechnen
        Dim CDSVAlpin As New DSVAlpin
        CDSVAlpin.CalcStartpos2DG(15, ComboBox_Durchgang.SelectedItem)
        CDSVAlpin = Nothing
        ProgressBar1.Value = 2

        Cursor = Cursors.Default

        MsgBox("Penalties wurden berechnet!")

    End Sub


    Private Sub Startliste2DgAnzeigen_Click(sender As Object, e As EventArgs) Handles Button_ShowStartliste2Dg.Click
        ProgressBar1.Visible = False
        ProgressBar2.Visible = False
        DSVAlpin_ReportViewer_PenaltyStartliste2DG.ShowDialog()
    End Sub

    Private Sub PenaltiesInDSVAlpinEintragen_Click(sender As Object, e As EventArgs) Handles Button_UpdatePenaltyzeitenInDSVAlpin.Click
        Dim Auswahl As Integer
        Dim CPenalty As Penalty
        Dim CDSVAlpin As DSVAlpin
        Dim Dateipfad As String
        Dim Dateinamenskopf As String
        Dim Dateinamenserweiterung As String
        Dim Jetzt As Date

        ProgressBar1.Visible = False

        Auswahl = MsgBox("Dralevik.NET verändert nun die DSVAlpin-Bewerbsdatei! " & vbCrLf & vbCrLf & _
        "Für die infrage kommenden Läufer werden deren bestehende Laufzeiten mit den Penaltyzeiten überschrieben. " & _
        "Ausserdem werden diese Läufer auf 'im Bewerb' gesetzt. Vor dieser Aktion wird eine Kopie der DSVAlpin-Bewerbsdatei erstellt." _
        & vbCrLf & vbCrLf & "Möchtest Du diese Aktion jetzt durchführen?", MsgBoxStyle.YesNo)

        ' Only the explicit No answer aborts. Yes continues with the backup and the write.
        If Auswahl = MsgBoxResult.No Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        'Vor dem Eintragen der Penaltyzeiten das Original der DSVAlpin-Bewerbsdatei kopieren
        Jetzt = Now
        Dateinamenskopf = Path.GetFileName(Hauptmenue.BewerbsdateiPfad)
        Dateinamenserweiterung = Path.GetExtension(Hauptmenue.BewerbsdateiPfad)
        Dateipfad = Path.GetDirectoryName(Hauptmenue.BewerbsdateiPfad)
        ' The extension is cut from the file name and a timestamp is inserted before it. For
        ' example, Bewerb.ext in folder D becomes D\Bewerb_yyyyMMdd_HHmmss.ext. A path without an
        ' extension keeps its whole name.
        Dim fi2DsvAlpinKopie As String = Dateipfad & "\" & Microsoft.VisualBasic.Left(Dateinamenskopf, Len(Dateinamenskopf) - Len(Dateinamenserweiterung)) & "_" & _
                               Jetzt.ToString("yyyyMMdd_HHmmss") & Dateinamenserweiterung
        ' The copy is made before any change, so a failing copy raises an exception before the
        ' competition file is touched.
        FileCopy(Hauptmenue.BewerbsdateiPfad, fi2DsvAlpinKopie)

        CPenalty = New Penalty
        ' Uses the stored penalty values from LadePenalty instead of recalculating them, so
        ' penalties should be calculated before this step.
        CPenalty.LadePenalty()
        CDSVAlpin = New DSVAlpin

        'Penaltyzeiten eintragen
        CDSVAlpin.InsertPenaltyzeitFuerZeitueberschreiter(ComboBox_Durchgang.SelectedItem, "W", CPenalty.Penalty_BestzeitWeiblichPenalty)
        CDSVAlpin.InsertPenaltyzeitFuerZeitueberschreiter(ComboBox_Durchgang.SelectedItem, "M", CPenalty.Penalty_BestzeitMaennlichPenalty)
        CDSVAlpin.InsertPenaltyzeitFuerDQundNIZ(ComboBox_Durchgang.SelectedItem, "W", CPenalty.Penalty_BestzeitWeiblichPenalty)
        CDSVAlpin.InsertPenaltyzeitFuerDQundNIZ(ComboBox_Durchgang.SelectedItem, "M", CPenalty.Penalty_BestzeitMaennlichPenalty)

        CDSVAlpin = Nothing
        CPenalty = Nothing

        Me.Cursor = Cursors.Default

        MsgBox("Die Penaltyzeiten wurden in die DSV Bewerbsdatei eingetragen!" & vbCrLf & vbCrLf & "Die Bewerbsdatei wurde zuvor nach " & fi2DsvAlpinKopie & " kopiert!")

    End Sub

    Private Sub DifferenzlisteAnzeigen_Click(sender As Object, e As EventArgs) Handles Button_ShowDifferenzliste.Click
        ProgressBar1.Visible = False
        ProgressBar2.Visible = False
        DSVAlpin_ReportViewer_PenaltyDifferenzliste.ShowDialog()
    End Sub

    Private Sub ComboBox_Durchgang_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_Durchgang.SelectedIndexChanged

        'Buttons ein-/ausschalten, je nachdem welcher Durchgang ausgewählt ist
        ButtonsEinAusblenden()

    End Sub

    ''' <summary>
    ''' Run 1 allows the second-run start list but not the difference list, and run 2 the reverse.
    ''' Any other selection leaves the button states unchanged.
    ''' </summary>
    Private Sub ButtonsEinAusblenden()

        'Buttons ein-/ausschalten, je nachdem welcher Durchgang ausgewählt ist
        If ComboBox_Durchgang.SelectedItem = 1 Then
            Button_CalcPenalties.Enabled = True
            Button_ShowPenaltybericht.Enabled = True
            Button_UpdatePenaltyzeitenInDSVAlpin.Enabled = True
            Button_ShowStartliste2Dg.Enabled = True
            Button_ShowDifferenzliste.Enabled = False

        ElseIf ComboBox_Durchgang.SelectedItem = 2 Then
            Button_CalcPenalties.Enabled = True
            Button_ShowPenaltybericht.Enabled = True
            Button_UpdatePenaltyzeitenInDSVAlpin.Enabled = True
            Button_ShowStartliste2Dg.Enabled = False
            Button_ShowDifferenzliste.Enabled = True
        End If

        ProgressBar1.Visible = False
        ProgressBar2.Visible = False

    End Sub


End Class
