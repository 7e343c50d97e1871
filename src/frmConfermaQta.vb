''' <summary>
''' Confirms a produced quantity and an end time for a rapportino, and hands the results back
''' through read-only properties. The constructor proposes a quantity and an end. OK_Click then
''' checks the input, stores the end and sets the closing flag by comparing the quantity with the
''' remaining amount fixed at construction. An on-screen digit keypad writes into whichever field
''' last lost focus, which objApp tracks through the LostFocus handlers, because clicking a keypad
''' button takes focus away from that field.
''' </summary>
Public Class frmConfermaQta
    Private mQuantita As Decimal
    ''' <summary>
    ''' Remaining amount (to produce minus already produced) that the confirmed quantity must reach
    ''' for the rapportino to close.
    ''' </summary>
    Private mQuantitaPerChiudere As Decimal
    Private mChiudiRapportino As Boolean
    Private mNonChiedereQta As Boolean
    
    Private mdtaFine As Date
    Private mdataInizio As Date
    ''' <summary>
    ''' Late-bound target of the keypad; Nothing makes the keypad buttons do nothing.
    ''' </summary>
    Private objApp As Object
    Public Sub New(ByVal decDaProdurre As Decimal, ByVal decProdotta As Decimal, ByVal blnQtaAZero As Boolean,ByVal dtaFine As Date?,ByVal dtaInizio As Date, ByVal blnNonChiedereQta As Boolean)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        txtQtaDaProdurre.Text = decDaProdurre
        txtQtaGiàProdotta.Text = decProdotta
        mNonChiedereQta = blnNonChiedereQta
        If blnNonChiedereQta Then
            Label1.Visible = False
            txtQuantita.Visible = False
        End If
        Dim decQuantita As Decimal
        ' With blnQtaAZero the proposal is 0 and the form starts not closing; otherwise it
        ' proposes the remainder, e.g. 100 to produce and 60 produced give 40 proposed and 40
        ' needed to close.
        If blnQtaAZero Then
            mChiudiRapportino = False
            decQuantita = 0
            mQuantitaPerChiudere = decDaProdurre - decProdotta
        Else
            mChiudiRapportino = True
            decQuantita = decDaProdurre - decProdotta
            mQuantitaPerChiudere = decQuantita
        End If
        ' A missing end defaults to the current time before the same-day check below.
        If Not dtaFine.HasValue Then
            dtaFine = Now
        End If
        mdataInizio=dtaInizio
        ' If the start falls on a different day than the end, the date and time fields turn red
        ' and the end is reset to the start value.
        If dtaInizio.Date <> dtaFine.Value.Date Then
            cmbData.BackColor = Color.Red
            intOre.BackColor = Color.Red
            intMinuti.BackColor = Color.Red
            dtaFine = dtaInizio
        End If
        mdtaFine = dtaFine
        cmbData.Value = dtaFine
        intOre.Maximum = 23
        intMinuti.Maximum = 59
        intSecondi.Minimum = 0
        ' The fields show the later of end and start. For example, end 10:05 and start 09:40
        ' give 10:05.
        Dim dtaProposta As Date = If(dtaFine.Value > dtaInizio, dtaFine.Value, dtaInizio)
        intOre.Value = dtaProposta.Hour
        intMinuti.Value = dtaProposta.Minute
        intSecondi.Value = dtaProposta.Second
        mQuantita = decQuantita
        txtQuantita.Text = mQuantita
        ' The quantity field is the first keypad target, so digits typed before any focus change
        ' go there.
        objApp = txtQuantita
        txtQuantita.Focus()
        selezionaTesto()
        ' OK_Click has no Handles clause, so it is only wired here.
        AddHandler OK.Click, AddressOf OK_Click
    End Sub
    ''' <summary>
    ''' Becomes 0 after Cancel; when the quantity is not asked, OK keeps the value proposed in the
    ''' constructor.
    ''' </summary>
    Public ReadOnly Property Quantita As Decimal
        Get
            Return mQuantita
        End Get
    End Property
    Public ReadOnly Property ChiudiRapportino As Boolean
        Get
            Return mChiudiRapportino
        End Get
    End Property
    ''' <summary>
    ''' After OK, the confirmed end; after Cancel, the end set up by the constructor.
    ''' </summary>
    Public ReadOnly Property DataChiusura As Date
        Get
            Return mdtaFine
        End Get
    End Property
    ''' <summary>
    ''' Clears quantity and closing flag so a caller reading the properties after Cancel sees
    ''' nothing to record.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        mQuantita = 0
        mChiudiRapportino = False
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
    
    ''' <summary>
    ''' Takes the quantity (when asked) and the end from the date and the hour, minute and second
    ''' fields. A quantity that is not a number or an end before the start keeps the dialog open.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not mNonChiedereQta Then
            If Not IsNumeric(txtQuantita.Text) Then
                MsgBox("La quantità deve essere un valore numerico", MsgBoxStyle.Exclamation, "Quantità non valida")
                Exit Sub
            End If
            mQuantita = CDec(txtQuantita.Text)
        End If
        ' Builds the end from midnight of the picked day, e.g. hour 14, minute 5, second 0 give
        ' that day at 14:05:00.
        Dim dtaFine As Date = cmbData.Value.Date.AddHours(intOre.Value).AddMinutes(intMinuti.Value).AddSeconds(intSecondi.Value)
        If dtaFine < mdataInizio Then
            MsgBox("La fine non può precedere l'inizio del rapportino (" & mdataInizio & ")", MsgBoxStyle.Exclamation, "Data non valida")
            Exit Sub
        End If
        ' The end is stored only once both checks pass, so a rejected attempt leaves DataChiusura
        ' unchanged.
        mdtaFine = dtaFine
        ' With 40 remaining, confirming 40 or more closes the rapportino and 30 does not.
        mChiudiRapportino = mQuantita >= mQuantitaPerChiudere
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    ''' <summary>
    ''' Selecting the whole text makes the next keypad digit replace the value instead of being
    ''' inserted.
    ''' </summary>
    Private Sub txtQuantita_GotFocus(sender As Object, e As System.EventArgs) Handles txtQuantita.GotFocus
        If Not mNonChiedereQta Then
            selezionaTesto()
        End If
    End Sub
    Private Sub selezionaTesto()
        Try
            objApp.SelectionStart = 0
            objApp.SelectionLength = txtQuantita.Text.Length
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When the quantity is not asked, leaving this field clears the target so the keypad cannot
    ''' write into it.
    ''' </summary>
    Private Sub txtQuantita_LostFocus(sender As Object, e As System.EventArgs) Handles txtQuantita.LostFocus
        If Not mNonChiedereQta Then
            objApp = txtQuantita
        Else
            objApp = Nothing
        End If
        
    End Sub

    Private Sub cmbData_LostFocus(sender As Object, e As System.EventArgs) Handles cmbData.LostFocus
        objApp = cmbData
    End Sub

    Private Sub intMinuti_LostFocus(sender As Object, e As System.EventArgs) Handles intMinuti.LostFocus
        objApp = intMinuti
    End Sub

    Private Sub intSecondi_LostFocus(sender As Object, e As System.EventArgs) Handles intSecondi.LostFocus
        objApp = intSecondi
    End Sub

    Private Sub intOre_LostFocus(sender As Object, e As System.EventArgs) Handles intOre.LostFocus
        objApp = intOre
    End Sub

    Private Sub cmb0_Click(sender As System.Object, e As System.EventArgs) Handles cmb0.Click
        InviaCarattere("0")
    End Sub
    ''' <summary>
    ''' Inserts the text at the caret of objApp, replacing any selection; failures of the late-bound
    ''' calls are ignored.
    ''' </summary>
    Private Sub InviaCarattere(ByVal strCarattere As String)
        Try
            If objApp Is Nothing Then Exit Sub
            Dim intCursore As Integer
            Dim strSinistro As String
            Dim strDestro As String

            ' A full selection, or an empty field where both lengths are 0, is replaced outright
            ' and the caret goes after the new digit.
            If objApp.SelectionLength = objApp.text.Length Then
                objApp.text = strCarattere
                intCursore = 0
            Else
                ' Example: text "125" with the caret at 1 and no selection, plus "7", gives "1725"
                ' with the caret at 2.
                intCursore = objApp.SelectionStart
                If objApp.SelectionStart = 0 Then
                    strSinistro = ""
                Else
                    strSinistro = objApp.Text.Substring(0, objApp.SelectionStart)
                End If
                If objApp.SelectionLength = 0 Then
                    strDestro = objApp.Text.Substring(objApp.SelectionStart)
                Else
                    strDestro = objApp.Text.Substring(objApp.SelectionStart + objApp.SelectionLength)
                End If
                objApp.Text=strSinistro & strCarattere & strDestro
            End If
            objApp.SelectionStart = intCursore + strCarattere.Length
        Catch ex As Exception

        End Try
        
    End Sub
    Private Sub cmb1_Click(sender As System.Object, e As System.EventArgs) Handles cmb1.Click
        InviaCarattere("1")
    End Sub

    Private Sub cmb2_Click(sender As System.Object, e As System.EventArgs) Handles cmb2.Click
        InviaCarattere("2")
    End Sub

    Private Sub cmb3_Click(sender As System.Object, e As System.EventArgs) Handles cmb3.Click
        InviaCarattere("3")
    End Sub

    Private Sub UiButton4_Click(sender As System.Object, e As System.EventArgs) Handles UiButton4.Click
        InviaCarattere("4")
    End Sub

    Private Sub UiButton5_Click(sender As System.Object, e As System.EventArgs) Handles UiButton5.Click
        InviaCarattere("5")
    End Sub

    Private Sub UiButton6_Click(sender As System.Object, e As System.EventArgs) Handles UiButton6.Click
        InviaCarattere("6")
    End Sub

    Private Sub UiButton7_Click(sender As System.Object, e As System.EventArgs) Handles UiButton7.Click
        InviaCarattere("7")
    End Sub

    Private Sub UiButton8_Click(sender As System.Object, e As System.EventArgs) Handles UiButton8.Click
        InviaCarattere("8")
    End Sub

    Private Sub UiButton9_Click(sender As System.Object, e As System.EventArgs) Handles UiButton9.Click
        InviaCarattere("9")
    End Sub

    ''' <summary>
    ''' Clears the whole text of the current keypad target; with no target the error is swallowed.
    ''' </summary>
    Private Sub UiButton1_Click(sender As System.Object, e As System.EventArgs) Handles UiButton1.Click
        Try
            objApp.text = ""
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtQuantita_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtQuantita.TextChanged
        
    End Sub
End Class
