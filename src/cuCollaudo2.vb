''' <summary>
''' Collaudo della postazione 2: dati della ricetta, cartellino, Start/Stop e stato del ciclo da Array_DM.
''' </summary>
Public Class cuCollaudo2
    ''' <summary>
    ''' Un cartellino di 6 caratteri diventa quello della postazione 2; la casella si blocca e compare Start.
    ''' </summary>
    Public Sub ConfermaCartellino()
        ' Any other length, an empty box included, leaves the tag unconfirmed, the box editable
        ' and Start as it was.
        If Len(txtCartellino.Text) = 6 Then
            cartellinoP2 = txtCartellino.Text
            CartellinoConfermatoP2 = True
            txtCartellino.Enabled = False
            btnStart.Visible = True
        End If
    End Sub

    Public Sub CancellaContenuto()
        ' Only the texts are emptied: the box stays disabled if it was, and cartellinoP2 and
        ' CartellinoConfermatoP2 keep their values.
        For Each Casella In {txtTipo, txtDiametro, txtPressione, txtTemp, txtPercento, txtDif_Massima, txtDif_Minima, TextBox1, TextBox2, txtCartellino}
            Casella.Text = ""
        Next
    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        frmHome.StartCollaudo2()
    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        frmHome.StopCollaudo2()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        frmHome.Ritorno_Home2()
    End Sub

    Private Sub cuCollaudo2_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The timer runs only while CollaudoP2 is selected. Visualizza_Scheda sets
        ' SchedaSelezionata before changing Visible, so hiding this control for another tab stops
        ' the timer.
        tmrDataRefresh.Enabled = (SchedaSelezionata = "CollaudoP2")
    End Sub

    Private Sub tmrDataRefresh_Tick(sender As Object, e As EventArgs) Handles tmrDataRefresh.Tick
        ' Array_DM(20) is DM0520 and Array_DM(23) is DM0523, the post-2 words, twenty places after
        ' the post-1 ones.
        lblPressione.Text = Array_DM(20)
        ' Codes 0 and 120 set their label, but unlike 100, 101, 105 and 121 they do not make Start
        ' visible again below.
        Select Case Array_DM(23)
            Case 0
                lblStato.ForeColor = Color.Yellow
                lblStato.Text = "STOP"
            Case 100
                lblStato.ForeColor = Color.ForestGreen
                lblStato.Text = "Terminato"
            Case 101
                lblStato.ForeColor = Color.Yellow
                lblStato.Text = "Interrotto"
            Case 105
                lblStato.ForeColor = Color.Yellow
                lblStato.Text = "Max Pressione"
            Case 120
                lblStato.ForeColor = Color.Red
                lblStato.Text = "Emerg. non OK"
            Case 121
                lblStato.ForeColor = Color.Red
                lblStato.Text = "Barriere KO"
            ' Any other code, such as 1 or 50, reads as a cycle in progress.
            Case Else
                lblStato.ForeColor = Color.Blue
                lblStato.Text = "Collaudo in Corso"
        End Select
        ' A fine ciclo Start torna visibile, come in cuEstrazione.
        If {100, 101, 105, 121}.Contains(Array_DM(23)) Then btnStart.Visible = True
    End Sub
End Class
