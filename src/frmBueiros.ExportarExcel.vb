' Builds an Excel report of the culvert form's current inputs and results when the user confirms,
' driving Excel through COM interop. The single routine starts a visible Excel instance, adds a
' workbook and fills its first sheet row by row. It copies caption and text box or result label
' text straight off the form rather than recomputing anything. Which rows are written depends on
' three pieces of form state read at export time: opcao_tipo, opcao_condição and
' Funcionamento_bueiro. Those must match the calculation whose results are on screen. The workbook
' is left open in Excel and is not saved here.
Imports System.Math
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel

Partial Friend Class frmBueiros
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing; it reads only form controls and fields. Every data
    ''' row has one of two shapes. An item row has its caption merged across A:F and its value in G.
    ''' A wide result row has its caption merged across A:E and its value merged across F:G. Rows
    ''' left without text are merged across A:G and act as spacers, so the report always spans the
    ''' seven columns A to G.
    ''' </summary>
    Private Sub exportarExcel()
        ' The question comes before Excel is started, so answering No never starts Excel and only
        ' triggers a redraw of the form.
        Dim res As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", _
                                            MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        ' A DialogResult is compared with the Visual Basic constant vbYes; the test works because
        ' DialogResult.Yes and vbYes both carry the value 6.
        If res = vbYes Then
            ' Creating the object with New asks COM for an Excel application. If Excel is not
            ' installed or registered, this line raises an exception that propagates to the
            ' caller, since the routine has no handler.
            Dim Objeto_Excel As New Excel.ApplicationClass

            ' The window is made visible before any cell is written, so the user watches the sheet
            ' fill in and is left with the open window; nothing later hides or quits Excel.
            Objeto_Excel.Visible = True  'torna o Excel visível

            Dim arquivo As Excel.Workbook
            ' Workbooks.Add with no template gives a new blank workbook, so the fixed row numbers
            ' below can assume an empty sheet.
            arquivo = Objeto_Excel.Workbooks.Add

            Dim planilha As Excel.Worksheet
            ' Excel's Sheets collection is 1-based, so index 1 is the first sheet of the new
            ' workbook; the Object it returns is implicitly converted to a Worksheet.
            planilha = arquivo.Sheets(1)

            ' Rows 1, 2 and 4 are title lines padded with spaces and left unmerged; their text
            ' overflows into the empty cells to their right, and the padding alone sets where it
            ' appears across the report width.
            planilha.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            planilha.Cells(2, 1) = "                                                                Bueiros                                                           "
            ' Row 3 is an empty spacer merged across A:G, the same seven columns every layout
            ' below uses.
            planilha.Range(planilha.Cells(3, 1), planilha.Cells(3, 7)).Merge()
            ' The input block heading; whenever a branch below matches, its data rows start at row
            ' 5.
            planilha.Cells(4, 1) = "                                                       Dados de Entrada                                                    "

            ' Types 1 to 3 and 4 to 6 share their layouts but differ in input count. The second
            ' group has one more input row in each condition: 8 against 7 for condition 1, and 7
            ' against 6 for condition 2. That extra row shifts every later row down by one. Any
            ' other opcao_tipo matches no case, so the sheet keeps only rows 1 to 4.
            Select Case opcao_tipo
                Case 1, 2, 3
                    ' Condition 1 writes the inputs plus the entry and exit coefficients and has
                    ' no further branch. Condition 2 omits the coefficients and branches again on
                    ' Funcionamento_bueiro. Any other value of opcao_condição writes nothing below
                    ' row 4.
                    Select Case opcao_condição
                        Case 1
                            ' Item row pattern: caption into A, merge A:F, value into G. Merging
                            ' after writing keeps the caption because a merge keeps only the
                            ' upper-left value. Putting text into B to F before the merge would
                            ' lose it.
                            planilha.Cells(5, 1) = lbbueiro1.Text
                            planilha.Range(planilha.Cells(5, 1), planilha.Cells(5, 6)).Merge()
                            planilha.Cells(5, 7) = txtbueiro1.Text

                            planilha.Cells(6, 1) = lbbueiro2.Text
                            planilha.Range(planilha.Cells(6, 1), planilha.Cells(6, 6)).Merge()
                            planilha.Cells(6, 7) = txtbueiro2.Text

                            planilha.Cells(7, 1) = lbbueiro3.Text
                            planilha.Range(planilha.Cells(7, 1), planilha.Cells(7, 6)).Merge()
                            planilha.Cells(7, 7) = txtbueiro3.Text

                            planilha.Cells(8, 1) = lbbueiro4.Text
                            planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                            planilha.Cells(8, 7) = txtbueiro4.Text

                            planilha.Cells(9, 1) = lbbueiro5.Text
                            planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
                            planilha.Cells(9, 7) = txtbueiro5.Text

                            planilha.Cells(10, 1) = lbbueiro6.Text
                            planilha.Range(planilha.Cells(10, 1), planilha.Cells(10, 6)).Merge()
                            planilha.Cells(10, 7) = txtbueiro6.Text

                            planilha.Cells(11, 1) = lbbueiro7.Text
                            planilha.Range(planilha.Cells(11, 1), planilha.Cells(11, 6)).Merge()
                            planilha.Cells(11, 7) = txtbueiro7.Text

                            ' The coefficient captions are fixed strings here, while the input
                            ' captions above are copied from the lbbueiro labels at export time.
                            planilha.Cells(12, 1) = "Coeficiente de entrada"
                            planilha.Range(planilha.Cells(12, 1), planilha.Cells(12, 6)).Merge()
                            planilha.Cells(12, 7) = txtCoef_entrada.Text

                            planilha.Cells(13, 1) = "Coeficiente de saída"
                            planilha.Range(planilha.Cells(13, 1), planilha.Cells(13, 6)).Merge()
                            planilha.Cells(13, 7) = txtCoef_saida.Text

                            ' Row 14 is a merged blank that separates the inputs from the results.
                            planilha.Range(planilha.Cells(14, 1), planilha.Cells(14, 7)).Merge()

                            ' Like the titles, the Resultados heading is padded with spaces and
                            ' not merged.
                            planilha.Cells(15, 1) = "                                                             Resultados                                                    "
                            ' Results 1 and 2 use the wide shape, with the caption merged across
                            ' A:E and the value merged across F:G, so the value gets two columns
                            ' instead of one.
                            planilha.Cells(16, 1) = lblResultado1_bueiro.Text
                            planilha.Range(planilha.Cells(16, 1), planilha.Cells(16, 5)).Merge()
                            ' Leading spaces are prepended to the value to push it rightwards
                            ' inside F:G. The padding widths differ by row and by branch and only
                            ' affect appearance; the label text itself is copied unchanged after
                            ' them.
                            planilha.Cells(16, 6) = "         " & lblResposta1_bueiro.Text
                            planilha.Range(planilha.Cells(16, 6), planilha.Cells(16, 7)).Merge()

                            planilha.Cells(17, 1) = lblResultado2_bueiro.Text
                            planilha.Range(planilha.Cells(17, 1), planilha.Cells(17, 5)).Merge()
                            planilha.Cells(17, 6) = "    " & lblResposta2_bueiro.Text
                            planilha.Range(planilha.Cells(17, 6), planilha.Cells(17, 7)).Merge()

                            ' From result 3 to result 7 the rows switch back to the item shape
                            ' (caption A:F, value G), and they do so in every branch of this
                            ' routine.
                            planilha.Cells(18, 1) = lblResultado3_bueiro.Text
                            planilha.Range(planilha.Cells(18, 1), planilha.Cells(18, 6)).Merge()
                            planilha.Cells(18, 7) = lblResposta3_bueiro.Text

                            planilha.Cells(19, 1) = lblResultado4_bueiro.Text
                            planilha.Range(planilha.Cells(19, 1), planilha.Cells(19, 6)).Merge()
                            planilha.Cells(19, 7) = lblResposta4_bueiro.Text

                            planilha.Cells(20, 1) = lblResultado5_bueiro.Text
                            planilha.Range(planilha.Cells(20, 1), planilha.Cells(20, 6)).Merge()
                            planilha.Cells(20, 7) = lblResposta5_bueiro.Text

                            planilha.Cells(21, 1) = lblResultado6_bueiro.Text
                            planilha.Range(planilha.Cells(21, 1), planilha.Cells(21, 6)).Merge()
                            planilha.Cells(21, 7) = lblResposta6_bueiro.Text

                            planilha.Cells(22, 1) = lblResultado7_bueiro.Text
                            planilha.Range(planilha.Cells(22, 1), planilha.Cells(22, 6)).Merge()
                            planilha.Cells(22, 7) = lblResposta7_bueiro.Text

                            ' Rows 23 and 24 close the report. Every branch ends with exactly two
                            ' merged blank rows directly after its last result row.
                            planilha.Range(planilha.Cells(23, 1), planilha.Cells(23, 7)).Merge()
                            planilha.Range(planilha.Cells(24, 1), planilha.Cells(24, 7)).Merge()

                        ' Condition 2 has no coefficient rows, so its results start earlier than
                        ' in condition 1.
                        Case 2
                            ' The string must match a case label exactly, including the accented í
                            ' in Orifício, under the default binary comparison. A value that
                            ' matches neither label leaves the sheet with only its title rows.
                            Select Case Funcionamento_bueiro
                                Case "Canal"

                                    ' In types 1 to 3, Canal and Orifício share the same six input
                                    ' rows (5 to 10), separator and heading; they differ only in
                                    ' the results area.
                                    planilha.Cells(5, 1) = lbbueiro1.Text
                                    planilha.Range(planilha.Cells(5, 1), planilha.Cells(5, 6)).Merge()
                                    planilha.Cells(5, 7) = txtbueiro1.Text

                                    planilha.Cells(6, 1) = lbbueiro2.Text
                                    planilha.Range(planilha.Cells(6, 1), planilha.Cells(6, 6)).Merge()
                                    planilha.Cells(6, 7) = txtbueiro2.Text

                                    planilha.Cells(7, 1) = lbbueiro3.Text
                                    planilha.Range(planilha.Cells(7, 1), planilha.Cells(7, 6)).Merge()
                                    planilha.Cells(7, 7) = txtbueiro3.Text

                                    planilha.Cells(8, 1) = lbbueiro4.Text
                                    planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                                    planilha.Cells(8, 7) = txtbueiro4.Text

                                    planilha.Cells(9, 1) = lbbueiro5.Text
                                    planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
                                    planilha.Cells(9, 7) = txtbueiro5.Text

                                    planilha.Cells(10, 1) = lbbueiro6.Text
                                    planilha.Range(planilha.Cells(10, 1), planilha.Cells(10, 6)).Merge()
                                    planilha.Cells(10, 7) = txtbueiro6.Text

                                    ' Row 11 becomes the separator because this condition has no
                                    ' coefficient rows, which moves the Resultados heading up to
                                    ' row 12.
                                    planilha.Range(planilha.Cells(11, 1), planilha.Cells(11, 7)).Merge()

                                    planilha.Cells(12, 1) = "                                                             Resultados                                                    "
                                    planilha.Cells(13, 1) = lblResultado1_bueiro.Text
                                    planilha.Range(planilha.Cells(13, 1), planilha.Cells(13, 5)).Merge()
                                    planilha.Cells(13, 6) = "         " & lblResposta1_bueiro.Text
                                    planilha.Range(planilha.Cells(13, 6), planilha.Cells(13, 7)).Merge()

                                    planilha.Cells(14, 1) = lblResultado2_bueiro.Text
                                    planilha.Range(planilha.Cells(14, 1), planilha.Cells(14, 5)).Merge()
                                    planilha.Cells(14, 6) = "              " & lblResposta2_bueiro.Text
                                    planilha.Range(planilha.Cells(14, 6), planilha.Cells(14, 7)).Merge()

                                    ' Canal puts a single-space cell merged across A:G between the
                                    ' wide results and results 3 to 7. Orifício has no such gap,
                                    ' so its results 3 to 7 sit one row higher (15 to 19 instead
                                    ' of 16 to 20).
                                    planilha.Cells(15, 1) = " "
                                    planilha.Range(planilha.Cells(15, 1), planilha.Cells(15, 7)).Merge()

                                    planilha.Cells(16, 1) = lblResultado3_bueiro.Text
                                    planilha.Range(planilha.Cells(16, 1), planilha.Cells(16, 6)).Merge()
                                    planilha.Cells(16, 7) = lblResposta3_bueiro.Text

                                    planilha.Cells(17, 1) = lblResultado4_bueiro.Text
                                    planilha.Range(planilha.Cells(17, 1), planilha.Cells(17, 6)).Merge()
                                    planilha.Cells(17, 7) = lblResposta4_bueiro.Text

                                    planilha.Cells(18, 1) = lblResultado5_bueiro.Text
                                    planilha.Range(planilha.Cells(18, 1), planilha.Cells(18, 6)).Merge()
                                    planilha.Cells(18, 7) = lblResposta5_bueiro.Text

                                    planilha.Cells(19, 1) = lblResultado6_bueiro.Text
                                    planilha.Range(planilha.Cells(19, 1), planilha.Cells(19, 6)).Merge()
                                    planilha.Cells(19, 7) = lblResposta6_bueiro.Text

                                    planilha.Cells(20, 1) = lblResultado7_bueiro.Text
                                    planilha.Range(planilha.Cells(20, 1), planilha.Cells(20, 6)).Merge()
                                    planilha.Cells(20, 7) = lblResposta7_bueiro.Text

                                    planilha.Range(planilha.Cells(21, 1), planilha.Cells(21, 7)).Merge()
                                    planilha.Range(planilha.Cells(22, 1), planilha.Cells(22, 7)).Merge()

                                ' Orifício repeats the Canal input rows and wide result rows
                                ' unchanged; only the spacer at row 15 is dropped.
                                Case "Orifício"
                                    planilha.Cells(5, 1) = lbbueiro1.Text
                                    planilha.Range(planilha.Cells(5, 1), planilha.Cells(5, 6)).Merge()
                                    planilha.Cells(5, 7) = txtbueiro1.Text

                                    planilha.Cells(6, 1) = lbbueiro2.Text
                                    planilha.Range(planilha.Cells(6, 1), planilha.Cells(6, 6)).Merge()
                                    planilha.Cells(6, 7) = txtbueiro2.Text

                                    planilha.Cells(7, 1) = lbbueiro3.Text
                                    planilha.Range(planilha.Cells(7, 1), planilha.Cells(7, 6)).Merge()
                                    planilha.Cells(7, 7) = txtbueiro3.Text

                                    planilha.Cells(8, 1) = lbbueiro4.Text
                                    planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                                    planilha.Cells(8, 7) = txtbueiro4.Text

                                    planilha.Cells(9, 1) = lbbueiro5.Text
                                    planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
                                    planilha.Cells(9, 7) = txtbueiro5.Text

                                    planilha.Cells(10, 1) = lbbueiro6.Text
                                    planilha.Range(planilha.Cells(10, 1), planilha.Cells(10, 6)).Merge()
                                    planilha.Cells(10, 7) = txtbueiro6.Text

                                    planilha.Range(planilha.Cells(11, 1), planilha.Cells(11, 7)).Merge()

                                    planilha.Cells(12, 1) = "                                                             Resultados                                                    "
                                    planilha.Cells(13, 1) = lblResultado1_bueiro.Text
                                    planilha.Range(planilha.Cells(13, 1), planilha.Cells(13, 5)).Merge()
                                    planilha.Cells(13, 6) = "         " & lblResposta1_bueiro.Text
                                    planilha.Range(planilha.Cells(13, 6), planilha.Cells(13, 7)).Merge()

                                    planilha.Cells(14, 1) = lblResultado2_bueiro.Text
                                    planilha.Range(planilha.Cells(14, 1), planilha.Cells(14, 5)).Merge()
                                    planilha.Cells(14, 6) = "              " & lblResposta2_bueiro.Text
                                    planilha.Range(planilha.Cells(14, 6), planilha.Cells(14, 7)).Merge()

                                    ' Without the Canal spacer, result 3 lands on row 15 directly
                                    ' under the two wide rows.
                                    planilha.Cells(15, 1) = lblResultado3_bueiro.Text
                                    planilha.Range(planilha.Cells(15, 1), planilha.Cells(15, 6)).Merge()
                                    planilha.Cells(15, 7) = lblResposta3_bueiro.Text

                                    planilha.Cells(16, 1) = lblResultado4_bueiro.Text
                                    planilha.Range(planilha.Cells(16, 1), planilha.Cells(16, 6)).Merge()
                                    planilha.Cells(16, 7) = lblResposta4_bueiro.Text

                                    planilha.Cells(17, 1) = lblResultado5_bueiro.Text
                                    planilha.Range(planilha.Cells(17, 1), planilha.Cells(17, 6)).Merge()
                                    planilha.Cells(17, 7) = lblResposta5_bueiro.Text

                                    planilha.Cells(18, 1) = lblResultado6_bueiro.Text
                                    planilha.Range(planilha.Cells(18, 1), planilha.Cells(18, 6)).Merge()
                                    planilha.Cells(18, 7) = lblResposta6_bueiro.Text

                                    planilha.Cells(19, 1) = lblResultado7_bueiro.Text
                                    planilha.Range(planilha.Cells(19, 1), planilha.Cells(19, 6)).Merge()
                                    planilha.Cells(19, 7) = lblResposta7_bueiro.Text

                                    ' The closing blanks fall on 20 and 21, one row earlier than
                                    ' in the Canal branch for the same types.
                                    planilha.Range(planilha.Cells(20, 1), planilha.Cells(20, 7)).Merge()
                                    planilha.Range(planilha.Cells(21, 1), planilha.Cells(21, 7)).Merge()

                            End Select

                    End Select


                ' Second group: the same shapes as types 1 to 3, with one extra input row per
                ' condition, so every row from there on sits one lower.
                Case 4, 5, 6
                    ' The same condition codes as above; again only 1 and 2 produce data rows.
                    Select Case opcao_condição
                        Case 1

                            planilha.Cells(5, 1) = lbbueiro1.Text
                            planilha.Range(planilha.Cells(5, 1), planilha.Cells(5, 6)).Merge()
                            planilha.Cells(5, 7) = txtbueiro1.Text

                            planilha.Cells(6, 1) = lbbueiro2.Text
                            planilha.Range(planilha.Cells(6, 1), planilha.Cells(6, 6)).Merge()
                            planilha.Cells(6, 7) = txtbueiro2.Text

                            planilha.Cells(7, 1) = lbbueiro3.Text
                            planilha.Range(planilha.Cells(7, 1), planilha.Cells(7, 6)).Merge()
                            planilha.Cells(7, 7) = txtbueiro3.Text

                            planilha.Cells(8, 1) = lbbueiro4.Text
                            planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                            planilha.Cells(8, 7) = txtbueiro4.Text

                            planilha.Cells(9, 1) = lbbueiro5.Text
                            planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
                            planilha.Cells(9, 7) = txtbueiro5.Text

                            planilha.Cells(10, 1) = lbbueiro6.Text
                            planilha.Range(planilha.Cells(10, 1), planilha.Cells(10, 6)).Merge()
                            planilha.Cells(10, 7) = txtbueiro6.Text

                            planilha.Cells(11, 1) = lbbueiro7.Text
                            planilha.Range(planilha.Cells(11, 1), planilha.Cells(11, 6)).Merge()
                            planilha.Cells(11, 7) = txtbueiro7.Text

                            ' This eighth input row exists only in this branch. It pushes the
                            ' coefficients to rows 13 and 14, against 12 and 13 for types 1 to 3.
                            planilha.Cells(12, 1) = lbbueiro8.Text
                            planilha.Range(planilha.Cells(12, 1), planilha.Cells(12, 6)).Merge()
                            planilha.Cells(12, 7) = txtbueiro8.Text

                            planilha.Cells(13, 1) = "Coeficiente de entrada"
                            planilha.Range(planilha.Cells(13, 1), planilha.Cells(13, 6)).Merge()
                            planilha.Cells(13, 7) = txtCoef_entrada.Text

                            planilha.Cells(14, 1) = "Coeficiente de saída"
                            planilha.Range(planilha.Cells(14, 1), planilha.Cells(14, 6)).Merge()
                            planilha.Cells(14, 7) = txtCoef_saida.Text

                            ' The separator is at row 15; the heading follows at 16 and the
                            ' results run from 17 to 23.
                            planilha.Range(planilha.Cells(15, 1), planilha.Cells(15, 7)).Merge()

                            planilha.Cells(16, 1) = "                                                             Resultados                                                    "
                            planilha.Cells(17, 1) = lblResultado1_bueiro.Text
                            planilha.Range(planilha.Cells(17, 1), planilha.Cells(17, 5)).Merge()
                            planilha.Cells(17, 6) = "         " & lblResposta1_bueiro.Text
                            planilha.Range(planilha.Cells(17, 6), planilha.Cells(17, 7)).Merge()

                            planilha.Cells(18, 1) = lblResultado2_bueiro.Text
                            planilha.Range(planilha.Cells(18, 1), planilha.Cells(18, 5)).Merge()
                            planilha.Cells(18, 6) = "    " & lblResposta2_bueiro.Text
                            planilha.Range(planilha.Cells(18, 6), planilha.Cells(18, 7)).Merge()

                            planilha.Cells(19, 1) = lblResultado3_bueiro.Text
                            planilha.Range(planilha.Cells(19, 1), planilha.Cells(19, 6)).Merge()
                            planilha.Cells(19, 7) = lblResposta3_bueiro.Text

                            planilha.Cells(20, 1) = lblResultado4_bueiro.Text
                            planilha.Range(planilha.Cells(20, 1), planilha.Cells(20, 6)).Merge()
                            planilha.Cells(20, 7) = lblResposta4_bueiro.Text

                            planilha.Cells(21, 1) = lblResultado5_bueiro.Text
                            planilha.Range(planilha.Cells(21, 1), planilha.Cells(21, 6)).Merge()
                            planilha.Cells(21, 7) = lblResposta5_bueiro.Text

                            planilha.Cells(22, 1) = lblResultado6_bueiro.Text
                            planilha.Range(planilha.Cells(22, 1), planilha.Cells(22, 6)).Merge()
                            planilha.Cells(22, 7) = lblResposta6_bueiro.Text

                            planilha.Cells(23, 1) = lblResultado7_bueiro.Text
                            planilha.Range(planilha.Cells(23, 1), planilha.Cells(23, 6)).Merge()
                            planilha.Cells(23, 7) = lblResposta7_bueiro.Text
                            ' The closing blanks fall on 24 and 25. This branch writes the deepest
                            ' report of all the branches, reaching row 25.
                            planilha.Range(planilha.Cells(24, 1), planilha.Cells(24, 7)).Merge()
                            planilha.Range(planilha.Cells(25, 1), planilha.Cells(25, 7)).Merge()

                        Case 2
                            ' Example: opcao_tipo = 5, opcao_condição = 2 and Funcionamento_bueiro
                            ' = "Canal" land in the next branch. Inputs go on rows 5 to 11, the
                            ' separator on 12, the heading on 13, the wide results on 14 and 15,
                            ' the regime on 16, results 3 to 7 on 17 to 21, and the closing blanks
                            ' on 22 and 23.
                            Select Case Funcionamento_bueiro
                                ' Here Canal adds a row that types 1 to 3 lack: a regime line at
                                ' row 16 between the wide results and results 3 to 7, where the
                                ' first group puts only a blank cell.
                                Case "Canal"
                                    planilha.Cells(5, 1) = lbbueiro1.Text
                                    planilha.Range(planilha.Cells(5, 1), planilha.Cells(5, 6)).Merge()
                                    planilha.Cells(5, 7) = txtbueiro1.Text

                                    planilha.Cells(6, 1) = lbbueiro2.Text
                                    planilha.Range(planilha.Cells(6, 1), planilha.Cells(6, 6)).Merge()
                                    planilha.Cells(6, 7) = txtbueiro2.Text

                                    planilha.Cells(7, 1) = lbbueiro3.Text
                                    planilha.Range(planilha.Cells(7, 1), planilha.Cells(7, 6)).Merge()
                                    planilha.Cells(7, 7) = txtbueiro3.Text

                                    planilha.Cells(8, 1) = lbbueiro4.Text
                                    planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                                    planilha.Cells(8, 7) = txtbueiro4.Text

                                    planilha.Cells(9, 1) = lbbueiro5.Text
                                    planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
                                    planilha.Cells(9, 7) = txtbueiro5.Text

                                    planilha.Cells(10, 1) = lbbueiro6.Text
                                    planilha.Range(planilha.Cells(10, 1), planilha.Cells(10, 6)).Merge()
                                    planilha.Cells(10, 7) = txtbueiro6.Text

                                    ' This seventh input row is written only for types 4 to 6
                                    ' under condition 2.
                                    planilha.Cells(11, 1) = lbbueiro7.Text
                                    planilha.Range(planilha.Cells(11, 1), planilha.Cells(11, 6)).Merge()
                                    planilha.Cells(11, 7) = txtbueiro7.Text

                                    planilha.Range(planilha.Cells(12, 1), planilha.Cells(12, 7)).Merge()


                                    planilha.Cells(13, 1) = "                                                             Resultados                                                    "
                                    planilha.Cells(14, 1) = lblResultado1_bueiro.Text
                                    planilha.Range(planilha.Cells(14, 1), planilha.Cells(14, 5)).Merge()
                                    planilha.Cells(14, 6) = "         " & lblResposta1_bueiro.Text
                                    planilha.Range(planilha.Cells(14, 6), planilha.Cells(14, 7)).Merge()

                                    planilha.Cells(15, 1) = lblResultado2_bueiro.Text
                                    planilha.Range(planilha.Cells(15, 1), planilha.Cells(15, 5)).Merge()
                                    planilha.Cells(15, 6) = "              " & lblResposta2_bueiro.Text
                                    planilha.Range(planilha.Cells(15, 6), planilha.Cells(15, 7)).Merge()

                                    ' The regime row uses the wide shape. Its caption is fixed
                                    ' text, and its value comes from the Regime_bueiro field
                                    ' rather than from a form label, so the sheet shows whatever
                                    ' that field holds at export time.
                                    planilha.Cells(16, 1) = "Regime de escoamento do bueiro"
                                    planilha.Range(planilha.Cells(16, 1), planilha.Cells(16, 5)).Merge()
                                    planilha.Cells(16, 6) = "          " & Regime_bueiro
                                    planilha.Range(planilha.Cells(16, 6), planilha.Cells(16, 7)).Merge()

                                    ' Result 3 follows the regime row, so results 3 to 7 run from
                                    ' 17 to 21.
                                    planilha.Cells(17, 1) = lblResultado3_bueiro.Text
                                    planilha.Range(planilha.Cells(17, 1), planilha.Cells(17, 6)).Merge()
                                    planilha.Cells(17, 7) = lblResposta3_bueiro.Text

                                    planilha.Cells(18, 1) = lblResultado4_bueiro.Text
                                    planilha.Range(planilha.Cells(18, 1), planilha.Cells(18, 6)).Merge()
                                    planilha.Cells(18, 7) = lblResposta4_bueiro.Text

                                    planilha.Cells(19, 1) = lblResultado5_bueiro.Text
                                    planilha.Range(planilha.Cells(19, 1), planilha.Cells(19, 6)).Merge()
                                    planilha.Cells(19, 7) = lblResposta5_bueiro.Text

                                    planilha.Cells(20, 1) = lblResultado6_bueiro.Text
                                    planilha.Range(planilha.Cells(20, 1), planilha.Cells(20, 6)).Merge()
                                    planilha.Cells(20, 7) = lblResposta6_bueiro.Text

                                    planilha.Cells(21, 1) = lblResultado7_bueiro.Text
                                    planilha.Range(planilha.Cells(21, 1), planilha.Cells(21, 6)).Merge()
                                    planilha.Cells(21, 7) = lblResposta7_bueiro.Text

                                    planilha.Range(planilha.Cells(22, 1), planilha.Cells(22, 7)).Merge()
                                    planilha.Range(planilha.Cells(23, 1), planilha.Cells(23, 7)).Merge()

                                ' Orifício for types 4 to 6 has seven inputs and no regime row, so
                                ' its results run straight from row 14 to row 20.
                                Case "Orifício"

                                    planilha.Cells(5, 1) = lbbueiro1.Text
                                    planilha.Range(planilha.Cells(5, 1), planilha.Cells(5, 6)).Merge()
                                    planilha.Cells(5, 7) = txtbueiro1.Text

                                    planilha.Cells(6, 1) = lbbueiro2.Text
                                    planilha.Range(planilha.Cells(6, 1), planilha.Cells(6, 6)).Merge()
                                    planilha.Cells(6, 7) = txtbueiro2.Text

                                    planilha.Cells(7, 1) = lbbueiro3.Text
                                    planilha.Range(planilha.Cells(7, 1), planilha.Cells(7, 6)).Merge()
                                    planilha.Cells(7, 7) = txtbueiro3.Text

                                    planilha.Cells(8, 1) = lbbueiro4.Text
                                    planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                                    planilha.Cells(8, 7) = txtbueiro4.Text

                                    planilha.Cells(9, 1) = lbbueiro5.Text
                                    planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
                                    planilha.Cells(9, 7) = txtbueiro5.Text

                                    planilha.Cells(10, 1) = lbbueiro6.Text
                                    planilha.Range(planilha.Cells(10, 1), planilha.Cells(10, 6)).Merge()
                                    planilha.Cells(10, 7) = txtbueiro6.Text

                                    planilha.Cells(11, 1) = lbbueiro7.Text
                                    planilha.Range(planilha.Cells(11, 1), planilha.Cells(11, 6)).Merge()
                                    planilha.Cells(11, 7) = txtbueiro7.Text

                                    planilha.Range(planilha.Cells(12, 1), planilha.Cells(12, 7)).Merge()

                                    planilha.Cells(13, 1) = "                                                             Resultados                                                    "
                                    planilha.Cells(14, 1) = lblResultado1_bueiro.Text
                                    planilha.Range(planilha.Cells(14, 1), planilha.Cells(14, 5)).Merge()
                                    planilha.Cells(14, 6) = "         " & lblResposta1_bueiro.Text
                                    planilha.Range(planilha.Cells(14, 6), planilha.Cells(14, 7)).Merge()

                                    planilha.Cells(15, 1) = lblResultado2_bueiro.Text
                                    planilha.Range(planilha.Cells(15, 1), planilha.Cells(15, 5)).Merge()
                                    planilha.Cells(15, 6) = "              " & lblResposta2_bueiro.Text
                                    planilha.Range(planilha.Cells(15, 6), planilha.Cells(15, 7)).Merge()

                                    planilha.Cells(16, 1) = lblResultado3_bueiro.Text
                                    planilha.Range(planilha.Cells(16, 1), planilha.Cells(16, 6)).Merge()
                                    planilha.Cells(16, 7) = lblResposta3_bueiro.Text

                                    planilha.Cells(17, 1) = lblResultado4_bueiro.Text
                                    planilha.Range(planilha.Cells(17, 1), planilha.Cells(17, 6)).Merge()
                                    planilha.Cells(17, 7) = lblResposta4_bueiro.Text

                                    planilha.Cells(18, 1) = lblResultado5_bueiro.Text
                                    planilha.Range(planilha.Cells(18, 1), planilha.Cells(18, 6)).Merge()
                                    planilha.Cells(18, 7) = lblResposta5_bueiro.Text

                                    planilha.Cells(19, 1) = lblResultado6_bueiro.Text
                                    planilha.Range(planilha.Cells(19, 1), planilha.Cells(19, 6)).Merge()
                                    planilha.Cells(19, 7) = lblResposta6_bueiro.Text

                                    planilha.Cells(20, 1) = lblResultado7_bueiro.Text
                                    planilha.Range(planilha.Cells(20, 1), planilha.Cells(20, 6)).Merge()
                                    planilha.Cells(20, 7) = lblResposta7_bueiro.Text

                                    ' The closing blanks fall on 21 and 22, one row earlier than
                                    ' in Canal, which has the extra regime row.
                                    planilha.Range(planilha.Cells(21, 1), planilha.Cells(21, 7)).Merge()
                                    planilha.Range(planilha.Cells(22, 1), planilha.Cells(22, 7)).Merge()
                            End Select

                    End Select

            End Select
            ' Clearing these three variables only drops this routine's references. The workbook is
            ' neither saved nor closed, and Excel keeps running with the report open for the user.
            planilha = Nothing
            arquivo = Nothing
            Objeto_Excel = Nothing
            ' Repaints the form after the export so it redraws cleanly once the dialog has gone.
            Me.Refresh()
        Else
            ' Declining the export does nothing beyond the same repaint, so both answers end with
            ' the form redrawn.
            Me.Refresh()
        End If

    End Sub

End Class
