' Saves the referee report form to its database row and then opens the report viewer. One click
' handler reads every text box and check box on the form. It binds their values in SQL order as
' OleDb parameters of a single UPDATE on DSVAlpinBewerbsdaten and runs it against the row chosen
' by the race number and season held in Hauptmenue. Errors from opening the connection or running
' the update appear in a message box and do not stop the handler. The viewer dialog opens only
' after the connection has been disposed, so the save has either been written or failed before the
' report appears.
Imports System.Data.OleDb
Partial Public Class DSVAlpin_Schiedsrichterbericht
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Click handler for the show-report button. It writes the form's current values first and
    ''' displays the report second, so one click always does both steps in that order. The inputs
    ''' are not checked before they are sent, and an empty text box is bound as an empty string.
    ''' </summary>
    Private Sub Button_SchiedsrichterberichtAnzeigen_Click(sender As Object, e As EventArgs) Handles Button_SchiedsrichterberichtAnzeigen.Click

        '******************* Eintragen in Datenbanktabelle "DSVAlpinBewerbsdaten" ******************

        '********************************** Neue Verbindung erstellen **********************************
        Dim DralevikConnection As New OleDbConnection
        ' The command gets its connection only after Open succeeds. It has no statement or
        ' parameters until the Try block fills them in.
        Dim DralevikCommand As New OleDbCommand
        ' The connection string is read from the application settings entry
        ' "DralevikConnectionString". It must point to the database that holds
        ' DSVAlpinBewerbsdaten.
        DralevikConnection.ConnectionString = My.Settings("DralevikConnectionString")
        '********************************** Neue Verbindung erstellen **********************************
        Try
            ' If Open throws, control jumps straight to the Catch, no update runs, and the report
            ' dialog still opens afterwards.
            DralevikConnection.Open()
            DralevikCommand.Connection = DralevikConnection

            ' One statement updates every report column at once, so each save overwrites all of
            ' these columns in the matched row, including those left empty on the form.
            Dim SQL As String
            ' OleDb binds "?" placeholders by position, not by name. The 72 SET placeholders plus
            ' the two in WHERE give 74 slots, filled strictly in the order the parameters are
            ' added below. Adding, removing or reordering a column here needs the same change at
            ' the matching position in the AddWithValue list. Otherwise values land in the wrong
            ' columns or the parameter count no longer matches.
            SQL = "UPDATE DSVAlpinBewerbsdaten SET OrganisatorName                    = ?" &
                                                ", Veranstaltung                      = ?" &
                                                ", OrganisatorLSV                     = ?" &
                                                ", Disziplin                          = ?" &
                                                ", Datum                              = ?" &
                                                ", RennNr                             = ?" &
                                                ", SchiedsrichterName                 = ?" &
                                                ", RennleiterName                     = ?" &
                                                ", TrainervertreterName               = ?" &
                                                ", SchiedsrichterVereinVerband        = ?" &
                                                ", RennleiterVereinVerband            = ?" &
                                                ", TrainervertreterVereinVerband      = ?" &
                                                ", EDVKampfrichterName                = ?" &
                                                ", StartrichterName                   = ?" &
                                                ", ZielrichterName                    = ?" &
                                                ", EDVKampfrichterVereinVerband       = ?" &
                                                ", StartrichterVereinVerband          = ?" &
                                                ", ZielrichterVereinVerband           = ?" &
                                                ", Auslosung                          = ?" &
                                                ", MedizinischerLeiter                = ?" &
                                                ", Siegerehrung                       = ?" &
                                                ", Torrichter                         = ?" &
                                                ", OrganisationsleiterName            = ?" &
                                                ", DSVPunkteberechnung                = ?" &
                                                ", Zeitmessgeraet                     = ?" &
                                                ", Einschaltzeit                      = ?" &
                                                ", Synchronzeit                       = ?" &
                                                ", ProblemeZeitmessung                = ?" &
                                                ", AnzahlTeilnehmer                   = ?" &
                                                ", AnzahlTeilnehmerNichtAmStart1DG    = ?" &
                                                ", AnzahlTeilnehmerGewertet           = ?" &
                                                ", Kabelverbindung                    = ?" &
                                                ", Funkverbindung                     = ?" &
                                                ", RennstreckeName                    = ?" &
                                                ", RennstreckeOrt                     = ?" &
                                                ", Schneeverhaeltnisse                = ?" &
                                                ", FISHomologiert                     = ?" &
                                                ", DG1KurssetzerName                  = ?" &
                                                ", DG1KurssetzerVereinVerband         = ?" &
                                                ", DG1Streckenlaenge                  = ?" &
                                                ", DG1HMStart                         = ?" &
                                                ", DG1HMZiel                          = ?" &
                                                ", DG1Hoehendifferenz                 = ?" &
                                                ", DG1AnzahlTore                      = ?" &
                                                ", DG1AnzahlRichtungsaenderungen      = ?" &
                                                ", DG1Startzeit                       = ?" &
                                                ", DG1Bestzeit                        = ?" &
                                                ", DG2KurssetzerName                  = ?" &
                                                ", DG2KurssetzerVereinVerband         = ?" &
                                                ", DG2Streckenlaenge                  = ?" &
                                                ", DG2HMStart                         = ?" &
                                                ", DG2HMZiel                          = ?" &
                                                ", DG2Hoehendifferenz                 = ?" &
                                                ", DG2AnzahlTore                      = ?" &
                                                ", DG2AnzahlRichtungsaenderungen      = ?" &
                                                ", DG2Startzeit                       = ?" &
                                                ", DG2Bestzeit                        = ?" &
                                                ", SpezielleGefahren                  = ?" &
                                                ", VerwendeteStangenUndFlaggen        = ?" &
                                                ", StreckenverbesserungDurchJury      = ?" &
                                                ", Unfaelle                           = ?" &
                                                ", RettungsdienstAusreichend          = ?" &
                                                ", WitterungUndSicht                  = ?" &
                                                ", Proteste                           = ?" &
                                                ", SanktionenGegenLaeufer             = ?" &
                                                ", UnterstuetzungDerJury              = ?" &
                                                ", Bemerkung1                         = ?" &
                                                ", Bemerkung2                         = ?" &
                                                ", Bemerkung3                         = ?" &
                                                ", AusstellerName                     = ?" &
                                                ", AusstellerTelefon                  = ?" &
                                                ", AusstellerEmail                    = ?" &
                                          " WHERE RennNr = ? AND Saison = ?"

            DralevikCommand.CommandText = SQL
            ' Names such as "@OrganisatorName" only label the parameters; with OleDb they have no
            ' effect on binding, which follows the order of this list. Text boxes are passed as
            ' strings, so columns for dates, counts or heights receive text that the database must
            ' convert. A value it rejects raises an exception that ends up in the Catch.
            DralevikCommand.Parameters.AddWithValue("@OrganisatorName", TextBox_OrganisatorName.Text)
            DralevikCommand.Parameters.AddWithValue("@Veranstaltung", TextBox_Veranstaltung.Text)
            DralevikCommand.Parameters.AddWithValue("@OrganisatorLSV", TextBox_Landesverband.Text)
            DralevikCommand.Parameters.AddWithValue("@Disziplin", TextBox_Disziplin.Text)
            DralevikCommand.Parameters.AddWithValue("@Datum", TextBox_Datum.Text)
            ' This writes the RennNr column from the text box, while the row is found by the
            ' Bewerbsnummer kept in Hauptmenue. If the user edits this box, the matched row gets
            ' the new number: a row located with 12 is saved with RennNr 15 when the box reads 15.
            DralevikCommand.Parameters.AddWithValue("@RennNr", TextBox_RennNr.Text)
            DralevikCommand.Parameters.AddWithValue("@SchiedsrichterName", TextBox_SchiedsrichterName.Text)
            DralevikCommand.Parameters.AddWithValue("@RennleiterName", TextBox_RennleiterName.Text)
            DralevikCommand.Parameters.AddWithValue("@TrainervertreterName", TextBox_TrainervertreterName.Text)
            DralevikCommand.Parameters.AddWithValue("@SchiedsrichterVereinVerband", TextBox_SchiedsrichterVereinVerband.Text)
            DralevikCommand.Parameters.AddWithValue("@RennleiterVereinVerband", TextBox_RennleiterVereinVerband.Text)
            DralevikCommand.Parameters.AddWithValue("@TrainervertreterVereinVerband", TextBox_TrainervertreterVereinVerband.Text)
            DralevikCommand.Parameters.AddWithValue("@EDVKampfrichterName", TextBox_EDVKampfrichterName.Text)
            DralevikCommand.Parameters.AddWithValue("@StartrichterName", TextBox_StartrichterName.Text)
            DralevikCommand.Parameters.AddWithValue("@ZielrichterName", TextBox_ZielrichterName.Text)
            DralevikCommand.Parameters.AddWithValue("@EDVKampfrichterVereinVerband", TextBox_EDVKampfrichterVereinVerband.Text)
            DralevikCommand.Parameters.AddWithValue("@StartrichterVereinVerband", TextBox_StartrichterVereinVerband.Text)
            DralevikCommand.Parameters.AddWithValue("@ZielrichterVereinVerband", TextBox_ZielrichterVereinVerband.Text)
            DralevikCommand.Parameters.AddWithValue("@Auslosung", TextBox_Auslosung.Text)
            DralevikCommand.Parameters.AddWithValue("@MedizinischerLeiter", TextBox_MedizinischerLeiter.Text)
            DralevikCommand.Parameters.AddWithValue("@Siegerehrung", TextBox_Siegerehrung.Text)
            DralevikCommand.Parameters.AddWithValue("@Torrichter", TextBox_Torrichter.Text)
            DralevikCommand.Parameters.AddWithValue("@OrganisationsleiterName", TextBox_OrganisationsleiterName.Text)
            ' Check boxes pass their Checked state as a Boolean, so this column receives True or
            ' False rather than text. The same holds for Kabelverbindung, Funkverbindung,
            ' FISHomologiert and RettungsdienstAusreichend below.
            DralevikCommand.Parameters.AddWithValue("@DSVPunkteberechnung", CheckBox_DSVPunkteberechnung.Checked)
            DralevikCommand.Parameters.AddWithValue("@Zeitmessgeraet", TextBox_Zeitmessgeraet.Text)
            DralevikCommand.Parameters.AddWithValue("@Einschaltzeit", TextBox_Einschaltzeit.Text)
            DralevikCommand.Parameters.AddWithValue("@Synchronzeit", TextBox_Synchronzeit.Text)
            DralevikCommand.Parameters.AddWithValue("@ProblemeZeitmessung", TextBox_ProblemeZeitmessung.Text)
            DralevikCommand.Parameters.AddWithValue("@AnzahlTeilnehmer", TextBox_AnzahlTeilnehmer.Text)
            DralevikCommand.Parameters.AddWithValue("@AnzahlTeilnehmerNichtAmStart1DG", TextBox_AnzahlTeilnehmerNichtAmStart1DG.Text)
            DralevikCommand.Parameters.AddWithValue("@AnzahlTeilnehmerGewertet", TextBox_AnzahlTeilnehmerGewertet.Text)
            DralevikCommand.Parameters.AddWithValue("@Kabelverbindung", CheckBox_Kabelverbindung.Checked)
            DralevikCommand.Parameters.AddWithValue("@Funkverbindung", CheckBox_Funkverbindung.Checked)
            DralevikCommand.Parameters.AddWithValue("@RennstreckeName", TextBox_RennstreckeName.Text)
            DralevikCommand.Parameters.AddWithValue("@RennstreckeOrt", TextBox_RennstreckeOrt.Text)
            DralevikCommand.Parameters.AddWithValue("@Schneeverhaeltnisse", TextBox_Schneeverhaeltnisse.Text)
            DralevikCommand.Parameters.AddWithValue("@FISHomologiert", CheckBox_FISHomologiert.Checked)
            ' The DG1 block and the DG2 block after it each follow the same ten-column order as
            ' the SET list. Keep both blocks aligned with the SQL when adding or moving a field.
            DralevikCommand.Parameters.AddWithValue("@DG1KurssetzerName", TextBox_DG1KurssetzerName.Text)
            DralevikCommand.Parameters.AddWithValue("@DG1KurssetzerVereinVerband", TextBox_DG1KurssetzerVereinVerband.Text)
            DralevikCommand.Parameters.AddWithValue("@DG1Streckenlaenge", TextBox_DG1Streckenlaenge.Text)
            DralevikCommand.Parameters.AddWithValue("@DG1HMStart", TextBox_DG1HMStart.Text)
            DralevikCommand.Parameters.AddWithValue("@DG1HMZiel", TextBox_DG1HMZiel.Text)
            DralevikCommand.Parameters.AddWithValue("@DG1Hoehendifferenz", TextBox_DG1Hoehendifferenz.Text)
            DralevikCommand.Parameters.AddWithValue("@DG1AnzahlTore", TextBox_DG1AnzahlTore.Text)
            DralevikCommand.Parameters.AddWithValue("@DG1AnzahlRichtungsaenderungen", TextBox_DG1AnzahlRichtungsaenderungen.Text)
            DralevikCommand.Parameters.AddWithValue("@DG1Startzeit", TextBox_DG1Startzeit.Text)
            DralevikCommand.Parameters.AddWithValue("@DG1Bestzeit", TextBox_DG1Bestzeit.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2KurssetzerName", TextBox_DG2KurssetzerName.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2KurssetzerVereinVerband", TextBox_DG2KurssetzerVereinVerband.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2Streckenlaenge", TextBox_DG2Streckenlaenge.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2HMStart", TextBox_DG2HMStart.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2HMZiel", TextBox_DG2HMZiel.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2Hoehendifferenz", TextBox_DG2Hoehendifferenz.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2AnzahlTore", TextBox_DG2AnzahlTore.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2AnzahlRichtungsaenderungen", TextBox_DG2AnzahlRichtungsaenderungen.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2Startzeit", TextBox_DG2Startzeit.Text)
            DralevikCommand.Parameters.AddWithValue("@DG2Bestzeit", TextBox_DG2Bestzeit.Text)
            ' From here to AusstellerEmail the order again mirrors the tail of the SET list one to
            ' one. RettungsdienstAusreichend in the middle is the only check box in this stretch.
            DralevikCommand.Parameters.AddWithValue("@SpezielleGefahren", TextBox_SpezielleGefahren.Text)
            DralevikCommand.Parameters.AddWithValue("@VerwendeteStangenUndFlaggen", TextBox_VerwendeteStangenUndFlaggen.Text)
            DralevikCommand.Parameters.AddWithValue("@StreckenverbesserungDurchJury", TextBox_StreckenverbesserungDurchJury.Text)
            DralevikCommand.Parameters.AddWithValue("@Unfaelle", TextBox_Unfaelle.Text)
            DralevikCommand.Parameters.AddWithValue("@RettungsdienstAusreichend", CheckBox_RettungsdienstAusreichend.Checked)
            DralevikCommand.Parameters.AddWithValue("@WitterungUndSicht", TextBox_WitterungUndSicht.Text)
            DralevikCommand.Parameters.AddWithValue("@Proteste", TextBox_Proteste.Text)
            DralevikCommand.Parameters.AddWithValue("@SanktionenGegenLaeufer", TextBox_SanktionenGegenLaeufer.Text)
            DralevikCommand.Parameters.AddWithValue("@UnterstuetzungDerJury", TextBox_UnterstuetzungDerJury.Text)
            DralevikCommand.Parameters.AddWithValue("@Bemerkung1", TextBox_Bemerkung1.Text)
            DralevikCommand.Parameters.AddWithValue("@Bemerkung2", TextBox_Bemerkung2.Text)
            DralevikCommand.Parameters.AddWithValue("@Bemerkung3", TextBox_Bemerkung3.Text)
            DralevikCommand.Parameters.AddWithValue("@AusstellerName", TextBox_AusstellerName.Text)
            DralevikCommand.Parameters.AddWithValue("@AusstellerTelefon", TextBox_AusstellerTelefon.Text)
            DralevikCommand.Parameters.AddWithValue("@AusstellerEmail", TextBox_AusstellerEmail.Text)
            ' The last two parameters fill the WHERE placeholders and must stay after all SET
            ' values. They come from Hauptmenue rather than from this form, so the row written is
            ' the one selected there for the current discipline and season.
            DralevikCommand.Parameters.AddWithValue("@WhereRennNr", Hauptmenue.DSVAlpinDisziplinBewerbsnummer)
            ' Saison has no SET counterpart, so the update never changes a row's season; it only
            ' narrows the match together with the race number.
            DralevikCommand.Parameters.AddWithValue("@Saison", Hauptmenue.DSVAlpinSaison)
            ' ExecuteScalar runs the UPDATE and its return value is discarded. An UPDATE yields no
            ' result set, so nothing is lost. If no row matches the number and season, nothing
            ' changes and no error is raised, so the click completes without any message.
            DralevikCommand.ExecuteScalar()

            ' Close is reached only when everything before it succeeded; the Finally block
            ' releases the connection on the failure path.
            DralevikConnection.Close()
        Catch ex As Exception
            ' Only the exception text is shown. The handler then carries on past the Try block, so
            ' a failed save does not prevent the report from opening.
            MsgBox(ex.Message)
        Finally
            If DralevikConnection IsNot Nothing Then
                ' Dispose runs on every path, success or failure, so the connection is released
                ' before the modal dialog below blocks this handler.
                DralevikConnection.Dispose()
            End If
        End Try

        ' ShowDialog is modal, so the handler does not return until the viewer is closed. This
        ' line runs after the Try block in every case, including after a failed open or update.
        DSVAlpin_ReportViewer_Schiedsrichterbericht.ShowDialog()

    End Sub

End Class
