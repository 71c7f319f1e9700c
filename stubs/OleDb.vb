' Stand-in für den Jet-OLE-DB-Provider (Provider=Microsoft.Jet.OLEDB.4.0, System.Data.OleDb).
'
' Den Jet-Provider gibt es unter Linux nicht, und Monos eigenes System.Data.OleDb wirft nur
' NotImplementedException. Diese Klassen stehen deshalb im Namespace System.Data.OleDb der
' DRALEVIK-Assembly und gehen dort denen aus System.Data.dll vor. Die eigentliche Arbeit macht
' SQLite (Mono.Data.Sqlite über die libsqlite3 des Systems): die .mdb-Dateien dieses Programms
' sind hier SQLite-Dateien. Der Stand-in öffnet nur die Datei, übersetzt die Access-Konstrukte,
' die dieses Programm schickt, in SQLite-SQL und liest Ergebnisse ganz in den Speicher.
' Es gibt nur die Mitglieder, die das Programm (und seine TableAdapter) wirklich benutzt.
'
' Übersetzt wird (siehe JetSql):
'   - DELETE * FROM                      -> DELETE FROM
'   - SELECT TOP n (auch in Unterabfragen) -> ... LIMIT n
'   - UPDATE a, b SET a.x = b.y WHERE ... -> UPDATE a SET x = b.y FROM b WHERE ...
'   - CREATE TABLE t ohne Spalten        -> Tabelle mit Platzhalterspalte, die beim ersten
'                                           ALTER TABLE ... ADD COLUMN wieder entfernt wird
'   - ALTER TABLE t ADD COLUMN ... NOT NULL -> ohne NOT NULL (SQLite verlangt sonst einen Default)
'   - ALTER TABLE t ALTER COLUMN ...     -> nichts (SQLite-Typen sind ohnehin lose)
'   - Jet-Typen (YESNO, TEXT(n), LONGTEXT, MEMO, FLOAT, DOUBLE, LONG, DATE, ...) -> SQLite-Typen
'   - True/False                         -> -1/0 (wie Jet)
'   - & (Textverkettung)                 -> ||
'   - tbl IN '<Pfad>' und [<Pfad>].tbl   -> ATTACH der Datei und alias.tbl
'   - ? -> benannte Parameter @p0, @p1 ... (Bindung nach Position, wie bei OleDb)
'   - Datumstext (z.B. '24.01.2024') für DATE-Spalten und #m/d/yyyy# -> ISO-Text, den
'     Mono.Data.Sqlite als DateTime liest; Text vergleicht ohne Groß-/Kleinschreibung
'     (COLLATE NOCASE), Ja/Nein liest jeden Wert ungleich 0 als True
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Datentypen der OleDb-Parameter (Werte wie im echten System.Data.OleDb).
    ''' </summary>
    Public Enum OleDbType
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    ''' <summary>
    ''' Fehler des Providers (fehlende Datei, SQL-Fehler, fehlende Parameter).
    ''' </summary>
    Public Class OleDbException
        Inherits DbException

        ' E_FAIL, wie Jet es bei den meisten Fehlern liefert
        Private Const E_FAIL As Integer = &H80004005

        Public Sub New(ByVal message As String)
            MyBase.New(message, E_FAIL)
        End Sub

        Public Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    ''' <summary>
    ''' Ein Parameter. Der Name wird nicht ausgewertet: die Werte werden der Reihe nach an die ?
    ''' im SQL-Text gebunden.
    ''' </summary>
    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Public Property OleDbType As OleDbType = OleDbType.VarWChar

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            Me.ParameterName = name
            Me.OleDbType = dataType
        End Sub
    End Class

    ''' <summary>
    ''' Die Parameter eines Befehls, in der Reihenfolge der ? im SQL-Text.
    ''' </summary>
    Public Class OleDbParameterCollection
        Private ReadOnly mListe As New List(Of OleDbParameter)

        Public Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            mListe.Add(New OleDbParameter(parameterName, oleDbType))
            Return mListe(mListe.Count - 1)
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            mListe.Add(New OleDbParameter(parameterName, value))
            Return mListe(mListe.Count - 1)
        End Function

        Public Sub Clear()
            mListe.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mListe.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return mListe(index)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Verbindung zu einer Datenbankdatei. Die Verbindungszeichenfolge ist immer
    ''' "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=&lt;Pfad&gt;"; die Datei muss bestehen.
    ''' </summary>
    Public Class OleDbConnection
        Implements IDisposable

        Private mVerbindungstext As String = String.Empty
        Private mDatei As String = String.Empty
        Private mSqlite As SqliteConnection
        ' angehängte fremde Dateien (voller Pfad -> Kürzel jet1, jet2, ...)
        Private ReadOnly mAnhaenge As New Dictionary(Of String, String)

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Property ConnectionString As String
            Get
                Return mVerbindungstext
            End Get
            Set(ByVal value As String)
                If mSqlite IsNot Nothing Then
                    Throw New InvalidOperationException("Die Verbindungszeichenfolge kann bei geöffneter Verbindung nicht geändert werden.")
                End If
                mVerbindungstext = If(value, String.Empty)
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                If mSqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        ''' <summary>
        ''' Öffnet die Datei. Wie bei Jet schlägt das fehl, wenn die Datei fehlt; SQLite darf sie
        ''' nicht neu anlegen.
        ''' </summary>
        Public Sub Open()
            Dim datei As String
            Dim verbindung As SqliteConnection

            If mSqlite IsNot Nothing Then
                Throw New InvalidOperationException("Die Verbindung ist bereits geöffnet.")
            End If
            datei = DateiAusVerbindung(mVerbindungstext)
            If datei = "" Then
                Throw New InvalidOperationException("Die ConnectionString-Eigenschaft wurde nicht initialisiert.")
            End If
            If Not File.Exists(datei) Then
                Throw New OleDbException("Die Datei '" & datei & "' wurde nicht gefunden.")
            End If

            verbindung = New SqliteConnection("Data Source=" & datei & ";Version=3;FailIfMissing=True")
            Try
                verbindung.Open()
                ' Warten statt Fehler, wenn eine andere Verbindung gerade schreibt; die Abfrage auf
                ' sqlite_master prüft, dass die Datei eine SQLite-Datenbank ist.
                Using befehl As New SqliteCommand("PRAGMA busy_timeout = 10000", verbindung)
                    befehl.ExecuteNonQuery()
                    befehl.CommandText = "SELECT count(*) FROM sqlite_master"
                    befehl.ExecuteScalar()
                End Using
            Catch ex As Exception
                verbindung.Dispose()
                Throw New OleDbException("Nicht erkanntes Datenbankformat '" & datei & "'.", ex)
            End Try

            mDatei = datei
            mSqlite = verbindung
        End Sub

        Public Sub Close()
            If mSqlite IsNot Nothing Then
                mSqlite.Close()
                mSqlite.Dispose()
                mSqlite = Nothing
            End If
            mAnhaenge.Clear()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ''' <summary>
        ''' Schema-Auflistung "Tables": eine Zeile je Tabelle (TABLE_NAME), eingeschränkt durch
        ''' {Katalog, Schema, Tabellenname, Tabellentyp}; Nothing schränkt nicht ein.
        ''' </summary>
        Public Function GetSchema(ByVal collectionName As String, ByVal restrictionValues As String()) As DataTable
            Dim tabelle As New DataTable("Tables")
            Dim name As String
            Dim typ As String

            If Not String.Equals(collectionName, "Tables", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("Schema-Auflistung '" & collectionName & "' wird nicht unterstützt.")
            End If
            PruefeOffen()

            tabelle.Columns.Add("TABLE_CATALOG", GetType(String))
            tabelle.Columns.Add("TABLE_SCHEMA", GetType(String))
            tabelle.Columns.Add("TABLE_NAME", GetType(String))
            tabelle.Columns.Add("TABLE_TYPE", GetType(String))

            Using befehl As New SqliteCommand("SELECT name, type FROM sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE 'sqlite\_%' ESCAPE '\' ORDER BY name", mSqlite)
                Using leser As SqliteDataReader = befehl.ExecuteReader()
                    While leser.Read()
                        name = leser.GetString(0)
                        typ = If(leser.GetString(1) = "view", "VIEW", "TABLE")
                        If Einschraenkung(restrictionValues, 2) IsNot Nothing AndAlso
                           Not String.Equals(Einschraenkung(restrictionValues, 2), name, StringComparison.OrdinalIgnoreCase) Then Continue While
                        If Einschraenkung(restrictionValues, 3) IsNot Nothing AndAlso
                           Not String.Equals(Einschraenkung(restrictionValues, 3), typ, StringComparison.OrdinalIgnoreCase) Then Continue While
                        tabelle.Rows.Add(DBNull.Value, DBNull.Value, name, typ)
                    End While
                End Using
            End Using
            Return tabelle
        End Function

        Private Shared Function Einschraenkung(ByVal werte As String(), ByVal index As Integer) As String
            If werte Is Nothing OrElse index >= werte.Length Then Return Nothing
            Return werte(index)
        End Function

#Region "Intern"

        ''' <summary>
        ''' Dateipfad aus "Provider=...;Data Source=&lt;Pfad&gt;"; \ wird zu /.
        ''' </summary>
        Friend Shared Function DateiAusVerbindung(ByVal verbindungstext As String) As String
            Dim teil As String
            Dim pos As Integer
            Dim wert As String

            If verbindungstext Is Nothing Then Return ""
            For Each teil In verbindungstext.Split(";"c)
                pos = teil.IndexOf("="c)
                If pos > 0 AndAlso String.Equals(teil.Substring(0, pos).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                    wert = teil.Substring(pos + 1).Trim()
                    If wert.Length >= 2 AndAlso (wert.StartsWith("""") AndAlso wert.EndsWith("""") OrElse wert.StartsWith("'") AndAlso wert.EndsWith("'")) Then
                        wert = wert.Substring(1, wert.Length - 2)
                    End If
                    Return wert.Replace("\", "/")
                End If
            Next
            Return ""
        End Function

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return mSqlite
            End Get
        End Property

        Friend Sub PruefeOffen()
            If mSqlite Is Nothing Then
                Throw New InvalidOperationException("Die Verbindung ist nicht geöffnet.")
            End If
        End Sub

        ''' <summary>
        ''' Hängt eine fremde Datei (tbl IN 'Pfad', [Pfad].tbl) an diese Verbindung an und gibt ihr
        ''' Kürzel zurück. Die eigene Datei heißt "main".
        ''' </summary>
        Friend Function Anhaengen(ByVal pfad As String) As String
            Dim datei As String = pfad.Replace("\", "/")
            Dim voll As String = Path.GetFullPath(datei)
            Dim kuerzel As String

            If voll = Path.GetFullPath(mDatei) Then Return "main"
            If mAnhaenge.ContainsKey(voll) Then Return mAnhaenge(voll)
            If Not File.Exists(datei) Then
                Throw New OleDbException("Die Datei '" & pfad & "' wurde nicht gefunden.")
            End If

            kuerzel = "jet" & (mAnhaenge.Count + 1).ToString(CultureInfo.InvariantCulture)
            Using befehl As New SqliteCommand("ATTACH DATABASE @datei AS " & kuerzel, mSqlite)
                befehl.Parameters.Add(New SqliteParameter("@datei", datei))
                befehl.ExecuteNonQuery()
            End Using
            mAnhaenge.Add(voll, kuerzel)
            Return kuerzel
        End Function

        ''' <summary>
        ''' Deklarierte Typen der Spalten einer Tabelle (Spaltenname -> Typ), leer wenn es die
        ''' Tabelle nicht gibt.
        ''' </summary>
        Friend Function SpaltenTypen(ByVal tabelle As String) As Dictionary(Of String, String)
            Dim typen As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

            For Each spalte As String() In SpaltenListe(tabelle)
                typen(spalte(0)) = spalte(1)
            Next
            Return typen
        End Function

        ''' <summary>
        ''' Spalten einer Tabelle in ihrer Reihenfolge als {Name, deklarierter Typ}; leer, wenn es
        ''' die Tabelle nicht gibt. "jet1.tbl" ist eine Tabelle einer angehängten Datei.
        ''' </summary>
        Friend Function SpaltenListe(ByVal tabelle As String) As List(Of String())
            Dim liste As New List(Of String())
            Dim schema As String = ""
            Dim name As String = tabelle
            Dim m As Match = Regex.Match(tabelle, "^(\[[^\]]+\]|\w+)\.(\[[^\]]+\]|\w+)$")

            ' "jet1.tbl": Tabelle einer angehängten Datei
            If m.Success Then
                schema = m.Groups(1).Value.Trim("["c, "]"c) & "."
                name = m.Groups(2).Value
            End If
            name = name.Trim("["c, "]"c).Replace("""", """""")

            Using befehl As New SqliteCommand("PRAGMA " & schema & "table_info(""" & name & """)", mSqlite)
                Using leser As SqliteDataReader = befehl.ExecuteReader()
                    While leser.Read()
                        liste.Add(New String() {leser.GetString(1), If(leser.IsDBNull(2), "", leser.GetString(2))})
                    End While
                End Using
            End Using
            Return liste
        End Function

        ''' <summary>
        ''' Entfernt die Platzhalterspalte eines "CREATE TABLE t" ohne Spalten, sobald die Tabelle
        ''' eine echte Spalte hat.
        ''' </summary>
        Friend Sub PlatzhalterEntfernen(ByVal tabelle As String)
            Dim typen As Dictionary(Of String, String) = SpaltenTypen(tabelle)

            If typen.ContainsKey(JetSql.Platzhalter) AndAlso typen.Count > 1 Then
                Using befehl As New SqliteCommand("ALTER TABLE " & tabelle & " DROP COLUMN " & JetSql.Platzhalter, mSqlite)
                    befehl.ExecuteNonQuery()
                End Using
            End If
        End Sub

#End Region
    End Class

    ''' <summary>
    ''' Ein SQL-Befehl in Jet-SQL. Er wird beim Ausführen nach SQLite übersetzt.
    ''' </summary>
    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly mParameter As New OleDbParameterCollection

        Public Property CommandText As String
        Public Property Connection As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            Me.CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            Me.CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return mParameter
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Dim betroffen As Integer
            Ausfuehren(betroffen)
            Return betroffen
        End Function

        ''' <summary>
        ''' Das Ergebnis wird ganz gelesen und die SQLite-Anweisung sofort freigegeben. So hält ein
        ''' offener Reader keine Sperre, und andere Verbindungen können in dieselbe Datei schreiben.
        ''' </summary>
        Public Function ExecuteReader() As OleDbDataReader
            Dim betroffen As Integer
            Return New OleDbDataReader(Ausfuehren(betroffen))
        End Function

        Public Function ExecuteScalar() As Object
            Dim betroffen As Integer
            Dim ergebnis As DataTable = Ausfuehren(betroffen)
            If ergebnis.Rows.Count = 0 OrElse ergebnis.Columns.Count = 0 Then Return Nothing
            Return ergebnis.Rows(0)(0)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ''' <summary>
        ''' Übersetzt, bindet die Parameter der Reihe nach und führt aus. Gibt das Ergebnis (bei
        ''' Anweisungen ohne Ergebnis eine leere Tabelle) und die Zahl der geänderten Zeilen zurück.
        ''' </summary>
        Friend Function Ausfuehren(ByRef betroffen As Integer) As DataTable
            Dim uebersetzung As JetUebersetzung
            Dim ergebnis As New DataTable
            Dim i As Integer
            Dim art As String

            If Connection Is Nothing Then
                Throw New InvalidOperationException("Die Connection-Eigenschaft wurde nicht initialisiert.")
            End If
            Connection.PruefeOffen()
            If String.IsNullOrWhiteSpace(CommandText) Then
                Throw New InvalidOperationException("Die CommandText-Eigenschaft wurde nicht initialisiert.")
            End If
            betroffen = 0

            Try
                uebersetzung = JetSql.Uebersetzen(If(CommandText, ""), Connection)
                If uebersetzung.Text Is Nothing Then Return ergebnis ' z.B. ALTER COLUMN

                If mParameter.Count < uebersetzung.AnzahlParameter Then
                    Throw New OleDbException("Für mindestens einen erforderlichen Parameter wurden keine Werte angegeben.")
                End If

                Using befehl As New SqliteCommand(uebersetzung.Text, Connection.Sqlite)
                    For i = 0 To uebersetzung.AnzahlParameter - 1
                        art = ""
                        uebersetzung.ParameterArt.TryGetValue(i, art)
                        befehl.Parameters.Add(New SqliteParameter("@p" & i.ToString(CultureInfo.InvariantCulture),
                                                                  JetSql.ParameterWert(mParameter(i).Value, art)))
                    Next

                    If uebersetzung.Art = "SELECT" Then
                        Using leser As SqliteDataReader = befehl.ExecuteReader()
                            ergebnis = JetSql.ErgebnisLesen(leser)
                        End Using
                    Else
                        betroffen = befehl.ExecuteNonQuery()
                        If uebersetzung.Art <> "INSERT" AndAlso uebersetzung.Art <> "UPDATE" AndAlso uebersetzung.Art <> "DELETE" Then betroffen = 0
                    End If
                End Using

                If uebersetzung.PlatzhalterPruefen Then Connection.PlatzhalterEntfernen(uebersetzung.Tabelle)
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
            Return ergebnis
        End Function
    End Class

    ''' <summary>
    ''' Liest ein Ergebnis, das schon ganz im Speicher steht.
    ''' </summary>
    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly mTabelle As DataTable
        Private mZeile As Integer = -1
        Private mGeschlossen As Boolean = False

        Friend Sub New(ByVal tabelle As DataTable)
            mTabelle = tabelle
        End Sub

        Public Function Read() As Boolean
            If mGeschlossen Then Throw New InvalidOperationException("Der Reader ist geschlossen.")
            If mZeile < mTabelle.Rows.Count Then mZeile += 1
            Return mZeile < mTabelle.Rows.Count
        End Function

        Public Sub Close()
            mGeschlossen = True
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Dim index As Integer = mTabelle.Columns.IndexOf(name)
                If mGeschlossen Then Throw New InvalidOperationException("Der Reader ist geschlossen.")
                If index < 0 Then Throw New IndexOutOfRangeException(name)
                If mZeile < 0 OrElse mZeile >= mTabelle.Rows.Count Then
                    Throw New InvalidOperationException("Für die Zeile/Spalte sind keine Daten vorhanden.")
                End If
                Return mTabelle.Rows(mZeile)(index)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Füllt eine DataTable aus dem SelectCommand (für DB.DoesFieldExist und die TableAdapter).
    ''' </summary>
    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>
        ''' Wie DbDataAdapter.Fill: fehlende Spalten werden angelegt (auch ohne Zeilen, so dass die
        ''' Spaltenliste einer leeren Tabelle ankommt), Zeilen per LoadDataRow geladen. Eine
        ''' geschlossene Verbindung wird dafür geöffnet und danach wieder geschlossen.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim verbindung As OleDbConnection
            Dim selbstGeoeffnet As Boolean
            Dim ergebnis As DataTable
            Dim betroffen As Integer
            Dim spalte As DataColumn
            Dim zeile As DataRow
            Dim werte() As Object
            Dim i As Integer
            Dim quelle As Integer

            If SelectCommand Is Nothing Then Throw New InvalidOperationException("SelectCommand ist nicht gesetzt.")
            verbindung = SelectCommand.Connection
            If verbindung Is Nothing Then Throw New InvalidOperationException("Die Connection-Eigenschaft wurde nicht initialisiert.")

            selbstGeoeffnet = verbindung.State <> ConnectionState.Open
            If selbstGeoeffnet Then verbindung.Open()
            Try
                ergebnis = SelectCommand.Ausfuehren(betroffen)
            Finally
                If selbstGeoeffnet Then verbindung.Close()
            End Try

            For Each spalte In ergebnis.Columns
                If Not dataTable.Columns.Contains(spalte.ColumnName) Then
                    dataTable.Columns.Add(spalte.ColumnName, spalte.DataType)
                End If
            Next

            dataTable.BeginLoadData()
            Try
                For Each zeile In ergebnis.Rows
                    ReDim werte(dataTable.Columns.Count - 1)
                    For i = 0 To dataTable.Columns.Count - 1
                        quelle = ergebnis.Columns.IndexOf(dataTable.Columns(i).ColumnName)
                        If quelle >= 0 Then werte(i) = zeile(quelle)
                    Next
                    dataTable.LoadDataRow(werte, True)
                Next
            Finally
                dataTable.EndLoadData()
            End Try
            Return ergebnis.Rows.Count
        End Function
    End Class

    ''' <summary>
    ''' Ergebnis einer Übersetzung von Jet-SQL nach SQLite.
    ''' </summary>
    Friend Class JetUebersetzung
        ' SQLite-Text; Nothing heißt: nichts ausführen
        Public Text As String
        ' erstes Schlüsselwort (SELECT, INSERT, UPDATE, DELETE, CREATE, ALTER, DROP, ...)
        Public Art As String = ""
        ' Zieltabelle von INSERT, UPDATE und ALTER TABLE ... ADD
        Public Tabelle As String = ""
        ' nach ALTER TABLE ... ADD die Platzhalterspalte entfernen
        Public PlatzhalterPruefen As Boolean
        Public AnzahlParameter As Integer
        ' Parameternummer -> Art der Zielspalte (DATE, BOOL, INT, REAL, TEXT)
        Public ParameterArt As New Dictionary(Of Integer, String)
    End Class

    ''' <summary>
    ''' Übersetzung von Jet-SQL nach SQLite und Umwandlung der Werte.
    ''' </summary>
    Friend NotInheritable Class JetSql
        ' Name der Spalte, die "CREATE TABLE t" ohne Spalten bekommt (SQLite braucht eine Spalte)
        Friend Const Platzhalter As String = "Jet_Platzhalter"

        ' Zeichenketten-Literale werden während der Übersetzung durch \x01n\x02 ersetzt, damit die
        ' Regeln nichts in ihrem Inhalt ändern.
        Private Const LiteralMuster As String = "\x01(\d+)\x02"
        Private Shared ReadOnly LiteralAnfang As Char = ChrW(1)
        Private Shared ReadOnly LiteralEnde As Char = ChrW(2)

        Private Const NameMuster As String = "(\[[^\]]+\]|[\w.]+)"

        Private Sub New()
        End Sub

#Region "Übersetzung"

        Friend Shared Function Uebersetzen(ByVal sql As String, ByVal verbindung As OleDbConnection) As JetUebersetzung
            Dim erg As New JetUebersetzung
            Dim literale As New List(Of String)
            Dim t As String
            Dim m As Match
            Dim nummer As Integer = 0

            t = Maskieren(sql, literale).Trim()
            If t.EndsWith(";") Then t = t.Substring(0, t.Length - 1).TrimEnd()

            ' ? -> @p0, @p1, ... (Jet bindet nach Position)
            t = Regex.Replace(t, "\?", Function(x As Match)
                                           Dim name As String = "@p" & nummer.ToString(CultureInfo.InvariantCulture)
                                           nummer += 1
                                           Return name
                                       End Function)
            erg.AnzahlParameter = nummer

            m = Regex.Match(t, "^\(*\s*([A-Za-z]+)")
            If m.Success Then erg.Art = m.Groups(1).Value.ToUpperInvariant()

            Select Case erg.Art
                Case "CREATE"
                    t = CreateTable(t)
                Case "ALTER"
                    t = AlterTable(t, erg)
                    If t Is Nothing Then Return erg
                Case "SELECT", "INSERT", "UPDATE", "DELETE"
                    t = Abfrage(t, literale, erg, verbindung)
            End Select

            erg.Text = Demaskieren(t, literale)
            Return erg
        End Function

        ''' <summary>
        ''' CREATE TABLE t ohne Spaltenliste bekommt eine Platzhalterspalte; mit Spaltenliste werden
        ''' die Jet-Typen übersetzt.
        ''' </summary>
        Private Shared Function CreateTable(ByVal t As String) As String
            Dim m As Match
            Dim teile As List(Of String)
            Dim i As Integer

            m = Regex.Match(t, "^CREATE\s+TABLE\s+" & NameMuster & "\s*$", RegexOptions.IgnoreCase)
            If m.Success Then
                Return "CREATE TABLE " & m.Groups(1).Value & " (" & Platzhalter & " INTEGER)"
            End If

            m = Regex.Match(t, "^CREATE\s+TABLE\s+" & NameMuster & "\s*\((.*)\)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Return t
            teile = TeileAufKomma(m.Groups(2).Value)
            For i = 0 To teile.Count - 1
                If Not Regex.IsMatch(teile(i), "^\s*(CONSTRAINT|PRIMARY|UNIQUE|FOREIGN|CHECK)\b", RegexOptions.IgnoreCase) Then
                    teile(i) = Spaltendefinition(teile(i), False)
                End If
            Next
            Return "CREATE TABLE " & m.Groups(1).Value & " (" & String.Join(", ", teile) & ")"
        End Function

        ''' <summary>
        ''' ALTER TABLE t ALTER COLUMN: nichts tun (Rückgabe Nothing). ALTER TABLE t ADD [COLUMN]:
        ''' Typ übersetzen, danach Platzhalter entfernen.
        ''' </summary>
        Private Shared Function AlterTable(ByVal t As String, ByVal erg As JetUebersetzung) As String
            Dim m As Match

            m = Regex.Match(t, "^ALTER\s+TABLE\s+" & NameMuster & "\s+ALTER\s", RegexOptions.IgnoreCase)
            If m.Success Then Return Nothing

            m = Regex.Match(t, "^ALTER\s+TABLE\s+" & NameMuster & "\s+ADD\s+(COLUMN\s+)?(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success OrElse Regex.IsMatch(m.Groups(3).Value, "^(CONSTRAINT|PRIMARY|UNIQUE|FOREIGN)\b", RegexOptions.IgnoreCase) Then Return t

            erg.Tabelle = m.Groups(1).Value
            erg.PlatzhalterPruefen = True
            Return "ALTER TABLE " & m.Groups(1).Value & " ADD COLUMN " & Spaltendefinition(m.Groups(3).Value, True)
        End Function

        ''' <summary>
        ''' "name TYP[(n)] [Einschränkungen]" mit Jet-Typ -> SQLite. Die Typnamen sind so gewählt,
        ''' dass Mono.Data.Sqlite sie erkennt: YESNO -> Boolean, DATETIME -> DateTime,
        ''' INTEGER -> Int64 (wird beim Lesen Int32), DOUBLE -> Double, TEXT/LONGTEXT -> String.
        ''' Text vergleicht Jet ohne Groß-/Kleinschreibung, daher COLLATE NOCASE.
        ''' </summary>
        Private Shared Function Spaltendefinition(ByVal definition As String, ByVal beimAnfuegen As Boolean) As String
            Dim m As Match
            Dim typ As String
            Dim rest As String
            Dim jaNein As Boolean = False

            m = Regex.Match(definition, "^\s*(\[[^\]]+\]|\w+)\s+(\w+)\s*(\(\s*\d+\s*(,\s*\d+\s*)?\))?(.*)$", RegexOptions.Singleline)
            If Not m.Success Then Return definition
            rest = m.Groups(5).Value.Trim()

            Select Case m.Groups(2).Value.ToUpperInvariant()
                Case "YESNO", "BIT", "LOGICAL", "LOGICAL1", "BOOLEAN"
                    typ = "YESNO"
                    jaNein = True
                Case "TEXT", "VARCHAR", "NVARCHAR", "CHAR", "NCHAR", "CHARACTER", "STRING", "ALPHANUMERIC"
                    typ = "TEXT COLLATE NOCASE"
                Case "LONGTEXT", "MEMO", "NOTE", "LONGCHAR", "NTEXT", "CLOB"
                    typ = "LONGTEXT COLLATE NOCASE"
                Case "INTEGER", "INT", "LONG", "INTEGER4", "SMALLINT", "SHORT", "INTEGER2", "BYTE", "TINYINT", "INTEGER1",
                     "COUNTER", "AUTOINCREMENT", "IDENTITY"
                    typ = "INTEGER"
                Case "FLOAT", "DOUBLE", "FLOAT8", "IEEEDOUBLE", "NUMBER", "REAL", "SINGLE", "FLOAT4", "IEEESINGLE",
                     "CURRENCY", "MONEY", "DECIMAL", "NUMERIC", "DEC"
                    typ = "DOUBLE"
                Case "DATE", "DATETIME", "TIME", "TIMESTAMP", "SMALLDATE"
                    typ = "DATETIME"
                Case "BINARY", "VARBINARY", "LONGBINARY", "OLEOBJECT", "GENERAL", "IMAGE", "BLOB"
                    typ = "BLOB"
                Case Else
                    typ = m.Groups(2).Value & m.Groups(3).Value
            End Select

            ' YESNO ist bei Jet nie NULL und ohne Wert False (auch für schon vorhandene Zeilen).
            ' Beim Anfügen lehnt SQLite NOT NULL ohne Default ab, also fällt NOT NULL dort weg.
            If jaNein OrElse beimAnfuegen AndAlso Not Regex.IsMatch(rest, "\bDEFAULT\b", RegexOptions.IgnoreCase) Then
                rest = Regex.Replace(rest, "\bNOT\s+NULL\b", "", RegexOptions.IgnoreCase).Trim()
            End If
            If jaNein Then
                rest = Regex.Replace(rest, "\bNULL\b", "", RegexOptions.IgnoreCase).Trim()
                If Regex.IsMatch(rest, "\bDEFAULT\b", RegexOptions.IgnoreCase) Then
                    rest = "NOT NULL " & rest
                Else
                    rest = ("NOT NULL DEFAULT 0 " & rest).Trim()
                End If
            End If

            Return (m.Groups(1).Value & " " & typ & " " & rest).Trim()
        End Function

        ''' <summary>
        ''' SELECT, INSERT, UPDATE, DELETE.
        ''' </summary>
        Private Shared Function Abfrage(ByVal t As String, ByVal literale As List(Of String), ByVal erg As JetUebersetzung,
                                        ByVal verbindung As OleDbConnection) As String
            Dim ziele As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

            t = FremdeDateien(t, literale, verbindung)

            ' DELETE * FROM t / DELETE t.* FROM t -> DELETE FROM t
            t = Regex.Replace(t, "^DELETE\s+(\w+\.)?\*\s*FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)

            t = TopNachLimit(t)

            If erg.Art = "UPDATE" Then t = UpdateUmbauen(t, erg, ziele)
            If erg.Art = "INSERT" Then InsertZiele(t, erg, ziele, verbindung)

            ' Jet: True = -1, False = 0
            t = Regex.Replace(t, "(?<![\w.\[@])\b(TRUE|FALSE)\b(?![\w.\]])",
                              Function(x As Match) If(x.Value.ToUpperInvariant() = "TRUE", "-1", "0"), RegexOptions.IgnoreCase)

            ' Textverkettung & -> ||
            t = t.Replace("&", "||")

            If ziele.Count > 0 Then ZieleAuswerten(t, literale, erg, ziele, verbindung)
            Return t
        End Function

        ''' <summary>
        ''' Andere Datei in der Abfrage: "FROM a INNER JOIN b ON ... IN 'Pfad'" gilt für alle Tabellen
        ''' dieser FROM-Klausel, "[Pfad].tbl" für eine Tabelle. Die Datei wird angehängt und die
        ''' Tabellen bekommen ihr Kürzel.
        ''' </summary>
        Private Shared Function FremdeDateien(ByVal t As String, ByVal literale As List(Of String), ByVal verbindung As OleDbConnection) As String
            Dim m As Match
            Dim kuerzel As String
            Dim von As Integer
            Dim bereich As String

            ' [Pfad].tbl
            t = Regex.Replace(t, "\[([^\]]+)\]\s*\.",
                              Function(x As Match) If(IstPfad(x.Groups(1).Value), verbindung.Anhaengen(x.Groups(1).Value) & ".", x.Value))

            ' ... FROM <Tabellen> IN 'Pfad'
            Do
                m = Regex.Match(t, "\bIN\s+" & LiteralMuster, RegexOptions.IgnoreCase)
                If Not m.Success Then Exit Do
                kuerzel = verbindung.Anhaengen(literale(CInt(m.Groups(1).Value)))
                von = FromSuchen(t, m.Index)
                If von < 0 Then Throw New OleDbException("Syntaxfehler in der FROM-Klausel.")
                bereich = t.Substring(von, m.Index - von)
                ' Tabellennamen stehen nach FROM, JOIN oder Komma (evtl. nach öffnenden Klammern)
                bereich = Regex.Replace(bereich, "(^|\bJOIN\b|,)(\s*\(*\s*)(\[[^\]]+\]|[A-Za-z_]\w*)(?![\w.])",
                                        Function(x As Match)
                                            If x.Groups(3).Value.ToUpperInvariant() = "SELECT" Then Return x.Value
                                            Return x.Groups(1).Value & x.Groups(2).Value & kuerzel & "." & x.Groups(3).Value
                                        End Function, RegexOptions.IgnoreCase)
                t = t.Substring(0, von) & bereich.TrimEnd() & " " & t.Substring(m.Index + m.Length).TrimStart()
            Loop
            Return t.Trim()
        End Function

        Private Shared Function IstPfad(ByVal text As String) As Boolean
            Dim klein As String = text.ToLowerInvariant()
            Return klein.Contains("\") OrElse klein.Contains("/") OrElse klein.Contains(":") OrElse
                   klein.EndsWith(".mdb") OrElse klein.EndsWith(".accdb") OrElse klein.EndsWith(".mde")
        End Function

        ''' <summary>
        ''' Position direkt hinter dem FROM, zu dem die Stelle pos gehört (gleiche Klammerebene),
        ''' -1 wenn es keines gibt.
        ''' </summary>
        Private Shared Function FromSuchen(ByVal t As String, ByVal pos As Integer) As Integer
            Dim tiefe As Integer = 0
            Dim i As Integer

            For i = pos - 1 To 0 Step -1
                Select Case t(i)
                    Case ")"c
                        tiefe += 1
                    Case "("c
                        If tiefe = 0 Then Return -1
                        tiefe -= 1
                    Case Else
                        If tiefe = 0 AndAlso IstWortBei(t, i, "FROM") Then Return i + 4
                End Select
            Next
            Return -1
        End Function

        Private Shared Function IstWortBei(ByVal t As String, ByVal i As Integer, ByVal wort As String) As Boolean
            If i + wort.Length > t.Length Then Return False
            If String.Compare(t, i, wort, 0, wort.Length, StringComparison.OrdinalIgnoreCase) <> 0 Then Return False
            If i > 0 AndAlso (Char.IsLetterOrDigit(t(i - 1)) OrElse t(i - 1) = "_"c OrElse t(i - 1) = "@"c) Then Return False
            If i + wort.Length < t.Length AndAlso (Char.IsLetterOrDigit(t(i + wort.Length)) OrElse t(i + wort.Length) = "_"c) Then Return False
            Return True
        End Function

        ''' <summary>
        ''' Erste Stelle von wort ab start auf der obersten Klammerebene, -1 wenn nicht vorhanden.
        ''' </summary>
        Private Shared Function WortSuchen(ByVal t As String, ByVal wort As String, ByVal start As Integer) As Integer
            Dim tiefe As Integer = 0
            Dim i As Integer

            For i = start To t.Length - 1
                Select Case t(i)
                    Case "("c
                        tiefe += 1
                    Case ")"c
                        tiefe -= 1
                    Case Else
                        If tiefe = 0 AndAlso IstWortBei(t, i, wort) Then Return i
                End Select
            Next
            Return -1
        End Function

        ''' <summary>
        ''' Teilt an Kommas der obersten Klammerebene.
        ''' </summary>
        Private Shared Function TeileAufKomma(ByVal t As String) As List(Of String)
            Dim teile As New List(Of String)
            Dim tiefe As Integer = 0
            Dim anfang As Integer = 0
            Dim i As Integer

            For i = 0 To t.Length - 1
                Select Case t(i)
                    Case "("c
                        tiefe += 1
                    Case ")"c
                        tiefe -= 1
                    Case ","c
                        If tiefe = 0 Then
                            teile.Add(t.Substring(anfang, i - anfang).Trim())
                            anfang = i + 1
                        End If
                End Select
            Next
            teile.Add(t.Substring(anfang).Trim())
            Return teile
        End Function

        ''' <summary>
        ''' SELECT [DISTINCT] TOP n ... -> SELECT [DISTINCT] ... LIMIT n, am Ende genau dieses
        ''' SELECT (auch in Unterabfragen). Von hinten, damit innere zuerst drankommen.
        ''' </summary>
        Private Shared Function TopNachLimit(ByVal t As String) As String
            Dim treffer As MatchCollection
            Dim m As Match
            Dim k As Integer
            Dim ende As Integer
            Dim tiefe As Integer

            treffer = Regex.Matches(t, "\bSELECT\s+(DISTINCT\s+|ALL\s+)?TOP\s+(\d+)\s+", RegexOptions.IgnoreCase)
            For k = treffer.Count - 1 To 0 Step -1
                m = treffer(k)
                ' Ende des SELECT: schließende Klammer der Unterabfrage oder Textende
                tiefe = 0
                ende = t.Length
                For i As Integer = m.Index + m.Length To t.Length - 1
                    If t(i) = "("c Then
                        tiefe += 1
                    ElseIf t(i) = ")"c Then
                        If tiefe = 0 Then
                            ende = i
                            Exit For
                        End If
                        tiefe -= 1
                    End If
                Next
                t = t.Substring(0, ende).TrimEnd() & " LIMIT " & m.Groups(2).Value & t.Substring(ende)
                t = t.Substring(0, m.Index) & "SELECT " & m.Groups(1).Value & t.Substring(m.Index + m.Length)
            Next
            Return t
        End Function

        ''' <summary>
        ''' UPDATE a, b SET a.x = b.y WHERE ... -> UPDATE a SET x = b.y FROM b WHERE ...
        ''' UPDATE t SET t.x = ... -> UPDATE t SET x = ... (SQLite will links keinen Tabellennamen).
        ''' Merkt sich, welcher Wert in welche Spalte geht.
        ''' </summary>
        Private Shared Function UpdateUmbauen(ByVal t As String, ByVal erg As JetUebersetzung, ByVal ziele As Dictionary(Of String, String)) As String
            Dim setPos As Integer
            Dim wherePos As Integer
            Dim tabellen As List(Of String)
            Dim zuweisungen As List(Of String)
            Dim andere As New List(Of String)
            Dim ziel As String = Nothing
            Dim m As Match
            Dim i As Integer
            Dim rest As String

            setPos = WortSuchen(t, "SET", 6)
            If setPos < 0 Then Return t
            wherePos = WortSuchen(t, "WHERE", setPos + 3)
            tabellen = TeileAufKomma(t.Substring(6, setPos - 6))
            If wherePos < 0 Then
                zuweisungen = TeileAufKomma(t.Substring(setPos + 3))
                rest = ""
            Else
                zuweisungen = TeileAufKomma(t.Substring(setPos + 3, wherePos - setPos - 3))
                rest = " " & t.Substring(wherePos)
            End If

            For i = 0 To zuweisungen.Count - 1
                m = Regex.Match(zuweisungen(i), "^(?:(\[[^\]]+\]|\w+)\s*\.\s*)?(\[[^\]]+\]|\w+)\s*=\s*(.*)$", RegexOptions.Singleline)
                If Not m.Success Then Continue For
                ' Zieltabelle ist die, deren Name links vom Gleichheitszeichen steht
                If ziel Is Nothing AndAlso m.Groups(1).Success Then
                    For Each tabelle As String In tabellen
                        If String.Equals(tabelle, m.Groups(1).Value, StringComparison.OrdinalIgnoreCase) Then ziel = tabelle
                    Next
                End If
                zuweisungen(i) = m.Groups(2).Value & " = " & m.Groups(3).Value.Trim()
                ziele(m.Groups(2).Value.Trim("["c, "]"c)) = m.Groups(3).Value.Trim()
            Next

            If ziel Is Nothing Then ziel = tabellen(0)
            For Each tabelle As String In tabellen
                If Not String.Equals(tabelle, ziel, StringComparison.OrdinalIgnoreCase) Then andere.Add(tabelle)
            Next
            erg.Tabelle = ziel

            t = "UPDATE " & ziel & " SET " & String.Join(", ", zuweisungen)
            If andere.Count > 0 Then t &= " FROM " & String.Join(", ", andere)
            Return t & rest
        End Function

        ''' <summary>
        ''' INSERT INTO t (a, b) VALUES (x, y): merkt sich, welcher Wert in welche Spalte geht.
        ''' </summary>
        Private Shared Sub InsertZiele(ByVal t As String, ByVal erg As JetUebersetzung, ByVal ziele As Dictionary(Of String, String),
                                       ByVal verbindung As OleDbConnection)
            Dim m As Match
            Dim spalten As List(Of String)
            Dim werte As List(Of String)
            Dim i As Integer

            m = Regex.Match(t, "^INSERT\s+INTO\s+" & NameMuster & "\s*(\(([^)]*)\))?\s*VALUES\s*\((.*)\)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Return
            werte = TeileAufKomma(m.Groups(4).Value)
            If m.Groups(2).Success Then
                spalten = TeileAufKomma(m.Groups(3).Value)
            Else
                ' INSERT INTO t VALUES (...): alle Spalten der Tabelle in ihrer Reihenfolge
                spalten = New List(Of String)
                For Each spalte As String() In verbindung.SpaltenListe(m.Groups(1).Value)
                    spalten.Add(spalte(0))
                Next
            End If
            If spalten.Count <> werte.Count Then Return
            erg.Tabelle = m.Groups(1).Value
            For i = 0 To spalten.Count - 1
                ziele(spalten(i).Trim("["c, "]"c)) = werte(i)
            Next
        End Sub

        ''' <summary>
        ''' Für Werte, die in DATE-, Zahl- und Ja/Nein-Spalten gehen, wandelt Jet Text um (nach den
        ''' Ländereinstellungen) und lehnt ab, was nicht passt. Hier wird solcher Text umgewandelt
        ''' (ein Datum als ISO-Text, den Mono.Data.Sqlite wieder als DateTime liest). Bei Parametern
        ''' wird die Art der Zielspalte für das Binden gemerkt.
        ''' </summary>
        Private Shared Sub ZieleAuswerten(ByVal t As String, ByVal literale As List(Of String), ByVal erg As JetUebersetzung,
                                          ByVal ziele As Dictionary(Of String, String), ByVal verbindung As OleDbConnection)
            Dim typen As Dictionary(Of String, String)
            Dim art As String
            Dim m As Match
            Dim wert As Object

            If erg.Tabelle = "" Then Return
            typen = verbindung.SpaltenTypen(erg.Tabelle)
            For Each paar As KeyValuePair(Of String, String) In ziele
                If Not typen.ContainsKey(paar.Key) Then Continue For
                art = Spaltenart(typen(paar.Key))

                m = Regex.Match(paar.Value, "^@p(\d+)$")
                If m.Success Then erg.ParameterArt(CInt(m.Groups(1).Value)) = art

                m = Regex.Match(paar.Value, "^" & LiteralMuster & "$")
                If m.Success AndAlso (art = "DATE" OrElse art = "BOOL" OrElse art = "INT" OrElse art = "REAL") Then
                    ' wirft wie Jet, wenn der Text nicht in den Typ der Spalte passt
                    wert = ParameterWert(literale(CInt(m.Groups(1).Value)), art)
                    If Not TypeOf wert Is DBNull Then literale(CInt(m.Groups(1).Value)) = Convert.ToString(wert, CultureInfo.InvariantCulture)
                End If
            Next
        End Sub

#End Region

#Region "Literale"

        ''' <summary>
        ''' Ersetzt 'Text' durch \x01n\x02 (n = Index in literale, '' wird zu '), ebenso #Datum#
        ''' (als ISO-Text). [Namen] bleiben, auch wenn ein ' darin steht.
        ''' </summary>
        Private Shared Function Maskieren(ByVal sql As String, ByVal literale As List(Of String)) As String
            Dim sb As New StringBuilder
            Dim inhalt As StringBuilder
            Dim i As Integer = 0
            Dim ende As Integer
            Dim datum As DateTime

            While i < sql.Length
                If sql(i) = "'"c Then
                    inhalt = New StringBuilder
                    i += 1
                    While i < sql.Length
                        If sql(i) = "'"c Then
                            If i + 1 < sql.Length AndAlso sql(i + 1) = "'"c Then
                                inhalt.Append("'"c)
                                i += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        inhalt.Append(sql(i))
                        i += 1
                    End While
                    i += 1
                    literale.Add(inhalt.ToString())
                    sb.Append(LiteralAnfang).Append(literale.Count - 1).Append(LiteralEnde)
                ElseIf sql(i) = "["c Then
                    ende = sql.IndexOf("]"c, i)
                    If ende < 0 Then ende = sql.Length - 1
                    sb.Append(sql, i, ende - i + 1)
                    i = ende + 1
                ElseIf sql(i) = "#"c AndAlso sql.IndexOf("#"c, i + 1) > i AndAlso
                       DateTime.TryParse(sql.Substring(i + 1, sql.IndexOf("#"c, i + 1) - i - 1), CultureInfo.InvariantCulture,
                                         DateTimeStyles.AllowWhiteSpaces, datum) Then
                    ' Jet-Datumsliteral #m/d/yyyy [h:mm:ss]# (amerikanische Schreibweise) -> ISO-Text
                    ende = sql.IndexOf("#"c, i + 1)
                    literale.Add(DatumText(datum))
                    sb.Append(LiteralAnfang).Append(literale.Count - 1).Append(LiteralEnde)
                    i = ende + 1
                Else
                    sb.Append(sql(i))
                    i += 1
                End If
            End While
            Return sb.ToString()
        End Function

        Private Shared Function Demaskieren(ByVal t As String, ByVal literale As List(Of String)) As String
            Return Regex.Replace(t, LiteralMuster,
                                 Function(x As Match) "'" & literale(CInt(x.Groups(1).Value)).Replace("'", "''") & "'")
        End Function

#End Region

#Region "Werte"

        ''' <summary>
        ''' Art einer Spalte aus ihrem deklarierten Typ: DATE, BOOL, BLOB, TEXT, INT, REAL oder ""
        ''' (Ausdruck ohne deklarierten Typ oder unbekannt).
        ''' </summary>
        Friend Shared Function Spaltenart(ByVal deklariert As String) As String
            Dim typ As String = If(deklariert, "").ToUpperInvariant()

            If typ = "" Then Return ""
            If typ.Contains("YESNO") OrElse typ.Contains("BIT") OrElse typ.Contains("BOOL") OrElse typ.Contains("LOGICAL") Then Return "BOOL"
            If typ.Contains("DATE") OrElse typ.Contains("TIME") Then Return "DATE"
            If typ.Contains("BLOB") OrElse typ.Contains("BINARY") OrElse typ.Contains("OLEOBJECT") OrElse typ.Contains("IMAGE") Then Return "BLOB"
            If typ.Contains("CHAR") OrElse typ.Contains("TEXT") OrElse typ.Contains("MEMO") OrElse typ.Contains("CLOB") OrElse
               typ.Contains("STRING") OrElse typ.Contains("NOTE") Then Return "TEXT"
            If typ.Contains("INT") OrElse typ.Contains("LONG") OrElse typ.Contains("COUNTER") OrElse typ.Contains("AUTOINCREMENT") OrElse
               typ.Contains("IDENTITY") OrElse typ.Contains("BYTE") Then Return "INT"
            If typ.Contains("REAL") OrElse typ.Contains("FLOA") OrElse typ.Contains("DOUB") OrElse typ.Contains("NUM") OrElse
               typ.Contains("DEC") OrElse typ.Contains("CURRENCY") OrElse typ.Contains("MONEY") OrElse typ.Contains("SINGLE") Then Return "REAL"
            Return ""
        End Function

        ''' <summary>
        ''' Wert eines Parameters so, wie Jet ihn speichern würde: True = -1, Datum als ISO-Text;
        ''' Text für DATE-, Zahl- und Ja/Nein-Spalten wird umgewandelt, leerer Text dort zu NULL;
        ''' Text, der sich nicht umwandeln lässt, lehnt Jet mit einem Typkonflikt ab.
        ''' </summary>
        Friend Shared Function ParameterWert(ByVal wert As Object, ByVal art As String) As Object
            Dim text As String
            Dim datum As DateTime
            Dim ganz As Long
            Dim zahl As Double

            If wert Is Nothing OrElse TypeOf wert Is DBNull Then Return DBNull.Value
            If TypeOf wert Is Boolean Then Return If(CBool(wert), -1, 0)
            If TypeOf wert Is DateTime Then Return DatumText(CDate(wert))
            If TypeOf wert Is Decimal OrElse TypeOf wert Is Single Then Return Convert.ToDouble(wert, CultureInfo.InvariantCulture)
            If TypeOf wert Is Char Then Return wert.ToString()
            If Not TypeOf wert Is String Then Return wert

            text = CStr(wert)
            Select Case art
                Case "DATE"
                    If text.Trim() = "" Then Return DBNull.Value
                    If DatumLesen(text, datum) Then Return DatumText(datum)
                Case "BOOL"
                    Select Case text.Trim().ToUpperInvariant()
                        Case "TRUE", "WAHR", "JA", "YES", "-1", "1"
                            Return -1
                        Case "FALSE", "FALSCH", "NEIN", "NO", "0", ""
                            Return 0
                    End Select
                Case "INT", "REAL"
                    If text.Trim() = "" Then Return DBNull.Value
                    If Long.TryParse(text.Trim(), NumberStyles.Integer, CultureInfo.InvariantCulture, ganz) Then Return ganz
                    If Double.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, zahl) OrElse
                       Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, zahl) Then Return zahl
                Case Else
                    Return text
            End Select
            Throw New OleDbException("Datentypen in Kriterienausdruck unverträglich.")
        End Function

        ''' <summary>
        ''' Text als Datum: zuerst nach den Ländereinstellungen (wie Jet), dann ISO/invariant.
        ''' </summary>
        Friend Shared Function DatumLesen(ByVal text As String, ByRef datum As DateTime) As Boolean
            If DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, datum) Then Return True
            Return DateTime.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, datum)
        End Function

        ''' <summary>
        ''' Die Form, in der Datumswerte gespeichert werden und die Mono.Data.Sqlite als DateTime liest.
        ''' </summary>
        Friend Shared Function DatumText(ByVal datum As DateTime) As String
            Return datum.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Liest ein SQLite-Ergebnis ganz in eine DataTable. Spaltentypen kommen aus den
        ''' deklarierten Typen (auch ohne Zeilen): YESNO -> Boolean (jeder Wert ungleich 0 ist
        ''' True), DATE -> DateTime, INTEGER -> Int32, FLOAT/DOUBLE -> Double, Text -> String;
        ''' Ausdrücke ohne Typ -> Object (ganze Zahlen als Int32, wenn sie passen).
        ''' </summary>
        Friend Shared Function ErgebnisLesen(ByVal leser As SqliteDataReader) As DataTable
            Dim tabelle As New DataTable
            Dim arten As New List(Of String)
            Dim quellen As New List(Of Integer)
            Dim name As String
            Dim art As String
            Dim typ As Type
            Dim i As Integer
            Dim nummer As Integer = 1000
            Dim werte() As Object

            For i = 0 To leser.FieldCount - 1
                name = leser.GetName(i)
                ' die Platzhalterspalte einer Tabelle ohne Spalten bleibt unsichtbar
                If String.Equals(name, Platzhalter, StringComparison.OrdinalIgnoreCase) Then Continue For
                ' doppelte Namen (z.B. mehrere Konstanten) bekommen Exprnnnn wie bei Jet
                If name = "" OrElse tabelle.Columns.Contains(name) Then
                    Do
                        nummer += 1
                        name = "Expr" & nummer.ToString(CultureInfo.InvariantCulture)
                    Loop While tabelle.Columns.Contains(name)
                End If
                art = Spaltenart(leser.GetDataTypeName(i))
                Select Case art
                    Case "BOOL" : typ = GetType(Boolean)
                    Case "DATE" : typ = GetType(DateTime)
                    Case "INT" : typ = GetType(Integer)
                    Case "REAL" : typ = GetType(Double)
                    Case "TEXT" : typ = GetType(String)
                    Case "BLOB" : typ = GetType(Byte())
                    Case Else : typ = GetType(Object)
                End Select
                tabelle.Columns.Add(name, typ)
                arten.Add(art)
                quellen.Add(i)
            Next

            While leser.Read()
                ReDim werte(quellen.Count - 1)
                For i = 0 To quellen.Count - 1
                    werte(i) = WertLesen(leser, quellen(i), arten(i))
                Next
                tabelle.Rows.Add(werte)
            End While
            tabelle.AcceptChanges()
            Return tabelle
        End Function

        Private Shared Function WertLesen(ByVal leser As SqliteDataReader, ByVal i As Integer, ByVal art As String) As Object
            Dim wert As Object
            Dim text As String
            Dim datum As DateTime

            If leser.IsDBNull(i) Then Return DBNull.Value

            If art = "DATE" Then
                ' ISO-Text liest Mono.Data.Sqlite selbst; anderer Text (z.B. 24.01.2024) wird nach
                ' den Ländereinstellungen gelesen, eine Zahl als OLE-Datum (Tage seit 30.12.1899).
                Try
                    Return leser.GetDateTime(i)
                Catch ex As FormatException
                Catch ex As InvalidCastException
                End Try
                Try
                    text = leser.GetString(i)
                Catch ex As InvalidCastException
                    Return DateTime.FromOADate(leser.GetDouble(i))
                End Try
                If DatumLesen(text, datum) Then Return datum
                Throw New OleDbException("Der Wert '" & text & "' ist kein gültiges Datum.")
            End If

            wert = leser.GetValue(i)
            Select Case art
                Case "BOOL"
                    If TypeOf wert Is Boolean Then Return wert
                    If TypeOf wert Is String Then
                        Return CStr(wert).Trim().ToUpperInvariant() = "TRUE" OrElse CStr(wert).Trim() = "-1" OrElse CStr(wert).Trim() = "1"
                    End If
                    Return Convert.ToDouble(wert, CultureInfo.InvariantCulture) <> 0
                Case "INT"
                    If TypeOf wert Is String Then Return DBNull.Value
                    Return Convert.ToInt32(wert, CultureInfo.InvariantCulture)
                Case "REAL"
                    If TypeOf wert Is String Then
                        Dim zahl As Double
                        If Double.TryParse(CStr(wert), NumberStyles.Float, CultureInfo.InvariantCulture, zahl) Then Return zahl
                        Return DBNull.Value
                    End If
                    Return Convert.ToDouble(wert, CultureInfo.InvariantCulture)
                Case "TEXT"
                    Return Convert.ToString(wert, CultureInfo.CurrentCulture)
                Case "BLOB"
                    Return wert
                Case Else
                    If TypeOf wert Is Long AndAlso CLng(wert) >= Integer.MinValue AndAlso CLng(wert) <= Integer.MaxValue Then
                        Return CInt(CLng(wert))
                    End If
                    Return wert
            End Select
        End Function

#End Region
    End Class

End Namespace
