''' <summary>
''' Grafici: elenca le registrazioni .csv di CartellaDatabase e disegna la pressione sul tempo di quella scelta.
''' </summary>
Public Class cuChart
    Private Sub cuChart_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            lstRegistrazioni.Items.Clear()
            If Directory.Exists(CartellaDatabase) Then
                For Each Registrazione In Directory.GetFiles(CartellaDatabase, "*.csv").OrderBy(Function(f) f)
                    lstRegistrazioni.Items.Add(Path.GetFileName(Registrazione))
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Le righe dopo l'intestazione ";Pressione;Tempo" sono ";pressione;tempo", come le scrive cuEstrazione.salvaRecord.
    ''' </summary>
    Private Sub lstRegistrazioni_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstRegistrazioni.SelectedIndexChanged
        Chart1.Series(0).Points.Clear()
        If lstRegistrazioni.SelectedItem Is Nothing Then Return
        Dim Righe = File.ReadAllLines(CartellaDatabase & lstRegistrazioni.SelectedItem)
        For Each Riga In Righe.SkipWhile(Function(r) r <> ";Pressione;Tempo").Skip(1)
            Dim Campi = Riga.Split(";"c)
            If Campi.Length >= 3 Then Chart1.Series(0).Points.AddXY(Val(Campi(2)), Val(Campi(1)))
        Next
    End Sub
End Class
