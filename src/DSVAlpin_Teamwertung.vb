''' <summary>
''' Formular, in dem der Nutzer die Wertung festlegen kann
''' </summary>
Public Class DSVAlpin_Teamwertung

    ''' <summary>
    ''' Wertungstabelle erstellen
    ''' </summary>
    Private Sub Button_ErstellePunktewertung_Click(sender As Object, e As EventArgs) Handles Button_ErstellePunktewertung.Click

        'Falls keine Nation gewählt, Prozess abbrechen
        If CheckedListBox_Verbaende.CheckedItems.Count = 0 Then

            ' Stops here with nothing built and the button still enabled, so the user can tick at
            ' least one association and click again.
            MsgBox("Du hast keine Verbände ausgewählt!")
            Exit Sub

            'Ansonsten Button deaktivieren und Wertung erstellen
        Else

            ' Disabling the button blocks a second click while the tables are being rebuilt; it is
            ' enabled again only at the end of this branch.
            Button_ErstellePunktewertung.Enabled = False
            ProgressBar1.Visible = True
            ProgressBar1.Minimum = 0
            ' Maximum 3 matches the three progress updates below: after the selection is copied,
            ' after places are entered, and after points are entered.
            ProgressBar1.Maximum = 3
            ProgressBar1.Value = 0
            ProgressBar1.Step = 1

            'Auswahl-Nation anlegen und ggf. eine veraltete Auswahl-Tabelle löschen 
            Dim DB As New DB
            ' Must run before UebernehmeNationen, because the inserts there go into the selection
            ' table created here.
            DB.ErstelleTabelle_AuswahlNation()

            'Verbände in die Auswahl-Tabelle übertragen 
            UebernehmeNationen()
            ProgressBar1.Value = 1

            'Platz und Punkte in temporäre Tabelle füllen 
            Dim dsvAlpin As New DSVAlpin
            dsvAlpin.PlatzProGeschlechtEintragen()
            ProgressBar1.Value = 2
            dsvAlpin.PunkteProGeschlechtEintragen()
            ProgressBar1.Value = 3
            dsvAlpin = Nothing

            'AuswahlNation wieder löschen 
            DB.LoescheTabelle_AuswahlNation()
            DB = Nothing

            'Teamwertung erstellen, je nach Wertung nach Verein oder Verband 
            If Wertung_Verband.Checked Then
                ' The two report checks are separate, so the verband report and the verein report
                ' can each open. ShowDialog blocks until its report window is closed, so the
                ' progress bar reset and the button re-enable wait for that.
                DSVAlpin_ReportViewer_TeamwertungNachVerband.ShowDialog()
            End If
            If Wertung_Verein.Checked Then
                DSVAlpin_ReportViewer_TeamwertungNachVerein.ShowDialog()
            End If

            ' The bar stays visible but is reset to zero for the next run.
            ProgressBar1.Value = 0

            Button_ErstellePunktewertung.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' In der Datenbank die Läufer markieren, die in die Wertung fallen, für Alpin angelegt 
    ''' </summary>
    Private Sub UebernehmeNationen()
        ' Adds one row per ticked entry, in the order the CheckedListBox lists them.
        Dim auswahlNation As New AuswahlNation
        For Each NationItem As Object In CheckedListBox_Verbaende.CheckedItems
            ' ToString gives the nation text, because the items were added as the raw nation
            ' values read in Checklistbox_Nationen_Fuellen.
            auswahlNation.Insert(NationItem.ToString)
        Next
    End Sub

    ''' <summary>
    ''' Ladeereignis, Punkteschema und Verbände auslesen 
    ''' </summary>
    Private Sub DSVAlpinErstellePunktewertung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listview_Punkteschema_Fuellen()
        Checklistbox_Nationen_Fuellen()
    End Sub

    ''' <summary>
    ''' Shows the fixed 'WC-30' points schema for display, one row per place in ascending order.
    ''' Nothing in this form reads the ListView back.
    ''' </summary>
    Private Sub Listview_Punkteschema_Fuellen()

        Dim SQLConnection As New OleDb.OleDbConnection
        Dim SQLCommand As New OleDb.OleDbCommand
        Dim SQLReader As OleDb.OleDbDataReader

        ListView_Punkteschema.Items.Clear()

        SQLConnection.ConnectionString = My.Settings.Item("DralevikConnectionString")
        SQLCommand.Connection = SQLConnection
        SQLCommand.CommandText = "SELECT Punkteschema, Platz, Punkte FROM Punkteschema" &
                                 " WHERE Punkteschema = 'WC-30'" &
                                 " ORDER BY Platz"

        Try
            SQLConnection.Open()
            SQLReader = SQLCommand.ExecuteReader

            While SQLReader.Read
                ' Items.Add returns the new ListViewItem, so the place becomes the first column
                ' and the points are added to that same row as its subitem.
                ListView_Punkteschema.Items.Add(SQLReader("Platz")).SubItems.Add(SQLReader("Punkte"))
            End While

            SQLReader.Close()
            SQLConnection.Close()

        Catch ex As Exception
            ' On any error the message is traced and shown, and the list keeps only the rows read
            ' before the failure.
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            ' Disposing in Finally closes the connection even when Open or the reader throws
            ' before the Close calls above.
            If SQLConnection IsNot Nothing Then
                SQLConnection.Dispose()
            End If
        End Try

    End Sub

    Private Sub Checklistbox_Nationen_Fuellen()

        Dim SQLConnection As New OleDb.OleDbConnection
        Dim SQLCommand As New OleDb.OleDbCommand
        Dim SQLReader As OleDb.OleDbDataReader

        CheckedListBox_Verbaende.Items.Clear()

        SQLConnection.ConnectionString = My.Settings.Item("DSVAlpinConnectionString")
        SQLCommand.Connection = SQLConnection
        ' GROUP BY lists each nation once, sorted. This reads the DSV Alpin database, while the
        ' points schema comes from the Dralevik database.
        SQLCommand.CommandText = "SELECT nation FROM tblTeilnehmer" &
                                 " GROUP BY nation" &
                                 " ORDER BY nation"

        Try
            SQLConnection.Open()
            SQLReader = SQLCommand.ExecuteReader

            While SQLReader.Read
                CheckedListBox_Verbaende.Items.Add(SQLReader("nation"))
            End While

            SQLReader.Close()
            SQLConnection.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If SQLConnection IsNot Nothing Then
                SQLConnection.Dispose()
            End If
        End Try

        ' With CheckOnClick set, a single click ticks or unticks a nation instead of first
        ' selecting it.
        CheckedListBox_Verbaende.CheckOnClick = True

    End Sub

    Private Sub Wertung_Verein_CheckedChanged(sender As Object, e As EventArgs) Handles Wertung_Verein.CheckedChanged

        ' CheckedChanged also fires when the option is unchecked, so the test limits the clearing
        ' to the moment this option becomes checked. Switching the scoring type therefore removes
        ' every nation tick, and the user must choose again.
        If Wertung_Verein.Checked = True Then
            For i As Integer = 0 To CheckedListBox_Verbaende.Items.Count - 1
                CheckedListBox_Verbaende.SetItemCheckState(i, CheckState.Unchecked)
            Next
        End If

    End Sub

    Private Sub Wertung_Verband_CheckedChanged(sender As Object, e As EventArgs) Handles Wertung_Verband.CheckedChanged

        ' This repeats the Wertung_Verein handler: the nation ticks are cleared only when the
        ' verband option becomes checked.
        If Wertung_Verband.Checked = True Then
            For i As Integer = 0 To CheckedListBox_Verbaende.Items.Count - 1
                CheckedListBox_Verbaende.SetItemCheckState(i, CheckState.Unchecked)
            Next
        End If

    End Sub

End Class
