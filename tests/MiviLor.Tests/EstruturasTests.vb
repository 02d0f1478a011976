Imports Xunit

''' <summary>
''' Each section drives one form: enter data, calculate, wait for Ok, check the answer labels, then
''' the figure, the report grid and the tab-separated export.
''' </summary>
Public Class EstruturasTests

    ''' <summary>Pumps messages until the progress bar has enabled Ok (at most 5 s).</summary>
    Private Shared Sub EsperarOk(ByVal ok As Button)
        ' Polling every 50 ms up to a five-second deadline keeps a stuck bar from hanging the run;
        ' the assertion after the loop then fails the test.
        Dim fim = DateTime.Now.AddSeconds(5)
        While Not ok.Enabled AndAlso DateTime.Now < fim
            Bombear(50)
        End While
        Assert.True(ok.Enabled)
    End Sub

    ' ---------------------------------------------------------------- Bacias de dissipação

    <Fact>
    Public Sub BaciaTipoIDoMenuAoExcel()
        Forms.frmPrincipal.BaciasDeDissipaçãoToolStripMenuItem.PerformClick()
        Dim f = Forms.frmBaciasDissipacao
        ' v1 = 2/(1·0.5) = 4, Fr = 4/√(9.81·0.5) = 1.81 → Tipo I: D2 = D1/2·(√(1 + 8Fr²) − 1) = 1.051,
        ' L = 4·D2 = 4.21, ΔH = 0.551³/(4·0.5·1.051) = 0.08, v3 = 2/1.051 = 1.9, borda livre
        ' 0.1·(4 + 1.051) = 0.51, parede 1.56.
        f.txtVazao_Bacias.Text = "2" : f.txtLargura_bacias.Text = "1" : f.txtY1_bacias.Text = "0.5"
        ' An empty message list means the inputs passed every check.
        Assert.Empty(Responder(Sub() f.cmdCalcular_bacias.PerformClick()))
        EsperarOk(f.cmdOk)
        f.cmdOk.PerformClick()
        ' Ok switches to the results tab at index 1.
        Assert.Equal(1, f.SSTabBacias.SelectedIndex)
        ' Labels round to two decimals: D2 = 1.051 shows as 1.05, and the wall height is D2 plus
        ' freeboard, 1.051 + 0.51 = 1.56.
        Assert.Equal({"USBR Tipo I", "1.81", "4", "1.05", "4.21", "0.51", "1.56", "0.08", "1.9"},
                     {f.lblResp_Tipo_bacias.Text, f.lblResp_Froude_bacias.Text, f.lblVelocidadeEntradaResp.Text, f.lblResp_Y2_bacias.Text,
                      f.lblResp_lL_bacias.Text, f.lblBordaLivreResp.Text, f.lblAlturaParedeResp.Text, f.lblResp_Energia_bacias.Text, f.lblRespVelocidade_saida_bacias.Text})
        Assert.StartsWith("Referência: USBR - United States", Responder(Sub() f.cmdBLHelp.PerformClick()).Single())
        f.cmdVisualizar_bacias.PerformClick()
        Assert.True(f.imgTipoI.Visible)
        Assert.Equal("4.21", f.lblRespw3_bacias.Text)
        f.cmdRelatorio2_bacias.PerformClick()
        ' Grid row 6 holds the basin type, and the export joins each label and value with six
        ' tabs.
        Assert.Equal("USBR Tipo I", f.GridRelatorioDados(1, 6).Value)
        Assert.Contains("Energia dissipada (m)" & StrDup(6, vbTab) & "0.08", Exportar(f.cmdExcel))
        f.Close()
    End Sub

    <Theory>
    <InlineData("30", "1", "0.1", "USBR Tipo II", "42.79", "183.98")>
    <InlineData("3", "1", "0.2", "USBR Tipo III", "2.93", "7.91")>
    <InlineData("10", "5", "0.4", "USBR Tipo IV", "1.24", "5.95")>
    Public Sub BaciaTipoPeloFroudeEVelocidade(ByVal q As String, ByVal b As String, ByVal d1 As String, ByVal tipo As String, ByVal d2 As String, ByVal l As String)
        ' II: Fr 302.89 ≥ 4.5 and v1 = 300 ≥ 20, L = 4.3·D2; III: Fr 10.71, v1 = 15 < 20, L = 2.7·D2;
        ' IV: Fr 2.52, L = D2·(2.0543·ln Fr + 2.8865); D2 = D1/2·(√(1 + 8Fr²) − 1).
        Dim f As New frmBaciasDissipacao
        ' A new form instance keeps the three cases of the theory apart from each other and from
        ' the shared instance.
        f.Show()
        f.txtVazao_Bacias.Text = q : f.txtLargura_bacias.Text = b : f.txtY1_bacias.Text = d1
        Assert.Empty(Responder(Sub() f.cmdCalcular_bacias.PerformClick()))
        ' The results are read right after the click, without waiting for Ok, since the labels are
        ' already filled by then.
        Assert.Equal({tipo, d2, l}, {f.lblResp_Tipo_bacias.Text, f.lblResp_Y2_bacias.Text, f.lblResp_lL_bacias.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub BaciaRecusaEntradaVaziaNulaEFroudeBaixo()
        Dim f As New frmBaciasDissipacao
        f.Show()
        ' The discharge is left empty for the incomplete-data case; zero and a comma are then both
        ' rejected as incompatible.
        f.txtLargura_bacias.Text = "1" : f.txtY1_bacias.Text = "1"
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdCalcular_bacias.PerformClick()))
        For Each vazao In {"0", ","}
            f.txtVazao_Bacias.Text = vazao
            Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdCalcular_bacias.PerformClick()))
        Next
        ' Fr = 1/√9.81 = 0.32 < 1.2
        f.txtVazao_Bacias.Text = "1"
        ' v1 = 1 and Fr = 0.32, which is below the range the form accepts, so it warns and resets
        ' the type label to a space.
        Assert.Equal({"Aviso!: Os resultados obtidos estão fora do intervalo estabelecido para o cálculo. Tente outros dados."}, Responder(Sub() f.cmdCalcular_bacias.PerformClick()))
        Assert.Equal(" ", f.lblResp_Tipo_bacias.Text)
        ' Even after 300 ms Ok stays disabled, so a rejected calculation does not free the results
        ' tab.
        Bombear(300)
        Assert.False(f.cmdOk.Enabled)
        f.Close()
    End Sub

    ' ---------------------------------------------------------------- Quedas singulares

    <Fact>
    Public Sub QuedaPelasEstruturasHidraulicasAoExcel()
        Dim e = Forms.frmEstruturasHidraulicas
        e.Show()
        ' The stepped-flow option with the singular-drop choice makes Ok open the drops form.
        e.optEscoamentoDegraus.Checked = True
        e.optQS.Checked = True
        e.cmdOk.PerformClick()
        Dim f = Forms.frmQuedas
        Assert.True(f.Visible)
        ' q = 2, D = 2²/(9.81·2³) = 0.051; D^0.27 = 0.4477, D^0.22 = 0.5195, D^0.425 = 0.2822:
        ' Ld = 4.30·0.4477·2 = 3.85, Yp = 1.04, y1 = 0.54·0.2822·2 = 0.30, y2 = 1.66·0.4477·2 = 1.49,
        ' Lr = 6.9·(1.486 − 0.305) = 8.15, Yc = (4/9.81)^(1/3) = 0.74, 0.7·Yc = 0.52.
        f.txtVazao_degrau.Text = "2" : f.txtLargura_degrau.Text = "1" : f.txtAltura_degrau.Text = "2" : f.txtProf_Montante_degrau.Text = "1"
        ' The results are checked only after Ok, once the bar has enabled it.
        Assert.Empty(Responder(Sub() f.cmdCalcular_degrau.PerformClick()))
        EsperarOk(f.cmdOk)
        f.cmdOk.PerformClick()
        ' The posterior-depth label shows y1 = 0.30, and the conjugate-depth label shows y2 =
        ' 1.49.
        Assert.Equal({"0.051", "3.85", "1.04", "0.3", "1.49", "0.74", "8.15"},
                     {f.lblNumero_de_quedas_resp.Text, f.lblComprimento_de_queda_resp.Text, f.lblProfundidade_anterior_resp.Text, f.lblProfundidade_posterior_resp.Text,
                      f.lblProfundidade_conjugada_resp.Text, f.lblProfundidade_critica_degrau_resp.Text, f.lblComp_do_ressalto_degraus_resp.Text})
        f.cmdVisualizar_degrau.PerformClick()
        ' Ym = 1 > Yc: the figure with the critical depth.
        Assert.True(f.img2_degrau.Visible)
        Assert.False(f.img1_degrau.Visible)
        Assert.Equal({"0.52", "0.74"}, {f.lblProf_Yo_degrau.Text, f.lblAltura_critica_degrau.Text})
        f.cmdRelatorio2_degrau.PerformClick()
        ' Grid row 13 holds the jump length 8.15, and the export joins the drop number to its
        ' value with six tabs.
        Assert.Equal("8.15", f.GridRelatorioDados(1, 13).Value)
        Assert.Contains("Número de Queda" & StrDup(6, vbTab) & "0.051", Exportar(f.Button1))
        f.Close()
        e.Close()
    End Sub

    <Fact>
    Public Sub QuedaRecusaLarguraNulaEAvisaDegrauSubmerso()
        Dim f As New frmQuedas
        f.Show()
        ' The width is left empty for the incomplete-data case, and a width of zero is then
        ' rejected with the number label reset to a space.
        f.txtVazao_degrau.Text = "2" : f.txtAltura_degrau.Text = "2" : f.txtProf_Montante_degrau.Text = "1"
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdCalcular_degrau.PerformClick()))
        f.txtLargura_degrau.Text = "0"
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdCalcular_degrau.PerformClick()))
        Assert.Equal(" ", f.lblNumero_de_quedas_resp.Text)
        ' D = 0.1²/(9.81·5³) = 8.2e-6: Yp = D^0.22·5 = 0.38 > y2 = 1.66·D^0.27·5 = 0.35.
        f.txtVazao_degrau.Text = "0.1" : f.txtLargura_degrau.Text = "1" : f.txtAltura_degrau.Text = "5"
        ' The submerged warning still leaves the two depths that triggered it on their labels,
        ' 0.38 and 0.35, while Ok stays disabled.
        Assert.Equal({"Aviso!: O degrau está submerso!"}, Responder(Sub() f.cmdCalcular_degrau.PerformClick()))
        Assert.Equal({"0.38", "0.35"}, {f.lblProfundidade_anterior_resp.Text, f.lblProfundidade_conjugada_resp.Text})
        Bombear(300)
        Assert.False(f.cmdOk.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub QuedaEditadaComABarraEnchendoNaoLiberaResultadosVelhos()
        Dim f As New frmQuedas
        f.Show()
        f.txtVazao_degrau.Text = "2" : f.txtLargura_degrau.Text = "1" : f.txtAltura_degrau.Text = "2" : f.txtProf_Montante_degrau.Text = "1"
        Assert.Empty(Responder(Sub() f.cmdCalcular_degrau.PerformClick()))
        ' A key in the discharge box while the bar fills: the results shown are still those of Q = 2.
        Teclar(f.txtVazao_degrau, "0"c)
        ' Pumping past the time the bar needs still leaves Ok disabled, because the key typed
        ' while it filled means the results shown no longer match the inputs.
        Bombear(2500)
        Assert.False(f.cmdOk.Enabled)
        ' The results tab is refused until Calcular runs again, and after that run Ok is enabled
        ' once more.
        Assert.Equal({"Aviso!: Clique em Calcular para efetivar os cálculos."}, Responder(Sub() f.SSTabDegrau.SelectedIndex = 1))
        Assert.Empty(Responder(Sub() f.cmdCalcular_degrau.PerformClick()))
        EsperarOk(f.cmdOk)
        f.Close()
    End Sub

    ' ---------------------------------------------------------------- Skimming flow

    <Fact>
    Public Sub SkimmingUniformeDoMenuAoExcel()
        Forms.frmPrincipal.RegimeSkimmingFlowToolStripMenuItem.PerformClick()
        Dim f = Forms.frmSkimmingFlow
        ' θ = atan(0.5/1) = 26.565°, Yc = (2²/9.81)^(1/3) = 0.742, S/Yc = 0.674 < (S/Yc)s = 1.039;
        ' H/Yc = 27.0 ≥ 18.77 → aproximadamente uniforme, Tipo A. f = 0.174,
        ' y = Yc·(f/(8 sin θ))^(1/3) = 0.271, C = 0.390, Y0.9 = y/(1 − C) = 0.444, parede 1.4·0.444 = 0.621,
        ' V = 2/0.271 = 7.384, E = y cos θ + Yc³/(2y²) = 3.022.
        ' Início da aeração: k = 0.5·cos θ = 0.447, F* = 2/√(9.81·k³·sin θ), LA = 9.328, Ya = 0.370,
        ' Va = 2/0.370 = 5.399 < Vcra = 16.29 + 9.91/(1 + e^1.739) = 17.771.
        f.txtVazao_Escadas.Text = "2" : f.txtAltura_Escadas.Text = "20" : f.txtComprimento_Escada.Text = "1"
        f.txtLargura_Escadas.Text = "1" : f.txtAltura_degr_Escadas.Text = "0.5"
        Assert.Empty(Responder(Sub() f.cmdCalcular_Escadas.PerformClick()))
        EsperarOk(f.cmdOk)
        f.cmdOk.PerformClick()
        ' The classification text contains two spaces before the dash.
        Assert.Equal("Escoamento aproximadamente uniforme  - Tipo A", f.lblClassificacao_Escadas.Text)
        Assert.Equal({"26.565", "2", "0.742", "0.39", "0.174", "0.444", "0.621", "7.384", "3.022", "0.271"},
                     {f.lblResp_Angulo_Escadas.Text, f.lblResp_q_Escadas.Text, f.lblResp_Yc_Escadas.Text, f.lblResp_Concent_Escadas.Text, f.lblResp_Atrito_Escadas.Text,
                      f.lblResp_Y09_Escadas.Text, f.lblResp_Alt_parede_Escadas.Text, f.lblResp_Veloc_Escadas.Text, f.lblResp_Energia_Escadas.Text, f.lblProfFinalEscResp.Text})
        f.cmdVisualizar_Escadas.PerformClick()
        Assert.True(f.imgTipoA55.Visible)
        ' The aeration-start button fills k, LA and Ya from the results already computed.
        f.cmdInicioEscoamento.PerformClick()
        Assert.Equal({"0.447", "9.328", "0.37"}, {f.lblkResp.Text, f.lblLaResp.Text, f.lblYaResp.Text})
        ' The cavitation-risk button also opens a message form, which is closed before the labels
        ' are read.
        f.cmdRiscoCavitacao.PerformClick()
        Assert.True(Forms.frmMessagemSkimming.Visible)
        Forms.frmMessagemSkimming.Close()
        Assert.Equal({"5.399", "17.771", "Va < Vcra: Sem risco de cavitação"}, {f.lblVelocidadeInicioAeracaoResp.Text, f.lblVelocidadeCriticaAeracaoResp.Text, f.lblcondicaoProjeto.Text})
        ' Marker: y = 180·(Va − 40)/−40 + 130 = 285.7.
        Assert.Equal(New Drawing.Point(360, 286), f.marcacaoPonto.Location)
        Assert.StartsWith("Informação!: MOURA, L.C 2006.", Responder(Sub() f.cmdInfo.PerformClick()).Single())
        ' Button1 moves to the report tab at index 5, where grid row 20 holds the residual energy
        ' 3.022.
        f.Button1.PerformClick()
        Assert.Equal(5, f.SSTabEscadas.SelectedIndex)
        Assert.Equal("3.022", f.GridRelatorioDados(1, 20).Value)
        Assert.Contains("Energia Residual (m)" & StrDup(6, vbTab) & "3.022", Exportar(f.cmdExcel))
        f.Close()
    End Sub

    <Fact>
    Public Sub SkimmingNaoUniformeResolveACubica()
        ' H = 5: H/Yc = 6.74 < 18.77 → não uniforme, Tipo A (L4 = 2.258 ≥ S/Yc). E = 2.505 and
        ' 19.62·cos θ·Y³ − 19.62·E·Y² + 2² = 0 has roots −0.272, 0.302 and 2.771; the closest to
        ' y = 0.271 is 0.302: Y0.9 = 0.302/(1 − 0.390) = 0.495, V = 2/0.302 = 6.622.
        Dim f As New frmSkimmingFlow
        ' A new form instance separates this non-uniform case from the shared instance used by the
        ' uniform test.
        f.Show()
        f.txtVazao_Escadas.Text = "2" : f.txtAltura_Escadas.Text = "5" : f.txtComprimento_Escada.Text = "1"
        f.txtLargura_Escadas.Text = "1" : f.txtAltura_degr_Escadas.Text = "0.5"
        Assert.Empty(Responder(Sub() f.cmdCalcular_Escadas.PerformClick()))
        Assert.Equal("Escoamento não uniforme  - Tipo A", f.lblClassificacao_Escadas.Text)
        ' All four values come from the chosen root 0.302 rather than the uniform depth 0.271.
        Assert.Equal({"2.505", "0.302", "0.495", "6.622"}, {f.lblResp_Energia_Escadas.Text, f.lblProfFinalEscResp.Text, f.lblResp_Y09_Escadas.Text, f.lblResp_Veloc_Escadas.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub SkimmingRecusaEntradasForaDosLimites()
        Dim f As New frmSkimmingFlow
        f.Show()
        ' The discharge is left empty for the incomplete-data case; zero and a comma are both
        ' rejected as incompatible.
        f.txtAltura_Escadas.Text = "5" : f.txtComprimento_Escada.Text = "1" : f.txtLargura_Escadas.Text = "1" : f.txtAltura_degr_Escadas.Text = "0.5"
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdCalcular_Escadas.PerformClick()))
        For Each vazao In {"0", ","}
            f.txtVazao_Escadas.Text = vazao
            Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdCalcular_Escadas.PerformClick()))
        Next
        ' θ = atan(0.05) = 2.86°
        f.txtVazao_Escadas.Text = "2" : f.txtAltura_degr_Escadas.Text = "0.05"
        ' A step height of 0.05 over a length of 1 gives an angle below the 5.7° lower bound.
        Assert.Equal({"Aviso!: O cálculo é válido para a faixa de inclinações com ângulos entre 5,7° e 55º."}, Responder(Sub() f.cmdCalcular_Escadas.PerformClick()))
        ' S/Yc = 1/0.742 = 1.35 ≥ (S/Yc)s = 7/6·1^(1/6) = 1.17
        f.txtAltura_degr_Escadas.Text = "1"
        ' With the angle now accepted, the S/Yc bound is the next check to fail.
        Assert.Equal({"Aviso!: Os cálculos são válidos para o intervalo 0.1 <= (S/Yc) < (S/Yc)s"}, Responder(Sub() f.cmdCalcular_Escadas.PerformClick()))
        ' After any of these rejections Ok stays disabled.
        Bombear(300)
        Assert.False(f.cmdOk.Enabled)
        f.Close()
    End Sub

    ''' <summary>
    ''' FindCloserRoot is called directly with a root array and a target; the result is read as -1
    ''' through CDbl.
    ''' </summary>
    <Fact>
    Public Sub RaizMaisProximaSemRaizValidaDevolveMenosUm()
        ' A root that is NaN is never chosen, so no index is found.
        Assert.Equal(-1.0, CDbl(Escadas.FindCloserRoot({0, Double.NaN, -1, -1}, 0.3)))
    End Sub

    <Fact>
    Public Sub RegimeEscoamentoAbreSkimmingComAsEntradas()
        Dim r = Forms.frmRegimeEscoamento
        r.Show()
        r.txtVazao.Text = "2" : r.txtLarguraCanal.Text = "1" : r.txtAlturaDegrau.Text = "0.5" : r.txtComprimentoDegrau.Text = "1"
        ' As cmdMostrar leaves it for a discharge in the skimming range.
        r.cmdClassificacao.Text = "Abrir Módulo Skimming Flow"
        ' The caption and Enabled are set by hand, so the click follows the path that opens the
        ' skimming form, which receives discharge, width, step height and step length while the
        ' total height stays empty.
        r.cmdClassificacao.Enabled = True
        r.cmdClassificacao.PerformClick()
        Dim f = Forms.frmSkimmingFlow
        Assert.True(f.Visible)
        Assert.Equal({"2", "1", "0.5", "1", ""}, {f.txtVazao_Escadas.Text, f.txtLargura_Escadas.Text, f.txtAltura_degr_Escadas.Text, f.txtComprimento_Escada.Text, f.txtAltura_Escadas.Text})
        f.Close()
        r.Close()
    End Sub

End Class
