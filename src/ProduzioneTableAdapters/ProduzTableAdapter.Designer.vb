Namespace ProduzioneTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ProduzTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.Odbc.OdbcDataAdapter
        
        Private _connection As Global.System.Data.Odbc.OdbcConnection
        
        Private _transaction As Global.System.Data.Odbc.OdbcTransaction
        
        Private _commandCollection() As Global.System.Data.Odbc.OdbcCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.Odbc.OdbcDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.Odbc.OdbcConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.Odbc.OdbcCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.Odbc.OdbcTransaction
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.Odbc.OdbcCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.Odbc.OdbcDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Produz"
            tableMapping.ColumnMappings.Add("idriga", "idriga")
            tableMapping.ColumnMappings.Add("numord", "numord")
            tableMapping.ColumnMappings.Add("codart", "codart")
            tableMapping.ColumnMappings.Add("codcli", "codcli")
            tableMapping.ColumnMappings.Add("compon", "compon")
            tableMapping.ColumnMappings.Add("numblo", "numblo")
            tableMapping.ColumnMappings.Add("datmax", "datmax")
            tableMapping.ColumnMappings.Add("datapr", "datapr")
            tableMapping.ColumnMappings.Add("seq", "seq")
            tableMapping.ColumnMappings.Add("tempo", "tempo")
            tableMapping.ColumnMappings.Add("qta", "qta")
            tableMapping.ColumnMappings.Add("qtapro", "qtapro")
            tableMapping.ColumnMappings.Add("legami", "legami")
            tableMapping.ColumnMappings.Add("prodot", "prodot")
            tableMapping.ColumnMappings.Add("assegn", "assegn")
            tableMapping.ColumnMappings.Add("fase", "fase")
            tableMapping.ColumnMappings.Add("rispro", "rispro")
            tableMapping.ColumnMappings.Add("lavora", "lavora")
            tableMapping.ColumnMappings.Add("rigord", "rigord")
            tableMapping.ColumnMappings.Add("provar__1", "provar__1")
            tableMapping.ColumnMappings.Add("provar__2", "provar__2")
            tableMapping.ColumnMappings.Add("provar__3", "provar__3")
            tableMapping.ColumnMappings.Add("provar__4", "provar__4")
            tableMapping.ColumnMappings.Add("provar__5", "provar__5")
            tableMapping.ColumnMappings.Add("rowid", "rowid")
            tableMapping.ColumnMappings.Add("stato", "stato")
            tableMapping.ColumnMappings.Add("idoperatoreattivo", "idoperatoreattivo")
            tableMapping.ColumnMappings.Add("ragsoc", "ragsoc")
            tableMapping.ColumnMappings.Add("desart", "desart")
            tableMapping.ColumnMappings.Add("stato_riga", "stato_riga")
            tableMapping.ColumnMappings.Add("idfile", "idfile")
            tableMapping.ColumnMappings.Add("datpro", "datpro")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.Odbc.OdbcConnection()
            Me._connection.ConnectionString = Global.Timeline2.My.MySettings.Default.TimelineConnection
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.Odbc.OdbcCommand(9) {}
            Me._commandCollection(0) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT idriga, numord, codart, codcli, compon, numblo, datmax, datapr, seq, tempo"& _ 
                ", qta, qtapro, legami, prodot, assegn, fase, rispro, lavora, rigord, provar__1, "& _ 
                "provar__2, provar__3, provar__4, provar__5, rowid, stato, idoperatoreattivo, rags"& _ 
                "oc, desart, stato_riga, idfile, datpro FROM produz"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE    PRODUZ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              PRODOT = "& _ 
                "?, STATO = ?, IDOPERATOREATTIVO = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (IDRIGA = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("PRODOT", Global.System.Data.Odbc.OdbcType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRODOT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("STATO", Global.System.Data.Odbc.OdbcType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "STATO", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IDOPERATOREATTIVO", Global.System.Data.Odbc.OdbcType.BigInt, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IDOPERATOREATTIVO", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Param5", Global.System.Data.Odbc.OdbcType.BigInt, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE PRODUZ SET PRODOT = ?, STATO = ?, IDOPERATOREATTIVO = ? WHERE (IDRIGA = ?"& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("PRODOT", Global.System.Data.Odbc.OdbcType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PRODOT", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("STATO", Global.System.Data.Odbc.OdbcType.NVarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "STATO", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IDOPERATOREATTIVO", Global.System.Data.Odbc.OdbcType.BigInt, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IDOPERATOREATTIVO", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Param5", Global.System.Data.Odbc.OdbcType.BigInt, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "INSERT INTO produz(numord, codart, codcli, compon, numblo, datmax, datapr, seq, t"& _ 
                "empo, qta, qtapro, legami, prodot, assegn, fase, rispro, lavora, rigord, provar__"& _ 
                "1, provar__2, provar__3, provar__4, provar__5, rowid, stato, idoperatoreattivo, r"& _ 
                "agsoc, desart, stato_riga) SELECT numord, codart, codcli, compon, numblo, datmax"& _ 
                ", datapr, seq, tempo, qta, qtapro, legami, 'NO', assegn, ?, rispro, lavora, rigo"& _ 
                "rd, provar__1, provar__2, provar__3, provar__4, provar__5, rowid, 0, NULL, ragso"& _ 
                "c, desart, null FROM produz where idriga=?"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Fase", Global.System.Data.Odbc.OdbcType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("RigaOriginale", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT produz.idriga, produz.numord, produz.codart, produz.codcli, produz.compon,"& _ 
                " produz.numblo, produz.datmax, produz.datapr, produz.seq,  produz.tempo, produ"& _ 
                "z.qta, produz.qtapro, produz.legami, produz.prodot, produz.assegn, produz.fase, "& _ 
                "produz.rispro, produz.lavora, produz.rigord,  produz.provar__1, produz.prov"& _ 
                "ar__2, produz.provar__3, produz.provar__4, produz.provar__5, produz.rowid, produ"& _ 
                "z.stato, produz.idoperatoreattivo,  comande.ragsoc, comande.desart FROM produz,"& _ 
                " rapportino, comande, terminalelavorazioni WHERE rapportino.idriga = produz.idri"& _ 
                "ga AND produz.provar__2 = comande.clirep AND produz.rigord = comande.rigord AND "& _ 
                " produz.fase = terminalelavorazioni.codicelavorazione AND (produz.prodot <> 'SI' "& _ 
                "OR  produz.prodot IS NULL) AND (terminalelavorazioni.idterminale = ?) AND (rap"& _ 
                "portino.idoperatore = ?) AND (rapportino.finereale IS NULL) GROUP BY produz.idri"& _ 
                "ga, produz.numord, produz.codart, produz.codcli, produz.compon, produz.numblo, p"& _ 
                "roduz.datmax, produz.datapr, produz.seq,  produz.tempo, produz.qta, produz.qta"& _ 
                "pro, produz.legami, produz.prodot, produz.assegn, produz.fase, produz.rispro, pr"& _ 
                "oduz.lavora, produz.rigord,  produz.provar__1, produz.provar__2, produz.provar"& _ 
                "__3, produz.provar__4, produz.provar__5, produz.rowid, produz.stato, produz.idop"& _ 
                "eratoreattivo,  comande.ragsoc, comande.desart ORDER BY produz.stato DESC, prod"& _ 
                "uz.datmax"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("idterminale", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "idterminale", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("idoperatore", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "idoperatore", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT produz.idriga, produz.numord, produz.codart, produz.codcli, produz.compon,"& _ 
                " produz.numblo, produz.datmax, produz.datapr, produz.seq, produz.tempo, produ"& _ 
                "z.qta, produz.qtapro, produz.legami, produz.prodot, produz.assegn, produz.fase, p"& _ 
                "roduz.rispro, produz.lavora, produz.rigord, produz.provar__1, produz.provar__2, "& _ 
                "produz.provar__3, produz.provar__4, produz.provar__5, produz.rowid, produz.stato"& _ 
                ", produz.idoperatoreattivo, comande.ragsoc, comande.desart FROM produz, comande,"& _ 
                " terminalelavorazioni WHERE produz.provar__2 = comande.clirep AND produ"& _ 
                "z.rigord = comande.rigord AND produz.fase = terminalelavorazioni.codicelavorazio"& _ 
                "ne AND (produz.prodot <> 'SI' OR produz.prodot IS NULL) AND (terminalelavorazioni"& _ 
                ".idterminale = ?) ORDER BY produz.stato DESC, produz.datmax"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("idterminale", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "idterminale", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT produz.idriga, produz.numord, produz.codart, produz.codcli, produz.compon,"& _ 
                " produz.numblo, produz.datmax, produz.datapr, produz.seq,  produz.tempo, produ"& _ 
                "z.qta, produz.qtapro, produz.legami, produz.prodot, produz.assegn, produz.fase, "& _ 
                "produz.rispro, produz.lavora, produz.rigord,  produz.provar__1, produz.prov"& _ 
                "ar__2, produz.provar__3, produz.provar__4, produz.provar__5, produz.rowid, produ"& _ 
                "z.stato, produz.idoperatoreattivo,  comande.ragsoc, comande.desart FROM produz,"& _ 
                " comande, terminalelavorazioni WHERE produz.provar__2 = comande.clirep AND produ"& _ 
                "z.rigord = comande.rigord AND produz.fase = terminalelavorazioni.codicelavorazio"& _ 
                "ne AND  (produz.rigord = ?) AND (produz.prodot <> 'SI' OR  produz.prodo"& _ 
                "t IS NULL) AND (terminalelavorazioni.idterminale = ?) ORDER BY produz.stato DESC"& _ 
                ", produz.datmax"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("rigord", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "rigord", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("idterminale", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "idterminale", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT produz.idriga, produz.numord, produz.codart, produz.codcli, produz.compon,"& _ 
                " produz.numblo, produz.datmax, produz.datapr, produz.seq,  produz.tempo, produ"& _ 
                "z.qta, produz.qtapro, produz.legami, produz.prodot, produz.assegn, produz.fase, "& _ 
                "produz.rispro, produz.lavora, produz.rigord,  produz.provar__1, produz.prov"& _ 
                "ar__2, produz.provar__3, produz.provar__4, produz.provar__5, produz.rowid, produ"& _ 
                "z.stato, produz.idoperatoreattivo,  comande.ragsoc, comande.desart FROM produz,"& _ 
                " comande WHERE produz.provar__2 = comande.clirep AND produz.rigord = comande.rig"& _ 
                "ord AND (produz.idriga = ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("idriga", Global.System.Data.Odbc.OdbcType.Int, 19, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "idriga", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT produz.idriga, produz.numord, produz.codart, produz.codcli, produz.compon,"& _ 
                " produz.numblo, produz.datmax, produz.datapr, produz.seq,  produz.tempo, produ"& _ 
                "z.qta, produz.qtapro, produz.legami, produz.prodot, produz.assegn, produz.fase, "& _ 
                "produz.rispro, produz.lavora, produz.rigord,  produz.provar__1, produz.prov"& _ 
                "ar__2, produz.provar__3, produz.provar__4, produz.provar__5, produz.rowid, produ"& _ 
                "z.stato, produz.idoperatoreattivo,  comande.ragsoc, comande.desart FROM produz,"& _ 
                " comande WHERE produz.provar__2 = comande.clirep AND produz.rigord = comande.rig"& _ 
                "ord AND  (produz.rigord = ?) AND (produz.prodot <> 'SI' OR  produz.prodo"& _ 
                "t IS NULL) ORDER BY produz.stato DESC, produz.datmax"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("rigord", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "rigord", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT     idriga, numord, codart, codcli, compon, numblo, datmax, datapr, seq"& _ 
                ", tempo, qta, qtapro, legami, prodot, assegn, fase, rispro, lavora, rigord, prov"& _ 
                "ar__1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      provar__2, provar__3, provar__4, provar__5, rowid, st"& _ 
                "ato, idoperatoreattivo, ragsoc, desart, stato_riga"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         produz"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "  (fase = ?) AND (rigord = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("fase", Global.System.Data.Odbc.OdbcType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "fase", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("rigord", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "rigord", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Global.Timeline2.Produzione.ProduzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Global.Timeline2.Produzione.ProduzDataTable = New Global.Timeline2.Produzione.ProduzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetComandeConRapportini(ByVal idterminale As Integer, ByVal idoperatore As Global.System.Nullable(Of Integer)) As Global.Timeline2.Produzione.ProduzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idterminale,Integer)
            If (idoperatore.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(idoperatore.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Global.Timeline2.Produzione.ProduzDataTable = New Global.Timeline2.Produzione.ProduzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataComande(ByVal idterminale As Integer) As Global.Timeline2.Produzione.ProduzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idterminale,Integer)
            Dim dataTable As Global.Timeline2.Produzione.ProduzDataTable = New Global.Timeline2.Produzione.ProduzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataComande2(ByVal rigord As Global.System.Nullable(Of Integer), ByVal idterminale As Integer) As Global.Timeline2.Produzione.ProduzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (rigord.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(rigord.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(idterminale,Integer)
            Dim dataTable As Global.Timeline2.Produzione.ProduzDataTable = New Global.Timeline2.Produzione.ProduzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataComandebyID(ByVal idriga As Integer) As Global.Timeline2.Produzione.ProduzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idriga,Integer)
            Dim dataTable As Global.Timeline2.Produzione.ProduzDataTable = New Global.Timeline2.Produzione.ProduzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataComandeByRigaOrdine(ByVal rigord As Global.System.Nullable(Of Integer)) As Global.Timeline2.Produzione.ProduzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (rigord.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(rigord.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Global.Timeline2.Produzione.ProduzDataTable = New Global.Timeline2.Produzione.ProduzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataComandeOrdineFase(ByVal fase As String, ByVal rigord As Global.System.Nullable(Of Integer)) As Global.Timeline2.Produzione.ProduzDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (fase Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(fase,String)
            End If
            If (rigord.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(rigord.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As Global.Timeline2.Produzione.ProduzDataTable = New Global.Timeline2.Produzione.ProduzDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function AggiornaProduz(ByVal PRODOT As String, ByVal STATO As String, ByVal IDOPERATOREATTIVO As Long, ByVal Original_Param5 As Long) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(1)
            If (PRODOT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PRODOT")
            Else
                command.Parameters(0).Value = CType(PRODOT,String)
            End If
            If (STATO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("STATO")
            Else
                command.Parameters(1).Value = CType(STATO,String)
            End If
            command.Parameters(2).Value = CType(IDOPERATOREATTIVO,Long)
            command.Parameters(3).Value = CType(Original_Param5,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function CambiaStato(ByVal PRODOT As String, ByVal STATO As String, ByVal IDOPERATOREATTIVO As Long, ByVal Original_Param5 As Long) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(2)
            If (PRODOT Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PRODOT")
            Else
                command.Parameters(0).Value = CType(PRODOT,String)
            End If
            If (STATO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("STATO")
            Else
                command.Parameters(1).Value = CType(STATO,String)
            End If
            command.Parameters(2).Value = CType(IDOPERATOREATTIVO,Long)
            command.Parameters(3).Value = CType(Original_Param5,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function CopiaDaEsistente(ByVal Fase As String, ByVal RigaOriginale As Integer) As Integer
            Dim command As Global.System.Data.Odbc.OdbcCommand = Me.CommandCollection(3)
            If (Fase Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fase")
            Else
                command.Parameters(0).Value = CType(Fase,String)
            End If
            command.Parameters(1).Value = CType(RigaOriginale,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
