' PLC Omron simulato, stand-in per le prove senza banco. Tiene la memoria DM e risponde alle trame
' Host Link RD e WD con la loro FCS: legge le trame dallo standard input e risponde sullo standard
' output, così socat lo collega al pty indicato da Setting.ini [PLC] PortName. Scrive ogni trama
' ricevuta sullo standard error. A ogni lettura applica le righe DMnnnn=valore del file passato come
' argomento, così chi prova sposta lo stato del ciclo (DM0503, DM0523) e la pressione (DM0500, DM0520).
Public Module PlcSimulato
    Private ReadOnly Memoria As String() = Enumerable.Repeat("0000", 10000).ToArray()

    Public Sub Main(ByVal args As String())
        Dim Ingresso = Console.OpenStandardInput()
        Dim Uscita = Console.OpenStandardOutput()
        Dim Trama As New StringBuilder
        Do
            Dim Letto = Ingresso.ReadByte()
            If Letto < 0 Then Exit Do
            If Letto = Asc("@") Then Trama.Clear()
            Trama.Append(Chr(Letto))
            If Letto = Asc("*") AndAlso Trama(0) = "@"c Then
                Console.Error.WriteLine(Trama.ToString())
                Dim Risposta = Encoding.ASCII.GetBytes(Rispondi(Trama.ToString(), If(args.Length > 0, args(0), "")))
                Uscita.Write(Risposta, 0, Risposta.Length)
                Uscita.Flush()
                Trama.Clear()
            End If
        Loop
    End Sub

    Private Function Fcs(ByVal Testo As String) As String
        Dim Valore As Integer = 0
        For Each Carattere As Char In Testo
            Valore = Valore Xor Asc(Carattere)
        Next
        Return Hex(Valore).PadLeft(2, "0"c)
    End Function

    ''' <summary>
    ''' Trama: "@" + unità + comando + testo + FCS + "*". La risposta a RD di più di 30 parole è divisa in
    ''' trame: la prima con 30 parole, le altre con 31 al massimo, ognuna con la sua FCS e CR; l'ultima
    ''' chiude con "*". Codici di fine: 00 normale, 13 errore FCS, 16 comando non supportato.
    ''' </summary>
    Private Function Rispondi(ByVal Trama As String, ByVal FileStato As String) As String
        Dim Testo = Trama.Substring(0, Trama.Length - 3)
        Dim Intestazione = Testo.Substring(0, 5)
        If Fcs(Testo) <> Trama.Substring(Trama.Length - 3, 2) Then Return Chiudi(Intestazione & "13")
        Dim Indirizzo = CInt(Testo.Substring(5, 4))
        Select Case Testo.Substring(3, 2)
            Case "RD"
                ApplicaFile(FileStato)
                Dim Parole = Memoria.Skip(Indirizzo).Take(CInt(Testo.Substring(9, 4))).ToList()
                Dim Trame As New List(Of String) From {Intestazione & "00" & String.Concat(Parole.Take(30))}
                For Inizio = 30 To Parole.Count - 1 Step 31
                    Trame.Add(String.Concat(Parole.Skip(Inizio).Take(31)))
                Next
                Return String.Join(vbCr, Trame.Select(Function(t) t & Fcs(t))) & "*" & vbCr
            Case "WD"
                Dim Dati = Testo.Substring(9)
                For Parola = 0 To Dati.Length \ 4 - 1
                    Memoria(Indirizzo + Parola) = Dati.Substring(Parola * 4, 4)
                Next
                Return Chiudi(Intestazione & "00")
        End Select
        Return Chiudi(Intestazione & "16")
    End Function

    Private Function Chiudi(ByVal Testo As String) As String
        Return Testo & Fcs(Testo) & "*" & vbCr
    End Function

    Private Sub ApplicaFile(ByVal Percorso As String)
        If Percorso = "" OrElse Not File.Exists(Percorso) Then Return
        For Each Riga In File.ReadAllLines(Percorso)
            Dim Parti = Riga.Trim().Split("="c)
            If Parti.Length = 2 AndAlso Parti(0).StartsWith("DM") Then Memoria(CInt(Parti(0).Substring(2))) = Format(CInt(Parti(1)), "0000")
        Next
    End Sub
End Module
