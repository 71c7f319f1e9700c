' Fills the referee report form when it opens, using the competition record for the currently
' selected race and season read from an OLE DB database. The race number and season come from
' shared values on Hauptmenue, and the connection string comes from the application settings. Each
' nullable column is shown as an empty string when it holds DBNull, while the boolean columns are
' assigned straight to check boxes. Any failure while opening, querying or reading is shown in a
' message box, and the connection is disposed in every case.
Partial Public Class DSVAlpin_Schiedsrichterbericht
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once as the form loads and is the only code that fills these controls. It expects
    ''' exactly one usable row for the race number and season pair, and it reads every value from
    ''' that row in sequence.
    ''' </summary>
    Private Sub DSVAlpinErstelleSchiedsrichterberichtAlpin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim conn As New Data.OleDb.OleDbConnection
        Dim objCmd As New Data.OleDb.OleDbCommand
        Dim objDr As Data.OleDb.OleDbDataReader
        Dim sSql As String

        ' The setting is read by name before the Try block starts. An exception raised by this
        ' lookup therefore escapes the handler and is not turned into a message box.
        conn.ConnectionString = My.Settings("DralevikConnectionString")

        Try
            conn.Open()
            objCmd.Connection = conn

            ' OLE DB binds "?" placeholders by position, not by name. The first parameter added
            ' below fills RennNr and the second fills Saison, so swapping the two AddWithValue
            ' calls would swap the filter values.
            sSql = "SELECT * FROM DSVAlpinBewerbsdaten " &
             "WHERE RennNr = ? " &
                "AND Saison = ?"

            objCmd.CommandText = sSql
            ' The If operator turns a Nothing race number into an empty string, so AddWithValue
            ' always receives a real value rather than Nothing.
            objCmd.Parameters.AddWithValue("?", If(Hauptmenue.DSVAlpinDisziplinBewerbsnummer, String.Empty))
            objCmd.Parameters.AddWithValue("?", Hauptmenue.DSVAlpinSaison)
            objDr = objCmd.ExecuteReader
            ' The Boolean result of Read is not checked. If several rows match, only the first is
            ' shown. If none match, the first column access below throws, control jumps to the
            ' Catch, and the message is shown with every field still blank.
            objDr.Read()

            ' IIf evaluates both branches, which works here because reading a DBNull column
            ' returns DBNull.Value instead of throwing. The chosen Object is converted to text
            ' implicitly. For example, a Datum column holding a date appears in the current
            ' culture's default date and time format, and numeric columns appear as plain digits.
            TextBox_OrganisatorName.Text = IIf(IsDBNull(objDr("OrganisatorName")), String.Empty, objDr("OrganisatorName"))
            TextBox_Veranstaltung.Text = IIf(IsDBNull(objDr("Veranstaltung")), String.Empty, objDr("Veranstaltung"))
            TextBox_Landesverband.Text = IIf(IsDBNull(objDr("OrganisatorLSV")), String.Empty, objDr("OrganisatorLSV"))
            TextBox_Disziplin.Text = IIf(IsDBNull(objDr("Disziplin")), String.Empty, objDr("Disziplin"))
            TextBox_Datum.Text = IIf(IsDBNull(objDr("Datum")), String.Empty, objDr("Datum"))
            TextBox_RennNr.Text = IIf(IsDBNull(objDr("RennNr")), String.Empty, objDr("RennNr"))
            TextBox_SchiedsrichterName.Text = IIf(IsDBNull(objDr("SchiedsrichterName")), String.Empty, objDr("SchiedsrichterName"))
            TextBox_RennleiterName.Text = IIf(IsDBNull(objDr("RennleiterName")), String.Empty, objDr("RennleiterName"))
            TextBox_TrainervertreterName.Text = IIf(IsDBNull(objDr("TrainervertreterName")), String.Empty, objDr("TrainervertreterName"))
            TextBox_SchiedsrichterVereinVerband.Text = IIf(IsDBNull(objDr("SchiedsrichterVereinVerband")), String.Empty, objDr("SchiedsrichterVereinVerband"))
            TextBox_RennleiterVereinVerband.Text = IIf(IsDBNull(objDr("RennleiterVereinVerband")), String.Empty, objDr("RennleiterVereinVerband"))
            TextBox_TrainervertreterVereinVerband.Text = IIf(IsDBNull(objDr("TrainervertreterVereinVerband")), String.Empty, objDr("TrainervertreterVereinVerband"))
            TextBox_EDVKampfrichterName.Text = IIf(IsDBNull(objDr("EDVKampfrichterName")), String.Empty, objDr("EDVKampfrichterName"))
            TextBox_StartrichterName.Text = IIf(IsDBNull(objDr("StartrichterName")), String.Empty, objDr("StartrichterName"))
            TextBox_ZielrichterName.Text = IIf(IsDBNull(objDr("ZielrichterName")), String.Empty, objDr("ZielrichterName"))
            TextBox_EDVKampfrichterVereinVerband.Text = IIf(IsDBNull(objDr("EDVKampfrichterVereinVerband")), String.Empty, objDr("EDVKampfrichterVereinVerband"))
            TextBox_StartrichterVereinVerband.Text = IIf(IsDBNull(objDr("StartrichterVereinVerband")), String.Empty, objDr("StartrichterVereinVerband"))
            TextBox_ZielrichterVereinVerband.Text = IIf(IsDBNull(objDr("ZielrichterVereinVerband")), String.Empty, objDr("ZielrichterVereinVerband"))
            TextBox_Auslosung.Text = IIf(IsDBNull(objDr("Auslosung")), String.Empty, objDr("Auslosung"))
            TextBox_MedizinischerLeiter.Text = IIf(IsDBNull(objDr("MedizinischerLeiter")), String.Empty, objDr("MedizinischerLeiter"))
            TextBox_Siegerehrung.Text = IIf(IsDBNull(objDr("Siegerehrung")), String.Empty, objDr("Siegerehrung"))
            TextBox_Torrichter.Text = IIf(IsDBNull(objDr("Torrichter")), String.Empty, objDr("Torrichter"))
            TextBox_OrganisationsleiterName.Text = IIf(IsDBNull(objDr("OrganisationsleiterName")), String.Empty, objDr("OrganisationsleiterName"))
            ' The check box columns are assigned without a DBNull test. A null in one of them
            ' fails the Boolean conversion and jumps to the Catch, so that control and every
            ' control filled after it keep their designer values.
            CheckBox_DSVPunkteberechnung.Checked = objDr("DSVPunkteberechnung")
            TextBox_Zeitmessgeraet.Text = IIf(IsDBNull(objDr("Zeitmessgeraet")), String.Empty, objDr("Zeitmessgeraet"))
            TextBox_Einschaltzeit.Text = IIf(IsDBNull(objDr("Einschaltzeit")), String.Empty, objDr("Einschaltzeit"))
            TextBox_Synchronzeit.Text = IIf(IsDBNull(objDr("Synchronzeit")), String.Empty, objDr("Synchronzeit"))
            TextBox_ProblemeZeitmessung.Text = IIf(IsDBNull(objDr("ProblemeZeitmessung")), String.Empty, objDr("ProblemeZeitmessung"))
            ' The participant counts are copied as text only. Nothing here checks that the
            ' gewertet and nicht-am-Start counts fit within AnzahlTeilnehmer.
            TextBox_AnzahlTeilnehmer.Text = IIf(IsDBNull(objDr("AnzahlTeilnehmer")), String.Empty, objDr("AnzahlTeilnehmer"))
            TextBox_AnzahlTeilnehmerNichtAmStart1DG.Text = IIf(IsDBNull(objDr("AnzahlTeilnehmerNichtAmStart1DG")), String.Empty, objDr("AnzahlTeilnehmerNichtAmStart1DG"))
            TextBox_AnzahlTeilnehmerGewertet.Text = IIf(IsDBNull(objDr("AnzahlTeilnehmerGewertet")), String.Empty, objDr("AnzahlTeilnehmerGewertet"))
            ' Kabelverbindung and Funkverbindung are read independently, so both, one or neither
            ' can be checked.
            CheckBox_Kabelverbindung.Checked = objDr("Kabelverbindung")
            CheckBox_Funkverbindung.Checked = objDr("Funkverbindung")
            TextBox_RennstreckeName.Text = IIf(IsDBNull(objDr("RennstreckeName")), String.Empty, objDr("RennstreckeName"))
            TextBox_RennstreckeOrt.Text = IIf(IsDBNull(objDr("RennstreckeOrt")), String.Empty, objDr("RennstreckeOrt"))
            TextBox_Schneeverhaeltnisse.Text = IIf(IsDBNull(objDr("Schneeverhaeltnisse")), String.Empty, objDr("Schneeverhaeltnisse"))
            ' FISHomologiert follows the same direct Boolean assignment as the other check boxes.
            CheckBox_FISHomologiert.Checked = objDr("FISHomologiert")
            ' The DG1 columns map one to one onto the DG1 text boxes, and the DG2 block below
            ' mirrors them. Hoehendifferenz is read from its own column and is not computed from
            ' HMStart and HMZiel.
            TextBox_DG1KurssetzerName.Text = IIf(IsDBNull(objDr("DG1KurssetzerName")), String.Empty, objDr("DG1KurssetzerName"))
            TextBox_DG1KurssetzerVereinVerband.Text = IIf(IsDBNull(objDr("DG1KurssetzerVereinVerband")), String.Empty, objDr("DG1KurssetzerVereinVerband"))
            TextBox_DG1Streckenlaenge.Text = IIf(IsDBNull(objDr("DG1Streckenlaenge")), String.Empty, objDr("DG1Streckenlaenge"))
            TextBox_DG1HMStart.Text = IIf(IsDBNull(objDr("DG1HMStart")), String.Empty, objDr("DG1HMStart"))
            TextBox_DG1HMZiel.Text = IIf(IsDBNull(objDr("DG1HMZiel")), String.Empty, objDr("DG1HMZiel"))
            TextBox_DG1Hoehendifferenz.Text = IIf(IsDBNull(objDr("DG1Hoehendifferenz")), String.Empty, objDr("DG1Hoehendifferenz"))
            TextBox_DG1AnzahlTore.Text = IIf(IsDBNull(objDr("DG1AnzahlTore")), String.Empty, objDr("DG1AnzahlTore"))
            TextBox_DG1AnzahlRichtungsaenderungen.Text = IIf(IsDBNull(objDr("DG1AnzahlRichtungsaenderungen")), String.Empty, objDr("DG1AnzahlRichtungsaenderungen"))
            TextBox_DG1Startzeit.Text = IIf(IsDBNull(objDr("DG1Startzeit")), String.Empty, objDr("DG1Startzeit"))
            TextBox_DG1Bestzeit.Text = IIf(IsDBNull(objDr("DG1Bestzeit")), String.Empty, objDr("DG1Bestzeit"))
            TextBox_DG2KurssetzerName.Text = IIf(IsDBNull(objDr("DG2KurssetzerName")), String.Empty, objDr("DG2KurssetzerName"))
            TextBox_DG2KurssetzerVereinVerband.Text = IIf(IsDBNull(objDr("DG2KurssetzerVereinVerband")), String.Empty, objDr("DG2KurssetzerVereinVerband"))
            TextBox_DG2Streckenlaenge.Text = IIf(IsDBNull(objDr("DG2Streckenlaenge")), String.Empty, objDr("DG2Streckenlaenge"))
            TextBox_DG2HMStart.Text = IIf(IsDBNull(objDr("DG2HMStart")), String.Empty, objDr("DG2HMStart"))
            TextBox_DG2HMZiel.Text = IIf(IsDBNull(objDr("DG2HMZiel")), String.Empty, objDr("DG2HMZiel"))
            TextBox_DG2Hoehendifferenz.Text = IIf(IsDBNull(objDr("DG2Hoehendifferenz")), String.Empty, objDr("DG2Hoehendifferenz"))
            TextBox_DG2AnzahlTore.Text = IIf(IsDBNull(objDr("DG2AnzahlTore")), String.Empty, objDr("DG2AnzahlTore"))
            TextBox_DG2AnzahlRichtungsaenderungen.Text = IIf(IsDBNull(objDr("DG2AnzahlRichtungsaenderungen")), String.Empty, objDr("DG2AnzahlRichtungsaenderungen"))
            TextBox_DG2Startzeit.Text = IIf(IsDBNull(objDr("DG2Startzeit")), String.Empty, objDr("DG2Startzeit"))
            TextBox_DG2Bestzeit.Text = IIf(IsDBNull(objDr("DG2Bestzeit")), String.Empty, objDr("DG2Bestzeit"))
            TextBox_SpezielleGefahren.Text = IIf(IsDBNull(objDr("SpezielleGefahren")), String.Empty, objDr("SpezielleGefahren"))
            TextBox_VerwendeteStangenUndFlaggen.Text = IIf(IsDBNull(objDr("VerwendeteStangenUndFlaggen")), String.Empty, objDr("VerwendeteStangenUndFlaggen"))
            TextBox_StreckenverbesserungDurchJury.Text = IIf(IsDBNull(objDr("StreckenverbesserungDurchJury")), String.Empty, objDr("StreckenverbesserungDurchJury"))
            TextBox_Unfaelle.Text = IIf(IsDBNull(objDr("Unfaelle")), String.Empty, objDr("Unfaelle"))
            ' RettungsdienstAusreichend is again assigned without a DBNull test.
            CheckBox_RettungsdienstAusreichend.Checked = objDr("RettungsdienstAusreichend")
            TextBox_WitterungUndSicht.Text = IIf(IsDBNull(objDr("WitterungUndSicht")), String.Empty, objDr("WitterungUndSicht"))
            TextBox_Proteste.Text = IIf(IsDBNull(objDr("Proteste")), String.Empty, objDr("Proteste"))
            TextBox_SanktionenGegenLaeufer.Text = IIf(IsDBNull(objDr("SanktionenGegenLaeufer")), String.Empty, objDr("SanktionenGegenLaeufer"))
            TextBox_UnterstuetzungDerJury.Text = IIf(IsDBNull(objDr("UnterstuetzungDerJury")), String.Empty, objDr("UnterstuetzungDerJury"))
            TextBox_Bemerkung1.Text = IIf(IsDBNull(objDr("Bemerkung1")), String.Empty, objDr("Bemerkung1"))
            TextBox_Bemerkung2.Text = IIf(IsDBNull(objDr("Bemerkung2")), String.Empty, objDr("Bemerkung2"))
            TextBox_Bemerkung3.Text = IIf(IsDBNull(objDr("Bemerkung3")), String.Empty, objDr("Bemerkung3"))
            TextBox_AusstellerName.Text = IIf(IsDBNull(objDr("AusstellerName")), String.Empty, objDr("AusstellerName"))
            TextBox_AusstellerTelefon.Text = IIf(IsDBNull(objDr("AusstellerTelefon")), String.Empty, objDr("AusstellerTelefon"))
            TextBox_AusstellerEmail.Text = IIf(IsDBNull(objDr("AusstellerEmail")), String.Empty, objDr("AusstellerEmail"))
            ' The reader is closed before its connection. Both calls are reached only when every
            ' field above was read without an error.
            objDr.Close()
            conn.Close()
        Catch ex As Exception
            ' Only the exception text is shown, and the form still opens afterwards. Any controls
            ' filled before the failing column keep their loaded values.
            MsgBox(ex.Message)
        Finally
            ' The connection was created with New, so the test always passes. Dispose also closes
            ' a connection left open when an exception skipped the Close call above.
            If conn IsNot Nothing Then
                conn.Dispose()
            End If
        End Try
    End Sub

End Class
