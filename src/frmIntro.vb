''' <summary>
''' Chiede il codice operatore, poi apre frmHome. tlsOperatore la mostra di nuovo per cambiare operatore.
''' </summary>
Public Class frmIntro
    Private Sub btnConferma_Click(sender As Object, e As EventArgs) Handles btnConferma.Click
        If txtOperatore.Text = "" Then
            MsgBox("Inserire Codice Operatore", MsgBoxStyle.Exclamation)
        Else
            GlobalVar.cidOperatore = txtOperatore.Text
            txtOperatore.Text = ""
            frmHome.Show()
            Me.Owner = frmHome
            Me.Hide()
        End If
    End Sub

    Private Sub frmIntro_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        txtOperatore.Focus()
    End Sub
End Class
