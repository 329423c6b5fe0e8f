<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHome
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHome))
        Me.tlsMenu = New System.Windows.Forms.ToolStrip()
        Me.tlsHome = New System.Windows.Forms.ToolStripButton()
        Me.tlsOperatore = New System.Windows.Forms.ToolStripButton()
        Me.tsbTrend = New System.Windows.Forms.ToolStripButton()
        Me.tlsRicette = New System.Windows.Forms.ToolStripButton()
        Me.tsbExit = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.comPLC = New System.IO.Ports.SerialPort(Me.components)
        Me.pgbPLC = New System.Windows.Forms.ProgressBar()
        Me.lblOperatore = New System.Windows.Forms.Label()
        Me.timeOutPLC = New System.Windows.Forms.Timer(Me.components)
        Me.lblPassWord = New System.Windows.Forms.Label()
        Me.txtPassWord = New System.Windows.Forms.TextBox()
        Me.CuEstrazione1 = New Pressurizzazione.cuEstrazione()
        Me.CuCollaudo1 = New Pressurizzazione.cuCollaudo()
        Me.CuHome1 = New Pressurizzazione.cuHome()
        Me.CuRicette1 = New Pressurizzazione.cuRicette()
        Me.CuChart1 = New Pressurizzazione.cuChart()
        Me.CuHome2 = New Pressurizzazione.cuHome2()
        Me.CuCollaudo2 = New Pressurizzazione.cuCollaudo2()
        Me.CuEstrazione2 = New Pressurizzazione.cuEstrazione2()
        Me.lblBuffer = New System.Windows.Forms.Label()
        Me.tlsMenu.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlsMenu
        '
        Me.tlsMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tlsMenu.ImageScalingSize = New System.Drawing.Size(44, 44)
        Me.tlsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlsHome, Me.tlsOperatore, Me.tsbTrend, Me.tlsRicette, Me.tsbExit})
        Me.tlsMenu.Location = New System.Drawing.Point(0, 0)
        Me.tlsMenu.Name = "tlsMenu"
        Me.tlsMenu.Size = New System.Drawing.Size(1904, 51)
        Me.tlsMenu.TabIndex = 0
        Me.tlsMenu.Text = "ToolStrip1"
        '
        'tlsHome
        '
        Me.tlsHome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsHome.Image = My.Resources.Resources.Home
        Me.tlsHome.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsHome.Name = "tlsHome"
        Me.tlsHome.Size = New System.Drawing.Size(48, 48)
        Me.tlsHome.Text = "ToolStripButton1"
        '
        'tlsOperatore
        '
        Me.tlsOperatore.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsOperatore.Image = My.Resources.Resources.User
        Me.tlsOperatore.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsOperatore.Name = "tlsOperatore"
        Me.tlsOperatore.Size = New System.Drawing.Size(48, 48)
        Me.tlsOperatore.Text = "tlsOperatore"
        '
        'tsbTrend
        '
        Me.tsbTrend.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTrend.Image = My.Resources.Resources.line_chart__1_
        Me.tsbTrend.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTrend.Name = "tsbTrend"
        Me.tsbTrend.Size = New System.Drawing.Size(48, 48)
        Me.tsbTrend.Text = "ToolStripButton1"
        '
        'tlsRicette
        '
        Me.tlsRicette.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsRicette.Image = My.Resources.Resources.Edit
        Me.tlsRicette.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsRicette.Name = "tlsRicette"
        Me.tlsRicette.Size = New System.Drawing.Size(48, 48)
        Me.tlsRicette.Text = "tlsRicette"
        '
        'tsbExit
        '
        Me.tsbExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbExit.Image = My.Resources.Resources.gnome_application_exit
        Me.tsbExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbExit.Name = "tsbExit"
        Me.tsbExit.Size = New System.Drawing.Size(48, 48)
        Me.tsbExit.Text = "ToolStripButton1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Logo_Inclinato
        Me.PictureBox1.Location = New System.Drawing.Point(0, 42)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1915, 1037)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'pgbPLC
        '
        Me.pgbPLC.Location = New System.Drawing.Point(1782, 12)
        Me.pgbPLC.Maximum = 9
        Me.pgbPLC.Name = "pgbPLC"
        Me.pgbPLC.Size = New System.Drawing.Size(58, 18)
        Me.pgbPLC.TabIndex = 6
        '
        'lblOperatore
        '
        Me.lblOperatore.AutoSize = True
        Me.lblOperatore.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperatore.Location = New System.Drawing.Point(1544, 12)
        Me.lblOperatore.Name = "lblOperatore"
        Me.lblOperatore.Size = New System.Drawing.Size(114, 23)
        Me.lblOperatore.TabIndex = 7
        Me.lblOperatore.Text = "Operatore : "
        '
        'timeOutPLC
        '
        '
        'lblPassWord
        '
        Me.lblPassWord.Location = New System.Drawing.Point(206, 2)
        Me.lblPassWord.Name = "lblPassWord"
        Me.lblPassWord.Size = New System.Drawing.Size(70, 14)
        Me.lblPassWord.TabIndex = 8
        Me.lblPassWord.Text = "PassWord"
        Me.lblPassWord.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPassWord.Visible = False
        '
        'txtPassWord
        '
        Me.txtPassWord.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassWord.Location = New System.Drawing.Point(206, 18)
        Me.txtPassWord.Name = "txtPassWord"
        Me.txtPassWord.PasswordChar = Global.Microsoft.VisualBasic.ChrW(176)
        Me.txtPassWord.Size = New System.Drawing.Size(70, 30)
        Me.txtPassWord.TabIndex = 9
        Me.txtPassWord.Visible = False
        '
        'CuEstrazione1
        '
        Me.CuEstrazione1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CuEstrazione1.Location = New System.Drawing.Point(16, 57)
        Me.CuEstrazione1.Margin = New System.Windows.Forms.Padding(2)
        Me.CuEstrazione1.Name = "CuEstrazione1"
        Me.CuEstrazione1.Size = New System.Drawing.Size(920, 920)
        Me.CuEstrazione1.TabIndex = 4
        Me.CuEstrazione1.Visible = False
        '
        'CuCollaudo1
        '
        Me.CuCollaudo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CuCollaudo1.Location = New System.Drawing.Point(17, 57)
        Me.CuCollaudo1.Name = "CuCollaudo1"
        Me.CuCollaudo1.Size = New System.Drawing.Size(920, 920)
        Me.CuCollaudo1.TabIndex = 3
        Me.CuCollaudo1.Visible = False
        '
        'CuHome1
        '
        Me.CuHome1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CuHome1.Location = New System.Drawing.Point(17, 58)
        Me.CuHome1.Margin = New System.Windows.Forms.Padding(2)
        Me.CuHome1.Name = "CuHome1"
        Me.CuHome1.Size = New System.Drawing.Size(920, 820)
        Me.CuHome1.TabIndex = 2
        Me.CuHome1.Visible = False
        '
        'CuRicette1
        '
        Me.CuRicette1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CuRicette1.Location = New System.Drawing.Point(346, 107)
        Me.CuRicette1.Name = "CuRicette1"
        Me.CuRicette1.Size = New System.Drawing.Size(1200, 754)
        Me.CuRicette1.TabIndex = 5
        '
        'CuChart1
        '
        Me.CuChart1.ForeColor = System.Drawing.Color.Green
        Me.CuChart1.Location = New System.Drawing.Point(17, 58)
        Me.CuChart1.Name = "CuChart1"
        Me.CuChart1.Size = New System.Drawing.Size(990, 665)
        Me.CuChart1.TabIndex = 10
        Me.CuChart1.Visible = False
        '
        'CuHome2
        '
        Me.CuHome2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CuHome2.Location = New System.Drawing.Point(955, 58)
        Me.CuHome2.Margin = New System.Windows.Forms.Padding(2)
        Me.CuHome2.Name = "CuHome2"
        Me.CuHome2.Size = New System.Drawing.Size(920, 820)
        Me.CuHome2.TabIndex = 11
        Me.CuHome2.Visible = False
        '
        'CuCollaudo2
        '
        Me.CuCollaudo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CuCollaudo2.Location = New System.Drawing.Point(955, 58)
        Me.CuCollaudo2.Name = "CuCollaudo2"
        Me.CuCollaudo2.Size = New System.Drawing.Size(920, 920)
        Me.CuCollaudo2.TabIndex = 12
        Me.CuCollaudo2.Visible = False
        '
        'CuEstrazione2
        '
        Me.CuEstrazione2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CuEstrazione2.Location = New System.Drawing.Point(955, 58)
        Me.CuEstrazione2.Margin = New System.Windows.Forms.Padding(2)
        Me.CuEstrazione2.Name = "CuEstrazione2"
        Me.CuEstrazione2.Size = New System.Drawing.Size(920, 920)
        Me.CuEstrazione2.TabIndex = 13
        Me.CuEstrazione2.Visible = False
        '
        'lblBuffer
        '
        Me.lblBuffer.AutoSize = True
        Me.lblBuffer.Location = New System.Drawing.Point(1785, 33)
        Me.lblBuffer.Name = "lblBuffer"
        Me.lblBuffer.Size = New System.Drawing.Size(13, 13)
        Me.lblBuffer.TabIndex = 14
        Me.lblBuffer.Text = "0"
        '
        'frmHome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1904, 1046)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblBuffer)
        Me.Controls.Add(Me.CuRicette1)
        Me.Controls.Add(Me.CuHome2)
        Me.Controls.Add(Me.CuHome1)
        Me.Controls.Add(Me.txtPassWord)
        Me.Controls.Add(Me.lblPassWord)
        Me.Controls.Add(Me.lblOperatore)
        Me.Controls.Add(Me.pgbPLC)
        Me.Controls.Add(Me.tlsMenu)
        Me.Controls.Add(Me.CuEstrazione1)
        Me.Controls.Add(Me.CuCollaudo1)
        Me.Controls.Add(Me.CuChart1)
        Me.Controls.Add(Me.CuEstrazione2)
        Me.Controls.Add(Me.CuCollaudo2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHome"
        Me.Text = "Pressurizzazione"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tlsMenu.ResumeLayout(False)
        Me.tlsMenu.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlsMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CuHome1 As Pressurizzazione.cuHome
    Friend WithEvents CuCollaudo1 As Pressurizzazione.cuCollaudo
    Friend WithEvents CuEstrazione1 As Pressurizzazione.cuEstrazione
    Friend WithEvents CuRicette1 As Pressurizzazione.cuRicette
    Friend WithEvents tlsHome As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsOperatore As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsRicette As System.Windows.Forms.ToolStripButton
    Friend WithEvents comPLC As System.IO.Ports.SerialPort
    Friend WithEvents pgbPLC As System.Windows.Forms.ProgressBar
    Friend WithEvents lblOperatore As System.Windows.Forms.Label
    Friend WithEvents timeOutPLC As System.Windows.Forms.Timer
    Friend WithEvents lblPassWord As System.Windows.Forms.Label
    Friend WithEvents txtPassWord As System.Windows.Forms.TextBox
    Friend WithEvents CuChart1 As Pressurizzazione.cuChart
    Friend WithEvents tsbExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTrend As System.Windows.Forms.ToolStripButton
    Friend WithEvents CuHome2 As Pressurizzazione.cuHome2
    Friend WithEvents CuCollaudo2 As Pressurizzazione.cuCollaudo2
    Friend WithEvents CuEstrazione2 As Pressurizzazione.cuEstrazione2
    Friend WithEvents lblBuffer As System.Windows.Forms.Label

End Class
