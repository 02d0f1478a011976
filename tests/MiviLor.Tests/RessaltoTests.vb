Imports Xunit

''' <summary>
''' Ressalto hidráulico (frmRessaltoHidraulico), opened from frmPrincipal's menu Escoamentos Livres >
''' ... > Ressalto Hidráulico > Caracterização. Expected values worked by hand from the formulas of
''' Ressalto_hidraulico.vb (g = 9.81), rounded to two decimals as the form shows them.
''' </summary>
Public Class RessaltoTests
    Implements IDisposable

    Private ReadOnly f As frmRessaltoHidraulico

    Public Sub New()
        Forms.frmPrincipal.CaracterizaçãoToolStripMenuItem1.PerformClick()
        f = Forms.frmRessaltoHidraulico
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
    End Sub

    ''' <summary>Section 0 rect, 1 trap, 2 tri, 3 circ; picks the depth to find, types the data, presses Calcular.</summary>
    Private Function Calcular(secao As Integer, achaY2 As Boolean, ParamArray dados() As String) As List(Of String)
        Dim opcoes = {f.optRetangular_Ressalto, f.optTrapezoidal_ressalto, f.optTriangular_ressalto, f.optCircular_ressalto}
        opcoes(secao).Checked = True
        If achaY2 Then f.optY2.Checked = True Else f.optY1.Checked = True
        Dim caixas = {f.txtRessalto1, f.txtRessalto2, f.txtRessalto3, f.txtRessalto4}
        For i = 0 To dados.Length - 1 : caixas(i).Text = dados(i) : Next
        Return Responder(Sub() f.cmdCalcular_ressalto.PerformClick())
    End Function

    ''' <summary>The eight results as shown on the Resultados tab.</summary>
    Private Function Respostas() As String
        Return String.Join(" ", {f.lblResposta1_ressalto, f.lblResposta2_ressalto, f.lblResposta3_ressalto, f.lblResposta4_ressalto,
                                 f.lblResposta5_ressalto, f.lblResposta6_ressalto, f.lblResposta7_ressalto, f.lblResposta8_ressalto}.Select(Function(l) l.Text))
    End Function

    <Fact>
    Public Sub Retangular()
        ' Y2 = y1/2·(√(1+8Fr1²)−1) with Fr1 = 6.667/√(9.81·0.3) = 3.886: Y2 1.51, ΔE 0.97, L 6.9·ΔY 8.32, yc 0.74.
        Assert.Empty(Calcular(0, True, "2", "1", "0.3"))
        Assert.Equal("1.51 0.97 8.32 6.67 1.33 3.89 0.35 0.74", Respostas())
        Assert.Equal("Ressalto oscilante (Fraco)", f.lblClassif_ressalto.Text)
        Assert.Equal("Profundidade jusante Y2 (m)", f.GridRelatorioDados(0, 6).Value)
        Assert.Equal("1.51", f.GridRelatorioDados(1, 6).Value)
        ' From Y2 = 1.5: Fr2 = 0.348, Y1 = 0.302.
        Assert.Empty(Calcular(0, False, "2", "1", "1.5"))
        Assert.Equal("0.3 0.95 8.27 6.63 1.33 3.85 0.35 0.74", Respostas())
    End Sub

    <Fact>
    Public Sub RetangularInclinado()
        f.optRetangular_Ressalto.Checked = True
        f.chkInclinacao_ressalto.CheckState = CheckState.Checked ' what a click does
        Assert.False(f.optY1.Enabled)
        ' Y2/Y1 between 1.3333Fr1−0.3332 (0 %) and 1.7143Fr1−0.8572 (5 %) at 2 %: 5.231, Y2 1.57.
        Assert.Empty(Calcular(0, True, "2", "1", "0.02", "0.3"))
        Assert.Equal("1.57 1.09 8.38 6.67 1.27 3.89 0.32 0.74", Respostas())
        Assert.Equal({"Aviso!: O cálculo é válido para a faixa de declividades entre 0 e 10%!"}, Calcular(0, True, "2", "1", "0.12", "0.3"))
    End Sub

    <Fact>
    Public Sub Trapezoidal()
        ' Momentum Q²/(gA)+A·h kept across the jump; Fr1 on A/T; yc from A³/T = Q²/g: 0.56.
        Assert.Empty(Calcular(1, True, "3", "2", "1", "0.3"))
        Assert.Equal("0.91 0.21 4.22 4.35 1.13 2.69 0.38 0.56", Respostas())
        Assert.Empty(Calcular(1, False, "3", "2", "1", "1.2"))
        Assert.Equal("0.19 1.14 6.98 7.25 0.78 5.32 0.23 0.56", Respostas())
        ' b = 3, Z = 0.5: momentum 0.96741 at Y1 0.4 and at Y2 0.51489 (a Newton slope of the wrong sign stopped at 0.5153, 0.96761).
        Assert.Empty(Calcular(1, True, "3", "3", "0.5", "0.4"))
        Assert.Equal("0.51 0 0.79 2.34 1.79 1.22 0.8 0.46", Respostas())
    End Sub

    <Fact>
    Public Sub Triangular()
        ' Z = 2: yc = (2Q²/(gZ²))^0.2 = 0.73; momentum Q²/(gZy²)+Zy³/3 kept across the jump.
        Assert.Empty(Calcular(2, True, "2", "2", "0.4"))
        Assert.Equal("1.21 0.27 5.58 6.25 0.68 3.16 0.199 0.73", Respostas())
        Assert.Empty(Calcular(2, False, "2", "2", "1.2"))
        Assert.Equal("0.4 0.26 5.49 6.13 0.69 3.08 0.2 0.73", Respostas())
        ' Q = 1.5: momentum 1.23164 at Y2 1.2 and at Y1 0.30757, so V1 = Q/(Zy1²) 7.93 (not 0.30763, 1.23117, 7.92).
        Assert.Empty(Calcular(2, False, "1.5", "2", "1.2"))
        Assert.Equal("0.31 0.48 6.16 7.93 0.52 4.56 0.15 0.65", Respostas())
    End Sub

    <Fact>
    Public Sub Circular()
        f.optCircular_ressalto.Checked = True
        Assert.False(f.optY1.Enabled)
        ' yc = 1.01/D^0.264·(Q/√g)^0.506 = 0.472, Fr1 = (yc/y1)^1.93 = 2.40, Y2 = yc^1.8/y1^0.73 = 0.62.
        Assert.Empty(Calcular(3, True, "1", "2", "0.3"))
        Assert.Equal("0.62 0.05 2.23 3.38 1.2 2.4 0.47 0.15", Respostas())
        Assert.Equal("Pré-ressalto", f.lblClassif_ressalto.Text)
        Assert.Equal({"Aviso!: O cálculo é válido para a faixa de Y1/D entre 0.02 e 0.85!"}, Calcular(3, True, "1", "2", "0.02"))
    End Sub

    <Fact>
    Public Sub DadosRejeitados()
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Calcular(0, True, "2", "1"))
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Calcular(0, True, "2", "0", "0.3"))
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Calcular(0, True, "2", ",", "0.3"))
        ' yc = 0.74: Y1 = 0.8 and Y2 = 0.5 are on the wrong side of it.
        Assert.Contains("profundidade a montante (Y1) é maior que a profundidade crítica", Calcular(0, True, "2", "1", "0.8").Single())
        Assert.Contains("profundidade a jusante (Y2) é menor que a profundidade crítica", Calcular(0, False, "2", "1", "0.5").Single())
        Assert.Equal("", f.lblResposta1_ressalto.Text.Trim())
    End Sub

    <Fact>
    Public Sub NotaEAbas()
        f.optRetangular_Ressalto.Checked = True
        f.chkInclinacao_ressalto.CheckState = CheckState.Checked ' what a click does
        Assert.Equal({"Informação: Os cálculos realizados são obtidos através de formulações empíricas para declividade de 0% a 10%."},
                     Responder(Sub() f.cmdInformacao_declividade.PerformClick()))
        Calcular(0, True, "2", "1", "0.02", "0.3")
        Assert.Equal({"Aviso!: Clique em Calcular para efetivar os cálculos."}, Responder(Sub() f.SSTabRessalto_Hidraulico.SelectedIndex = 1))
        Assert.Equal(0, f.SSTabRessalto_Hidraulico.SelectedIndex)
        Bombear(3000)
        f.cmdOk.PerformClick()
        Assert.Equal(1, f.SSTabRessalto_Hidraulico.SelectedIndex)
        f.cmdVisualizar_ressalto.PerformClick()
        Assert.Equal(2, f.SSTabRessalto_Hidraulico.SelectedIndex)
        Assert.Equal("0.3 1.57 8.38", f.lblProf_montante_ressalto.Text & " " & f.lblProf_jusante_ressalto.Text & " " & f.lblCompr_ressalto.Text)
        f.cmdRelatorio2_ressalto.PerformClick()
        Assert.Equal(3, f.SSTabRessalto_Hidraulico.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ExportaParaExcel()
        Calcular(1, False, "3", "2", "1", "1.2")
        Bombear(3000)
        f.cmdOk.PerformClick()
        f.cmdRelatorio1_ressalto.PerformClick()
        Dim linhas = Exportar(f.cmdExcel).Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Dim t = New String(CChar(vbTab), 6)
        Assert.Contains("Inclinação lateral (h/v) " & t & "1", linhas)
        Assert.Contains("Profundidade jusante Y2" & t & "1.2", linhas)
        Assert.Contains("Profundidade montante Y1 (m)" & t & "0.19", linhas)
    End Sub

End Class
