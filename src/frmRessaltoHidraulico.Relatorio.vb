' Shows the calculation results on the form and rebuilds the two-column report grid
' GridRelatorioDados from the form's labels and text boxes. Impressão_de_resultados_ressalto
' receives nine answers and writes them into the lblResposta labels and into a second group of
' labels. Relatório_ressalto then reads those same lblResposta labels, together with the input
' labels and text boxes, into grid rows. Both methods branch on the form-level opcao, which
' selects the layout; opcao1 and cheque refine it. The report therefore shows whatever text the
' labels hold when it runs.
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

#Region "Ações de calculo"

#End Region

#Region "Ações da interface"

    ''' <summary>
    ''' The nine parameters have no type, so they are Object and are converted implicitly to String
    ''' when assigned to Text. They are ByRef but never assigned here, so the caller's variables
    ''' come back unchanged. If opcao is not 1 to 4, no label changes.
    ''' </summary>
    Public Sub Impressão_de_resultados_ressalto(ByRef resp1, ByRef resp2, ByRef resp3, ByRef resp4, ByRef resp5, ByRef resp6, ByRef resp7, ByRef resp8, ByRef resp9)

        Select Case opcao

            ' The arms for opcao 1, 2 and 3 are identical. A change to one of them has to be
            ' copied to the other two to keep them alike.
            Case 1
                lblResposta1_ressalto.Text = resp1
                lblResposta2_ressalto.Text = resp2
                lblResposta3_ressalto.Text = resp3
                lblResposta4_ressalto.Text = resp4
                lblResposta5_ressalto.Text = resp5
                lblResposta6_ressalto.Text = resp6
                lblResposta7_ressalto.Text = resp7
                lblResposta8_ressalto.Text = resp8

                ' opcao1 decides whether resp1 or resp9 goes to lblProf_montante_ressalto or to
                ' lblProf_jusante_ressalto. For any value other than 5 or 6, this second group of
                ' labels keeps its previous text while the lblResposta labels are still updated.
                Select Case opcao1


                    ' With opcao1 = 5, resp1 appears both in lblResposta1 and in the montante
                    ' label, and resp9 appears only in the jusante label.
                    Case 5
                        lblProf_montante_ressalto.Text = resp1
                        lblProf_jusante_ressalto.Text = resp9
                        lblVeloc1_ressalto.Text = resp4
                        lblVeloc2_ressalto.Text = resp5
                        lblCompr_ressalto.Text = resp3
                        lblPerda_carga_ressalto.Text = resp2
                        lblFroud1_ressalto.Text = resp6
                        lblFroud2_ressalto.Text = resp7

                    ' With opcao1 = 6, the two depth labels swap sources: resp9 goes to montante
                    ' and resp1 to jusante. The remaining six labels are mapped exactly as in case
                    ' 5.
                    Case 6
                        lblProf_montante_ressalto.Text = resp9
                        lblProf_jusante_ressalto.Text = resp1
                        lblVeloc1_ressalto.Text = resp4
                        lblVeloc2_ressalto.Text = resp5
                        lblCompr_ressalto.Text = resp3
                        lblPerda_carga_ressalto.Text = resp2
                        lblFroud1_ressalto.Text = resp6
                        lblFroud2_ressalto.Text = resp7

                End Select

            Case 2
                lblResposta1_ressalto.Text = resp1
                lblResposta2_ressalto.Text = resp2
                lblResposta3_ressalto.Text = resp3
                lblResposta4_ressalto.Text = resp4
                lblResposta5_ressalto.Text = resp5
                lblResposta6_ressalto.Text = resp6
                lblResposta7_ressalto.Text = resp7
                lblResposta8_ressalto.Text = resp8
                Select Case opcao1


                    Case 5

                        lblProf_montante_ressalto.Text = resp1
                        lblProf_jusante_ressalto.Text = resp9
                        lblVeloc1_ressalto.Text = resp4
                        lblVeloc2_ressalto.Text = resp5
                        lblCompr_ressalto.Text = resp3
                        lblPerda_carga_ressalto.Text = resp2
                        lblFroud1_ressalto.Text = resp6
                        lblFroud2_ressalto.Text = resp7

                    Case 6

                        lblProf_montante_ressalto.Text = resp9
                        lblProf_jusante_ressalto.Text = resp1
                        lblVeloc1_ressalto.Text = resp4
                        lblVeloc2_ressalto.Text = resp5
                        lblCompr_ressalto.Text = resp3
                        lblPerda_carga_ressalto.Text = resp2
                        lblFroud1_ressalto.Text = resp6
                        lblFroud2_ressalto.Text = resp7

                End Select

            Case 3
                lblResposta1_ressalto.Text = resp1
                lblResposta2_ressalto.Text = resp2
                lblResposta3_ressalto.Text = resp3
                lblResposta4_ressalto.Text = resp4
                lblResposta5_ressalto.Text = resp5
                lblResposta6_ressalto.Text = resp6
                lblResposta7_ressalto.Text = resp7
                lblResposta8_ressalto.Text = resp8
                Select Case opcao1


                    Case 5

                        lblProf_montante_ressalto.Text = resp1
                        lblProf_jusante_ressalto.Text = resp9
                        lblVeloc1_ressalto.Text = resp4
                        lblVeloc2_ressalto.Text = resp5
                        lblCompr_ressalto.Text = resp3
                        lblPerda_carga_ressalto.Text = resp2
                        lblFroud1_ressalto.Text = resp6
                        lblFroud2_ressalto.Text = resp7

                    Case 6

                        lblProf_montante_ressalto.Text = resp9
                        lblProf_jusante_ressalto.Text = resp1
                        lblVeloc1_ressalto.Text = resp4
                        lblVeloc2_ressalto.Text = resp5
                        lblCompr_ressalto.Text = resp3
                        lblPerda_carga_ressalto.Text = resp2
                        lblFroud1_ressalto.Text = resp6
                        lblFroud2_ressalto.Text = resp7

                End Select

            ' opcao 4 ignores opcao1 and uses its own mapping. resp9, not resp8, goes to the
            ' eighth answer label. resp8 goes to the montante label and resp1 to the jusante
            ' label. lblFroud1 is written here, but lblFroud2 is not.
            Case 4
                lblResposta1_ressalto.Text = resp1
                lblResposta2_ressalto.Text = resp2
                lblResposta3_ressalto.Text = resp3
                lblResposta4_ressalto.Text = resp4
                lblResposta5_ressalto.Text = resp5
                lblResposta6_ressalto.Text = resp6
                lblResposta7_ressalto.Text = resp7
                lblResposta8_ressalto.Text = resp9

                lblProf_montante_ressalto.Text = resp8

                lblProf_jusante_ressalto.Text = resp1
                lblVeloc1_ressalto.Text = resp4
                lblVeloc2_ressalto.Text = resp5
                lblCompr_ressalto.Text = resp3
                lblPerda_carga_ressalto.Text = resp2
                lblFroud1_ressalto.Text = resp6

        End Select

    End Sub

    ''' <summary>
    ''' Styles any DataGridView passed in; Relatório_ressalto calls it on GridRelatorioDados before
    ''' filling it. A new Font object is created on every call.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As System.Windows.Forms.DataGridView)

        ' DefaultCellStyle returns the grid's own style object, so changing NewCellStyle restyles
        ' the grid directly and no reassignment is needed.
        Dim NewCellStyle As DataGridViewCellStyle = dataGrid.DefaultCellStyle

        NewCellStyle.Font = New System.Drawing.Font("Calibri", 11, FontStyle.Regular)
        NewCellStyle.ForeColor = System.Drawing.Color.Black

        NewCellStyle.BackColor = Color.White
        ' The selection colours match the normal colours, so a selected cell looks the same as an
        ' unselected one.
        NewCellStyle.SelectionBackColor = Color.White
        NewCellStyle.SelectionForeColor = Color.Black

        ' The header style is also edited in place. Only its font changes, to 12 pt against 11 pt
        ' for the body cells.
        Dim novo As DataGridViewCellStyle = dataGrid.ColumnHeadersDefaultCellStyle
        novo.Font = New System.Drawing.Font("Calibri", 12.0, FontStyle.Regular)

    End Sub
    ''' <summary>
    ''' Rebuilds the report grid from scratch on each call. It always writes row 0 as a merged
    ''' "Dados de Entrada" header. The rows after it depend on opcao (and on cheque when opcao is
    ''' 1): input rows, a blank merged separator, a merged "Resultados" row, and then eight
    ''' caption/value result rows.
    ''' </summary>
    Sub Relatório_ressalto()
        'aumentar o número de linhas (Cabeçalho e resultados)
        configuraDataGrid(GridRelatorioDados)

        ' Clearing first means repeated calls replace the report instead of appending to it. The
        ' single Add creates row 0 so its cells exist before the header merge below.
        GridRelatorioDados.Rows.Clear()
        GridRelatorioDados.Rows.Add()

        'mesclar cabeçalho
        'atenção a opção precisa ficar entre cada mesclagem

        Dim MergedCell1 As HMergedCell
        Dim varredura As Integer
        ' Columns 0 and 1 in row 0 are both replaced by HMergedCell, and each cell is given the
        ' same span 0 to 1. The grid must have at least two columns, or Cells(1) throws.
        For varredura = 0 To 1
            GridRelatorioDados.Rows(0).Cells(varredura) = New HMergedCell()
            ' This assigns a DataGridViewCell to an HMergedCell variable, which is an implicit
            ' narrowing conversion. It works because the cell was just created as an HMergedCell.
            MergedCell1 = GridRelatorioDados.Rows(0).Cells(varredura)

            MergedCell1.LeftColumn = 0 'coluna inicial
            MergedCell1.RightColumn = 1 'coluna final

        Next
        ' Only column 0 of a merged row receives text. Column 1 is left empty.
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"


        ' If opcao matches none of the arms, the grid keeps only the header row.
        Select Case opcao

            ' VB evaluates this as 1 And (cheque = 0), a bitwise And of 1 with True (-1) or False
            ' (0). The result is 1 when cheque is 0 and 0 otherwise, and opcao is compared with
            ' that number.
            Case 1 And cheque = 0


                Dim varre As Integer

                ' Fourteen added rows give rows 0 to 14. Rows 1 to 3 hold inputs, row 4 is the
                ' blank separator, row 5 is "Resultados", rows 6 to 13 hold the results, and row
                ' 14 stays empty.
                For varre = 0 To 13

                    GridRelatorioDados.Rows.Add()
                Next

                ' Column 0 takes each input's caption. Column 1 takes the text box content exactly
                ' as typed, with no parsing or formatting.
                GridRelatorioDados(0, 1).Value = lblRessalto1.Text
                GridRelatorioDados(0, 2).Value = lblRessalto2.Text
                GridRelatorioDados(0, 3).Value = lblRessalto3.Text

                GridRelatorioDados(1, 1).Value = txtRessalto1.Text
                GridRelatorioDados(1, 2).Value = txtRessalto2.Text
                GridRelatorioDados(1, 3).Value = txtRessalto3.Text
                'espaço_em_branco_linha

                'mesclar cabeçalho
                'atenção a opção precisa ficar entre cada mesclagem

                Dim MergedCell2 As HMergedCell
                Dim varredura3 As Integer

                For varredura3 = 0 To 1
                    ' Row 4 becomes a merged blank separator between the inputs and the results.
                    GridRelatorioDados.Rows(4).Cells(varredura3) = New HMergedCell()
                    MergedCell2 = GridRelatorioDados.Rows(4).Cells(varredura3)

                    MergedCell2.LeftColumn = 0 'coluna inicial
                    MergedCell2.RightColumn = 1 'coluna final

                Next

                GridRelatorioDados(0, 4).Value = ""


                Dim MergedCell1b As HMergedCell
                Dim varredura9 As Integer

                For varredura9 = 0 To 1
                    ' Row 5 becomes the merged "Resultados" header. It must be merged before its
                    ' value is set, as for row 0.
                    GridRelatorioDados.Rows(5).Cells(varredura9) = New HMergedCell()
                    MergedCell1b = GridRelatorioDados.Rows(5).Cells(varredura9)

                    MergedCell1b.LeftColumn = 0 'coluna inicial
                    MergedCell1b.RightColumn = 1 'coluna final

                Next
                'fim_de_celular_úteis

                GridRelatorioDados(0, 5).Value = "Resultados"

                ' Each result row pairs a caption from lblResultadoN_ressalto in column 0 with a
                ' value from lblRespostaN_ressalto in column 1. N runs 1 to 8 down rows 6 to 13.
                GridRelatorioDados(0, 6).Value = lblResultado1_ressalto.Text

                GridRelatorioDados(0, 7).Value = lblResultado2_ressalto.Text


                GridRelatorioDados(0, 8).Value = lblResultado3_ressalto.Text

                GridRelatorioDados(0, 9).Value = lblResultado4_ressalto.Text

                GridRelatorioDados(0, 10).Value = lblResultado5_ressalto.Text


                GridRelatorioDados(0, 11).Value = lblResultado6_ressalto.Text

                GridRelatorioDados(0, 12).Value = lblResultado7_ressalto.Text
                GridRelatorioDados(0, 13).Value = lblResultado8_ressalto.Text

                ' These values come from the labels that Impressão_de_resultados_ressalto fills.
                ' If that method has not run, the report shows the labels' existing text.
                GridRelatorioDados(1, 6).Value = lblResposta1_ressalto.Text
                GridRelatorioDados(1, 7).Value = lblResposta2_ressalto.Text
                GridRelatorioDados(1, 8).Value = lblResposta3_ressalto.Text
                GridRelatorioDados(1, 9).Value = lblResposta4_ressalto.Text
                GridRelatorioDados(1, 10).Value = lblResposta5_ressalto.Text
                GridRelatorioDados(1, 11).Value = lblResposta6_ressalto.Text
                GridRelatorioDados(1, 12).Value = lblResposta7_ressalto.Text
                GridRelatorioDados(1, 13).Value = lblResposta8_ressalto.Text
            ' By the same evaluation, this expression is 1 only when cheque is 1. With opcao 1 and
            ' a cheque value other than 0 or 1, both arms yield 0, neither matches, and only the
            ' header row remains.
            Case 1 And cheque = 1
                Dim varr2 As Integer
                ' Fifteen added rows give rows 0 to 15. The fourth input row shifts everything
                ' down by one: the separator moves to row 5, "Resultados" to row 6, the results to
                ' rows 7 to 14, and row 15 stays empty.
                For varr2 = 0 To 14

                    GridRelatorioDados.Rows.Add()
                Next


                GridRelatorioDados(0, 1).Value = lblRessalto1.Text
                GridRelatorioDados(0, 2).Value = lblRessalto2.Text
                GridRelatorioDados(0, 3).Value = lblRessalto3.Text
                GridRelatorioDados(0, 4).Value = lblRessalto4.Text

                GridRelatorioDados(1, 1).Value = txtRessalto1.Text
                GridRelatorioDados(1, 2).Value = txtRessalto2.Text
                GridRelatorioDados(1, 3).Value = txtRessalto3.Text
                GridRelatorioDados(1, 4).Value = txtRessalto4.Text
                'espaço_em_branco_linha

                'mesclar cabeçalho
                'atenção a opção precisa ficar entre cada mesclagem

                Dim MergedCell2b As HMergedCell
                Dim varredura3b As Integer

                For varredura3b = 0 To 1
                    ' The separator is merged on row 5 here, not row 4, because row 4 now holds
                    ' the fourth input.
                    GridRelatorioDados.Rows(5).Cells(varredura3b) = New HMergedCell()
                    MergedCell2b = GridRelatorioDados.Rows(5).Cells(varredura3b)

                    MergedCell2b.LeftColumn = 0 'coluna inicial
                    MergedCell2b.RightColumn = 1 'coluna final

                Next

                GridRelatorioDados(0, 5).Value = ""


                Dim MergedCell1c As HMergedCell
                Dim varredura9c As Integer


                For varredura9c = 0 To 1
                    GridRelatorioDados.Rows(6).Cells(varredura9c) = New HMergedCell()
                    MergedCell1c = GridRelatorioDados.Rows(6).Cells(varredura9c)

                    MergedCell1c.LeftColumn = 0 'coluna inicial
                    MergedCell1c.RightColumn = 1 'coluna final

                Next
                'fim_de_celular_úteis
                GridRelatorioDados(0, 6).Value = "Resultados"


                ' The same eight caption/value pairs follow, one row lower than in the three-input
                ' layout.
                GridRelatorioDados(0, 7).Value = lblResultado1_ressalto.Text

                GridRelatorioDados(0, 8).Value = lblResultado2_ressalto.Text


                GridRelatorioDados(0, 9).Value = lblResultado3_ressalto.Text

                GridRelatorioDados(0, 10).Value = lblResultado4_ressalto.Text

                GridRelatorioDados(0, 11).Value = lblResultado5_ressalto.Text


                GridRelatorioDados(0, 12).Value = lblResultado6_ressalto.Text

                GridRelatorioDados(0, 13).Value = lblResultado7_ressalto.Text
                GridRelatorioDados(0, 14).Value = lblResultado8_ressalto.Text


                GridRelatorioDados(1, 7).Value = lblResposta1_ressalto.Text
                GridRelatorioDados(1, 8).Value = lblResposta2_ressalto.Text
                GridRelatorioDados(1, 9).Value = lblResposta3_ressalto.Text
                GridRelatorioDados(1, 10).Value = lblResposta4_ressalto.Text
                GridRelatorioDados(1, 11).Value = lblResposta5_ressalto.Text
                GridRelatorioDados(1, 12).Value = lblResposta6_ressalto.Text
                GridRelatorioDados(1, 13).Value = lblResposta7_ressalto.Text
                GridRelatorioDados(1, 14).Value = lblResposta8_ressalto.Text
            ' opcao 2 always uses the four-input, sixteen-row layout, whatever the value of
            ' cheque.
            Case 2
                Dim varr2b As Integer
                For varr2b = 0 To 14

                    GridRelatorioDados.Rows.Add()
                Next


                GridRelatorioDados(0, 1).Value = lblRessalto1.Text
                GridRelatorioDados(0, 2).Value = lblRessalto2.Text
                GridRelatorioDados(0, 3).Value = lblRessalto3.Text
                GridRelatorioDados(0, 4).Value = lblRessalto4.Text

                GridRelatorioDados(1, 1).Value = txtRessalto1.Text
                GridRelatorioDados(1, 2).Value = txtRessalto2.Text
                GridRelatorioDados(1, 3).Value = txtRessalto3.Text
                GridRelatorioDados(1, 4).Value = txtRessalto4.Text
                'espaço_em_branco_linha

                'mesclar cabeçalho
                'atenção a opção precisa ficar entre cada mesclagem

                Dim MergedCell2e As HMergedCell
                Dim varredura3e As Integer

                For varredura3e = 0 To 1
                    ' This arm uses the same rows as the cheque = 1 arm: separator on row 5 and
                    ' "Resultados" on row 6.
                    GridRelatorioDados.Rows(5).Cells(varredura3e) = New HMergedCell()
                    MergedCell2e = GridRelatorioDados.Rows(5).Cells(varredura3e)

                    MergedCell2e.LeftColumn = 0 'coluna inicial
                    MergedCell2e.RightColumn = 1 'coluna final

                Next

                GridRelatorioDados(0, 5).Value = ""


                Dim MergedCell1e As HMergedCell
                Dim varredura9e As Integer


                For varredura9e = 0 To 1
                    GridRelatorioDados.Rows(6).Cells(varredura9e) = New HMergedCell()
                    MergedCell1e = GridRelatorioDados.Rows(6).Cells(varredura9e)

                    MergedCell1e.LeftColumn = 0 'coluna inicial
                    MergedCell1e.RightColumn = 1 'coluna final

                Next
                'fim_de_celular_úteis
                GridRelatorioDados(0, 6).Value = "Resultados"


                ' The eight result rows run from 7 to 14, with captions in column 0 and
                ' lblResposta values in column 1.
                GridRelatorioDados(0, 7).Value = lblResultado1_ressalto.Text

                GridRelatorioDados(0, 8).Value = lblResultado2_ressalto.Text


                GridRelatorioDados(0, 9).Value = lblResultado3_ressalto.Text

                GridRelatorioDados(0, 10).Value = lblResultado4_ressalto.Text

                GridRelatorioDados(0, 11).Value = lblResultado5_ressalto.Text


                GridRelatorioDados(0, 12).Value = lblResultado6_ressalto.Text

                GridRelatorioDados(0, 13).Value = lblResultado7_ressalto.Text
                GridRelatorioDados(0, 14).Value = lblResultado8_ressalto.Text


                GridRelatorioDados(1, 7).Value = lblResposta1_ressalto.Text
                GridRelatorioDados(1, 8).Value = lblResposta2_ressalto.Text
                GridRelatorioDados(1, 9).Value = lblResposta3_ressalto.Text
                GridRelatorioDados(1, 10).Value = lblResposta4_ressalto.Text
                GridRelatorioDados(1, 11).Value = lblResposta5_ressalto.Text
                GridRelatorioDados(1, 12).Value = lblResposta6_ressalto.Text
                GridRelatorioDados(1, 13).Value = lblResposta7_ressalto.Text
                GridRelatorioDados(1, 14).Value = lblResposta8_ressalto.Text
            ' opcao 3 uses the three-input, fifteen-row layout, the same as opcao 1 with cheque =
            ' 0.
            Case 3
                Dim varr3 As Integer

                For varr3 = 0 To 13

                    GridRelatorioDados.Rows.Add()
                Next

                GridRelatorioDados(0, 1).Value = lblRessalto1.Text
                GridRelatorioDados(0, 2).Value = lblRessalto2.Text
                GridRelatorioDados(0, 3).Value = lblRessalto3.Text

                GridRelatorioDados(1, 1).Value = txtRessalto1.Text
                GridRelatorioDados(1, 2).Value = txtRessalto2.Text
                GridRelatorioDados(1, 3).Value = txtRessalto3.Text
                'espaço_em_branco_linha

                'mesclar cabeçalho
                'atenção a opção precisa ficar entre cada mesclagem

                Dim MergedCell2c As HMergedCell
                Dim varredura3c As Integer

                For varredura3c = 0 To 1
                    ' The separator is on row 4 and "Resultados" on row 5, because only three
                    ' input rows precede them.
                    GridRelatorioDados.Rows(4).Cells(varredura3c) = New HMergedCell()
                    MergedCell2c = GridRelatorioDados.Rows(4).Cells(varredura3c)

                    MergedCell2c.LeftColumn = 0 'coluna inicial
                    MergedCell2c.RightColumn = 1 'coluna final

                Next

                GridRelatorioDados(0, 4).Value = ""


                Dim MergedCell1d As HMergedCell
                Dim varredura9d As Integer


                For varredura9d = 0 To 1
                    GridRelatorioDados.Rows(5).Cells(varredura9d) = New HMergedCell()
                    MergedCell1d = GridRelatorioDados.Rows(5).Cells(varredura9d)

                    MergedCell1d.LeftColumn = 0 'coluna inicial
                    MergedCell1d.RightColumn = 1 'coluna final

                Next
                'fim_de_celular_úteis

                GridRelatorioDados(0, 5).Value = "Resultados"

                ' The result pairs fill rows 6 to 13, as in the first arm.
                GridRelatorioDados(0, 6).Value = lblResultado1_ressalto.Text

                GridRelatorioDados(0, 7).Value = lblResultado2_ressalto.Text


                GridRelatorioDados(0, 8).Value = lblResultado3_ressalto.Text

                GridRelatorioDados(0, 9).Value = lblResultado4_ressalto.Text

                GridRelatorioDados(0, 10).Value = lblResultado5_ressalto.Text


                GridRelatorioDados(0, 11).Value = lblResultado6_ressalto.Text

                GridRelatorioDados(0, 12).Value = lblResultado7_ressalto.Text
                GridRelatorioDados(0, 13).Value = lblResultado8_ressalto.Text

                GridRelatorioDados(1, 6).Value = lblResposta1_ressalto.Text
                GridRelatorioDados(1, 7).Value = lblResposta2_ressalto.Text
                GridRelatorioDados(1, 8).Value = lblResposta3_ressalto.Text
                GridRelatorioDados(1, 9).Value = lblResposta4_ressalto.Text
                GridRelatorioDados(1, 10).Value = lblResposta5_ressalto.Text
                GridRelatorioDados(1, 11).Value = lblResposta6_ressalto.Text
                GridRelatorioDados(1, 12).Value = lblResposta7_ressalto.Text
                GridRelatorioDados(1, 13).Value = lblResposta8_ressalto.Text

            ' opcao 4 also uses the three-input layout.
            Case 4
                Dim varr4 As Integer
                For varr4 = 0 To 13

                    ' Fourteen rows are added, giving rows 0 to 14, with row 14 left empty.
                    GridRelatorioDados.Rows.Add()
                Next

                GridRelatorioDados(0, 1).Value = lblRessalto1.Text
                GridRelatorioDados(0, 2).Value = lblRessalto2.Text
                GridRelatorioDados(0, 3).Value = lblRessalto3.Text

                GridRelatorioDados(1, 1).Value = txtRessalto1.Text
                GridRelatorioDados(1, 2).Value = txtRessalto2.Text
                GridRelatorioDados(1, 3).Value = txtRessalto3.Text
                'espaço_em_branco_linha

                'mesclar cabeçalho
                'atenção a opção precisa ficar entre cada mesclagem

                Dim MergedCell2d As HMergedCell
                Dim varredura3d As Integer

                For varredura3d = 0 To 1
                    ' The separator on row 4 and the "Resultados" header on row 5 are merged
                    ' exactly as in the opcao 3 arm.
                    GridRelatorioDados.Rows(4).Cells(varredura3d) = New HMergedCell()
                    MergedCell2d = GridRelatorioDados.Rows(4).Cells(varredura3d)

                    MergedCell2d.LeftColumn = 0 'coluna inicial
                    MergedCell2d.RightColumn = 1 'coluna final

                Next

                GridRelatorioDados(0, 4).Value = ""


                Dim MergedCell1g As HMergedCell
                Dim varredura9g As Integer


                For varredura9g = 0 To 1
                    GridRelatorioDados.Rows(5).Cells(varredura9g) = New HMergedCell()
                    MergedCell1g = GridRelatorioDados.Rows(5).Cells(varredura9g)

                    MergedCell1g.LeftColumn = 0 'coluna inicial
                    MergedCell1g.RightColumn = 1 'coluna final

                Next
                'fim_de_celular_úteis


                GridRelatorioDados(0, 5).Value = "Resultados"

                ' Row 13 takes lblResposta8_ressalto. For opcao 4,
                ' Impressão_de_resultados_ressalto fills that label from resp9.
                GridRelatorioDados(0, 6).Value = lblResultado1_ressalto.Text

                GridRelatorioDados(0, 7).Value = lblResultado2_ressalto.Text


                GridRelatorioDados(0, 8).Value = lblResultado3_ressalto.Text

                GridRelatorioDados(0, 9).Value = lblResultado4_ressalto.Text

                GridRelatorioDados(0, 10).Value = lblResultado5_ressalto.Text


                GridRelatorioDados(0, 11).Value = lblResultado6_ressalto.Text

                GridRelatorioDados(0, 12).Value = lblResultado7_ressalto.Text
                GridRelatorioDados(0, 13).Value = lblResultado8_ressalto.Text

                GridRelatorioDados(1, 6).Value = lblResposta1_ressalto.Text
                GridRelatorioDados(1, 7).Value = lblResposta2_ressalto.Text
                GridRelatorioDados(1, 8).Value = lblResposta3_ressalto.Text
                GridRelatorioDados(1, 9).Value = lblResposta4_ressalto.Text
                GridRelatorioDados(1, 10).Value = lblResposta5_ressalto.Text
                GridRelatorioDados(1, 11).Value = lblResposta6_ressalto.Text
                GridRelatorioDados(1, 12).Value = lblResposta7_ressalto.Text
                GridRelatorioDados(1, 13).Value = lblResposta8_ressalto.Text
        End Select
    End Sub

    Private Sub Salvar_como_ressalto()


    End Sub


    ''' <summary>
    ''' Shows a modal information dialog with only an OK button. It reads no form state and changes
    ''' nothing.
    ''' </summary>
    Private Sub cmdInformacao_declividade_Click( _
ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles cmdInformacao_declividade.Click

        MessageBox.Show("Os cálculos realizados são obtidos através de formulações empíricas para declividade de 0% a 10%.", "Informação", _
    MessageBoxButtons.OK, MessageBoxIcon.Information, _
    MessageBoxDefaultButton.Button3)
    End Sub
    ''' <summary>
    ''' Hands the click to exportarExcel with no arguments. The handler itself reads and changes no
    ''' state.
    ''' </summary>
    Private Sub cmdExcel_Click( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles cmdExcel.Click

        exportarExcel()

    End Sub

#End Region

End Class
