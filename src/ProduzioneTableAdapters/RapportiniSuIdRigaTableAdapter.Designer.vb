Imports System.Data.Odbc

Namespace ProduzioneTableAdapters

    ''' <summary>
    ''' Sums up the closed reports (rapportino rows with finereale set) of one job (idriga): worked
    ''' seconds, quantity, number of reports and their tipo. Read only.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DesignerCategory("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObject(True), _
     Global.System.ComponentModel.Designer("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter")> _
    Public Class RapportiniSuIdRigaTableAdapter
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
            tableMapping.DataSetTable = "RapportiniSuIdRiga"
            ' The SELECT must keep returning these five column names for the typed table to be
            ' filled.
            tableMapping.ColumnMappings.Add("tempo", "tempo")
            tableMapping.ColumnMappings.Add("idriga", "idriga")
            tableMapping.ColumnMappings.Add("totqta", "totqta")
            tableMapping.ColumnMappings.Add("totrapportini", "totrapportini")
            tableMapping.ColumnMappings.Add("stato", "stato")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitConnection()
            Me._connection = New OdbcConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TimelineConnection
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitCommandCollection()
            ' A single command, used by GetDataByIdRiga.
            Me._commandCollection = New OdbcCommand(0) {}
            Me._commandCollection(0) = New OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Only closed reports count. Grouping by idriga gives one row, or none when the job has
            ' no closed report. tempo is the sum of finedichiarata - inizio in whole seconds,
            ' totqta the summed quantity rounded to an integer, stato the highest tipo (0 when
            ' tipo was never set, since the typed column does not allow NULL).
            Me._commandCollection(0).CommandText = "SELECT     CAST(coalesce(sum(EXTRACT(EPOCH FROM (finedichiarata - inizio))), 0) AS integer) AS tempo, idriga," & vbCrLf & _
                "           CAST(coalesce(sum(qta), 0) AS integer) AS totqta, CAST(count(*) AS integer) AS totrapportini," & vbCrLf & _
                "           coalesce(max(tipo), 0) AS stato" & vbCrLf & _
                "FROM         rapportino" & vbCrLf & _
                "WHERE     (idriga = ?) AND (finereale IS NOT NULL)" & vbCrLf & _
                "GROUP BY idriga"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New OdbcParameter("idriga", OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "idriga", Global.System.Data.DataRowVersion.Current, False, Nothing))
        End Sub

        ''' <summary>
        ''' Returns the summary of the closed reports of job idriga: one row, or an empty table
        ''' when the job has no closed report.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCode(), _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethod(Global.System.ComponentModel.DataObjectMethodType.Select, True)> _
        Public Overridable Function GetDataByIdRiga(ByVal idriga As Integer) As Produzione.RapportiniSuIdRigaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idriga, Integer)
            Dim dataTable As Produzione.RapportiniSuIdRigaDataTable = New Produzione.RapportiniSuIdRigaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
