' Drives the form that sizes a rock-lined trapezoidal channel in three steps across tabs. The
' Calcular handler validates and reads discharge, bottom width, side slope, bed slope and Cu, runs
' the calculation routines and starts the progress bar. When the timer fills the bar, Ok opens the
' diameter tab, where an adopted D50 yields calculated D0 and D100. The adopted D0 and D100 then
' feed depth, wetted area, velocity, top width and layer thickness. The handlers share form-level
' fields such as declividade, d50Adotado and the error flags, so the steps must run in that order,
' and the report can be copied to an Excel sheet.
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class frmCanaisEmEnrocamento
    Inherits System.Windows.Forms.Form

#Region "Funções de inicilização de variaveis e de interação com o Form"
    Private Sub cmdInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInfo.Click
        frmCanaisEmEnrocamentoReferencias.Show()
    End Sub

    ''' <summary>
    ''' Blanks every result label and adopted-diameter box and disables the D0/D100 frame, so a new
    ''' calculation never shows values from a previous run; the Relatorio check relies on the
    ''' Manning label being empty after this.
    ''' </summary>
    Private Sub limpaRespostas()
        lblD50Resp.Text = Nothing
        txtd50Adotado.Text = Nothing
        lblD0Resp.Text = Nothing
        txtd0Adotado.Text = Nothing
        lblD100Resp.Text = Nothing
        txtd100Adotado.Text = Nothing
        lblBaseInferiorResp.Text = Nothing
        lblBaseSuperiorResp.Text = Nothing
        lblNumeroManningResp.Text = Nothing
        lblProfNormalResp.Text = Nothing
        lblVelocidadeEscoamentoResp.Text = Nothing
        lblEenrocamentoResp.Text = Nothing
        lblEenroc2Resp.Text = Nothing
        frameDmaxDmin.Enabled = False
    End Sub

    Private Sub cmdCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcular.Click
        ' Both flags are read after rotinaErro and verificaDeclividadeD50 run; resetting them here
        ' keeps a True left from the previous run from stopping this one.
        erroDeclividade = False
        existeErro = False
        ' Ok is re-enabled only by Timer1_Tick once the bar reaches its maximum, so the diameter
        ' tab cannot be reached through Ok mid-calculation.
        cmdOk.Enabled = False
        ProgressBar1.Value = 0
        Call limpaRespostas()
        Call rotinaErro()

        If (existeErro = False) Then
            ' Each input is passed through Configuração_PV and written back to its box before
            ' being read, so the stored field and the displayed text come from the same string.
            txtVazaoProjeto.Text = Configuração_PV(txtVazaoProjeto.Text)
            txtBaseMenor.Text = Configuração_PV(txtBaseMenor.Text)
            txtInclinacaoLateral.Text = Configuração_PV(txtInclinacaoLateral.Text)
            txtDeclividade.Text = Configuração_PV(txtDeclividade.Text)
            txtCu.Text = Configuração_PV(txtCu.Text)

            ' These shared fields are also read by the D50 and D0/D100 handlers, so a new Calcular
            ' run changes the inputs those later steps use.
            vazaoProjeto = txtVazaoProjeto.Text
            baseMenor = txtBaseMenor.Text
            inclinacaoLateral = txtInclinacaoLateral.Text
            declividade = txtDeclividade.Text
            Cu = txtCu.Text

            Call calculoVariaveis()
            ' The slope check runs after calculoVariaveis and may set erroDeclividade; when it
            ' does, the routine leaves before the progress bar starts, so Ok stays disabled and no
            ' results are printed.
            Call verificaDeclividadeD50(declividade)
            If (erroDeclividade = True) Then Exit Sub

            Call setProgressBar()
            Call impressaoResultados01()
        End If
    End Sub

    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Tab index 1 holds the adopted diameter inputs; focus goes to D50 because D0 and D100 are
        ' derived from it.
        SSTabCanaisEnrocamento.SelectedIndex = 1
        txtd50Adotado.Focus()
    End Sub

    Private Sub cmdRelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio.Click
        ' The report tab (index 2) opens only when all three adopted diameters are typed and the
        ' Manning result is filled; that label is blank after limpaRespostas or an accepted
        ' keystroke in the D50 box, so a filled label means the results match the current D50.
        If (txtd50Adotado.Text = "") Or (txtd0Adotado.Text = "") Or (txtd100Adotado.Text = "") Then
            MessageBox.Show("Digite os valores de D50, D0 e D100!", "Aviso!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Exit Sub
        End If

        If (lblNumeroManningResp.Text = "") Then
            MessageBox.Show("Dados incompatíveis para execução dos cálculos!", "Aviso!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Exit Sub
        End If

        SSTabCanaisEnrocamento.SelectedIndex = 2
    End Sub

    Private Sub cmdTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar.Click
        Me.Close()
    End Sub

    Private Sub cmdExportarExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExportarExcel.Click
        exportarExcel()
    End Sub

    Private Sub cmdSalvarComo_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        salvarComo()
    End Sub

    Private Sub cmdTerminar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar2.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Advances 5 per tick, and only an exact match with Maximum stops the timer and unlocks
        ' Ok; a Maximum of 100, for example, takes 20 ticks.
        ProgressBar1.Value += 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If
    End Sub
#End Region

#Region "Calculos de dimensionamento de canais"
    Private Sub cmdCu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCu.Click
        MessageBox.Show("O coeficiente de uniformidade varia de 1,21 a 1,33, conforme indicado por Ullmann (2000) e Gallegos (2001). Abt e Johnson (1991) indicaram que Cu gira em torno de 2,12. Para uma análise mais " & _
                        "conservadora sugere-se adotar o coeficiente de uniformidade igual a 2,12 .", "Coeficiente Cu", _
                        Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
    End Sub

    Private Sub cmdCalcResultados_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcResultados.Click
        ' D0 and D100 are normalized and written back before the empty and numeric checks, so the
        ' checks see the same text that is later converted.
        txtd0Adotado.Text = Configuração_PV(txtd0Adotado.Text)
        txtd100Adotado.Text = Configuração_PV(txtd100Adotado.Text)

        Dim statusD0D100 As Boolean = False

        If (txtd100Adotado.Text = vbNullString) Or (txtd0Adotado.Text = vbNullString) Then
            MessageBox.Show("Digite o D0 e o D100 adotado!", "Aviso!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Exit Sub
        End If
        If Not IsNumeric(txtd0Adotado.Text) Or Not IsNumeric(txtd100Adotado.Text) Then
            MessageBox.Show("D0 ou D100 incorretoa, Digite outros valores!", "Aviso!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Exit Sub
        End If

        d0Adotado = txtd0Adotado.Text
        d100Adotado = txtd100Adotado.Text

        ' Zero and negative diameters pass IsNumeric, so they are rejected here after conversion.
        If (d0Adotado <= 0) Or (d100Adotado <= 0) Then
            MessageBox.Show("D0 ou D100 incorretoa, Digite outros valores!", "Aviso!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Unlike verificaDeclividadeD50, this slope check returns a Boolean; False stops the
        ' routine before any result is computed or printed.
        If (verificaDeclividadeManning(declividade) = False) Then Exit Sub

        ' Order matters: the area call receives profNormal from calcProfEscoamento, and the
        ' velocity call receives that area together with vazaoProjeto.
        Call calcProfEscoamento()
        Call calcAreaMolhada(baseMenor, profNormal, inclinacaoLateral)
        Call calcVelocidadeEsc(vazaoProjeto, areaMolhada)
        bSuperficial = Largura_Superficial(baseMenor, profNormal, inclinacaoLateral, "Trapezoidal")
        ' Two layer thicknesses are kept, 1.5 times adopted D100 and 2 times adopted D50; for D100
        ' = 0.40 and D50 = 0.25 they are 0.60 and 0.50. d50Adotado comes from the earlier D50
        ' step, not from this tab.
        eEnrocamento = d100Adotado * 1.5
        eEnrocamento2 = d50Adotado * 2
        Call impressaoResultados03()
        Call relatorioCanaisEnrocamento()
    End Sub

    Private Sub cmdOkD50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOkD50.Click
        ' Validation is a chain of empty, then non-numeric, then not positive; only a positive D50
        ' reaches the diameter formulas, while focus moves to D0 in every case.
        txtd50Adotado.Text = Configuração_PV(txtd50Adotado.Text)

        If (txtd50Adotado.Text = vbNullString) Then
            MessageBox.Show("Digite o D50 adotado!", "Aviso!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        ElseIf Not IsNumeric(txtd50Adotado.Text) Then
            MessageBox.Show("D50 incorreto, Digite outro D50!", "Aviso!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        Else
            d50Adotado = txtd50Adotado.Text

            If (d50Adotado <= 0) Then
                MessageBox.Show("D50 incorreto, Digite outro D50!", "Aviso!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
            Else
                ' D100 = 4^(1/3)·D50 ≈ 1.587·D50 and D0 = 0.25^(1/3)·D50 ≈ 0.630·D50, so D100/D0 =
                ' 16^(1/3) ≈ 2.52; for D50 = 0.30 this gives D100 ≈ 0.476 and D0 ≈ 0.189. These
                ' are the calculated values shown beside the boxes where adopted ones are typed.
                d100 = 4 ^ (1 / 3) * d50Adotado
                d0 = 0.25 ^ (1 / 3) * d50Adotado

                Call impressaoResultados02()
                ' The D0/D100 frame is enabled only after a valid D50, and the D50 keystroke
                ' filter disables it again.
                frameDmaxDmin.Enabled = True
            End If
        End If
        txtd0Adotado.Focus()
    End Sub
#End Region

#Region "Tratamento de erros de digitação"
    '+ d0Adotado
    Private Sub txtd0Adotado_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtd0Adotado.KeyPress
        ' A dot is turned into a comma so either key gives the decimal separator the box accepts.
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If

        ' A second comma is dropped by replacing it with Chr(0); InStr returns 0 while the text
        ' has no comma yet. Otherwise anything that is not a digit, backspace (Chr(8)) or comma is
        ' suppressed the same way.
        If (eventArgs.KeyChar = ","c) And InStr(txtd0Adotado.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
        End If
    End Sub

    '+ d100Adotado
    Private Sub txtd100Adotado_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtd100Adotado.KeyPress
        ' Same filter as the D0 box, applied to D100.
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If

        If (eventArgs.KeyChar = ","c) And InStr(txtd100Adotado.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
        End If
    End Sub

    '+ d50Adotado
    Private Sub txtd50Adotado_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtd50Adotado.KeyPress
        ' Same filter as the D0 box, applied to D50, plus a reset of everything derived from D50.
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If

        If (eventArgs.KeyChar = ","c) And InStr(txtd50Adotado.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And (eventArgs.KeyChar <> Chr(8)) And (eventArgs.KeyChar <> ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If

            ' Every keystroke that is not a rejected second comma clears D0/D100, disables their
            ' frame and blanks all downstream results, even when the key itself is suppressed,
            ' because those values were computed from the old D50.
            lblD0Resp.Text = Nothing
            lblD100Resp.Text = Nothing
            txtd0Adotado.Text = Nothing
            txtd100Adotado.Text = Nothing
            frameDmaxDmin.Enabled = False
            lblNumeroManningResp.Text = Nothing
            lblProfNormalResp.Text = Nothing
            lblBaseInferiorResp.Text = Nothing
            lblBaseSuperiorResp.Text = Nothing
            lblVelocidadeEscoamentoResp.Text = Nothing
            lblEenrocamentoResp.Text = Nothing
            lblEenroc2Resp.Text = Nothing
        End If
    End Sub
#End Region

#Region "Configuração de cores e fontes dos DataGrids"

    Private Sub cmdManningHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdManningHelp.Click
        ' manningHelp selects which reference message is shown; values other than 1 and 2 show
        ' nothing.
        If manningHelp = 1 Then
            MessageBox.Show("Cálculo fundamentado na metodologia preconizada por: Abt et. al (1987a).", "Informação!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        ElseIf manningHelp = 2 Then
            MessageBox.Show("Cálculo fundamentado nas metodologias preconizadas por: Abt et. al (1987. 1988) e Abt and Johnson (1991).", "Informação!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub exportarExcel()
        Dim objwb As Microsoft.Office.Interop.Excel.Workbook
        Dim resposta As Windows.Forms.DialogResult
        Dim objws As Microsoft.Office.Interop.Excel.Worksheet
        Dim objXL As Microsoft.Office.Interop.Excel.Application
        ' Nothing is written unless the user answers Yes; Excel is started visible with a new
        ' workbook and the report goes on its first sheet.
        resposta = Windows.Forms.MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Information)
        If resposta = Windows.Forms.DialogResult.Yes Then
            objXL = New Microsoft.Office.Interop.Excel.Application()
            objXL.Visible = True
            objwb = objXL.Workbooks.Add()
            objws = objwb.Sheets(1)
            'CABEÇALHO
            objws.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            objws.Cells(2, 1) = "Estruturas Hidráulicas - Canais em Enrocamento"
            ' Layout rule for the sheet: a caption sits in column 1 merged across columns 1 to 6
            ' with its value in column 7, and whole rows merged across columns 1 to 7 act as blank
            ' separators between sections.
            objws.Range(objws.Cells(3, 1), objws.Cells(3, 7)).Merge()
            'DADOS DE ENTRADA
            objws.Cells(4, 1) = "                                                    Dados de Entrada                                                       "
            objws.Cells(5, 1) = lblVazaoProjeto.Text
            objws.Range(objws.Cells(5, 1), objws.Cells(5, 6)).Merge()
            objws.Cells(6, 1) = lblBaseMenor.Text
            objws.Range(objws.Cells(6, 1), objws.Cells(6, 6)).Merge()
            objws.Cells(7, 1) = lblInclinacaoLateral.Text
            objws.Range(objws.Cells(7, 1), objws.Cells(7, 6)).Merge()
            objws.Cells(8, 1) = lblDeclividade.Text
            objws.Range(objws.Cells(8, 1), objws.Cells(8, 6)).Merge()
            objws.Cells(9, 1) = "Coeficiente de Uniformidade - Cu"
            objws.Range(objws.Cells(9, 1), objws.Cells(9, 6)).Merge()
            ' Input values are taken from the text boxes, which hold the text as normalized by the
            ' last Calcular run.
            objws.Cells(5, 7) = txtVazaoProjeto.Text
            objws.Cells(6, 7) = txtBaseMenor.Text
            objws.Cells(7, 7) = txtInclinacaoLateral.Text
            objws.Cells(8, 7) = txtDeclividade.Text
            objws.Cells(9, 7) = txtCu.Text
            'DEFINIÇÃO DOS DIÂMETROS
            objws.Range(objws.Cells(10, 1), objws.Cells(10, 7)).Merge()
            objws.Cells(11, 1) = "                                                         Definição do D50                                                            "
            objws.Cells(12, 1) = "Diâmetro Médio do Enrocamento - D50 Calculado"
            objws.Range(objws.Cells(12, 1), objws.Cells(12, 6)).Merge()
            objws.Cells(12, 7) = lblD50Resp.Text
            objws.Cells(13, 1) = "Diâmetro Médio do Enrocamento - D50 Adotado"
            objws.Range(objws.Cells(13, 1), objws.Cells(13, 6)).Merge()
            ' Adopted diameters come from the shared fields rather than the text boxes, so they
            ' hold the values last accepted by the D50 and results handlers.
            objws.Cells(13, 7) = d50Adotado
            objws.Cells(14, 1) = "                                                         Definição do D0 e do D100                                                            "
            objws.Cells(15, 1) = "Diâmetro Mínimo do Enrocamento - D0 Calculado"
            objws.Range(objws.Cells(15, 1), objws.Cells(15, 6)).Merge()
            objws.Cells(15, 7) = lblD0Resp.Text
            objws.Cells(16, 1) = "Diâmetro Mínimo do Enrocamento - D0 Adotado"
            objws.Range(objws.Cells(16, 1), objws.Cells(16, 6)).Merge()
            objws.Cells(16, 7) = d0Adotado
            objws.Cells(17, 1) = "Diâmetro Máximo do Enrocamento - D100 Calculado"
            objws.Range(objws.Cells(17, 1), objws.Cells(17, 6)).Merge()
            objws.Cells(17, 7) = lblD100Resp.Text
            objws.Cells(18, 1) = "Diâmetro Máximo do Enrocamento - D100 Adotado"
            objws.Range(objws.Cells(18, 1), objws.Cells(18, 6)).Merge()
            objws.Cells(18, 7) = d100Adotado
            'RESULTADOS
            objws.Range(objws.Cells(19, 1), objws.Cells(19, 7)).Merge()
            objws.Cells(20, 1) = "                                                         Resultados                                                            "
            objws.Cells(21, 1) = lblBaseInferior.Text
            objws.Range(objws.Cells(21, 1), objws.Cells(21, 6)).Merge()
            objws.Cells(21, 7) = lblBaseInferiorResp.Text
            objws.Cells(22, 1) = lblNumeroManning.Text
            objws.Range(objws.Cells(22, 1), objws.Cells(22, 6)).Merge()
            objws.Cells(22, 7) = lblNumeroManningResp.Text
            objws.Cells(23, 1) = lblProfNormal.Text
            objws.Range(objws.Cells(23, 1), objws.Cells(23, 6)).Merge()
            objws.Cells(23, 7) = lblProfNormalResp.Text
            objws.Cells(24, 1) = lblVelocidadeEscoamento.Text
            objws.Range(objws.Cells(24, 1), objws.Cells(24, 6)).Merge()
            objws.Cells(24, 7) = lblVelocidadeEscoamentoResp.Text
            objws.Cells(25, 1) = lblBaseSuperior.Text
            objws.Range(objws.Cells(25, 1), objws.Cells(25, 6)).Merge()
            objws.Cells(25, 7) = lblBaseSuperiorResp.Text
            objws.Cells(26, 1) = "Espessura do Enrocamento - e enroc (m)"
            objws.Range(objws.Cells(26, 1), objws.Cells(26, 6)).Merge()
            objws.Cells(26, 7) = lblEenrocamentoResp.Text
            objws.Range(objws.Cells(27, 1), objws.Cells(27, 7)).Merge()

            objws.Range(objws.Cells(28, 1), objws.Cells(28, 7)).Merge()
            ' Only the local references are cleared; the visible Excel window stays open for the
            ' user.
            objws = Nothing
            objwb = Nothing
            objXL = Nothing
        Else
            Exit Sub
        End If
    End Sub

    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        ' DefaultCellStyle and ColumnHeadersDefaultCellStyle return the grid's own style objects,
        ' so changing them restyles the grid directly; selection colors equal the normal ones, so
        ' selected cells look unselected.
        Dim cellStyle As DataGridViewCellStyle = dataGrid.DefaultCellStyle
        cellStyle.Font = New Font("Calibri", 11, FontStyle.Regular)
        cellStyle.ForeColor = Color.Black
        cellStyle.BackColor = Color.White
        cellStyle.SelectionBackColor = Color.White
        cellStyle.SelectionForeColor = Color.Black

        Dim estiloLabel As DataGridViewCellStyle = dataGrid.ColumnHeadersDefaultCellStyle
        estiloLabel.Font = New Font("Calibri", 12, FontStyle.Regular)
    End Sub

#End Region

End Class
