''' <summary>
''' Builds a copy of a race database in which the second-run times in tblZeit come from a second
''' database file. On load, both path text boxes are pre-filled from a DSVAlpin instance, and
''' clicking either box opens a file dialog that replaces that path. The open button copies the
''' first database into its own folder as the race name plus "_Originalzeiten.mdb". In the copy, it
''' deletes the run-2 rows and inserts the run-2 rows read from the second file. It then removes
''' run-2 rows for participants whose run-1 ergcode is 2 or 3.
''' </summary>
Public Class DSVAlpin_BewersdateiMitOriginalzeiten

    Private Sub DSVAlpin_BewersdateiMitOriginalzeiten_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim MdbPfad As New DSVAlpin()

        ' Both default paths are looked up with the same discipline and event number from the main
        ' menu, so the user only needs to change one if it is wrong.
        Textbox_PfadDSVAlpin1.Text = MdbPfad.PfadMDBVorUpdate1(DRALEVIK.Hauptmenue.DSVAlpinDisziplinBewerbsnummer)
        Textbox_PfadDSVAlpin2.Text = MdbPfad.PfadMDBVorUpdate2(DRALEVIK.Hauptmenue.DSVAlpinDisziplinBewerbsnummer)

        MdbPfad = Nothing

    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Textbox_PfadDSVAlpin1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub OpenFileDialog2_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        Textbox_PfadDSVAlpin2.Text = OpenFileDialog2.FileName
    End Sub

    Private Sub Textbox_PfadDSVAlpin1_Click(sender As Object, e As EventArgs) Handles Textbox_PfadDSVAlpin1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub Textbox_PfadDSVAlpin2_Click(sender As Object, e As EventArgs) Handles Textbox_PfadDSVAlpin2.Click
        OpenFileDialog2.ShowDialog()
    End Sub

    Private Sub Button_DSVAlpin_Oeffnen_Click(sender As Object, e As EventArgs) Handles Button_DSVAlpin_Oeffnen.Click


        Dim MDBvorMit2Durchgaengen As String
        Dim MDBtoDeleteScndDrg As String
        Dim MDBvorMit2DurchgaengenDscnn As New System.Data.OleDb.OleDbConnection
        Dim MDBtoDeleteScndDrgDscnn As New System.Data.OleDb.OleDbConnection
        Dim MDBvorMit2DurchgaengenDbRead As New System.Data.OleDb.OleDbCommand
        Dim MDBtoDeleteScndDrgDbWrite As New System.Data.OleDb.OleDbCommand


        ' If either path is empty, nothing happens and the form stays open.
        If Textbox_PfadDSVAlpin1.Text <> "" AndAlso Textbox_PfadDSVAlpin2.Text <> "" Then

            MDBvorMit2Durchgaengen = Textbox_PfadDSVAlpin1.Text
            ' For example, a first path of C:\Rennen\a.mdb and a race name of Slalom give
            ' C:\Rennen\Slalom_Originalzeiten.mdb, so the source file itself is never altered.
            MDBtoDeleteScndDrg = System.IO.Path.GetDirectoryName(MDBvorMit2Durchgaengen) & "\" & DRALEVIK.Hauptmenue.DSVAlpinBewerbsname & "_Originalzeiten.mdb"
            FileCopy(MDBvorMit2Durchgaengen, MDBtoDeleteScndDrg)

            Dim db As System.Data.OleDb.OleDbDataReader = Nothing
            Try
                MDBtoDeleteScndDrgDscnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & MDBtoDeleteScndDrg
                MDBtoDeleteScndDrgDscnn.Open()

                ' Clearing run 2 first means the rows inserted below replace the copy's own run-2
                ' times instead of sitting beside them.
                Dim SQL2 As String = "DELETE FROM tblZeit WHERE durchgang = 2"
                Dim myCommand As New System.Data.OleDb.OleDbCommand(SQL2, MDBtoDeleteScndDrgDscnn)
                myCommand.ExecuteNonQuery()

                MDBvorMit2DurchgaengenDscnn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Textbox_PfadDSVAlpin2.Text
                MDBvorMit2DurchgaengenDscnn.Open()

                MDBvorMit2DurchgaengenDbRead.Connection = MDBvorMit2DurchgaengenDscnn
                MDBvorMit2DurchgaengenDbRead.CommandText = "select teilnehmer, disziplin, durchgang, ergcode, netto, disqualtext from tblZeit WHERE durchgang = 2"

                db = MDBvorMit2DurchgaengenDbRead.ExecuteReader()


                While db.Read
                    Dim Teilnehmer As Integer
                    Dim Nettozeit As String

                    Teilnehmer = db.Item("teilnehmer")
                    ' A DBNull or zero netto gives "0", and any other value gives its text with
                    ' the decimal comma turned into a point. For example, 65,43 becomes "65.43".
                    ' This string is used only as the zero test on the netto parameter.
                    Nettozeit = IIf(CDec(IIf(IsDBNull(db.Item("netto")), 0, db.Item("netto"))) = 0, "0", Replace(db.Item("netto").ToString, ",", "."))

                    ' OleDb binds ? placeholders by position, so the parameter names are ignored
                    ' and the order of the AddWithValue calls must match the column list.
                    SQL2 = "INSERT INTO tblZeit (teilnehmer, disziplin, durchgang, ergcode, netto, disqualtext) " & "VALUES (?, ?, ?, ?, ?, ?)"
                    Dim myCommand1 As New System.Data.OleDb.OleDbCommand(SQL2, MDBtoDeleteScndDrgDscnn)
                    myCommand1.Parameters.AddWithValue("@teilnehmer", db.Item("teilnehmer"))
                    myCommand1.Parameters.AddWithValue("@disziplin", db.Item("disziplin"))
                    myCommand1.Parameters.AddWithValue("@durchgang", db.Item("durchgang"))
                    myCommand1.Parameters.AddWithValue("@ergcode", db.Item("ergcode"))
                    myCommand1.Parameters.AddWithValue("@netto", IIf(Nettozeit = "0", 0, db.Item("netto")))
                    ' A DBNull disqualification text is stored as a single space.
                    myCommand1.Parameters.AddWithValue("@disqualtext", IIf(IsDBNull(db.Item("disqualtext")), " ", db.Item("disqualtext")))
                    myCommand1.ExecuteNonQuery()

                End While
                db.Close()
                MDBvorMit2DurchgaengenDscnn.Close()

                '   Lösche die Zeiten des 2. Durchgangs von Laüfern, die im 1. Durchgang DNF oder DSQ haben (ergcode)
                SQL2 = "DELETE FROM tblZeit WHERE durchgang = 2 AND teilnehmer IN (SELECT teilnehmer FROM tblZeit WHERE durchgang = 1 AND (ergcode = 2 OR ergcode = 3))"
                ' This runs after the insert loop, so it also removes run-2 rows that were just
                ' copied from the second file.
                Dim myCommand2 As New System.Data.OleDb.OleDbCommand(SQL2, MDBtoDeleteScndDrgDscnn)
                myCommand2.ExecuteNonQuery()

                MDBtoDeleteScndDrgDscnn.Close()
            Finally
                ' Closing a second time after the normal path is harmless, and on an exception
                ' this still releases both files.
                If db IsNot Nothing Then db.Close()
                MDBvorMit2DurchgaengenDscnn.Close()
                MDBtoDeleteScndDrgDscnn.Close()
            End Try

            ' This is reached only when no exception occurred; otherwise the exception propagates
            ' after Finally, and the form stays open.
            MsgBox("Neue Bewerbsdatei " & MDBtoDeleteScndDrg & " erstellt.")

            Me.Close()

        End If


    End Sub


End Class
