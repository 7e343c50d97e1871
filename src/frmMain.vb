' Runs a shop-floor terminal's main screen: it checks for updates, loads the phase descriptions,
' has an operator log in and then lists the terminal's jobs in the grid. The list comes from the
' order line of a scanned barcode, from every open job, or from the operator's own jobs with open
' reports, and a single barcode match opens its report dialog at once. New jobs are copied from a
' line's first job for phases of this terminal that the line lacks. Timers handle idle logout,
' which closes owned dialogs and returns to the operator choice, and a periodic maintenance check
' that blinks its button while one is overdue.
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports System.ComponentModel
Imports Janus.Windows.GridEX

Public Class frmMain


  ''' <summary>
  ''' Supplies the idle time that Timer1_Tick compares with its limit to force a return to operator
  ''' choice.
  ''' </summary>
  Dim controlloInattivita As New Input

  ''' <summary>
  ''' Created anew at each confirmed login in ScegliOperatore; every job query, copy and report
  ''' dialog goes through it, so it must exist before CaricaGriglia runs.
  ''' </summary>
  Private appLavorazioni As ProduzioneTableAdapters.ProduzTableAdapter
  ''' <summary>
  ''' Loaded once with the "LAV" table and used only to turn phase codes into descriptions when
  ''' offering new jobs.
  ''' </summary>
  Private appTabella As Produzione.TabelleDataTable
  Private appRapportini As Produzione.RapportinoDataTable
  Private mIDOperatore As Integer


  ''' <summary>
  ''' Chooses the query in CaricaGriglia when no barcode is typed: True lists every open job of the
  ''' terminal, False only the operator's jobs with reports.
  ''' </summary>
  Private bTuttiIRapportini As Boolean

  Public Function IDOperatore() As Integer
    Return mIDOperatore
  End Function


  Public ReadOnly Property MacchinaDefault() As String
    Get
      Return "999"
    End Get
  End Property

  Public ReadOnly Property LavorazioneDefault() As String
    Get
      Return "X"
    End Get
  End Property


  Public Sub New()

    ' Chiamata richiesta da progettazione.
    InitializeComponent()


    ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
    Dim updater As New AutoUpdate.AutoUpdate
    Dim listfiles As New List(Of String)
    listfiles.Add(My.Settings.Terminale)
    ' When the updater returns True the process ends here, before any table is read or any login
    ' is shown.
    If updater.AutoUpdate("", My.Settings.RemotePath, My.Settings.RemoteIPPing, "", "", listfiles) Then End
    Dim TT As New ProduzioneTableAdapters.TabelleTableAdapter


    ' Phase descriptions are read once per run, so later changes to that table appear only after a
    ' restart.
    appTabella = TT.GetData("LAV")

    bTuttiIRapportini = False
    ' The login runs inside the constructor, so mIDOperatore is already set when
    ' ControllaManutenzione filters maintenance by operator just below.
    Call AvviaLogin()

    tmrCheckManutenzione.Start()
    ControllaManutenzione()

    Me.Text = Me.Text & " Terminale: " & My.Settings.Terminale & " / Versione SW: ---" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision

    ' The KeyDown handler has no Handles clause, so it is wired here; Enter in the code box
    ' depends on this line.
    AddHandler txtCodiceRiga.KeyDown, AddressOf txtCodiceRiga_KeyDown
  End Sub

	Private Sub AvviaLogin()
		GridEX1.Visible = False
		bTuttiIRapportini = False
		Dim taRapportini As New ProduzioneTableAdapters.RapportinoTableAdapter
		appRapportini = taRapportini.GetData
		Call ScegliOperatore()
	End Sub

  Private Sub frmMain_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
    Timer1.Enabled = True
  End Sub
  ''' <summary>
  ''' Load runs after the constructor's login, so appLavorazioni already exists when the grid is
  ''' filled; a failed read of the row-height setting falls back to 70.
  ''' </summary>
  Private Sub frmMain_Load(sender As System.Object, e As EventArgs) Handles MyBase.Load
    Call CaricaGriglia(False)
    Try
      Me.GridEX1.RootTable.RowHeight = My.Settings.AltezzaRighe
    Catch ex As Exception
      Me.GridEX1.RootTable.RowHeight = 70
    End Try

  End Sub

  Private Sub txtCodiceRiga_GotFocus(sender As Object, e As EventArgs) Handles txtCodiceRiga.GotFocus
    txtCodiceRiga.SelectAll()
  End Sub

  Private Function RitornaFiltriComuniFase() As Integer
    ' The terminal setting is converted to Integer and passed to every job query as the terminal
    ' filter.
    Return My.Settings.Terminale
  End Function

  Private Sub GridEX1_RowDoubleClick(sender As Object, e As RowActionEventArgs) Handles GridEX1.RowDoubleClick
    Call ApriRigaSelezionata()
  End Sub
  Private Sub ApriRigaSelezionata()
    Dim intID As Integer
    Try
      ' Takes IDRIGA from the grid's current row; with no current row the read throws and the
      ' message box below reports it.
      intID = GridEX1.GetRow(GridEX1.Row).Cells("IDRIGA").Value
      ApriIDLavorazione(intID)
    Catch ex As Exception

      MsgBox("Errore nella creazione della lavorazione selezionata." & vbNewLine & Err.Description)
      Exit Sub

    End Try
  End Sub

  ''' <summary>
  ''' Opens the report dialog modally; only an OK result clears the code and reloads the personal
  ''' view, passing True so the reload cannot open another report.
  ''' </summary>
  Private Sub ApriIDLavorazione(intID As Integer)
    Dim fmrRap As frmRapportino

    Try
      fmrRap = New frmRapportino(appLavorazioni, intID, mIDOperatore)

      If Not (fmrRap Is Nothing) Then
        fmrRap.ShowDialog(Me)
        If fmrRap.DialogResult = Windows.Forms.DialogResult.OK Then
          Me.txtCodiceRiga.Text = ""
          Call VisualizzaRapportiniApertiPersonali(True)
        End If
        fmrRap.Dispose()
      End If
    Catch ex As Exception
      MsgBox("Errore nella creazione della lavorazione selezionata." & vbNewLine & Err.Description)
    End Try

  End Sub


  ''' <summary>
  ''' Empties the grid and leaves the code box selected so the next scan replaces the old text.
  ''' </summary>
  Public Sub pulisciRicerca()
    GridEX1.DataSource = Nothing
    txtCodiceRiga.SelectAll()
    txtCodiceRiga.Focus()
  End Sub

  Private Function NoNull(ByRef app As Object, Optional strStringaNull As String = "") As String
    If app Is Nothing Then
      Return strStringaNull
    Else
      Return app
    End If
  End Function

  Private Sub VisualizzaTuttiIRapportini()

    bTuttiIRapportini = True
    cmdCambiaVisualizzazione.Text = "Esci"
    Call CaricaGriglia(False)


  End Sub
  Private Sub VisualizzaRapportiniApertiPersonali(blnNonAprireRapportini As Boolean)
    bTuttiIRapportini = False
    cmdCambiaVisualizzazione.Text = "Tutti i Lavori"
    Call CaricaGriglia(blnNonAprireRapportini)
  End Sub
  ''' <summary>
  ''' Fills the grid with this terminal's jobs: those of the order line whose barcode is in
  ''' txtCodiceRiga, else every open job (all-jobs view) or the operator's jobs with an open report.
  ''' A barcode that finds exactly one job opens it, unless blnNonAprireRapportini is True.
  ''' </summary>
  Private Sub CaricaGriglia(blnNonAprireRapportini As Boolean)
    Dim dati As Produzione.ProduzDataTable
    Try
      If txtCodiceRiga.Text <> "" Then
        ' The barcode becomes the order-line number; a code that is neither 15 nor 18 characters
        ' long gives "000000000", which converts to 0.
        dati = appLavorazioni.GetDataComande2(CInt(RitornaRigaOrdineDaCodiceABarre(txtCodiceRiga.Text)), RitornaFiltriComuniFase)
      ElseIf bTuttiIRapportini Then
        dati = appLavorazioni.GetDataComande(RitornaFiltriComuniFase)
      Else
        dati = appLavorazioni.GetComandeConRapportini(RitornaFiltriComuniFase, mIDOperatore)
      End If
      GridEX1.DataSource = dati
      ' Auto-opening needs a typed code and exactly one match, so the personal and all-jobs views
      ' never open a report by themselves.
      If txtCodiceRiga.Text <> "" And dati.Count = 1 And Not blnNonAprireRapportini Then
        Call ApriIDLavorazione(dati(0).idriga)
      End If
    Catch ex As Exception
      MsgBox("Errore nel caricamento delle lavorazioni." & vbNewLine & ex.Message, MsgBoxStyle.Critical)
    End Try
  End Sub

  Private Sub txtCodiceRiga_KeyDown(sender As Object, e As KeyEventArgs)
    If e.KeyCode = Keys.Enter And txtCodiceRiga.Text <> "" Then
      Call CaricaGriglia(False)
      ' An opened and confirmed report empties the code, so only a code that found nothing is left
      ' with an empty grid.
      If txtCodiceRiga.Text <> "" And GridEX1.RowCount = 0 Then
        MsgBox("Nessuna lavorazione trovata per il codice " & txtCodiceRiga.Text, MsgBoxStyle.Exclamation, "Riga non riconosciuta")
      End If
      txtCodiceRiga.SelectAll()
    End If
  End Sub

  ''' <summary>
  ''' Hides this form while the operator chooser is shown modally; cancelling the chooser, or any
  ''' exception in the login steps, ends the whole application.
  ''' </summary>
  Private Sub ScegliOperatore()
    Try

			Me.Hide()
      frmSceltaOperatore.ShowDialog(Me)

      If frmSceltaOperatore.DialogResult = Windows.Forms.DialogResult.OK Then
        ' A new adapter per login, so later queries and report dialogs work with the new operator.
        appLavorazioni = New ProduzioneTableAdapters.ProduzTableAdapter


        mIDOperatore = frmSceltaOperatore.CodiceOperatore
        Call ImpostaFiltriOperatore()

        Me.Show()
        GridEX1.Visible = True
        Call VisualizzaRapportiniApertiPersonali(False)

        ' Only the first row's STATO is tested; the value "2" raises the warning about reports
        ' left open.
        If GridEX1.RowCount > 0 And bTuttiIRapportini = False Then
          If GridEX1.GetRow(0).Cells("STATO").Value = "2" Then
            MsgBox("ATTENZIONE! Controllare i rapportini rossi!" & vbNewLine & "Rapportini non chiusi.", MsgBoxStyle.Exclamation, "RAPPORTINI APERTI")
            txtCodiceRiga.Focus()
          End If
        End If
        ' The idle timer is started only after a successful login, so idle time is not counted
        ' while the chooser is open.
        Timer1.Enabled = True
        Timer1.Start()

      Else
        GridEX1.Visible = False
        End
      End If

    Catch ex As Exception
      GridEX1.Visible = False
      End
    End Try


  End Sub


  Private Sub btnLogin_Click(sender As Object, e As EventArgs)
    Try
      Call ScegliOperatore()


      txtCodiceRiga.Focus()
    Catch ex As Exception
      MsgBox("Errore nell'avvio dell'applicazione!" & vbNewLine & Err.Description)
      GridEX1.Visible = False
      Exit Sub
    End Try
  End Sub

  ''' <summary>
  ''' Puts the operator id into the first condition of the grid's first four format conditions, so
  ''' row highlighting follows whoever is logged in; fewer than four conditions would throw here.
  ''' </summary>
  Private Sub ImpostaFiltriOperatore()
    GridEX1.RootTable.FormatConditions(0).FilterCondition.Conditions(0).Value1 = mIDOperatore
    GridEX1.RootTable.FormatConditions(1).FilterCondition.Conditions(0).Value1 = mIDOperatore
    GridEX1.RootTable.FormatConditions(2).FilterCondition.Conditions(0).Value1 = mIDOperatore
    GridEX1.RootTable.FormatConditions(3).FilterCondition.Conditions(0).Value1 = mIDOperatore

  End Sub

  Private Sub cmdCambiaVisualizzazione_Click(sender As Object, e As EventArgs) Handles cmdCambiaVisualizzazione.Click
    ' In the all-jobs view a click means logging in again; from the personal view it switches to
    ' all jobs and hides the button, which TornaOperatore shows again.
    If bTuttiIRapportini = True Then
      Try
        cmdCambiaVisualizzazione.Visible = True
        Call ScegliOperatore()
        txtCodiceRiga.Focus()
      Catch ex As Exception
        MsgBox("Errore nell'avvio dell'applicazione!" & vbNewLine & Err.Description)
        GridEX1.Visible = False
        Exit Sub
      End Try
			Else
				Call VisualizzaTuttiIRapportini()
				txtCodiceRiga.Focus()
			cmdCambiaVisualizzazione.Visible = False
			End If

  End Sub

  Private Sub CreaNuovaLavorazione()
    Dim appForm As fmrChiediRigaOrdine
    Dim strRiga As String = "<riga ordine>"
    Dim strBarcode As String = ""

    Try
      appForm = New fmrChiediRigaOrdine(strRiga)
      appForm.ShowDialog(Me)
      strBarcode = appForm.NumeroRiga
      ' The placeholder text, an empty answer and codes under 15 characters are ignored;
      ' exceptions from the overload, such as a line without jobs, end in the message below.
      If strBarcode <> strRiga And strBarcode <> "" And strBarcode.Length >= 15 Then
        Call CreaNuovaLavorazione(strBarcode)
      End If
    Catch
      MsgBox("Errore nell'individuazione della riga ordine per il barcode " & strBarcode & vbNewLine & "Errore nella ricerca della riga", MsgBoxStyle.Critical, "Riga non riconosciuta")
    End Try

  End Sub

  ''' <summary>
  ''' Offers the phases of this terminal that the barcode's order line lacks, up to four columns of
  ''' four, and creates the chosen one as a copy of the line's first job, then opens it.
  ''' </summary>
  Private Sub CreaNuovaLavorazione(strBarcode As String)
    Dim intRigaOrdine As Integer = CInt(RitornaRigaOrdineDaCodiceABarre(strBarcode))
    Dim lavorazioniOrdine As Produzione.ProduzDataTable = appLavorazioni.GetDataComandeByRigaOrdine(intRigaOrdine)
    If lavorazioniOrdine.Count = 0 Then
      Throw New Exception("Nessuna lavorazione per la riga ordine " & intRigaOrdine)
    End If

    Dim TL As New ProduzioneTableAdapters.TerminaleLavorazioniTableAdapter
    ' Phase codes assigned to this terminal, kept in table order; the order's own phases are
    ' compared with them next.
    Dim lstMie As List(Of String) = (From riga In TL.GetData Where riga.idterminale = My.Settings.Terminale Select riga.codicelavorazione).ToList
    Dim lstMancanti As List(Of String) = RecuperaLavorazioniMancanti(lstMie, (From riga In lavorazioniOrdine Select riga.fase).ToList)
    If lstMancanti.Count = 0 Then
      MsgBox("La riga ordine ha già tutte le lavorazioni di questo terminale.", MsgBoxStyle.Information, "Nessuna lavorazione da creare")
      Exit Sub
    End If

    ' Up to four groups of four phases; groups with nothing to fill stay Nothing, so 6 missing
    ' phases give groups of 4 and 2 and two Nothing groups, and a 17th phase onward is not
    ' offered.
    Dim cod(3) As List(Of String)
    Dim des(3) As List(Of String)
    For i = 0 To Math.Min(lstMancanti.Count, 16) - 1
      If i Mod 4 = 0 Then
        cod(i \ 4) = New List(Of String)
        des(i \ 4) = New List(Of String)
      End If
      cod(i \ 4).Add(lstMancanti(i))
      ' Falls back to the code itself when the phase table has no description for it.
      des(i \ 4).Add(If((From t In appTabella Where t.codice = lstMancanti(i) Select t.descrizione).FirstOrDefault, lstMancanti(i)))
    Next
    Dim frmScelta As New frmScegliLavorazione(cod(0), des(0), cod(1), des(1), cod(2), des(2), cod(3), des(3))
    frmScelta.ShowDialog(Me)

    Dim strFase As String = frmScelta.Lavorazione
    If strFase = "" Then
      MsgBox("Nessuna lavorazione scelta: nessuna lavorazione creata.", MsgBoxStyle.Information, "Nuova lavorazione")
      Exit Sub
    End If
    ' The new job is copied from the line's first job, then fetched by phase and order line to get
    ' its id for opening.
    appLavorazioni.CopiaDaEsistente(strFase, lavorazioniOrdine(0).idriga)
    Call ApriIDLavorazione(appLavorazioni.GetDataComandeOrdineFase(strFase, intRigaOrdine)(0).idriga)
  End Sub

  ''' <summary>
  ''' Returns the terminal's phases that do not appear among the order's phases, in the terminal
  ''' list's order; a code repeated in that list is returned once per occurrence.
  ''' </summary>
  Private Function RecuperaLavorazioniMancanti(lstMieLavorazioni As List(Of String), lstLavorazioniOrdine As List(Of String)) As List(Of String)
    Dim appListaDaTornare As New List(Of String)
    Dim strAppSrc As String

    For i = 0 To lstMieLavorazioni.Count - 1
      strAppSrc = (From appMio In lstLavorazioniOrdine Where appMio = lstMieLavorazioni(i)).FirstOrDefault
      If strAppSrc Is Nothing Then
        appListaDaTornare.Add(lstMieLavorazioni(i))
      End If
    Next
    Return appListaDaTornare
  End Function

  Private Function GetLavorazioni() As String
    Dim TL As New ProduzioneTableAdapters.TerminaleLavorazioniTableAdapter
    Dim lst As List(Of String) = (From riga In TL.GetData Where riga.idterminale = My.Settings.Terminale Select riga.codicelavorazione).ToList

    Return ConcatenaLista(lst)
  End Function

  ''' <summary>
  ''' Starts from a space, adds "code," for each item, drops the last character and trims: ["A","B"]
  ''' gives " A,B," then "A,B"; an empty list gives "".
  ''' </summary>
  Private Function ConcatenaLista(ByRef appLista As List(Of String)) As String
    Dim app As String
    Dim stringa As String = " "
    For Each app In appLista
      stringa &= app & ","
    Next
    Return stringa.Substring(0, stringa.Length - 1).Trim

  End Function

  ''' <summary>
  ''' Builds the nine-character order-line number from fixed positions: a 15-character code
  ''' "123456xxxxxx789" gives "123456789", and an 18-character code uses positions 3–8 and 15–17
  ''' instead.
  ''' </summary>
  Public Shared Function RitornaRigaOrdineDaCodiceABarre(strIdRigaDiProduzione As String) As String
    Select Case strIdRigaDiProduzione.Length
      Case 18
        Return strIdRigaDiProduzione.Substring(3, 6) & strIdRigaDiProduzione.Substring(15, 3)
      Case 15
        Return strIdRigaDiProduzione.Substring(0, 6) & strIdRigaDiProduzione.Substring(12, 3)
      Case Else
        Return "000000000"
    End Select
  End Function

  Private Sub creaLavorazione_Click(sender As Object, e As EventArgs) Handles creaLavorazione.Click
    Call CreaNuovaLavorazione()
    txtCodiceRiga.Focus()
  End Sub

  ''' <summary>
  ''' Clears the search and shows the operator chooser again; a cancelled chooser ends the
  ''' application, as in ScegliOperatore.
  ''' </summary>
  Public Sub TornaOperatore()
    cmdCambiaVisualizzazione.Visible = True
    Call pulisciRicerca()
    Call ScegliOperatore()
    txtCodiceRiga.Focus()
  End Sub

  Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
    Dim lastInput As Integer
    Const IdleTimeLimit As Integer = 30
    Dim frmTrovato As Boolean = False

    lastInput = controlloInattivita.GetLastInputTime
    ' Past the limit the timer stops first, so the closing of dialogs and the new login run once;
    ' the login restarts it.
    If lastInput > IdleTimeLimit Then
      Timer1.Stop()
      Timer1.Enabled = False
      ' The dialogs are found by their Owner: Mono's ShowDialog(owner) sets it without adding the
      ' dialog to OwnedForms.
      For Each frm As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Owner Is Me).ToList
        If Not frm.Name.ToUpper = "FRMSCELTAOPERATORE" Then
          Try

            'Torno a lista personale qui!
            frm.Close()
          Catch ex As Exception

          End Try
        Else
          frmTrovato = True
        End If
      Next
      ' If the operator chooser is already open it is left alone and no second login is started.
      If Not frmTrovato Then
        Call TornaOperatore()
      End If
    End If

  End Sub

  Private Sub ControllaManutenzione()
    Dim manutAttuale As Produzione.ManutenzioneRow
    Try


      Dim taMan As New ProduzioneTableAdapters.ManutenzioneTableAdapter


      ' Picks the overdue maintenance with the earliest due date for this terminal and operator;
      ' with none, the button label is reset and the blinking stops with its colour cleared.
      manutAttuale = (From manut In taMan.GetData(My.Settings.Terminale, 0, mIDOperatore) Where manut.prossima_programmazione < Now Select manut).OrderBy(Function(manut) manut.prossima_programmazione).FirstOrDefault

      If manutAttuale Is Nothing Then
        btnManutenzione.Text = "Controlla Manutenzioni"
        tmrBlinkManutenzione.Stop()
        btnManutenzione.StateStyles.FormatStyle.BackColor = Nothing

      Else
        tmrBlinkManutenzione.Start()
      End If
    Catch ex As Exception
      MsgBox("Errore nel recupero manutenzioni dal DB.", MsgBoxStyle.Critical)

    End Try

  End Sub

  Private Sub btnManutenzione_Click(sender As Object, e As EventArgs) Handles btnManutenzione.Click
    Dim taMan As New ProduzioneTableAdapters.ManutenzioneTableAdapter

    Dim elencoManut As EnumerableRowCollection(Of Produzione.ManutenzioneRow) = (From manut In taMan.GetData(My.Settings.Terminale, 0, mIDOperatore) Order By manut.prossima_programmazione Select manut)

    Dim daScedere As Integer
    Dim stato As Integer
    Dim lstManutenzioni As New List(Of frmScegliDaElenco.Elemento)

    For Each manut In elencoManut

      ' TotalDays is rounded to a whole number on assignment, so 1.4 days left gives 1 and state
      ' 1, while 2.6 gives 3 and state 2; a negative result means overdue, state 0.
      daScedere = manut.prossima_programmazione.Subtract(Now).TotalDays
      If daScedere < 0 Then
        stato = 0
      ElseIf daScedere > 1 Then
        stato = 2
      Else
        stato = 1
      End If

      lstManutenzioni.Add(New frmScegliDaElenco.Elemento(manut.id, manut.descrizione, manut.prossima_programmazione, stato, manut.macchina))
    Next
    Dim frmElenco As New frmScegliDaElenco(lstManutenzioni)

    frmElenco.ShowDialog()

    ' IdSelezionato is compared with Nothing, so closing the list without a choice records
    ' nothing.
    If Not frmElenco.IdSelezionato Is Nothing Then
      Call CreaManutenzione(frmElenco.IdSelezionato)
    End If

  End Sub

  Private Sub CreaManutenzione(intID As Integer)
    Dim taMan As New ProduzioneTableAdapters.ManutenzioneTableAdapter

    Dim manut As Produzione.ManutenzioneRow

    manut = (From manu In taMan.GetData(My.Settings.Terminale, 0, mIDOperatore) Where manu.id = intID Select manu).FirstOrDefault

    Dim nowdate As Date = Now
    Dim prossimadate As Date = manut.prossima_programmazione

    ' The history row keeps both the scheduled date and the moment the maintenance was recorded.
    taMan.InsertStoricoManutenzione(intID, mIDOperatore, prossimadate, nowdate, "")


    ' The next due date counts the repeat interval from now, not from the old schedule; a result
    ' on Saturday moves 2 days and on Sunday 1 day, so it always lands on a Monday.
    nowdate = nowdate.AddDays(manut.ripetizione)

    Select Case nowdate.DayOfWeek
      Case DayOfWeek.Saturday
        nowdate = nowdate.AddDays(2)
      Case DayOfWeek.Sunday
        nowdate = nowdate.AddDays(1)
    End Select


      taMan.AggiornaData(nowdate, intID)

  End Sub
  Private Sub tmrBlinkManutenzione_Tick(sender As Object, e As EventArgs) Handles tmrBlinkManutenzione.Tick
    ' Each tick swaps between salmon and no colour, giving the blink while ControllaManutenzione
    ' keeps this timer running.
    If btnManutenzione.StateStyles.FormatStyle.BackColor = Color.Salmon Then
      btnManutenzione.StateStyles.FormatStyle.BackColor = Nothing
    Else
      btnManutenzione.StateStyles.FormatStyle.BackColor = Color.Salmon
    End If
  End Sub

  Private Sub tmrCheckManutenzione_Tick(sender As Object, e As EventArgs) Handles tmrCheckManutenzione.Tick
    Call ControllaManutenzione()
  End Sub

  Private Sub txtCodiceRiga_TextChanged(sender As Object, e As EventArgs) Handles txtCodiceRiga.TextChanged

  End Sub

  Private Sub GridEX1_FormattingRow(sender As Object, e As RowLoadEventArgs) Handles GridEX1.FormattingRow

  End Sub

  Private Sub btnNote_Click(sender As Object, e As EventArgs) Handles btnNote.Click
    Dim frmNoteLav As New frmNote(-1)
    ' The idle timer is paused during the notes dialog so the idle logout cannot close it, and
    ' restarted after it closes, even after an error.
    Timer1.Stop()
    Timer1.Enabled = False

    Try
      frmNoteLav.ShowDialog()
    Catch
      MsgBox("Errore nella gestione delle note di lavorazione.", MsgBoxStyle.Critical)
    End Try

    Timer1.Enabled = True
    Timer1.Start()
    txtCodiceRiga.SelectAll()
    txtCodiceRiga.Focus()
  End Sub

  ''' <summary>
  ''' Logs the operator out by returning to operator choice, the same path as an idle timeout.
  ''' </summary>
  Private Sub cmdEsci_Click(sender As Object, e As EventArgs) Handles cmdEsci.Click
    Call TornaOperatore()
  End Sub
End Class
