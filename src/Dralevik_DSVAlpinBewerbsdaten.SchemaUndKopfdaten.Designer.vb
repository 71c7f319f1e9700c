Option Strict Off
Option Explicit On

Partial Public Class Dralevik_DSVAlpinBewerbsdaten
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DSVAlpinBewerbsdatenDataTable
        Inherits Global.System.Data.TypedTableBase(Of DSVAlpinBewerbsdatenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DSVAlpinBewerbsdatenRowDeleting(Me, New DSVAlpinBewerbsdatenRowChangeEvent(CType(e.Row,DSVAlpinBewerbsdatenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDSVAlpinBewerbsdatenRow(ByVal row As DSVAlpinBewerbsdatenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Dralevik_DSVAlpinBewerbsdaten = New Dralevik_DSVAlpinBewerbsdaten()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DSVAlpinBewerbsdatenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DSVAlpinBewerbsdatenRow
        Inherits Global.System.Data.DataRow
        
        Private tableDSVAlpinBewerbsdaten As DSVAlpinBewerbsdatenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDSVAlpinBewerbsdaten = CType(Me.Table,DSVAlpinBewerbsdatenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RennNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.RennNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RennNr in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.RennNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saison() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.SaisonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Saison in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.SaisonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrganisatorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.OrganisatorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OrganisatorName in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.OrganisatorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrganisatorLSV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.OrganisatorLSVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OrganisatorLSV in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.OrganisatorLSVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Veranstaltung() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.VeranstaltungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Veranstaltung in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.VeranstaltungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Disziplin() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DisziplinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Disziplin in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DisziplinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SchiedsrichterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.SchiedsrichterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SchiedsrichterName in Tabelle DSVAlpinBewerbsdaten ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.SchiedsrichterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SchiedsrichterVereinVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.SchiedsrichterVereinVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SchiedsrichterVereinVerband in Tabelle DSVAlpinBewerbsdaten"& _ 
                            " ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.SchiedsrichterVereinVerbandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RennleiterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.RennleiterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RennleiterName in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.RennleiterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RennleiterVereinVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.RennleiterVereinVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RennleiterVereinVerband in Tabelle DSVAlpinBewerbsdaten ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.RennleiterVereinVerbandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrainervertreterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.TrainervertreterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TrainervertreterName in Tabelle DSVAlpinBewerbsdaten ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.TrainervertreterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TrainervertreterVereinVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.TrainervertreterVereinVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TrainervertreterVereinVerband in Tabelle DSVAlpinBewerbsdate"& _ 
                            "n ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.TrainervertreterVereinVerbandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDVKampfrichterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.EDVKampfrichterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte EDVKampfrichterName in Tabelle DSVAlpinBewerbsdaten ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.EDVKampfrichterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EDVKampfrichterVereinVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.EDVKampfrichterVereinVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte EDVKampfrichterVereinVerband in Tabelle DSVAlpinBewerbsdaten "& _ 
                            "ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.EDVKampfrichterVereinVerbandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartrichterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.StartrichterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StartrichterName in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.StartrichterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StartrichterVereinVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.StartrichterVereinVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StartrichterVereinVerband in Tabelle DSVAlpinBewerbsdaten ist "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.StartrichterVereinVerbandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZielrichterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.ZielrichterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ZielrichterName in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.ZielrichterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZielrichterVereinVerband() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.ZielrichterVereinVerbandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ZielrichterVereinVerband in Tabelle DSVAlpinBewerbsdaten ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.ZielrichterVereinVerbandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Auslosung() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.AuslosungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Auslosung in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.AuslosungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RennstreckeName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.RennstreckeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RennstreckeName in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.RennstreckeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MedizinischerLeiter() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.MedizinischerLeiterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MedizinischerLeiter in Tabelle DSVAlpinBewerbsdaten ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.MedizinischerLeiterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Siegerehrung() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.SiegerehrungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Siegerehrung in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.SiegerehrungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Torrichter() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.TorrichterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Torrichter in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.TorrichterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrganisationsleiterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.OrganisationsleiterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OrganisationsleiterName in Tabelle DSVAlpinBewerbsdaten ist D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.OrganisationsleiterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DSVPunkteberechnung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.DSVPunkteberechnungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DSVPunkteberechnung in Tabelle DSVAlpinBewerbsdaten ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.DSVPunkteberechnungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zeitmessgeraet() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.ZeitmessgeraetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zeitmessgeraet in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.ZeitmessgeraetColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
