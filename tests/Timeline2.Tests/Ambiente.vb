Imports System.Data.Odbc
Imports System.Threading

''' <summary>
''' The test database (timeline_test, made by test.sh from db/schema.sql) and the plant set-up that
''' every test starts from: two operators, terminal 1 with phases TAG, PIE (description starting
''' with P) and SAL, phase IMB of terminal 2, machine 1.
''' </summary>
Friend Module Ambiente

    Public Const Connessione As String = "Driver={PostgreSQL Unicode};Server=localhost;Port=5432;Database=timeline_test;Uid=timeline;Pwd=timeline;"

    Public Sub PreparaDatabase()
        Global.Timeline2.My.MySettings.Default("TimelineConnection") = Connessione
        Esegui("TRUNCATE produz, comande, terminalelavorazioni, rapportino, macchine, tabelle, operatore, manutenzione, manutenzionestorico, anomalia RESTART IDENTITY")
        Esegui("SELECT setval('rapportino_id_seq', 100, false)")
        Esegui("INSERT INTO operatore (idoperatore, nome, password, multilavoro) VALUES (1, 'Rossi Mario', '1234', 1), (2, 'Bianchi Luca', '5678', 0)")
        Esegui("INSERT INTO macchine (risorsa, descrizione) VALUES (1, 'Laser')")
        Esegui("INSERT INTO tabelle (tipo, codice, descrizione) VALUES ('LAV', 'TAG', 'Taglio'), ('LAV', 'PIE', 'Piegatura'), ('LAV', 'SAL', 'Saldatura'), ('LAV', 'IMB', 'Imballaggio')")
        Esegui("INSERT INTO terminalelavorazioni (idterminale, codicelavorazione) VALUES (1, 'TAG'), (1, 'PIE'), (1, 'SAL'), (2, 'IMB')")
    End Sub

    ''' <summary>
    ''' Adds a job (produz row) of the order line rigord in phase fase, with its comande row, and
    ''' returns its idriga. The line's 15-character barcode is Barcode(rigord).
    ''' </summary>
    Public Function Lavoro(rigord As Integer, fase As String, Optional qta As Single = 10, Optional stato As String = "1", Optional codart As String = "ART1") As Integer
        Esegui("INSERT INTO comande (clirep, rigord, ragsoc, desart) SELECT '1001', ?, 'Cliente', 'Articolo' WHERE NOT EXISTS (SELECT 1 FROM comande WHERE rigord = ?)", rigord, rigord)
        Return CInt(Valore("INSERT INTO produz (numord, codart, codcli, qta, prodot, fase, rigord, provar__2, stato, ragsoc, desart, datmax) " &
                           "VALUES ('ORD1', ?, 1001, ?, 'NO', ?, ?, '1001', ?, 'Cliente', 'Articolo', '2026-12-31') RETURNING idriga", codart, qta, fase, rigord, stato))
    End Function

    ''' <summary>A 15-character barcode that the program reads as the 9-digit order line.</summary>
    Public Function Barcode(rigord As Integer) As String
        Dim s As String = CStr(rigord)
        Return s.Substring(0, 6) & "000000" & s.Substring(6, 3)
    End Function

    ''' <summary>Adds a report of operator 1 on machine 1; no end means it is still open.</summary>
    Public Sub Rapportino(id As Integer, idriga As Integer, inizio As Date, Optional fine As Date? = Nothing, Optional qta As Single = 0, Optional idoperatore As Integer = 1)
        Esegui("INSERT INTO rapportino (idrapportino, idriga, idoperatore, idmacchina, inizio, finedichiarata, finereale, qta, tipo) VALUES (?, ?, ?, 1, ?, ?, ?, ?, 0)",
               id, idriga, idoperatore, inizio, If(fine.HasValue, CObj(fine.Value), DBNull.Value), If(fine.HasValue, CObj(fine.Value), DBNull.Value), qta)
    End Sub

    Public Sub Esegui(sql As String, ParamArray valori() As Object)
        Using cmd As OdbcCommand = Comando(sql, valori)
            cmd.ExecuteNonQuery()
            cmd.Connection.Dispose()
        End Using
    End Sub

    Public Function Valore(sql As String, ParamArray valori() As Object) As Object
        Using cmd As OdbcCommand = Comando(sql, valori)
            Valore = cmd.ExecuteScalar()
            cmd.Connection.Dispose()
        End Using
    End Function

    Private Function Comando(sql As String, valori() As Object) As OdbcCommand
        Dim cn As New OdbcConnection(Connessione)
        cn.Open()
        Dim cmd As New OdbcCommand(sql, cn)
        For Each v As Object In valori
            cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count, v)
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Runs a test on a thread of its own, as the program runs on one thread, with a Pilota that
    ''' acts on the forms it opens; every form still open at the end is closed.
    ''' </summary>
    Public Sub ConInterfaccia(corpo As Action(Of Pilota))
        Dim errore As Exception = Nothing
        Dim t As New Thread(Sub()
                                Dim pilota As New Pilota
                                Try
                                    corpo(pilota)
                                    pilota.Verifica()
                                Catch ex As Exception
                                    errore = ex
                                Finally
                                    pilota.Dispose()
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If errore IsNot Nothing Then
            Throw New Exception(errore.Message, errore)
        End If
    End Sub

    ''' <summary>
    ''' The program's main form as My.Application creates it: the default instance, whose constructor
    ''' shows the login; the Pilota must already hold the login step.
    ''' </summary>
    Public Function Principale() As Global.Timeline2.frmMain
        Return Global.Timeline2.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>A key pressed on a control, raised as the control raises it to the KeyDown handlers.</summary>
    Public Sub Premi(controllo As Control, tasto As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controllo, {New KeyEventArgs(tasto)})
    End Sub

    ''' <summary>Login step: chooses the operator by name and types the password.</summary>
    Public Function Accedi(nome As String, password As String) As Action(Of Form)
        Return Sub(f)
                   Dim login As Global.Timeline2.frmSceltaOperatore = CType(f, Global.Timeline2.frmSceltaOperatore)
                   login.lstOperatori.SelectedIndex = login.lstOperatori.FindStringExact(nome)
                   login.txtPassword.Text = password
                   login.OK_Button.PerformClick()
               End Sub
    End Function
End Module

''' <summary>
''' Acts for the operator: each step waits until a form of its name is the topmost one open, then
''' runs on it. The step is posted, so a dialog that it opens runs its own loop while the Pilota
''' goes on. Message boxes are closed and their texts kept in Messaggi.
''' </summary>
Public Class Pilota
    Implements IDisposable

    Private ReadOnly mPassi As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
    Private WithEvents mTimer As New System.Windows.Forms.Timer With {.Interval = 50}
    Private mInCorso As Boolean
    Private mAttesa As Integer
    Private ReadOnly mViste As New List(Of Form)
    Public ReadOnly Messaggi As New List(Of String)

    Public Sub New()
        mTimer.Start()
    End Sub

    Public Sub Quando(nomeForm As String, azione As Action(Of Form))
        mPassi.Enqueue(New KeyValuePair(Of String, Action(Of Form))(nomeForm, azione))
    End Sub

    ''' <summary>Every step has run, and no dialog came that no step expected.</summary>
    Public Sub Verifica()
        Assert.True(mPassi.Count = 0, "Passi non eseguiti: " & String.Join(", ", mPassi.Select(Function(p) p.Key)))
        Assert.DoesNotContain(Messaggi, Function(m) m.StartsWith("Finestra non attesa"))
    End Sub

    Private Sub mTimer_Tick(sender As Object, e As EventArgs) Handles mTimer.Tick
        If mInCorso Then Exit Sub
        Dim aperta As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible)
        If aperta Is Nothing Then Exit Sub
        If aperta.GetType.Name = "MessageBoxForm" Then
            Messaggi.Add(CStr(aperta.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(aperta)))
            aperta.Close()
        ElseIf mPassi.Count > 0 AndAlso mPassi.Peek.Key = aperta.Name Then
            Dim passo As Action(Of Form) = mPassi.Dequeue.Value
            mInCorso = True
            mAttesa = 0
            mViste.Add(aperta)
            aperta.BeginInvoke(New MethodInvoker(Sub()
                                                     mInCorso = False
                                                     passo(aperta)
                                                 End Sub))
        ElseIf aperta.Modal Then
            ' A dialog that no step expects is closed after 10 s, so that a fault ends the test.
            mAttesa += 1
            If mAttesa > 200 Then
                Messaggi.Add("Finestra non attesa: " & aperta.Name)
                mAttesa = 0
                aperta.Close()
            End If
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Stop()
        ' The dialogs are disposed here, before their owner: Mono's finalizer of a dialog would lay
        ' out its disposed owner again.
        For Each f As Form In mViste.Concat(Application.OpenForms.Cast(Of Form).ToList).ToList
            f.Dispose()
        Next
    End Sub
End Class
