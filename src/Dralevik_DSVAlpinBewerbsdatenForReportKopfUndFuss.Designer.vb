Option Strict Off
Option Explicit On

'''<summary>
'''Kopf- und Fußdaten eines Bewerbs (DSVAlpinBewerbsdaten) für die Penalty-Reports
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Public Class Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss
    Inherits Global.System.Data.DataSet

    Private tableDSVAlpinBewerbsdaten As DSVAlpinBewerbsdatenDataTable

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
    Public ReadOnly Property DSVAlpinBewerbsdaten() As DSVAlpinBewerbsdatenDataTable
        Get
            Return Me.tableDSVAlpinBewerbsdaten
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
        Me.DataSetName = "Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Dralevik_DSVAlpinBewerbsdatenForReportKopfUndFuss.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDSVAlpinBewerbsdaten = New DSVAlpinBewerbsdatenDataTable()
        MyBase.Tables.Add(Me.tableDSVAlpinBewerbsdaten)
    End Sub

    '''<summary>
    '''Tabelle DSVAlpinBewerbsdaten (Spalten wie in Dralevik.mdb)
    '''</summary>
    Public Class DSVAlpinBewerbsdatenDataTable
        Inherits Global.System.Data.DataTable

        Private columnRennNr As Global.System.Data.DataColumn

        Private columnSaison As Global.System.Data.DataColumn

        Private columnVeranstaltung As Global.System.Data.DataColumn

        Private columnDisziplin As Global.System.Data.DataColumn

        Private columnDatum As Global.System.Data.DataColumn

        Private columnOrganisatorName As Global.System.Data.DataColumn

        Private columnOrganisatorLSV As Global.System.Data.DataColumn

        Private columnPenalty_Durchgang As Global.System.Data.DataColumn

        Private columnPenalty_BestzeitWeiblichPenalty As Global.System.Data.DataColumn

        Private columnPenalty_BestzeitMaennlichPenalty As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DSVAlpinBewerbsdaten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRennNr = New Global.System.Data.DataColumn("RennNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRennNr)
            Me.columnSaison = New Global.System.Data.DataColumn("Saison", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaison)
            Me.columnVeranstaltung = New Global.System.Data.DataColumn("Veranstaltung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeranstaltung)
            Me.columnDisziplin = New Global.System.Data.DataColumn("Disziplin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisziplin)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnOrganisatorName = New Global.System.Data.DataColumn("OrganisatorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganisatorName)
            Me.columnOrganisatorLSV = New Global.System.Data.DataColumn("OrganisatorLSV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrganisatorLSV)
            Me.columnPenalty_Durchgang = New Global.System.Data.DataColumn("Penalty_Durchgang", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_Durchgang)
            Me.columnPenalty_BestzeitWeiblichPenalty = New Global.System.Data.DataColumn("Penalty_BestzeitWeiblichPenalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitWeiblichPenalty)
            Me.columnPenalty_BestzeitMaennlichPenalty = New Global.System.Data.DataColumn("Penalty_BestzeitMaennlichPenalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenalty_BestzeitMaennlichPenalty)
            Me.columnRennNr.MaxLength = 15
            Me.columnVeranstaltung.MaxLength = 160
            Me.columnDisziplin.MaxLength = 80
            Me.columnOrganisatorName.MaxLength = 80
            Me.columnOrganisatorLSV.MaxLength = 80
        End Sub

    End Class

End Class
