<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cuHome2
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnCollaudo = New System.Windows.Forms.Button()
        Me.btnEstrazione = New System.Windows.Forms.Button()
        Me.dgvRicette = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Descrizione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Diametro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblLabel = New System.Windows.Forms.Label()
        Me.txtCartellino = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.dgvRicette, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCollaudo
        '
        Me.btnCollaudo.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCollaudo.Font = New System.Drawing.Font("Arial", 26.0!, System.Drawing.FontStyle.Bold)
        Me.btnCollaudo.Location = New System.Drawing.Point(525, 732)
        Me.btnCollaudo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCollaudo.Name = "btnCollaudo"
        Me.btnCollaudo.Size = New System.Drawing.Size(230, 60)
        Me.btnCollaudo.TabIndex = 13
        Me.btnCollaudo.Text = "Collaudo"
        Me.btnCollaudo.UseVisualStyleBackColor = False
        '
        'btnEstrazione
        '
        Me.btnEstrazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEstrazione.Font = New System.Drawing.Font("Arial", 26.0!, System.Drawing.FontStyle.Bold)
        Me.btnEstrazione.Location = New System.Drawing.Point(153, 732)
        Me.btnEstrazione.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEstrazione.Name = "btnEstrazione"
        Me.btnEstrazione.Size = New System.Drawing.Size(230, 60)
        Me.btnEstrazione.TabIndex = 12
        Me.btnEstrazione.Text = "Estrazione"
        Me.btnEstrazione.UseVisualStyleBackColor = False
        '
        'dgvRicette
        '
        Me.dgvRicette.AllowUserToAddRows = False
        Me.dgvRicette.AllowUserToDeleteRows = False
        Me.dgvRicette.AllowUserToResizeColumns = False
        Me.dgvRicette.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRicette.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvRicette.ColumnHeadersHeight = 40
        Me.dgvRicette.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvRicette.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Descrizione, Me.Diametro})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRicette.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvRicette.Location = New System.Drawing.Point(73, 118)
        Me.dgvRicette.Margin = New System.Windows.Forms.Padding(2)
        Me.dgvRicette.MultiSelect = False
        Me.dgvRicette.Name = "dgvRicette"
        Me.dgvRicette.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRicette.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvRicette.RowHeadersVisible = False
        Me.dgvRicette.RowHeadersWidth = 50
        Me.dgvRicette.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvRicette.RowTemplate.Height = 40
        Me.dgvRicette.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRicette.Size = New System.Drawing.Size(772, 574)
        Me.dgvRicette.TabIndex = 11
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID.Width = 70
        '
        'Descrizione
        '
        Me.Descrizione.HeaderText = "Descrizione"
        Me.Descrizione.Name = "Descrizione"
        Me.Descrizione.ReadOnly = True
        Me.Descrizione.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Descrizione.Width = 450
        '
        'Diametro
        '
        Me.Diametro.HeaderText = "Diametro"
        Me.Diametro.Name = "Diametro"
        Me.Diametro.ReadOnly = True
        Me.Diametro.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Diametro.Width = 210
        '
        'lblLabel
        '
        Me.lblLabel.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblLabel.Font = New System.Drawing.Font("Arial Black", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblLabel.Location = New System.Drawing.Point(-9, 0)
        Me.lblLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.Size = New System.Drawing.Size(939, 37)
        Me.lblLabel.TabIndex = 14
        Me.lblLabel.Text = "Selezione Tipo Pompa 2"
        Me.lblLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCartellino
        '
        Me.txtCartellino.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCartellino.Font = New System.Drawing.Font("Arial Black", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCartellino.Location = New System.Drawing.Point(382, 75)
        Me.txtCartellino.MaxLength = 6
        Me.txtCartellino.Name = "txtCartellino"
        Me.txtCartellino.Size = New System.Drawing.Size(149, 34)
        Me.txtCartellino.TabIndex = 17
        Me.txtCartellino.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(382, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 22)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Cartellino"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cuHome2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.txtCartellino)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnCollaudo)
        Me.Controls.Add(Me.btnEstrazione)
        Me.Controls.Add(Me.lblLabel)
        Me.Controls.Add(Me.dgvRicette)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "cuHome2"
        Me.Size = New System.Drawing.Size(920, 820)
        CType(Me.dgvRicette, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCollaudo As System.Windows.Forms.Button
    Friend WithEvents btnEstrazione As System.Windows.Forms.Button
    Protected WithEvents dgvRicette As System.Windows.Forms.DataGridView
    Friend WithEvents lblLabel As System.Windows.Forms.Label
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Descrizione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Diametro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCartellino As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
