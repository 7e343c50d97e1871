Partial Public Class Produzione
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProduzDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProduzRow)
        
        Public Event ProduzRowChanged As ProduzRowChangeEventHandler
        
        Public Event ProduzRowDeleting As ProduzRowChangeEventHandler
        
        Public Event ProduzRowDeleted As ProduzRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProduzRow(ByVal row As ProduzRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProduzRow( _
                    ByVal idriga As Long,  _
                    ByVal numord As String,  _
                    ByVal codart As String,  _
                    ByVal codcli As Integer,  _
                    ByVal compon As String,  _
                    ByVal numblo As Integer,  _
                    ByVal datmax As String,  _
                    ByVal datapr As String,  _
                    ByVal seq As Integer,  _
                    ByVal tempo As Integer,  _
                    ByVal qta As Single,  _
                    ByVal qtapro As Single,  _
                    ByVal legami As String,  _
                    ByVal prodot As String,  _
                    ByVal assegn As String,  _
                    ByVal fase As String,  _
                    ByVal rispro As String,  _
                    ByVal lavora As String,  _
                    ByVal rigord As Integer,  _
                    ByVal provar__1 As String,  _
                    ByVal provar__2 As String,  _
                    ByVal provar__3 As String,  _
                    ByVal provar__4 As String,  _
                    ByVal provar__5 As String,  _
                    ByVal rowid As Integer,  _
                    ByVal stato As String,  _
                    ByVal idoperatoreattivo As Integer,  _
                    ByVal ragsoc As String,  _
                    ByVal desart As String,  _
                    ByVal stato_riga As Integer,  _
                    ByVal idfile As Integer,  _
                    ByVal datpro As Date) As ProduzRow
            Dim rowProduzRow As ProduzRow = CType(Me.NewRow,ProduzRow)
            Dim columnValuesArray() As Object = New Object() {idriga, numord, codart, codcli, compon, numblo, datmax, datapr, seq, tempo, qta, qtapro, legami, prodot, assegn, fase, rispro, lavora, rigord, provar__1, provar__2, provar__3, provar__4, provar__5, rowid, stato, idoperatoreattivo, ragsoc, desart, stato_riga, idfile, datpro}
            rowProduzRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProduzRow)
            Return rowProduzRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidriga(ByVal idriga As Long) As ProduzRow
            Return CType(Me.Rows.Find(New Object() {idriga}),ProduzRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProduzDataTable = CType(MyBase.Clone,ProduzDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProduzDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidriga = MyBase.Columns("idriga")
            Me.columnnumord = MyBase.Columns("numord")
            Me.columncodart = MyBase.Columns("codart")
            Me.columncodcli = MyBase.Columns("codcli")
            Me.columncompon = MyBase.Columns("compon")
            Me.columnnumblo = MyBase.Columns("numblo")
            Me.columndatmax = MyBase.Columns("datmax")
            Me.columndatapr = MyBase.Columns("datapr")
            Me.columnseq = MyBase.Columns("seq")
            Me.columntempo = MyBase.Columns("tempo")
            Me.columnqta = MyBase.Columns("qta")
            Me.columnqtapro = MyBase.Columns("qtapro")
            Me.columnlegami = MyBase.Columns("legami")
            Me.columnprodot = MyBase.Columns("prodot")
            Me.columnassegn = MyBase.Columns("assegn")
            Me.columnfase = MyBase.Columns("fase")
            Me.columnrispro = MyBase.Columns("rispro")
            Me.columnlavora = MyBase.Columns("lavora")
            Me.columnrigord = MyBase.Columns("rigord")
            Me.columnprovar__1 = MyBase.Columns("provar__1")
            Me.columnprovar__2 = MyBase.Columns("provar__2")
            Me.columnprovar__3 = MyBase.Columns("provar__3")
            Me.columnprovar__4 = MyBase.Columns("provar__4")
            Me.columnprovar__5 = MyBase.Columns("provar__5")
            Me.columnrowid = MyBase.Columns("rowid")
            Me.columnstato = MyBase.Columns("stato")
            Me.columnidoperatoreattivo = MyBase.Columns("idoperatoreattivo")
            Me.columnragsoc = MyBase.Columns("ragsoc")
            Me.columndesart = MyBase.Columns("desart")
            Me.columnstato_riga = MyBase.Columns("stato_riga")
            Me.columnidfile = MyBase.Columns("idfile")
            Me.columndatpro = MyBase.Columns("datpro")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidriga = New Global.System.Data.DataColumn("idriga", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidriga)
            Me.columnnumord = New Global.System.Data.DataColumn("numord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumord)
            Me.columncodart = New Global.System.Data.DataColumn("codart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodart)
            Me.columncodcli = New Global.System.Data.DataColumn("codcli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodcli)
            Me.columncompon = New Global.System.Data.DataColumn("compon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompon)
            Me.columnnumblo = New Global.System.Data.DataColumn("numblo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumblo)
            Me.columndatmax = New Global.System.Data.DataColumn("datmax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatmax)
            Me.columndatapr = New Global.System.Data.DataColumn("datapr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatapr)
            Me.columnseq = New Global.System.Data.DataColumn("seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseq)
            Me.columntempo = New Global.System.Data.DataColumn("tempo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempo)
            Me.columnqta = New Global.System.Data.DataColumn("qta", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqta)
            Me.columnqtapro = New Global.System.Data.DataColumn("qtapro", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqtapro)
            Me.columnlegami = New Global.System.Data.DataColumn("legami", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlegami)
            Me.columnprodot = New Global.System.Data.DataColumn("prodot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprodot)
            Me.columnassegn = New Global.System.Data.DataColumn("assegn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassegn)
            Me.columnfase = New Global.System.Data.DataColumn("fase", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfase)
            Me.columnrispro = New Global.System.Data.DataColumn("rispro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrispro)
            Me.columnlavora = New Global.System.Data.DataColumn("lavora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlavora)
            Me.columnrigord = New Global.System.Data.DataColumn("rigord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrigord)
            Me.columnprovar__1 = New Global.System.Data.DataColumn("provar__1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovar__1)
            Me.columnprovar__2 = New Global.System.Data.DataColumn("provar__2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovar__2)
            Me.columnprovar__3 = New Global.System.Data.DataColumn("provar__3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovar__3)
            Me.columnprovar__4 = New Global.System.Data.DataColumn("provar__4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovar__4)
            Me.columnprovar__5 = New Global.System.Data.DataColumn("provar__5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprovar__5)
            Me.columnrowid = New Global.System.Data.DataColumn("rowid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrowid)
            Me.columnstato = New Global.System.Data.DataColumn("stato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstato)
            Me.columnidoperatoreattivo = New Global.System.Data.DataColumn("idoperatoreattivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidoperatoreattivo)
            Me.columnragsoc = New Global.System.Data.DataColumn("ragsoc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnragsoc)
            Me.columndesart = New Global.System.Data.DataColumn("desart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndesart)
            Me.columnstato_riga = New Global.System.Data.DataColumn("stato_riga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstato_riga)
            Me.columnidfile = New Global.System.Data.DataColumn("idfile", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfile)
            Me.columndatpro = New Global.System.Data.DataColumn("datpro", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatpro)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidriga}, true))
            Me.columnidriga.AllowDBNull = false
            Me.columnidriga.Unique = true
            Me.columnnumord.MaxLength = 30
            Me.columncodart.MaxLength = 30
            Me.columncompon.MaxLength = 30
            Me.columndatmax.MaxLength = 30
            Me.columndatapr.MaxLength = 30
            Me.columnlegami.MaxLength = 30
            Me.columnprodot.MaxLength = 30
            Me.columnassegn.MaxLength = 30
            Me.columnfase.MaxLength = 30
            Me.columnrispro.MaxLength = 30
            Me.columnlavora.MaxLength = 24
            Me.columnprovar__1.MaxLength = 30
            Me.columnprovar__2.MaxLength = 30
            Me.columnprovar__3.MaxLength = 30
            Me.columnprovar__4.MaxLength = 30
            Me.columnprovar__5.MaxLength = 30
            Me.columnstato.MaxLength = 30
            Me.columnragsoc.MaxLength = 254
            Me.columndesart.MaxLength = 254
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProduzRow() As ProduzRow
            Return CType(Me.NewRow,ProduzRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProduzRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProduzRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProduzRowChangedEvent) Is Nothing) Then
                RaiseEvent ProduzRowChanged(Me, New ProduzRowChangeEvent(CType(e.Row,ProduzRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProduzRowChangingEvent) Is Nothing) Then
                RaiseEvent ProduzRowChanging(Me, New ProduzRowChangeEvent(CType(e.Row,ProduzRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProduzRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProduzRowDeleted(Me, New ProduzRowChangeEvent(CType(e.Row,ProduzRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProduzRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProduzRowDeleting(Me, New ProduzRowChangeEvent(CType(e.Row,ProduzRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProduzRow(ByVal row As ProduzRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Produzione = New Produzione()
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
            attribute2.FixedValue = "ProduzDataTable"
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

        Private Sub ProduzDataTable_ProduzRowChanging(ByVal sender As System.Object, ByVal e As Timeline2.Produzione.ProduzRowChangeEvent) Handles Me.ProduzRowChanging

        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RapportiniSuIdRigaDataTable
        Inherits Global.System.Data.TypedTableBase(Of RapportiniSuIdRigaRow)
        
        Private columntempo As Global.System.Data.DataColumn
        
        Private columnidriga As Global.System.Data.DataColumn
        
        Private columntotqta As Global.System.Data.DataColumn
        
        Private columntotrapportini As Global.System.Data.DataColumn
        
        Private columnstato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RapportiniSuIdRiga"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntempo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idrigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidriga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totqtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotqta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totrapportiniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotrapportini
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RapportiniSuIdRigaRow
            Get
                Return CType(Me.Rows(index),RapportiniSuIdRigaRow)
            End Get
        End Property
        
        Public Event RapportiniSuIdRigaRowChanging As RapportiniSuIdRigaRowChangeEventHandler
        
        Public Event RapportiniSuIdRigaRowChanged As RapportiniSuIdRigaRowChangeEventHandler
        
        Public Event RapportiniSuIdRigaRowDeleting As RapportiniSuIdRigaRowChangeEventHandler
        
        Public Event RapportiniSuIdRigaRowDeleted As RapportiniSuIdRigaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRapportiniSuIdRigaRow(ByVal row As RapportiniSuIdRigaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRapportiniSuIdRigaRow(ByVal tempo As Integer, ByVal idriga As Integer, ByVal totqta As Integer, ByVal totrapportini As Integer, ByVal stato As Integer) As RapportiniSuIdRigaRow
            Dim rowRapportiniSuIdRigaRow As RapportiniSuIdRigaRow = CType(Me.NewRow,RapportiniSuIdRigaRow)
            Dim columnValuesArray() As Object = New Object() {tempo, idriga, totqta, totrapportini, stato}
            rowRapportiniSuIdRigaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRapportiniSuIdRigaRow)
            Return rowRapportiniSuIdRigaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RapportiniSuIdRigaDataTable = CType(MyBase.Clone,RapportiniSuIdRigaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RapportiniSuIdRigaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columntempo = MyBase.Columns("tempo")
            Me.columnidriga = MyBase.Columns("idriga")
            Me.columntotqta = MyBase.Columns("totqta")
            Me.columntotrapportini = MyBase.Columns("totrapportini")
            Me.columnstato = MyBase.Columns("stato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columntempo = New Global.System.Data.DataColumn("tempo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntempo)
            Me.columnidriga = New Global.System.Data.DataColumn("idriga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidriga)
            Me.columntotqta = New Global.System.Data.DataColumn("totqta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotqta)
            Me.columntotrapportini = New Global.System.Data.DataColumn("totrapportini", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotrapportini)
            Me.columnstato = New Global.System.Data.DataColumn("stato", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstato)
            Me.columnstato.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRapportiniSuIdRigaRow() As RapportiniSuIdRigaRow
            Return CType(Me.NewRow,RapportiniSuIdRigaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RapportiniSuIdRigaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RapportiniSuIdRigaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RapportiniSuIdRigaRowChangedEvent) Is Nothing) Then
                RaiseEvent RapportiniSuIdRigaRowChanged(Me, New RapportiniSuIdRigaRowChangeEvent(CType(e.Row,RapportiniSuIdRigaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RapportiniSuIdRigaRowChangingEvent) Is Nothing) Then
                RaiseEvent RapportiniSuIdRigaRowChanging(Me, New RapportiniSuIdRigaRowChangeEvent(CType(e.Row,RapportiniSuIdRigaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RapportiniSuIdRigaRowDeletedEvent) Is Nothing) Then
                RaiseEvent RapportiniSuIdRigaRowDeleted(Me, New RapportiniSuIdRigaRowChangeEvent(CType(e.Row,RapportiniSuIdRigaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RapportiniSuIdRigaRowDeletingEvent) Is Nothing) Then
                RaiseEvent RapportiniSuIdRigaRowDeleting(Me, New RapportiniSuIdRigaRowChangeEvent(CType(e.Row,RapportiniSuIdRigaRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
