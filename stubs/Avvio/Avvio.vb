' Avvio del programma sotto Mono; su Windows non serve. Mono lancia NotImplementedException quando si
' impostano SerialPort.ReceivedBytesThreshold e DiscardNull (frmHome_Load lo fa sempre) e non solleva mai
' SerialPort.DataReceived. Questo avvio salta quelle impostazioni con una patch Harmony e, mentre il
' programma gira, solleva DataReceived sulle porte seriali aperte delle sue finestre quando ci sono byte
' in attesa, come fa Windows, ma sul filo della finestra; all'uscita non finalizza le finestre (vedi
' TerminaSubito). Uso: mono Avvio.exe percorso/Pressurizzazione.exe
Public Module Avvio
    <STAThread>
    Public Sub Main(ByVal args As String())
        Applica()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() TerminaSubito(Environment.ExitCode)
        Dim Programma = Assembly.LoadFrom(args(0))
        Programma.EntryPoint.Invoke(Nothing, {args.Skip(1).ToArray()})
    End Sub

    ' End (tsbExit, F10) chiude il processo con le finestre ancora aperte, e Mono all'uscita finalizza anche
    ' i loro controlli, che ridispongono i figli con caratteri e socket già chiusi (GDI+ InvalidParameter,
    ' ObjectDisposedException). Come su Windows, si esce senza finalizzare ciò che è ancora in uso.
    Private Declare Sub TerminaSubito Lib "libc" Alias "_exit" (Codice As Integer)

    Public Sub Applica()
        Dim Patch As New Harmony("Pressurizzazione.Avvio")
        For Each Proprieta In {"ReceivedBytesThreshold", "DiscardNull"}
            Patch.Patch(GetType(SerialPort).GetProperty(Proprieta).SetMethod,
                        prefix:=New HarmonyMethod(GetType(Avvio).GetMethod("SaltaImpostazione", BindingFlags.NonPublic Or BindingFlags.Static)))
        Next
        Dim Sorveglianza As New Thread(AddressOf SollevaDataReceived) With {.IsBackground = True}
        Sorveglianza.Start()
    End Sub

    Private Function SaltaImpostazione() As Boolean
        Return False
    End Function

    Private Sub SollevaDataReceived()
        Dim OnDataReceived = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim Argomenti = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {SerialData.Chars}, Nothing)
        Do
            Thread.Sleep(10)
            Try
                For Each Finestra As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    For Each Campo In Finestra.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Where(Function(c) c.FieldType Is GetType(SerialPort))
                        Dim Porta As SerialPort = Campo.GetValue(Finestra)
                        ' Sul filo della finestra: sotto Mono i controlli aggiornati da un altro filo (libgdiplus)
                        ' fanno cadere il processo.
                        If Porta IsNot Nothing AndAlso Porta.IsOpen AndAlso Porta.BytesToRead > 0 Then
                            Finestra.Invoke(Sub() If Porta.IsOpen AndAlso Porta.BytesToRead > 0 Then OnDataReceived.Invoke(Porta, {Argomenti}))
                        End If
                    Next
                Next
            Catch ex As InvalidOperationException
                ' L'elenco delle finestre è cambiato o la finestra si è chiusa: si riprova al giro dopo.
            End Try
        Loop
    End Sub
End Module
