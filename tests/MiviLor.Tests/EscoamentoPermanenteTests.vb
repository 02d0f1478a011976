Imports Xunit

''' <summary>
''' Escoamento permanente (frmEscoamentoPermanente) and its tables. Expected values come from the
''' formulas with Q = 0,01 m³/s, D = 0,1 m (V = 4Q/πD² = 1,27324 m/s): Hazen-Williams with C = 100
''' (J = 10,64·Q^1,85/(C^1,85·D^4,87) = 0,031401 m/m); universal with ε = 0,26 mm and
''' ν = 1,01E-06 m²/s (Colebrook, five passes from f = 0,02: f = 0,02628, J = f·V²/2gD = 0,021715).
''' </summary>
Public Class EscoamentoPermanenteTests

    ''' <summary>
    ''' Clearing the shared instance first means the returned form is the one supplied by the menu
    ''' click, not one left over from an earlier test.
    ''' </summary>
    Private Shared Function Abrir() As frmEscoamentoPermanente
        Forms.frmEscoamentoPermanente = Nothing
        Forms.frmPrincipal.EscoamentoPermanenteToolStripMenuItem.PerformClick()
        Return Forms.frmEscoamentoPermanente
    End Function

    ''' <summary>
    ''' The unknowns option is checked before typing because it decides what the four boxes mean;
    ''' values fill the boxes in order, boxes beyond the values given keep their text, and the
    ''' messages from Calcular are returned.
    ''' </summary>
    Private Shared Function Calcular(ByVal f As frmEscoamentoPermanente, ByVal incognitas As RadioButton, ParamArray valores() As String) As List(Of String)
        incognitas.Checked = True
        Dim caixas = {f.txtcs_variável1, f.txtcs_variável2, f.txtcs_variável3, f.txtcs_variável4}
        For i = 0 To valores.Length - 1
            caixas(i).Text = valores(i)
        Next
        Return Responder(Sub() f.cmdcs_calcular.PerformClick())
    End Function

    ''' <summary>Calcular, wait for the progress bar, then Ok opens the Resultados tab.</summary>
    Private Shared Sub IrAosResultados(ByVal f As frmEscoamentoPermanente)
        ' Pressing Ok before the bar finishes would leave the tab unchanged, so the assertion on
        ' SelectedIndex 1 catches an Ok that did not act.
        Bombear(2300)
        f.cmdOk.PerformClick()
        Assert.Equal(1, f.SSTabcs.SelectedIndex)
    End Sub

    ''' <summary>
    ''' The comparison uses the ratio, so one tolerance of 1e-5 fits any magnitude; for example,
    ''' 0.031401/0.03140087 = 1.000004 passes. CDbl reads the label in the current culture, and
    ''' esperado must not be zero.
    ''' </summary>
    Private Shared Sub Perto(ByVal esperado As Double, ByVal texto As String)
        Assert.InRange(CDbl(texto) / esperado, 0.99999, 1.00001)
    End Sub

    <Fact>
    Public Sub HazenWilliamsNosSeisCasos()
        Dim f = Abrir()
        f.optcs_HazenWilliams.Checked = True
        ' Each row holds the unknowns option, two inputs, and the expected values for labels 66
        ' and 77; C = 100 is added as the third input. Expected values are those the formulas give
        ' for the rounded inputs, for example 0.09999472 instead of 0.1, because the 1e-5
        ' tolerance would not absorb that rounding.
        Dim casos = {
            ({f.optcs_vpcu, "0.01", "0.1", 1.273239, 0.03140087}),
            ({f.optcs_dpcu, "0.01", "1.2732", 0.1000016, 0.03139849}),
            ({f.optcs_vzpcu, "0.1", "1.2732", 0.009999689, 0.03139906}),
            ({f.optcs_vzv, "0.1", "0.031401", 0.01000002, 1.273242}),
            ({f.optcs_diâmetroV, "0.01", "0.031401", 0.09999991, 1.273242}),
            ({f.optcs_vazãoD, "1.2732", "0.031401", 0.009998634, 0.09999472})}
        For Each c In casos
            Assert.Empty(Calcular(f, c(0), c(1), c(2), "100"))
            Perto(c(3), f.lblcs_resultados66.Text)
            Perto(c(4), f.lblcs_resultados77.Text)
            ' Label 44 echoes the coefficient entered in the third box for every case.
            Assert.Equal("100", f.lblcs_resultados44.Text)
        Next
        ' After the loop the vazão-and-diâmetro case is still selected, so the two result captions
        ' name discharge and diameter.
        Assert.Equal({"Vazão (m³/s)", "Diâmetro (m)"}, {f.lblcs_resultados6.Text, f.lblcs_resultados7.Text})
        ' Grid row 11 carries the same text as label 66, so the report follows the last
        ' calculation.
        Assert.Equal(f.lblcs_resultados66.Text, f.GridRelatorioDados.Item(1, 11).Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub UniversalNosSeisCasosPeloBotaoCondutosForcados()
        ' The shared instance is cleared so that the conduit selector's Ok must be what creates
        ' and shows the form.
        Forms.frmEscoamentoPermanente = Nothing
        Forms.frmCondutosForcados.Show()
        Forms.frmCondutosForcados.optCSimples.Checked = True
        Forms.frmCondutosForcados.optEscPermanente.Checked = True
        Forms.frmCondutosForcados.cmdOk.PerformClick()
        Dim f = Forms.frmEscoamentoPermanente
        Assert.True(f.Visible)
        f.optcs_FUniversal.Checked = True
        ' Each row also holds the expected friction factor as text. For example, f = 0.02628 gives
        ' J = 0.02628·1.27324²/(2·9.81·0.1) = 0.021715; in the last case the label shows 0.0263.
        Dim casos = {
            ({f.optcs_vpcu, "0.01", "0.1", 1.27324, 0.02171485, "0.02628"}),
            ({f.optcs_dpcu, "0.01", "1.2732", 0.1000016, 0.0217131, "0.02628"}),
            ({f.optcs_vzpcu, "0.1", "1.2732", 0.009999689, 0.02171353, "0.02628"}),
            ({f.optcs_vzv, "0.1", "0.021715", 0.01000004, 1.273244, "0.02628"}),
            ({f.optcs_diâmetroV, "0.01", "0.021715", 0.09999979, 1.273245, "0.02628"}),
            ({f.optcs_vazãoD, "1.2732", "0.021715", 0.09976146, 0.00995204, "0.0263"})}
        For Each c In casos
            ' The universal method takes four inputs: the two of the case, the roughness in mm,
            ' and the kinematic viscosity.
            Assert.Empty(Calcular(f, c(0), c(1), c(2), "0.26", "1.01E-06"))
            Perto(c(3), f.lblcs_resultados66.Text)
            Perto(c(4), f.lblcs_resultados77.Text)
            Assert.Equal(c(5), f.lblcs_resultados88.Text)
            Assert.Equal("0.26", f.lblcs_resultados44.Text)
        Next
        ' Grid row 10 is captioned as relative roughness in mm and holds the roughness exactly as
        ' typed.
        Assert.Equal("Aspereza Relativa (mm)", f.GridRelatorioDados.Item(0, 10).Value)
        Assert.Equal("0.26", f.GridRelatorioDados.Item(1, 10).Value)
        ' Checking another unknowns option updates the result captions without a new calculation.
        f.optcs_dpcu.Checked = True
        Assert.Equal("Diâmetro (m)", f.lblcs_resultados6.Text)
        f.Close()
        Forms.frmCondutosForcados.Close()
    End Sub

    <Fact>
    Public Sub PerdaDeCargaNoComprimento()
        Dim f = Abrir()
        f.optcs_HazenWilliams.Checked = True
        ' The messages from this call are not checked; the call only sets up a valid
        ' Hazen-Williams result for the head-loss step.
        Calcular(f, f.optcs_vpcu, "0.01", "0.1", "100")
        IrAosResultados(f)
        ' The length box is still empty, so the head-loss button reports incomplete data, and a
        ' length of zero is then rejected as incompatible.
        Assert.Equal({"Aviso!: Entrada incompleta de dados!"}, Responder(Sub() f.cmdcs_calcularHf.PerformClick()))
        f.txtcs_Hf.Text = "0"
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Responder(Sub() f.cmdcs_calcularHf.PerformClick()))
        ' The head loss is J·L: 0.03140087·10 = 0.3140087.
        f.txtcs_Hf.Text = "10"
        f.cmdcs_calcularHf.PerformClick()
        Perto(0.3140087, f.lblcs_Hf3.Text)
        ' 0.03140087·150 = 4.710, compared here as the label text 4.71; only after this
        ' calculation do grid rows 13 and 14 hold the length and the loss.
        f.txtcs_Hf.Text = "150"
        f.cmdcs_calcularHf.PerformClick()
        Assert.Equal("4.71", f.lblcs_Hf3.Text)
        Assert.Equal({"Comprimento (m)", "150", "Perda de Carga", "4.71"},
                     {f.GridRelatorioDados.Item(0, 13).Value, f.GridRelatorioDados.Item(1, 13).Value,
                      f.GridRelatorioDados.Item(0, 14).Value, f.GridRelatorioDados.Item(1, 14).Value})
        f.Close()
    End Sub

    <Fact>
    Public Sub TabelasPreenchemAsEntradasEAjudaAbre()
        Dim f = Abrir()
        f.optcs_HazenWilliams.Checked = True
        f.optcs_vpcu.Checked = True
        f.cmdcs_Tab1.PerformClick()
        Dim c = Forms.frmEscPermanenteTabCoefC
        ' Inserting from the C table writes the chosen coefficient into the third box and hides
        ' the table form.
        c.cbocs_TabCoefC_1.SelectedIndex = 8
        c.optcs_TabCoefC_1.Checked = True
        c.cmdcs_TabCoefC_inserir.PerformClick()
        Assert.Equal("140", f.txtcs_variável3.Text)
        Assert.False(c.Visible)

        ' Under the universal method the same Tab1 button opens the roughness table, and two
        ' different selections insert 0.5 and 0.004.
        f.optcs_FUniversal.Checked = True
        f.optcs_vpcu.Checked = True
        f.cmdcs_Tab1.PerformClick()
        Dim a = Forms.frmEscPermanenteTabAsp
        a.optcs_AspR_4.Checked = True
        a.cbocs_AspR_1.SelectedIndex = 1
        a.optcs_AspR_9.Checked = True
        a.cmdcs_AspR_inserir.PerformClick()
        Assert.Equal("0.5", f.txtcs_variável3.Text)
        f.cmdcs_Tab1.PerformClick()
        ' The roughness form is read again from Forms after Tab1 reopens it, rather than reusing
        ' the earlier reference.
        a = Forms.frmEscPermanenteTabAsp
        a.optcs_AspR_5.Checked = True
        a.optcs_AspR_8.Checked = True
        a.cmdcs_AspR_inserir.PerformClick()
        Assert.Equal("0.004", f.txtcs_variável3.Text)

        ' Tab2 fills the fourth box with a viscosity, and the value is compared as a Double so
        ' that its text format does not matter.
        f.cmdcs_Tab2.PerformClick()
        Dim v = Forms.frmEscPermanenteTabVisC
        v.cbocs_TabVisC_1.SelectedIndex = 2
        v.optcs_TabVisC_1.Checked = True
        v.cmdcs_TabVisC_Inserir.PerformClick()
        Assert.Equal(1.01E-06, CDbl(f.txtcs_variável4.Text))

        f.cmdcs_ajuda.PerformClick()
        Assert.True(Forms.frmEscPermanenteAjuda.Visible)
        ' After Ok in the help form, the main form is at Left = 407, which the test checks.
        Forms.frmEscPermanenteAjuda.cmdcs_Ajuda_OK.PerformClick()
        Assert.Equal(407, f.Left)
        f.Close()
    End Sub

    <Fact>
    Public Sub TabelaDeAsperezaUsaAVirgulaEmPtBR()
        ' The culture is saved and restored in Finally, so later tests run with the original
        ' culture even if an assertion fails.
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Try
            Dim f = Abrir()
            f.optcs_FUniversal.Checked = True
            f.optcs_vpcu.Checked = True
            f.cmdcs_Tab1.PerformClick()
            Dim a = Forms.frmEscPermanenteTabAsp
            a.optcs_AspR_3.Checked = True
            a.optcs_AspR_9.Checked = True
            a.cmdcs_AspR_inserir.PerformClick()
            ' Under pt-BR the inserted roughness uses a comma as its decimal separator.
            Assert.Equal("0,015", f.txtcs_variável3.Text)
            f.Close()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Sub

    <Fact>
    Public Sub ExportaORelatorioParaOExcel()
        Dim f = Abrir()
        f.optcs_HazenWilliams.Checked = True
        Calcular(f, f.optcs_vpcu, "0.01", "0.1", "100")
        IrAosResultados(f)
        f.cmdcs_relatório.PerformClick()
        ' When Exportar is given DialogResult.No for the prompt, it returns empty text.
        Assert.Equal("", Exportar(f.Button1, DialogResult.No))
        ' Lines are split on either CRLF or LF, so the checks do not depend on the line ending.
        Dim linhas = Exportar(f.Button1).Split({vbCrLf, vbLf}, StringSplitOptions.None)
        ' Contains and DoesNotContain compare whole lines; data lines join label and value with
        ' six tabs, and the padded formula caption uses five.
        Assert.Contains("Coeficiente C" & New String(vbTab, 6) & "100", linhas)
        Assert.Contains("Velocidade (m/s)" & New String(vbTab, 6) & "1.273239", linhas)
        Assert.Contains("Perda de Carga Unitária (m/m)" & New String(vbTab, 6) & "0.03140086", linhas)
        Assert.Contains("Fórmula utilizada           " & New String(vbTab, 5) & "Hazen-Williams", linhas)
        Assert.DoesNotContain("Perda de Carga", linhas)
        f.Close()
    End Sub

    <Fact>
    Public Sub EntradaVaziaOuIncompativelAvisa()
        Dim f = Abrir()
        Dim incompleta = {"Aviso!: Entrada incompleta de dados!"}
        ' With no method and no unknowns chosen, and again with only the method chosen, Calcular
        ' reports incomplete data.
        Assert.Equal(incompleta, Responder(Sub() f.cmdcs_calcular.PerformClick()))
        f.optcs_HazenWilliams.Checked = True
        Assert.Equal(incompleta, Responder(Sub() f.cmdcs_calcular.PerformClick()))
        Assert.Equal(incompleta, Calcular(f, f.optcs_vpcu, "0.01", "", "100"))
        ' A diameter of zero is rejected, and the result label is reset to a single space.
        Assert.Equal({"Aviso!: Dados incompatíveis para a resolução do problema!"}, Calcular(f, f.optcs_vpcu, "0.01", "0", "100"))
        Assert.Equal(" ", f.lblcs_resultados66.Text)
        f.optcs_FUniversal.Checked = True
        ' The universal method with an empty viscosity is incomplete even though the other three
        ' boxes are filled.
        Assert.Equal(incompleta, Calcular(f, f.optcs_vpcu, "0.01", "0.1", "0.26", ""))
        f.txtcs_variável4.Text = "1.01E-06"
        ' Trying to open the results tab without a calculation for the current inputs is refused
        ' with a prompt, and the tab stays at index 0.
        Assert.Equal({"Aviso!: Clique em Calcular para efetivar os cálculos."}, Responder(Sub() f.SSTabcs.SelectedIndex = 1))
        Assert.Equal(0, f.SSTabcs.SelectedIndex)
        f.Close()
    End Sub

    <Fact>
    Public Sub MudarUmaEntradaPelaTabelaApagaAPerdaDeCargaAntiga()
        Dim f = Abrir()
        f.optcs_FUniversal.Checked = True
        Calcular(f, f.optcs_vpcu, "0.01", "0.1", "0.26", "1.01E-06")
        IrAosResultados(f)
        f.txtcs_Hf.Text = "150"
        f.cmdcs_calcularHf.PerformClick()
        ' 0.021715·150 = 3.257, shown as 3.26; under the universal method the head loss sits in
        ' grid row 16.
        Assert.Equal({"3.26", "3.26"}, {f.lblcs_Hf3.Text, f.GridRelatorioDados.Item(1, 16).Value})
        f.SSTabcs.SelectedIndex = 0
        ' A new roughness inserted from the table and followed by a new calculation empties the
        ' head-loss label, because the old loss belonged to the former roughness.
        f.cmdcs_Tab1.PerformClick()
        Forms.frmEscPermanenteTabAsp.optcs_AspR_4.Checked = True
        Forms.frmEscPermanenteTabAsp.cbocs_AspR_1.SelectedIndex = 1
        Forms.frmEscPermanenteTabAsp.optcs_AspR_9.Checked = True
        Forms.frmEscPermanenteTabAsp.cmdcs_AspR_inserir.PerformClick()
        f.cmdcs_calcular.PerformClick()
        Assert.Equal("", f.lblcs_Hf3.Text)
        f.Close()
    End Sub

End Class
