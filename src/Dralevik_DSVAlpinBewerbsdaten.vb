Option Strict Off
Option Explicit On

'------------------------------------------------------------------------------------------------
' Typisiertes DataSet Dralevik_DSVAlpinBewerbsdaten: die Teile, die in den anderen
' Dralevik_DSVAlpinBewerbsdaten.*.Designer.vb fehlen (DataSet-Klasse mit Tabelle, Tabellen-Konstruktor,
' Spalten, Count/Item, Ereignisse, restliche Zeilen-Eigenschaften und RowChangeEvent).
'------------------------------------------------------------------------------------------------
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class Dralevik_DSVAlpinBewerbsdaten
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the one typed table this DataSet creates. InitClass assigns this field first and then
    ''' adds the same object to MyBase.Tables, so the DSVAlpinBewerbsdaten property and
    ''' Tables("DSVAlpinBewerbsdaten") return one instance.
    ''' </summary>
    Private tableDSVAlpinBewerbsdaten As DSVAlpinBewerbsdatenDataTable

    ''' <summary>
    ''' Backing value for the SchemaSerializationMode override. It starts at IncludeSchema, and
    ''' InitClass writes the same value again through the property, so a new instance always begins
    ''' with the schema included.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Constructor. InitClass runs between BeginInit and EndInit, so the DataSet treats naming, the
    ''' constraint setting and adding the table as one initialization batch. The
    ''' DSVAlpinBewerbsdaten property returns a usable table only after this sequence has run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit has to come before InitClass, and EndInit has to follow it. If the pair is
        ' split or reordered, setup is no longer bracketed as a single initialization.
        Me.BeginInit
        Me.InitClass
        ' EndInit closes the batch opened by BeginInit. From here on the table is part of Tables
        ' and EnforceConstraints is active for every later edit.
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Typed shortcut to the table built in InitClass, with no lookup by name. Through it callers
    ''' reach the column properties, Count, the typed Item indexer and the row events of
    ''' DSVAlpinBewerbsdatenDataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property DSVAlpinBewerbsdaten() As DSVAlpinBewerbsdatenDataTable
        Get
            Return Me.tableDSVAlpinBewerbsdaten
        End Get
    End Property

    ''' <summary>
    ''' The override only stores and returns the mode in _schemaSerializationMode. Any code that
    ''' reads SchemaSerializationMode on this DataSet, the base DataSet included, sees the value
    ''' held in that field and not a base-class value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' The setter accepts any enumeration value without a check, and the last assignment
            ' wins. InitClass itself calls this setter, so code added to it also runs during
            ' construction.
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Gives the DataSet its identity and creates its only table. The order matters: the table is
    ''' constructed and stored in tableDSVAlpinBewerbsdaten before it is added to MyBase.Tables, so
    ''' the typed field and the Tables collection refer to the same object from the start.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName identifies the DataSet, for example as the root element name when its
        ' contents are written as XML. Renaming it changes the shape of that XML.
        Me.DataSetName = "Dralevik_DSVAlpinBewerbsdaten"
        Me.Prefix = ""
        ' Namespace is the XML namespace applied to the schema and data this DataSet writes and
        ' reads. Changing it changes the documents it produces.
        Me.Namespace = "http://tempuri.org/Dralevik_DSVAlpinBewerbsdaten.xsd"
        ' With EnforceConstraints True, an edit that breaks a unique or foreign-key constraint
        ' throws instead of being kept. Bulk loads can switch it to False and back to True, but
        ' the switch back throws ConstraintException if violations remain.
        Me.EnforceConstraints = true
        ' The assignment goes through the overriding property, so _schemaSerializationMode ends up
        ' as IncludeSchema even if its field initializer changes.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Running the table's constructor sets TableName to DSVAlpinBewerbsdaten before the
        ' table's own InitClass runs. The table therefore already carries its name when it is
        ' added in the next step.
        Me.tableDSVAlpinBewerbsdaten = New DSVAlpinBewerbsdatenDataTable()
        ' Adding the table to MyBase.Tables attaches it to this DataSet. A DataTable can belong to
        ' only one DataSet, so this instance cannot be added to another DataSet unless it is
        ' removed here first.
        MyBase.Tables.Add(Me.tableDSVAlpinBewerbsdaten)
    End Sub

    ''' <summary>
    ''' Signature shared by the table's three row events. The sender is the object raising the
    ''' event, and e carries the affected typed row together with the DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DSVAlpinBewerbsdatenRowChangeEventHandler(ByVal sender As Object, ByVal e As DSVAlpinBewerbsdatenRowChangeEvent)

    Partial Public Class DSVAlpinBewerbsdatenDataTable

        ''' <summary>
        ''' Table constructor. TableName is assigned before BeginInit so that the name is already in
        ''' place while InitClass runs. The DataSet can then find this table under that name in its
        ''' Tables collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Tables("DSVAlpinBewerbsdaten") and the XML element written for each row both use
            ' this name. Renaming it breaks any lookup by string and changes the XML layout.
            Me.TableName = "DSVAlpinBewerbsdaten"
            ' BeginInit and EndInit bracket InitClass in the same way as the DataSet constructor
            ' does, so the table's setup counts as one initialization batch.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Each ...Column property returns a DataColumn object. Callers use it to index a row, as
        ''' in row(table.RennNrColumn), or read its ColumnName for Select and sort expressions.
        ''' Indexing by the object avoids a string lookup and the risk of a misspelled name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RennNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRennNr
            End Get
        End Property

        ''' <summary>
        ''' Column accessors return the stored DataColumn itself, not a copy. Changing one of its
        ''' properties, such as AllowDBNull or MaxLength, therefore changes the table's schema for
        ''' every caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaisonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaison
            End Get
        End Property

        ''' <summary>
        ''' OrganisatorName and OrganisatorLSV are two separate columns. Nothing in these accessors
        ''' ties one value to the other, so callers have to fill both themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrganisatorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganisatorName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrganisatorLSVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganisatorLSV
            End Get
        End Property

        ''' <summary>
        ''' Whatever DataType this column has, row(DatumColumn) returns Object, and it returns
        ''' DBNull.Value for an empty cell. Callers must test IsDBNull before converting the value
        ''' to a date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum
            End Get
        End Property

        ''' <summary>
        ''' Veranstaltung and Disziplin are exposed in the same way as every other column here: a
        ''' read-only reference with no conversion or validation added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VeranstaltungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVeranstaltung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisziplinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisziplin
            End Get
        End Property

        ''' <summary>
        ''' SchiedsrichterName begins six Name/VereinVerband pairs: Schiedsrichter, Rennleiter,
        ''' Trainervertreter, EDVKampfrichter, Startrichter and Zielrichter. Each pair is two
        ''' independent columns, so a name can be stored without its VereinVerband value, or the
        ''' reverse.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SchiedsrichterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchiedsrichterName
            End Get
        End Property

        ''' <summary>
        ''' Partner of SchiedsrichterNameColumn. Code that reads or writes one column of a pair
        ''' should normally handle the other one as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SchiedsrichterVereinVerbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchiedsrichterVereinVerband
            End Get
        End Property

        ''' <summary>
        ''' RennleiterName and RennleiterVereinVerband follow the same Name/VereinVerband pattern as
        ''' the Schiedsrichter pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RennleiterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRennleiterName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RennleiterVereinVerbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRennleiterVereinVerband
            End Get
        End Property

        ''' <summary>
        ''' TrainervertreterName and TrainervertreterVereinVerband form the third Name/VereinVerband
        ''' pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrainervertreterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrainervertreterName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrainervertreterVereinVerbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrainervertreterVereinVerband
            End Get
        End Property

        ''' <summary>
        ''' EDVKampfrichterName and EDVKampfrichterVereinVerband form the fourth Name/VereinVerband
        ''' pair. They are accessed in the same way as the other pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EDVKampfrichterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDVKampfrichterName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EDVKampfrichterVereinVerbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDVKampfrichterVereinVerband
            End Get
        End Property

        ''' <summary>
        ''' The Startrichter and Zielrichter pairs close the six Name/VereinVerband pairs. A loop
        ''' over the pairs has to include all twelve accessors from SchiedsrichterName to
        ''' ZielrichterVereinVerband.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartrichterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartrichterName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartrichterVereinVerbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartrichterVereinVerband
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZielrichterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZielrichterName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZielrichterVereinVerbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZielrichterVereinVerband
            End Get
        End Property

        ''' <summary>
        ''' Auslosung is exposed as a plain column. Any meaning of its stored values is left to the
        ''' code that fills and reads the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AuslosungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuslosung
            End Get
        End Property

        ''' <summary>
        ''' RennstreckeName and RennstreckeOrt are separate columns, with other columns lying
        ''' between their accessors. Code that handles the course should look up both of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RennstreckeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRennstreckeName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MedizinischerLeiterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedizinischerLeiter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiegerehrungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiegerehrung
            End Get
        End Property

        ''' <summary>
        ''' Torrichter is a single column, unlike the judge roles above that have a
        ''' Name/VereinVerband pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TorrichterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorrichter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrganisationsleiterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrganisationsleiterName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DSVPunkteberechnungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDSVPunkteberechnung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeitmessgeraetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeitmessgeraet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KabelverbindungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKabelverbindung
            End Get
        End Property

        ''' <summary>
        ''' The table exposes three separate count columns: AnzahlTeilnehmer,
        ''' AnzahlTeilnehmerNichtAmStart1DG and AnzahlTeilnehmerGewertet. The accessors do not
        ''' relate them to one another, so callers must keep them consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnzahlTeilnehmerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnzahlTeilnehmer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EinschaltzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinschaltzeit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FunkverbindungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunkverbindung
            End Get
        End Property

        ''' <summary>
        ''' The name ties this count to the first run (1DG). No matching column for the second run
        ''' is exposed here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnzahlTeilnehmerNichtAmStart1DGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnzahlTeilnehmerNichtAmStart1DG
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SynchronzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSynchronzeit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProblemeZeitmessungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProblemeZeitmessung
            End Get
        End Property

        ''' <summary>
        ''' AnzahlTeilnehmerGewertet is stored on its own. Nothing in this accessor derives it from
        ''' the row count of the table or from the other two count columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnzahlTeilnehmerGewertetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnzahlTeilnehmerGewertet
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RennstreckeOrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRennstreckeOrt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SchneeverhaeltnisseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSchneeverhaeltnisse
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FISHomologiertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFISHomologiert
            End Get
        End Property

        ''' <summary>
        ''' TemperaturStart and TemperaturZiel are two columns read and written independently. The
        ''' accessors apply no unit or range check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturStart
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturZiel
            End Get
        End Property

        ''' <summary>
        ''' DG1 properties form a set of ten columns: KurssetzerName, KurssetzerVereinVerband,
        ''' Streckenlaenge, HMStart, HMZiel, Hoehendifferenz, AnzahlTore,
        ''' AnzahlRichtungsaenderungen, Bestzeit and Startzeit. DG2 repeats the same ten names, so
        ''' code that handles one run usually needs the matching edit for the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1KurssetzerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1KurssetzerName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1KurssetzerVereinVerbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1KurssetzerVereinVerband
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1StreckenlaengeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1Streckenlaenge
            End Get
        End Property

        ''' <summary>
        ''' HMStart, HMZiel and Hoehendifferenz are three separate columns for DG1. Nothing in these
        ''' accessors computes one from the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1HMStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1HMStart
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1HMZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1HMZiel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1HoehendifferenzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1Hoehendifferenz
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1AnzahlToreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1AnzahlTore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1AnzahlRichtungsaenderungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1AnzahlRichtungsaenderungen
            End Get
        End Property

        ''' <summary>
        ''' DG1Bestzeit and DG1Startzeit end the DG1 set. DG2Bestzeit and DG2Startzeit are their
        ''' counterparts in the second set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1BestzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1Bestzeit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG1StartzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG1Startzeit
            End Get
        End Property

        ''' <summary>
        ''' Start of the DG2 set, which mirrors DG1 column for column. Adding a column to one set
        ''' without adding it to the other breaks the symmetry that loops over both runs may rely
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2KurssetzerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2KurssetzerName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2KurssetzerVereinVerbandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2KurssetzerVereinVerband
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2StreckenlaengeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2Streckenlaenge
            End Get
        End Property

        ''' <summary>
        ''' DG2HMStart, DG2HMZiel and DG2Hoehendifferenz correspond to the three DG1 height columns
        ''' and are just as independent of one another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2HMStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2HMStart
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2HMZielColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2HMZiel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2HoehendifferenzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2Hoehendifferenz
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2AnzahlToreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2AnzahlTore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2AnzahlRichtungsaenderungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2AnzahlRichtungsaenderungen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2BestzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2Bestzeit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DG2StartzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDG2Startzeit
            End Get
        End Property

        ''' <summary>
        ''' The Bemerkung... columns that follow hold remarks tied by name to Kurssetzer,
        ''' Streckenlaenge, Hoehendifferenz, AnzahlToreUndRichtungsaenderungen and Bestzeit. No DG1
        ''' or DG2 prefix marks them, so one value covers both runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BemerkungKurssetzerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkungKurssetzer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BemerkungStreckenlaengeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkungStreckenlaenge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BemerkungHoehendifferenzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkungHoehendifferenz
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BemerkungAnzahlToreUndRichtungsaenderungenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkungAnzahlToreUndRichtungsaenderungen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BemerkungBestzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkungBestzeit
            End Get
        End Property

        ''' <summary>
        ''' The columns from SpezielleGefahren to UnterstuetzungDerJury are single free-standing
        ''' columns with no Name/VereinVerband pairing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpezielleGefahrenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpezielleGefahren
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VerwendeteStangenUndFlaggenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerwendeteStangenUndFlaggen
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StreckenverbesserungDurchJuryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreckenverbesserungDurchJury
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RettungsdienstAusreichendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRettungsdienstAusreichend
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnfaelleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnfaelle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WitterungUndSichtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWitterungUndSicht
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProtesteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProteste
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SanktionenGegenLaeuferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanktionenGegenLaeufer
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UnterstuetzungDerJuryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnterstuetzungDerJury
            End Get
        End Property

        ''' <summary>
        ''' Bemerkung1, Bemerkung2 and Bemerkung3 are three numbered columns with no further
        ''' distinction in their accessors. Callers decide which one to fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Bemerkung1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Bemerkung2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Bemerkung3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung3
            End Get
        End Property

        ''' <summary>
        ''' AusstellerName, AusstellerTelefon and AusstellerEmail form a group of three related
        ''' columns. As with the other groups, the accessors apply no format check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AusstellerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAusstellerName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AusstellerTelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAusstellerTelefon
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AusstellerEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAusstellerEmail
            End Get
        End Property

        ''' <summary>
        ''' Penalty_BestzeitWeiblich begins a set of six columns: Stnr, Nachname, Vorname, Netto,
        ''' Netto20 and Penalty. Penalty_BestzeitMaennlich repeats the same six, so code that
        ''' handles one gender should address the matching column of the other set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitWeiblichStnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitWeiblichStnr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitWeiblichNachnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitWeiblichNachname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitWeiblichVornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitWeiblichVorname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitWeiblichNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitWeiblichNetto
            End Get
        End Property

        ''' <summary>
        ''' Netto and Netto20 are distinct columns. Reading or writing one through its accessor does
        ''' not touch the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitWeiblichNetto20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitWeiblichNetto20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitWeiblichPenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitWeiblichPenalty
            End Get
        End Property

        ''' <summary>
        ''' First column of the Maennlich set, parallel to Penalty_BestzeitWeiblichStnrColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitMaennlichStnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitMaennlichStnr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitMaennlichNachnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitMaennlichNachname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitMaennlichVornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitMaennlichVorname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitMaennlichNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitMaennlichNetto
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitMaennlichNetto20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitMaennlichNetto20
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_BestzeitMaennlichPenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_BestzeitMaennlichPenalty
            End Get
        End Property

        ''' <summary>
        ''' Penalty_NIZ, Penalty_DQ, Penalty_Zeitueberschreitung and Penalty_Durchgang are the
        ''' columns without a gender in their names. Below them come the Weiblich and Maennlich
        ''' versions of NIZ, DQ and Zeitueberschreitung. The row class exposes typed properties for
        ''' all ten.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_NIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_NIZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_DQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_DQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_ZeitueberschreitungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_Zeitueberschreitung
            End Get
        End Property

        ''' <summary>
        ''' Penalty_Durchgang has no Weiblich or Maennlich counterpart. It is also the one penalty
        ''' value the row class reads as Integer instead of String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_DurchgangColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_Durchgang
            End Get
        End Property

        ''' <summary>
        ''' The three Weiblich penalty columns mirror the three Maennlich columns that follow. Both
        ''' sets match the ungendered NIZ, DQ and Zeitueberschreitung columns name for name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_WeiblichNIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_WeiblichNIZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_WeiblichDQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_WeiblichDQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_WeiblichZeitueberschreitungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_WeiblichZeitueberschreitung
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_MaennlichNIZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_MaennlichNIZ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_MaennlichDQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_MaennlichDQ
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Penalty_MaennlichZeitueberschreitungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenalty_MaennlichZeitueberschreitung
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) hides Count from designers and property grids. Count equals Rows.Count,
        ''' so it is zero for an empty table, and it includes rows marked Deleted until
        ''' AcceptChanges removes them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) returns a typed row. The index is zero-based, and a value
        ''' outside 0 to Count-1 makes Rows(index) throw IndexOutOfRangeException. A row marked
        ''' Deleted is still returned, but reading its fields throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DSVAlpinBewerbsdatenRow
            Get
                ' CType throws InvalidCastException if the row at this index is not a
                ' DSVAlpinBewerbsdatenRow.
                Return CType(Me.Rows(index),DSVAlpinBewerbsdatenRow)
            End Get
        End Property

        ''' <summary>
        ''' Handlers receive a DSVAlpinBewerbsdatenRowChangeEvent with the typed row and its
        ''' DataRowAction, so no cast from DataRow is needed. The same holds for RowChanged and
        ''' RowDeleting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DSVAlpinBewerbsdatenRowChanging As DSVAlpinBewerbsdatenRowChangeEventHandler

        ''' <summary>
        ''' The RowChanged event uses the same delegate as RowChanging and RowDeleting. A single
        ''' handler method can therefore be attached to all three and tell them apart by e.Action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DSVAlpinBewerbsdatenRowChanged As DSVAlpinBewerbsdatenRowChangeEventHandler

        ''' <summary>
        ''' RowDeleting offers a typed handler for deletions. The row passed in e.Row is the one
        ''' being deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DSVAlpinBewerbsdatenRowDeleting As DSVAlpinBewerbsdatenRowChangeEventHandler

    End Class

    Partial Public Class DSVAlpinBewerbsdatenRow

        ''' <summary>
        ''' Getter reads the cell through the row indexer, using the column object of the owning
        ''' table held in the row's tableDSVAlpinBewerbsdaten field. An empty cell holds
        ''' DBNull.Value, and CType(DBNull.Value, String) throws InvalidCastException. That
        ''' exception is rethrown as StrongTypingException with the original as its inner exception.
        ''' Example: reading Penalty_NIZ from a row whose cell was never filled and has no default
        ''' value throws instead of returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_NIZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_NIZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_NIZ in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                ' Setter writes through the same indexer. The DataRow checks the value against the
                ' column's type and constraints and raises an exception if it cannot be stored, so
                ' a failed write never reaches this property's caller silently.
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_NIZColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Penalty_NIZ: String result, StrongTypingException when the cell holds
        ''' DBNull, and a plain write through the indexer in the setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_DQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_DQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_DQ in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_DQColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read and write pattern for Penalty_Zeitueberschreitung. It is kept as String, not
        ''' as a number or a time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_Zeitueberschreitung() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_ZeitueberschreitungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_Zeitueberschreitung in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_ZeitueberschreitungColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The only Integer-typed property here. The getter converts the stored object with CType.
        ''' Example: a cell holding 2 returns 2, and a cell holding DBNull.Value ends in
        ''' StrongTypingException, because an Integer cannot represent an empty cell. Callers must
        ''' test the cell for DBNull before reading it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_Durchgang() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_DurchgangColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_Durchgang in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                ' Every Integer fits the setter, so a value of 0 is stored as 0 and does not mark
                ' the cell as empty. Only writing DBNull.Value through the row indexer clears the
                ' cell.
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_DurchgangColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Weiblich and Maennlich penalty properties below copy the Penalty_NIZ pattern
        ''' exactly. A change to how one of them handles DBNull should be repeated for all of them
        ''' to keep their behaviour the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_WeiblichNIZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_WeiblichNIZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_WeiblichNIZ in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_WeiblichNIZColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String property for Penalty_WeiblichDQ, with the same DBNull rule as the other penalty
        ''' strings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_WeiblichDQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_WeiblichDQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_WeiblichDQ in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_WeiblichDQColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String property for Penalty_WeiblichZeitueberschreitung. Its error message names the
        ''' column, which helps to tell which empty cell failed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_WeiblichZeitueberschreitung() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_WeiblichZeitueberschreitungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_WeiblichZeitueberschreitung in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_WeiblichZeitueberschreitungColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First of the three Maennlich penalty properties. It mirrors Penalty_WeiblichNIZ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_MaennlichNIZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_MaennlichNIZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_MaennlichNIZ in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_MaennlichNIZColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading Penalty_MaennlichDQ from an empty cell throws StrongTypingException, just as the
        ''' Weiblich version does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_MaennlichDQ() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_MaennlichDQColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_MaennlichDQ in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_MaennlichDQColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the ten penalty properties. Like the others, it applies no default when the cell
        ''' is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Penalty_MaennlichZeitueberschreitung() As String
            Get
                Try 
                    Return CType(Me(Me.tableDSVAlpinBewerbsdaten.Penalty_MaennlichZeitueberschreitungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Penalty_MaennlichZeitueberschreitung in Tabelle DSVAlpinBewerbsdaten ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDSVAlpinBewerbsdaten.Penalty_MaennlichZeitueberschreitungColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class DSVAlpinBewerbsdatenRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row that raised the event. It is set once in the constructor and never changed, and
        ''' the constructor does not check it, so Nothing is stored as given.
        ''' </summary>
        Private eventRow As DSVAlpinBewerbsdatenRow

        ''' <summary>
        ''' The DataRowAction passed to the constructor, for example Add, Change or Delete. It tells
        ''' handlers that share one method which change caused the event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments without validation or copying, so e.Row is the live row object.
        ''' Changes a handler makes through it affect the table directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DSVAlpinBewerbsdatenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Read-only access to the stored row. Because it is the same object the table holds,
        ''' reading its typed properties follows the same DBNull rules as anywhere else.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As DSVAlpinBewerbsdatenRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Returns the DataRowAction exactly as it was passed in, so handlers can branch on it, for
        ''' example to tell an Add from a Change in a shared RowChanged handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
