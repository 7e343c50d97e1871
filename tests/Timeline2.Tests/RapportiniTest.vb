Imports System.Reflection
Imports Timeline2

''' <summary>
''' Jobs 6 to 10: opening a job from the main grid, starting a report, the rework question, closing
''' a report with the quantity dialog and closing several reports together as a multi-job.
''' </summary>
Public Class RapportiniTest

    ''' <summary>
    ''' The full warning text. Here it must match the whole message, while PrincipaleTest checks
    ''' only its start.
    ''' </summary>
    Private Const AvvisoRossi As String = "ATTENZIONE! Controllare i rapportini rossi!" & vbCrLf & "Rapportini non chiusi."

    Public Sub New()
        PreparaDatabase()
    End Sub

    <Fact>
    Public Sub InizioRapportino_DalDoppioClicSulLavoroCreaIlRapportinoEMetteIlLavoroInCorso()
        ' A job on another line that must keep stato 1, the state asserted for a job Lavoro
        ' creates without one.
        Dim altro As Integer = Lavoro(100000001, "TAG")
        Dim idriga As Integer = Lavoro(100000002, "SAL")
        Dim pulsante As String = Nothing
        Dim lavorazione As String = Nothing
        Dim prima As Date = Now
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Bianchi Luca", "5678"))
                           ' Records the OK button's text and the phase shown, then presses OK.
                           ' With no open report, that starts one.
                           p.Quando("frmRapportino", Sub(f)
                                                         Dim r As frmRapportino = CType(f, frmRapportino)
                                                         pulsante = r.OK_Button.Text
                                                         lavorazione = r.txtLavorazione.Text
                                                         r.OK_Button.PerformClick()
                                                     End Sub)
                           Dim main As frmMain = Principale()
                           ' The job has no report yet, so it is found in the full list and not in
                           ' the personal one.
                           main.cmdCambiaVisualizzazione.PerformClick()
                           DoppioClic(main, idriga)
                           Assert.Empty(p.Messaggi)
                       End Sub)
        Assert.Equal("Inizio Rapportino", pulsante.Trim)
        Assert.Equal("Saldatura", lavorazione)
        Assert.Equal(1L, CLng(Valore("SELECT count(*) FROM rapportino")))
        ' The new report is expected under id 100. This holds also in tests where report 11
        ' already exists, so the id is not the next after the highest.
        Assert.Equal(idriga, CInt(Valore("SELECT idriga FROM rapportino WHERE idrapportino = 100")))
        Assert.Equal(2, CInt(Valore("SELECT idoperatore FROM rapportino WHERE idrapportino = 100")))
        Assert.Equal(1, CInt(Valore("SELECT idmacchina FROM rapportino WHERE idrapportino = 100")))
        ' Type 0 for a job started fresh. The rework choice gives 1.
        Assert.Equal(0, CInt(Valore("SELECT tipo FROM rapportino WHERE idrapportino = 100")))
        Assert.InRange(CDate(Valore("SELECT inizio FROM rapportino WHERE idrapportino = 100")), prima.AddSeconds(-1), Now.AddSeconds(1))
        Assert.Equal(1L, CLng(Valore("SELECT count(*) FROM rapportino WHERE finedichiarata IS NULL AND finereale IS NULL")))
        ' Starting the report moves the job from 1 to 2 and records operator 2 as active.
        Assert.Equal("2", CStr(Valore("SELECT stato FROM produz WHERE idriga = ?", idriga)))
        Assert.Equal(2, CInt(Valore("SELECT idoperatoreattivo FROM produz WHERE idriga = ?", idriga)))
        Assert.Equal("1", CStr(Valore("SELECT stato FROM produz WHERE idriga = ?", altro)))
    End Sub

    <Theory>
    <InlineData("btnContinuazione", 0)>
    <InlineData("btnRilavorazione", 1)>
    Public Sub Rilavorazione_LavoroGiaLavoratoChiedeIlTipoEIniziaIlRapportino(pulsante As String, tipo As Integer)
        Dim idriga As Integer = Lavoro(100000001, "TAG")
        ' An earlier report, closed with quantity 3, makes the job already worked. The
        ' double-click therefore asks continuation or rework.
        Rapportino(11, idriga, Now.AddHours(-3), Now.AddHours(-2), 3)
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           ' btnContinuazione must give type 0 and btnRilavorazione type 1.
                           p.Quando("frmRilavorazione", Premi(pulsante))
                           Dim main As frmMain = Principale()
                           main.cmdCambiaVisualizzazione.PerformClick()
                           DoppioClic(main, idriga)
                           Assert.Empty(p.Messaggi)
                       End Sub)
        ' The new report must be open and belong to operator 1.
        Assert.Equal(idriga, CInt(Valore("SELECT idriga FROM rapportino WHERE idrapportino = 100 AND finereale IS NULL AND idoperatore = 1")))
        Assert.Equal(tipo, CInt(Valore("SELECT tipo FROM rapportino WHERE idrapportino = 100")))
        Assert.Equal("2", CStr(Valore("SELECT stato FROM produz WHERE idriga = ?", idriga)))
    End Sub

    <Fact>
    Public Sub Rilavorazione_AnnullaNonCreaNessunRapportino()
        Dim idriga As Integer = Lavoro(100000001, "TAG")
        Rapportino(11, idriga, Now.AddHours(-3), Now.AddHours(-2), 3)
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           p.Quando("frmRilavorazione", Premi("btnAnnulla"))
                           Dim main As frmMain = Principale()
                           main.cmdCambiaVisualizzazione.PerformClick()
                           DoppioClic(main, idriga)
                           Assert.Empty(p.Messaggi)
                       End Sub)
        ' Only the seeded report may exist, and the job stays at stato 1.
        Assert.Equal(1L, CLng(Valore("SELECT count(*) FROM rapportino")))
        Assert.Equal("1", CStr(Valore("SELECT stato FROM produz WHERE idriga = ?", idriga)))
    End Sub

    ''' <summary>Phase PIE (Piegatura) asks the quantity; all of it produces the job, less leaves it to do.</summary>
    <Theory>
    <InlineData("10", "3")>
    <InlineData("4", "1")>
    Public Sub ChiusuraRapportino_QuantitaDalTastierinoChiudeIlRapportinoEAggiornaIlLavoro(cifre As String, stato As String)
        ' A PIE job of 10 in progress, with an open report started today.
        Dim idriga As Integer = Lavoro(100000001, "PIE", qta:=10, stato:="2")
        Rapportino(11, idriga, InizioOggi())
        Dim fine As Date
        Dim prima As Date = Now
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           ' OK on an open report starts its closing, which for PIE asks the
                           ' quantity.
                           p.Quando("frmRapportino", Sub(f) CType(f, frmRapportino).OK_Button.PerformClick())
                           p.Quando("frmConfermaQta", Sub(f)
                                                          Dim d As frmConfermaQta = CType(f, frmConfermaQta)
                                                          ' With "10" all 10 are produced and the job goes to
                                                          ' 3. With "4" it goes back to 1.
                                                          Digita(d, cifre)
                                                          ' The end shown is read before OK, and
                                                          ' finedichiarata must equal it. finereale is the
                                                          ' actual time of closing.
                                                          fine = FineMostrata(d)
                                                          d.OK.PerformClick()
                                                      End Sub)
                           DoppioClic(Principale(), idriga)
                           ' The open report makes the login show the warning once.
                           Assert.Equal({AvvisoRossi}, p.Messaggi)
                       End Sub)
        Assert.Equal(fine, CDate(Valore("SELECT finedichiarata FROM rapportino WHERE idrapportino = 11")))
        Assert.InRange(CDate(Valore("SELECT finereale FROM rapportino WHERE idrapportino = 11")), prima.AddSeconds(-1), Now.AddSeconds(1))
        Assert.Equal(CSng(cifre), CSng(Valore("SELECT qta FROM rapportino WHERE idrapportino = 11")))
        Assert.Equal(stato, CStr(Valore("SELECT stato FROM produz WHERE idriga = ?", idriga)))
    End Sub

    ''' <summary>A phase not starting with P or B does not ask the quantity: the report takes what is left to produce.</summary>
    <Fact>
    Public Sub ChiusuraRapportino_SenzaQuantitaChiudeConIlResiduoDelLavoro()
        Dim idriga As Integer = Lavoro(100000001, "TAG", qta:=10, stato:="2")
        ' Worked example: quantity 10 with a closed report of 4 leaves 6. Closing report 12 must
        ' store 6 and mark the job 3.
        Rapportino(11, idriga, Now.AddDays(-1), Now.AddDays(-1).AddHours(1), 4)
        Rapportino(12, idriga, InizioOggi())
        Dim chiedeQuantita As Boolean = True
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           p.Quando("frmRapportino", Sub(f) CType(f, frmRapportino).OK_Button.PerformClick())
                           p.Quando("frmConfermaQta", Sub(f)
                                                          Dim d As frmConfermaQta = CType(f, frmConfermaQta)
                                                          ' TAG does not start with P or B, so the quantity
                                                          ' box must be hidden.
                                                          chiedeQuantita = d.txtQuantita.Visible
                                                          d.OK.PerformClick()
                                                      End Sub)
                           DoppioClic(Principale(), idriga)
                           Assert.Equal({AvvisoRossi}, p.Messaggi)
                       End Sub)
        Assert.False(chiedeQuantita)
        Assert.Equal(6.0F, CSng(Valore("SELECT qta FROM rapportino WHERE idrapportino = 12 AND finereale IS NOT NULL")))
        Assert.Equal("3", CStr(Valore("SELECT stato FROM produz WHERE idriga = ?", idriga)))
    End Sub

    ''' <summary>The quantity dialog proposes the later of end and start as one time: 10:05 after 09:40, not 10:40.</summary>
    <Fact>
    Public Sub ChiusuraRapportino_ProponeLaPiuTardaTraFineEInizio()
        Dim fine As Date = Today.AddHours(10).AddMinutes(5)
        ConInterfaccia(Sub(p)
                           ' The two times are 25 minutes apart on the same day and passed in both
                           ' orders. In each case the later one, 10:05, must be shown.
                           Using d As New frmConfermaQta(10, 0, False, fine, fine.AddMinutes(-25), False)
                               Assert.Equal(fine, FineMostrata(d))
                           End Using
                           Using d As New frmConfermaQta(10, 0, False, fine.AddMinutes(-25), fine, False)
                               Assert.Equal(fine, FineMostrata(d))
                           End Using
                       End Sub)
    End Sub

    ''' <summary>A report row added through the adapter's Update keeps its type.</summary>
    <Fact>
    Public Sub Rapportino_UpdateScriveIlTipo()
        Dim tabella As New Produzione.RapportinoDataTable
        ' The row is only in memory. Update inserts it because the row is in the Added state.
        tabella.AddRapportinoRow(11, Lavoro(100000001, "TAG"), 1, 1, Now, Now, Now, 3, 1)
        Dim adattatore As New ProduzioneTableAdapters.RapportinoTableAdapter
        adattatore.Update(tabella)
        Assert.Equal(1, CInt(Valore("SELECT tipo FROM rapportino WHERE idrapportino = 11")))
    End Sub

    <Fact>
    Public Sub ChiusuraRapportino_QuantitaNonNumericaRifiutata()
        ' The first message is the login warning; the second is the refusal.
        Dim messaggi As List(Of String) = ChiusuraRifiutata(Sub(d) d.txtQuantita.Text = "abc")
        Assert.Equal({AvvisoRossi, "La quantità deve essere un valore numerico"}, messaggi)
    End Sub

    <Fact>
    Public Sub ChiusuraRapportino_FinePrimaDellInizioRifiutata()
        ' The report starts today (InizioOggi), so moving the date back one day puts the end
        ' before the start.
        Dim messaggi As List(Of String) = ChiusuraRifiutata(Sub(d) d.cmbData.Value = d.cmbData.Value.AddDays(-1))
        Assert.Equal(2, messaggi.Count)
        Assert.StartsWith("La fine non può precedere l'inizio del rapportino", messaggi(1))
    End Sub

    ''' <summary>
    ''' Two open reports of operator 1 on two jobs of the same article and phase: the worked time,
    ''' from the first start to the declared end, is split in proportion to the jobs' quantities.
    ''' </summary>
    <Fact>
    Public Sub MultiLavoro_ChiudeIRapportiniDividendoIlTempoInProporzioneAlleQuantita()
        Dim primo As Integer = Lavoro(100000001, "TAG", qta:=30, stato:="2")
        Dim secondo As Integer = Lavoro(100000002, "TAG", qta:=10, stato:="2")
        ' Worked example: quantities 30 and 10. With the end one hour after inizio, report 11 gets
        ' 60 * 30 / 40 = 45 minutes. Report 12 runs from there to the end, even though it actually
        ' started 10 minutes after inizio.
        Dim inizio As Date = Now.AddHours(-1)
        Rapportino(11, primo, inizio)
        Rapportino(12, secondo, inizio.AddMinutes(10))
        Dim pulsante As String = Nothing
        Dim fine As Date
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           ' The question whether to close the reports together is answered yes.
                           p.Quando("frmRichiestaConferma", Premi("Si_Button"))
                           p.Quando("frmRapportino", Sub(f)
                                                         Dim r As frmRapportino = CType(f, frmRapportino)
                                                         pulsante = r.OK_Button.Text
                                                         ' The end proposed by the dialog is recorded,
                                                         ' because it is split between the two reports.
                                                         fine = r.dtaA.Value
                                                         r.OK_Button.PerformClick()
                                                     End Sub)
                           ' Double-clicking either job closes both. The button must read "Chiudi
                           ' MULTI LAVORO".
                           DoppioClic(Principale(), secondo)
                           Assert.Equal({AvvisoRossi}, p.Messaggi)
                       End Sub)
        Assert.Equal("Chiudi MULTI LAVORO", pulsante.Trim)
        ' Same proportion as the program uses: elapsed seconds times 30 of the 40 in total.
        Dim confine As Date = inizio.AddSeconds((fine - inizio).TotalSeconds * 30 / 40)
        Vicino(inizio, Valore("SELECT inizio FROM rapportino WHERE idrapportino = 11"))
        Vicino(confine, Valore("SELECT finedichiarata FROM rapportino WHERE idrapportino = 11"))
        Vicino(confine, Valore("SELECT inizio FROM rapportino WHERE idrapportino = 12"))
        Vicino(fine, Valore("SELECT finedichiarata FROM rapportino WHERE idrapportino = 12"))
        Assert.Equal(0L, CLng(Valore("SELECT count(*) FROM rapportino WHERE finereale IS NULL")))
        Assert.Equal("3", CStr(Valore("SELECT stato FROM produz WHERE idriga = ?", primo)))
        Assert.Equal("3", CStr(Valore("SELECT stato FROM produz WHERE idriga = ?", secondo)))
    End Sub

    ''' <summary>A multi-job whose job was already worked closes on its own button, without the rework question.</summary>
    <Fact>
    Public Sub MultiLavoro_LavoroGiaLavoratoNonChiedeLaRilavorazione()
        Dim primo As Integer = Lavoro(100000001, "TAG", qta:=30, stato:="2")
        Dim secondo As Integer = Lavoro(100000002, "TAG", qta:=10, stato:="2")
        ' Report 11, closed with quantity 5, makes primo already worked. No frmRilavorazione
        ' handler is queued, and only the login warning may be shown.
        Rapportino(11, primo, Now.AddDays(-1), Now.AddDays(-1).AddHours(1), 5)
        Rapportino(12, primo, Now.AddHours(-1))
        Rapportino(13, secondo, Now.AddMinutes(-50))
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           p.Quando("frmRichiestaConferma", Premi("Si_Button"))
                           p.Quando("frmRapportino", Sub(f) CType(f, frmRapportino).OK_Button.PerformClick())
                           DoppioClic(Principale(), primo)
                           Assert.Equal({AvvisoRossi}, p.Messaggi)
                       End Sub)
        Assert.Equal(0L, CLng(Valore("SELECT count(*) FROM rapportino WHERE finereale IS NULL")))
    End Sub

    ''' <summary>
    ''' Opens the open report of a PIE job, runs modifica on the quantity dialog and presses OK,
    ''' which must refuse; then cancels both dialogs. Returns the messages shown.
    ''' </summary>
    Private Shared Function ChiusuraRifiutata(modifica As Action(Of frmConfermaQta)) As List(Of String)
        Dim idriga As Integer = Lavoro(100000001, "PIE", qta:=10, stato:="2")
        ' Same PIE job and open report as in the quantity test.
        Rapportino(11, idriga, InizioOggi())
        Dim aperta As Boolean
        Dim messaggi As List(Of String) = Nothing
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           p.Quando("frmRapportino", Sub(f) CType(f, frmRapportino).OK_Button.PerformClick())
                           p.Quando("frmConfermaQta", Sub(f)
                                                          Dim d As frmConfermaQta = CType(f, frmConfermaQta)
                                                          ' A valid quantity is typed first, so modifica
                                                          ' breaks exactly one thing.
                                                          Digita(d, "10")
                                                          modifica(d)
                                                          d.OK.PerformClick()
                                                          ' The refused OK must leave the dialog open. Cancel
                                                          ' then closes it.
                                                          aperta = d.Visible
                                                          d.Cancel.PerformClick()
                                                      End Sub)
                           ' After the quantity dialog is cancelled, the report dialog is expected
                           ' once more; this second handler cancels it.
                           p.Quando("frmRapportino", Sub(f) CType(f, frmRapportino).Cancel_Button.PerformClick())
                           DoppioClic(Principale(), idriga)
                           ' Copies the messages while p is available inside the callback.
                           messaggi = p.Messaggi.ToList
                       End Sub)
        Assert.True(aperta)
        ' The report must stay open with quantity 0, and the job stays at 2.
        Assert.Equal(1L, CLng(Valore("SELECT count(*) FROM rapportino WHERE finereale IS NULL AND finedichiarata IS NULL AND qta = 0")))
        Assert.Equal("2", CStr(Valore("SELECT stato FROM produz WHERE idriga = ?", idriga)))
        Return messaggi
    End Function

    ''' <summary>Double-clicks the main grid's row of the job idriga, as the operator does.</summary>
    Private Shared Sub DoppioClic(main As frmMain, idriga As Integer)
        Dim griglia As Janus.Windows.GridEX.GridEX = main.GridEX1
        ' First throws if no row carries idriga, which fails the test.
        Dim riga As Integer = Enumerable.Range(0, griglia.RowCount).First(Function(i) CInt(griglia.GetRow(i).Cells("idriga").Value) = idriga)
        griglia.Row = riga
        ' Raised through DataGridView's protected OnCellDoubleClick, with the current cell's
        ' column and the row just selected.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(griglia, {New DataGridViewCellEventArgs(griglia.CurrentCell.ColumnIndex, riga)})
    End Sub

    Private Shared Function Premi(pulsante As String) As Action(Of Form)
        ' Searches nested controls as well. The first control with that name is clicked as a
        ' Button.
        Return Sub(f) CType(f.Controls.Find(pulsante, True)(0), Button).PerformClick()
    End Function

    ''' <summary>Types the digits with the quantity dialog's keypad.</summary>
    Private Shared Sub Digita(d As frmConfermaQta, cifre As String)
        ' Indexed by digit value: 0 is cmb0 and 9 is UiButton9. The digit 1 is cmb1, not
        ' UiButton1.
        Dim tasti() As Button = {d.cmb0, d.cmb1, d.cmb2, d.cmb3, d.UiButton4, d.UiButton5, d.UiButton6, d.UiButton7, d.UiButton8, d.UiButton9}
        ' UiButton1 is pressed before any digit and is kept out of tasti.
        d.UiButton1.PerformClick()
        For Each c As Char In cifre
            ' Subtracting the code of "0" maps "0" to "9" onto 0 to 9. E.g. "10" presses cmb1 and
            ' then cmb0.
            tasti(AscW(c) - AscW("0"c)).PerformClick()
        Next
    End Sub

    ''' <summary>The end the quantity dialog shows: its date with its hour, minute and second.</summary>
    Private Shared Function FineMostrata(d As frmConfermaQta) As Date
        ' Only the picker's date is used; the time comes from the three numeric fields.
        Return d.cmbData.Value.Date.Add(New TimeSpan(d.intOre.Value, d.intMinuti.Value, d.intSecondi.Value))
    End Function

    ''' <summary>Half an hour ago in whole seconds, but not before today's midnight.</summary>
    Private Shared Function InizioOggi() As Date
        Dim t As Date = Now.AddMinutes(-30)
        ' E.g. at 00:10, thirty minutes back is yesterday, so today's midnight is used and the
        ' report still starts today.
        If t.Date <> Today Then t = Today
        ' Drops the fraction of a second, so the result has whole seconds.
        Return New Date(t.Year, t.Month, t.Day, t.Hour, t.Minute, t.Second)
    End Function

    Private Shared Sub Vicino(atteso As Date, reale As Object)
        ' Allows two seconds either way, because the program and the test read the clock at
        ' slightly different moments.
        Assert.InRange(CDate(reale), atteso.AddSeconds(-2), atteso.AddSeconds(2))
    End Sub
End Class
