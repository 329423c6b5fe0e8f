Public Class frmHome
    Dim FineLettura As Integer
    ''' <summary>
    ''' Poll thread running count_1. It is created on every run but started only on line, and
    ''' Suspend on a thread that was never started throws ThreadStateException, so off line each
    ''' write method fails at its first statement.
    ''' </summary>
    Public t1 As System.Threading.Thread
    Delegate Sub SetTextCallback(ByVal [text] As String)
    ''' <summary>
    ''' Receive state kept across DataReceived events: 0 waits for '@', 1 waits for 'R', 2 collects
    ''' until '*'. Because it lives in the form, a reply split over several events carries on where
    ''' the last event stopped.
    ''' </summary>
    Dim RxStato
    ''' <summary>
    ''' Running byte sum mod 256, seeded with the '@' code and updated with each data byte collected
    ''' in state 2.
    ''' </summary>
    Private rxchecksum As Short
    ''' <summary>
    ''' Decimal character codes held as text: Val gives 64 and 42, the codes of '@' and '*', which
    ''' open and close each Host Link frame.
    ''' </summary>
    Dim STX As String = "64"
    Dim ETX As String = "42"
    ''' <summary>
    ''' Runs each time the form regains focus, so the tube table is refilled from its adapter after
    ''' any other form is closed, and the time-out timer is enabled again.
    ''' </summary>
    Private Sub frmHome_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        CuRicette1.TubiTableAdapter.Fill(CuRicette1.Ricette_TubiDataSet.Tubi)

        GlobalVar.Visualizza_Scheda("Home", 3)
        timeOutPLC.Enabled = True
    End Sub
    ''' <summary>
    ''' Every port setting is read from Setting.ini under GlobalVar.Cartella before anything is
    ''' opened, and the port is opened only on line, so off line comPLC stays closed and nothing is
    ''' sent.
    ''' </summary>
    Private Sub frmHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' SerialPort raises DataReceived on a worker thread. Turning this check off lets that
        ' handler set pgbPLC.Value and lblBuffer.Text directly instead of throwing
        ' InvalidOperationException.
        Control.CheckForIllegalCrossThreadCalls = False

        With comPLC
            ' IniRead returns text that VB converts implicitly to each property type, so each ini
            ' value must convert. With the empty default, a missing key cannot convert and Load
            ' throws.
            .PortName = Api_ini.IniRead(GlobalVar.Cartella + "\Setting.ini", "PLC", "PortName", "", False)
            .BaudRate = Api_ini.IniRead(GlobalVar.Cartella + "\Setting.ini", "PLC", "BaudRate", "", False)
            .Parity = Api_ini.IniRead(GlobalVar.Cartella + "\Setting.ini", "PLC", "Parity", "", False)
            .StopBits = Api_ini.IniRead(GlobalVar.Cartella + "\Setting.ini", "PLC", "StopBit", "", False)
            .DataBits = Api_ini.IniRead(GlobalVar.Cartella + "\Setting.ini", "PLC", "DataBits", "", False)
            .Handshake = IO.Ports.Handshake.None
            .RtsEnable = True
            .DtrEnable = True
            ' A threshold of 1 raises DataReceived as soon as a byte arrives, and the handler
            ' drains whatever is buffered each time. The 1000 ms ReadTimeout caps how long
            ' ReadByte can block inside it.
            .ReceivedBytesThreshold = 1
            .DiscardNull = True
            .ReadTimeout = 1000
            .WriteTimeout = 1000
        End With

        ' A missing password key falls back to the built-in default. OkPassword is the value
        ' tlsRicette_Click compares the typed text against.
        GlobalVar.OkPassword = Api_ini.IniRead(GlobalVar.Cartella + "\Setting.ini", "PW", "Utente0", "2468", False)
        GlobalVar.passWord2l = Api_ini.IniRead(GlobalVar.Cartella + "\Setting.ini", "PW", "Utente2", "2468", False)

        GlobalVar.tipoTolleranza = Api_ini.IniRead(GlobalVar.Cartella + "\Setting.ini", "Tipo", "Tolleranza", "", False)

        ' Start the receive machine hunting for '@'.
        RxStato = 0
        FineLettura = 0
        ' creo il thread 
        t1 = New System.Threading.Thread(AddressOf Me.count_1)

        ' Off line the port is never opened and t1 never starts. count_1 and every
        ' comPLC.WriteLine still test onLine again on their own.
        If GlobalVar.onLine Then
            ' Apro la porta comPort
            comPLC.Open()
            t1.Start()
        End If
    End Sub
    Private Sub count_1()

        Dim CheckSum As String
        Dim Comando As String

        ' Only Load assigns FineLettura, and it sets it to 0, so this poll runs for the life of the
        ' process. t1 is a foreground thread, which is why exit goes through End.
        Do While FineLettura < 1

            Comando = "@00RD04990050"
            ' CalcoloFCSData fills CheckSum by reference from the bare frame. The '*' terminator
            ' is added only after it returns.
            HostLink.CalcoloFCSData(Comando, CheckSum)

            Comando = Comando + CheckSum + "*" & vbCrLf

            If GlobalVar.onLine = True Then
                ' WriteLine adds comPLC.NewLine after the CR LF already in the frame.
                comPLC.WriteLine(Comando)
            End If


            ' ... Now put the thread to sleep.
            System.Threading.Thread.Sleep(100)
        Loop

    End Sub
    ''' <summary>
    ''' Starts extraction on position 1. With the poll suspended it sends the Write_DB frame for
    ''' address 550 with value 1, then an explicit WD frame, and shows the EstrazioneP1 view. Only
    ''' after t1 resumes does it load the extraction data into CuHome1.
    ''' </summary>
    Sub Estrazione()

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        ' Suspend stops the poll so its read frames do not interleave with these writes. count_1
        ' builds its frame in its own variable, so it never touches GlobalVar.CommandString.
        t1.Suspend()
        GlobalVar.Write_to_PLC = True

        Address = "550"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "1"

        ' Write_DB is given only strings; the frame sent on the next line is whatever
        ' GlobalVar.CommandString holds after it returns.
        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        ' Nothing here reads the PLC reply, so the fixed sleep is the only gap between frames.
        ' Shortening it gives the PLC less time before the next frame arrives.
        System.Threading.Thread.Sleep(150)

        ' Format(1, "0000") gives "0001", so the frame is "@00WD055000010000": word 0550 gets 1
        ' and the word after it gets 0.
        GlobalVar.CommandString = "@00WD0550" & Format(1, "0000") & "0000"

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)

        System.Threading.Thread.Sleep(250)

        GlobalVar.Visualizza_Scheda("EstrazioneP1", 1)

        GlobalVar.Write_to_PLC = False
        t1.Resume()

        ' This runs after Resume, so polling has already restarted when the extraction data is
        ' loaded.
        CuHome1.Dati_Estrazione()

    End Sub
    ''' <summary>
    ''' Same sequence as Estrazione for position 2, using address 552, the EstrazioneP2 view and
    ''' CuHome2.
    ''' </summary>
    Sub Estrazione2()
        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String
        t1.Suspend()
        GlobalVar.Write_to_PLC = True
        Address = "552"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "1"
        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)
        GlobalVar.CommandString = "@00WD0552" & Format(1, "0000") & "0000"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        GlobalVar.Visualizza_Scheda("EstrazioneP2", 2)
        GlobalVar.Write_to_PLC = False
        t1.Resume()
        CuHome2.Dati_Estrazione()
    End Sub
    ''' <summary>
    ''' Starts testing on position 1. It writes value 2 to address 550 twice (through Write_DB and
    ''' an explicit WD frame) and zeros the words from 0504. It then opens the CollaudoP1 view with
    ''' its start button hidden and carries the tag over from CuHome1.
    ''' </summary>
    Sub Collaudo()

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        t1.Suspend()
        GlobalVar.Write_to_PLC = True

        Address = "550"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "2"

        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(200)

        ' Format(2, "0000") gives "0002", so the frame is "@00WD055000020000".
        GlobalVar.CommandString = "@00WD0550" & Format(2, "0000") & "0000"

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        ' Zeros a short run of words from 0504; StopCollaudo clears a longer run from the same
        ' address.
        GlobalVar.CommandString = "@00WD0504000000000000"

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        ' The tag box is enabled here, before its text is filled and confirmed after Resume.
        CuCollaudo1.txtCartellino.Enabled = True
        GlobalVar.Visualizza_Scheda("CollaudoP1", 1)
        CuCollaudo1.btnStart.Visible = False
        GlobalVar.Write_to_PLC = False
        t1.Resume()

        ' The tag is copied from the home panel and confirmed after the poll resumes, so
        ' confirmation runs with t1 active and Write_to_PLC False.
        CuCollaudo1.txtCartellino.Text = CuHome1.txtCartellino.Text
        CuCollaudo1.ConfermaCartellino()

        CuHome1.Dati_Collaudo()
    End Sub
    ''' <summary>
    ''' Position 2 version of Collaudo: address 552, zeros from 0524, the CollaudoP2 view,
    ''' CuCollaudo2 and CuHome2.
    ''' </summary>
    Sub Collaudo2()
        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String
        t1.Suspend()
        GlobalVar.Write_to_PLC = True
        Address = "552"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "2"
        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        GlobalVar.CommandString = "@00WD0552" & Format(2, "0000") & "0000"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        GlobalVar.CommandString = "@00WD0524000000000000"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        CuCollaudo2.txtCartellino.Enabled = True
        GlobalVar.Visualizza_Scheda("CollaudoP2", 2)
        CuCollaudo2.btnStart.Visible = False
        GlobalVar.Write_to_PLC = False
        t1.Resume()
        CuCollaudo2.txtCartellino.Text = CuHome2.txtCartellino.Text
        CuCollaudo2.ConfermaCartellino()
        CuHome2.Dati_Collaudo()
    End Sub
    ''' <summary>
    ''' Returns both positions home, position 1 first. Each half suspends and resumes t1 on its own.
    ''' </summary>
    Sub Ritorno_Home_Gener()
        Ritorno_Home()
        Ritorno_Home2()
    End Sub
    ''' <summary>
    ''' Writes 0 to address 828 through Write_DB, clears the position 1 tag confirmation and test
    ''' panel, then shows Home.
    ''' </summary>
    Sub Ritorno_Home()

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String


        ' Off line t1 was never started, so Suspend throws ThreadStateException. The empty Catch
        ' swallows it and skips the rest of the block, but Visualizza_Scheda after End Try still
        ' shows Home.
        Try

            t1.Suspend()
            GlobalVar.Write_to_PLC = True

            Address = "828"
            DataType = "1"
            Num = "0"

            HostLink.Write_DB(Address, DataType, Num)
            If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)

            System.Threading.Thread.Sleep(250)
            GlobalVar.Write_to_PLC = False
            t1.Resume()

            GlobalVar.CartellinoConfermatoP1 = False

            CuCollaudo1.CancellaContenuto()

        Catch ex As Exception

        End Try
        GlobalVar.Visualizza_Scheda("Home", 1)
    End Sub
    ''' <summary>
    ''' Position 2 counterpart of Ritorno_Home: address 928, CartellinoConfermatoP2 and CuCollaudo2.
    ''' </summary>
    Sub Ritorno_Home2()

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String


        Try

            t1.Suspend()
            GlobalVar.Write_to_PLC = True

            Address = "928"
            DataType = "1"
            Num = "0"

            HostLink.Write_DB(Address, DataType, Num)
            If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)

            System.Threading.Thread.Sleep(250)
            GlobalVar.Write_to_PLC = False
            t1.Resume()

            GlobalVar.CartellinoConfermatoP2 = False

            CuCollaudo2.CancellaContenuto()

        Catch ex As Exception

        End Try
        GlobalVar.Visualizza_Scheda("Home", 2)
    End Sub

    ''' <summary>
    ''' Hides the password prompt again before switching to the recipe view.
    ''' </summary>
    Sub visRicette()
        txtPassWord.Visible = False
        lblPassWord.Visible = False
        GlobalVar.Visualizza_Scheda("Ricette", 3)
    End Sub
    ''' <summary>
    ''' Starts the position 1 extraction cycle. It writes value 1 to address 551, then the shared
    ''' extraction parameters to 1050, then a five-step pressure/time table to 1060.
    ''' </summary>
    Sub StartEstrazione()
        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        Dim pValue1 As Double
        Dim pValue As Double
        Dim DB As String
        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String
        Dim tValue As Double
        Dim Indice As Integer

        Address = "551"
        DataType = "1"
        Num = "1"
        HostLink.Write_DB(Address, DataType, Num)

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        ' A single data word: "@00WD05510001" writes 1 to 0551 again after Write_DB.
        GlobalVar.CommandString = "@00WD05510001"

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        ' The five GlobalVar strings are joined without padding, so each must already be a
        ' four-digit word for the later ones and the trailing "00000001" to land on the right
        ' words.
        GlobalVar.CommandString = "@00WD1050" + GlobalVar.pEstrazione + GlobalVar.pEstraz_B + GlobalVar.pEstraz_N + GlobalVar.tEstraz + GlobalVar.pEstraz_P + "00000001"

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        GlobalVar.timeCollaudoTotaleP1 = 0
        ' Each step adds pressure (4 chars), "00000000" and time (4 chars): 16 chars, or four
        ' words. Five steps give 20 words from 1060. Example: pressure 250 and time 30 add
        ' "0250000000000030".
        For Indice = 1 To 5
            pValue1 = GlobalVar.pEstrazioneP1(Indice)
            tValue = GlobalVar.tEstrazioneP1(Indice)
            ' DB starts as Nothing, which & treats as an empty string.
            DB = DB & Format(pValue1, "0000") & "00000000" & Format(tValue, "0000")

            ' This total sums tCollaudoP1 for steps 1 to 5 and is not divided; StartCollaudo
            ' rebuilds it from all ten steps.
            GlobalVar.timeCollaudoTotaleP1 = GlobalVar.timeCollaudoTotaleP1 + GlobalVar.tCollaudoP1(Indice)

        Next
        GlobalVar.CommandString = "@00WD1060" + DB

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        CuCollaudo1.btnStart.Visible = False
        DB = ""

        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub
    ''' <summary>
    ''' Position 2 counterpart of StartEstrazione: addresses 553, 1150 and 1160 and the P2 step
    ''' arrays.
    ''' </summary>
    Sub StartEstrazione2()
        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        Dim pValue1 As Double
        Dim pValue As Double
        Dim DB As String
        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String
        Dim tValue As Double
        Dim Indice As Integer

        Address = "553"
        DataType = "1"
        Num = "1"
        HostLink.Write_DB(Address, DataType, Num)

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        GlobalVar.CommandString = "@00WD05530001"

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        GlobalVar.CommandString = "@00WD1150" + GlobalVar.pEstrazione + GlobalVar.pEstraz_P + GlobalVar.pEstraz_N + GlobalVar.tEstraz + GlobalVar.pEstraz_B + "00000001"

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        GlobalVar.timeCollaudoTotaleP2 = 0
        For Indice = 1 To 5
            pValue1 = GlobalVar.pEstrazioneP2(Indice)
            tValue = GlobalVar.tEstrazioneP2(Indice)
            DB = DB & Format(pValue1, "0000") & "00000000" & Format(tValue, "0000")

            GlobalVar.timeCollaudoTotaleP2 = GlobalVar.timeCollaudoTotaleP2 + GlobalVar.tCollaudoP2(Indice)

        Next
        GlobalVar.CommandString = "@00WD1160" + DB

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        CuCollaudo2.btnStart.Visible = False
        DB = ""

        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub
    ''' <summary>
    ''' Starts the position 1 test. After the value at 551 it sends a tolerance frame at 0900 built
    ''' from the panel text. It then sends the ten pressure/time steps as two 20-word blocks at 1000
    ''' and 1020 and stores the average step time.
    ''' </summary>
    Sub StartCollaudo()

        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(150)

        Dim tollerMin1, tollerMax1, tStab As String
        Dim pValue1, pValue As Double
        Dim DB As String
        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String
        Dim tValue As Double
        Dim Indice As Integer

        Address = "551"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "1"

        HostLink.Write_DB(Address, DataType, Num)

        '1 PID 2 Tolleranza
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        GlobalVar.CommandString = "@00WD05510001"


        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        ' Only the minimum difference is made positive: the text "-15" gives Val -15, then 15,
        ' formatted as "0015".
        If Val(CuCollaudo1.txtDif_Minima.Text) < 0 Then
            pValue1 = Val(CuCollaudo1.txtDif_Minima.Text) * -1
        Else
            pValue1 = Val(CuCollaudo1.txtDif_Minima.Text)
        End If

        ' Format rounds to whole numbers and pads to four digits, so 12.6 becomes "0013". A value
        ' of 10000 or more gives five digits and shifts every later word in the frame.
        tollerMin1 = Format(pValue1, "0000")

        ' Like the minimum, these go through Val, so empty or non-numeric text becomes 0.
        pValue1 = Val(Me.CuCollaudo1.txtDif_Massima.Text)
        tollerMax1 = Format(pValue1, "0000")

        pValue1 = Val(Me.CuCollaudo1.txtTempCollaudo.Text)
        tStab = Format(pValue1, "0000")


        ' Nine data words after 0900: 0002, 0000, minimum, 0000, maximum, 0000, 0001, 0000 and the
        ' test time. With minimum 15, maximum 20 and time 60 the frame is
        ' "@00WD0900000200000015000000200000000100000060".
        GlobalVar.CommandString = "@00WD090000020000" + tollerMin1 + "0000" + tollerMax1 + "000000010000" + tStab

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)


        ' Five steps of four words fill 1000 to 1019, which is why steps 6 to 10 are written from
        ' 1020.
        GlobalVar.timeCollaudoTotaleP1 = 0
        For Indice = 1 To 5
            pValue = GlobalVar.pCollaudoP1(Indice)
            tValue = GlobalVar.tCollaudoP1(Indice)
            DB = DB & Format(pValue, "0000") & "00000000" & Format(tValue, "0000")

            GlobalVar.timeCollaudoTotaleP1 = GlobalVar.timeCollaudoTotaleP1 + GlobalVar.tCollaudoP1(Indice)

        Next
        GlobalVar.CommandString = "@00WD1000" + DB

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        CuCollaudo1.btnStart.Visible = False
        DB = ""
        For Indice = 6 To 10
            pValue = GlobalVar.pCollaudoP1(Indice)
            tValue = GlobalVar.tCollaudoP1(Indice)
            DB = DB & Format(pValue, "0000") & "00000000" & Format(tValue, "0000")

            GlobalVar.timeCollaudoTotaleP1 = GlobalVar.timeCollaudoTotaleP1 + GlobalVar.tCollaudoP1(Indice)

        Next

        ' The ten step times are summed and divided by 10: ten steps of 20 give 200 / 10 = 20.
        GlobalVar.timeCollaudoTotaleP1 = GlobalVar.timeCollaudoTotaleP1 / 10
        GlobalVar.CommandString = "@00WD1020" + DB

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub
    ''' <summary>
    ''' Position 2 counterpart of StartCollaudo: address 553, the tolerance frame at 1100, step
    ''' blocks at 1200 and 1220, and the CuCollaudo2 panel.
    ''' </summary>
    Sub StartCollaudo2()

        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(150)

        Dim tollerMin1, tollerMax1, tStab As String
        Dim pValue1, pValue As Double
        Dim DB As String
        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String
        Dim tValue As Double
        Dim Indice As Integer

        Address = "553"
        DataType = "1"
        Num = "1"

        HostLink.Write_DB(Address, DataType, Num)

        '1 PID 2 Tolleranza
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        GlobalVar.CommandString = "@00WD05530001"


        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        If Val(CuCollaudo2.txtDif_Minima.Text) < 0 Then
            pValue1 = Val(CuCollaudo2.txtDif_Minima.Text) * -1
        Else
            pValue1 = Val(CuCollaudo2.txtDif_Minima.Text)
        End If

        tollerMin1 = Format(pValue1, "0000")

        pValue1 = Val(Me.CuCollaudo2.txtDif_Massima.Text)
        tollerMax1 = Format(pValue1, "0000")

        pValue1 = Val(Me.CuCollaudo2.txtTempCollaudo.Text)
        tStab = Format(pValue1, "0000")
        GlobalVar.CommandString = "@00WD110000020000" + tollerMin1 + "0000" + tollerMax1 + "000000010000" + tStab

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)


        GlobalVar.timeCollaudoTotaleP2 = 0
        For Indice = 1 To 5
            pValue = GlobalVar.pCollaudoP2(Indice)
            tValue = GlobalVar.tCollaudoP2(Indice)
            DB = DB & Format(pValue, "0000") & "00000000" & Format(tValue, "0000")

            GlobalVar.timeCollaudoTotaleP2 = GlobalVar.timeCollaudoTotaleP2 + GlobalVar.tCollaudoP2(Indice)

        Next
        GlobalVar.CommandString = "@00WD1200" + DB

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        CuCollaudo2.btnStart.Visible = False
        DB = ""
        For Indice = 6 To 10
            pValue = GlobalVar.pCollaudoP2(Indice)
            tValue = GlobalVar.tCollaudoP2(Indice)
            DB = DB & Format(pValue, "0000") & "00000000" & Format(tValue, "0000")

            GlobalVar.timeCollaudoTotaleP2 = GlobalVar.timeCollaudoTotaleP2 + GlobalVar.tCollaudoP2(Indice)

        Next

        GlobalVar.timeCollaudoTotaleP2 = GlobalVar.timeCollaudoTotaleP2 / 10
        GlobalVar.CommandString = "@00WD1220" + DB

        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        GlobalVar.Write_to_PLC = False
        t1.Resume()


    End Sub

    ''' <summary>
    ''' Stops the position 1 test. It zeros a run of words from 0504, writes 0 to 0550 and 0551
    ''' through Write_DB, and shows the start button again.
    ''' </summary>
    Sub StopCollaudo()
        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        GlobalVar.CommandString = "@00WD05040000000000000000000000000000000000000000"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        Address = "0550"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "0"
        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        Address = "551"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "0"
        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        CuCollaudo1.btnStart.Visible = True

        GlobalVar.Write_to_PLC = False
        t1.Resume()

    End Sub
    ''' <summary>
    ''' Position 2 counterpart of StopCollaudo: zeros from 0524, then 0 to 552 and 553.
    ''' </summary>
    Sub StopCollaudo2()
        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        GlobalVar.CommandString = "@00WD05240000000000000000000000000000000000000000"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        Address = "552"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "0"
        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        Address = "553"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "0"
        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        CuCollaudo2.btnStart.Visible = True

        GlobalVar.Write_to_PLC = False
        t1.Resume()

    End Sub
    ''' <summary>
    ''' Stops extraction on position 1. It zeros words from 0830, writes 1 to 828 through Write_DB,
    ''' zeros words from 0806 and restores the start button. Ritorno_Home writes 0 to the same 828.
    ''' </summary>
    Sub StopEstrazione()
        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        GlobalVar.CommandString = "@00WD08300000000000000000000000000000000000000000"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        Address = "828"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "1"
        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        GlobalVar.CommandString = "@00WD0806000000000000"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)

        'out tabella
        CuEstrazione1.btnStart.Visible = True

        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub
    ''' <summary>
    ''' Position 2 counterpart of StopEstrazione: 0930, 928 and 0906, with CuEstrazione2.
    ''' </summary>
    Sub StopEstrazione2()
        t1.Suspend()
        GlobalVar.Write_to_PLC = True
        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String
        GlobalVar.CommandString = "@00WD09300000000000000000000000000000000000000000"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        Address = "928"                                 'lo devo moltiplicare per 100 al decimale
        DataType = "1"
        Num = "1"
        HostLink.Write_DB(Address, DataType, Num)
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        GlobalVar.CommandString = "@00WD0906000000000000"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf
        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(250)
        'out tabella
        CuEstrazione2.btnStart.Visible = True
        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub
    ''' <summary>
    ''' The timer keeps this button disabled while Array_DM(3) or Array_DM(23) lies between 1 and
    ''' 99.
    ''' </summary>
    Private Sub tlsHome_Click(sender As Object, e As EventArgs) Handles tlsHome.Click
        Ritorno_Home_Gener()
    End Sub
    ''' <summary>
    ''' The operator id is cleared at once; the timer label shows it empty until it is set again.
    ''' </summary>
    Private Sub tlsOperatore_Click(sender As Object, e As EventArgs) Handles tlsOperatore.Click
        GlobalVar.cidOperatore = ""
        frmIntro.Show()
    End Sub
    ''' <summary>
    ''' Recipes open only when the typed text equals GlobalVar.OkPassword, and a match also clears
    ''' the box. Otherwise the password box is revealed and focused, and the next click checks
    ''' again.
    ''' </summary>
    Private Sub tlsRicette_Click(sender As Object, e As EventArgs) Handles tlsRicette.Click

        If GlobalVar.OkPassword = txtPassWord.Text Then
            txtPassWord.Text = ""
            visRicette()
        Else

            txtPassWord.Visible = True
            lblPassWord.Visible = True
            txtPassWord.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Runs on the SerialPort event thread for each batch of bytes and feeds every byte through the
    ''' RxStato machine. A reply is unpacked only when it ends in '*', is 209 characters long from
    ''' 'R' onwards and no write is in progress.
    ''' </summary>
    Private Sub comPLC_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles comPLC.DataReceived


        ' PLC
        On Error Resume Next

        ' Under On Error Resume Next, a ReadByte timeout or a failed conversion moves to the next
        ' statement instead of leaving the handler.
        Dim RisultatoIo As String
        Dim RxChar As String
        Dim rxbuf As String

        Dim currentNumber As Byte
        Dim indUscita As Integer       'Cont.Uscita 

        ' Any received byte counts as the PLC answering, so the time-out count restarts here.
        GlobalVar.nTentativiPLC = 0

        Do
            ' ReadByte returns an Integer, stored here as text, then compared numerically and
            ' passed to Chr.
            Dim incomingValue As String = comPLC.ReadByte
            rxbuf = rxbuf + Chr(incomingValue)

            Select Case RxStato
                Case 0
                    ' Bytes before '@' are dropped. '@' resets GlobalVar.rxbuffer and seeds
                    ' rxchecksum.
                    If incomingValue = Val(STX) Then
                        rxchecksum = incomingValue
                        GlobalVar.rxbuffer = ""
                        RxStato = 1
                    End If
                Case 1
                    ' Other bytes are ignored while waiting for 'R', so the "00" in "@00RD…" is
                    ' skipped and rxbuffer always begins with 'R'.
                    If Chr(incomingValue) = "R" Then
                        GlobalVar.rxbuffer = GlobalVar.rxbuffer & Chr(incomingValue)
                        RxStato = 2
                    End If
                Case 2
                    ' aggiunge la lettura al buffer
                    If incomingValue <> Val(ETX) Then
                        ' Every byte up to '*' is kept, including the two characters just before
                        ' it, so a reply's length runs from 'R' to the last byte before '*'.
                        rxchecksum = (rxchecksum + incomingValue) Mod 256
                        GlobalVar.rxbuffer = GlobalVar.rxbuffer & Chr(incomingValue)
                    Else
                        Dim DD As Integer
                        Dim II As Integer
                        Dim FF As Integer
                        ' DD counts from 'R' at position 1 to the last byte before '*'.
                        DD = Len(GlobalVar.rxbuffer)

                        'La dimensione deve essere corretta
                        If Not GlobalVar.Write_to_PLC And DD = 209 Then
                            ' A reply of any other length just resets the state. Characters 5 to 8
                            ' are read as hex for the progress bar, so "00FF" gives 255.
                            GlobalVar.pgbValue = Val("&H" & Mid(GlobalVar.rxbuffer, 5, 4))
                            pgbPLC.Value = GlobalVar.pgbValue
                            ' Fields are four characters each. 29 fields from position 9 (9, 13,
                            ' …, 121) fill Array_DM(0..28), leaving FF at 125. Adding 3 jumps to
                            ' 128, and 20 more (128 … 204) fill Array_DM(29..48). The last field
                            ' ends at 207, so positions 208 and 209 are not read.
                            FF = 9
                            For II = 0 To 28

                                ' These use decimal Val, unlike the hex field above: "0123" gives
                                ' 123, and a non-digit ends the number early, so "12A4" gives 12.
                                GlobalVar.Array_DM(II) = Val(Mid(GlobalVar.rxbuffer, FF, 4))

                                FF = FF + 4
                            Next
                            FF = FF + 3
                            For II = 29 To 48

                                GlobalVar.Array_DM(II) = Val(Mid(GlobalVar.rxbuffer, FF, 4))

                                FF = FF + 4
                            Next
                        End If

                        ' Back to hunting for '@', whether or not the reply was used.
                        RxStato = 0

                    End If
            End Select


        Loop Until comPLC.BytesToRead = 0

        ' Displays the length of the current reply, which is 209 after a full one.
        lblBuffer.Text = Len(GlobalVar.rxbuffer)

    End Sub

    ''' <summary>
    ''' KeyPreview is True, so these keys reach the form even while a child control has focus. F5
    ''' and F6 drive position 1 only, and only on line: off line t1 is never started.
    ''' </summary>
    Private Sub frmHome_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                If GlobalVar.SchedaSelezionata = "Home" Then tlsRicette_Click(sender, e)
            Case Keys.F2

            Case Keys.F3

            Case Keys.F4


            Case Keys.F5
                If GlobalVar.SchedaSelezionata = "Home" And GlobalVar.onLine Then

                    Estrazione()
                End If
            Case Keys.F6
                If GlobalVar.SchedaSelezionata = "Home" And GlobalVar.onLine Then Collaudo()
            Case Keys.F7

            Case Keys.F8

            Case Keys.F9
                If GlobalVar.SchedaSelezionata = "Home" Then GlobalVar.Visualizza_Scheda("Grafico", 3)

            Case Keys.F10
                ' End exits at once, without the zeroing frame that tsbExit_Click sends.
                If GlobalVar.SchedaSelezionata = "Home" Then End

            Case Keys.Enter
                ' Focus, not the current view, decides which position's tag is confirmed, and a
                ' tag is confirmed only when it is exactly 6 characters long.
                If CuCollaudo1.txtCartellino.Focused Then GlobalVar.SchedaSelezionata = "CollaudoP1"
                If CuCollaudo2.txtCartellino.Focused Then GlobalVar.SchedaSelezionata = "CollaudoP2"

                If GlobalVar.SchedaSelezionata = "CollaudoP1" And CuCollaudo1.txtCartellino.Focused And Len(CuCollaudo1.txtCartellino.Text) = 6 Then
                    CuCollaudo1.ConfermaCartellino()
                End If
                If GlobalVar.SchedaSelezionata = "CollaudoP2" And CuCollaudo2.txtCartellino.Focused And Len(CuCollaudo2.txtCartellino.Text) = 6 Then
                    CuCollaudo2.ConfermaCartellino()
                End If

            Case Keys.Up
                ' Both arrows only repaint CuHome1.
                If GlobalVar.SchedaSelezionata = "Home" Then CuHome1.Refresh()

            Case Keys.Down
                If GlobalVar.SchedaSelezionata = "Home" Then CuHome1.Refresh()

        End Select
    End Sub

    Private Sub timeOutPLC_Tick(sender As Object, e As EventArgs) Handles timeOutPLC.Tick
        GlobalVar.nTentativiPLC = GlobalVar.nTentativiPLC + 1
        ' Every received byte resets nTentativiPLC, so this fires after more than 30 ticks with no
        ' input. The timer is stopped while the modal box is up so further ticks cannot stack more
        ' boxes, and the count then restarts.
        If GlobalVar.nTentativiPLC > 30 And GlobalVar.onLine Then
            timeOutPLC.Enabled = False
            MsgBox("Time-Out Comunicazione PLC", MsgBoxStyle.Critical)
            GlobalVar.nTentativiPLC = 0
            timeOutPLC.Enabled = True
        End If
        lblOperatore.Text = "Operatore : " & GlobalVar.cidOperatore

        ' Home is disabled while either value is between 1 and 99 (for example 50); 0, or 100 and
        ' above, enables it. The values come from the last reply unpacked in comPLC_DataReceived.
        If (GlobalVar.Array_DM(3) > 0 And GlobalVar.Array_DM(3) < 100) Or (GlobalVar.Array_DM(23) > 0 And GlobalVar.Array_DM(23) < 100) Then
            tlsHome.Enabled = False
        Else
            tlsHome.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Reloads the tables on both home panels.
    ''' </summary>
    Sub aggDati()
        CuHome1.DatiTabella()
        CuHome2.DatiTabella()
    End Sub
    Private Sub tsbTrend_Click(sender As Object, e As EventArgs) Handles tsbTrend.Click
        GlobalVar.Visualizza_Scheda("Grafico", 3)
    End Sub
    Sub aumentaPresEstrazioneP1(ByRef pValue As Double)

        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(50)

        Dim aumStab As String
        Dim pValue1 As Double
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        If Not GlobalVar.abilModificaPressioneP1 Then
            pValue1 = pValue + 10
        Else
            pValue1 = pValue
        End If

        aumStab = Format(pValue1, "0000")
        GlobalVar.CommandString = "@00WD0554" + aumStab


        ' aumStab is reused to receive the FCS; its formatted value was already copied into
        ' CommandString above.
        HostLink.CalcoloFCSData(GlobalVar.CommandString, aumStab)
        GlobalVar.CommandString = GlobalVar.CommandString + aumStab + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub
    ''' <summary>
    ''' Same as aumentaPresEstrazioneP1 but subtracting 10, floored at zero: 5 becomes "0000".
    ''' </summary>
    Sub diminuiscePresEstrazioneP1(ByRef pValue As Double)


        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(50)

        Dim dimStab As String
        Dim pValue1 As Double
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        If Not GlobalVar.abilModificaPressioneP1 Then
            ' Not below zero, which would format with a minus sign ("-0005", five characters).
            pValue1 = Math.Max(pValue - 10, 0)
        Else
            pValue1 = pValue
        End If
        dimStab = Format(pValue1, "0000")
        GlobalVar.CommandString = "@00WD0554" + dimStab
        ' dimStab is reused for the FCS the same way, after its value is in the frame.
        HostLink.CalcoloFCSData(GlobalVar.CommandString, dimStab)
        GlobalVar.CommandString = GlobalVar.CommandString + dimStab + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)


        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub
    ''' <summary>
    ''' Writes 1 to 0580. Nothing is computed, so the same frame goes out on every call.
    ''' </summary>
    Sub aumentaLitriEstrazioneP1()
        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(50)

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        GlobalVar.CommandString = "@00WD05800001"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub
    ''' <summary>
    ''' Same as aumentaLitriEstrazioneP1, but it writes 1 to 0581.
    ''' </summary>
    Sub diminuisceLitriEstrazioneP1()
        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(50)

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        GlobalVar.CommandString = "@00WD05810001"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        GlobalVar.Write_to_PLC = False
        t1.Resume()

    End Sub

    ''' <summary>
    ''' Position 2 version of aumentaPresEstrazioneP1, writing word 0556 and gated by
    ''' abilModificaPressioneP2.
    ''' </summary>
    Sub aumentaPresEstrazioneP2(ByRef pValue As Double)

        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(50)

        Dim aumStab As String
        Dim pValue1 As Double
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        If Not GlobalVar.abilModificaPressioneP2 Then
            pValue1 = pValue + 10
        Else
            pValue1 = pValue
        End If

        aumStab = Format(pValue1, "0000")
        GlobalVar.CommandString = "@00WD0556" + aumStab


        HostLink.CalcoloFCSData(GlobalVar.CommandString, aumStab)
        GlobalVar.CommandString = GlobalVar.CommandString + aumStab + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        GlobalVar.Write_to_PLC = False
        t1.Resume()



    End Sub
    ''' <summary>
    ''' Position 2 decrease on word 0556, floored at zero and gated by abilModificaPressioneP2.
    ''' </summary>
    Sub diminuiscePresEstrazioneP2(ByRef pValue As Double)


        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(50)

        Dim dimStab As String
        Dim pValue1 As Double
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String
        If Not GlobalVar.abilModificaPressioneP2 Then
            pValue1 = Math.Max(pValue - 10, 0)
        Else
            pValue1 = pValue
        End If
        dimStab = Format(pValue1, "0000")
        GlobalVar.CommandString = "@00WD0556" + dimStab
        HostLink.CalcoloFCSData(GlobalVar.CommandString, dimStab)
        GlobalVar.CommandString = GlobalVar.CommandString + dimStab + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)


        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub

    ''' <summary>
    ''' Writes 1 to 0582, the position 2 counterpart of aumentaLitriEstrazioneP1.
    ''' </summary>
    Sub aumentaLitriEstrazioneP2()
        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(50)

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        GlobalVar.CommandString = "@00WD05820001"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub
    ''' <summary>
    ''' Writes 1 to 0583, the position 2 counterpart of diminuisceLitriEstrazioneP1.
    ''' </summary>
    Sub diminuisceLitriEstrazioneP2()
        t1.Suspend()

        GlobalVar.Write_to_PLC = True

        System.Threading.Thread.Sleep(50)

        Dim CheckSum As String
        Dim Address As String
        Dim DataType As String
        Dim Num As String
        Dim BitToSet As String

        GlobalVar.CommandString = "@00WD05830001"
        HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
        GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

        If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)
        System.Threading.Thread.Sleep(150)

        GlobalVar.Write_to_PLC = False
        t1.Resume()
    End Sub


    ''' <summary>
    ''' Zeros a run of words from 0550 and then ends the process. The empty Catch covers Suspend
    ''' failing off line, so End is reached in every case.
    ''' </summary>
    Private Sub tsbExit_Click(sender As Object, e As EventArgs) Handles tsbExit.Click
        Dim CheckSum As String
        Try

            t1.Suspend()
            GlobalVar.Write_to_PLC = True

            GlobalVar.CommandString = "@00WD055000000000000000000000000000000000"
            HostLink.CalcoloFCSData(GlobalVar.CommandString, CheckSum)
            GlobalVar.CommandString = GlobalVar.CommandString + CheckSum + "*" & vbCrLf

            If GlobalVar.onLine Then comPLC.WriteLine(GlobalVar.CommandString)

            System.Threading.Thread.Sleep(250)
            GlobalVar.Write_to_PLC = False
            t1.Resume()
        Catch ex As Exception

        End Try

        End
    End Sub


End Class
