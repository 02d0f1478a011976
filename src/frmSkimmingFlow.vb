' Holds the designer-managed half of a Windows Forms dialog: its constructor, its disposal logic,
' the control fields its layout uses, and a few private working fields. The constructor builds the
' controls through InitializeComponent, and Dispose releases the components container before the
' base form. With Option Strict Off, assignments into the Short and Single fields below narrow
' implicitly, without an explicit conversion.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Friend Class frmSkimmingFlow
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Every control field stays Nothing until InitializeComponent runs, so code that touches the
	''' controls must run after this call.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only on an explicit Dispose call; on the finalizer path it is False,
		' and the managed components are left alone.
		If Disposing Then
			' The container may be Nothing when the layout created no components that needed it.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base form's cleanup runs whether or not Disposing is True.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents lets methods bind to these controls' events through Handles clauses.
	''' </summary>
	Public WithEvents txtAltura_degr_Escadas As System.Windows.Forms.TextBox
	Public WithEvents txtLargura_Escadas As System.Windows.Forms.TextBox
	Public WithEvents txtComprimento_Escada As System.Windows.Forms.TextBox
	Public WithEvents txtAltura_Escadas As System.Windows.Forms.TextBox
	Public WithEvents txtVazao_Escadas As System.Windows.Forms.TextBox
	Public WithEvents lblAltura_degr_Escadas As System.Windows.Forms.Label
	Public WithEvents lblLargura_Escadas As System.Windows.Forms.Label
	Public WithEvents lblComprimento_Escadas As System.Windows.Forms.Label
	Public WithEvents lblVazao_Escadas As System.Windows.Forms.Label
	Public WithEvents lblAltura_Total_Escadas As System.Windows.Forms.Label
	Public WithEvents fraEscadas1 As System.Windows.Forms.GroupBox
	Public WithEvents cmdCancelar_Escadas As System.Windows.Forms.Button
	Public WithEvents cmdCalcular_Escadas As System.Windows.Forms.Button
	Public WithEvents lbllegenda_Escadas As System.Windows.Forms.Label
	Public WithEvents _SSTabEscadas_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Public WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents _SSTabEscadas_TabPage3 As System.Windows.Forms.TabPage
	Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
	Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
	Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents _SSTabEscadas_TabPage4 As System.Windows.Forms.TabPage
	Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
	Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
	Public WithEvents marcacaoPonto As System.Windows.Forms.PictureBox
	Public WithEvents PictureBox3 As System.Windows.Forms.PictureBox
	Public WithEvents lblcondicaoProjeto As System.Windows.Forms.Label
	Public WithEvents cmdRiscoCavitacao2 As System.Windows.Forms.Button
	Public WithEvents cmdInfo As System.Windows.Forms.Button
	Public WithEvents lblEntradaDados As System.Windows.Forms.Label
	''' <summary>
	''' The grid has exactly two text columns, the two declared next.
	''' </summary>
	Public WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
	Public WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
	Public WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region
	
	''' <summary>
	''' Dim at class level makes these fields Private to the form instance.
	''' </summary>
	Dim Classificação As String
	Dim Auxiliar As Short
	
	''' <summary>
	''' Short holds values from -32768 to 32767, so a larger number assigned here overflows at run
	''' time.
	''' </summary>
	Dim W As Short
	Dim K As Short
	Dim BT As Short
	
	Dim Qp As Short
	
	''' <summary>
	''' The upper bound is 5, so each array has six elements, indexed 0 through 5.
	''' </summary>
	Dim Auxil1(5) As Single
	Dim Auxil2(5) As Single
	
	Dim controleSkimming As Integer
	
	''' <summary>
	''' This initializer runs during construction, after MyBase.New and before InitializeComponent.
	''' </summary>
	Dim limiteColuna As Integer = 2230
	
End Class
