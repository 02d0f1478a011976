' Holds the designer-side half of a Windows form whose partial class is split across files. It
' declares the form's controls: the action buttons, four shape option buttons, six label and text
' box pairs, two tab pages, the data grids with their columns, a chart, a progress bar and a
' timer. It also declares form-level working state: Short flags, small scratch arrays, two large
' per-point Single arrays and Double scalars. The constructor builds the controls through
' InitializeComponent, and Dispose releases the components container before handing off to the
' base Form.
Imports System.Math
Imports System.Geral
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control below is declared WithEvents, so any handler in this class with a matching
    ''' Handles clause attaches to it automatically. The Public ones can be reached from code
    ''' outside the form, while the Friend ones are visible only inside this assembly.
    ''' </summary>
    Public WithEvents cmdgv_calcular As System.Windows.Forms.Button
    Public WithEvents cmdgv_cancelar As System.Windows.Forms.Button
    Public WithEvents optgv_retangular As System.Windows.Forms.RadioButton
    Public WithEvents optgv_trapezoidal As System.Windows.Forms.RadioButton
    Public WithEvents optgv_triangular As System.Windows.Forms.RadioButton
    Public WithEvents optgv_circular As System.Windows.Forms.RadioButton
    Public WithEvents fragv_1 As System.Windows.Forms.GroupBox
    Public WithEvents cmdgv_TabManning As System.Windows.Forms.Button
    Public WithEvents txtgv_variável6 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável5 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável4 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável3 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável2 As System.Windows.Forms.TextBox
    Public WithEvents txtgv_variável1 As System.Windows.Forms.TextBox
    Public WithEvents lblgv_variável6 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável5 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável4 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável3 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável2 As System.Windows.Forms.Label
    Public WithEvents lblgv_variável1 As System.Windows.Forms.Label
    Public WithEvents fragv_2 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabgv_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents fragv_3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdgv_vizualizar As System.Windows.Forms.Button
    Public WithEvents cmdgv_terminar As System.Windows.Forms.Button
    Public WithEvents cmdgv_Relatório As System.Windows.Forms.Button
    Public WithEvents fragv_4 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabgv_TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents optgv_Profundidade As System.Windows.Forms.RadioButton
    Friend WithEvents optgv_deltaX As System.Windows.Forms.RadioButton
    Friend WithEvents GridPontosGV As System.Windows.Forms.DataGridView
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents grafico As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRelatorioPontos As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

    ''' <summary>
    ''' These Short fields are 16-bit and span -32768 to 32767. Like every numeric field here
    ''' without an initializer, they start at 0.
    ''' </summary>
    Dim Grid As Short
    Dim Calcular As Short
    Dim K As Short
    Dim BT As Short
    Dim Erro As Short
    Dim Grid1 As Short

    ''' <summary>
    ''' In Visual Basic the number in parentheses is the upper index, not the length. So Aux1 and
    ''' Aux2 each hold 8 Singles (indices 0 to 7), and Vis1 and Vis2 each hold 9 Objects (indices 0
    ''' to 8), which start as Nothing.
    ''' </summary>
    Dim Aux1(7) As Single
    Dim Aux2(7) As Single
    Dim Vis1(8) As Object
    Dim Vis2(8) As Object
    ''' <summary>
    ''' Each array holds 100001 Singles (indices 0 to 100000). At 4 bytes per Single that is about
    ''' 400 KB apiece, allocated whenever a form instance is created, however few entries are used.
    ''' </summary>
    Dim ProfNormal(100000) As Single
    Dim ProfCrítico(100000) As Single
    ''' <summary>
    ''' String fields start as Nothing until they are assigned, not as an empty string.
    ''' </summary>
    Dim Tipo As String
    Dim controleGVariado As Integer
    Dim controleAba As String
    Dim controleCalcular As String
    ''' <summary>
    ''' The explicit False here matches the Boolean default, so the field begins cleared either way.
    ''' </summary>
    Dim existeErro As Boolean = False
    ''' <summary>
    ''' These depths are Double while the per-point arrays above are Single. Copying one into those
    ''' arrays narrows it to about 7 significant digits.
    ''' </summary>
    Dim profundidadeNormal As Double
    Dim profundidadeCritica As Double
    'LIMITE COLUNA PARA GRAFICO
    Dim limiteColuna As Integer = 1530

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor rather than into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' The base Form constructor runs first, so InitializeComponent creates the controls on a
        ' fully initialized form.
        MyBase.New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call (Disposing True), not
        ' when the finalizer runs.
        If Disposing Then
            ' The components container can be Nothing if the designer never created one, so this
            ' guard avoids a null reference.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form is disposed whether Disposing is True or False, so its own cleanup always
        ' runs.
        MyBase.Dispose(Disposing)
    End Sub
End Class
