''' <summary>
''' Trame Host Link verso il PLC Omron: FCS e scrittura di una parola DM.
''' </summary>
Public Module HostLink
    ''' <summary>
    ''' FCS: XOR di tutti i caratteri della trama, da "@" all'ultimo carattere di testo, in due cifre esadecimali.
    ''' </summary>
    Public Sub CalcoloFCSData(ByVal Trama As String, ByRef FCS As String)
        Dim Valore As Integer = 0
        For Each Carattere As Char In Trama
            Valore = Valore Xor Asc(Carattere)
        Next
        FCS = Hex(Valore).PadLeft(2, "0"c)
    End Sub

    ''' <summary>
    ''' Lascia in CommandString la trama completa che scrive Num nella DM Address ("550" e "0550" sono DM0550).
    ''' </summary>
    Public Sub Write_DB(ByVal Address As String, ByVal DataType As String, ByVal Num As String)
        Dim CheckSum As String = ""
        CommandString = "@00WD" & Format(Val(Address), "0000") & Format(Val(Num), "0000")
        CalcoloFCSData(CommandString, CheckSum)
        CommandString = CommandString + CheckSum + "*" & vbCrLf
    End Sub
End Module
