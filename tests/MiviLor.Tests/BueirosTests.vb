''' <summary>
''' Bueiros (culverts) through frmBueiros as the program opens it. Expected values worked out by hand
''' from the formulas of Bueiros.vb and Esc_Livres.vb (n = 0.015, L = 20 m throughout).
''' </summary>
Public Class BueirosTests
    Implements IDisposable

    ''' <summary>
    ''' Opens the form through the main menu and then returns the default instance, so the tests
    ''' rely on the menu showing that same instance.
    ''' </summary>
    Private Function Abrir() As frmBueiros
        Forms.frmPrincipal.BueirosToolStripMenuItem.PerformClick()
        Return Forms.frmBueiros
    End Function

    ''' <summary>
    ''' The shape is checked before the boxes are filled, because switching shape moves box contents
    ''' (see the new-alternative test). Values go into txtbueiro1 onward in order; boxes beyond the
    ''' values given keep their text, and more than eight values would overrun the array.
    ''' </summary>
    Private Sub Escolher(ByVal f As frmBueiros, ByVal forma As RadioButton, ByVal carga As RadioButton, ParamArray dados() As String)
        forma.Checked = True
        f.optConcreto.Checked = True
        carga.Checked = True
        Dim caixas = {f.txtbueiro1, f.txtbueiro2, f.txtbueiro3, f.txtbueiro4, f.txtbueiro5, f.txtbueiro6, f.txtbueiro7, f.txtbueiro8}
        For i = 0 To dados.Length - 1
            caixas(i).Text = dados(i)
        Next
    End Sub

    Private Function Calcular(ByVal f As frmBueiros) As List(Of String)
        ' The tests compare this list with the expected warning texts, so an empty list means the
        ' calculation raised no message.
        Return Responder(Sub() f.cmdCalcular_bueiro.PerformClick())
    End Function

    ''' <summary>
    ''' The seven result labels in display order; tests that leave the last ones blank compare only
    ''' a prefix with Take.
    ''' </summary>
    Private Function Respostas(ByVal f As frmBueiros) As String()
        Return {f.lblResposta1_bueiro.Text, f.lblResposta2_bueiro.Text, f.lblResposta3_bueiro.Text, f.lblResposta4_bueiro.Text,
                f.lblResposta5_bueiro.Text, f.lblResposta6_bueiro.Text, f.lblResposta7_bueiro.Text}
    End Function

    ''' <summary>Waits for the progress bar, then OK opens the Resultados tab.</summary>
    Private Sub Confirmar(ByVal f As frmBueiros)
        Bombear(2500)
        f.cmdOk.PerformClick()
        Assert.Equal(1, f.SSTabBueiros.SelectedIndex)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the forms first, because closing one changes Application.OpenForms while
        ' it is being enumerated.
        For Each f In Application.OpenForms.OfType(Of frmBueiros)().ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub TubularComCargaAJusanteFuncionaComoConduto()
        Dim f = Abrir()
        ' Tubular with tailwater: flow 1, n 0.015, slope 0.01, length 20, diameter 1, fill 3,
        ' tailwater 1.
        Escolher(f, f.optTubular_Simples, f.optSim, "1", "0.015", "0.01", "20", "1", "3", "1")
        ' Table row 1 fills the entrance coefficient with 0.5, the value the head-loss formula
        ' below uses.
        f.cbocs_TabCoefCe.SelectedIndex = 1
        f.txtCoef_saida.Text = "1"
        Assert.Empty(Calcular(f))
        ' V = 1/(π/4) = 1.2732; hf = (0.5 + 1 + 19.62·n²·L/0.25^(4/3))·V²/19.62 = 0.1703; 1 + hf < 3.
        Assert.Equal({"BSTC Ø 1", "Conduto Forçado", "0.1703", "1.1703", "1.2732", "", ""}, Respostas(f))
    End Sub

    <Fact>
    Public Sub CelularComCargaAJusanteFuncionaComoConduto()
        Dim f = Abrir()
        ' Box culverts take two more boxes: width 2 and height 1.5 come before fill 3 and
        ' tailwater 1.
        Escolher(f, f.optCelular_simples, f.optSim, "2", "0.015", "0.01", "20", "2", "1.5", "3", "1")
        f.txtCoef_entrada.Text = "0.2"
        f.txtCoef_saida.Text = "1"
        Assert.Empty(Calcular(f))
        ' A = 3, R = 3/7, V = 0.6667; hf = (0.2 + 1 + 19.62·n²·L/R^(4/3))·V²/19.62 = 0.0334.
        Assert.Equal({"BSCC 2 x 1.5", "Conduto Forçado", "0.0334", "1.0334", "0.6667", "", ""}, Respostas(f))
        ' The figure gives the box height, not the diameter that boxes never set.
        Assert.Equal({"H", "1.5", "1.0334", "1"}, {f.lblD1_H1_bueiro.Text, f.lblD_H_bueiro.Text, f.lblHm2_bueiros.Text, f.lblHj_bueiro.Text})
    End Sub

    <Fact>
    Public Sub TubularSemCargaAJusanteFuncionaComoCanal()
        Dim f = Abrir()
        ' Without tailwater only six values are needed.
        Escolher(f, f.optTubular_Simples, f.optNao, "1", "0.015", "0.005", "20", "1", "3")
        Assert.Empty(Calcular(f))
        ' Sc = 32.82·n²/D^(1/3) = 0.0074 > 0.005: Qa = 0.305/n·D^(8/3)·S^0.5 = 1.4378 ≥ 1.
        ' yc: A³/T = Q²/g; yn: A·R^(2/3) = Q·n/S^0.5 = 0.2121, V = Q/A.
        Assert.Equal({"BSTC Ø 1", "Canal Subcrítico", "0.0074", "0.573", "1.4378", "0.6051", "2.0119"}, Respostas(f))
    End Sub

    <Fact>
    Public Sub TubularAcimaDaVazaoAdmissivelFuncionaComoOrificioEAvisa()
        Dim f = Abrir()
        ' Same pipe and slope as the channel case, but flow 1.6 is above its capacity of 1.4378.
        Escolher(f, f.optTubular_Simples, f.optNao, "1.6", "0.015", "0.005", "20", "1", "3")
        ' Above the full-pipe capacity the depth reaches 80% of D; the head (1.6/2.192)² = 0.5328 is
        ' at most 0.6·D, the transition between channel and orifice.
        Assert.Equal({"Aviso!: A profundidade operacional é superior à altura do bueiro.",
                      "Aviso!: Bueiro funcionando na transição de escoamento como canal e orifício."}, Calcular(f))
        ' The level 1.0328 is the head 0.5328 plus D/2 = 0.5; the critical depth and capacity show
        ' "-" for an orifice.
        Assert.Equal({"BSTC Ø 1", "Orifício", "0.5328", "1.0328", "-", "-", ""}, Respostas(f))
    End Sub

    <Fact>
    Public Sub CelularSemCargaAJusanteFuncionaComoCanal()
        ' Reaches the form through Estruturas Hidráulicas instead of the menu, so this entry path
        ' is exercised too.
        Dim eh = Forms.frmEstruturasHidraulicas
        eh.Show()
        eh.optBueiros.Checked = True
        eh.cmdOk.PerformClick()
        eh.Close()
        Dim f = Forms.frmBueiros
        Escolher(f, f.optCelular_simples, f.optNao, "1", "0.015", "0.01", "20", "2", "1.5", "3")
        Assert.Empty(Calcular(f))
        ' Sc = 2.6·n²/h^(1/3)·(3 + 4h/b)^(4/3) = 0.0056 < 0.01: Qa = 1.705·b·h^1.5 = 6.2646;
        ' yc = (Q²/(b²g))^(1/3) = 0.2943; yn from (b·y)^5/(b + 2y)² = (Q·n/S^0.5)³ = 0.2296.
        Assert.Equal({"BSCC 2 x 1.5", "Canal Supercrítico", "0.0056", "0.2943", "6.2646", "0.2296", "2.1779"}, Respostas(f))
    End Sub

    <Fact>
    Public Sub ResultadosFiguraERelatorio()
        Dim f = Abrir()
        Escolher(f, f.optCelular_simples, f.optNao, "8", "0.015", "0.001", "20", "2", "1.5", "3")
        Assert.Equal({"Aviso!: A profundidade operacional é superior à altura do bueiro."}, Calcular(f))
        ' Q = 8 > Qa = 3.3777: orifice head (8/(2.751·2·1.5))² = 0.9396, level 0.9396 + 0.75.
        Assert.Equal({"BSCC 2 x 1.5", "Orifício", "0.9396", "1.6896", "-", "-", ""}, Respostas(f))
        ' The calculation must succeed before OK can move to Resultados and the figure can be
        ' shown.
        Confirmar(f)
        f.cmdVisualizar_bueiro.PerformClick()
        Assert.True(f.imgOrificio_normal.Visible)
        Assert.Equal("BSCC 2 x 1.5 - Funcionando como Orifício", f.lblLegenda1_figura.Text)
        ' Figure labels: box height, head, upstream level, fill height and length, taken from the
        ' inputs and results above.
        Assert.Equal({"1.5", "0.9396", "1.6896", "3", "20"}, {f.lblD_H_bueiro.Text, f.lblh2_bueiro.Text, f.lblHm2_bueiros.Text, f.lblH_aterro_bueiro.Text, f.lblL2_bueiro.Text})
        f.cmdRelatorio2_bueiro.PerformClick()
        ' Tab index 3 is the report grid.
        Assert.Equal(3, f.SSTabBueiros.SelectedIndex)
        Dim g = f.GridRelatorioDados
        ' The grid indexer takes column first, so column 0 holds the label and column 1 the value
        ' of row 5.
        Assert.Equal({"Largura do bueiro (m)", "2"}, {CStr(g(0, 5).Value), CStr(g(1, 5).Value)})
        Assert.Equal("Resultados", CStr(g(0, 9).Value))
        Assert.Equal({"Carga a partir do eixo da obra (m)", "0.9396"}, {CStr(g(0, 12).Value), CStr(g(1, 12).Value)})
    End Sub

    <Fact>
    Public Sub CoeficientesDeEntradaSaidaEManning()
        Dim f = Abrir()
        Escolher(f, f.optTubular_Simples, f.optSim)
        ' Table row 3 fills the entrance coefficient with 0.7.
        f.cbocs_TabCoefCe.SelectedIndex = 3
        Assert.Equal("0.7", f.txtCoef_entrada.Text)
        ' The Manning button does not return while its dialog is open, so a timer running inside
        ' the dialog's message loop picks the roughness and inserts it.
        Dim relogio As New Timer With {.Interval = 20}
        AddHandler relogio.Tick, Sub()
                                     Dim m = Forms.frmCoefManningBueiros
                                     ' Ticks that come before the dialog appears do nothing and
                                     ' retry 20 ms later.
                                     If Not m.Visible Then Return
                                     ' Stopped first, so a later tick cannot repeat the insert
                                     ' while the dialog closes.
                                     relogio.Stop()
                                     ' List item 2 inserts 0.019 into the roughness box, as the
                                     ' assert after the click checks.
                                     m.cboManning_bueiro.SelectedIndex = 2
                                     m.cmdsr_TM_Inserir.PerformClick()
                                 End Sub
        relogio.Start()
        f.cmdManning_bueiro.PerformClick()
        relogio.Dispose()
        Assert.Equal("0.019", f.txtbueiro2.Text)
        Escolher(f, f.optCelular_simples, f.optSim)
        ' Both help buttons run in one collection, giving the entrance information and then the
        ' exit warning.
        Dim vistas = Responder(Sub()
                                   f.cmdbueiro_Coef_entrada.PerformClick()
                                   f.cmdbueiro_Coef_saida.PerformClick()
                               End Sub)
        Assert.Equal({"Informação!: Para bueiros celulares, os coeficientes de perda de carga nas entradas variam de 0,2 a 0,7, sendo recomendado o valor de 0,2 (U.S. Army Corps of Engineers,1998).",
                      "Aviso!: Os coeficientes de perda de carga nas saídas variam de 0,3 a 1,0, sendo usualmente adotado o valor de 1,0 (U.S. Army Corps of Engineers,1998) para todos os tipos de bueiros."}, vistas)
    End Sub

    <Fact>
    Public Sub NovaAlternativaGuardaDadosEExportaParaExcel()
        Dim f = Abrir()
        Escolher(f, f.optTubular_Simples, f.optSim, "1", "0.015", "0.01", "20", "1", "3", "1")
        f.cbocs_TabCoefCe.SelectedIndex = 1
        f.txtCoef_saida.Text = "1"
        ' Only the calculated state matters here; its messages are not checked.
        Calcular(f)
        f.cmdNova_Tentativa_bueiros.PerformClick()
        ' After a new alternative the material and tailwater options are locked; Or on the two
        ' Booleans is False only when both are disabled.
        Assert.False(f.optConcreto.Enabled Or f.optSim.Enabled)
        f.optCelular_simples.Checked = True
        ' Fill height and tailwater move down to the box rows; the coefficients stay.
        Assert.Equal({"", "", "3", "1", "0.5"}, {f.txtbueiro5.Text, f.txtbueiro6.Text, f.txtbueiro7.Text, f.txtbueiro8.Text, f.txtCoef_entrada.Text})
        ' Width and height fill the two box rows that were left empty.
        f.txtbueiro5.Text = "2"
        f.txtbueiro6.Text = "1.5"
        Assert.Empty(Calcular(f))
        ' V = 1/3; hf = (0.5 + 1 + 19.62·n²·L/(3/7)^(4/3))·V²/19.62 = 0.0100.
        Assert.Equal({"BSCC 2 x 1.5", "Conduto Forçado", "0.01", "1.01", "0.3333"}, Respostas(f).Take(5))
        Confirmar(f)
        f.cmdRelatorio1_bueiro.PerformClick()
        Dim saida = Exportar(f.cmdExcel)
        ' In the exported text each label and its value are separated by six tabs.
        Dim tab6 = New String(ControlChars.Tab, 6)
        Assert.Contains("Altura do bueiro (m)" & tab6 & "1.5", saida)
        Assert.Contains("Perda de carga (m)" & tab6 & "0.01", saida)
    End Sub

    <Fact>
    Public Sub CampoVazioDaEntradaIncompleta()
        Dim f = Abrir()
        ' The roughness box is empty.
        Escolher(f, f.optTubular_Simples, f.optNao, "1", "", "0.005", "20", "1", "3")
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Calcular(f))
        ' Here the tailwater, the eighth value, is left empty.
        Escolher(f, f.optCelular_simples, f.optSim, "2", "0.015", "0.01", "20", "2", "1.5", "3", "")
        f.txtCoef_entrada.Text = "0.2"
        f.txtCoef_saida.Text = "1"
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Calcular(f))
        ' The refused calculation leaves the first result label empty.
        Assert.Equal("", f.lblResposta1_bueiro.Text)
    End Sub

    <Fact>
    Public Sub ValorNuloDaDadosIncompativeis()
        Dim f = Abrir()
        ' A zero slope is refused as incompatible instead of being calculated.
        Escolher(f, f.optCelular_simples, f.optNao, "1", "0.015", "0", "20", "2", "1.5", "3")
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Calcular(f))
        ' A lone comma passes the key filter; it gets the same warning instead of a crash.
        Escolher(f, f.optTubular_Simples, f.optNao, "1", ",", "0.005", "20", "1", "3")
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Calcular(f))
        Escolher(f, f.optCelular_simples, f.optSim, "2", "0.015", "0.01", "20", "2", "1.5", "3", "1")
        ' A lone comma in the entrance coefficient is refused the same way as in the roughness
        ' box.
        f.txtCoef_entrada.Text = ","
        f.txtCoef_saida.Text = "1"
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Calcular(f))
    End Sub

    <Fact>
    Public Sub CargaAcimaDoAterroEhRecusada()
        Dim f = Abrir()
        ' Upstream depth 1.1703 against a fill of 1.1.
        Escolher(f, f.optTubular_Simples, f.optSim, "1", "0.015", "0.01", "20", "1", "1.1", "1")
        f.cbocs_TabCoefCe.SelectedIndex = 1
        f.txtCoef_saida.Text = "1"
        ' In the conduit case the warning says "possível"; the orifice case below says
        ' "pretendida".
        Assert.Equal({"Aviso!: A carga hidráulica a montante supera a altura máxima possível."}, Calcular(f))
        ' Orifice level 1.6896 against a fill of 1.6.
        Escolher(f, f.optCelular_simples, f.optNao, "8", "0.015", "0.001", "20", "2", "1.5", "1.6")
        Assert.Equal({"Aviso!: A carga hidráulica a montante supera a altura máxima pretendida."}, Calcular(f))
        ' OK stays disabled even after the wait, so a refused result cannot reach Resultados.
        Bombear(300)
        Assert.False(f.cmdOk.Enabled)
    End Sub

    <Fact>
    Public Sub AbaDeResultadosPedeOCalculo()
        Dim f = Abrir()
        ' Diameter and fill are left out, so opening Resultados first reports incomplete data.
        Escolher(f, f.optTubular_Simples, f.optNao, "1", "0.015", "0.005", "20")
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.SSTabBueiros.SelectedIndex = 1))
        f.txtbueiro5.Text = "1"
        f.txtbueiro6.Text = "3"
        ' With every box filled but nothing calculated, the tab asks for Calcular and falls back
        ' to index 0.
        Assert.Equal({"Aviso!: Clique em Calcular para efetivar os cálculos."}, Responder(Sub() f.SSTabBueiros.SelectedIndex = 1))
        Assert.Equal(0, f.SSTabBueiros.SelectedIndex)
    End Sub

End Class
