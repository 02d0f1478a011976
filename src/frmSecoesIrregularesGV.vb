' Declares the controls, Excel automation objects and calculation fields of a Windows Forms form,
' along with its constructor and disposal. Field initializers run in declaration order when an
' instance is built, before the constructor body runs, so a new Excel instance starts with the
' form itself. The EXCEL process IDs are snapshotted before and after that start, so the form's
' own Excel process can be told apart from those already running. Disposal releases the component
' container and then the base form.
Imports Microsoft.Office.Interop
Imports System.Threading
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.IO


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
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
    Friend WithEvents distancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elevacao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "... Declaração de Variaveis"
    ''' <summary>The EXCEL processes already running before xl below starts its own.</summary>
    Dim excelAnteriores As Integer() = Process.GetProcessesByName("EXCEL").Select(Function(p) p.Id).ToArray()
    ''' <summary>
    ''' Creating the ApplicationClass here launches Excel between the two process snapshots, and
    ''' moving this line or either snapshot changes which IDs land in excelDoFormulario. For
    ''' example, with processes 100 and 200 already open and 300 started here, the difference is
    ''' {300}.
    ''' </summary>
    Dim xl As New Excel.ApplicationClass
    ''' <summary>
    ''' The EXCEL process that appeared as xl was created, the only one the closing handlers end.
    ''' </summary>
    Dim excelDoFormulario As Integer() = Process.GetProcessesByName("EXCEL").Select(Function(p) p.Id).Except(excelAnteriores).ToArray()
    Dim xlw As Excel.Workbook = Nothing
    Dim xsheet As Excel.Worksheet = Nothing
    Dim xrange As Excel.Range = Nothing
    ''' <summary>
    ''' Byte holds 0 to 255, and with Visual Basic's default overflow checking, assigning outside
    ''' that range raises an overflow at run time.
    ''' </summary>
    Dim K As Byte
    Dim caminhoExcel As String = "" 'caminho completo do arquivo Excel

    ''' <summary>
    ''' ApplicationData is the current user's roaming profile folder, so each Windows user gets a
    ''' separate copy of the MiviLor folder.
    ''' </summary>
    Private dirAtual As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString()
    ''' <summary>
    ''' Built by plain string concatenation onto the profile folder, with no check here that the
    ''' folder exists.
    ''' </summary>
    Private dirCompleto As String = (dirAtual & "\MiviLor")
    Private NOME_ARQUIVO_EXCEL As String = "SecoesIrregularesUniforme - Testes.xlsm"
    Private nomePlanilha As String = " "

    ''' <summary>
    ''' Holds the same folder as dirAtual, computed separately and exposed publicly, and it does not
    ''' include the MiviLor subfolder.
    ''' </summary>
    Public path As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString()

    Dim caminhoGrafico As String = Nothing 'Caminho do diretorio temporario para o armazenamento do grafico

    ''' <summary>
    ''' These Double fields start at 0 until other members of the class assign them.
    ''' </summary>
    Private vazao As Double
    Private declividade As Double
    Private profundidade As Double
    Private profluxo As Double
    Private coefManningCalha As Double
    Private coefManningPlanicie As Double
    Private coefMaaningPlanicieE As Double
    Private velocidade As Double
    Private area As Double
    Private n_froude As Double
    Private perimetro As Double
    Private raiohid As Double
    Private prof_hid As Double
    ''' <summary>
    ''' Pontos is public, and both arrays are Nothing until assigned, so code must check them before
    ''' indexing.
    ''' </summary>
    Public Pontos(,) As Double
    Private vetPontos(,) As Double

    Private ladodir As Double
    Private ladoesq As Double
    Private nivelagua As Double
    Private flag As Boolean = True
    Private maxvaz As Double
    Private maxprof As Double
    Private minpt As Double
    Private elev As Double

    ''' <summary>
    ''' Public and Nothing until assigned.
    ''' </summary>
    Public fs As FileStream

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose runs even if disposing the components throws.
        Try
            ' The container is disposed only on an explicit Dispose call, not during finalization,
            ' and is skipped when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
