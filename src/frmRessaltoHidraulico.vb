' Declares the controls and a few private state fields of the frmRessaltoHidraulico form, along
' with its disposal logic and constructor. The control fields are declared WithEvents, so handlers
' elsewhere in the partial class can attach to them through Handles clauses. The constructor calls
' InitializeComponent and Dispose releases the components container, so together they bracket the
' form's lifetime. Option Explicit On makes every variable in this file need a declaration.
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are released only when Disposing is True, meaning an explicit Dispose call
        ' rather than the finalizer path.
        If Disposing Then
            ' components stays Nothing when no container-owned components were created, so it is
            ' checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form call runs whether or not Disposing is True, so the window handle and child
        ' controls are always freed.
        MyBase.Dispose(Disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are Public, so code outside this class can read or change their state
    ''' directly.
    ''' </summary>
    Public WithEvents optCircular_ressalto As System.Windows.Forms.RadioButton
    Public WithEvents optTriangular_ressalto As System.Windows.Forms.RadioButton
    Public WithEvents optTrapezoidal_ressalto As System.Windows.Forms.RadioButton
    Public WithEvents optRetangular_Ressalto As System.Windows.Forms.RadioButton
    Public WithEvents fraRessalto1 As System.Windows.Forms.GroupBox
    Public WithEvents chkInclinacao_ressalto As System.Windows.Forms.CheckBox
    Public WithEvents optY2 As System.Windows.Forms.RadioButton
    Public WithEvents optY1 As System.Windows.Forms.RadioButton
    Public WithEvents fraRessalto2 As System.Windows.Forms.GroupBox
    Public WithEvents txtRessalto4 As System.Windows.Forms.TextBox
    Public WithEvents txtRessalto3 As System.Windows.Forms.TextBox
    Public WithEvents txtRessalto2 As System.Windows.Forms.TextBox
    Public WithEvents txtRessalto1 As System.Windows.Forms.TextBox
    Public WithEvents lblRessalto4 As System.Windows.Forms.Label
    Public WithEvents lblRessalto3 As System.Windows.Forms.Label
    Public WithEvents lblRessalto2 As System.Windows.Forms.Label
    Public WithEvents lblRessalto1 As System.Windows.Forms.Label
    Public WithEvents fraRessalto3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdCancelar_ressalto As System.Windows.Forms.Button
    Public WithEvents cmdCalcular_ressalto As System.Windows.Forms.Button
    Public WithEvents _SSTabRessalto_Hidraulico_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents cmdRelatorio1_ressalto As System.Windows.Forms.Button
    Public WithEvents cmdVisualizar_ressalto As System.Windows.Forms.Button
    Public WithEvents cmdTerminar1_ressalto As System.Windows.Forms.Button
    Public WithEvents lblResposta1_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResultado1_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResposta8_ressalto As System.Windows.Forms.Label
    ''' <summary>
    ''' SaveFileDialog1 and the Friend controls that follow can be reached only from within the same
    ''' assembly, unlike the Public ones above.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdInformacao_declividade As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblProf_montante_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblFroud2_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblPerda_carga_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblCompr_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblVeloc2_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblVeloc1_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblProf_jusante_ressalto As System.Windows.Forms.Label
    Friend WithEvents lblFroud1_ressalto As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Foco_ressalto is the only Public field that is not a control, so other code can read or set
    ''' it.
    ''' </summary>
    Public Foco_ressalto As String
    ''' <summary>
    ''' These Short and Integer fields start at zero and keep state between the form's event
    ''' handlers.
    ''' </summary>
    Dim opcao1 As Short
    Dim opcao As Short
    Dim cheque As Short
    Dim controleRessalto As Integer
    Dim numerotxt As Integer
    ''' <summary>
    ''' limiteColuna is the only field with an initializer, and it gets 2230 when the instance is
    ''' created, before the constructor body runs.
    ''' </summary>
    Private limiteColuna As Integer = 2230

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
