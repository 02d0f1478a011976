Imports Xunit

''' <summary>
''' The tests open forms through the shared Forms instances or the main menu items, fill text boxes,
''' click buttons, and read answer labels, report grid cells and exported text; each test closes the
''' forms it opened.
''' </summary>
Public Class EnrocamentoCurvasTests

    ''' <summary>Q 10, b 5, Z 2, I 0.05, Cu 2.12; D50 0.3, D0 0.2, D100 0.5 adotados.</summary>
    <Fact>
    Public Sub CanaisEmEnrocamentoCalculaRelataEExporta()
        ' Opening through the main menu item shows the channel form, so the entries below go into
        ' the same instance that Forms.frmCanaisEmEnrocamento returns.
        Forms.frmPrincipal.CanaisEmEnrocamentoToolStripMenuItem1.PerformClick()
        Dim f = Forms.frmCanaisEmEnrocamento
        f.txtVazaoProjeto.Text = "10" : f.txtBaseMenor.Text = "5" : f.txtInclinacaoLateral.Text = "2"
        f.txtDeclividade.Text = "0.05" : f.txtCu.Text = "2.12"
        ' Worked check of the first result: 0.5074·0.05^0.43·(1.35·10/5)^0.56 =
        ' 0.5074·0.2758·1.7441 = 0.2441, which the label shows as 0.244.
        f.cmdCalcular.PerformClick()
        ' I < 0.1: D50 = 0.5074·I^0.43·(1.35·Q/b)^0.56
        Assert.Equal("0.244", f.lblD50Resp.Text)
        ' Three seconds of message pumping lets the form's progress stage run before Ok is
        ' pressed, so Ok moves on to the adopted-diameter step.
        Bombear(3000)
        f.cmdOk.PerformClick()
        ' The adopted D50 of 0.3 replaces the computed 0.244, and the D0 and D100 suggestions
        ' asserted next are derived from this adopted value.
        f.txtd50Adotado.Text = "0.3"
        f.cmdOkD50.PerformClick()
        Assert.Equal({"0.189", "0.476"}, {f.lblD0Resp.Text, f.lblD100Resp.Text})
        ' The adopted D0 and D100 replace the two suggestions, so the final results use 0.2 and
        ' 0.5 rather than 0.189 and 0.476.
        f.txtd0Adotado.Text = "0.2" : f.txtd100Adotado.Text = "0.5"
        ' Worked numbers for the assertions that follow: with y = 0.544, V = 10/((5 +
        ' 2·0.544)·0.544) = 10/3.312 = 3.02, T = 5 + 2·2·0.544 ≈ 7.175, and n = 0.029·1.489 =
        ' 0.0432.
        f.cmdCalcResultados.PerformClick()
        ' n = 0.029·15^0.147; Manning gives y; V = Q/((b+Z·y)·y); T = b+2·Z·y; e = 1.5·D100 e 2·D50
        Assert.Equal({"0.0432", "0.544", "3.02", "5", "7.175", "0.75", "0.6"},
                     {f.lblNumeroManningResp.Text, f.lblProfNormalResp.Text, f.lblVelocidadeEscoamentoResp.Text,
                      f.lblBaseInferiorResp.Text, f.lblBaseSuperiorResp.Text, f.lblEenrocamentoResp.Text, f.lblEenroc2Resp.Text})
        ' n1 = 0.0432 > n2 = 0.0420 for 0.028 <= I <= 0.2: ajuda de Abt et al. (1987a)
        Assert.Equal({"Informação!: Cálculo fundamentado na metodologia preconizada por: Abt et. al (1987a)."}, Responder(Sub() f.cmdManningHelp.PerformClick()))
        ' The report button moves to the tab at index 2 and fills the grid, whose column 1 holds
        ' Q, the adopted D50, y and the 2·D50 thickness in the rows read here.
        f.cmdRelatorio.PerformClick()
        Assert.Equal(2, f.SSTabCanaisEnrocamento.SelectedIndex)
        Assert.Equal({"10", "0.3", "0.544", "0.6"}, {f.GridRelatorioDados(1, 1).Value, f.GridRelatorioDados(1, 9).Value,
                                                      f.GridRelatorioDados(1, 21).Value, f.GridRelatorioDados(1, 24).Value})
        ' The exported text puts each label and value on one line joined by tabs, and the pattern
        ' accepts any number of tabs between them.
        Assert.Matches("Profundidade Normal - y \(m\)\t+0.544\n", Exportar(f.cmdExportarExcel))
        ' Uma vírgula digitada no D50 adotado apaga os resultados que dele derivam e é recusada
        f.SSTabCanaisEnrocamento.SelectedIndex = 1 : f.txtd50Adotado.Text = ""
        ' A WM_CHAR message (&H102) carrying a comma is built by hand, so the text box runs its
        ' key handling; assigning Text alone would skip that path.
        Dim m = Message.Create(f.txtd50Adotado.Handle, &H102, New IntPtr(AscW(","c)), IntPtr.Zero)
        ' WndProc is protected on Control, so reflection invokes it on the text box instance to
        ' deliver the message.
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txtd50Adotado, {m})
        ' The comma does reach the box, while the velocity and 2·D50 thickness labels are emptied
        ' because those results depend on the adopted D50.
        Assert.Equal({",", "", ""}, {f.txtd50Adotado.Text, f.lblVelocidadeEscoamentoResp.Text, f.lblEenroc2Resp.Text})
        ' Confirming an adopted D50 that cannot be read as a number gives this warning instead of
        ' new D0 and D100 suggestions.
        Assert.Equal({"Aviso!: D50 incorreto, Digite outro D50!"}, Responder(Sub() f.cmdOkD50.PerformClick()))
        f.Close()
    End Sub

    <Fact>
    Public Sub CanaisEmEnrocamentoAvisaDadosFaltantesDeclividadeEAjudas()
        ' Here the form is shown directly, not through the menu, and every entry except the slope
        ' is filled.
        Dim f = Forms.frmCanaisEmEnrocamento
        f.Show()
        f.txtVazaoProjeto.Text = "10" : f.txtBaseMenor.Text = "5" : f.txtInclinacaoLateral.Text = "2" : f.txtCu.Text = "2.12"
        ' With the slope box empty, the missing-data warning comes first; the comma that follows
        ' cannot be read as a number and gives the incompatible-data warning instead.
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
        f.txtDeclividade.Text = ","
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
        ' A slope of 0.5 lies above the 0.45 m/m limit named in the warning, so the D50 label
        ' stays empty.
        f.txtDeclividade.Text = "0.5"
        Assert.Equal({": A declividade está fora das condições estabelecidas pela metodologia de cálculo do D50 (Declividade deve ser igual/maior a 0,01 m/m ou igual/menor que 0,45 m/m)."},
                     Responder(Sub() f.cmdCalcular.PerformClick()))
        Assert.Equal("", f.lblD50Resp.Text)
        ' Single() makes the test fail unless the Cu help produces exactly one message.
        Assert.StartsWith("Coeficiente Cu: O coeficiente de uniformidade varia de 1,21 a 1,33", Responder(Sub() f.cmdCu.PerformClick()).Single())
        ' The info button opens the references form, and the test closes that form itself before
        ' closing the channel form.
        f.cmdInfo.PerformClick()
        Assert.True(Forms.frmCanaisEmEnrocamentoReferencias.Visible)
        Forms.frmCanaisEmEnrocamentoReferencias.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub BaciasEmEnrocamentoChegaAoArquivoDeDimensionamento()
        Forms.frmPrincipal.BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem.PerformClick()
        Dim f = Forms.frmBaciasEmEnrocamento
        ' Both help buttons and the envelope-curve help are triggered before data entry, and the
        ' next assertion needs all three help forms visible at once.
        f.cmdTiposCurva.PerformClick() : f.cmdInfo.PerformClick()
        f.optEnvelopeCurve.Checked = True
        f.cmdYeHelp.PerformClick()
        Assert.True(Forms.frmBaciasEmEnrocamentoHelp.Visible And Forms.frmBaciasEmEnrocamentoInfo.Visible And Forms.frmBaciasEmEnrocamentoYeHelp.Visible)
        Forms.frmBaciasEmEnrocamentoHelp.Close() : Forms.frmBaciasEmEnrocamentoInfo.Close() : Forms.frmBaciasEmEnrocamentoYeHelp.Close()
        f.txtLarguraMontante.Text = "2" : f.txtProfMontante.Text = "0.5" : f.txtDiamentroMedioEnrocamento.Text = "0.15"
        f.txtNivelAguaJusante.Text = "0.4" : f.txtVelocidadeMontante.Text = "4"
        ' The calculation reaches the step that reads a lookup file; where that file is not found,
        ' the form warns and disposes itself, which IsDisposed confirms.
        Assert.Equal({"Aviso: Arquivo de consulta de dados não encontrado!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub BaciasEmEnrocamentoPedeCurvaEAvisaDadosFaltantesOuIncompativeis()
        Dim f = Forms.frmBaciasEmEnrocamento
        f.Show()
        f.txtLarguraMontante.Text = "2" : f.txtProfMontante.Text = "0.5" : f.txtDiamentroMedioEnrocamento.Text = "0.15" : f.txtNivelAguaJusante.Text = "0.4"
        ' Without a curve option chosen, Calcular produces no message at all, even though the
        ' velocity is missing.
        Assert.Empty(Responder(Sub() f.cmdCalcular.PerformClick()))
        ' Once a curve is chosen, the empty velocity is reported as incomplete data.
        f.optBestFitCurve.Checked = True
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
        ' A zero velocity is rejected with the same incompatible-data warning as unreadable text.
        For Each v In {"0", ","}
            f.txtVelocidadeMontante.Text = v
            Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub CurvasChegaAosArquivosDeSobrelevacao()
        Forms.frmPrincipal.CurvasEmCanaisToolStripMenuItem.PerformClick()
        Dim f = Forms.frmCurvas
        f.cmdInfo.PerformClick()
        Assert.True(Forms.frmReferenciasCurvas.Visible)
        Forms.frmReferenciasCurvas.Close()
        ' The rectangular option needs only depth, velocity, Froude number, width and axis radius,
        ' so every input it uses is filled.
        f.optRetangular.Checked = True
        ' A Froude number of exactly 1 makes the form warn that the flow is treated as
        ' supercritical, before the lookup-file warning; the two messages must arrive in that
        ' order.
        f.txtYnormal.Text = "1.2" : f.txtVelocidade.Text = "3" : f.txtNumeroFroude.Text = "1" : f.txtLarguraCanal.Text = "4" : f.txtRaioEixo.Text = "20"
        Assert.Equal({"Aviso!: Caso o número de Froude for igual a 1 (um), será considerado, de modo conservador, um regime supercrítico!",
                      "Aviso: Arquivo de consulta de dados não encontrado!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub CurvasTrapezoidalSemLarguraInferiorAvisaDadosFaltantes()
        Dim f = Forms.frmCurvas
        f.Show()
        ' The trapezoidal option also needs the side slope and the lower base, and the base is
        ' left empty, so the data are incomplete.
        f.optTrapezoidal.Checked = True
        f.txtYnormal.Text = "1.2" : f.txtVelocidade.Text = "3" : f.txtNumeroFroude.Text = "0.5" : f.txtLarguraCanal.Text = "4"
        f.txtRaioEixo.Text = "20" : f.txtInclinacao.Text = "1.5"
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
        ' A comma in the base gives this form's incompatible-data wording, which lacks the "a"
        ' used in the other forms.
        f.txtBaseMenor.Text = ","
        Assert.Equal({"Aviso!: Dados incompatíveis para resolução do problema!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
        ' Unlike the lookup-file failure, a validation warning leaves the form open, so the test
        ' closes it.
        Assert.False(f.IsDisposed)
        f.Close()
    End Sub

End Class
