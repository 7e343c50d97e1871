''' <summary>
''' Operator login: the operator picks his name and types his password. After OK, CodiceOperatore
''' holds his idoperatore.
''' </summary>
Public Class frmSceltaOperatore

    Private mCodiceOperatore As Integer

    Public ReadOnly Property CodiceOperatore() As Integer
        Get
            Return mCodiceOperatore
        End Get
    End Property

    ''' <summary>
    ''' The same instance is shown at every login, so the list is reloaded and the fields emptied
    ''' each time it becomes visible.
    ''' </summary>
    Private Sub frmSceltaOperatore_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Dim taOperatori As New ProduzioneTableAdapters.operatoreTableAdapter
            lstOperatori.DataSource = taOperatori.GetData
            lstOperatori.DisplayMember = "nome"
            lstOperatori.ValueMember = "idoperatore"
            lstOperatori.SelectedIndex = -1
            txtPassword.Text = ""
            mCodiceOperatore = 0
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Dim operatore As Produzione.OperatoreRow = CType(CType(lstOperatori.SelectedItem, DataRowView)?.Row, Produzione.OperatoreRow)
        If operatore Is Nothing OrElse operatore.IspasswordNull OrElse operatore.password <> txtPassword.Text Then
            MsgBox("Operatore o password errati.", MsgBoxStyle.Exclamation, "Operatore")
            txtPassword.Text = ""
            txtPassword.Focus()
        Else
            mCodiceOperatore = operatore.idoperatore
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
