Public Class ProvaRicette
    <Fact>
    Public Sub Salva()
        Dim Dati As New Ricette_TubiDataSet
        Dim Adattatore As New Ricette_TubiDataSetTableAdapters.TubiTableAdapter
        Dim Gestore As New Ricette_TubiDataSetTableAdapters.TableAdapterManager With {.TubiTableAdapter = Adattatore}
        Adattatore.Fill(Dati.Tubi)
        Dim Riga = Dati.Tubi.NewRow()
        Riga("Descrizione") = "Prova"
        Riga("%") = 5
        Dati.Tubi.Rows.Add(Riga)
        Gestore.UpdateAll(Dati)
        Adattatore.Fill(Dati.Tubi)
        Assert.Equal("Prova", Dati.Tubi.Rows(Dati.Tubi.Rows.Count - 1)("Descrizione"))
        Dati.Tubi.Rows(0)("Diametro") = "12"
        Gestore.UpdateAll(Dati)
        Dati.Tubi.Rows(0).Delete()
        Gestore.UpdateAll(Dati)
    End Sub
End Class
