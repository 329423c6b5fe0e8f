<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cuEstrazione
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
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.lblLabel = New System.Windows.Forms.Label()
        Me.gbxDati = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.txtPercento = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTemp = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPressione = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDiametro = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTipo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtTbassaPres = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnMeno = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnPiu = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtP_Iniziale = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDif_Massima = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDif_Minima = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPress = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnModif = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblStato = New System.Windows.Forms.Label()
        Me.lblPressione = New System.Windows.Forms.Label()
        Me.lblPortata = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tmrDataRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.btnStart = New System.Windows.Forms.Button()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.tmrProva = New System.Windows.Forms.Timer(Me.components)
        Me.gbxMisure = New System.Windows.Forms.GroupBox()
        Me.lblLunghezza = New System.Windows.Forms.Label()
        Me.txtFinePezzatura = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtInizioPezzatura = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pnlModifica = New System.Windows.Forms.Panel()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtPassModifiche = New System.Windows.Forms.TextBox()
        Me.btnMenoLitri = New System.Windows.Forms.Button()
        Me.btnPiuLitri = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.gbxDati.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxMisure.SuspendLayout()
        Me.pnlModifica.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblLabel
        '
        Me.lblLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLabel.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel.Location = New System.Drawing.Point(-12, 0)
        Me.lblLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.Size = New System.Drawing.Size(945, 34)
        Me.lblLabel.TabIndex = 0
        Me.lblLabel.Text = "Estrazione Pompa 1"
        Me.lblLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gbxDati
        '
        Me.gbxDati.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gbxDati.Controls.Add(Me.TextBox2)
        Me.gbxDati.Controls.Add(Me.TextBox1)
        Me.gbxDati.Controls.Add(Me.txtPercento)
        Me.gbxDati.Controls.Add(Me.Label5)
        Me.gbxDati.Controls.Add(Me.txtTemp)
        Me.gbxDati.Controls.Add(Me.Label4)
        Me.gbxDati.Controls.Add(Me.txtPressione)
        Me.gbxDati.Controls.Add(Me.Label3)
        Me.gbxDati.Controls.Add(Me.txtDiametro)
        Me.gbxDati.Controls.Add(Me.Label2)
        Me.gbxDati.Controls.Add(Me.txtTipo)
        Me.gbxDati.Controls.Add(Me.Label1)
        Me.gbxDati.Location = New System.Drawing.Point(70, 47)
        Me.gbxDati.Name = "gbxDati"
        Me.gbxDati.Size = New System.Drawing.Size(778, 98)
        Me.gbxDati.TabIndex = 1
        Me.gbxDati.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(670, 46)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(82, 34)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox1.Visible = False
        '
        'txtPercento
        '
        Me.txtPercento.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPercento.Location = New System.Drawing.Point(671, 46)
        Me.txtPercento.Name = "txtPercento"
        Me.txtPercento.ReadOnly = True
        Me.txtPercento.Size = New System.Drawing.Size(82, 34)
        Me.txtPercento.TabIndex = 9
        Me.txtPercento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(671, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 22)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "P. Iniziale"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTemp
        '
        Me.txtTemp.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemp.Location = New System.Drawing.Point(583, 46)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.ReadOnly = True
        Me.txtTemp.Size = New System.Drawing.Size(82, 34)
        Me.txtTemp.TabIndex = 7
        Me.txtTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(583, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 22)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Tempo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPressione
        '
        Me.txtPressione.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPressione.Location = New System.Drawing.Point(495, 46)
        Me.txtPressione.Name = "txtPressione"
        Me.txtPressione.ReadOnly = True
        Me.txtPressione.Size = New System.Drawing.Size(82, 34)
        Me.txtPressione.TabIndex = 5
        Me.txtPressione.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(495, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 22)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Pressione"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDiametro
        '
        Me.txtDiametro.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiametro.Location = New System.Drawing.Point(321, 46)
        Me.txtDiametro.Name = "txtDiametro"
        Me.txtDiametro.ReadOnly = True
        Me.txtDiametro.Size = New System.Drawing.Size(168, 34)
        Me.txtDiametro.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(321, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 22)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Diametro"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTipo
        '
        Me.txtTipo.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipo.Location = New System.Drawing.Point(18, 46)
        Me.txtTipo.Name = "txtTipo"
        Me.txtTipo.ReadOnly = True
        Me.txtTipo.Size = New System.Drawing.Size(297, 34)
        Me.txtTipo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tipo Tubo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.txtTbassaPres)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.btnMeno)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.btnPiu)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtP_Iniziale)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtDif_Massima)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtDif_Minima)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtPress)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 161)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(401, 218)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(283, 185)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 22)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "sec"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTbassaPres
        '
        Me.txtTbassaPres.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTbassaPres.Location = New System.Drawing.Point(209, 177)
        Me.txtTbassaPres.Name = "txtTbassaPres"
        Me.txtTbassaPres.ReadOnly = True
        Me.txtTbassaPres.Size = New System.Drawing.Size(69, 34)
        Me.txtTbassaPres.TabIndex = 30
        Me.txtTbassaPres.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(9, 185)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(195, 22)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "T Bassa Pressione : "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(283, 145)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 22)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "bar"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(283, 106)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 22)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "bar"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnMeno
        '
        Me.btnMeno.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMeno.Location = New System.Drawing.Point(340, 43)
        Me.btnMeno.Name = "btnMeno"
        Me.btnMeno.Size = New System.Drawing.Size(37, 32)
        Me.btnMeno.TabIndex = 3
        Me.btnMeno.Text = "-"
        Me.btnMeno.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(283, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 22)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "bar"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPiu
        '
        Me.btnPiu.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPiu.Location = New System.Drawing.Point(340, 10)
        Me.btnPiu.Name = "btnPiu"
        Me.btnPiu.Size = New System.Drawing.Size(37, 32)
        Me.btnPiu.TabIndex = 2
        Me.btnPiu.Text = "+"
        Me.btnPiu.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(283, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 22)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "bar"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtP_Iniziale
        '
        Me.txtP_Iniziale.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtP_Iniziale.Location = New System.Drawing.Point(209, 137)
        Me.txtP_Iniziale.Name = "txtP_Iniziale"
        Me.txtP_Iniziale.ReadOnly = True
        Me.txtP_Iniziale.Size = New System.Drawing.Size(69, 34)
        Me.txtP_Iniziale.TabIndex = 8
        Me.txtP_Iniziale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(195, 22)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Press. Iniziale...... : "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDif_Massima
        '
        Me.txtDif_Massima.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDif_Massima.Location = New System.Drawing.Point(209, 98)
        Me.txtDif_Massima.Name = "txtDif_Massima"
        Me.txtDif_Massima.ReadOnly = True
        Me.txtDif_Massima.Size = New System.Drawing.Size(69, 34)
        Me.txtDif_Massima.TabIndex = 6
        Me.txtDif_Massima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(195, 22)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Differenza Max...... : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDif_Minima
        '
        Me.txtDif_Minima.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDif_Minima.Location = New System.Drawing.Point(209, 59)
        Me.txtDif_Minima.Name = "txtDif_Minima"
        Me.txtDif_Minima.ReadOnly = True
        Me.txtDif_Minima.Size = New System.Drawing.Size(69, 34)
        Me.txtDif_Minima.TabIndex = 4
        Me.txtDif_Minima.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(195, 22)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Pressione Massima : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPress
        '
        Me.txtPress.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPress.Location = New System.Drawing.Point(209, 17)
        Me.txtPress.Name = "txtPress"
        Me.txtPress.ReadOnly = True
        Me.txtPress.Size = New System.Drawing.Size(69, 34)
        Me.txtPress.TabIndex = 2
        Me.txtPress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(195, 22)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Pressione .............. : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnModif
        '
        Me.btnModif.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnModif.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModif.Location = New System.Drawing.Point(47, 5)
        Me.btnModif.Name = "btnModif"
        Me.btnModif.Size = New System.Drawing.Size(62, 26)
        Me.btnModif.TabIndex = 29
        Me.btnModif.Text = "Mod."
        Me.btnModif.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExit.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(759, 208)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(148, 52)
        Me.btnExit.TabIndex = 14
        Me.btnExit.Text = "Menù"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(424, 297)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(483, 80)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(10, 384)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(489, 128)
        Me.PictureBox2.TabIndex = 16
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(515, 384)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(391, 128)
        Me.PictureBox3.TabIndex = 17
        Me.PictureBox3.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(428, 299)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 22)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Stato : "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 387)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 22)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Pressione : "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(520, 387)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 22)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Portata : "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStato
        '
        Me.lblStato.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblStato.Font = New System.Drawing.Font("Arial", 28.0!, System.Drawing.FontStyle.Bold)
        Me.lblStato.ForeColor = System.Drawing.Color.Yellow
        Me.lblStato.Location = New System.Drawing.Point(430, 320)
        Me.lblStato.Name = "lblStato"
        Me.lblStato.Size = New System.Drawing.Size(471, 49)
        Me.lblStato.TabIndex = 20
        Me.lblStato.Text = "_"
        Me.lblStato.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPressione
        '
        Me.lblPressione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPressione.Font = New System.Drawing.Font("Microsoft Sans Serif", 84.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressione.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPressione.Location = New System.Drawing.Point(100, 390)
        Me.lblPressione.Name = "lblPressione"
        Me.lblPressione.Size = New System.Drawing.Size(323, 114)
        Me.lblPressione.TabIndex = 21
        Me.lblPressione.Text = "0"
        Me.lblPressione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPortata
        '
        Me.lblPortata.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPortata.Font = New System.Drawing.Font("Microsoft Sans Serif", 84.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortata.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPortata.Location = New System.Drawing.Point(633, 390)
        Me.lblPortata.Name = "lblPortata"
        Me.lblPortata.Size = New System.Drawing.Size(189, 114)
        Me.lblPortata.TabIndex = 22
        Me.lblPortata.Text = "0"
        Me.lblPortata.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Arial Black", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(415, 463)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 41)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "bar"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Arial Black", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(802, 463)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 41)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Litri"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrDataRefresh
        '
        Me.tmrDataRefresh.Interval = 300
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.Lime
        Me.btnStart.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.Location = New System.Drawing.Point(759, 152)
        Me.btnStart.Margin = New System.Windows.Forms.Padding(2)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(148, 52)
        Me.btnStart.TabIndex = 25
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.Color.Transparent
        Me.Chart1.BorderlineColor = System.Drawing.Color.Black
        Me.Chart1.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.Chart1.BorderlineWidth = 2
        ChartArea2.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Me.Chart1.Location = New System.Drawing.Point(10, 518)
        Me.Chart1.Name = "Chart1"
        Series2.ChartArea = "ChartArea1"
        Series2.Name = "Series1"
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Size = New System.Drawing.Size(897, 388)
        Me.Chart1.TabIndex = 51
        Me.Chart1.Text = "Chart1"
        '
        'tmrProva
        '
        Me.tmrProva.Interval = 1000
        '
        'gbxMisure
        '
        Me.gbxMisure.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gbxMisure.Controls.Add(Me.lblLunghezza)
        Me.gbxMisure.Controls.Add(Me.txtFinePezzatura)
        Me.gbxMisure.Controls.Add(Me.Label20)
        Me.gbxMisure.Controls.Add(Me.txtInizioPezzatura)
        Me.gbxMisure.Controls.Add(Me.Label19)
        Me.gbxMisure.Location = New System.Drawing.Point(422, 161)
        Me.gbxMisure.Name = "gbxMisure"
        Me.gbxMisure.Size = New System.Drawing.Size(318, 130)
        Me.gbxMisure.TabIndex = 52
        Me.gbxMisure.TabStop = False
        '
        'lblLunghezza
        '
        Me.lblLunghezza.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLunghezza.Location = New System.Drawing.Point(10, 84)
        Me.lblLunghezza.Name = "lblLunghezza"
        Me.lblLunghezza.Size = New System.Drawing.Size(299, 22)
        Me.lblLunghezza.TabIndex = 8
        Me.lblLunghezza.Text = "Lunghezza Pezzatura : "
        Me.lblLunghezza.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFinePezzatura
        '
        Me.txtFinePezzatura.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtFinePezzatura.Location = New System.Drawing.Point(208, 43)
        Me.txtFinePezzatura.MaxLength = 6
        Me.txtFinePezzatura.Name = "txtFinePezzatura"
        Me.txtFinePezzatura.Size = New System.Drawing.Size(99, 26)
        Me.txtFinePezzatura.TabIndex = 6
        Me.txtFinePezzatura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(13, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(195, 22)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Fine Pezzatura ....... : "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtInizioPezzatura
        '
        Me.txtInizioPezzatura.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtInizioPezzatura.Location = New System.Drawing.Point(208, 13)
        Me.txtInizioPezzatura.MaxLength = 6
        Me.txtInizioPezzatura.Name = "txtInizioPezzatura"
        Me.txtInizioPezzatura.Size = New System.Drawing.Size(99, 26)
        Me.txtInizioPezzatura.TabIndex = 4
        Me.txtInizioPezzatura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(13, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(195, 22)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Inizio Pezzatura ..... : "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlModifica
        '
        Me.pnlModifica.BackColor = System.Drawing.Color.Yellow
        Me.pnlModifica.Controls.Add(Me.btnModif)
        Me.pnlModifica.Controls.Add(Me.btnClose)
        Me.pnlModifica.Controls.Add(Me.Label21)
        Me.pnlModifica.Controls.Add(Me.txtPassModifiche)
        Me.pnlModifica.Location = New System.Drawing.Point(10, 68)
        Me.pnlModifica.Name = "pnlModifica"
        Me.pnlModifica.Size = New System.Drawing.Size(168, 79)
        Me.pnlModifica.TabIndex = 53
        Me.pnlModifica.Visible = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Red
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(2, 1)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(24, 20)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "X"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 27)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 18)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "PassWord"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPassModifiche
        '
        Me.txtPassModifiche.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassModifiche.Location = New System.Drawing.Point(10, 47)
        Me.txtPassModifiche.Name = "txtPassModifiche"
        Me.txtPassModifiche.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassModifiche.Size = New System.Drawing.Size(81, 26)
        Me.txtPassModifiche.TabIndex = 0
        Me.txtPassModifiche.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnMenoLitri
        '
        Me.btnMenoLitri.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMenoLitri.ForeColor = System.Drawing.Color.Blue
        Me.btnMenoLitri.Location = New System.Drawing.Point(536, 460)
        Me.btnMenoLitri.Name = "btnMenoLitri"
        Me.btnMenoLitri.Size = New System.Drawing.Size(58, 47)
        Me.btnMenoLitri.TabIndex = 55
        Me.btnMenoLitri.Text = "-"
        Me.btnMenoLitri.UseVisualStyleBackColor = True
        '
        'btnPiuLitri
        '
        Me.btnPiuLitri.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPiuLitri.ForeColor = System.Drawing.Color.Red
        Me.btnPiuLitri.Location = New System.Drawing.Point(536, 410)
        Me.btnPiuLitri.Name = "btnPiuLitri"
        Me.btnPiuLitri.Size = New System.Drawing.Size(58, 47)
        Me.btnPiuLitri.TabIndex = 54
        Me.btnPiuLitri.Text = "+"
        Me.btnPiuLitri.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(582, 46)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(82, 34)
        Me.TextBox2.TabIndex = 56
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox2.Visible = False
        '
        'cuEstrazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.btnMenoLitri)
        Me.Controls.Add(Me.btnPiuLitri)
        Me.Controls.Add(Me.pnlModifica)
        Me.Controls.Add(Me.gbxMisure)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblPortata)
        Me.Controls.Add(Me.lblPressione)
        Me.Controls.Add(Me.lblStato)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbxDati)
        Me.Controls.Add(Me.lblLabel)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "cuEstrazione"
        Me.Size = New System.Drawing.Size(920, 920)
        Me.gbxDati.ResumeLayout(False)
        Me.gbxDati.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxMisure.ResumeLayout(False)
        Me.gbxMisure.PerformLayout()
        Me.pnlModifica.ResumeLayout(False)
        Me.pnlModifica.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLabel As System.Windows.Forms.Label
    Friend WithEvents gbxDati As System.Windows.Forms.GroupBox
    Friend WithEvents txtTipo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDiametro As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPercento As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPressione As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtP_Iniziale As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtDif_Massima As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDif_Minima As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPress As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblStato As System.Windows.Forms.Label
    Friend WithEvents lblPressione As System.Windows.Forms.Label
    Friend WithEvents lblPortata As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tmrDataRefresh As System.Windows.Forms.Timer
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnModif As System.Windows.Forms.Button
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents tmrProva As System.Windows.Forms.Timer
    Friend WithEvents gbxMisure As System.Windows.Forms.GroupBox
    Friend WithEvents txtFinePezzatura As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtInizioPezzatura As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblLunghezza As System.Windows.Forms.Label
    Friend WithEvents pnlModifica As System.Windows.Forms.Panel
    Friend WithEvents btnMeno As System.Windows.Forms.Button
    Friend WithEvents btnPiu As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtPassModifiche As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtTbassaPres As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnMenoLitri As System.Windows.Forms.Button
    Friend WithEvents btnPiuLitri As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

End Class
