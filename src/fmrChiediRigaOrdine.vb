''' <summary>
''' Modal prompt for one text value, prefilled with a default: NumeroRiga returns the typed text
''' after OK and the original default after Cancel, so callers can read it whatever the dialog
''' result.
''' </summary>
Public Class fmrChiediRigaOrdine

    Private mDefault As String
    Private mValore As String

    ReadOnly Property NumeroRiga() As String
        Get
            Return mValore
        End Get
    End Property

    Public Sub New(ByVal strDefault As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtNumeroRiga.Text = strDefault
        mDefault = strDefault
        ' Seeding mValore here means closing the window without either button still leaves
        ' NumeroRiga equal to the default.
        mValore = strDefault

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        mValore = txtNumeroRiga.Text
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        mValore = mDefault
        Me.Close()
    End Sub

    Private Sub fmrChiediRigaOrdine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Selecting all the prefilled text lets the user replace the default just by typing.
        txtNumeroRiga.SelectionStart = 0
        txtNumeroRiga.SelectionLength = txtNumeroRiga.Text.Length
        txtNumeroRiga.Focus()
    End Sub
End Class
