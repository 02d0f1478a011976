' Fills the result labels of the Escadas tabs with values rounded to three decimals and picks
' which of three diagram images is visible. It then copies those labels' captions and values into
' a two-column DataGridView report. Impressão_de_resultados_Escadas and
' ImpressaoResultadosInicioEscoamento must run before Relatório_Escadas, because the report reads
' the labels' Text instead of receiving the numbers. The tab-change handler keeps the user on tab
' 0 until the five inputs are filled and cmdOk is enabled, and it shows frmMessagemSkimming when
' tab 4 is chosen.
Partial Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form


    Sub Imagem_Escadas(ByRef Tipo, ByRef Angulo_graus)

        ' Tipo is matched exactly against "Tipo A" and "Tipo B". Any other value, including
        ' different casing, falls through and leaves all three images as they were.
        Select Case Tipo

            Case "Tipo A"

                ' The boundary belongs to the A19 image, so 19 shows imgTipoA19 while 19.5 shows
                ' imgTipoA55.
                If Angulo_graus <= 19 Then
                    imgTipoB.Visible = False
                    imgTipoA19.Visible = True
                    imgTipoA55.Visible = False
                Else
                    imgTipoB.Visible = False
                    imgTipoA19.Visible = False
                    imgTipoA55.Visible = True
                End If

            ' For "Tipo B" the angle is not consulted at all.
            Case "Tipo B"
                imgTipoB.Visible = True
                imgTipoA19.Visible = False
                imgTipoA55.Visible = False

        End Select


    End Sub

    ''' <summary>
    ''' resp1, resp3, resp6 and resp7 each feed two labels, a results label and a sizing label, so
    ''' both always show the same rounded value. Math.Round rounds midpoints to even by default, and
    ''' the Double is turned into label text with the current culture's decimal separator. For
    ''' example, 2.34567 becomes 2.346.
    ''' </summary>
    Sub Impressão_de_resultados_Escadas(ByRef resp1, ByRef resp2, ByRef resp3, ByRef resp4, ByRef resp5, ByRef resp6, ByRef resp7, _
                                        ByRef resp8, ByRef resp9, ByRef resp10, ByRef resp11, ByRef resp12, ByRef resp13, ByRef resp14)

        'parâmetros hidráulicos
        lblResp_Angulo_Escadas.Text = Math.Round(resp1, 3)
        lblResp_q_Escadas.Text = Math.Round(resp2, 3)
        lblResp_Yc_Escadas.Text = Math.Round(resp3, 3)
        lblResp_Concent_Escadas.Text = Math.Round(resp4, 3)
        lblResp_Atrito_Escadas.Text = Math.Round(resp5, 3)
        lblResp_Y09_Escadas.Text = Math.Round(resp6, 3)
        lblResp_Alt_parede_Escadas.Text = Math.Round(resp7, 3)

        'dados para dimensionamento
        lblVeloc_Escadas.Text = "Velocidade Final do Escoamento (m/s)"
        lblResp_Veloc_Escadas.Text = Math.Round(resp8, 3)
        lblResp_Energia_Escadas.Text = Math.Round(resp9, 3)
        lblProf_critica2_Escadas.Text = Math.Round(resp3, 3)
        lblProfVertice2_Escadas.Text = Math.Round(resp6, 3)
        lblAngulo2_Escadas.Text = Math.Round(resp1, 3)
        lblAlt_Total2_Escadas.Text = Math.Round(resp10, 3)
        lblHw2_Escadas.Text = Math.Round(resp7, 3)
        lblS2_Escadas.Text = Math.Round(resp11, 3)
        lblL2_Escadas.Text = Math.Round(resp12, 3)

        ' The aerated velocity and final depth come last in the argument list, but the report
        ' shows them before the final velocity.
        lblVelocidadeAeradoResp.Text = Math.Round(resp13, 3)
        lblProfFinalEscResp.Text = Math.Round(resp14, 3)

    End Sub

    ''' <summary>
    ''' These values only reach the report through the labels set here, so this must run before
    ''' Relatório_Escadas.
    ''' </summary>
    Sub ImpressaoResultadosInicioEscoamento(ByVal k As Double, ByVal La As Double, ByVal Ya As Double, ByVal va As Double, ByVal Vcra As Double)

        lblkResp.Text = Math.Round(k, 3)
        lblLaResp.Text = Math.Round(La, 3)
        lblYaResp.Text = Math.Round(Ya, 3)
        lblVelocidadeInicioAeracaoResp.Text = Math.Round(va, 3)
        lblVelocidadeCriticaAeracaoResp.Text = Math.Round(Vcra, 3)

    End Sub

    'para a formatação correta da saída de dados
    Sub configuraDataGrid(ByVal dataGrid As DataGridView)

        'linhas das células
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            ' The selection colours equal the normal ones, so clicking a report cell gives no
            ' visible highlight.
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With

        'linhas do cabeçalho
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With
    End Sub

    ''' <summary>
    ''' Builds a fixed 31-row layout. Column 0 holds captions and column 1 holds values, and the
    ''' grid must already have at least two columns. Sections start at rows 0, 7, 8, 15, 23 and 28,
    ''' with blank spacer rows at 6, 14, 22 and 27.
    ''' </summary>
    Sub Relatório_Escadas()

    configuraDataGrid(GridRelatorioDados)
    ' Clearing first keeps repeated calls from appending another 31 rows below the previous
    ' report.
    GridRelatorioDados.Rows.Clear()

    'linhas de diferenciação de células
    Dim ilinha As Integer = 0
    ' 0 To 30 is inclusive and adds 31 rows, matching the highest index used, row 30.
    For ilinha = 0 To 30
      GridRelatorioDados.Rows.Add()
    Next

    Dim icoluna As Integer

    Dim cell As HMergedCell

    ' 2 - 1 makes the loop cover columns 0 and 1. Both cells of the row become HMergedCell
    ' instances spanning LeftColumn 0 to RightColumn 1, and the title is written only to column 0.
    ' The same pattern repeats for every header and spacer row below.
    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(0).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(0).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    ' The DataGridView indexer takes (column, row), so (0, 1) is the caption cell of row 1 and not
    ' the other way round.
    GridRelatorioDados(0, 0).Value = "Dados de Entrada"
    GridRelatorioDados(0, 1).Value = lblVazao_Escadas.Text
    GridRelatorioDados(0, 2).Value = lblLargura_Escadas.Text
    GridRelatorioDados(0, 3).Value = lblAltura_degr_Escadas.Text
    GridRelatorioDados(0, 4).Value = lblComprimento_Escadas.Text
    GridRelatorioDados(0, 5).Value = lblAltura_Total_Escadas.Text

    ' Input values are copied raw from the text boxes, unrounded and exactly as typed, unlike the
    ' computed values below.
    GridRelatorioDados(1, 1).Value = txtVazao_Escadas.Text
    GridRelatorioDados(1, 2).Value = txtLargura_Escadas.Text
    GridRelatorioDados(1, 3).Value = txtAltura_degr_Escadas.Text
    GridRelatorioDados(1, 4).Value = txtComprimento_Escada.Text
    GridRelatorioDados(1, 5).Value = txtAltura_Escadas.Text

    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(6).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(6).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    ' An empty merged row serves as a visual gap between sections.
    GridRelatorioDados(0, 6).Value = ""
    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(7).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(7).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    GridRelatorioDados(0, 7).Value = "Resultados"


    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(8).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(8).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    GridRelatorioDados(0, 8).Value = "Parâmetros Hidráulicos"
    GridRelatorioDados(0, 9).Value = lblAngulo_Escadas.Text
    GridRelatorioDados(0, 10).Value = lblq_Escadas.Text
    GridRelatorioDados(0, 11).Value = lblYc_Escadas.Text
    GridRelatorioDados(0, 12).Value = lblConcent_Escadas.Text
    GridRelatorioDados(0, 13).Value = lblAtrito_Escadas.Text
    ' These values are label text that already holds the three-decimal rounding applied earlier.
    GridRelatorioDados(1, 9).Value = lblResp_Angulo_Escadas.Text
    GridRelatorioDados(1, 10).Value = lblResp_q_Escadas.Text
    GridRelatorioDados(1, 11).Value = lblResp_Yc_Escadas.Text
    GridRelatorioDados(1, 12).Value = lblResp_Concent_Escadas.Text
    GridRelatorioDados(1, 13).Value = lblResp_Atrito_Escadas.Text

    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(14).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(14).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    GridRelatorioDados(0, 14).Value = ""

    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(15).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(15).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    GridRelatorioDados(0, 15).Value = "Dados para Dimensionamento"
    ' Rows 16 to 21 follow the report's own order, not the order in which the labels were filled.
    GridRelatorioDados(0, 16).Value = lblY09_Escadas.Text
    GridRelatorioDados(0, 17).Value = lblVelocidadeAeradoText.Text
    GridRelatorioDados(0, 18).Value = lblProfFinalEscText.Text
    GridRelatorioDados(0, 19).Value = lblVeloc_Escadas.Text
    GridRelatorioDados(0, 20).Value = lblEnergia_Escadas.Text
    GridRelatorioDados(0, 21).Value = lblAlt_parede_Escadas.Text

    GridRelatorioDados(1, 16).Value = lblResp_Y09_Escadas.Text
    GridRelatorioDados(1, 17).Value = lblVelocidadeAeradoResp.Text
    GridRelatorioDados(1, 18).Value = lblProfFinalEscResp.Text
    GridRelatorioDados(1, 19).Value = lblResp_Veloc_Escadas.Text
    GridRelatorioDados(1, 20).Value = lblResp_Energia_Escadas.Text
    GridRelatorioDados(1, 21).Value = lblResp_Alt_parede_Escadas.Text

    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(22).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(22).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    GridRelatorioDados(0, 22).Value = ""

    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(23).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(23).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    GridRelatorioDados(0, 23).Value = "Cálculo do Ponto de Início do Escoamento Aerado"
    ' The aeration-start values come from labels filled by ImpressaoResultadosInicioEscoamento.
    GridRelatorioDados(0, 24).Value = lblkText.Text
    GridRelatorioDados(0, 25).Value = lblLaText.Text
    GridRelatorioDados(0, 26).Value = lblYaText.Text

    GridRelatorioDados(1, 24).Value = lblkResp.Text
    GridRelatorioDados(1, 25).Value = lblLaResp.Text
    GridRelatorioDados(1, 26).Value = lblYaResp.Text

    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(27).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(27).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    GridRelatorioDados(0, 27).Value = ""

    For icoluna = 0 To 2 - 1
      GridRelatorioDados.Rows(28).Cells(icoluna) = New HMergedCell()
      cell = GridRelatorioDados.Rows(28).Cells(icoluna)
      cell.LeftColumn = 0
      cell.RightColumn = 1
    Next
    GridRelatorioDados(0, 28).Value = "Cálculo do Risco de Cavitação"
    ' Only the two velocities go into the cavitation section, and k, La and Ya appear in the
    ' section above.
    GridRelatorioDados(0, 29).Value = lblVelocidadeInicioAeracaoText.Text
    GridRelatorioDados(0, 30).Value = lblVelocidadeCriticaAeracaoText.Text
    GridRelatorioDados(1, 29).Value = lblVelocidadeInicioAeracaoResp.Text
    GridRelatorioDados(1, 30).Value = lblVelocidadeCriticaAeracaoResp.Text

     End Sub

    Private Sub Salvar_como_Escadas()

    End Sub

    Private Sub SSTabEscadas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabEscadas.SelectedIndexChanged
        Static GLSSTabEscadas As Short = SSTabEscadas.SelectedIndex

        ' Or evaluates all five checks without short-circuiting. Any single empty input blocks
        ' leaving tab 0.
        If txtVazao_Escadas.Text = "" Or txtAltura_Escadas.Text = "" Or txtAltura_degr_Escadas.Text = "" Or txtComprimento_Escada.Text = "" Or txtLargura_Escadas.Text = "" Then
            If SSTabEscadas.SelectedIndex <> 0 Then
                ' Setting SelectedIndex back to 0 raises this event again. In that nested call the
                ' index is 0, so neither redirect fires and the message is shown only once.
                SSTabEscadas.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        ElseIf cmdOk.Enabled = False Then
            If SSTabEscadas.SelectedIndex <> 0 Then
                SSTabEscadas.SelectedIndex = 0
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        End If

        ' This check is reached only when the inputs are filled and cmdOk is enabled. Choosing tab
        ' 4 then opens frmMessagemSkimming.
        If SSTabEscadas.SelectedIndex = 4 Then
            SSTabEscadas.SelectedIndex = 4
            frmMessagemSkimming.Show()
            Exit Sub
        End If


    End Sub


    Private Sub cmdExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        ' The export is delegated entirely to exportarExcel, with no checks made here.
        exportarExcel()
    End Sub

End Class
