<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cuCollaudo
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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
        Me.components = New System.ComponentModel.Container()
        Me.lblLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTipo = New System.Windows.Forms.TextBox()
        Me.txtDiametro = New System.Windows.Forms.TextBox()
        Me.txtPressione = New System.Windows.Forms.TextBox()
        Me.txtTemp = New System.Windows.Forms.TextBox()
        Me.txtPercento = New System.Windows.Forms.TextBox()
        Me.txtDif_Massima = New System.Windows.Forms.TextBox()
        Me.txtDif_Minima = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtTempCollaudo = New System.Windows.Forms.TextBox()
        Me.txtCartellino = New System.Windows.Forms.TextBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblPressione = New System.Windows.Forms.Label()
        Me.lblStato = New System.Windows.Forms.Label()
        Me.tmrDataRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lblLabel
        '
        Me.lblLabel.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel.Location = New System.Drawing.Point(20, 15)
        Me.lblLabel.Size = New System.Drawing.Size(600, 40)
        Me.lblLabel.Text = "Collaudo Pompa 1"
        Me.lblLabel.Name = "lblLabel"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(20, 83)
        Me.Label1.Size = New System.Drawing.Size(260, 30)
        Me.Label1.Text = "Tipo :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Name = "Label1"
        '
        'txtTipo
        '
        Me.txtTipo.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipo.Location = New System.Drawing.Point(290, 80)
        Me.txtTipo.Size = New System.Drawing.Size(250, 30)
        Me.txtTipo.ReadOnly = True
        Me.txtTipo.TabIndex = 0
        Me.txtTipo.Name = "txtTipo"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 133)
        Me.Label2.Size = New System.Drawing.Size(260, 30)
        Me.Label2.Text = "Diametro :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Name = "Label2"
        '
        'txtDiametro
        '
        Me.txtDiametro.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiametro.Location = New System.Drawing.Point(290, 130)
        Me.txtDiametro.Size = New System.Drawing.Size(250, 30)
        Me.txtDiametro.ReadOnly = True
        Me.txtDiametro.TabIndex = 1
        Me.txtDiametro.Name = "txtDiametro"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 183)
        Me.Label3.Size = New System.Drawing.Size(260, 30)
        Me.Label3.Text = "Pressione :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Name = "Label3"
        '
        'txtPressione
        '
        Me.txtPressione.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPressione.Location = New System.Drawing.Point(290, 180)
        Me.txtPressione.Size = New System.Drawing.Size(250, 30)
        Me.txtPressione.ReadOnly = True
        Me.txtPressione.TabIndex = 2
        Me.txtPressione.Name = "txtPressione"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 233)
        Me.Label4.Size = New System.Drawing.Size(260, 30)
        Me.Label4.Text = "Tempo :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Name = "Label4"
        '
        'txtTemp
        '
        Me.txtTemp.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemp.Location = New System.Drawing.Point(290, 230)
        Me.txtTemp.Size = New System.Drawing.Size(250, 30)
        Me.txtTemp.ReadOnly = True
        Me.txtTemp.TabIndex = 3
        Me.txtTemp.Name = "txtTemp"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 283)
        Me.Label5.Size = New System.Drawing.Size(260, 30)
        Me.Label5.Text = "% :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Name = "Label5"
        '
        'txtPercento
        '
        Me.txtPercento.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPercento.Location = New System.Drawing.Point(290, 280)
        Me.txtPercento.Size = New System.Drawing.Size(250, 30)
        Me.txtPercento.ReadOnly = True
        Me.txtPercento.TabIndex = 4
        Me.txtPercento.Name = "txtPercento"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 333)
        Me.Label6.Size = New System.Drawing.Size(260, 30)
        Me.Label6.Text = "Tolleranza + :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Name = "Label6"
        '
        'txtDif_Massima
        '
        Me.txtDif_Massima.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDif_Massima.Location = New System.Drawing.Point(290, 330)
        Me.txtDif_Massima.Size = New System.Drawing.Size(250, 30)
        Me.txtDif_Massima.ReadOnly = True
        Me.txtDif_Massima.TabIndex = 5
        Me.txtDif_Massima.Name = "txtDif_Massima"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 383)
        Me.Label7.Size = New System.Drawing.Size(260, 30)
        Me.Label7.Text = "Tolleranza - :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Name = "Label7"
        '
        'txtDif_Minima
        '
        Me.txtDif_Minima.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDif_Minima.Location = New System.Drawing.Point(290, 380)
        Me.txtDif_Minima.Size = New System.Drawing.Size(250, 30)
        Me.txtDif_Minima.ReadOnly = True
        Me.txtDif_Minima.TabIndex = 6
        Me.txtDif_Minima.Name = "txtDif_Minima"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 433)
        Me.Label8.Size = New System.Drawing.Size(260, 30)
        Me.Label8.Text = "Delta Po :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Name = "Label8"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(290, 430)
        Me.TextBox1.Size = New System.Drawing.Size(250, 30)
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Name = "TextBox1"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(20, 483)
        Me.Label9.Size = New System.Drawing.Size(260, 30)
        Me.Label9.Text = "Delta P1 :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Name = "Label9"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(290, 480)
        Me.TextBox2.Size = New System.Drawing.Size(250, 30)
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Name = "TextBox2"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(20, 533)
        Me.Label10.Size = New System.Drawing.Size(260, 30)
        Me.Label10.Text = "Tempo Stabilizzazione :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Name = "Label10"
        '
        'txtTempCollaudo
        '
        Me.txtTempCollaudo.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTempCollaudo.Location = New System.Drawing.Point(290, 530)
        Me.txtTempCollaudo.Size = New System.Drawing.Size(250, 30)
        Me.txtTempCollaudo.Text = "0"
        Me.txtTempCollaudo.TabIndex = 9
        Me.txtTempCollaudo.Name = "txtTempCollaudo"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(20, 583)
        Me.Label11.Size = New System.Drawing.Size(260, 30)
        Me.Label11.Text = "Cartellino :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Name = "Label11"
        '
        'txtCartellino
        '
        Me.txtCartellino.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCartellino.Location = New System.Drawing.Point(290, 580)
        Me.txtCartellino.Size = New System.Drawing.Size(250, 30)
        Me.txtCartellino.MaxLength = 6
        Me.txtCartellino.TabIndex = 10
        Me.txtCartellino.Name = "txtCartellino"
        '
        'btnStart
        '
        Me.btnStart.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.Location = New System.Drawing.Point(20, 650)
        Me.btnStart.Size = New System.Drawing.Size(130, 60)
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        Me.btnStart.Name = "btnStart"
        '
        'btnStop
        '
        Me.btnStop.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop.Location = New System.Drawing.Point(170, 650)
        Me.btnStop.Size = New System.Drawing.Size(130, 60)
        Me.btnStop.Text = "Stop"
        Me.btnStop.UseVisualStyleBackColor = True
        Me.btnStop.Name = "btnStop"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(320, 650)
        Me.btnExit.Size = New System.Drawing.Size(130, 60)
        Me.btnExit.Text = "Home"
        Me.btnExit.UseVisualStyleBackColor = True
        Me.btnExit.Name = "btnExit"
        '
        'lblPressione
        '
        Me.lblPressione.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressione.Location = New System.Drawing.Point(580, 80)
        Me.lblPressione.Size = New System.Drawing.Size(300, 40)
        Me.lblPressione.Text = "0"
        Me.lblPressione.Name = "lblPressione"
        '
        'lblStato
        '
        Me.lblStato.Font = New System.Drawing.Font("Arial Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStato.ForeColor = System.Drawing.Color.Yellow
        Me.lblStato.Location = New System.Drawing.Point(580, 140)
        Me.lblStato.Size = New System.Drawing.Size(300, 40)
        Me.lblStato.Text = "STOP"
        Me.lblStato.Name = "lblStato"
        '
        'tmrDataRefresh
        '
        Me.tmrDataRefresh.Interval = 300
        '
        'cuCollaudo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblStato)
        Me.Controls.Add(Me.lblPressione)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.txtCartellino)
        Me.Controls.Add(Me.txtTempCollaudo)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.txtDif_Minima)
        Me.Controls.Add(Me.txtDif_Massima)
        Me.Controls.Add(Me.txtPercento)
        Me.Controls.Add(Me.txtTemp)
        Me.Controls.Add(Me.txtPressione)
        Me.Controls.Add(Me.txtDiametro)
        Me.Controls.Add(Me.txtTipo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblLabel)
        Me.Name = "cuCollaudo"
        Me.Size = New System.Drawing.Size(920, 920)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTipo As System.Windows.Forms.TextBox
    Friend WithEvents txtDiametro As System.Windows.Forms.TextBox
    Friend WithEvents txtPressione As System.Windows.Forms.TextBox
    Friend WithEvents txtTemp As System.Windows.Forms.TextBox
    Friend WithEvents txtPercento As System.Windows.Forms.TextBox
    Friend WithEvents txtDif_Massima As System.Windows.Forms.TextBox
    Friend WithEvents txtDif_Minima As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTempCollaudo As System.Windows.Forms.TextBox
    Friend WithEvents txtCartellino As System.Windows.Forms.TextBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblPressione As System.Windows.Forms.Label
    Friend WithEvents lblStato As System.Windows.Forms.Label
    Friend WithEvents tmrDataRefresh As System.Windows.Forms.Timer
End Class
