Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Prüft die Signatur eines Bewerbes und den Zugriff
''' mit dem DSV-Alpin Zeitmessprogramm.
''' </summary>
Public Class Signatur
   ''' <summary>
   ''' Key text handed to Simple3Des before decryption; a stored signature only decrypts to readable
   ''' text if it was encrypted with this same key text, so changing it makes every existing
   ''' signature fail the check.
   ''' </summary>
   Private password As String = "YOUR_SIGNATURE_KEY"

   ''' <summary>
   ''' Result of the last SignaturTesten run; the setter is public, but SignaturTesten overwrites it
   ''' on every call.
   ''' </summary>
   Private mp_BewerbErlaubt As Boolean
   ''' <summary>
   ''' Signatur gültig?
   ''' </summary>
   ''' <value>Nicht erlaubt bei fehlender oder abgelaufener Signatur</value>
   ''' <returns>True: Signatur ist gültig</returns>
   Public Property BewerbErlaubt() As Boolean
      Get
         Return mp_BewerbErlaubt
      End Get
      Set(value As Boolean)
         mp_BewerbErlaubt = value
      End Set
   End Property

   ''' <summary>
   ''' Message of the last failed check; when several checks fail in one run, the message assigned
   ''' last is the one kept.
   ''' </summary>
   Private mp_Hinweis As String
   ''' <summary>
   ''' Hinweistext
   ''' </summary>
   ''' <value>Fehlertext bzw. Hinweis</value>
   ''' <returns>String, der angezeigt werden kann</returns>
   Public Property Hinweis() As String
      Get
         Return mp_Hinweis
      End Get
      Set(value As String)
         mp_Hinweis = value
      End Set
   End Property

   ''' <summary>
   ''' Filled only from the decrypted signature text, so it keeps its previous value whenever
   ''' SignaturTesten stops before decryption succeeds.
   ''' </summary>
   Private mp_Ausrichter As String
   ''' <summary>
   ''' Name des Ausrichters
   ''' </summary>
   ''' <value>Nur informativ. Kein interner Nutzen.</value>
   ''' <returns>String, der angezeigt werden kann</returns>
   ''' <remarks>
   ''' In der Signatur wird der Name des Ausrichters gespeichert.
   ''' </remarks>
   Public Property Ausrichter() As String
      Get
         Return mp_Ausrichter
      End Get
      Set(value As String)
         mp_Ausrichter = value
      End Set
   End Property

   ''' <summary>
   ''' Runs the checks in a fixed order and stops at the first failing stage: read race name and
   ''' season from the first row of tblBewerb, require both, require the signature column and a
   ''' non-empty value, decrypt it, then compare race number and season with the values inside the
   ''' signature. Results are reported only through BewerbErlaubt, Hinweis and Ausrichter; nothing
   ''' is returned, and every database and decryption exception is caught and traced.
   ''' </summary>
   Public Sub SignaturTesten()
      Dim cCon As New OleDb.OleDbConnection
      Dim cCom As New OleDb.OleDbCommand
      Dim cReader As OleDb.OleDbDataReader
      Dim sRennnr As String = String.Empty
      Dim iSaison As Integer
      Dim sSignatur As String = String.Empty
      Dim sPlain As String
      Dim sRennNrAusSignatur As String = String.Empty
      Dim iSaisonAusSignatur As Integer
      Dim DB As DB

      '### Neue Saison ab Mai
      If Month(Now()) >= 5 Then
         iSaison = Year(Now()) + 1
      Else
         iSaison = Year(Now())
      End If

      ' Starts as allowed; each later check can only set it to False, and each early Exit Sub
      ' tests this flag.
      mp_BewerbErlaubt = True

      '### Bewerbsdaten lesen
      cCon.ConnectionString = My.Settings("DSVAlpinConnectionString")
      cCom.Connection = cCon
      cCom.CommandText = _
         "SELECT bname, saison " & _
         "FROM tblBewerb"
      ' Only the first row of tblBewerb is read. If the table is empty, Read returns False and the
      ' following Item access throws, which the Catch turns into a refusal.
      Try
         cCon.Open()
         cReader = cCom.ExecuteReader
         cReader.Read()
         ' A DBNull value becomes String.Empty here and 0 for the season, so the checks below
         ' report the missing field with their own message instead of failing on a cast.
         sRennnr = IIf(IsDBNull(cReader.Item("bname")), String.Empty, cReader.Item("bname"))
         ' The data reader's name lookup falls back to a case-insensitive match, so "Saison" finds
         ' the selected column saison.
         iSaison = IIf(IsDBNull(cReader.Item("Saison")), 0, cReader.Item("Saison"))
         cReader.Close()
         cCon.Close()

      Catch dbError As Exception
         ' Errors go to the trace output and are also copied into Hinweis, so the user sees the
         ' cause.
         System.Diagnostics.Trace.TraceInformation(dbError.Message)
         System.Diagnostics.Trace.Flush()
         mp_BewerbErlaubt = False
         mp_Hinweis = "Fehler in den Bewerbsdaten. " & dbError.Message
      Finally
         If cCon IsNot Nothing Then
            cCon.Dispose()
         End If
      End Try
      If Not mp_BewerbErlaubt Then
         Exit Sub
      End If

      '### Name, Saison und Signaturfeld vorhanden?
      If sRennnr = String.Empty Then
         mp_BewerbErlaubt = False
         mp_Hinweis = "Fehlender Wert für das Feld 'bname' in tblBewerb."
      End If
      ' Both fields are tested before leaving; if both are missing, Hinweis holds the season
      ' message because it is assigned last.
      If iSaison = 0 Then
         mp_BewerbErlaubt = False
         mp_Hinweis = "Fehlender Wert für das Feld 'Saison' in tblBewerb."
      End If
      If Not mp_BewerbErlaubt Then
         Exit Sub
      End If

      DB = New DB
      ' When DB.DoesFieldExist returns False for the signature column, the outer Else below
      ' refuses the race with its own message.
      If DB.DoesFieldExist("tblBewerb", "DralevikSignatur", My.Settings("DSVAlpinConnectionString")) Then
         cCon.ConnectionString = My.Settings("DSVAlpinConnectionString")
         cCom.Connection = cCon
         cCom.CommandText =
            "SELECT DralevikSignatur " &
            "FROM tblBewerb"
         Try
            cCon.Open()
            cReader = cCom.ExecuteReader
            cReader.Read()
            ' Assigning a DBNull field to a String throws. The Catch below does not exit, so
            ' sSignatur stays empty and the Len test then replaces Hinweis with "Fehlende
            ' Signatur.".
            sSignatur = cReader.Item("DralevikSignatur")
            cReader.Close()
            cCon.Close()

         Catch dbError As Exception
            System.Diagnostics.Trace.TraceInformation(dbError.Message)
            System.Diagnostics.Trace.Flush()
            mp_BewerbErlaubt = False
            mp_Hinweis = "Fehler in der Signatur. " & dbError.Message
         Finally
            If cCon IsNot Nothing Then
               cCon.Dispose()
            End If
         End Try
         If Len(sSignatur) > 0 Then
            '### Auf Gültigkeit der Signatur prüfen
            Dim tdes As New Simple3Des(password)
            Try
               ' Invalid Base64, a wrong key or non-numeric season characters all throw inside
               ' this Try and end the check with the exception message.
               sPlain = tdes.DecryptData(sSignatur)
               ' The decrypted text is fixed-width: characters 1-10 hold the race number padded
               ' with spaces, 11-14 the season, the last 200 the organizer. For a 214-character
               ' text, "AB12345   " becomes "AB12345" and characters 15-214, right-trimmed, become
               ' Ausrichter.
               sRennNrAusSignatur = RTrim(Left(sPlain, 10))
               iSaisonAusSignatur = CInt(Mid(sPlain, 11, 4))
               mp_Ausrichter = RTrim(Right(sPlain, 200))
            Catch dbError As Exception
               System.Diagnostics.Trace.TraceInformation(dbError.Message)
               System.Diagnostics.Trace.Flush()
               mp_BewerbErlaubt = False
               mp_Hinweis = "Fehler in der Signatur. " & dbError.Message
            End Try
            If Not mp_BewerbErlaubt Then
               Exit Sub
            End If

            '### Sind die Daten aus den Bewerbsdaten identisch mit dem Opening-String?
            If sRennnr <> sRennNrAusSignatur Then
               mp_BewerbErlaubt = False
               mp_Hinweis = "Die Signatur wurde für ein Rennen mit der RennNr " & sRennNrAusSignatur & " erstellt. Öffnen nicht möglich!"
            End If
            ' If race number and season both differ, Hinweis reports the season because it is
            ' assigned last.
            If iSaison <> iSaisonAusSignatur Then
               mp_BewerbErlaubt = False
               mp_Hinweis = "Die Signatur wurde für ein Rennen der Saison " & iSaisonAusSignatur.ToString & " erstellt. Öffnen nicht möglich!"
            End If
         Else
            mp_BewerbErlaubt = False
            mp_Hinweis = "Fehlende Signatur."
         End If
      Else
         mp_BewerbErlaubt = False
         mp_Hinweis = "Bewerbe können nur mit gültiger Dralevik-Signatur geöffnet werden!"
      End If
      DB = Nothing
      If Not mp_BewerbErlaubt Then
         Exit Sub
      End If

      mp_Hinweis = "Signatur korrekt!"
      mp_Hinweis = String.Empty
   End Sub
End Class

''' <summary>
''' Wraps TripleDES with a key derived from a text: the constructor derives key and IV, EncryptData
''' turns UTF-16 text into Base64 ciphertext and DecryptData reverses it, so a string only
''' round-trips under the same key text.
''' </summary>
Public NotInheritable Class Simple3Des
   ''' <summary>
   ''' Shared by all instances and by the Shared EncryptData, so each constructor call replaces the
   ''' key and IV used everywhere; EncryptData uses whatever the most recent construction set.
   ''' </summary>
   Private Shared ReadOnly TripleDes As New TripleDESCryptoServiceProvider

   ''' <summary>
   ''' Hashes the UTF-16 bytes of key with SHA-1 (20 bytes) and resizes the result to length bytes:
   ''' 8 keeps the first 8 hash bytes, 24 keeps all 20 and appends 4 zero bytes, because ReDim
   ''' Preserve fills new elements with zeros.
   ''' </summary>
   Private Function TruncateHash(ByVal key As String,
   ByVal length As Integer) As Byte()

      Dim sha1 As New SHA1CryptoServiceProvider

      Dim keyBytes() As Byte =
          System.Text.Encoding.Unicode.GetBytes(key)
      Dim hash() As Byte = sha1.ComputeHash(keyBytes)

      ReDim Preserve hash(length - 1)
      Return hash
   End Function

   Sub New(ByVal key As String)
      ' KeySize is in bits; with the provider's default of 192 bits this asks for 24 bytes.
      TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
      ' The 64-bit block size gives an 8-byte IV, derived the same way from an empty key text, so
      ' every instance uses the same IV.
      TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
   End Sub

   ''' <summary>
   ''' Encrypts with the provider's default mode and PKCS7 padding. A 214-character text gives 428
   ''' bytes, padded to 432 (54 blocks of 8), which Base64 writes as 576 characters.
   ''' </summary>
   Public Shared Function EncryptData(
       ByVal plaintext As String) As String

      Dim plaintextBytes() As Byte =
          System.Text.Encoding.Unicode.GetBytes(plaintext)

      Dim ms As New System.IO.MemoryStream
      Dim encStream As New CryptoStream(ms,
          TripleDes.CreateEncryptor(),
          System.Security.Cryptography.CryptoStreamMode.Write)

      encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
      ' Writes the padded last block; without it ms would lack the final bytes and decryption
      ' would fail.
      encStream.FlushFinalBlock()

      Return Convert.ToBase64String(ms.ToArray)
   End Function

   Public Function DecryptData(
       ByVal encryptedtext As String) As String

      Dim encryptedBytes() As Byte =
          Convert.FromBase64String(encryptedtext)

      Dim ms As New System.IO.MemoryStream
      ' In Write mode the ciphertext is pushed through the decryptor and the plaintext collects in
      ' ms.
      Dim decStream As New CryptoStream(ms,
          TripleDes.CreateDecryptor(),
          System.Security.Cryptography.CryptoStreamMode.Write)

      decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
      ' Padding is removed here, so a wrong key or altered ciphertext can throw a
      ' CryptographicException at this call.
      decStream.FlushFinalBlock()
      ' Must match the UTF-16 encoding used in EncryptData, or the characters come back garbled.
      Return System.Text.Encoding.Unicode.GetString(ms.ToArray)
   End Function
End Class
