Public Class Esperimento
    <Fact>
    Public Sub Aggiungi()
        Dim log As New List(Of String)
        Dim F As New Form
        Dim R As New cuRicette
        F.Controls.Add(R)
        F.Show()
        For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next
        R.TubiTableAdapter.Fill(R.Ricette_TubiDataSet.Tubi)
        For i = 1 To 20 : Application.DoEvents() : Threading.Thread.Sleep(20) : Next
        AddHandler R.Ricette_TubiDataSet.Tubi.TableNewRow, Sub(o, a) log.Add("NEWROW " & Environment.StackTrace.Split(vbLf).Skip(3).Take(12).Aggregate(Function(x, y) x & vbLf & y))
        Dim m = GetType(cuRicette).GetMethod("btnAggiungi_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        log.Add($"prima righe={R.Ricette_TubiDataSet.Tubi.Rows.Count} pos={R.TubiBindingSource.Position} cnt={R.TubiBindingSource.Count} grid={R.TubiDataGridView.RowCount}")
        m.Invoke(R, {Nothing, EventArgs.Empty})
        Application.DoEvents()
        log.Add($"dopo righe={R.Ricette_TubiDataSet.Tubi.Rows.Count} pos={R.TubiBindingSource.Position} cnt={R.TubiBindingSource.Count} grid={R.TubiDataGridView.RowCount} cur={R.TubiDataGridView.CurrentCell?.RowIndex}")
        R.DescrizioneTextBox.Focus()
        R.DescrizioneTextBox.Text = "X"
        Application.DoEvents()
        log.Add($"dopo2 righe={R.Ricette_TubiDataSet.Tubi.Rows.Count} pos={R.TubiBindingSource.Position} cnt={R.TubiBindingSource.Count} grid={R.TubiDataGridView.RowCount} cur={R.TubiDataGridView.CurrentCell?.RowIndex}")
        IO.File.WriteAllLines("/tmp/esp.txt", log)
    End Sub
End Class
