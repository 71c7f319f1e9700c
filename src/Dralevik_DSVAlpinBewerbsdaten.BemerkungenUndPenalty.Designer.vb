Option Strict Off
Option Explicit On

Partial Public Class Dralevik_DSVAlpinBewerbsdaten
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSVAlpinBewerbsdatenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BemerkungKurssetzer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.BemerkungKurssetzerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BemerkungKurssetzer in Tabelle DSVAlpinBewerbsdaten ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.BemerkungKurssetzerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BemerkungStreckenlaenge() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.BemerkungStreckenlaengeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BemerkungStreckenlaenge in Tabelle DSVAlpinBewerbsdaten is"& _ 
                            "t DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.BemerkungStreckenlaengeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BemerkungHoehendifferenz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.BemerkungHoehendifferenzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BemerkungHoehendifferenz in Tabelle DSVAlpinBewerbsdaten i"& _ 
                            "st DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.BemerkungHoehendifferenzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BemerkungAnzahlToreUndRichtungsaenderungen() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.BemerkungAnzahlToreUndRichtungsaenderungenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BemerkungAnzahlToreUndRichtungsaenderungen in Tabelle DSVA"& _ 
                            "lpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.BemerkungAnzahlToreUndRichtungsaenderungenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BemerkungBestzeit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.BemerkungBestzeitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BemerkungBestzeit in Tabelle DSVAlpinBewerbsdaten ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.BemerkungBestzeitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpezielleGefahren() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.SpezielleGefahrenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SpezielleGefahren in Tabelle DSVAlpinBewerbsdaten ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.SpezielleGefahrenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VerwendeteStangenUndFlaggen() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.VerwendeteStangenUndFlaggenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VerwendeteStangenUndFlaggen in Tabelle DSVAlpinBewerbsdate"& _ 
                            "n ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.VerwendeteStangenUndFlaggenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StreckenverbesserungDurchJury() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.StreckenverbesserungDurchJuryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StreckenverbesserungDurchJury in Tabelle DSVAlpinBewerbsda"& _ 
                            "ten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.StreckenverbesserungDurchJuryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RettungsdienstAusreichend() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.RettungsdienstAusreichendColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RettungsdienstAusreichend in Tabelle DSVAlpinBewerbsdaten "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.RettungsdienstAusreichendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unfaelle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.UnfaelleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Unfaelle in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.UnfaelleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WitterungUndSicht() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.WitterungUndSichtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte WitterungUndSicht in Tabelle DSVAlpinBewerbsdaten ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.WitterungUndSichtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proteste() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.ProtesteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Proteste in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.ProtesteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SanktionenGegenLaeufer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.SanktionenGegenLaeuferColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SanktionenGegenLaeufer in Tabelle DSVAlpinBewerbsdaten ist"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.SanktionenGegenLaeuferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnterstuetzungDerJury() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.UnterstuetzungDerJuryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte UnterstuetzungDerJury in Tabelle DSVAlpinBewerbsdaten ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.UnterstuetzungDerJuryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Bemerkung1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung1 in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Bemerkung1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Bemerkung2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung2 in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Bemerkung2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Bemerkung3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung3 in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Bemerkung3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AusstellerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.AusstellerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AusstellerName in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.AusstellerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AusstellerTelefon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.AusstellerTelefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AusstellerTelefon in Tabelle DSVAlpinBewerbsdaten ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.AusstellerTelefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AusstellerEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.AusstellerEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AusstellerEmail in Tabelle DSVAlpinBewerbsdaten ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.AusstellerEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitWeiblichStnr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichStnrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitWeiblichStnr in Tabelle DSVAlpinBewerbsdate"& _ 
                            "n ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichStnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitWeiblichNachname() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichNachnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitWeiblichNachname in Tabelle DSVAlpinBewerbs"& _ 
                            "daten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichNachnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitWeiblichVorname() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichVornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitWeiblichVorname in Tabelle DSVAlpinBewerbs"& _ 
                            "daten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichVornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitWeiblichNetto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichNettoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitWeiblichNetto in Tabelle DSVAlpinBewerbsdat"& _ 
                            "en ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitWeiblichNetto20() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichNetto20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitWeiblichNetto20 in Tabelle DSVAlpinBewerbsd"& _ 
                            "aten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichNetto20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitWeiblichPenalty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichPenaltyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitWeiblichPenalty in Tabelle DSVAlpinBewerbsd"& _ 
                            "aten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitWeiblichPenaltyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitMaennlichStnr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichStnrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitMaennlichStnr in Tabelle DSVAlpinBewerbsda"& _ 
                            "ten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichStnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitMaennlichNachname() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichNachnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitMaennlichNachname in Tabelle DSVAlpinBewerbs"& _ 
                            "daten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichNachnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitMaennlichVorname() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichVornameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitMaennlichVorname in Tabelle DSVAlpinBewerbs"& _ 
                            "daten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichVornameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitMaennlichNetto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichNettoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitMaennlichNetto in Tabelle DSVAlpinBewerbsda"& _ 
                            "ten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitMaennlichNetto20() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichNetto20Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitMaennlichNetto20 in Tabelle DSVAlpinBewerbs"& _ 
                            "daten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichNetto20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_BestzeitMaennlichPenalty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichPenaltyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_BestzeitMaennlichPenalty in Tabelle DSVAlpinBewerbs"& _ 
                            "daten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_BestzeitMaennlichPenaltyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
