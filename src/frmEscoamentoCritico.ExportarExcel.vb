' Copies the critical-regime report shown on this form into a new, visible Excel workbook through
' Office interop, and runs the progress bar that gates the OK button. exportarExcel asks for
' confirmation, writes fixed headings, then copies label and value texts from the form's controls
' into rows whose count depends on K: inputs start at row 5, results at row 10. Each timer tick
' advances ProgressBar1 by 5 until it equals Maximum, then stops the timer and enables cmdOk,
' whose click moves SSTabcr to its second tab. Option Strict Off lets the late-bound Cells
' assignments and the implicit Sheets(1) conversion compile.
Option Strict Off
Option Explicit On
Imports Microsoft.Office.Interop

Partial Friend Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

#Region "Exportação de Dados para Excel"

    ''' <summary>
    ''' Builds the sheet with one layout: the caption text in column 1, merged across columns 1 to
    ''' 6, and its value in column 7. Rows after the last filled one in each block are merged across
    ''' columns 1 to 7 as blank spacers.
    ''' </summary>
    Private Sub exportarExcel()

        Dim msgbtx As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        ' Any answer other than Yes leaves through the Else branch, so Excel is never started.
        If msgbtx = Windows.Forms.DialogResult.Yes Then

            ' Excel is made visible and the workbook is never saved or closed here, so the user
            ' gets an open, unsaved workbook to keep or discard.
            Dim appxls As New Excel.Application
            appxls.Application.Visible = True

            Dim wb As Excel.Workbook 'Pasta de trabalho
            Dim ws As Excel.Worksheet 'Folha

            wb = appxls.Workbooks.Add
            ' A new workbook's first sheet receives all the output.
            ws = wb.Sheets(1)

            ws.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            ws.Cells(2, 1) = "                                                          Regime Crítico                                                   "
            ' Row 3 is a merged blank separator between the title rows and the "Dados de Entrada"
            ' heading in row 4.
            ws.Range(ws.Cells(3, 1), ws.Cells(3, 7)).Merge()
            ws.Cells(4, 1) = "                                                       Dados de Entrada                                                    "
            ws.Cells(9, 1) = "                                                             Resultados                                                       "

            ' Cases 1, 3 and 4 write two input rows (5 and 6) and leave rows 7 and 8 as spacers;
            ' case 2 writes a third input row at 7 and leaves only row 8. Any other K writes no
            ' input rows, only the headings.
            Select Case K
                Case 1, 3, 4
                    ws.Cells(5, 1) = lblcr_variável1.Text
                    ws.Range(ws.Cells(5, 1), ws.Cells(5, 6)).Merge()
                    ws.Cells(5, 7) = txtcr_variável1.Text
                    ws.Cells(6, 1) = lblcr_variável2.Text
                    ws.Range(ws.Cells(6, 1), ws.Cells(6, 6)).Merge()
                    ws.Cells(6, 7) = txtcr_variável2.Text
                    ws.Range(ws.Cells(7, 1), ws.Cells(7, 7)).Merge()
                    ws.Range(ws.Cells(8, 1), ws.Cells(8, 7)).Merge()
                Case 2
                    ws.Cells(5, 1) = lblcr_variável1.Text
                    ws.Range(ws.Cells(5, 1), ws.Cells(5, 6)).Merge()
                    ws.Cells(5, 7) = txtcr_variável1.Text
                    ws.Cells(6, 1) = lblcr_variável2.Text
                    ws.Range(ws.Cells(6, 1), ws.Cells(6, 6)).Merge()
                    ws.Cells(6, 7) = txtcr_variável2.Text
                    ws.Cells(7, 1) = lblcr_variável3.Text
                    ws.Range(ws.Cells(7, 1), ws.Cells(7, 6)).Merge()
                    ws.Cells(7, 7) = txtcr_variável3.Text
                    ws.Range(ws.Cells(8, 1), ws.Cells(8, 7)).Merge()
            End Select

            ' The number of result rows depends on K: case 1 fills rows 10 to 16 (seven pairs),
            ' case 2 rows 10 to 18 (nine), cases 3 and 4 rows 10 to 17 (eight). Each result
            ' label's text goes to column 1 and the text of the label with the doubled digit goes
            ' to column 7. Any other K leaves the results area empty below the heading in row 9.
            Select Case K
                Case 1
                    ws.Cells(10, 1) = lblcr_resultados1.Text
                    ws.Range(ws.Cells(10, 1), ws.Cells(10, 6)).Merge()
                    ws.Cells(10, 7) = lblcr_resultados11.Text
                    ws.Cells(11, 1) = lblcr_resultados2.Text
                    ws.Range(ws.Cells(11, 1), ws.Cells(11, 6)).Merge()
                    ws.Cells(11, 7) = lblcr_resultados22.Text
                    ws.Cells(12, 1) = lblcr_resultados3.Text
                    ws.Range(ws.Cells(12, 1), ws.Cells(12, 6)).Merge()
                    ws.Cells(12, 7) = lblcr_resultados33.Text
                    ws.Cells(13, 1) = lblcr_resultados4.Text
                    ws.Range(ws.Cells(13, 1), ws.Cells(13, 6)).Merge()
                    ws.Cells(13, 7) = lblcr_resultados44.Text
                    ws.Cells(14, 1) = lblcr_resultados5.Text
                    ws.Range(ws.Cells(14, 1), ws.Cells(14, 6)).Merge()
                    ws.Cells(14, 7) = lblcr_resultados55.Text
                    ws.Cells(15, 1) = lblcr_resultados6.Text
                    ws.Range(ws.Cells(15, 1), ws.Cells(15, 6)).Merge()
                    ws.Cells(15, 7) = lblcr_resultados66.Text
                    ws.Cells(16, 1) = lblcr_resultados7.Text
                    ws.Range(ws.Cells(16, 1), ws.Cells(16, 6)).Merge()
                    ws.Cells(16, 7) = lblcr_resultados77.Text
                    ' For case 1 the two spacer rows come right after the seventh result row.
                    ws.Range(ws.Cells(17, 1), ws.Cells(17, 7)).Merge()
                    ws.Range(ws.Cells(18, 1), ws.Cells(18, 7)).Merge()
                Case 2
                    ws.Cells(10, 1) = lblcr_resultados1.Text
                    ws.Range(ws.Cells(10, 1), ws.Cells(10, 6)).Merge()
                    ws.Cells(10, 7) = lblcr_resultados11.Text
                    ws.Cells(11, 1) = lblcr_resultados2.Text
                    ws.Range(ws.Cells(11, 1), ws.Cells(11, 6)).Merge()
                    ws.Cells(11, 7) = lblcr_resultados22.Text
                    ws.Cells(12, 1) = lblcr_resultados3.Text
                    ws.Range(ws.Cells(12, 1), ws.Cells(12, 6)).Merge()
                    ws.Cells(12, 7) = lblcr_resultados33.Text
                    ws.Cells(13, 1) = lblcr_resultados4.Text
                    ws.Range(ws.Cells(13, 1), ws.Cells(13, 6)).Merge()
                    ws.Cells(13, 7) = lblcr_resultados44.Text
                    ws.Cells(14, 1) = lblcr_resultados5.Text
                    ws.Range(ws.Cells(14, 1), ws.Cells(14, 6)).Merge()
                    ws.Cells(14, 7) = lblcr_resultados55.Text
                    ws.Cells(15, 1) = lblcr_resultados6.Text
                    ws.Range(ws.Cells(15, 1), ws.Cells(15, 6)).Merge()
                    ws.Cells(15, 7) = lblcr_resultados66.Text
                    ws.Cells(16, 1) = lblcr_resultados7.Text
                    ws.Range(ws.Cells(16, 1), ws.Cells(16, 6)).Merge()
                    ws.Cells(16, 7) = lblcr_resultados77.Text
                    ws.Cells(17, 1) = lblcr_resultados8.Text
                    ws.Range(ws.Cells(17, 1), ws.Cells(17, 6)).Merge()
                    ws.Cells(17, 7) = lblcr_resultados88.Text
                    ws.Cells(18, 1) = lblcr_resultados9.Text
                    ws.Range(ws.Cells(18, 1), ws.Cells(18, 6)).Merge()
                    ws.Cells(18, 7) = lblcr_resultados99.Text
                    ' For case 2 the spacers move down to rows 19 and 20 because rows 17 and 18
                    ' hold the eighth and ninth results.
                    ws.Range(ws.Cells(19, 1), ws.Cells(19, 7)).Merge()
                    ws.Range(ws.Cells(20, 1), ws.Cells(20, 7)).Merge()
                Case 3, 4
                    ws.Cells(10, 1) = lblcr_resultados1.Text
                    ws.Range(ws.Cells(10, 1), ws.Cells(10, 6)).Merge()
                    ws.Cells(10, 7) = lblcr_resultados11.Text
                    ws.Cells(11, 1) = lblcr_resultados2.Text
                    ws.Range(ws.Cells(11, 1), ws.Cells(11, 6)).Merge()
                    ws.Cells(11, 7) = lblcr_resultados22.Text
                    ws.Cells(12, 1) = lblcr_resultados3.Text
                    ws.Range(ws.Cells(12, 1), ws.Cells(12, 6)).Merge()
                    ws.Cells(12, 7) = lblcr_resultados33.Text
                    ws.Cells(13, 1) = lblcr_resultados4.Text
                    ws.Range(ws.Cells(13, 1), ws.Cells(13, 6)).Merge()
                    ws.Cells(13, 7) = lblcr_resultados44.Text
                    ws.Cells(14, 1) = lblcr_resultados5.Text
                    ws.Range(ws.Cells(14, 1), ws.Cells(14, 6)).Merge()
                    ws.Cells(14, 7) = lblcr_resultados55.Text
                    ws.Cells(15, 1) = lblcr_resultados6.Text
                    ws.Range(ws.Cells(15, 1), ws.Cells(15, 6)).Merge()
                    ws.Cells(15, 7) = lblcr_resultados66.Text
                    ws.Cells(16, 1) = lblcr_resultados7.Text
                    ws.Range(ws.Cells(16, 1), ws.Cells(16, 6)).Merge()
                    ws.Cells(16, 7) = lblcr_resultados77.Text
                    ws.Cells(17, 1) = lblcr_resultados8.Text
                    ws.Range(ws.Cells(17, 1), ws.Cells(17, 6)).Merge()
                    ws.Cells(17, 7) = lblcr_resultados88.Text
                    ' For cases 3 and 4 the spacers are rows 18 and 19, after the eighth result.
                    ws.Range(ws.Cells(18, 1), ws.Cells(18, 7)).Merge()
                    ws.Range(ws.Cells(19, 1), ws.Cells(19, 7)).Merge()
            End Select

            ' Clearing these variables drops the program's references only; the Excel window stays
            ' open for the user.
            ws = Nothing
            wb = Nothing
            appxls = Nothing
        Else
            Exit Sub
        End If

        ' Reached only on the Yes path, since the No path exits before it.
        Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
    End Sub
#End Region

    ''' <summary>
    ''' Each tick adds 5 to the bar, so with a Maximum of 100 and a Value starting at 0 the bar
    ''' fills after 20 ticks. The test is for exact equality with Maximum.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ProgressBar1.Value += 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ' Disabling the timer stops further ticks, and enabling cmdOk only here means the OK
            ' button stays unavailable until the bar is full.
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click

        ' Index 1 is the second tab, because SelectedIndex counts from zero.
        Me.SSTabcr.SelectedIndex = 1

    End Sub

    Private Sub GridRelatorioDados_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridRelatorioDados.CellContentClick

    End Sub

    Private Sub lblcr_resultados33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblcr_resultados33.Click

    End Sub
End Class
