''' <summary>
''' Gestione ricette: la griglia e le caselle legate alla tabella Tubi, salvate nel database.
''' </summary>
Public Class cuRicette
    Private Sub cuRicette_Load(sender As Object, e As EventArgs) Handles Me.Load
        TubiTableAdapter.Fill(Ricette_TubiDataSet.Tubi)
    End Sub

    Private Sub TempLabel_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Salva le modifiche e ricarica la tabella, così le ricette nuove prendono l'ID del database; poi
    ''' aggiorna l'elenco della Home.
    ''' </summary>
    Private Sub Salva_Click(sender As Object, e As EventArgs) Handles btnSalva.Click, TubiBindingNavigatorSaveItem.Click
        Me.Validate()
        TubiBindingSource.EndEdit()
        TableAdapterManager.UpdateAll(Ricette_TubiDataSet)
        TubiTableAdapter.Fill(Ricette_TubiDataSet.Tubi)
        frmHome.aggDati()
    End Sub

    Private Sub btnAggiungi_Click(sender As Object, e As EventArgs) Handles btnAggiungi.Click
        TubiBindingSource.AddNew()
        TubiBindingSource.MoveLast()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If TubiBindingSource.Current IsNot Nothing Then TubiBindingSource.RemoveCurrent()
    End Sub

    ''' <summary>
    ''' I due grafici mostrano i passi della ricetta corrente: pressione sul tempo cumulato dei passi.
    ''' </summary>
    Private Sub TubiBindingSource_CurrentItemChanged(sender As Object, e As EventArgs) Handles TubiBindingSource.CurrentItemChanged
        ChartCollaudo.Series(0).Points.Clear()
        ChartEstraz.Series(0).Points.Clear()
        Dim Ricetta As DataRowView = TubiBindingSource.Current
        If Ricetta Is Nothing Then Return
        Dim Tempo As Double = 0
        ChartCollaudo.Series(0).Points.AddXY(0, 0)
        For Passo = 1 To 10
            Tempo = Tempo + Val(Ricetta("Collaudo_T" & Passo).ToString())
            ChartCollaudo.Series(0).Points.AddXY(Tempo, Val(Ricetta("Collaudo_P" & Passo).ToString()))
        Next
        Tempo = 0
        ChartEstraz.Series(0).Points.AddXY(0, 0)
        For Passo = 1 To 5
            Tempo = Tempo + Val(Ricetta("Estrazione_T" & Passo).ToString())
            ChartEstraz.Series(0).Points.AddXY(Tempo, Val(Ricetta("Estrazione_P" & Passo).ToString()))
        Next
    End Sub
End Class
