Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("Produzione"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class Produzione
    Inherits Global.System.Data.DataSet

    Private tableRapportino As RapportinoDataTable

    Private tableOperatore As OperatoreDataTable

    Private tableMacchine As MacchineDataTable

    Private tableTabelle As TabelleDataTable

    Private tableTerminaleLavorazioni As TerminaleLavorazioniDataTable

    Private tableManutenzione As ManutenzioneDataTable

    Private tableProduz As ProduzDataTable

    Private tableRapportiniSuIdRiga As RapportiniSuIdRigaDataTable

    Private tableAnomalia As AnomaliaDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Rapportino")) Is Nothing) Then
                MyBase.Tables.Add(New RapportinoDataTable(ds.Tables("Rapportino")))
            End If
            If (Not (ds.Tables("Operatore")) Is Nothing) Then
                MyBase.Tables.Add(New OperatoreDataTable(ds.Tables("Operatore")))
            End If
            If (Not (ds.Tables("Macchine")) Is Nothing) Then
                MyBase.Tables.Add(New MacchineDataTable(ds.Tables("Macchine")))
            End If
            If (Not (ds.Tables("Tabelle")) Is Nothing) Then
                MyBase.Tables.Add(New TabelleDataTable(ds.Tables("Tabelle")))
            End If
            If (Not (ds.Tables("TerminaleLavorazioni")) Is Nothing) Then
                MyBase.Tables.Add(New TerminaleLavorazioniDataTable(ds.Tables("TerminaleLavorazioni")))
            End If
            If (Not (ds.Tables("Manutenzione")) Is Nothing) Then
                MyBase.Tables.Add(New ManutenzioneDataTable(ds.Tables("Manutenzione")))
            End If
            If (Not (ds.Tables("Produz")) Is Nothing) Then
                MyBase.Tables.Add(New ProduzDataTable(ds.Tables("Produz")))
            End If
            If (Not (ds.Tables("RapportiniSuIdRiga")) Is Nothing) Then
                MyBase.Tables.Add(New RapportiniSuIdRigaDataTable(ds.Tables("RapportiniSuIdRiga")))
            End If
            If (Not (ds.Tables("Anomalia")) Is Nothing) Then
                MyBase.Tables.Add(New AnomaliaDataTable(ds.Tables("Anomalia")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Rapportino() As RapportinoDataTable
        Get
            Return Me.tableRapportino
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Operatore() As OperatoreDataTable
        Get
            Return Me.tableOperatore
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Macchine() As MacchineDataTable
        Get
            Return Me.tableMacchine
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Tabelle() As TabelleDataTable
        Get
            Return Me.tableTabelle
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TerminaleLavorazioni() As TerminaleLavorazioniDataTable
        Get
            Return Me.tableTerminaleLavorazioni
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Manutenzione() As ManutenzioneDataTable
        Get
            Return Me.tableManutenzione
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Produz() As ProduzDataTable
        Get
            Return Me.tableProduz
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property RapportiniSuIdRiga() As RapportiniSuIdRigaDataTable
        Get
            Return Me.tableRapportiniSuIdRiga
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Anomalia() As AnomaliaDataTable
        Get
            Return Me.tableAnomalia
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Produzione = CType(MyBase.Clone, Produzione)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Rapportino")) Is Nothing) Then
                MyBase.Tables.Add(New RapportinoDataTable(ds.Tables("Rapportino")))
            End If
            If (Not (ds.Tables("Operatore")) Is Nothing) Then
                MyBase.Tables.Add(New OperatoreDataTable(ds.Tables("Operatore")))
            End If
            If (Not (ds.Tables("Macchine")) Is Nothing) Then
                MyBase.Tables.Add(New MacchineDataTable(ds.Tables("Macchine")))
            End If
            If (Not (ds.Tables("Tabelle")) Is Nothing) Then
                MyBase.Tables.Add(New TabelleDataTable(ds.Tables("Tabelle")))
            End If
            If (Not (ds.Tables("TerminaleLavorazioni")) Is Nothing) Then
                MyBase.Tables.Add(New TerminaleLavorazioniDataTable(ds.Tables("TerminaleLavorazioni")))
            End If
            If (Not (ds.Tables("Manutenzione")) Is Nothing) Then
                MyBase.Tables.Add(New ManutenzioneDataTable(ds.Tables("Manutenzione")))
            End If
            If (Not (ds.Tables("Produz")) Is Nothing) Then
                MyBase.Tables.Add(New ProduzDataTable(ds.Tables("Produz")))
            End If
            If (Not (ds.Tables("RapportiniSuIdRiga")) Is Nothing) Then
                MyBase.Tables.Add(New RapportiniSuIdRigaDataTable(ds.Tables("RapportiniSuIdRiga")))
            End If
            If (Not (ds.Tables("Anomalia")) Is Nothing) Then
                MyBase.Tables.Add(New AnomaliaDataTable(ds.Tables("Anomalia")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRapportino = CType(MyBase.Tables("Rapportino"), RapportinoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRapportino) Is Nothing) Then
                Me.tableRapportino.InitVars()
            End If
        End If
        Me.tableOperatore = CType(MyBase.Tables("Operatore"), OperatoreDataTable)
        If (initTable = True) Then
            If (Not (Me.tableOperatore) Is Nothing) Then
                Me.tableOperatore.InitVars()
            End If
        End If
        Me.tableMacchine = CType(MyBase.Tables("Macchine"), MacchineDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMacchine) Is Nothing) Then
                Me.tableMacchine.InitVars()
            End If
        End If
        Me.tableTabelle = CType(MyBase.Tables("Tabelle"), TabelleDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTabelle) Is Nothing) Then
                Me.tableTabelle.InitVars()
            End If
        End If
        Me.tableTerminaleLavorazioni = CType(MyBase.Tables("TerminaleLavorazioni"), TerminaleLavorazioniDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTerminaleLavorazioni) Is Nothing) Then
                Me.tableTerminaleLavorazioni.InitVars()
            End If
        End If
        Me.tableManutenzione = CType(MyBase.Tables("Manutenzione"), ManutenzioneDataTable)
        If (initTable = True) Then
            If (Not (Me.tableManutenzione) Is Nothing) Then
                Me.tableManutenzione.InitVars()
            End If
        End If
        Me.tableProduz = CType(MyBase.Tables("Produz"), ProduzDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProduz) Is Nothing) Then
                Me.tableProduz.InitVars()
            End If
        End If
        Me.tableRapportiniSuIdRiga = CType(MyBase.Tables("RapportiniSuIdRiga"), RapportiniSuIdRigaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRapportiniSuIdRiga) Is Nothing) Then
                Me.tableRapportiniSuIdRiga.InitVars()
            End If
        End If
        Me.tableAnomalia = CType(MyBase.Tables("Anomalia"), AnomaliaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableAnomalia) Is Nothing) Then
                Me.tableAnomalia.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "Produzione"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Produzione.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRapportino = New RapportinoDataTable()
        MyBase.Tables.Add(Me.tableRapportino)
        Me.tableOperatore = New OperatoreDataTable()
        MyBase.Tables.Add(Me.tableOperatore)
        Me.tableMacchine = New MacchineDataTable()
        MyBase.Tables.Add(Me.tableMacchine)
        Me.tableTabelle = New TabelleDataTable()
        MyBase.Tables.Add(Me.tableTabelle)
        Me.tableTerminaleLavorazioni = New TerminaleLavorazioniDataTable()
        MyBase.Tables.Add(Me.tableTerminaleLavorazioni)
        Me.tableManutenzione = New ManutenzioneDataTable()
        MyBase.Tables.Add(Me.tableManutenzione)
        Me.tableProduz = New ProduzDataTable()
        MyBase.Tables.Add(Me.tableProduz)
        Me.tableRapportiniSuIdRiga = New RapportiniSuIdRigaDataTable()
        MyBase.Tables.Add(Me.tableRapportiniSuIdRiga)
        Me.tableAnomalia = New AnomaliaDataTable()
        MyBase.Tables.Add(Me.tableAnomalia)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeRapportino() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeOperatore() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMacchine() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTabelle() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTerminaleLavorazioni() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeManutenzione() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProduz() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeRapportiniSuIdRiga() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeAnomalia() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Produzione = New Produzione()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class RapportinoDataTable
        Inherits Global.System.Data.TypedTableBase(Of RapportinoRow)

        Private columnidrapportino As Global.System.Data.DataColumn

        Private columnidriga As Global.System.Data.DataColumn

        Private columnidoperatore As Global.System.Data.DataColumn

        Private columnidmacchina As Global.System.Data.DataColumn

        Private columninizio As Global.System.Data.DataColumn

        Private columnfinedichiarata As Global.System.Data.DataColumn

        Private columnfinereale As Global.System.Data.DataColumn

        Private columnqta As Global.System.Data.DataColumn

        Private columntipo As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Rapportino"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idrapportinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidrapportino
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idrigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidriga
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idoperatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidoperatore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property idmacchinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidmacchina
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property inizioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninizio
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property finedichiarataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinedichiarata
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property finerealeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfinereale
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property qtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqta
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property tipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RapportinoRow
            Get
                Return CType(Me.Rows(index), RapportinoRow)
            End Get
        End Property

        Public Event RapportinoRowChanging As RapportinoRowChangeEventHandler

        Public Event RapportinoRowChanged As RapportinoRowChangeEventHandler

        Public Event RapportinoRowDeleting As RapportinoRowChangeEventHandler

        Public Event RapportinoRowDeleted As RapportinoRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddRapportinoRow(ByVal row As RapportinoRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddRapportinoRow(ByVal idrapportino As Integer, ByVal idriga As Integer, ByVal idoperatore As Integer, ByVal idmacchina As Integer, ByVal inizio As Date, ByVal finedichiarata As Date, ByVal finereale As Date, ByVal qta As Single, ByVal tipo As Integer) As RapportinoRow
            Dim rowRapportinoRow As RapportinoRow = CType(Me.NewRow, RapportinoRow)
            Dim columnValuesArray() As Object = New Object() {idrapportino, idriga, idoperatore, idmacchina, inizio, finedichiarata, finereale, qta, tipo}
            rowRapportinoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRapportinoRow)
            Return rowRapportinoRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByidrapportino(ByVal idrapportino As Integer) As RapportinoRow
            Return CType(Me.Rows.Find(New Object() {idrapportino}), RapportinoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RapportinoDataTable = CType(MyBase.Clone, RapportinoDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RapportinoDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnidrapportino = MyBase.Columns("idrapportino")
            Me.columnidriga = MyBase.Columns("idriga")
            Me.columnidoperatore = MyBase.Columns("idoperatore")
            Me.columnidmacchina = MyBase.Columns("idmacchina")
            Me.columninizio = MyBase.Columns("inizio")
            Me.columnfinedichiarata = MyBase.Columns("finedichiarata")
            Me.columnfinereale = MyBase.Columns("finereale")
            Me.columnqta = MyBase.Columns("qta")
            Me.columntipo = MyBase.Columns("tipo")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnidrapportino = New Global.System.Data.DataColumn("idrapportino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidrapportino)
            Me.columnidriga = New Global.System.Data.DataColumn("idriga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidriga)
            Me.columnidoperatore = New Global.System.Data.DataColumn("idoperatore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidoperatore)
            Me.columnidmacchina = New Global.System.Data.DataColumn("idmacchina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidmacchina)
            Me.columninizio = New Global.System.Data.DataColumn("inizio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninizio)
            Me.columnfinedichiarata = New Global.System.Data.DataColumn("finedichiarata", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfinedichiarata)
            Me.columnfinereale = New Global.System.Data.DataColumn("finereale", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfinereale)
            Me.columnqta = New Global.System.Data.DataColumn("qta", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta)
            Me.columntipo = New Global.System.Data.DataColumn("tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidrapportino}, True))
            Me.columnidrapportino.AllowDBNull = False
            Me.columnidrapportino.Unique = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewRapportinoRow() As RapportinoRow
            Return CType(Me.NewRow, RapportinoRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RapportinoRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RapportinoRow)
        End Function

    End Class

End Class
