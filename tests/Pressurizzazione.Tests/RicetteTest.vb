''' <summary>
''' Covers the recipe mask and how recipe rows reach the two Home grids and the station panels.
''' Recipes are added with B.Ricetta or through the mask. They are read back from the dataset the
''' Home holds or from a fresh table adapter filled from the database.
''' </summary>
<Collection("Banco")>
Public Class RicetteTest
    Private ReadOnly B As Banco

    Public Sub New(ByVal Banco As Banco)
        B = Banco
    End Sub

    ''' <summary>
    ''' Gives the position of a recipe in the Home's dataset table. It is used as a row index in the
    ''' grids, on the assumption that they list rows in the same order.
    ''' </summary>
    Private Function Indice(ByVal Descrizione As String) As Integer
        Return B.Home.CuRicette1.Ricette_TubiDataSet.Tubi.Rows.Cast(Of DataRow)().ToList().FindIndex(Function(r) r("Descrizione").ToString() = Descrizione)
    End Function

    <Fact>
    Public Sub SoloLaPasswordGiustaApreLeRicette()
        B.Esegui(Sub()
                     GlobalVar.Visualizza_Scheda("Home", 3)
                     ' A wrong password leaves the mask closed and the password box on screen;
                     ' 2468 opens the mask and empties the box.
                     B.Home.txtPassWord.Text = "1111"
                     B.Home.tlsRicette.PerformClick()
                 End Sub)
        Assert.False(B.Home.CuRicette1.Visible)
        Assert.True(B.Home.txtPassWord.Visible)
        B.Esegui(Sub()
                     B.Home.txtPassWord.Text = "2468"
                     B.Home.tlsRicette.PerformClick()
                 End Sub)
        Assert.True(B.Home.CuRicette1.Visible)
        Assert.Equal("", B.Home.txtPassWord.Text)
        B.Esegui(Sub() GlobalVar.Visualizza_Scheda("Home", 3))
    End Sub

    <Fact>
    Public Sub LaRicettaSalvataDallaMascheraSiRileggeDalDatabase()
        B.Esegui(Sub()
                     Dim R = B.Home.CuRicette1
                     GlobalVar.Visualizza_Scheda("Ricette", 3)
                     R.btnAggiungi.PerformClick()
                     ' The description, Estraz_P2 and Estraz_T2 boxes get 'Tubo salvato', 150 and
                     ' 25, and each value is pushed into the bound row before saving.
                     For Each Casella In {R.DescrizioneTextBox, R.Estraz_P2TextBox, R.Estraz_T2TextBox}
                         Casella.Text = If(Casella Is R.DescrizioneTextBox, "Tubo salvato", If(Casella Is R.Estraz_P2TextBox, "150", "25"))
                         ' La convalida che su Windows fa Validate() al salvataggio.
                         Casella.DataBindings(0).WriteValue()
                     Next
                     R.btnSalva.PerformClick()
                 End Sub)
        ' A new dataset and adapter read the database, so the check sees what was stored rather
        ' than the mask's rows in memory.
        Dim Tabella = New Ricette_TubiDataSet().Tubi
        Call New Ricette_TubiDataSetTableAdapters.TubiTableAdapter().Fill(Tabella)
        Dim Salvata = Tabella.Rows.Cast(Of DataRow)().Single(Function(r) r("Descrizione").ToString() = "Tubo salvato")
        Assert.Equal(150.0, Salvata("Estrazione_P2"))
        Assert.Equal(25.0, Salvata("Estrazione_T2"))
        ' Column 33 of the mask's grid shows Estrazione_T2.
        Assert.Equal(25.0, B.Home.CuRicette1.TubiDataGridView.Item(33, Indice("Tubo salvato")).Value)
        B.Esegui(Sub() B.Home.CuRicette1.TubiBindingSource.Position = Indice("Tubo salvato"))
        ' The extraction chart puts time on X and pressure on Y, so the third point is
        ' (Estrazione_T2, Estrazione_P2) = (25, 150). The first two points are (0, 0) for this
        ' row.
        Assert.Equal({New PointF(0, 0), New PointF(0, 0), New PointF(25, 150)}, B.Home.CuRicette1.ChartEstraz.Series(0).Points.Take(3))

        B.Esegui(Sub()
                     ' Deleting and then saving must remove the row from the database as well.
                     B.Home.CuRicette1.btnDelete.PerformClick()
                     B.Home.CuRicette1.btnSalva.PerformClick()
                     GlobalVar.Visualizza_Scheda("Home", 3)
                 End Sub)
        Call New Ricette_TubiDataSetTableAdapters.TubiTableAdapter().Fill(Tabella)
        Assert.DoesNotContain("Tubo salvato", Tabella.Rows.Cast(Of DataRow)().Select(Function(r) r("Descrizione").ToString()))
    End Sub

    <Fact>
    Public Sub LeDueHomeElencanoLeRigheDellaTabella()
        B.Ricetta("Descrizione", "Elenco A", "Diametro", "10")
        B.Ricetta("Descrizione", "Elenco B", "Diametro", "20")
        Dim Tubi = B.Home.CuRicette1.Ricette_TubiDataSet.Tubi
        ' Both grids show every table row: column 0 is ID, 1 Descrizione and 2 Diametro.
        For Each Elenco In {Banco.Elenco(B.Home.CuHome1), Banco.Elenco(B.Home.CuHome2)}
            Assert.Equal(Tubi.Rows.Count, Elenco.RowCount)
            Assert.Equal("Elenco B", Elenco.Item(1, Indice("Elenco B")).Value)
            Assert.Equal("20", Elenco.Item(2, Indice("Elenco B")).Value)
            Assert.Equal(Tubi.Rows(Indice("Elenco A"))("ID"), Elenco.Item(0, Indice("Elenco A")).Value)
        Next
    End Sub

    <Fact>
    Public Sub LaRicettaSceltaRiempieIPannelliEIPassiConIPredefinitiPerLeCelleVuote()
        ' Dati P1 leaves Coefficente empty and Dati P2 leaves P_Estrazione empty, so defaults and
        ' blank fields can be checked.
        B.Ricetta("Descrizione", "Dati P1", "P_Estrazione", 5, "Temp", 30, "%", 10, "P_Min", 120, "P_Max", 3, "Collaudo_P1", 200, "Collaudo_T1", 6,
                  "Tolleranza_P", 5, "Tolleranza_N", -3, "Estrazione_P1", 100, "Estrazione_T1", 2.5, "DeltaPo", 1, "DeltaP1", 2, "DeltAp2", 4)
        B.Ricetta("Descrizione", "Dati P2", "Temp", 45, "Collaudo_T1", 4, "Collaudo_P2", 90, "Estrazione_P1", 50, "Estrazione_T1", 1.5, "DeltaPo", 7, "DeltaP1", 8, "DeltAp2", 9, "Coefficente", 0.5)
        B.Esegui(Sub()
                     ' The indexes are set directly instead of selecting grid rows before the
                     ' panels are filled.
                     GlobalVar.selectedP1 = Indice("Dati P1")
                     GlobalVar.selectedP2 = Indice("Dati P2")
                     B.Home.CuHome1.Dati_Estrazione()
                     B.Home.CuHome1.Dati_Collaudo()
                     B.Home.CuHome2.Dati_Estrazione()
                     B.Home.CuHome2.Dati_Collaudo()
                 End Sub)
        Dim E1 = B.Home.CuEstrazione1, C1 = B.Home.CuCollaudo1, E2 = B.Home.CuEstrazione2, C2 = B.Home.CuCollaudo2
        ' Field mapping: txtPressione is P_Estrazione, TextBox1 Temp, txtP_Iniziale %,
        ' txtDif_Minima P_Min, txtDif_Massima P_Max and TextBox2 DeltAp2.
        Assert.Equal({"Dati P1", "5", "30", "10", "120", "3", "4"}, {E1.txtTipo.Text, E1.txtPressione.Text, E1.TextBox1.Text, E1.txtP_Iniziale.Text, E1.txtDif_Minima.Text, E1.txtDif_Massima.Text, E1.TextBox2.Text})
        ' maxPressEstrazP1 takes P_Min (120), and the empty Coefficente cell gives 1.0.
        Assert.Equal(120.0, GlobalVar.maxPressEstrazP1)
        Assert.Equal(1.0, GlobalVar.CoefficienteP1)
        ' Step values are four-digit strings. Estrazione_P1 100 gives 0100, Estrazione_T1 2.5 is
        ' scaled by ten to 0025, and unused steps are 0000.
        Assert.Equal({"0100", "0025", "0000", "0000"}, {GlobalVar.pEstrazioneP1(1), GlobalVar.tEstrazioneP1(1), GlobalVar.pEstrazioneP1(2), GlobalVar.tEstrazioneP1(5)})
        ' The test panel shows Collaudo_P1, Collaudo_T1, Tolleranza_P, Tolleranza_N with its sign,
        ' DeltaPo and DeltaP1.
        Assert.Equal({"200", "6", "5", "-3", "1", "2"}, {C1.txtPressione.Text, C1.txtTemp.Text, C1.txtDif_Massima.Text, C1.txtDif_Minima.Text, C1.TextBox1.Text, C1.TextBox2.Text})
        Assert.Equal({"0200", "0060", "0000"}, {GlobalVar.pCollaudoP1(1), GlobalVar.tCollaudoP1(1), GlobalVar.pCollaudoP1(10)})

        ' La postazione 2 prende tutto dalla propria ricetta.
        Assert.Equal({"Dati P2", "", "45", "9"}, {E2.txtTipo.Text, E2.txtPressione.Text, E2.TextBox1.Text, E2.TextBox2.Text})
        Assert.Equal({"7", "8"}, {C2.TextBox1.Text, C2.TextBox2.Text})
        ' Collaudo_P2 90 fills step 2 of pCollaudoP2, and Collaudo_T1 4 becomes 0040 in step 1.
        Assert.Equal({"0050", "0015", "0090", "0040"}, {GlobalVar.pEstrazioneP2(1), GlobalVar.tEstrazioneP2(1), GlobalVar.pCollaudoP2(2), GlobalVar.tCollaudoP2(1)})
        Assert.Equal(0.5, GlobalVar.CoefficienteP2)
    End Sub
End Class
