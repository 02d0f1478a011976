Option Explicit On

Partial Class frmBueiros
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole culvert check for the current choice. opcao_tipo 1 to 3 are circular pipes
    ''' with one, two or three cells, and 4 to 6 are box sections with one, two or three cells.
    ''' opcao_material must be 1 or 2. opcao_condição 1 is a pressurized run that starts from a
    ''' given upstream depth. opcao_condição 2 first tries open-channel flow and, when the flow
    ''' exceeds the admissible flow, tries orifice flow. Every successful path shows its results and
    ''' leaves through Exit Sub. Every other path ends at BueirosQuadrados or Bueiros_retangulares.
    ''' </summary>
    Public Sub Calculo_bueiros()

        ' Reused scratch table of differences. Indices 0 to 360 serve the coarse degree scans, 0
        ' to 9 the refinement rounds, and 0 and 1 the two neighbour probes. Each stage overwrites
        ' the one before.
        Dim bueiro_hf_adimensional(361) As Single
        ' Polynomial is indexed by power of the unknown depth, and only 0 to 5 are used. limites
        ' uses indices 1 and 2. Both are local, so they start at zero on every call.
        Dim Polynomial(11) As Single, Polynomial_deriv(11) As Single, limites(2) As Single

        ' Area is shared by every branch and both section shapes. In circular scans it is the wet
        ' area at the current trial angle, and in box branches the wet area at the current trial
        ' depth. After a search loop it holds whatever the last evaluation left, so any later read
        ' either recomputes it or uses that leftover. The full-section area Area_cheia is set only
        ' on the single-cell circular path and on the box pressurized paths; the double and triple
        ' circular paths carry their full area as text in bvs instead.
        Dim Area As Single, Area_cheia As Single, PerimetroMolhado As Single
        ' Raio_Hidraulico has two separate uses. On pressurized paths it is the full-section value
        ' handed to Perda_de_carga. Inside every scan it is rebuilt from Área and
        ' Perímetro_Molhado for each trial angle or depth. No value passes from one use to the
        ' other, because each path sets it before reading it.
        Dim Raio_Hidraulico As Single
        ' The entry and exit coefficients are read only when opcao_condição is 1. On open-channel
        ' and orifice paths they stay at their initial zero, and txtCoef_entrada and txtCoef_saida
        ' are neither rewritten nor parsed.
        Dim Coef_entrada As Single, Coef_saida As Single
        ' Vazao_bueiro is the total flow for the whole set of cells and is not reassigned after it
        ' is parsed. Every per-cell figure is derived from it by dividing by 1, 1.9, 2.7, 2 or 3,
        ' depending on branch. Those divisions only make sense while it still holds the raw total.
        Dim Vazao_bueiro As Single, Coef_rugosidade As Single, Declividade As Single
        ' Diametro is read from txtbueiro5 only in the circular branches; the box branches read
        ' that same box into Largura. For a circle, D/4 is the full hydraulic radius, so D = 1.2
        ' gives 0.3 m.
        Dim Comprimento As Single, Diametro As Single
        ' Largura and Profundidade are the inside width and height of one box cell. Box branches
        ' pass the height where circular code passes the diameter. The height therefore drives the
        ' head, the total upstream level, the transition warning and the depth warning.
        Dim Largura As Single, Profundidade As Single
        ' Profundidade_montante is read only on pressurized paths. It feeds
        ' Bueiros.Profundidade_montante and is also printed beside the computed
        ' Profundidade_montante_calc. The call needs its module name because this local Single
        ' hides the unqualified function name inside the Sub.
        Dim ProfundidadeJusante As Single, Profundidade_montante As Single, Profundidade_montante_calc As Single
        ' CargaConduto and Altura_montante are set only where the flow exceeds the admissible
        ' flow. Altura_montante adds half the section height to the head, turning a head measured
        ' from the axis into a level measured from the invert. For example, D = 1.2 and a head of
        ' 0.8 give 1.4.
        Dim PerdaDeCargaConduto As Single, CargaConduto As Single, Altura_montante As Single
        ' Velocidade is assigned on every path just before printing. Because a local with this
        ' name exists, a velocity function from another module has to be called with its module
        ' name, as Esc_Livres.Velocidade is.
        Dim Velocidade As Single
        ' Declive_esgoto_crit and Vazao_esg are set only on open-channel paths (opcao_condição 2).
        ' For two or three cells, Vazao_esg is one cell's admissible flow times 1.9 or 2.7. That
        ' scaled total is both what the flow is compared with and what the report prints.
        Dim Declive_esgoto_crit As Single, Vazao_esg As Single
        ' VazaoOpConduto is the per-cell flow for the pressurized loss and the orifice head.
        ' VazaoOpCanal is the per-cell flow for the depth searches and the target each scan
        ' compares against. In multi-cell branches the two can differ, since one uses the 1.9 or
        ' 2.7 divisor and the other 2 or 3.
        Dim VazaoOpConduto As Single, VazaoOpCanal As Single
        ' temporário is a scratch difference. After a scan step it is the latest flow difference;
        ' after Minimo over the two probes it is the smaller probe difference, which the following
        ' Select Case matches against the entries. aux holds the cubed Manning term (Q n / √S)^3
        ' of the box polynomials.
        Dim temporário As Single, aux As Single
        ' Vazao is Double but the scan table is Single, so every difference is narrowed when
        ' stored. Near 1 m³/s a Single resolves steps of about 0.00000012, so the 0.000001
        ' stopping tolerance is only about eight Single steps wide. Vazao_ret is used only for the
        ' box check of the polynomial root against Manning.
        Dim Vazao As Double, Vazao_ret As Single
        ' Largura_c is the free-surface width at a trial angle. Only Crítico reads it, in the
        ' circular critical-depth scans.
        Dim Largura_c As Single
        ' Profundidade_c is the uniform-flow depth of one cell and is the value every depth
        ' warning tests. Profundidade_c2 is the critical depth and is only printed. On orifice
        ' paths Profundidade_c is still computed so it can be reported beside the head.
        Dim Profundidade_c As Single, Profundidade_c2 As Single
        ' bn_r, An_r and w_r are recomputed just before each LimSuperior call, first from
        ' Polynomial and then from its reversed copy. The values taken from the first polynomial
        ' therefore never reach the second bound.
        Dim bn_r As Single, An_r As Single, w_r As Short
        ' limS is the depth bound taken from the polynomial itself. limU is the same kind of bound
        ' for the reversed polynomial, and LimInferior turns it into limL. Only limS and limL
        ' reach Calculo_Profundidade.
        Dim limS As Single, limU As Single, limL As Single
        ' These are Double because they carry fractional angles and offsets. passo and indice also
        ' index the Single table, and posicao doubles as a loop counter over the polynomial
        ' coefficients.
        Dim passo As Double, indice As Double, posicao As Double
        ' min2 holds the smallest difference of the current ten-point window. It is compared with
        ' the entries without Math.Abs, which gives the same result because every stored entry is
        ' already an absolute value.
        Dim min As Double, min2 As Double
        ' All angles are in degrees. They are Double so that offsets as fine as 0.00000001 survive
        ' addition to values near 360. teta1 and teta2 are the left and right probes, and tetaBase
        ' is the start of the current ten-point window.
        Dim teta As Double, teta1 As Double, teta2 As Double, tetaBase As Double
        ' z only counts refinement rounds from 1 to 8. Nothing inside those loops reads it, so its
        ' Single type has no effect on the angles.
        Dim z As Single
        ' p is the uniform depth divided by the diameter and is used only in the circular
        ' warnings. For example, D = 1.2 and a depth of 1.0 give p ≈ 0.833, which triggers the
        ' warning.
        Dim p As Double
        ' Tipo_bueiro takes the text from Tipo_de_bueiro and is passed unchanged to both the
        ' printing routine and the figure routine, so both describe the same section.
        Dim Tipo_bueiro As String
        ' avs and titulo are the message text and caption. bvs is the message style as text, "64".
        ' In the double and triple circular pressurized paths it first carries the full-section
        ' area as text, and that use is finished before any message appears.
        Dim avs As String, bvs As String, titulo As String

        ' opcao_tipo, opcao_material and opcao_condição are not declared in this Sub; it reads
        ' them but never changes them. In cases 1 to 3 the uniform and critical depths come from
        ' searches over a central angle in a circle. In cases 4 to 6 the open-channel depth comes
        ' from a fifth-degree polynomial for a rectangle.
        Select Case opcao_tipo
            'BUEIROS SIMPLES
            Case 1
                ' Materials 1 and 2 share every calculation. Within this Sub, opcao_material only
                ' picks this case over Case Else and is passed on to Tipo_de_bueiro.
                Select Case opcao_material
                    Case 1, 2
                        ' The two conditions need different inputs. The pressurized case reads
                        ' both coefficients and seven boxes; the open-channel case reads six boxes
                        ' and no coefficients. A condition other than 1 or 2 matches neither case
                        ' and parses nothing.
                        Select Case opcao_condição
                            ' On a pressurized run the whole section is taken as full, so no angle
                            ' or depth search is done. The result depends only on the full area,
                            ' the full hydraulic radius, the loss and the typed upstream depth.
                            Case 1
                                ' Each box is passed through Configuração_PV_bueiros and written
                                ' back before any CSng, so the parse reads the rewritten text.
                                ' CSng throws on text it cannot convert, and nothing in this Sub
                                ' catches the error.
                                txtCoef_entrada.Text = Configuração_PV_bueiros(txtCoef_entrada.Text)
                                txtCoef_saida.Text = Configuração_PV_bueiros(txtCoef_saida.Text)
                                ' txtbueiro1 holds the total flow in m³/s. For a single cell this
                                ' total is also the per-cell flow, so no divisor appears anywhere
                                ' in this branch.
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)
                                ' txtbueiro7, the upstream depth for circles, is rewritten and
                                ' parsed only in this pressurized case. The open-channel case
                                ' below leaves it untouched.
                                txtbueiro7.Text = Configuração_PV_bueiros(txtbueiro7.Text)

                                ' For circular pressurized runs, txtbueiro5 is the diameter,
                                ' txtbueiro6 the downstream depth and txtbueiro7 the upstream
                                ' depth.
                                Coef_entrada = CSng(txtCoef_entrada.Text)
                                Coef_saida = CSng(txtCoef_saida.Text)
                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                ' In this branch the slope reaches only
                                ' Bueiros.Profundidade_montante. The velocity and the loss are
                                ' computed on the full section and do not use it.
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Diametro = CSng(txtbueiro5.Text)
                                ProfundidadeJusante = CSng(txtbueiro6.Text)
                                ' The typed upstream depth is both an input to
                                ' Bueiros.Profundidade_montante and a printed value. The report
                                ' shows it even though the computed depth is the one tested
                                ' against the ceiling.
                                Profundidade_montante = CSng(txtbueiro7.Text)

                                ' Funcionamento_bueiro, Regime_bueiro and tipoCanal are not
                                ' declared in this Sub. They keep their values after it returns,
                                ' and a branch that does not set one leaves the earlier value.
                                Funcionamento_bueiro = "Conduto Forçado"

                                'Mudanças efetuadas no dia 12/03/2010
                                VazaoOpConduto = Vazao_bueiro
                                'Calculo da área molhada, raio hidráulico e velocidade em condutos cheios
                                Raio_Hidraulico = Diametro / 4
                                ' Full circle. For example, D = 1 gives 0.7854 m², and the
                                ' hydraulic radius above gives 0.25 m.
                                Area_cheia = 3.141592654 * Diametro ^ 2 / 4
                                ' The single-cell path gets its velocity from
                                ' Esc_Livres.Velocidade with Area_cheia. The double and triple
                                ' circular paths use Velocidade_bueiro and pass the area through
                                ' text. With D = 1.2 the full area here is about 1.131 m².
                                Velocidade = Esc_Livres.Velocidade(Vazao_bueiro, Area_cheia)

                                'Cálculo da perda de carga no bueiro
                                PerdaDeCargaConduto = Perda_de_carga(Coef_entrada, Coef_saida, Raio_Hidraulico, Velocidade, Coef_rugosidade, Comprimento)
                                'Cálculo da altura de montante para o bueiro ligado a um PV
                                Profundidade_montante_calc = Bueiros.Profundidade_montante(Profundidade_montante, Declividade, Comprimento, PerdaDeCargaConduto)

                                ' The value read into ProfundidadeJusante acts as the ceiling. A
                                ' computed upstream depth equal to it or above ends the run at
                                ' BueirosQuadrados.
                                If Profundidade_montante_calc < ProfundidadeJusante Then
                                    ' Tipo_de_bueiro is called only after the check passes. A
                                    ' failing run reaches the message label without building any
                                    ' type text.
                                    Tipo_bueiro = Tipo_de_bueiro(Diametro, opcao_tipo, opcao_material, 0)

                                    ' Apresentacao4 receives seven captions in order. The
                                    ' pressurized form fills five and sends two empty strings. The
                                    ' open-channel forms fill all seven, and the orifice forms
                                    ' fill six with an empty seventh.
                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Perda de carga (m)", _
                                            "Profundidade montante (m)", _
                                            "Velocidade do Escoamento (m/s)", _
                                            "", "")
                                    ' Every path passes two texts and nine numbers. Here the loss
                                    ' and the computed upstream depth come first, matching the
                                    ' third and fourth captions, and the velocity travels in the
                                    ' eighth numeric slot. Each number is rounded to four decimals
                                    ' before the call, so 0.123456 is sent as 0.1235.
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(PerdaDeCargaConduto, 4), _
                                            Math.Round(Profundidade_montante_calc, 4), _
                                            Math.Round(Profundidade_montante, 4), _
                                            Math.Round(Diametro, 4), _
                                            Math.Round(Comprimento, 4), _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            0, _
                                            Math.Round(Velocidade, 4), _
                                            0)
                                    ' The last three arguments are zeros on pressurized paths.
                                    ' Open-channel calls put Regime_bueiro in the first of them,
                                    ' and orifice calls put the head and the section height in the
                                    ' other two.
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, 0, 0, 0)
                                    ' Relatório_bueiros takes no arguments. On every successful
                                    ' path it is called after the results are printed and the
                                    ' figure is drawn.
                                    Relatório_bueiros()
                                    ' This Exit Sub is needed. Without it, execution leaves the
                                    ' Select blocks, runs into BueirosQuadrados and shows the
                                    ' failure message after a valid result.
                                    Exit Sub
                                Else
                                    ' Before this jump the text boxes have already been rewritten
                                    ' and Funcionamento_bueiro set to "Conduto Forçado". The
                                    ' failure path undoes neither.
                                    GoTo BueirosQuadrados
                                End If

                            ' For circles in the open-channel case, the slope test picks the
                            ' regime, and the admissible flow then decides between channel and
                            ' orifice. Both outcomes still search the uniform depth of the actual
                            ' flow.
                            Case 2
                                ' The coefficient boxes are left alone here, because neither the
                                ' channel nor the orifice calculation reads them.
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)

                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Diametro = CSng(txtbueiro5.Text)
                                ' On this path txtbueiro6 matters only if the flow falls through
                                ' to the orifice branch, where it becomes the ceiling for the
                                ' total upstream level. A channel result only prints it.
                                ProfundidadeJusante = CSng(txtbueiro6.Text)

                                'Cálculo da declividade crítica para bueiros
                                Declive_esgoto_crit = Declividade_critica_bueiros(Coef_rugosidade, Diametro, opcao_tipo, 0)

                                'Comparação da declividade real com a declividade crítica
                                If Declividade < Declive_esgoto_crit Then
                                    ' A slope exactly equal to the critical slope counts as
                                    ' supercritical.
                                    Regime_bueiro = "Subcrítico"
                                    'Cálculo da vazão admissível para o esgoto
                                    Vazao_esg = Vazao_admissivel_bueiros(Diametro, Declividade, Coef_rugosidade, opcao_tipo, Regime_bueiro, 0)
                                    ' tipoCanal receives the same text as Regime_bueiro. This Sub
                                    ' writes it but never reads it, and the value remains after
                                    ' the Sub returns.
                                    tipoCanal = "Subcrítico"
                                Else
                                    ' The regime text is an argument of Vazao_admissivel_bueiros.
                                    ' The outcome of the slope test therefore changes the
                                    ' admissible flow itself, not only the printed label.
                                    Regime_bueiro = "Supercrítico"
                                    'Cálculo da vazão admissível para o esgoto
                                    Vazao_esg = Vazao_admissivel_bueiros(Diametro, Declividade, Coef_rugosidade, opcao_tipo, Regime_bueiro, 0)
                                    tipoCanal = "Supercrítico"
                                End If

                                'Comparação entre a vazão do bueiro e a obtida para o esgoto admissível
                                If Vazao_bueiro <= Vazao_esg Then

                                    'Calculo de condutos livres
                                    Funcionamento_bueiro = "Canal"
                                    ' A flow exactly equal to the admissible flow still runs as a
                                    ' channel.
                                    VazaoOpCanal = Vazao_bueiro

                                    'Cálculo para encontrar o ângulo central referente à vazaoOpCanal
                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    ' This is a coarse scan, one degree at a time. The array index
                                    ' equals the central angle in degrees. Element 0 holds the
                                    ' target flow, which is the difference for an empty section
                                    ' carrying no flow. Manning flow in a circle peaks before the
                                    ' pipe is full, so a flow near capacity can match two angles;
                                    ' the smaller difference decides.
                                    For passo = 1 To 360
                                        ' passo is Double, so teta takes the whole degrees 1 to
                                        ' 360 in this scan. When the loop ends, teta is left at
                                        ' 360.
                                        teta = passo
                                        ' For circles, Área and Perímetro_Molhado take the angle,
                                        ' the diameter, 0 and the shape text. Box calls instead
                                        ' pass the width first and the depth second.
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        ' Manning with "Vazão" gives the flow this partly filled
                                        ' section carries at Declividade and Coef_rugosidade. The
                                        ' scan compares that flow with the target.
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        ' The absolute value ranks overshoot and undershoot alike.
                                        ' For a target of 0.50, trial flows of 0.48 and 0.53 give
                                        ' differences of 0.02 and 0.03, so the angle giving 0.48
                                        ' ranks better.
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next

                                    'Cálculo para incrementação 0,1 no ângulo central
                                    min = Minimo(bueiro_hf_adimensional, 360)
                                    ' The loop matches the minimum back to an angle. When several
                                    ' angles hold the same difference, the last one wins, because
                                    ' posicao is overwritten on every match.
                                    For indice = 0 To 360
                                        ' If Minimo returns a value that equals no entry, posicao
                                        ' keeps its earlier value. On the first scan of a call
                                        ' that value is 0, because locals start at zero.
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    ' Probing 0.1 degree on each side shows whether the root lies
                                    ' below or above the best whole degree. Elements 0 and 1 are
                                    ' overwritten with these two differences, so the coarse table
                                    ' is no longer intact after this point.
                                    teta1 = posicao - 0.1
                                    ' When posicao is 0, the left probe falls at −0.1 degree. This
                                    ' happens with a target flow of zero: entry 0 then holds 0 and
                                    ' is the smallest unless some angle matches it exactly.
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    ' Only indices 0 and 1 are passed, so Minimo works on the two
                                    ' probe differences just stored.
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    ' Select Case takes the first case that matches. When both
                                    ' probes give the same difference, the left one wins and the
                                    ' window starts one degree lower.
                                    Select Case temporário
                                        ' If neither case matches, for example because a
                                        ' difference is NaN, teta keeps the 360 left by the coarse
                                        ' loop. The refinement windows then start from there.
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    ' tetaBase is the start of a ten-step window. If the left
                                    ' probe won, the window starts one degree below posicao. If
                                    ' the right probe won, it starts at posicao. For example, with
                                    ' posicao = 57, round 1 scans 56.0 to 56.9 or 57.0 to 57.9.
                                    tetaBase = teta
                                    z = 0
                                    ' From here on, min no longer holds a residual. It is the step
                                    ' divisor of the refinement: 10 in the first round, then
                                    ' multiplied by 10 after each round. The steps are therefore
                                    ' 0.1, 0.01 and so on, down to 0.00000001 degree in round 8.
                                    min = 10
                                    ' Each round costs ten scan evaluations, two probes and one
                                    ' evaluation at the new window start. Eight full rounds
                                    ' therefore make at most 104 Manning evaluations.
                                    For z = 1 To 8
                                        ' passo runs from 0 to 9, so a window holds ten points.
                                        ' Its last point, tetaBase + 0.9 / min, sits one step
                                        ' short of where the next window of the same size would
                                        ' start.
                                        For passo = 0 To 9
                                            ' For a window starting at 57.4, round 2 (min = 100)
                                            ' scans 57.40, 57.41 and so on up to 57.49. Round 3
                                            ' (min = 1000) scans steps of 0.001 inside the window
                                            ' it selects.
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                            Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                            Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            ' Only entries 0 to 9 are rewritten here. The higher
                                            ' entries still hold coarse-scan values, and Minimo is
                                            ' called with 9 for this window.
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        'Cálculo para incrementação 0,01 no ângulo central
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            ' posicao now stops being a degree index and becomes
                                            ' an offset inside the current window, in degrees. For
                                            ' example, best passo 4 in round 1 (min = 10) gives
                                            ' posicao = 0.4. If several entries tie, the last one
                                            ' wins.
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        ' The two probes sit one tenth of the current step on
                                        ' either side of the best scanned angle. For example,
                                        ' tetaBase 57 and posicao 0.4 in round 1 give probes at
                                        ' 57.39 and 57.41.
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        ' If min2 matched no entry, posicao keeps its earlier
                                        ' value. In round 1 that is still the whole coarse degree,
                                        ' so with tetaBase 56 and posicao 57 the probes would land
                                        ' near 112.99 and 113.01.
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        ' Entry 0 now holds the left-probe difference, replacing
                                        ' the scan value for passo 0.
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        ' This is an absolute tolerance of 0.000001 on the flow
                                        ' difference, whatever the size of the flow. Exit For
                                        ' leaves the For z loop, because the passo loop has
                                        ' already closed.
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            ' Exit For leaves tetaBase at the start of the window
                                            ' just scanned. After an early exit in round 3, the
                                            ' depth comes from an angle within about 0.01 degree
                                            ' of the probe that converged.
                                            Exit For
                                        End If
                                        ' With min = 10 the right probe sits 0.01 degree above the
                                        ' best scanned point; with min = 100 it sits 0.001 above.
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        ' Entry 1 is tested only after the left probe has missed.
                                        ' When both probes are within tolerance, the left one ends
                                        ' the loop.
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                ' The next window covers one step of the current
                                                ' grid. If the left probe won, it starts one step
                                                ' below the best point. For example, 57.41 winning
                                                ' gives tetaBase 57.4 and round 2 scans 57.40 to
                                                ' 57.49. 57.39 winning gives 57.3 and scans 57.30 to
                                                ' 57.39.
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        ' The flow at the new window start is recomputed each
                                        ' round. When all eight rounds run without an early exit,
                                        ' Area leaves the loop holding the area at the final
                                        ' tetaBase.
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(tetaBase, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        ' After round 8, min has reached 1,000,000,000. Each later
                                        ' search assigns min again before reading it.
                                        min = min * 10
                                    Next

                                    ' Depth is always taken at tetaBase, the start of the last
                                    ' window, whichever way the loop ended. Any angle stored in
                                    ' teta inside the loop is overwritten here.
                                    teta = tetaBase
                                    ' teta is the central angle in degrees, and teta * pi / 360 is
                                    ' half of it in radians. For example, teta 180 gives cos 0 and
                                    ' a depth of D/2. With D = 1, teta 57 gives (1 - cos 28.5°) *
                                    ' 0.5 ≈ 0.061 m.
                                    Profundidade_c = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diametro)

                                    'Cálculo da velocidade associada à lâmina de esgoto
                                    Area = Área(teta, Diametro, 0, "Circular")
                                    ' Area is recomputed at the final angle, so this velocity
                                    ' matches the reported depth.
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)

                                    'Cálculo para encontrar o ângulo central referente à profundidade crítica
                                    VazaoOpCanal = Vazao_bueiro
                                    ' Element 0 is reset to the target flow for the critical scan.
                                    ' A zero angle is again a candidate, with a difference equal
                                    ' to the flow itself.
                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    ' The critical-depth scan stops at 359 degrees, so it never
                                    ' evaluates the full circle, where a circular section has zero
                                    ' top width. The array's high entries still hold values from
                                    ' the Manning scan, so only indices up to 359 are searched.
                                    For passo = 1 To 359
                                        ' The critical scan also steps in whole degrees, from 1 to
                                        ' 359. When it ends, teta is left at 359.
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        ' The top width is taken at the same angle, diameter and
                                        ' shape text as the area, so each trial pairs a matching
                                        ' area and width.
                                        Largura_c = Largura_Superficial(teta, Diametro, 0, "Circular")
                                        ' Crítico with "Vazão" gives the flow for which this area
                                        ' and top width would be critical. The scan looks for the
                                        ' angle where that flow equals the actual per-cell flow.
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next
                                    'Cálculo para incrementação 0,1 no ângulo central
                                    min = Minimo(bueiro_hf_adimensional, 359)
                                    ' As in the Manning scan, when two angles tie the later one
                                    ' wins. A tie between 120 and 121 degrees picks 121.
                                    For indice = 0 To 359
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    ' These probes mirror the uniform-depth ones but evaluate
                                    ' Crítico. The window for the critical search is chosen from
                                    ' critical-flow differences alone.
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    Largura_c = Largura_Superficial(teta1, Diametro, 0, "Circular")
                                    Vazao = Crítico(Area, Largura_c, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    Largura_c = Largura_Superficial(teta2, Diametro, 0, "Circular")
                                    Vazao = Crítico(Area, Largura_c, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    ' tetaBase for the critical search starts afresh from this
                                    ' scan. The uniform and critical searches share only the
                                    ' scratch table, which each one overwrites.
                                    tetaBase = teta
                                    z = 0
                                    ' min is reset to 10 because the coarse minimum stored in it
                                    ' is no longer needed once posicao has been found.
                                    min = 10
                                    ' If no probe reaches the tolerance, teta leaves this loop as
                                    ' the last angle scanned in round 8. If a probe does reach it,
                                    ' teta is that probe. Both lie inside the last window, and
                                    ' Profundidade_c2 below uses teta as it stands.
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            Largura_c = Largura_Superficial(teta, Diametro, 0, "Circular")
                                            ' Each trial evaluates the area, the top width and
                                            ' Crítico, so one round makes thirty calls for its ten
                                            ' points before the probes.
                                            Vazao = Crítico(Area, Largura_c, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        'Cálculo para incrementação 0,01 no ângulo central
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            ' In round 1 a best passo of 7 gives posicao 0.7. In
                                            ' round 4 (min = 10000) the same passo gives 0.0007.
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(teta1, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        ' With flows around 2 m³/s a Single resolves about
                                        ' 0.00000024, so this tolerance spans roughly four Single
                                        ' steps. Larger flows leave fewer steps before the
                                        ' tolerance can no longer be met.
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(teta2, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                ' This is the same window rule as in the uniform
                                                ' search: a left-probe win moves the window start
                                                ' one step below the best point.
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(tetaBase, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next

                                    'Cálculo da profundidade crítica
                                    Profundidade_c2 = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diametro)

                                    Tipo_bueiro = Tipo_de_bueiro(Diametro, opcao_tipo, opcao_material, 0)

                                    ' All seven captions are filled on channel paths: type,
                                    ' hydraulic condition, critical slope, critical depth,
                                    ' admissible flow, uniform depth and the velocity at that
                                    ' depth.
                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Declividade crítica (m/m)", _
                                            "Profundidade crítica (m)", _
                                            "Vazão admissível (m³/s)", _
                                            "Profundidade Operacional em Escoamento Uniforme (m)", _
                                            "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)")
                                    ' The first four numbers follow the captions: critical slope,
                                    ' critical depth, admissible flow and uniform depth. The
                                    ' velocity goes last, in the ninth numeric slot, and the
                                    ' diameter and length sit in between.
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(Declive_esgoto_crit, 4), _
                                            Math.Round(Profundidade_c2, 4), _
                                            Math.Round(Vazao_esg, 4), _
                                            Math.Round(Profundidade_c, 4), _
                                            Math.Round(Diametro, 4), _
                                            Math.Round(Comprimento, 4), _
                                            0, _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            Math.Round(Velocidade, 4))

                                    '16/10/2010
                                    p = Profundidade_c / Diametro

                                    ' For a circle, depth cannot exceed D, so the warning in
                                    ' practice fires when depth reaches 80% of the diameter or
                                    ' more. For example, D = 1 and depth 0.85 give p = 0.85.
                                    If Diametro < Profundidade_c Or (p >= 0.8 And p <= 1) Then
                                        ' Or and And do not short-circuit in Visual Basic, so both
                                        ' sides are evaluated. With a zero diameter the depth is
                                        ' also zero, p is NaN, every comparison is False and no
                                        ' warning appears.
                                        avs = "A profundidade operacional é superior à altura do bueiro."
                                        ' "64" converts to the message box style value 64, the
                                        ' information icon.
                                        bvs = CStr(64)
                                        ' A uniform angle of 250 degrees gives p ≈ 0.787 and no
                                        ' warning. An angle of 260 degrees gives p ≈ 0.821, which
                                        ' shows this message.
                                        titulo = "Aviso!"
                                        MsgBox(avs, bvs, titulo)
                                        ' The labels are blanked only after the modal box closes.
                                        ' Anything Figura_bueiros or Relatório_bueiros reads from
                                        ' them then sees "-".
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    ' Channel paths hand Regime_bueiro to the figure. It holds the
                                    ' regime set by the slope test earlier in this same call.
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else

                                    'Cálculo da altura de carga do conduto
                                    VazaoOpConduto = Vazao_bueiro
                                    ' For circular sections Altura_de_carga gets the diameter and
                                    ' 0. Box sections pass the height and the width in the last
                                    ' slot.
                                    CargaConduto = Altura_de_carga(VazaoOpConduto, Diametro, opcao_tipo, 0)

                                    'Cálculo da altura total do NA a montante
                                    Altura_montante = CargaConduto + Diametro / 2

                                    ' For a single cell the open-channel target is the whole flow,
                                    ' the same value already used for the head.
                                    VazaoOpCanal = Vazao_bueiro

                                    'Cálculo para encontrar o ângulo central referente à vazaoOpCanal
                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    ' This branch still searches the uniform depth of the full
                                    ' flow, with the same coarse scan and eight-round refinement
                                    ' as the channel case. The depth is only reported beside the
                                    ' head.
                                    For passo = 1 To 360
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next
                                    'Cálculo para incrementação 0,1 no ângulo central
                                    min = Minimo(bueiro_hf_adimensional, 360)
                                    ' As before, the last tied angle wins. On this path entry 0
                                    ' holds the whole flow as the zero-angle difference.
                                    For indice = 0 To 360
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    ' The head and total level are already fixed before this
                                    ' refinement starts. Nothing computed in it can change the
                                    ' orifice decision below, which reads only Altura_montante and
                                    ' ProfundidadeJusante.
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                            Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                            Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        'Cálculo para incrementação 0,01 no ângulo central
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        ' A probe within tolerance ends refinement early. Only the
                                        ' window start is used after the loop, and only Area keeps
                                        ' a trace of the probe.
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(tetaBase, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next

                                    teta = tetaBase
                                    ' A central angle of 240 degrees gives (1 − cos 120°) × 0.5 D
                                    ' = 0.75 D, so D = 1.2 gives a uniform depth of 0.9 m.
                                    Profundidade_c = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diametro)

                                    ' Only a total water level below ProfundidadeJusante is
                                    ' accepted as an orifice. Equality goes to the failure label.
                                    ' The level is the head plus half the diameter; for example,
                                    ' head 0.9 and D = 1 give 1.4.
                                    If Altura_montante < ProfundidadeJusante Then

                                        ' If the check fails, this path never assigns
                                        ' Funcionamento_bueiro. It keeps whatever value it held
                                        ' before the call.
                                        Funcionamento_bueiro = "Orifício"
                                        'Cálculo da velocidade associada à lâmina de esgoto
                                        Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)
                                        Tipo_bueiro = Tipo_de_bueiro(Diametro, opcao_tipo, opcao_material, 0)

                                        ' The orifice form has six captions: type, condition, head
                                        ' from the axis, total upstream level, uniform depth and
                                        ' its velocity. The seventh is empty.
                                        Apresentacao4("Tipo de bueiro", _
                                                "Condição de funcionamento hidráulico do bueiro", _
                                                "Carga a partir do eixo da obra (m)", _
                                                "Altura total do NA a montante (m)", _
                                                "Profundidade Operacional em Escoamento Uniforme (m)", _
                                                "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)", _
                                                "")
                                        ' The head and total level lead, then the uniform depth
                                        ' and the velocity, in the caption order. The remaining
                                        ' slots carry the ceiling, the length and the diameter.
                                        Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                                Funcionamento_bueiro, _
                                                Math.Round(CargaConduto, 4), _
                                                Math.Round(Altura_montante, 4), _
                                                Math.Round(Profundidade_c, 4), _
                                                Math.Round(Velocidade, 4), _
                                                Math.Round(ProfundidadeJusante, 4), _
                                                Math.Round(Comprimento, 4), _
                                                Math.Round(Diametro, 4), _
                                                Math.Round(Comprimento, 4), _
                                                0)

                                        '16/10/2010
                                        p = Profundidade_c / Diametro

                                        ' The same 80% rule as in the channel case applies. A
                                        ' depth of 0.9 in a 1.2 m pipe gives p = 0.75 and no
                                        ' warning, while a depth of 1.0 gives 0.833 and a warning.
                                        If Diametro < Profundidade_c Or (p >= 0.8 And p <= 1) Then
                                            avs = "A profundidade operacional é superior à altura do bueiro."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                            ' Orifice paths blank labels 5 and 6, while channel
                                            ' paths blank labels 7 and 6.
                                            lblResposta5_bueiro.Text = "-"
                                            lblResposta6_bueiro.Text = "-"
                                        End If
                                        '09/2013
                                        If CargaConduto <= 1.2 * Diametro / 2 Then
                                            ' Reached when the head is at most 0.6 of the
                                            ' diameter. For example, D = 1 warns at a head of 0.6
                                            ' m or less. This is only a warning; the orifice
                                            ' result stays.
                                            avs = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                            ' The depth warning and this transition warning are
                                            ' tested independently. One run can show both, one
                                            ' after the other, before the figure is drawn.
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                        End If

                                        ' The figure receives the head and the diameter. This
                                        ' single-cell call passes 0 in the regime slot, where the
                                        ' double and triple orifice calls pass Regime_bueiro.
                                        Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, 0, CargaConduto, Diametro)
                                        Relatório_bueiros()
                                        Exit Sub
                                    Else
                                        ' On failure, the uniform-depth search and the velocity
                                        ' have already been computed. They are discarded when the
                                        ' Sub ends at the message.
                                        GoTo BueirosQuadrados
                                    End If

                                End If
                        End Select
                    Case Else
                        ' Any material other than 1 or 2 fails at once, before any field is read.
                        GoTo BueirosQuadrados
                End Select

            'BUEIROS DUPLOS
            Case 2
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            Case 1
                                'Bueiro duplo funcionando como conduto
                                txtCoef_entrada.Text = Configuração_PV_bueiros(txtCoef_entrada.Text)
                                txtCoef_saida.Text = Configuração_PV_bueiros(txtCoef_saida.Text)
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)
                                txtbueiro7.Text = Configuração_PV_bueiros(txtbueiro7.Text)

                                Coef_entrada = CSng(txtCoef_entrada.Text)
                                Coef_saida = CSng(txtCoef_saida.Text)
                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Diametro = CSng(txtbueiro5.Text)
                                ProfundidadeJusante = CSng(txtbueiro6.Text)
                                Profundidade_montante = CSng(txtbueiro7.Text)

                                ' Two pipes share the pressurized flow through a divisor of 1.9. A
                                ' total of 2.85 m³/s gives 1.5 m³/s per pipe for the velocity and
                                ' loss.
                                Funcionamento_bueiro = "Conduto Forçado"

                                'Mudanças efetuadas no dia 12/03/2010
                                VazaoOpConduto = Vazao_bueiro / 1.9
                                'Calculo da área molhada, raio hidráulico e velocidade em condutos cheios
                                Raio_Hidraulico = Diametro / 4
                                ' The full-section area passes through a String and back to Single
                                ' before it is used. bvs is reused further down for the message
                                ' box style.
                                bvs = CStr(3.141592654 * Diametro ^ 2 / 4)
                                ' CStr and CSng both use the current culture, so the text round
                                ' trip keeps the decimal separator consistent. The area comes back
                                ' as a Single, about 0.7853982 for D = 1.
                                Velocidade = Velocidade_bueiro(VazaoOpConduto, CSng(bvs), 0, 0, Funcionamento_bueiro, 0)

                                'Cálculo da perda de carga no bueiro
                                PerdaDeCargaConduto = Perda_de_carga(Coef_entrada, Coef_saida, Raio_Hidraulico, Velocidade, Coef_rugosidade, Comprimento)
                                'Cálculo da altura de montante para o bueiro ligado a um PV
                                Profundidade_montante_calc = Bueiros.Profundidade_montante(Profundidade_montante, Declividade, Comprimento, PerdaDeCargaConduto)

                                ' This is the same ceiling test as for one pipe. The loss behind
                                ' it comes from the velocity of 1/1.9 of the total flow in one
                                ' pipe's full area.
                                If Profundidade_montante_calc < ProfundidadeJusante Then
                                    Tipo_bueiro = Tipo_de_bueiro(Diametro, opcao_tipo, opcao_material, 0)
                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Perda de carga (m)", _
                                            "Profundidade montante (m)", _
                                            "Velocidade do Escoamento (m/s)", _
                                            "", "")
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(PerdaDeCargaConduto, 4), _
                                            Math.Round(Profundidade_montante_calc, 4), _
                                            Math.Round(Profundidade_montante, 4), _
                                            Math.Round(Diametro, 4), _
                                            Math.Round(Comprimento, 4), _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            0, _
                                            Math.Round(Velocidade, 4), _
                                            0)
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo BueirosQuadrados
                                End If

                            ' Two pipes in the open-channel case: the admissible flow of one pipe
                            ' is scaled by 1.9 for the comparison, while each depth search targets
                            ' half the total flow.
                            Case 2
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)

                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Diametro = CSng(txtbueiro5.Text)
                                ProfundidadeJusante = CSng(txtbueiro6.Text)

                                'Cálculo da declividade crítica para bueiros
                                Declive_esgoto_crit = Declividade_critica_bueiros(Coef_rugosidade, Diametro, opcao_tipo, 0)

                                'Comparação da declividade real com a declividade crítica
                                If Declividade < Declive_esgoto_crit Then
                                    Regime_bueiro = "Subcrítico"
                                    'Cálculo da vazão admissível para o esgoto
                                    Vazao_esg = Vazao_admissivel_bueiros(Diametro, Declividade, Coef_rugosidade, opcao_tipo, Regime_bueiro, 0)
                                    ' The admissible flow of one cell is scaled by 1.9 to give the
                                    ' total for two cells, while the open-channel flow per cell
                                    ' below is the total divided by 2. For example, 1.2 per cell
                                    ' allows 2.28 in total, and a total of 2.2 then runs as a
                                    ' channel carrying 1.1 per cell.
                                    Vazao_esg = 1.9 * Vazao_esg
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    'Cálculo da vazão admissível para o esgoto
                                    Vazao_esg = Vazao_admissivel_bueiros(Diametro, Declividade, Coef_rugosidade, opcao_tipo, Regime_bueiro, 0)
                                    ' For example, 0.8 m³/s admissible per pipe allows 1.52 m³/s
                                    ' in total. A total of 1.5 then runs as a channel at 0.75 per
                                    ' pipe.
                                    Vazao_esg = 1.9 * Vazao_esg
                                    tipoCanal = "Supercrítico"
                                End If

                                'Comparação entre a vazão do bueiro e a obtida para o esgoto admissível
                                If Vazao_bueiro <= Vazao_esg Then

                                    'Calculo de condutos livres
                                    Funcionamento_bueiro = "Canal"
                                    ' In open-channel flow each cell carries exactly half the
                                    ' total, unlike the pressurized paths, which divide by 1.9.
                                    VazaoOpCanal = Vazao_bueiro / 2

                                    'Cálculo para encontrar o ângulo central referente à vazaoOpCanal
                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    ' With a total of 2.4 m³/s, every difference in this scan is
                                    ' taken against 1.2 m³/s, the flow of one pipe.
                                    For passo = 1 To 360
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next

                                    'Cálculo para incrementação 0,1 no ângulo central
                                    min = Minimo(bueiro_hf_adimensional, 360)
                                    For indice = 0 To 360
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    ' The refinement works on one pipe at half the flow. The
                                    ' resulting angle and depth describe a single pipe, not the
                                    ' pair.
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                            Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                            Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        'Cálculo para incrementação 0,01 no ângulo central
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(tetaBase, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next

                                    teta = tetaBase
                                    Profundidade_c = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diametro)

                                    'Cálculo da velocidade associada à lâmina de esgoto
                                    Area = Área(teta, Diametro, 0, "Circular")
                                    ' The velocity uses half the flow over the per-pipe area at
                                    ' the final angle, so it is the velocity in one pipe.
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)

                                    'Cálculo para encontrar o ângulo central referente à profundidade crítica
                                    VazaoOpCanal = Vazao_bueiro / 2
                                    ' The critical depth is also sought per pipe, with half the
                                    ' total flow as the target.
                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    For passo = 1 To 359
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(teta, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next

                                    'Cálculo para incrementação 0,1 no ângulo central
                                    min = Minimo(bueiro_hf_adimensional, 359)
                                    For indice = 0 To 359
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    Largura_c = Largura_Superficial(teta1, Diametro, 0, "Circular")
                                    Vazao = Crítico(Area, Largura_c, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    Largura_c = Largura_Superficial(teta2, Diametro, 0, "Circular")
                                    Vazao = Crítico(Area, Largura_c, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            Largura_c = Largura_Superficial(teta, Diametro, 0, "Circular")
                                            Vazao = Crítico(Area, Largura_c, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        'Cálculo para incrementação 0,01 no ângulo central
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(teta1, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(teta2, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(tetaBase, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next

' Reached by falling through from the double-cell search, or by GoTo from the triple-cell critical
' search. Anything added here runs for both cell counts.
ProfundidadeCriticaDupla:
                                    'Cálculo da profundidade crítica
                                    Profundidade_c2 = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diametro)

                                    ' Arriving by jump from the triple-pipe search, opcao_tipo is
                                    ' 3. The type text and the later calls then describe three
                                    ' pipes, even though this block sits inside the double-pipe
                                    ' case.
                                    Tipo_bueiro = Tipo_de_bueiro(Diametro, opcao_tipo, opcao_material, 0)

                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Declividade crítica (m/m)", _
                                            "Profundidade crítica (m)", _
                                            "Vazão admissível (m³/s)", _
                                            "Profundidade Operacional em Escoamento Uniforme (m)", _
                                            "Velocidade Associada à Prof. Operacional do Esc. Uniforme (m/s)")
                                    ' The admissible flow printed is the scaled total: 1.9 times
                                    ' one pipe's value when coming from the double search, and 2.7
                                    ' times when arriving by jump.
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(Declive_esgoto_crit, 4), _
                                            Math.Round(Profundidade_c2, 4), _
                                            Math.Round(Vazao_esg, 4), _
                                            Math.Round(Profundidade_c, 4), _
                                            Math.Round(Diametro, 4), _
                                            Math.Round(Comprimento, 4), _
                                            0, _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            Math.Round(Velocidade, 4))

                                    '16/10/2010
                                    p = Profundidade_c / Diametro

                                    ' The warning compares one pipe's uniform depth with one
                                    ' pipe's diameter. The number of pipes does not enter the
                                    ' test.
                                    If Diametro < Profundidade_c Or (p >= 0.8 And p <= 1) Then
                                        avs = "A profundidade operacional é superior à altura do bueiro."
                                        bvs = CStr(64)
                                        titulo = "Aviso!"
                                        MsgBox(avs, bvs, titulo)
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else

                                    'Cálculo da altura de carga do conduto
                                    'Para a situação em que o bueiro duplo funciona como orifício, a vazão é dividida por 1,9
                                    VazaoOpConduto = Vazao_bueiro / 1.9
                                    ' Each cell's head is computed for the total flow divided by
                                    ' 1.9. For example, 3.8 m³/s gives 2.0 per cell.
                                    CargaConduto = Altura_de_carga(VazaoOpConduto, Diametro, opcao_tipo, 0)

                                    'Cálculo da altura total do NA a montante
                                    Altura_montante = CargaConduto + Diametro / 2

                                    ' The open-channel depth reported with the orifice result uses
                                    ' half the flow, not the 1.9 split used for the head.
                                    VazaoOpCanal = Vazao_bueiro / 2

                                    'Cálculo para encontrar o ângulo central referente à vazaoOpCanal
                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    ' The uniform search in the double orifice branch targets half
                                    ' the flow. A total of 3.0 m³/s gives 1.5 per pipe, while the
                                    ' head above used 3.0 / 1.9 ≈ 1.58.
                                    For passo = 1 To 360
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next
                                    'Cálculo para incrementação 0,1 no ângulo central
                                    min = Minimo(bueiro_hf_adimensional, 360)
                                    For indice = 0 To 360
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                            Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                            Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        'Cálculo para incrementação 0,01 no ângulo central
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(tetaBase, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next

                                    ' From here on, teta and tetaBase are equal, and the reported
                                    ' depth comes from that single angle.
                                    teta = tetaBase
                                    ' The depth is for one pipe. An angle of 200 degrees gives (1
                                    ' − cos 100°) × 0.5 D ≈ 0.587 D, about 0.70 m for D = 1.2.
                                    Profundidade_c = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diametro)
                                    ' Area is the value left by the last evaluation in the search
                                    ' above, not the area at tetaBase.
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)

                                    ' With D = 1.2 and a head of 1.1, the level is 1.7. It is
                                    ' accepted with a ceiling of 1.8 and sent to the failure label
                                    ' with a ceiling of exactly 1.7.
                                    If Altura_montante < ProfundidadeJusante Then

                                        Funcionamento_bueiro = "Orifício"
                                        Tipo_bueiro = Tipo_de_bueiro(Diametro, opcao_tipo, opcao_material, 0)

                                        Apresentacao4("Tipo de bueiro", _
                                                "Condição de funcionamento hidráulico do bueiro", _
                                                "Carga a partir do eixo da obra (m)", _
                                                "Altura total do NA a montante (m)", _
                                                "Profundidade Operacional em Escoamento Uniforme (m)", _
                                                "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)", _
                                                "")
                                        Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                                Funcionamento_bueiro, _
                                                Math.Round(CargaConduto, 4), _
                                                Math.Round(Altura_montante, 4), _
                                                Math.Round(Profundidade_c, 4), _
                                                Math.Round(Velocidade, 4), _
                                                Math.Round(ProfundidadeJusante, 4), _
                                                Math.Round(Comprimento, 4), _
                                                Math.Round(Diametro, 4), _
                                                Math.Round(Comprimento, 4), _
                                                0)

                                        '16/10/2010
                                        p = Profundidade_c / Diametro

                                        If Diametro < Profundidade_c Or (p >= 0.8 And p <= 1) Then
                                            avs = "A profundidade operacional é superior à altura do bueiro."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                            lblResposta5_bueiro.Text = "-"
                                            lblResposta6_bueiro.Text = "-"
                                        End If

                                        ' With D = 1.2 the transition warning fires at a head of
                                        ' 0.72 m or less. A head of 1.1 shows only the orifice
                                        ' result.
                                        If CargaConduto <= 1.2 * Diametro / 2 Then
                                            avs = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                        End If

                                        ' Regime_bueiro holds the regime chosen by the slope test
                                        ' at the start of this branch and goes into the figure
                                        ' beside the head and diameter.
                                        Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, CargaConduto, Diametro)
                                        Relatório_bueiros()
                                        Exit Sub
                                    Else
                                        GoTo BueirosQuadrados
                                    End If
                                End If
                        End Select
                    Case Else
                        GoTo BueirosQuadrados
                End Select

            'BUEIROS TRIPLOS
            Case 3
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            ' Three pipes under pressure follow the same steps as one, except that
                            ' the velocity and loss come from the per-pipe share of the flow.
                            Case 1
                                'Bueiro triplo funcionando como conduto
                                txtCoef_entrada.Text = Configuração_PV_bueiros(txtCoef_entrada.Text)
                                txtCoef_saida.Text = Configuração_PV_bueiros(txtCoef_saida.Text)
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)
                                txtbueiro7.Text = Configuração_PV_bueiros(txtbueiro7.Text)

                                Coef_entrada = CSng(txtCoef_entrada.Text)
                                Coef_saida = CSng(txtCoef_saida.Text)
                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Diametro = CSng(txtbueiro5.Text)
                                ProfundidadeJusante = CSng(txtbueiro6.Text)
                                Profundidade_montante = CSng(txtbueiro7.Text)

                                Funcionamento_bueiro = "Conduto Forçado"

                                ' Three cells share the pressurized flow with a divisor of 2.7.
                                ' For example, 5.4 m³/s gives 2.0 per cell.
                                VazaoOpConduto = Vazao_bueiro / 2.7
                                'Calculo da área molhada, raio hidráulico e velocidade em condutos cheios
                                Raio_Hidraulico = Diametro / 4
                                bvs = CStr(3.141592654 * Diametro ^ 2 / 4)
                                ' The velocity is for one pipe at 1/2.7 of the total flow. With D
                                ' = 1.2 the area passed back from text is about 1.131 m².
                                Velocidade = Velocidade_bueiro(VazaoOpConduto, CSng(bvs), 0, 0, Funcionamento_bueiro, 0)

                                'Cálculo da perda de carga no bueiro
                                PerdaDeCargaConduto = Perda_de_carga(Coef_entrada, Coef_saida, Raio_Hidraulico, Velocidade, Coef_rugosidade, Comprimento)
                                'Cálculo da altura de montante para o bueiro ligado a um PV
                                Profundidade_montante_calc = Bueiros.Profundidade_montante(Profundidade_montante, Declividade, Comprimento, PerdaDeCargaConduto)

                                If Profundidade_montante_calc < ProfundidadeJusante Then
                                    Tipo_bueiro = Tipo_de_bueiro(Diametro, opcao_tipo, opcao_material, 0)
                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Perda de carga (m)", _
                                            "Profundidade montante (m)", _
                                            "Velocidade do Escoamento (m/s)", _
                                            "", "")
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(PerdaDeCargaConduto, 4), _
                                            Math.Round(Profundidade_montante_calc, 4), _
                                            Math.Round(Profundidade_montante, 4), _
                                            Math.Round(Diametro, 4), _
                                            Math.Round(Comprimento, 4), _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            0, _
                                            Math.Round(Velocidade, 4), _
                                            0)
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo BueirosQuadrados
                                End If

                            ' Three pipes in the open-channel case: one pipe's admissible flow is
                            ' scaled by 2.7 for the comparison, while the depth searches target a
                            ' third of the flow.
                            Case 2
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)

                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Diametro = CSng(txtbueiro5.Text)
                                ProfundidadeJusante = CSng(txtbueiro6.Text)

                                'Cálculo da declividade crítica para bueiros
                                Declive_esgoto_crit = Declividade_critica_bueiros(Coef_rugosidade, Diametro, opcao_tipo, 0)

                                'Comparação da declividade real com a declividade crítica
                                If Declividade < Declive_esgoto_crit Then
                                    Regime_bueiro = "Subcrítico"
                                    Vazao_esg = Vazao_admissivel_bueiros(Diametro, Declividade, Coef_rugosidade, opcao_tipo, Regime_bueiro, 0)
                                    ' One cell's admissible flow times 2.7 gives the total
                                    ' compared with Vazao_bueiro. For example, 1.2 per cell allows
                                    ' 3.24.
                                    Vazao_esg = 2.7 * Vazao_esg
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    Vazao_esg = Vazao_admissivel_bueiros(Diametro, Declividade, Coef_rugosidade, opcao_tipo, Regime_bueiro, 0)
                                    ' For example, 0.8 m³/s admissible per pipe allows 2.16 in
                                    ' total. A total of 2.4 exceeds it and goes to the orifice
                                    ' branch.
                                    Vazao_esg = 2.7 * Vazao_esg
                                    tipoCanal = "Supercrítico"
                                End If

                                'Comparação entre a vazão do bueiro e a obtida para o esgoto admissível
                                If Vazao_bueiro <= Vazao_esg Then

                                    'Calculo de condutos livres
                                    Funcionamento_bueiro = "Canal"
                                    ' Open-channel flow per cell is a third of the total. For
                                    ' example, 3.0 m³/s gives 1.0 per cell, whereas the 2.7 split
                                    ' would give about 1.11.
                                    VazaoOpCanal = Vazao_bueiro / 3

                                    'Cálculo para encontrar o ângulo central referente à vazaoOpCanal
                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    For passo = 1 To 360
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        ' The target is written as Vazao_bueiro / 3 rather than
                                        ' VazaoOpCanal. The neighbour probes below use
                                        ' VazaoOpCanal, so the two must stay equal.
                                        temporário = Math.Abs(Vazao_bueiro / 3 - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next
                                    'Cálculo para incrementação 0,1 no ângulo central
                                    min = Minimo(bueiro_hf_adimensional, 360)
                                    For indice = 0 To 360
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(Vazao_bueiro / 3 - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(Vazao_bueiro / 3 - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    ' With a total of 3.6 m³/s, every comparison in this
                                    ' refinement is against 1.2 m³/s, the flow of one pipe.
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                            Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                            Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                            temporário = Math.Abs(Vazao_bueiro / 3 - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        'Cálculo para incrementação 0,01 no ângulo central
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(tetaBase, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(Vazao_bueiro / 3 - Vazao)
                                        min = min * 10
                                    Next

                                    teta = tetaBase
                                    Profundidade_c = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diametro)

                                    'Cálculo da velocidade associada à lâmina de esgoto
                                    Area = Área(teta, Diametro, 0, "Circular")
                                    ' This is the velocity in one pipe: a third of the flow over
                                    ' the area at the final angle.
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)

                                    'Cálculo para encontrar o ângulo central referente à profundidade crítica
                                    VazaoOpCanal = Vazao_bueiro / 3
                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    For passo = 1 To 359
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(teta, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next

                                    'Cálculo para incrementação 0,1 no ângulo central
                                    min = Minimo(bueiro_hf_adimensional, 359)
                                    For indice = 0 To 359
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    Largura_c = Largura_Superficial(teta1, Diametro, 0, "Circular")
                                    Vazao = Crítico(Area, Largura_c, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    Largura_c = Largura_Superficial(teta2, Diametro, 0, "Circular")
                                    Vazao = Crítico(Area, Largura_c, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    ' This critical refinement differs from the double-pipe one
                                    ' only in how it ends. A probe within tolerance jumps to the
                                    ' shared report block instead of leaving the loop.
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            Largura_c = Largura_Superficial(teta, Diametro, 0, "Circular")
                                            Vazao = Crítico(Area, Largura_c, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        'Cálculo para incrementação 0,01 no ângulo central
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(teta1, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            ' When the triple-cell critical search converges, it
                                            ' jumps to the reporting block under
                                            ' ProfundidadeCriticaDupla. That block uses only
                                            ' variables already set in this branch, such as
                                            ' Vazao_esg scaled by 2.7 and opcao_tipo 3. Its
                                            ' seventh heading reads "do Esc." instead of "em
                                            ' Esc.".
                                            GoTo ProfundidadeCriticaDupla
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(teta2, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            ' Same jump as above, taken when the right probe meets
                                            ' the tolerance.
                                            GoTo ProfundidadeCriticaDupla
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        Largura_c = Largura_Superficial(tetaBase, Diametro, 0, "Circular")
                                        Vazao = Crítico(Area, Largura_c, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next

                                    'Cálculo da profundidade crítica
                                    Profundidade_c2 = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diametro)

                                    ' This report block is reached only when no probe met the
                                    ' tolerance in all eight rounds. Converging runs report
                                    ' through the shared label in the double-pipe case.
                                    Tipo_bueiro = Tipo_de_bueiro(Diametro, opcao_tipo, opcao_material, 0)

                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Declividade crítica (m/m)", _
                                            "Profundidade crítica (m)", _
                                            "Vazão admissível (m³/s)", _
                                            "Profundidade Operacional em Escoamento Uniforme (m)", _
                                            "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)")
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(Declive_esgoto_crit, 4), _
                                            Math.Round(Profundidade_c2, 4), _
                                            Math.Round(Vazao_esg, 4), _
                                            Math.Round(Profundidade_c, 4), _
                                            Math.Round(Diametro, 4), _
                                            Math.Round(Comprimento, 4), _
                                            0, _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            Math.Round(Velocidade, 4))

                                    '16/10/2010
                                    p = Profundidade_c / Diametro

                                    If Diametro < Profundidade_c Or (p >= 0.8 And p <= 1) Then
                                        avs = "A profundidade operacional é superior à altura do bueiro."
                                        bvs = CStr(64)
                                        titulo = "Aviso!"
                                        MsgBox(avs, bvs, titulo)
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else

                                    'Cálculo da altura de carga do conduto
                                    VazaoOpConduto = Vazao_bueiro / 2.7
                                    ' The head per pipe uses 1/2.7 of the flow, so a total of 2.4
                                    ' m³/s gives about 0.889 m³/s per pipe.
                                    CargaConduto = Altura_de_carga(VazaoOpConduto, Diametro, opcao_tipo, 0)

                                    'Cálculo da altura total do NA a montante
                                    Altura_montante = CargaConduto + Diametro / 2

                                    ' The orifice head uses the 2.7 split, while this open-channel
                                    ' depth uses a third of the flow.
                                    VazaoOpCanal = Vazao_bueiro / 3

                                    'Cálculo para encontrar o ângulo central referente à vazaoOpCanal
                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    ' The uniform search in this branch targets a third of the
                                    ' flow, so a total of 2.4 gives 0.8 per pipe. The head above
                                    ' used about 0.889.
                                    For passo = 1 To 360
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next
                                    'Cálculo para incrementação 0,1 no ângulo central
                                    min = Minimo(bueiro_hf_adimensional, 360)
                                    For indice = 0 To 360
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                            Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                            Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        'Cálculo para incrementação 0,01 no ângulo central
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(tetaBase, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next

                                    teta = tetaBase
                                    Profundidade_c = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diametro)
                                    ' Area here is whatever the search loop computed last, as in
                                    ' the other orifice branches.
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)

                                    ' With D = 1.0, a head of 0.95 gives a level of 1.45. It is
                                    ' accepted only if the ceiling is above 1.45.
                                    If Altura_montante < ProfundidadeJusante Then

                                        Funcionamento_bueiro = "Orifício"
                                        Tipo_bueiro = Tipo_de_bueiro(Diametro, opcao_tipo, opcao_material, 0)

                                        Apresentacao4("Tipo de bueiro", _
                                                "Condição de funcionamento hidráulico do bueiro", _
                                                "Carga a partir do eixo da obra (m)", _
                                                "Altura total do NA a montante (m)", _
                                                "Profundidade Operacional em Escoamento Uniforme (m)", _
                                                "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)", _
                                                "")
                                        Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                                Funcionamento_bueiro, _
                                                Math.Round(CargaConduto, 4), _
                                                Math.Round(Altura_montante, 4), _
                                                Math.Round(Profundidade_c, 4), _
                                                Math.Round(Velocidade, 4), _
                                                Math.Round(ProfundidadeJusante, 4), _
                                                Math.Round(Comprimento, 4), _
                                                Math.Round(Diametro, 4), _
                                                Math.Round(Comprimento, 4), _
                                                0)

                                        '16/10/2010
                                        p = Profundidade_c / Diametro

                                        If Diametro < Profundidade_c Or (p >= 0.8 And p <= 1) Then
                                            avs = "A profundidade operacional é superior à altura do bueiro."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                            lblResposta5_bueiro.Text = "-"
                                            lblResposta6_bueiro.Text = "-"
                                        End If

                                        ' With D = 1.0 the warning fires at a head of 0.6 or less.
                                        ' A head of 0.95 shows only the orifice result.
                                        If CargaConduto <= 1.2 * Diametro / 2 Then
                                            avs = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                        End If

                                        Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, CargaConduto, Diametro)
                                        Relatório_bueiros()
                                        Exit Sub
                                    Else
                                        GoTo BueirosQuadrados
                                    End If
                                End If
                        End Select
                    Case Else
                        GoTo BueirosQuadrados
                End Select

            'GALERIAS CELULARES SIMPLES
            Case 4
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            Case 1       'Galerias simples operando como conduto forçado
                                txtCoef_entrada.Text = Configuração_PV_bueiros(txtCoef_entrada.Text)
                                txtCoef_saida.Text = Configuração_PV_bueiros(txtCoef_saida.Text)
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)
                                txtbueiro7.Text = Configuração_PV_bueiros(txtbueiro7.Text)
                                ' Box sections use one more field: txtbueiro5 is the width, 6 the
                                ' height, 7 the downstream depth and 8 the upstream depth. The
                                ' circular meanings of 6 and 7 shift by one.
                                txtbueiro8.Text = Configuração_PV_bueiros(txtbueiro8.Text)

                                Coef_entrada = CSng(txtCoef_entrada.Text)
                                Coef_saida = CSng(txtCoef_saida.Text)
                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Largura = CSng(txtbueiro5.Text)
                                Profundidade = CSng(txtbueiro6.Text)
                                ProfundidadeJusante = CSng(txtbueiro7.Text)
                                Profundidade_montante = CSng(txtbueiro8.Text)

                                Funcionamento_bueiro = "Conduto Forçado"

                                ' A single box carries the whole flow, with no divisor, for both
                                ' the velocity and the loss.
                                VazaoOpConduto = Vazao_bueiro
                                'Calculo da área molhada, raio hidráulico e velocidade em condutos cheios
                                Raio_Hidraulico = Largura * Profundidade / (2 * (Largura + Profundidade))
                                ' Full rectangle. For example, b = 2 and h = 1.5 give an area of 3
                                ' m² and a hydraulic radius of 3 / 7 ≈ 0.429 m.
                                Area_cheia = Largura * Profundidade
                                ' The box area goes to Velocidade_bueiro directly as a Single,
                                ' without the text round trip used by the double and triple
                                ' circular paths.
                                Velocidade = Velocidade_bueiro(VazaoOpConduto, Area_cheia, 0, 0, Funcionamento_bueiro, 0)

                                'Cálculo da perda de carga no bueiro
                                PerdaDeCargaConduto = Perda_de_carga(Coef_entrada, Coef_saida, Raio_Hidraulico, Velocidade, Coef_rugosidade, Comprimento)
                                'Cálculo da altura de montante para o bueiro ligado a um PV
                                Profundidade_montante_calc = Bueiros.Profundidade_montante(Profundidade_montante, Declividade, Comprimento, PerdaDeCargaConduto)

                                If Profundidade_montante_calc < ProfundidadeJusante Then
                                    ' For boxes Tipo_de_bueiro takes the width first and the
                                    ' height last. Circular calls pass the diameter and 0.
                                    Tipo_bueiro = Tipo_de_bueiro(Largura, opcao_tipo, opcao_material, Profundidade)

                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Perda de carga (m)", _
                                            "Profundidade montante (m)", _
                                            "Velocidade do Escoamento (m/s)", _
                                            "", "")
                                    ' The box height takes the slot that circular calls fill with
                                    ' the diameter. The width does not appear among the printed
                                    ' numbers.
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(PerdaDeCargaConduto, 4), _
                                            Math.Round(Profundidade_montante_calc, 4), _
                                            Math.Round(Profundidade_montante, 4), _
                                            Math.Round(Profundidade, 4), _
                                            Math.Round(Comprimento, 4), _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            0, _
                                            Math.Round(Velocidade, 4), _
                                            0)
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    ' Box branches that fail the pressurized check use the second
                                    ' label, whose message reads "pretendida".
                                    GoTo Bueiros_retangulares
                                End If

                            ' Single box in the open-channel case: the slope test sets the regime,
                            ' the admissible flow decides between channel and orifice, and the
                            ' depth comes from the rectangle polynomial.
                            Case 2       'Galerias simples operando como canal livre
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)
                                ' Seven boxes are needed here, the seventh being the downstream
                                ' depth. The upstream-depth box txtbueiro8 is not read in the
                                ' open-channel case.
                                txtbueiro7.Text = Configuração_PV_bueiros(txtbueiro7.Text)

                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Largura = CSng(txtbueiro5.Text)
                                Profundidade = CSng(txtbueiro6.Text)
                                ProfundidadeJusante = CSng(txtbueiro7.Text)

                                'Cálculo da declividade crítica para bueiros
                                Declive_esgoto_crit = Declividade_critica_bueiros(Coef_rugosidade, Profundidade, opcao_tipo, Largura)

                                'Comparação da declividade real com a declividade crítica
                                If Declividade < Declive_esgoto_crit Then
                                    Regime_bueiro = "Subcrítico"
                                    ' For boxes the height goes where circular calls put the
                                    ' diameter, the width takes the third slot and the roughness
                                    ' moves to the last one. Declividade_critica_bueiros above
                                    ' likewise takes the height, with the width last.
                                    Vazao_esg = Vazao_admissivel_bueiros(Profundidade, Declividade, Largura, opcao_tipo, Regime_bueiro, Coef_rugosidade)
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    Vazao_esg = Vazao_admissivel_bueiros(Profundidade, Largura, 0, opcao_tipo, Regime_bueiro, 0)
                                    tipoCanal = "Supercrítico"
                                End If

                                'Comparação entre a vazão do bueiro e a obtida para o esgoto admissível
                                If Vazao_bueiro <= Vazao_esg Then

                                    'Calculo de condutos livres
                                    Funcionamento_bueiro = "Canal"
                                    ' Manning for a rectangle, Q n / √S = (b y)^(5/3) / (b +
                                    ' 2y)^(2/3), cubed and rearranged, gives (b^5 / aux) y^5 −
                                    ' 4y^2 − 4b y − b^2 = 0, with aux = (Q n / √S)^3. Each
                                    ' Polynomial index is the power of y. Entries 3 and 4 stay
                                    ' zero from the declaration. For example, b = 2, Q = 1, n =
                                    ' 0.015 and S = 0.01 give aux = 0.003375 and a leading
                                    ' coefficient of about 9481, with a root near y = 0.23 m.
                                    VazaoOpCanal = Vazao_bueiro
                                    'Cálculo Inicial da lâmina de esgoto que ocupa o interior do bueiro
                                    aux = (Vazao_bueiro * Coef_rugosidade / Declividade ^ 0.5) ^ 3
                                    'A função original de Manning com bueiros quadrados será uma equação de grau 5
                                    Polynomial(5) = Largura ^ 5 / aux
                                    ' The three negative coefficients come from expanding (b +
                                    ' 2y)², the squared wetted perimeter, into b² + 4by + 4y². For
                                    ' b = 2 they are −4, −8 and −4.
                                    Polynomial(2) = -4
                                    Polynomial(1) = -4 * Largura
                                    Polynomial(0) = -Largura ^ 2
                                    ' posicao, a Double, serves as the loop counter here. Its
                                    ' values 0 to 5 are whole numbers, so using it as an array
                                    ' index is exact.
                                    For posicao = 0 To 5
                                        ' Each coefficient is replaced by what Verificação_An
                                        ' returns for it, from power 0 up to power 5. The whole
                                        ' array is passed, so later calls already see the entries
                                        ' replaced before them.
                                        Polynomial(posicao) = Verificação_An(Polynomial, Polynomial(posicao), 5)
                                    Next

                                    bn_r = Bn_Calculo(Polynomial, 5)
                                    An_r = An_Calculo(Polynomial, 5)
                                    ' w_r is the degree Grau_Calculo reports for the processed
                                    ' coefficients. It is 5 when the leading term survives
                                    ' Verificação_An.
                                    w_r = Grau_Calculo(Polynomial, 5)

                                    'Limite Superior = (- Bn / An) ^ (1 / (w +1))
                                    limS = LimSuperior(bn_r, An_r, w_r)

                                    ' Index k receives the coefficient of power 5 − k. This
                                    ' reverses the polynomial, whose roots are the reciprocals of
                                    ' the original ones. Entries 1 and 2 stay zero, matching the
                                    ' missing y^3 and y^4 terms. Its upper bound is the one passed
                                    ' to LimInferior.
                                    Polynomial_deriv(5) = Polynomial(0)
                                    Polynomial_deriv(4) = Polynomial(1)
                                    Polynomial_deriv(3) = Polynomial(2)
                                    ' With b = 2 and a leading coefficient near 9481, the reversed
                                    ' polynomial has −4 as its leading coefficient and 9481 as its
                                    ' constant term.
                                    Polynomial_deriv(0) = Polynomial(5)
                                    For posicao = 0 To 5
                                        ' The reversed coefficients go through Verificação_An in
                                        ' place, just as the original ones did, before their bound
                                        ' is computed.
                                        Polynomial_deriv(posicao) = Verificação_An(Polynomial_deriv, Polynomial_deriv(posicao), 5)
                                    Next

                                    bn_r = Bn_Calculo(Polynomial_deriv, 5)
                                    An_r = An_Calculo(Polynomial_deriv, 5)
                                    w_r = Grau_Calculo(Polynomial_deriv, 5)

                                    ' limS bounds the depth from above, and limL, derived from the
                                    ' reversed polynomial, bounds it from below.
                                    ' Calculo_Profundidade searches between them.
                                    limU = LimSuperior(bn_r, An_r, w_r)
                                    limL = LimInferior(limU)
                                    ' Calculo_Profundidade receives the original polynomial and
                                    ' degree 5. The reversed polynomial contributes only the lower
                                    ' bound limL.
                                    Profundidade_c = Calculo_Profundidade(Polynomial, limS, limL, 5)

                                    Area = Área(Largura, Profundidade_c, 0, "Retangular")
                                    PerimetroMolhado = Perímetro_Molhado(Largura, Profundidade_c, 0, "Retangular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    ' This Manning call tests the polynomial root against the flow
                                    ' equation itself, using the same rectangular area and radius
                                    ' the velocity will use.
                                    Vazao_ret = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    temporário = Math.Abs(VazaoOpCanal - Vazao_ret)
                                    ' The polynomial root is checked against Manning directly. A
                                    ' difference above 0.01 m³/s triggers bisection. This
                                    ' tolerance is far looser than the 0.000001 used by the
                                    ' circular searches.
                                    If temporário > 0.01 Then
                                        ' The bisection bracket is asymmetric: 0.8 m below and 0.5
                                        ' m above the first root. For example, a first root of
                                        ' 0.23 m gives −0.57 to 0.73. limites(0) is not used; the
                                        ' call starts at index 1.
                                        limites(1) = Profundidade_c - 0.8
                                        limites(2) = Profundidade_c + 0.5
                                        ' Bisseção searches the same polynomial between limites(1)
                                        ' and limites(2). Its result replaces the first root
                                        ' completely.
                                        Profundidade_c = Bisseção(Polynomial, limites, 1, 5)
                                        ' The area is refreshed only when bisection ran. Otherwise
                                        ' the area from the Manning check is already the one at
                                        ' Profundidade_c.
                                        Area = Área(Largura, Profundidade_c, 0, "Retangular")
                                    End If
                                    VazaoOpCanal = Vazao_bueiro
                                    ' The velocity is the whole flow over the rectangular area at
                                    ' the final depth. It is printed beside that depth.
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)

                                    ' Critical depth of a rectangle, yc = (Q² / (b² g))^(1/3),
                                    ' with g = 9.81. For example, Q = 1 and b = 2 give yc ≈ 0.294
                                    ' m.
                                    Profundidade_c2 = (Vazao_bueiro ^ 2 / (Largura ^ 2 * 9.81)) ^ (1 / 3)

                                    Tipo_bueiro = Tipo_de_bueiro(Largura, opcao_tipo, opcao_material, Profundidade)
                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Declividade crítica (m/m)", _
                                            "Profundidade crítica (m)", _
                                            "Vazão admissível (m³/s)", _
                                            "Profundidade Operacional em Escoamento Uniforme (m)", _
                                            "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)")
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(Declive_esgoto_crit, 4), _
                                            Math.Round(Profundidade_c2, 4), _
                                            Math.Round(Vazao_esg, 4), _
                                            Math.Round(Profundidade_c, 4), _
                                            Math.Round(Profundidade, 4), _
                                            Math.Round(Comprimento, 4), _
                                            0, _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            Math.Round(Velocidade, 4))
                                    ' Box sections warn only when the depth exceeds the height.
                                    ' There is no 80% rule here, unlike the circular branches.
                                    If Profundidade < Profundidade_c Then
                                        avs = "A profundidade operacional é superior à altura do bueiro."
                                        bvs = CStr(64)
                                        titulo = "Aviso!"
                                        MsgBox(avs, bvs, titulo)
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    ' Box channel figures get Regime_bueiro from the slope test
                                    ' and zeros for the head and height, as in the circular
                                    ' channel paths.
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else

                                    'Cálculo da altura de carga do conduto
                                    VazaoOpConduto = Vazao_bueiro
                                    CargaConduto = Altura_de_carga(VazaoOpConduto, Profundidade, opcao_tipo, Largura)

                                    'Cálculo da altura total do NA a montante
                                    Altura_montante = CargaConduto + Profundidade / 2

                                    ' For a single box the uniform-depth target in the orifice
                                    ' branch is the whole flow, the same flow used for the head.
                                    VazaoOpCanal = Vazao_bueiro
                                    ' The same rectangular polynomial is built here, but in this
                                    ' branch the root is not checked against Manning or refined by
                                    ' bisection.
                                    aux = (Vazao_bueiro * Coef_rugosidade / Declividade ^ 0.5) ^ 3
                                    Polynomial(5) = Largura ^ 5 / aux
                                    Polynomial(2) = -4
                                    Polynomial(1) = -4 * Largura
                                    Polynomial(0) = -Largura ^ 2
                                    For posicao = 0 To 5
                                        Polynomial(posicao) = Verificação_An(Polynomial, Polynomial(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial, 5)
                                    An_r = An_Calculo(Polynomial, 5)
                                    w_r = Grau_Calculo(Polynomial, 5)
                                    limS = LimSuperior(bn_r, An_r, w_r)

                                    Polynomial_deriv(5) = Polynomial(0)
                                    Polynomial_deriv(4) = Polynomial(1)
                                    Polynomial_deriv(3) = Polynomial(2)
                                    Polynomial_deriv(0) = Polynomial(5)
                                    For posicao = 0 To 5
                                        Polynomial_deriv(posicao) = Verificação_An(Polynomial_deriv, Polynomial_deriv(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial_deriv, 5)
                                    An_r = An_Calculo(Polynomial_deriv, 5)
                                    w_r = Grau_Calculo(Polynomial_deriv, 5)
                                    limU = LimSuperior(bn_r, An_r, w_r)
                                    limL = LimInferior(limU)
                                    Profundidade_c = Calculo_Profundidade(Polynomial, limS, limL, 5)

                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    For passo = 1 To 360
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next
                                    min = Minimo(bueiro_hf_adimensional, 360)
                                    For indice = 0 To 360
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                            Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                            Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(tetaBase, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next
                                    teta = tetaBase

                                    ' Area is rebuilt from the rectangle at the polynomial depth,
                                    ' so the velocity below uses Profundidade_c. The circular
                                    ' search above does not feed it.
                                    Area = Área(Largura, Profundidade_c, 0, "Retangular")
                                    VazaoOpCanal = Vazao_bueiro
                                    ' The velocity is the whole flow over the rectangle at the
                                    ' polynomial depth. The box uniform depth comes from the
                                    ' polynomial root alone.
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)
                                    ' The failure test is the same as for circular orifices: the
                                    ' level must stay strictly below ProfundidadeJusante.
                                    If Altura_montante < ProfundidadeJusante Then
                                        Funcionamento_bueiro = "Orifício"
                                        'Cálculo da velocidade associada à lâmina de esgoto
                                        Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)
                                        Tipo_bueiro = Tipo_de_bueiro(Largura, opcao_tipo, opcao_material, Profundidade)

                                        Apresentacao4("Tipo de bueiro", _
                                                "Condição de funcionamento hidráulico do bueiro", _
                                                "Carga a partir do eixo da obra (m)", _
                                                "Altura total do NA a montante (m)", _
                                                "Profundidade Operacional em Escoamento Uniforme (m)", _
                                                "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)", _
                                                "")
                                        ' The box height takes the slot where the circular orifice
                                        ' calls pass the diameter.
                                        Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                                Funcionamento_bueiro, _
                                                Math.Round(CargaConduto, 4), _
                                                Math.Round(Altura_montante, 4), _
                                                Math.Round(Profundidade_c, 4), _
                                                Math.Round(Velocidade, 4), _
                                                Math.Round(ProfundidadeJusante, 4), _
                                                Math.Round(Comprimento, 4), _
                                                Math.Round(Profundidade, 4), _
                                                Math.Round(Comprimento, 4), _
                                                0)

                                        ' Only a depth strictly above the height warns. With h =
                                        ' 1.5, a depth of exactly 1.5 shows nothing.
                                        If Profundidade < Profundidade_c Then
                                            avs = "A profundidade operacional é superior à altura do bueiro."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                            lblResposta5_bueiro.Text = "-"
                                            lblResposta6_bueiro.Text = "-"
                                        End If

                                        ' For boxes the limit uses the height. For example, h =
                                        ' 1.5 warns at a head of 0.9 m or less.
                                        If CargaConduto <= 1.2 * Profundidade / 2 Then
                                            avs = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                        End If
                                        ' The figure receives the head and the box height, the
                                        ' same two values the transition test compares.
                                        Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, CargaConduto, Profundidade)
                                        Relatório_bueiros()
                                        Exit Sub
                                    Else
                                        GoTo Bueiros_retangulares
                                    End If
                                End If
                        End Select
                    Case Else
                        GoTo BueirosQuadrados
                End Select

            'GALERIAS CELULARES DUPLAS
            Case 5
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            Case 1       'Galerias duplas operando como conduto forçado
                                txtCoef_entrada.Text = Configuração_PV_bueiros(txtCoef_entrada.Text)
                                txtCoef_saida.Text = Configuração_PV_bueiros(txtCoef_saida.Text)
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)
                                txtbueiro7.Text = Configuração_PV_bueiros(txtbueiro7.Text)
                                txtbueiro8.Text = Configuração_PV_bueiros(txtbueiro8.Text)

                                Coef_entrada = CSng(txtCoef_entrada.Text)
                                Coef_saida = CSng(txtCoef_saida.Text)
                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Largura = CSng(txtbueiro5.Text)
                                Profundidade = CSng(txtbueiro6.Text)
                                ProfundidadeJusante = CSng(txtbueiro7.Text)
                                Profundidade_montante = CSng(txtbueiro8.Text)

                                Funcionamento_bueiro = "Conduto Forçado"

                                ' Two boxes share the pressurized flow through a divisor of 1.9. A
                                ' total of 2.85 m³/s gives 1.5 per box for the velocity and loss.
                                VazaoOpConduto = Vazao_bueiro / 1.9
                                'Calculo da área molhada, raio hidráulico e velocidade em condutos cheios
                                Raio_Hidraulico = Largura * Profundidade / (2 * (Largura + Profundidade))
                                Area_cheia = Largura * Profundidade
                                ' The velocity is for one box: its share of the flow over b × h.
                                ' With b = 2 and h = 1, that area is 2 m² and the radius above is
                                ' 1/3 m.
                                Velocidade = Velocidade_bueiro(VazaoOpConduto, Area_cheia, 0, 0, Funcionamento_bueiro, 0)

                                'Cálculo da perda de carga no bueiro
                                PerdaDeCargaConduto = Perda_de_carga(Coef_entrada, Coef_saida, Raio_Hidraulico, Velocidade, Coef_rugosidade, Comprimento)
                                'Cálculo da altura de montante para o bueiro ligado a um PV
                                Profundidade_montante_calc = Bueiros.Profundidade_montante(Profundidade_montante, Declividade, Comprimento, PerdaDeCargaConduto)

                                If Profundidade_montante_calc < ProfundidadeJusante Then
                                    Tipo_bueiro = Tipo_de_bueiro(Largura, opcao_tipo, opcao_material, Profundidade)

                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Perda de carga (m)", _
                                            "Profundidade montante (m)", _
                                            "Velocidade do Escoamento (m/s)", _
                                            "", "")
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(PerdaDeCargaConduto, 4), _
                                            Math.Round(Profundidade_montante_calc, 4), _
                                            Math.Round(Profundidade_montante, 4), _
                                            Math.Round(Profundidade, 4), _
                                            Math.Round(Comprimento, 4), _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            0, _
                                            Math.Round(Velocidade, 4), _
                                            0)
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo Bueiros_retangulares
                                End If

                            Case 2       'Galerias duplas operando como canal livre
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)
                                txtbueiro7.Text = Configuração_PV_bueiros(txtbueiro7.Text)

                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Largura = CSng(txtbueiro5.Text)
                                Profundidade = CSng(txtbueiro6.Text)
                                ProfundidadeJusante = CSng(txtbueiro7.Text)

                                'Cálculo da declividade crítica para bueiros
                                Declive_esgoto_crit = Declividade_critica_bueiros(Coef_rugosidade, Profundidade, opcao_tipo, Largura)

                                'Comparação da declividade real com a declividade crítica
                                If Declividade < Declive_esgoto_crit Then
                                    Regime_bueiro = "Subcrítico"
                                    Vazao_esg = Vazao_admissivel_bueiros(Profundidade, Declividade, Largura, opcao_tipo, Regime_bueiro, Coef_rugosidade)
                                    ' For example, 1.0 m³/s admissible per box allows 1.9 in
                                    ' total. A total of 1.8 then runs as a channel at 0.9 per box.
                                    Vazao_esg = 1.9 * Vazao_esg
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    Vazao_esg = Vazao_admissivel_bueiros(Profundidade, Largura, 0, opcao_tipo, Regime_bueiro, 0)
                                    Vazao_esg = 1.9 * Vazao_esg
                                    tipoCanal = "Supercrítico"
                                End If

                                'Comparação entre a vazão do bueiro e a obtida para o esgoto admissível
                                If Vazao_bueiro <= Vazao_esg Then

                                    'Calculo de condutos livres
                                    Funcionamento_bueiro = "Canal"
                                    ' Open-channel flow per cell is half the total, and aux below
                                    ' is built from that half.
                                    VazaoOpCanal = Vazao_bueiro / 2

                                    'Cálculo Inicial da lâmina de esgoto que ocupa o interior do bueiro
                                    aux = (Vazao_bueiro / 2 * Coef_rugosidade / Declividade ^ 0.5) ^ 3
                                    ' aux is built from half the flow, so a total of 2 m³/s in two
                                    ' boxes gives the same polynomial as 1 m³/s in a single box of
                                    ' the same width.
                                    Polynomial(5) = Largura ^ 5 / aux
                                    Polynomial(2) = -4
                                    Polynomial(1) = -4 * Largura
                                    Polynomial(0) = -Largura ^ 2
                                    For posicao = 0 To 5
                                        Polynomial(posicao) = Verificação_An(Polynomial, Polynomial(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial, 5)
                                    An_r = An_Calculo(Polynomial, 5)
                                    w_r = Grau_Calculo(Polynomial, 5)
                                    limS = LimSuperior(bn_r, An_r, w_r)

                                    Polynomial_deriv(5) = Polynomial(0)
                                    Polynomial_deriv(4) = Polynomial(1)
                                    Polynomial_deriv(3) = Polynomial(2)
                                    Polynomial_deriv(0) = Polynomial(5)
                                    For posicao = 0 To 5
                                        Polynomial_deriv(posicao) = Verificação_An(Polynomial_deriv, Polynomial_deriv(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial_deriv, 5)
                                    An_r = An_Calculo(Polynomial_deriv, 5)
                                    w_r = Grau_Calculo(Polynomial_deriv, 5)
                                    limU = LimSuperior(bn_r, An_r, w_r)
                                    limL = LimInferior(limU)
                                    Profundidade_c = Calculo_Profundidade(Polynomial, limS, limL, 5)

                                    Area = Área(Largura, Profundidade_c, 0, "Retangular")
                                    PerimetroMolhado = Perímetro_Molhado(Largura, Profundidade_c, 0, "Retangular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao_ret = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    temporário = Math.Abs(VazaoOpCanal - Vazao_ret)
                                    ' The check compares Manning at the found depth with half the
                                    ' flow, the same per-box target used to build aux.
                                    If temporário > 0.01 Then
                                        limites(1) = Profundidade_c - 0.8
                                        limites(2) = Profundidade_c + 0.5
                                        Profundidade_c = Bisseção(Polynomial, limites, 1, 5)
                                        Area = Área(Largura, Profundidade_c, 0, "Retangular")
                                    End If
                                    VazaoOpCanal = Vazao_bueiro / 2
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)

                                    ' Critical depth per cell uses half the flow. For example, Q =
                                    ' 2 and b = 2 give yc ≈ 0.294 m.
                                    Profundidade_c2 = ((Vazao_bueiro / 2) ^ 2 / (Largura ^ 2 * 9.81)) ^ (1 / 3)

                                    Tipo_bueiro = Tipo_de_bueiro(Largura, opcao_tipo, opcao_material, Profundidade)
                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Declividade crítica (m/m)", _
                                            "Profundidade crítica (m)", _
                                            "Vazão admissível (m³/s)", _
                                            "Profundidade Operacional em Escoamento Uniforme (m)", _
                                            "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)")
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(Declive_esgoto_crit, 4), _
                                            Math.Round(Profundidade_c2, 4), _
                                            Math.Round(Vazao_esg, 4), _
                                            Math.Round(Profundidade_c, 4), _
                                            Math.Round(Profundidade, 4), _
                                            Math.Round(Comprimento, 4), _
                                            0, _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            Math.Round(Velocidade, 4))
                                    If Profundidade < Profundidade_c Then
                                        avs = "A profundidade operacional é superior à altura do bueiro."
                                        bvs = CStr(64)
                                        titulo = "Aviso!"
                                        MsgBox(avs, bvs, titulo)
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    If Profundidade < Profundidade_c Then
                                        avs = "A profundidade operacional é superior à altura do bueiro."
                                        bvs = CStr(64)
                                        titulo = "Aviso!"
                                        MsgBox(avs, bvs, titulo)
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    ' These option buttons are re-enabled only on this path. Other
                                    ' exits leave their Enabled state unchanged.
                                    optCelular_simples.Enabled = True
                                    optCelular_duplo.Enabled = True
                                    optCelular_triplo.Enabled = True
                                    optTubular_Simples.Enabled = True
                                    optTubular_duplo.Enabled = True
                                    optTubular_triplo.Enabled = True
                                    Exit Sub
                                Else

                                    'Cálculo da altura de carga do conduto
                                    VazaoOpConduto = Vazao_bueiro / 1.9
                                    ' The head per box uses 1/1.9 of the total flow, with the
                                    ' height in the diameter slot and the width last.
                                    CargaConduto = Altura_de_carga(VazaoOpConduto, Profundidade, opcao_tipo, Largura)

                                    'Cálculo da altura total do NA a montante
                                    Altura_montante = CargaConduto + Profundidade / 2

                                    VazaoOpCanal = Vazao_bueiro / 2
                                    ' The uniform depth for this orifice result comes from half
                                    ' the flow. The head above used the 1.9 divisor instead.
                                    aux = (Vazao_bueiro / 2 * Coef_rugosidade / Declividade ^ 0.5) ^ 3
                                    Polynomial(5) = Largura ^ 5 / aux
                                    Polynomial(2) = -4
                                    Polynomial(1) = -4 * Largura
                                    Polynomial(0) = -Largura ^ 2
                                    For posicao = 0 To 5
                                        Polynomial(posicao) = Verificação_An(Polynomial, Polynomial(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial, 5)
                                    An_r = An_Calculo(Polynomial, 5)
                                    w_r = Grau_Calculo(Polynomial, 5)
                                    limS = LimSuperior(bn_r, An_r, w_r)

                                    Polynomial_deriv(5) = Polynomial(0)
                                    Polynomial_deriv(4) = Polynomial(1)
                                    Polynomial_deriv(3) = Polynomial(2)
                                    Polynomial_deriv(0) = Polynomial(5)
                                    For posicao = 0 To 5
                                        Polynomial_deriv(posicao) = Verificação_An(Polynomial_deriv, Polynomial_deriv(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial_deriv, 5)
                                    An_r = An_Calculo(Polynomial_deriv, 5)
                                    w_r = Grau_Calculo(Polynomial_deriv, 5)
                                    limU = LimSuperior(bn_r, An_r, w_r)
                                    limL = LimInferior(limU)
                                    Profundidade_c = Calculo_Profundidade(Polynomial, limS, limL, 5)

                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    For passo = 1 To 360
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next
                                    min = Minimo(bueiro_hf_adimensional, 360)
                                    For indice = 0 To 360
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                            Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                            Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(tetaBase, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next
                                    teta = tetaBase

                                    ' The velocity comes from the rectangle at the polynomial
                                    ' depth with half the flow.
                                    Area = Área(Largura, Profundidade_c, 0, "Retangular")
                                    VazaoOpCanal = Vazao_bueiro / 2
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)
                                    ' With h = 1.0 and a head of 1.3, the level is 1.8. It is
                                    ' accepted only if the ceiling is above 1.8.
                                    If Altura_montante < ProfundidadeJusante Then

                                        Funcionamento_bueiro = "Orifício"
                                        Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)
                                        Tipo_bueiro = Tipo_de_bueiro(Largura, opcao_tipo, opcao_material, Profundidade)

                                        Apresentacao4("Tipo de bueiro", _
                                                "Condição de funcionamento hidráulico do bueiro", _
                                                "Carga a partir do eixo da obra (m)", _
                                                "Altura total do NA a montante (m)", _
                                                "Profundidade Operacional em Escoamento Uniforme (m)", _
                                                "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)", _
                                                "")
                                        Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                                Funcionamento_bueiro, _
                                                Math.Round(CargaConduto, 4), _
                                                Math.Round(Altura_montante, 4), _
                                                Math.Round(Profundidade_c, 4), _
                                                Math.Round(Velocidade, 4), _
                                                Math.Round(ProfundidadeJusante, 4), _
                                                Math.Round(Comprimento, 4), _
                                                Math.Round(Profundidade, 4), _
                                                Math.Round(Comprimento, 4), _
                                                0)

                                        If Profundidade < Profundidade_c Then
                                            avs = "A profundidade operacional é superior à altura do bueiro."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                            lblResposta5_bueiro.Text = "-"
                                            lblResposta6_bueiro.Text = "-"
                                        End If
                                        ' With h = 1.0 the transition warning fires at a head of
                                        ' 0.6 m or less.
                                        If CargaConduto <= 1.2 * Profundidade / 2 Then
                                            avs = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                        End If
                                        Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, CargaConduto, Profundidade)
                                        Relatório_bueiros()
                                        Exit Sub
                                    Else
                                        GoTo Bueiros_retangulares
                                    End If
                                End If
                        End Select
                    Case Else
                        GoTo BueirosQuadrados
                End Select

            'GALERIAS CELULARES TRIPLAS
            Case 6
                Select Case opcao_material
                    Case 1, 2
                        Select Case opcao_condição
                            Case 1       'Galerias triplas operando como conduto forçado
                                txtCoef_entrada.Text = Configuração_PV_bueiros(txtCoef_entrada.Text)
                                txtCoef_saida.Text = Configuração_PV_bueiros(txtCoef_saida.Text)
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)
                                txtbueiro7.Text = Configuração_PV_bueiros(txtbueiro7.Text)
                                txtbueiro8.Text = Configuração_PV_bueiros(txtbueiro8.Text)

                                Coef_entrada = CSng(txtCoef_entrada.Text)
                                Coef_saida = CSng(txtCoef_saida.Text)
                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Largura = CSng(txtbueiro5.Text)
                                Profundidade = CSng(txtbueiro6.Text)
                                ProfundidadeJusante = CSng(txtbueiro7.Text)
                                Profundidade_montante = CSng(txtbueiro8.Text)

                                Funcionamento_bueiro = "Conduto Forçado"

                                ' Three boxes share the pressurized flow through a divisor of 2.7.
                                ' A total of 5.4 m³/s gives 2.0 per box.
                                VazaoOpConduto = Vazao_bueiro / 2.7
                                'Calculo da área molhada, raio hidráulico e velocidade em condutos cheios
                                Raio_Hidraulico = Largura * Profundidade / (2 * (Largura + Profundidade))
                                ' Full area of one box. For b = 2.5 and h = 2 it is 5 m², and the
                                ' radius above is 5 / 9 ≈ 0.556 m.
                                Area_cheia = Largura * Profundidade
                                Velocidade = Velocidade_bueiro(VazaoOpConduto, Area_cheia, 0, 0, Funcionamento_bueiro, 0)

                                'Cálculo da perda de carga no bueiro
                                PerdaDeCargaConduto = Perda_de_carga(Coef_entrada, Coef_saida, Raio_Hidraulico, Velocidade, Coef_rugosidade, Comprimento)
                                'Cálculo da altura de montante para o bueiro ligado a um PV
                                Profundidade_montante_calc = Bueiros.Profundidade_montante(Profundidade_montante, Declividade, Comprimento, PerdaDeCargaConduto)

                                If Profundidade_montante_calc < ProfundidadeJusante Then
                                    Tipo_bueiro = Tipo_de_bueiro(Largura, opcao_tipo, opcao_material, Profundidade)

                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Perda de carga (m)", _
                                            "Profundidade montante (m)", _
                                            "Velocidade do Escoamento (m/s)", _
                                            "", "")
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(PerdaDeCargaConduto, 4), _
                                            Math.Round(Profundidade_montante_calc, 4), _
                                            Math.Round(Profundidade_montante, 4), _
                                            Math.Round(Profundidade, 4), _
                                            Math.Round(Comprimento, 4), _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            0, _
                                            Math.Round(Velocidade, 4), _
                                            0)
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, 0, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else
                                    GoTo Bueiros_retangulares
                                End If

                            Case 2       'Galerias triplas operando como canal livre
                                txtbueiro1.Text = Configuração_PV_bueiros(txtbueiro1.Text)
                                txtbueiro2.Text = Configuração_PV_bueiros(txtbueiro2.Text)
                                txtbueiro3.Text = Configuração_PV_bueiros(txtbueiro3.Text)
                                txtbueiro4.Text = Configuração_PV_bueiros(txtbueiro4.Text)
                                txtbueiro5.Text = Configuração_PV_bueiros(txtbueiro5.Text)
                                txtbueiro6.Text = Configuração_PV_bueiros(txtbueiro6.Text)
                                txtbueiro7.Text = Configuração_PV_bueiros(txtbueiro7.Text)

                                Vazao_bueiro = CSng(txtbueiro1.Text)
                                Coef_rugosidade = CSng(txtbueiro2.Text)
                                Declividade = CSng(txtbueiro3.Text)
                                Comprimento = CSng(txtbueiro4.Text)
                                Largura = CSng(txtbueiro5.Text)
                                Profundidade = CSng(txtbueiro6.Text)
                                ProfundidadeJusante = CSng(txtbueiro7.Text)

                                'Cálculo da declividade crítica para bueiros
                                Declive_esgoto_crit = Declividade_critica_bueiros(Coef_rugosidade, Profundidade, opcao_tipo, Largura)

                                'Comparação da declividade real com a declividade crítica
                                If Declividade < Declive_esgoto_crit Then
                                    Regime_bueiro = "Subcrítico"
                                    Vazao_esg = Vazao_admissivel_bueiros(Profundidade, Declividade, Largura, opcao_tipo, Regime_bueiro, Coef_rugosidade)
                                    ' For example, 1.0 m³/s admissible per box allows 2.7 in
                                    ' total. A total of 3.0 exceeds it and goes to the orifice
                                    ' branch.
                                    Vazao_esg = 2.7 * Vazao_esg
                                    tipoCanal = "Subcrítico"
                                Else
                                    Regime_bueiro = "Supercrítico"
                                    Vazao_esg = Vazao_admissivel_bueiros(Profundidade, Largura, 0, opcao_tipo, Regime_bueiro, 0)
                                    Vazao_esg = 2.7 * Vazao_esg
                                    tipoCanal = "Supercrítico"
                                End If

                                'Comparação entre a vazão do bueiro e a obtida para o esgoto admissível
                                If Vazao_bueiro <= Vazao_esg Then

                                    'Calculo de condutos livres
                                    Funcionamento_bueiro = "Canal"
                                    ' Each of the three cells carries a third of the flow, and aux
                                    ' below uses that third.
                                    VazaoOpCanal = Vazao_bueiro / 3

                                    'Cálculo Inicial da lâmina de esgoto que ocupa o interior do bueiro
                                    aux = (Vazao_bueiro / 3 * Coef_rugosidade / Declividade ^ 0.5) ^ 3
                                    ' aux uses a third of the flow, so a total of 3 m³/s in three
                                    ' boxes gives the same polynomial as 1 m³/s in one box of the
                                    ' same width.
                                    Polynomial(5) = Largura ^ 5 / aux
                                    Polynomial(2) = -4
                                    Polynomial(1) = -4 * Largura
                                    Polynomial(0) = -Largura ^ 2
                                    For posicao = 0 To 5
                                        Polynomial(posicao) = Verificação_An(Polynomial, Polynomial(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial, 5)
                                    An_r = An_Calculo(Polynomial, 5)
                                    w_r = Grau_Calculo(Polynomial, 5)
                                    limS = LimSuperior(bn_r, An_r, w_r)

                                    Polynomial_deriv(5) = Polynomial(0)
                                    Polynomial_deriv(4) = Polynomial(1)
                                    Polynomial_deriv(3) = Polynomial(2)
                                    Polynomial_deriv(0) = Polynomial(5)
                                    For posicao = 0 To 5
                                        Polynomial_deriv(posicao) = Verificação_An(Polynomial_deriv, Polynomial_deriv(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial_deriv, 5)
                                    An_r = An_Calculo(Polynomial_deriv, 5)
                                    w_r = Grau_Calculo(Polynomial_deriv, 5)
                                    limU = LimSuperior(bn_r, An_r, w_r)
                                    limL = LimInferior(limU)
                                    Profundidade_c = Calculo_Profundidade(Polynomial, limS, limL, 5)

                                    Area = Área(Largura, Profundidade_c, 0, "Retangular")
                                    PerimetroMolhado = Perímetro_Molhado(Largura, Profundidade_c, 0, "Retangular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao_ret = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    temporário = Math.Abs(VazaoOpCanal - Vazao_ret)
                                    ' The check compares Manning at the found depth with a third
                                    ' of the flow, the same per-box target used to build aux.
                                    If temporário > 0.01 Then
                                        limites(1) = Profundidade_c - 0.8
                                        limites(2) = Profundidade_c + 0.5
                                        Profundidade_c = Bisseção(Polynomial, limites, 1, 5)
                                        Area = Área(Largura, Profundidade_c, 0, "Retangular")
                                    End If
                                    VazaoOpCanal = Vazao_bueiro / 3
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)

                                    ' Critical depth per cell with a third of the flow. For
                                    ' example, Q = 3 and b = 2 give yc ≈ 0.294 m.
                                    Profundidade_c2 = ((Vazao_bueiro / 3) ^ 2 / (Largura ^ 2 * 9.81)) ^ (1 / 3)

                                    Tipo_bueiro = Tipo_de_bueiro(Largura, opcao_tipo, opcao_material, Profundidade)
                                    Apresentacao4("Tipo de bueiro", _
                                            "Condição de funcionamento hidráulico do bueiro", _
                                            "Declividade crítica (m/m)", _
                                            "Profundidade crítica (m)", _
                                            "Vazão admissível (m³/s)", _
                                            "Profundidade Operacional em Escoamento Uniforme (m)", _
                                            "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)")
                                    Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                            Funcionamento_bueiro, _
                                            Math.Round(Declive_esgoto_crit, 4), _
                                            Math.Round(Profundidade_c2, 4), _
                                            Math.Round(Vazao_esg, 4), _
                                            Math.Round(Profundidade_c, 4), _
                                            Math.Round(Profundidade, 4), _
                                            Math.Round(Comprimento, 4), _
                                            0, _
                                            Math.Round(ProfundidadeJusante, 4), _
                                            Math.Round(Velocidade, 4))
                                    If Profundidade < Profundidade_c Then
                                        avs = "A profundidade operacional é superior à altura do bueiro."
                                        bvs = CStr(64)
                                        titulo = "Aviso!"
                                        MsgBox(avs, bvs, titulo)
                                        lblResposta7_bueiro.Text = "-"
                                        lblResposta6_bueiro.Text = "-"
                                    End If
                                    Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, 0, 0)
                                    Relatório_bueiros()
                                    Exit Sub
                                Else

                                    'Cálculo da altura de carga do conduto
                                    VazaoOpConduto = Vazao_bueiro / 2.7
                                    ' The orifice head for three boxes uses the 2.7 split, as in
                                    ' the pressurized branch.
                                    CargaConduto = Altura_de_carga(VazaoOpConduto, Profundidade, opcao_tipo, Largura)

                                    'Cálculo da altura total do NA a montante
                                    Altura_montante = CargaConduto + Profundidade / 2

                                    VazaoOpCanal = Vazao_bueiro / 3
                                    ' The uniform depth for this orifice result comes from a third
                                    ' of the flow. The head above used the 2.7 divisor instead.
                                    aux = (Vazao_bueiro / 3 * Coef_rugosidade / Declividade ^ 0.5) ^ 3
                                    Polynomial(5) = Largura ^ 5 / aux
                                    Polynomial(2) = -4
                                    Polynomial(1) = -4 * Largura
                                    Polynomial(0) = -Largura ^ 2
                                    For posicao = 0 To 5
                                        Polynomial(posicao) = Verificação_An(Polynomial, Polynomial(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial, 5)
                                    An_r = An_Calculo(Polynomial, 5)
                                    w_r = Grau_Calculo(Polynomial, 5)
                                    limS = LimSuperior(bn_r, An_r, w_r)

                                    Polynomial_deriv(5) = Polynomial(0)
                                    Polynomial_deriv(4) = Polynomial(1)
                                    Polynomial_deriv(3) = Polynomial(2)
                                    Polynomial_deriv(0) = Polynomial(5)
                                    For posicao = 0 To 5
                                        Polynomial_deriv(posicao) = Verificação_An(Polynomial_deriv, Polynomial_deriv(posicao), 5)
                                    Next
                                    bn_r = Bn_Calculo(Polynomial_deriv, 5)
                                    An_r = An_Calculo(Polynomial_deriv, 5)
                                    w_r = Grau_Calculo(Polynomial_deriv, 5)
                                    limU = LimSuperior(bn_r, An_r, w_r)
                                    limL = LimInferior(limU)
                                    Profundidade_c = Calculo_Profundidade(Polynomial, limS, limL, 5)

                                    bueiro_hf_adimensional(0) = VazaoOpCanal
                                    For passo = 1 To 360
                                        teta = passo
                                        Area = Área(teta, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        bueiro_hf_adimensional(passo) = temporário
                                    Next
                                    min = Minimo(bueiro_hf_adimensional, 360)
                                    For indice = 0 To 360
                                        If min = Math.Abs(bueiro_hf_adimensional(indice)) Then posicao = indice
                                    Next
                                    teta1 = posicao - 0.1
                                    Area = Área(teta1, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                    teta2 = posicao + 0.1
                                    Area = Área(teta2, Diametro, 0, "Circular")
                                    PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                    Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                    Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                    bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                    temporário = Minimo(bueiro_hf_adimensional, 1)
                                    Select Case temporário
                                        Case Math.Abs(bueiro_hf_adimensional(0))
                                            teta = posicao - 1
                                        Case Math.Abs(bueiro_hf_adimensional(1))
                                            teta = posicao
                                    End Select
                                    tetaBase = teta
                                    z = 0
                                    min = 10
                                    For z = 1 To 8
                                        For passo = 0 To 9
                                            teta = tetaBase + passo / min
                                            Area = Área(teta, Diametro, 0, "Circular")
                                            PerimetroMolhado = Perímetro_Molhado(teta, Diametro, 0, "Circular")
                                            Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                            Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                            temporário = Math.Abs(VazaoOpCanal - Vazao)
                                            bueiro_hf_adimensional(passo) = temporário
                                        Next
                                        min2 = Minimo(bueiro_hf_adimensional, 9)
                                        For indice = 0 To 9
                                            If min2 = bueiro_hf_adimensional(indice) Then posicao = indice / min
                                        Next
                                        teta1 = tetaBase + (posicao - 1 / (10 * min))
                                        Area = Área(teta1, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta1, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(0) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(0) <= 0.000001 Then
                                            teta = teta1
                                            Exit For
                                        End If
                                        teta2 = tetaBase + (posicao + 1 / (10 * min))
                                        Area = Área(teta2, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(teta2, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        bueiro_hf_adimensional(1) = Math.Abs(VazaoOpCanal - Vazao)
                                        If bueiro_hf_adimensional(1) <= 0.000001 Then
                                            teta = teta2
                                            Exit For
                                        End If
                                        temporário = Minimo(bueiro_hf_adimensional, 1)
                                        Select Case temporário
                                            Case Math.Abs(bueiro_hf_adimensional(0))
                                                tetaBase = tetaBase + posicao - 1 / min
                                            Case Math.Abs(bueiro_hf_adimensional(1))
                                                tetaBase = tetaBase + posicao
                                        End Select
                                        Area = Área(tetaBase, Diametro, 0, "Circular")
                                        PerimetroMolhado = Perímetro_Molhado(tetaBase, Diametro, 0, "Circular")
                                        Raio_Hidraulico = Raio_Hidráulico(Area, PerimetroMolhado)
                                        Vazao = Manning(Coef_rugosidade, Area, Raio_Hidraulico, Declividade, "Vazão")
                                        temporário = Math.Abs(VazaoOpCanal - Vazao)
                                        min = min * 10
                                    Next
                                    teta = tetaBase

                                    Area = Área(Largura, Profundidade_c, 0, "Retangular")
                                    VazaoOpCanal = Vazao_bueiro / 3
                                    Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)
                                    ' With h = 1.2 and a head of 1.1, the level is 1.7. It is
                                    ' accepted with a ceiling of 1.8 and sent to the failure label
                                    ' with 1.7.
                                    If Altura_montante < ProfundidadeJusante Then

                                        Funcionamento_bueiro = "Orifício"
                                        Velocidade = Esc_Livres.Velocidade(VazaoOpCanal, Area)
                                        Tipo_bueiro = Tipo_de_bueiro(Largura, opcao_tipo, opcao_material, Profundidade)

                                        Apresentacao4("Tipo de bueiro", _
                                                "Condição de funcionamento hidráulico do bueiro", _
                                                "Carga a partir do eixo da obra (m)", _
                                                "Altura total do NA a montante (m)", _
                                                "Profundidade Operacional em Escoamento Uniforme (m)", _
                                                "Velocidade Associada à Prof. Operacional em Esc. Uniforme (m/s)", _
                                                "")
                                        Impressão_de_resultados_bueiros(Tipo_bueiro, _
                                                Funcionamento_bueiro, _
                                                Math.Round(CargaConduto, 4), _
                                                Math.Round(Altura_montante, 4), _
                                                Math.Round(Profundidade_c, 4), _
                                                Math.Round(Velocidade, 4), _
                                                Math.Round(ProfundidadeJusante, 4), _
                                                Math.Round(Comprimento, 4), _
                                                Math.Round(Profundidade, 4), _
                                                Math.Round(Comprimento, 4), _
                                                0)

                                        If Profundidade < Profundidade_c Then
                                            avs = "A profundidade operacional é superior à altura do bueiro."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                            lblResposta5_bueiro.Text = "-"
                                            lblResposta6_bueiro.Text = "-"
                                        End If
                                        ' With h = 1.2 the transition warning fires at a head of
                                        ' 0.72 m or less.
                                        If CargaConduto <= 1.2 * Profundidade / 2 Then
                                            avs = "Bueiro funcionando na transição de escoamento como canal e orifício."
                                            bvs = CStr(64)
                                            titulo = "Aviso!"
                                            MsgBox(avs, bvs, titulo)
                                        End If
                                        Figura_bueiros(Tipo_bueiro, Funcionamento_bueiro, Regime_bueiro, CargaConduto, Profundidade)
                                        Relatório_bueiros()
                                        Exit Sub
                                    Else
                                        GoTo Bueiros_retangulares
                                    End If
                                End If
                        End Select
                End Select

        End Select

' Every combination not handled above lands here, including opcao_tipo outside 1 to 6,
' opcao_condição other than 1 or 2, and case 6 with another material, because execution falls out
' of the outer Select Case onto this label.
BueirosQuadrados:
        ' Switches back to the first tab before showing the message.
        SSTabBueiros.SelectedIndex = 0
        ' The box shows an OK button and the information icon. Its text says that the upstream
        ' head exceeds the maximum possible height.
        MessageBox.Show("A carga hidráulica a montante supera a altura máxima possível.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' controleBueiros is set to 1 only on the two failure exits.
        controleBueiros = 1
        ' This Exit Sub keeps the first failure path from running on into the second message
        ' block.
        Exit Sub

' Reached only by GoTo from the box branches. It is the last block, so the Sub ends after it
' without an Exit Sub.
Bueiros_retangulares:
        SSTabBueiros.SelectedIndex = 0
        ' This message differs from the one above only in its last word, which lets the user tell
        ' a box failure from the other failures.
        MessageBox.Show("A carga hidráulica a montante supera a altura máxima pretendida.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Nothing in this Sub sets controleBueiros to any other value, so after a failure it stays
        ' 1 through later successful runs unless code elsewhere resets it.
        controleBueiros = 1
    End Sub

End Class
