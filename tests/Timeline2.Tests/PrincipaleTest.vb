''' <summary>
''' Jobs 3, 4, 5, 11, 14 and 15: the main screen's lists, the barcode search, a new phase for an
''' order line, the idle logout and the way back to the login.
''' </summary>
Public Class PrincipaleTest

    ''' <summary>
    ''' Two order lines. Barcode turns each into the code read by the scanner; 999999999 serves as a
    ''' line with no job.
    ''' </summary>
    Private Const Riga1 As Integer = 240101001
    Private Const Riga2 As Integer = 240101002

    Public Sub New()
        PreparaDatabase()
    End Sub

    Private Shared Function Righe(main As Global.Timeline2.frmMain) As List(Of Integer)
        ' Reads idriga of every row in the main grid, in grid order. Where order does not matter,
        ' the tests sort both sides.
        Return Enumerable.Range(0, main.GridEX1.RowCount).Select(Function(i) CInt(main.GridEX1.GetRow(i).Cells("idriga").Value)).ToList
    End Function

    <Fact>
    Public Sub ListaPersonale_MostraIRapportiniApertiDellOperatoreEAvvisaDeiRossi()
        ' Rossi Mario is operator 1. Only his open report on a job in progress must be listed. The
        ' PIE job of the same line has no report, and altrui's report belongs to operator 2.
        Dim aperto As Integer = Lavoro(Riga1, "TAG", stato:="2")
        Lavoro(Riga1, "PIE")
        Dim altrui As Integer = Lavoro(Riga2, "SAL", stato:="2")
        Rapportino(1, aperto, Now.AddHours(-1))
        Rapportino(2, altrui, Now.AddHours(-1), idoperatore:=2)
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           Dim main As Global.Timeline2.frmMain = Principale()
                           Assert.Equal({aperto}, Righe(main))
                           ' Single also checks that the open report produces exactly one message.
                           Assert.StartsWith("ATTENZIONE! Controllare i rapportini rossi!", Assert.Single(p.Messaggi))
                       End Sub)
    End Sub

    <Fact>
    Public Sub TuttiILavori_MostraILavoriApertiDelTerminale()
        Dim tag As Integer = Lavoro(Riga1, "TAG")
        Dim pie As Integer = Lavoro(Riga2, "PIE")
        ' IMB is not a phase of this terminal, and the SAL job is marked produced, so neither may
        ' appear in the full list.
        Lavoro(Riga1, "IMB")
        Esegui("UPDATE produz SET prodot = 'SI' WHERE idriga = ?", Lavoro(Riga2, "SAL"))
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           Dim main As Global.Timeline2.frmMain = Principale()
                           ' The personal list starts empty, because no reports exist.
                           Assert.Empty(Righe(main))
                           main.cmdCambiaVisualizzazione.PerformClick()
                           Assert.Equal({tag, pie}.OrderBy(Function(i) i), Righe(main).OrderBy(Function(i) i))
                           ' In the full list the button turns into "Esci".
                           ' Esci_TornaAlLoginDalleListe checks it goes back to "Tutti i Lavori"
                           ' after logout.
                           Assert.Equal("Esci", main.cmdCambiaVisualizzazione.Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub CodiceABarre_TrovaLaRigaOrdineEApreLUnicoLavoro()
        Dim unico As Integer = Lavoro(Riga1, "TAG")
        ' Riga1 has one job of this terminal (IMB does not count), so reading it opens that job's
        ' report dialog. Riga2 has two, so only the list is shown.
        Lavoro(Riga1, "IMB")
        Dim tag2 As Integer = Lavoro(Riga2, "TAG")
        Dim pie2 As Integer = Lavoro(Riga2, "PIE")
        Dim aperto As Integer = 0
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           p.Quando("frmRapportino", Sub(f)
                                                         ' aperto stays 0 unless the report dialog opens. The
                                                         ' dialog is cancelled at once, so no report is
                                                         ' written.
                                                         aperto = CInt(Valore("SELECT idriga FROM produz WHERE numord = ? AND fase = ?", f.Controls.Find("txtNumeroOrdine", True)(0).Text, "TAG"))
                                                         CType(f, Global.Timeline2.frmRapportino).Cancel_Button.PerformClick()
                                                     End Sub)
                           Dim main As Global.Timeline2.frmMain = Principale()

                           main.txtCodiceRiga.Text = Barcode(Riga1)
                           Premi(main.txtCodiceRiga, Keys.Enter)
                           Assert.Equal({unico}, Righe(main))

                           ' Characters before the code must still find Riga2.
                           main.txtCodiceRiga.Text = "ABC" & Barcode(Riga2)
                           Premi(main.txtCodiceRiga, Keys.Enter)
                           Assert.Equal({tag2, pie2}.OrderBy(Function(i) i), Righe(main).OrderBy(Function(i) i))

                           main.txtCodiceRiga.Text = Barcode(999999999)
                           Premi(main.txtCodiceRiga, Keys.Enter)
                           Assert.Empty(Righe(main))
                           ' An unknown code must empty the grid and show one message naming the
                           ' code.
                           Assert.Equal({"Nessuna lavorazione trovata per il codice " & Barcode(999999999)}, p.Messaggi)
                       End Sub)
        Assert.NotEqual(0, aperto)
    End Sub

    <Fact>
    Public Sub NuovaLavorazione_OffreLeFasiMancantiECreaQuellaScelta()
        ' Riga1 has only TAG, quantity 25. Riga2 already has all three phases of this terminal.
        Dim tag As Integer = Lavoro(Riga1, "TAG", qta:=25)
        Lavoro(Riga2, "TAG")
        Lavoro(Riga2, "PIE")
        Lavoro(Riga2, "SAL")
        Dim offerte As New List(Of String)
        Dim nuovo As Integer = 0
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           ' Two line-dialog handlers are queued in order. The first click enters
                           ' Riga2 and gets the all-phases message; the second enters Riga1.
                           p.Quando("fmrChiediRigaOrdine", ChiediRiga(Barcode(Riga2)))
                           p.Quando("fmrChiediRigaOrdine", ChiediRiga(Barcode(Riga1)))
                           p.Quando("frmScegliLavorazione", Sub(f)
                                                                Dim scelta As Global.Timeline2.frmScegliLavorazione = CType(f, Global.Timeline2.frmScegliLavorazione)
                                                                ' Records the text of each visible phase button. For
                                                                ' Riga1 only the missing PIE and SAL are offered.
                                                                offerte.AddRange({scelta.btnLavorazione1, scelta.btnLavorazione2, scelta.btnLavorazione3, scelta.btnLavorazione4}.Where(Function(b) b.Visible).Select(Function(b) b.Text))
                                                                ' The second offered button is Saldatura, per the
                                                                ' order recorded in offerte.
                                                                scelta.btnLavorazione2.PerformClick()
                                                            End Sub)
                           p.Quando("frmRapportino", Sub(f)
                                                         ' The SAL job must already exist when its report
                                                         ' dialog opens.
                                                         nuovo = CInt(Valore("SELECT idriga FROM produz WHERE rigord = ? AND fase = 'SAL'", Riga1))
                                                         Assert.Equal("Saldatura", f.Controls.Find("txtLavorazione", True)(0).Text)
                                                         CType(f, Global.Timeline2.frmRapportino).Cancel_Button.PerformClick()
                                                     End Sub)
                           Dim main As Global.Timeline2.frmMain = Principale()
                           main.creaLavorazione.PerformClick()
                           Assert.Equal({"La riga ordine ha già tutte le lavorazioni di questo terminale."}, p.Messaggi)
                           main.creaLavorazione.PerformClick()
                       End Sub)
        Assert.Equal({"Piegatura", "Saldatura"}, offerte)
        Assert.NotEqual(0, nuovo)
        ' The new job takes the quantity 25 of the line's existing job.
        Assert.Equal(25.0!, CSng(Valore("SELECT qta FROM produz WHERE idriga = ?", nuovo)))
        ' TAG plus the new SAL, so exactly one job was created.
        Assert.Equal(2L, CLng(Valore("SELECT count(*) FROM produz WHERE rigord = ?", Riga1)))
    End Sub

    ''' <summary>
    ''' Returns a handler that types codice into the line dialog and confirms it.
    ''' </summary>
    Private Shared Function ChiediRiga(codice As String) As Action(Of Form)
        Return Sub(f)
                   Dim chiedi As Global.Timeline2.fmrChiediRigaOrdine = CType(f, Global.Timeline2.fmrChiediRigaOrdine)
                   chiedi.txtNumeroRiga.Text = codice
                   chiedi.OK_Button.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub Inattivita_ChiudeIDialoghiETornaAlLogin()
        Lavoro(Riga1, "TAG")
        Dim rapportinoChiuso As Boolean = False
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           p.Quando("frmRapportino", Sub(f)
                                                         AddHandler f.FormClosed, Sub() rapportinoChiuso = True
                                                         ' Once the window has settled, the last input is set thirty-one seconds back.
                                                         Dim attesa As New System.Windows.Forms.Timer With {.Interval = 500}
                                                         AddHandler attesa.Tick, Sub()
                                                                                     ' Stopped first, so the tick acts once.
                                                                                     attesa.Stop()
                                                                                     ' Reads main's private controlloInattivita field and
                                                                                     ' moves its mUltimoInput back. 31 seconds of
                                                                                     ' idleness are enough here for the program to close
                                                                                     ' the open dialog and ask for the login again.
                                                                                     Dim input As Object = GetType(Global.Timeline2.frmMain).GetField("controlloInattivita", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Principale())
                                                                                     input.GetType.GetField("mUltimoInput", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(input, Now.AddSeconds(-31))
                                                                                 End Sub
                                                         attesa.Start()
                                                     End Sub)
                           ' The second login handler is used after the idle logout and enters as
                           ' Bianchi Luca.
                           p.Quando("frmSceltaOperatore", Accedi("Bianchi Luca", "5678"))
                           ' The code is still in the box, so the next operator's list opens its job again.
                           p.Quando("frmRapportino", Sub(f) CType(f, Global.Timeline2.frmRapportino).Cancel_Button.PerformClick())
                           Dim main As Global.Timeline2.frmMain = Principale()
                           main.txtCodiceRiga.Text = Barcode(Riga1)
                           Premi(main.txtCodiceRiga, Keys.Enter)
                           ' FormClosed proves the first report dialog was closed by the idle
                           ' logout, and IDOperatore 2 proves the new login took effect.
                           Assert.True(rapportinoChiuso)
                           Assert.Equal(2, main.IDOperatore)
                           Assert.Empty(p.Messaggi)
                       End Sub)
    End Sub

    <Fact>
    Public Sub Esci_TornaAlLoginDalleListe()
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           p.Quando("frmSceltaOperatore", Accedi("Bianchi Luca", "5678"))
                           Dim main As Global.Timeline2.frmMain = Principale()
                           main.cmdCambiaVisualizzazione.PerformClick()
                           ' Esci from the full list must go back to login. The second handler
                           ' logs in as operator 2, and the main screen returns to its first view.
                           main.cmdEsci.PerformClick()
                           Assert.Equal(2, main.IDOperatore)
                           Assert.True(main.cmdCambiaVisualizzazione.Visible)
                           Assert.Equal("Tutti i Lavori", main.cmdCambiaVisualizzazione.Text)
                       End Sub)
    End Sub
End Class
