''' <summary>
''' Checks that the chart panel lists the CSV recordings found in the database folder and plots the
''' one selected from its data rows.
''' </summary>
<Collection("Banco")>
Public Class GraficiTest
    Private ReadOnly B As Banco

    Public Sub New(ByVal Banco As Banco)
        B = Banco
    End Sub

    <Fact>
    Public Sub LaRegistrazioneCompareNellElencoEIlGraficoNeMostraLeRighe()
        ' The header lines come first and each data row is ';pressure;time'. The expected points
        ' put time on X and pressure on Y, so ';20;2' becomes (2, 20).
        File.WriteAllLines(GlobalVar.CartellaDatabase & "Estr_GR0001_010126_1200.csv",
                           {"Operatore : MARIO;GR0001;01/01/2026 12:00:00", "Estrazione Pompa 1", "Inizio Pezzatura : 1", "Fine Pezzatura : 2",
                            "Lunghezza Pezzatura :  1 m", ";Pressione;Tempo", ";10;1", ";20;2", ";35;3"})
        ' This recording has only the column header, so selecting it after the first must leave
        ' the series empty instead of keeping the earlier points.
        File.WriteAllLines(GlobalVar.CartellaDatabase & "Estr_GR0002_010126_1201.csv", {"Operatore : MARIO;GR0002;01/01/2026 12:01:00", ";Pressione;Tempo"})
        Dim Grafico = B.Home.CuChart1
        Dim Elenco = DirectCast(Grafico.Controls.Find("lstRegistrazioni", True)(0), ListBox)
        Dim Serie = DirectCast(Grafico.Controls.Find("Chart1", True)(0), Chart).Series(0)
        B.Esegui(Sub()
                     GlobalVar.Visualizza_Scheda("Home", 3)
                     ' F9 on the Home is expected to open the chart panel.
                     Banco.Evento(B.Home, "frmHome_KeyDown", New KeyEventArgs(Keys.F9))
                 End Sub)
        Assert.True(Grafico.Visible)
        Assert.Contains("Estr_GR0001_010126_1200.csv", Elenco.Items.Cast(Of String)())
        B.Esegui(Sub() Elenco.SelectedItem = "Estr_GR0001_010126_1200.csv")
        Assert.Equal({New PointF(1, 10), New PointF(2, 20), New PointF(3, 35)}, Serie.Points)
        B.Esegui(Sub() Elenco.SelectedItem = "Estr_GR0002_010126_1201.csv")
        Assert.Empty(Serie.Points)
        B.Esegui(Sub() GlobalVar.Visualizza_Scheda("Home", 3))
    End Sub
End Class
