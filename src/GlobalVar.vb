''' <summary>
''' Variabili comuni del programma: memoria DM letta dal PLC, comando Host Link in uscita, impostazioni
''' lette da Setting.ini e dati delle due postazioni (P1 sinistra, P2 destra).
''' </summary>
Public Module GlobalVar
    ' Array_DM(n) contiene DM(500 + n), riempito da frmHome.comPLC_DataReceived.
    Public Array_DM(50) As Integer
    Public CommandString As String
    Public rxbuffer As String
    Public Write_to_PLC As Boolean

    Public Cartella As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
    Public CartellaDatabase As String = Cartella & "\Database\"
    Public onLine As Boolean = Api_ini.IniRead(Cartella + "\Setting.ini", "PLC", "OnLine", "0", False) = "1"

    Public SchedaSelezionata As String = ""
    Public OkPassword As String
    Public passWord2l As String
    Public tipoTolleranza As String
    Public cidOperatore As String = ""
    Public nTentativiPLC As Integer
    Public pgbValue As Integer
    Public Stato_Ciclo As String
    Public nomeFile As String = ""

    Public selectedP1, selectedP2 As Integer
    Public cartellinoP1, cartellinoP2 As String
    Public CartellinoConfermatoP1, CartellinoConfermatoP2 As Boolean
    Public CoefficienteP1 As Double = 1
    Public CoefficienteP2 As Double = 1
    Public maxPressEstrazP1, maxPressEstrazP2 As Double
    Public abilModificaPressioneP1, abilModificaPressioneP2 As Boolean
    Public passWordOKP1 As Boolean
    Public frRegistraP1, frRegistraP2 As Boolean
    Public timeCollaudoP1, timeCollaudoP2 As Integer
    Public timeCollaudoTotaleP1, timeCollaudoTotaleP2 As Double

    ' Passi delle ricette come testo di quattro cifre, usati dagli indici 1-5 (estrazione) e 1-10 (collaudo).
    Public pEstrazioneP1(5), tEstrazioneP1(5), pEstrazioneP2(5), tEstrazioneP2(5) As String
    Public pCollaudoP1(10), tCollaudoP1(10), pCollaudoP2(10), tCollaudoP2(10) As String
    Public pEstrazione, pEstraz_P, pEstraz_N, pEstraz_B, tEstraz As String
    Public StartPezzatS, EndPezzatS As String

    ''' <summary>
    ''' Mostra la scheda sulla postazione 1 (sinistra), 2 (destra) o 3 (tutta la finestra), nascondendo
    ''' quelle che vi stavano. SchedaSelezionata cambia prima, perché i VisibleChanged delle schede la leggono.
    ''' </summary>
    Public Sub Visualizza_Scheda(ByVal scheda As String, ByVal posizione As Integer)
        SchedaSelezionata = scheda
        With frmHome
            Dim Schede As New Dictionary(Of String, Control()) From {
                {"Home", {.CuHome1, .CuHome2}}, {"EstrazioneP1", {.CuEstrazione1}}, {"EstrazioneP2", {.CuEstrazione2}},
                {"CollaudoP1", {.CuCollaudo1}}, {"CollaudoP2", {.CuCollaudo2}}, {"Ricette", {.CuRicette1}}, {"Grafico", {.CuChart1}}}
            Dim Sinistra() As Control = {.CuHome1, .CuEstrazione1, .CuCollaudo1}
            Dim Destra() As Control = {.CuHome2, .CuEstrazione2, .CuCollaudo2}
            For Each Pannello As Control In Sinistra.Concat(Destra).Concat({ .CuRicette1, .CuChart1})
                Dim Lato As Integer = If(Sinistra.Contains(Pannello), 1, If(Destra.Contains(Pannello), 2, 3))
                If posizione = 3 Or Lato = posizione Or Lato = 3 Then Pannello.Visible = Schede(scheda).Contains(Pannello)
            Next
        End With
    End Sub
End Module
