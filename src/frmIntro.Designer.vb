<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntro
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata tramite Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblOperatore = New System.Windows.Forms.Label()
        Me.txtOperatore = New System.Windows.Forms.TextBox()
        Me.btnConferma = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblOperatore
        '
        Me.lblOperatore.AutoSize = True
        Me.lblOperatore.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperatore.Location = New System.Drawing.Point(20, 20)
        Me.lblOperatore.Name = "lblOperatore"
        Me.lblOperatore.Size = New System.Drawing.Size(170, 23)
        Me.lblOperatore.TabIndex = 0
        Me.lblOperatore.Text = "Codice Operatore :"
        '
        'txtOperatore
        '
        Me.txtOperatore.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOperatore.Location = New System.Drawing.Point(24, 52)
        Me.txtOperatore.Name = "txtOperatore"
        Me.txtOperatore.Size = New System.Drawing.Size(240, 30)
        Me.txtOperatore.TabIndex = 1
        '
        'btnConferma
        '
        Me.btnConferma.Location = New System.Drawing.Point(280, 52)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(90, 30)
        Me.btnConferma.TabIndex = 2
        Me.btnConferma.Text = "Conferma"
        Me.btnConferma.UseVisualStyleBackColor = True
        '
        'frmIntro
        '
        Me.AcceptButton = Me.btnConferma
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 106)
        Me.Controls.Add(Me.btnConferma)
        Me.Controls.Add(Me.txtOperatore)
        Me.Controls.Add(Me.lblOperatore)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIntro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pressurizzazione - Operatore"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblOperatore As System.Windows.Forms.Label
    Friend WithEvents txtOperatore As System.Windows.Forms.TextBox
    Friend WithEvents btnConferma As System.Windows.Forms.Button
End Class
