' Defines the designer-generated half of a Windows Forms window, holding its controls, an Excel
' automation session and numeric working fields. Field initializers run in declaration order
' before the constructor body calls InitializeComponent. As a result, the EXCEL process ids are
' read once before and once after the Excel application is created, which isolates the process
' started for this form. Dispose releases the designer's component container and then always hands
' over to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSecoesIrregularesCritico
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing unless the designer adds components. When disposing is
            ' False the call comes from finalization, where managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form's cleanup still runs if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnLimpaGrid As System.Windows.Forms.Button
    Friend WithEvents btnMontaSecao As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents distancia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents elevacao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label

    ''' <summary>The EXCEL processes already running before xl below starts its own.</summary>
    Private excelAnteriores As Integer() = Process.GetProcessesByName("EXCEL").Select(Function(p) p.Id).ToArray()
    ''' <summary>
    ''' Creating the Application here starts Excel every time the form is constructed, even if the
    ''' form is never shown.
    ''' </summary>
    Private xl As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' The EXCEL process that appeared as xl was created, the only one the closing handlers end.
    ''' </summary>
    Private excelDoFormulario As Integer() = Process.GetProcessesByName("EXCEL").Select(Function(p) p.Id).Except(excelAnteriores).ToArray()
    ''' <summary>
    ''' The workbook, sheet and range start as Nothing and must be assigned before any Excel call
    ''' uses them.
    ''' </summary>
    Private xlw As Microsoft.Office.Interop.Excel.Workbook = Nothing
    Private xsheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
    Private xrange As Microsoft.Office.Interop.Excel.Range = Nothing
    Private K As Byte
    Private caminhoExcel As String = ""
    Private dirCompleto As String = "C:\Users\usuario\Desktop\MIVILOR\SOFTWARE\Documentos\SEÇÕES IRREGULARES - UNIFORME"
    Private NOME_ARQUIVO_EXCEL As String = "SecoesIrregularesCritico - Testes.xlsm"
    Private nomePlanilha As String = " "
    ''' <summary>
    ''' This repeats dirCompleto with "\temp" appended as a separate literal, so changing one path
    ''' does not update the other.
    ''' </summary>
    Public path As String = "C:\Users\usuario\Desktop\MIVILOR\SOFTWARE\Documentos\SEÇÕES IRREGULARES - UNIFORME\temp"
    Private caminhoGrafico As String = Nothing
    Private vazao As Double
    Private declividade As Double
    Private profundidade As Double
    Private coefManningCalha As Double
    Private coefManningPlanicie As Double
    Private velocidade As Double
    Private area As Double
    Private n_froude As Double
    Private perimetro As Double
    Private raiohid As Double
    Private prof_hid As Double
    ''' <summary>
    ''' The array is unallocated until some code dimensions or assigns it. Being Public, it can be
    ''' filled from outside the form.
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
    Private profluxo As Double
    ''' <summary>
    ''' Dispose above only handles components, so this stream must be closed by whatever code opens
    ''' it.
    ''' </summary>
    Public fs As System.IO.FileStream

    ''' <summary>
    ''' By the time this runs, every field initializer above has already executed, including the
    ''' Excel startup.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
