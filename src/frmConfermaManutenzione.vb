' Shows a maintenance description, operator and date in a dialog, then reports through
' DialogResult whether the user confirmed or cancelled.
Imports System.Windows.Forms

Public Class frmConfermaManutenzione

    Sub New(strDescrizione As String, strOperatore As String, dtaData As Date)
        InitializeComponent()
        txtDescrizione.Text = strDescrizione
        txtOperatore.Text = strOperatore
        ' Day/month/year, zero-padded; in .NET custom formats "/" becomes the current culture's
        ' date separator.
        txtData.Text = dtaData.ToString("dd/MM/yyyy")
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Set before Close so a ShowDialog caller reads OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
