<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBueiros
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	'Descartar substituições de formulário para limpar a lista de componentes.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Exigido pelo Windows Form Designer
	Private components As System.ComponentModel.IContainer

    Public WithEvents _SSTabBueiros_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents cmdTerminar1_bueiro As System.Windows.Forms.Button
    Public WithEvents cmdVisualizar_bueiro As System.Windows.Forms.Button
    Public WithEvents cmdRelatorio1_bueiro As System.Windows.Forms.Button
    Public WithEvents lblResultado2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado3_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado4_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado5_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado6_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta3_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta4_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta5_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta6_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResultado1_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta1_bueiro As System.Windows.Forms.Label
    Public WithEvents frabueiro5 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBueiros_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents cmdTerminar2_bueiro As System.Windows.Forms.Button
    Public WithEvents cmdRelatorio2_bueiro As System.Windows.Forms.Button
    Public WithEvents lblLegenda2_figura As System.Windows.Forms.Label
    Public WithEvents lblLegenda1_figura As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private opcao_material As Short
    Private opcao_tipo As Short
    Private opcao_condição As Short
    Private Regime_bueiro As String
    Private Funcionamento_bueiro As String
    Private Nova_alternativa As String
    Private controleBueiros As Integer
    Private tipoCanal As String
    Private limitecoluna As Integer = 2580
End Class
