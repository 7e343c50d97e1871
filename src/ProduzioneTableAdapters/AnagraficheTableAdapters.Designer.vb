Imports System.Data.Odbc

Namespace ProduzioneTableAdapters

    ''' <summary>
    ''' Reads rows of the lookup table tabelle, selected by tipo, and for GetAnomalie also by a
    ''' codice pattern. Read only: no insert, update or delete commands are set.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DesignerCategory("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObject(True), _
     Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
    Public Class TabelleTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OdbcDataAdapter
        Private _connection As OdbcConnection
        Private _transaction As OdbcTransaction
        Private _commandCollection() As OdbcCommand
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Friend ReadOnly Property Adapter() As OdbcDataAdapter
            Get
                ' Built on first use and kept for the instance's lifetime, so the table mapping is
                ' set up only once.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Property Connection() As OdbcConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OdbcConnection)
                ' The field is set first so that commands built lazily by the CommandCollection
                ' read below already use the new connection. Commands that already exist are then
                ' repointed one by one.
                Me._connection = value
                ' Reading Adapter creates it if needed. InitAdapter sets no insert, delete or
                ' update command, so for this class only the query commands are actually
                ' repointed.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        Me.CommandCollection(i).Connection = value
                    End If
                Next
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Property Transaction() As OdbcTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As OdbcTransaction)
                Me._transaction = value
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    ' Every command gets the same transaction, including ones not yet used. An
                    ' ODBC command run on a connection with a pending local transaction must carry
                    ' that transaction. Reading CommandCollection here builds the commands if they
                    ' do not exist yet.
                    Me.CommandCollection(i).Transaction = Me._transaction
                Next
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected ReadOnly Property CommandCollection() As OdbcCommand()
            Get
                ' Commands are built once per instance and reused. A parameter value set by one
                ' call stays on the command until the next call overwrites it.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitAdapter()
            Me._adapter = New OdbcDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Maps result columns to the typed table's columns by name. Every SELECT in this class
            ' must return columns with exactly these names. A renamed or aliased column would be
            ' added as an extra column while the typed column stays empty.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Tabelle"
            tableMapping.ColumnMappings.Add("tipo", "tipo")
            tableMapping.ColumnMappings.Add("codice", "codice")
            tableMapping.ColumnMappings.Add("descrizione", "descrizione")
            tableMapping.ColumnMappings.Add("valore", "valore")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitConnection()
            Me._connection = New OdbcConnection()
            ' Unless Connection is assigned, each adapter instance opens its own connection from
            ' the TimelineConnection application setting. Several adapters can only share one
            ' transaction if they are first given the same connection.
            Me._connection.ConnectionString = My.MySettings.Default.TimelineConnection
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitCommandCollection()
            ' VB array bounds are upper bounds, so this holds three commands: 0 for GetData, 1 for
            ' GetAnomalie, 2 for GetTipoAnomalie. Those methods fix the indexes.
            Me._commandCollection = New OdbcCommand(2) {}
            Me._commandCollection(0) = New OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' One positional ? bound from Parameters(0). A second placeholder would need a second
            ' parameter added in the same left-to-right order.
            Me._commandCollection(0).CommandText = "SELECT     tipo, codice, descrizione, valore" & vbCrLf & "FROM         tabelle" & vbCrLf & "WHERE     (tipo = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New OdbcParameter("tipo", OdbcType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tipo", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(1) = New OdbcCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' ODBC binds parameters by position, not by name, so the single ? here takes
            ' Parameters(0) whatever its name. The filter is a LIKE pattern and the caller
            ' supplies any wildcards. "E%" returns every code starting with E, while a value
            ' without % or _ matches only that exact code. Rows are always limited to tipo 'ANM'.
            Me._commandCollection(1).CommandText = "SELECT     tipo, codice, descrizione, valore" & vbCrLf & "FROM         tabelle" & vbCrLf & "WHERE     (tipo = 'ANM' and codice like ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New OdbcParameter("codice", OdbcType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "codice", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(2) = New OdbcCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' No parameter: the tipo filter is written into the text, so every call runs the same
            ' query.
            Me._commandCollection(2).CommandText = "SELECT     tipo, codice, descrizione, valore" & vbCrLf & "FROM         tabelle" & vbCrLf & "WHERE     (tipo = 'TIP')"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Select, True)> _
        Public Overridable Function GetData(ByVal tipo As String) As Produzione.TabelleDataTable
            ' This class has one adapter for all its queries, and each call swaps in a different
            ' SelectCommand. Calls on the same instance must therefore not overlap, because a
            ' second call could replace the command or its parameter value while the first is
            ' still filling.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Nothing is rejected before any database work. Until this assignment, the parameter
            ' still holds the value from the previous call.
            If (tipo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tipo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(tipo, String)
            End If
            ' Each call fills a new table, so tables already handed to callers are never cleared
            ' or appended to.
            Dim dataTable As Produzione.TabelleDataTable = New Produzione.TabelleDataTable()
            ' Fill opens the connection if it is closed and closes it again afterwards; an already
            ' open connection is left open. No matching rows gives an empty table, never Nothing.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Select, False)> _
        Public Overridable Function GetAnomalie(ByVal codice As String) As Produzione.TabelleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (codice Is Nothing) Then
                Throw New Global.System.ArgumentNullException("codice")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(codice, String)
            End If
            Dim dataTable As Produzione.TabelleDataTable = New Produzione.TabelleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Select, False)> _
        Public Overridable Function GetTipoAnomalie() As Produzione.TabelleDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As Produzione.TabelleDataTable = New Produzione.TabelleDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class

    ''' <summary>
    ''' Reads rows of macchine with columns risorsa, descrizione, tempo, tipolavorazione and
    ''' qtatempo, either all at once or by risorsa. Read only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DesignerCategory("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObject(True), _
     Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
    Public Class MacchineTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OdbcDataAdapter
        Private _connection As OdbcConnection
        Private _transaction As OdbcTransaction
        Private _commandCollection() As OdbcCommand
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Friend ReadOnly Property Adapter() As OdbcDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Property Connection() As OdbcConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OdbcConnection)
                ' Set before the commands are read so lazily built ones take the new connection.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        Me.CommandCollection(i).Connection = value
                    End If
                Next
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Property Transaction() As OdbcTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As OdbcTransaction)
                Me._transaction = value
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    ' As in TabelleTableAdapter: every command must carry the pending transaction
                    ' of its connection, and this read builds the commands if needed.
                    Me.CommandCollection(i).Transaction = Me._transaction
                Next
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected ReadOnly Property CommandCollection() As OdbcCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitAdapter()
            Me._adapter = New OdbcDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Macchine"
            ' Column names in both SELECT texts must match these mappings and the typed Macchine
            ' table.
            tableMapping.ColumnMappings.Add("risorsa", "risorsa")
            tableMapping.ColumnMappings.Add("descrizione", "descrizione")
            tableMapping.ColumnMappings.Add("tempo", "tempo")
            tableMapping.ColumnMappings.Add("tipolavorazione", "tipolavorazione")
            tableMapping.ColumnMappings.Add("qtatempo", "qtatempo")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitConnection()
            Me._connection = New OdbcConnection()
            ' Own connection per instance from the TimelineConnection setting unless Connection is
            ' assigned.
            Me._connection.ConnectionString = My.MySettings.Default.TimelineConnection
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitCommandCollection()
            ' Two commands: 0 for GetData, 1 for GetMacchina.
            Me._commandCollection = New OdbcCommand(1) {}
            Me._commandCollection(0) = New OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' No WHERE and no ORDER BY, so every machine is loaded and row order is whatever the
            ' database returns.
            Me._commandCollection(0).CommandText = "SELECT risorsa, descrizione, tempo, tipolavorazione, qtatempo FROM macchine"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New OdbcCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT risorsa, descrizione, tempo, tipolavorazione, qtatempo FROM macchine where risorsa = ?"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Integer parameter bound positionally to the ? in the text above. The size argument
            ' is ignored for fixed-size types.
            Me._commandCollection(1).Parameters.Add(New OdbcParameter("risorsa", OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "risorsa", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Select, True)> _
        Public Overridable Function GetData() As Produzione.MacchineDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Produzione.MacchineDataTable = New Produzione.MacchineDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Select, False)> _
        Public Overridable Function GetMacchina(ByVal risorsa As Integer) As Produzione.MacchineDataTable
            ' Same shared adapter as GetData, so calls on one instance must not overlap.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' An Integer cannot be Nothing, so unlike the string queries there is no null check.
            ' The result is a table, not a row. No match gives zero rows, and if the database
            ' holds several rows with this risorsa, all are returned.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(risorsa, Integer)
            Dim dataTable As Produzione.MacchineDataTable = New Produzione.MacchineDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class

    ''' <summary>
    ''' Reads the terminalelavorazioni pairs of idterminale and codicelavorazione, one row per pair.
    ''' Read only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DesignerCategory("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObject(True), _
     Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
    Public Class TerminaleLavorazioniTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OdbcDataAdapter
        Private _connection As OdbcConnection
        Private _transaction As OdbcTransaction
        Private _commandCollection() As OdbcCommand
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Friend ReadOnly Property Adapter() As OdbcDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Property Connection() As OdbcConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OdbcConnection)
                ' Set before the commands are read so lazily built ones take the new connection.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        Me.CommandCollection(i).Connection = value
                    End If
                Next
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Property Transaction() As OdbcTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As OdbcTransaction)
                Me._transaction = value
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    ' Same transaction rule as the other adapters; commands are built here if they
                    ' do not exist yet.
                    Me.CommandCollection(i).Transaction = Me._transaction
                Next
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected ReadOnly Property CommandCollection() As OdbcCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitAdapter()
            Me._adapter = New OdbcDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TerminaleLavorazioni"
            ' The SELECT must keep returning exactly these two column names for the typed table to
            ' be filled.
            tableMapping.ColumnMappings.Add("idterminale", "idterminale")
            tableMapping.ColumnMappings.Add("codicelavorazione", "codicelavorazione")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitConnection()
            Me._connection = New OdbcConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TimelineConnection
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitCommandCollection()
            ' A single command, used by GetData.
            Me._commandCollection = New OdbcCommand(0) {}
            Me._commandCollection(0) = New OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Loads every pair for every terminal in one query; narrowing to a single terminal is
            ' left to the caller.
            Me._commandCollection(0).CommandText = "SELECT idterminale, codicelavorazione FROM terminalelavorazioni"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Select, True)> _
        Public Overridable Function GetData() As Produzione.TerminaleLavorazioniDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Produzione.TerminaleLavorazioniDataTable = New Produzione.TerminaleLavorazioniDataTable()
            ' Opens and closes the connection itself when it was closed; an empty source table
            ' gives an empty result.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class

    ''' <summary>
    ''' Reads the operatore table with idoperatore, nome, password and multilavoro. Read only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DesignerCategory("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObject(True), _
     Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
    Public Class operatoreTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As OdbcDataAdapter
        Private _connection As OdbcConnection
        Private _transaction As OdbcTransaction
        Private _commandCollection() As OdbcCommand
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected Friend ReadOnly Property Adapter() As OdbcDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Property Connection() As OdbcConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As OdbcConnection)
                ' Set before the commands are read so lazily built ones take the new connection.
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        Me.CommandCollection(i).Connection = value
                    End If
                Next
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Friend Property Transaction() As OdbcTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As OdbcTransaction)
                Me._transaction = value
                For i As Integer = 0 To Me.CommandCollection.Length - 1
                    ' Same transaction rule as the other adapters; commands are built here if they
                    ' do not exist yet.
                    Me.CommandCollection(i).Transaction = Me._transaction
                Next
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Protected ReadOnly Property CommandCollection() As OdbcCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitAdapter()
            Me._adapter = New OdbcDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Operatore"
            ' The SELECT must keep returning these four column names for the typed Operatore table
            ' to be filled.
            tableMapping.ColumnMappings.Add("idoperatore", "idoperatore")
            tableMapping.ColumnMappings.Add("nome", "nome")
            tableMapping.ColumnMappings.Add("password", "password")
            tableMapping.ColumnMappings.Add("multilavoro", "multilavoro")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitConnection()
            Me._connection = New OdbcConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TimelineConnection
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitCommandCollection()
            ' A single command, used by GetData.
            Me._commandCollection = New OdbcCommand(0) {}
            Me._commandCollection(0) = New OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' No WHERE clause: every operator row is loaded on each call, with the password column
            ' exactly as stored.
            Me._commandCollection(0).CommandText = "SELECT idoperatore, nome, password, multilavoro FROM operatore"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Select, True)> _
        Public Overridable Function GetData() As Produzione.OperatoreDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Produzione.OperatoreDataTable = New Produzione.OperatoreDataTable()
            ' Opens and closes the connection itself when it was closed; no operators gives an
            ' empty table, never Nothing.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
