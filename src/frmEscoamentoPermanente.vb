' Partial Windows Forms class that declares the form's controls, a few working fields and its
' constructor and disposal. The controls are option buttons, text boxes with matching labels,
' result labels, command buttons, group boxes, a tab page, a data grid, a progress bar, a timer
' and a save dialog. The constructor runs InitializeComponent before anything else, and Dispose
' releases the component container before handing cleanup to the base form.
Imports System.Drawing.Image
Imports System.Math
Imports System.Drawing.Drawing2D.GraphicsPath
Imports Microsoft.Office.Interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Public WithEvents fields can be reached from outside the form, and any method declared with
    ''' Handles on one of them is attached when a control is assigned to that field.
    ''' </summary>
    Public WithEvents optcs_FUniversal As System.Windows.Forms.RadioButton
    Public WithEvents optcs_HazenWilliams As System.Windows.Forms.RadioButton
    Public WithEvents cmdcs_ajuda As System.Windows.Forms.Button
    Public WithEvents fracs_1 As System.Windows.Forms.GroupBox
    Public WithEvents optcs_vazãoD As System.Windows.Forms.RadioButton
    Public WithEvents optcs_diâmetroV As System.Windows.Forms.RadioButton
    Public WithEvents optcs_vzv As System.Windows.Forms.RadioButton
    Public WithEvents optcs_vzpcu As System.Windows.Forms.RadioButton
    Public WithEvents optcs_dpcu As System.Windows.Forms.RadioButton
    Public WithEvents optcs_vpcu As System.Windows.Forms.RadioButton
    Public WithEvents fracs_2 As System.Windows.Forms.GroupBox
    Public WithEvents txtcs_variável4 As System.Windows.Forms.TextBox
    Public WithEvents txtcs_variável3 As System.Windows.Forms.TextBox
    Public WithEvents txtcs_variável2 As System.Windows.Forms.TextBox
    Public WithEvents txtcs_variável1 As System.Windows.Forms.TextBox
    Public WithEvents cmdcs_Tab2 As System.Windows.Forms.Button
    Public WithEvents cmdcs_Tab1 As System.Windows.Forms.Button
    Public WithEvents lblcs_variável4 As System.Windows.Forms.Label
    Public WithEvents lblcs_variável3 As System.Windows.Forms.Label
    Public WithEvents lblcs_variável2 As System.Windows.Forms.Label
    Public WithEvents lblcs_variável1 As System.Windows.Forms.Label
    Public WithEvents fracs_3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcs_calcular As System.Windows.Forms.Button
    Public WithEvents cmdcs_cancelar As System.Windows.Forms.Button
    Public WithEvents _SSTabcs_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents cmdcs_terminar As System.Windows.Forms.Button
    Public WithEvents cmdcs_relatório As System.Windows.Forms.Button
    Public WithEvents lblcs_resultados11 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados22 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados33 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados1 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados2 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados3 As System.Windows.Forms.Label
    ''' <summary>
    ''' These fields are Friend rather than Public, so code outside this assembly cannot reach them.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update ProgressBar1
    ''' and the labels without marshaling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid has exactly the two text columns declared below, so rows added to it carry two
    ''' cells.
    ''' </summary>
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' W is a Byte, so it holds 0 to 255. The arrays declared with (5) hold six elements each,
    ''' indexed 0 to 5.
    ''' </summary>
    Dim W As Byte                   'Marcador da equação universal usada
    'Vazão
    Dim Auxil1(5) As Single         'Vetor com auxiliares do coeficiente de Maning
    'Altura Piezométrica
    Dim Auxil2(5) As Single         'Vetor com auxiliares do coeficiente de Maning
    'Relatório
    Dim controleEscPermanente As Integer

    'Limite de colunas para análises relativas a algumas variáveis,
    'exemplo: para velocidades acima limiteColuna, o sistema anunciará
    'alerta de desconforto operacional à rede.
    Dim limiteColuna As Integer = 3090

    ''' <summary>
    ''' Every WithEvents field stays Nothing until InitializeComponent assigns it, so the controls
    ''' can be used only after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so managed components are released
        ' only then.
        If Disposing Then
            ' The components field may never have been assigned, so it is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths, so the form's own resources are released either way.
        MyBase.Dispose(Disposing)
    End Sub

End Class
