Partial Public Class Produzione
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProduzRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tempo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduz.tempoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tempo' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.tempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableProduz.qtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qta' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.qtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtapro() As Single
            Get
                Try 
                    Return CType(Me(Me.tableProduz.qtaproColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qtapro' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.qtaproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property legami() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.legamiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'legami' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.legamiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prodot() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.prodotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prodot' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.prodotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property assegn() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.assegnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'assegn' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.assegnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fase() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.faseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'fase' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.faseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rispro() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.risproColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'rispro' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.risproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lavora() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.lavoraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'lavora' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.lavoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rigord() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduz.rigordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'rigord' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.rigordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provar__1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.provar__1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'provar__1' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.provar__1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provar__2() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.provar__2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'provar__2' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.provar__2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provar__3() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.provar__3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'provar__3' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.provar__3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provar__4() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.provar__4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'provar__4' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.provar__4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property provar__5() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.provar__5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'provar__5' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.provar__5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rowid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduz.rowidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'rowid' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.rowidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stato() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.statoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.statoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idoperatoreattivo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduz.idoperatoreattivoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idoperatoreattivo' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.idoperatoreattivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ragsoc() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.ragsocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ragsoc' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.ragsocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desart() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.desartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'desart' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.desartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stato_riga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduz.stato_rigaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato_riga' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.stato_rigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idfile() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduz.idfileColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idfile' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.idfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datpro() As Date
            Get
                Try 
                    Return CType(Me(Me.tableProduz.datproColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'datpro' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.datproColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumordNull() As Boolean
            Return Me.IsNull(Me.tableProduz.numordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumordNull()
            Me(Me.tableProduz.numordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodartNull() As Boolean
            Return Me.IsNull(Me.tableProduz.codartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodartNull()
            Me(Me.tableProduz.codartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodcliNull() As Boolean
            Return Me.IsNull(Me.tableProduz.codcliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodcliNull()
            Me(Me.tableProduz.codcliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomponNull() As Boolean
            Return Me.IsNull(Me.tableProduz.componColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomponNull()
            Me(Me.tableProduz.componColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumbloNull() As Boolean
            Return Me.IsNull(Me.tableProduz.numbloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumbloNull()
            Me(Me.tableProduz.numbloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatmaxNull() As Boolean
            Return Me.IsNull(Me.tableProduz.datmaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatmaxNull()
            Me(Me.tableProduz.datmaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataprNull() As Boolean
            Return Me.IsNull(Me.tableProduz.dataprColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataprNull()
            Me(Me.tableProduz.dataprColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tableProduz.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseqNull()
            Me(Me.tableProduz.seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstempoNull() As Boolean
            Return Me.IsNull(Me.tableProduz.tempoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettempoNull()
            Me(Me.tableProduz.tempoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtaNull() As Boolean
            Return Me.IsNull(Me.tableProduz.qtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtaNull()
            Me(Me.tableProduz.qtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtaproNull() As Boolean
            Return Me.IsNull(Me.tableProduz.qtaproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtaproNull()
            Me(Me.tableProduz.qtaproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslegamiNull() As Boolean
            Return Me.IsNull(Me.tableProduz.legamiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlegamiNull()
            Me(Me.tableProduz.legamiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprodotNull() As Boolean
            Return Me.IsNull(Me.tableProduz.prodotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprodotNull()
            Me(Me.tableProduz.prodotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassegnNull() As Boolean
            Return Me.IsNull(Me.tableProduz.assegnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassegnNull()
            Me(Me.tableProduz.assegnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaseNull() As Boolean
            Return Me.IsNull(Me.tableProduz.faseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaseNull()
            Me(Me.tableProduz.faseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrisproNull() As Boolean
            Return Me.IsNull(Me.tableProduz.risproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrisproNull()
            Me(Me.tableProduz.risproColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslavoraNull() As Boolean
            Return Me.IsNull(Me.tableProduz.lavoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlavoraNull()
            Me(Me.tableProduz.lavoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrigordNull() As Boolean
            Return Me.IsNull(Me.tableProduz.rigordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrigordNull()
            Me(Me.tableProduz.rigordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprovar__1Null() As Boolean
            Return Me.IsNull(Me.tableProduz.provar__1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprovar__1Null()
            Me(Me.tableProduz.provar__1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprovar__2Null() As Boolean
            Return Me.IsNull(Me.tableProduz.provar__2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprovar__2Null()
            Me(Me.tableProduz.provar__2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprovar__3Null() As Boolean
            Return Me.IsNull(Me.tableProduz.provar__3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprovar__3Null()
            Me(Me.tableProduz.provar__3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprovar__4Null() As Boolean
            Return Me.IsNull(Me.tableProduz.provar__4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprovar__4Null()
            Me(Me.tableProduz.provar__4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprovar__5Null() As Boolean
            Return Me.IsNull(Me.tableProduz.provar__5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprovar__5Null()
            Me(Me.tableProduz.provar__5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrowidNull() As Boolean
            Return Me.IsNull(Me.tableProduz.rowidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrowidNull()
            Me(Me.tableProduz.rowidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatoNull() As Boolean
            Return Me.IsNull(Me.tableProduz.statoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatoNull()
            Me(Me.tableProduz.statoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidoperatoreattivoNull() As Boolean
            Return Me.IsNull(Me.tableProduz.idoperatoreattivoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidoperatoreattivoNull()
            Me(Me.tableProduz.idoperatoreattivoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsragsocNull() As Boolean
            Return Me.IsNull(Me.tableProduz.ragsocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetragsocNull()
            Me(Me.tableProduz.ragsocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdesartNull() As Boolean
            Return Me.IsNull(Me.tableProduz.desartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdesartNull()
            Me(Me.tableProduz.desartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstato_rigaNull() As Boolean
            Return Me.IsNull(Me.tableProduz.stato_rigaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstato_rigaNull()
            Me(Me.tableProduz.stato_rigaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidfileNull() As Boolean
            Return Me.IsNull(Me.tableProduz.idfileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidfileNull()
            Me(Me.tableProduz.idfileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatproNull() As Boolean
            Return Me.IsNull(Me.tableProduz.datproColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatproNull()
            Me(Me.tableProduz.datproColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RapportiniSuIdRigaRow
        Inherits Global.System.Data.DataRow
        
        Private tableRapportiniSuIdRiga As RapportiniSuIdRigaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRapportiniSuIdRiga = CType(Me.Table,RapportiniSuIdRigaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tempo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRapportiniSuIdRiga.tempoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tempo' nella tabella 'RapportiniSuIdRiga' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportiniSuIdRiga.tempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idriga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRapportiniSuIdRiga.idrigaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'idriga' nella tabella 'RapportiniSuIdRiga' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportiniSuIdRiga.idrigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totqta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRapportiniSuIdRiga.totqtaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'totqta' nella tabella 'RapportiniSuIdRiga' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportiniSuIdRiga.totqtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totrapportini() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRapportiniSuIdRiga.totrapportiniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'totrapportini' nella tabella 'RapportiniSuIdRiga' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRapportiniSuIdRiga.totrapportiniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stato() As Integer
            Get
                Return CType(Me(Me.tableRapportiniSuIdRiga.statoColumn),Integer)
            End Get
            Set
                Me(Me.tableRapportiniSuIdRiga.statoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
