''' <summary>
''' Checks, through the shared Banco collection fixture, that an operator code entered in frmIntro
''' is stored, hides the intro and appears on the Home. It also checks that tlsOperatore clears the
''' code and shows the intro again, and that an empty code brings up a message and keeps the intro
''' visible. A second test checks which panels Visualizza_Scheda shows and hides for each position.
''' </summary>
<Collection("Banco")>
Public Class AvvioTest
    Private ReadOnly B As Banco

    Public Sub New(ByVal Banco As Banco)
        B = Banco
    End Sub

    <Fact>
    Public Sub IlCodiceOperatoreApreLaHomeEOperatoreLoRichiede()
        Dim Intro = B.Intro
        B.Esegui(Sub()
                     Intro.Show()
                     Intro.txtOperatore.Text = "MARIO"
                     Intro.btnConferma.PerformClick()
                 End Sub)
        Assert.Equal("MARIO", GlobalVar.cidOperatore)
        Assert.False(Intro.Visible)
        Assert.True(Banco.Attendi(Function() B.Home.lblOperatore.Text = "Operatore : MARIO"))

        B.Esegui(Sub() B.Home.tlsOperatore.PerformClick())
        Assert.True(Intro.Visible)
        Assert.Equal("", GlobalVar.cidOperatore)
        B.Avvia(Sub() Intro.btnConferma.PerformClick())
        Assert.True(B.ChiudiMessaggio())
        Assert.True(Intro.Visible)
        B.Esegui(Sub() Intro.Hide())
    End Sub

    <Fact>
    Public Sub VisualizzaSchedaMostraLaSchedaENascondeQuelleDelSuoPosto()
        ' Position 3 updates every panel, so Ricette covering the whole window hides both Home
        ' panels.
        B.Esegui(Sub() GlobalVar.Visualizza_Scheda("Ricette", 3))
        Assert.True(B.Home.CuRicette1.Visible)
        Assert.False(B.Home.CuHome1.Visible Or B.Home.CuHome2.Visible)

        B.Esegui(Sub() GlobalVar.Visualizza_Scheda("Home", 3))
        Assert.True(B.Home.CuHome1.Visible And B.Home.CuHome2.Visible)
        Assert.False(B.Home.CuRicette1.Visible Or B.Home.CuChart1.Visible)

        ' Position 2 touches only right-side panels and the shared ones, so CuHome1 on the left
        ' stays visible while CuHome2 gives way to CuCollaudo2.
        B.Esegui(Sub() GlobalVar.Visualizza_Scheda("CollaudoP2", 2))
        Assert.Equal("CollaudoP2", GlobalVar.SchedaSelezionata)
        Assert.True(B.Home.CuCollaudo2.Visible And B.Home.CuHome1.Visible)
        Assert.False(B.Home.CuHome2.Visible)
        B.Esegui(Sub() GlobalVar.Visualizza_Scheda("Home", 2))
        Assert.True(B.Home.CuHome2.Visible)
        Assert.False(B.Home.CuCollaudo2.Visible)
    End Sub
End Class
