' Form that builds a points ranking for chosen nations. On load it fills a list with the
' place-to-points rows of one fixed points scheme, and a checklist with each nation found among
' the participants. On the button click it first creates a selection table and writes the checked
' nations into it. It then enters places per gender and then points per gender, drops the
' selection table again and opens the result dialog modally. The progress bar advances once after
' each of these three stages, so its maximum is 3.
Imports System.Data.OleDb
Public Class DSVAlpinErstellePunktewertung

#Region "Events"

    Private Sub Button_ErstellePunktewertung_Click(sender As Object, e As EventArgs) Handles Button_ErstellePunktewertung.Click
        ' Kept disabled until the result dialog closes, so a second click cannot start the
        ' sequence again while the selection table exists.
        Button_ErstellePunktewertung.Enabled = False
        ' Progressbar anzeigen
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 3
        ProgressBar1.Value = 0
        ProgressBar1.Step = 1

        Dim DB As New DRALEVIK.DB
        ' The table must exist before the checked nations are inserted into it. It is removed only
        ' after both gender steps have run.
        DB.ErstelleTabelle_AuswahlNation()
        UebernehmeNationen()
        ProgressBar1.Value = 1

        Dim DSVAlpin As New DRALEVIK.DSVAlpin
        DSVAlpin.PlatzProGeschlechtEintragen()
        ProgressBar1.Value = 2

        DSVAlpin.PunkteProGeschlechtEintragen()
        ProgressBar1.Value = 3

        DSVAlpin = Nothing

        DB.LoescheTabelle_AuswahlNation()
        DB = Nothing
        DSVAlpinPunktewertung.ShowDialog()
        ProgressBar1.Value = 0
        Button_ErstellePunktewertung.Enabled = True
    End Sub

    Private Sub UebernehmeNationen()
        Dim tabellenname As New AuswahlNation
        ' Only checked entries are inserted; with none checked, the selection table stays empty.
        For Each Item In CheckedListBox_Nationen.CheckedItems
            tabellenname.Insert(Item.ToString)
        Next
    End Sub
#End Region

#Region "Initialisieren"

    Private Sub DSVAlpinErstellePunktewertung_Load(sender As Object, e As EventArgs) Handles Me.Load
        Listview_Punkteschema_Fuellen()
        Checklistbox_Nationen_Fuellen()
    End Sub

    Private Sub Listview_Punkteschema_Fuellen()
        Dim AccessConnection As New OleDbConnection
        Dim AccessCommand As New OleDbCommand
        Dim AccessDataReader As OleDbDataReader
        ListView_Punkteschema.Items.Clear()

        AccessConnection.ConnectionString = My.Settings("DralevikConnectionString")
        AccessCommand.Connection = AccessConnection
        ' The scheme name is fixed in the query, and sorting by place lists the rows in ascending
        ' order of place.
        AccessCommand.CommandText = "SELECT Punkteschema, Platz, Punkte FROM Punkteschema WHERE Punkteschema = 'WC-30' ORDER BY Platz"
        Try
            AccessConnection.Open()
            AccessDataReader = AccessCommand.ExecuteReader
            While AccessDataReader.Read
                With ListView_Punkteschema.Items.Add(AccessDataReader("Platz"))
                    .SubItems.Add(AccessDataReader("Punkte"))
                End With
            End While
            AccessDataReader.Close()
            AccessConnection.Close()
        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not IsNothing(AccessConnection) Then
                AccessConnection.Dispose()
            End If
        End Try
    End Sub

    Private Sub Checklistbox_Nationen_Fuellen()
        Dim AccessConnection As New OleDbConnection
        Dim AccessCommand As New OleDbCommand
        Dim AccessDataReader As OleDbDataReader
        CheckedListBox_Nationen.Items.Clear()

        ' The nations come from a different database than the points scheme, hence the separate
        ' connection string.
        AccessConnection.ConnectionString = My.Settings("DSVAlpinConnectionString")
        AccessCommand.Connection = AccessConnection
        ' GROUP BY returns each nation once, so the checklist holds no duplicates.
        AccessCommand.CommandText = "SELECT nation FROM tblTeilnehmer GROUP BY nation ORDER BY nation"
        Try
            AccessConnection.Open()
            AccessDataReader = AccessCommand.ExecuteReader
            While AccessDataReader.Read
                CheckedListBox_Nationen.Items.Add(AccessDataReader("nation"))
            End While
            AccessDataReader.Close()
            AccessConnection.Close()
        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            If Not IsNothing(AccessConnection) Then
                AccessConnection.Dispose()
            End If
        End Try
        ' Lets a single click toggle a nation's check mark instead of first selecting the item.
        CheckedListBox_Nationen.CheckOnClick = True
    End Sub
#End Region

End Class
