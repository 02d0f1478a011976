' Declares the controls and private fields of a Windows Forms form. The constructor builds the
' interface, and Dispose releases the designer's component container. The control fields are
' WithEvents, so event handlers declared with Handles attach to whatever object each field
' currently holds. The form's counters and state fields are also declared here.
Imports System.io
Imports Microsoft.Office.Interop
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields below have no initializers and stay Nothing until InitializeComponent
    ''' assigns them, so no code may touch a control before this call returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call. On the finalizer path, other
        ' managed objects may already be finalized, so the container is left alone.
        If Disposing Then
            ' The container is Nothing when no component was ever registered in it, and this check
            ' prevents a NullReferenceException in that case.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form cleanup must run on both paths, so this call sits outside both conditions.
        MyBase.Dispose(Disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a different object to a WithEvents field moves its Handles-bound handlers to the
    ''' new object and detaches them from the old one.
    ''' </summary>
    Public WithEvents optcr_circular As System.Windows.Forms.RadioButton
    Public WithEvents optcr_triangular As System.Windows.Forms.RadioButton
    Public WithEvents optcr_trapezoidal As System.Windows.Forms.RadioButton
    Public WithEvents optcr_retangular As System.Windows.Forms.RadioButton
    Public WithEvents fracr_1 As System.Windows.Forms.GroupBox
    Public WithEvents optcr_vazão As System.Windows.Forms.RadioButton
    Public WithEvents optcr_profundidade As System.Windows.Forms.RadioButton
    Public WithEvents fracr_2 As System.Windows.Forms.GroupBox
    Public WithEvents txtcr_variável3 As System.Windows.Forms.TextBox
    Public WithEvents txtcr_variável2 As System.Windows.Forms.TextBox
    Public WithEvents txtcr_variável1 As System.Windows.Forms.TextBox
    Public WithEvents lblcr_variável3 As System.Windows.Forms.Label
    Public WithEvents lblcr_variável2 As System.Windows.Forms.Label
    Public WithEvents lblcr_variável1 As System.Windows.Forms.Label
    Public WithEvents fracr_3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcr_calcular As System.Windows.Forms.Button
    Public WithEvents cmdcr_cancelar As System.Windows.Forms.Button
    Public WithEvents _SSTabcr_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents lblcr_resultados9 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados99 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados44 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados55 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados66 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados88 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados77 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados8 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados7 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados6 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados5 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados4 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados3 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados2 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados1 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados33 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados22 As System.Windows.Forms.Label
    Public WithEvents lblcr_resultados11 As System.Windows.Forms.Label
    Public WithEvents fracr_4 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcr_relatório As System.Windows.Forms.Button
    Public WithEvents cmdcr_terminar As System.Windows.Forms.Button
    Public WithEvents _SSTabcr_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents fracr_11 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These Friend fields are visible only inside this assembly, while the Public ones above can
    ''' be reached from any code holding a reference to the form.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Byte holds 0 to 255. With VB's default overflow checking, incrementing past 255 throws
    ''' OverflowException instead of wrapping.
    ''' </summary>
    Dim K As Byte ' variável utilizada para 'contar ocorrência'
    Dim W As Byte ' variável utilizada para 'contar ocorrência'
    ''' <summary>
    ''' Short holds -32768 to 32767.
    ''' </summary>
    Dim BT As Short
    Dim controleCritico As Integer
    Dim numerotxt As Integer

    ''' <summary>
    ''' Class-level Dim is Private. This initializer runs as part of construction before the
    ''' constructor body, so limiteColuna already holds 3290 when InitializeComponent runs.
    ''' </summary>
    Dim limiteColuna As Integer = 3290

End Class
