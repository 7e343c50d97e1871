''' <summary>
''' Lists the operator's open reports of the same article and phase and asks whether to close them
''' together as one multi-job: Sì returns OK, No returns Cancel.
''' </summary>
Public Class frmRichiestaConferma

    Public Sub New(ByVal dtRapportini As Produzione.RapportinoDataTable)
        InitializeComponent()
        For Each rapportino As Produzione.RapportinoRow In dtRapportini
            lstRapportini.Items.Add("Inizio " & rapportino.inizio.ToString("dd/MM/yyyy HH:mm") & "   Quantità " & rapportino.qta)
        Next
    End Sub
End Class
