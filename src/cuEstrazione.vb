' A user control that runs and records a pump 1 extraction test. tmrDataRefresh copies values from
' the shared GlobalVar.Array_DM into the display. It also turns the cycle state code at index 3
' into a status text, a colour and which buttons are visible. Entering state 1 resets the chart
' and starts a new CSV log through StartMemorizza. tmrProva then calls salvaRecord on each tick to
' append one pressure/time row and one chart point, until state 0, 100, 101, 105 or 121 disables
' it. Start checks the piece counters, formats the setpoints into shared strings and hands control
' to frmHome.StartEstrazione.
Imports System
Imports System.Threading
Imports System.ComponentModel
Imports System.Data.Odbc
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing
Imports System.io
Imports System.Object
Public Class cuEstrazione
    Dim contatore As Integer
    Public t3 As System.Threading.Thread
    ''' <summary>
    ''' Counts failed CSV writes in salvaRecord; StartMemorizza resets it, and so does the error
    ''' message once shown.
    ''' </summary>
    Dim tentativi As Integer

    ''' <summary>
    ''' Counts the rows salvaRecord has appended since StartMemorizza reset it to zero.
    ''' </summary>
    Dim timeEstrazione As Long
    Dim tempoDiEstrazione As Integer
    ''' <summary>
    ''' Last piece length in metres from the counter handlers; CalcolaTempo scales it by Coeffix.
    ''' </summary>
    Dim Risultato As Double
    Dim Coeffix As Double
    ''' <summary>
    ''' Stores the typed piece bounds in GlobalVar before clearing the fields, so they stay
    ''' available after leaving the screen.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        GlobalVar.StartPezzatS = txtInizioPezzatura.Text
        GlobalVar.EndPezzatS = txtFinePezzatura.Text
        txtInizioPezzatura.Text = ""
        txtFinePezzatura.Text = ""
        frmHome.Ritorno_Home()
    End Sub

    Private Sub cuEstrazione_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The thread only gets salvaRecord as its entry point here; in this class the records are
        ' written from tmrProva's tick.
        t3 = New System.Threading.Thread(AddressOf salvaRecord)
        InitGrafico()

    End Sub
    ''' <summary>
    ''' Runs only while the VisibleChanged handler keeps tmrDataRefresh enabled, that is while
    ''' SchedaSelezionata is "EstrazioneP1".
    ''' </summary>
    Private Sub tmrDataRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDataRefresh.Tick
        lblPressione.Text = GlobalVar.Array_DM(0)
        ' Values strictly between 0 and 5 are shown plus 2: 3 displays as 5, while 0 and 5 display
        ' unchanged.
        If (GlobalVar.Array_DM(1) > 0) And (GlobalVar.Array_DM(1) < 5) Then
            lblPortata.Text = GlobalVar.Array_DM(1) + 2
        Else
            lblPortata.Text = GlobalVar.Array_DM(1)
        End If
        ' Index 13 is divided by 10 and truncated: 257 gives 25.
        txtTbassaPres.Text = Int(GlobalVar.Array_DM(13) / 10)
        ' While the operator is editing the pressure after a double-click in state 13, the refresh
        ' leaves txtPress alone so typed text is not overwritten.
        If GlobalVar.abilModificaPressioneP1 = False Then
            txtPress.Text = Int(GlobalVar.Array_DM(9))
        End If
        ' Index 5 is divided by 10 and truncated, so 123 gives 12. salvaRecord writes this value
        ' as the time column and uses it as the chart X value.
        GlobalVar.timeCollaudoP1 = Int(GlobalVar.Array_DM(5) / 10)

        If GlobalVar.Array_DM(39) = 1 Then
            lblLabel.Text = "Estrazione Pompa 1 su Scowill 1"
        ElseIf GlobalVar.Array_DM(39) = 2 Then
            lblLabel.Text = "Estrazione Pompa 1 su Scowill 2"
        Else
            lblLabel.Text = "Estrazione Pompa 1"
        End If

        ' The state codes 0, 100, 101, 105 and 121 show Start and Exit, clear frRegistraP1 and
        ' stop tmrProva. State 120 changes only the label, so logging carries on.
        If GlobalVar.Array_DM(3) = 0 Then
            lblStato.ForeColor = Color.Yellow
            lblStato.Text = "STOP"
            btnStart.Visible = True
            btnExit.Visible = True
            GlobalVar.frRegistraP1 = False
            tmrProva.Enabled = False
        ElseIf GlobalVar.Array_DM(3) = 1 Then
            lblStato.ForeColor = Color.Blue
            lblStato.Text = "Pressurizzazione Bassa"
            btnStart.Visible = False
            btnExit.Visible = False
            ' frRegistraP1 makes the chart reset and the new log file happen once, on the first
            ' tick in state 1. The stop-like states clear it, so the next run gets a fresh file.
            If GlobalVar.frRegistraP1 = False Then
                InitGrafico()
                StartMemorizza()
                GlobalVar.frRegistraP1 = True
            End If
        ElseIf GlobalVar.Array_DM(3) = 2 Then
            lblStato.ForeColor = Color.Blue
            lblStato.Text = "Mantenimento Bassa"
        ElseIf GlobalVar.Array_DM(3) = 12 Then
            lblStato.ForeColor = Color.Blue
            lblStato.Text = "Pressurizzazione Alta"
        ElseIf GlobalVar.Array_DM(3) = 13 Then
            lblStato.ForeColor = Color.Blue
            lblStato.Text = "Mantenimento Alta"
        ElseIf GlobalVar.Array_DM(3) = 100 Then
            lblStato.ForeColor = Color.ForestGreen
            lblStato.Text = "Terminato"
            btnStart.Visible = True
            btnExit.Visible = True
            GlobalVar.frRegistraP1 = False
            tmrProva.Enabled = False
        ElseIf GlobalVar.Array_DM(3) = 101 Then
            lblStato.ForeColor = Color.Yellow
            lblStato.Text = "Interrotto"
            btnStart.Visible = True
            btnExit.Visible = True
            GlobalVar.frRegistraP1 = False
            tmrProva.Enabled = False
        ElseIf GlobalVar.Array_DM(3) = 105 Then
            lblStato.ForeColor = Color.Yellow
            lblStato.Text = "Max Pressione"
            btnStart.Visible = True
            btnExit.Visible = True
            GlobalVar.frRegistraP1 = False
            tmrProva.Enabled = False
        ElseIf GlobalVar.Array_DM(3) = 120 Then
            lblStato.ForeColor = Color.Red
            lblStato.Text = "Emerg. non OK"

        ElseIf GlobalVar.Array_DM(3) = 121 Then
            lblStato.ForeColor = Color.Red
            lblStato.Text = "Barriere KO"
            btnStart.Visible = True
            btnExit.Visible = True
            GlobalVar.frRegistraP1 = False
            tmrProva.Enabled = False
        End If
        ' The litre adjustment buttons appear only in state 13, the same state in which txtPress
        ' can be edited.
        If GlobalVar.Array_DM(3) = 13 Then
            btnPiuLitri.Visible = True
            btnMenoLitri.Visible = True
        Else
            btnPiuLitri.Visible = False
            btnMenoLitri.Visible = False
        End If
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Val returns 0 for empty or non-numeric text, so those inputs and negative values are all
        ' rejected here.
        If (Val(txtInizioPezzatura.Text) > 0) And (Val(txtFinePezzatura.Text) > 0) Then
            ConfermaEstrazione()
        Else
            MsgBox("Inizio o Fine Pezzatura non Corretti !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        End If


    End Sub
    Public Sub ConfermaEstrazione()
        btnStart.Visible = False
        Stato_Ciclo = "Estrazione_In_Corso"
        ' Each setpoint becomes a four-digit invariant string for frmHome.StartEstrazione.
        ' Val("25") gives "0025", 12.6 rounds to "0013", and values above 9999 keep all their
        ' digits.
        pEstrazione = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", Val(txtPercento.Text))
        pEstraz_P = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", Val(txtDif_Massima.Text))
        pEstraz_N = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", Val(txtDif_Minima.Text))
        ' The time is scaled by 10 before formatting, so 18 becomes "0180".
        tEstraz = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", (Val(txtTemp.Text) * 10))
        pEstraz_B = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", (Val(txtP_Iniziale.Text)))
        frmHome.StartEstrazione()
    End Sub

    Private Sub btnPrecedente_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        frmHome.StopEstrazione()
    End Sub

    ''' <summary>
    ''' salvaRecord appends to Series(0), so this must run before any tmrProva tick. It runs on load
    ''' and again at the start of each run, and seeds the line with the point (0,0).
    ''' </summary>
    Private Sub InitGrafico()
        Chart1.Series.Clear()
        Dim trend As New Series
        trend.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        trend.Points.AddXY("0", "0")
        Chart1.Series.Add(trend)
        Chart1.Series(0).Color = Drawing.Color.Blue
        Chart1.Series(0).BorderWidth = 3
        Chart1.Series(0).MarkerSize = 1
        Chart1.Series(0).IsVisibleInLegend = False

    End Sub

    Private Sub StartMemorizza()
        Try

            contatore = 0
            ' The name takes characters 1–2, 4–5, 9–10, 12–13 and 15–16 of DateTime.Now as a
            ' current-culture string. With a dd/MM/yyyy HH:mm:ss layout these are day, month,
            ' two-digit year, hour and minute.
            nomeFile = CartellaDatabase & "Estr_" & cartellinoP1 & "_" & Mid(DateTime.Now, 1, 2) & _
                            Mid(DateTime.Now, 4, 2) & _
                            Mid(DateTime.Now, 9, 2) & "_" & _
                            Mid(DateTime.Now, 12, 2) & _
                            Mid(DateTime.Now, 15, 2) & ".csv"

            ' tmrProva is enabled before the header is written, and an IOException is caught
            ' without action, so ticks start even if the header write fails.
            tmrProva.Enabled = True
            'apre il file in scrittura
            Using sw As New StreamWriter(nomeFile, True)
                sw.WriteLine(frmHome.lblOperatore.Text & ";" & cartellinoP1 & ";" & DateTime.Now)
                sw.WriteLine("Estrazione Pompa 1")

                sw.WriteLine("Inizio Pezzatura : " & txtInizioPezzatura.Text)
                sw.WriteLine("Fine Pezzatura : " & txtFinePezzatura.Text)
                sw.WriteLine(lblLunghezza.Text)

                ' The leading semicolon leaves the first column empty, which lines up with the
                ' data rows written by salvaRecord.
                sw.WriteLine(";Pressione;Tempo")
            End Using
            timeEstrazione = 0
            tentativi = 0

        Catch ioerr As IOException
        End Try
    End Sub
    ''' <summary>
    ''' Called from tmrProva's tick on the UI thread; it touches the chart and the labels directly.
    ''' </summary>
    Private Sub salvaRecord()
        Try
            ' nomeFile stays empty until StartMemorizza builds it, so ticks before that write
            ' nothing.
            If nomeFile <> "" Then
                Using sw As New StreamWriter(nomeFile, True)
                    sw.WriteLine(";" & lblPressione.Text & ";" & GlobalVar.timeCollaudoP1)
                End Using
                ' X is the test time in whole units and Y is the displayed pressure, both
                ' converted with Val.
                Chart1.Series(0).Points.AddXY(Val(GlobalVar.timeCollaudoP1), Val(lblPressione.Text))
                Me.Refresh()

                timeEstrazione = timeEstrazione + 1
            End If
        Catch ioerr As IOException

            tentativi = tentativi + 1
            ' A successful write does not reset the count, so the message appears on the 21st
            ' failure since the start, and then the count restarts.
            If tentativi > 20 Then

                MsgBox("Errore Scrittura File !!!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                tentativi = 0
            End If

        End Try
    End Sub
    ''' <summary>
    ''' Refreshing is tied to both visibility changes and the selected tab, so a hidden or
    ''' unselected screen stops polling Array_DM.
    ''' </summary>
    Private Sub cuEstrazione_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If SchedaSelezionata = "EstrazioneP1" Then
            tmrDataRefresh.Enabled = True
        Else
            tmrDataRefresh.Enabled = False
        End If
    End Sub

    Private Sub tmrProva_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrProva.Tick
        salvaRecord()
    End Sub
    ''' <summary>
    ''' Length is |end − start| × CoefficienteP1. For example, start 100, end 150 and coefficient
    ''' 0.5 give 25 m, and swapping the two values gives the same result.
    ''' </summary>
    Private Sub txtInizioPezzatura_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInizioPezzatura.TextChanged
        If (txtFinePezzatura.Text <> "") And (txtInizioPezzatura.Text <> "") Then
            Dim differenza, m As Double
            differenza = Val(txtFinePezzatura.Text) - Val(txtInizioPezzatura.Text)
            m = Math.Abs(differenza) * GlobalVar.CoefficienteP1
            lblLunghezza.Text = "Lunghezza Pezzatura :  " & m & " m"
            Risultato = m
            CalcolaTempo()
        End If

    End Sub

    ''' <summary>
    ''' Same calculation as the start-counter handler, so editing either field updates the length
    ''' and the time.
    ''' </summary>
    Private Sub txtFinePezzatura_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFinePezzatura.TextChanged
        If (txtFinePezzatura.Text <> "") And (txtInizioPezzatura.Text <> "") Then
            Dim differenza, m As Double
            differenza = Val(txtFinePezzatura.Text) - Val(txtInizioPezzatura.Text)
            m = Math.Abs(differenza) * GlobalVar.CoefficienteP1
            lblLunghezza.Text = "Lunghezza Pezzatura :  " & m & " m"
            Risultato = m
            CalcolaTempo()
        End If
    End Sub

    Private Sub txtInizioPezzatura_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInizioPezzatura.DoubleClick

    End Sub

    Private Sub txtFinePezzatura_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFinePezzatura.DoubleClick

    End Sub

    ''' <summary>
    ''' Each opening clears the password box and the passWordOKP1 flag, so a new match is needed
    ''' every time.
    ''' </summary>
    Private Sub btnModif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModif.Click
        If pnlModifica.Visible = False Then
            pnlModifica.Visible = True
            GlobalVar.passWordOKP1 = False
            txtPassModifiche.BackColor = Color.White
            txtPassModifiche.Text = ""
        Else
            pnlModifica.Visible = False
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        pnlModifica.Visible = False
    End Sub

    Private Sub txtPassModifiche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassModifiche.TextChanged

        ' Checked on every keystroke, so the box turns green as soon as its text equals
        ' passWord2l.
        If txtPassModifiche.Text = passWord2l Then
            passWordOKP1 = True
            txtPassModifiche.BackColor = Color.GreenYellow
        Else
            passWordOKP1 = False
            txtPassModifiche.BackColor = Color.White
        End If
    End Sub

    Private Sub btnPiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPiu.Click
        ' The value is sent only below maxPressEstrazP1; in both branches editing is closed again.
        If Val(txtPress.Text) < maxPressEstrazP1 Then
            btnPiu.Enabled = False
            txtPress.ReadOnly = True
            frmHome.aumentaPresEstrazioneP1(txtPress.Text)
            ' The button stays disabled through the send and a 50 ms pause, and that pause blocks
            ' the UI thread.
            Thread.Sleep(50)
            btnPiu.Enabled = True
            abilModificaPressioneP1 = False
        Else : MsgBox("Valore Massimo Ammesso : " & maxPressEstrazP1, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            txtPress.ReadOnly = True
            abilModificaPressioneP1 = False
        End If
    End Sub

    Private Sub btnMeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeno.Click
        ' A decrease is refused only when editing is active and the value exceeds the maximum;
        ' otherwise txtPress text is sent as it stands.
        If (abilModificaPressioneP1 = True) And (Val(txtPress.Text) > maxPressEstrazP1) Then
            MsgBox("Valore Massimo Ammesso : " & maxPressEstrazP1, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            txtPress.ReadOnly = True
            abilModificaPressioneP1 = False
        Else : btnMeno.Enabled = False
            txtPress.ReadOnly = True
            frmHome.diminuiscePresEstrazioneP1(txtPress.Text)
            Thread.Sleep(50)
            btnMeno.Enabled = True
            abilModificaPressioneP1 = False
        End If

    End Sub

    Private Sub txtPress_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPress.DoubleClick
        ' Pressure can be edited only in state 13 ("Mantenimento Alta").
        If Array_DM(3) = 13 Then
            abilModificaPressioneP1 = True
            txtPress.ReadOnly = False
        End If
    End Sub

    Private Sub btnPiuLitri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPiuLitri.Click
        frmHome.aumentaLitriEstrazioneP1()
    End Sub

    Private Sub btnMenoLitri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenoLitri.Click
        frmHome.diminuisceLitriEstrazioneP1()
    End Sub
    ''' <summary>
    ''' Time is Val(TextBox1) + Coeffix × Risultato, truncated and capped at 180. With base 30,
    ''' factor 2 and length 25 the result is 80; a length of 100 gives 230, which is shown as 180.
    ''' </summary>
    Private Sub CalcolaTempo()
        Dim timeTot As Double
        tempoDiEstrazione = Val(TextBox1.Text)
        ' Unlike Val, this implicit conversion raises an exception when TextBox2 is empty or holds
        ' non-numeric text.
        Coeffix = TextBox2.Text
        timeTot = tempoDiEstrazione + (Coeffix * Risultato)
        timeTot = Fix(timeTot)
        If timeTot < 180 Then
            txtTemp.Text = Fix(timeTot)
        Else
            txtTemp.Text = 180
        End If


    End Sub
End Class
