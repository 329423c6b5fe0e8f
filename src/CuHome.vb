''' <summary>
''' Home panel that lists the recipes and starts an extraction or a test run on pump 1. On load it
''' copies the first three columns of frmHome.CuRicette1's recipe grid into dgvRicette. The selected
''' row index is kept in the shared selectedP1. Dati_Estrazione and Dati_Collaudo use that same
''' index to read the recipe grid and fill the matching panels on frmHome. They also fill shared
''' step arrays with four-digit text. Both buttons require the shared onLine flag and a
''' six-character tag before calling into frmHome.
''' </summary>
Public Class cuHome

    ''' <summary>
    ''' Runs only when the shared onLine flag is set. The tag text must be exactly six characters,
    ''' which also rules out empty text, and it is stored in the shared cartellinoP1 before
    ''' frmHome.Estrazione is called.
    ''' </summary>
    Private Sub btnEstrazione_Click(sender As Object, e As EventArgs) Handles btnEstrazione.Click
        If onLine Then
            If txtCartellino.Text <> "" And Len(txtCartellino.Text) = 6 Then
                cartellinoP1 = txtCartellino.Text
                frmHome.Estrazione()
            Else
                MsgBox("Inserire Catellino Pompa 1", MsgBoxStyle.Exclamation)
            End If
        Else
            ' In off-line mode nothing starts; only this notice is shown.
            MsgBox("Modalità Off-Line, solo Gestione Ricette" & vbNewLine &
                    "e Visualizzazione Grafici.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same on-line and six-character checks as the extraction button, then calls
    ''' frmHome.Collaudo.
    ''' </summary>
    Private Sub btnCollaudo_Click(sender As Object, e As EventArgs) Handles btnCollaudo.Click
        If onLine Then
            If txtCartellino.Text <> "" And Len(txtCartellino.Text) = 6 Then
                frmHome.Collaudo()
            Else
                MsgBox("Inserire Catellino Pompa 1", MsgBoxStyle.Exclamation)
            End If
        Else
            MsgBox("Modalità Off-Line, solo Gestione Ricette" & vbNewLine &
                    "e Visualizzazione Grafici.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Loading fills the list from the recipe grid, so that grid must already hold its rows when
    ''' this control loads.
    ''' </summary>
    Private Sub cuHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DatiTabella()
    End Sub

    Sub DatiTabella()
        Dim Rig As Integer
        Rig = frmHome.CuRicette1.TubiDataGridView.RowCount
        dgvRicette.RowCount = Rig
        Try
            For I = 0 To Rig - 1
                dgvRicette.Item(0, I).Value = frmHome.CuRicette1.TubiDataGridView.Item(0, I).Value
                dgvRicette.Item(1, I).Value = frmHome.CuRicette1.TubiDataGridView.Item(1, I).Value
                dgvRicette.Item(2, I).Value = frmHome.CuRicette1.TubiDataGridView.Item(2, I).Value
            Next
        Catch ex As Exception
            MsgBox("Error 45", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the recipe row at index selectedP1 into the extraction panel's text boxes and into
    ''' shared values. Empty (DBNull) cells become empty text, except where a fixed default is
    ''' written: TextBox1 and TextBox2 get 0 and CoefficienteP1 gets 1. Some columns feed two
    ''' targets: column 3 fills txtPressione and txtPress, and column 5 fills txtPercento and
    ''' txtP_Iniziale.
    ''' </summary>
    Sub Dati_Estrazione()
        Dim Passo, Colonna As Integer
        Dim ValoreDaConvertire As Double

        If frmHome.CuRicette1.TubiDataGridView.Item(1, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.txtTipo.Text = frmHome.CuRicette1.TubiDataGridView.Item(1, selectedP1).Value
        Else : frmHome.CuEstrazione1.txtTipo.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(2, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.txtDiametro.Text = frmHome.CuRicette1.TubiDataGridView.Item(2, selectedP1).Value
        Else : frmHome.CuEstrazione1.txtDiametro.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(3, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.txtPressione.Text = frmHome.CuRicette1.TubiDataGridView.Item(3, selectedP1).Value
        Else : frmHome.CuEstrazione1.txtPressione.Text = ""
        End If

        ' Column 4 goes to both txtTemp and TextBox1; when the cell is empty, txtTemp is cleared
        ' but TextBox1 shows 0.
        If frmHome.CuRicette1.TubiDataGridView.Item(4, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.txtTemp.Text = frmHome.CuRicette1.TubiDataGridView.Item(4, selectedP1).Value
            frmHome.CuEstrazione1.TextBox1.Text = frmHome.CuRicette1.TubiDataGridView.Item(4, selectedP1).Value
        Else
            frmHome.CuEstrazione1.txtTemp.Text = ""
            frmHome.CuEstrazione1.TextBox1.Text = 0
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(5, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.txtPercento.Text = frmHome.CuRicette1.TubiDataGridView.Item(5, selectedP1).Value
        Else : frmHome.CuEstrazione1.txtPercento.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(3, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.txtPress.Text = frmHome.CuRicette1.TubiDataGridView.Item(3, selectedP1).Value
        Else : frmHome.CuEstrazione1.txtPress.Text = ""
        End If

        ' Column 6 is shown in txtDif_Minima and also kept in maxPressEstrazP1, which falls back
        ' to 0 when the cell is empty.
        If frmHome.CuRicette1.TubiDataGridView.Item(6, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.txtDif_Minima.Text = frmHome.CuRicette1.TubiDataGridView.Item(6, selectedP1).Value
            maxPressEstrazP1 = frmHome.CuRicette1.TubiDataGridView.Item(6, selectedP1).Value
        Else : frmHome.CuEstrazione1.txtDif_Minima.Text = ""
            maxPressEstrazP1 = 0
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(7, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.txtDif_Massima.Text = frmHome.CuRicette1.TubiDataGridView.Item(7, selectedP1).Value
        Else : frmHome.CuEstrazione1.txtDif_Massima.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(5, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.txtP_Iniziale.Text = frmHome.CuRicette1.TubiDataGridView.Item(5, selectedP1).Value
        Else : frmHome.CuEstrazione1.txtP_Iniziale.Text = ""
        End If

        ' Column 44 sets the shared CoefficienteP1 here and in the test load; 1 is the fallback
        ' for an empty cell.
        If frmHome.CuRicette1.TubiDataGridView.Item(44, selectedP1).Value IsNot DBNull.Value Then
            CoefficienteP1 = frmHome.CuRicette1.TubiDataGridView.Item(44, selectedP1).Value
        Else : CoefficienteP1 = 1
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(42, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuEstrazione1.TextBox2.Text = frmHome.CuRicette1.TubiDataGridView.Item(42, selectedP1).Value
        Else
            frmHome.CuEstrazione1.TextBox2.Text = 0
        End If

        ' Pressure steps come from the even columns 30 to 38 into pEstrazioneP1(1) to (5); step n
        ' reads column 28 + 2n. The "0000" pattern pads to four digits and rounds off the
        ' fraction, so 12.6 becomes "0013", while values of 10000 or more keep all their digits.
        ' The invariant culture keeps the output the same under any regional settings.
        Passo = 1
        For Colonna = 30 To 38 Step 2
            If frmHome.CuRicette1.TubiDataGridView.Item(Colonna, selectedP1).Value IsNot DBNull.Value Then
                ValoreDaConvertire = frmHome.CuRicette1.TubiDataGridView.Item(Colonna, selectedP1).Value
                pEstrazioneP1(Passo) = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", ValoreDaConvertire)
            Else : pEstrazioneP1(Passo) = "0000"
            End If
            Passo = Passo + 1
        Next

        Passo = 1
        ' The temperature is stored times ten as text. For example, 25.5 becomes "0255". An empty
        ' cell becomes "0000".
        For Colonna = 31 To 39 Step 2

            ' Each temperature step n reads odd column 29 + 2n, the column right after its
            ' pressure, into tEstrazioneP1(n).
            If frmHome.CuRicette1.TubiDataGridView.Item(Colonna, selectedP1).Value IsNot DBNull.Value Then
                ValoreDaConvertire = frmHome.CuRicette1.TubiDataGridView.Item(Colonna, selectedP1).Value * 10
                tEstrazioneP1(Passo) = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", ValoreDaConvertire)
            Else : tEstrazioneP1(Passo) = "0000"
            End If
            Passo = Passo + 1
        Next
    End Sub

    ''' <summary>
    ''' Loads the same selected recipe row into the test panel. Column 8 is shown as the pressure
    ''' and column 9 as the temperature, and they are also the first pair of the step tables below.
    ''' Column 28 goes to txtDif_Massima and column 29 to txtDif_Minima. Empty cells give empty
    ''' text, except that TextBox1 (column 40) and TextBox2 (column 41) get 0 and CoefficienteP1
    ''' gets 1.
    ''' </summary>
    Sub Dati_Collaudo()
        Dim Passo, Colonna As Integer
        Dim ValoreDaConvertire As Double
        If frmHome.CuRicette1.TubiDataGridView.Item(1, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuCollaudo1.txtTipo.Text = frmHome.CuRicette1.TubiDataGridView.Item(1, selectedP1).Value
        Else : frmHome.CuCollaudo1.txtTipo.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(2, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuCollaudo1.txtDiametro.Text = frmHome.CuRicette1.TubiDataGridView.Item(2, selectedP1).Value
        Else
            frmHome.CuCollaudo1.txtDiametro.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(8, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuCollaudo1.txtPressione.Text = frmHome.CuRicette1.TubiDataGridView.Item(8, selectedP1).Value
        Else
            frmHome.CuCollaudo1.txtPressione.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(9, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuCollaudo1.txtTemp.Text = frmHome.CuRicette1.TubiDataGridView.Item(9, selectedP1).Value
        Else
            frmHome.CuCollaudo1.txtTemp.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(5, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuCollaudo1.txtPercento.Text = frmHome.CuRicette1.TubiDataGridView.Item(5, selectedP1).Value
        Else
            frmHome.CuCollaudo1.txtPercento.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(28, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuCollaudo1.txtDif_Massima.Text = frmHome.CuRicette1.TubiDataGridView.Item(28, selectedP1).Value
        Else
            frmHome.CuCollaudo1.txtDif_Massima.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(29, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuCollaudo1.txtDif_Minima.Text = frmHome.CuRicette1.TubiDataGridView.Item(29, selectedP1).Value
        Else
            frmHome.CuCollaudo1.txtDif_Minima.Text = ""
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(44, selectedP1).Value IsNot DBNull.Value Then
            CoefficienteP1 = frmHome.CuRicette1.TubiDataGridView.Item(44, selectedP1).Value
        Else
            CoefficienteP1 = 1
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(40, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuCollaudo1.TextBox1.Text = frmHome.CuRicette1.TubiDataGridView.Item(40, selectedP1).Value
        Else
            frmHome.CuCollaudo1.TextBox1.Text = 0
        End If

        If frmHome.CuRicette1.TubiDataGridView.Item(41, selectedP1).Value IsNot DBNull.Value Then
            frmHome.CuCollaudo1.TextBox2.Text = frmHome.CuRicette1.TubiDataGridView.Item(41, selectedP1).Value
        Else
            frmHome.CuCollaudo1.TextBox2.Text = 0
        End If

        ' Ten pressure steps: the even columns 8 to 26 fill pCollaudoP1(1) to (10), with step n
        ' reading column 6 + 2n. They use the same four-digit format as the extraction steps and
        ' "0000" for an empty cell.
        Passo = 1
        For Colonna = 8 To 26 Step 2
            If frmHome.CuRicette1.TubiDataGridView.Item(Colonna, selectedP1).Value IsNot DBNull.Value Then
                ValoreDaConvertire = frmHome.CuRicette1.TubiDataGridView.Item(Colonna, selectedP1).Value
                pCollaudoP1(Passo) = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", ValoreDaConvertire)
            Else : pCollaudoP1(Passo) = "0000"
            End If
            Passo = Passo + 1
        Next

        ' Ten temperature steps come from the odd columns 9 to 27 into tCollaudoP1(1) to (10).
        ' Each is scaled by ten before formatting, so 80 becomes "0800" and 3.14 becomes 31.4,
        ' which rounds to "0031".
        Passo = 1
        For Colonna = 9 To 27 Step 2
            If frmHome.CuRicette1.TubiDataGridView.Item(Colonna, selectedP1).Value IsNot DBNull.Value Then
                ValoreDaConvertire = frmHome.CuRicette1.TubiDataGridView.Item(Colonna, selectedP1).Value * 10
                tCollaudoP1(Passo) = String.Format(System.Globalization.CultureInfo.InvariantCulture, "{0:0000}", ValoreDaConvertire)
            Else : tCollaudoP1(Passo) = "0000"
            End If
            Passo = Passo + 1
        Next
    End Sub

    ''' <summary>
    ''' Stores the index of the first selected row as selectedP1, which both load methods use as the
    ''' row in the recipe grid. With no row selected, the previous value stays.
    ''' </summary>
    Private Sub dgvRicette_SelectionChanged(sender As Object, e As EventArgs) Handles dgvRicette.SelectionChanged
        If dgvRicette.SelectedRows.Count > 0 Then selectedP1 = dgvRicette.SelectedRows.Item(0).Index
    End Sub

    Private Sub cuHome_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        dgvRicette.Focus() 'sposta il focus se no il Dobuleclick sul textBox non funziona
    End Sub

    Private Sub txtCartellino_DoubleClick(sender As Object, e As EventArgs) Handles txtCartellino.DoubleClick
    End Sub
End Class
