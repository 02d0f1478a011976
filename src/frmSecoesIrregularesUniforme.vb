' Declares a Windows Forms window and its state: the controls for input (text boxes, a point grid,
' a check box), the report grids and the buttons, plus fields for Excel automation, folder and
' workbook paths, hydraulic input and output values, and point arrays. Field initializers run in
' declaration order before the constructor body. So building the form snapshots the running EXCEL
' processes, starts a new Excel application, snapshots again, and computes paths, all before
' InitializeComponent creates the controls. Dispose releases the designer's component container
' and then always hands off to the base form.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Excel
Imports System.Runtime.InteropServices
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents so Handles clauses can attach to it, and Friend so
    ''' other code in the same assembly can reach it; each field stays Nothing until
    ''' InitializeComponent creates and assigns the control.
    ''' </summary>
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage00 As System.Windows.Forms.TabPage
    Friend WithEvents frameDados As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage01 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TimerModulo As System.Windows.Forms.Timer
    Friend WithEvents txtVariavel03 As System.Windows.Forms.TextBox
    Friend WithEvents txtVariavel02 As System.Windows.Forms.TextBox
    Friend WithEvents txtVariavel01 As System.Windows.Forms.TextBox
    Friend WithEvents lblVariavel03 As System.Windows.Forms.Label
    Friend WithEvents lblVariavel02 As System.Windows.Forms.Label
    Friend WithEvents lblVariavel01 As System.Windows.Forms.Label
    Friend WithEvents btnCalcular As System.Windows.Forms.Button
    Friend WithEvents btnTerminar As System.Windows.Forms.Button
    Friend WithEvents ProgressBarModulo As System.Windows.Forms.ProgressBar
    Friend WithEvents CheckPlanice As System.Windows.Forms.CheckBox
    Friend WithEvents txtVariavel04 As System.Windows.Forms.TextBox
    Friend WithEvents lblVariavel04 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents picGraphic As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' GridPontos is the grid that the distancia and elevacao columns declared further down are
    ''' named for; the columns belong to a grid only once InitializeComponent adds them.
    ''' </summary>
    Friend WithEvents GridPontos As System.Windows.Forms.DataGridView
    Friend WithEvents btnMontaSecao As System.Windows.Forms.Button
    Friend WithEvents btnLimpaGrid As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents ProgressBarSecao As System.Windows.Forms.ProgressBar
    Friend WithEvents TimerSecao As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage02 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSalvarExcel As System.Windows.Forms.Button
    Friend WithEvents cmdTerminar As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtVariavel06 As System.Windows.Forms.TextBox
    Friend WithEvents txtVariavel05 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents coefplan As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' Some columns carry plain names (distancia, elevacao) while others keep generic designer
    ''' names, so a column's grid and purpose must be read from InitializeComponent, not from its
    ''' name.
    ''' </summary>
    Friend WithEvents distancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elevacao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>The EXCEL processes already running before xl below starts its own.</summary>
    Private excelAnteriores As Integer() = Process.GetProcessesByName("EXCEL").Select(Function(p) p.Id).ToArray()
    ''' <summary>
    ''' Creating ApplicationClass here starts an Excel instance every time the form is constructed,
    ''' even if the user never saves; it sits between the two process snapshots, so these three
    ''' declarations must stay in this order for the difference to isolate its process.
    ''' </summary>
    Private xl As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.ApplicationClass    'Aplicação do objeto excel
    ''' <summary>
    ''' The EXCEL process that appeared as xl was created, the only one the closing handlers end.
    ''' </summary>
    Private excelDoFormulario As Integer() = Process.GetProcessesByName("EXCEL").Select(Function(p) p.Id).Except(excelAnteriores).ToArray()
    ''' <summary>
    ''' All three Excel handles start as Nothing and point at real objects only after later code
    ''' opens a workbook and picks a sheet and range, so they must be assigned in that order before
    ''' use.
    ''' </summary>
    Private xlw As Microsoft.Office.Interop.Excel.Workbook = Nothing    'Gerenciador do arquivo excel
    Private xsheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing    'Cria uma worksheet no xlw (arquivo do excel)
    Private xrange As Microsoft.Office.Interop.Excel.Range = Nothing    'Cria um espaço para manipular o conteúdo em xsheet
    Private K As Byte
    ''' <summary>
    ''' Starts as an empty string; it holds a usable path only once other code assigns one.
    ''' </summary>
    Private caminhoExcel As String = ""
    ''' <summary>
    ''' GetFolderPath already returns a String, so the trailing ToString leaves the value unchanged;
    ''' the folder is the current user's roaming application data directory.
    ''' </summary>
    Private dirAtual As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString 'caminho das planilhas mães (originais)
    ''' <summary>
    ''' Field initializers run in declaration order, so dirAtual must stay declared above this line.
    ''' If the order is swapped, dirAtual is still Nothing here and dirCompleto becomes just
    ''' "\MiviLor".
    ''' </summary>
    Private dirCompleto As String = dirAtual + "\MiviLor"
    ''' <summary>
    ''' The .xlsm extension is Excel's macro-enabled workbook format, so the file may carry macros
    ''' that run when it opens.
    ''' </summary>
    Private NOME_ARQUIVO_EXCEL As String = "SecoesIrregularesUniforme - Testes.xlsm"
    ''' <summary>
    ''' Initialized to a single space rather than an empty string, and it keeps that value until a
    ''' sheet name is assigned.
    ''' </summary>
    Private nomePlanilha As String = " "
    ''' <summary>
    ''' Holds the same folder as dirAtual, but it is computed separately and is Public, so changing
    ''' one does not change the other.
    ''' </summary>
    Public path As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString

    'Variáveis de Cáculo - Variáveis de entrada
    Private caminhoGrafico As String = Nothing
    ''' <summary>
    ''' The input values are Doubles that default to 0 until read from the form, so any calculation
    ''' that runs before they are filled works with zeros.
    ''' </summary>
    Private vazao As Double
    Private declividade As Double
    Private profundidade As Double
    Private profluxo As Double
    Private coefManningCalha As Double
    Private coefManningPlanicie As Double
    Private coefMaaningPlanicieE As Double

    'Variáveis de calculo - variáveis de saida (relatórios)
    Private velocidade As Double
    ''' <summary>
    ''' Output values for the reports also default to 0 until a calculation assigns them.
    ''' </summary>
    Private area As Double
    Private n_froude As Double
    Private perimetro As Double
    Private raiohid As Double
    Private prof_hid As Double

    ''' <summary>
    ''' Public and Nothing until it is dimensioned, so any code that indexes it before a ReDim or
    ''' assignment fails with a null reference.
    ''' </summary>
    Public Pontos(,) As Double          'vetor de pontos para montagem das seções

    'Variáveis vetoriais para montagem das seções
    Private vetPontos(,) As Double          'coordenadas dos pontos das seções
    ''' <summary>
    ''' The section-building values start at 0, apart from flag, which starts True before any code
    ''' changes it.
    ''' </summary>
    Private ladodir As Double
    Private ladoesq As Double
    Private nivelagua As Double
    Private flag As Boolean = True



    'variáveis internas de processamento
    Private maxvaz As Double            'máxima vazão a escaoar para toda seção até perimetro umido = Perimetro
    ''' <summary>
    ''' Internal processing values that also default to 0; minpt starting at 0 means a search for
    ''' the lowest point must seed it from the data and not rely on this default.
    ''' </summary>
    Private maxprof As Double           'profundidade máxima
    Private minpt As Double             'ponto mais baixo da seção
    Private elev As Double

    ''' <summary>
    ''' Public and Nothing until a stream is opened, so whoever opens it owns closing it.
    ''' </summary>
    Public fs As System.IO.FileStream

    ''' <summary>
    ''' Field initializers, including the Excel startup above, have already run by the time this
    ''' body calls InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees that MyBase.Dispose runs even if disposing the component
        ' container throws.
        Try
            ' Managed components are released only on an explicit Dispose (disposing True); on the
            ' finalizer path they are left alone, because they may already have been finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
