''' <summary>
''' Seções regulares: uniform flow (frmcn_sr), critical flow (frmEscoamentoCritico), gradually varied
''' flow (frmGVariado) and the Manning table, opened from the main menu as the program does.
''' </summary>
Public Class SecoesRegularesTests

    ''' <summary>
    ''' Uniforme closes frmcn_sr before clicking the menu item. The form the item opens then carries
    ''' no section, mode or typed values from an earlier test. The function returns the same
    ''' Forms.frmcn_sr that the click showed.
    ''' </summary>
    Private Shared Function Uniforme() As frmcn_sr
        Forms.frmcn_sr.Close()
        Forms.frmPrincipal.UniformeToolStripMenuItem1.PerformClick()
        Return Forms.frmcn_sr
    End Function

    ''' <summary>
    ''' Variado does the same for frmGVariado. VariadoPassoEmDistancia calls it a second time so the
    ''' circular run starts from a fresh form, not the rectangular one.
    ''' </summary>
    Private Shared Function Variado() As frmGVariado
        Forms.frmGVariado.Close()
        Forms.frmPrincipal.GradualmenteToolStripMenuItem1.PerformClick()
        Return Forms.frmGVariado
    End Function

    ''' <summary>
    ''' Digitar pairs valores(i) with caixas(i) in order. When fewer values than boxes are given,
    ''' the remaining boxes keep their text; UniformeCampoVazioMostraAviso relies on this to leave
    ''' the fourth box empty.
    ''' </summary>
    Private Shared Sub Digitar(ByVal caixas() As TextBox, ParamArray valores() As String)
        For i = 0 To valores.Length - 1
            caixas(i).Text = valores(i)
        Next
    End Sub

    ''' <summary>
    ''' Linha gives a row's cells joined by "|". For example, row 16 of the trapezoidal report gives
    ''' "Vazão (m³/s)|5.3136".
    ''' </summary>
    Private Shared Function Linha(ByVal grade As DataGridView, ByVal r As Integer) As String
        Return String.Join("|", grade.Rows(r).Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))
    End Function

    ''' <summary>Answers Yes to the export question and returns the lines the visible Excel prints.</summary>
    Private Shared Function LinhasExportadas(ByVal botao As Button) As String()
        ' Trim strips only the ends of each line, such as a carriage return before the line feed.
        ' The inner tabs remain, so the assertions match a label, six tabs and then the value.
        Return Exportar(botao).Split({vbLf}, StringSplitOptions.None).Select(Function(l) l.Trim()).ToArray()
    End Function

    <Fact>
    Public Sub UniformeRetangularDaProfundidade()
        Dim f = Uniforme()
        f.optsr_retangular.Checked = True
        f.optsr_Profundidade.Checked = True
        Digitar({f.txtsr_variável1, f.txtsr_variável2, f.txtsr_variável3, f.txtsr_variável4}, "1", "0.02", "0.0004", "2")
        ' In depth mode the boxes hold Q = 1, n = 0.02, S = 0.0004 and b = 2, so Qn/√S = 1.
        Assert.Empty(Responder(Sub() f.cmdsr_calcular.PerformClick()))
        ' b⁵y⁵ = (Qn/√S)³(b + 2y)² gives 32y⁵ − 4y² − 8y − 4 = 0, so yn = 0.84244.
        Assert.Equal(0.8424, CDbl(f.lblsr_resultados66.Text), 4)
        ' Area = 2·0.84244 = 1.685, V = 1/1.685 = 0.594 and Fr = 0.594/√(9.81·0.842) ≈ 0.206.
        Assert.Equal({"1.685", "0.206", "0.594"}, {f.lblsr_resultados11.Text, f.lblsr_resultados55.Text, f.lblsr_resultados88.Text})
        ' Item takes column first, so this reads the label in column 0 of report row 12.
        Assert.Equal("Profundidade do fluxo (m)", CStr(f.GridRelatorioDados.Item(0, 12).Value))
    End Sub

    <Fact>
    Public Sub UniformeCircularComRelacaoYD()
        Dim f = Uniforme()
        f.optsr_circular.Checked = True
        f.optsr_Vazao.Checked = True
        f.chksr_relYD.CheckState = CheckState.Checked
        Assert.Equal("Relação máxima Y/D", f.lblsr_variável2.Text)
        Digitar({f.txtsr_variável1, f.txtsr_variável2, f.txtsr_variável3, f.txtsr_variável4}, "0.5", "1", "0.013", "0.001")
        Assert.Equal({"Aviso!: O canal funciona a seção plena!"}, Responder(Sub() f.cmdsr_calcular.PerformClick()))
        ' A refused calculation leaves Timer1 off.
        Assert.False(f.Timer1.Enabled)
        ' Y/D = 0.5 makes D = 1 and the pipe half full: A = π/8, Rh = 0.25, Q = A·Rh^⅔·√S/n.
        f.txtsr_variável2.Text = "0.5"
        Assert.Empty(Responder(Sub() f.cmdsr_calcular.PerformClick()))
        ' V = 0.3791/0.3927 = 0.965. The top width of a half-full pipe is D = 1, so Fr =
        ' 0.965/√(9.81·0.3927) ≈ 0.492.
        Assert.Equal({"0.393", "1", "0.492", "0.5", "0.3791", "0.965"},
                     {f.lblsr_resultados11.Text, f.lblsr_resultados44.Text, f.lblsr_resultados55.Text, f.lblsr_resultados77.Text, f.lblsr_resultados88.Text, f.lblsr_resultados99.Text})
    End Sub

    <Fact>
    Public Sub UniformeCampoVazioMostraAviso()
        Dim f = Uniforme()
        f.optsr_retangular.Checked = True
        f.optsr_Vazao.Checked = True
        Digitar({f.txtsr_variável1, f.txtsr_variável2, f.txtsr_variável3}, "1", "0.013", "0.001")
        ' Rectangular discharge mode needs four boxes. Only three are filled, so the width box
        ' stays empty and the incomplete-data warning appears.
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdsr_calcular.PerformClick()))
        Assert.False(f.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub UniformeQuantitativosTrapezoidais()
        Dim f = Uniforme()
        f.optsr_trapezoidal.Checked = True
        f.optsr_Vazao.Checked = True
        ' In discharge mode the boxes take y = 1, n = 0.013, S = 0.001, b = 2 and z = 1.
        Digitar({f.txtsr_variável1, f.txtsr_variável2, f.txtsr_variável3, f.txtsr_variável4, f.txtsr_variável5}, "1", "0.013", "0.001", "2", "1")
        Assert.Empty(Responder(Sub() f.cmdsr_calcular.PerformClick()))
        Bombear(2300)
        ' cmdOk is clicked only after Bombear(2300). In the critical test, the same wait after a
        ' keystroke leaves cmdOk disabled.
        f.cmdOk.PerformClick()
        f.cmdsr_Qp.PerformClick()
        Assert.Equal(2, f.SSTabcn_sr.SelectedIndex)
        ' cmdsr_Qp moves to tab 2, where the freeboard box is still empty, so the first try is
        ' refused.
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdsr_calcular2.PerformClick()))
        ' Freeboard 0.5 on y = 1: total depth 1.5, top width 2 + 2·1.5 = 5, lining 2 + 2·1.5·√2, cut (2 + 1.5)·1.5.
        f.txtsr_bordalivre.Text = "0.5"
        Assert.Empty(Responder(Sub() f.cmdsr_calcular2.PerformClick()))
        Assert.Equal({"1.5", "5", "6.243", "5.25"}, {f.lblsr_profF_resultados.Text, f.lblsr_ASup_resultados.Text, f.lblsr_ARev_resultados.Text, f.lblsr_Vcorte_resultados.Text})
        ' A = 3 and Rh = 3/(2 + 2√2) = 0.6213, so Q = 3·0.6213^⅔·√0.001/0.013 = 5.3136.
        Assert.Equal("Vazão (m³/s)|5.3136", Linha(f.GridRelatorioDados, 16))
        ' The label for row 24 starts with a space, and the assertion keeps it.
        Assert.Equal(" Volume de Corte (m³/m)|5.25", Linha(f.GridRelatorioDados, 24))
    End Sub

    <Fact>
    Public Sub UniformeExportaParaExcel()
        Dim f = Uniforme()
        f.optsr_retangular.Checked = True
        f.optsr_Vazao.Checked = True
        Digitar({f.txtsr_variável1, f.txtsr_variável2, f.txtsr_variável3, f.txtsr_variável4}, "1", "0.013", "0.001", "2")
        Assert.Empty(Responder(Sub() f.cmdsr_calcular.PerformClick()))
        Bombear(2300)
        f.cmdOk.PerformClick()
        f.cmdsr_Relatório1.PerformClick()
        Dim linhas = LinhasExportadas(f.cmdExcel)
        Assert.Contains("Regime Uniforme", linhas)
        Assert.Contains("Largura (m)" & StrDup(6, vbTab) & "2", linhas)
        ' A = 2, Rh = 0.5: Q = 2·0.5^⅔·√0.001/0.013 = 3.0648.
        Assert.Contains("Vazão (m³/s)" & StrDup(6, vbTab) & "3.0648", linhas)
        ' cmdsr_calcular2 is never run here, so the export carries no quantities section.
        Assert.DoesNotContain("Quantitativos de Projeto", linhas)
    End Sub

    <Fact>
    Public Sub CriticoTrapezoidalDaVazaoEExporta()
        Forms.frmEscoamentoCritico.Close()
        Forms.frmPrincipal.CríticoToolStripMenuItem1.PerformClick()
        Dim f = Forms.frmEscoamentoCritico
        f.optcr_trapezoidal.Checked = True
        f.optcr_profundidade.Checked = True
        Digitar({f.txtcr_variável1, f.txtcr_variável2, f.txtcr_variável3}, "2", "1.5", "1")
        Assert.Empty(Responder(Sub() f.cmdcr_calcular.PerformClick()))
        ' A³/T = Q²/g with A = (1.5 + y)y and T = 1.5 + 2y gives yc = 0.50287, Fr = 1.
        Assert.Equal({"1.007", "2.506", "1", "0.5029", "1.986", "0.704"},
                     {f.lblcr_resultados11.Text, f.lblcr_resultados33.Text, f.lblcr_resultados55.Text, f.lblcr_resultados66.Text, f.lblcr_resultados88.Text, f.lblcr_resultados99.Text})
        Assert.Equal("Profundidade do fluxo  (m)|0.5029", Linha(f.GridRelatorioDados, 11))
        ' A key in the discharge box while the bar fills: the results shown are still those of Q = 2.
        Teclar(f.txtcr_variável1, "0"c)
        Bombear(2500)
        Assert.False(f.cmdOk.Enabled)
        ' While cmdOk is still disabled, choosing tab 1 is refused and the tab selection raises
        ' the warning.
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.SSTabcr.SelectedIndex = 1))
        ' Calculating again with the same boxes succeeds, and the exported report repeats yc =
        ' 0.5029 after six tabs.
        Assert.Empty(Responder(Sub() f.cmdcr_calcular.PerformClick()))
        Bombear(2300)
        f.cmdOk.PerformClick()
        f.cmdcr_relatório.PerformClick()
        Assert.Contains("Profundidade do fluxo  (m)" & StrDup(6, vbTab) & "0.5029", LinhasExportadas(f.cmdExcel))
    End Sub

    <Fact>
    Public Sub CriticoCircularDaProfundidadeESecaoPlena()
        Forms.frmEscoamentoCritico.Close()
        Forms.frmPrincipal.CríticoToolStripMenuItem1.PerformClick()
        Dim f = Forms.frmEscoamentoCritico
        f.optcr_circular.Checked = True
        f.optcr_vazão.Checked = True
        ' y/D = 0.25 gives θ = 120°, A = (2π/3 − sin 120°)/8 = 0.1535, T = sin 60°, Q = √(gA³/T).
        Digitar({f.txtcr_variável1, f.txtcr_variável2}, "0.25", "1")
        Assert.Empty(Responder(Sub() f.cmdcr_calcular.PerformClick()))
        ' The label holds Q = 0.2025, so V = 0.2025/0.1535 = 1.319 and E = 0.25 + 1.319²/19.62 =
        ' 0.339.
        Assert.Equal({"0.154", "0.25", "0.2025", "1.319", "0.339"},
                     {f.lblcr_resultados11.Text, f.lblcr_resultados55.Text, f.lblcr_resultados66.Text, f.lblcr_resultados77.Text, f.lblcr_resultados88.Text})
        ' A depth equal to D = 1 fills the pipe, which the critical form refuses.
        f.txtcr_variável1.Text = "1"
        Assert.Equal({"Aviso!: O canal funciona a seção plena!"}, Responder(Sub() f.cmdcr_calcular.PerformClick()))
    End Sub

    <Fact>
    Public Sub VariadoPerfilM1()
        Dim f = Variado()
        f.optgv_retangular.Checked = True
        Digitar({f.txtgv_variável1, f.txtgv_variável2, f.txtgv_variável3, f.txtgv_variável4, f.txtgv_variável5, f.txtgv_intervalo}, "1", "0.013", "0.001", "1", "1.2", "0.1")
        Assert.Empty(Responder(Sub() f.cmdgv_calcular.PerformClick()))
        ' yn = 0.88067 > yc = (1/9.81)^⅓ = 0.46714 and Yi = 1.2 > yn: M1, stepped 1.2, 1.1, 1.0, 0.9, yn by
        ' ΔL = ΔE/(S − Sf); listed from yn, the distances add up to 1592.5 m.
        Assert.Equal("M1", f.lblgv_tipocurva.Text)
        ' At yn the values are V = 1/0.88067 = 1.135 and Fr = 1.135/√(9.81·0.88067) = 0.386.
        Assert.Equal({"0|0.88067|1.135|0.386", "619.772|0.9|1.111|0.374"}, {Linha(f.GridPontosGV, 0), Linha(f.GridPontosGV, 1)})
        ' Column 0 of row 4 is the distance at Yi = 1.2. The grid agrees with the exported
        ' 1592.496 to one decimal.
        Assert.Equal(1592.5, CDbl(f.GridPontosGV.Item(0, 4).Value), 1)
        Assert.Equal(3, f.grafico.Series.Count)
        ' After a successful run the chart holds three series, for the profile, yn and yc. At
        ' point 4 they read 1.2, 0.88067 and 0.46714.
        Assert.Equal({1.2, 0.88067, 0.46714}, f.grafico.Series.Select(Function(s) Math.Round(s.Points(4).YValues(0), 5)))
        Assert.Equal("Intervalo de Cálculo - ∆Y (m)|0.1", Linha(f.GridRelatorioDados, 6))
        ' The report lists one row per depth: 1.2, 1.1, 1.0, 0.9 and yn.
        Assert.Equal(5, f.GridRelatorioPontos.Rows.Count)
        f.SSTabgv.SelectedIndex = 3
        Dim linhas = LinhasExportadas(f.cmdExcel)
        Assert.Contains("Regime Gradualmente Variado", linhas)
        ' The exported row for Yi: V = 1/1.2 = 0.833 and Fr = 0.833/√(9.81·1.2) = 0.243, with
        ' columns separated by two tabs.
        Assert.Contains("1592.496" & vbTab & vbTab & "1.2" & vbTab & vbTab & "0.833" & vbTab & vbTab & "0.243", linhas)
        f.Close()
    End Sub

    <Fact>
    Public Sub VariadoPassoEmDistancia()
        Dim f = Variado()
        f.optgv_retangular.Checked = True
        f.optgv_deltaX.Checked = True
        Digitar({f.txtgv_variável1, f.txtgv_variável2, f.txtgv_variável3, f.txtgv_variável4, f.txtgv_variável5, f.txtgv_intervalo}, "1", "0.013", "0", "1", "1.2", "100")
        Assert.Empty(Responder(Sub() f.cmdgv_calcular.PerformClick()))
        ' Horizontal bed: from yc = 0.46714 each 100 m step solves E2 = E1 + Sf·ΔX (Sf from the mean A
        ' and Rh), giving 0.84574 … 1.16335; the last step to Yi = 1.2 is 70.426 m. Listed from Yi.
        Assert.Equal({"0|1.2|0.833|0.243", "70.426|1.16335|0.86|0.254", "470.426|0.84574|1.182|0.41", "570.426|0.46714|2.141|1"},
                     {Linha(f.GridPontosGV, 0), Linha(f.GridPontosGV, 1), Linha(f.GridPontosGV, 5), Linha(f.GridPontosGV, 6)})
        f = Variado()
        f.optgv_circular.Checked = True
        f.optgv_deltaX.Checked = True
        Digitar({f.txtgv_variável1, f.txtgv_variável2, f.txtgv_variável3, f.txtgv_variável4, f.txtgv_variável5, f.txtgv_intervalo}, "0.5", "0.013", "0.001", "1", "0.8", "50")
        Assert.Empty(Responder(Sub() f.cmdgv_calcular.PerformClick()))
        ' D = 1, M1 from Yi = 0.8: 50 m upstream y = 0.77157, A = 0.6503, T = D·sin(θ/2) = 0.8396, Fr = 0.279.
        Assert.Equal(28, f.GridPontosGV.Rows.Count)
        Assert.Equal({"1300|0.77157|0.769|0.279", "1350|0.8|0.742|0.258"}, {Linha(f.GridPontosGV, 26), Linha(f.GridPontosGV, 27)})
        f.Close()
    End Sub

    <Fact>
    Public Sub VariadoComErroNaoDesenhaNemRelata()
        Dim f = Variado()
        f.optgv_retangular.Checked = True
        Digitar({f.txtgv_variável1, f.txtgv_variável2, f.txtgv_variável3, f.txtgv_variável4, f.txtgv_variável5, f.txtgv_intervalo}, "1", "0.013", "0.001", "0", "1.2", "0.1")
        ' A width of zero is refused. Once the width is 1, a zero interval draws the same warning.
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdgv_calcular.PerformClick()))
        f.txtgv_variável4.Text = "1"
        f.txtgv_intervalo.Text = "0"
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdgv_calcular.PerformClick()))
        ' After a refused run the report grid stays empty and the chart keeps one series, against
        ' three after a success.
        Assert.Equal(0, f.GridRelatorioDados.Rows.Count)
        Assert.Equal(1, f.grafico.Series.Count)
        Assert.False(f.Timer1.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub TabelaDeManningInsereNoFormularioQueAChamou()
        Dim u = Uniforme()
        u.optsr_retangular.Checked = True
        u.optsr_declividade.Checked = True
        u.cmdsr_TabManning.PerformClick()
        Dim t = Forms.frmSecoesRegularesTabM
        t.optsr_TM_artificial.Checked = True
        t.cbosr_TM_1.SelectedIndex = 1
        t.optsr_TM_2.Checked = True
        t.cmdsr_TM_Inserir.PerformClick()
        ' In slope mode the n chosen from the table goes into txtsr_variável3, and txtsr_variável2
        ' stays empty.
        Assert.Equal({"", "0.015"}, {u.txtsr_variável2.Text, u.txtsr_variável3.Text})
        Assert.False(t.Visible)
        Dim g = Variado()
        g.optgv_trapezoidal.Checked = True
        g.cmdgv_TabManning.PerformClick()
        ' t is read again after cmdgv_TabManning, because inserting hid the table. The checks then
        ' act on the table that the second button opened.
        t = Forms.frmSecoesRegularesTabM
        t.optsr_TM_natural.Checked = True
        t.cbosr_TM_1.SelectedIndex = 0
        t.optsr_TM_3.Checked = True
        t.cmdsr_TM_Inserir.PerformClick()
        ' In frmGVariado the n from the natural table goes into txtgv_variável2, the same box
        ' where VariadoPerfilM1 types n.
        Assert.Equal("0.045", g.txtgv_variável2.Text)
        g.Close()
    End Sub

End Class
