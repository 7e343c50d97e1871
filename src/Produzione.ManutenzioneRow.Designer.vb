Partial Public Class Produzione
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OperatoreRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idoperatore() As Integer
            Get
                Return CType(Me(Me.tableOperatore.idoperatoreColumn),Integer)
            End Get
            Set
                Me(Me.tableOperatore.idoperatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperatore.nomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'nome' nella tabella 'Operatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperatore.nomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property password() As String
            Get
                Try 
                    Return CType(Me(Me.tableOperatore.passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'password' nella tabella 'Operatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperatore.passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property multilavoro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOperatore.multilavoroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'multilavoro' nella tabella 'Operatore' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOperatore.multilavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomeNull() As Boolean
            Return Me.IsNull(Me.tableOperatore.nomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomeNull()
            Me(Me.tableOperatore.nomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspasswordNull() As Boolean
            Return Me.IsNull(Me.tableOperatore.passwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpasswordNull()
            Me(Me.tableOperatore.passwordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmultilavoroNull() As Boolean
            Return Me.IsNull(Me.tableOperatore.multilavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmultilavoroNull()
            Me(Me.tableOperatore.multilavoroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MacchineRow
        Inherits Global.System.Data.DataRow
        
        Private tableMacchine As MacchineDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMacchine = CType(Me.Table,MacchineDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property risorsa() As Integer
            Get
                Return CType(Me(Me.tableMacchine.risorsaColumn),Integer)
            End Get
            Set
                Me(Me.tableMacchine.risorsaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacchine.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'Macchine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacchine.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tempo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMacchine.tempoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tempo' nella tabella 'Macchine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacchine.tempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipolavorazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacchine.tipolavorazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tipolavorazione' nella tabella 'Macchine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacchine.tipolavorazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qtatempo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMacchine.qtatempoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'qtatempo' nella tabella 'Macchine' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacchine.qtatempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableMacchine.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tableMacchine.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstempoNull() As Boolean
            Return Me.IsNull(Me.tableMacchine.tempoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettempoNull()
            Me(Me.tableMacchine.tempoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipolavorazioneNull() As Boolean
            Return Me.IsNull(Me.tableMacchine.tipolavorazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipolavorazioneNull()
            Me(Me.tableMacchine.tipolavorazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqtatempoNull() As Boolean
            Return Me.IsNull(Me.tableMacchine.qtatempoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqtatempoNull()
            Me(Me.tableMacchine.qtatempoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TabelleRow
        Inherits Global.System.Data.DataRow
        
        Private tableTabelle As TabelleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabelle = CType(Me.Table,TabelleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As String
            Get
                Return CType(Me(Me.tableTabelle.tipoColumn),String)
            End Get
            Set
                Me(Me.tableTabelle.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codice() As String
            Get
                Return CType(Me(Me.tableTabelle.codiceColumn),String)
            End Get
            Set
                Me(Me.tableTabelle.codiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableTabelle.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'Tabelle' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabelle.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valore() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTabelle.valoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'valore' nella tabella 'Tabelle' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTabelle.valoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableTabelle.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tableTabelle.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvaloreNull() As Boolean
            Return Me.IsNull(Me.tableTabelle.valoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvaloreNull()
            Me(Me.tableTabelle.valoreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TerminaleLavorazioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableTerminaleLavorazioni As TerminaleLavorazioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminaleLavorazioni = CType(Me.Table,TerminaleLavorazioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idterminale() As Integer
            Get
                Return CType(Me(Me.tableTerminaleLavorazioni.idterminaleColumn),Integer)
            End Get
            Set
                Me(Me.tableTerminaleLavorazioni.idterminaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codicelavorazione() As String
            Get
                Return CType(Me(Me.tableTerminaleLavorazioni.codicelavorazioneColumn),String)
            End Get
            Set
                Me(Me.tableTerminaleLavorazioni.codicelavorazioneColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ManutenzioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableManutenzione As ManutenzioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableManutenzione = CType(Me.Table,ManutenzioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id' nella tabella 'Manutenzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_macchina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.id_macchinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id_macchina' nella tabella 'Manutenzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.id_macchinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property coalesce() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.coalesceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'coalesce' nella tabella 'Manutenzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.coalesceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lavorazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.lavorazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'lavorazione' nella tabella 'Manutenzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.lavorazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.descrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'descrizione' nella tabella 'Manutenzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.descrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ripetizione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.ripetizioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ripetizione' nella tabella 'Manutenzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.ripetizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prima_programmazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.prima_programmazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prima_programmazione' nella tabella 'Manutenzione' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.prima_programmazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prossima_programmazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.prossima_programmazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'prossima_programmazione' nella tabella 'Manutenzione' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.prossima_programmazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.statoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'stato' nella tabella 'Manutenzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.statoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property macchina() As String
            Get
                Try 
                    Return CType(Me(Me.tableManutenzione.macchinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'macchina' nella tabella 'Manutenzione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManutenzione.macchinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableManutenzione.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_macchinaNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.id_macchinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_macchinaNull()
            Me(Me.tableManutenzione.id_macchinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoalesceNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.coalesceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoalesceNull()
            Me(Me.tableManutenzione.coalesceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslavorazioneNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.lavorazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlavorazioneNull()
            Me(Me.tableManutenzione.lavorazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.descrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescrizioneNull()
            Me(Me.tableManutenzione.descrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsripetizioneNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.ripetizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetripetizioneNull()
            Me(Me.tableManutenzione.ripetizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprima_programmazioneNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.prima_programmazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprima_programmazioneNull()
            Me(Me.tableManutenzione.prima_programmazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprossima_programmazioneNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.prossima_programmazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprossima_programmazioneNull()
            Me(Me.tableManutenzione.prossima_programmazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatoNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.statoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatoNull()
            Me(Me.tableManutenzione.statoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmacchinaNull() As Boolean
            Return Me.IsNull(Me.tableManutenzione.macchinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmacchinaNull()
            Me(Me.tableManutenzione.macchinaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProduzRow
        Inherits Global.System.Data.DataRow
        
        Private tableProduz As ProduzDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProduz = CType(Me.Table,ProduzDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idriga() As Long
            Get
                Return CType(Me(Me.tableProduz.idrigaColumn),Long)
            End Get
            Set
                Me(Me.tableProduz.idrigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numord() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.numordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'numord' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.numordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codart() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.codartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codart' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.codartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codcli() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduz.codcliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'codcli' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.codcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property compon() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.componColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'compon' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.componColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numblo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduz.numbloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'numblo' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.numbloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datmax() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.datmaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'datmax' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.datmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datapr() As String
            Get
                Try 
                    Return CType(Me(Me.tableProduz.dataprColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'datapr' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.dataprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableProduz.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'seq' nella tabella 'Produz' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProduz.seqColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
