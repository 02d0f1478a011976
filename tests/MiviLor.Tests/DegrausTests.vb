''' <summary>
''' Escoamento em Degraus: Regime de Escoamento and Canais com Trechos Distintos. Both compute
''' through workbooks that aren't here, so the tests go as far as the input checks and the open
''' (for Trechos, with an empty stand-in file, as far as entering the reaches).
''' A valid Calcular on frmRegimeEscoamento would reach its "file not found" branch, which calls
''' End, so no test clicks it with valid input.
''' </summary>
Public Class DegrausTests

    ''' <summary>Estruturas Hidráulicas > Escoamento em Degraus > option > Ok.</summary>
    Private Shared Sub AbrirPorEstruturas(ByVal opcao As RadioButton)
        Dim eh = Forms.frmEstruturasHidraulicas
        eh.Show()
        eh.optEscoamentoDegraus.Checked = True
        opcao.Checked = True
        eh.cmdOk.PerformClick()
        eh.Close()
    End Sub

    ''' <summary>A key typed into a control, as the keyboard sends it (WM_CHAR).</summary>
    Private Shared Sub Digitar(ByVal controle As Control, ByVal tecla As Char)
        Dim m = Message.Create(controle.Handle, &H102, New IntPtr(AscW(tecla)), IntPtr.Zero)
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controle, {m})
    End Sub

    <Fact>
    Public Sub RegimeRecusaEntradaIncompletaOuNulaSemCalcular()
        AbrirPorEstruturas(Forms.frmEstruturasHidraulicas.optRE)
        Dim f = Forms.frmRegimeEscoamento
        Try
            Assert.True(f.Visible)
            f.txtVazao.Text = "2.5"
            Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
            f.txtLarguraCanal.Text = "1"
            f.txtAlturaDegrau.Text = "0.5"
            f.txtComprimentoDegrau.Text = "0"
            Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdCalcular.PerformClick()))
            Assert.False(f.Timer1.Enabled)
            Assert.Equal(0, f.ProgressBar1.Value)
            ' With every box filled but nothing calculated, the report tab sends the user back.
            Assert.Equal({"Aviso!: Clique em Calcular para efetivar os cálculos."}, Responder(Sub() f.TabControl1.SelectedIndex = 1))
            Assert.Equal(0, f.TabControl1.SelectedIndex)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RegimeAbreReferenciasImagensELegenda()
        Dim f = Forms.frmRegimeEscoamento
        f.Show()
        Try
            f.cmdReferencia.PerformClick()
            f.cmdImagens.PerformClick()
            f.cmdLegenda.PerformClick()
            Assert.True(Forms.frmReferenciasRegEsc.Visible)
            Assert.True(Forms.frmImagensEscoamento.Visible)
            Assert.True(Forms.frmRegimeEscoamentoLegenda.Visible)
        Finally
            Forms.frmReferenciasRegEsc.Close()
            Forms.frmImagensEscoamento.Close()
            Forms.frmRegimeEscoamentoLegenda.Close()
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RegimeLimpaEntradas()
        Dim f = Forms.frmRegimeEscoamento
        f.Show()
        Try
            f.txtVazao.Text = "2.5"
            f.txtLarguraCanal.Text = "1"
            f.txtAlturaDegrau.Text = "0.5"
            f.txtComprimentoDegrau.Text = "2"
            f.cmdLimpar.PerformClick()
            Assert.Equal("", f.txtVazao.Text & f.txtLarguraCanal.Text & f.txtAlturaDegrau.Text & f.txtComprimentoDegrau.Text)
            Assert.False(f.cmdClassificacao.Enabled Or f.cmdRelatorio.Enabled Or f.cmdMostrar.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TrechosRecusaEntradasAntesDeAbrirAPlanilha()
        AbrirPorEstruturas(Forms.frmEstruturasHidraulicas.optCTD)
        Dim f = Forms.frmCanaisTrechosDistintos
        Try
            Assert.True(f.Visible)
            Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdMontar.PerformClick()))
            f.txtNumeroTrechos.Text = "0"
            f.txtProfInicialCanal.Text = "0.8"
            f.txtLarguraFinalCanal.Text = "2"
            Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdMontar.PerformClick()))
            ' A lone separator (a typed point becomes a comma) reads as zero instead of crashing.
            f.txtNumeroTrechos.Text = ""
            Digitar(f.txtNumeroTrechos, "."c)
            Assert.Equal(",", f.txtNumeroTrechos.Text)
            Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdMontar.PerformClick()))
            ' A typed digit enables Confirmar, but with no table built it only points to Montar.
            Digitar(f.txtVazaoEntrada, "3"c)
            Assert.Equal({"Aviso!: Clique em 'Montar Tabela' para confirmar novas entradas de dados!"}, Responder(Sub() f.cmdConfirmar.PerformClick()))
            Assert.False(f.cmdConfirmar.Enabled)
            ' The reach is picked from the list only: typed keys don't reach the combo.
            Digitar(f.cmboxTrecho, "5"c)
            Assert.Equal("", f.cmboxTrecho.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TrechosConfirmarSemTrechoEscolhidoAvisa()
        ' The template has only to exist (the Excel stand-in doesn't read it): one in a temporary
        ' %APPDATA%, which Mono takes from XDG_CONFIG_HOME.
        Dim pasta = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(pasta, "MiviLor"))
        IO.File.WriteAllText(IO.Path.Combine(pasta, "MiviLor", "Energia Residual --- Canais com Diferentes Declividades_20 Trechos"), "")
        Dim antes = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", pasta)
        Dim f = Forms.frmCanaisTrechosDistintos
        f.Show()
        Try
            f.txtNumeroTrechos.Text = "3"
            f.txtProfInicialCanal.Text = "0.8"
            f.txtLarguraFinalCanal.Text = "2"
            f.cmdMontar.PerformClick()
            Dim preencher = Sub()
                                For Each caixa In {f.txtVazaoEntrada, f.txtLarguraInicialEntrada, f.txtAlturaTrechoEntrada, f.txtEnergiaResidualEntrada, f.txtProfFinalEntrada}
                                    caixa.Text = "2"
                                Next
                            End Sub
            ' With no reach picked the entry goes nowhere: it is refused instead of crashing.
            preencher()
            Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdConfirmar.PerformClick()))
            Assert.False(f.cmdLimparTabela.Enabled)
            f.cmboxTrecho.SelectedItem = 1
            preencher()
            Assert.Empty(Responder(Sub() f.cmdConfirmar.PerformClick()))
            Assert.Equal("2", f.lblVazaoTrecho01.Text)
            Assert.Equal(2, f.cmboxTrecho.SelectedItem)
        Finally
            f.Close()
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", antes)
            IO.Directory.Delete(pasta, True)
        End Try
    End Sub

    <Fact>
    Public Sub TrechosSemPlanilhaAvisaEFecha()
        Dim f = Forms.frmCanaisTrechosDistintos
        f.Show()
        f.txtNumeroTrechos.Text = "3"
        f.txtProfInicialCanal.Text = "0.8"
        f.txtLarguraFinalCanal.Text = "2"
        Assert.Equal({"Aviso: Arquivo de consulta de dados não encontrado!"}, Responder(Sub() f.cmdMontar.PerformClick()))
        Assert.True(f.IsDisposed)
    End Sub

End Class
