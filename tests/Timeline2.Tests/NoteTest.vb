Imports System.Reflection

''' <summary>Job 12: notes on an order line ("Note" -> frmNote).</summary>
Public Class NoteTest

    ''' <summary>
    ''' The order line used both for the barcode and for the rigord column of the notes.
    ''' </summary>
    Private Const Riga As Integer = 123456789

    Public Sub New()
        PreparaDatabase()
        ' The ANM codes start with the TIP code they belong to. The first test expects only QUA01
        ' and QUA02 when type QUA is chosen.
        Esegui("INSERT INTO tabelle (tipo, codice, descrizione) VALUES ('TIP', 'QUA', 'Qualità'), ('TIP', 'MAT', 'Materiale'), " &
               "('ANM', 'QUA01', 'Graffio'), ('ANM', 'QUA02', 'Ammaccatura'), ('ANM', 'MAT01', 'Materiale mancante')")
        ' Gives the line a TAG job, so reading its barcode finds a valid line.
        Lavoro(Riga, "TAG")
    End Sub

    ''' <summary>Scanner's Enter on a box whose KeyDown the program handles.</summary>
    Private Shared Sub Invio(box As Control)
        ' OnKeyDown is looked up on Control by name only. Invoke dispatches virtually, so the text
        ' box's own handling of Enter runs as for a real key press.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub Note_MostraLeNoteDellaRigaEAggiungeQuellaDellOperatore()
        Dim ieri As Date = Now.AddDays(-1)
        Esegui("INSERT INTO anomalia (idoperatore, tipo, anomalia, note, qta, data, rigord) VALUES " &
               "(2, 'MAT', 'MAT01', 'Lamiera corta', 1, ?, ?), (2, 'QUA', 'QUA01', 'Altra riga', 1, ?, '987654321')", ieri, CStr(Riga), ieri)
        Dim primaDellaLettura As String = Nothing
        Dim noteDellaRiga As New List(Of String)
        Dim descrizioni As New List(Of String)
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           p.Quando("frmNote", Sub(f)
                                                   Dim nota As Global.Timeline2.frmNote = CType(f, Global.Timeline2.frmNote)
                                                   ' Before any line is read, the grid must be hidden
                                                   ' and the no-notes label shown, recorded as
                                                   ' "False/True".
                                                   primaDellaLettura = nota.GridEX1.Visible & "/" & nota.lblNessunaNota.Visible
                                                   nota.txtCodiceRiga.Text = Barcode(Riga)
                                                   Invio(nota.txtCodiceRiga)
                                                   noteDellaRiga.Add(nota.GridEX1.Visible & "/" & nota.lblNessunaNota.Visible)
                                                   For i = 0 To nota.GridEX1.RowCount - 1
                                                       ' Each listed note is recorded as name|note.
                                                       ' Operator 2's note shows the name Bianchi Luca.
                                                       noteDellaRiga.Add(CStr(nota.GridEX1.GetRow(i).Cells("nome").Value) & "|" & CStr(nota.GridEX1.GetRow(i).Cells("note").Value))
                                                   Next
                                                   ' Choosing type QUA must narrow ElencoAnomalie to
                                                   ' QUA01 and QUA02, and cmbAnomalia to 2 items.
                                                   nota.cmbTipoAnomalia.Value = "QUA"
                                                   descrizioni.AddRange(nota.ElencoAnomalie.Cast(Of DataRowView).Select(Function(r) CStr(r("codice"))))
                                                   descrizioni.Add(CStr(nota.cmbAnomalia.Items.Count))
                                                   nota.cmbAnomalia.Value = "QUA02"
                                                   ' The saved quantity is 470. The presses of cmb1 and
                                                   ' cmb2 are therefore dropped by UiButton1, and only
                                                   ' UiButton4, UiButton7 and cmb0 count.
                                                   nota.cmb1.PerformClick()
                                                   nota.cmb2.PerformClick()
                                                   nota.UiButton1.PerformClick()
                                                   nota.UiButton4.PerformClick()
                                                   nota.UiButton7.PerformClick()
                                                   nota.cmb0.PerformClick()
                                                   nota.txtNote.Text = "Graffio sul lato"
                                                   ' OK must save the note and close the dialog;
                                                   ' otherwise the Pilota would report a message.
                                                   nota.ok.PerformClick()
                                               End Sub)
                           Dim main As Global.Timeline2.frmMain = Principale()
                           main.btnNote.PerformClick()
                           ' A dialog left open would have been closed by the Pilota with a message.
                           Assert.Empty(p.Messaggi)
                       End Sub)
        Assert.Equal("False/True", primaDellaLettura)
        Assert.Equal({"True/False", "Bianchi Luca|Lamiera corta"}, noteDellaRiga)
        Assert.Equal({"QUA01", "QUA02", "2"}, descrizioni)
        ' The two seeded notes plus the one just written.
        Assert.Equal(3L, CLng(Valore("SELECT count(*) FROM anomalia")))
        ' The new row carries operator 1 (Rossi Mario, who logged in), type QUA, the typed text,
        ' quantity 470 and the line read from the barcode.
        Assert.Equal("1|QUA|Graffio sul lato|470|123456789",
                     CStr(Valore("SELECT idoperatore || '|' || tipo || '|' || note || '|' || qta || '|' || rigord FROM anomalia WHERE anomalia = 'QUA02'")))
        Dim scritta As Date = CDate(Valore("SELECT data FROM anomalia WHERE anomalia = 'QUA02'"))
        Assert.InRange(scritta, Now.AddMinutes(-1), Now)
    End Sub

    <Fact>
    Public Sub Note_RifiutaRigaMancanteTipoODescrizioneMancantiEQuantitaNonNumerica()
        ' After each refused OK, whether the dialog is still visible is recorded. All three must
        ' be True.
        Dim aperta As New List(Of Boolean)
        ConInterfaccia(Sub(p)
                           p.Quando("frmSceltaOperatore", Accedi("Rossi Mario", "1234"))
                           p.Quando("frmNote", Sub(f)
                                                   Dim nota As Global.Timeline2.frmNote = CType(f, Global.Timeline2.frmNote)
                                                   ' Everything but the order line.
                                                   nota.cmbTipoAnomalia.Value = "QUA"
                                                   nota.cmbAnomalia.Value = "QUA01"
                                                   nota.UiButton5.PerformClick()
                                                   nota.txtNote.Text = "Graffio"
                                                   ' No line has been read yet, so this OK must be
                                                   ' refused with the first message.
                                                   nota.ok.PerformClick()
                                                   aperta.Add(nota.Visible)
                                                   ' The line, but a type whose descriptions do not hold the chosen one.
                                                   nota.txtCodiceRiga.Text = Barcode(Riga)
                                                   Invio(nota.txtCodiceRiga)
                                                   nota.cmbTipoAnomalia.Value = "MAT"
                                                   ' Type MAT no longer holds the chosen QUA01, so the
                                                   ' second message is expected.
                                                   nota.ok.PerformClick()
                                                   aperta.Add(nota.Visible)
                                                   ' Type and description, but a quantity that is not a number.
                                                   nota.cmbAnomalia.Value = "MAT01"
                                                   nota.txtQtaRiferimento.Text = "5a"
                                                   ' "5a" does not convert to a number, so the third
                                                   ' message is expected.
                                                   nota.ok.PerformClick()
                                                   aperta.Add(nota.Visible)
                                                   ' Cancel closes the dialog, so nothing is left open
                                                   ' when the callback ends.
                                                   nota.Cancel.PerformClick()
                                               End Sub)
                           Principale().btnNote.PerformClick()
                           Assert.Equal({"ERRORE: E' obbligatorio inserire una lavorazione valida",
                                         "ERRORE: E' obbligatorio selezionare tipo e descrizione della nota",
                                         "ERRORE: La quantità deve essere un valore numerico"}, p.Messaggi)
                       End Sub)
        Assert.Equal({True, True, True}, aperta)
        ' None of the refused attempts may write a row.
        Assert.Equal(0L, CLng(Valore("SELECT count(*) FROM anomalia")))
    End Sub
End Class
