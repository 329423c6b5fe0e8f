''' <summary>
''' Lettura di un file INI in codice gestito.
''' </summary>
Public Module Api_ini
    ''' <summary>
    ''' Restituisce il valore della chiave nella sezione, o Predefinito se il file, la sezione o la chiave mancano.
    ''' </summary>
    Public Function IniRead(ByVal File As String, ByVal Sezione As String, ByVal Chiave As String, ByVal Predefinito As String, ByVal Flag As Boolean) As String
        If Not IO.File.Exists(File) Then Return Predefinito
        Dim SezioneCorrente As String = ""
        For Each Riga As String In IO.File.ReadAllLines(File)
            Riga = Riga.Trim()
            If Riga.StartsWith("[") And Riga.EndsWith("]") Then
                SezioneCorrente = Riga.Substring(1, Riga.Length - 2).Trim()
            ElseIf String.Equals(SezioneCorrente, Sezione, StringComparison.OrdinalIgnoreCase) And Riga.Contains("=") Then
                If String.Equals(Riga.Split("="c)(0).Trim(), Chiave, StringComparison.OrdinalIgnoreCase) Then Return Riga.Substring(Riga.IndexOf("="c) + 1).Trim()
            End If
        Next
        Return Predefinito
    End Function
End Module
