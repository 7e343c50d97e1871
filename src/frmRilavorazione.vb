''' <summary>
''' Shows a modal warning that a card has already been worked and asks whether to continue or rework
''' it, returning the user's choice as an integer. ChiediRilavorazione stores the warning text,
''' labels the buttons with the work type and opens the dialog. The Load handler then displays that
''' text, and each button handler records its code before closing.
''' </summary>
Public Class frmRilavorazione

    Dim strTesto As String
    Dim intRisposta As Integer

    Public Function ChiediRilavorazione(ByVal totQta As Integer, ByVal totTempo As DateTimeOffset, ByVal totRapp As Integer, ByVal TipoAttivo As Integer, ByVal strTipoLavorazione As String) As Integer

        '------------------------------------------
        'Visualizzo a chi lavora Avviso se ripetuto
        '------------------------------------------
        strTesto = "ATTENZIONE: la scheda è già stata lavorata "

        strTesto &= vbCrLf & "CONTINUA lavoro o RILAVORAZIONE ?"

        ' The work type is appended after a space to the caption the button already has, so
        ' "Continua" with "Taglio" becomes "Continua Taglio".
        btnContinuazione.Text = btnContinuazione.Text & " " & strTipoLavorazione
        btnRilavorazione.Text = btnRilavorazione.Text & " " & strTipoLavorazione

        ' This call blocks until a button handler closes the form, so intRisposta is read only
        ' afterwards; strTesto must already be set here because Load runs inside this call.
        Me.ShowDialog()

        ' 0 continue, 1 rework, 2 cancel; closing without a button leaves it 0.
        ChiediRilavorazione = intRisposta

    End Function


    Private Sub btnContinuazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinuazione.Click
        intRisposta = 0
        Me.Close()

    End Sub

    Private Sub btnRilavorazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRilavorazione.Click
        intRisposta = 1
        Me.Close()

    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        intRisposta = 2
        Me.Close()
    End Sub

    Private Sub frmRilavorazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtAvviso.Text = strTesto
    End Sub
End Class
