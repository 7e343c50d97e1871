Imports System.Reflection

''' <summary>Job 13: maintenance of the terminal's machines (btnManutenzione).</summary>
Public Class ManutenzioneTest

    ''' <summary>
    ''' Runs before every test method, because xUnit builds a new instance for each.
    ''' </summary>
    Public Sub New()
        PreparaDatabase()
    End Sub

    ''' <summary>A maintenance of machine 1, planned for prossima, for any operator unless one is given.</summary>
    Private Shared Sub Manutenzione(id As Integer, descrizione As String, prossima As Date, Optional ripetizione As Integer = 7,
                                    Optional lavorazione As String = "TAG", Optional stato As Integer = 1, Optional idoperatore As Integer = 0)
        ' Every row is for machine 1, with first and next planning both set to prossima. A zero
        ' idoperatore is written as DBNull, so the column is NULL rather than 0.
        Esegui("INSERT INTO manutenzione (id, id_macchina, id_operatore, lavorazione, descrizione, ripetizione, prima_programmazione, prossima_programmazione, stato) " &
               "VALUES (?, 1, ?, ?, ?, ?, ?, ?, ?)",
               id, If(idoperatore = 0, CObj(DBNull.Value), CObj(idoperatore)), lavorazione, descrizione, ripetizione, prossima, prossima, stato)
    End Sub

    ''' <summary>Raises a protected On... event method of a control or timer, as Windows would.</summary>
    Private Shared Sub Solleva(oggetto As Object, metodo As String, e As EventArgs)
        ' GetMethod matches by name and by exactly one parameter of e's runtime type. Invoke on
        ' the returned MethodInfo dispatches virtually, so an override in the control's own class
        ' is the one that runs.
        oggetto.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(oggetto, {e})
    End Sub

    ''' <summary>Days from today to the next given weekday (a whole week when it is today).</summary>
    Private Shared Function GiorniA(giorno As DayOfWeek) As Integer
        ' Adding 7 before Mod keeps the result between 0 and 6 when giorno comes earlier in the
        ' week than today. E.g. on a Thursday (4): Saturday (6) gives (6-4+7) Mod 7 = 2, and
        ' Sunday (0) gives (0-4+7) Mod 7 = 3.
        Dim giorni As Integer = (CInt(giorno) - CInt(Date.Today.DayOfWeek) + 7) Mod 7
        ' Zero means today already is that weekday, so a whole week is returned instead.
        Return If(giorni = 0, 7, giorni)
    End Function

    <Fact>
    Public Sub Manutenzione_LampeggiaFinCheNeRestaUnaScadutaDelTerminaleEDellOperatore()
        Dim scaduta As Date = Date.Today.AddDays(-3)
        ' Only this row is overdue for the terminal and for Rossi Mario. Rows 2 to 4 each differ
        ' from it in one way only, phase, stato or operator, so each exclusion is tested on its
        ' own.
        Manutenzione(1, "Pulizia lenti", scaduta)
        Manutenzione(2, "Imballatrice", scaduta, lavorazione:="IMB")
        Manutenzione(3, "Sospesa", scaduta, stato:=0)
        Manutenzione(4, "Di Bianchi", scaduta, idoperatore:=2)
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           Dim main As Global.Timeline2.frmMain = Principale()
                           Dim pulsante As Janus.Windows.EditControls.UIButton = main.btnManutenzione
                           ' The blink timer must already be running right after login, because an
                           ' overdue maintenance exists.
                           Assert.True(main.tmrBlinkManutenzione.Enabled)
                           ' Ticks are raised by hand, so the test does not depend on the timer
                           ' interval. The first tick colours the button salmon and the second
                           ' clears it.
                           Solleva(main.tmrBlinkManutenzione, "OnTick", EventArgs.Empty)
                           Assert.Equal(Color.Salmon, pulsante.StateStyles.FormatStyle.BackColor)
                           Solleva(main.tmrBlinkManutenzione, "OnTick", EventArgs.Empty)
                           Assert.True(pulsante.StateStyles.FormatStyle.BackColor.IsEmpty)
                           ' A third tick is raised before the check. The empty colour asserted at
                           ' the end then comes from the check stopping the blink, not from the
                           ' alternation of ticks.
                           Solleva(main.tmrBlinkManutenzione, "OnTick", EventArgs.Empty)
                           ' Only other terminals', suspended or other operators' ones stay overdue.
                           Esegui("UPDATE manutenzione SET prossima_programmazione = ? WHERE id = 1", Date.Today.AddDays(3))
                           ' Raising the periodic check's tick makes it read the table again at
                           ' once, after row 1 was moved three days ahead.
                           Solleva(main.tmrCheckManutenzione, "OnTick", EventArgs.Empty)
                           Assert.False(main.tmrBlinkManutenzione.Enabled)
                           Assert.True(pulsante.StateStyles.FormatStyle.BackColor.IsEmpty)
                           ' The blink must stop without any message being shown.
                           Assert.Empty(p.Messaggi)
                       End Sub)
    End Sub

    <Fact>
    Public Sub Manutenzione_EseguitaVaNelloStoricoESiRiprogrammaDalFineSettimanaAlLunedi()
        Dim oggi As Date = Date.Today
        ' Worked example on a Wednesday: Saturday is 3 days ahead and Sunday 4.
        Dim sabato As Date = oggi.AddDays(GiorniA(DayOfWeek.Saturday))
        Dim domenica As Date = oggi.AddDays(GiorniA(DayOfWeek.Sunday))
        ' Row 1 repeats every GiorniA(Sunday) days and row 2 every GiorniA(Saturday) days.
        ' Counting from today, both repetitions land on a weekend day, which the test expects to
        ' be moved to the following Monday. Counting from the overdue date, row 2 would instead
        ' land on a Thursday (Monday + 3).
        Manutenzione(1, "Pulizia lenti", oggi.AddDays(-5), GiorniA(DayOfWeek.Sunday))
        Manutenzione(2, "Controllo ugelli", oggi.AddDays(-2), GiorniA(DayOfWeek.Saturday))
        Dim elenchi As New List(Of String)
        Dim confermate As New List(Of String)
        ' Builds a handler for the choice dialog. It records every row as description/colour, then
        ' double-clicks row riga.
        Dim scegli = Function(riga As Integer) As Action(Of Form)
                         Return Sub(f)
                                    Dim grd As Janus.Windows.GridEX.GridEX = CType(f, Global.Timeline2.frmScegliDaElenco).grdScelta
                                    elenchi.Add(String.Join(", ", Enumerable.Range(0, grd.RowCount).Select(Function(i) CStr(grd.GetRow(i).Cells("Descrizione").Value) & "/" & CStr(grd.GetRow(i).Cells("Colore").Value))))
                                    ' The double-click acts on the current row, so Row is set
                                    ' before OnDoubleClick is raised.
                                    grd.Row = riga
                                    Solleva(grd, "OnDoubleClick", EventArgs.Empty)
                                End Sub
                     End Function
        Dim conferma As Action(Of Form) = Sub(f)
                                              Dim c As Global.Timeline2.frmConfermaManutenzione = CType(f, Global.Timeline2.frmConfermaManutenzione)
                                              ' Records the description and operator shown in the
                                              ' confirmation dialog before OK is pressed.
                                              confermate.Add(c.txtDescrizione.Text & "/" & c.txtOperatore.Text)
                                              c.OK_Button.PerformClick()
                                          End Sub
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Bianchi Luca", "5678"))
                           ' First click: row 1 of the list (Controllo ugelli, id 2) is chosen and
                           ' confirmed. Second click: row 0 (Pulizia lenti, id 1) is chosen and
                           ' confirmed.
                           p.Quando("frmScegliDaElenco", scegli(1))
                           p.Quando("frmConfermaManutenzione", conferma)
                           p.Quando("frmScegliDaElenco", scegli(0))
                           p.Quando("frmConfermaManutenzione", conferma)
                           Dim main As Global.Timeline2.frmMain = Principale()

                           main.btnManutenzione.PerformClick()
                           ' The history row keeps operator 2 and the planned date, not today's
                           ' date. The actual date is checked on the next line.
                           Assert.Equal("2|" & oggi.AddDays(-2).ToString("yyyy-MM-dd"),
                                        CStr(Valore("SELECT string_agg(id_operatore || '|' || data_prevista, ',') FROM manutenzionestorico WHERE id_attivita = 2")))
                           Assert.InRange(CDate(Valore("SELECT data_effettiva FROM manutenzionestorico WHERE id_attivita = 2")), Now.AddMinutes(-1), Now)
                           ' Today plus the Saturday repetition is Saturday; two days later gives
                           ' Monday.
                           Assert.Equal(sabato.AddDays(2), CDate(Valore("SELECT prossima_programmazione FROM manutenzione WHERE id = 2")))
                           ' The first click must leave row 1 untouched, and no history row other
                           ' than the one for id 2 may exist yet.
                           Assert.Equal(oggi.AddDays(-5), CDate(Valore("SELECT prossima_programmazione FROM manutenzione WHERE id = 1")))
                           Assert.Equal(0L, CLng(Valore("SELECT count(*) FROM manutenzionestorico WHERE id_attivita <> 2")))

                           main.btnManutenzione.PerformClick()
                           Assert.Equal("2|" & oggi.AddDays(-5).ToString("yyyy-MM-dd"),
                                        CStr(Valore("SELECT string_agg(id_operatore || '|' || data_prevista, ',') FROM manutenzionestorico WHERE id_attivita = 1")))
                           ' Today plus the Sunday repetition is Sunday; one day later gives
                           ' Monday.
                           Assert.Equal(domenica.AddDays(1), CDate(Valore("SELECT prossima_programmazione FROM manutenzione WHERE id = 1")))
                           Assert.Empty(p.Messaggi)
                       End Sub)
        ' In the second listing, Controllo ugelli has colour 2 instead of 0, because it was done
        ' in the first round.
        Assert.Equal({"Pulizia lenti/0, Controllo ugelli/0", "Pulizia lenti/0, Controllo ugelli/2"}, elenchi)
        ' Confirmations arrive in the order chosen, each with Bianchi Luca's entry shown as the
        ' operator.
        Assert.Equal({"Controllo ugelli/2", "Pulizia lenti/2"}, confermate)
    End Sub
End Class
