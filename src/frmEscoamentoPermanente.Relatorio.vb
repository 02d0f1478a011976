Partial Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

#Region "Eventos"
#Region "Formulário"
    Private Sub SSTabcs_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabcs.SelectedIndexChanged
        'esta é a rotina para evitar que ocorra seleção de outra pasta de tabela enquanto estiver como "Relatório"
        Static reinicializacao As Short = CShort(SSTabcs.SelectedIndex)
        'reinicializacao tem que ser static para não perder o valor, assim, permanece ativo no loop enquanto não prosseguir e de outra forma não deixa prosseguir

        If optcs_HazenWilliams.Checked = False And optcs_FUniversal.Checked = False Then
            'Aviso de preenchimento dos dados ***************
            If Not SSTabcs.SelectedIndex = 0 Then
                ' Setting SelectedIndex inside this handler raises SelectedIndexChanged again. On
                ' that second pass the index is already 0, so the guard stops a second message and
                ' a loop.
                SSTabcs.SelectedIndex = 0
                ' 64 + 0 is the information icon with an OK button only.
                MsgBox("Entrada incompleta de dados!", 64 + 0, "Aviso!")
            End If
            'Até aqui ********************************
        Else 'Se um dos dois forem verdadeiros, então
            If optcs_vpcu.Checked = False And optcs_dpcu.Checked = False And optcs_vzpcu.Checked = False And optcs_vzv.Checked = False And optcs_diâmetroV.Checked = False And optcs_vazãoD.Checked = False Then
                'Aviso de preenchimento dos dados ***************
                If Not SSTabcs.SelectedIndex = 0 Then
                    SSTabcs.SelectedIndex = 0
                    MsgBox("Entrada incompleta de dados!", 64 + 0, "Aviso!")
                End If
                'Até aqui ********************************
            Else 'Se um deles for verdadeiro, então
                ' Chooses three or four inputs from CausesValidation, not from Checked. It
                ' therefore has to match the formula that is selected.
                If optcs_FUniversal.CausesValidation = False Then '---------------------------------------
                    Dim Aux1, Aux2, Aux3

                    'Aviso de preenchimento dos dados ***************
                    Aux1 = Trim(txtcs_variável1.Text)
                    Aux2 = Trim(txtcs_variável2.Text)
                    Aux3 = Trim(txtcs_variável3.Text)
                    If Aux1 = "" Or Aux2 = "" Or Aux3 = "" Then
                        'Aviso de preenchimento dos dados ***************
                        If Not SSTabcs.SelectedIndex = 0 Then
                            SSTabcs.SelectedIndex = 0
                            MsgBox("Entrada incompleta de dados!", 64 + 0, "Aviso!")
                        End If
                        'Até aqui ********************************
                    Else 'passou pelo obstáculo do preenchimento incompleto

                        'Deixe Aux somente textbox e não val(textbox), para saber o que alguém digitou logo vê se o número é zero
                        'ou então um número negativo qualquer
                        'We must be careful! This is the main problem to find a mistake in case of conversion to single or double or others to match a huge value
                        On Error GoTo 22 'Outro erro de preenchimento do Single ou Double (exceção)

                        Aux1 = CSng(txtcs_variável1.Text)
                        Aux2 = CSng(txtcs_variável2.Text)
                        Aux3 = CSng(txtcs_variável3.Text)
                        '... se estiverem típicos,
                        If Aux1 <= 0 Or Aux2 <= 0 Or Aux3 <= 0 Then
                            If Not SSTabcs.SelectedIndex = 0 Then
22:
                                SSTabcs.SelectedIndex = 0
                                MsgBox("Dados incompatíveis para a resolução do problema!", 64 + 0, "Aviso!")
                                'Até aqui ********************************
                            End If
                        Else
                            ' Nothing happens while cmdOk is enabled, so the tab change stands.
                            ' While it is disabled, leaving tab 0 is undone. A change that ends on
                            ' tab 0 runs Cálculo.
                            If cmdOk.Enabled = False Then
                                If Not SSTabcs.SelectedIndex = 0 Then
                                    SSTabcs.SelectedIndex = 0
                                    MsgBox("Clique em Calcular para efetivar os cálculos.", 64 + 0, "Aviso!")
                                    'Até aqui ********************************
                                Else
                                    Cálculo()
                                End If
                            End If
                        End If
                    End If
                Else
                    Dim Aux1, Aux2, Aux3, Aux4
                    Aux1 = Trim(txtcs_variável1.Text)
                    Aux2 = Trim(txtcs_variável2.Text)
                    Aux3 = Trim(txtcs_variável3.Text)
                    Aux4 = Trim(txtcs_variável4.Text)

                    'Aviso de preenchimento dos dados ***************************
                    If Aux1 = "" Or Aux2 = "" Or Aux3 = "" Or Aux4 = "" Then
                        'Aviso de preenchimento dos dados ***************
                        If Not SSTabcs.SelectedIndex = 0 Then
                            SSTabcs.SelectedIndex = 0
                            MsgBox("Entrada incompleta de dados!", 64 + 0, "Aviso!")
                        End If
                        'Até aqui ********************************
                    Else 'passou pelo obstáculo do preenchimento incompleto

                        ' A conversion failure jumps to label 21, inside the tab test below. The
                        ' user is then sent back to tab 0 with the "incompatible data" message.
                        On Error GoTo 21        'Outro erro de preenchimento do Single ou Double (exceção)
                        ' Only the first three inputs are converted and tested for being positive.
                        ' The fourth input only has to be non-blank.
                        Aux1 = CSng(txtcs_variável1.Text)
                        Aux2 = CSng(txtcs_variável2.Text)
                        Aux3 = CSng(txtcs_variável3.Text)

                        'En passant les données pour Single ou Double ou Short, de toute quelconque manière, le programme vérifie si les données entrées peuvent être egales à zero 
                        '                                         pour qu'elles aient un sens dans le problème à résoudre.
                        If Aux1 <= 0 Or Aux2 <= 0 Or Aux3 <= 0 Then '...se estiverem típicos,
                            If Not SSTabcs.SelectedIndex = 0 Then
21:
                                '                                             au cas ou, ces données seraient incompatibles au probleme à resoudre
                                SSTabcs.SelectedIndex = 0
                                MsgBox("Dados incompatíveis para a resolução do problema!", 64 + 0, "Aviso!")
                                'Até aqui ********************************
                            End If
                        Else
                            If cmdOk.Enabled = False Then
                                If Not SSTabcs.SelectedIndex = 0 Then
                                    SSTabcs.SelectedIndex = 0
                                    MsgBox("Clique em Calcular para efetivar os cálculos.", 64 + 0, "Aviso!")
                                    'Até aqui ********************************
                                Else
                                    Cálculo()
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
1:
        ' Stores the index that is left selected after any forced return to tab 0.
        reinicializacao = CShort(SSTabcs.SelectedIndex)

    End Sub
#End Region
#End Region
    ''' <summary>
    ''' Selection colours equal the normal colours, so a selected cell looks exactly like an
    ''' unselected one in the report.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)


        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With


        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12)
        End With


    End Sub
    Public Sub Relatório()
        configuraDataGrid(GridRelatorioDados)
        ' Clearing first keeps repeated reports from piling up rows, and row 0 is always the fresh
        ' header row.
        GridRelatorioDados.Rows.Clear()
        GridRelatorioDados.Rows.Add()
        Dim rowmerge As HMergedCell
        Dim i As Integer
        ' Both cells of the row become HMergedCell with the same span 0 to 1, so the header covers
        ' the two columns. The grid must already have at least two columns.
        For i = 0 To 1
            GridRelatorioDados.Rows(0).Cells(i) = New HMergedCell
            rowmerge = GridRelatorioDados.Rows(0).Cells(i)
            rowmerge.LeftColumn = 0
            rowmerge.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"

        ' Any state other than Universal checked gets the Hazen layout. That includes neither
        ' option checked.
        If optcs_FUniversal.Checked = False Then 'Fórmula de Hazen:
            Dim AuxL As Integer
            ' With the header row, the Hazen layout has 16 rows (0 to 15). Rows 1 to 3 hold the
            ' inputs, row 4 is a blank spacer, row 5 is the "Resultados" header and rows 6 to 12
            ' hold seven results.
            For AuxL = 0 To 14
                GridRelatorioDados.Rows.Add()

            Next

            GridRelatorioDados.Item(0, 1).Value = lblcs_variável1.Text
            GridRelatorioDados.Item(0, 2).Value = lblcs_variável2.Text
            GridRelatorioDados.Item(0, 3).Value = lblcs_variável3.Text


            GridRelatorioDados.Item(1, 1).Value = txtcs_variável1.Text
            GridRelatorioDados.Item(1, 2).Value = txtcs_variável2.Text
            GridRelatorioDados.Item(1, 3).Value = txtcs_variável3.Text

            Dim j As Integer
            For j = 0 To 1
                GridRelatorioDados.Rows(4).Cells(j) = New HMergedCell
                rowmerge = GridRelatorioDados.Rows(4).Cells(j)
                rowmerge.LeftColumn = 0
                rowmerge.RightColumn = 1
            Next
            GridRelatorioDados.Item(0, 4).Value = ""
            Dim k As Integer
            For k = 0 To 1
                GridRelatorioDados.Rows(5).Cells(k) = New HMergedCell
                rowmerge = GridRelatorioDados.Rows(5).Cells(k)
                rowmerge.LeftColumn = 0
                rowmerge.RightColumn = 1
            Next
            GridRelatorioDados.Item(0, 5).Value = "Resultados"
        Else
            If optcs_FUniversal.Checked = True Then 'Fórmula Universal:
                Dim AuxL As Integer
                ' With the header row, the Universal layout has 18 rows (0 to 17). Rows 1 to 4
                ' hold the inputs, row 5 is a spacer, row 6 is the header and rows 7 to 14 hold
                ' eight results.
                For AuxL = 0 To 16
                    GridRelatorioDados.Rows.Add()

                Next

                GridRelatorioDados.Item(0, 1).Value = lblcs_variável1.Text
                GridRelatorioDados.Item(0, 2).Value = lblcs_variável2.Text
                GridRelatorioDados.Item(0, 3).Value = lblcs_variável3.Text
                GridRelatorioDados.Item(0, 4).Value = lblcs_variável4.Text


                GridRelatorioDados.Item(1, 1).Value = txtcs_variável1.Text
                GridRelatorioDados.Item(1, 2).Value = txtcs_variável2.Text
                GridRelatorioDados.Item(1, 3).Value = txtcs_variável3.Text
                GridRelatorioDados.Item(1, 4).Value = txtcs_variável4.Text
                Dim j As Integer
                For j = 0 To 1

                    GridRelatorioDados.Rows(5).Cells(j) = New HMergedCell
                    rowmerge = GridRelatorioDados.Rows(5).Cells(j)
                    rowmerge.LeftColumn = 0
                    rowmerge.RightColumn = 1
                Next

                GridRelatorioDados.Item(0, 5).Value = ""
                Dim k As Integer
                For k = 0 To 1
                    GridRelatorioDados.Rows(6).Cells(k) = New HMergedCell
                    rowmerge = GridRelatorioDados.Rows(6).Cells(k)
                    rowmerge.LeftColumn = 0
                    rowmerge.RightColumn = 1
                Next
                GridRelatorioDados.Item(0, 6).Value = "Resultados"


            End If
        End If

        ' Result rows start right after the "Resultados" header: row 6 for Hazen and row 7 for
        ' Universal. Moving an input row means shifting these indices too.
        If optcs_FUniversal.Checked = False Then 'Fórmula de Hazen:
            ' Column 0 takes the result captions from lblcs_resultados1..8. Column 1 takes the
            ' values from the matching double-digit labels, 11..88.
            GridRelatorioDados.Item(0, 6).Value = lblcs_resultados1.Text
            GridRelatorioDados.Item(0, 7).Value = lblcs_resultados2.Text
            GridRelatorioDados.Item(0, 8).Value = lblcs_resultados3.Text
            GridRelatorioDados.Item(0, 9).Value = lblcs_resultados4.Text
            GridRelatorioDados.Item(0, 10).Value = lblcs_resultados5.Text
            GridRelatorioDados.Item(0, 11).Value = lblcs_resultados6.Text
            GridRelatorioDados.Item(0, 12).Value = lblcs_resultados7.Text

            GridRelatorioDados.Item(1, 6).Value = lblcs_resultados11.Text
            GridRelatorioDados.Item(1, 7).Value = lblcs_resultados22.Text
            GridRelatorioDados.Item(1, 8).Value = lblcs_resultados33.Text
            GridRelatorioDados.Item(1, 9).Value = lblcs_resultados44.Text
            GridRelatorioDados.Item(1, 10).Value = lblcs_resultados55.Text
            GridRelatorioDados.Item(1, 11).Value = lblcs_resultados66.Text
            GridRelatorioDados.Item(1, 12).Value = lblcs_resultados77.Text
        Else
            If optcs_FUniversal.Checked = True Then 'Fórmula Universal:
                GridRelatorioDados.Item(0, 7).Value = lblcs_resultados1.Text
                GridRelatorioDados.Item(0, 8).Value = lblcs_resultados2.Text
                GridRelatorioDados.Item(0, 9).Value = lblcs_resultados3.Text
                GridRelatorioDados.Item(0, 10).Value = lblcs_resultados4.Text
                GridRelatorioDados.Item(0, 11).Value = lblcs_resultados5.Text
                GridRelatorioDados.Item(0, 12).Value = lblcs_resultados6.Text
                GridRelatorioDados.Item(0, 13).Value = lblcs_resultados7.Text
                GridRelatorioDados.Item(0, 14).Value = lblcs_resultados8.Text
                GridRelatorioDados.Item(1, 7).Value = lblcs_resultados11.Text
                GridRelatorioDados.Item(1, 8).Value = lblcs_resultados22.Text
                GridRelatorioDados.Item(1, 9).Value = lblcs_resultados33.Text
                GridRelatorioDados.Item(1, 10).Value = lblcs_resultados44.Text
                GridRelatorioDados.Item(1, 11).Value = lblcs_resultados55.Text
                GridRelatorioDados.Item(1, 12).Value = lblcs_resultados66.Text
                GridRelatorioDados.Item(1, 13).Value = lblcs_resultados77.Text
                GridRelatorioDados.Item(1, 14).Value = lblcs_resultados88.Text

            End If
        End If

    End Sub
    Private Sub SalvarComo()

    End Sub


#Region "Gera equação manualmente"
    ''' <summary>
    ''' Clears the head-loss output when any input differs from its value on the previous call.
    ''' Auxil1 and Auxil2 must be allocated with an upper bound of at least 3, or 4 for Universal,
    ''' before the first call. Index 0 is never used.
    ''' </summary>
    Public Sub Hf_rotina()
        Dim i As Short

        If optcs_FUniversal.Checked = False Then
            'Observa se há uma variação de conteúdo (diferença) entre os valores das variáveis, anterior e atual.
            'Se houver diferença, limpa o resultado da perda de carga
            For i = 1 To 3
                ' Saves the previous values before the current ones overwrite Auxil1.
                Auxil2(i) = Auxil1(i)
            Next i
            ' Non-numeric text makes CSng throw, with no handler in this method.
            Auxil1(1) = CSng(txtcs_variável1.Text)
            Auxil1(2) = CSng(txtcs_variável2.Text)
            Auxil1(3) = CSng(txtcs_variável3.Text)

            ' Auxil1 is refreshed before the comparison, so leaving the loop early still keeps
            ' both arrays current for the next call.
            For i = 1 To 3
                ' The first call compares against whatever the arrays held before, which is zeros
                ' if they were just allocated.
                If Auxil2(i) <> Auxil1(i) Then
                    txtcs_Hf.Text = ""
                    lblcs_Hf3.Text = ""
                    Exit Sub
                End If
            Next i
        Else
            If optcs_FUniversal.Checked = True Then
                'Observa se há uma variação de conteúdo (diferença) entre os valores das variáveis, anterior e atual.
                'Se houver diferença, limpa o resultado da perda de carga
                For i = 1 To 4
                    Auxil2(i) = Auxil1(i)
                Next i
                Auxil1(1) = CSng(txtcs_variável1.Text)
                Auxil1(2) = CSng(txtcs_variável2.Text)
                Auxil1(3) = CSng(txtcs_variável3.Text)
                Auxil1(4) = CSng(txtcs_variável4.Text)

                For i = 1 To 4
                    If Auxil2(i) <> Auxil1(i) Then
                        txtcs_Hf.Text = ""
                        lblcs_Hf3.Text = ""
                        Exit Sub
                    End If
                Next i
            End If
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Delegates the spreadsheet export to exportarExcel.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        exportarExcel()

    End Sub

End Class
