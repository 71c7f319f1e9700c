' Computes a run's time-penalty data for women and men, stores it on one DSVAlpinBewerbsdaten row
' and loads it back, and copies DQ/NIZ entries into DSVAlpinPenaltyZUoderDQoderNIZ.
' PenaltyBerechnenUndEintragen drives the calculation. It reads each sex's fastest valid time,
' derives the limits from it, then asks the two GetStartNummern helpers for comma-separated
' start-number lists, and finally writes everything in one UPDATE. The fields double as shared
' state: the over-limit helper reads the Penalty limits that the best-time step has just set, so
' that step must run first. Every method opens and closes its own connection built from
' My.Settings.DralevikConnectionString.
Imports System.Data.OleDb

Public Class Penalty

    ''' <summary>
    ''' Backing store for the public properties, filled either by PenaltyBerechnenUndEintragen or by
    ''' LadePenalty. Per sex, Netto is the best net time, Netto20 is 20 % of it and Penalty is 120 %
    ''' of it. The string fields ending in NIZ, DQ and Zeitueberschreitung hold start numbers joined
    ''' by ", ".
    ''' </summary>
    Protected mp_Penalty_Durchgang As Integer
    Protected mp_Penalty_BestzeitWeiblichStnr As String
    Protected mp_Penalty_BestzeitWeiblichNachname As String
    Protected mp_Penalty_BestzeitWeiblichVorname As String
    Protected mp_Penalty_BestzeitWeiblichNetto As Double
    Protected mp_Penalty_BestzeitWeiblichNetto20 As Double
    Protected mp_Penalty_BestzeitWeiblichPenalty As Double
    Protected mp_Penalty_BestzeitMaennlichStnr As String
    Protected mp_Penalty_BestzeitMaennlichNachname As String
    Protected mp_Penalty_BestzeitMaennlichVorname As String
    Protected mp_Penalty_BestzeitMaennlichNetto As Double
    Protected mp_Penalty_BestzeitMaennlichNetto20 As Double
    Protected mp_Penalty_BestzeitMaennlichPenalty As Double

    ''' <summary>
    ''' Lists of start numbers such as "3, 7, 12", or an empty string when no participant matches.
    ''' </summary>
    Protected mp_Penalty_WeiblichNIZ As String
    Protected mp_Penalty_WeiblichDQ As String
    Protected mp_Penalty_WeiblichZeitueberschreitung As String

    Protected mp_Penalty_MaennlichNIZ As String
    Protected mp_Penalty_MaennlichDQ As String
    Protected mp_Penalty_MaennlichZeitueberschreitung As String

    ' Properties

    Public Property Penalty_Durchgang As Integer
        Get
            Return mp_Penalty_Durchgang
        End Get
        Set(value As Integer)
            mp_Penalty_Durchgang = value
        End Set
    End Property

    ''' <summary>
    ''' Plain pass-through properties. Setting one changes only the object and writes nothing to the
    ''' database; a later PenaltyBerechnenUndEintragen or LadePenalty overwrites it.
    ''' </summary>
    Public Property Penalty_BestzeitWeiblichStnr() As String
        Get
            Return mp_Penalty_BestzeitWeiblichStnr
        End Get
        Set(ByVal value As String)
            mp_Penalty_BestzeitWeiblichStnr = value
        End Set
    End Property

    Public Property Penalty_BestzeitWeiblichNachname() As String
        Get
            Return mp_Penalty_BestzeitWeiblichNachname
        End Get
        Set(ByVal value As String)
            mp_Penalty_BestzeitWeiblichNachname = value
        End Set
    End Property

    Public Property Penalty_BestzeitWeiblichVorname() As String
        Get
            Return mp_Penalty_BestzeitWeiblichVorname
        End Get
        Set(ByVal value As String)
            mp_Penalty_BestzeitWeiblichVorname = value
        End Set
    End Property

    Public Property Penalty_BestzeitWeiblichNetto() As Double
        Get
            Return mp_Penalty_BestzeitWeiblichNetto
        End Get
        Set(ByVal value As Double)
            mp_Penalty_BestzeitWeiblichNetto = value
        End Set
    End Property

    Public Property Penalty_BestzeitWeiblichNetto20() As Double
        Get
            Return mp_Penalty_BestzeitWeiblichNetto20
        End Get
        Set(ByVal value As Double)
            mp_Penalty_BestzeitWeiblichNetto20 = value
        End Set
    End Property

    Public Property Penalty_BestzeitWeiblichPenalty() As Double
        Get
            Return mp_Penalty_BestzeitWeiblichPenalty
        End Get
        Set(ByVal value As Double)
            mp_Penalty_BestzeitWeiblichPenalty = value
        End Set
    End Property

    Public Property Penalty_BestzeitMaennlichStnr() As String
        Get
            Return mp_Penalty_BestzeitMaennlichStnr
        End Get
        Set(ByVal value As String)
            mp_Penalty_BestzeitMaennlichStnr = value
        End Set
    End Property

    Public Property Penalty_BestzeitMaennlichNachname() As String
        Get
            Return mp_Penalty_BestzeitMaennlichNachname
        End Get
        Set(ByVal value As String)
            mp_Penalty_BestzeitMaennlichNachname = value
        End Set
    End Property

    Public Property Penalty_BestzeitMaennlichVorname() As String
        Get
            Return mp_Penalty_BestzeitMaennlichVorname
        End Get
        Set(ByVal value As String)
            mp_Penalty_BestzeitMaennlichVorname = value
        End Set
    End Property

    Public Property Penalty_BestzeitMaennlichNetto() As Double
        Get
            Return mp_Penalty_BestzeitMaennlichNetto
        End Get
        Set(ByVal value As Double)
            mp_Penalty_BestzeitMaennlichNetto = value
        End Set
    End Property

    Public Property Penalty_BestzeitMaennlichNetto20() As Double
        Get
            Return mp_Penalty_BestzeitMaennlichNetto20
        End Get
        Set(ByVal value As Double)
            mp_Penalty_BestzeitMaennlichNetto20 = value
        End Set
    End Property

    Public Property Penalty_BestzeitMaennlichPenalty() As Double
        Get
            Return mp_Penalty_BestzeitMaennlichPenalty
        End Get
        Set(ByVal value As Double)
            mp_Penalty_BestzeitMaennlichPenalty = value
        End Set
    End Property

    ''' <summary>
    ''' Text lists built by GetStartNummernNachErgcode (NIZ, DQ) and
    ''' GetStartNummernZeitueberschreitung, not single numbers.
    ''' </summary>
    Public Property Penalty_WeiblichNIZ() As String
        Get
            Return mp_Penalty_WeiblichNIZ
        End Get
        Set(ByVal value As String)
            mp_Penalty_WeiblichNIZ = value
        End Set
    End Property

    Public Property Penalty_WeiblichDQ() As String
        Get
            Return mp_Penalty_WeiblichDQ
        End Get
        Set(ByVal value As String)
            mp_Penalty_WeiblichDQ = value
        End Set
    End Property

    Public Property Penalty_WeiblichZeitueberschreitung() As String
        Get
            Return mp_Penalty_WeiblichZeitueberschreitung
        End Get
        Set(ByVal value As String)
            mp_Penalty_WeiblichZeitueberschreitung = value
        End Set
    End Property

    Public Property Penalty_MaennlichNIZ() As String
        Get
            Return mp_Penalty_MaennlichNIZ
        End Get
        Set(ByVal value As String)
            mp_Penalty_MaennlichNIZ = value
        End Set
    End Property

    Public Property Penalty_MaennlichDQ() As String
        Get
            Return mp_Penalty_MaennlichDQ
        End Get
        Set(ByVal value As String)
            mp_Penalty_MaennlichDQ = value
        End Set
    End Property

    Public Property Penalty_MaennlichZeitueberschreitung() As String
        Get
            Return mp_Penalty_MaennlichZeitueberschreitung
        End Get
        Set(ByVal value As String)
            mp_Penalty_MaennlichZeitueberschreitung = value
        End Set
    End Property

    'Methoden

    Public Sub PenaltyBerechnenUndEintragen(ByVal Durchgang As Integer)

        Dim myConn As OleDbConnection = New OleDbConnection
        Dim myCommand As OleDbCommand = New OleDbCommand
        Dim myReader As OleDbDataReader = Nothing
        Dim strSQL As String
        Dim Disziplin As Integer

        ' Bestzeit besten weiblichen Teilnehmer finden
        Disziplin = Hauptmenue.DSVAlpinDisziplinTyp
        myConn.ConnectionString = My.Settings.DralevikConnectionString
        myCommand.Connection = myConn
        myConn.Open()
        Try

            ' Ordering by netto ascending puts the fastest valid time (Ergcode 0) first. Only the
            ' first row read is used, so on equal times whichever row the database returns first
            ' wins.
            myCommand.CommandText = "SELECT TOP 1 tblTeilnehmer.Nachname, tblTeilnehmer.Vorname, tblTeilnehmer.sex, tblTeilnehmer.startnr, tblZeit.netto " & _
                "FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE tblTeilnehmer.sex = 'W' AND tblZeit.Durchgang = " & _
                Durchgang.ToString() & " AND tblZeit.Ergcode = 0 AND tblZeit.Disziplin = " & Disziplin & " ORDER BY tblZeit.netto"
            myReader = myCommand.ExecuteReader()
            ' If no woman has a row with Ergcode 0 in this run and discipline (a race for men
            ' only), names stay empty and start number, best time and limits stay 0.
            mp_Penalty_BestzeitWeiblichStnr = "0"
            If myReader.Read() Then
                mp_Penalty_BestzeitWeiblichNachname = CStr(myReader("Nachname"))
                mp_Penalty_BestzeitWeiblichVorname = CStr(myReader("Vorname"))
                mp_Penalty_BestzeitWeiblichStnr = CStr(myReader("startnr"))
                mp_Penalty_BestzeitWeiblichNetto = CDbl(myReader("netto"))
            End If
            ' Worked example: a best time of 50.0 gives Netto20 = 10.0 and Penalty = 60.0, the 120
            ' % mark against which GetStartNummernZeitueberschreitung later compares every valid
            ' time.
            mp_Penalty_BestzeitWeiblichNetto20 = (mp_Penalty_BestzeitWeiblichNetto * 0.2)
            mp_Penalty_BestzeitWeiblichPenalty = (mp_Penalty_BestzeitWeiblichNetto * 1.2)
            ' The reader must be closed before the same command and connection run the next query.
            myReader.Close()

            ' Bestzeit besten männlichen Teilnehmer finden
            myCommand.CommandText = "SELECT TOP 1 tblTeilnehmer.Nachname, tblTeilnehmer.Vorname, tblTeilnehmer.sex, tblTeilnehmer.startnr, tblZeit.netto " & _
                "FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE tblTeilnehmer.sex = 'M' AND tblZeit.Durchgang = " & _
                Durchgang.ToString() & " AND tblZeit.Ergcode = 0 AND tblZeit.Disziplin = " & Disziplin & " ORDER BY tblZeit.netto"
            ' This is the same query for men, with the same values 0 when no man qualifies.
            myReader = myCommand.ExecuteReader()
            mp_Penalty_BestzeitMaennlichStnr = "0"
            If myReader.Read() Then
                mp_Penalty_BestzeitMaennlichNachname = CStr(myReader("Nachname"))
                mp_Penalty_BestzeitMaennlichVorname = CStr(myReader("Vorname"))
                mp_Penalty_BestzeitMaennlichStnr = CStr(myReader("startnr"))
                mp_Penalty_BestzeitMaennlichNetto = CDbl(myReader("netto"))
            End If
            ' Same derivation for men: best 45.5 gives Netto20 9.1 and Penalty 54.6.
            mp_Penalty_BestzeitMaennlichNetto20 = (mp_Penalty_BestzeitMaennlichNetto * 0.2)
            mp_Penalty_BestzeitMaennlichPenalty = (mp_Penalty_BestzeitMaennlichNetto * 1.2)
            myReader.Close()

            ' StartNummern mit Ergcode besetzt, nicht in der Wertung
            mp_Penalty_WeiblichNIZ = GetStartNummernNachErgcode(Durchgang, 2, "W")
            mp_Penalty_WeiblichDQ = GetStartNummernNachErgcode(Durchgang, 3, "W")
            mp_Penalty_WeiblichZeitueberschreitung = GetStartNummernZeitueberschreitung(Durchgang, "W")
            mp_Penalty_MaennlichNIZ = GetStartNummernNachErgcode(Durchgang, 2, "M")
            mp_Penalty_MaennlichDQ = GetStartNummernNachErgcode(Durchgang, 3, "M")
            mp_Penalty_MaennlichZeitueberschreitung = GetStartNummernZeitueberschreitung(Durchgang, "M")

            ' Daten in DSVAlpin Bewerbsdaten tabelle akutalisieren
            strSQL = "UPDATE DSVAlpinBewerbsdaten SET " & _
                "Penalty_Durchgang = " & Durchgang & ", " & _
                "Penalty_BestzeitWeiblichNachname = ?, " & _
                "Penalty_BestzeitWeiblichVorname = ?, " & _
                "Penalty_BestzeitWeiblichStnr = " & mp_Penalty_BestzeitWeiblichStnr & ", " & _
                "Penalty_BestzeitWeiblichNetto = " & Replace(mp_Penalty_BestzeitWeiblichNetto.ToString(), ",", ".") & ", " & _
                "Penalty_BestzeitWeiblichNetto20 = " & Replace(mp_Penalty_BestzeitWeiblichNetto20.ToString(), ",", ".") & ", " & _
                "Penalty_BestzeitWeiblichPenalty = " & Replace(mp_Penalty_BestzeitWeiblichPenalty.ToString(), ",", ".") & ", " & _
                "Penalty_BestzeitMaennlichNachname = ?, " & _
                "Penalty_BestzeitMaennlichVorname = ?, " & _
                "Penalty_BestzeitMaennlichStnr = " & mp_Penalty_BestzeitMaennlichStnr & ", " & _
                "Penalty_BestzeitMaennlichNetto = " & Replace(mp_Penalty_BestzeitMaennlichNetto.ToString(), ",", ".") & ", " & _
                "Penalty_BestzeitMaennlichNetto20 = " & Replace(mp_Penalty_BestzeitMaennlichNetto20.ToString(), ",", ".") & ", " & _
                "Penalty_BestzeitMaennlichPenalty = " & Replace(mp_Penalty_BestzeitMaennlichPenalty.ToString(), ",", ".") & ", " & _
                "Penalty_WeiblichNIZ = ?, " & _
                "Penalty_WeiblichDQ = ?, " & _
                "Penalty_WeiblichZeitueberschreitung = ?, " & _
                "Penalty_MaennlichNIZ = ?, " & _
                "Penalty_MaennlichDQ = ?, " & _
                "Penalty_MaennlichZeitueberschreitung = ? " & _
                "WHERE RennNr = ?"
            ' A new command is built, so the earlier query text does not carry over. OleDb matches
            ' ? placeholders by position, not by name, so the AddWithValue calls below must follow
            ' the exact order of the ? marks in strSQL.
            myCommand = New OleDbCommand(strSQL, myConn)
            ' If(x, String.Empty) stores an empty string instead of a null. This matters for the
            ' name fields, which are never assigned when no participant of that sex qualified.
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_BestzeitWeiblichNachname, String.Empty))
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_BestzeitWeiblichVorname, String.Empty))
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_BestzeitMaennlichNachname, String.Empty))
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_BestzeitMaennlichVorname, String.Empty))
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_WeiblichNIZ, String.Empty))
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_WeiblichDQ, String.Empty))
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_WeiblichZeitueberschreitung, String.Empty))
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_MaennlichNIZ, String.Empty))
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_MaennlichDQ, String.Empty))
            myCommand.Parameters.AddWithValue("?", If(mp_Penalty_MaennlichZeitueberschreitung, String.Empty))
            ' The row is chosen where RennNr equals Hauptmenue.DSVAlpinDisziplinBewerbsnummer, the key
            ' the import writes.
            myCommand.Parameters.AddWithValue("?", If(Hauptmenue.DSVAlpinDisziplinBewerbsnummer, String.Empty))
            ' Only the row whose RennNr matches is changed. If no such row exists, the UPDATE
            ' affects nothing and no error is raised.
            myCommand.ExecuteNonQuery()

        Finally
            ' Runs even when a query throws, so the connection is not left open. Closing a reader
            ' that was already closed in the Try block has no further effect.
            If myReader IsNot Nothing Then myReader.Close()
            myConn.Close()
            If Not (myConn Is Nothing) Then
                myConn.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Returns the start numbers of one sex in the given run and current discipline whose time row
    ''' carries the given Ergcode, sorted by start number and joined with ", ".
    ''' </summary>
    Private Function GetStartNummernNachErgcode(ByVal Durchgang As Integer, ByVal Ergcode As Integer, ByVal Geschlecht As String) As String

        Dim retSNFData As String
        Dim myConn As OleDbConnection = New OleDbConnection
        Dim myCommand As OleDbCommand = New OleDbCommand
        Dim myReader As OleDbDataReader
        Dim i As Integer
        Dim Disziplin As Integer

        ' Startnummer von Teilnehmern mit Ergcode besetzt, nicht in der Wertung

        i = 0
        Disziplin = Hauptmenue.DSVAlpinDisziplinTyp
        myConn.ConnectionString = My.Settings.DralevikConnectionString
        myCommand.Connection = myConn
        myConn.Open()
        ' Geschlecht is spliced into a quoted literal, so callers pass exactly "W" or "M" as
        ' stored in tblTeilnehmer.sex.
        myCommand.CommandText = "SELECT tblTeilnehmer.startnr " & _
            "FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE " & _
            "tblZeit.Durchgang = " & Durchgang.ToString() & _
            " AND tblZeit.Ergcode = " & Ergcode & " AND tblZeit.Disziplin = " & _
            Disziplin & " AND tblTeilnehmer.sex = '" & Geschlecht & "' ORDER BY tblTeilnehmer.startnr"
        myReader = myCommand.ExecuteReader()
        retSNFData = String.Empty
        While myReader.Read
            i = i + 1
            ' Every start number is followed by ", ". Rows 3, 7 and 12 build "3, 7, 12, ".
            retSNFData = retSNFData & myReader("startnr").ToString & ", "
        End While
        ' Left then drops the last two characters, giving "3, 7, 12". The count guard skips this
        ' for an empty result, where Len - 2 would be -2 and Left would throw.
        If i > 0 Then
            retSNFData = Left(retSNFData, Len(retSNFData) - 2)
        End If
        myReader.Close()
        myConn.Close()
        If Not (myConn Is Nothing) Then
            myConn.Dispose()
        End If
        Return retSNFData

    End Function

    ''' <summary>
    ''' Returns, sorted and joined with ", ", the start numbers of one sex whose valid net time in
    ''' this run and discipline is greater than that sex's Penalty limit. Each of these participants
    ''' is also passed on to DSVAlpin.MarkiereZeitueberschreitung. The limit is read from this
    ''' object's fields, so PenaltyBerechnenUndEintragen must have set it earlier on the same
    ''' instance.
    ''' </summary>
    Private Function GetStartNummernZeitueberschreitung(ByVal Durchgang As Integer, ByVal Geschlecht As String) As String

        Dim retSNFData As String
        Dim myConn As OleDbConnection = New OleDbConnection
        Dim myCommand As OleDbCommand = New OleDbCommand
        Dim myReader As OleDbDataReader
        Dim Disziplin As Integer
        Dim i As Integer
        Dim objDSVAlpin As DSVAlpin = New DSVAlpin

        ' Startnummer von Teilnehmern mit Zeitüberschreitung
        i = 0
        Disziplin = Hauptmenue.DSVAlpinDisziplinTyp
        myConn.ConnectionString = My.Settings.DralevikConnectionString
        myCommand.Connection = myConn
        myConn.Open()
        ' Only "W" and "M" set a query text, and each uses the matching sex's limit. Any other
        ' value leaves CommandText empty.
        If (Geschlecht = "W") Then
            myCommand.CommandText = "SELECT tblTeilnehmer.id, tblTeilnehmer.startnr " & _
                    "FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE " & _
                    "tblZeit.Durchgang = " & Durchgang.ToString() & " AND tblZeit.Ergcode = 0 AND tblZeit.Disziplin = " & Disziplin & " AND tblTeilnehmer.sex = '" & _
                    Geschlecht & "' AND tblZeit.netto > " & Replace(mp_Penalty_BestzeitWeiblichPenalty, ",", ".") & _
                    " ORDER BY tblTeilnehmer.startnr"
        ElseIf (Geschlecht = "M") Then
            myCommand.CommandText = "SELECT tblTeilnehmer.id, tblTeilnehmer.startnr " & _
                    "FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE " & _
                    "tblZeit.Durchgang = " & Durchgang.ToString() & " AND tblZeit.Ergcode = 0 AND tblZeit.Disziplin = " & Disziplin & " AND tblTeilnehmer.sex = '" & _
                    Geschlecht & "' AND tblZeit.netto > " & Replace(mp_Penalty_BestzeitMaennlichPenalty, ",", ".") & _
                    " ORDER BY tblTeilnehmer.startnr"
        End If

        myReader = myCommand.ExecuteReader()
        retSNFData = String.Empty
        While myReader.Read
            i = i + 1
            retSNFData = retSNFData & myReader("startnr").ToString & ", "
            ' The participant's id and the run number are handed over for every listed row, while
            ' the reader is still open on this method's connection.
            objDSVAlpin.MarkiereZeitueberschreitung(CInt(myReader("id")), Durchgang)
        End While
        ' Same trailing ", " trimming as in GetStartNummernNachErgcode, guarded against the empty
        ' case.
        If i > 0 Then
            retSNFData = Left(retSNFData, Len(retSNFData) - 2)
        End If
        myReader.Close()
        myConn.Close()
        If Not (myConn Is Nothing) Then
            myConn.Dispose()
        End If
        objDSVAlpin = Nothing
        Return retSNFData

    End Function

    ''' <summary>
    ''' Removes every DSVAlpinPenaltyZUoderDQoderNIZ row for one RennNr, whatever its run or code. A
    ''' null RennNr is sent as an empty string.
    ''' </summary>
    Public Sub Delete_DSVAlpinPenaltyZUoderDQoderNIZ(ByVal RennNr As String)

        Dim myConn As OleDbConnection = New OleDbConnection
        Dim myCommand As OleDbCommand = New OleDbCommand
        Dim strSQL As String

        myConn.ConnectionString = My.Settings.DralevikConnectionString
        myCommand.Connection = myConn
        myConn.Open()
        strSQL = "DELETE FROM DSVAlpinPenaltyZUoderDQoderNIZ WHERE RennNr = ?"
        myCommand = New OleDbCommand(strSQL, myConn)
        myCommand.Parameters.AddWithValue("?", If(RennNr, String.Empty))
        myCommand.ExecuteNonQuery()
        myConn.Close()
        If Not (myConn Is Nothing) Then
            myConn.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Adds one row linking a start number, run and error code to RennNr. The three integers are
    ''' formatted into the SQL text; only RennNr goes through a parameter. No check for an existing
    ''' row is made, so repeated calls store duplicates.
    ''' </summary>
    Public Sub Insert_DSVAlpinPenaltyZUoderDQoderNIZ(ByVal RennNr As String, ByVal startnr As Integer, ByVal Durchgang As Integer, ByVal ergcode As Integer)

        Dim myConn As OleDbConnection = New OleDbConnection
        Dim myCommand As OleDbCommand = New OleDbCommand
        Dim strSQL As String

        myConn.ConnectionString = My.Settings.DralevikConnectionString
        myCommand.Connection = myConn
        myConn.Open()
        strSQL = "INSERT INTO DSVAlpinPenaltyZUoderDQoderNIZ (RennNr, startnr, durchgang, ergcode) VALUES (?, " & _
            startnr.ToString() & ", " & Durchgang.ToString() & ", " & ergcode.ToString() & ")"
        myCommand = New OleDbCommand(strSQL, myConn)
        myCommand.Parameters.AddWithValue("?", If(RennNr, String.Empty))
        myCommand.ExecuteNonQuery()
        myConn.Close()
        If Not (myConn Is Nothing) Then
            myConn.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Loads the values saved by PenaltyBerechnenUndEintragen for the discipline
    ''' Hauptmenue.DSVAlpinDisziplinBewerbsnummer. If no row exists, or any column holds NULL, the reads below
    ''' throw. Read's result is not checked, and CStr and CDbl do not accept DBNull.
    ''' </summary>
    Public Sub LadePenalty()

        Dim myConn As OleDbConnection = New OleDbConnection
        Dim myCommand As OleDbCommand = New OleDbCommand
        Dim myReader As OleDbDataReader = Nothing
        Dim strSQL As String

        myConn.ConnectionString = My.Settings.DralevikConnectionString
        myCommand.Connection = myConn
        myConn.Open()
        Try

            '### Select statement
            strSQL = "SELECT Penalty_Durchgang, Penalty_BestzeitWeiblichNachname, " & _
                "Penalty_BestzeitWeiblichVorname, Penalty_BestzeitWeiblichStnr, Penalty_BestzeitWeiblichNetto, " & _
                "Penalty_BestzeitWeiblichNetto20, Penalty_BestzeitWeiblichPenalty, Penalty_BestzeitMaennlichNachname, Penalty_BestzeitMaennlichVorname, " & _
                "Penalty_BestzeitMaennlichStnr, Penalty_BestzeitMaennlichNetto, Penalty_BestzeitMaennlichNetto20, Penalty_BestzeitMaennlichPenalty, " & _
                "Penalty_WeiblichNIZ, Penalty_WeiblichDQ, Penalty_WeiblichZeitueberschreitung, Penalty_MaennlichNIZ, Penalty_MaennlichDQ, " & _
                "Penalty_MaennlichZeitueberschreitung " & _
                "FROM DSVAlpinBewerbsdaten WHERE RennNr = ?"
            ' The key is the same Hauptmenue.DSVAlpinDisziplinBewerbsnummer used by the UPDATE in
            ' PenaltyBerechnenUndEintragen, so this reads back exactly that row.
            myCommand.CommandText = strSQL
            myCommand.Parameters.AddWithValue("?", If(Hauptmenue.DSVAlpinDisziplinBewerbsnummer, String.Empty))
            myReader = myCommand.ExecuteReader()

            '### Daten auflisten
            myReader.Read()

            ' Netto20 and Penalty are taken as stored rather than recomputed from Netto, so the
            ' loaded object reflects whatever the row holds. The start numbers come back as
            ' strings through CStr.
            mp_Penalty_Durchgang = CInt(myReader("Penalty_Durchgang"))
            mp_Penalty_BestzeitWeiblichNachname = CStr(myReader("Penalty_BestzeitWeiblichNachname"))
            mp_Penalty_BestzeitWeiblichVorname = CStr(myReader("Penalty_BestzeitWeiblichVorname"))
            mp_Penalty_BestzeitWeiblichStnr = CStr(myReader("Penalty_BestzeitWeiblichStnr"))
            mp_Penalty_BestzeitWeiblichNetto = CDbl(myReader("Penalty_BestzeitWeiblichNetto"))
            mp_Penalty_BestzeitWeiblichNetto20 = CDbl(myReader("Penalty_BestzeitWeiblichNetto20"))
            mp_Penalty_BestzeitWeiblichPenalty = CDbl(myReader("Penalty_BestzeitWeiblichPenalty"))
            mp_Penalty_WeiblichNIZ = CStr(myReader("Penalty_WeiblichNIZ"))
            mp_Penalty_WeiblichDQ = CStr(myReader("Penalty_WeiblichDQ"))
            mp_Penalty_WeiblichZeitueberschreitung = CStr(myReader("Penalty_WeiblichZeitueberschreitung"))

            mp_Penalty_BestzeitMaennlichNachname = CStr(myReader("Penalty_BestzeitMaennlichNachname"))
            mp_Penalty_BestzeitMaennlichVorname = CStr(myReader("Penalty_BestzeitMaennlichVorname"))
            mp_Penalty_BestzeitMaennlichStnr = CStr(myReader("Penalty_BestzeitMaennlichStnr"))
            mp_Penalty_BestzeitMaennlichNetto = CDbl(myReader("Penalty_BestzeitMaennlichNetto"))
            mp_Penalty_BestzeitMaennlichNetto20 = CDbl(myReader("Penalty_BestzeitMaennlichNetto20"))
            mp_Penalty_BestzeitMaennlichPenalty = CDbl(myReader("Penalty_BestzeitMaennlichPenalty"))
            mp_Penalty_MaennlichNIZ = CStr(myReader("Penalty_MaennlichNIZ"))
            mp_Penalty_MaennlichDQ = CStr(myReader("Penalty_MaennlichDQ"))
            mp_Penalty_MaennlichZeitueberschreitung = CStr(myReader("Penalty_MaennlichZeitueberschreitung"))
        Finally
            ' Unlike the helpers, the reader and connection are released here even when a
            ' conversion above throws.
            If myReader IsNot Nothing Then myReader.Close()
            myConn.Close()
            myConn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Copies every time row with error code 2 or 3 in the given run into
    ''' DSVAlpinPenaltyZUoderDQoderNIZ under RennNr, one Insert call per row.
    ''' </summary>
    Public Sub FuelleDQorNIZ(ByVal RennNr As String, ByVal Durchgang As Integer, ByVal Penalty_BestzeitWeiblichPenalty As Double, ByVal Penalty_BestzeitMaennlichPenalty As Double)

        Dim Conn As OleDbConnection = New OleDbConnection
        Dim Command As OleDbCommand = New OleDbCommand
        Dim Reader As OleDbDataReader
        Dim strSQL As String
        Dim objPenalty As Penalty

        Conn.ConnectionString = My.Settings.DralevikConnectionString
        Command.Connection = Conn
        Conn.Open()

        ' Alle DQ's oder NIZ's finden
        strSQL = "SELECT tblTeilnehmer.startnr, tblZeit.ergcode " & _
            "FROM tblTeilnehmer INNER JOIN tblZeit ON tblZeit.teilnehmer = tblTeilnehmer.id WHERE " & _
            "(tblZeit.ergcode = 2 OR tblZeit.ergcode = 3) AND tblZeit.Durchgang =  " & Durchgang.ToString()
        Command.CommandText = strSQL
        Reader = Command.ExecuteReader()

        ' Alle DQ's oder NIZ's eintragen
        While Reader.Read
            ' Each row gets a fresh Penalty whose Insert opens and closes its own second
            ' connection while this reader stays open on the first one.
            objPenalty = New Penalty
            objPenalty.Insert_DSVAlpinPenaltyZUoderDQoderNIZ(RennNr, CInt(Reader("startnr")), Durchgang, CInt(Reader("ergcode")))
            objPenalty = Nothing
        End While
        ' Calling this again for the same RennNr and run inserts every entry again.
        ' Delete_DSVAlpinPenaltyZUoderDQoderNIZ removes all rows for that RennNr beforehand.
        Reader.Close()
        Conn.Close()

    End Sub

End Class
