' Runs the operator screen for the pump 2 extraction cycle. A refresh timer reads status and
' measurements from the shared Array_DM array and turns the state code in Array_DM(23) into
' labels, button visibility and the start or stop of recording. When the state code reaches 1, the
' chart is reset and a CSV file gets its header; tmrProva then appends one pressure/time row and
' one chart point per tick until a stop state turns it off. Before start, the piece start and end
' readings give a length and an estimated time, which ConfermaEstrazione formats with the other
' parameters for frmHome.StartEstrazione2.
Imports System.Threading
Imports System.IO
Public Class cuEstrazione2

    Dim indiceRecord As Integer
    Public t5 As Thread
    Dim tentativi As Integer
    ''' <summary>
    ''' Counts rows written by salvaRecord during the current recording and is reset to zero by
    ''' StartMemorizza.
    ''' </summary>
    Private timeEstrazione As Long

    ''' <summary>
    ''' Base time read from TextBox1 in CalcolaTempo, before the length-dependent part is added.
    ''' </summary>
    Dim tempoDiEstrazione As Integer
    Dim Risultato As Double          'Serve per calcolo tempo
    ''' <summary>
    ''' Time per metre read from TextBox2 in CalcolaTempo and multiplied by Risultato.
    ''' </summary>
    Dim Coeffix As Double

    ''' <summary>
    ''' Clearing both piece fields fires their TextChanged handlers, but those only recompute when
    ''' both fields are non-empty, so the length label and txtTemp keep their last values.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        'Annullo Inizio e Fine Pezzatura
        txtInizioPezzatura.Text = ""
        txtFinePezzatura.Text = ""

        frmHome.Ritorno_Home2()

    End Sub

    ''' <summary>
    ''' The chart gets its single seeded series here, so salvaRecord can add points to Series(0)
    ''' even before the first recording starts.
    ''' </summary>
    Private Sub cuEstrazione_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        t5 = New Thread(AddressOf salvaRecord)
        Call InitGrafico()
    End Sub

    ''' <summary>
    ''' Runs only while the screen is selected (see VisibleChanged) and is the only place that
    ''' starts recording, through the state code in Array_DM(23).
    ''' </summary>
    Private Sub tmrDataRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDataRefresh.Tick
        lblPressione.Text = Array_DM(20)
        lblPortata.Text = Array_DM(21)


        ' The raw word is in tenths, so for example 125 shows as 12 after Int truncates.
        txtTbassaPres.Text = Int(Array_DM(33) / 10)
        ' While the operator is editing the pressure (after a double-click in state 13), the
        ' polled value must not overwrite what they are typing.
        If abilModificaPressioneP2 = False Then
            txtPress.Text = Array_DM(29)
        End If

        ' timeCollaudoP2 is in whole units from a tenths word, for example 347 becomes 34, and it
        ' is the time column that salvaRecord writes and plots.
        timeCollaudoP2 = Int(Array_DM(25) / 10)

        If Array_DM(39) = 1 Then
            lblLabel.Text = "Estrazione Pompa 2 su Scowill 2"
        ElseIf Array_DM(39) = 2 Then
            lblLabel.Text = "Estrazione Pompa 2 su Scowill 1"
        Else
            lblLabel.Text = "Estrazione Pompa 2"
        End If

        ' Codes 0, 100, 101, 103, 105 and 121 all end the cycle the same way: Start and Exit come
        ' back, frRegistraP2 is cleared and tmrProva stops, so no more rows are written. Codes 2,
        ' 12, 13 and 120 only change the label and leave recording as it is.
        If Array_DM(23) = 0 Then
            lblStato.ForeColor = Color.Yellow
            lblStato.Text = "STOP"
            btnStart.Visible = True
            btnExit.Visible = True
            frRegistraP2 = False
            tmrProva.Enabled = False
        ElseIf Array_DM(23) = 1 Then
            lblStato.ForeColor = Color.Blue
            lblStato.Text = "Pressurizzazione Bassa"
            btnStart.Visible = False
            btnExit.Visible = False
            ' frRegistraP2 makes the chart reset and file header happen once per cycle, on the
            ' first tick in state 1, even though state 1 persists over many ticks.
            If frRegistraP2 = False Then
                Call InitGrafico()
                StartMemorizza()
                frRegistraP2 = True
            End If
        ElseIf Array_DM(23) = 2 Then
            lblStato.ForeColor = Color.Blue
            lblStato.Text = "Mantenimento Bassa"
        ElseIf Array_DM(23) = 12 Then
            lblStato.ForeColor = Color.Blue
            lblStato.Text = "Pressurizzazione Alta"
        ElseIf Array_DM(23) = 13 Then
            lblStato.ForeColor = Color.Blue
            lblStato.Text = "Mantenimento Alta"
        ElseIf Array_DM(23) = 100 Then
            lblStato.ForeColor = Color.ForestGreen
            lblStato.Text = "Terminato"
            btnStart.Visible = True
            btnExit.Visible = True
            frRegistraP2 = False
            tmrProva.Enabled = False
        ElseIf Array_DM(23) = 101 Then
            lblStato.ForeColor = Color.Yellow
            lblStato.Text = "Interrotto"
            btnStart.Visible = True
            btnExit.Visible = True
            frRegistraP2 = False
            tmrProva.Enabled = False
        ElseIf Array_DM(23) = 103 Then
            lblStato.ForeColor = Color.Yellow
            lblStato.Text = "Fallito"
            btnStart.Visible = True
            btnExit.Visible = True
            frRegistraP2 = False
            tmrProva.Enabled = False
        ElseIf Array_DM(23) = 105 Then
            lblStato.ForeColor = Color.Yellow
            lblStato.Text = "Max Pressione"
            btnStart.Visible = True
            btnExit.Visible = True
            frRegistraP2 = False
            tmrProva.Enabled = False
        ElseIf Array_DM(23) = 120 Then
            lblStato.ForeColor = Color.Red
            lblStato.Text = "Emerg. non OK"
        ElseIf Array_DM(23) = 121 Then
            lblStato.ForeColor = Color.Red
            lblStato.Text = "Barriere KO"
            btnStart.Visible = True
            btnExit.Visible = True
            frRegistraP2 = False
            tmrProva.Enabled = False
        End If

        ' The litre adjust buttons appear only in state 13; any other code, including codes not
        ' listed above, hides them.
        If Array_DM(23) = 13 Then
            btnPiuLitri.Visible = True
            btnMenoLitri.Visible = True
        Else
            btnPiuLitri.Visible = False
            btnMenoLitri.Visible = False
        End If

    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' Val returns 0 for empty or non-numeric text, so blank fields or a zero reading are
        ' rejected with the message instead of starting.
        If Val(txtInizioPezzatura.Text) > 0 And Val(txtFinePezzatura.Text) > 0 Then
            Call ConfermaEstrazione()
        Else
            MsgBox("Inizio o Fine Pezzatura non Corretti !", vbExclamation)
        End If

    End Sub

    ''' <summary>
    ''' Each parameter is turned into an invariant-culture string with at least four digits, for
    ''' example 12 becomes "0012"; values above 9999 keep all their digits. The strings are stored
    ''' in shared variables before frmHome.StartEstrazione2 is called.
    ''' </summary>
    Public Sub ConfermaEstrazione()
        btnStart.Visible = False
        Stato_Ciclo = "Estrazione_In_Corso"

        pEstrazione = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", Val(Me.txtPercento.Text))
        pEstraz_P = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", Val(Me.txtDif_Massima.Text))
        pEstraz_N = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", Val(Me.txtDif_Minima.Text))

        ' The time is sent in tenths: a txtTemp of 210 gives "2100".
        tEstraz = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", (Val(Me.txtTemp.Text) * 10))

        pEstraz_B = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", Val(Me.txtP_Iniziale.Text))

        frmHome.StartEstrazione2()
    End Sub

    Private Sub btnPrecedente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmHome.StopEstrazione()
    End Sub

    ''' <summary>
    ''' The (0,0) seed point makes every recording start its line from the origin; later points are
    ''' added by salvaRecord.
    ''' </summary>
    Private Sub InitGrafico()
        Chart1.Series.Clear()
        'creo una SERIE 1 contenente una coppia X, Y di dati
        Dim serie1 As New DataVisualization.Charting.Series
        serie1.ChartType = DataVisualization.Charting.SeriesChartType.FastLine
        serie1.Points.AddXY("0", "0")  ' X e Y della Serie 1
        Chart1.Series.Add(serie1)
        Chart1.Series(0).Color = Color.Blue
        Chart1.Series(0).BorderWidth = 3
        Chart1.Series(0).MarkerSize = 1
        Chart1.Series(0).IsVisibleInLegend = False

    End Sub

    Private Sub StartMemorizza()
        Try

            indiceRecord = 0

            ' The timestamp part is cut by character position from the default string form of
            ' Date.Now, taking positions 1-2, 4-5, 9-10, 12-13 and 15-16. The result depends on
            ' the culture's date layout matching those positions.
            nomeFile = CartellaDatabase & "Estr_" & cartellinoP2 & "_" & Mid(Date.Now, 1, 2) & Mid(Date.Now, 4, 2) & Mid(Date.Now, 9, 2) & "_" & Mid(Date.Now, 12, 2) & Mid(Date.Now, 15, 2) & ".csv"
            ' The timer is enabled before the header is written, so if the header write throws
            ' IOException the catch below swallows it and rows still get appended by salvaRecord.
            tmrProva.Enabled = True

            'Condiderando che le pulizie, carico pezzi, ecc... non sono registrabili in quanto non possiedono
            'lunghezza in metri e tempo non fissi, e quindi x e y sono variabili a seconda della quantità di 
            'metri che viene portata in pressione, ad ogni apertura del file ci scrivo anche un . per differenziare
            'un ciclo della stessa tipologia.

            Using sw2 As New StreamWriter(nomeFile, True)
                sw2.WriteLine(frmHome.lblOperatore.Text & ";" & cartellinoP2 & ";" & Date.Now)
                sw2.WriteLine("Estrazione Pompa 2")
                sw2.WriteLine("Inizio Pezzatura : " & txtInizioPezzatura.Text)
                sw2.WriteLine("Fine Pezzatura : " & txtFinePezzatura.Text)
                sw2.WriteLine(lblLunghezza.Text)
                sw2.WriteLine(";Pressione;Tempo")
            End Using
            timeEstrazione = 0
            tentativi = 0
        Catch exp As IO.IOException

        End Try
    End Sub

    ''' <summary>
    ''' Called on the UI thread by tmrProva. It appends one ";pressure;time" row to the file opened
    ''' by StartMemorizza, then plots the same pair, with time on X and pressure on Y.
    ''' </summary>
    Private Sub salvaRecord()
        Try
            ' An empty nomeFile means no recording has started yet, so nothing is written or
            ' plotted.
            If nomeFile <> "" Then

                Using sw As New StreamWriter(nomeFile, True)
                    sw.WriteLine(";" & lblPressione.Text & ";" & timeCollaudoP2)
                End Using

                Me.Chart1.Series(0).Points.AddXY(Val(timeCollaudoP2), Val(lblPressione.Text))
                Me.Refresh()

                timeEstrazione = timeEstrazione + 1
            End If
        Catch exp As IO.IOException
            ' The counter is not reset on a successful write, only by StartMemorizza or after the
            ' message, so the 21st failed write within one recording shows the alert and counting
            ' starts again.
            tentativi = tentativi + 1
            If tentativi > 20 Then
                MsgBox("Errore Scrittura File !!!", vbCritical)
                tentativi = 0
            End If
        End Try
    End Sub

    Private Sub cuEstrazione_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The refresh timer, and with it all polling and the start of recording, runs only while
        ' this screen is the selected one.
        If SchedaSelezionata = "EstrazioneP2" Then
            tmrDataRefresh.Enabled = True

        Else
            tmrDataRefresh.Enabled = False
        End If
    End Sub

    Private Sub tmrProva_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrProva.Tick
        Call salvaRecord()
    End Sub

    Private Sub txtInizioPezzatura_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInizioPezzatura.TextChanged
        ' The length is the absolute difference of the two readings times CoefficienteP2. For
        ' example, start 100, end 250 and a coefficient of 0.5 give 75 m, so swapping start and
        ' end gives the same result.
        If txtFinePezzatura.Text <> "" And txtInizioPezzatura.Text <> "" Then

            'Calcolo Lunghezza Pezzatura
            Dim ris As Double = Val(txtFinePezzatura.Text) - Val(txtInizioPezzatura.Text)
            Dim Risult As Double = Math.Abs(ris) * CoefficienteP2  'Coefficiente per trasformare in metri

            lblLunghezza.Text = "Lunghezza Pezzatura :  " & Risult & " m"
            Risultato = Risult  'Valore passato per Calcolo Tempo 
            Call CalcolaTempo()


        End If

    End Sub

    Private Sub txtFinePezzatura_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFinePezzatura.TextChanged
        ' Same calculation as txtInizioPezzatura_TextChanged, so either field updates the length
        ' and the estimated time once both are filled in.
        If txtFinePezzatura.Text <> "" And txtInizioPezzatura.Text <> "" Then

            'Calcolo Lunghezza Pezzatura
            Dim ris As Double = Val(txtFinePezzatura.Text) - Val(txtInizioPezzatura.Text)
            Dim Risult As Double = Math.Abs(ris) * CoefficienteP2  'Coefficiente per trasformare in metri

            lblLunghezza.Text = "Lunghezza Pezzatura :  " & Risult & " m"
            Risultato = Risult  'Valore passato per Calcolo Tempo 
            Call CalcolaTempo()


        End If
    End Sub

    Private Sub txtInizioPezzatura_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInizioPezzatura.DoubleClick
    End Sub

    Private Sub txtFinePezzatura_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFinePezzatura.DoubleClick

    End Sub
    ''' <summary>
    ''' Opening the panel always clears the password box and the flag, so a fresh match is needed
    ''' each time.
    ''' </summary>
    Private Sub btnModif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModif.Click
        If pnlModifica.Visible = False Then
            pnlModifica.Visible = True
            passWordOKP1 = False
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
        ' passWordOKP1 becomes true only while the box exactly matches passWord2l; any further
        ' keystroke clears it again.
        If txtPassModifiche.Text = passWord2l Then
            passWordOKP1 = True
            txtPassModifiche.BackColor = Color.GreenYellow
        Else
            passWordOKP1 = False
            txtPassModifiche.BackColor = Color.White
        End If
    End Sub

    Private Sub btnPiu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPiu.Click
        ' Only values below maxPressEstrazP2 are sent. In either branch the box goes back to
        ' read-only and editing ends, so the refresh timer resumes updating it.
        If Val(txtPress.Text) < maxPressEstrazP2 Then
            btnPiu.Enabled = False
            txtPress.ReadOnly = True
            frmHome.aumentaPresEstrazioneP2(txtPress.Text)
            ' The 50 ms pause runs on the UI thread while the button is disabled, which blocks a
            ' repeated click during that time.
            Thread.Sleep(50)
            btnPiu.Enabled = True
            abilModificaPressioneP2 = False
        Else
            MsgBox("Valore Massimo Ammesso : " & maxPressEstrazP2, vbExclamation)
            txtPress.ReadOnly = True
            abilModificaPressioneP2 = False
        End If
    End Sub

    Private Sub btnMeno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeno.Click
        ' The limit is checked only while an edit is active; otherwise the current value is sent
        ' to frmHome as a decrease.
        If abilModificaPressioneP2 = True And Val(txtPress.Text) > maxPressEstrazP2 Then
            MsgBox("Valore Massimo Ammesso : " & maxPressEstrazP2, vbExclamation)
            txtPress.ReadOnly = True
            abilModificaPressioneP2 = False
        Else
            btnMeno.Enabled = False
            txtPress.ReadOnly = True
            frmHome.diminuiscePresEstrazioneP2(txtPress.Text)
            Thread.Sleep(50)
            btnMeno.Enabled = True
            abilModificaPressioneP2 = False
        End If
    End Sub

    Private Sub txtPress_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPress.DoubleClick
        ' Pressure editing is allowed only in state 13, the same state that shows the litre
        ' buttons.
        If Array_DM(23) = 13 Then
            abilModificaPressioneP2 = True
            txtPress.ReadOnly = False
        End If
    End Sub

    Private Sub btnPiuLitri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPiuLitri.Click
        frmHome.aumentaLitriEstrazioneP2()
    End Sub

    Private Sub btnMenoLitri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenoLitri.Click
        frmHome.diminuisceLitriEstrazioneP2()
    End Sub

    ''' <summary>
    ''' Estimated time equals base plus time per metre times length, truncated toward zero. For
    ''' example, a base of 60, time per metre of 2 and a length of 75 give 210, which
    ''' ConfermaEstrazione later sends as "2100".
    ''' </summary>
    Private Sub CalcolaTempo()

        tempoDiEstrazione = Val(TextBox1.Text)
        Coeffix = TextBox2.Text

        Dim tempoEst As Double = tempoDiEstrazione + Coeffix * Risultato
        txtTemp.Text = Fix(tempoEst)

    End Sub


End Class
