''' <summary>
''' Drives both stations from their Home panels as an operator would. It checks the Host Link write
''' frames sent to the simulated PLC and the panel state that follows the DM values the PLC reports.
''' Scegli picks a recipe and a tag, a button click starts the flow, and B.Stato sets the DM words.
''' Nuove returns only the writes made after a snapshot count, so each check ignores traffic left by
''' earlier tests on the shared fixture.
''' </summary>
<Collection("Banco")>
Public Class PostazioniTest
    Private ReadOnly B As Banco
    ''' <summary>
    ''' Four four-digit zero words, the filler for unused step slots in the expected step frames.
    ''' </summary>
    Private Const Vuoto As String = "0000000000000000"

    Public Sub New(ByVal Banco As Banco)
        B = Banco
    End Sub

    ''' <summary>Sceglie la ricetta e scrive il cartellino sulla Home della postazione, come l'operatore.</summary>
    Private Sub Scegli(ByVal Pannello As UserControl, ByVal Descrizione As String, ByVal Cartellino As String)
        B.Esegui(Sub()
                     GlobalVar.Visualizza_Scheda("Home", 3)
                     ' The index in the recipe table serves as the grid row index, which relies on
                     ' the Home grid listing rows in table order.
                     Dim Riga = B.Home.CuRicette1.Ricette_TubiDataSet.Tubi.Rows.Cast(Of DataRow)().ToList().FindIndex(Function(r) r("Descrizione").ToString() = Descrizione)
                     Banco.Elenco(Pannello).Rows(Riga).Selected = True
                     Pannello.Controls.Find("txtCartellino", True)(0).Text = Cartellino
                 End Sub)
    End Sub

    Private Function Nuove(ByVal Prima As Integer) As List(Of String)
        Return B.Scritture().Skip(Prima).ToList()
    End Function

    <Fact>
    Public Sub EstrazioneP1InviaLaRicettaSegueLoStatoERegistra()
        B.Ricetta("Descrizione", "Estr P1", "P_Estrazione", 5, "Temp", 30, "%", 10, "P_Min", 120, "P_Max", 3, "Estrazione_P1", 100, "Estrazione_T1", 3, "DeltAp2", 2)
        Scegli(B.Home.CuHome1, "Estr P1", "AB1234")
        Dim Prima = B.Scritture().Count
        B.Esegui(Sub() B.Home.CuHome1.btnEstrazione.PerformClick())
        Dim E = B.Home.CuEstrazione1
        Assert.True(E.Visible)
        Assert.Equal("Estr P1", E.txtTipo.Text)
        Assert.True(Banco.Attendi(Function() Nuove(Prima).Count = 2))
        ' Opening the extraction writes DM0550 twice: once as the single word 0001 and once as the
        ' pair 0001, 0000.
        Assert.Equal({"@00WD0550000152*", "@00WD05500001000052*"}, Nuove(Prima))

        B.Esegui(Sub()
                     E.txtInizioPezzatura.Text = "100"
                     E.txtFinePezzatura.Text = "350"
                 End Sub)
        ' The length is end minus start: 350 - 100 = 250.
        Assert.Equal("Lunghezza Pezzatura :  250 m", E.lblLunghezza.Text)
        Assert.Equal("180", E.txtTemp.Text)
        Prima = B.Scritture().Count
        B.Esegui(Sub() E.btnStart.PerformClick())
        Assert.True(Banco.Attendi(Function() Nuove(Prima).Count = 4))
        ' Expected prefix of the recipe block written from DM1050. Only the prefix is compared, so
        ' the trailing FCS and terminator are cut off.
        Dim Recipe = "@00WD1050" & "0010" & "0010" & "0120" & "1800" & "0003" & "00000001"
        ' Step block from DM1060: the pressure 100 becomes 0100 and the time 3 becomes 0030, in
        ' tenths, as RicetteTest also shows with 2.5 becoming 0025.
        Dim Passi = "@00WD1060" & "0100000000000030" & Vuoto & Vuoto & Vuoto & Vuoto
        Assert.Equal(Recipe, Nuove(Prima)(2).Substring(0, Recipe.Length))
        Assert.Equal(Passi, Nuove(Prima)(3).Substring(0, Passi.Length))

        ' DM0503 carries the phase: 1 is expected to read 'Pressurizzazione Bassa', 13
        ' 'Mantenimento Alta' and 100 'Terminato'.
        B.Stato("DM0503=1", "DM0500=45", "DM0505=10")
        Assert.True(Banco.Attendi(Function() E.lblStato.Text = "Pressurizzazione Bassa"))
        B.Stato("DM0503=13", "DM0500=80", "DM0505=30")
        Assert.True(Banco.Attendi(Function() E.lblStato.Text = "Mantenimento Alta" And E.btnPiuLitri.Visible))
        Assert.False(B.Home.tlsHome.Enabled)
        B.Stato("DM0503=13", "DM0500=80", "DM0505=30", "DM0509=50")
        Assert.True(Banco.Attendi(Function() E.txtPress.Text = "50"))
        Prima = B.Scritture().Count
        ' The password 2468 opens modify mode. Then btnPiu writes DM0554 = 0060 and btnPiuLitri
        ' writes DM0580 = 0001.
        B.Esegui(Sub()
                     E.btnModif.PerformClick()
                     E.txtPassModifiche.Text = "2468"
                     E.btnPiu.PerformClick()
                     E.btnPiuLitri.PerformClick()
                 End Sub)
        Assert.True(GlobalVar.passWordOKP1)
        Assert.Equal({"@00WD0554006051*", "@00WD058000015F*"}, Nuove(Prima))
        Thread.Sleep(1500)
        B.Stato("DM0503=100")
        Assert.True(Banco.Attendi(Function() E.lblStato.Text = "Terminato" And E.btnStart.Visible))
        Assert.True(Banco.Attendi(Function() B.Home.tlsHome.Enabled))
        ' The recording name contains the tag entered in Scegli, so exactly one Estr_AB1234 file
        ' must exist after the run.
        Dim Registrazione = Directory.GetFiles(GlobalVar.CartellaDatabase, "Estr_AB1234_*.csv").Single()
        Dim Righe = File.ReadAllLines(Registrazione)
        Assert.Equal("Estrazione Pompa 1", Righe(1))
        ' A logged row carries pressure 80, the DM0500 value reported while the run was in
        ' progress.
        Assert.Contains(";80;3", Righe)
        Assert.True(E.Chart1.Series(0).Points.Count > 2)

        Prima = B.Scritture().Count
        ' The DM words are reset before leaving so the next test starts from an idle PLC.
        B.Stato("DM0503=0", "DM0500=0", "DM0505=0")
        B.Esegui(Sub() E.btnExit.PerformClick())
        Assert.Equal("@00WD0828000051*", Nuove(Prima).Single())
        Assert.True(B.Home.CuHome1.Visible)
    End Sub

    <Fact>
    Public Sub EstrazioneP2ScriveDM0552EApreIlPannelloConLaSuaRicetta()
        B.Ricetta("Descrizione", "Estr P2", "%", 7)
        Scegli(B.Home.CuHome2, "Estr P2", "CD5678")
        Dim Prima = B.Scritture().Count
        B.Esegui(Sub() B.Home.CuHome2.btnEstrazione.PerformClick())
        Assert.True(B.Home.CuEstrazione2.Visible)
        Assert.Equal({"Estr P2", "7"}, {B.Home.CuEstrazione2.txtTipo.Text, B.Home.CuEstrazione2.txtPercento.Text})
        Assert.Equal("CD5678", GlobalVar.cartellinoP2)
        Assert.True(Banco.Attendi(Function() Nuove(Prima).Count = 2))
        ' Station 2 uses DM0552 where station 1 uses DM0550, with the same pair of frames.
        Assert.Equal({"@00WD0552000150*", "@00WD05520001000050*"}, Nuove(Prima))
        B.Esegui(Sub() B.Home.CuEstrazione2.btnExit.PerformClick())
        Assert.True(B.Home.CuHome2.Visible)
    End Sub

    <Fact>
    Public Sub CollaudoP1ConfermaIlCartellinoEInviaTolleranzeEPassi()
        B.Ricetta("Descrizione", "Coll P1", "Collaudo_P1", 200, "Collaudo_T1", 6, "Collaudo_P10", 50, "Tolleranza_P", 5, "Tolleranza_N", -3)
        Scegli(B.Home.CuHome1, "Coll P1", "CO1234")
        B.Esegui(Sub() B.Home.CuHome1.btnCollaudo.PerformClick())
        Dim C = B.Home.CuCollaudo1
        Assert.True(C.Visible)
        Assert.Equal({"Coll P1", "200", "6"}, {C.txtTipo.Text, C.txtPressione.Text, C.txtTemp.Text})
        ' Opening the test panel confirms the tag from the Home at once and locks the tag field.
        Assert.True(GlobalVar.CartellinoConfermatoP1)
        Assert.Equal("CO1234", GlobalVar.cartellinoP1)
        Assert.False(C.txtCartellino.Enabled)
        Assert.True(C.btnStart.Visible)

        Dim Prima = B.Scritture().Count
        B.Esegui(Sub()
                     C.txtTempCollaudo.Text = "15"
                     C.btnStart.PerformClick()
                 End Sub)
        Assert.True(Banco.Attendi(Function() Nuove(Prima).Count = 5))
        ' The tolerance block goes to DM0900: Tolleranza_N -3 is sent as 0003, Tolleranza_P 5 as
        ' 0005 and the entered test time 15 as 0015. The step blocks follow at DM1000 (0200 and
        ' 0060 from Collaudo_P1 200 and Collaudo_T1 6) and at DM1020, whose last group starts with
        ' Collaudo_P10 50.
        Dim Attese = {"@00WD0900" & "00020000" & "0003" & "0000" & "0005" & "000000010000" & "0015",
                      "@00WD1000" & "0200000000000060" & Vuoto & Vuoto & Vuoto & Vuoto,
                      "@00WD1020" & Vuoto & Vuoto & Vuoto & Vuoto & "0050000000000000"}
        For i = 0 To 2
            Assert.Equal(Attese(i), Nuove(Prima)(i + 2).Substring(0, Attese(i).Length))
        Next
        Assert.False(C.btnStart.Visible)

        Prima = B.Scritture().Count
        B.Esegui(Sub() C.btnStop.PerformClick())
        ' Stop writes a frame starting at DM0504, then sets DM0550 and DM0551 to 0000.
        Assert.True(Banco.Attendi(Function() Nuove(Prima).Count = 3))
        Assert.StartsWith("@00WD05040000", Nuove(Prima)(0))
        Assert.Equal({"@00WD0550000053*", "@00WD0551000052*"}, Nuove(Prima).Skip(1))
        Assert.True(C.btnStart.Visible)

        B.Esegui(Sub() C.btnExit.PerformClick())
        Assert.True(B.Home.CuHome1.Visible)
        Assert.Equal("", C.txtTipo.Text)
        Assert.False(GlobalVar.CartellinoConfermatoP1)
    End Sub

    <Fact>
    Public Sub CollaudoP2ApreIlSuoPannelloEUnCartellinoCortoNonSiConferma()
        B.Ricetta("Descrizione", "Coll P2", "P_Estrazione", 5, "Temp", 30)
        Scegli(B.Home.CuHome2, "Coll P2", "CO5678")
        Dim Prima = B.Scritture().Count
        B.Esegui(Sub() B.Home.CuHome2.btnCollaudo.PerformClick())
        Dim C = B.Home.CuCollaudo2
        Assert.True(C.Visible)
        ' This recipe has no test values, so the pressure and time fields stay empty.
        Assert.Equal({"Coll P2", "", ""}, {C.txtTipo.Text, C.txtPressione.Text, C.txtTemp.Text})
        Assert.Equal("CO5678", GlobalVar.cartellinoP2)
        ' The test panel of station 2 writes DM0552 = 0002, where the extraction writes 0001.
        Assert.Equal("@00WD0552000253*", Nuove(Prima)(0))

        ' Senza tolleranza massima né tempo di collaudo si inviano zeri e il PLC torna a essere letto.
        Prima = B.Scritture().Count
        B.Esegui(Sub() C.btnStart.PerformClick())
        ' Station 2's tolerance block goes to DM1100, 200 words after station 1's DM0900.
        Dim Tolleranze = "@00WD1100" & "00020000" & "0000" & "0000" & "0000" & "000000010000" & "0000"
        Assert.Equal(Tolleranze, Nuove(Prima)(2).Substring(0, Tolleranze.Length))
        Assert.False(GlobalVar.Write_to_PLC)
        B.Esegui(Sub() C.btnStop.PerformClick())

        ' A four-character tag is refused: the flag stays False and the field stays editable,
        ' unlike the six-character tags above.
        B.Esegui(Sub()
                     GlobalVar.CartellinoConfermatoP2 = False
                     B.Home.CuCollaudo2.txtCartellino.Enabled = True
                     B.Home.CuCollaudo2.txtCartellino.Text = "AB12"
                     B.Home.CuCollaudo2.ConfermaCartellino()
                 End Sub)
        Assert.False(GlobalVar.CartellinoConfermatoP2)
        Assert.True(B.Home.CuCollaudo2.txtCartellino.Enabled)
        B.Esegui(Sub() B.Home.CuCollaudo2.btnExit.PerformClick())
        Assert.True(B.Home.CuHome2.Visible)
    End Sub

    <Fact>
    Public Sub FuoriLineaEstrazioneMostraSoloIlMessaggio()
        B.Esegui(Sub() B.Home.CuHome1.txtCartellino.Text = "AB1234")
        Dim Prima = B.Scritture().Count
        GlobalVar.onLine = False
        Try
            ' BeginInvoke is needed because the off-line MsgBox holds the UI thread. With Invoke,
            ' the test thread would wait on the dialog and never reach ChiudiMessaggio.
            B.Avvia(Sub() B.Home.CuHome1.btnEstrazione.PerformClick())
            Assert.True(B.ChiudiMessaggio())
            ' Anche F5 e F6 sulla Home non aprono nulla.
            B.Esegui(Sub()
                         GlobalVar.Visualizza_Scheda("Home", 3)
                         Banco.Evento(B.Home, "frmHome_KeyDown", New KeyEventArgs(Keys.F5))
                         Banco.Evento(B.Home, "frmHome_KeyDown", New KeyEventArgs(Keys.F6))
                     End Sub)
        Finally
            ' Restoring this in Finally keeps a failed assertion from leaving the shared fixture
            ' off-line for later tests.
            GlobalVar.onLine = True
        End Try
        Assert.False(B.Home.CuEstrazione1.Visible Or B.Home.CuCollaudo1.Visible)
        Assert.Empty(Nuove(Prima))
    End Sub

    <Fact>
    Public Sub HomeRilasciaLePostazioni()
        Dim Prima = B.Scritture().Count
        B.Esegui(Sub()
                     GlobalVar.Visualizza_Scheda("EstrazioneP1", 1)
                     B.Home.tlsHome.PerformClick()
                 End Sub)
        ' Returning to the Home from a station tab writes DM0828 = 0000, as the P1 exit does, and
        ' then DM0928 = 0000.
        Assert.Equal({"@00WD0828000051*", "@00WD0928000050*"}, Nuove(Prima))
        Assert.True(B.Home.CuHome1.Visible And B.Home.CuHome2.Visible)
    End Sub
End Class
