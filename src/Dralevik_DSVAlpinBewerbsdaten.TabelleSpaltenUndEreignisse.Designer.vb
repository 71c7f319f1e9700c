Partial Public Class Dralevik_DSVAlpinBewerbsdaten
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSVAlpinBewerbsdatenDataTable
        Inherits Global.System.Data.TypedTableBase(Of DSVAlpinBewerbsdatenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRennNr = New Global.System.Data.DataColumn("RennNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRennNr)
            Me.columnSaison = New Global.System.Data.DataColumn("Saison", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaison)
            Me.columnOrganisatorName = New Global.System.Data.DataColumn("OrganisatorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganisatorName)
            Me.columnOrganisatorLSV = New Global.System.Data.DataColumn("OrganisatorLSV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganisatorLSV)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnVeranstaltung = New Global.System.Data.DataColumn("Veranstaltung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeranstaltung)
            Me.columnDisziplin = New Global.System.Data.DataColumn("Disziplin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisziplin)
            Me.columnSchiedsrichterName = New Global.System.Data.DataColumn("SchiedsrichterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchiedsrichterName)
            Me.columnSchiedsrichterVereinVerband = New Global.System.Data.DataColumn("SchiedsrichterVereinVerband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchiedsrichterVereinVerband)
            Me.columnRennleiterName = New Global.System.Data.DataColumn("RennleiterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRennleiterName)
            Me.columnRennleiterVereinVerband = New Global.System.Data.DataColumn("RennleiterVereinVerband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRennleiterVereinVerband)
            Me.columnTrainervertreterName = New Global.System.Data.DataColumn("TrainervertreterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrainervertreterName)
            Me.columnTrainervertreterVereinVerband = New Global.System.Data.DataColumn("TrainervertreterVereinVerband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrainervertreterVereinVerband)
            Me.columnEDVKampfrichterName = New Global.System.Data.DataColumn("EDVKampfrichterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDVKampfrichterName)
            Me.columnEDVKampfrichterVereinVerband = New Global.System.Data.DataColumn("EDVKampfrichterVereinVerband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDVKampfrichterVereinVerband)
            Me.columnStartrichterName = New Global.System.Data.DataColumn("StartrichterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartrichterName)
            Me.columnStartrichterVereinVerband = New Global.System.Data.DataColumn("StartrichterVereinVerband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartrichterVereinVerband)
            Me.columnZielrichterName = New Global.System.Data.DataColumn("ZielrichterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZielrichterName)
            Me.columnZielrichterVereinVerband = New Global.System.Data.DataColumn("ZielrichterVereinVerband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZielrichterVereinVerband)
            Me.columnAuslosung = New Global.System.Data.DataColumn("Auslosung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuslosung)
            Me.columnRennstreckeName = New Global.System.Data.DataColumn("RennstreckeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRennstreckeName)
            Me.columnMedizinischerLeiter = New Global.System.Data.DataColumn("MedizinischerLeiter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedizinischerLeiter)
            Me.columnSiegerehrung = New Global.System.Data.DataColumn("Siegerehrung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiegerehrung)
            Me.columnTorrichter = New Global.System.Data.DataColumn("Torrichter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorrichter)
            Me.columnOrganisationsleiterName = New Global.System.Data.DataColumn("OrganisationsleiterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganisationsleiterName)
            Me.columnDSVPunkteberechnung = New Global.System.Data.DataColumn("DSVPunkteberechnung", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDSVPunkteberechnung)
            Me.columnZeitmessgeraet = New Global.System.Data.DataColumn("Zeitmessgeraet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeitmessgeraet)
            Me.columnKabelverbindung = New Global.System.Data.DataColumn("Kabelverbindung", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKabelverbindung)
            Me.columnAnzahlTeilnehmer = New Global.System.Data.DataColumn("AnzahlTeilnehmer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzahlTeilnehmer)
            Me.columnEinschaltzeit = New Global.System.Data.DataColumn("Einschaltzeit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinschaltzeit)
            Me.columnFunkverbindung = New Global.System.Data.DataColumn("Funkverbindung", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunkverbindung)
            Me.columnAnzahlTeilnehmerNichtAmStart1DG = New Global.System.Data.DataColumn("AnzahlTeilnehmerNichtAmStart1DG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzahlTeilnehmerNichtAmStart1DG)
            Me.columnSynchronzeit = New Global.System.Data.DataColumn("Synchronzeit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSynchronzeit)
            Me.columnProblemeZeitmessung = New Global.System.Data.DataColumn("ProblemeZeitmessung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProblemeZeitmessung)
            Me.columnAnzahlTeilnehmerGewertet = New Global.System.Data.DataColumn("AnzahlTeilnehmerGewertet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzahlTeilnehmerGewertet)
            Me.columnRennstreckeOrt = New Global.System.Data.DataColumn("RennstreckeOrt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRennstreckeOrt)
            Me.columnSchneeverhaeltnisse = New Global.System.Data.DataColumn("Schneeverhaeltnisse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchneeverhaeltnisse)
            Me.columnFISHomologiert = New Global.System.Data.DataColumn("FISHomologiert", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFISHomologiert)
            Me.columnTemperaturStart = New Global.System.Data.DataColumn("TemperaturStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturStart)
            Me.columnTemperaturZiel = New Global.System.Data.DataColumn("TemperaturZiel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturZiel)
            Me.columnDG1KurssetzerName = New Global.System.Data.DataColumn("DG1KurssetzerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1KurssetzerName)
            Me.columnDG1KurssetzerVereinVerband = New Global.System.Data.DataColumn("DG1KurssetzerVereinVerband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1KurssetzerVereinVerband)
            Me.columnDG1Streckenlaenge = New Global.System.Data.DataColumn("DG1Streckenlaenge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1Streckenlaenge)
            Me.columnDG1HMStart = New Global.System.Data.DataColumn("DG1HMStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1HMStart)
            Me.columnDG1HMZiel = New Global.System.Data.DataColumn("DG1HMZiel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1HMZiel)
            Me.columnDG1Hoehendifferenz = New Global.System.Data.DataColumn("DG1Hoehendifferenz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1Hoehendifferenz)
            Me.columnDG1AnzahlTore = New Global.System.Data.DataColumn("DG1AnzahlTore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1AnzahlTore)
            Me.columnDG1AnzahlRichtungsaenderungen = New Global.System.Data.DataColumn("DG1AnzahlRichtungsaenderungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1AnzahlRichtungsaenderungen)
            Me.columnDG1Bestzeit = New Global.System.Data.DataColumn("DG1Bestzeit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1Bestzeit)
            Me.columnDG1Startzeit = New Global.System.Data.DataColumn("DG1Startzeit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG1Startzeit)
            Me.columnDG2KurssetzerName = New Global.System.Data.DataColumn("DG2KurssetzerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2KurssetzerName)
            Me.columnDG2KurssetzerVereinVerband = New Global.System.Data.DataColumn("DG2KurssetzerVereinVerband", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2KurssetzerVereinVerband)
            Me.columnDG2Streckenlaenge = New Global.System.Data.DataColumn("DG2Streckenlaenge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2Streckenlaenge)
            Me.columnDG2HMStart = New Global.System.Data.DataColumn("DG2HMStart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2HMStart)
            Me.columnDG2HMZiel = New Global.System.Data.DataColumn("DG2HMZiel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2HMZiel)
            Me.columnDG2Hoehendifferenz = New Global.System.Data.DataColumn("DG2Hoehendifferenz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2Hoehendifferenz)
            Me.columnDG2AnzahlTore = New Global.System.Data.DataColumn("DG2AnzahlTore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2AnzahlTore)
            Me.columnDG2AnzahlRichtungsaenderungen = New Global.System.Data.DataColumn("DG2AnzahlRichtungsaenderungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2AnzahlRichtungsaenderungen)
            Me.columnDG2Bestzeit = New Global.System.Data.DataColumn("DG2Bestzeit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2Bestzeit)
            Me.columnDG2Startzeit = New Global.System.Data.DataColumn("DG2Startzeit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDG2Startzeit)
            Me.columnBemerkungKurssetzer = New Global.System.Data.DataColumn("BemerkungKurssetzer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkungKurssetzer)
            Me.columnBemerkungStreckenlaenge = New Global.System.Data.DataColumn("BemerkungStreckenlaenge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkungStreckenlaenge)
            Me.columnBemerkungHoehendifferenz = New Global.System.Data.DataColumn("BemerkungHoehendifferenz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkungHoehendifferenz)
            Me.columnBemerkungAnzahlToreUndRichtungsaenderungen = New Global.System.Data.DataColumn("BemerkungAnzahlToreUndRichtungsaenderungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkungAnzahlToreUndRichtungsaenderungen)
            Me.columnBemerkungBestzeit = New Global.System.Data.DataColumn("BemerkungBestzeit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkungBestzeit)
            Me.columnSpezielleGefahren = New Global.System.Data.DataColumn("SpezielleGefahren", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpezielleGefahren)
            Me.columnVerwendeteStangenUndFlaggen = New Global.System.Data.DataColumn("VerwendeteStangenUndFlaggen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerwendeteStangenUndFlaggen)
            Me.columnStreckenverbesserungDurchJury = New Global.System.Data.DataColumn("StreckenverbesserungDurchJury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreckenverbesserungDurchJury)
            Me.columnRettungsdienstAusreichend = New Global.System.Data.DataColumn("RettungsdienstAusreichend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRettungsdienstAusreichend)
            Me.columnUnfaelle = New Global.System.Data.DataColumn("Unfaelle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnfaelle)
            Me.columnWitterungUndSicht = New Global.System.Data.DataColumn("WitterungUndSicht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWitterungUndSicht)
            Me.columnProteste = New Global.System.Data.DataColumn("Proteste", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProteste)
            Me.columnSanktionenGegenLaeufer = New Global.System.Data.DataColumn("SanktionenGegenLaeufer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSanktionenGegenLaeufer)
            Me.columnUnterstuetzungDerJury = New Global.System.Data.DataColumn("UnterstuetzungDerJury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnterstuetzungDerJury)
            Me.columnBemerkung1 = New Global.System.Data.DataColumn("Bemerkung1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung1)
            Me.columnBemerkung2 = New Global.System.Data.DataColumn("Bemerkung2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung2)
            Me.columnBemerkung3 = New Global.System.Data.DataColumn("Bemerkung3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung3)
            Me.columnAusstellerName = New Global.System.Data.DataColumn("AusstellerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAusstellerName)
            Me.columnAusstellerTelefon = New Global.System.Data.DataColumn("AusstellerTelefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAusstellerTelefon)
            Me.columnAusstellerEmail = New Global.System.Data.DataColumn("AusstellerEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAusstellerEmail)
            Me.columnPenalty_BestzeitWeiblichStnr = New Global.System.Data.DataColumn("Penalty_BestzeitWeiblichStnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitWeiblichStnr)
            Me.columnPenalty_BestzeitWeiblichNachname = New Global.System.Data.DataColumn("Penalty_BestzeitWeiblichNachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitWeiblichNachname)
            Me.columnPenalty_BestzeitWeiblichVorname = New Global.System.Data.DataColumn("Penalty_BestzeitWeiblichVorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitWeiblichVorname)
            Me.columnPenalty_BestzeitWeiblichNetto = New Global.System.Data.DataColumn("Penalty_BestzeitWeiblichNetto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitWeiblichNetto)
            Me.columnPenalty_BestzeitWeiblichNetto20 = New Global.System.Data.DataColumn("Penalty_BestzeitWeiblichNetto20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitWeiblichNetto20)
            Me.columnPenalty_BestzeitWeiblichPenalty = New Global.System.Data.DataColumn("Penalty_BestzeitWeiblichPenalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitWeiblichPenalty)
            Me.columnPenalty_BestzeitMaennlichStnr = New Global.System.Data.DataColumn("Penalty_BestzeitMaennlichStnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitMaennlichStnr)
            Me.columnPenalty_BestzeitMaennlichNachname = New Global.System.Data.DataColumn("Penalty_BestzeitMaennlichNachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitMaennlichNachname)
            Me.columnPenalty_BestzeitMaennlichVorname = New Global.System.Data.DataColumn("Penalty_BestzeitMaennlichVorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitMaennlichVorname)
            Me.columnPenalty_BestzeitMaennlichNetto = New Global.System.Data.DataColumn("Penalty_BestzeitMaennlichNetto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitMaennlichNetto)
            Me.columnPenalty_BestzeitMaennlichNetto20 = New Global.System.Data.DataColumn("Penalty_BestzeitMaennlichNetto20", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitMaennlichNetto20)
            Me.columnPenalty_BestzeitMaennlichPenalty = New Global.System.Data.DataColumn("Penalty_BestzeitMaennlichPenalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitMaennlichPenalty)
            Me.columnPenalty_NIZ = New Global.System.Data.DataColumn("Penalty_NIZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_NIZ)
            Me.columnPenalty_DQ = New Global.System.Data.DataColumn("Penalty_DQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_DQ)
            Me.columnPenalty_Zeitueberschreitung = New Global.System.Data.DataColumn("Penalty_Zeitueberschreitung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_Zeitueberschreitung)
            Me.columnPenalty_Durchgang = New Global.System.Data.DataColumn("Penalty_Durchgang", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_Durchgang)
            Me.columnPenalty_WeiblichNIZ = New Global.System.Data.DataColumn("Penalty_WeiblichNIZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_WeiblichNIZ)
            Me.columnPenalty_WeiblichDQ = New Global.System.Data.DataColumn("Penalty_WeiblichDQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_WeiblichDQ)
            Me.columnPenalty_WeiblichZeitueberschreitung = New Global.System.Data.DataColumn("Penalty_WeiblichZeitueberschreitung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_WeiblichZeitueberschreitung)
            Me.columnPenalty_MaennlichNIZ = New Global.System.Data.DataColumn("Penalty_MaennlichNIZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_MaennlichNIZ)
            Me.columnPenalty_MaennlichDQ = New Global.System.Data.DataColumn("Penalty_MaennlichDQ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_MaennlichDQ)
            Me.columnPenalty_MaennlichZeitueberschreitung = New Global.System.Data.DataColumn("Penalty_MaennlichZeitueberschreitung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_MaennlichZeitueberschreitung)
            Me.columnRennNr.MaxLength = 15
            Me.columnOrganisatorName.MaxLength = 80
            Me.columnOrganisatorLSV.MaxLength = 80
            Me.columnVeranstaltung.MaxLength = 160
            Me.columnDisziplin.MaxLength = 80
            Me.columnSchiedsrichterName.MaxLength = 80
            Me.columnSchiedsrichterVereinVerband.MaxLength = 80
            Me.columnRennleiterName.MaxLength = 80
            Me.columnRennleiterVereinVerband.MaxLength = 80
            Me.columnTrainervertreterName.MaxLength = 80
            Me.columnTrainervertreterVereinVerband.MaxLength = 80
            Me.columnEDVKampfrichterName.MaxLength = 80
            Me.columnEDVKampfrichterVereinVerband.MaxLength = 80
            Me.columnStartrichterName.MaxLength = 80
            Me.columnStartrichterVereinVerband.MaxLength = 80
            Me.columnZielrichterName.MaxLength = 80
            Me.columnZielrichterVereinVerband.MaxLength = 80
            Me.columnAuslosung.MaxLength = 80
            Me.columnRennstreckeName.MaxLength = 80
            Me.columnMedizinischerLeiter.MaxLength = 80
            Me.columnSiegerehrung.MaxLength = 80
            Me.columnTorrichter.MaxLength = 80
            Me.columnOrganisationsleiterName.MaxLength = 80
            Me.columnZeitmessgeraet.MaxLength = 80
            Me.columnEinschaltzeit.MaxLength = 80
            Me.columnSynchronzeit.MaxLength = 80
            Me.columnProblemeZeitmessung.MaxLength = 80
            Me.columnRennstreckeOrt.MaxLength = 80
            Me.columnSchneeverhaeltnisse.MaxLength = 80
            Me.columnTemperaturStart.MaxLength = 80
            Me.columnTemperaturZiel.MaxLength = 80
            Me.columnDG1KurssetzerName.MaxLength = 80
            Me.columnDG1KurssetzerVereinVerband.MaxLength = 80
            Me.columnDG1Streckenlaenge.MaxLength = 80
            Me.columnDG1HMStart.MaxLength = 80
            Me.columnDG1HMZiel.MaxLength = 80
            Me.columnDG1Hoehendifferenz.MaxLength = 80
            Me.columnDG1AnzahlTore.MaxLength = 80
            Me.columnDG1AnzahlRichtungsaenderungen.MaxLength = 80
            Me.columnDG1Bestzeit.MaxLength = 80
            Me.columnDG1Startzeit.MaxLength = 80
            Me.columnDG2KurssetzerName.MaxLength = 80
            Me.columnDG2KurssetzerVereinVerband.MaxLength = 80
            Me.columnDG2Streckenlaenge.MaxLength = 80
            Me.columnDG2HMStart.MaxLength = 80
            Me.columnDG2HMZiel.MaxLength = 80
            Me.columnDG2Hoehendifferenz.MaxLength = 80
            Me.columnDG2AnzahlTore.MaxLength = 80
            Me.columnDG2AnzahlRichtungsaenderungen.MaxLength = 80
            Me.columnDG2Bestzeit.MaxLength = 80
            Me.columnDG2Startzeit.MaxLength = 80
            Me.columnBemerkungKurssetzer.MaxLength = 80
            Me.columnBemerkungStreckenlaenge.MaxLength = 80
            Me.columnBemerkungHoehendifferenz.MaxLength = 80
            Me.columnBemerkungAnzahlToreUndRichtungsaenderungen.MaxLength = 80
            Me.columnBemerkungBestzeit.MaxLength = 80
            Me.columnSpezielleGefahren.MaxLength = 80
            Me.columnVerwendeteStangenUndFlaggen.MaxLength = 80
            Me.columnStreckenverbesserungDurchJury.MaxLength = 80
            Me.columnUnfaelle.MaxLength = 80
            Me.columnWitterungUndSicht.MaxLength = 80
            Me.columnProteste.MaxLength = 80
            Me.columnSanktionenGegenLaeufer.MaxLength = 80
            Me.columnUnterstuetzungDerJury.MaxLength = 80
            Me.columnBemerkung1.MaxLength = 80
            Me.columnBemerkung2.MaxLength = 80
            Me.columnBemerkung3.MaxLength = 80
            Me.columnAusstellerName.MaxLength = 80
            Me.columnAusstellerTelefon.MaxLength = 80
            Me.columnAusstellerEmail.MaxLength = 80
            Me.columnPenalty_BestzeitWeiblichNachname.MaxLength = 80
            Me.columnPenalty_BestzeitWeiblichVorname.MaxLength = 80
            Me.columnPenalty_BestzeitMaennlichNachname.MaxLength = 80
            Me.columnPenalty_BestzeitMaennlichVorname.MaxLength = 80
            Me.columnPenalty_NIZ.MaxLength = 536870910
            Me.columnPenalty_DQ.MaxLength = 536870910
            Me.columnPenalty_Zeitueberschreitung.MaxLength = 536870910
            Me.columnPenalty_WeiblichNIZ.MaxLength = 536870910
            Me.columnPenalty_WeiblichDQ.MaxLength = 536870910
            Me.columnPenalty_WeiblichZeitueberschreitung.MaxLength = 536870910
            Me.columnPenalty_MaennlichNIZ.MaxLength = 536870910
            Me.columnPenalty_MaennlichDQ.MaxLength = 536870910
            Me.columnPenalty_MaennlichZeitueberschreitung.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDSVAlpinBewerbsdatenRow() As DSVAlpinBewerbsdatenRow
            Return CType(Me.NewRow,DSVAlpinBewerbsdatenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DSVAlpinBewerbsdatenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DSVAlpinBewerbsdatenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DSVAlpinBewerbsdatenRowChanged(Me, New DSVAlpinBewerbsdatenRowChangeEvent(CType(e.Row,DSVAlpinBewerbsdatenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DSVAlpinBewerbsdatenRowChanging(Me, New DSVAlpinBewerbsdatenRowChangeEvent(CType(e.Row,DSVAlpinBewerbsdatenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DSVAlpinBewerbsdatenRowDeleted(Me, New DSVAlpinBewerbsdatenRowChangeEvent(CType(e.Row,DSVAlpinBewerbsdatenRow), e.Action))
        End Sub
        
    End Class
    
End Class
