Option Strict Off
Option Explicit On

Namespace ProduzioneTableAdapters
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ManutenzioneTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.Odbc.OdbcDataAdapter
        
        Private _connection As System.Data.Odbc.OdbcConnection
        
        Private _transaction As System.Data.Odbc.OdbcTransaction
        
        Private _commandCollection() As System.Data.Odbc.OdbcCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.Odbc.OdbcDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.Odbc.OdbcConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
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
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.Odbc.OdbcCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As System.Data.Odbc.OdbcTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.Odbc.OdbcCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.Odbc.OdbcDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Manutenzione"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("id_macchina", "id_macchina")
            tableMapping.ColumnMappings.Add("coalesce", "coalesce")
            tableMapping.ColumnMappings.Add("lavorazione", "lavorazione")
            tableMapping.ColumnMappings.Add("descrizione", "descrizione")
            tableMapping.ColumnMappings.Add("ripetizione", "ripetizione")
            tableMapping.ColumnMappings.Add("prima_programmazione", "prima_programmazione")
            tableMapping.ColumnMappings.Add("prossima_programmazione", "prossima_programmazione")
            tableMapping.ColumnMappings.Add("stato", "stato")
            tableMapping.ColumnMappings.Add("macchina", "macchina")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.Odbc.OdbcConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TimelineConnection
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.Odbc.OdbcCommand(3) {}
            Me._commandCollection(0) = New System.Data.Odbc.OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT manutenzione.id, manutenzione.id_macchina, coalesce(manutenzione.id_operat"& _ 
                "ore,0), manutenzione.lavorazione, manutenzione.descrizione, manutenzione.ripetiz"& _ 
                "ione, manutenzione.prima_programmazione, manutenzione.prossima_programmazione, ma"& _ 
                "nutenzione.stato, macchine.descrizione AS macchina  FROM manutenzione, macchine,"& _ 
                " TerminaleLavorazioni WHERE manutenzione.id_macchina = macchine.risorsa AND  (man"& _ 
                "utenzione.lavorazione = TerminaleLavorazioni.codicelavorazione) AND (TerminaleLav"& _ 
                "orazioni.idterminale = ? ) AND (manutenzione.stato > ? ) AND (coalesce(manutenzio"& _ 
                "ne.id_operatore,0) = 0 OR coalesce(manutenzione.id_operatore,0) = ? )"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New System.Data.Odbc.OdbcParameter("idTerminale", System.Data.Odbc.OdbcType.SmallInt, 1024, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New System.Data.Odbc.OdbcParameter("stato", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "stato", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New System.Data.Odbc.OdbcParameter("idOperatore", System.Data.Odbc.OdbcType.SmallInt, 1024, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1) = New System.Data.Odbc.OdbcCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE manutenzione SET prossima_programmazione=? WHERE id=?"
            Me._commandCollection(1).CommandType = System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New System.Data.Odbc.OdbcParameter("prossima_programmazione", System.Data.Odbc.OdbcType.Date, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "prossima_programmazione", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New System.Data.Odbc.OdbcParameter("Original_id", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "id", System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(2) = New System.Data.Odbc.OdbcCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT manutenzione.id, manutenzione.id_macchina, coalesce(manutenzione.id_operat"& _ 
                "ore,0), manutenzione.lavorazione, manutenzione.descrizione, manutenzione.ripetiz"& _ 
                "ione, manutenzione.prima_programmazione, manutenzione.prossima_programmazione, ma"& _ 
                "nutenzione.stato, macchine.descrizione AS macchina FROM manutenzione, macchine W"& _ 
                "HERE manutenzione.id_macchina = macchine.risorsa AND (manutenzione.stato > ? ) AN"& _ 
                "D (coalesce(manutenzione.id_operatore, 0) = 0 OR coalesce(manutenzione.id_operat"& _ 
                "ore, 0) = ? )"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(2).CommandType = System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New System.Data.Odbc.OdbcParameter("stato", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "stato", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New System.Data.Odbc.OdbcParameter("Param4", System.Data.Odbc.OdbcType.VarChar, 1024, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3) = New System.Data.Odbc.OdbcCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "INSERT INTO manutenzionestorico (id_attivita, id_operatore, data_prevista, data_ef"& _ 
                "fettiva, note) VALUES (?, ?, ?, ?, ?)"
            Me._commandCollection(3).CommandType = System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New System.Data.Odbc.OdbcParameter("id_attivita", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "id_attivita", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New System.Data.Odbc.OdbcParameter("id_operatore", System.Data.Odbc.OdbcType.Int, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "id_operatore", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New System.Data.Odbc.OdbcParameter("data_prevista", System.Data.Odbc.OdbcType.Date, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "data_prevista", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New System.Data.Odbc.OdbcParameter("data_effettiva", System.Data.Odbc.OdbcType.DateTime, 0, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "data_effettiva", System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New System.Data.Odbc.OdbcParameter("note", System.Data.Odbc.OdbcType.VarChar, 1024, System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "note", System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal idTerminale As Short, ByVal stato As Integer, ByVal idOperatore As Short) As Produzione.ManutenzioneDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idTerminale,Short)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(stato,Integer)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(idOperatore,Short)
            Dim dataTable As Produzione.ManutenzioneDataTable = New Produzione.ManutenzioneDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataPerOperatore(ByVal stato As Integer, ByVal Param4 As String) As Produzione.ManutenzioneDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(stato,Integer)
            If (Param4 Is Nothing) Then
                Throw New System.ArgumentNullException("Param4")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param4,String)
            End If
            Dim dataTable As Produzione.ManutenzioneDataTable = New Produzione.ManutenzioneDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function AggiornaData(ByVal prossima_programmazione As Date, ByVal Original_id As Integer) As Integer
            Dim command As System.Data.Odbc.OdbcCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(prossima_programmazione,Date)
            command.Parameters(1).Value = CType(Original_id,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertStoricoManutenzione(ByVal id_attivita As Integer, ByVal id_operatore As Integer, ByVal data_prevista As Date, ByVal data_effettiva As Date, ByVal note As String) As Integer
            Dim command As System.Data.Odbc.OdbcCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(id_attivita,Integer)
            command.Parameters(1).Value = CType(id_operatore,Integer)
            command.Parameters(2).Value = CType(data_prevista,Date)
            command.Parameters(3).Value = CType(data_effettiva,Date)
            If (note Is Nothing) Then
                command.Parameters(4).Value = System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(note,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
