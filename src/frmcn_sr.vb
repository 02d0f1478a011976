' Declares a Windows Forms dialog: option buttons grouped in frames, five numbered text boxes each
' paired with a label, command buttons, a check box, a two-column grid, a save dialog, a progress
' bar and a timer. It also declares working fields shared by the form's methods. The constructor
' builds the controls, and Dispose releases the component container.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmcn_sr
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	''' <summary>
	''' MyBase.New must run first. InitializeComponent then creates every control, so the WithEvents
	''' fields below stay Nothing until it returns.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only on an explicit Dispose call. On the finalizer path, managed
		' objects such as the component container are left alone.
		If Disposing Then
			' The container may never have been created, so it is checked before use.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs whether Disposing is True or False, so the form's own resources are
		' always released.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' Because the field is WithEvents, assigning a new control to it moves any Handles-bound
	''' handlers onto the new instance.
	''' </summary>
	Public WithEvents cmdsr_cancelar As System.Windows.Forms.Button
	Public WithEvents cmdsr_calcular As System.Windows.Forms.Button
	Public WithEvents optsr_Profundidade As System.Windows.Forms.RadioButton
	Public WithEvents optsr_Vazao As System.Windows.Forms.RadioButton
	Public WithEvents optsr_CManning As System.Windows.Forms.RadioButton
	Public WithEvents optsr_declividade As System.Windows.Forms.RadioButton
	Public WithEvents frasr_2 As System.Windows.Forms.GroupBox
	Public WithEvents chksr_relYD As System.Windows.Forms.CheckBox
	Public WithEvents frasr_3 As System.Windows.Forms.GroupBox
	Public WithEvents cmdsr_TabManning As System.Windows.Forms.Button
	Public WithEvents txtsr_variável1 As System.Windows.Forms.TextBox
	Public WithEvents txtsr_variável2 As System.Windows.Forms.TextBox
	Public WithEvents txtsr_variável3 As System.Windows.Forms.TextBox
	Public WithEvents txtsr_variável4 As System.Windows.Forms.TextBox
	Public WithEvents txtsr_variável5 As System.Windows.Forms.TextBox
	Public WithEvents lblsr_variável1 As System.Windows.Forms.Label
	Public WithEvents lblsr_variável2 As System.Windows.Forms.Label
	Public WithEvents lblsr_variável3 As System.Windows.Forms.Label
	Public WithEvents lblsr_variável4 As System.Windows.Forms.Label
	Public WithEvents lblsr_variável5 As System.Windows.Forms.Label
	Public WithEvents frasr_4 As System.Windows.Forms.GroupBox
	Public WithEvents optsr_retangular As System.Windows.Forms.RadioButton
	Public WithEvents optsr_trapezoidal As System.Windows.Forms.RadioButton
	Public WithEvents optsr_triangular As System.Windows.Forms.RadioButton
	Public WithEvents optsr_circular As System.Windows.Forms.RadioButton
	Public WithEvents frasr_1 As System.Windows.Forms.GroupBox
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Friend WithEvents lblTipo As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
	Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
	Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region 

	''' <summary>
	''' These fields persist for the form's lifetime. Short holds only -32768 to 32767.
	''' </summary>
	Dim Auxiliar As Short
    Dim W As Short, K As Short, BT As Short, Qp As Short
    ''' <summary>
    ''' An upper bound of 5 gives six elements, indexed 0 to 5.
    ''' </summary>
    Private Auxil1(5) As Single
	Private Auxil2(5) As Single
    Dim controleSecoes As Integer
    Dim numerotxt As Integer
    ''' <summary>
    ''' This initializer runs right after MyBase.New, before InitializeComponent.
    ''' </summary>
    Dim limiteColuna As Integer = 3090
End Class
