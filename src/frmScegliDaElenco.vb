' Shows a list of Elemento items in a grid so the user can pick one. Double-clicking a row opens a
' confirmation dialog with that row's description, the operator's ID and the current time. Only
' when that dialog returns OK is the row's ID stored and this form closed. Callers read
' IdSelezionato after the form closes.
Option Explicit On
Option Strict Off

Imports Janus.Windows
Imports System.Math
Imports System.Drawing.Point



Public Class frmScegliDaElenco

    ''' <summary>
    ''' Read-only row item, built once through the constructor. The grid reads its ID and
    ''' Descrizione values by name.
    ''' </summary>
    Public Class Elemento
        Private mID As Integer
        Private mDescrizione As String
        Private mData As Date
        Private mColore As Integer
        Private mNote As String

        Public Sub New(ByVal appID As Integer, appDescrizione As String, appData As Date, appColore As Integer, appNote As String)
            mID = appID
            mDescrizione = appDescrizione
            mData = appData
            mColore = appColore
            mNote = appNote
        End Sub
        Public ReadOnly Property ID As Integer
            Get
                Return mID
            End Get

        End Property
        Public ReadOnly Property Descrizione As String
            Get
                Return mDescrizione
            End Get

        End Property
        Public ReadOnly Property Data As Date
            Get
                Return mData
            End Get

        End Property
        Public ReadOnly Property Colore As Integer
            Get
                Return mColore
            End Get

        End Property
        Public ReadOnly Property Note As String
            Get
                Return mNote
            End Get

        End Property

    End Class

    Public ReadOnly Property IdSelezionato
        Get
            Return mIDSelezionato
        End Get
    End Property
    ''' <summary>
    ''' Stays Nothing unless a double-click is confirmed, so Nothing after closing means no choice
    ''' was made.
    ''' </summary>
    Private mIDSelezionato As Nullable(Of Integer) = Nothing

    Public Sub New(ByRef lstElemento As List(Of Elemento))

        ' La chiamata è richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        grdScelta.DataSource = lstElemento
    End Sub


    Private Sub grdScelta_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdScelta.DoubleClick


        ' The dialog receives the current row's description and the moment of the double-click.
        Dim conf As New frmConfermaManutenzione(grdScelta.GetValue("Descrizione"), frmMain.IDOperatore(), Now)

        If conf.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Set only on OK. Cancelling leaves the previous value and keeps this form open.
            mIDSelezionato = CInt(grdScelta.GetValue("ID"))
            Me.Close()

        End If
        ' Runs on both paths, after Close when confirmed.
        conf.Dispose()
    End Sub


    Private Sub grdScelta_FormattingRow(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowLoadEventArgs) Handles grdScelta.FormattingRow


    End Sub
End Class
