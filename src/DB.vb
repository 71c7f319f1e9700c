Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports ADOX
Imports System.IO

''' <summary>
''' Creates and upgrades the Access database layout. Every method here takes its connection string
''' from the DralevikConnectionString setting.
''' </summary>
Public Class DB
#Region "Public Methods"
    ''' <summary>
    ''' Brings the database to the current layout and can run on every start. Each table and column
    ''' is created only when its existence check fails, so an older file gains just the parts it
    ''' lacks and keeps its rows. Two things run regardless: Punkteschema is dropped and rebuilt,
    ''' and the Version column is re-declared.
    ''' </summary>
    Public Sub CreateAccessDatabase()
        ' The catalog serves only the Create call on a missing file. Every table and column below
        ' is made with SQL text run on aConn, not through the catalog's Tables collection, so a
        ' new table or column belongs in another DDL block of this method and not on cat.
        Dim cat As Catalog
        Dim app As Type
        Dim id As Guid

        ' get catalog GUID
        id = New Guid("00000602-0000-0010-8000-00AA006D2EA4")

        ' get ADOX.Catalog type from com
        app = Type.GetTypeFromCLSID(id)

        ' create instance for ADOX.Catalog
        cat = New Catalog

        ' A single connection carries every CREATE, ALTER and DROP statement below. It is declared
        ' before the Try so that the Finally block can still reach and dispose it when a statement
        ' inside the Try throws.
        Dim aConn As OleDbConnection = New OleDbConnection

        ' The form is shown before any work because this method runs on the UI thread. The
        ' explicit Refresh paints the label now, since the form cannot repaint itself until this
        ' method returns.
        Progress.Show()
        ' The label keeps this one text for the whole method. Only the bar changes as the steps go
        ' by, and the label is not reset before the form closes at the end.
        Progress.Label1.Text = "Anwendung wird initialisiert ...."
        Progress.Refresh()

        ' The bar value is set directly after each table block below, not advanced through Step.
        Progress.ProgressBar1.Visible = True
        Progress.ProgressBar1.Minimum = 0
        ' Maximum 8 matches the eight direct assignments below: 1 after the file check, 2 after
        ' tblTeilnehmer, 3 after tblZeit, 4 after Punkteschema, Punkteliste and
        ' DSVAlpinBewerbsdaten, 5 after the penalty table, 6 after tblLive, 7 after tblZeitTmp and
        ' 8 after the seeding. A new step needs a higher Maximum, because setting Value above
        ' Maximum makes the ProgressBar throw ArgumentOutOfRangeException.
        Progress.ProgressBar1.Maximum = 8
        Progress.ProgressBar1.Value = 0
        Progress.ProgressBar1.Step = 1

        ' Only COMException is caught below. OleDbException, which Open and ExecuteNonQuery raise
        ' when the provider rejects a statement, derives from DbException and not from
        ' COMException. Such a failure therefore passes this Catch, the Finally block disposes
        ' aConn, and the exception reaches the caller with the remaining steps not run.
        Try
            ' The check looks for Dralevik.mdb in the program folder, but Create takes its
            ' target from the connection setting. Both must name the same file. If they differ,
            ' Create is run against a file that already exists, ADOX rejects it with a
            ' COMException, and the Catch below skips every later step.
            If Not File.Exists(Application.StartupPath & "\Dralevik.mdb") Then
                ' Catalog.Create takes a full connection string, so the setting must name both the
                ' provider and the data source file.
                cat.Create(My.Settings("DralevikConnectionString"))
            End If
            ' Value 1 is reached whether the file was just created or already existed, since the
            ' check only decides whether Create runs and the code goes on the same way in both
            ' cases.
            Progress.ProgressBar1.Value = 1

            ' This is the same setting passed to Create above. All DDL below runs on this one
            ' connection until it is closed before the seeding.
            aConn.ConnectionString = My.Settings("DralevikConnectionString")
            ' From here the tables are handled one after another in a fixed order. Each table
            ' block must come before the column checks of that table, because DoesFieldExist
            ' returns False for a missing table and every ALTER on it would then fail.
            aConn.Open()

            ' Jet accepts a table with no columns. Every column then gets its own check below,
            ' which is what lets the same code upgrade a database built with an earlier, shorter
            ' layout.
            If Not DoesTableExist("tblTeilnehmer", My.Settings("DralevikConnectionString")) Then
                ' Each block builds a new OleDbCommand on the shared aConn and runs it at once. No
                ' command is kept after its block, and the statement text is a fixed string with
                ' no value from outside joined into it.
                Dim sTableQuery As String = "CREATE TABLE tblTeilnehmer"
                Dim aCmd As OleDbCommand = New OleDbCommand(sTableQuery, aConn)
                ' For DDL the count that ExecuteNonQuery returns carries no meaning, so it is not
                ' read. Success shows only in the absence of an exception; a rejected statement
                ' throws out of the Try.
                aCmd.ExecuteNonQuery()
            End If

            ' Each check opens and closes its own short connection from the setting, apart from
            ' aConn, which stays open only to run the DDL. With this many checks, one call makes
            ' many connection cycles.
            If Not DoesFieldExist("tblTeilnehmer", "id", My.Settings("DralevikConnectionString")) Then
                ' id, startnr, nachname and vorname are NOT NULL, so every insert into
                ' tblTeilnehmer must supply them.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN id INTEGER NOT NULL"
                ' INTEGER in Jet SQL is the four-byte signed whole number. This method declares no
                ' primary key, index or AUTOINCREMENT on id, so whether ids stay unique rests
                ' entirely with the code that inserts rows into tblTeilnehmer.
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' YESNO is Jet's Boolean column type. zugewiesen and the other YESNO columns of this
            ' method are declared with no NOT NULL and no DEFAULT clause.
            If Not DoesFieldExist("tblTeilnehmer", "zugewiesen", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN zugewiesen YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "sex", My.Settings("DralevikConnectionString")) Then
                ' TEXT(1) holds exactly one character, so sex takes a one-letter code. The same
                ' size is used for sex in tblLive and Sex in Punkteliste, so a value copies
                ' between those three columns unchanged.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN sex TEXT(1)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "nachname", My.Settings("DralevikConnectionString")) Then
                ' The 80-character size is shared by vorname and verein here and by the name and
                ' club columns of Punkteliste and tblLive, so a name that fits one of these tables
                ' also fits the others.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN nachname TEXT(80) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "vorname", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN vorname TEXT(80) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' startnr is NOT NULL here and in DSVAlpinPenaltyZUoderDQoderNIZ but may be empty in
            ' tblLive. A tblLive row without a start number therefore cannot be copied into either
            ' of the other two tables as it stands.
            If Not DoesFieldExist("tblTeilnehmer", "startnr", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN startnr INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "verein", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN verein TEXT(80)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "nation", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN nation TEXT(10)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "jahrgang", My.Settings("DralevikConnectionString")) Then
                ' jahrgang may be empty here, but Jahrgang in Punkteliste is NOT NULL. A
                ' participant stored without it needs a value supplied before a Punkteliste row
                ' can be written from this one.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN jahrgang INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "klasse", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN klasse INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "mannschaft", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN mannschaft INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' svid is nullable here and NOT NULL in Punkteliste, the same split as jahrgang, so an
            ' empty svid also blocks a copy into Punkteliste.
            If Not DoesFieldExist("tblTeilnehmer", "svid", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN svid INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Zeit1", My.Settings("DralevikConnectionString")) Then
                ' FLOAT in Jet SQL is an eight-byte double, the same type as the DOUBLE used for
                ' Punkteliste.Punkte.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Zeit1 FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Zeit1Zeitueberschreitung", My.Settings("DralevikConnectionString")) Then
                ' One YESNO flag sits beside each run time: Zeit1Zeitueberschreitung next to Zeit1
                ' and Zeit2Zeitueberschreitung next to Zeit2. Flag and time are separate columns,
                ' so setting one leaves the other as it was.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Zeit1Zeitueberschreitung YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Zeit2", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Zeit2 FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Zeit2Zeitueberschreitung", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Zeit2Zeitueberschreitung YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "ZeitGesamt", My.Settings("DralevikConnectionString")) Then
                ' ZeitGesamt is a stored column and is not computed by the database from Zeit1 and
                ' Zeit2. It holds whatever the writing code stores, and changing Zeit1 or Zeit2
                ' alone leaves ZeitGesamt as it was.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN ZeitGesamt FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Punktewertung", My.Settings("DralevikConnectionString")) Then
                ' Punktewertung is one flag per participant row. No constraint in this DDL ties it
                ' to Punkteschema or Punkteliste, so it is only as consistent with those tables as
                ' the code that sets it.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Punktewertung YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "PlatzProGeschlecht", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN PlatzProGeschlecht INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "PunkteProGeschlecht", My.Settings("DralevikConnectionString")) Then
                ' PunkteProGeschlecht is INTEGER like Punkte in Punkteschema, so a scheme value
                ' such as 24 for place 11 stores without change. Punkte in Punkteliste, by
                ' contrast, is DOUBLE and also takes fractions.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN PunkteProGeschlecht INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Ort", My.Settings("DralevikConnectionString")) Then
                ' Ort and Ausrichter, at TEXT(200), are the widest fixed-size text columns this
                ' method declares. Only the LONGTEXT columns of DSVAlpinBewerbsdaten can hold
                ' more.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Ort TEXT(200)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Ausrichter", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Ausrichter TEXT(200)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Bewerbsbezeichnung", My.Settings("DralevikConnectionString")) Then
                ' Bewerbsbezeichnung has the same 160-character size as Veranstaltung in
                ' DSVAlpinBewerbsdaten, so text moved between these two columns keeps its full
                ' length in either direction.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Bewerbsbezeichnung TEXT(160)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Bewerbsnummer", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Bewerbsnummer TEXT(15)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Disziplin", My.Settings("DralevikConnectionString")) Then
                ' Disziplin is text here, while tblZeit, tblLive and tblZeitTmp keep disziplin as
                ' INTEGER. Comparing or joining a value from this column with one of those needs a
                ' conversion first.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Disziplin TEXT(80)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Auswertung", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Auswertung TEXT(80)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "Timing", My.Settings("DralevikConnectionString")) Then
                ' Timing, like Auswertung and Disziplin just above, is free text of up to 80
                ' characters. The database does not restrict any of the three to a fixed set of
                ' values.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Timing TEXT(80)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' Unlike the other columns, Version is touched on every call. It is added when
            ' missing, and otherwise re-declared as TEXT(50), so a file whose Version column has
            ' another type or size ends up with TEXT(50).
            If Not DoesFieldExist("tblTeilnehmer", "Version", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN Version TEXT(50)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            Else
                ' This runs even when the column already is TEXT(50). Keep the size here equal to
                ' the one in the ADD branch above, or each start would flip the column between two
                ' sizes.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ALTER COLUMN Version TEXT(50)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "startpos2dg", My.Settings("DralevikConnectionString")) Then
                ' startpos2dg is a nullable INTEGER, so rows that existed before this column was
                ' added get an empty value here and keep it until some code writes one.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN startpos2dg INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "DG1PenaltyBemerkung", My.Settings("DralevikConnectionString")) Then
                ' TEXT(20) caps each remark at 20 characters; Jet rejects longer values on insert
                ' or update.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN DG1PenaltyBemerkung TEXT(20)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblTeilnehmer", "DG2PenaltyBemerkung", My.Settings("DralevikConnectionString")) Then
                ' DG2PenaltyBemerkung has the same 20-character cap as DG1PenaltyBemerkung.
                ' Keeping the two sizes equal means a remark that fits one run also fits the
                ' other.
                Dim sFieldQuery As String = "ALTER TABLE tblTeilnehmer ADD COLUMN DG2PenaltyBemerkung TEXT(20)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If


            ' Value 2 marks tblTeilnehmer with all its column checks done. Work continues on the
            ' same open aConn with tblZeit.
            Progress.ProgressBar1.Value = 2

            If Not DoesTableExist("tblZeit", My.Settings("DralevikConnectionString")) Then
                Dim sTableQuery As String = "CREATE TABLE tblZeit"
                Dim aCmd As OleDbCommand = New OleDbCommand(sTableQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' teilnehmer, disziplin and durchgang are NOT NULL, so every row in tblZeit must carry
            ' all three.
            If Not DoesFieldExist("tblZeit", "teilnehmer", My.Settings("DralevikConnectionString")) Then
                ' teilnehmer has the same INTEGER type as id in tblTeilnehmer. No relationship is
                ' declared between the two here, so the database does not check that a matching
                ' participant row exists when a time row is written.
                Dim sFieldQuery As String = "ALTER TABLE tblZeit ADD COLUMN teilnehmer INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeit", "disziplin", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblZeit ADD COLUMN disziplin INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeit", "durchgang", My.Settings("DralevikConnectionString")) Then
                ' durchgang is NOT NULL in every table that has it: tblZeit,
                ' DSVAlpinPenaltyZUoderDQoderNIZ, tblLive and tblZeitTmp. Every row in any of them
                ' must carry one.
                Dim sFieldQuery As String = "ALTER TABLE tblZeit ADD COLUMN durchgang INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeit", "ergcode", My.Settings("DralevikConnectionString")) Then
                ' ergcode may be empty in tblZeit, as in tblLive, but is NOT NULL in tblZeitTmp
                ' and in the penalty table. A row taken from here into one of those needs an
                ' ergcode set first.
                Dim sFieldQuery As String = "ALTER TABLE tblZeit ADD COLUMN ergcode INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeit", "netto", My.Settings("DralevikConnectionString")) Then
                ' netto is FLOAT, the same eight-byte type as the time columns of tblTeilnehmer
                ' and tblLive, so times copy between these tables without rounding.
                Dim sFieldQuery As String = "ALTER TABLE tblZeit ADD COLUMN netto FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeit", "UseForTeamwertung", My.Settings("DralevikConnectionString")) Then
                ' UseForTeamwertung is set on each tblZeit row, not on the participant row, so one
                ' participant can have some times flagged and others not.
                Dim sFieldQuery As String = "ALTER TABLE tblZeit ADD COLUMN UseForTeamwertung YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' Value 3 stays on the bar through three tables, Punkteschema, Punkteliste and the
            ' long DSVAlpinBewerbsdaten block, until value 4 is set after them.
            Progress.ProgressBar1.Value = 3

            ' This drop runs on every call, so the points schemes are rebuilt each time from the
            ' inserts at the end of this method. Rows written into Punkteschema by any other code
            ' do not survive the next call. The existence check that follows is therefore always
            ' true.
            If DoesTableExist("Punkteschema", My.Settings("DralevikConnectionString")) Then
                Dim sTableQuery As String = "DROP TABLE Punkteschema"
                Dim aCmd As OleDbCommand = New OleDbCommand(sTableQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' After the drop above this always holds, so the columns below are always added to a
            ' fresh, empty table.
            If Not DoesTableExist("Punkteschema", My.Settings("DralevikConnectionString")) Then
                Dim sTableQuery As String = "CREATE TABLE Punkteschema"
                Dim aCmd As OleDbCommand = New OleDbCommand(sTableQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' The column shares its name with the table. The lookup in PunkteschemaInsert filters
            ' on this column.
            If Not DoesFieldExist("Punkteschema", "Punkteschema", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE Punkteschema ADD COLUMN Punkteschema TEXT(50) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteschema", "Platz", My.Settings("DralevikConnectionString")) Then
                ' Platz and Punkte are NOT NULL. PunkteschemaInsert passes both as Integer, which
                ' in VB cannot be Nothing, so every seeded row meets the constraint.
                Dim sFieldQuery As String = "ALTER TABLE Punkteschema ADD COLUMN Platz INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteschema", "Punkte", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE Punkteschema ADD COLUMN Punkte INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If


            ' Punkteliste, unlike Punkteschema, is kept across calls and its rows survive. Every
            ' column except Datum is NOT NULL.
            If Not DoesTableExist("Punkteliste", My.Settings("DralevikConnectionString")) Then
                Dim sTableQuery As String = "CREATE TABLE Punkteliste"
                Dim aCmd As OleDbCommand = New OleDbCommand(sTableQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "Punkteliste", My.Settings("DralevikConnectionString")) Then
                ' The name column of Punkteliste is TEXT(100), twice the 50 characters of the
                ' scheme name column in Punkteschema.
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN Punkteliste TEXT(100) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "Datum", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN Datum DATE"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "svid", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN svid INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "Nachname", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN Nachname TEXT(80) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "Vorname", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN Vorname TEXT(80) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "Sex", My.Settings("DralevikConnectionString")) Then
                ' Sex, Verein and Nation are NOT NULL here, although the matching columns of
                ' tblTeilnehmer may be empty. Each of them must be filled before a participant can
                ' be written into Punkteliste.
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN Sex TEXT(1) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "Jahrgang", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN Jahrgang INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "Verein", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN Verein TEXT(80) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "Nation", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN Nation TEXT(10) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("Punkteliste", "Punkte", My.Settings("DralevikConnectionString")) Then
                ' DOUBLE keeps fractional points here, while the Punkte column of Punkteschema is
                ' INTEGER.
                Dim sFieldQuery As String = "ALTER TABLE Punkteliste ADD COLUMN Punkte DOUBLE NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' One wide table holds a race report. Apart from RennNr and Saison, no column is
            ' declared NOT NULL, so a row can be saved with only those two filled.
            If Not DoesTableExist("DSVAlpinBewerbsdaten", My.Settings("DralevikConnectionString")) Then

                Dim sTableQuery As String = "CREATE TABLE DSVAlpinBewerbsdaten"
                Dim aCmd As OleDbCommand = New OleDbCommand(sTableQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "RennNr", My.Settings("DralevikConnectionString")) Then

                ' RennNr is TEXT(15) here and in DSVAlpinPenaltyZUoderDQoderNIZ, the same size as
                ' Bewerbsnummer in tblTeilnehmer. Changing one of these sizes alone lets a value
                ' fit one table but not another.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN RennNr TEXT(15) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If


            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Saison", My.Settings("DralevikConnectionString")) Then

                ' No key or index is declared on RennNr or Saison, so the table itself does not
                ' stop two report rows that share the same RennNr and Saison.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Saison INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "OrganisatorName", My.Settings("DralevikConnectionString")) Then

                ' The trailing NULL states the default outright. A column declared without NOT
                ' NULL, such as verein in tblTeilnehmer, accepts empty values in the same way.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN OrganisatorName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "OrganisatorLSV", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN OrganisatorLSV TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Datum", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Datum DATE NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Veranstaltung", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Veranstaltung TEXT(160) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Disziplin", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Disziplin TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "SchiedsrichterName", My.Settings("DralevikConnectionString")) Then

                ' From here the officials come in pairs of a Name column and a VereinVerband
                ' column, both TEXT(80): Schiedsrichter, Rennleiter, Trainervertreter,
                ' EDVKampfrichter, Startrichter and Zielrichter, and later a Kurssetzer pair for
                ' each run. A further official fits the layout best as one more such pair.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN SchiedsrichterName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "SchiedsrichterVereinVerband", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN SchiedsrichterVereinVerband TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "RennleiterName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN RennleiterName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "RennleiterVereinVerband", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN RennleiterVereinVerband TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "TrainervertreterName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN TrainervertreterName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "TrainervertreterVereinVerband", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN TrainervertreterVereinVerband TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "EDVKampfrichterName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN EDVKampfrichterName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "EDVKampfrichterVereinVerband", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN EDVKampfrichterVereinVerband TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "StartrichterName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN StartrichterName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "StartrichterVereinVerband", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN StartrichterVereinVerband TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "ZielrichterName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN ZielrichterName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "ZielrichterVereinVerband", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN ZielrichterVereinVerband TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Auslosung", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Auslosung TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "RennstreckeName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN RennstreckeName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "MedizinischerLeiter", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN MedizinischerLeiter TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Siegerehrung", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Siegerehrung TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Torrichter", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Torrichter TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "OrganisationsleiterName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN OrganisationsleiterName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DSVPunkteberechnung", My.Settings("DralevikConnectionString")) Then

                ' DSVPunkteberechnung is a YESNO flag with no NULL clause, unlike the text columns
                ' around it, which spell out NULL.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DSVPunkteberechnung YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Zeitmessgeraet", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Zeitmessgeraet TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Kabelverbindung", My.Settings("DralevikConnectionString")) Then

                ' Kabelverbindung and Funkverbindung are separate YESNO flags. Nothing in this DDL
                ' makes them exclusive, so both may be true for the same report.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Kabelverbindung YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "AnzahlTeilnehmer", My.Settings("DralevikConnectionString")) Then

                ' AnzahlTeilnehmer, AnzahlTeilnehmerNichtAmStart1DG and AnzahlTeilnehmerGewertet
                ' are plain stored numbers. The database does not count them from tblTeilnehmer,
                ' so they hold what the writer stores and can differ from the participant rows.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN AnzahlTeilnehmer INTEGER NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Einschaltzeit", My.Settings("DralevikConnectionString")) Then

                ' Einschaltzeit and Synchronzeit are TEXT(80), not DATE, so the database checks
                ' neither their format nor their range. Any string of up to 80 characters is
                ' accepted.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Einschaltzeit TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Funkverbindung", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Funkverbindung YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "AnzahlTeilnehmerNichtAmStart1DG", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN AnzahlTeilnehmerNichtAmStart1DG INTEGER NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Synchronzeit", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Synchronzeit TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "ProblemeZeitmessung", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN ProblemeZeitmessung TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "AnzahlTeilnehmerGewertet", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN AnzahlTeilnehmerGewertet INTEGER NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "RennstreckeOrt", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN RennstreckeOrt TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Schneeverhaeltnisse", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Schneeverhaeltnisse TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "FISHomologiert", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN FISHomologiert YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "TemperaturStart", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN TemperaturStart TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "TemperaturZiel", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN TemperaturZiel TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' The DG1 group has ten columns, and the DG2 group below repeats the same ten with the
            ' same types and sizes in the same order. A change to a column of one group belongs in
            ' the other group too, or the two runs would be stored differently.
            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1KurssetzerName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1KurssetzerName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1KurssetzerVereinVerband", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1KurssetzerVereinVerband TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1Streckenlaenge", My.Settings("DralevikConnectionString")) Then

                ' Lengths, heights, gate counts and best times of both runs are TEXT(80). Values
                ' with units can therefore be typed in, but any sum or comparison of them needs a
                ' numeric conversion first.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1Streckenlaenge TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1HMStart", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1HMStart TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1HMZiel", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1HMZiel TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1Hoehendifferenz", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1Hoehendifferenz TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1AnzahlTore", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1AnzahlTore TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1AnzahlRichtungsaenderungen", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1AnzahlRichtungsaenderungen TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1Bestzeit", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1Bestzeit TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG1Startzeit", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG1Startzeit TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' Start of the DG2 group, which mirrors DG1 column for column.
            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2KurssetzerName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2KurssetzerName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2KurssetzerVereinVerband", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2KurssetzerVereinVerband TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2Streckenlaenge", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2Streckenlaenge TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2HMStart", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2HMStart TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2HMZiel", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2HMZiel TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2Hoehendifferenz", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2Hoehendifferenz TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2AnzahlTore", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2AnzahlTore TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2AnzahlRichtungsaenderungen", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2AnzahlRichtungsaenderungen TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2Bestzeit", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2Bestzeit TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "DG2Startzeit", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN DG2Startzeit TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If


            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "BemerkungKurssetzer", My.Settings("DralevikConnectionString")) Then

                ' These Bemerkung columns follow the two run groups and are single TEXT(80)
                ' columns with no DG1 or DG2 variant.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN BemerkungKurssetzer TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "BemerkungStreckenlaenge", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN BemerkungStreckenlaenge TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "BemerkungHoehendifferenz", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN BemerkungHoehendifferenz TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "BemerkungAnzahlToreUndRichtungsaenderungen", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN BemerkungAnzahlToreUndRichtungsaenderungen TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "BemerkungBestzeit", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN BemerkungBestzeit TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "SpezielleGefahren", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN SpezielleGefahren TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "VerwendeteStangenUndFlaggen", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN VerwendeteStangenUndFlaggen TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "StreckenverbesserungDurchJury", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN StreckenverbesserungDurchJury TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "RettungsdienstAusreichend", My.Settings("DralevikConnectionString")) Then

                ' RettungsdienstAusreichend is a YESNO answer, while the neighbouring report items
                ' such as Unfaelle and Proteste are free text.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN RettungsdienstAusreichend YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Unfaelle", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Unfaelle TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "WitterungUndSicht", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN WitterungUndSicht TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Proteste", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Proteste TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "SanktionenGegenLaeufer", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN SanktionenGegenLaeufer TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "UnterstuetzungDerJury", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN UnterstuetzungDerJury TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Bemerkung1", My.Settings("DralevikConnectionString")) Then

                ' Bemerkung1 to Bemerkung3 are three separate TEXT(80) columns. Text longer than
                ' 80 characters does not fit any one of them.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Bemerkung1 TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Bemerkung2", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Bemerkung2 TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Bemerkung3", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Bemerkung3 TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "AusstellerName", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN AusstellerName TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "AusstellerTelefon", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN AusstellerTelefon TEXT(80) NULL"
                ' Contact details are plain TEXT(80). The database applies no format check to
                ' AusstellerTelefon or AusstellerEmail.
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "AusstellerEmail", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN AusstellerEmail TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If


            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitWeiblichStnr", My.Settings("DralevikConnectionString")) Then

                ' The Penalty_ columns hold one best-time group per sex: a start number, last and
                ' first name, and three FLOAT values Netto, Netto20 and Penalty. Penalty_Durchgang
                ' sits between the two groups and is a single column for both.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitWeiblichStnr INTEGER NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitWeiblichNachname", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitWeiblichNachname TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitWeiblichVorname", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitWeiblichVorname TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitWeiblichNetto", My.Settings("DralevikConnectionString")) Then

                ' Netto, Netto20 and Penalty are FLOAT like the time columns elsewhere, so
                ' fractional seconds are kept. The database does not compute Netto20 or Penalty
                ' from Netto; the writer stores all three.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitWeiblichNetto FLOAT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitWeiblichNetto20", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitWeiblichNetto20 FLOAT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitWeiblichPenalty", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitWeiblichPenalty FLOAT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_Durchgang", My.Settings("DralevikConnectionString")) Then

                ' Penalty_Durchgang is one column for both sexes, so both best-time groups of a
                ' row carry the same durchgang value.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_Durchgang INTEGER NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitMaennlichStnr", My.Settings("DralevikConnectionString")) Then

                ' The Maennlich group repeats the Weiblich columns one to one: Stnr, Nachname,
                ' Vorname, Netto, Netto20 and Penalty, with the same types.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitMaennlichStnr INTEGER NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitMaennlichNachname", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitMaennlichNachname TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitMaennlichVorname", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitMaennlichVorname TEXT(80) NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitMaennlichNetto", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitMaennlichNetto FLOAT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitMaennlichNetto20", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitMaennlichNetto20 FLOAT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_BestzeitMaennlichPenalty", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_BestzeitMaennlichPenalty FLOAT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_WeiblichNIZ", My.Settings("DralevikConnectionString")) Then

                ' LONGTEXT is a Jet memo column, not bound to the 255-character limit of TEXT.
                ' These six fields can therefore hold long lists.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_WeiblichNIZ LONGTEXT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_WeiblichDQ", My.Settings("DralevikConnectionString")) Then

                ' The three Weiblich and three Maennlich LONGTEXT columns are split by NIZ, DQ and
                ' Zeitueberschreitung. The penalty table below holds its entries as separate rows
                ' per start number and run instead of as one text.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_WeiblichDQ LONGTEXT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_WeiblichZeitueberschreitung", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_WeiblichZeitueberschreitung LONGTEXT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_MaennlichNIZ", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_MaennlichNIZ LONGTEXT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_MaennlichDQ", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_MaennlichDQ LONGTEXT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinBewerbsdaten", "Penalty_MaennlichZeitueberschreitung", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinBewerbsdaten ADD COLUMN Penalty_MaennlichZeitueberschreitung LONGTEXT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            Progress.ProgressBar1.Value = 4

            ' All four columns of this table are NOT NULL, so an entry needs RennNr, startnr,
            ' durchgang and ergcode.
            If Not DoesTableExist("DSVAlpinPenaltyZUoderDQoderNIZ", My.Settings("DralevikConnectionString")) Then

                Dim sTableQuery As String = "CREATE TABLE DSVAlpinPenaltyZUoderDQoderNIZ"
                Dim aCmd As OleDbCommand = New OleDbCommand(sTableQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinPenaltyZUoderDQoderNIZ", "RennNr", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinPenaltyZUoderDQoderNIZ ADD COLUMN RennNr TEXT(15) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If


            If Not DoesFieldExist("DSVAlpinPenaltyZUoderDQoderNIZ", "startnr", My.Settings("DralevikConnectionString")) Then

                ' startnr here is INTEGER NOT NULL, like startnr in tblTeilnehmer, so both hold
                ' the same range of start numbers.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinPenaltyZUoderDQoderNIZ ADD COLUMN startnr INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinPenaltyZUoderDQoderNIZ", "durchgang", My.Settings("DralevikConnectionString")) Then

                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinPenaltyZUoderDQoderNIZ ADD COLUMN durchgang INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("DSVAlpinPenaltyZUoderDQoderNIZ", "ergcode", My.Settings("DralevikConnectionString")) Then

                ' ergcode is the fourth required column. This method declares no key, so the same
                ' RennNr, startnr and durchgang may appear in several rows.
                Dim sFieldQuery As String = "ALTER TABLE DSVAlpinPenaltyZUoderDQoderNIZ ADD COLUMN ergcode INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            ' Value 5 is set once the four columns of the penalty table are in place.
            Progress.ProgressBar1.Value = 5
            ' In tblLive only id, disziplin and durchgang are NOT NULL. ergcode may be empty here,
            ' while it is NOT NULL in tblZeitTmp and DSVAlpinPenaltyZUoderDQoderNIZ.
            If Not DoesTableExist("tblLive", My.Settings("DralevikConnectionString")) Then
                Dim sTableQuery As String = "CREATE TABLE tblLive"
                Dim aCmd As OleDbCommand = New OleDbCommand(sTableQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "id", My.Settings("DralevikConnectionString")) Then
                ' tblLive repeats participant fields (startnr, sex, names, verein, nation,
                ' jahrgang) next to its timing columns. The database keeps no link to
                ' tblTeilnehmer, so these copies are not updated when the participant row changes.
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN id INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "startnr", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN startnr INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "sex", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN sex TEXT(1)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "nachname", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN nachname TEXT(80)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "vorname", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN vorname TEXT(80)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "verein", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN verein TEXT(80)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "nation", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN nation TEXT(10)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "jahrgang", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN jahrgang INTEGER"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "klname", My.Settings("DralevikConnectionString")) Then
                ' klname and grname are TEXT(80). tblTeilnehmer has no column of either name, so
                ' within this layout these values exist only in tblLive.
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN klname TEXT(80)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "grname", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN grname TEXT(80)"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "start", My.Settings("DralevikConnectionString")) Then
                ' start, ziel and netto are three independent FLOAT columns. A row with start
                ' 10.00 and ziel 55.25 keeps whatever netto the writer stores; the database does
                ' not compute 45.25 from the other two.
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN start FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "ziel", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN ziel FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "netto", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN netto FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "Zeit1", My.Settings("DralevikConnectionString")) Then
                ' Zeit1, Zeit2 and ZeitGesamt repeat the tblTeilnehmer columns of the same names
                ' with the same FLOAT type, so values copy across unchanged.
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN Zeit1 FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "Zeit2", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN Zeit2 FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "ZeitGesamt", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN ZeitGesamt FLOAT"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "disziplin", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN disziplin INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "durchgang", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN durchgang INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "ergcode", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN ergcode INTEGER NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "uebertragen", My.Settings("DralevikConnectionString")) Then
                ' uebertragen is a YESNO flag on each live row. Nothing in this DDL resets it, so
                ' a set flag stays set until other code changes it.
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN uebertragen YESNO"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "TimeIn", My.Settings("DralevikConnectionString")) Then
                ' DATETIME here and DATE in the other tables are the same Jet date and time type.
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN TimeIn DATETIME"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblLive", "TimeOut", My.Settings("DralevikConnectionString")) Then
                ' TimeOut pairs with TimeIn. Both are nullable, so a row can have TimeIn set while
                ' TimeOut is still empty.
                Dim sFieldQuery As String = "ALTER TABLE tblLive ADD COLUMN TimeOut DATETIME"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If


            Progress.ProgressBar1.Value = 6
            ' Every column of tblZeitTmp is NOT NULL, so a row needs bname, id, ergcode, disziplin
            ' and durchgang.
            If Not DoesTableExist("tblZeitTmp", My.Settings("DralevikConnectionString")) Then
                Dim sTableQuery As String = "CREATE TABLE tblZeitTmp"
                Dim aCmd As OleDbCommand = New OleDbCommand(sTableQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeitTmp", "bname", My.Settings("DralevikConnectionString")) Then
                ' bname, at TEXT(80), is the only text column of tblZeitTmp; the other four
                ' columns are INTEGER.
                Dim sFieldQuery As String = "ALTER TABLE tblZeitTmp ADD COLUMN bname TEXT(80) NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeitTmp", "id", My.Settings("DralevikConnectionString")) Then
                ' id is INTEGER NOT NULL as in tblTeilnehmer and tblLive, and as there no key is
                ' declared on it.
                Dim sFieldQuery As String = "ALTER TABLE tblZeitTmp ADD COLUMN id INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeitTmp", "ergcode", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblZeitTmp ADD COLUMN ergcode INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeitTmp", "disziplin", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblZeitTmp ADD COLUMN disziplin INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If

            If Not DoesFieldExist("tblZeitTmp", "durchgang", My.Settings("DralevikConnectionString")) Then
                Dim sFieldQuery As String = "ALTER TABLE tblZeitTmp ADD COLUMN durchgang INTEGER NOT NULL"
                Dim aCmd As OleDbCommand = New OleDbCommand(sFieldQuery, aConn)
                aCmd.ExecuteNonQuery()
            End If


            ' Value 7 is set before the seeding, so the bar shows the last step while the 30
            ' scheme rows go in.
            Progress.ProgressBar1.Value = 7
            ' The seeding below opens its own connection for each row, so this connection is
            ' closed first. Disposing it again in the Finally block is harmless once it is closed.
            aConn.Close()

            ' Seeds scheme WC-30. Place 1 gets 100 points, place 2 gets 80, place 4 gets 50, and
            ' the tail falls by one per place down to 1 point for place 30. Place 31 and below
            ' have no row. The table was just dropped and recreated, so all 30 rows are inserted
            ' on each call.
            PunkteschemaInsert("WC-30", 1, 100)
            ' Each PunkteschemaInsert call opens and closes its own connection and runs a count
            ' before the insert. The 30 calls therefore make 30 connection cycles and up to 60
            ' statements.
            PunkteschemaInsert("WC-30", 2, 80)
            PunkteschemaInsert("WC-30", 3, 60)
            ' From place 3 to place 4 the step shrinks from 20 points to 10: 100, 80, 60, then 50.
            PunkteschemaInsert("WC-30", 4, 50)
            ' Places 4 to 6 fall by 5 points each: 50, 45, 40.
            PunkteschemaInsert("WC-30", 5, 45)
            PunkteschemaInsert("WC-30", 6, 40)
            ' Places 6 to 8 fall by 4 points each: 40, 36, 32.
            PunkteschemaInsert("WC-30", 7, 36)
            PunkteschemaInsert("WC-30", 8, 32)
            ' Places 8 to 10 fall by 3 points each: 32, 29, 26.
            PunkteschemaInsert("WC-30", 9, 29)
            PunkteschemaInsert("WC-30", 10, 26)
            ' Places 10 to 15 fall by 2 points each, from 26 down to 16.
            PunkteschemaInsert("WC-30", 11, 24)
            PunkteschemaInsert("WC-30", 12, 22)
            PunkteschemaInsert("WC-30", 13, 20)
            PunkteschemaInsert("WC-30", 14, 18)
            PunkteschemaInsert("WC-30", 15, 16)
            ' From place 16 on, each place loses 1 point, so place p gets 31 minus p points. Place
            ' 20, for example, gets 11, and place 30 gets 1.
            PunkteschemaInsert("WC-30", 16, 15)
            PunkteschemaInsert("WC-30", 17, 14)
            PunkteschemaInsert("WC-30", 18, 13)
            PunkteschemaInsert("WC-30", 19, 12)
            PunkteschemaInsert("WC-30", 20, 11)
            PunkteschemaInsert("WC-30", 21, 10)
            PunkteschemaInsert("WC-30", 22, 9)
            PunkteschemaInsert("WC-30", 23, 8)
            PunkteschemaInsert("WC-30", 24, 7)
            PunkteschemaInsert("WC-30", 25, 6)
            PunkteschemaInsert("WC-30", 26, 5)
            PunkteschemaInsert("WC-30", 27, 4)
            PunkteschemaInsert("WC-30", 28, 3)
            PunkteschemaInsert("WC-30", 29, 2)
            ' The 30 rows sum to 718 points: 498 for places 1 to 10, 100 for places 11 to 15 and
            ' 120 for places 16 to 30.
            PunkteschemaInsert("WC-30", 30, 1)
            ' Value 8 equals Maximum, so the bar is full just before the form closes.
            Progress.ProgressBar1.Value = 8

        Catch ex As COMException
            ' Only COMException is caught here; the message is traced and the method goes on to
            ' the Finally block.
            Trace.TraceInformation(ex.Message)
            ' Flush writes the traced message out to every listener at once instead of leaving it
            ' buffered.
            Trace.Flush()
        Finally
            'Release reference to catalog
            cat = Nothing

            ' Dispose also closes aConn when a step threw while it was still open.
            If aConn IsNot Nothing Then
                aConn.Dispose()
            End If

        End Try

        ' This sits after the Try block, so the progress form also closes after a traced
        ' COMException.
        Progress.Close()

    End Sub


    ''' <summary>
    ''' Adds one place of a points scheme unless a row with the same scheme name and place already
    ''' exists. An existing row keeps its old points, because Punkte is never updated here. A
    ''' failure is only traced, so the caller's other inserts still run and the caller gets no sign
    ''' that this row is missing.
    ''' </summary>
    Private Sub PunkteschemaInsert(ByVal Punkteschema As String, ByVal Platz As Integer, Punkte As Integer)
        ' Each call makes its own connection from the setting, separate from any connection the
        ' caller holds, so the call works whether the caller's aConn is open or closed.
        Dim aConn As OleDbConnection = New OleDbConnection
        Dim sTableQuery As String
        ' This command serves only the count; a second command replaces it for the insert further
        ' down.
        Dim cmd = New OleDbCommand

        aConn.ConnectionString = My.Settings("DralevikConnectionString")
        ' The command is bound to the connection before Open. The connection only has to be open
        ' when the command is executed.
        cmd.Connection = aConn

        'check if row exists
        cmd.CommandText = "SELECT COUNT(1) AS Anzahl FROM Punkteschema WHERE Punkteschema = ? AND Platz = ?"
        ' OleDb binds ? markers by position, not by name. The parameters must be added in the
        ' order of the markers: scheme name first, then place.
        cmd.Parameters.AddWithValue("?", Punkteschema)
        ' Platz is passed as an Integer, so AddWithValue gives the parameter an integer OleDb type
        ' matching the INTEGER column.
        cmd.Parameters.AddWithValue("?", Platz)

        Try
            ' Open sits inside the Try here, so an unreachable database is only traced. The
            ' existence helpers open outside a Try and throw instead.
            aConn.Open()
            ' COUNT always yields exactly one row, even when nothing matches, so the single Read
            ' below always lands on a row.
            Dim reader As OleDbDataReader = cmd.ExecuteReader
            reader.Read()
            ' Anzahl is the alias given in the query above. Zero means the scheme and place pair
            ' is not stored yet.
            Dim iAnzahl As Integer = CInt(reader.Item("Anzahl"))
            ' The reader must be closed before the insert, because a connection cannot run another
            ' command while a data reader is open on it; ExecuteNonQuery below would throw
            ' otherwise.
            reader.Close()
            ' On a freshly rebuilt table, ('WC-30', 1) counts 0 and is inserted with 100 points. A
            ' second call with the same pair counts 1 and inserts nothing, even when it passes
            ' other points.
            If iAnzahl = 0 Then
                'insert data
                sTableQuery = "INSERT INTO Punkteschema (Punkteschema, Platz, Punkte) VALUES (?, ?, ?)"
                ' A fresh command is built because the first one still carries the select text and
                ' its two parameters. The three values below must follow the marker order: scheme,
                ' place, points.
                cmd = New OleDbCommand(sTableQuery, aConn)
                cmd.Parameters.AddWithValue("?", Punkteschema)
                cmd.Parameters.AddWithValue("?", Platz)
                cmd.Parameters.AddWithValue("?", Punkte)
                cmd.ExecuteNonQuery()
            End If
            ' Close is reached only on success. On an exception, the Dispose in Finally closes the
            ' connection instead.
            aConn.Close()
        Catch ex As Exception
            ' This Catch takes any Exception, wider than the COMException-only handlers of the
            ' public methods. A failed Open, a failed query or a failed conversion of Anzahl all
            ' end here.
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
        Finally
            If aConn IsNot Nothing Then
                aConn.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds AuswahlNation from scratch. Any existing table and its rows are dropped, then an
    ''' empty table with a single Nation column is created, so callers must fill it after each call.
    ''' </summary>
    Public Sub ErstelleTabelle_AuswahlNation()
        ' This connection runs only the DROP, CREATE and ALTER statements; each existence check
        ' opens its own.
        Dim aConn As OleDbConnection = New OleDbConnection
        Dim sQuery As String
        Dim Command As OleDbCommand

        Try

            aConn.ConnectionString = My.Settings("DralevikConnectionString")
            ' Open sits inside the Try, but the Catch takes only COMException. An open failure
            ' reported as OleDbException or InvalidOperationException therefore still reaches the
            ' caller after Finally disposes aConn.
            aConn.Open()

            ' The check uses a separate connection from the setting, not aConn; the DROP then runs
            ' on aConn.
            If DoesTableExist("AuswahlNation", My.Settings("DralevikConnectionString")) Then
                sQuery = "DROP TABLE AuswahlNation"
                Command = New OleDbCommand(sQuery, aConn)
                Command.ExecuteNonQuery()
            End If

            ' Always true after the drop above, so the column below is added without a check of
            ' its own.
            If Not DoesTableExist("AuswahlNation", My.Settings("DralevikConnectionString")) Then
                sQuery = "CREATE TABLE AuswahlNation"
                Command = New OleDbCommand(sQuery, aConn)
                ' The table is created without columns first, which Jet accepts, and the column is
                ' added by the next statement. Both run only inside this branch.
                Command.ExecuteNonQuery()
                ' Nation is TEXT(10), the same size as the nation columns in tblTeilnehmer,
                ' Punkteliste and tblLive.
                sQuery = "ALTER TABLE AuswahlNation ADD COLUMN Nation TEXT(10) NOT NULL"
                Command = New OleDbCommand(sQuery, aConn)
                Command.ExecuteNonQuery()
            End If

            ' On this path, the Dispose in Finally finds the connection already closed.
            aConn.Close()

        Catch ex As COMException
            ' A traced COMException gives the caller no sign of failure, and AuswahlNation may
            ' then be left dropped but not recreated.
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
        Finally
            If aConn IsNot Nothing Then
                aConn.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Removes AuswahlNation if present. When the table is absent, the call changes nothing.
    ''' </summary>
    Public Sub LoescheTabelle_AuswahlNation()
        Dim aConn As OleDbConnection = New OleDbConnection
        Dim sQuery As String
        Dim Command As OleDbCommand

        Try

            aConn.ConnectionString = My.Settings("DralevikConnectionString")
            aConn.Open()

            ' Dropping only after the check keeps an absent table from raising an error, so the
            ' method can be called any number of times in a row.
            If DoesTableExist("AuswahlNation", My.Settings("DralevikConnectionString")) Then
                sQuery = "DROP TABLE AuswahlNation"
                Command = New OleDbCommand(sQuery, aConn)
                Command.ExecuteNonQuery()
            End If

            aConn.Close()

        Catch ex As COMException
            ' As in ErstelleTabelle_AuswahlNation, only COMException is traced here; other
            ' exception types leave the method after Finally.
            Trace.TraceInformation(ex.Message)
            Trace.Flush()
        Finally
            If aConn IsNot Nothing Then
                aConn.Dispose()
            End If

        End Try

    End Sub

#End Region

#Region "Private Methods"
    ''' <summary>
    ''' Opens and closes its own connection from cnnStr on each call. Open is not inside a Try, so
    ''' an unreachable file throws to the caller instead of returning False.
    ''' </summary>
    Private Function DoesTableExist(ByVal tblName As String, ByVal cnnStr As String) As Boolean
        ' The connection is built from cnnStr, not read from the setting, so the caller decides
        ' which file is checked. Every caller in this class passes the DralevikConnectionString
        ' setting.
        Dim aConn As OleDbConnection = New OleDbConnection(cnnStr)
        Dim schemaTable As DataTable
        ' VB sizes arrays by upper bound, so this holds four entries, 0 to 3. They match the four
        ' restrictions of the OleDb Tables collection: catalog, schema, table name and table type.
        ' Entries left as Nothing do not restrict.
        Dim restrictions(3) As String

        ' Each call pays for a full open and close. CreateAccessDatabase calls this function and
        ' DoesFieldExist well over a hundred times in one run.
        aConn.Open()
        ' Only the name is restricted, not the table type. Any entry of the Tables collection with
        ' this name counts as existing.
        restrictions(2) = tblName

        'gets table info
        schemaTable = aConn.GetSchema("Tables", restrictions)

        ' For example, a call for tblZeit on a file that holds that table returns one row and
        ' True; on a new file, before its CREATE, it returns zero rows and False.
        If schemaTable.Rows.Count = 0 Then
            ' Assigning to the function name sets the return value without leaving, so the Dispose
            ' and Close calls below still run on both branches.
            DoesTableExist = False
        Else
            DoesTableExist = True
        End If

        schemaTable.Dispose()
        aConn.Close()
        aConn.Dispose()

    End Function

    ''' <summary>
    ''' Reads at most one row, only to learn the table's columns; the adapter builds the column list
    ''' from the result even when the table is empty. Any error, including a missing table, yields
    ''' False. For callers, "no table" and "no column" therefore look the same.
    ''' </summary>
    Public Function DoesFieldExist(ByVal tblName As String, ByVal fldName As String, ByVal cnnStr As String) As Boolean

        ' Public, unlike DoesTableExist, so code outside this class can use it as well, with any
        ' connection string it passes.
        Dim aConn As OleDbConnection = New OleDbConnection(cnnStr)
        Dim dt As New DataTable
        ' Open happens before the Try, so a connection failure throws to the caller rather than
        ' returning False.
        aConn.Open()
        Try
            ' tblName goes into the SQL text as it is. A name that breaks the statement makes the
            ' function return False, and callers then try to add the column.
            Dim sql As String = "Select TOP 1 * from " & tblName
            Dim da As New OleDbDataAdapter(sql, aConn)
            da.Fill(dt)
            ' DataColumnCollection.IndexOf matches names without regard to case, so a check for
            ' zeit1 finds a column named Zeit1. It returns -1 when no column has the name.
            Dim iField As Integer = dt.Columns.IndexOf(fldName)
            ' For tblTeilnehmer in a file made before Version was added, IndexOf("Version") is -1,
            ' the function returns False and the caller runs ADD COLUMN. On the next run the same
            ' check returns True.
            If iField = -1 Then
                Return False
            Else
                Return True
            End If
        Catch
            Return False
        Finally
            ' Finally runs after either Return, so the table and connection are released on every
            ' path.
            dt.Dispose()
            aConn.Close()
            aConn.Dispose()
        End Try
    End Function

#End Region
End Class
