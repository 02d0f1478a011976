' Prepares the form for entering the points of an irregular section and links it to an Excel
' workbook. On load it disables the variable and data frames and the OK button, styles both point
' grids, and opens the workbook into xlw through consultaPlanilha. When the open fails,
' consultaPlanilha leaves xlw as Nothing, and the load handler checks this before clearing the
' sheet's points. On closing, windowless Excel processes whose ids are in excelDoFormulario are
' killed.
Option Explicit On
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices.Marshal

Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Math


Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdsir_TabManning As System.Windows.Forms.Button
    Public WithEvents cmdcr_relatório As System.Windows.Forms.Button
    Public WithEvents cmdcr_terminar As System.Windows.Forms.Button
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents Button6 As System.Windows.Forms.Button
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Button8 As System.Windows.Forms.Button
    Public WithEvents Button5 As System.Windows.Forms.Button
    Public WithEvents Button9 As System.Windows.Forms.Button
    Public WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents imgLimiteLateral As System.Windows.Forms.PictureBox
    Public WithEvents Button10 As System.Windows.Forms.Button

    Private Sub frmSecoesIrregularesUniforme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.frameVariavel.Enabled = False
        Me.frameDados.Enabled = False
        Me.frameComandos.Enabled = True

        Me.btnOk.Enabled = False

        ' DefaultCellStyle returns the grid's own style object, so setting its properties restyles
        ' GridPontos directly; setting the local to Nothing afterwards only drops the reference.
        Dim objfontePontos As DataGridViewCellStyle = GridPontos.DefaultCellStyle

        objfontePontos.Font = New Font("Calibri", 11, FontStyle.Regular)
        objfontePontos.ForeColor = Color.Black
        objfontePontos.BackColor = Color.White
        objfontePontos.SelectionBackColor = Color.Gainsboro
        objfontePontos.SelectionForeColor = Color.Black

        objfontePontos = Nothing

        ' Fonte no Cabeçalho 
        With GridPontos.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With

        ' Sorting is turned off on both columns so that clicking a header cannot reorder the
        ' points away from the order they were typed.
        GridPontos.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        GridPontos.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable

        lblStatus.Text = "Insira os pontos na tabela ..."

        ' DataGridView1 gets the same styling and the same unsortable columns as GridPontos.
        Dim objfontePontos1 As DataGridViewCellStyle = DataGridView1.DefaultCellStyle

        objfontePontos1.Font = New Font("Calibri", 11, FontStyle.Regular)
        objfontePontos1.ForeColor = Color.Black
        objfontePontos1.BackColor = Color.White
        objfontePontos1.SelectionBackColor = Color.Gainsboro
        objfontePontos1.SelectionForeColor = Color.Black

        objfontePontos1 = Nothing

        ' Fonte no Cabeçalho 
        With DataGridView1.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With

        DataGridView1.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable


        ' The workbook is opened before limpaPontosPlanilha runs, which is skipped if it fails to
        ' open.
        consultaPlanilha()

        If xlw IsNot Nothing Then limpaPontosPlanilha()

    End Sub

    Private Sub Form_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim myProcess As System.Diagnostics.Process
        Dim myProcesses() As System.Diagnostics.Process
        ' GetProcessesByName matches the process name without the .exe extension and returns every
        ' running Excel instance, including ones the user started.
        myProcesses = System.Diagnostics.Process.GetProcessesByName("EXCEL")

        For Each myProcess In myProcesses
            ' Only the Excel process this form started is ended, and only while it has no main
            ' window title, so workbooks the user has open in a visible window keep running.
            If myProcess.MainWindowTitle.Trim = "" And excelDoFormulario.Contains(myProcess.Id) Then myProcess.Kill()
        Next


    End Sub


    Private Sub consultaPlanilha()

        ' The workbook is looked for directly inside dirCompleto, joined with a single backslash.
        caminhoExcel = (dirCompleto & "\" & NOME_ARQUIVO_EXCEL)
        ' nomePlanilha is set on every call, whether or not the open below succeeds.
        nomePlanilha = "SecaoComposta"

        Try
            'Abre o arquivo da planilha
            xlw = xl.Workbooks.Open(caminhoExcel)
        Catch ex As Exception
            ' Resetting xlw here makes the load handler skip clearing the points. The error is
            ' only reported, and the form stays open.
            xlw = Nothing
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

End Class
