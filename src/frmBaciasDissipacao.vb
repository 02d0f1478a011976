' Declares the Windows Forms designer half of a partial form class for sizing a dissipation basin.
' It holds input text boxes for width, flow and Y1, result labels for energy, Froude number, Y2,
' length, basin type, entry and exit velocities, wall height and freeboard, plus picture boxes,
' buttons, a progress bar, a timer and a report grid. The constructor builds the controls, Dispose
' releases the designer container, and the last fields keep state shared by the other half of the
' class.
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmBaciasDissipacao
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when called from the finalizer, and then the managed container must
        ' not be touched, so only an explicit Dispose releases it.
        If Disposing Then
            ' The container can be Nothing when no component on the form needed one, so the check
            ' avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths and releases the form's own window resources.
        MyBase.Dispose(Disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses attach when the field is assigned.
    ''' Public access is limited in practice to the assembly, because the class itself is Friend.
    ''' </summary>
    Public WithEvents lbllegenda_bacias As System.Windows.Forms.Label
    Public WithEvents txtLargura_bacias As System.Windows.Forms.TextBox
    Public WithEvents txtVazao_Bacias As System.Windows.Forms.TextBox
    Public WithEvents txtY1_bacias As System.Windows.Forms.TextBox
    Public WithEvents lblLargura_montante_bacias As System.Windows.Forms.Label
    Public WithEvents lblY1_bacias As System.Windows.Forms.Label
    Public WithEvents lblVazao_Bacias As System.Windows.Forms.Label
    Public WithEvents frabacias1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Inputs and results sit on two separate tab pages, and the group boxes are laid out inside
    ''' them.
    ''' </summary>
    Public WithEvents _SSTabBacias_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents lblRespVelocidade_saida_bacias As System.Windows.Forms.Label
    Public WithEvents lblVelocidade_saida_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_Tipo_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_lL_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_Y2_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_Froude_bacias As System.Windows.Forms.Label
    Public WithEvents lblResp_Energia_bacias As System.Windows.Forms.Label
    Public WithEvents lblTipo_bacias As System.Windows.Forms.Label
    Public WithEvents lblL_bacias As System.Windows.Forms.Label
    Public WithEvents lblY2_bacias As System.Windows.Forms.Label
    Public WithEvents lblFroude_bacias As System.Windows.Forms.Label
    Public WithEvents lblEnergia_bacias As System.Windows.Forms.Label
    Public WithEvents frabacias3 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBacias_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents cmdTerminar2_bacias As System.Windows.Forms.Button
    Public WithEvents cmdRelatorio2_bacias As System.Windows.Forms.Button
    Public WithEvents lblClassificacao_bacia As System.Windows.Forms.Label
    ''' <summary>
    ''' Three pictures, one per basin type, named II, III and IV.
    ''' </summary>
    Public WithEvents imgTipoIV As System.Windows.Forms.PictureBox
    Public WithEvents imgTipoIII As System.Windows.Forms.PictureBox
    Public WithEvents imgTipoII As System.Windows.Forms.PictureBox
    Public WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdTerminar1_bacias As System.Windows.Forms.Button
    Public WithEvents cmdVisualizar_bacias As System.Windows.Forms.Button
    Public WithEvents cmdRelatorio1_bacias As System.Windows.Forms.Button
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents cmdExcel As System.Windows.Forms.Button
    Public WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents cmdCancelar_bacias As System.Windows.Forms.Button
    Public WithEvents cmdCalcular_bacias As System.Windows.Forms.Button
    Public WithEvents lblVelocidadeEntradaResp As System.Windows.Forms.Label
    Public WithEvents lblVelocidadeEntrada As System.Windows.Forms.Label
    Public WithEvents lblAlturaParedeResp As System.Windows.Forms.Label
    Public WithEvents lblAlturaParede As System.Windows.Forms.Label
    Public WithEvents lblBordaLivreResp As System.Windows.Forms.Label
    Public WithEvents lblBordaLivre As System.Windows.Forms.Label
    Public WithEvents cmdBLHelp As System.Windows.Forms.Button
    Public WithEvents lblEntradaDados As System.Windows.Forms.Label
    Public WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' These two columns are Friend, while Coluna1 and Coluna2 are Public, so only the latter pair
    ''' is reachable through the same access as the other controls.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Starts as Nothing, so any code that reads it before a value is assigned gets no string.
    ''' </summary>
    Private Tipo_bacia As String 'declarada na seção geral

    'variaveis de controle de pags.
    Private controleAba As Integer

    'controle de posisao
    Private controle As Integer
    'Alterada para ajustar para velocidades baixas a partir de uma altura da tabela maior
    Private limiteColuna As Integer = 2200

End Class
