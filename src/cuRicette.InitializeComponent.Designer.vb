Partial Class cuRicette
    Inherits System.Windows.Forms.UserControl

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DescrizioneLabel As System.Windows.Forms.Label
        Dim DiametroLabel As System.Windows.Forms.Label
        Dim P_EstrazioneLabel As System.Windows.Forms.Label
        Dim TempLabel As System.Windows.Forms.Label
        Dim _Label As System.Windows.Forms.Label
        Dim P_MinLabel As System.Windows.Forms.Label
        Dim P_MaxLabel As System.Windows.Forms.Label
        Dim Collaudo_P1Label As System.Windows.Forms.Label
        Dim Collaudo_T1Label As System.Windows.Forms.Label
        Dim Collaudo_P2Label As System.Windows.Forms.Label
        Dim Collaudo_T2Label As System.Windows.Forms.Label
        Dim Collaudo_P3Label As System.Windows.Forms.Label
        Dim Collaudo_T3Label As System.Windows.Forms.Label
        Dim Collaudo_P4Label As System.Windows.Forms.Label
        Dim Collaudo_T4Label As System.Windows.Forms.Label
        Dim Collaudo_P5Label As System.Windows.Forms.Label
        Dim Collaudo_T5Label As System.Windows.Forms.Label
        Dim Collaudo_P6Label As System.Windows.Forms.Label
        Dim Collaudo_T6Label As System.Windows.Forms.Label
        Dim Collaudo_P7Label As System.Windows.Forms.Label
        Dim Collaudo_T7Label As System.Windows.Forms.Label
        Dim Collaudo_P8Label As System.Windows.Forms.Label
        Dim Collaudo_T8Label As System.Windows.Forms.Label
        Dim Collaudo_P9Label As System.Windows.Forms.Label
        Dim Collaudo_T9Label As System.Windows.Forms.Label
        Dim Collaudo_P10Label As System.Windows.Forms.Label
        Dim Collaudo_T10Label As System.Windows.Forms.Label
        Dim Tolleranza_PLabel As System.Windows.Forms.Label
        Dim Tolleranza_NLabel As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim DeltaPoLabel As System.Windows.Forms.Label
        Dim DeltaP1Label As System.Windows.Forms.Label
        Dim DeltAp2Label As System.Windows.Forms.Label
        Dim RealDIAMETROLabel As System.Windows.Forms.Label
        Dim CoefficenteLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cuRicette))
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.CoeffEstrazLabel = New System.Windows.Forms.Label()
        Me.lblLabel = New System.Windows.Forms.Label()
        Me.gpbDati = New System.Windows.Forms.GroupBox()
        Me.CoefficenteTextBox = New System.Windows.Forms.TextBox()
        Me.TubiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ricette_TubiDataSet = New Pressurizzazione.Ricette_TubiDataSet()
        Me.CoeffEstrazTextBox = New System.Windows.Forms.TextBox()
        Me.RealDIAMETROTextBox = New System.Windows.Forms.TextBox()
        Me.DeltAp2TextBox = New System.Windows.Forms.TextBox()
        Me.DeltaP1TextBox = New System.Windows.Forms.TextBox()
        Me.DeltaPoTextBox = New System.Windows.Forms.TextBox()
        Me.DiametroTextBox = New System.Windows.Forms.TextBox()
        Me.DescrizioneTextBox = New System.Windows.Forms.TextBox()
        Me.TubiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estrazione_P1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estrazione_T1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estrazione_P2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estrazione_P3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estrazione_T3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estrazione_P4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estrazione_T4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estrazione_P5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Estrazione_T5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeltaPo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeltaP1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeltAp2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.realDIAMETRO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coefficente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoeffEstraz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TubiBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TubiBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.P_MaxTextBox = New System.Windows.Forms.TextBox()
        Me.P_MinTextBox = New System.Windows.Forms.TextBox()
        Me._TextBox = New System.Windows.Forms.TextBox()
        Me.TempTextBox = New System.Windows.Forms.TextBox()
        Me.P_EstrazioneTextBox = New System.Windows.Forms.TextBox()
        Me.Tolleranza_NTextBox = New System.Windows.Forms.TextBox()
        Me.Tolleranza_PTextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T10TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P10TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T9TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P9TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T8TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P8TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T7TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P7TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T6TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P6TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T5TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P5TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T4TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P4TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T3TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P3TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T2TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P2TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_T1TextBox = New System.Windows.Forms.TextBox()
        Me.Collaudo_P1TextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ChartCollaudo = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Estraz_P1TextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Estraz_T1TextBox = New System.Windows.Forms.TextBox()
        Me.Estraz_P2TextBox = New System.Windows.Forms.TextBox()
        Me.Estraz_T2TextBox = New System.Windows.Forms.TextBox()
        Me.Estraz_P3TextBox = New System.Windows.Forms.TextBox()
        Me.Estraz_T3TextBox = New System.Windows.Forms.TextBox()
        Me.Estraz_P4TextBox = New System.Windows.Forms.TextBox()
        Me.Estraz_T4TextBox = New System.Windows.Forms.TextBox()
        Me.Estraz_P5TextBox = New System.Windows.Forms.TextBox()
        Me.Estraz_T5TextBox = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ChartEstraz = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.btnAggiungi = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSalva = New System.Windows.Forms.Button()
        Me.TubiTableAdapter = New Pressurizzazione.Ricette_TubiDataSetTableAdapters.TubiTableAdapter()
        Me.TableAdapterManager = New Pressurizzazione.Ricette_TubiDataSetTableAdapters.TableAdapterManager()
        DescrizioneLabel = New System.Windows.Forms.Label()
        DiametroLabel = New System.Windows.Forms.Label()
        P_EstrazioneLabel = New System.Windows.Forms.Label()
        TempLabel = New System.Windows.Forms.Label()
        _Label = New System.Windows.Forms.Label()
        P_MinLabel = New System.Windows.Forms.Label()
        P_MaxLabel = New System.Windows.Forms.Label()
        Collaudo_P1Label = New System.Windows.Forms.Label()
        Collaudo_T1Label = New System.Windows.Forms.Label()
        Collaudo_P2Label = New System.Windows.Forms.Label()
        Collaudo_T2Label = New System.Windows.Forms.Label()
        Collaudo_P3Label = New System.Windows.Forms.Label()
        Collaudo_T3Label = New System.Windows.Forms.Label()
        Collaudo_P4Label = New System.Windows.Forms.Label()
        Collaudo_T4Label = New System.Windows.Forms.Label()
        Collaudo_P5Label = New System.Windows.Forms.Label()
        Collaudo_T5Label = New System.Windows.Forms.Label()
        Collaudo_P6Label = New System.Windows.Forms.Label()
        Collaudo_T6Label = New System.Windows.Forms.Label()
        Collaudo_P7Label = New System.Windows.Forms.Label()
        Collaudo_T7Label = New System.Windows.Forms.Label()
        Collaudo_P8Label = New System.Windows.Forms.Label()
        Collaudo_T8Label = New System.Windows.Forms.Label()
        Collaudo_P9Label = New System.Windows.Forms.Label()
        Collaudo_T9Label = New System.Windows.Forms.Label()
        Collaudo_P10Label = New System.Windows.Forms.Label()
        Collaudo_T10Label = New System.Windows.Forms.Label()
        Tolleranza_PLabel = New System.Windows.Forms.Label()
        Tolleranza_NLabel = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        DeltaPoLabel = New System.Windows.Forms.Label()
        DeltaP1Label = New System.Windows.Forms.Label()
        DeltAp2Label = New System.Windows.Forms.Label()
        RealDIAMETROLabel = New System.Windows.Forms.Label()
        CoefficenteLabel = New System.Windows.Forms.Label()
        Me.gpbDati.SuspendLayout()
        CType(Me.TubiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ricette_TubiDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TubiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TubiBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TubiBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.ChartCollaudo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.ChartEstraz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DescrizioneLabel
        '
        DescrizioneLabel.AutoSize = True
        DescrizioneLabel.Location = New System.Drawing.Point(20, 18)
        DescrizioneLabel.Name = "DescrizioneLabel"
        DescrizioneLabel.Size = New System.Drawing.Size(96, 18)
        DescrizioneLabel.TabIndex = 1
        DescrizioneLabel.Text = "Descrizione:"
        '
        'DiametroLabel
        '
        DiametroLabel.AutoSize = True
        DiametroLabel.Location = New System.Drawing.Point(20, 68)
        DiametroLabel.Name = "DiametroLabel"
        DiametroLabel.Size = New System.Drawing.Size(78, 18)
        DiametroLabel.TabIndex = 2
        DiametroLabel.Text = "Diametro:"
        '
        'P_EstrazioneLabel
        '
        P_EstrazioneLabel.AutoSize = True
        P_EstrazioneLabel.Location = New System.Drawing.Point(315, 114)
        P_EstrazioneLabel.Name = "P_EstrazioneLabel"
        P_EstrazioneLabel.Size = New System.Drawing.Size(111, 13)
        P_EstrazioneLabel.TabIndex = 0
        P_EstrazioneLabel.Text = "Pressione Estrazione :"
        P_EstrazioneLabel.Visible = False
        '
        'TempLabel
        '
        TempLabel.AutoSize = True
        TempLabel.Location = New System.Drawing.Point(175, 12)
        TempLabel.Name = "TempLabel"
        TempLabel.Size = New System.Drawing.Size(46, 13)
        TempLabel.TabIndex = 2
        TempLabel.Text = "Tempo :"
        AddHandler TempLabel.Click, AddressOf Me.TempLabel_Click
        '
        '_Label
        '
        _Label.AutoSize = True
        _Label.Location = New System.Drawing.Point(18, 12)
        _Label.Name = "_Label"
        _Label.Size = New System.Drawing.Size(94, 13)
        _Label.TabIndex = 4
        _Label.Text = "Pressione Iniziale :"
        '
        'P_MinLabel
        '
        P_MinLabel.AutoSize = True
        P_MinLabel.Location = New System.Drawing.Point(185, 39)
        P_MinLabel.Name = "P_MinLabel"
        P_MinLabel.Size = New System.Drawing.Size(134, 13)
        P_MinLabel.TabIndex = 6
        P_MinLabel.Text = "Pressione Max Estrazione :"
        '
        'P_MaxLabel
        '
        P_MaxLabel.AutoSize = True
        P_MaxLabel.Location = New System.Drawing.Point(16, 39)
        P_MaxLabel.Name = "P_MaxLabel"
        P_MaxLabel.Size = New System.Drawing.Size(84, 13)
        P_MaxLabel.TabIndex = 8
        P_MaxLabel.Text = "Differenza Max :"
        '
        'Collaudo_P1Label
        '
        Collaudo_P1Label.AutoSize = True
        Collaudo_P1Label.Location = New System.Drawing.Point(28, 18)
        Collaudo_P1Label.Name = "Collaudo_P1Label"
        Collaudo_P1Label.Size = New System.Drawing.Size(68, 13)
        Collaudo_P1Label.TabIndex = 0
        Collaudo_P1Label.Text = "Pressione 1 :"
        Collaudo_P1Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T1Label
        '
        Collaudo_T1Label.AutoSize = True
        Collaudo_T1Label.Location = New System.Drawing.Point(179, 18)
        Collaudo_T1Label.Name = "Collaudo_T1Label"
        Collaudo_T1Label.Size = New System.Drawing.Size(55, 13)
        Collaudo_T1Label.TabIndex = 2
        Collaudo_T1Label.Text = "Tempo 1 :"
        '
        'Collaudo_P2Label
        '
        Collaudo_P2Label.AutoSize = True
        Collaudo_P2Label.Location = New System.Drawing.Point(28, 41)
        Collaudo_P2Label.Name = "Collaudo_P2Label"
        Collaudo_P2Label.Size = New System.Drawing.Size(68, 13)
        Collaudo_P2Label.TabIndex = 4
        Collaudo_P2Label.Text = "Pressione 2 :"
        Collaudo_P2Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T2Label
        '
        Collaudo_T2Label.AutoSize = True
        Collaudo_T2Label.Location = New System.Drawing.Point(179, 41)
        Collaudo_T2Label.Name = "Collaudo_T2Label"
        Collaudo_T2Label.Size = New System.Drawing.Size(55, 13)
        Collaudo_T2Label.TabIndex = 6
        Collaudo_T2Label.Text = "Tempo 2 :"
        '
        'Collaudo_P3Label
        '
        Collaudo_P3Label.AutoSize = True
        Collaudo_P3Label.Location = New System.Drawing.Point(28, 64)
        Collaudo_P3Label.Name = "Collaudo_P3Label"
        Collaudo_P3Label.Size = New System.Drawing.Size(68, 13)
        Collaudo_P3Label.TabIndex = 8
        Collaudo_P3Label.Text = "Pressione 3 :"
        Collaudo_P3Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T3Label
        '
        Collaudo_T3Label.AutoSize = True
        Collaudo_T3Label.Location = New System.Drawing.Point(179, 64)
        Collaudo_T3Label.Name = "Collaudo_T3Label"
        Collaudo_T3Label.Size = New System.Drawing.Size(55, 13)
        Collaudo_T3Label.TabIndex = 10
        Collaudo_T3Label.Text = "Tempo 3 :"
        '
        'Collaudo_P4Label
        '
        Collaudo_P4Label.AutoSize = True
        Collaudo_P4Label.Location = New System.Drawing.Point(28, 87)
        Collaudo_P4Label.Name = "Collaudo_P4Label"
        Collaudo_P4Label.Size = New System.Drawing.Size(68, 13)
        Collaudo_P4Label.TabIndex = 12
        Collaudo_P4Label.Text = "Pressione 4 :"
        Collaudo_P4Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T4Label
        '
        Collaudo_T4Label.AutoSize = True
        Collaudo_T4Label.Location = New System.Drawing.Point(179, 87)
        Collaudo_T4Label.Name = "Collaudo_T4Label"
        Collaudo_T4Label.Size = New System.Drawing.Size(55, 13)
        Collaudo_T4Label.TabIndex = 14
        Collaudo_T4Label.Text = "Tempo 4 :"
        '
        'Collaudo_P5Label
        '
        Collaudo_P5Label.AutoSize = True
        Collaudo_P5Label.Location = New System.Drawing.Point(28, 110)
        Collaudo_P5Label.Name = "Collaudo_P5Label"
        Collaudo_P5Label.Size = New System.Drawing.Size(68, 13)
        Collaudo_P5Label.TabIndex = 16
        Collaudo_P5Label.Text = "Pressione 5 :"
        Collaudo_P5Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T5Label
        '
        Collaudo_T5Label.AutoSize = True
        Collaudo_T5Label.Location = New System.Drawing.Point(179, 110)
        Collaudo_T5Label.Name = "Collaudo_T5Label"
        Collaudo_T5Label.Size = New System.Drawing.Size(55, 13)
        Collaudo_T5Label.TabIndex = 18
        Collaudo_T5Label.Text = "Tempo 5 :"
        '
        'Collaudo_P6Label
        '
        Collaudo_P6Label.AutoSize = True
        Collaudo_P6Label.Location = New System.Drawing.Point(28, 133)
        Collaudo_P6Label.Name = "Collaudo_P6Label"
        Collaudo_P6Label.Size = New System.Drawing.Size(68, 13)
        Collaudo_P6Label.TabIndex = 20
        Collaudo_P6Label.Text = "Pressione 6 :"
        Collaudo_P6Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T6Label
        '
        Collaudo_T6Label.AutoSize = True
        Collaudo_T6Label.Location = New System.Drawing.Point(179, 133)
        Collaudo_T6Label.Name = "Collaudo_T6Label"
        Collaudo_T6Label.Size = New System.Drawing.Size(55, 13)
        Collaudo_T6Label.TabIndex = 22
        Collaudo_T6Label.Text = "Tempo 6 :"
        '
        'Collaudo_P7Label
        '
        Collaudo_P7Label.AutoSize = True
        Collaudo_P7Label.Location = New System.Drawing.Point(28, 156)
        Collaudo_P7Label.Name = "Collaudo_P7Label"
        Collaudo_P7Label.Size = New System.Drawing.Size(68, 13)
        Collaudo_P7Label.TabIndex = 24
        Collaudo_P7Label.Text = "Pressione 7 :"
        Collaudo_P7Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T7Label
        '
        Collaudo_T7Label.AutoSize = True
        Collaudo_T7Label.Location = New System.Drawing.Point(179, 156)
        Collaudo_T7Label.Name = "Collaudo_T7Label"
        Collaudo_T7Label.Size = New System.Drawing.Size(55, 13)
        Collaudo_T7Label.TabIndex = 26
        Collaudo_T7Label.Text = "Tempo 7 :"
        '
        'Collaudo_P8Label
        '
        Collaudo_P8Label.AutoSize = True
        Collaudo_P8Label.Location = New System.Drawing.Point(28, 179)
        Collaudo_P8Label.Name = "Collaudo_P8Label"
        Collaudo_P8Label.Size = New System.Drawing.Size(68, 13)
        Collaudo_P8Label.TabIndex = 28
        Collaudo_P8Label.Text = "Pressione 8 :"
        Collaudo_P8Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T8Label
        '
        Collaudo_T8Label.AutoSize = True
        Collaudo_T8Label.Location = New System.Drawing.Point(179, 179)
        Collaudo_T8Label.Name = "Collaudo_T8Label"
        Collaudo_T8Label.Size = New System.Drawing.Size(55, 13)
        Collaudo_T8Label.TabIndex = 30
        Collaudo_T8Label.Text = "Tempo 8 :"
        '
        'Collaudo_P9Label
        '
        Collaudo_P9Label.AutoSize = True
        Collaudo_P9Label.Location = New System.Drawing.Point(28, 202)
        Collaudo_P9Label.Name = "Collaudo_P9Label"
        Collaudo_P9Label.Size = New System.Drawing.Size(68, 13)
        Collaudo_P9Label.TabIndex = 32
        Collaudo_P9Label.Text = "Pressione 9 :"
        Collaudo_P9Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T9Label
        '
        Collaudo_T9Label.AutoSize = True
        Collaudo_T9Label.Location = New System.Drawing.Point(179, 202)
        Collaudo_T9Label.Name = "Collaudo_T9Label"
        Collaudo_T9Label.Size = New System.Drawing.Size(55, 13)
        Collaudo_T9Label.TabIndex = 34
        Collaudo_T9Label.Text = "Tempo 9 :"
        '
        'Collaudo_P10Label
        '
        Collaudo_P10Label.AutoSize = True
        Collaudo_P10Label.Location = New System.Drawing.Point(22, 225)
        Collaudo_P10Label.Name = "Collaudo_P10Label"
        Collaudo_P10Label.Size = New System.Drawing.Size(74, 13)
        Collaudo_P10Label.TabIndex = 36
        Collaudo_P10Label.Text = "Pressione 10 :"
        Collaudo_P10Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Collaudo_T10Label
        '
        Collaudo_T10Label.AutoSize = True
        Collaudo_T10Label.Location = New System.Drawing.Point(173, 225)
        Collaudo_T10Label.Name = "Collaudo_T10Label"
        Collaudo_T10Label.Size = New System.Drawing.Size(61, 13)
        Collaudo_T10Label.TabIndex = 38
        Collaudo_T10Label.Text = "Tempo 10 :"
        '
        'Tolleranza_PLabel
        '
        Tolleranza_PLabel.AutoSize = True
        Tolleranza_PLabel.Location = New System.Drawing.Point(9, 253)
        Tolleranza_PLabel.Name = "Tolleranza_PLabel"
        Tolleranza_PLabel.Size = New System.Drawing.Size(102, 13)
        Tolleranza_PLabel.TabIndex = 40
        Tolleranza_PLabel.Text = "Tolleranza Positiva :"
        '
        'Tolleranza_NLabel
        '
        Tolleranza_NLabel.AutoSize = True
        Tolleranza_NLabel.Location = New System.Drawing.Point(206, 253)
        Tolleranza_NLabel.Name = "Tolleranza_NLabel"
        Tolleranza_NLabel.Size = New System.Drawing.Size(108, 13)
        Tolleranza_NLabel.TabIndex = 42
        Tolleranza_NLabel.Text = "Tolleranza Negativa :"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(15, 68)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(68, 13)
        Label12.TabIndex = 0
        Label12.Text = "Pressione 1 :"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(166, 68)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(55, 13)
        Label14.TabIndex = 2
        Label14.Text = "Tempo 1 :"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(15, 91)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(68, 13)
        Label16.TabIndex = 4
        Label16.Text = "Pressione 2 :"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(166, 91)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(55, 13)
        Label18.TabIndex = 6
        Label18.Text = "Tempo 2 :"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(15, 114)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(68, 13)
        Label20.TabIndex = 8
        Label20.Text = "Pressione 3 :"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(166, 114)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(55, 13)
        Label22.TabIndex = 10
        Label22.Text = "Tempo 3 :"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(15, 137)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(68, 13)
        Label24.TabIndex = 12
        Label24.Text = "Pressione 4 :"
        Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(166, 137)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(55, 13)
        Label26.TabIndex = 14
        Label26.Text = "Tempo 4 :"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(15, 160)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(68, 13)
        Label28.TabIndex = 16
        Label28.Text = "Pressione 5 :"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(166, 160)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(55, 13)
        Label30.TabIndex = 18
        Label30.Text = "Tempo 5 :"
        '
        'DeltaPoLabel
        '
        DeltaPoLabel.AutoSize = True
        DeltaPoLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DeltaPoLabel.Location = New System.Drawing.Point(363, 23)
        DeltaPoLabel.Name = "DeltaPoLabel"
        DeltaPoLabel.Size = New System.Drawing.Size(57, 15)
        DeltaPoLabel.TabIndex = 4
        DeltaPoLabel.Text = "Delta Po:"
        '
        'DeltaP1Label
        '
        DeltaP1Label.AutoSize = True
        DeltaP1Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DeltaP1Label.Location = New System.Drawing.Point(508, 23)
        DeltaP1Label.Name = "DeltaP1Label"
        DeltaP1Label.Size = New System.Drawing.Size(57, 15)
        DeltaP1Label.TabIndex = 6
        DeltaP1Label.Text = "Delta P1:"
        '
        'DeltAp2Label
        '
        DeltAp2Label.AutoSize = True
        DeltAp2Label.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DeltAp2Label.Location = New System.Drawing.Point(362, 55)
        DeltAp2Label.Name = "DeltAp2Label"
        DeltAp2Label.Size = New System.Drawing.Size(57, 15)
        DeltAp2Label.TabIndex = 8
        DeltAp2Label.Text = "Delt Ap2:"
        DeltAp2Label.Visible = False
        '
        'RealDIAMETROLabel
        '
        RealDIAMETROLabel.AutoSize = True
        RealDIAMETROLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RealDIAMETROLabel.Location = New System.Drawing.Point(483, 57)
        RealDIAMETROLabel.Name = "RealDIAMETROLabel"
        RealDIAMETROLabel.Size = New System.Drawing.Size(95, 15)
        RealDIAMETROLabel.TabIndex = 10
        RealDIAMETROLabel.Text = "real DIAMETRO:"
        RealDIAMETROLabel.Visible = False
        '
        'CoefficenteLabel
        '
        CoefficenteLabel.AutoSize = True
        CoefficenteLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CoefficenteLabel.Location = New System.Drawing.Point(340, 92)
        CoefficenteLabel.Name = "CoefficenteLabel"
        CoefficenteLabel.Size = New System.Drawing.Size(75, 15)
        CoefficenteLabel.TabIndex = 12
        CoefficenteLabel.Text = "Coefficente:"
        '
        'CoeffEstrazLabel
        '
        Me.CoeffEstrazLabel.AutoSize = True
        Me.CoeffEstrazLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoeffEstrazLabel.Location = New System.Drawing.Point(505, 92)
        Me.CoeffEstrazLabel.Name = "CoeffEstrazLabel"
        Me.CoeffEstrazLabel.Size = New System.Drawing.Size(60, 15)
        Me.CoeffEstrazLabel.TabIndex = 12
        Me.CoeffEstrazLabel.Text = "C. Estraz:"
        '
        'lblLabel
        '
        Me.lblLabel.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblLabel.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel.Location = New System.Drawing.Point(-11, 25)
        Me.lblLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.Size = New System.Drawing.Size(1234, 34)
        Me.lblLabel.TabIndex = 16
        Me.lblLabel.Text = "Ricette"
        Me.lblLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbDati
        '
        Me.gpbDati.Controls.Add(CoefficenteLabel)
        Me.gpbDati.Controls.Add(Me.CoefficenteTextBox)
        Me.gpbDati.Controls.Add(Me.CoeffEstrazLabel)
        Me.gpbDati.Controls.Add(Me.CoeffEstrazTextBox)
        Me.gpbDati.Controls.Add(RealDIAMETROLabel)
        Me.gpbDati.Controls.Add(Me.RealDIAMETROTextBox)
        Me.gpbDati.Controls.Add(DeltAp2Label)
        Me.gpbDati.Controls.Add(Me.DeltAp2TextBox)
        Me.gpbDati.Controls.Add(DeltaP1Label)
        Me.gpbDati.Controls.Add(Me.DeltaP1TextBox)
        Me.gpbDati.Controls.Add(DeltaPoLabel)
        Me.gpbDati.Controls.Add(Me.DeltaPoTextBox)
        Me.gpbDati.Controls.Add(DiametroLabel)
        Me.gpbDati.Controls.Add(Me.DiametroTextBox)
        Me.gpbDati.Controls.Add(DescrizioneLabel)
        Me.gpbDati.Controls.Add(Me.DescrizioneTextBox)
        Me.gpbDati.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbDati.Location = New System.Drawing.Point(536, 81)
        Me.gpbDati.Name = "gpbDati"
        Me.gpbDati.Size = New System.Drawing.Size(652, 125)
        Me.gpbDati.TabIndex = 17
        Me.gpbDati.TabStop = False
        Me.gpbDati.Text = " Dati Tubo "
        '
        'CoefficenteTextBox
        '
        Me.CoefficenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Coefficente", True))
        Me.CoefficenteTextBox.Location = New System.Drawing.Point(426, 87)
        Me.CoefficenteTextBox.Name = "CoefficenteTextBox"
        Me.CoefficenteTextBox.Size = New System.Drawing.Size(51, 26)
        Me.CoefficenteTextBox.TabIndex = 13
        '
        'TubiBindingSource
        '
        Me.TubiBindingSource.DataMember = "Tubi"
        Me.TubiBindingSource.DataSource = Me.Ricette_TubiDataSet
        '
        'Ricette_TubiDataSet
        '
        Me.Ricette_TubiDataSet.DataSetName = "Ricette_TubiDataSet"
        Me.Ricette_TubiDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CoeffEstrazTextBox
        '
        Me.CoeffEstrazTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "CoeffEstraz", True))
        Me.CoeffEstrazTextBox.Location = New System.Drawing.Point(425, 50)
        Me.CoeffEstrazTextBox.Name = "CoeffEstrazTextBox"
        Me.CoeffEstrazTextBox.Size = New System.Drawing.Size(51, 26)
        Me.CoeffEstrazTextBox.TabIndex = 13
        Me.CoeffEstrazTextBox.Text = "0"
        Me.CoeffEstrazTextBox.Visible = False
        '
        'RealDIAMETROTextBox
        '
        Me.RealDIAMETROTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "realDIAMETRO", True))
        Me.RealDIAMETROTextBox.Location = New System.Drawing.Point(584, 50)
        Me.RealDIAMETROTextBox.Name = "RealDIAMETROTextBox"
        Me.RealDIAMETROTextBox.Size = New System.Drawing.Size(63, 26)
        Me.RealDIAMETROTextBox.TabIndex = 11
        Me.RealDIAMETROTextBox.Visible = False
        '
        'DeltAp2TextBox
        '
        Me.DeltAp2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "DeltAp2", True))
        Me.DeltAp2TextBox.Location = New System.Drawing.Point(571, 87)
        Me.DeltAp2TextBox.Name = "DeltAp2TextBox"
        Me.DeltAp2TextBox.Size = New System.Drawing.Size(51, 26)
        Me.DeltAp2TextBox.TabIndex = 9
        '
        'DeltaP1TextBox
        '
        Me.DeltaP1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "DeltaP1", True))
        Me.DeltaP1TextBox.Location = New System.Drawing.Point(571, 18)
        Me.DeltaP1TextBox.Name = "DeltaP1TextBox"
        Me.DeltaP1TextBox.Size = New System.Drawing.Size(51, 26)
        Me.DeltaP1TextBox.TabIndex = 7
        '
        'DeltaPoTextBox
        '
        Me.DeltaPoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "DeltaPo", True))
        Me.DeltaPoTextBox.Location = New System.Drawing.Point(426, 18)
        Me.DeltaPoTextBox.Name = "DeltaPoTextBox"
        Me.DeltaPoTextBox.Size = New System.Drawing.Size(51, 26)
        Me.DeltaPoTextBox.TabIndex = 5
        '
        'DiametroTextBox
        '
        Me.DiametroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Diametro", True))
        Me.DiametroTextBox.Location = New System.Drawing.Point(23, 89)
        Me.DiametroTextBox.Name = "DiametroTextBox"
        Me.DiametroTextBox.Size = New System.Drawing.Size(210, 26)
        Me.DiametroTextBox.TabIndex = 3
        '
        'DescrizioneTextBox
        '
        Me.DescrizioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Descrizione", True))
        Me.DescrizioneTextBox.Location = New System.Drawing.Point(23, 39)
        Me.DescrizioneTextBox.Name = "DescrizioneTextBox"
        Me.DescrizioneTextBox.Size = New System.Drawing.Size(318, 26)
        Me.DescrizioneTextBox.TabIndex = 2
        '
        'TubiDataGridView
        '
        Me.TubiDataGridView.AllowUserToAddRows = False
        Me.TubiDataGridView.AutoGenerateColumns = False
        Me.TubiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TubiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.Estrazione_P1, Me.Estrazione_T1, Me.Estrazione_P2, Me.DataGridViewTextBoxColumn31, Me.Estrazione_P3, Me.Estrazione_T3, Me.Estrazione_P4, Me.Estrazione_T4, Me.Estrazione_P5, Me.Estrazione_T5, Me.DeltaPo, Me.DeltaP1, Me.DeltAp2, Me.realDIAMETRO, Me.Coefficente})
        Me.TubiDataGridView.DataSource = Me.TubiBindingSource
        Me.TubiDataGridView.Location = New System.Drawing.Point(12, 81)
        Me.TubiDataGridView.Name = "TubiDataGridView"
        Me.TubiDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TubiDataGridView.Size = New System.Drawing.Size(507, 561)
        Me.TubiDataGridView.TabIndex = 18
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Descrizione"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Descrizione"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Diametro"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Diametro"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "P_Estrazione"
        Me.DataGridViewTextBoxColumn4.HeaderText = "P_Estrazione"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Temp"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "%"
        Me.DataGridViewTextBoxColumn6.HeaderText = "%"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "P_Min"
        Me.DataGridViewTextBoxColumn7.HeaderText = "P_Min"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "P_Max"
        Me.DataGridViewTextBoxColumn8.HeaderText = "P_Max"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Collaudo_P1"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Collaudo_P1"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Collaudo_T1"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Collaudo_T1"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Collaudo_P2"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Collaudo_P2"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Collaudo_T2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Collaudo_T2"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Collaudo_P3"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Collaudo_P3"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Collaudo_T3"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Collaudo_T3"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Collaudo_P4"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Collaudo_P4"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Collaudo_T4"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Collaudo_T4"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Collaudo_P5"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Collaudo_P5"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Collaudo_T5"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Collaudo_T5"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Collaudo_P6"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Collaudo_P6"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Collaudo_T6"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Collaudo_T6"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Collaudo_P7"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Collaudo_P7"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Collaudo_T7"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Collaudo_T7"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Collaudo_P8"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Collaudo_P8"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Collaudo_T8"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Collaudo_T8"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Collaudo_P9"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Collaudo_P9"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Collaudo_T9"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Collaudo_T9"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Collaudo_P10"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Collaudo_P10"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Collaudo_T10"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Collaudo_T10"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Tolleranza_P"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Tolleranza_P"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Tolleranza_N"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Tolleranza_N"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'Estrazione_P1
        '
        Me.Estrazione_P1.DataPropertyName = "Estrazione_P1"
        Me.Estrazione_P1.HeaderText = "Estrazione_P1"
        Me.Estrazione_P1.Name = "Estrazione_P1"
        Me.Estrazione_P1.Visible = False
        '
        'Estrazione_T1
        '
        Me.Estrazione_T1.DataPropertyName = "Estrazione_T1"
        Me.Estrazione_T1.HeaderText = "Estrazione_T1"
        Me.Estrazione_T1.Name = "Estrazione_T1"
        Me.Estrazione_T1.Visible = False
        '
        'Estrazione_P2
        '
        Me.Estrazione_P2.DataPropertyName = "Estrazione_P2"
        Me.Estrazione_P2.HeaderText = "Estrazione_P2"
        Me.Estrazione_P2.Name = "Estrazione_P2"
        Me.Estrazione_P2.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Estrazione_T2"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Estrazione_T2"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'Estrazione_P3
        '
        Me.Estrazione_P3.DataPropertyName = "Estrazione_P3"
        Me.Estrazione_P3.HeaderText = "Estrazione_P3"
        Me.Estrazione_P3.Name = "Estrazione_P3"
        Me.Estrazione_P3.Visible = False
        '
        'Estrazione_T3
        '
        Me.Estrazione_T3.DataPropertyName = "Estrazione_T3"
        Me.Estrazione_T3.HeaderText = "Estrazione_T3"
        Me.Estrazione_T3.Name = "Estrazione_T3"
        Me.Estrazione_T3.Visible = False
        '
        'Estrazione_P4
        '
        Me.Estrazione_P4.DataPropertyName = "Estrazione_P4"
        Me.Estrazione_P4.HeaderText = "Estrazione_P4"
        Me.Estrazione_P4.Name = "Estrazione_P4"
        Me.Estrazione_P4.Visible = False
        '
        'Estrazione_T4
        '
        Me.Estrazione_T4.DataPropertyName = "Estrazione_T4"
        Me.Estrazione_T4.HeaderText = "Estrazione_T4"
        Me.Estrazione_T4.Name = "Estrazione_T4"
        Me.Estrazione_T4.Visible = False
        '
        'Estrazione_P5
        '
        Me.Estrazione_P5.DataPropertyName = "Estrazione_P5"
        Me.Estrazione_P5.HeaderText = "Estrazione_P5"
        Me.Estrazione_P5.Name = "Estrazione_P5"
        Me.Estrazione_P5.Visible = False
        '
        'Estrazione_T5
        '
        Me.Estrazione_T5.DataPropertyName = "Estrazione_T5"
        Me.Estrazione_T5.HeaderText = "Estrazione_T5"
        Me.Estrazione_T5.Name = "Estrazione_T5"
        Me.Estrazione_T5.Visible = False
        '
        'DeltaPo
        '
        Me.DeltaPo.DataPropertyName = "DeltaPo"
        Me.DeltaPo.HeaderText = "DeltaPo"
        Me.DeltaPo.Name = "DeltaPo"
        Me.DeltaPo.Visible = False
        '
        'DeltaP1
        '
        Me.DeltaP1.DataPropertyName = "DeltaP1"
        Me.DeltaP1.HeaderText = "DeltaP1"
        Me.DeltaP1.Name = "DeltaP1"
        Me.DeltaP1.Visible = False
        '
        'DeltAp2
        '
        Me.DeltAp2.DataPropertyName = "DeltAp2"
        Me.DeltAp2.HeaderText = "DeltAp2"
        Me.DeltAp2.Name = "DeltAp2"
        Me.DeltAp2.Visible = False
        '
        'realDIAMETRO
        '
        Me.realDIAMETRO.DataPropertyName = "realDIAMETRO"
        Me.realDIAMETRO.HeaderText = "realDIAMETRO"
        Me.realDIAMETRO.Name = "realDIAMETRO"
        Me.realDIAMETRO.Visible = False
        '
        'Coefficente
        '
        Me.Coefficente.DataPropertyName = "Coefficente"
        Me.Coefficente.HeaderText = "Coefficente"
        Me.Coefficente.Name = "Coefficente"
        Me.Coefficente.Visible = False
        '
        'CoeffEstraz
        '
        Me.CoeffEstraz.DataPropertyName = "CoeffEstraz"
        Me.CoeffEstraz.HeaderText = "CoeffEstraz"
        Me.CoeffEstraz.Name = "CoeffEstraz"
        Me.CoeffEstraz.Visible = False
        '
        'TubiBindingNavigator
        '
        Me.TubiBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TubiBindingNavigator.BindingSource = Me.TubiBindingSource
        Me.TubiBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TubiBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TubiBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TubiBindingNavigatorSaveItem})
        Me.TubiBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TubiBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TubiBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TubiBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TubiBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TubiBindingNavigator.Name = "TubiBindingNavigator"
        Me.TubiBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TubiBindingNavigator.Size = New System.Drawing.Size(1200, 25)
        Me.TubiBindingNavigator.TabIndex = 19
        Me.TubiBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Aggiungi nuovo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Elimina"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TubiBindingNavigatorSaveItem
        '
        Me.TubiBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TubiBindingNavigatorSaveItem.Image = CType(resources.GetObject("TubiBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TubiBindingNavigatorSaveItem.Name = "TubiBindingNavigatorSaveItem"
        Me.TubiBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TubiBindingNavigatorSaveItem.Text = "Salva dati"
        '
        'P_MaxTextBox
        '
        Me.P_MaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "P_Max", True))
        Me.P_MaxTextBox.Location = New System.Drawing.Point(104, 36)
        Me.P_MaxTextBox.Name = "P_MaxTextBox"
        Me.P_MaxTextBox.Size = New System.Drawing.Size(48, 20)
        Me.P_MaxTextBox.TabIndex = 9
        Me.P_MaxTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P_MinTextBox
        '
        Me.P_MinTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "P_Min", True))
        Me.P_MinTextBox.Location = New System.Drawing.Point(319, 36)
        Me.P_MinTextBox.Name = "P_MinTextBox"
        Me.P_MinTextBox.Size = New System.Drawing.Size(48, 20)
        Me.P_MinTextBox.TabIndex = 7
        Me.P_MinTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_TextBox
        '
        Me._TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "%", True))
        Me._TextBox.Location = New System.Drawing.Point(115, 9)
        Me._TextBox.Name = "_TextBox"
        Me._TextBox.Size = New System.Drawing.Size(48, 20)
        Me._TextBox.TabIndex = 5
        Me._TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TempTextBox
        '
        Me.TempTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Temp", True))
        Me.TempTextBox.Location = New System.Drawing.Point(227, 9)
        Me.TempTextBox.Name = "TempTextBox"
        Me.TempTextBox.Size = New System.Drawing.Size(48, 20)
        Me.TempTextBox.TabIndex = 3
        Me.TempTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'P_EstrazioneTextBox
        '
        Me.P_EstrazioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "P_Estrazione", True))
        Me.P_EstrazioneTextBox.Location = New System.Drawing.Point(338, 130)
        Me.P_EstrazioneTextBox.Name = "P_EstrazioneTextBox"
        Me.P_EstrazioneTextBox.Size = New System.Drawing.Size(48, 20)
        Me.P_EstrazioneTextBox.TabIndex = 1
        Me.P_EstrazioneTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.P_EstrazioneTextBox.Visible = False
        '
        'Tolleranza_NTextBox
        '
        Me.Tolleranza_NTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Tolleranza_N", True))
        Me.Tolleranza_NTextBox.Location = New System.Drawing.Point(318, 250)
        Me.Tolleranza_NTextBox.Name = "Tolleranza_NTextBox"
        Me.Tolleranza_NTextBox.Size = New System.Drawing.Size(52, 20)
        Me.Tolleranza_NTextBox.TabIndex = 43
        Me.Tolleranza_NTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tolleranza_PTextBox
        '
        Me.Tolleranza_PTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Tolleranza_P", True))
        Me.Tolleranza_PTextBox.Location = New System.Drawing.Point(115, 250)
        Me.Tolleranza_PTextBox.Name = "Tolleranza_PTextBox"
        Me.Tolleranza_PTextBox.Size = New System.Drawing.Size(47, 20)
        Me.Tolleranza_PTextBox.TabIndex = 41
        Me.Tolleranza_PTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T10TextBox
        '
        Me.Collaudo_T10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T10", True))
        Me.Collaudo_T10TextBox.Location = New System.Drawing.Point(240, 222)
        Me.Collaudo_T10TextBox.Name = "Collaudo_T10TextBox"
        Me.Collaudo_T10TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T10TextBox.TabIndex = 39
        Me.Collaudo_T10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P10TextBox
        '
        Me.Collaudo_P10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P10", True))
        Me.Collaudo_P10TextBox.Location = New System.Drawing.Point(101, 222)
        Me.Collaudo_P10TextBox.Name = "Collaudo_P10TextBox"
        Me.Collaudo_P10TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P10TextBox.TabIndex = 37
        Me.Collaudo_P10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T9TextBox
        '
        Me.Collaudo_T9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T9", True))
        Me.Collaudo_T9TextBox.Location = New System.Drawing.Point(240, 199)
        Me.Collaudo_T9TextBox.Name = "Collaudo_T9TextBox"
        Me.Collaudo_T9TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T9TextBox.TabIndex = 35
        Me.Collaudo_T9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P9TextBox
        '
        Me.Collaudo_P9TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P9", True))
        Me.Collaudo_P9TextBox.Location = New System.Drawing.Point(101, 199)
        Me.Collaudo_P9TextBox.Name = "Collaudo_P9TextBox"
        Me.Collaudo_P9TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P9TextBox.TabIndex = 33
        Me.Collaudo_P9TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T8TextBox
        '
        Me.Collaudo_T8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T8", True))
        Me.Collaudo_T8TextBox.Location = New System.Drawing.Point(240, 176)
        Me.Collaudo_T8TextBox.Name = "Collaudo_T8TextBox"
        Me.Collaudo_T8TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T8TextBox.TabIndex = 31
        Me.Collaudo_T8TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P8TextBox
        '
        Me.Collaudo_P8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P8", True))
        Me.Collaudo_P8TextBox.Location = New System.Drawing.Point(101, 176)
        Me.Collaudo_P8TextBox.Name = "Collaudo_P8TextBox"
        Me.Collaudo_P8TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P8TextBox.TabIndex = 29
        Me.Collaudo_P8TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T7TextBox
        '
        Me.Collaudo_T7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T7", True))
        Me.Collaudo_T7TextBox.Location = New System.Drawing.Point(240, 153)
        Me.Collaudo_T7TextBox.Name = "Collaudo_T7TextBox"
        Me.Collaudo_T7TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T7TextBox.TabIndex = 27
        Me.Collaudo_T7TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P7TextBox
        '
        Me.Collaudo_P7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P7", True))
        Me.Collaudo_P7TextBox.Location = New System.Drawing.Point(101, 153)
        Me.Collaudo_P7TextBox.Name = "Collaudo_P7TextBox"
        Me.Collaudo_P7TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P7TextBox.TabIndex = 25
        Me.Collaudo_P7TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T6TextBox
        '
        Me.Collaudo_T6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T6", True))
        Me.Collaudo_T6TextBox.Location = New System.Drawing.Point(240, 130)
        Me.Collaudo_T6TextBox.Name = "Collaudo_T6TextBox"
        Me.Collaudo_T6TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T6TextBox.TabIndex = 23
        Me.Collaudo_T6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P6TextBox
        '
        Me.Collaudo_P6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P6", True))
        Me.Collaudo_P6TextBox.Location = New System.Drawing.Point(101, 130)
        Me.Collaudo_P6TextBox.Name = "Collaudo_P6TextBox"
        Me.Collaudo_P6TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P6TextBox.TabIndex = 21
        Me.Collaudo_P6TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T5TextBox
        '
        Me.Collaudo_T5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T5", True))
        Me.Collaudo_T5TextBox.Location = New System.Drawing.Point(240, 107)
        Me.Collaudo_T5TextBox.Name = "Collaudo_T5TextBox"
        Me.Collaudo_T5TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T5TextBox.TabIndex = 19
        Me.Collaudo_T5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P5TextBox
        '
        Me.Collaudo_P5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P5", True))
        Me.Collaudo_P5TextBox.Location = New System.Drawing.Point(101, 107)
        Me.Collaudo_P5TextBox.Name = "Collaudo_P5TextBox"
        Me.Collaudo_P5TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P5TextBox.TabIndex = 17
        Me.Collaudo_P5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T4TextBox
        '
        Me.Collaudo_T4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T4", True))
        Me.Collaudo_T4TextBox.Location = New System.Drawing.Point(240, 84)
        Me.Collaudo_T4TextBox.Name = "Collaudo_T4TextBox"
        Me.Collaudo_T4TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T4TextBox.TabIndex = 15
        Me.Collaudo_T4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P4TextBox
        '
        Me.Collaudo_P4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P4", True))
        Me.Collaudo_P4TextBox.Location = New System.Drawing.Point(101, 84)
        Me.Collaudo_P4TextBox.Name = "Collaudo_P4TextBox"
        Me.Collaudo_P4TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P4TextBox.TabIndex = 13
        Me.Collaudo_P4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T3TextBox
        '
        Me.Collaudo_T3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T3", True))
        Me.Collaudo_T3TextBox.Location = New System.Drawing.Point(240, 61)
        Me.Collaudo_T3TextBox.Name = "Collaudo_T3TextBox"
        Me.Collaudo_T3TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T3TextBox.TabIndex = 11
        Me.Collaudo_T3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P3TextBox
        '
        Me.Collaudo_P3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P3", True))
        Me.Collaudo_P3TextBox.Location = New System.Drawing.Point(101, 61)
        Me.Collaudo_P3TextBox.Name = "Collaudo_P3TextBox"
        Me.Collaudo_P3TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P3TextBox.TabIndex = 9
        Me.Collaudo_P3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T2TextBox
        '
        Me.Collaudo_T2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T2", True))
        Me.Collaudo_T2TextBox.Location = New System.Drawing.Point(240, 38)
        Me.Collaudo_T2TextBox.Name = "Collaudo_T2TextBox"
        Me.Collaudo_T2TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T2TextBox.TabIndex = 7
        Me.Collaudo_T2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P2TextBox
        '
        Me.Collaudo_P2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P2", True))
        Me.Collaudo_P2TextBox.Location = New System.Drawing.Point(101, 38)
        Me.Collaudo_P2TextBox.Name = "Collaudo_P2TextBox"
        Me.Collaudo_P2TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P2TextBox.TabIndex = 5
        Me.Collaudo_P2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_T1TextBox
        '
        Me.Collaudo_T1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_T1", True))
        Me.Collaudo_T1TextBox.Location = New System.Drawing.Point(240, 15)
        Me.Collaudo_T1TextBox.Name = "Collaudo_T1TextBox"
        Me.Collaudo_T1TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_T1TextBox.TabIndex = 3
        Me.Collaudo_T1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Collaudo_P1TextBox
        '
        Me.Collaudo_P1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Collaudo_P1", True))
        Me.Collaudo_P1TextBox.Location = New System.Drawing.Point(101, 15)
        Me.Collaudo_P1TextBox.Name = "Collaudo_P1TextBox"
        Me.Collaudo_P1TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Collaudo_P1TextBox.TabIndex = 1
        Me.Collaudo_P1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(537, 428)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(445, 308)
        Me.TabControl1.TabIndex = 23
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Tolleranza_NLabel)
        Me.TabPage1.Controls.Add(Me.Collaudo_P1TextBox)
        Me.TabPage1.Controls.Add(Me.Tolleranza_NTextBox)
        Me.TabPage1.Controls.Add(Collaudo_P1Label)
        Me.TabPage1.Controls.Add(Tolleranza_PLabel)
        Me.TabPage1.Controls.Add(Me.Collaudo_T1TextBox)
        Me.TabPage1.Controls.Add(Me.Tolleranza_PTextBox)
        Me.TabPage1.Controls.Add(Collaudo_T1Label)
        Me.TabPage1.Controls.Add(Collaudo_T10Label)
        Me.TabPage1.Controls.Add(Me.Collaudo_P2TextBox)
        Me.TabPage1.Controls.Add(Me.Collaudo_T10TextBox)
        Me.TabPage1.Controls.Add(Collaudo_P2Label)
        Me.TabPage1.Controls.Add(Collaudo_P10Label)
        Me.TabPage1.Controls.Add(Me.Collaudo_T2TextBox)
        Me.TabPage1.Controls.Add(Me.Collaudo_P10TextBox)
        Me.TabPage1.Controls.Add(Collaudo_T2Label)
        Me.TabPage1.Controls.Add(Collaudo_T9Label)
        Me.TabPage1.Controls.Add(Me.Collaudo_P3TextBox)
        Me.TabPage1.Controls.Add(Me.Collaudo_T9TextBox)
        Me.TabPage1.Controls.Add(Collaudo_P3Label)
        Me.TabPage1.Controls.Add(Collaudo_P9Label)
        Me.TabPage1.Controls.Add(Me.Collaudo_T3TextBox)
        Me.TabPage1.Controls.Add(Me.Collaudo_P9TextBox)
        Me.TabPage1.Controls.Add(Collaudo_T3Label)
        Me.TabPage1.Controls.Add(Collaudo_T8Label)
        Me.TabPage1.Controls.Add(Me.Collaudo_P4TextBox)
        Me.TabPage1.Controls.Add(Me.Collaudo_T8TextBox)
        Me.TabPage1.Controls.Add(Collaudo_P4Label)
        Me.TabPage1.Controls.Add(Collaudo_P8Label)
        Me.TabPage1.Controls.Add(Me.Collaudo_T4TextBox)
        Me.TabPage1.Controls.Add(Me.Collaudo_P8TextBox)
        Me.TabPage1.Controls.Add(Collaudo_T4Label)
        Me.TabPage1.Controls.Add(Collaudo_T7Label)
        Me.TabPage1.Controls.Add(Me.Collaudo_P5TextBox)
        Me.TabPage1.Controls.Add(Me.Collaudo_T7TextBox)
        Me.TabPage1.Controls.Add(Collaudo_P5Label)
        Me.TabPage1.Controls.Add(Collaudo_P7Label)
        Me.TabPage1.Controls.Add(Me.Collaudo_T5TextBox)
        Me.TabPage1.Controls.Add(Me.Collaudo_P7TextBox)
        Me.TabPage1.Controls.Add(Collaudo_T5Label)
        Me.TabPage1.Controls.Add(Collaudo_T6Label)
        Me.TabPage1.Controls.Add(Me.Collaudo_P6TextBox)
        Me.TabPage1.Controls.Add(Me.Collaudo_T6TextBox)
        Me.TabPage1.Controls.Add(Collaudo_P6Label)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(437, 282)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Dati Collaudo"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ChartCollaudo)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(437, 282)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Grafico Collaudo"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ChartCollaudo
        '
        ChartArea3.Name = "ChartArea1"
        Me.ChartCollaudo.ChartAreas.Add(ChartArea3)
        Legend3.Name = "Legend1"
        Me.ChartCollaudo.Legends.Add(Legend3)
        Me.ChartCollaudo.Location = New System.Drawing.Point(8, 6)
        Me.ChartCollaudo.Name = "ChartCollaudo"
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Legend = "Legend1"
        Series3.MarkerColor = System.Drawing.Color.Red
        Series3.Name = "Series1"
        Me.ChartCollaudo.Series.Add(Series3)
        Me.ChartCollaudo.Size = New System.Drawing.Size(420, 270)
        Me.ChartCollaudo.TabIndex = 0
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Location = New System.Drawing.Point(537, 212)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(445, 210)
        Me.TabControl2.TabIndex = 25
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.Estraz_P1TextBox)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Label12)
        Me.TabPage3.Controls.Add(Me.Estraz_T1TextBox)
        Me.TabPage3.Controls.Add(Label14)
        Me.TabPage3.Controls.Add(Me.Estraz_P2TextBox)
        Me.TabPage3.Controls.Add(Label16)
        Me.TabPage3.Controls.Add(Me.Estraz_T2TextBox)
        Me.TabPage3.Controls.Add(Label18)
        Me.TabPage3.Controls.Add(Me.Estraz_P3TextBox)
        Me.TabPage3.Controls.Add(Label20)
        Me.TabPage3.Controls.Add(Me.Estraz_T3TextBox)
        Me.TabPage3.Controls.Add(Label22)
        Me.TabPage3.Controls.Add(Me.Estraz_P4TextBox)
        Me.TabPage3.Controls.Add(Label24)
        Me.TabPage3.Controls.Add(Me.Estraz_T4TextBox)
        Me.TabPage3.Controls.Add(Label26)
        Me.TabPage3.Controls.Add(Me.Estraz_P5TextBox)
        Me.TabPage3.Controls.Add(Label28)
        Me.TabPage3.Controls.Add(Me.Estraz_T5TextBox)
        Me.TabPage3.Controls.Add(Label30)
        Me.TabPage3.Controls.Add(P_MaxLabel)
        Me.TabPage3.Controls.Add(Me.TempTextBox)
        Me.TabPage3.Controls.Add(Me.P_MaxTextBox)
        Me.TabPage3.Controls.Add(Me.P_EstrazioneTextBox)
        Me.TabPage3.Controls.Add(P_MinLabel)
        Me.TabPage3.Controls.Add(P_EstrazioneLabel)
        Me.TabPage3.Controls.Add(Me.P_MinTextBox)
        Me.TabPage3.Controls.Add(TempLabel)
        Me.TabPage3.Controls.Add(_Label)
        Me.TabPage3.Controls.Add(Me._TextBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(437, 184)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Dati Estrazione"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(318, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "C. Estr."
        Me.Label1.Visible = False
        '
        'Estraz_P1TextBox
        '
        Me.Estraz_P1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_P1", True))
        Me.Estraz_P1TextBox.Location = New System.Drawing.Point(88, 65)
        Me.Estraz_P1TextBox.Name = "Estraz_P1TextBox"
        Me.Estraz_P1TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_P1TextBox.TabIndex = 1
        Me.Estraz_P1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(363, 75)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(45, 20)
        Me.TextBox1.TabIndex = 27
        Me.TextBox1.Text = "0"
        Me.TextBox1.Visible = False
        '
        'Estraz_T1TextBox
        '
        Me.Estraz_T1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_T1", True))
        Me.Estraz_T1TextBox.Location = New System.Drawing.Point(227, 65)
        Me.Estraz_T1TextBox.Name = "Estraz_T1TextBox"
        Me.Estraz_T1TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_T1TextBox.TabIndex = 3
        Me.Estraz_T1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Estraz_P2TextBox
        '
        Me.Estraz_P2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_P2", True))
        Me.Estraz_P2TextBox.Location = New System.Drawing.Point(88, 88)
        Me.Estraz_P2TextBox.Name = "Estraz_P2TextBox"
        Me.Estraz_P2TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_P2TextBox.TabIndex = 5
        Me.Estraz_P2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Estraz_T2TextBox
        '
        Me.Estraz_T2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_T2", True))
        Me.Estraz_T2TextBox.Location = New System.Drawing.Point(227, 88)
        Me.Estraz_T2TextBox.Name = "Estraz_T2TextBox"
        Me.Estraz_T2TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_T2TextBox.TabIndex = 7
        Me.Estraz_T2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Estraz_P3TextBox
        '
        Me.Estraz_P3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_P3", True))
        Me.Estraz_P3TextBox.Location = New System.Drawing.Point(88, 111)
        Me.Estraz_P3TextBox.Name = "Estraz_P3TextBox"
        Me.Estraz_P3TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_P3TextBox.TabIndex = 9
        Me.Estraz_P3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Estraz_T3TextBox
        '
        Me.Estraz_T3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_T3", True))
        Me.Estraz_T3TextBox.Location = New System.Drawing.Point(227, 111)
        Me.Estraz_T3TextBox.Name = "Estraz_T3TextBox"
        Me.Estraz_T3TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_T3TextBox.TabIndex = 11
        Me.Estraz_T3TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Estraz_P4TextBox
        '
        Me.Estraz_P4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_P4", True))
        Me.Estraz_P4TextBox.Location = New System.Drawing.Point(88, 134)
        Me.Estraz_P4TextBox.Name = "Estraz_P4TextBox"
        Me.Estraz_P4TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_P4TextBox.TabIndex = 13
        Me.Estraz_P4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Estraz_T4TextBox
        '
        Me.Estraz_T4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_T4", True))
        Me.Estraz_T4TextBox.Location = New System.Drawing.Point(227, 134)
        Me.Estraz_T4TextBox.Name = "Estraz_T4TextBox"
        Me.Estraz_T4TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_T4TextBox.TabIndex = 15
        Me.Estraz_T4TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Estraz_P5TextBox
        '
        Me.Estraz_P5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_P5", True))
        Me.Estraz_P5TextBox.Location = New System.Drawing.Point(88, 157)
        Me.Estraz_P5TextBox.Name = "Estraz_P5TextBox"
        Me.Estraz_P5TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_P5TextBox.TabIndex = 17
        Me.Estraz_P5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Estraz_T5TextBox
        '
        Me.Estraz_T5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TubiBindingSource, "Estrazione_T5", True))
        Me.Estraz_T5TextBox.Location = New System.Drawing.Point(227, 157)
        Me.Estraz_T5TextBox.Name = "Estraz_T5TextBox"
        Me.Estraz_T5TextBox.Size = New System.Drawing.Size(48, 20)
        Me.Estraz_T5TextBox.TabIndex = 19
        Me.Estraz_T5TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ChartEstraz)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(437, 184)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Grafico Estrazione"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ChartEstraz
        '
        ChartArea4.Name = "ChartArea1"
        Me.ChartEstraz.ChartAreas.Add(ChartArea4)
        Legend4.Name = "Legend1"
        Me.ChartEstraz.Legends.Add(Legend4)
        Me.ChartEstraz.Location = New System.Drawing.Point(8, 6)
        Me.ChartEstraz.Name = "ChartEstraz"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Legend = "Legend1"
        Series4.MarkerColor = System.Drawing.Color.Red
        Series4.Name = "Series1"
        Me.ChartEstraz.Series.Add(Series4)
        Me.ChartEstraz.Size = New System.Drawing.Size(420, 172)
        Me.ChartEstraz.TabIndex = 0
        '
        'btnAggiungi
        '
        Me.btnAggiungi.Image = My.Resources.Resources.Database2
        Me.btnAggiungi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAggiungi.Location = New System.Drawing.Point(224, 654)
        Me.btnAggiungi.Name = "btnAggiungi"
        Me.btnAggiungi.Size = New System.Drawing.Size(72, 82)
        Me.btnAggiungi.TabIndex = 26
        Me.btnAggiungi.Text = "Aggiungi"
        Me.btnAggiungi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAggiungi.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Image = My.Resources.Resources.gnome_edit_delete
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.Location = New System.Drawing.Point(116, 654)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(72, 82)
        Me.btnDelete.TabIndex = 24
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnSalva
        '
        Me.btnSalva.Image = My.Resources.Resources.gnome_media_floppy
        Me.btnSalva.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSalva.Location = New System.Drawing.Point(12, 654)
        Me.btnSalva.Name = "btnSalva"
        Me.btnSalva.Size = New System.Drawing.Size(72, 82)
        Me.btnSalva.TabIndex = 20
        Me.btnSalva.Text = "Salva"
        Me.btnSalva.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSalva.UseVisualStyleBackColor = True
        '
        'TubiTableAdapter
        '
        Me.TubiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TubiTableAdapter = Me.TubiTableAdapter
        Me.TableAdapterManager.UpdateOrder = Pressurizzazione.Ricette_TubiDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'cuRicette
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.btnAggiungi)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnSalva)
        Me.Controls.Add(Me.TubiDataGridView)
        Me.Controls.Add(Me.TubiBindingNavigator)
        Me.Controls.Add(Me.gpbDati)
        Me.Controls.Add(Me.lblLabel)
        Me.Name = "cuRicette"
        Me.Size = New System.Drawing.Size(1200, 754)
        Me.gpbDati.ResumeLayout(False)
        Me.gpbDati.PerformLayout()
        CType(Me.TubiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ricette_TubiDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TubiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TubiBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TubiBindingNavigator.ResumeLayout(False)
        Me.TubiBindingNavigator.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.ChartCollaudo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.ChartEstraz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
