Option Strict Off
Option Explicit On

Partial Public Class Dralevik_DSVAlpinBewerbsdaten
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSVAlpinBewerbsdatenDataTable
        Inherits Global.System.Data.TypedTableBase(Of DSVAlpinBewerbsdatenRow)
        
        Private columnRennNr As Global.System.Data.DataColumn
        
        Private columnSaison As Global.System.Data.DataColumn
        
        Private columnOrganisatorName As Global.System.Data.DataColumn
        
        Private columnOrganisatorLSV As Global.System.Data.DataColumn
        
        Private columnDatum As Global.System.Data.DataColumn
        
        Private columnVeranstaltung As Global.System.Data.DataColumn
        
        Private columnDisziplin As Global.System.Data.DataColumn
        
        Private columnSchiedsrichterName As Global.System.Data.DataColumn
        
        Private columnSchiedsrichterVereinVerband As Global.System.Data.DataColumn
        
        Private columnRennleiterName As Global.System.Data.DataColumn
        
        Private columnRennleiterVereinVerband As Global.System.Data.DataColumn
        
        Private columnTrainervertreterName As Global.System.Data.DataColumn
        
        Private columnTrainervertreterVereinVerband As Global.System.Data.DataColumn
        
        Private columnEDVKampfrichterName As Global.System.Data.DataColumn
        
        Private columnEDVKampfrichterVereinVerband As Global.System.Data.DataColumn
        
        Private columnStartrichterName As Global.System.Data.DataColumn
        
        Private columnStartrichterVereinVerband As Global.System.Data.DataColumn
        
        Private columnZielrichterName As Global.System.Data.DataColumn
        
        Private columnZielrichterVereinVerband As Global.System.Data.DataColumn
        
        Private columnAuslosung As Global.System.Data.DataColumn
        
        Private columnRennstreckeName As Global.System.Data.DataColumn
        
        Private columnMedizinischerLeiter As Global.System.Data.DataColumn
        
        Private columnSiegerehrung As Global.System.Data.DataColumn
        
        Private columnTorrichter As Global.System.Data.DataColumn
        
        Private columnOrganisationsleiterName As Global.System.Data.DataColumn
        
        Private columnDSVPunkteberechnung As Global.System.Data.DataColumn
        
        Private columnZeitmessgeraet As Global.System.Data.DataColumn
        
        Private columnKabelverbindung As Global.System.Data.DataColumn
        
        Private columnAnzahlTeilnehmer As Global.System.Data.DataColumn
        
        Private columnEinschaltzeit As Global.System.Data.DataColumn
        
        Private columnFunkverbindung As Global.System.Data.DataColumn
        
        Private columnAnzahlTeilnehmerNichtAmStart1DG As Global.System.Data.DataColumn
        
        Private columnSynchronzeit As Global.System.Data.DataColumn
        
        Private columnProblemeZeitmessung As Global.System.Data.DataColumn
        
        Private columnAnzahlTeilnehmerGewertet As Global.System.Data.DataColumn
        
        Private columnRennstreckeOrt As Global.System.Data.DataColumn
        
        Private columnSchneeverhaeltnisse As Global.System.Data.DataColumn
        
        Private columnFISHomologiert As Global.System.Data.DataColumn
        
        Private columnTemperaturStart As Global.System.Data.DataColumn
        
        Private columnTemperaturZiel As Global.System.Data.DataColumn
        
        Private columnDG1KurssetzerName As Global.System.Data.DataColumn
        
        Private columnDG1KurssetzerVereinVerband As Global.System.Data.DataColumn
        
        Private columnDG1Streckenlaenge As Global.System.Data.DataColumn
        
        Private columnDG1HMStart As Global.System.Data.DataColumn
        
        Private columnDG1HMZiel As Global.System.Data.DataColumn
        
        Private columnDG1Hoehendifferenz As Global.System.Data.DataColumn
        
        Private columnDG1AnzahlTore As Global.System.Data.DataColumn
        
        Private columnDG1AnzahlRichtungsaenderungen As Global.System.Data.DataColumn
        
        Private columnDG1Bestzeit As Global.System.Data.DataColumn
        
        Private columnDG1Startzeit As Global.System.Data.DataColumn
        
        Private columnDG2KurssetzerName As Global.System.Data.DataColumn
        
        Private columnDG2KurssetzerVereinVerband As Global.System.Data.DataColumn
        
        Private columnDG2Streckenlaenge As Global.System.Data.DataColumn
        
        Private columnDG2HMStart As Global.System.Data.DataColumn
        
        Private columnDG2HMZiel As Global.System.Data.DataColumn
        
        Private columnDG2Hoehendifferenz As Global.System.Data.DataColumn
        
        Private columnDG2AnzahlTore As Global.System.Data.DataColumn
        
        Private columnDG2AnzahlRichtungsaenderungen As Global.System.Data.DataColumn
        
        Private columnDG2Bestzeit As Global.System.Data.DataColumn
        
        Private columnDG2Startzeit As Global.System.Data.DataColumn
        
        Private columnBemerkungKurssetzer As Global.System.Data.DataColumn
        
        Private columnBemerkungStreckenlaenge As Global.System.Data.DataColumn
        
        Private columnBemerkungHoehendifferenz As Global.System.Data.DataColumn
        
        Private columnBemerkungAnzahlToreUndRichtungsaenderungen As Global.System.Data.DataColumn
        
        Private columnBemerkungBestzeit As Global.System.Data.DataColumn
        
        Private columnSpezielleGefahren As Global.System.Data.DataColumn
        
        Private columnVerwendeteStangenUndFlaggen As Global.System.Data.DataColumn
        
        Private columnStreckenverbesserungDurchJury As Global.System.Data.DataColumn
        
        Private columnRettungsdienstAusreichend As Global.System.Data.DataColumn
        
        Private columnUnfaelle As Global.System.Data.DataColumn
        
        Private columnWitterungUndSicht As Global.System.Data.DataColumn
        
        Private columnProteste As Global.System.Data.DataColumn
        
        Private columnSanktionenGegenLaeufer As Global.System.Data.DataColumn
        
        Private columnUnterstuetzungDerJury As Global.System.Data.DataColumn
        
        Private columnBemerkung1 As Global.System.Data.DataColumn
        
        Private columnBemerkung2 As Global.System.Data.DataColumn
        
        Private columnBemerkung3 As Global.System.Data.DataColumn
        
        Private columnAusstellerName As Global.System.Data.DataColumn
        
        Private columnAusstellerTelefon As Global.System.Data.DataColumn
        
        Private columnAusstellerEmail As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitWeiblichStnr As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitWeiblichNachname As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitWeiblichVorname As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitWeiblichNetto As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitWeiblichNetto20 As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitWeiblichPenalty As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitMaennlichStnr As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitMaennlichNachname As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitMaennlichVorname As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitMaennlichNetto As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitMaennlichNetto20 As Global.System.Data.DataColumn
        
        Private columnPenalty_BestzeitMaennlichPenalty As Global.System.Data.DataColumn
        
        Private columnPenalty_NIZ As Global.System.Data.DataColumn
        
        Private columnPenalty_DQ As Global.System.Data.DataColumn
        
        Private columnPenalty_Zeitueberschreitung As Global.System.Data.DataColumn
        
        Private columnPenalty_Durchgang As Global.System.Data.DataColumn
        
        Private columnPenalty_WeiblichNIZ As Global.System.Data.DataColumn
        
        Private columnPenalty_WeiblichDQ As Global.System.Data.DataColumn
        
        Private columnPenalty_WeiblichZeitueberschreitung As Global.System.Data.DataColumn
        
        Private columnPenalty_MaennlichNIZ As Global.System.Data.DataColumn
        
        Private columnPenalty_MaennlichDQ As Global.System.Data.DataColumn
        
        Private columnPenalty_MaennlichZeitueberschreitung As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DSVAlpinBewerbsdatenRowDeleted As DSVAlpinBewerbsdatenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDSVAlpinBewerbsdatenRow(ByVal row As DSVAlpinBewerbsdatenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDSVAlpinBewerbsdatenRow( _
                    ByVal RennNr As String,  _
                    ByVal Saison As Integer,  _
                    ByVal OrganisatorName As String,  _
                    ByVal OrganisatorLSV As String,  _
                    ByVal Datum As Date,  _
                    ByVal Veranstaltung As String,  _
                    ByVal Disziplin As String,  _
                    ByVal SchiedsrichterName As String,  _
                    ByVal SchiedsrichterVereinVerband As String,  _
                    ByVal RennleiterName As String,  _
                    ByVal RennleiterVereinVerband As String,  _
                    ByVal TrainervertreterName As String,  _
                    ByVal TrainervertreterVereinVerband As String,  _
                    ByVal EDVKampfrichterName As String,  _
                    ByVal EDVKampfrichterVereinVerband As String,  _
                    ByVal StartrichterName As String,  _
                    ByVal StartrichterVereinVerband As String,  _
                    ByVal ZielrichterName As String,  _
                    ByVal ZielrichterVereinVerband As String,  _
                    ByVal Auslosung As String,  _
                    ByVal RennstreckeName As String,  _
                    ByVal MedizinischerLeiter As String,  _
                    ByVal Siegerehrung As String,  _
                    ByVal Torrichter As String,  _
                    ByVal OrganisationsleiterName As String,  _
                    ByVal DSVPunkteberechnung As Boolean,  _
                    ByVal Zeitmessgeraet As String,  _
                    ByVal Kabelverbindung As Boolean,  _
                    ByVal AnzahlTeilnehmer As Integer,  _
                    ByVal Einschaltzeit As String,  _
                    ByVal Funkverbindung As Boolean,  _
                    ByVal AnzahlTeilnehmerNichtAmStart1DG As Integer,  _
                    ByVal Synchronzeit As String,  _
                    ByVal ProblemeZeitmessung As String,  _
                    ByVal AnzahlTeilnehmerGewertet As Integer,  _
                    ByVal RennstreckeOrt As String,  _
                    ByVal Schneeverhaeltnisse As String,  _
                    ByVal FISHomologiert As Boolean,  _
                    ByVal TemperaturStart As String,  _
                    ByVal TemperaturZiel As String,  _
                    ByVal DG1KurssetzerName As String,  _
                    ByVal DG1KurssetzerVereinVerband As String,  _
                    ByVal DG1Streckenlaenge As String,  _
                    ByVal DG1HMStart As String,  _
                    ByVal DG1HMZiel As String,  _
                    ByVal DG1Hoehendifferenz As String,  _
                    ByVal DG1AnzahlTore As String,  _
                    ByVal DG1AnzahlRichtungsaenderungen As String,  _
                    ByVal DG1Bestzeit As String,  _
                    ByVal DG1Startzeit As String,  _
                    ByVal DG2KurssetzerName As String,  _
                    ByVal DG2KurssetzerVereinVerband As String,  _
                    ByVal DG2Streckenlaenge As String,  _
                    ByVal DG2HMStart As String,  _
                    ByVal DG2HMZiel As String,  _
                    ByVal DG2Hoehendifferenz As String,  _
                    ByVal DG2AnzahlTore As String,  _
                    ByVal DG2AnzahlRichtungsaenderungen As String,  _
                    ByVal DG2Bestzeit As String,  _
                    ByVal DG2Startzeit As String,  _
                    ByVal BemerkungKurssetzer As String,  _
                    ByVal BemerkungStreckenlaenge As String,  _
                    ByVal BemerkungHoehendifferenz As String,  _
                    ByVal BemerkungAnzahlToreUndRichtungsaenderungen As String,  _
                    ByVal BemerkungBestzeit As String,  _
                    ByVal SpezielleGefahren As String,  _
                    ByVal VerwendeteStangenUndFlaggen As String,  _
                    ByVal StreckenverbesserungDurchJury As String,  _
                    ByVal RettungsdienstAusreichend As Boolean,  _
                    ByVal Unfaelle As String,  _
                    ByVal WitterungUndSicht As String,  _
                    ByVal Proteste As String,  _
                    ByVal SanktionenGegenLaeufer As String,  _
                    ByVal UnterstuetzungDerJury As String,  _
                    ByVal Bemerkung1 As String,  _
                    ByVal Bemerkung2 As String,  _
                    ByVal Bemerkung3 As String,  _
                    ByVal AusstellerName As String,  _
                    ByVal AusstellerTelefon As String,  _
                    ByVal AusstellerEmail As String,  _
                    ByVal Penalty_BestzeitWeiblichStnr As Integer,  _
                    ByVal Penalty_BestzeitWeiblichNachname As String,  _
                    ByVal Penalty_BestzeitWeiblichVorname As String,  _
                    ByVal Penalty_BestzeitWeiblichNetto As Double,  _
                    ByVal Penalty_BestzeitWeiblichNetto20 As Double,  _
                    ByVal Penalty_BestzeitWeiblichPenalty As Double,  _
                    ByVal Penalty_BestzeitMaennlichStnr As Integer,  _
                    ByVal Penalty_BestzeitMaennlichNachname As String,  _
                    ByVal Penalty_BestzeitMaennlichVorname As String,  _
                    ByVal Penalty_BestzeitMaennlichNetto As Double,  _
                    ByVal Penalty_BestzeitMaennlichNetto20 As Double,  _
                    ByVal Penalty_BestzeitMaennlichPenalty As Double,  _
                    ByVal Penalty_NIZ As String,  _
                    ByVal Penalty_DQ As String,  _
                    ByVal Penalty_Zeitueberschreitung As String,  _
                    ByVal Penalty_Durchgang As Integer,  _
                    ByVal Penalty_WeiblichNIZ As String,  _
                    ByVal Penalty_WeiblichDQ As String,  _
                    ByVal Penalty_WeiblichZeitueberschreitung As String,  _
                    ByVal Penalty_MaennlichNIZ As String,  _
                    ByVal Penalty_MaennlichDQ As String,  _
                    ByVal Penalty_MaennlichZeitueberschreitung As String) As DSVAlpinBewerbsdatenRow
            Dim DSVAlpinBewerbsdatenRowDSVAlpinBewerbsdatenRow As DSVAlpinBewerbsdatenRow = CType(Me.NewRow,DSVAlpinBewerbsdatenRow)
            Dim columnValuesArray() As Object = New Object() {RennNr, Saison, OrganisatorName, OrganisatorLSV, Datum, Veranstaltung, Disziplin, SchiedsrichterName, SchiedsrichterVereinVerband, RennleiterName, RennleiterVereinVerband, TrainervertreterName, TrainervertreterVereinVerband, EDVKampfrichterName, EDVKampfrichterVereinVerband, StartrichterName, StartrichterVereinVerband, ZielrichterName, ZielrichterVereinVerband, Auslosung, RennstreckeName, MedizinischerLeiter, Siegerehrung, Torrichter, OrganisationsleiterName, DSVPunkteberechnung, Zeitmessgeraet, Kabelverbindung, AnzahlTeilnehmer, Einschaltzeit, Funkverbindung, AnzahlTeilnehmerNichtAmStart1DG, Synchronzeit, ProblemeZeitmessung, AnzahlTeilnehmerGewertet, RennstreckeOrt, Schneeverhaeltnisse, FISHomologiert, TemperaturStart, TemperaturZiel, DG1KurssetzerName, DG1KurssetzerVereinVerband, DG1Streckenlaenge, DG1HMStart, DG1HMZiel, DG1Hoehendifferenz, DG1AnzahlTore, DG1AnzahlRichtungsaenderungen, DG1Bestzeit, DG1Startzeit, DG2KurssetzerName, DG2KurssetzerVereinVerband, DG2Streckenlaenge, DG2HMStart, DG2HMZiel, DG2Hoehendifferenz, DG2AnzahlTore, DG2AnzahlRichtungsaenderungen, DG2Bestzeit, DG2Startzeit, BemerkungKurssetzer, BemerkungStreckenlaenge, BemerkungHoehendifferenz, BemerkungAnzahlToreUndRichtungsaenderungen, BemerkungBestzeit, SpezielleGefahren, VerwendeteStangenUndFlaggen, StreckenverbesserungDurchJury, RettungsdienstAusreichend, Unfaelle, WitterungUndSicht, Proteste, SanktionenGegenLaeufer, UnterstuetzungDerJury, Bemerkung1, Bemerkung2, Bemerkung3, AusstellerName, AusstellerTelefon, AusstellerEmail, Penalty_BestzeitWeiblichStnr, Penalty_BestzeitWeiblichNachname, Penalty_BestzeitWeiblichVorname, Penalty_BestzeitWeiblichNetto, Penalty_BestzeitWeiblichNetto20, Penalty_BestzeitWeiblichPenalty, Penalty_BestzeitMaennlichStnr, Penalty_BestzeitMaennlichNachname, Penalty_BestzeitMaennlichVorname, Penalty_BestzeitMaennlichNetto, Penalty_BestzeitMaennlichNetto20, Penalty_BestzeitMaennlichPenalty, Penalty_NIZ, Penalty_DQ, Penalty_Zeitueberschreitung, Penalty_Durchgang, Penalty_WeiblichNIZ, Penalty_WeiblichDQ, Penalty_WeiblichZeitueberschreitung, Penalty_MaennlichNIZ, Penalty_MaennlichDQ, Penalty_MaennlichZeitueberschreitung}
            DSVAlpinBewerbsdatenRowDSVAlpinBewerbsdatenRow.ItemArray = columnValuesArray
            Me.Rows.Add(DSVAlpinBewerbsdatenRowDSVAlpinBewerbsdatenRow)
            Return DSVAlpinBewerbsdatenRowDSVAlpinBewerbsdatenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DSVAlpinBewerbsdatenDataTable = CType(MyBase.Clone,DSVAlpinBewerbsdatenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DSVAlpinBewerbsdatenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRennNr = MyBase.Columns("RennNr")
            Me.columnSaison = MyBase.Columns("Saison")
            Me.columnOrganisatorName = MyBase.Columns("OrganisatorName")
            Me.columnOrganisatorLSV = MyBase.Columns("OrganisatorLSV")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnVeranstaltung = MyBase.Columns("Veranstaltung")
            Me.columnDisziplin = MyBase.Columns("Disziplin")
            Me.columnSchiedsrichterName = MyBase.Columns("SchiedsrichterName")
            Me.columnSchiedsrichterVereinVerband = MyBase.Columns("SchiedsrichterVereinVerband")
            Me.columnRennleiterName = MyBase.Columns("RennleiterName")
            Me.columnRennleiterVereinVerband = MyBase.Columns("RennleiterVereinVerband")
            Me.columnTrainervertreterName = MyBase.Columns("TrainervertreterName")
            Me.columnTrainervertreterVereinVerband = MyBase.Columns("TrainervertreterVereinVerband")
            Me.columnEDVKampfrichterName = MyBase.Columns("EDVKampfrichterName")
            Me.columnEDVKampfrichterVereinVerband = MyBase.Columns("EDVKampfrichterVereinVerband")
            Me.columnStartrichterName = MyBase.Columns("StartrichterName")
            Me.columnStartrichterVereinVerband = MyBase.Columns("StartrichterVereinVerband")
            Me.columnZielrichterName = MyBase.Columns("ZielrichterName")
            Me.columnZielrichterVereinVerband = MyBase.Columns("ZielrichterVereinVerband")
            Me.columnAuslosung = MyBase.Columns("Auslosung")
            Me.columnRennstreckeName = MyBase.Columns("RennstreckeName")
            Me.columnMedizinischerLeiter = MyBase.Columns("MedizinischerLeiter")
            Me.columnSiegerehrung = MyBase.Columns("Siegerehrung")
            Me.columnTorrichter = MyBase.Columns("Torrichter")
            Me.columnOrganisationsleiterName = MyBase.Columns("OrganisationsleiterName")
            Me.columnDSVPunkteberechnung = MyBase.Columns("DSVPunkteberechnung")
            Me.columnZeitmessgeraet = MyBase.Columns("Zeitmessgeraet")
            Me.columnKabelverbindung = MyBase.Columns("Kabelverbindung")
            Me.columnAnzahlTeilnehmer = MyBase.Columns("AnzahlTeilnehmer")
            Me.columnEinschaltzeit = MyBase.Columns("Einschaltzeit")
            Me.columnFunkverbindung = MyBase.Columns("Funkverbindung")
            Me.columnAnzahlTeilnehmerNichtAmStart1DG = MyBase.Columns("AnzahlTeilnehmerNichtAmStart1DG")
            Me.columnSynchronzeit = MyBase.Columns("Synchronzeit")
            Me.columnProblemeZeitmessung = MyBase.Columns("ProblemeZeitmessung")
            Me.columnAnzahlTeilnehmerGewertet = MyBase.Columns("AnzahlTeilnehmerGewertet")
            Me.columnRennstreckeOrt = MyBase.Columns("RennstreckeOrt")
            Me.columnSchneeverhaeltnisse = MyBase.Columns("Schneeverhaeltnisse")
            Me.columnFISHomologiert = MyBase.Columns("FISHomologiert")
            Me.columnTemperaturStart = MyBase.Columns("TemperaturStart")
            Me.columnTemperaturZiel = MyBase.Columns("TemperaturZiel")
            Me.columnDG1KurssetzerName = MyBase.Columns("DG1KurssetzerName")
            Me.columnDG1KurssetzerVereinVerband = MyBase.Columns("DG1KurssetzerVereinVerband")
            Me.columnDG1Streckenlaenge = MyBase.Columns("DG1Streckenlaenge")
            Me.columnDG1HMStart = MyBase.Columns("DG1HMStart")
            Me.columnDG1HMZiel = MyBase.Columns("DG1HMZiel")
            Me.columnDG1Hoehendifferenz = MyBase.Columns("DG1Hoehendifferenz")
            Me.columnDG1AnzahlTore = MyBase.Columns("DG1AnzahlTore")
            Me.columnDG1AnzahlRichtungsaenderungen = MyBase.Columns("DG1AnzahlRichtungsaenderungen")
            Me.columnDG1Bestzeit = MyBase.Columns("DG1Bestzeit")
            Me.columnDG1Startzeit = MyBase.Columns("DG1Startzeit")
            Me.columnDG2KurssetzerName = MyBase.Columns("DG2KurssetzerName")
            Me.columnDG2KurssetzerVereinVerband = MyBase.Columns("DG2KurssetzerVereinVerband")
            Me.columnDG2Streckenlaenge = MyBase.Columns("DG2Streckenlaenge")
            Me.columnDG2HMStart = MyBase.Columns("DG2HMStart")
            Me.columnDG2HMZiel = MyBase.Columns("DG2HMZiel")
            Me.columnDG2Hoehendifferenz = MyBase.Columns("DG2Hoehendifferenz")
            Me.columnDG2AnzahlTore = MyBase.Columns("DG2AnzahlTore")
            Me.columnDG2AnzahlRichtungsaenderungen = MyBase.Columns("DG2AnzahlRichtungsaenderungen")
            Me.columnDG2Bestzeit = MyBase.Columns("DG2Bestzeit")
            Me.columnDG2Startzeit = MyBase.Columns("DG2Startzeit")
            Me.columnBemerkungKurssetzer = MyBase.Columns("BemerkungKurssetzer")
            Me.columnBemerkungStreckenlaenge = MyBase.Columns("BemerkungStreckenlaenge")
            Me.columnBemerkungHoehendifferenz = MyBase.Columns("BemerkungHoehendifferenz")
            Me.columnBemerkungAnzahlToreUndRichtungsaenderungen = MyBase.Columns("BemerkungAnzahlToreUndRichtungsaenderungen")
            Me.columnBemerkungBestzeit = MyBase.Columns("BemerkungBestzeit")
            Me.columnSpezielleGefahren = MyBase.Columns("SpezielleGefahren")
            Me.columnVerwendeteStangenUndFlaggen = MyBase.Columns("VerwendeteStangenUndFlaggen")
            Me.columnStreckenverbesserungDurchJury = MyBase.Columns("StreckenverbesserungDurchJury")
            Me.columnRettungsdienstAusreichend = MyBase.Columns("RettungsdienstAusreichend")
            Me.columnUnfaelle = MyBase.Columns("Unfaelle")
            Me.columnWitterungUndSicht = MyBase.Columns("WitterungUndSicht")
            Me.columnProteste = MyBase.Columns("Proteste")
            Me.columnSanktionenGegenLaeufer = MyBase.Columns("SanktionenGegenLaeufer")
            Me.columnUnterstuetzungDerJury = MyBase.Columns("UnterstuetzungDerJury")
            Me.columnBemerkung1 = MyBase.Columns("Bemerkung1")
            Me.columnBemerkung2 = MyBase.Columns("Bemerkung2")
            Me.columnBemerkung3 = MyBase.Columns("Bemerkung3")
            Me.columnAusstellerName = MyBase.Columns("AusstellerName")
            Me.columnAusstellerTelefon = MyBase.Columns("AusstellerTelefon")
            Me.columnAusstellerEmail = MyBase.Columns("AusstellerEmail")
            Me.columnPenalty_BestzeitWeiblichStnr = MyBase.Columns("Penalty_BestzeitWeiblichStnr")
            Me.columnPenalty_BestzeitWeiblichNachname = MyBase.Columns("Penalty_BestzeitWeiblichNachname")
            Me.columnPenalty_BestzeitWeiblichVorname = MyBase.Columns("Penalty_BestzeitWeiblichVorname")
            Me.columnPenalty_BestzeitWeiblichNetto = MyBase.Columns("Penalty_BestzeitWeiblichNetto")
            Me.columnPenalty_BestzeitWeiblichNetto20 = MyBase.Columns("Penalty_BestzeitWeiblichNetto20")
            Me.columnPenalty_BestzeitWeiblichPenalty = MyBase.Columns("Penalty_BestzeitWeiblichPenalty")
            Me.columnPenalty_BestzeitMaennlichStnr = MyBase.Columns("Penalty_BestzeitMaennlichStnr")
            Me.columnPenalty_BestzeitMaennlichNachname = MyBase.Columns("Penalty_BestzeitMaennlichNachname")
            Me.columnPenalty_BestzeitMaennlichVorname = MyBase.Columns("Penalty_BestzeitMaennlichVorname")
            Me.columnPenalty_BestzeitMaennlichNetto = MyBase.Columns("Penalty_BestzeitMaennlichNetto")
            Me.columnPenalty_BestzeitMaennlichNetto20 = MyBase.Columns("Penalty_BestzeitMaennlichNetto20")
            Me.columnPenalty_BestzeitMaennlichPenalty = MyBase.Columns("Penalty_BestzeitMaennlichPenalty")
            Me.columnPenalty_NIZ = MyBase.Columns("Penalty_NIZ")
            Me.columnPenalty_DQ = MyBase.Columns("Penalty_DQ")
            Me.columnPenalty_Zeitueberschreitung = MyBase.Columns("Penalty_Zeitueberschreitung")
            Me.columnPenalty_Durchgang = MyBase.Columns("Penalty_Durchgang")
            Me.columnPenalty_WeiblichNIZ = MyBase.Columns("Penalty_WeiblichNIZ")
            Me.columnPenalty_WeiblichDQ = MyBase.Columns("Penalty_WeiblichDQ")
            Me.columnPenalty_WeiblichZeitueberschreitung = MyBase.Columns("Penalty_WeiblichZeitueberschreitung")
            Me.columnPenalty_MaennlichNIZ = MyBase.Columns("Penalty_MaennlichNIZ")
            Me.columnPenalty_MaennlichDQ = MyBase.Columns("Penalty_MaennlichDQ")
            Me.columnPenalty_MaennlichZeitueberschreitung = MyBase.Columns("Penalty_MaennlichZeitueberschreitung")
        End Sub
        
    End Class
    
End Class
