' Lets the user switch the competition type stored in tblBewerb to another entry of tblBewerbstyp.
' On load, the current type name is shown in a text box and all type names are listed in a combo
' box with the current one preselected. The button looks up the number of the chosen name, writes
' it to tblBewerb, deletes the imported data through DSVAlpin.DatenLoeschen, resets the shared
' values on Hauptmenue and refreshes its display. Every database step opens its own connection
' from the DSVAlpinConnectionString setting.
Imports System.Data.OleDb

Public Class DSVAlpin_ChangeBewerbstyp

    ''' <summary>
    ''' The text box must be filled first, because the combo box selection is made by comparing
    ''' against the text box text.
    ''' </summary>
    Private Sub DSVAlpinChangeBewerbstyp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Buttons freigeben
        Button_BewerbstypAendern.Enabled = True

        'Textboxen mit allen Infos aus dem Bewerb füllen
        Call Textbox_AktuelleBewerbstyp_Fuellen()

        'Combobox mit allen Infos aus dem Bewerb füllen
        Call Combobox_NeuerBewerbstyp_Fuellen()

    End Sub

    Private Sub Textbox_AktuelleBewerbstyp_Fuellen()
        Dim myOleDbConnection As New OleDbConnection()
        Dim myOleDbCommand As New OleDbCommand()
        Dim myOleDbReader As OleDbDataReader

        'Verbindung herstellen und DataReader generieren
        myOleDbConnection.ConnectionString = My.Settings.Item("DSVAlpinConnectionString")
        myOleDbCommand.Connection = myOleDbConnection
        ' Only the first tblBewerb row is read. If there is no row or no matching type, Read
        ' returns False and reading the field throws, so the message is shown and the text box
        ' keeps its old text.
        myOleDbCommand.CommandText = "select top 1 tblBewerbstyp.typname from tblBewerb INNER JOIN tblBewerbstyp ON tblBewerbstyp.btyp = tblBewerb.typ"
        Try
            myOleDbConnection.Open()
            myOleDbReader = myOleDbCommand.ExecuteReader()
            myOleDbReader.Read()

            'Felder befüllen
            Textbox_AktuellerBewerbstyp.Text = myOleDbReader("typname")

            'Verbindung schließen
            myOleDbReader.Close()
            myOleDbConnection.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        Finally
            ' On success reader and connection are already closed here, and closing a closed
            ' OleDbConnection does nothing.
            If myOleDbReader IsNot Nothing Then myOleDbReader.Close()
            myOleDbConnection.Close()
        End Try

    End Sub

    Private Sub Combobox_NeuerBewerbstyp_Fuellen()
        Dim myOleDbConnection As New OleDbConnection()
        Dim myOleDbCommand As New OleDbCommand()
        Dim myOleDbReader As OleDbDataReader

        'Verbindung herstellen und DataReader generieren
        myOleDbConnection.ConnectionString = My.Settings.Item("DSVAlpinConnectionString")
        myOleDbCommand.Connection = myOleDbConnection
        ' Only the names go into the list. The number belonging to a chosen name is looked up
        ' again later by Get_btyp_for_typname.
        myOleDbCommand.CommandText = "select btyp, typname from tblBewerbstyp ORDER BY btyp"
        Try
            myOleDbConnection.Open()
            myOleDbReader = myOleDbCommand.ExecuteReader()

            'Combobox befüllen
            ComboBox_NeuerBewerbstyp.Items.Clear()
            While myOleDbReader.Read()
                ComboBox_NeuerBewerbstyp.Items.Add(myOleDbReader("typname"))
            End While

            'Verbindung schließen
            myOleDbReader.Close()
            myOleDbConnection.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        End Try

        'Bewerbstyp des geöffneten Bewerbs markieren
        ComboBox_NeuerBewerbstyp.SelectedItem = Textbox_AktuellerBewerbstyp.Text

    End Sub

    Private Sub Button_BewerbstypAendern_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_BewerbstypAendern.Click
        Dim myOleDbConnection As New OleDbConnection()
        Dim myOleDbCommand As OleDbCommand
        Dim newbtyp As Integer
        Dim newtypname As String
        Dim SQLcommand As String
        Dim myDSVAlpin As DSVAlpin

        ' With nothing selected the click is ignored and the form stays open.
        If ComboBox_NeuerBewerbstyp.SelectedItem Is Nothing Then Exit Sub
        newtypname = ComboBox_NeuerBewerbstyp.SelectedItem.ToString

        'Wenn der Bewerbstyp nicht verändert wurde beenden
        If newtypname = Textbox_AktuellerBewerbstyp.Text Then
            Me.Close()
            Exit Sub
        End If

        ' Disabled against a second click. It is re-enabled only if the update fails.
        Button_BewerbstypAendern.Enabled = False

        'Neue typ-Nummer mit typnam abrufen
        newbtyp = Get_btyp_for_typname(newtypname)

        'Verbindung herstellen
        myOleDbConnection.ConnectionString = My.Settings.Item("DSVAlpinConnectionString")

        'Update Bewerb
        Try
            myOleDbConnection.Open()
            ' There is no WHERE clause, so typ is set on every row of tblBewerb. With newbtyp 3
            ' the text is "UPDATE tblBewerb SET typ = 3".
            SQLcommand = "UPDATE tblBewerb SET typ = " & newbtyp
            myOleDbCommand = New OleDbCommand(SQLcommand, myOleDbConnection)
            myOleDbCommand.ExecuteNonQuery()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
            Button_BewerbstypAendern.Enabled = True
            Exit Sub
        Finally
            myOleDbConnection.Close()
        End Try

        'Alle Daten aus der DSVAlpin-Tabelle löschen, damit der Bewerb neu importiert werden kann.
        myDSVAlpin = New DSVAlpin
        ' This runs only after the UPDATE succeeded, because a failed UPDATE leaves the sub
        ' above.
        myDSVAlpin.DatenLoeschen()
        myDSVAlpin = Nothing

        'Globale Infos aktualisieren
        Hauptmenue.DSVAlpinBewerbstyp = newbtyp
        Hauptmenue.DSVAlpinBewerbstypname = newtypname
        Hauptmenue.DSVAlpinDisziplinAnzahlDurchgaenge = 0
        Hauptmenue.DSVAlpinDisziplinBewerbsnummer = String.Empty
        Hauptmenue.DSVAlpinDisziplinBewerbsbezeichnung = String.Empty
        Hauptmenue.DSVAlpinDisziplinName = String.Empty
        Hauptmenue.DSVAlpinDisziplinTyp = 0
        Hauptmenue.DSVAlpinDisziplinAuswertung = String.Empty
        Hauptmenue.DSVAlpinDisziplinTiming = String.Empty

        'GUI aktualisieren 
        Call Hauptmenue.InfofelderAktualisieren()
        Call Hauptmenue.MenueAktualisieren()

        ' The form is closed before the confirmation appears, so the message is no longer tied to
        ' this dialog.
        Me.Close()
        MsgBox("Der Bewerbstyp wurde in '" & newtypname & "' geändert." & _
               " Alle bereits importierten Daten wurden gelöscht." & Chr(13) & Chr(10) & _
               "Zur weiteren Bearbeitung müssen die Resultate neu importiert werden.")

    End Sub

    ''' <summary>
    ''' Returns the btyp of the first row whose typname matches. If nothing matches, Read returns
    ''' False and the field access throws. The catch shows the message and the initial 0 is
    ''' returned.
    ''' </summary>
    Private Function Get_btyp_for_typname(ByVal typname As String) As Integer
        Dim myOleDbConnection As New OleDbConnection()
        Dim myOleDbCommand As New OleDbCommand()
        Dim myOleDbReader As OleDbDataReader
        Dim btyp As Integer = 0

        'Reader generieren
        myOleDbConnection.ConnectionString = My.Settings.Item("DSVAlpinConnectionString")
        myOleDbCommand.Connection = myOleDbConnection
        myOleDbCommand.CommandText = "select btyp FROM tblBewerbstyp WHERE typname = ?"
        ' OleDb binds "?" placeholders by position, so the parameter name is not used and only the
        ' order counts.
        myOleDbCommand.Parameters.AddWithValue("@typname", typname)
        Try
            'Abfragen ausführen
            myOleDbConnection.Open()
            myOleDbReader = myOleDbCommand.ExecuteReader()
            myOleDbReader.Read()
            btyp = myOleDbReader("btyp")
            myOleDbReader.Close()
            myOleDbConnection.Close()

        Catch ex As Exception
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
            MsgBox(ex.Message)
        End Try
        Return btyp
    End Function

End Class
