Partial Class frmBueiros
    Inherits System.Windows.Forms.Form


#Region "RELATORIO DE DADOS DO Bueiro"
    ''' <summary>
    ''' Fills GridRelatorioDados from the current label and text box texts. The grid is a snapshot,
    ''' so later edits to those controls only show up after this runs again. Column 0 holds captions
    ''' and column 1 holds values. Section rows span both columns.
    ''' </summary>
    Sub Relatório_bueiros()

        ' Every layout below writes to column index 1, so the grid needs at least two columns
        ' before the row and cell writes that follow. Any column setup has to happen in this call
        ' or earlier, because this method adds rows but never columns.
        configuraDataGrid(GridRelatorioDados)


        ' Clearing here removes the rows and merged cells from a previous run. Without it,
        ' repeated calls would keep stacking 20 more rows.
        GridRelatorioDados.Rows.Clear()
        ' r serves only as the counter for the row-adding loop. The indexes returned by Rows.Add
        ' are not kept, and every later write addresses rows by literal index.
        Dim r As Integer = 0
        ' One variable is shared by every merge loop in the method. Each pass reassigns it from
        ' the row before setting the span, so it never carries a cell from an earlier row into the
        ' next.
        Dim cell As HMergedCell


        ' 20 rows is exactly what the longest layout needs: types 4-6 under condition 1 end at row
        ' 19. Adding a row to that layout requires raising this bound. Shorter layouts leave their
        ' trailing rows empty.
        For r = 0 To 19
            ' Each call appends one row of ordinary empty cells. Rows 0 to 19 can be indexed only
            ' after this loop finishes. Any row a layout does not touch stays as one of these
            ' plain cells.
            GridRelatorioDados.Rows.Add()
        Next

#Region "Dados de Entrada e saída"

        ' Every section row follows the same pattern: both cells of the row are replaced with
        ' HMergedCell spanning columns 0 to 1, and the text is then written only to column 0.
        For C = 0 To 1
            ' Storing a new cell object in Cells(C) replaces the ordinary cell added above. Its
            ' earlier value and any settings made on that cell object are not carried over.
            GridRelatorioDados.Rows(0).Cells(C) = New HMergedCell
            ' Reading the cell back through the row gives the instance just stored. Assigning the
            ' DataGridViewCell returned by Cells(C) to an HMergedCell variable relies on an
            ' implicit narrowing conversion, so it compiles only with Option Strict Off unless an
            ' explicit cast is added.
            cell = GridRelatorioDados.Rows(0).Cells(C)
            ' Both cells of the row get the identical span 0 to 1. Every merge loop in this method
            ' hard-codes these two bounds, so a layout with a third column would mean changing
            ' each loop.
            cell.LeftColumn = 0
            cell.RightColumn = 1

        Next

        ' The indexer is (column, row), so (0, 0) is column 0 of row 0.
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"

        ' Only types 1 to 6 with condition 1 or 2 draw a layout. Any other value leaves only the
        ' "Dados de Entrada" row filled.
        Select Case opcao_tipo
            ' Layout: inputs in rows 1-7, coefficients in rows 8-9, blank separator at 10,
            ' "Resultados" at 11, results in rows 12-16.
            Case 1, 2, 3
                ' Within types 1-3, only conditions 1 and 2 are handled. Any other opcao_condição
                ' leaves rows 1-19 as empty plain cells under the merged "Dados de Entrada" row.
                Select Case opcao_condição
                    Case 1
                        ' Caption N goes to row N in column 0, and its matching text box goes to
                        ' the same row in column 1. So lbbueiroN and txtbueiroN must describe the
                        ' same input for the report to read correctly.
                        GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                        GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                        GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                        GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                        GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                        GridRelatorioDados(0, 6).Value = lbbueiro6.Text
                        GridRelatorioDados(0, 7).Value = lbbueiro7.Text

                        ' Values are copied as raw Text strings, with no parsing or formatting. An
                        ' empty or non-numeric text box appears in the report exactly as typed.
                        GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                        GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                        GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                        GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                        GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                        GridRelatorioDados(1, 6).Value = txtbueiro6.Text
                        GridRelatorioDados(1, 7).Value = txtbueiro7.Text

                        ' These captions are literals rather than label texts. Only condition 1
                        ' layouts include the coefficient rows.
                        GridRelatorioDados(0, 8).Value = "Coeficiente de entrada"
                        GridRelatorioDados(0, 9).Value = "Coeficiente de saída"

                        ' The coefficient text boxes are read only in the condition 1 layouts.
                        ' Under condition 2 their contents never reach the report.
                        GridRelatorioDados(1, 8).Value = txtCoef_entrada.Text
                        GridRelatorioDados(1, 9).Value = txtCoef_saida.Text

                        ' Row 10 is merged and left empty to separate the input block from the
                        ' results block.
                        For C = 0 To 1
                            GridRelatorioDados.Rows(10).Cells(C) = New HMergedCell
                            cell = GridRelatorioDados.Rows(10).Cells(C)
                            cell.LeftColumn = 0
                            cell.RightColumn = 1

                        Next

                        ' An explicit empty string is stored, so the merged separator holds no
                        ' text.
                        GridRelatorioDados(0, 10).Value = ""

                        For C = 0 To 1
                            GridRelatorioDados.Rows(11).Cells(C) = New HMergedCell
                            cell = GridRelatorioDados.Rows(11).Cells(C)
                            cell.LeftColumn = 0
                            cell.RightColumn = 1

                        Next

                        ' The header sits on the row just after the separator, as it does in every
                        ' layout. Here that is 10 + 1 = 11.
                        GridRelatorioDados(0, 11).Value = "Resultados"

                        ' Only five results are listed here. lblResultado6_bueiro and
                        ' lblResultado7_bueiro are not copied in this layout, whatever they
                        ' contain.
                        GridRelatorioDados(0, 12).Value = lblResultado1_bueiro.Text
                        ' Result k lands in row 11 + k. For example, lblResultado5_bueiro goes to
                        ' row 16, which leaves rows 17-19 empty in this layout.
                        GridRelatorioDados(0, 13).Value = lblResultado2_bueiro.Text
                        GridRelatorioDados(0, 14).Value = lblResultado3_bueiro.Text
                        GridRelatorioDados(0, 15).Value = lblResultado4_bueiro.Text
                        GridRelatorioDados(0, 16).Value = lblResultado5_bueiro.Text

                        ' Each answer label shares a row with the result caption of the same
                        ' number. For example, lblResposta3_bueiro sits beside
                        ' lblResultado3_bueiro in row 14.
                        GridRelatorioDados(1, 12).Value = lblResposta1_bueiro.Text
                        GridRelatorioDados(1, 13).Value = lblResposta2_bueiro.Text
                        GridRelatorioDados(1, 14).Value = lblResposta3_bueiro.Text
                        GridRelatorioDados(1, 15).Value = lblResposta4_bueiro.Text
                        GridRelatorioDados(1, 16).Value = lblResposta5_bueiro.Text
                    ' Condition 2 has no coefficient rows, so everything after the inputs moves
                    ' up. The blank row is at 7, "Resultados" at 8, and results start at row 9.
                    Case 2
                        ' Funcionamento_bueiro must equal "Canal" or "Orifício" exactly. Any other
                        ' value leaves rows 1-19 empty.
                        Select Case Funcionamento_bueiro
                            ' The string match follows the project's Option Compare setting. Under
                            ' the default Binary setting, both letter case and the accent in
                            ' "Orifício" must match.
                            Case "Canal"
                                ' Only six inputs are copied here, so lbbueiro7 and txtbueiro7 are
                                ' not reported even if they hold text. Row 7 goes to the separator
                                ' instead.
                                GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                                GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                                GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                                GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                                GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                                GridRelatorioDados(0, 6).Value = lbbueiro6.Text

                                GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                                GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                                GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                                GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                                GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                                GridRelatorioDados(1, 6).Value = txtbueiro6.Text

                                ' Row 7 is the merged blank separator for this layout.
                                For C = 0 To 1
                                    ' The separator follows directly after the sixth input and
                                    ' uses the same two-cell merge as every other section row.
                                    GridRelatorioDados.Rows(7).Cells(C) = New HMergedCell
                                    cell = GridRelatorioDados.Rows(7).Cells(C)
                                    cell.LeftColumn = 0
                                    cell.RightColumn = 1

                                Next

                                GridRelatorioDados(0, 7).Value = ""

                                For C = 0 To 1
                                    GridRelatorioDados.Rows(8).Cells(C) = New HMergedCell
                                    cell = GridRelatorioDados.Rows(8).Cells(C)
                                    cell.LeftColumn = 0
                                    cell.RightColumn = 1

                                Next

                                ' The header is placed at separator row 7 plus one. Result rows
                                ' are counted from here.
                                GridRelatorioDados(0, 8).Value = "Resultados"

                                ' Seven results occupy rows 9-15: the header row 8 plus k for
                                ' result k.
                                GridRelatorioDados(0, 9).Value = lblResultado1_bueiro.Text
                                ' For example, result 4 goes to row 8 + 4 = 12. The last result,
                                ' 7, reaches row 15, so rows 16-19 stay empty for this layout.
                                GridRelatorioDados(0, 10).Value = lblResultado2_bueiro.Text
                                GridRelatorioDados(0, 11).Value = lblResultado3_bueiro.Text
                                GridRelatorioDados(0, 12).Value = lblResultado4_bueiro.Text
                                GridRelatorioDados(0, 13).Value = lblResultado5_bueiro.Text
                                GridRelatorioDados(0, 14).Value = lblResultado6_bueiro.Text
                                GridRelatorioDados(0, 15).Value = lblResultado7_bueiro.Text

                                ' The answers fill column 1 of rows 9-15 in the same order as the
                                ' captions. Answer k sits beside result k.
                                GridRelatorioDados(1, 9).Value = lblResposta1_bueiro.Text
                                GridRelatorioDados(1, 10).Value = lblResposta2_bueiro.Text
                                GridRelatorioDados(1, 11).Value = lblResposta3_bueiro.Text
                                GridRelatorioDados(1, 12).Value = lblResposta4_bueiro.Text
                                GridRelatorioDados(1, 13).Value = lblResposta5_bueiro.Text
                                GridRelatorioDados(1, 14).Value = lblResposta6_bueiro.Text
                                GridRelatorioDados(1, 15).Value = lblResposta7_bueiro.Text

                            ' Same rows as "Canal", but with only six results, so the last filled
                            ' row is 14.
                            Case "Orifício"
                                ' The inputs, separator and header go to the same rows as in the
                                ' "Canal" branch above. Only the length of the result block
                                ' differs.
                                GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                                GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                                GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                                GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                                GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                                GridRelatorioDados(0, 6).Value = lbbueiro6.Text

                                GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                                GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                                GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                                GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                                GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                                GridRelatorioDados(1, 6).Value = txtbueiro6.Text

                                For C = 0 To 1
                                    GridRelatorioDados.Rows(7).Cells(C) = New HMergedCell
                                    cell = GridRelatorioDados.Rows(7).Cells(C)
                                    cell.LeftColumn = 0
                                    cell.RightColumn = 1

                                Next

                                GridRelatorioDados(0, 7).Value = ""

                                For C = 0 To 1
                                    GridRelatorioDados.Rows(8).Cells(C) = New HMergedCell
                                    cell = GridRelatorioDados.Rows(8).Cells(C)
                                    cell.LeftColumn = 0
                                    cell.RightColumn = 1

                                Next

                                GridRelatorioDados(0, 8).Value = "Resultados"

                                GridRelatorioDados(0, 9).Value = lblResultado1_bueiro.Text
                                GridRelatorioDados(0, 10).Value = lblResultado2_bueiro.Text
                                GridRelatorioDados(0, 11).Value = lblResultado3_bueiro.Text
                                GridRelatorioDados(0, 12).Value = lblResultado4_bueiro.Text
                                GridRelatorioDados(0, 13).Value = lblResultado5_bueiro.Text
                                ' Result 6 in row 14 is the last caption written. Row 15 stays a
                                ' plain empty row, and so do rows 16-19.
                                GridRelatorioDados(0, 14).Value = lblResultado6_bueiro.Text

                                ' The answers mirror the six captions, rows 9-14. Neither
                                ' lblResposta7_bueiro nor its caption is copied in this branch.
                                GridRelatorioDados(1, 9).Value = lblResposta1_bueiro.Text
                                GridRelatorioDados(1, 10).Value = lblResposta2_bueiro.Text
                                GridRelatorioDados(1, 11).Value = lblResposta3_bueiro.Text
                                GridRelatorioDados(1, 12).Value = lblResposta4_bueiro.Text
                                GridRelatorioDados(1, 13).Value = lblResposta5_bueiro.Text
                                GridRelatorioDados(1, 14).Value = lblResposta6_bueiro.Text

                        End Select
                End Select
            ' Types 4-6 differ from types 1-3 only where an extra input label is shown. Every
            ' block below that input moves down by one row.
            Case 4, 5, 6
                ' As with types 1-3, only conditions 1 and 2 produce rows. Any other
                ' opcao_condição leaves rows 1-19 empty.
                Select Case opcao_condição
                    Case 1
                        ' Eight inputs in rows 1-8, coefficients in rows 9-10, blank at 11,
                        ' "Resultados" at 12, results in rows 13-19.
                        GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                        GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                        GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                        GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                        GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                        GridRelatorioDados(0, 6).Value = lbbueiro6.Text
                        GridRelatorioDados(0, 7).Value = lbbueiro7.Text
                        ' lbbueiro8 and txtbueiro8 appear only in this layout. No other branch
                        ' copies an eighth input.
                        GridRelatorioDados(0, 8).Value = lbbueiro8.Text

                        GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                        GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                        GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                        GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                        GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                        GridRelatorioDados(1, 6).Value = txtbueiro6.Text
                        GridRelatorioDados(1, 7).Value = txtbueiro7.Text
                        GridRelatorioDados(1, 8).Value = txtbueiro8.Text

                        ' The coefficients sit one row lower than for types 1-3, because lbbueiro8
                        ' takes row 8.
                        GridRelatorioDados(0, 9).Value = "Coeficiente de entrada"
                        GridRelatorioDados(0, 10).Value = "Coeficiente de saída"

                        ' As in the types 1-3 layout, the coefficient text boxes are copied as
                        ' plain text beside their literal captions.
                        GridRelatorioDados(1, 9).Value = txtCoef_entrada.Text
                        GridRelatorioDados(1, 10).Value = txtCoef_saida.Text

                        ' The separator is row 11 and the header is row 12. Both are one row below
                        ' their places in the types 1-3 condition 1 layout.
                        For C = 0 To 1
                            GridRelatorioDados.Rows(11).Cells(C) = New HMergedCell
                            cell = GridRelatorioDados.Rows(11).Cells(C)
                            cell.LeftColumn = 0
                            cell.RightColumn = 1

                        Next

                        GridRelatorioDados(0, 11).Value = ""

                        For C = 0 To 1
                            GridRelatorioDados.Rows(12).Cells(C) = New HMergedCell
                            cell = GridRelatorioDados.Rows(12).Cells(C)
                            cell.LeftColumn = 0
                            cell.RightColumn = 1

                        Next

                        GridRelatorioDados(0, 12).Value = "Resultados"

                        ' Seven results from row 13 end at row 19, the last row added above. Any
                        ' extra row in this layout would fall outside the grid.
                        GridRelatorioDados(0, 13).Value = lblResultado1_bueiro.Text
                        ' Result k lands in row 12 + k. For example, lblResultado1_bueiro goes to
                        ' row 13 and lblResultado4_bueiro to row 16.
                        GridRelatorioDados(0, 14).Value = lblResultado2_bueiro.Text
                        GridRelatorioDados(0, 15).Value = lblResultado3_bueiro.Text
                        GridRelatorioDados(0, 16).Value = lblResultado4_bueiro.Text
                        GridRelatorioDados(0, 17).Value = lblResultado5_bueiro.Text
                        GridRelatorioDados(0, 18).Value = lblResultado6_bueiro.Text
                        GridRelatorioDados(0, 19).Value = lblResultado7_bueiro.Text

                        ' The answers fill column 1 of rows 13-19, one beside each result caption.
                        GridRelatorioDados(1, 13).Value = lblResposta1_bueiro.Text
                        GridRelatorioDados(1, 14).Value = lblResposta2_bueiro.Text
                        GridRelatorioDados(1, 15).Value = lblResposta3_bueiro.Text
                        GridRelatorioDados(1, 16).Value = lblResposta4_bueiro.Text
                        GridRelatorioDados(1, 17).Value = lblResposta5_bueiro.Text
                        GridRelatorioDados(1, 18).Value = lblResposta6_bueiro.Text
                        GridRelatorioDados(1, 19).Value = lblResposta7_bueiro.Text
                    ' Under condition 2, the eighth input and the coefficients are not reported
                    ' for types 4-6 either.
                    Case 2
                        ' As for types 1-3, any text other than the two exact cases leaves rows
                        ' 1-19 empty.
                        Select Case Funcionamento_bueiro
                            ' This layout matches types 1-3 "Canal" row for row: six inputs, blank
                            ' at 7, header at 8, seven results in rows 9-15.
                            Case "Canal"
                                ' In this branch all seven results are copied, in contrast with
                                ' the types 1-3 "Orifício" branch, which stops at six.
                                GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                                GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                                GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                                GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                                GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                                GridRelatorioDados(0, 6).Value = lbbueiro6.Text

                                GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                                GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                                GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                                GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                                GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                                GridRelatorioDados(1, 6).Value = txtbueiro6.Text

                                ' The separator goes to row 7, directly after the sixth input, and
                                ' is merged the same way as every other section row.
                                For C = 0 To 1
                                    GridRelatorioDados.Rows(7).Cells(C) = New HMergedCell
                                    cell = GridRelatorioDados.Rows(7).Cells(C)
                                    cell.LeftColumn = 0
                                    cell.RightColumn = 1

                                Next

                                GridRelatorioDados(0, 7).Value = ""

                                For C = 0 To 1
                                    GridRelatorioDados.Rows(8).Cells(C) = New HMergedCell
                                    cell = GridRelatorioDados.Rows(8).Cells(C)
                                    cell.LeftColumn = 0
                                    cell.RightColumn = 1

                                Next

                                GridRelatorioDados(0, 8).Value = "Resultados"

                                ' The results end at row 15, which leaves rows 16-19 empty for
                                ' this layout.
                                GridRelatorioDados(0, 9).Value = lblResultado1_bueiro.Text
                                GridRelatorioDados(0, 10).Value = lblResultado2_bueiro.Text
                                GridRelatorioDados(0, 11).Value = lblResultado3_bueiro.Text
                                GridRelatorioDados(0, 12).Value = lblResultado4_bueiro.Text
                                GridRelatorioDados(0, 13).Value = lblResultado5_bueiro.Text
                                GridRelatorioDados(0, 14).Value = lblResultado6_bueiro.Text
                                GridRelatorioDados(0, 15).Value = lblResultado7_bueiro.Text

                                ' Answer k pairs with result k in row 8 + k. For example,
                                ' lblResposta7_bueiro goes to row 15.
                                GridRelatorioDados(1, 9).Value = lblResposta1_bueiro.Text
                                GridRelatorioDados(1, 10).Value = lblResposta2_bueiro.Text
                                GridRelatorioDados(1, 11).Value = lblResposta3_bueiro.Text
                                GridRelatorioDados(1, 12).Value = lblResposta4_bueiro.Text
                                GridRelatorioDados(1, 13).Value = lblResposta5_bueiro.Text
                                GridRelatorioDados(1, 14).Value = lblResposta6_bueiro.Text
                                GridRelatorioDados(1, 15).Value = lblResposta7_bueiro.Text

                            ' Here a seventh input takes row 7. The blank moves to 8, the header
                            ' to 9, and the seven results to rows 10-16.
                            Case "Orifício"
                                ' Of the condition 2 layouts, this is the only one that copies
                                ' lbbueiro7 and txtbueiro7.
                                GridRelatorioDados(0, 1).Value = lbbueiro1.Text
                                GridRelatorioDados(0, 2).Value = lbbueiro2.Text
                                GridRelatorioDados(0, 3).Value = lbbueiro3.Text
                                GridRelatorioDados(0, 4).Value = lbbueiro4.Text
                                GridRelatorioDados(0, 5).Value = lbbueiro5.Text
                                GridRelatorioDados(0, 6).Value = lbbueiro6.Text
                                GridRelatorioDados(0, 7).Value = lbbueiro7.Text

                                ' Seven values fill column 1 of rows 1-7, matching the seven
                                ' captions above.
                                GridRelatorioDados(1, 1).Value = txtbueiro1.Text
                                GridRelatorioDados(1, 2).Value = txtbueiro2.Text
                                GridRelatorioDados(1, 3).Value = txtbueiro3.Text
                                GridRelatorioDados(1, 4).Value = txtbueiro4.Text
                                GridRelatorioDados(1, 5).Value = txtbueiro5.Text
                                GridRelatorioDados(1, 6).Value = txtbueiro6.Text
                                GridRelatorioDados(1, 7).Value = txtbueiro7.Text

                                ' Row 8 is the merged separator here, not row 7 as in the "Canal"
                                ' branch.
                                For C = 0 To 1
                                    GridRelatorioDados.Rows(8).Cells(C) = New HMergedCell
                                    cell = GridRelatorioDados.Rows(8).Cells(C)
                                    cell.LeftColumn = 0
                                    cell.RightColumn = 1

                                Next

                                GridRelatorioDados(0, 8).Value = ""

                                ' The header goes to the separator row plus one, 8 + 1 = 9,
                                ' keeping the same spacing as every other layout.
                                For C = 0 To 1
                                    GridRelatorioDados.Rows(9).Cells(C) = New HMergedCell
                                    cell = GridRelatorioDados.Rows(9).Cells(C)
                                    cell.LeftColumn = 0
                                    cell.RightColumn = 1

                                Next

                                GridRelatorioDados(0, 9).Value = "Resultados"

                                ' Result k goes in row 9 + k. For example, lblResultado7_bueiro
                                ' lands in row 16.
                                GridRelatorioDados(0, 10).Value = lblResultado1_bueiro.Text
                                GridRelatorioDados(0, 11).Value = lblResultado2_bueiro.Text
                                GridRelatorioDados(0, 12).Value = lblResultado3_bueiro.Text
                                GridRelatorioDados(0, 13).Value = lblResultado4_bueiro.Text
                                GridRelatorioDados(0, 14).Value = lblResultado5_bueiro.Text
                                GridRelatorioDados(0, 15).Value = lblResultado6_bueiro.Text
                                GridRelatorioDados(0, 16).Value = lblResultado7_bueiro.Text

                                ' The answers occupy rows 10-16 beside their captions, which
                                ' leaves rows 17-19 empty.
                                GridRelatorioDados(1, 10).Value = lblResposta1_bueiro.Text
                                GridRelatorioDados(1, 11).Value = lblResposta2_bueiro.Text
                                GridRelatorioDados(1, 12).Value = lblResposta3_bueiro.Text
                                GridRelatorioDados(1, 13).Value = lblResposta4_bueiro.Text
                                GridRelatorioDados(1, 14).Value = lblResposta5_bueiro.Text
                                GridRelatorioDados(1, 15).Value = lblResposta6_bueiro.Text
                                GridRelatorioDados(1, 16).Value = lblResposta7_bueiro.Text

                        End Select
                End Select
        End Select

#End Region

    End Sub

#End Region


#Region "Funcoes_Salvar"

    ''' <summary>
    ''' Declared Private, so it can be called only from code inside frmBueiros, including its other
    ''' partial class files.
    ''' </summary>
    Private Sub Salvar_como_bueiro()

    End Sub


#End Region

End Class
