Option Strict Off
Option Explicit On

Partial Public Class Dralevik_DSVAlpinBewerbsdaten
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DSVAlpinBewerbsdatenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kabelverbindung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.KabelverbindungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kabelverbindung in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.KabelverbindungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnzahlTeilnehmer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.AnzahlTeilnehmerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AnzahlTeilnehmer in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.AnzahlTeilnehmerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einschaltzeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.EinschaltzeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Einschaltzeit in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.EinschaltzeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Funkverbindung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.FunkverbindungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Funkverbindung in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.FunkverbindungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnzahlTeilnehmerNichtAmStart1DG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.AnzahlTeilnehmerNichtAmStart1DGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AnzahlTeilnehmerNichtAmStart1DG in Tabelle DSVAlpinBewerbsdat"& _ 
                            "en ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.AnzahlTeilnehmerNichtAmStart1DGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Synchronzeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.SynchronzeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Synchronzeit in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.SynchronzeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProblemeZeitmessung() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.ProblemeZeitmessungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ProblemeZeitmessung in Tabelle DSVAlpinBewerbsdaten ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.ProblemeZeitmessungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnzahlTeilnehmerGewertet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.AnzahlTeilnehmerGewertetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AnzahlTeilnehmerGewertet in Tabelle DSVAlpinBewerbsdaten ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.AnzahlTeilnehmerGewertetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RennstreckeOrt() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.RennstreckeOrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RennstreckeOrt in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.RennstreckeOrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Schneeverhaeltnisse() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.SchneeverhaeltnisseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Schneeverhaeltnisse in Tabelle DSVAlpinBewerbsdaten ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.SchneeverhaeltnisseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FISHomologiert() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.FISHomologiertColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FISHomologiert in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.FISHomologiertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.TemperaturStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TemperaturStart in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.TemperaturStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TemperaturZiel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.TemperaturZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TemperaturZiel in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.TemperaturZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1KurssetzerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1KurssetzerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1KurssetzerName in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1KurssetzerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1KurssetzerVereinVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1KurssetzerVereinVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1KurssetzerVereinVerband in Tabelle DSVAlpinBewerbsdaten ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1KurssetzerVereinVerbandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1Streckenlaenge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1StreckenlaengeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1Streckenlaenge in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1StreckenlaengeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1HMStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1HMStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1HMStart in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1HMStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1HMZiel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1HMZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1HMZiel in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1HMZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1Hoehendifferenz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1HoehendifferenzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1Hoehendifferenz in Tabelle DSVAlpinBewerbsdaten ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1HoehendifferenzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1AnzahlTore() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1AnzahlToreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1AnzahlTore in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1AnzahlToreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1AnzahlRichtungsaenderungen() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1AnzahlRichtungsaenderungenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1AnzahlRichtungsaenderungen in Tabelle DSVAlpinBewerbsdaten "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1AnzahlRichtungsaenderungenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1Bestzeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1BestzeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1Bestzeit in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1BestzeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG1Startzeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG1StartzeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG1Startzeit in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG1StartzeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2KurssetzerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2KurssetzerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2KurssetzerName in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2KurssetzerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2KurssetzerVereinVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2KurssetzerVereinVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2KurssetzerVereinVerband in Tabelle DSVAlpinBewerbsdaten ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2KurssetzerVereinVerbandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2Streckenlaenge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2StreckenlaengeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2Streckenlaenge in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2StreckenlaengeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2HMStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2HMStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2HMStart in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2HMStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2HMZiel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2HMZielColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2HMZiel in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2HMZielColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2Hoehendifferenz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2HoehendifferenzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2Hoehendifferenz in Tabelle DSVAlpinBewerbsdaten ist DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2HoehendifferenzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2AnzahlTore() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2AnzahlToreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2AnzahlTore in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2AnzahlToreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2AnzahlRichtungsaenderungen() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2AnzahlRichtungsaenderungenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2AnzahlRichtungsaenderungen in Tabelle DSVAlpinBewerbsdaten "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2AnzahlRichtungsaenderungenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2Bestzeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2BestzeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2Bestzeit in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2BestzeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DG2Startzeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DG2StartzeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DG2Startzeit in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DG2StartzeitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
