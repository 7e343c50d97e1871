Imports System.Data.Odbc

Namespace ProduzioneTableAdapters

    ''' <summary>
    ''' Reads and writes the notes (table anomalia) that operators leave on an order line. Each
    ''' note read carries the name of the operator who wrote it, taken from operatore.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DesignerCategory("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObject(True), _
     Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
    Public Class AnomaliaTableAdapter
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
            tableMapping.DataSetTable = "Anomalia"
            ' The SELECT must keep returning these nine column names for the typed Anomalia table
            ' to be filled.
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("idoperatore", "idoperatore")
            tableMapping.ColumnMappings.Add("nome", "nome")
            tableMapping.ColumnMappings.Add("tipo", "tipo")
            tableMapping.ColumnMappings.Add("anomalia", "anomalia")
            tableMapping.ColumnMappings.Add("note", "note")
            tableMapping.ColumnMappings.Add("qta", "qta")
            tableMapping.ColumnMappings.Add("data", "data")
            tableMapping.ColumnMappings.Add("rigord", "rigord")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitConnection()
            Me._connection = New OdbcConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TimelineConnection
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitCommandCollection()
            ' Two commands: 0 for GetDataByIdRiga, 1 for NuovaAnomalia.
            Me._commandCollection = New OdbcCommand(1) {}
            Me._commandCollection(0) = New OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The left join keeps a note whose operator no longer exists, with an empty name. The
            ' name is cut to the 50 characters the typed column allows. Newest note first.
            Me._commandCollection(0).CommandText = "SELECT     anomalia.id, anomalia.idoperatore, CAST(operatore.nome AS varchar(50)) AS nome, anomalia.tipo, anomalia.anomalia, anomalia.note," & vbCrLf & _
                "           anomalia.qta, anomalia.data, anomalia.rigord" & vbCrLf & _
                "FROM         anomalia LEFT JOIN operatore ON operatore.idoperatore = anomalia.idoperatore" & vbCrLf & _
                "WHERE     (anomalia.rigord = ?)" & vbCrLf & _
                "ORDER BY anomalia.data DESC, anomalia.id DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New OdbcParameter("rigord", OdbcType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "rigord", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(1) = New OdbcCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' id is left to the database (anomalia_id_seq).
            Me._commandCollection(1).CommandText = "INSERT INTO anomalia (idoperatore, tipo, anomalia, note, qta, data, rigord) VALUES (?, ?, ?, ?, ?, ?, ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New OdbcParameter("idoperatore", OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "idoperatore", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(1).Parameters.Add(New OdbcParameter("tipo", OdbcType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tipo", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(1).Parameters.Add(New OdbcParameter("anomalia", OdbcType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "anomalia", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(1).Parameters.Add(New OdbcParameter("note", OdbcType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "note", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(1).Parameters.Add(New OdbcParameter("qta", OdbcType.Decimal, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "qta", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(1).Parameters.Add(New OdbcParameter("data", OdbcType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "data", Global.System.Data.DataRowVersion.Current, False, Nothing))
            Me._commandCollection(1).Parameters.Add(New OdbcParameter("rigord", OdbcType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "rigord", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub

        ''' <summary>
        ''' Returns the notes of one order line (anomalia.rigord, the order line as text), newest
        ''' first. No notes gives an empty table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Select, True)> _
        Public Overridable Function GetDataByIdRiga(ByVal rigord As String) As Produzione.AnomaliaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (rigord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rigord")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(rigord, String)
            End If
            Dim dataTable As Produzione.AnomaliaDataTable = New Produzione.AnomaliaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' Inserts one note and returns the number of rows written (1). tipo is the note type
        ''' (tabelle 'TIP' code), anomalia the note description (tabelle 'ANM' code), rigord the
        ''' order line as text. A note of Nothing is stored as NULL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Insert, False)> _
        Public Overridable Function NuovaAnomalia(ByVal idoperatore As Integer, ByVal tipo As String, ByVal anomalia As String, ByVal note As String, ByVal qta As Decimal, ByVal data As Date, ByVal rigord As String) As Integer
            Dim command As OdbcCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(idoperatore, Integer)
            If (tipo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("tipo")
            Else
                command.Parameters(1).Value = CType(tipo, String)
            End If
            If (anomalia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("anomalia")
            Else
                command.Parameters(2).Value = CType(anomalia, String)
            End If
            If (note Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(note, String)
            End If
            command.Parameters(4).Value = CType(qta, Decimal)
            command.Parameters(5).Value = CType(data, Date)
            If (rigord Is Nothing) Then
                Throw New Global.System.ArgumentNullException("rigord")
            Else
                command.Parameters(6).Value = CType(rigord, String)
            End If
            ' Opens the connection only if it was closed, and closes it again afterwards.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Integer
            Try
                returnValue = command.ExecuteNonQuery()
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            Return returnValue
        End Function
    End Class
End Namespace
