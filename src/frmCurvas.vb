' Declares a Windows Forms window for the form frmCurvas, with its labels, picture boxes, input
' box, info button, save dialog and a two-column data grid. It also holds Excel interop references
' and Double fields named for flow quantities such as velocity, width, axis radius and Froude
' number. The constructor creates an Excel instance before building the controls.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' components stays Nothing when the designer added no components, and it is disposed
            ' only on an explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events.
    ''' </summary>
    Friend WithEvents PictureBoxPontos As System.Windows.Forms.PictureBox
    Friend WithEvents lblDistanciaCDResp As System.Windows.Forms.Label
    Friend WithEvents lblDistanciaCDText As System.Windows.Forms.Label
    Friend WithEvents lblAnguloPontoResp As System.Windows.Forms.Label
    Friend WithEvents lblAnguloPontoText As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBoxTrapezoidal As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRetangular As System.Windows.Forms.PictureBox
    Friend WithEvents lblLarguraResp As System.Windows.Forms.Label
    Friend WithEvents lblLarguraText As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdInfo As System.Windows.Forms.Button
    Friend WithEvents txtBaseMenor As System.Windows.Forms.TextBox
    Friend WithEvents lblBaseMenor As System.Windows.Forms.Label
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Both counters start at 0 until assigned.
    ''' </summary>
    Dim controleSecao As Integer, controleErro As Integer
    Dim xl As Excel.Application
    Dim xlw As Excel.Workbook
    Dim xsheet As Excel.Worksheet
    Dim xrange As Excel.Range
    Dim caminhoExcel As String

    ''' <summary>
    ''' These Doubles default to 0 until assigned.
    ''' </summary>
    Dim velocidade, largura, raioEixo, numeroFroude As Double

    Dim inclinacao, ynormal, baseMenor As Double
    Dim deltaYsub, deltaYsuper, Ytotal As Double
    Dim larguraTopo, anguloOnda As Double
    Dim L, L2, L3, L5, anguloOnda2, AnguloPonto, distanciaEF, distanciaCD As Double

    Public Sub New()
        MyBase.New()

        ' New Excel.Application starts an Excel instance each time the form is constructed, before
        ' any control exists.
        xl = New Excel.Application
        ' The workbook, sheet and range references start as Nothing.
        xlw = Nothing
        xsheet = Nothing
        xrange = Nothing
        caminhoExcel = " "
        InitializeComponent()
    End Sub

End Class
