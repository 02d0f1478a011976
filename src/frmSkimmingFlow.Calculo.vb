' Sizes a stepped spillway channel in skimming flow from five values typed on the form, then
' shows, draws and reports the results. Calculo_Escadas reads and normalizes the inputs and
' derives the slope, unit discharge and critical depth. It checks cavitation risk at the first
' step, then classifies the flow by slope angle, relative step height S/Yc and relative drop
' height h/Yc. Approximately uniform cases take the depth directly from a friction coefficient,
' while non-uniform cases solve for the depth through resolve_equacao. Any out-of-range input or
' unusable root jumps to one of four warning blocks at the end, and each block sends the user back
' to the first tab and sets controleSkimming to 1.
Option Explicit On

Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Math
Imports MiviLor.frmGeneral
Imports Microsoft.VisualBasic.Compatibility.VB6.Support
Imports MiviLor.modGeral
Imports MiviLor.modPavimentacao
Imports MiviLor.Projeto
Imports MiviLor.MDI
Imports MiviLor.Escadas

Partial Friend Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form


#Region "Cálculo"

    ''' <summary>
    ''' Runs the whole calculation in one pass, and the order of steps matters. The decimal
    ''' separators are normalized first, then the inputs are parsed. The inception-point and
    ''' cavitation results are shown before any range check, so they stay on screen even when a
    ''' later check rejects the inputs. Every successful path ends with the same three calls:
    ''' Impressão_de_resultados_Escadas, Imagem_Escadas and Relatório_Escadas.
    ''' </summary>
    Sub Calculo_Escadas()

        Dim tetha_rad As Double
        Dim tetha As Double
        Dim Coef_max As New Single
        Dim y_representative As New Single
        Dim Y_full As New Single
        Dim Concentration_meanair As New Single
        Dim Y As New Single
        Dim X_energy As New Single
        Dim L3 As New Single
        Dim L4 As New Single
        Dim L_s_Lc As Double
        Dim Lc As Single
        Dim V_rep As Single
        Dim S_Yc As New Single
        Dim y_wall As New Single

        Dim L_s As Double
        Dim F_estrela As Double
        Dim Cs As Double
        Dim Ymean As Double
        Dim Va As Double
        Dim Vac As Double
        Dim q_quadrado As Single
        Dim Yc As Single
        Dim h_star As Single
        Dim L_attrition As Single
        Dim TipoE As String
        Dim Equação_a, Equação_b, Equação_c As String


        ' resolve_equacao fills this array by reference. Only indices 1 to 3 are read back
        ' afterwards.
        Dim vetor(3) As String
        ' Receives the root picked by resolve_equacao. The value -1 means no usable root and leads
        ' to the "no positive real roots" warning at Label1.
        Dim xb As Double

        'verificação dos separadores decimais
        'Vazão de projeto (m^3/s)
        txtVazao_Escadas.Text = Configuração_PV_Escadas(txtVazao_Escadas.Text)
        'Altura da queda  (m)
        txtAltura_Escadas.Text = Configuração_PV_Escadas(txtAltura_Escadas.Text)
        'Comprimento do degrau  (m)
        txtComprimento_Escada.Text = Configuração_PV_Escadas(txtComprimento_Escada.Text)
        'Largura do canal  (m)
        txtLargura_Escadas.Text = Configuração_PV_Escadas(txtLargura_Escadas.Text)
        'Altura equivalente dos degraus (m)
        txtAltura_degr_Escadas.Text = Configuração_PV_Escadas(txtAltura_degr_Escadas.Text)


        'Declaração das variáveis
        Dim Q As New Single
        ' These values are filled by implicit String-to-Single conversion. Option Strict is not
        ' on, so a non-numeric box raises an InvalidCastException at the assignment, and the
        ' conversion follows the current culture's decimal separator.
        Dim h As New Single
        Dim L_degrau As New Single
        Dim b As New Single
        Dim height_degr As New Single

        ' Each text box is rewritten by Configuração_PV_Escadas just above, so the converted text
        ' is the normalized form that the user also sees afterwards.
        Q = txtVazao_Escadas.Text
        h = txtAltura_Escadas.Text
        L_degrau = txtComprimento_Escada.Text
        b = txtLargura_Escadas.Text
        height_degr = txtAltura_degr_Escadas.Text

        'Inclinação da escada(em radianos)
        tetha_rad = Atan(height_degr / L_degrau)
        'Inclinação da escada (em graus)
        tetha = Atan(height_degr / L_degrau) * (180 / 3.141592654)

        'Vazão por unidade de largura (m3/s por m)
        q_quadrado = Q / b

        'Profundidade crítica  (m)
        Yc = Prof_critica_Escadas(Q, b)
        'Altura relativa à profundidade crítica  (m/m)
        S_Yc = height_degr / Yc
        'Altura relativa à profundidade do queda (m/m)
        h_star = h / Yc

        'Comprimento de desenvolvimento do escoamento(Ls)
        L_s = height_degr * Cos(tetha_rad)

        ' Dimensionless roughness Froude number, computed as q divided by the square root of
        ' 9.81·L_s³·sin θ, because ^ binds tighter than /. Example: Q = 3, b = 2, step 0.3 m high
        ' and 0.6 m long gives θ ≈ 26.57°, L_s = 0.3·cos θ ≈ 0.268, 9.81·0.268³·sin θ ≈ 0.0848,
        ' and F_estrela ≈ 1.5 / 0.291 ≈ 5.15.
        F_estrela = Q / b / (9.81 * L_s ^ 3 * Sin(tetha_rad)) ^ 0.5
        'Concentração de ar ao longo do skimming flow (Cs)====
        Cs = 9.719 * Sin(tetha_rad) ^ 0.0796 * F_estrela ^ 0.713 * L_s

        ' Cs and Ymean are empirical power laws in sin θ and F_estrela, both scaled by L_s. Ymean
        ' is the mean depth at the first step, and the velocity Va below follows from it by
        ' continuity.
        Ymean = 0.4034 / (Sin(tetha_rad) ^ 0.04) * F_estrela ^ 0.592 * L_s

        'velocidade da água no primeiro degrau (Va) ======
        Va = Q / b / Ymean

        ' Built only from constants, so the threshold is the same on every run. Exp(1.7391…) ≈
        ' 5.69, 9.91 / 6.69 ≈ 1.48, so Vac ≈ 17.77 m/s.
        Vac = 16.29 + (9.91 / (1 + Exp(1.7391304347826086)))

        ' The two branches together cover every ordinary number. Va below about 17.77 m/s turns
        ' the status label green, and anything at or above it turns the label red. A red result
        ' does not stop the calculation.
        If Va < Vac Then
            lblcondicaoProjeto.BackColor = Color.Green
            lblcondicaoProjeto.Text = "Va < Vcra: Sem risco de cavitação"
        ElseIf Va >= Vac Then
            lblcondicaoProjeto.BackColor = Color.Red
            lblcondicaoProjeto.Text = "Va >= Vcra: Risco de cavitação. Tente outros valores."
        End If


        ' These two calls take the first-step results. They run before the angle and S/Yc checks,
        ' so their output appears even for inputs that are rejected further down.
        ImpressaoResultadosInicioEscoamento(L_s, Cs, Ymean, Va, Vac)

        marcacaoPontoSkimming(Va)

        ''verificação se está no intervalo de cálculos
        If tetha > 5.7 And tetha < 55 Then
            ' L3 and L4 depend only on the slope. L3 is the upper bound on S/Yc for this method,
            ' and L4 separates Type B (S/Yc above L4) from Type A.
            L3 = Lim_superior_Escadas(tetha_rad) 'Limite superior
            L4 = Curva_limite_Escadas(tetha_rad) 'Curva L4
            ' The accepted range is 0.1 ≤ S/Yc < L3. Anything outside it goes to Label4. Together
            ' with the angle test this means every branch below can assume both limits hold.
            If S_Yc >= 0.1 And S_Yc < L3 Then
                ' The slope splits the procedure at 19°, and exactly 19° falls in the first case.
                ' The ≤ 19° side can produce Type A or Type B in every sub-case. The > 19° side
                ' gives only Type A when the flow is approximately uniform.
                Select Case tetha
                    Case Is <= 19
                        ' Returns the relative drop height needed for the flow to reach
                        ' approximately uniform conditions. If h/Yc is at least this value, the
                        ' "Aproxi_uniforme" path is taken and the friction-based depth is used as
                        ' is. Otherwise the depth must be solved from the energy equation.
                        L_attrition = Altura_relativa_Escadas(tetha, S_Yc)
                        If h_star >= L_attrition Then
                            lblAtrito_Escadas.Visible = True
                            lblResp_Atrito_Escadas.Visible = True
                            ' Repositions the result labels in twips converted to pixels (1440
                            ' twips per inch, so 1800 twips ≈ 120 px at 96 dpi). This layout makes
                            ' the friction-length row visible at the bottom. The non-uniform
                            ' branches hide that row and shift the others down by about 155 twips.
                            lblAtrito_Escadas.Top = CInt(TwipsToPixelsY(1800))
                            lblResp_Atrito_Escadas.Top = CInt(TwipsToPixelsY(1800))
                            lblAngulo_Escadas.Top = CInt(TwipsToPixelsY(535))
                            lblResp_Angulo_Escadas.Top = CInt(TwipsToPixelsY(535))
                            lblq_Escadas.Top = CInt(TwipsToPixelsY(855))
                            lblResp_q_Escadas.Top = CInt(TwipsToPixelsY(855))
                            lblYc_Escadas.Top = CInt(TwipsToPixelsY(1170))
                            lblResp_Yc_Escadas.Top = CInt(TwipsToPixelsY(1170))
                            lblConcent_Escadas.Top = CInt(TwipsToPixelsY(1485))
                            lblResp_Concent_Escadas.Top = CInt(TwipsToPixelsY(1485))
                            ' S/Yc above 0.5 uses the "Coef_max" friction coefficient with a zero
                            ' third argument. For 0.1 ≤ S/Yc ≤ 0.5, the Else part uses
                            ' "Coef_max_A" and passes S/Yc, so the coefficient varies with
                            ' relative step height.
                            If S_Yc > 0.5 And S_Yc < L3 Then
                                ' S/Yc < L3 is already known here, so the type depends only on
                                ' whether S/Yc exceeds L4. For example, with L4 = 0.8, S/Yc = 1.0
                                ' is Type B and S/Yc = 0.7 is Type A.
                                If L3 >= S_Yc And L4 < S_Yc Then
                                    TipoE = "Tipo B"
                                    Classificação = "Aproxi_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento aproximadamente uniforme  - Tipo B"
                                Else
                                    TipoE = "Tipo A"
                                    Classificação = "Aproxi_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento aproximadamente uniforme  - Tipo A"
                                End If

                                Coef_max = coef_atrito_Escadas(tetha, "Coef_max", 0)

                                ' The representative (clear-water) depth comes from the critical
                                ' depth, the friction coefficient and the slope. Every later
                                ' depth, velocity and energy value on this path derives from it.
                                y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)

                                'critério para cálculo aproximado de altura de muros em degraus
                                Lc = q_quadrado / y_representative

                                ' The mean air concentration bulks the clear-water depth into
                                ' y_full, the air-water depth. The wall height is then derived
                                ' from that bulked depth, not from the clear-water depth.
                                Concentration_meanair = Conc_media_ar_Escadas(tetha, S_Yc)
                                y_full = Prof_escoamento_Escadas(y_representative, Concentration_meanair)

                                y_wall = Altura_muro_Escadas(y_full)

                                ' V_rep is the clear-water velocity, q over the clear-water depth.
                                ' L_s_Lc is q over the bulked depth, so it is always the smaller
                                ' of the two when y_full exceeds y_representative.
                                V_rep = q_quadrado / y_representative
                                L_s_Lc = q_quadrado / y_full

                                ' The residual energy uses both TipoE and Classificação, so both
                                ' must be set before this call. In this branch L_attrition has
                                ' already been computed for the h/Yc comparison.
                                X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)

                                ' Every value is rounded to three decimals before display, except
                                ' the drop height h, which is rounded to two.
                                Impressão_de_resultados_Escadas(Math.Round(tetha, 3), Math.Round(q_quadrado, 3), Math.Round(Yc, 3), Math.Round(Concentration_meanair, 3), Math.Round(Coef_max, 3), Math.Round(y_full, 3), Math.Round(y_wall, 3), Math.Round(V_rep, 3), Math.Round(X_energy, 3), Math.Round(h, 2), Math.Round(height_degr, 3), Math.Round(L_degrau, 3), Math.Round(L_s_Lc, 3), Math.Round(y_representative, 3))
                                Imagem_Escadas(TipoE, tetha)
                                Relatório_Escadas()
                            Else
                                If L3 >= S_Yc And L4 < S_Yc Then
                                    TipoE = "Tipo B"
                                    Classificação = "Aproxi_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento aproximadamente uniforme  - Tipo B"
                                Else
                                    TipoE = "Tipo A"
                                    Classificação = "Aproxi_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento aproximadamente uniforme  - Tipo A"
                                End If
                                ' Same sequence as the S/Yc > 0.5 path, but the coefficient is
                                ' looked up with "Coef_max_A" and the actual S/Yc.
                                Coef_max = coef_atrito_Escadas(tetha, "Coef_max_A", S_Yc)
                                y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)

                                'critério para cálculo aproximado de altura de muros em degraus
                                Lc = q_quadrado / y_representative

                                Concentration_meanair = Conc_media_ar_Escadas(tetha, S_Yc)
                                y_full = Prof_escoamento_Escadas(y_representative, Concentration_meanair)
                                y_wall = Altura_muro_Escadas(y_full)

                                V_rep = q_quadrado / y_representative
                                L_s_Lc = q_quadrado / y_full

                                X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)

                                Impressão_de_resultados_Escadas(Math.Round(tetha, 3), Math.Round(q_quadrado, 3), Math.Round(Yc, 3), Math.Round(Concentration_meanair, 3), Math.Round(Coef_max, 3), Math.Round(y_full, 3), Math.Round(y_wall, 3), Math.Round(V_rep, 3), Math.Round(X_energy, 3), Math.Round(h, 2), Math.Round(height_degr, 3), Math.Round(L_degrau, 3), Math.Round(L_s_Lc, 3), Math.Round(y_representative, 3))
                                Imagem_Escadas(TipoE, tetha)
                                Relatório_Escadas()
                                ' Returns at once after the report so control does not fall
                                ' through into the warning blocks.
                                Exit Sub
                            End If
                        Else
                            ' When h/Yc is below the attrition limit, the friction-length row is
                            ' hidden and the remaining labels move down to fill the gap. The flow
                            ' is treated as non-uniform, and the depth comes from a root of the
                            ' energy equation instead of directly from the friction coefficient.
                            lblAtrito_Escadas.Visible = False
                            lblResp_Atrito_Escadas.Visible = False
                            lblAngulo_Escadas.Top = CInt(TwipsToPixelsY(690))
                            lblResp_Angulo_Escadas.Top = CInt(TwipsToPixelsY(690))
                            lblq_Escadas.Top = CInt(TwipsToPixelsY(1010))
                            lblResp_q_Escadas.Top = CInt(TwipsToPixelsY(1010))
                            lblYc_Escadas.Top = CInt(TwipsToPixelsY(1325))
                            lblResp_Yc_Escadas.Top = CInt(TwipsToPixelsY(1325))
                            lblConcent_Escadas.Top = CInt(TwipsToPixelsY(1640))
                            lblResp_Concent_Escadas.Top = CInt(TwipsToPixelsY(1640))
                            ' Only the coefficient lookup differs from the S/Yc ≤ 0.5 part below.
                            ' Both parts compute X_energy from the friction-based depth, then
                            ' solve for the actual depth at the downstream end.
                            If S_Yc > 0.5 And S_Yc < L3 Then
                                If L3 >= S_Yc And L4 < S_Yc Then
                                    TipoE = "Tipo B"
                                    Classificação = "Nao_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento não uniforme  - Tipo B"

                                    Coef_max = coef_atrito_Escadas(tetha, "Coef_max", 0)

                                    y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)

                                    X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)

                                    ' 19.62 is twice the 9.81 used above. If the four values are
                                    ' read as cubic coefficients in descending powers of depth y,
                                    ' they give 19.62·y³ − 19.62·X·y² + q² = 0, which is X = y +
                                    ' q²/(19.62·y²). The Type A calls scale the first coefficient
                                    ' by cos θ, making the depth term y·cos θ. y_representative is
                                    ' passed along with the coefficients.
                                    resolve_equacao(19.62, -19.62 * X_energy, 0, q_quadrado ^ 2, vetor, y_representative, xb)

                                Else
                                    TipoE = "Tipo A"
                                    Classificação = "Nao_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento não uniforme  - Tipo A"

                                    Coef_max = coef_atrito_Escadas(tetha, "Coef_max", 0)

                                    y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)

                                    X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)

                                    resolve_equacao(19.62 * Cos(tetha_rad), -19.62 * X_energy, 0, q_quadrado ^ 2, vetor, y_representative, xb)
                                End If

                                ' Copies the three strings that resolve_equacao wrote into vetor
                                ' into separate variables.
                                Equação_c = vetor(1)
                                Equação_b = vetor(2)
                                Equação_a = vetor(3)

                                ' A root of -1 from resolve_equacao means it found no usable root.
                                ' This leads to Label1 without any further results being written.
                                If xb = -1 Then
                                    GoTo Label1
                                Else
                                    ' A root larger than 50 times the friction-based
                                    ' representative depth is rejected through Label2. For
                                    ' example, with y_representative = 0.05 m, any root above 2.5
                                    ' m is refused.
                                    Y = xb
                                    'FORA DO LIMITE PREESTABELECIDO (50yc)
                                    If Y > 50 * y_representative Then
                                        GoTo Label2
                                    Else
                                        'critério para cálculo aproximado de altura de muros em degraus
                                        Lc = q_quadrado / Y

                                        ' From here on, the solved depth Y takes the place of
                                        ' y_representative for the air bulking, the velocities and
                                        ' the displayed depth. Coef_max and X_energy still come
                                        ' from the friction-based depth computed above.
                                        Concentration_meanair = Conc_media_ar_Escadas(tetha, S_Yc)
                                        y_full = Prof_escoamento_Escadas(Y, Concentration_meanair)
                                        y_wall = Altura_muro_Escadas(y_full)

                                        V_rep = q_quadrado / Y
                                        L_s_Lc = q_quadrado / y_full

                                        Impressão_de_resultados_Escadas(Math.Round(tetha, 3), Math.Round(q_quadrado, 3), Math.Round(Yc, 3), Math.Round(Concentration_meanair, 3), Math.Round(Coef_max, 3), Math.Round(y_full, 3), Math.Round(y_wall, 3), Math.Round(V_rep, 3), Math.Round(X_energy, 3), Math.Round(h, 2), Math.Round(height_degr, 3), Math.Round(L_degrau, 3), Math.Round(L_s_Lc, 3), Math.Round(Y, 3))
                                        Imagem_Escadas(TipoE, tetha)
                                        Relatório_Escadas()
                                        ' Leaves before the warning labels. The Else block that
                                        ' follows is skipped anyway because it belongs to the same
                                        ' If.
                                        Exit Sub
                                    End If
                                End If
                            Else
                                If L3 >= S_Yc And L4 < S_Yc Then
                                    TipoE = "Tipo B"
                                    Classificação = "Nao_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento não uniforme  - Tipo B"

                                    ' For 0.1 ≤ S/Yc ≤ 0.5 the coefficient is looked up with
                                    ' "Coef_max_A" and the actual S/Yc. The depth is still solved
                                    ' through the same energy equation as above.
                                    Coef_max = coef_atrito_Escadas(tetha, "Coef_max_A", S_Yc)

                                    y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)

                                    X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)

                                    resolve_equacao(19.62, -19.62 * X_energy, 0, q_quadrado ^ 2, vetor, y_representative, xb)
                                Else
                                    TipoE = "Tipo A"
                                    Classificação = "Nao_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento não uniforme  - Tipo A"

                                    Coef_max = coef_atrito_Escadas(tetha, "Coef_max_A", S_Yc)

                                    y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)

                                    X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)

                                    resolve_equacao(19.62 * Cos(tetha_rad), -19.62 * X_energy, 0, q_quadrado ^ 2, vetor, y_representative, xb)
                                End If

                                Equação_c = vetor(1)
                                Equação_b = vetor(2)
                                Equação_a = vetor(3)

                                ' Same root handling as in the S/Yc > 0.5 branch: -1 goes to
                                ' Label1, and a root above 50·y_representative goes to Label2.
                                If xb = -1 Then
                                    GoTo Label1
                                Else
                                    Y = xb
                                    'FORA DO LIMITE PREESTABELECIDO (50yc)
                                    If Y > 50 * y_representative Then
                                        GoTo Label2
                                    Else
                                        'critério para cálculo aproximado de altura de muros em degraus
                                        Lc = q_quadrado / Y

                                        Concentration_meanair = Conc_media_ar_Escadas(tetha, S_Yc)
                                        y_full = Prof_escoamento_Escadas(Y, Concentration_meanair)
                                        y_wall = Altura_muro_Escadas(y_full)

                                        V_rep = q_quadrado / Y
                                        L_s_Lc = q_quadrado / y_full

                                        Impressão_de_resultados_Escadas(Math.Round(tetha, 3), Math.Round(q_quadrado, 3), Math.Round(Yc, 3), Math.Round(Concentration_meanair, 3), Math.Round(Coef_max, 3), Math.Round(y_full, 3), Math.Round(y_wall, 3), Math.Round(V_rep, 3), Math.Round(X_energy, 3), Math.Round(h, 2), Math.Round(height_degr, 3), Math.Round(L_degrau, 3), Math.Round(L_s_Lc, 3), Math.Round(Y, 3))
                                        Imagem_Escadas(TipoE, tetha)
                                        Relatório_Escadas()
                                        Exit Sub
                                    End If
                                End If
                            End If
                        End If
                    Case Is > 19
                        ' Same attrition test as on the gentler slopes. On slopes above 19°, an
                        ' approximately uniform flow is always labelled Type A, so L4 is not
                        ' consulted in this part.
                        L_attrition = Altura_relativa_Escadas(tetha, S_Yc)
                        If h_star >= L_attrition Then
                            lblAtrito_Escadas.Visible = True
                            lblResp_Atrito_Escadas.Visible = True
                            lblAtrito_Escadas.Top = CInt(TwipsToPixelsY(1800))
                            lblResp_Atrito_Escadas.Top = CInt(TwipsToPixelsY(1800))
                            lblAngulo_Escadas.Top = CInt(TwipsToPixelsY(535))
                            lblResp_Angulo_Escadas.Top = CInt(TwipsToPixelsY(535))
                            lblq_Escadas.Top = CInt(TwipsToPixelsY(855))
                            lblResp_q_Escadas.Top = CInt(TwipsToPixelsY(855))
                            lblYc_Escadas.Top = CInt(TwipsToPixelsY(1170))
                            lblResp_Yc_Escadas.Top = CInt(TwipsToPixelsY(1170))
                            lblConcent_Escadas.Top = CInt(TwipsToPixelsY(1485))
                            lblResp_Concent_Escadas.Top = CInt(TwipsToPixelsY(1485))
                            If S_Yc > 0.5 And S_Yc < L3 Then
                                TipoE = "Tipo A"
                                Classificação = "Aproxi_uniforme"
                                lblClassificacao_Escadas.Text = "Escoamento aproximadamente uniforme  - Tipo A"

                                ' Direct path with the zero-argument coefficient. The depth, air
                                ' bulking, wall height, velocities and residual energy follow the
                                ' same order as in the ≤ 19° case.
                                Coef_max = coef_atrito_Escadas(tetha, "Coef_max", 0)

                                y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)
                                Lc = q_quadrado / y_representative
                                Concentration_meanair = Conc_media_ar_Escadas(tetha, S_Yc)
                                y_full = Prof_escoamento_Escadas(y_representative, Concentration_meanair)
                                y_wall = Altura_muro_Escadas(y_full)
                                V_rep = q_quadrado / y_representative
                                L_s_Lc = q_quadrado / y_full
                                X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)
                                Impressão_de_resultados_Escadas(Math.Round(tetha, 3), Math.Round(q_quadrado, 3), Math.Round(Yc, 3), Math.Round(Concentration_meanair, 3), Math.Round(Coef_max, 3), Math.Round(y_full, 3), Math.Round(y_wall, 3), Math.Round(V_rep, 3), Math.Round(X_energy, 3), Math.Round(h, 2), Math.Round(height_degr, 3), Math.Round(L_degrau, 3), Math.Round(L_s_Lc, 3), Math.Round(y_representative, 3))
                                Imagem_Escadas(TipoE, tetha)
                                Relatório_Escadas()
                                Exit Sub
                            Else
                                ' Here 0.1 ≤ S/Yc ≤ 0.5, so the same direct path runs with
                                ' "Coef_max_A" and the actual S/Yc.
                                TipoE = "Tipo A"
                                Classificação = "Aproxi_uniforme"
                                lblClassificacao_Escadas.Text = "Escoamento aproximadamente uniforme  - Tipo A"
                                Coef_max = coef_atrito_Escadas(tetha, "Coef_max_A", S_Yc)
                                y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)
                                Lc = q_quadrado / y_representative
                                Concentration_meanair = Conc_media_ar_Escadas(tetha, S_Yc)
                                y_full = Prof_escoamento_Escadas(y_representative, Concentration_meanair)
                                y_wall = Altura_muro_Escadas(y_full)
                                V_rep = q_quadrado / y_representative
                                L_s_Lc = q_quadrado / y_full
                                X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)
                                Impressão_de_resultados_Escadas(Math.Round(tetha, 3), Math.Round(q_quadrado, 3), Math.Round(Yc, 3), Math.Round(Concentration_meanair, 3), Math.Round(Coef_max, 3), Math.Round(y_full, 3), Math.Round(y_wall, 3), Math.Round(V_rep, 3), Math.Round(X_energy, 3), Math.Round(h, 2), Math.Round(height_degr, 3), Math.Round(L_degrau, 3), Math.Round(L_s_Lc, 3), Math.Round(y_representative, 3))
                                Imagem_Escadas(TipoE, tetha)
                                Relatório_Escadas()
                                Exit Sub
                            End If
                        Else
                            ' Non-uniform flow on slopes above 19°. Types A and B are again told
                            ' apart by L4, and the depth is solved as on the gentler slopes.
                            lblAtrito_Escadas.Visible = False
                            lblResp_Atrito_Escadas.Visible = False
                            lblAngulo_Escadas.Top = CInt(TwipsToPixelsY(690))
                            lblResp_Angulo_Escadas.Top = CInt(TwipsToPixelsY(690))
                            lblq_Escadas.Top = CInt(TwipsToPixelsY(1010))
                            lblResp_q_Escadas.Top = CInt(TwipsToPixelsY(1010))
                            lblYc_Escadas.Top = CInt(TwipsToPixelsY(1325))
                            lblResp_Yc_Escadas.Top = CInt(TwipsToPixelsY(1325))
                            lblConcent_Escadas.Top = CInt(TwipsToPixelsY(1640))
                            lblResp_Concent_Escadas.Top = CInt(TwipsToPixelsY(1640))
                            ' When S/Yc > 0.5, this block handles the root itself and always
                            ' leaves, either by Exit Sub or by a jump to a warning. The shared
                            ' root handling after the inner End If is therefore reached only when
                            ' S/Yc ≤ 0.5.
                            If S_Yc > 0.5 And S_Yc < L3 Then
                                If L3 >= S_Yc And L4 < S_Yc Then
                                    TipoE = "Tipo B"
                                    Classificação = "Nao_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento não uniforme  - Tipo B"

                                    Coef_max = coef_atrito_Escadas(tetha, "Coef_max", 0)

                                    y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)
                                    X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)
                                    ' Type B passes the plain 19.62 leading coefficient. The Type
                                    ' A call below multiplies it by cos θ.
                                    resolve_equacao(19.62, -19.62 * X_energy, 0, q_quadrado ^ 2, vetor, y_representative, xb)
                                Else
                                    TipoE = "Tipo A"
                                    Classificação = "Nao_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento não uniforme  - Tipo A"

                                    Coef_max = coef_atrito_Escadas(tetha, "Coef_max", 0)

                                    y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)
                                    X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)
                                    resolve_equacao(19.62 * Cos(tetha_rad), -19.62 * X_energy, 0, q_quadrado ^ 2, vetor, y_representative, xb)
                                End If
                                ' Unpacks the strings and tests the root exactly as the ≤ 19°
                                ' branches do.
                                Equação_c = vetor(1)
                                Equação_b = vetor(2)
                                Equação_a = vetor(3)
                                If xb = -1 Then
                                    GoTo Label1
                                Else
                                    Y = xb
                                    If Y > 50 * y_representative Then
                                        GoTo Label2
                                    Else
                                        'critério para cálculo aproximado de altura de muros em degraus
                                        Lc = q_quadrado / Y
                                        Concentration_meanair = Conc_media_ar_Escadas(tetha, S_Yc)
                                        y_full = Prof_escoamento_Escadas(Y, Concentration_meanair)
                                        y_wall = Altura_muro_Escadas(y_full)
                                        V_rep = q_quadrado / Y
                                        L_s_Lc = q_quadrado / y_full
                                        Impressão_de_resultados_Escadas(Math.Round(tetha, 3), Math.Round(q_quadrado, 3), Math.Round(Yc, 3), Math.Round(Concentration_meanair, 3), Math.Round(Coef_max, 3), Math.Round(y_full, 3), Math.Round(y_wall, 3), Math.Round(V_rep, 3), Math.Round(X_energy, 3), Math.Round(h, 2), Math.Round(height_degr, 3), Math.Round(L_degrau, 3), Math.Round(L_s_Lc, 3), Math.Round(Y, 3))
                                        Imagem_Escadas(TipoE, tetha)
                                        Relatório_Escadas()
                                        Exit Sub
                                    End If
                                End If
                            Else
                                If L3 >= S_Yc And L4 < S_Yc Then
                                    TipoE = "Tipo B"
                                    Classificação = "Nao_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento não uniforme  - Tipo B"

                                    ' For 0.1 ≤ S/Yc ≤ 0.5, the coefficient lookup uses
                                    ' "Coef_max_A" with the actual S/Yc. The root is handled after
                                    ' the enclosing If ends.
                                    Coef_max = coef_atrito_Escadas(tetha, "Coef_max_A", S_Yc)
                                    y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)
                                    X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)
                                    resolve_equacao(19.62, -19.62 * X_energy, 0, q_quadrado ^ 2, vetor, y_representative, xb)
                                Else
                                    TipoE = "Tipo A"
                                    Classificação = "Nao_uniforme"
                                    lblClassificacao_Escadas.Text = "Escoamento não uniforme  - Tipo A"

                                    Coef_max = coef_atrito_Escadas(tetha, "Coef_max_A", S_Yc)
                                    y_representative = Prof_representativa_Escadas(Yc, Coef_max, tetha_rad)
                                    X_energy = Energ_residual_Escadas(y_representative, Yc, tetha, tetha_rad, L_attrition, h, TipoE, Classificação)
                                    resolve_equacao(19.62 * Cos(tetha_rad), -19.62 * X_energy, 0, q_quadrado ^ 2, vetor, y_representative, xb)
                                End If
                            End If
                            ' Root handling shared by both S/Yc ≤ 0.5 sub-cases above: -1 goes to
                            ' Label1, and a root over 50·y_representative goes to Label2.
                            Equação_c = vetor(1)
                            Equação_b = vetor(2)
                            Equação_a = vetor(3)
                            If xb = -1 Then
                                GoTo Label1
                            Else
                                Y = xb
                                If Y > 50 * y_representative Then
                                    GoTo Label2
                                Else
                                    'critério para cálculo aproximado de altura de muros em degraus
                                    Lc = q_quadrado / Y
                                    Concentration_meanair = Conc_media_ar_Escadas(tetha, S_Yc)
                                    y_full = Prof_escoamento_Escadas(Y, Concentration_meanair)
                                    y_wall = Altura_muro_Escadas(y_full)
                                    V_rep = q_quadrado / Y
                                    L_s_Lc = q_quadrado / y_full
                                    Impressão_de_resultados_Escadas(Math.Round(tetha, 3), Math.Round(q_quadrado, 3), Math.Round(Yc, 3), Math.Round(Concentration_meanair, 3), Math.Round(Coef_max, 3), Math.Round(y_full, 3), Math.Round(y_wall, 3), Math.Round(V_rep, 3), Math.Round(X_energy, 3), Math.Round(h, 2), Math.Round(height_degr, 3), Math.Round(L_degrau, 3), Math.Round(L_s_Lc, 3), Math.Round(Y, 3))
                                    Imagem_Escadas(TipoE, tetha)
                                    Relatório_Escadas()
                                    Exit Sub
                                End If
                            End If
                        End If
                End Select
            Else
                ' S/Yc fell outside 0.1 ≤ S/Yc < L3.
                GoTo Label4
            End If
        Else
            ' The slope was not strictly between 5.7° and 55°. An angle of exactly 5.7° or 55° is
            ' also rejected.
            GoTo Label3
        End If
        ' Paths that finish inside the Select without their own Exit Sub land here, such as the ≤
        ' 19° approximately uniform path with S/Yc > 0.5. This line stops them from running into
        ' the warning blocks.
        Exit Sub
' Each warning block returns to the first tab, puts the focus on the discharge box and sets
' controleSkimming to 1. No path in this routine sets any other value in controleSkimming.
Label3:
        SSTabEscadas.SelectedIndex = 0
        MessageBox.Show("O cálculo é válido para a faixa de inclinações com ângulos entre 5,7° e 55º.", "Aviso!", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        txtVazao_Escadas.Focus()
        controleSkimming = 1

        Exit Sub
' Shown when the relative step height is outside the range valid for the method.
Label4:
        SSTabEscadas.SelectedIndex = 0
        MessageBox.Show("Os cálculos são válidos para o intervalo 0.1 <= (S/Yc) < (S/Yc)s", "Aviso!", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        txtVazao_Escadas.Focus()
        controleSkimming = 1

        Exit Sub
' Shown when resolve_equacao returns -1. By then the classification label and the first-step
' results have already been updated.
Label1:
        SSTabEscadas.SelectedIndex = 0
        MessageBox.Show("Não ha raizes reais positivas", "Aviso!", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        txtVazao_Escadas.Focus()
        controleSkimming = 1

        Exit Sub
' Shown when the solved depth exceeds 50 times the representative depth. Like Label1, it leaves
' the earlier results on screen.
Label2:
        SSTabEscadas.SelectedIndex = 0
        MessageBox.Show("Os resultados obtidos estão fora do intervalo estabelecido para o cálculo. Tente outros dados.", "Aviso!", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        txtVazao_Escadas.Focus()
        controleSkimming = 1

    End Sub
#End Region

End Class
