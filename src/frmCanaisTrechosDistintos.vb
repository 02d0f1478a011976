' Declares the controls and working fields of a Windows form whose class is split across partial
' files: result labels, three report grids with their columns, a finish button and a save dialog,
' plus numeric, Excel and string fields. The Imports let members of this class name Excel interop
' types, Math functions and the charting namespace without full qualification. Every field is
' class-level, so all methods in any part of the partial class read and write the same values, and
' those values persist between calls.
Imports Microsoft.Office.Interop
Imports System.Math
Imports System.Windows.Forms.DataVisualization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any part of this partial class attach handlers to these labels with Handles
    ''' clauses; assigning a new instance to one of these fields moves its handlers to that
    ''' instance.
    ''' </summary>
    Friend WithEvents lblResultadoPerdaCarga09 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga08 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga05 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga04 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga03 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga07 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga06 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga02 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoPerdaCarga01 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho10 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho09 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho08 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho07 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho06 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho05 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho04 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho03 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal10 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal09 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal08 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal05 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal04 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal03 As System.Windows.Forms.Label
    Friend WithEvents lblPerdaCargaTabela As System.Windows.Forms.Label
    Friend WithEvents lblEnergiaTotalTabela As System.Windows.Forms.Label
    Friend WithEvents lblNumeroTrechosTabela2 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal07 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal06 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho02 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal02 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoEnergiaTotal01 As System.Windows.Forms.Label
    Friend WithEvents lblResultadoTrecho01 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the labels, the button is declared WithEvents, so a Handles clause elsewhere in the
    ''' class can react to its Click.
    ''' </summary>
    Friend WithEvents cmdTerminar2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    ''' <summary>
    ''' Each grid's columns are also held in their own fields, so code can reach a column by name
    ''' instead of by index.
    ''' </summary>
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRelatorioTrechos As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRelatorioResult As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes these fields Private; both Integers start at 0 until assigned.
    ''' </summary>
    Dim numeroTrechos, controleCanaisDistintos As Integer
    ''' <summary>
    ''' These Doubles start at 0.0, so a value read before it is first assigned is zero, not an
    ''' error.
    ''' </summary>
    Dim numeroTrechosPlanilha, larguraFinalPlanilha As Double
    Dim profInicioPlanilha, vazaoPlanilha, larguraInicialCanalPlanilha As Double
    Dim alturaAterroPlanilha, EresidualPlanilha, profFinalTrechoPlanilha As Double
    ''' <summary>
    ''' The initializer runs each time the form is constructed, so an Excel application object is
    ''' created as soon as the form is instantiated, before any workbook exists.
    ''' </summary>
    Dim xl As Excel.Application = New Excel.ApplicationClass
    ''' <summary>
    ''' Workbook, worksheet and range start as Nothing and must be assigned before any member is
    ''' used on them.
    ''' </summary>
    Dim xlw As Excel.Workbook
    Dim xsheet As Excel.Worksheet
    Dim xrange As Excel.Range
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until assigned.
    ''' </summary>
    Dim caminhoExcel As String
    ''' <summary>
    ''' As fields rather than locals, these four Doubles keep their values between method calls
    ''' instead of resetting to 0.0 each time.
    ''' </summary>
    Dim a, b, c, d As Double
    ''' <summary>
    ''' Receives the three roots at indexes 1 to 3 from resolveEquacaoCanaisDistintos.
    ''' </summary>
    Dim out(3) As String
    ''' <summary>
    ''' These results default to 0.0 and keep the last computed value until it is overwritten.
    ''' </summary>
    Dim resp, Y_pe, U_pe, Fr_pe, Y_c, energiaTotal, energiaResidualCanal, vazaoEspecificaUltimoTrecho As Double
    Dim velocidadeFinal, numeroFroude, limiteColuna As Double
End Class
