''' <summary>
''' Lets the user pick a recipe for pump 2 and start the extraction or test step, and copies the
''' chosen recipe's values into the matching screens. On load, DatiTabella copies the first three
''' columns of frmHome.cuRicette1's recipe grid into dgvRicette in the same row order. Because the
''' order matches, the row index chosen in dgvRicette, held in the shared selectedP2, also points to
''' the full recipe row. The buttons check the online flag and a six-character card code before
''' handing off to frmHome. Dati_Estrazione and Dati_Collaudo read row selectedP2, fill the
''' cuEstrazione2 or cuCollaudo2 text boxes, and build four-digit step strings in shared pressure
''' and temperature arrays.
''' </summary>
Public Class cuHome2
    Private Sub btnEstrazione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstrazione.Click
        ' When offline, the only result is an information box and nothing else is started.
        If onLine Then 'on line "Input Data"
            ' Only the length check filters anything, because a six-character text is never empty.
            ' Since And does not short-circuit, both tests always run.
            If txtCartellino.Text <> "" And Len(txtCartellino.Text) = 6 Then
                ' The card code is saved in the shared cartellinoP2 before the call, so code
                ' reached through Estrazione2 can read it.
                cartellinoP2 = txtCartellino.Text
                frmHome.Estrazione2()
            Else
                MsgBox("Inserire Catellino Pompa 2", MsgBoxStyle.Exclamation)
            End If
        Else 'off line
            MsgBox("Modalità Off-Line, solo Gestione Ricette" & vbCrLf & "e Visualizzazione Grafici.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub btnCollaudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollaudo.Click
        If onLine Then 'on line "Input Data"
            ' Same six-character rule as the extraction button, but this path does not copy the
            ' text into cartellinoP2.
            If txtCartellino.Text <> "" And Len(txtCartellino.Text) = 6 Then
                frmHome.Collaudo2()
            Else
                MsgBox("Inserire Catellino Pompa 2", MsgBoxStyle.Exclamation)
            End If

        Else 'off line
            MsgBox("Modalità Off-Line, solo Gestione Ricette" & vbCrLf & "e Visualizzazione Grafici.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub cuHome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs only on the first load, so later edits to the recipe grid show up here only if
        ' DatiTabella is called again.
        DatiTabella()
    End Sub

    Sub DatiTabella() ' carico l'elenco delle ricette in tabella
        Dim rows As Integer = frmHome.cuRicette1.TubiDataGridView.RowCount
        ' The row count is set before the loop so that every Item(col, i) below already exists.
        ' This assignment is outside the Try, so a failure here is not turned into the message
        ' box.
        dgvRicette.RowCount = rows
        Try
            Dim i As Integer
            ' Only columns 0 to 2 are shown. The full recipe stays in TubiDataGridView and is read
            ' by row index in Dati_Estrazione and Dati_Collaudo.
            For i = 0 To rows - 1
                dgvRicette.Item(0, i).Value = frmHome.cuRicette1.TubiDataGridView.Item(0, i).Value
                dgvRicette.Item(1, i).Value = frmHome.cuRicette1.TubiDataGridView.Item(1, i).Value
                dgvRicette.Item(2, i).Value = frmHome.cuRicette1.TubiDataGridView.Item(2, i).Value
            Next
        Catch ex As Exception
            ' Any failure during the copy shows this box and leaves the rows copied so far in
            ' place.
            MsgBox("Error 45", MsgBoxStyle.Critical)
        End Try
    End Sub

    Sub Dati_Estrazione()
        Dim Colonna, Passo As Integer
        Dim ValoreDaConvertire As Double

        ' Each DBNull cell below becomes empty text. This block has no Try, so if selectedP2 is
        ' not a valid row of the recipe grid, the exception goes to the caller.
        If frmHome.cuRicette1.TubiDataGridView.Item(1, selectedP2).Value IsNot DBNull.Value Then 'Tipo
            frmHome.cuEstrazione2.txtTipo.Text = frmHome.cuRicette1.TubiDataGridView.Item(1, selectedP2).Value
        Else
            frmHome.cuEstrazione2.txtTipo.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(2, selectedP2).Value IsNot DBNull.Value Then 'Diametro
            frmHome.cuEstrazione2.txtDiametro.Text = frmHome.cuRicette1.TubiDataGridView.Item(2, selectedP2).Value
        Else
            frmHome.cuEstrazione2.txtDiametro.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(3, selectedP2).Value IsNot DBNull.Value Then 'Pressione
            frmHome.cuEstrazione2.txtPressione.Text = frmHome.cuRicette1.TubiDataGridView.Item(3, selectedP2).Value
        Else
            frmHome.cuEstrazione2.txtPressione.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(4, selectedP2).Value IsNot DBNull.Value Then 'Temperatura
            frmHome.cuEstrazione2.txtTemp.Text = frmHome.cuRicette1.TubiDataGridView.Item(4, selectedP2).Value
            ' TextBox1 also gets the temperature, but the Else branch does not clear it, so a
            ' DBNull cell leaves its earlier text.
            frmHome.cuEstrazione2.TextBox1.Text = frmHome.cuRicette1.TubiDataGridView.Item(4, selectedP2).Value
        Else
            frmHome.cuEstrazione2.txtTemp.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(5, selectedP2).Value IsNot DBNull.Value Then '%
            frmHome.cuEstrazione2.txtPercento.Text = frmHome.cuRicette1.TubiDataGridView.Item(5, selectedP2).Value
        Else
            frmHome.cuEstrazione2.txtPercento.Text = ""
        End If
        ' Column 3 is read a second time to fill txtPress, the same value shown in txtPressione.
        If frmHome.cuRicette1.TubiDataGridView.Item(3, selectedP2).Value IsNot DBNull.Value Then 'Pressione
            frmHome.cuEstrazione2.txtPress.Text = frmHome.cuRicette1.TubiDataGridView.Item(3, selectedP2).Value
        Else
            frmHome.cuEstrazione2.txtPress.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(6, selectedP2).Value IsNot DBNull.Value Then 'Tolleranza_Minima
            frmHome.cuEstrazione2.txtDif_Minima.Text = frmHome.cuRicette1.TubiDataGridView.Item(6, selectedP2).Value
            ' The column commented as minimum tolerance also sets maxPressEstrazP2. A DBNull cell
            ' sets it to 0.
            maxPressEstrazP2 = frmHome.cuRicette1.TubiDataGridView.Item(6, selectedP2).Value
        Else
            frmHome.cuEstrazione2.txtDif_Minima.Text = ""
            maxPressEstrazP2 = 0
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(7, selectedP2).Value IsNot DBNull.Value Then 'Tolleranza_Massima
            frmHome.cuEstrazione2.txtDif_Massima.Text = frmHome.cuRicette1.TubiDataGridView.Item(7, selectedP2).Value
        Else
            frmHome.cuEstrazione2.txtDif_Massima.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(5, selectedP2).Value IsNot DBNull.Value Then
            frmHome.cuEstrazione2.txtP_Iniziale.Text = frmHome.cuRicette1.TubiDataGridView.Item(5, selectedP2).Value
        Else
            frmHome.cuEstrazione2.txtP_Iniziale.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(44, selectedP2).Value IsNot DBNull.Value Then 'Coefficiente
            ' A DBNull cell falls back to 1 rather than 0.
            CoefficienteP2 = frmHome.cuRicette1.TubiDataGridView.Item(44, selectedP2).Value
        Else
            CoefficienteP2 = 1
        End If

        If frmHome.cuRicette1.TubiDataGridView.Item(42, selectedP2).Value IsNot DBNull.Value Then
            frmHome.cuEstrazione2.TextBox2.Text = frmHome.cuRicette1.TubiDataGridView.Item(42, selectedP2).Value
        Else
            ' The integer 0 is converted to the text "0", unlike the empty text used for the boxes
            ' above.
            frmHome.cuEstrazione2.TextBox2.Text = 0
        End If


        'carico i parametri

        'Pressioni Argomento
        Passo = 1
        ' Pressure columns 30, 32, 34, 36 and 38 fill pEstrazioneP2(1) to (5). Index 0 is never
        ' written. "{0:0000}" rounds to a whole number and pads to four digits, so 12.6 becomes
        ' "0013". A value of 10000 or more gives more than four digits.
        For Colonna = 30 To 38 Step 2
            If frmHome.cuRicette1.TubiDataGridView.Item(Colonna, selectedP2).Value IsNot DBNull.Value Then
                ValoreDaConvertire = frmHome.cuRicette1.TubiDataGridView.Item(Colonna, selectedP2).Value

                pEstrazioneP2(Passo) = String.Format(Globalization.CultureInfo.InvariantCulture, "{0:0000}", ValoreDaConvertire)
            Else
                pEstrazioneP2(Passo) = "0000"
            End If
            Passo += 1
        Next
        'Temperature Argomento
        Passo = 1
        ' Temperature columns 31 to 39 pair with the pressure columns one to the left. Each value
        ' is scaled by 10 before formatting, so 85.5 becomes 855, giving "0855", and one decimal
        ' is kept as tenths.
        For Colonna = 31 To 39 Step 2
            If frmHome.cuRicette1.TubiDataGridView.Item(Colonna, selectedP2).Value IsNot DBNull.Value Then
                ValoreDaConvertire = frmHome.cuRicette1.TubiDataGridView.Item(Colonna, selectedP2).Value * 10

                tEstrazioneP2(Passo) = String.Format(Globalization.CultureInfo.InvariantCulture, "{0:0000}", ValoreDaConvertire)
            Else
                tEstrazioneP2(Passo) = "0000"
            End If
            Passo += 1
        Next

    End Sub

    Sub Dati_Collaudo()
        Dim Colonna, Passo As Integer
        Dim ValoreDaConvertire As Double

        If frmHome.cuRicette1.TubiDataGridView.Item(1, selectedP2).Value IsNot DBNull.Value Then
            frmHome.cuCollaudo2.txtTipo.Text = frmHome.cuRicette1.TubiDataGridView.Item(1, selectedP2).Value
        Else
            frmHome.cuCollaudo2.txtTipo.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(2, selectedP2).Value IsNot DBNull.Value Then
            frmHome.cuCollaudo2.txtDiametro.Text = frmHome.cuRicette1.TubiDataGridView.Item(2, selectedP2).Value
        Else
            frmHome.cuCollaudo2.txtDiametro.Text = ""
        End If
        ' The test screen uses column 8 for pressure and column 9 for temperature. These are also
        ' the first step columns in the loops below.
        If frmHome.cuRicette1.TubiDataGridView.Item(8, selectedP2).Value IsNot DBNull.Value Then
            frmHome.cuCollaudo2.txtPressione.Text = frmHome.cuRicette1.TubiDataGridView.Item(8, selectedP2).Value 'pressione prova idraulica
        Else
            frmHome.cuCollaudo2.txtPressione.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(9, selectedP2).Value IsNot DBNull.Value Then
            frmHome.cuCollaudo2.txtTemp.Text = frmHome.cuRicette1.TubiDataGridView.Item(9, selectedP2).Value
        Else
            frmHome.cuCollaudo2.txtTemp.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(5, selectedP2).Value IsNot DBNull.Value Then
            frmHome.cuCollaudo2.txtPercento.Text = frmHome.cuRicette1.TubiDataGridView.Item(5, selectedP2).Value
        Else
            frmHome.cuCollaudo2.txtPercento.Text = ""
        End If
        ' Here column 28 fills the maximum box and column 29 fills the minimum box. Extraction
        ' uses columns 6 and 7 instead.
        If frmHome.cuRicette1.TubiDataGridView.Item(28, selectedP2).Value IsNot DBNull.Value Then 'Tolleranza_Massima
            frmHome.cuCollaudo2.txtDif_Massima.Text = frmHome.cuRicette1.TubiDataGridView.Item(28, selectedP2).Value
        Else
            frmHome.cuCollaudo2.txtDif_Massima.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(29, selectedP2).Value IsNot DBNull.Value Then 'Tolleranza_Minima
            frmHome.cuCollaudo2.txtDif_Minima.Text = frmHome.cuRicette1.TubiDataGridView.Item(29, selectedP2).Value
        Else
            frmHome.cuCollaudo2.txtDif_Minima.Text = ""
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(44, selectedP2).Value IsNot DBNull.Value Then 'Coefficiente
            ' The same coefficient column as in extraction, with the same fallback to 1, so
            ' whichever routine runs last sets CoefficienteP2.
            CoefficienteP2 = frmHome.cuRicette1.TubiDataGridView.Item(44, selectedP2).Value
        Else
            CoefficienteP2 = 1
        End If

        If frmHome.cuRicette1.TubiDataGridView.Item(40, selectedP2).Value IsNot DBNull.Value Then
            frmHome.cuCollaudo2.TextBox1.Text = frmHome.cuRicette1.TubiDataGridView.Item(40, selectedP2).Value
        Else
            ' A DBNull cell gives the text "0", not empty text.
            frmHome.cuCollaudo2.TextBox1.Text = 0
        End If
        If frmHome.cuRicette1.TubiDataGridView.Item(41, selectedP2).Value IsNot DBNull.Value Then
            frmHome.cuCollaudo2.TextBox2.Text = frmHome.cuRicette1.TubiDataGridView.Item(41, selectedP2).Value
        Else
            frmHome.cuCollaudo2.TextBox2.Text = 0
        End If


        'carico i parametri

        'Pressioni Argomento
        Passo = 1
        ' Ten pressure columns (8, 10, up to 26) fill pCollaudoP2(1) to (10), using the same
        ' four-digit rounding as in extraction.
        For Colonna = 8 To 26 Step 2
            If frmHome.cuRicette1.TubiDataGridView.Item(Colonna, selectedP2).Value IsNot DBNull.Value Then
                ValoreDaConvertire = frmHome.cuRicette1.TubiDataGridView.Item(Colonna, selectedP2).Value

                pCollaudoP2(Passo) = String.Format(Globalization.CultureInfo.InvariantCulture, "{0:0000}", ValoreDaConvertire)
            Else
                pCollaudoP2(Passo) = "0000"
            End If
            Passo += 1
        Next
        'Temperature Argomento
        Passo = 1
        ' Ten temperature columns (9 to 27) are multiplied by 10 and formatted, so 40 becomes
        ' "0400" in tCollaudoP2.
        For Colonna = 9 To 27 Step 2
            If frmHome.cuRicette1.TubiDataGridView.Item(Colonna, selectedP2).Value IsNot DBNull.Value Then
                ValoreDaConvertire = frmHome.cuRicette1.TubiDataGridView.Item(Colonna, selectedP2).Value * 10

                tCollaudoP2(Passo) = String.Format(Globalization.CultureInfo.InvariantCulture, "{0:0000}", ValoreDaConvertire)
            Else
                tCollaudoP2(Passo) = "0000"
            End If
            Passo += 1
        Next

    End Sub

    Private Sub dgvRicette_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvRicette.SelectionChanged
        ' With no selected row, selectedP2 keeps its last value.
        If dgvRicette.SelectedRows.Count > 0 Then
            ' This index addresses TubiDataGridView directly, which only holds because DatiTabella
            ' copies rows in the same order.
            selectedP2 = dgvRicette.SelectedRows(0).Index  ' riga selezionata P2
        End If
    End Sub

    Private Sub cuHome_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' VisibleChanged fires both when the control is shown and when it is hidden, and the grid
        ' takes focus either way.
        dgvRicette.Focus()
    End Sub
End Class
