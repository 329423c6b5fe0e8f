<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cuRicette
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents lblLabel As Label
    Friend WithEvents gpbDati As System.Windows.Forms.GroupBox
    Friend WithEvents TubiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TubiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ricette_TubiDataSet As Pressurizzazione.Ricette_TubiDataSet
    Friend WithEvents TubiBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TubiBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TubiTableAdapter As Pressurizzazione.Ricette_TubiDataSetTableAdapters.TubiTableAdapter
    Friend WithEvents TableAdapterManager As Pressurizzazione.Ricette_TubiDataSetTableAdapters.TableAdapterManager
    Friend WithEvents btnSalva As Button
    Friend WithEvents DescrizioneTextBox As TextBox
    Friend WithEvents DiametroTextBox As TextBox
    Friend WithEvents P_MaxTextBox As TextBox
    Friend WithEvents P_MinTextBox As TextBox
    Friend WithEvents _TextBox As TextBox
    Friend WithEvents TempTextBox As TextBox
    Friend WithEvents P_EstrazioneTextBox As TextBox
    Friend WithEvents Tolleranza_NTextBox As TextBox
    Friend WithEvents Tolleranza_PTextBox As TextBox
    Friend WithEvents Collaudo_T10TextBox As TextBox
    Friend WithEvents Collaudo_P10TextBox As TextBox
    Friend WithEvents Collaudo_T9TextBox As TextBox
    Friend WithEvents Collaudo_P9TextBox As TextBox
    Friend WithEvents Collaudo_T8TextBox As TextBox
    Friend WithEvents Collaudo_P8TextBox As TextBox
    Friend WithEvents Collaudo_T7TextBox As TextBox
    Friend WithEvents Collaudo_P7TextBox As TextBox
    Friend WithEvents Collaudo_T6TextBox As TextBox
    Friend WithEvents Collaudo_P6TextBox As TextBox
    Friend WithEvents Collaudo_T5TextBox As TextBox
    Friend WithEvents Collaudo_P5TextBox As TextBox
    Friend WithEvents Collaudo_T4TextBox As TextBox
    Friend WithEvents Collaudo_P4TextBox As TextBox
    Friend WithEvents Collaudo_T3TextBox As TextBox
    Friend WithEvents Collaudo_P3TextBox As TextBox
    Friend WithEvents Collaudo_T2TextBox As TextBox
    Friend WithEvents Collaudo_P2TextBox As TextBox
    Friend WithEvents Collaudo_T1TextBox As TextBox
    Friend WithEvents Collaudo_P1TextBox As TextBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents ChartCollaudo As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents btnDelete As Button
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Estraz_P1TextBox As TextBox
    Friend WithEvents Estraz_T1TextBox As TextBox
    Friend WithEvents Estraz_P2TextBox As TextBox
    Friend WithEvents Estraz_T2TextBox As TextBox
    Friend WithEvents Estraz_P3TextBox As TextBox
    Friend WithEvents Estraz_T3TextBox As TextBox
    Friend WithEvents Estraz_P4TextBox As TextBox
    Friend WithEvents Estraz_T4TextBox As TextBox
    Friend WithEvents Estraz_P5TextBox As TextBox
    Friend WithEvents Estraz_T5TextBox As TextBox
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents ChartEstraz As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CoefficenteTextBox As TextBox
    Friend WithEvents CoeffEstrazTextBox As TextBox
    Friend WithEvents RealDIAMETROTextBox As TextBox
    Friend WithEvents DeltAp2TextBox As TextBox
    Friend WithEvents DeltaP1TextBox As TextBox
    Friend WithEvents DeltaPoTextBox As TextBox
    Friend WithEvents btnAggiungi As Button
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As DataGridViewTextBoxColumn
    Friend WithEvents Estrazione_P1 As DataGridViewTextBoxColumn
    Friend WithEvents Estrazione_T1 As DataGridViewTextBoxColumn
    Friend WithEvents Estrazione_P2 As DataGridViewTextBoxColumn
    Friend WithEvents Estrazione_P3 As DataGridViewTextBoxColumn
    Friend WithEvents Estrazione_T3 As DataGridViewTextBoxColumn
    Friend WithEvents Estrazione_P4 As DataGridViewTextBoxColumn
    Friend WithEvents Estrazione_T4 As DataGridViewTextBoxColumn
    Friend WithEvents Estrazione_P5 As DataGridViewTextBoxColumn
    Friend WithEvents Estrazione_T5 As DataGridViewTextBoxColumn
    Friend WithEvents DeltaPo As DataGridViewTextBoxColumn
    Friend WithEvents DeltaP1 As DataGridViewTextBoxColumn
    Friend WithEvents DeltAp2 As DataGridViewTextBoxColumn
    Friend WithEvents realDIAMETRO As DataGridViewTextBoxColumn
    Friend WithEvents Coefficente As DataGridViewTextBoxColumn
    Friend WithEvents CoeffEstraz As DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CoeffEstrazLabel As Label
End Class
