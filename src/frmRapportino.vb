' Drives a dialog that starts or closes a production work report for one job row and operator. The
' constructor loads the job into a miaLavorazione snapshot, then looks for an open report for that
' row and operator. If several reports share the article, operator and phase and the user
' confirms, the form switches to multi-job mode and keeps them in mElencoMultiLavoro. Together,
' txtIDRapportino and mElencoMultiLavoro pick one of SalvaRapportino's three paths: start a new
' report, close one report through frmConfermaQta, or close every multi-job report by splitting
' the elapsed time. On load, a new report for a job that already has a report summary first goes
' through frmRilavorazione and is then saved at once.
Option Explicit On
Imports Timeline2.Produzione
Public Class frmRapportino


    ''' <summary>
    ''' Not created here: the constructor stores the adapter passed by the caller, so job-row
    ''' updates go through the caller's instance.
    ''' </summary>
    Private appLavorazioni As ProduzioneTableAdapters.ProduzTableAdapter
    Private appRapportini As New ProduzioneTableAdapters.RapportinoTableAdapter
    Private appMacchina As New ProduzioneTableAdapters.MacchineTableAdapter

    ''' <summary>
    ''' Raw job row from GetDataComandebyID; RapportinoGiaEsistente reads its idriga, so
    ''' CaricaLavorazione must run before that check.
    ''' </summary>
    Private mLavorazione As DataRow
    Private mMiaLavorazione As miaLavorazione
    Private mIDOperatore As Integer
    ''' <summary>
    ''' Holds the ID of the report being closed, or of the one just created.
    ''' CaricaRapportino(DataTable) sets it to 0 in multi-job mode, where each report is closed by
    ''' its own MultiLavoro.ID instead.
    ''' </summary>
    Private mIDRapportino As Integer
    ''' <summary>
    ''' Nothing means single-report mode. CaricaRapportino(DataTable) sets a list, and an empty list
    ''' still counts as single mode in SalvaRapportino's first test. ControllaSeRilavorazione checks
    ''' only for Nothing.
    ''' </summary>
    Private mElencoMultiLavoro As List(Of MultiLavoro)

    ''' <summary>
    ''' Sum of the multi-job quantities, used as the divisor when the worked seconds are shared out.
    ''' If it is 0, that division throws and the save fails through the Catch.
    ''' </summary>
    Private decQtaMultiLavoro As Decimal

    ''' <summary>
    ''' One report of a multi-job close: its report ID, its quantity (which sets its share of the
    ''' time) and its start.
    ''' </summary>
    Private Class MultiLavoro
        Public dtaInizio As Date
        Public ID As Integer
        Public Qta As Decimal
        Sub New(ByVal appID As Integer, ByVal appQta As Decimal, ByVal appDtaInizio As Date)
            ID = appID
            Qta = appQta
            dtaInizio = appDtaInizio
        End Sub
    End Class

    ''' <summary>
    ''' Read-only snapshot of one job row, plus the phase description looked up from the LAV table.
    ''' </summary>
    Public Class miaLavorazione
        Private mNumeroOrdine As String
        Public ReadOnly Property NumeroOrdine() As String
            Get
                Return mNumeroOrdine
            End Get
        End Property

        Private mCodiceArticolo As String
        Private mDescrizioneArticolo As String
        Private mRigaOrdine As Integer
        Private mRowID As Integer
        Private mCodiceCliente As String
        Private mRagioneSocialeCliente As String

        Private mQuantitaDaProdurre As Decimal
        Public ReadOnly Property QuantitaDaProdurre() As Decimal
            Get
                Return mQuantitaDaProdurre
            End Get
        End Property

        Public ReadOnly Property CodiceArticolo() As String
            Get
                Return mCodiceArticolo
            End Get
        End Property

        Public ReadOnly Property RigaOrdine() As Integer
            Get
                Return mRigaOrdine
            End Get
        End Property

        Public ReadOnly Property CodiceCliente() As String
            Get
                Return mCodiceCliente
            End Get
        End Property

        Public ReadOnly Property DescrizioneArticolo() As String
            Get
                Return mDescrizioneArticolo
            End Get
        End Property

        Public ReadOnly Property RowID() As Integer
            Get
                Return mRowID
            End Get
        End Property

        Public ReadOnly Property RagioneSocialeCliente() As String
            Get
                Return mRagioneSocialeCliente
            End Get
        End Property

        Private mLavorazione As String
        Public ReadOnly Property Lavorazione() As String
            Get
                Return mLavorazione
            End Get
        End Property

        Private mFase As String
        Public ReadOnly Property Fase() As String
            Get
                Return mFase
            End Get
        End Property

        ''' <summary>
        ''' CStr, CInt and CDec throw on a DBNull column, so every listed column must be filled.
        ''' </summary>
        Public Sub New(ByRef appLavorazione As DataRow)
            Dim TaT As New ProduzioneTableAdapters.TabelleTableAdapter
            mNumeroOrdine = CStr(appLavorazione("NUMORD"))
            mCodiceArticolo = CStr(appLavorazione("CODART"))
            mCodiceCliente = CStr(appLavorazione("CODCLI"))
            mRagioneSocialeCliente = CStr(appLavorazione("RAGSOC"))
            mRowID = CInt(appLavorazione("idriga"))
            mRigaOrdine = CInt(appLavorazione("RIGORD"))
            mQuantitaDaProdurre = CDec(appLavorazione("QTA"))
            mDescrizioneArticolo = CStr(appLavorazione("DESART"))
            Dim strL As String
            mFase = CStr(appLavorazione("FASE"))
            ' Loads the whole LAV table and takes the description of the first row whose code
            ' equals the phase. When nothing matches, Lavorazione becomes an empty string rather
            ' than Nothing.
            strL = (From x As TabelleRow In TaT.GetData("LAV")
                   Where x.codice = mFase
                       Select x.descrizione).FirstOrDefault

            If strL Is Nothing Then
                mLavorazione = ""
            Else
                mLavorazione = strL
            End If

        End Sub

    End Class

    ''' <summary>
    ''' The ID of the report created or loaded by this form; it is 0 after a multi-job load.
    ''' </summary>
    Public ReadOnly Property IDRapportino() As Integer
        Get
            Return mIDRapportino
        End Get
    End Property

    ''' <summary>
    ''' Closes with OK only when the save succeeds; a cancelled quantity dialog or an error leaves
    ''' the form open.
    ''' </summary>
    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        'CHIUDO IL RAPPORTINO
        If SalvaRapportino(True) Then
            Me.DialogResult = DialogResult.OK
            frmMain.pulisciRicerca()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True on a completed save. It returns False when the user cancels frmConfermaQta, and
    ''' also after any exception, because the Catch has no Return and the default is False. In the
    ''' closing branch the flag is reassigned from the phase, and the other two branches never read
    ''' it.
    ''' </summary>
    Private Function SalvaRapportino(ByVal blnConfermaQta As Boolean) As Boolean
        Try
            ' Start path: no loaded report and no multi-job list. An empty list is treated the
            ' same as Nothing here.
            If Me.txtIDRapportino.Text = "" And (mElencoMultiLavoro Is Nothing OrElse mElencoMultiLavoro.Count = 0) Then

                ' UN RAPPORTINO DI INIZIO LAVORAIONE
                mIDRapportino = CInt(appRapportini.GetNuovoIdRapportino)
                ' The start time is always the current time, whatever the picker showed.
                dtaDa.Value = Now
                dtaDa.Checked = True

                appRapportini.Aggiungi(mIDRapportino, mMiaLavorazione.RowID, mIDOperatore, CInt(lblMacchina.Tag), dtaDa.Value, Nothing, Nothing, Nothing, CInt(Me.txtTipo.Text))
                ' Marks the job row with state 2, the same code used below when open reports
                ' remain.
                appLavorazioni.AggiornaProduz("NO", 2, mIDOperatore, mMiaLavorazione.RowID)

                Return True

            ElseIf Me.txtIDRapportino.Text <> "" Then
                ' nel caso di un rapportino semplice 
                Dim blnRapportinoSemplice As Boolean
                ' Type 0 counts as a simple report; any other type does not.
                If CInt(Me.txtTipo.Text) = 0 Then
                    blnRapportinoSemplice = True
                Else
                    blnRapportinoSemplice = False
                End If

                ' Only the first letter of the phase description matters: P or B always asks for
                ' the quantity and is never simple. An empty description makes Substring throw,
                ' which ends in the Catch.
                Select Case mMiaLavorazione.Lavorazione.Substring(0, 1)
                    Case "P", "B"
                        blnRapportinoSemplice = False
                        blnConfermaQta = True
                    Case Else
                        blnConfermaQta = False
                End Select

                'STO CHIUDENDO UN RAPPORTINO DI PRODUZIONE
                'RECUPERO LA QUANTITA PRECEDENTEMENTE PRODOTTA PER QUESTA RIGA
                Dim frmConfermaQta As frmConfermaQta
                ' The close time is passed only when the picker is checked; otherwise
                ' frmConfermaQta gets Nothing.
                If Me.dtaA.Checked Then
                    frmConfermaQta = New frmConfermaQta(mMiaLavorazione.QuantitaDaProdurre, QuantitaProdotta(mMiaLavorazione.RowID), blnConfermaQta, Me.dtaA.Value, dtaDa.Value, blnRapportinoSemplice)
                Else
                    frmConfermaQta = New frmConfermaQta(mMiaLavorazione.QuantitaDaProdurre, QuantitaProdotta(mMiaLavorazione.RowID), blnConfermaQta, Nothing, dtaDa.Value, blnRapportinoSemplice)
                End If
                frmConfermaQta.ShowDialog()
                'Modalita di chiusura rapportino
                If frmConfermaQta.DialogResult = DialogResult.OK Then
                    Me.dtaA.Checked = True
                    Me.dtaA.Value = frmConfermaQta.DataChiusura
                    Me.dtaA.Checked = True
                    ' Convert.ToInt32 rounds halves to the nearest even number, so a quantity of
                    ' 2.5 is stored as 2 and 3.5 as 4.
                    appRapportini.ChiudiRapportino(Me.dtaA.Value, Now, Convert.ToInt32(frmConfermaQta.Quantita), mIDRapportino)

                    ' A full close writes state 3 with both SI and NO. Otherwise the state depends
                    ' on whether report mIDRapportino is still open: 2 if so, 1 if not.
                    If frmConfermaQta.ChiudiRapportino Then
                        appLavorazioni.AggiornaProduz("SI", 3, mIDOperatore, mMiaLavorazione.RowID)
                        appLavorazioni.AggiornaProduz("NO", 3, mIDOperatore, mMiaLavorazione.RowID)
                    Else

                        Dim elencoRapportiniAperti As List(Of RapportinoRow) = appRapportini.GetDataByIDRapportinoAperto(mIDRapportino).ToList
                        If elencoRapportiniAperti.Count > 0 Then
                            appLavorazioni.AggiornaProduz("NO", 2, mIDOperatore, mMiaLavorazione.RowID)
                        Else
                            appLavorazioni.AggiornaProduz("NO", 1, mIDOperatore, mMiaLavorazione.RowID)
                        End If
                    End If
                    Return True

                Else
                    'L'UTENTE HA SCELTO DI ABORTIRE L'OPERAZIONE
                    Return False
                End If
            Else

                'QUI DEVE PARTIRE IL GIRO FINESTRA PER SETTARE LE QUANTITA OPERATORE
                'LA CHIUSURA E IN STARTS SI O NISSINE NO
                Dim dtaInizio As Date
                Dim dtaFine As Date

                ' Seconds worked by the whole group. If the end is before the start, this is
                ' negative and the slots run backwards.
                Dim liSecondiLavorati As Long = DateDiff(DateInterval.Second, Me.dtaDa.Value, Me.dtaA.Value)
                dtaInizio = Me.dtaDa.Value

                'MULTIPLO CHIUDO I MULTI LAVORO
                '- i Lavori si distribuiscono unifromemente utilizzando le quantita immesse 
                Dim intI As Integer = 0
                For Each mioLavoro As MultiLavoro In mElencoMultiLavoro
                    intI += 1
                    ' The names are swapped: dtaFine holds the start of the current slot and
                    ' dtaInizio its end, which becomes the next slot's start.
                    dtaFine = dtaInizio
                    ' Each slot's length is proportional to its quantity. For example, with 3600
                    ' seconds and quantities 10 and 30 (total 40), the first slot lasts 3600*10/40
                    ' = 900 seconds and the second fills the rest.
                    dtaInizio = dtaInizio.AddSeconds((liSecondiLavorati * mioLavoro.Qta / decQtaMultiLavoro))

                    ' The last slot ends exactly at the picker's end time, so rounding in
                    ' AddSeconds never leaves a gap or overlap at the end.
                    If intI = mElencoMultiLavoro.Count Then
                        appRapportini.ChiudiMultiLavoro(dtaFine, Me.dtaA.Value, Now, Convert.ToInt32(mioLavoro.Qta), mioLavoro.ID)
                    Else
                        appRapportini.ChiudiMultiLavoro(dtaFine, dtaInizio, Now, Convert.ToInt32(mioLavoro.Qta), mioLavoro.ID)
                    End If
                    ' Each report's job row is looked up through its report ID, so every job in
                    ' the group is set to state 3, not just the form's own row.
                    appLavorazioni.AggiornaProduz("NO", 3, mIDOperatore, appRapportini.GetDataByIdRapportino(mioLavoro.ID)(0).idriga)
                Next
                Return True
            End If


        Catch ex As Exception
            MsgBox("ERRORE NELLA CREAZIONE DEL RAPPORTINO! Avvisare l'assistenza. ", MsgBoxStyle.Critical, "Rapportino non salvato")
            Try
                ' The exception message overwrites a fixed text file. Any failure while writing it
                ' is ignored, so the message box is the only sure signal.
                Dim sw As System.IO.StreamWriter = System.IO.File.CreateText("C:\ERR_RAPP.txt")
                sw.WriteLine("ERRORE NELLA CREAZIONE DEL RAPPORTINO!")
                sw.Write(ex.Message)
                sw.Close()
                sw = Nothing
            Catch ex2 As Exception

            End Try

        End Try

    End Function

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs only for a new report. It is skipped in multi-job mode and when a report was loaded.
    ''' </summary>
    Private Sub frmRapportino_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'mando subito a video il form di rilavorazione
        If Me.txtIDRapportino.Text = "" Then
            Dim totQta As Integer
            Dim totTempo As DateTimeOffset
            Dim totRapp As Integer
            Dim intTipoAttivo As Integer
            ' The ByRef arguments are filled only when the method returns True.
            If ControllaSeRilavorazione(totQta, totTempo, totRapp, intTipoAttivo) Then
                Dim frmRila As New frmRilavorazione
                ' The value returned by the rework dialog becomes the report type; SalvaRapportino
                ' passes it to Aggiungi.
                Me.txtTipo.Text = CStr(frmRila.ChiediRilavorazione(totQta, totTempo, totRapp, intTipoAttivo, mMiaLavorazione.Lavorazione))
                'TIPO 2 = MANCATA RILAVORAZIONE
                If CInt(Me.txtTipo.Text) = 2 Then
                    Me.Close()
                    Exit Sub
                End If

                ' A new report is saved immediately, without waiting for OK. If the save fails,
                ' the form stays open.
                If Me.SalvaRapportino(True) Then
                    Me.DialogResult = DialogResult.OK
                    frmMain.pulisciRicerca()
                    Me.Close()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Order matters: the job must be loaded and the operator set before RapportinoGiaEsistente
    ''' queries open reports by row and operator.
    ''' </summary>
    Sub New(ByRef dbLavorazioni As ProduzioneTableAdapters.ProduzTableAdapter, ByVal rowID As Integer, ByVal OperatoreID As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        appLavorazioni = dbLavorazioni
        mElencoMultiLavoro = Nothing
        CaricaLavorazione(rowID)

        mIDOperatore = OperatoreID
        lblLavorazione.Text = Me.txtLavorazione.Text

        If RapportinoGiaEsistente() Then
            'controllo che non sia un multi-lavoro
            If Not ControlloMultiLavoro(mMiaLavorazione.CodiceArticolo, mMiaLavorazione.Fase) Then
                Me.txtIDRapportino.Text = CStr(mIDRapportino)
                OK_Button.Text = "Chiudi Rapportino "
                Ok_Lavorazione.Text = "Termina Lavoro"
                Ok_Lavorazione.Visible = False
            Else
                'multi lavoro
                OK_Button.Text = "Chiudi MULTI LAVORO "
                Ok_Lavorazione.Text = "Termina Lavoro"
                Ok_Lavorazione.Visible = False
            End If
        Else
            ' A new report uses the machine from the application settings. For an existing report,
            ' CaricaRapportino has already set the tag from the report row.
            lblMacchina.Tag = CStr(My.Settings.IdMacchina)
            OK_Button.Text = "Inizio Rapportino "
            Ok_Lavorazione.Visible = False
            Me.txtIDRapportino.Text = ""
        End If

        ' The tag may be a string or the integer -1; CInt accepts both. When no machine row
        ' matches, three dashes are shown.
        Dim mMacchina As MacchineRow = (From Riga As MacchineRow In appMacchina.GetMacchina(CInt(lblMacchina.Tag))).FirstOrDefault
        If mMacchina Is Nothing Then
            lblMacchina.Text = "---"
        Else
            lblMacchina.Text = mMacchina.descrizione
        End If


    End Sub

    ''' <summary>
    ''' True when this job already has closed reports; the arguments then take their totals.
    ''' </summary>
    Private Function ControllaSeRilavorazione(ByRef totQta As Integer, ByRef totTempo As DateTimeOffset, ByRef totRapp As Integer, ByRef TipoAttivo As Integer) As Boolean
        ' Only a new report can be a rework: a multi-job close leaves txtIDRapportino empty too.
        If mElencoMultiLavoro IsNot Nothing Then Return False
        ' A summary row for the job row means the job already has reports; no row means it is not
        ' a rework.
        Dim taRiepilogo As New ProduzioneTableAdapters.RapportiniSuIdRigaTableAdapter
        Dim riepilogo As RapportiniSuIdRigaRow = taRiepilogo.GetDataByIdRiga(mMiaLavorazione.RowID).FirstOrDefault
        If riepilogo Is Nothing Then
            Return False
        End If
        totQta = riepilogo.totqta
        ' Seconds are carried as an offset from DateTimeOffset.MinValue. For example, tempo = 5400
        ' gives 01:30 on the first day.
        totTempo = DateTimeOffset.MinValue.AddSeconds(riepilogo.tempo)
        totRapp = riepilogo.totrapportini
        TipoAttivo = riepilogo.stato
        Return True
    End Function

    ''' <summary>
    ''' Quantity already recorded for the job row, passed to frmConfermaQta as the amount produced
    ''' so far.
    ''' </summary>
    Private Function QuantitaProdotta(ByVal intIDRiga As Integer) As Decimal
        Return CDec(appRapportini.QuantitaLavorataPerRiga(intIDRiga))
    End Function

    ''' <summary>
    ''' Adds the row's qta column to the running total passed by reference.
    ''' </summary>
    Private Sub sommaDati(ByRef dati As DataRow, ByRef decQta As Decimal)
        decQta = CDec(dati("qta")) + decQta
    End Sub

    Private Function RapportinoGiaEsistente() As Boolean
        ' Only the first open report for this row and operator is loaded, even if there are
        ' several.
        Dim mDataRapportino As DataRow = (From r As RapportinoRow In appRapportini.RapportinoPerIdRigaIdOperatoreAperti(CInt(mLavorazione("idriga")), mIDOperatore)).FirstOrDefault
        If mDataRapportino Is Nothing Then
            'IL RAPPORTINO NON ESISTE LO CREO
            Return False
        Else
            'RAPPORTINO CHIUSO
            Me.BackColor = Color.LightSalmon
            CaricaRapportino(mDataRapportino)
            Return True
        End If

    End Function
    Private Function ControlloMultiLavoro(ByVal strCodiceArticolo As String, ByVal strLavorazione As String) As Boolean
        'se trovo più rapportini per lo stesso articolo e per lo stesso operatore
        'chiedo all'operatore se è un MultiLavoro o no

        Dim mDataRapportino As Produzione.RapportinoDataTable = appRapportini.RapportiniMultiLavoro(strCodiceArticolo, mIDOperatore, strLavorazione)

        ' A single match, or none, is a normal report; the confirmation dialog appears only for
        ' two or more.
        If mDataRapportino Is Nothing OrElse mDataRapportino.Count <= 1 Then
            Return False
        End If

        ' The dialog lists every matching report, and confirming loads all of them as one
        ' multi-job group.
        Dim frmRichiesta As New frmRichiestaConferma(mDataRapportino)
        If frmRichiesta.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'MULTI LAVORO
            Me.BackColor = Color.LightSalmon
            CaricaRapportino(mDataRapportino)
            Return True
        Else
            'RAPPORTINO NORMALE
            Return False
        End If

    End Function
    ''' <summary>
    ''' Resets the multi-job state and sets the type back to 0, so each load starts in single mode
    ''' with a simple report.
    ''' </summary>
    Private Sub CaricaLavorazione(ByVal rowID As Long)
        mLavorazione = (From r As ProduzRow In appLavorazioni.GetDataComandebyID(CInt(rowID))).FirstOrDefault
        decQtaMultiLavoro = 0
        mElencoMultiLavoro = Nothing
        mMiaLavorazione = New miaLavorazione(mLavorazione)
        Me.txtNumeroOrdine.Text = mMiaLavorazione.NumeroOrdine
        Me.txtNumeroRiga.Text = CStr(mMiaLavorazione.RigaOrdine)
        Me.txtCodiceArticolo.Text = mMiaLavorazione.CodiceArticolo
        Me.txtDescrizione.Text = mMiaLavorazione.DescrizioneArticolo
        Me.txtCodiceCliente.Text = mMiaLavorazione.CodiceCliente
        Me.txtDesCliente.Text = mMiaLavorazione.RagioneSocialeCliente
        Me.txtLavorazione.Text = mMiaLavorazione.Lavorazione
        Me.txtTipo.Text = "0"

    End Sub
    ''' <summary>
    ''' The list is created before the Nothing check, so a failed call still leaves an empty list.
    ''' </summary>
    Private Sub CaricaRapportino(ByRef mDataRapportino As Produzione.RapportinoDataTable)
        Dim dtaInizio As Date = Nothing
        Dim qtaTot As Decimal = 0

        mElencoMultiLavoro = New List(Of MultiLavoro)
        If mDataRapportino Is Nothing Then
            Throw New Exception("Errore nel caricamento del MULTILAVORO ")
        End If
        For Each a As RapportinoRow In mDataRapportino
            ' The group start is the first row's start in the order the table returns, not
            ' necessarily the earliest.
            If dtaInizio = Nothing Then
                dtaInizio = a.inizio
            End If
            qtaTot += a.qta
            mElencoMultiLavoro.Add(New MultiLavoro(a.idrapportino, a.qta, a.inizio))
        Next

        ' In multi-job mode the end picker is preset to now and enabled, so the elapsed time runs
        ' from the first start to the moment of closing.
        mIDRapportino = 0
        dtaDa.Value = dtaInizio
        dtaDa.Checked = True

        dtaA.Value = Now
        dtaA.Checked = True
        dtaA.Enabled = True

        txtNumeroOrdine.Text = "<Multi Lavoro>"
        txtNumeroRiga.Text = "<Multi Lavoro>"
        txtCodiceArticolo.Text = mMiaLavorazione.CodiceArticolo
        txtDescrizione.Text = mMiaLavorazione.DescrizioneArticolo
        txtCodiceCliente.Text = "<Multi Lavoro>"
        txtDesCliente.Text = "<Multi Lavoro>"

        decQtaMultiLavoro = qtaTot

        txtLavorazione.Text = mMiaLavorazione.Lavorazione

    End Sub
    ''' <summary>
    ''' Loads a report by ID. Unlike the DataRow overload, it leaves the machine tag unchanged.
    ''' </summary>
    Private Sub CaricaRapportino(ByVal RapportinoID As Integer)
        Dim mDataRapportino As DataRow = (From r As RapportinoRow In appRapportini.GetDataByIdRapportino(RapportinoID)).FirstOrDefault
        If mDataRapportino Is Nothing Then
            Throw New Exception("Errore nel caricamento del rapportino numero " & RapportinoID)
        End If
        mIDRapportino = CInt(mDataRapportino("IDRapportino"))
        Me.txtTipo.Text = CStr(mDataRapportino("Tipo"))
        dtaDa.Value = CDate(mDataRapportino("Inizio"))
        dtaDa.Checked = True

    End Sub

    Private Sub CaricaRapportino(ByRef mDataRapportino As DataRow)
        If mDataRapportino Is Nothing Then
            Throw New Exception("Errore nel caricamento del rapportino")
        End If
        mIDRapportino = CInt(mDataRapportino("IDRapportino"))
        dtaDa.Value = CDate(mDataRapportino("Inizio"))
        Me.txtTipo.Text = CStr(mDataRapportino("Tipo"))
        ' A missing machine gives the tag -1, which the constructor then looks up as a machine ID.
        If mDataRapportino("idmacchina") IsNot DBNull.Value Then
            lblMacchina.Tag = CStr(mDataRapportino("idmacchina"))
        Else
            lblMacchina.Tag = -1
        End If


        dtaDa.Checked = True

    End Sub

    ''' <summary>
    ''' Unlike OK, this path closes without calling frmMain.pulisciRicerca. The False flag does not
    ''' change what is saved.
    ''' </summary>
    Private Sub Ok_Lavorazione_Click(sender As System.Object, e As System.EventArgs) Handles Ok_Lavorazione.Click
        If Me.SalvaRapportino(False) Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' An Enter key press that reaches the button is replaced with a null character and marked
    ''' handled.
    ''' </summary>
    Private Sub OK_Button_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles OK_Button.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            e.KeyChar = ControlChars.NullChar
            e.Handled = True
        End If
    End Sub

End Class
