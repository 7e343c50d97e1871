''' <summary>
''' Records a note (an anomaly) against a production order line and lists the notes already stored
''' for that line. The constructor takes the line code, creates the table adapters and loads the
''' note types. Load then fills the grid for that line. Scanning a barcode into txtCodiceRiga and
''' pressing Enter switches to another line and reloads the grid. Choosing a type reloads the
''' description list, and the digit buttons edit the quantity box like a touch keypad. OK checks the
''' line, quantity, type and description, writes the note, and closes the form only if the insert
''' succeeds.
''' </summary>
Public Class frmNote
    Private mRigaOrdine As Integer
    Private appTabelle As Timeline2.ProduzioneTableAdapters.TabelleTableAdapter
    Private appDati As Timeline2.ProduzioneTableAdapters.AnomaliaTableAdapter
    Private appLavorazioni As Timeline2.ProduzioneTableAdapters.ProduzTableAdapter

    Public Sub New(ByVal appRigaOrdine As String)
        ' CInt throws on a non-numeric argument, so a bad line code stops construction before any
        ' control exists.
        mRigaOrdine = CInt(appRigaOrdine)
        InitializeComponent()
        appDati = New Timeline2.ProduzioneTableAdapters.AnomaliaTableAdapter()
        appDati.ClearBeforeFill = True

        appTabelle = New Timeline2.ProduzioneTableAdapters.TabelleTableAdapter()

        appLavorazioni = New Timeline2.ProduzioneTableAdapters.ProduzTableAdapter()

        ' The note types are loaded only once, here; the description source stays empty until a
        ' type is chosen.
        Me.TipoAnomalie.DataSource = appTabelle.GetTipoAnomalie()

        Me.ElencoAnomalie.DataSource = Nothing

    End Sub

    Private Sub frmNote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CaricaAnomalie()
        ' A line code of zero or below shows an empty box rather than the number.
        If mRigaOrdine > 0 Then
            txtCodiceRiga.Text = CStr(mRigaOrdine)
        Else
            txtCodiceRiga.Text = ""
        End If

        txtCodiceRiga.Focus()
    End Sub

    Private Sub CaricaAnomalie()
        ' Carica tutte le note esistenti per tutti gli utenti collegate alla riga di produzione corrente 

        ' The designer's DataMember named the dataset's table; the source is now that table itself.
        AnomaliePerOperatore.DataMember = ""
        ' All operators' notes for the current line are fetched; a line code of 0 is sent as "0".
        AnomaliePerOperatore.DataSource = appDati.GetDataByIdRiga(CStr(mRigaOrdine))

        ' When the line has no notes, the grid is hidden and the label saying there are none is
        ' shown instead.
        If AnomaliePerOperatore.Count > 0 Then
            lblNessunaNota.Visible = False
            GridEX1.Visible = True
        Else
            GridEX1.Visible = False
            lblNessunaNota.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Selecting all the text lets a new scan or typed code replace the previous one.
    ''' </summary>
    Private Sub txtCodiceRiga_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodiceRiga.GotFocus
        Me.txtCodiceRiga.SelectAll()
    End Sub

    Private Sub txtCodiceRiga_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCodiceRiga.KeyDown
        Try
            If e.KeyValue = Keys.Enter Then
                ' If the barcode lookup or the CInt conversion throws, the assignment never
                ' happens, so mRigaOrdine and the grid keep the previous line.
                mRigaOrdine = CInt(frmMain.RitornaRigaOrdineDaCodiceABarre(txtCodiceRiga.Text))
                CaricaAnomalie()

                txtCodiceRiga.SelectAll()
            End If
        Catch ex As Exception
            MsgBox("Errore nell'individuazione della riga ordine per il barcode " + txtCodiceRiga.Text, MsgBoxStyle.Critical, "Riga non riconosciuta")
        End Try
    End Sub

    Private Sub cmbTipoAnomalia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoAnomalia.Click
        cmbTipoAnomalia.DroppedDown = True
    End Sub

    ''' <summary>
    ''' The selected type value gets "%" appended before it is passed to GetAnomalie, so type "A"
    ''' sends "A%".
    ''' </summary>
    Private Sub cmbTipoAnomalia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTipoAnomalia.ValueChanged

        ' quando viene cambiato il tipo anomalia rimuovi le anomalie associate al tipo precedente
        Me.ElencoAnomalie.DataSource = appTabelle.GetAnomalie(Me.cmbTipoAnomalia.Value & "%")

    End Sub

    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        Try
            If IsNumeric(txtQtaRiferimento.Text) Then
                AggiungiAnomalia(CStr(mRigaOrdine), CStr(Me.cmbTipoAnomalia.Value), CStr(Me.cmbAnomalia.Value), Me.txtNote.Text, CDec(txtQtaRiferimento.Text))
            Else
                AggiungiAnomalia(CStr(mRigaOrdine), CStr(Me.cmbTipoAnomalia.Value), CStr(Me.cmbAnomalia.Value), Me.txtNote.Text, 0)
            End If


            ' The form closes only when AggiungiAnomalia returns without throwing; any validation
            ' or insert error leaves it open with a message.
            Me.Close()
        Catch exc As Exception
            MsgBox("ERRORE: " + exc.Message, MsgBoxStyle.Critical, "Nota non riconosciuta")
        End Try
    End Sub

    ''' <summary>
    ''' aggiungi una anomalia alla riga di produzione corrente
    ''' </summary>
    ''' <param name="strCodiceRiga"></param>
    ''' <param name="strTipoAnomalia"></param>
    ''' <param name="strAnomalia"></param>
    ''' <param name="strNote"></param>
    ''' <remarks></remarks>
    Private Sub AggiungiAnomalia(ByVal strCodiceRiga As String, ByVal strTipoAnomalia As String, ByVal strAnomalia As String, ByVal strNote As String, ByVal strQta As Decimal)
        ' The line must exist in the production data, checked through controllaRiga, before
        ' anything is written.
        If Not controllaRiga(strCodiceRiga) Then
            Throw New Exception("E' obbligatorio inserire una lavorazione valida")
        End If
        ' The quantity box must hold non-empty numeric text.
        If Not (IsNumeric(Me.txtQtaRiferimento.Text) And Me.txtQtaRiferimento.Text <> "") Then
            Throw New Exception("La quantità deve essere un valore numerico")
        End If

        ' Both the note type and the description must be non-empty; otherwise no insert is
        ' attempted.
        If (strTipoAnomalia <> "" And strAnomalia <> "") Then
            Try
                ' The note is stamped with the logged-in operator from frmMain and the current
                ' date and time.
                appDati.NuovaAnomalia(frmMain.IDOperatore, strTipoAnomalia, strAnomalia, strNote, strQta, Now, CStr(mRigaOrdine))
            Catch exc As Exception
                ' The original error is kept as the inner exception, but ok_Click shows only this
                ' outer message.
                Throw New Exception("Errore nell'inserimento della nuova nota", exc)

            End Try
        Else
            Throw New Exception("E' obbligatorio selezionare tipo e descrizione della nota")

        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub cmb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb1.Click
        InviaCarattere("1")
    End Sub

    Private Sub cmb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb2.Click
        InviaCarattere("2")
    End Sub

    Private Sub cmb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb3.Click
        InviaCarattere("3")

    End Sub

    Private Sub UiButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton4.Click
        InviaCarattere("4")
    End Sub

    Private Sub UiButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton5.Click
        InviaCarattere("5")
    End Sub

    Private Sub UiButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton6.Click
        InviaCarattere("6")
    End Sub

    Private Sub UiButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton7.Click
        InviaCarattere("7")
    End Sub

    Private Sub UiButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton8.Click
        InviaCarattere("8")
    End Sub

    Private Sub UiButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton9.Click
        InviaCarattere("9")
    End Sub

    ''' <summary>
    ''' Clears the quantity box, so the next digit from the keypad starts a new value.
    ''' </summary>
    Private Sub UiButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton1.Click
        Try
            txtQtaRiferimento.Text = ""
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a keypad digit into the quantity box at the caret, replacing any selected text.
    ''' Example: text "125" with selection start 1 and length 1 gives "1" + "7" + "5" = "175", with
    ''' the caret moved to position 2.
    ''' </summary>
    Private Sub InviaCarattere(ByVal strCarattere As String)
        Try
            ' The control is reached through CObj, so its members are late-bound and the
            ' lower-case .text still resolves.
            With CObj(Me.txtQtaRiferimento)
                Dim valoreAppInizio As String
                Dim valoreAppFine As String
                Dim posizione As Int32
                ' A full selection, or an empty box where both lengths are 0, means the whole
                ' value is replaced by the digit, and the caret goes just after it.
                If .SelectionLength = .text.Length Then
                    .text = strCarattere
                    posizione = 0
                Else
                    posizione = .SelectionStart
                    If .SelectionStart = 0 Then
                        valoreAppInizio = ""
                    Else
                        valoreAppInizio = .Text.Substring(0, .SelectionStart)
                    End If

                    If .SelectionLength = 0 Then
                        valoreAppFine = .Text.Substring(.SelectionStart)
                    Else
                        valoreAppFine = .Text.Substring(.SelectionStart + .SelectionLength)
                    End If
                    .Text = valoreAppInizio + strCarattere + valoreAppFine
                End If
                ' The caret lands just after the inserted character.
                .SelectionStart = posizione + strCarattere.Length
            End With
        Catch ex As Exception
        End Try

    End Sub

    Private Sub txtQtaRiferimento_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtaRiferimento.GotFocus
        selezionaTesto()
    End Sub
    ''' <summary>
    ''' Selecting the whole value on focus makes the next digit replace it through the
    ''' full-selection branch of InviaCarattere.
    ''' </summary>
    Private Sub selezionaTesto()
        Try
            Me.txtQtaRiferimento.SelectionStart = 0
            Me.txtQtaRiferimento.SelectionLength = Me.txtQtaRiferimento.Text.Length
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmbAnomalia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAnomalia.Click
        cmbAnomalia.DroppedDown = True
    End Sub

    Private Sub cmbAnomalia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAnomalia.ValueChanged

    End Sub

    Private Sub cmb0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb0.Click
        InviaCarattere("0")
    End Sub

    ''' <summary>
    ''' Returns False for an empty code, and True only when at least one production record is found
    ''' for that order line. CInt would throw on non-numeric text, but ok_Click always passes an
    ''' integer converted to a string.
    ''' </summary>
    Private Function controllaRiga(ByVal strRigaOrdine As String) As Boolean
        If strRigaOrdine = "" Then
            Return False
        End If

        Dim dati As Produzione.ProduzDataTable
        dati = appLavorazioni.GetDataComandeByRigaOrdine(CInt(strRigaOrdine))
        If dati.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub txtCodiceRiga_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodiceRiga.TextChanged

    End Sub
End Class
