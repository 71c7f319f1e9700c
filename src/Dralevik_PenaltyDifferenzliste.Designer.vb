Option Strict Off
Option Explicit On

'''<summary>
'''Liste der NIZ/DQ (DSVAlpinPenaltyZUoderDQoderNIZ) mit Namen aus tblTeilnehmer für die Penalty-Differenzliste
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class Dralevik_PenaltyDifferenzliste
    Inherits Global.System.Data.DataSet

    Private tableDSVAlpinPenaltyDQorNIZ As DSVAlpinPenaltyDQorNIZDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property DSVAlpinPenaltyDQorNIZ() As DSVAlpinPenaltyDQorNIZDataTable
        Get
            Return Me.tableDSVAlpinPenaltyDQorNIZ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Dralevik_PenaltyDifferenzliste"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Dralevik_PenaltyDifferenzliste.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDSVAlpinPenaltyDQorNIZ = New DSVAlpinPenaltyDQorNIZDataTable()
        MyBase.Tables.Add(Me.tableDSVAlpinPenaltyDQorNIZ)
    End Sub

    '''<summary>
    '''Tabelle DSVAlpinPenaltyDQorNIZ (Spalten wie in Dralevik.mdb)
    '''</summary>
    Public Class DSVAlpinPenaltyDQorNIZDataTable
        Inherits Global.System.Data.DataTable

        Private columnRennNr As Global.System.Data.DataColumn

        Private columndurchgang As Global.System.Data.DataColumn

        Private columnstartnr As Global.System.Data.DataColumn

        Private columnergcode As Global.System.Data.DataColumn

        Private columnsex As Global.System.Data.DataColumn

        Private columnnachname As Global.System.Data.DataColumn

        Private columnvorname As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DSVAlpinPenaltyDQorNIZ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRennNr = New Global.System.Data.DataColumn("RennNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRennNr)
            Me.columndurchgang = New Global.System.Data.DataColumn("durchgang", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndurchgang)
            Me.columnstartnr = New Global.System.Data.DataColumn("startnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstartnr)
            Me.columnergcode = New Global.System.Data.DataColumn("ergcode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnergcode)
            Me.columnsex = New Global.System.Data.DataColumn("sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsex)
            Me.columnnachname = New Global.System.Data.DataColumn("nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnachname)
            Me.columnvorname = New Global.System.Data.DataColumn("vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvorname)
            Me.columnRennNr.MaxLength = 15
            Me.columnsex.MaxLength = 1
            Me.columnnachname.MaxLength = 80
            Me.columnvorname.MaxLength = 80
        End Sub

    End Class

End Class
