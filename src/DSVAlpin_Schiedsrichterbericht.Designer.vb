<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DSVAlpin_Schiedsrichterbericht
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents Label_AlpinerSchiedsrichterbericht As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Kopfdaten As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_RennNr As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Datum As System.Windows.Forms.TextBox
    Friend WithEvents Label_RennNr As System.Windows.Forms.Label
    Friend WithEvents Label_Datum As System.Windows.Forms.Label
    Friend WithEvents TextBox_Disziplin As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Landesverband As System.Windows.Forms.TextBox
    Friend WithEvents Label_Disziplin As System.Windows.Forms.Label
    Friend WithEvents Label_Landesverband As System.Windows.Forms.Label
    Friend WithEvents TextBox_Veranstaltung As System.Windows.Forms.TextBox
    Friend WithEvents Label_Veranstaltung As System.Windows.Forms.Label
    Friend WithEvents TextBox_OrganisatorName As System.Windows.Forms.TextBox
    Friend WithEvents Label_OrganisatorName As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Kampfgericht As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_TrainervertreterVereinVerband As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RennleiterVereinVerband As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SchiedsrichterVereinVerband As System.Windows.Forms.TextBox
    Friend WithEvents Label_Kampfgreicht_VereinVerband As System.Windows.Forms.Label
    Friend WithEvents TextBox_TrainervertreterName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RennleiterName As System.Windows.Forms.TextBox
    Friend WithEvents Label_Kampfgreicht_Name As System.Windows.Forms.Label
    Friend WithEvents TextBox_SchiedsrichterName As System.Windows.Forms.TextBox
    Friend WithEvents Label_Rennleiter As System.Windows.Forms.Label
    Friend WithEvents Label_Trainervertreter As System.Windows.Forms.Label
    Friend WithEvents Label_Schiedsrichter As System.Windows.Forms.Label
    Friend WithEvents Label_Startrichter As System.Windows.Forms.Label
    Friend WithEvents Label_Zielrichter As System.Windows.Forms.Label
    Friend WithEvents TextBox_StartrichterVereinVerband As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ZielrichterVereinVerband As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_StartrichterName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ZielrichterName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EDVKampfrichterVereinVerband As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EDVKampfrichterName As System.Windows.Forms.TextBox
    Friend WithEvents Label_EDVKampfrichter As System.Windows.Forms.Label
    Friend WithEvents Label_StartrichterBemerkung As System.Windows.Forms.Label
    Friend WithEvents Label_ZielrichterBemerkung As System.Windows.Forms.Label
    Friend WithEvents Label_EDVKampfrichterBemerkung As System.Windows.Forms.Label
    Friend WithEvents Label_RennleiterBemerkung As System.Windows.Forms.Label
    Friend WithEvents Label_TrainervertreterBemerkung As System.Windows.Forms.Label
    Friend WithEvents Label_SchidsrichterBemerkung As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Organisation As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Torrichter As System.Windows.Forms.Label
    Friend WithEvents Label_OrganisationsleiterName As System.Windows.Forms.Label
    Friend WithEvents Label_Siegerehrung As System.Windows.Forms.Label
    Friend WithEvents TextBox_Torrichter As System.Windows.Forms.TextBox
    Friend WithEvents Label_MedizinischerLeiter As System.Windows.Forms.Label
    Friend WithEvents TextBox_OrganisationsleiterName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Siegerehrung As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_MedizinischerLeiter As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Auslosung As System.Windows.Forms.TextBox
    Friend WithEvents Label_Auslosung As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Zeitmessung As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Zeitmessgeraet As System.Windows.Forms.TextBox
    Friend WithEvents Label_Zeitmessgeraet As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Funkverbindung As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Kabelverbindung As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_ProblemeZeitmessung As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AnzahlTeilnehmerGewertet As System.Windows.Forms.TextBox
    Friend WithEvents Label_AnzahlTeilnehmerGewertet As System.Windows.Forms.Label
    Friend WithEvents Label_ProblemeZeitmessung As System.Windows.Forms.Label
    Friend WithEvents Label_Synchronzeit As System.Windows.Forms.Label
    Friend WithEvents TextBox_Synchronzeit As System.Windows.Forms.TextBox
    Friend WithEvents Label_AnzahlTeilnehmerNichtAmStart1DG As System.Windows.Forms.Label
    Friend WithEvents Label_Einschaltzeit As System.Windows.Forms.Label
    Friend WithEvents TextBox_AnzahlTeilnehmerNichtAmStart1DG As System.Windows.Forms.TextBox
    Friend WithEvents Label_AnzahlTeilnehmer As System.Windows.Forms.Label
    Friend WithEvents TextBox_AnzahlTeilnehmer As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Einschaltzeit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_Rennstrecke As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Schneeverhaeltnisse As System.Windows.Forms.TextBox
    Friend WithEvents Label_Schneeverhaeltnisse As System.Windows.Forms.Label
    Friend WithEvents TextBox_RennstreckeOrt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_RennstreckeName As System.Windows.Forms.TextBox
    Friend WithEvents Label_Rennstrecke As System.Windows.Forms.Label
    Friend WithEvents CheckBox_FISHomologiert As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_DG2Bestzeit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1Bestzeit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG2Startzeit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1Startzeit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG2AnzahlTore As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1AnzahlTore As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG2Hoehendifferenz As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1Hoehendifferenz As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG2HMZiel As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1HMZiel As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG2HMStart As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1HMStart As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG2Streckenlaenge As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1Streckenlaenge As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG2KurssetzerName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1KurssetzerName As System.Windows.Forms.TextBox
    Friend WithEvents Label_Laufbestzeit As System.Windows.Forms.Label
    Friend WithEvents Label_Startzeit As System.Windows.Forms.Label
    Friend WithEvents Label_Ziel As System.Windows.Forms.Label
    Friend WithEvents Label_Start As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_Hoehendifferenz As System.Windows.Forms.Label
    Friend WithEvents Label_Streckenlaenge As System.Windows.Forms.Label
    Friend WithEvents Label_Kurssetzer As System.Windows.Forms.Label
    Friend WithEvents TextBox_DG2KurssetzerVereinVerband As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1KurssetzerVereinVerband As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG2AnzahlRichtungsaenderungen As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_DG1AnzahlRichtungsaenderungen As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_Sicherheit As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Unfaelle As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_StreckenverbesserungDurchJury As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_VerwendeteStangenUndFlaggen As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SpezielleGefahren As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_RettungsdienstAusreichend As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Unfaelle As System.Windows.Forms.Label
    Friend WithEvents Label_Streckenverbesserung As System.Windows.Forms.Label
    Friend WithEvents Label_VerwendeteStangen As System.Windows.Forms.Label
    Friend WithEvents Label_SpezielleGefahren As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Rennabwicklung As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_UnterstuetzungDerJury As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_SanktionenGegenLaeufer As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Proteste As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_WitterungUndSicht As System.Windows.Forms.TextBox
    Friend WithEvents Label_UnterstuetzungDerJury As System.Windows.Forms.Label
    Friend WithEvents Label_SanktionenGegenLaeufer As System.Windows.Forms.Label
    Friend WithEvents Label_Proteste As System.Windows.Forms.Label
    Friend WithEvents Label_WitterungUndSicht As System.Windows.Forms.Label
    Friend WithEvents GroupBox_Bemerkungen As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Bemerkung3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Bemerkung2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Bemerkung1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_Aussteller As System.Windows.Forms.GroupBox
    Friend WithEvents Label_AusstellerEmail As System.Windows.Forms.Label
    Friend WithEvents Label_AusstellerTelefon As System.Windows.Forms.Label
    Friend WithEvents Label_AusstellerName As System.Windows.Forms.Label
    Friend WithEvents TextBox_AusstellerEmail As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AusstellerTelefon As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_AusstellerName As System.Windows.Forms.TextBox
    Friend WithEvents Label_DG2 As System.Windows.Forms.Label
    Friend WithEvents Label_DG1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_DSVPunkteberechnung As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_SchiedsrichterberichtAnzeigen As System.Windows.Forms.Button
End Class
