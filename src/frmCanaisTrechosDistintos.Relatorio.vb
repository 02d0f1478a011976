Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Office.Interop
Imports Aspose.Cells


Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the three report grids from the values already shown on the form's labels and text
    ''' boxes. GridRelatorioDados gets the input data, GridRelatorioTrechos gets one row per
    ''' section and then the per-section results, and GridRelatorioResult gets the final results.
    ''' Nothing is computed here. Every value is copied as text from a control, so the report only
    ''' reflects what the form's labels hold when this runs.
    ''' </summary>
    Sub relatorioTrechosDistintos()


        ' All three grids are configured before any rows are cleared or added, so the later row
        ' and cell writes apply to grids already set up by configuraDataGrid.
        configuraDataGrid(GridRelatorioDados)
        configuraDataGrid(GridRelatorioTrechos)
        configuraDataGrid(GridRelatorioResult)

        ' Clearing all three grids first means a second call rebuilds the report from scratch
        ' instead of appending a second copy below the first.
        GridRelatorioDados.Rows.Clear()
        GridRelatorioResult.Rows.Clear()
        GridRelatorioTrechos.Rows.Clear()


        ' Reused for every merged span below. It is reassigned before each use and never carries a
        ' value from one span to the next.
        Dim mergedCell As HMergedCell

        ' Reused as the column index in every merge loop. Each For statement resets it, so the
        ' starting value of 0 is never relied on.
        Dim colunas As Integer = 0


        ' The input-data part of GridRelatorioDados has a fixed size of six rows, indices 0 to 5,
        ' whatever the number of sections.
        For linhas = 0 To 5
            GridRelatorioDados.Rows.Add()
        Next

        For colunas = 0 To 1
            ' Both cells of row 0 get their own HMergedCell with the same LeftColumn and
            ' RightColumn. Only column 0, the left end of the span, receives text.
            GridRelatorioDados.Rows(0).Cells(colunas) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(0).Cells(colunas)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1
        Next

        ' The DataGridView indexer takes the column first and the row second. (0, 2) is column 0
        ' of row 2, whereas Rows(r).Cells(c) takes the row first.
        GridRelatorioDados(0, 0).Value = "Número de Trechos"
        ' Column 0 of rows 1 to 3 holds the captions and column 1 holds the matching input values.
        GridRelatorioDados(0, 1).Value = lblNumeroTrechos.Text

        GridRelatorioDados(0, 2).Value = "Prof. Entrada do Canal - y inicio (m)"
        GridRelatorioDados(0, 3).Value = "Largura Final do Canal - B final (m)"

        ' Column-level alignment applies to every cell in column 0 that has no style of its own,
        ' so the captions read left-aligned.
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        GridRelatorioDados(1, 1).Value = txtNumeroTrechos.Text
        GridRelatorioDados(1, 2).Value = txtProfInicialCanal.Text
        GridRelatorioDados(1, 3).Value = txtLarguraFinalCanal.Text

        ' Values in column 1 are centred by the same column-level rule.
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


        For colunas = 0 To 1
            ' Row 4 is a blank spacer spanning both columns.
            GridRelatorioDados.Rows(4).Cells(colunas) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(4).Cells(colunas)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1
        Next

        ' The empty string keeps the spacer row blank while it still carries a merged cell.
        GridRelatorioDados(0, 4).Value = ""

        For colunas = 0 To 1
            ' Row 5 spans both columns and carries the section title.
            GridRelatorioDados.Rows(5).Cells(colunas) = New HMergedCell
            mergedCell = GridRelatorioDados.Rows(5).Cells(colunas)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1
        Next

        GridRelatorioDados(0, 5).Value = "Dados de Entrada"


        ' Row 0 of GridRelatorioTrechos is the header row, with one column each for section name,
        ' Q, B, H and Eres. Section rows therefore start at index 1.
        GridRelatorioTrechos.Rows.Add()
        GridRelatorioTrechos(0, 0).Value = "Trechos"
        GridRelatorioTrechos(1, 0).Value = "Q (m)"
        GridRelatorioTrechos(2, 0).Value = "B (m)"
        GridRelatorioTrechos(3, 0).Value = "H (m)"
        GridRelatorioTrechos(4, 0).Value = "Eres (m)"

        ' The count comes from the text box, not from lblNumeroTrechos, and is converted
        ' implicitly. Text that does not convert to a number throws here, after GridRelatorioDados
        ' has already been partly filled.
        numeroTrechos = txtNumeroTrechos.Text

        ' Adds numeroTrechos * 2 + 4 rows on top of the header row. For 3 sections the loop runs 0
        ' to 9, giving 10 rows plus the header, or 11 rows with indices 0 to 10. Sections use rows
        ' 1 to 3.
        For linhas = 0 To ((numeroTrechos * 2) + 3)
            GridRelatorioTrechos.Rows.Add()
        Next

        ' Case k handles k + 1 sections, so Cases 0 to 19 cover 1 to 20 sections. A count below 1
        ' or above 20 matches no Case: no section data is written.
        Select Case numeroTrechos - 1
            ' One section. GridRelatorioTrechos has 7 rows and section 1 goes in row 1.
            Case 0

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Row i of GridRelatorioTrechos holds section i. Columns 1 to 4 are Q, B, H and
                ' Eres, matching the header labels in row 0.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                ' B for section 1 comes from lblLarguraInicialTrecho01, one of the labels that
                ' cmdLimparTabela_Click blanks through frameTabela.Controls by building the name
                ' from a prefix plus a two-digit number. After that clear, the report copies
                ' whatever the labels then hold, so these cells come out empty rather than showing
                ' earlier values.
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                ' Eres lands in column 4, the last of the five columns named in the header row.
                ' Case 0 writes no further input rows, because the next index, 2, is numeroTrechos
                ' + 1 and is taken by the spacer built just below.
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text


                'inserir os dados da tabela de resultados por trecho aqui


                For colunas = 0 To 4
                    ' Row numeroTrechos + 1 is a blank spacer spanning columns 0 to 4. Each of the
                    ' five cells gets its own HMergedCell, and only column 0 receives text.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    ' With one section, numeroTrechos + 1 is 2, the row right after the single
                    ' section row. The cell has to become an HMergedCell before any text is
                    ' written to it, because this assignment replaces the cell object and a value
                    ' set earlier would be lost with the old cell.
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    ' RightColumn 4 matches the highest column index written anywhere in
                    ' GridRelatorioTrechos, so the span recorded on each of the five cells runs
                    ' from the name column to the Eres column.
                    mergedCell.RightColumn = 4
                Next

                ' The spacer stores three spaces rather than an empty string. Columns 1 to 4 of
                ' this row keep their HMergedCell objects but are never given a value.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' The second merged row, numeroTrechos + 2 = 3, is built the same way for the
                ' per-section title. Its five cells are new HMergedCell objects, separate from the
                ' ones placed in row 2.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For one section the spacer is row 2, this title is row 3 and the column headers
                ' are row 4.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' The per-section header row uses columns 1 to 3 for section count, total energy
                ' and head loss. Column 0 stays empty in this row and in the result rows below it.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section i goes in row numeroTrechos + 3 + i. For one section, section 1 is row
                ' 5.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                ' Head loss for section 1 goes in column 3 of row 5. Row 6, the last of the seven
                ' rows, receives nothing. For every handled count the Rows.Add loop adds one more
                ' row than this layout fills, since the last filled index is 2n + 3 and the last
                ' row is 2n + 4.
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text



            ' Two sections. GridRelatorioTrechos has 9 rows and sections 1 and 2 go in rows 1 and
            ' 2.
            Case 1

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Case 1 repeats Case 0's section-1 writes unchanged and then adds section 2.
                ' Every Case from here on starts with the same row-1 block, so a change to the
                ' layout of the section rows has to be repeated in all twenty Cases to keep them
                ' consistent.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                ' Section 2 sits in row 2. The row index equals the section number because row 0
                ' is the header, and the label suffix 02 matches the two-digit names that
                ' cmdLimparTabela_Click builds with Format(trecho, "00").
                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' With two sections numeroTrechos + 1 evaluates to 3, so the spacer follows
                    ' row 2, the last section row, with no gap between them.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The spacer text goes in column 0 of row 3, the LeftColumn of the span set in the
                ' loop above. Writing it to any other column would leave it on a cell that is not
                ' the start of the span.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 4 becomes a merged span before the title is assigned to it. Reversing the
                ' order would put the title on a plain cell that this loop then replaces.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For two sections the spacer is row 3, this title is row 4 and the column headers
                ' are row 5. Results fill rows 6 and 7.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Row 5 gets the result captions in columns 1 to 3. Because the index is
                ' numeroTrechos + 3 and not a fixed 5, the same statement places the captions
                ' directly below the title in every Case.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results go in row 6, which is numeroTrechos + 4. The offset grows by
                ' one per section, so section k lands in row numeroTrechos + 3 + k. With two
                ' sections that gives rows 6 and 7.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                ' Section 2 results fill row 7, the last filled row. Row 8, added by the loop that
                ' ran 0 to 7, keeps no value.
                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text



            ' Three sections. GridRelatorioTrechos has 11 rows and the sections take rows 1 to 3.
            Case 2

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Q for section 1 is column 1 of row 1. With three sections, rows 1 to 3 carry
                ' inputs, and the Rows.Add loop has already created rows up to index 10 for the
                ' merged rows and results that follow.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                ' Section 2 in row 2. These values are copied as text at this moment. If a label
                ' changes after the report is built, the grid keeps the older copy until
                ' relatorioTrechosDistintos runs again.
                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                ' Section 3 takes row 3, and the spacer uses numeroTrechos + 1 = 4. The input
                ' block and the merged rows meet exactly because this Case is only reached when
                ' numeroTrechos is 3.
                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' For three sections the spacer row index is 4. Each pass replaces the cell at
                    ' column colunas, so when the loop ends, columns 0 to 4 of row 4 are all
                    ' HMergedCell objects with the span 0 to 4.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The same three-space placeholder that every Case writes into its spacer goes in
                ' row 4, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 5, numeroTrechos + 2, becomes the second merged span. The title goes in its
                ' column 0 only after all five cells have been replaced.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For three sections the spacer is row 4, this title is row 5 and the headers are
                ' row 6. Results fill rows 7 to 9.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 6. Column 1 takes the section-count label, column 2 total
                ' energy and column 3 head loss, the same order as the values written in each
                ' result row below.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Column 2 of row 7 takes lblResultadoEnergiaTotal01. The result labels use the
                ' same two-digit suffix as the input labels, so section k reads
                ' lblResultadoEnergiaTotal and lblResultadoPerdaCarga with suffix k.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                ' Section 3 results end at row 9, numeroTrechos + 6. Row 10, the eleventh and last
                ' row, gets no value.
                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text


            ' Four sections. GridRelatorioTrechos has 13 rows and the sections take rows 1 to 4.
            Case 3

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Case 3 is reached when txtNumeroTrechos converts to 4. Its input block writes
                ' four rows of five cells, 20 cells in all, into rows 1 to 4.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                ' Section 3 in row 3. The name in column 0 is a literal "Trecho 03" and does not
                ' depend on the labels, so it appears even when all four value cells of the row
                ' come out empty.
                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                ' Section 4 is row 4 and the last input row. The suffix 04 ties it to the fourth
                ' pass of the 1-to-20 loop in cmdLimparTabela_Click, which clears these same
                ' labels.
                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 5, which is 4 + 1. Here the row comes first
                    ' (Rows(r).Cells(c)), while the spacer text below uses the grid indexer, where
                    ' the column comes first. Both address column colunas of row 5.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' Row 5, column 0 gets the placeholder. Columns 1 to 4 of the spacer are left
                ' without values.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' This loop turns row 6, numeroTrechos + 2, into a merged span for the per-section
                ' results title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For four sections the spacer is row 5, this title is row 6 and the headers are
                ' row 7. Results fill rows 8 to 11.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Row 7 takes the captions. Every Case reads them again from the same three
                ' labels, so changing a caption on the form changes it in all twenty layouts at
                ' once.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results go to row 8, which is 4 + 4. The same section's inputs are in
                ' row 1, so each section appears twice: once in the input block and once in the
                ' results block.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                ' Section 4 results fill row 11. The loop added rows through index 12, and that
                ' row stays blank.
                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text



            ' Five sections. GridRelatorioTrechos has 15 rows and the sections take rows 1 to 5.
            Case 4

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' With five sections, input rows 1 to 5 are written one section at a time, each in
                ' the order Q, B, H, Eres across columns 1 to 4.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                ' Row 5 is section 5, read from the labels that end in 05. Labels with higher
                ' suffixes are not read in this Case, so values left on them from an earlier table
                ' never reach the report.
                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' numeroTrechos + 1 is 6. The spacer row is derived rather than fixed, which
                    ' is why the text of this merge loop is identical in every Case.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' Row 6, column 0 receives the three-space placeholder.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 7 is prepared as a merged title span over columns 0 to 4, with five new
                ' HMergedCell objects distinct from those in row 6.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For five sections the spacer is row 6, this title is row 7 and the headers are
                ' row 8. Results fill rows 9 to 13.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 8, between the title at 7 and the first result row at 9.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 9, which is 5 + 4. Column 1 holds the "Trecho 01"
                ' name, so in this block the section name sits one column to the right of where
                ' the input block put it.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                ' Section 5 results fill row 13, which is 5 + 8. Row 14, the last of the 15 rows,
                ' stays unfilled.
                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text


            ' Six sections. GridRelatorioTrechos has 17 rows and the sections take rows 1 to 6.
            Case 5

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Six sections. The input block fills rows 1 to 6: 24 value cells in columns 1 to
                ' 4, plus the six literal names in column 0.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                ' Section 6 reads the labels with suffix 06 and goes to row 6, directly above the
                ' spacer at row 7.
                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is numeroTrechos + 1 = 7. The index is computed on each statement
                    ' of the loop body, but numeroTrechos does not change inside the loop, so
                    ' every statement refers to row 7.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' Row 7, column 0 gets the placeholder text.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 8 becomes the merged title row. Its cells are replaced before the title
                ' value is assigned, so the value ends up on the HMergedCell that stays in the
                ' grid.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For six sections the spacer is row 7, this title is row 8 and the headers are
                ' row 9. Results fill rows 10 to 15.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 9, which is 6 + 3, just above the first result row at 10.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 10, which is 6 + 4: energy in column 2 and head
                ' loss in column 3, next to the name in column 1.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                ' Section 6 results go in row 15, which is 6 + 9. Row 16, the last of 17, stays
                ' empty.
                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text



            ' Seven sections. GridRelatorioTrechos has 19 rows and the sections take rows 1 to 7.
            Case 6

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Seven sections. The block writes the same five cells per section, starting at
                ' row 1 and ending at row 7.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                ' Section 7 is the last input row, at index 7. The labels with suffix 07 are the
                ' last ones this Case reads for inputs.
                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is at row 8. As in every Case, the index is relative to
                    ' numeroTrechos, so the only difference between Cases here is how many section
                    ' rows come before it.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 8, column 0, the start of the span recorded on all
                ' five cells.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 9 is merged for the title. With seven sections, the number of merged cells
                ' in this grid is still ten: five per merged row, two merged rows.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For seven sections the spacer is row 8, this title is row 9 and the headers are
                ' row 10. Results fill rows 11 to 17.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 10, which is 7 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 11, which is 7 + 4. Section k's results land at row
                ' 7 + 3 + k. For example, section 4 goes in row 14.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                ' Section 7 results go in row 17, which is 7 + 10. Row 18 gets nothing, leaving
                ' one blank row at the bottom of the 19.
                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text



            ' Eight sections. GridRelatorioTrechos has 21 rows and the sections take rows 1 to 8.
            Case 7

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Eight sections. Reaching this Case needs the implicit conversion above to have
                ' produced 8, so text such as "8" in txtNumeroTrechos picks it.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                ' Section 8 is in row 8, the last input row, taken from the labels with suffix 08.
                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 9, which is 8 + 1. An index past the last row would make
                    ' this Rows(...) access throw, but the loop above created rows up to index 20,
                    ' so every index used here exists.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' Row 9, column 0 receives the placeholder.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 10 becomes the merged title row. It is the second and last merged row in
                ' this grid for eight sections.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For eight sections the spacer is row 9, this title is row 10 and the headers are
                ' row 11. Results fill rows 12 to 19.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 11, which is 8 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 12, which is 8 + 4. In this Case, for example,
                ' section 5 sits at 8 + 8 = 16.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                ' Section 8 results go in row 19, which is 8 + 11. Row 20 is the unfilled last row
                ' of the 21.
                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text



            ' Nine sections. GridRelatorioTrechos has 23 rows and the sections take rows 1 to 9.
            Case 8

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Nine sections. The input rows run from 1 to 9, and the merged rows start right
                ' after them at 10.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                ' Section 9 is in row 9, read from the labels with suffix 09, the last two-digit
                ' suffix that still starts with a zero.
                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text


                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 10, which is 9 + 1. Because each cell in this row is
                    ' replaced, any style given to that cell earlier, for example by
                    ' configuraDataGrid through the column, applies only if it comes from the
                    ' column or the grid rather than the old cell.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The spacer text goes in row 10, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 11 is merged for the title, using the same bounds 0 and 4 as the spacer.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For nine sections the spacer is row 10, this title is row 11 and the headers are
                ' row 12. Results fill rows 13 to 21.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 12, which is 9 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 13, which is 9 + 4. The results run to 9 + 12 = 21
                ' for section 9.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                ' Section 9 results go in row 21. Row 22 stays blank, as the last of 23 rows.
                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text



            ' Ten sections. GridRelatorioTrechos has 25 rows and the sections take rows 1 to 10.
            Case 9

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Ten sections. From this Case on, the section numbers reach two significant
                ' digits, and the names "Trecho 10" and above still use the same two-digit form as
                ' the label suffixes.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                ' Section 10 is in row 10, read from the labels with suffix 10, the same names
                ' that pass 10 of the clearing loop in cmdLimparTabela_Click produces with
                ' Format(10, "00").
                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text


                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 11, which is 10 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 11, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 12 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For ten sections the spacer is row 11, this title is row 12 and the headers are
                ' row 13. Results fill rows 14 to 23.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 13, which is 10 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 14, which is 10 + 4. Section 10 ends up at 10 + 13
                ' = 23.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                ' Section 10 results go in row 23. Row 24, the last of 25, gets no value.
                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text



            ' Eleven sections. GridRelatorioTrechos has 27 rows and the sections take rows 1 to
            ' 11.
            Case 10

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Eleven sections. The input block is now 11 rows by 5 columns, 55 cells, written
                ' before any merged row is touched.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                ' Section 11 is in row 11, from the labels with suffix 11.
                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 12, which is 11 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 12, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 13 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For eleven sections the spacer is row 12, this title is row 13 and the headers
                ' are row 14. Results fill rows 15 to 25.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 14, which is 11 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 15, which is 11 + 4. For example, section 6 falls
                ' at 11 + 9 = 20.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                ' Section 11 results go in row 25, which is 11 + 14. Row 26 stays empty.
                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text



            ' Twelve sections. GridRelatorioTrechos has 29 rows and the sections take rows 1 to
            ' 12.
            Case 11

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Twelve sections. The results block below reads only the result labels with
                ' suffixes 01 to 12, whatever lblResultadoEnergiaTotal13 and higher may hold.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                ' Section 12 is in row 12, from the labels with suffix 12.
                GridRelatorioTrechos(0, 12).Value = "Trecho 12"
                GridRelatorioTrechos(1, 12).Value = lblVazaoTrecho12.Text
                GridRelatorioTrechos(2, 12).Value = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos(3, 12).Value = lblAlturaTrecho12.Text
                GridRelatorioTrechos(4, 12).Value = lblEnergiaResidualTrecho12.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 13, which is 12 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 13, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 14 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For twelve sections the spacer is row 13, this title is row 14 and the headers
                ' are row 15. Results fill rows 16 to 27.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 15, which is 12 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 16, which is 12 + 4.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text

                ' Section 12 results go in row 27, which is 12 + 15. Row 28 is the blank last row
                ' of 29.
                GridRelatorioTrechos(1, numeroTrechos + 15).Value = "Trecho 12"
                GridRelatorioTrechos(2, numeroTrechos + 15).Value = lblResultadoEnergiaTotal12.Text
                GridRelatorioTrechos(3, numeroTrechos + 15).Value = lblResultadoPerdaCarga12.Text



            ' Thirteen sections. GridRelatorioTrechos has 31 rows and the sections take rows 1 to
            ' 13.
            Case 12

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Thirteen sections. The rows from 1 to 13 are written in section order, so the
                ' grid reads top to bottom in the same order as the sections are entered on the
                ' form.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                GridRelatorioTrechos(0, 12).Value = "Trecho 12"
                GridRelatorioTrechos(1, 12).Value = lblVazaoTrecho12.Text
                GridRelatorioTrechos(2, 12).Value = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos(3, 12).Value = lblAlturaTrecho12.Text
                GridRelatorioTrechos(4, 12).Value = lblEnergiaResidualTrecho12.Text

                ' Section 13 is in row 13, from the labels with suffix 13.
                GridRelatorioTrechos(0, 13).Value = "Trecho 13"
                GridRelatorioTrechos(1, 13).Value = lblVazaoTrecho13.Text
                GridRelatorioTrechos(2, 13).Value = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos(3, 13).Value = lblAlturaTrecho13.Text
                GridRelatorioTrechos(4, 13).Value = lblEnergiaResidualTrecho13.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 14, which is 13 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 14, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 15 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For thirteen sections the spacer is row 14, this title is row 15 and the headers
                ' are row 16. Results fill rows 17 to 29.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 16, which is 13 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 17, which is 13 + 4. For example, section 10 is at
                ' 13 + 13 = 26.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text

                GridRelatorioTrechos(1, numeroTrechos + 15).Value = "Trecho 12"
                GridRelatorioTrechos(2, numeroTrechos + 15).Value = lblResultadoEnergiaTotal12.Text
                GridRelatorioTrechos(3, numeroTrechos + 15).Value = lblResultadoPerdaCarga12.Text

                ' Section 13 results go in row 29, which is 13 + 16. Row 30 stays unfilled.
                GridRelatorioTrechos(1, numeroTrechos + 16).Value = "Trecho 13"
                GridRelatorioTrechos(2, numeroTrechos + 16).Value = lblResultadoEnergiaTotal13.Text
                GridRelatorioTrechos(3, numeroTrechos + 16).Value = lblResultadoPerdaCarga13.Text



            ' Fourteen sections. GridRelatorioTrechos has 33 rows and the sections take rows 1 to
            ' 14.
            Case 13

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Fourteen sections. The Rows.Add loop ran 0 to 31, so 32 rows plus the header
                ' give the 33 rows this Case addresses, indices 0 to 32.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                GridRelatorioTrechos(0, 12).Value = "Trecho 12"
                GridRelatorioTrechos(1, 12).Value = lblVazaoTrecho12.Text
                GridRelatorioTrechos(2, 12).Value = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos(3, 12).Value = lblAlturaTrecho12.Text
                GridRelatorioTrechos(4, 12).Value = lblEnergiaResidualTrecho12.Text

                GridRelatorioTrechos(0, 13).Value = "Trecho 13"
                GridRelatorioTrechos(1, 13).Value = lblVazaoTrecho13.Text
                GridRelatorioTrechos(2, 13).Value = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos(3, 13).Value = lblAlturaTrecho13.Text
                GridRelatorioTrechos(4, 13).Value = lblEnergiaResidualTrecho13.Text

                ' Section 14 is in row 14, from the labels with suffix 14.
                GridRelatorioTrechos(0, 14).Value = "Trecho 14"
                GridRelatorioTrechos(1, 14).Value = lblVazaoTrecho14.Text
                GridRelatorioTrechos(2, 14).Value = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos(3, 14).Value = lblAlturaTrecho14.Text
                GridRelatorioTrechos(4, 14).Value = lblEnergiaResidualTrecho14.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 15, which is 14 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 15, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 16 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For fourteen sections the spacer is row 15, this title is row 16 and the headers
                ' are row 17. Results fill rows 18 to 31.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 17, which is 14 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 18, which is 14 + 4.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text

                GridRelatorioTrechos(1, numeroTrechos + 15).Value = "Trecho 12"
                GridRelatorioTrechos(2, numeroTrechos + 15).Value = lblResultadoEnergiaTotal12.Text
                GridRelatorioTrechos(3, numeroTrechos + 15).Value = lblResultadoPerdaCarga12.Text

                GridRelatorioTrechos(1, numeroTrechos + 16).Value = "Trecho 13"
                GridRelatorioTrechos(2, numeroTrechos + 16).Value = lblResultadoEnergiaTotal13.Text
                GridRelatorioTrechos(3, numeroTrechos + 16).Value = lblResultadoPerdaCarga13.Text


                ' Section 14 results go in row 31, which is 14 + 17. Row 32 stays empty.
                GridRelatorioTrechos(1, numeroTrechos + 17).Value = "Trecho 14"
                GridRelatorioTrechos(2, numeroTrechos + 17).Value = lblResultadoEnergiaTotal14.Text
                GridRelatorioTrechos(3, numeroTrechos + 17).Value = lblResultadoPerdaCarga14.Text



            ' Fifteen sections. GridRelatorioTrechos has 35 rows and the sections take rows 1 to
            ' 15.
            Case 14

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Fifteen sections. Only this Case writes labels with suffix 15 together with
                ' exactly 15 input rows. Lower Cases stop earlier, and higher Cases also read 16
                ' and beyond.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                GridRelatorioTrechos(0, 12).Value = "Trecho 12"
                GridRelatorioTrechos(1, 12).Value = lblVazaoTrecho12.Text
                GridRelatorioTrechos(2, 12).Value = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos(3, 12).Value = lblAlturaTrecho12.Text
                GridRelatorioTrechos(4, 12).Value = lblEnergiaResidualTrecho12.Text

                GridRelatorioTrechos(0, 13).Value = "Trecho 13"
                GridRelatorioTrechos(1, 13).Value = lblVazaoTrecho13.Text
                GridRelatorioTrechos(2, 13).Value = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos(3, 13).Value = lblAlturaTrecho13.Text
                GridRelatorioTrechos(4, 13).Value = lblEnergiaResidualTrecho13.Text

                GridRelatorioTrechos(0, 14).Value = "Trecho 14"
                GridRelatorioTrechos(1, 14).Value = lblVazaoTrecho14.Text
                GridRelatorioTrechos(2, 14).Value = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos(3, 14).Value = lblAlturaTrecho14.Text
                GridRelatorioTrechos(4, 14).Value = lblEnergiaResidualTrecho14.Text

                ' Section 15 is in row 15, from the labels with suffix 15.
                GridRelatorioTrechos(0, 15).Value = "Trecho 15"
                GridRelatorioTrechos(1, 15).Value = lblVazaoTrecho15.Text
                GridRelatorioTrechos(2, 15).Value = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos(3, 15).Value = lblAlturaTrecho15.Text
                GridRelatorioTrechos(4, 15).Value = lblEnergiaResidualTrecho15.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 16, which is 15 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 16, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 17 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For fifteen sections the spacer is row 16, this title is row 17 and the headers
                ' are row 18. Results fill rows 19 to 33.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 18, which is 15 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 19, which is 15 + 4. For example, section 15 is at
                ' 15 + 18 = 33.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text

                GridRelatorioTrechos(1, numeroTrechos + 15).Value = "Trecho 12"
                GridRelatorioTrechos(2, numeroTrechos + 15).Value = lblResultadoEnergiaTotal12.Text
                GridRelatorioTrechos(3, numeroTrechos + 15).Value = lblResultadoPerdaCarga12.Text

                GridRelatorioTrechos(1, numeroTrechos + 16).Value = "Trecho 13"
                GridRelatorioTrechos(2, numeroTrechos + 16).Value = lblResultadoEnergiaTotal13.Text
                GridRelatorioTrechos(3, numeroTrechos + 16).Value = lblResultadoPerdaCarga13.Text


                GridRelatorioTrechos(1, numeroTrechos + 17).Value = "Trecho 14"
                GridRelatorioTrechos(2, numeroTrechos + 17).Value = lblResultadoEnergiaTotal14.Text
                GridRelatorioTrechos(3, numeroTrechos + 17).Value = lblResultadoPerdaCarga14.Text

                ' Section 15 results go in row 33. Row 34, the last of 35, gets nothing.
                GridRelatorioTrechos(1, numeroTrechos + 18).Value = "Trecho 15"
                GridRelatorioTrechos(2, numeroTrechos + 18).Value = lblResultadoEnergiaTotal15.Text
                GridRelatorioTrechos(3, numeroTrechos + 18).Value = lblResultadoPerdaCarga15.Text



            ' Sixteen sections. GridRelatorioTrechos has 37 rows and the sections take rows 1 to
            ' 16.
            Case 15

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Sixteen sections. The input rows cover 1 to 16 and read 64 value labels in all,
                ' four per section.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                GridRelatorioTrechos(0, 12).Value = "Trecho 12"
                GridRelatorioTrechos(1, 12).Value = lblVazaoTrecho12.Text
                GridRelatorioTrechos(2, 12).Value = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos(3, 12).Value = lblAlturaTrecho12.Text
                GridRelatorioTrechos(4, 12).Value = lblEnergiaResidualTrecho12.Text

                GridRelatorioTrechos(0, 13).Value = "Trecho 13"
                GridRelatorioTrechos(1, 13).Value = lblVazaoTrecho13.Text
                GridRelatorioTrechos(2, 13).Value = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos(3, 13).Value = lblAlturaTrecho13.Text
                GridRelatorioTrechos(4, 13).Value = lblEnergiaResidualTrecho13.Text

                GridRelatorioTrechos(0, 14).Value = "Trecho 14"
                GridRelatorioTrechos(1, 14).Value = lblVazaoTrecho14.Text
                GridRelatorioTrechos(2, 14).Value = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos(3, 14).Value = lblAlturaTrecho14.Text
                GridRelatorioTrechos(4, 14).Value = lblEnergiaResidualTrecho14.Text

                GridRelatorioTrechos(0, 15).Value = "Trecho 15"
                GridRelatorioTrechos(1, 15).Value = lblVazaoTrecho15.Text
                GridRelatorioTrechos(2, 15).Value = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos(3, 15).Value = lblAlturaTrecho15.Text
                GridRelatorioTrechos(4, 15).Value = lblEnergiaResidualTrecho15.Text

                ' Section 16 is in row 16, from the labels with suffix 16.
                GridRelatorioTrechos(0, 16).Value = "Trecho 16"
                GridRelatorioTrechos(1, 16).Value = lblVazaoTrecho16.Text
                GridRelatorioTrechos(2, 16).Value = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos(3, 16).Value = lblAlturaTrecho16.Text
                GridRelatorioTrechos(4, 16).Value = lblEnergiaResidualTrecho16.Text


                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 17, which is 16 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 17, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 18 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For sixteen sections the spacer is row 17, this title is row 18 and the headers
                ' are row 19. Results fill rows 20 to 35.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 19, which is 16 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 20, which is 16 + 4.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text

                GridRelatorioTrechos(1, numeroTrechos + 15).Value = "Trecho 12"
                GridRelatorioTrechos(2, numeroTrechos + 15).Value = lblResultadoEnergiaTotal12.Text
                GridRelatorioTrechos(3, numeroTrechos + 15).Value = lblResultadoPerdaCarga12.Text

                GridRelatorioTrechos(1, numeroTrechos + 16).Value = "Trecho 13"
                GridRelatorioTrechos(2, numeroTrechos + 16).Value = lblResultadoEnergiaTotal13.Text
                GridRelatorioTrechos(3, numeroTrechos + 16).Value = lblResultadoPerdaCarga13.Text


                GridRelatorioTrechos(1, numeroTrechos + 17).Value = "Trecho 14"
                GridRelatorioTrechos(2, numeroTrechos + 17).Value = lblResultadoEnergiaTotal14.Text
                GridRelatorioTrechos(3, numeroTrechos + 17).Value = lblResultadoPerdaCarga14.Text

                GridRelatorioTrechos(1, numeroTrechos + 18).Value = "Trecho 15"
                GridRelatorioTrechos(2, numeroTrechos + 18).Value = lblResultadoEnergiaTotal15.Text
                GridRelatorioTrechos(3, numeroTrechos + 18).Value = lblResultadoPerdaCarga15.Text


                ' Section 16 results go in row 35, which is 16 + 19. Row 36 stays blank.
                GridRelatorioTrechos(1, numeroTrechos + 19).Value = "Trecho 16"
                GridRelatorioTrechos(2, numeroTrechos + 19).Value = lblResultadoEnergiaTotal16.Text
                GridRelatorioTrechos(3, numeroTrechos + 19).Value = lblResultadoPerdaCarga16.Text



            ' Seventeen sections. GridRelatorioTrechos has 39 rows and the sections take rows 1 to
            ' 17.
            Case 16


                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Seventeen sections. The loop above ran 0 to 37, giving 38 rows plus the header:
                ' 39 rows, with indices 0 to 38.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                GridRelatorioTrechos(0, 12).Value = "Trecho 12"
                GridRelatorioTrechos(1, 12).Value = lblVazaoTrecho12.Text
                GridRelatorioTrechos(2, 12).Value = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos(3, 12).Value = lblAlturaTrecho12.Text
                GridRelatorioTrechos(4, 12).Value = lblEnergiaResidualTrecho12.Text

                GridRelatorioTrechos(0, 13).Value = "Trecho 13"
                GridRelatorioTrechos(1, 13).Value = lblVazaoTrecho13.Text
                GridRelatorioTrechos(2, 13).Value = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos(3, 13).Value = lblAlturaTrecho13.Text
                GridRelatorioTrechos(4, 13).Value = lblEnergiaResidualTrecho13.Text

                GridRelatorioTrechos(0, 14).Value = "Trecho 14"
                GridRelatorioTrechos(1, 14).Value = lblVazaoTrecho14.Text
                GridRelatorioTrechos(2, 14).Value = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos(3, 14).Value = lblAlturaTrecho14.Text
                GridRelatorioTrechos(4, 14).Value = lblEnergiaResidualTrecho14.Text

                GridRelatorioTrechos(0, 15).Value = "Trecho 15"
                GridRelatorioTrechos(1, 15).Value = lblVazaoTrecho15.Text
                GridRelatorioTrechos(2, 15).Value = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos(3, 15).Value = lblAlturaTrecho15.Text
                GridRelatorioTrechos(4, 15).Value = lblEnergiaResidualTrecho15.Text

                GridRelatorioTrechos(0, 16).Value = "Trecho 16"
                GridRelatorioTrechos(1, 16).Value = lblVazaoTrecho16.Text
                GridRelatorioTrechos(2, 16).Value = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos(3, 16).Value = lblAlturaTrecho16.Text
                GridRelatorioTrechos(4, 16).Value = lblEnergiaResidualTrecho16.Text

                ' Section 17 is in row 17, from the labels with suffix 17.
                GridRelatorioTrechos(0, 17).Value = "Trecho 17"
                GridRelatorioTrechos(1, 17).Value = lblVazaoTrecho17.Text
                GridRelatorioTrechos(2, 17).Value = lblLarguraInicialTrecho17.Text
                GridRelatorioTrechos(3, 17).Value = lblAlturaTrecho17.Text
                GridRelatorioTrechos(4, 17).Value = lblEnergiaResidualTrecho17.Text


                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 18, which is 17 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 18, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 19 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For seventeen sections the spacer is row 18, this title is row 19 and the
                ' headers are row 20. Results fill rows 21 to 37.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 20, which is 17 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 21, which is 17 + 4.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text

                GridRelatorioTrechos(1, numeroTrechos + 15).Value = "Trecho 12"
                GridRelatorioTrechos(2, numeroTrechos + 15).Value = lblResultadoEnergiaTotal12.Text
                GridRelatorioTrechos(3, numeroTrechos + 15).Value = lblResultadoPerdaCarga12.Text

                GridRelatorioTrechos(1, numeroTrechos + 16).Value = "Trecho 13"
                GridRelatorioTrechos(2, numeroTrechos + 16).Value = lblResultadoEnergiaTotal13.Text
                GridRelatorioTrechos(3, numeroTrechos + 16).Value = lblResultadoPerdaCarga13.Text


                GridRelatorioTrechos(1, numeroTrechos + 17).Value = "Trecho 14"
                GridRelatorioTrechos(2, numeroTrechos + 17).Value = lblResultadoEnergiaTotal14.Text
                GridRelatorioTrechos(3, numeroTrechos + 17).Value = lblResultadoPerdaCarga14.Text

                GridRelatorioTrechos(1, numeroTrechos + 18).Value = "Trecho 15"
                GridRelatorioTrechos(2, numeroTrechos + 18).Value = lblResultadoEnergiaTotal15.Text
                GridRelatorioTrechos(3, numeroTrechos + 18).Value = lblResultadoPerdaCarga15.Text


                GridRelatorioTrechos(1, numeroTrechos + 19).Value = "Trecho 16"
                GridRelatorioTrechos(2, numeroTrechos + 19).Value = lblResultadoEnergiaTotal16.Text
                GridRelatorioTrechos(3, numeroTrechos + 19).Value = lblResultadoPerdaCarga16.Text


                ' Section 17 results go in row 37, which is 17 + 20. Row 38 is left empty.
                GridRelatorioTrechos(1, numeroTrechos + 20).Value = "Trecho 17"
                GridRelatorioTrechos(2, numeroTrechos + 20).Value = lblResultadoEnergiaTotal17.Text
                GridRelatorioTrechos(3, numeroTrechos + 20).Value = lblResultadoPerdaCarga17.Text


            ' Eighteen sections. GridRelatorioTrechos has 41 rows and the sections take rows 1 to
            ' 18.
            Case 17

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Eighteen sections. The layout is the same as in the smaller Cases, shifted down
                ' by the extra input rows: everything after the input block moves one row per
                ' added section.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                GridRelatorioTrechos(0, 12).Value = "Trecho 12"
                GridRelatorioTrechos(1, 12).Value = lblVazaoTrecho12.Text
                GridRelatorioTrechos(2, 12).Value = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos(3, 12).Value = lblAlturaTrecho12.Text
                GridRelatorioTrechos(4, 12).Value = lblEnergiaResidualTrecho12.Text

                GridRelatorioTrechos(0, 13).Value = "Trecho 13"
                GridRelatorioTrechos(1, 13).Value = lblVazaoTrecho13.Text
                GridRelatorioTrechos(2, 13).Value = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos(3, 13).Value = lblAlturaTrecho13.Text
                GridRelatorioTrechos(4, 13).Value = lblEnergiaResidualTrecho13.Text

                GridRelatorioTrechos(0, 14).Value = "Trecho 14"
                GridRelatorioTrechos(1, 14).Value = lblVazaoTrecho14.Text
                GridRelatorioTrechos(2, 14).Value = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos(3, 14).Value = lblAlturaTrecho14.Text
                GridRelatorioTrechos(4, 14).Value = lblEnergiaResidualTrecho14.Text

                GridRelatorioTrechos(0, 15).Value = "Trecho 15"
                GridRelatorioTrechos(1, 15).Value = lblVazaoTrecho15.Text
                GridRelatorioTrechos(2, 15).Value = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos(3, 15).Value = lblAlturaTrecho15.Text
                GridRelatorioTrechos(4, 15).Value = lblEnergiaResidualTrecho15.Text

                GridRelatorioTrechos(0, 16).Value = "Trecho 16"
                GridRelatorioTrechos(1, 16).Value = lblVazaoTrecho16.Text
                GridRelatorioTrechos(2, 16).Value = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos(3, 16).Value = lblAlturaTrecho16.Text
                GridRelatorioTrechos(4, 16).Value = lblEnergiaResidualTrecho16.Text

                GridRelatorioTrechos(0, 17).Value = "Trecho 17"
                GridRelatorioTrechos(1, 17).Value = lblVazaoTrecho17.Text
                GridRelatorioTrechos(2, 17).Value = lblLarguraInicialTrecho17.Text
                GridRelatorioTrechos(3, 17).Value = lblAlturaTrecho17.Text
                GridRelatorioTrechos(4, 17).Value = lblEnergiaResidualTrecho17.Text

                ' Section 18 is in row 18, from the labels with suffix 18.
                GridRelatorioTrechos(0, 18).Value = "Trecho 18"
                GridRelatorioTrechos(1, 18).Value = lblVazaoTrecho18.Text
                GridRelatorioTrechos(2, 18).Value = lblLarguraInicialTrecho18.Text
                GridRelatorioTrechos(3, 18).Value = lblAlturaTrecho18.Text
                GridRelatorioTrechos(4, 18).Value = lblEnergiaResidualTrecho18.Text


                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 19, which is 18 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 19, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 20 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For eighteen sections the spacer is row 19, this title is row 20 and the headers
                ' are row 21. Results fill rows 22 to 39.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 21, which is 18 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 22, which is 18 + 4.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text

                GridRelatorioTrechos(1, numeroTrechos + 15).Value = "Trecho 12"
                GridRelatorioTrechos(2, numeroTrechos + 15).Value = lblResultadoEnergiaTotal12.Text
                GridRelatorioTrechos(3, numeroTrechos + 15).Value = lblResultadoPerdaCarga12.Text

                GridRelatorioTrechos(1, numeroTrechos + 16).Value = "Trecho 13"
                GridRelatorioTrechos(2, numeroTrechos + 16).Value = lblResultadoEnergiaTotal13.Text
                GridRelatorioTrechos(3, numeroTrechos + 16).Value = lblResultadoPerdaCarga13.Text


                GridRelatorioTrechos(1, numeroTrechos + 17).Value = "Trecho 14"
                GridRelatorioTrechos(2, numeroTrechos + 17).Value = lblResultadoEnergiaTotal14.Text
                GridRelatorioTrechos(3, numeroTrechos + 17).Value = lblResultadoPerdaCarga14.Text

                GridRelatorioTrechos(1, numeroTrechos + 18).Value = "Trecho 15"
                GridRelatorioTrechos(2, numeroTrechos + 18).Value = lblResultadoEnergiaTotal15.Text
                GridRelatorioTrechos(3, numeroTrechos + 18).Value = lblResultadoPerdaCarga15.Text


                GridRelatorioTrechos(1, numeroTrechos + 19).Value = "Trecho 16"
                GridRelatorioTrechos(2, numeroTrechos + 19).Value = lblResultadoEnergiaTotal16.Text
                GridRelatorioTrechos(3, numeroTrechos + 19).Value = lblResultadoPerdaCarga16.Text


                GridRelatorioTrechos(1, numeroTrechos + 20).Value = "Trecho 17"
                GridRelatorioTrechos(2, numeroTrechos + 20).Value = lblResultadoEnergiaTotal17.Text
                GridRelatorioTrechos(3, numeroTrechos + 20).Value = lblResultadoPerdaCarga17.Text


                ' Section 18 results go in row 39, which is 18 + 21. Row 40 stays empty.
                GridRelatorioTrechos(1, numeroTrechos + 21).Value = "Trecho 18"
                GridRelatorioTrechos(2, numeroTrechos + 21).Value = lblResultadoEnergiaTotal18.Text
                GridRelatorioTrechos(3, numeroTrechos + 21).Value = lblResultadoPerdaCarga18.Text


            ' Nineteen sections. GridRelatorioTrechos has 43 rows and the sections take rows 1 to
            ' 19.
            Case 18

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Nineteen sections. Reaching here needs numeroTrechos - 1 to equal 18 in the
                ' Select Case above.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                GridRelatorioTrechos(0, 12).Value = "Trecho 12"
                GridRelatorioTrechos(1, 12).Value = lblVazaoTrecho12.Text
                GridRelatorioTrechos(2, 12).Value = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos(3, 12).Value = lblAlturaTrecho12.Text
                GridRelatorioTrechos(4, 12).Value = lblEnergiaResidualTrecho12.Text

                GridRelatorioTrechos(0, 13).Value = "Trecho 13"
                GridRelatorioTrechos(1, 13).Value = lblVazaoTrecho13.Text
                GridRelatorioTrechos(2, 13).Value = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos(3, 13).Value = lblAlturaTrecho13.Text
                GridRelatorioTrechos(4, 13).Value = lblEnergiaResidualTrecho13.Text

                GridRelatorioTrechos(0, 14).Value = "Trecho 14"
                GridRelatorioTrechos(1, 14).Value = lblVazaoTrecho14.Text
                GridRelatorioTrechos(2, 14).Value = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos(3, 14).Value = lblAlturaTrecho14.Text
                GridRelatorioTrechos(4, 14).Value = lblEnergiaResidualTrecho14.Text

                GridRelatorioTrechos(0, 15).Value = "Trecho 15"
                GridRelatorioTrechos(1, 15).Value = lblVazaoTrecho15.Text
                GridRelatorioTrechos(2, 15).Value = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos(3, 15).Value = lblAlturaTrecho15.Text
                GridRelatorioTrechos(4, 15).Value = lblEnergiaResidualTrecho15.Text

                GridRelatorioTrechos(0, 16).Value = "Trecho 16"
                GridRelatorioTrechos(1, 16).Value = lblVazaoTrecho16.Text
                GridRelatorioTrechos(2, 16).Value = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos(3, 16).Value = lblAlturaTrecho16.Text
                GridRelatorioTrechos(4, 16).Value = lblEnergiaResidualTrecho16.Text

                GridRelatorioTrechos(0, 17).Value = "Trecho 17"
                GridRelatorioTrechos(1, 17).Value = lblVazaoTrecho17.Text
                GridRelatorioTrechos(2, 17).Value = lblLarguraInicialTrecho17.Text
                GridRelatorioTrechos(3, 17).Value = lblAlturaTrecho17.Text
                GridRelatorioTrechos(4, 17).Value = lblEnergiaResidualTrecho17.Text

                GridRelatorioTrechos(0, 18).Value = "Trecho 18"
                GridRelatorioTrechos(1, 18).Value = lblVazaoTrecho18.Text
                GridRelatorioTrechos(2, 18).Value = lblLarguraInicialTrecho18.Text
                GridRelatorioTrechos(3, 18).Value = lblAlturaTrecho18.Text
                GridRelatorioTrechos(4, 18).Value = lblEnergiaResidualTrecho18.Text

                ' Section 19 is in row 19, from the labels with suffix 19.
                GridRelatorioTrechos(0, 19).Value = "Trecho 19"
                GridRelatorioTrechos(1, 19).Value = lblVazaoTrecho19.Text
                GridRelatorioTrechos(2, 19).Value = lblLarguraInicialTrecho19.Text
                GridRelatorioTrechos(3, 19).Value = lblAlturaTrecho19.Text
                GridRelatorioTrechos(4, 19).Value = lblEnergiaResidualTrecho19.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 20, which is 19 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 20, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 21 is merged for the title.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For nineteen sections the spacer is row 20, this title is row 21 and the headers
                ' are row 22. Results fill rows 23 to 41.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 22, which is 19 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 23, which is 19 + 4.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text

                GridRelatorioTrechos(1, numeroTrechos + 15).Value = "Trecho 12"
                GridRelatorioTrechos(2, numeroTrechos + 15).Value = lblResultadoEnergiaTotal12.Text
                GridRelatorioTrechos(3, numeroTrechos + 15).Value = lblResultadoPerdaCarga12.Text

                GridRelatorioTrechos(1, numeroTrechos + 16).Value = "Trecho 13"
                GridRelatorioTrechos(2, numeroTrechos + 16).Value = lblResultadoEnergiaTotal13.Text
                GridRelatorioTrechos(3, numeroTrechos + 16).Value = lblResultadoPerdaCarga13.Text


                GridRelatorioTrechos(1, numeroTrechos + 17).Value = "Trecho 14"
                GridRelatorioTrechos(2, numeroTrechos + 17).Value = lblResultadoEnergiaTotal14.Text
                GridRelatorioTrechos(3, numeroTrechos + 17).Value = lblResultadoPerdaCarga14.Text

                GridRelatorioTrechos(1, numeroTrechos + 18).Value = "Trecho 15"
                GridRelatorioTrechos(2, numeroTrechos + 18).Value = lblResultadoEnergiaTotal15.Text
                GridRelatorioTrechos(3, numeroTrechos + 18).Value = lblResultadoPerdaCarga15.Text


                GridRelatorioTrechos(1, numeroTrechos + 19).Value = "Trecho 16"
                GridRelatorioTrechos(2, numeroTrechos + 19).Value = lblResultadoEnergiaTotal16.Text
                GridRelatorioTrechos(3, numeroTrechos + 19).Value = lblResultadoPerdaCarga16.Text


                GridRelatorioTrechos(1, numeroTrechos + 20).Value = "Trecho 17"
                GridRelatorioTrechos(2, numeroTrechos + 20).Value = lblResultadoEnergiaTotal17.Text
                GridRelatorioTrechos(3, numeroTrechos + 20).Value = lblResultadoPerdaCarga17.Text


                GridRelatorioTrechos(1, numeroTrechos + 21).Value = "Trecho 18"
                GridRelatorioTrechos(2, numeroTrechos + 21).Value = lblResultadoEnergiaTotal18.Text
                GridRelatorioTrechos(3, numeroTrechos + 21).Value = lblResultadoPerdaCarga18.Text

                ' Section 19 results go in row 41, which is 19 + 22. Row 42, the last of 43, gets
                ' no value.
                GridRelatorioTrechos(1, numeroTrechos + 22).Value = "Trecho 19"
                GridRelatorioTrechos(2, numeroTrechos + 22).Value = lblResultadoEnergiaTotal19.Text
                GridRelatorioTrechos(3, numeroTrechos + 22).Value = lblResultadoPerdaCarga19.Text


            ' Twenty sections, the largest count any Case handles. GridRelatorioTrechos has 45
            ' rows and the sections take rows 1 to 20.
            Case 19

                'inserir os dados de entrada de trecho aqui

                GridRelatorioTrechos(0, 1).Value = "Trecho 01"
                ' Twenty sections. This Case reads all twenty label suffixes, 01 to 20, the same
                ' range that cmdLimparTabela_Click clears and the same upper limit at which
                ' cmdConfirmar_Click stops moving to a next stretch.
                GridRelatorioTrechos(1, 1).Value = lblVazaoTrecho01.Text
                GridRelatorioTrechos(2, 1).Value = lblLarguraInicialTrecho01.Text
                GridRelatorioTrechos(3, 1).Value = lblAlturaTrecho01.Text
                GridRelatorioTrechos(4, 1).Value = lblEnergiaResidualTrecho01.Text

                GridRelatorioTrechos(0, 2).Value = "Trecho 02"
                GridRelatorioTrechos(1, 2).Value = lblVazaoTrecho02.Text
                GridRelatorioTrechos(2, 2).Value = lblLarguraInicialTrecho02.Text
                GridRelatorioTrechos(3, 2).Value = lblAlturaTrecho02.Text
                GridRelatorioTrechos(4, 2).Value = lblEnergiaResidualTrecho02.Text

                GridRelatorioTrechos(0, 3).Value = "Trecho 03"
                GridRelatorioTrechos(1, 3).Value = lblVazaoTrecho03.Text
                GridRelatorioTrechos(2, 3).Value = lblLarguraInicialTrecho03.Text
                GridRelatorioTrechos(3, 3).Value = lblAlturaTrecho03.Text
                GridRelatorioTrechos(4, 3).Value = lblEnergiaResidualTrecho03.Text

                GridRelatorioTrechos(0, 4).Value = "Trecho 04"
                GridRelatorioTrechos(1, 4).Value = lblVazaoTrecho04.Text
                GridRelatorioTrechos(2, 4).Value = lblLarguraInicialTrecho04.Text
                GridRelatorioTrechos(3, 4).Value = lblAlturaTrecho04.Text
                GridRelatorioTrechos(4, 4).Value = lblEnergiaResidualTrecho04.Text

                GridRelatorioTrechos(0, 5).Value = "Trecho 05"
                GridRelatorioTrechos(1, 5).Value = lblVazaoTrecho05.Text
                GridRelatorioTrechos(2, 5).Value = lblLarguraInicialTrecho05.Text
                GridRelatorioTrechos(3, 5).Value = lblAlturaTrecho05.Text
                GridRelatorioTrechos(4, 5).Value = lblEnergiaResidualTrecho05.Text

                GridRelatorioTrechos(0, 6).Value = "Trecho 06"
                GridRelatorioTrechos(1, 6).Value = lblVazaoTrecho06.Text
                GridRelatorioTrechos(2, 6).Value = lblLarguraInicialTrecho06.Text
                GridRelatorioTrechos(3, 6).Value = lblAlturaTrecho06.Text
                GridRelatorioTrechos(4, 6).Value = lblEnergiaResidualTrecho06.Text

                GridRelatorioTrechos(0, 7).Value = "Trecho 07"
                GridRelatorioTrechos(1, 7).Value = lblVazaoTrecho07.Text
                GridRelatorioTrechos(2, 7).Value = lblLarguraInicialTrecho07.Text
                GridRelatorioTrechos(3, 7).Value = lblAlturaTrecho07.Text
                GridRelatorioTrechos(4, 7).Value = lblEnergiaResidualTrecho07.Text

                GridRelatorioTrechos(0, 8).Value = "Trecho 08"
                GridRelatorioTrechos(1, 8).Value = lblVazaoTrecho08.Text
                GridRelatorioTrechos(2, 8).Value = lblLarguraInicialTrecho08.Text
                GridRelatorioTrechos(3, 8).Value = lblAlturaTrecho08.Text
                GridRelatorioTrechos(4, 8).Value = lblEnergiaResidualTrecho08.Text

                GridRelatorioTrechos(0, 9).Value = "Trecho 09"
                GridRelatorioTrechos(1, 9).Value = lblVazaoTrecho09.Text
                GridRelatorioTrechos(2, 9).Value = lblLarguraInicialTrecho09.Text
                GridRelatorioTrechos(3, 9).Value = lblAlturaTrecho09.Text
                GridRelatorioTrechos(4, 9).Value = lblEnergiaResidualTrecho09.Text

                GridRelatorioTrechos(0, 10).Value = "Trecho 10"
                GridRelatorioTrechos(1, 10).Value = lblVazaoTrecho10.Text
                GridRelatorioTrechos(2, 10).Value = lblLarguraInicialTrecho10.Text
                GridRelatorioTrechos(3, 10).Value = lblAlturaTrecho10.Text
                GridRelatorioTrechos(4, 10).Value = lblEnergiaResidualTrecho10.Text

                GridRelatorioTrechos(0, 11).Value = "Trecho 11"
                GridRelatorioTrechos(1, 11).Value = lblVazaoTrecho11.Text
                GridRelatorioTrechos(2, 11).Value = lblLarguraInicialTrecho11.Text
                GridRelatorioTrechos(3, 11).Value = lblAlturaTrecho11.Text
                GridRelatorioTrechos(4, 11).Value = lblEnergiaResidualTrecho11.Text

                GridRelatorioTrechos(0, 12).Value = "Trecho 12"
                GridRelatorioTrechos(1, 12).Value = lblVazaoTrecho12.Text
                GridRelatorioTrechos(2, 12).Value = lblLarguraInicialTrecho12.Text
                GridRelatorioTrechos(3, 12).Value = lblAlturaTrecho12.Text
                GridRelatorioTrechos(4, 12).Value = lblEnergiaResidualTrecho12.Text

                GridRelatorioTrechos(0, 13).Value = "Trecho 13"
                GridRelatorioTrechos(1, 13).Value = lblVazaoTrecho13.Text
                GridRelatorioTrechos(2, 13).Value = lblLarguraInicialTrecho13.Text
                GridRelatorioTrechos(3, 13).Value = lblAlturaTrecho13.Text
                GridRelatorioTrechos(4, 13).Value = lblEnergiaResidualTrecho13.Text

                GridRelatorioTrechos(0, 14).Value = "Trecho 14"
                GridRelatorioTrechos(1, 14).Value = lblVazaoTrecho14.Text
                GridRelatorioTrechos(2, 14).Value = lblLarguraInicialTrecho14.Text
                GridRelatorioTrechos(3, 14).Value = lblAlturaTrecho14.Text
                GridRelatorioTrechos(4, 14).Value = lblEnergiaResidualTrecho14.Text

                GridRelatorioTrechos(0, 15).Value = "Trecho 15"
                GridRelatorioTrechos(1, 15).Value = lblVazaoTrecho15.Text
                GridRelatorioTrechos(2, 15).Value = lblLarguraInicialTrecho15.Text
                GridRelatorioTrechos(3, 15).Value = lblAlturaTrecho15.Text
                GridRelatorioTrechos(4, 15).Value = lblEnergiaResidualTrecho15.Text

                GridRelatorioTrechos(0, 16).Value = "Trecho 16"
                GridRelatorioTrechos(1, 16).Value = lblVazaoTrecho16.Text
                GridRelatorioTrechos(2, 16).Value = lblLarguraInicialTrecho16.Text
                GridRelatorioTrechos(3, 16).Value = lblAlturaTrecho16.Text
                GridRelatorioTrechos(4, 16).Value = lblEnergiaResidualTrecho16.Text

                GridRelatorioTrechos(0, 17).Value = "Trecho 17"
                GridRelatorioTrechos(1, 17).Value = lblVazaoTrecho17.Text
                GridRelatorioTrechos(2, 17).Value = lblLarguraInicialTrecho17.Text
                GridRelatorioTrechos(3, 17).Value = lblAlturaTrecho17.Text
                GridRelatorioTrechos(4, 17).Value = lblEnergiaResidualTrecho17.Text

                GridRelatorioTrechos(0, 18).Value = "Trecho 18"
                GridRelatorioTrechos(1, 18).Value = lblVazaoTrecho18.Text
                GridRelatorioTrechos(2, 18).Value = lblLarguraInicialTrecho18.Text
                GridRelatorioTrechos(3, 18).Value = lblAlturaTrecho18.Text
                GridRelatorioTrechos(4, 18).Value = lblEnergiaResidualTrecho18.Text

                GridRelatorioTrechos(0, 19).Value = "Trecho 19"
                GridRelatorioTrechos(1, 19).Value = lblVazaoTrecho19.Text
                GridRelatorioTrechos(2, 19).Value = lblLarguraInicialTrecho19.Text
                GridRelatorioTrechos(3, 19).Value = lblAlturaTrecho19.Text
                GridRelatorioTrechos(4, 19).Value = lblEnergiaResidualTrecho19.Text

                ' Section 20 is in row 20, the highest input row any Case writes, from the labels
                ' with suffix 20.
                GridRelatorioTrechos(0, 20).Value = "Trecho 20"
                GridRelatorioTrechos(1, 20).Value = lblVazaoTrecho20.Text
                GridRelatorioTrechos(2, 20).Value = lblLarguraInicialTrecho20.Text
                GridRelatorioTrechos(3, 20).Value = lblAlturaTrecho20.Text
                GridRelatorioTrechos(4, 20).Value = lblEnergiaResidualTrecho20.Text

                'inserir os dados da tabela de resultados por trecho aqui

                For colunas = 0 To 4
                    ' The spacer is row 21, which is 20 + 1.
                    GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 1).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' The placeholder goes in row 21, column 0.
                GridRelatorioTrechos(0, numeroTrechos + 1).Value = "   "

                ' Row 22 is merged for the title. Across one call with a handled count, the method
                ' creates 20 HMergedCell objects: six in GridRelatorioDados, ten in
                ' GridRelatorioTrechos and four in GridRelatorioResult.
                For colunas = 0 To 4
                    GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas) = New HMergedCell
                    mergedCell = GridRelatorioTrechos.Rows(numeroTrechos + 2).Cells(colunas)
                    mergedCell.LeftColumn = 0
                    mergedCell.RightColumn = 4
                Next

                ' For twenty sections the spacer is row 21, this title is row 22 and the headers
                ' are row 23. Results fill rows 24 to 43.
                GridRelatorioTrechos(0, numeroTrechos + 2).Value = "Resultados por Trecho"

                ' Captions go in row 23, which is 20 + 3.
                GridRelatorioTrechos(1, numeroTrechos + 3).Value = lblNumeroTrechosTabela2.Text
                GridRelatorioTrechos(2, numeroTrechos + 3).Value = lblEnergiaTotalTabela.Text
                GridRelatorioTrechos(3, numeroTrechos + 3).Value = lblPerdaCargaTabela.Text

                'inserir os dados da tabela de resultados por trecho aqui

                GridRelatorioTrechos(1, numeroTrechos + 4).Value = "Trecho 01"
                ' Section 1 results are in row 24, which is 20 + 4. The last result, section 20,
                ' is at 20 + 23 = 43.
                GridRelatorioTrechos(2, numeroTrechos + 4).Value = lblResultadoEnergiaTotal01.Text
                GridRelatorioTrechos(3, numeroTrechos + 4).Value = lblResultadoPerdaCarga01.Text

                GridRelatorioTrechos(1, numeroTrechos + 5).Value = "Trecho 02"
                GridRelatorioTrechos(2, numeroTrechos + 5).Value = lblResultadoEnergiaTotal02.Text
                GridRelatorioTrechos(3, numeroTrechos + 5).Value = lblResultadoPerdaCarga02.Text

                GridRelatorioTrechos(1, numeroTrechos + 6).Value = "Trecho 03"
                GridRelatorioTrechos(2, numeroTrechos + 6).Value = lblResultadoEnergiaTotal03.Text
                GridRelatorioTrechos(3, numeroTrechos + 6).Value = lblResultadoPerdaCarga03.Text

                GridRelatorioTrechos(1, numeroTrechos + 7).Value = "Trecho 04"
                GridRelatorioTrechos(2, numeroTrechos + 7).Value = lblResultadoEnergiaTotal04.Text
                GridRelatorioTrechos(3, numeroTrechos + 7).Value = lblResultadoPerdaCarga04.Text

                GridRelatorioTrechos(1, numeroTrechos + 8).Value = "Trecho 05"
                GridRelatorioTrechos(2, numeroTrechos + 8).Value = lblResultadoEnergiaTotal05.Text
                GridRelatorioTrechos(3, numeroTrechos + 8).Value = lblResultadoPerdaCarga05.Text

                GridRelatorioTrechos(1, numeroTrechos + 9).Value = "Trecho 06"
                GridRelatorioTrechos(2, numeroTrechos + 9).Value = lblResultadoEnergiaTotal06.Text
                GridRelatorioTrechos(3, numeroTrechos + 9).Value = lblResultadoPerdaCarga06.Text

                GridRelatorioTrechos(1, numeroTrechos + 10).Value = "Trecho 07"
                GridRelatorioTrechos(2, numeroTrechos + 10).Value = lblResultadoEnergiaTotal07.Text
                GridRelatorioTrechos(3, numeroTrechos + 10).Value = lblResultadoPerdaCarga07.Text

                GridRelatorioTrechos(1, numeroTrechos + 11).Value = "Trecho 08"
                GridRelatorioTrechos(2, numeroTrechos + 11).Value = lblResultadoEnergiaTotal08.Text
                GridRelatorioTrechos(3, numeroTrechos + 11).Value = lblResultadoPerdaCarga08.Text

                GridRelatorioTrechos(1, numeroTrechos + 12).Value = "Trecho 09"
                GridRelatorioTrechos(2, numeroTrechos + 12).Value = lblResultadoEnergiaTotal09.Text
                GridRelatorioTrechos(3, numeroTrechos + 12).Value = lblResultadoPerdaCarga09.Text

                GridRelatorioTrechos(1, numeroTrechos + 13).Value = "Trecho 10"
                GridRelatorioTrechos(2, numeroTrechos + 13).Value = lblResultadoEnergiaTotal10.Text
                GridRelatorioTrechos(3, numeroTrechos + 13).Value = lblResultadoPerdaCarga10.Text

                GridRelatorioTrechos(1, numeroTrechos + 14).Value = "Trecho 11"
                GridRelatorioTrechos(2, numeroTrechos + 14).Value = lblResultadoEnergiaTotal11.Text
                GridRelatorioTrechos(3, numeroTrechos + 14).Value = lblResultadoPerdaCarga11.Text

                GridRelatorioTrechos(1, numeroTrechos + 15).Value = "Trecho 12"
                GridRelatorioTrechos(2, numeroTrechos + 15).Value = lblResultadoEnergiaTotal12.Text
                GridRelatorioTrechos(3, numeroTrechos + 15).Value = lblResultadoPerdaCarga12.Text

                GridRelatorioTrechos(1, numeroTrechos + 16).Value = "Trecho 13"
                GridRelatorioTrechos(2, numeroTrechos + 16).Value = lblResultadoEnergiaTotal13.Text
                GridRelatorioTrechos(3, numeroTrechos + 16).Value = lblResultadoPerdaCarga13.Text


                GridRelatorioTrechos(1, numeroTrechos + 17).Value = "Trecho 14"
                GridRelatorioTrechos(2, numeroTrechos + 17).Value = lblResultadoEnergiaTotal14.Text
                GridRelatorioTrechos(3, numeroTrechos + 17).Value = lblResultadoPerdaCarga14.Text

                GridRelatorioTrechos(1, numeroTrechos + 18).Value = "Trecho 15"
                GridRelatorioTrechos(2, numeroTrechos + 18).Value = lblResultadoEnergiaTotal15.Text
                GridRelatorioTrechos(3, numeroTrechos + 18).Value = lblResultadoPerdaCarga15.Text


                GridRelatorioTrechos(1, numeroTrechos + 19).Value = "Trecho 16"
                GridRelatorioTrechos(2, numeroTrechos + 19).Value = lblResultadoEnergiaTotal16.Text
                GridRelatorioTrechos(3, numeroTrechos + 19).Value = lblResultadoPerdaCarga16.Text


                GridRelatorioTrechos(1, numeroTrechos + 20).Value = "Trecho 17"
                GridRelatorioTrechos(2, numeroTrechos + 20).Value = lblResultadoEnergiaTotal17.Text
                GridRelatorioTrechos(3, numeroTrechos + 20).Value = lblResultadoPerdaCarga17.Text


                GridRelatorioTrechos(1, numeroTrechos + 21).Value = "Trecho 18"
                GridRelatorioTrechos(2, numeroTrechos + 21).Value = lblResultadoEnergiaTotal18.Text
                GridRelatorioTrechos(3, numeroTrechos + 21).Value = lblResultadoPerdaCarga18.Text

                GridRelatorioTrechos(1, numeroTrechos + 22).Value = "Trecho 19"
                GridRelatorioTrechos(2, numeroTrechos + 22).Value = lblResultadoEnergiaTotal19.Text
                GridRelatorioTrechos(3, numeroTrechos + 22).Value = lblResultadoPerdaCarga19.Text

                ' Section 20 results go in row 43. Row 44, the last of 45, stays empty. This is
                ' the largest row index the method can fill.
                GridRelatorioTrechos(1, numeroTrechos + 23).Value = "Trecho 20"
                GridRelatorioTrechos(2, numeroTrechos + 23).Value = lblResultadoEnergiaTotal20.Text
                GridRelatorioTrechos(3, numeroTrechos + 23).Value = lblResultadoPerdaCarga20.Text



        End Select

        '------------------------------------------------ PARTE DE BAIXO --------------------------------------------------------------------
        '------------------------------------------------------------------------------------------------------------------------------------

        'inserir os dados de resultados finais aqui

        For linhas = 0 To 6
            ' Each pass adds one row, for seven rows with indices 0 to 6. This block runs whatever
            ' the section count, even when no Case matched, so the final results are always
            ' written.
            GridRelatorioResult.Rows.Add()
        Next

        ' Row 0 of GridRelatorioResult becomes a two-cell merged span. The bounds 0 and 1 assume
        ' this grid has two columns, like GridRelatorioDados.
        For colunas = 0 To 1
            ' The final-results block fills its own grid: rows 0 and 1 hold a spacer and a title
            ' spanning columns 0 and 1, and rows 2 to 6 hold the result captions and values.
            GridRelatorioResult.Rows(0).Cells(colunas) = New HMergedCell
            ' The cell just stored is read back through the HMergedCell type. The implicit
            ' conversion works because the previous statement placed an HMergedCell at this
            ' position.
            mergedCell = GridRelatorioResult.Rows(0).Cells(colunas)
            ' LeftColumn 0 makes column 0 the start of the span, so the spacer text below goes in
            ' column 0.
            mergedCell.LeftColumn = 0
            ' RightColumn 1 ends the span at the second column, the same bounds used for the
            ' merged rows of GridRelatorioDados.
            mergedCell.RightColumn = 1
        Next

        ' The blank text keeps the spacer row empty above the title.
        GridRelatorioResult(0, 0).Value = "    "

        ' Row 1 gets its own pair of HMergedCell objects. It is the last merged row in the method,
        ' and rows 2 to 6 keep ordinary cells.
        For colunas = 0 To 1
            ' Row 1 is merged across columns 0 and 1 in the same way, and its text goes in
            ' column 0.
            GridRelatorioResult.Rows(1).Cells(colunas) = New HMergedCell
            ' As for row 0, the stored HMergedCell is read back so its bounds can be set.
            mergedCell = GridRelatorioResult.Rows(1).Cells(colunas)
            mergedCell.LeftColumn = 0
            mergedCell.RightColumn = 1
        Next

        ' The title goes in row 1, column 0, above the five caption and value pairs that follow.
        GridRelatorioResult(0, 1).Value = "Resultados Finais"

        ' Column 0 of rows 2 to 6 takes captions copied from labels, not literals, so the caption
        ' text in the report follows the form's labels.
        GridRelatorioResult(0, 2).Value = lblEnergiaTotal.Text
        ' Row 3 caption, from lblEnergiaResidualCanal.
        GridRelatorioResult(0, 3).Value = lblEnergiaResidualCanal.Text
        ' Row 4 caption, from lblProfFinalTrecho. It has no numeric suffix, so it is a different
        ' control from the lblProfFinalTrechoNN labels that cmdLimparTabela_Click clears.
        GridRelatorioResult(0, 4).Value = lblProfFinalTrecho.Text
        ' Row 5 caption, from lblVelocidadeFinalCanal.
        GridRelatorioResult(0, 5).Value = lblVelocidadeFinalCanal.Text
        ' Row 6 caption, from lblNumeroFroude. Row 6 is the last row added by the loop above.
        GridRelatorioResult(0, 6).Value = lblNumeroFroude.Text

        ' Column 1 of rows 2 to 6 takes the matching values from the labels ending in Resp. Each
        ' value sits on the same row as its caption, so the pairs must keep the same row numbers
        ' when either side changes.
        GridRelatorioResult(1, 2).Value = lblEnergiaTotalResp.Text
        GridRelatorioResult(1, 3).Value = lblEnergiaResidualCanalResp.Text
        ' Row 4 value, from lblProfFinalTrechoResp, which pairs with the lblProfFinalTrecho
        ' caption in column 0 of the same row.
        GridRelatorioResult(1, 4).Value = lblProfFinalTrechoResp.Text
        GridRelatorioResult(1, 5).Value = lblVelocidadeFinalCanalResp.Text
        ' Row 6 value, from lblNumeroFroudeResp. Like every other cell in the report, it is copied
        ' as text, with no number formatting or rounding applied here.
        GridRelatorioResult(1, 6).Value = lblNumeroFroudeResp.Text


    End Sub


End Class
