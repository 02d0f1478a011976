' Copies the form's current input and result values into a new, visible Excel workbook through
' Office interop, but only after the user answers Yes to a prompt. The sheet uses a fixed grid:
' heading text in rows 1, 2, 4 and 10, input rows starting at row 5, and result rows 11 to 18.
' Each data row puts a caption in column 1, merged across columns 1 to 6, and the matching value
' in column 7. The form fields opcao and cheque decide whether three or four input rows are
' written. The workbook is never saved or closed here, so Excel stays open with the report for the
' user. Importing the Interop namespace lets the code write Excel.Application, Excel.Workbook and
' so on instead of fully qualified names.
Imports Microsoft.Office.Interop 'Nova versão do Excel

Partial Friend Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads only the Text of the form's labels and text boxes, so it exports whatever is on screen
    ''' when called; it computes nothing itself and gives no result back to the caller.
    ''' </summary>
    Private Sub exportarExcel()

        Dim resposta As Windows.Forms.DialogResult

        'Exportando para o Excel:
        resposta = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        ' Any answer other than Yes goes to the Else branch and leaves without starting Excel.
        If resposta = Windows.Forms.DialogResult.Yes Then

            ' Each call starts a separate Excel process through COM; nothing here reuses an
            ' instance that is already running.
            Dim xlApl As New Excel.Application
            ' Making the window visible before writing lets the user watch the cells fill in, and
            ' it leaves the instance on screen after the method ends, since Quit is never called.
            xlApl.Application.Visible = True
            ' Workbooks.Add creates a blank workbook from the default template; the sheet at index
            ' 1 is the one every write below targets.
            Dim xlWb As Excel.Workbook = xlApl.Workbooks.Add
            ' Sheets is 1-based and returns Object, so the CType cast is needed to reach the
            ' Worksheet members Cells and Range.
            Dim xlSheet As Excel.Worksheet = CType(xlWb.Sheets(1), Excel.Worksheet)

            ' Cells(row, column) is 1-based, so Cells(1, 1) is A1; the leading spaces in these
            ' heading strings only shift the visible text and are part of the stored cell value.
            xlSheet.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            xlSheet.Cells(2, 1) = "                                 Caracterização do Ressalto Hidráulico                          "
            ' Row 3 holds no text; merging A3:G3 gives a blank full-width band between the titles
            ' and the input section.
            xlSheet.Range(xlSheet.Cells(3, 1), xlSheet.Cells(3, 7)).Merge() 'Uni'ão de Células
            xlSheet.Cells(4, 1) = "                                                 Dados de Entrada                                                       "
            ' The results heading is always at row 10, so the input block can never take more than
            ' rows 5 to 9 without overwriting it.
            xlSheet.Cells(10, 1) = "                                                       Resultados                                                       "

            ' Under this Select, each Case expression is evaluated and compared with opcao. "1 And
            ' cheque = 0" evaluates the comparison first, giving True (-1) or False (0), then does
            ' a bitwise And with 1. So the expression equals 1 only when cheque is 0. For example,
            ' with opcao = 1 and cheque = 1 the first Case evaluates to 0 and the second to 1, so
            ' the four-input branch is taken.
            Select Case opcao
                Case 1 And cheque = 0
                    ' Writing the caption into the first cell before merging keeps it, because
                    ' Excel keeps the upper-left value of a merged range and cells B5:F5 are still
                    ' empty.
                    xlSheet.Cells(5, 1) = lblRessalto1.Text
                    xlSheet.Range(xlSheet.Cells(5, 1), xlSheet.Cells(5, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(5, 7) = txtRessalto1.Text
                    xlSheet.Cells(6, 1) = lblRessalto2.Text
                    xlSheet.Range(xlSheet.Cells(6, 1), xlSheet.Cells(6, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(6, 7) = txtRessalto2.Text
                    xlSheet.Cells(7, 1) = lblRessalto3.Text
                    xlSheet.Range(xlSheet.Cells(7, 1), xlSheet.Cells(7, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(7, 7) = txtRessalto3.Text
                    ' With only three inputs, rows 8 and 9 are merged full width as empty rows to
                    ' keep the input block the same height as in the four-input branches.
                    xlSheet.Range(xlSheet.Cells(8, 1), xlSheet.Cells(8, 7)).Merge() 'Uni'ão de Células
                    xlSheet.Range(xlSheet.Cells(9, 1), xlSheet.Cells(9, 7)).Merge() 'Uni'ão de Células
                    ' Result rows 11 to 18 follow the same caption/value layout in all four
                    ' branches; the eight label pairs are written whether or not a given
                    ' calculation filled them.
                    xlSheet.Cells(11, 1) = lblResultado1_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(11, 1), xlSheet.Cells(11, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(11, 7) = lblResposta1_ressalto.Text
                    xlSheet.Cells(12, 1) = lblResultado2_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(12, 1), xlSheet.Cells(12, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(12, 7) = lblResposta2_ressalto.Text
                    xlSheet.Cells(13, 1) = lblResultado3_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(13, 1), xlSheet.Cells(13, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(13, 7) = lblResposta3_ressalto.Text
                    xlSheet.Cells(14, 1) = lblResultado4_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(14, 1), xlSheet.Cells(14, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(14, 7) = lblResposta4_ressalto.Text
                    xlSheet.Cells(15, 1) = lblResultado5_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(15, 1), xlSheet.Cells(15, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(15, 7) = lblResposta5_ressalto.Text
                    xlSheet.Cells(16, 1) = lblResultado6_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(16, 1), xlSheet.Cells(16, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(16, 7) = lblResposta6_ressalto.Text
                    xlSheet.Cells(17, 1) = lblResultado7_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(17, 1), xlSheet.Cells(17, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(17, 7) = lblResposta7_ressalto.Text
                    xlSheet.Cells(18, 1) = lblResultado8_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(18, 1), xlSheet.Cells(18, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(18, 7) = lblResposta8_ressalto.Text
                ' Taken when opcao is 1 and cheque is 1; it differs from the branch above only by
                ' adding lblRessalto4 and txtRessalto4 in row 8.
                Case 1 And cheque = 1
                    xlSheet.Cells(5, 1) = lblRessalto1.Text
                    xlSheet.Range(xlSheet.Cells(5, 1), xlSheet.Cells(5, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(5, 7) = txtRessalto1.Text
                    xlSheet.Cells(6, 1) = lblRessalto2.Text
                    xlSheet.Range(xlSheet.Cells(6, 1), xlSheet.Cells(6, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(6, 7) = txtRessalto2.Text
                    xlSheet.Cells(7, 1) = lblRessalto3.Text
                    xlSheet.Range(xlSheet.Cells(7, 1), xlSheet.Cells(7, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(7, 7) = txtRessalto3.Text
                    ' Row 8 now carries the fourth input, so only row 9 is left as the blank
                    ' spacer before the results heading.
                    xlSheet.Cells(8, 1) = lblRessalto4.Text
                    xlSheet.Range(xlSheet.Cells(8, 1), xlSheet.Cells(8, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(8, 7) = txtRessalto4.Text
                    xlSheet.Range(xlSheet.Cells(9, 1), xlSheet.Cells(9, 7)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(11, 1) = lblResultado1_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(11, 1), xlSheet.Cells(11, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(11, 7) = lblResposta1_ressalto.Text
                    xlSheet.Cells(12, 1) = lblResultado2_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(12, 1), xlSheet.Cells(12, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(12, 7) = lblResposta2_ressalto.Text
                    xlSheet.Cells(13, 1) = lblResultado3_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(13, 1), xlSheet.Cells(13, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(13, 7) = lblResposta3_ressalto.Text
                    xlSheet.Cells(14, 1) = lblResultado4_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(14, 1), xlSheet.Cells(14, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(14, 7) = lblResposta4_ressalto.Text
                    xlSheet.Cells(15, 1) = lblResultado5_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(15, 1), xlSheet.Cells(15, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(15, 7) = lblResposta5_ressalto.Text
                    xlSheet.Cells(16, 1) = lblResultado6_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(16, 1), xlSheet.Cells(16, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(16, 7) = lblResposta6_ressalto.Text
                    xlSheet.Cells(17, 1) = lblResultado7_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(17, 1), xlSheet.Cells(17, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(17, 7) = lblResposta7_ressalto.Text
                    xlSheet.Cells(18, 1) = lblResultado8_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(18, 1), xlSheet.Cells(18, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(18, 7) = lblResposta8_ressalto.Text
                ' Same layout as the opcao = 1, cheque = 1 branch: four inputs in rows 5 to 8,
                ' with cheque ignored here.
                Case 2
                    xlSheet.Cells(5, 1) = lblRessalto1.Text
                    xlSheet.Range(xlSheet.Cells(5, 1), xlSheet.Cells(5, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(5, 7) = txtRessalto1.Text
                    xlSheet.Cells(6, 1) = lblRessalto2.Text
                    xlSheet.Range(xlSheet.Cells(6, 1), xlSheet.Cells(6, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(6, 7) = txtRessalto2.Text
                    xlSheet.Cells(7, 1) = lblRessalto3.Text
                    xlSheet.Range(xlSheet.Cells(7, 1), xlSheet.Cells(7, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(7, 7) = txtRessalto3.Text
                    xlSheet.Cells(8, 1) = lblRessalto4.Text
                    xlSheet.Range(xlSheet.Cells(8, 1), xlSheet.Cells(8, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(8, 7) = txtRessalto4.Text
                    xlSheet.Range(xlSheet.Cells(9, 1), xlSheet.Cells(9, 7)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(11, 1) = lblResultado1_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(11, 1), xlSheet.Cells(11, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(11, 7) = lblResposta1_ressalto.Text
                    xlSheet.Cells(12, 1) = lblResultado2_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(12, 1), xlSheet.Cells(12, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(12, 7) = lblResposta2_ressalto.Text
                    xlSheet.Cells(13, 1) = lblResultado3_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(13, 1), xlSheet.Cells(13, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(13, 7) = lblResposta3_ressalto.Text
                    xlSheet.Cells(14, 1) = lblResultado4_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(14, 1), xlSheet.Cells(14, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(14, 7) = lblResposta4_ressalto.Text
                    xlSheet.Cells(15, 1) = lblResultado5_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(15, 1), xlSheet.Cells(15, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(15, 7) = lblResposta5_ressalto.Text
                    xlSheet.Cells(16, 1) = lblResultado6_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(16, 1), xlSheet.Cells(16, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(16, 7) = lblResposta6_ressalto.Text
                    xlSheet.Cells(17, 1) = lblResultado7_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(17, 1), xlSheet.Cells(17, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(17, 7) = lblResposta7_ressalto.Text
                    xlSheet.Cells(18, 1) = lblResultado8_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(18, 1), xlSheet.Cells(18, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(18, 7) = lblResposta8_ressalto.Text
                ' Same three-input layout as the opcao = 1, cheque = 0 branch, with rows 8 and 9
                ' left as merged blank rows.
                Case 3
                    xlSheet.Cells(5, 1) = lblRessalto1.Text
                    xlSheet.Range(xlSheet.Cells(5, 1), xlSheet.Cells(5, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(5, 7) = txtRessalto1.Text
                    xlSheet.Cells(6, 1) = lblRessalto2.Text
                    xlSheet.Range(xlSheet.Cells(6, 1), xlSheet.Cells(6, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(6, 7) = txtRessalto2.Text
                    xlSheet.Cells(7, 1) = lblRessalto3.Text
                    xlSheet.Range(xlSheet.Cells(7, 1), xlSheet.Cells(7, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(7, 7) = txtRessalto3.Text
                    xlSheet.Range(xlSheet.Cells(8, 1), xlSheet.Cells(8, 7)).Merge() 'Uni'ão de Células
                    xlSheet.Range(xlSheet.Cells(9, 1), xlSheet.Cells(9, 7)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(11, 1) = lblResultado1_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(11, 1), xlSheet.Cells(11, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(11, 7) = lblResposta1_ressalto.Text
                    xlSheet.Cells(12, 1) = lblResultado2_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(12, 1), xlSheet.Cells(12, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(12, 7) = lblResposta2_ressalto.Text
                    xlSheet.Cells(13, 1) = lblResultado3_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(13, 1), xlSheet.Cells(13, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(13, 7) = lblResposta3_ressalto.Text
                    xlSheet.Cells(14, 1) = lblResultado4_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(14, 1), xlSheet.Cells(14, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(14, 7) = lblResposta4_ressalto.Text
                    xlSheet.Cells(15, 1) = lblResultado5_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(15, 1), xlSheet.Cells(15, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(15, 7) = lblResposta5_ressalto.Text
                    xlSheet.Cells(16, 1) = lblResultado6_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(16, 1), xlSheet.Cells(16, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(16, 7) = lblResposta6_ressalto.Text
                    xlSheet.Cells(17, 1) = lblResultado7_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(17, 1), xlSheet.Cells(17, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(17, 7) = lblResposta7_ressalto.Text
                    xlSheet.Cells(18, 1) = lblResultado8_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(18, 1), xlSheet.Cells(18, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(18, 7) = lblResposta8_ressalto.Text
                ' Identical to the Case 3 branch: three inputs, blank rows 8 and 9, then the eight
                ' results.
                Case 4
                    xlSheet.Cells(5, 1) = lblRessalto1.Text
                    xlSheet.Range(xlSheet.Cells(5, 1), xlSheet.Cells(5, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(5, 7) = txtRessalto1.Text
                    xlSheet.Cells(6, 1) = lblRessalto2.Text
                    xlSheet.Range(xlSheet.Cells(6, 1), xlSheet.Cells(6, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(6, 7) = txtRessalto2.Text
                    xlSheet.Cells(7, 1) = lblRessalto3.Text
                    xlSheet.Range(xlSheet.Cells(7, 1), xlSheet.Cells(7, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(7, 7) = txtRessalto3.Text
                    xlSheet.Range(xlSheet.Cells(8, 1), xlSheet.Cells(8, 7)).Merge() 'Uni'ão de Células
                    xlSheet.Range(xlSheet.Cells(9, 1), xlSheet.Cells(9, 7)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(11, 1) = lblResultado1_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(11, 1), xlSheet.Cells(11, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(11, 7) = lblResposta1_ressalto.Text
                    xlSheet.Cells(12, 1) = lblResultado2_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(12, 1), xlSheet.Cells(12, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(12, 7) = lblResposta2_ressalto.Text
                    xlSheet.Cells(13, 1) = lblResultado3_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(13, 1), xlSheet.Cells(13, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(13, 7) = lblResposta3_ressalto.Text
                    xlSheet.Cells(14, 1) = lblResultado4_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(14, 1), xlSheet.Cells(14, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(14, 7) = lblResposta4_ressalto.Text
                    xlSheet.Cells(15, 1) = lblResultado5_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(15, 1), xlSheet.Cells(15, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(15, 7) = lblResposta5_ressalto.Text
                    xlSheet.Cells(16, 1) = lblResultado6_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(16, 1), xlSheet.Cells(16, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(16, 7) = lblResposta6_ressalto.Text
                    xlSheet.Cells(17, 1) = lblResultado7_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(17, 1), xlSheet.Cells(17, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(17, 7) = lblResposta7_ressalto.Text
                    xlSheet.Cells(18, 1) = lblResultado8_ressalto.Text
                    xlSheet.Range(xlSheet.Cells(18, 1), xlSheet.Cells(18, 6)).Merge() 'Uni'ão de Células
                    xlSheet.Cells(18, 7) = lblResposta8_ressalto.Text
            End Select

            ' Rows 19 and 20 are merged full width after every branch, closing the report with two
            ' blank bands under the last result row.
            xlSheet.Range(xlSheet.Cells(19, 1), xlSheet.Cells(19, 7)).Merge() 'Uni'ão de Células
            xlSheet.Range(xlSheet.Cells(20, 1), xlSheet.Cells(20, 7)).Merge() 'Uni'ão de Células

            ' Clearing these variables only drops the references held here; it does not close the
            ' workbook or quit Excel, which the user then owns through the visible window.
            xlSheet = Nothing
            xlWb = Nothing
            xlApl = Nothing

        Else
            ' Reached only when the prompt is answered No; Excel is never started in this path.
            Exit Sub
        End If

    End Sub
End Class
