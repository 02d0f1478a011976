' Sizes a trapezoidal channel lined with stone: it reads flow rate, bottom width, side slope,
' longitudinal slope and a uniformity coefficient, checks them, and shows the derived stone sizes,
' Manning coefficient, normal depth and velocity. The keystroke handlers accept only decimal
' numbers and clear every result whenever an input changes. The tab handler then keeps the user on
' the input tabs until a new calculation has run. The calculation helpers pass values through
' class-level fields in a fixed order: calculoVariaveis, verificaDeclividadeD50,
' verificaDeclividadeManning (after d50Adotado is set), then calcProfEscoamento. Option Strict Off
' lets the text-to-Double and Double-to-text assignments below convert implicitly.
Option Strict Off
Option Explicit On

Partial Public Class frmCanaisEmEnrocamento
    Inherits System.Windows.Forms.Form

#Region "Código gerado pelo Windows Form Designer "
    ''' <summary>
    ''' Button enabled on Load; the formula choice it relates to is recorded in manningHelp by
    ''' verificaDeclividadeManning.
    ''' </summary>
    Public WithEvents cmdManningHelp As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' Puts the form in its pre-calculation state: error flags cleared, first tab shown, diameter
    ''' frame and cmdOk disabled. cmdOk being disabled is what the tab guard reads as "not yet
    ''' calculated".
    ''' </summary>
    Private Sub frmCanaisEmEnrocamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cmdManningHelp.Enabled = True
        Me.frameDmaxDmin.Enabled = False
        Me.cmdCu.Enabled = True
        existeErro = False
        erroDeclividade = False
        Me.SSTabCanaisEnrocamento.SelectedIndex = 0
        Me.cmdOk.Enabled = False

        Me.txtVazaoProjeto.Text = Nothing
        Me.txtBaseMenor.Text = Nothing
        Me.txtInclinacaoLateral.Text = Nothing
        Me.txtDeclividade.Text = Nothing
        Me.txtCu.Text = Nothing
        Me.txtVazaoProjeto.Focus()

    End Sub

    Private Sub SSTabCanaisEnrocamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabCanaisEnrocamento.SelectedIndexChanged

        PreviousTab = Me.SSTabCanaisEnrocamento.SelectedIndex
        If Me.txtVazaoProjeto.Text = "" Or Me.txtBaseMenor.Text = "" Or Me.txtInclinacaoLateral.Text = "" Or Me.txtDeclividade.Text = "" Or Me.txtCu.Text = Nothing Then
            If Me.SSTabCanaisEnrocamento.SelectedIndex <> 0 Then
                Me.SSTabCanaisEnrocamento.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Exit Sub
            End If
        ElseIf Me.cmdOk.Enabled = False Then
            If Me.SSTabCanaisEnrocamento.SelectedIndex <> 0 Then
                Me.SSTabCanaisEnrocamento.SelectedIndex = 0
                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Exit Sub
            End If
        ElseIf Me.txtd50Adotado.Text = "" Or Me.txtd0Adotado.Text = "" Or Me.txtd100Adotado.Text = "" Then
            If Me.SSTabCanaisEnrocamento.SelectedIndex <> 0 And Me.SSTabCanaisEnrocamento.SelectedIndex <> 1 Then
                Me.SSTabCanaisEnrocamento.SelectedIndex = 1
                MessageBox.Show("Digite os valores de D50, D0 e D100!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Exit Sub
            End If
        ElseIf Me.lblNumeroManningResp.Text = "" Then
            If Me.SSTabCanaisEnrocamento.SelectedIndex <> 0 And Me.SSTabCanaisEnrocamento.SelectedIndex <> 1 Then
                Me.SSTabCanaisEnrocamento.SelectedIndex = 1
                MessageBox.Show("Dados incompatíveis para execução dos cálculos!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Filters keys so the box holds a decimal number with a comma separator. A typed '.' becomes
    ''' ',' and a second comma is dropped. Any other non-digit except backspace (code 8) is dropped
    ''' by setting KeyChar to Chr(0). Every key that is not a rejected second comma, including one
    ''' blocked just above, clears all results and diameters and disables cmdOk, so shown results
    ''' never outlive the inputs they came from.
    ''' </summary>
    Private Sub txtVazaoProjeto_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazaoProjeto.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtVazaoProjeto.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And AscW(eventArgs.KeyChar) <> 8 And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Me.ProgressBar1.Value = 0
            Me.lblD50Resp.Text = Nothing
            Me.lblEenroc2Resp.Text = Nothing
            Me.cmdOk.Enabled = False
            Me.txtd50Adotado.Text = Nothing
            Me.txtd0Adotado.Text = Nothing
            Me.txtd100Adotado.Text = Nothing
            Me.lblD0Resp.Text = Nothing
            Me.lblD100Resp.Text = Nothing
            Me.frameDmaxDmin.Enabled = False
            Me.lblNumeroManningResp.Text = Nothing
            Me.lblProfNormalResp.Text = Nothing
            Me.lblBaseInferiorResp.Text = Nothing
            Me.lblBaseSuperiorResp.Text = Nothing
            Me.lblEenrocamentoResp.Text = Nothing
            Me.lblVelocidadeEscoamentoResp.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same filtering and result clearing as the flow-rate box, applied to the bottom width; a
    ''' change to one of the five input handlers must be copied to the others.
    ''' </summary>
    Private Sub txtBaseMenor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtBaseMenor.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtBaseMenor.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And AscW(eventArgs.KeyChar) <> 8 And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Me.ProgressBar1.Value = 0
            Me.lblD50Resp.Text = Nothing
            Me.lblEenroc2Resp.Text = Nothing
            Me.cmdOk.Enabled = False
            Me.txtd50Adotado.Text = Nothing
            Me.txtd0Adotado.Text = Nothing
            Me.txtd100Adotado.Text = Nothing
            Me.lblD0Resp.Text = Nothing
            Me.lblD100Resp.Text = Nothing
            Me.frameDmaxDmin.Enabled = False
            Me.lblNumeroManningResp.Text = Nothing
            Me.lblProfNormalResp.Text = Nothing
            Me.lblBaseInferiorResp.Text = Nothing
            Me.lblBaseSuperiorResp.Text = Nothing
            Me.lblEenrocamentoResp.Text = Nothing
            Me.lblVelocidadeEscoamentoResp.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same filtering and clearing for the side slope, which enters the area formula as horizontal
    ''' run per unit of depth.
    ''' </summary>
    Private Sub txtInclinacaoLateral_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtInclinacaoLateral.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtInclinacaoLateral.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And AscW(eventArgs.KeyChar) <> 8 And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Me.ProgressBar1.Value = 0
            Me.lblD50Resp.Text = Nothing
            Me.lblEenroc2Resp.Text = Nothing
            Me.cmdOk.Enabled = False
            Me.txtd50Adotado.Text = Nothing
            Me.txtd0Adotado.Text = Nothing
            Me.txtd100Adotado.Text = Nothing
            Me.lblD0Resp.Text = Nothing
            Me.lblD100Resp.Text = Nothing
            Me.frameDmaxDmin.Enabled = False
            Me.lblNumeroManningResp.Text = Nothing
            Me.lblProfNormalResp.Text = Nothing
            Me.lblBaseInferiorResp.Text = Nothing
            Me.lblBaseSuperiorResp.Text = Nothing
            Me.lblEenrocamentoResp.Text = Nothing
            Me.lblVelocidadeEscoamentoResp.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same filtering and clearing for the longitudinal slope, whose value selects the D50 and
    ''' Manning formulas.
    ''' </summary>
    Private Sub txtDeclividade_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDeclividade.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtDeclividade.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And AscW(eventArgs.KeyChar) <> 8 And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Me.ProgressBar1.Value = 0
            Me.lblD50Resp.Text = Nothing
            Me.lblEenroc2Resp.Text = Nothing
            Me.cmdOk.Enabled = False
            Me.txtd50Adotado.Text = Nothing
            Me.txtd0Adotado.Text = Nothing
            Me.txtd100Adotado.Text = Nothing
            Me.lblD0Resp.Text = Nothing
            Me.lblD100Resp.Text = Nothing
            Me.frameDmaxDmin.Enabled = False
            Me.lblNumeroManningResp.Text = Nothing
            Me.lblProfNormalResp.Text = Nothing
            Me.lblBaseInferiorResp.Text = Nothing
            Me.lblBaseSuperiorResp.Text = Nothing
            Me.lblEenrocamentoResp.Text = Nothing
            Me.lblVelocidadeEscoamentoResp.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same filtering and clearing for the uniformity coefficient, which only enters the second D50
    ''' formula.
    ''' </summary>
    Private Sub txtCu_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCu.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtCu.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And AscW(eventArgs.KeyChar) <> 8 And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            Me.ProgressBar1.Value = 0
            Me.lblD50Resp.Text = Nothing
            Me.lblEenroc2Resp.Text = Nothing
            Me.cmdOk.Enabled = False
            Me.txtd50Adotado.Text = Nothing
            Me.txtd0Adotado.Text = Nothing
            Me.txtd100Adotado.Text = Nothing
            Me.lblD0Resp.Text = Nothing
            Me.lblD100Resp.Text = Nothing
            Me.frameDmaxDmin.Enabled = False
            Me.lblNumeroManningResp.Text = Nothing
            Me.lblProfNormalResp.Text = Nothing
            Me.lblBaseInferiorResp.Text = Nothing
            Me.lblBaseSuperiorResp.Text = Nothing
            Me.lblEenrocamentoResp.Text = Nothing
            Me.lblVelocidadeEscoamentoResp.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Marks every keypress as handled, so nothing can be typed into the combo box.
    ''' </summary>
    Private Sub cboxIT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Validates the five inputs in three tiers: blank, non-numeric, then not strictly positive.
    ''' Each failure shows a message, returns to tab 0 and sets existeErro. The flag is only ever
    ''' set here; in this file it is cleared only on Load. Rejecting zero protects the later
    ''' division by bottom width and the square root of slope in calcProfEscoamento.
    ''' </summary>
    Private Sub rotinaErro()
        Dim dVazaoProjeto, dBaseMenor, dInclinacaoLateral, dDeclividade, dCu As Double
        If Me.txtVazaoProjeto.Text = Nothing Or Me.txtBaseMenor.Text = Nothing Or Me.txtInclinacaoLateral.Text = Nothing Or Me.txtDeclividade.Text = Nothing Or Me.txtCu.Text = Nothing Then
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.SSTabCanaisEnrocamento.SelectedIndex = 0
            Me.txtVazaoProjeto.Focus()
            existeErro = True
        ElseIf Not IsNumeric(Me.txtVazaoProjeto.Text) Or Not IsNumeric(Me.txtBaseMenor.Text) Or Not IsNumeric(Me.txtInclinacaoLateral.Text) Or _
                Not IsNumeric(Me.txtDeclividade.Text) Or Not IsNumeric(Me.txtCu.Text) Then
            MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.SSTabCanaisEnrocamento.SelectedIndex = 0
            Me.txtVazaoProjeto.Focus()
            existeErro = True
        Else
            ' Implicit string-to-Double conversions, reached only after IsNumeric has accepted all
            ' five texts.
            dVazaoProjeto = Me.txtVazaoProjeto.Text
            dBaseMenor = Me.txtBaseMenor.Text
            dInclinacaoLateral = Me.txtInclinacaoLateral.Text
            dDeclividade = Me.txtDeclividade.Text
            dCu = Me.txtCu.Text
            If dVazaoProjeto <= 0 Or dBaseMenor <= 0 Or dInclinacaoLateral <= 0 Or dDeclividade <= 0 Or dCu <= 0 Then
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.SSTabCanaisEnrocamento.SelectedIndex = 0
                Me.txtVazaoProjeto.Focus()
                existeErro = True
            End If
        End If
    End Sub

    Private Sub calculoVariaveis()

        ' qEsp is flow per metre of bottom width and qdesign raises it by 35%. Example: flow 2 and
        ' width 1 give qEsp = 2 and qdesign = 2.7. The two D50 candidates are power laws in slope
        ' and unit flow, and the second also depends on Cu. The division by 100 is applied to both
        ' formulas.
        qEsp = vazaoProjeto / baseMenor
        qdesign = qEsp * 1.35
        d50_1 = (50.74 * ((declividade) ^ 0.43) * ((qdesign) ^ 0.56)) / 100
        d50_2 = (97.82 * ((Cu) ^ 0.7) * ((declividade) ^ 0.7) * ((qEsp) ^ 0.68)) / 100

    End Sub

    ''' <summary>
    ''' Picks d50Abt by slope band. From 0.01 up to but not including 0.1, the first formula is
    ''' used. Above 0.2 up to 0.45, the second is used. From 0.1 to 0.2 inclusive, the larger of the
    ''' two is used; for example, a slope of 0.15 takes whichever of d50_1 and d50_2 is bigger.
    ''' Outside every band, d50Abt keeps its previous value and erroDeclividade is set.
    ''' </summary>
    Private Sub verificaDeclividadeD50(ByVal declividade As Double)

        If declividade >= 0.01 And declividade < 0.1 Then
            d50Abt = d50_1
        ElseIf declividade > 0.2 And declividade <= 0.45 Then
            d50Abt = d50_2
        ElseIf declividade >= 0.1 And declividade <= 0.2 Then
            If d50_1 > d50_2 Then
                d50Abt = d50_1
            Else
                d50Abt = d50_2
            End If
        Else
            MessageBox.Show("A declividade está fora das condições estabelecidas pela metodologia de cálculo do D50 (Declividade deve ser igual/maior a 0,01 m/m ou igual/menor que 0,45 m/m).", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            erroDeclividade = True
        End If

    End Sub

    ''' <summary>
    ''' Computes both Manning candidates from slope times 1000 times the adopted D50, then picks one
    ''' by slope band. The result goes in manningAbt, and manningHelp records which formula (1 or 2)
    ''' was chosen. Returns False, with a message, when the slope is outside 0.01 to 0.33333.
    ''' </summary>
    Private Function verificaDeclividadeManning(ByVal declividade As Double) As Boolean

        manning_1 = (0.029 * ((declividade * 1000 * d50Adotado) ^ 0.147))
        manning_2 = (0.0273 * ((declividade * 1000 * d50Adotado) ^ 0.159))
        ' Rounding to five places lets a slope typed as 1/3 in decimals (0.333333) pass the
        ' 0.33333 upper limit. The parameter is ByVal, so the caller's slope is not rounded, and
        ' the two candidates above use the unrounded value.
        declividade = Math.Round(declividade, 5)
        If declividade >= 0.01 And declividade < 0.028 Then
            manningAbt = manning_2
            manningHelp = 2
        ElseIf declividade > 0.2 And declividade <= 0.33333 Then
            manningAbt = manning_1
            manningHelp = 1
        ElseIf declividade >= 0.028 And declividade <= 0.2 Then
            If manning_1 > manning_2 Then
                manningAbt = manning_1
                manningHelp = 1
            Else
                manningAbt = manning_2
                manningHelp = 2
            End If
        Else
            MessageBox.Show("A declividade está fora das condições estabelecidas pela metodologia de cálculo do coeficiente de Manning associado ao D50 (Declividade deve ser igual/maior a 0,01 m/m ou igual/menor que 0,33 m/m).", "", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Mean velocity as flow over wetted area; with Double arithmetic, a zero area yields Infinity
    ''' rather than an exception.
    ''' </summary>
    Private Sub calcVelocidadeEsc(ByVal vazao As Double, ByVal area As Double)

        velocidadeEscoamento = vazao / area

    End Sub

    ''' <summary>
    ''' Trapezoid area (b + z·h)·h. Example: bottom 2, side slope 1, depth 0.5 gives (2 + 0.5)·0.5 =
    ''' 1.25.
    ''' </summary>
    Private Sub calcAreaMolhada(ByVal larguraInferior As Double, ByVal profundidade As Double, ByVal inclinacaoLateral As Double)

        areaMolhada = (larguraInferior + (inclinacaoLateral * profundidade)) * profundidade

    End Sub

    ''' <summary>
    ''' Finds normal depth h from Manning's equation rearranged as A^5 − Dif·P^2 = 0, where A = (B +
    ''' a·h)·h, P = B + 2h·√(1+a²) and Dif = (Q·n/√S)^3. Aux(k) holds the coefficient of h^k. (B +
    ''' a·h)^5·h^5 fills powers 5 to 10, Dif·P² fills powers 0 to 2, and powers 3 and 4 stay zero.
    ''' Example: B = 2 and a = 1 give Aux(5..10) = 32, 80, 80, 40, 10, 1. Inside this routine, the
    ''' local y is the slope, not the depth.
    ''' </summary>
    Private Sub calcProfEscoamento()
        Dim Grau As Short
        Dim Limite_Inferior_An, Limite_Superior_An, Grau_Bn, m0 As Single
        Dim i As Object = Nothing
        Dim w, s, y, B, Dif, a, Raix_1 As Single
        Dim vRaix(), Aux(), vRefoma(), vTmGr() As Single
        ReDim vRaix(361)
        ReDim Aux(11)
        ReDim vRefoma(11)
        ReDim vTmGr(2)
        '  Diferença em relação ao original Vb Visual Total ..
        'Passo dos valores de double para single, pois os algoritmos originais trabalham dessa maneira
        w = vazaoProjeto
        s = manningAbt
        y = declividade
        B = baseMenor
        a = inclinacaoLateral
        '  Fim das correções/adaptações ..
        Dif = ((w * s) / (y ^ 0.5)) ^ 3
        Aux(10) = a ^ 5
        Aux(9) = 5 * B * a ^ 4
        Aux(8) = 10 * B ^ 2 * a ^ 3
        Aux(7) = 10 * B ^ 3 * a ^ 2
        Aux(6) = 5 * B ^ 4 * a
        Aux(5) = B ^ 5
        Aux(2) = -(4 * Dif * (1 + a ^ 2))
        Aux(1) = -(4 * Dif * B * (1 + a ^ 2) ^ 0.5)
        Aux(0) = -(B ^ 2) * Dif
        '  Verifica a possível existência de mais de uma raiz para a equação ..
        For i = 0 To 10
            Aux(i) = Verificação_An(Aux, Aux(i), 10)
        Next i
        ' An upper bound for the positive root is built from the coefficient array. Raix_1 becomes
        ' the top end of the search interval.
        Grau_Bn = Bn_Calculo(Aux, 10)
        Limite_Superior_An = An_Calculo(Aux, 10)
        Grau = Grau_Calculo(Aux, 10)
        Raix_1 = LimSuperior(Grau_Bn, Limite_Superior_An, Grau)
        '  Previsão da possível raiz Inferior ..
        vRefoma(10) = Aux(0)
        vRefoma(9) = Aux(1)
        vRefoma(8) = Aux(2)
        vRefoma(5) = Aux(5)
        vRefoma(4) = Aux(6)
        vRefoma(3) = Aux(7)
        vRefoma(2) = Aux(8)
        vRefoma(1) = Aux(9)
        vRefoma(0) = Aux(10)
        For i = 0 To 10
            vRefoma(i) = Verificação_An(vRefoma, vRefoma(i), 10)
        Next i
        Grau_Bn = Bn_Calculo(vRefoma, 10)
        Limite_Superior_An = An_Calculo(vRefoma, 10)
        Grau = Grau_Calculo(vRefoma, 10)
        Limite_Inferior_An = LimSuperior(Grau_Bn, Limite_Superior_An, Grau)
        m0 = LimInferior(Limite_Inferior_An)
        '  ***** Rotina da Biseção os resultados entram aqui ..... *****
        profNormal = Calculo_Profundidade(Aux, Raix_1, m0, 10)

    End Sub

    ''' <summary>
    ''' Shows the chosen D50 rounded to three places; Math.Round's Double result converts implicitly
    ''' to label text.
    ''' </summary>
    Private Sub impressaoResultados01()

        Me.lblD50Resp.Text = Math.Round(d50Abt, 3)

    End Sub

    ''' <summary>
    ''' Shows D0 and D100 to three places; their values are set outside this file.
    ''' </summary>
    Private Sub impressaoResultados02()

        Me.lblD0Resp.Text = Math.Round(d0, 3)
        Me.lblD100Resp.Text = Math.Round(d100, 3)

    End Sub

    ''' <summary>
    ''' Writes every final result to the labels: Manning's n to four places, all lengths and the
    ''' velocity to three. A non-empty Manning label is what lets the tab guard allow tabs beyond 1.
    ''' </summary>
    Private Sub impressaoResultados03()

        Me.lblNumeroManningResp.Text = Math.Round(manningAbt, 4)
        Me.lblProfNormalResp.Text = Math.Round(profNormal, 3)
        Me.lblBaseInferiorResp.Text = Math.Round(baseMenor, 3)
        Me.lblBaseSuperiorResp.Text = Math.Round(bSuperficial, 3)
        Me.lblEenrocamentoResp.Text = Math.Round(eEnrocamento, 3)
        Me.lblEenroc2Resp.Text = Math.Round(eEnrocamento2, 3)
        Me.lblVelocidadeEscoamentoResp.Text = Math.Round(velocidadeEscoamento, 3)

    End Sub

    ''' <summary>
    ''' Resets the bar to an empty 0–100 continuous range and enables Timer1, which starts its Tick
    ''' events.
    ''' </summary>
    Private Sub setProgressBar()

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If

    End Sub

End Class
