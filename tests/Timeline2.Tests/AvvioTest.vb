''' <summary>Jobs 1 and 2: start and operator login.</summary>
Public Class AvvioTest

    ''' <summary>
    ''' xUnit creates a new instance of the class for every test method, so this runs before each
    ''' test and each test starts from the state PreparaDatabase sets up.
    ''' </summary>
    Public Sub New()
        PreparaDatabase()
    End Sub

    <Fact>
    Public Sub Avvio_LoginRifiutaLaPasswordErrataEPoiEntra()
        ConInterfaccia(Sub(p)
                           ' Two handlers are queued for the login dialog. The first uses a wrong
                           ' password, so it must be refused with exactly one message and the
                           ' dialog shown again for the second, which succeeds as operator 2.
                           p.Quando("frmSceltaOperatore", Accedi("Bianchi Luca", "1234"))
                           p.Quando("frmSceltaOperatore", Accedi("Bianchi Luca", "5678"))
                           Dim main As Global.Timeline2.frmMain = Principale()
                           Assert.Equal({"Operatore o password errati."}, p.Messaggi)
                           Assert.Equal(2, main.IDOperatore)
                           Assert.True(main.Visible)
                           Assert.Matches("Terminale: 1 / Versione SW: ---\d+\.\d+\.\d+\.\d+$", main.Text)
                           Assert.True(main.tmrCheckManutenzione.Enabled)
                           ' Format conditions 0 to 3 of the main grid must all filter on the
                           ' logged operator's id, 2, read from the first condition of each.
                           For i = 0 To 3
                               Assert.Equal(2, CInt(main.GridEX1.RootTable.FormatConditions(i).FilterCondition.Conditions(0).Value1))
                           Next
                       End Sub)
    End Sub
End Class
