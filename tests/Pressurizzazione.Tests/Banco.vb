''' <summary>
''' Banco di prova: il programma in linea con il PLC simulato dietro un pty, come lo avvia
''' stubs/avvia.sh online. Tutto il lavoro sulle finestre passa dal filo UI del banco (Esegui).
''' </summary>
Public Class Banco
    Implements IDisposable

    Public ReadOnly FileStato As String = Path.Combine(GlobalVar.Cartella, "stato-plc.txt")
    Private ReadOnly Plc As Process
    Private ReadOnly Ricevute As New List(Of String)
    Private Esecutore As Control

    Public Sub New()
        Dim Porta = "/tmp/pressurizzazione-prova-" & Process.GetCurrentProcess().Id
        Dim Ini = Path.Combine(GlobalVar.Cartella, "Setting.ini")
        File.WriteAllLines(Ini, File.ReadAllLines(Ini).Select(Function(r) If(r.StartsWith("PortName="), "PortName=" & Porta, r)))
        File.WriteAllText(FileStato, "")
        For Each Registrazione In Directory.GetFiles(GlobalVar.CartellaDatabase, "*.csv")
            File.Delete(Registrazione)
        Next
        Dim Avvio As New ProcessStartInfo("socat", $"pty,link={Porta},raw,echo=0 EXEC:""mono {Path.Combine(GlobalVar.Cartella, "PlcSimulato.exe")} {FileStato}""") With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Plc = Process.Start(Avvio)
        AddHandler Plc.ErrorDataReceived, Sub(o, e)
                                               SyncLock Ricevute
                                                   If e.Data IsNot Nothing Then Ricevute.Add(e.Data)
                                               End SyncLock
                                           End Sub
        Plc.BeginErrorReadLine()
        Attendi(Function() File.Exists(Porta))

        Global.Avvio.Avvio.Applica()
        GlobalVar.onLine = True
        Dim Pronto As New ManualResetEvent(False)
        Dim Filo As New Thread(Sub()
                                   Esecutore = New Control()
                                   Esecutore.CreateControl()
                                   Dim Forza = Esecutore.Handle
                                   Pronto.Set()
                                   Application.Run()
                               End Sub)
        Filo.SetApartmentState(ApartmentState.STA)
        Filo.IsBackground = True
        Filo.Start()
        Pronto.WaitOne()
        Esegui(Sub()
                   Home = Global.Pressurizzazione.My.MyProject.Forms.frmHome
                   Intro = Global.Pressurizzazione.My.MyProject.Forms.frmIntro
                   Dim Adattatore As New Ricette_TubiDataSetTableAdapters.TubiTableAdapter
                   Dim Tabella = New Ricette_TubiDataSet().Tubi
                   Adattatore.Fill(Tabella)
                   For Each Riga As DataRow In Tabella.Rows
                       Riga.Delete()
                   Next
                   Adattatore.Update(Tabella)
                   Home.Show()
                   Evento(Home, "frmHome_Activated")
               End Sub)
    End Sub

    ' Le istanze predefinite di My.Forms sono per filo: quelle del programma sono del filo UI.
    Public Home As frmHome
    Public Intro As frmIntro

    Public Sub Esegui(ByVal Azione As Action)
        Esecutore.Invoke(Azione)
    End Sub

    ''' <summary>Esegue senza attendere: per i comandi che aprono un MsgBox.</summary>
    Public Sub Avvia(ByVal Azione As Action)
        Esecutore.BeginInvoke(Azione)
    End Sub

    ''' <summary>Chiama un gestore privato di un controllo o di una finestra, come farebbe il suo evento.</summary>
    Public Shared Sub Evento(ByVal Oggetto As Object, ByVal Gestore As String, Optional ByVal Argomenti As EventArgs = Nothing)
        Oggetto.GetType().GetMethod(Gestore, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Oggetto, {Oggetto, If(Argomenti, EventArgs.Empty)})
    End Sub

    ''' <summary>L'elenco delle ricette di una Home, che il progettista ha dichiarato Protected.</summary>
    Public Shared Function Elenco(ByVal Pannello As UserControl) As DataGridView
        Return Pannello.GetType().GetProperty("dgvRicette", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Pannello)
    End Function

    Public Shared Function Attendi(ByVal Condizione As Func(Of Boolean), Optional ByVal Secondi As Integer = 10) As Boolean
        Dim Limite = DateTime.Now.AddSeconds(Secondi)
        While Not Condizione()
            If DateTime.Now > Limite Then Return False
            Thread.Sleep(50)
        End While
        Return True
    End Function

    Public Function Trame() As List(Of String)
        SyncLock Ricevute
            Return Ricevute.ToList()
        End SyncLock
    End Function

    ''' <summary>Le trame di scrittura ricevute dal PLC simulato, senza le letture di count_1.</summary>
    Public Function Scritture() As List(Of String)
        Return Trame().Where(Function(t) t.StartsWith("@00WD")).ToList()
    End Function

    Public Sub Stato(ByVal ParamArray Righe As String())
        File.WriteAllLines(FileStato, Righe)
    End Sub

    ''' <summary>Chiude il MsgBox aperto, se compare; dice se è comparso.</summary>
    Public Function ChiudiMessaggio() As Boolean
        Dim Messaggio As Form = Nothing
        Dim Trovato = Attendi(Function()
                                  Messaggio = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name.Contains("MessageBox"))
                                  Return Messaggio IsNot Nothing
                              End Function, 5)
        If Trovato Then Esegui(Sub() Messaggio.Close())
        Return Trovato
    End Function

    ''' <summary>Aggiunge una ricetta alla tabella della maschera ricette e la salva.</summary>
    Public Sub Ricetta(ByVal ParamArray Valori As Object())
        Esegui(Sub()
                   Dim Riga = Home.CuRicette1.Ricette_TubiDataSet.Tubi.NewRow()
                   For i = 0 To Valori.Length - 1 Step 2
                       Riga(Valori(i)) = Valori(i + 1)
                   Next
                   Home.CuRicette1.Ricette_TubiDataSet.Tubi.Rows.Add(Riga)
                   Home.CuRicette1.TableAdapterManager.UpdateAll(Home.CuRicette1.Ricette_TubiDataSet)
                   Home.CuRicette1.TubiTableAdapter.Fill(Home.CuRicette1.Ricette_TubiDataSet.Tubi)
                   Home.aggDati()
               End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Plc.HasExited Then Plc.Kill()
    End Sub
End Class

<CollectionDefinition("Banco")>
Public Class CollezioneBanco
    Implements ICollectionFixture(Of Banco)
End Class
