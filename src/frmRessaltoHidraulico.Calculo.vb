' Computes a hydraulic jump for the channel shape and input scheme chosen on the form, reading the
' text boxes, checking that the known depth and the computed conjugate depth lie on opposite sides
' of the critical depth, and writing results, a jump classification and a report. Three form
' values steer it: opcao picks the shape (1 rectangular, 2 trapezoidal, 3 triangular, 4 circular),
' cheque picks flat or sloped for rectangles, and opcao1 picks whether y2 (5) or y1 (6) is
' entered. Each branch chains Ressalto_hidraulico and Esc_Livres routines in the order section
' area, velocity, Froude number, conjugate depth, head loss and jump length. Any failed check
' jumps with GoTo to a message label at the end, while completed branches print rounded results,
' build the report and leave with Exit Sub.
Partial Friend Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    '------------------------------------------------------------------------------------------------------------------'
    ' Sub: Cálculo Ressalto Hidráulico
    '------------------------------------------------------------------------------------------------------------------'
    Sub Calculo_ressalto()
        'Definição de variáveis do formulário Calcular - cobrindo todos os casos e condições possíveis
        Dim area_montante, area_1, area_jusante, an As Single
        ' Only the trapezoidal tipo II branch uses A_Unidades. There it holds the flow area B·y1 +
        ' Z·y1², which is handed to Esc_Livres.Profundidade_Hidráulica.
        Dim A_Unidades As Double
        ' base1 is the rectangular width and base_trapezio the trapezoid bottom width. bn is
        ' scratch storage, overwritten on each of the two polynomial passes in the trapezoidal
        ' branches.
        Dim base1, base_trapezio, bn, base_superficial, centro_gravidade_montante, centro_gravidade_jusante As Single
        ' Both arrays have eleven elements, zeroed on every call because they are procedure
        ' locals. The code writes only indices 0 to 6 and always passes degree 6. Index 2 of pol_p
        ' and index 4 of pol_q are never given a coefficient directly, so they enter the loops as
        ' zero, which matches the missing y² term.
        Dim pol_p(10), pol_q(10) As Single
        ' aux_ang is the arcsine argument used to build the circular section angle. Froude_minimo
        ' belongs to the rectangular estimate that sets the upper end of the y2 search bracket.
        Dim diametro, aux_ang, perda_carga_montante, perda_carga_jusante, Froude_minimo As Single
        Dim grau As Short
        Dim base2_gravidade_montante, base2_gravidade_jusante, declividade As Single
        Dim profundidade_exterior_maxima, profundidade_exterior_minima As Single
        ' A_Dezenas holds the trapezoid top width B + 2·Z·y1 in the tipo II branch and is passed
        ' to Profundidade_Hidráulica together with A_Unidades.
        Dim A_Dezenas As Double
        ' These limits come from the Esc_Livres polynomial routines and bound the critical-depth
        ' search in the trapezoidal branches.
        Dim y1v_inf, y1v_Max, y1v_min As Single
        ' z0 is the Short loop counter for the seven coefficient passes, 0 to 6.
        Dim z0 As Short
        ' tol is the stopping tolerance handed to CalcY1_ressalto. altura_ressalto holds D/2 in
        ' the circular branch.
        Dim tol, vazao, altura_ressalto As Single
        ' RY1D_inf and RY1D_sup, and likewise RazaoL_inf and RazaoL_sup, carry the values from the
        ' two slope routines at the edges of the slope band. RAZAOY2 and RAZAOLI are the values
        ' combined for the entered slope.
        Dim RY1D_inf, RY1D_sup, RAZAOY2, RazaoL_inf, RazaoL_sup, RAZAOLI As Single
        ' RY1D and RY2D are the depth-to-diameter ratios of the circular branch.
        Dim velocidade_minima, RY1D, RY2D, profundidade_conjugada_minimo As Single
        Dim raio_montante As Double
        ' Z is the side slope as horizontal run per unit of depth. The coefficients built from it
        ' take the top width as B + 2·Z·y and the area as (B + Z·y)·y.
        Dim Z As Single
        Dim razao_altura, razao_altura2 As Single
        Dim Froude_montante, froude_jusante, perda_carga, comprimento_ressalto As Single
        ' ANG is a Double so the arcsine construction keeps precision. It holds the central angle
        ' first in radians and then in degrees, the form Area_ressalto receives for circular
        ' sections.
        Dim ANG As Double
        Dim velocidade_montante, velocidade_jusante, profundidade_montante, profundidade_jusante, profundidade_critica As Single


        '---------------------------------------------------------------------------------------------------------------------'
        '---------------------------------- Início do cálculo para entrada dos dados e resultados ---------------------------'
        '---------------------------------------------------------------------------------------------------------------------'
        Select Case opcao   'opcao figura ressalto
            '----------------------------------------------------------------------------------'
            ' Caso 1: Canal Retangular  -------------------------------------------------------'
            '----------------------------------------------------------------------------------'
            Case 1
                ' cheque 0 is the horizontal rectangular channel, read from three boxes. cheque 1
                ' adds a bed slope and reads four boxes. No other cheque value is handled inside
                ' this shape.
                Select Case cheque
                    '----------------------------------------------------------------------------------'
                    ' Caso 1.1: Canal Retangular, dados de entrada;  -----------------------------'
                    '----------------------------------------------------------------------------------'
                    Case 0
                        'exibição do cheque nos dados de entrada
                        txtRessalto1.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto1.Text)
                        txtRessalto2.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto2.Text)
                        txtRessalto3.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto3.Text)
                        ' By this point all three boxes have been rewritten with the output of
                        ' Configuração_PV_Ressalto, so the values parsed below are the reformatted
                        ' text. opcao1 5 means y2 is entered and y1 is derived (tipo I). opcao1 6
                        ' means y1 is entered and y2 is derived (tipo II).
                        Select Case opcao1  'opcao tipo de ressalto
                            '----------------------------------------------------------------------------------'
                            ' Caso 1.1.1: Canal Retangular, dados de entrada;  ---------------------------'
                            ' Dados de entrada: Q, L, Y2.  ------------------------------------------------'
                            '----------------------------------------------------------------------------------'
                            Case 5  'opcao figura tipo I
                                'leitura dos dados de entrada
                                vazao = txtRessalto1.Text
                                ' Assigning Text to a Single is an implicit conversion. Text that
                                ' does not parse as a number raises InvalidCastException, and this
                                ' method has no handler for it.
                                base1 = txtRessalto2.Text
                                profundidade_jusante = txtRessalto3.Text
                                ' yc is computed first because the entered y2 is tested against it
                                ' before any other work.
                                profundidade_critica = Ressalto_hidraulico.Prof_critica_ressalto(vazao, base1, "Retangular")
                                'Condição essencial para formação do ressalto para canais retangulares: y2 > yc > y1
                                If profundidade_jusante <= profundidade_critica Then GoTo Erro5JusanteMontante
                                area_jusante = Ressalto_hidraulico.Area_ressalto(base1, profundidade_jusante, 0, "Retangular")
                                velocidade_jusante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_jusante)
                                froude_jusante = Ressalto_hidraulico.Froude_ressalto(velocidade_jusante, profundidade_jusante)
                                ' The conjugate-depth routine gets the downstream Froude number
                                ' and depth here, whereas tipo II gives it the upstream pair. The
                                ' same call therefore yields y1 in this branch and y2 in the
                                ' other.
                                profundidade_montante = Ressalto_hidraulico.Prof_conjugada_ressalto(froude_jusante, profundidade_jusante)
                                ' The derived y1 must lie strictly below yc; y1 equal to yc is
                                ' also rejected.
                                If profundidade_montante >= profundidade_critica Then GoTo Erro4Montante
                                ' Loss and length depend only on the two depths, so they are
                                ' computed as soon as y1 exists, before the upstream velocity.
                                perda_carga = Ressalto_hidraulico.Perda_de_carga_ressalto(profundidade_montante, profundidade_jusante)
                                comprimento_ressalto = Ressalto_hidraulico.Comprimento_do_ressalto(profundidade_montante, profundidade_jusante)
                                ' A zero or negative length counts as incompatible input and goes
                                ' to the generic erro message.
                                If comprimento_ressalto <= 0 Then GoTo erro
                                area_montante = Ressalto_hidraulico.Area_ressalto(base1, profundidade_montante, 0, "Retangular")
                                velocidade_montante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_montante)
                                ' Fr1 is computed from the derived y1 because every classification
                                ' in this method uses the upstream Froude number.
                                Froude_montante = Ressalto_hidraulico.Froude_ressalto(velocidade_montante, profundidade_montante)
                                'Classificação do ressalto:
                                If Froude_montante >= 1.2 And Froude_montante < 1.7 Then lblClassif_ressalto.Text = "Falso ressalto (Onduloso)"
                                ' The bands are half-open. For example, Fr1 = 2.5 fails the [1.7,
                                ' 2.5) test and is labelled by the next line as oscillating. For
                                ' Fr1 below 1.2 no line matches, so lblClassif_ressalto keeps
                                ' whatever text it already had.
                                If Froude_montante >= 1.7 And Froude_montante < 2.5 Then lblClassif_ressalto.Text = "Pré-ressalto"
                                If Froude_montante >= 2.5 And Froude_montante < 4.5 Then lblClassif_ressalto.Text = "Ressalto oscilante (Fraco)"
                                If Froude_montante >= 4.5 And Froude_montante < 10 Then lblClassif_ressalto.Text = "Ressalto verdadeiro (Estacionário)"
                                If Froude_montante >= 10 Then lblClassif_ressalto.Text = "Ressalto forte"
                                'Impressão dos resultados
                                Impressão_de_resultados_ressalto(Math.Round(profundidade_montante, 2), Math.Round(perda_carga, 2), Math.Round(comprimento_ressalto, 2), Math.Round(velocidade_montante, 2), Math.Round(velocidade_jusante, 2), Math.Round(Froude_montante, 2), Math.Round(froude_jusante, 2), Math.Round(profundidade_critica, 2), Math.Round(profundidade_jusante, 2))
                            '----------------------------------------------------------------------------------'
                            ' Caso 1.1.2: Canal Retangular, dados de entrada;  ---------------------------'
                            ' Dados de entrada: Q, L, Y1.  ------------------------------------------------'
                            '----------------------------------------------------------------------------------'
                            Case 6  'opcao figura tipo II
                                'leitura dos dados de entrada
                                vazao = txtRessalto1.Text
                                base1 = txtRessalto2.Text
                                profundidade_montante = txtRessalto3.Text
                                profundidade_critica = Ressalto_hidraulico.Prof_critica_ressalto(vazao, base1, "Retangular")
                                'Condição essencial para formação do ressalto para canais retangulares: y2 > yc > y1
                                If profundidade_montante >= profundidade_critica Then GoTo Erro4Montante
                                ' The upstream section is evaluated only once the entered y1 is
                                ' below yc. Fr1 here comes directly from the entered depth.
                                area_montante = Ressalto_hidraulico.Area_ressalto(base1, profundidade_montante, 0, "Retangular")
                                velocidade_montante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_montante)
                                Froude_montante = Ressalto_hidraulico.Froude_ressalto(velocidade_montante, profundidade_montante)
                                'Classificação do ressalto:
                                If Froude_montante >= 1.2 And Froude_montante < 1.7 Then
                                    lblClassif_ressalto.Text = "Falso ressalto (Onduloso)"
                                End If
                                ' These are the same disjoint half-open bands as tipo I, written
                                ' as block Ifs, so at most one label is set.
                                If Froude_montante >= 1.7 And Froude_montante < 2.5 Then
                                    lblClassif_ressalto.Text = "Pré-ressalto"
                                End If
                                If Froude_montante >= 2.5 And Froude_montante < 4.5 Then
                                    lblClassif_ressalto.Text = "Ressalto oscilante (Fraco)"
                                End If
                                If Froude_montante >= 4.5 And Froude_montante < 10 Then
                                    lblClassif_ressalto.Text = "Ressalto verdadeiro (Estacionário)"
                                End If
                                If Froude_montante >= 10 Then
                                    lblClassif_ressalto.Text = "Ressalto forte"
                                End If
                                ' Classification happens before y2 is known. The label is
                                ' therefore already updated even when the y2 test below fails and
                                ' control jumps to the error message.
                                profundidade_jusante = Ressalto_hidraulico.Prof_conjugada_ressalto(Froude_montante, profundidade_montante)
                                ' y2 must exceed yc; a computed y2 equal to yc also fails.
                                If profundidade_jusante <= profundidade_critica Then GoTo Erro5JusanteMontante
                                perda_carga = Ressalto_hidraulico.Perda_de_carga_ressalto(profundidade_montante, profundidade_jusante)
                                comprimento_ressalto = Ressalto_hidraulico.Comprimento_do_ressalto(profundidade_montante, profundidade_jusante)
                                If comprimento_ressalto <= 0 Then GoTo erro
                                ' The downstream section is evaluated last and serves only to
                                ' report V2 and Fr2.
                                area_jusante = Ressalto_hidraulico.Area_ressalto(base1, profundidade_jusante, 0, "Retangular")
                                velocidade_jusante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_jusante)
                                froude_jusante = Ressalto_hidraulico.Froude_ressalto(velocidade_jusante, profundidade_jusante)
                                'Impressão dos resultados
                                Impressão_de_resultados_ressalto(Math.Round(profundidade_jusante, 2), Math.Round(perda_carga, 2), Math.Round(comprimento_ressalto, 2), Math.Round(velocidade_montante, 2), Math.Round(velocidade_jusante, 2), Math.Round(Froude_montante, 2), Math.Round(froude_jusante, 2), Math.Round(profundidade_critica, 2), Math.Round(profundidade_montante, 2))
                        End Select
                        'Relatório
                        Relatório_ressalto()
                        ' Both branches above pass the computed depth in the first slot of
                        ' Impressão_de_resultados_ressalto and the entered depth in the last. Each
                        ' value is rounded to two places by Math.Round, which uses banker's
                        ' rounding on exact ties. Exit Sub keeps control out of the error labels
                        ' at the end.
                        Exit Sub
                        '----------------------------------------------------------------------------------'
                        ' Caso 1.2: Canal Retangular com declividade; ---------------------------------'
                        ' Dados de entrada: Q, L, declividade, Y1. -----------------------------------'
                        '----------------------------------------------------------------------------------'
                    Case 1
                        'exibição do cheque nos dados de entrada
                        txtRessalto1.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto1.Text)
                        txtRessalto2.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto2.Text)
                        txtRessalto3.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto3.Text)
                        txtRessalto4.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto4.Text)
                        ' The sloped case reads four boxes and handles only opcao1 = 6: y1 is
                        ' entered and y2 comes from the slope-dependent ratio routines.
                        Select Case opcao1  'opcao tipo de ressalto
                            Case 6   'opcao figura tipo II
                                'leitura dos dados de entrada
                                vazao = txtRessalto1.Text
                                base1 = txtRessalto2.Text
                                ' declividade is a fraction, not a percentage. 0.05 marks the edge
                                ' between the two slope bands and 0.1 the upper limit.
                                declividade = txtRessalto3.Text
                                profundidade_montante = txtRessalto4.Text
                                'Razão de declividade entre 0 e 5%
                                If declividade > 0 And declividade <= 0.05 Then
                                    ' This is the slope band (0, 0.05]. Fr1 is checked against its
                                    ' accepted range before any ratio routine is called.
                                    area_montante = Ressalto_hidraulico.Area_ressalto(base1, profundidade_montante, 0, "Retangular")
                                    velocidade_montante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_montante)
                                    Froude_montante = Ressalto_hidraulico.Froude_ressalto(velocidade_montante, profundidade_montante)
                                    ' Fr1 outside [1.5, 18] goes to ErroRazaoL0. For example, Fr1
                                    ' = 1.4 is rejected here even though the classification lines
                                    ' below would label it.
                                    If Froude_montante < 1.5 Or Froude_montante > 18 Then GoTo ErroRazaoL0
                                    'Classificação do ressalto:
                                    If Froude_montante >= 1.2 And Froude_montante < 1.7 Then lblClassif_ressalto.Text = "Falso ressalto (Onduloso)"
                                    If Froude_montante >= 1.7 And Froude_montante < 2.5 Then lblClassif_ressalto.Text = "Pré-ressalto"
                                    If Froude_montante >= 2.5 And Froude_montante < 4.5 Then lblClassif_ressalto.Text = "Ressalto oscilante (Fraco)"
                                    If Froude_montante >= 4.5 And Froude_montante < 10 Then lblClassif_ressalto.Text = "Ressalto verdadeiro (Estacionário)"
                                    If Froude_montante >= 10 Then lblClassif_ressalto.Text = "Ressalto forte"
                                    ' The depth ratio is taken from the 0% routine and the 5%
                                    ' routine, the two edges of this band. RelacaoY2_Y1_ressaltoI
                                    ' then combines them with the entered slope.
                                    RY1D_inf = Ressalto_hidraulico.RelacaoY2_Y1_ressalto0(Froude_montante, profundidade_montante)
                                    RY1D_sup = Ressalto_hidraulico.RelacaoY2_Y1_ressalto5(Froude_montante, profundidade_montante)
                                    'Razao entre y2 e y1 com inclinação
                                    RAZAOY2 = Ressalto_hidraulico.RelacaoY2_Y1_ressaltoI(RY1D_inf, RY1D_sup, declividade)
                                    'Calculo da profundidade conjugada
                                    profundidade_jusante = Ressalto_hidraulico.Prof_Y2_ressalto_inclinacao(RAZAOY2, profundidade_montante)
                                    'Calculo da profundidade critica
                                    profundidade_critica = Ressalto_hidraulico.Prof_critica_ressalto(vazao, base1, "Retangular")
                                    'Condição essencial para formação do ressalto para canais retangulares: y2 > yc > y1
                                    If profundidade_montante >= profundidade_critica Then GoTo Erro4Montante
                                    ' The y2 test follows the y1 test. Both compare against the
                                    ' same rectangular yc call the flat case uses, which takes no
                                    ' slope argument.
                                    If profundidade_jusante <= profundidade_critica Then GoTo Erro5JusanteMontante
                                    'Calculo do comprimento do ressalto
                                    RazaoL_inf = Ressalto_hidraulico.RelacaoL_Y2_ressalto0(Froude_montante, profundidade_jusante)
                                    ' The length ratio follows the same pattern: the 0% and 5%
                                    ' routines give RazaoL_inf and RazaoL_sup,
                                    ' RelacaoL_Y2_ressaltoI combines them with the slope, and
                                    ' Compr_L_ressalto_inclinacao turns the result and y2 into the
                                    ' length.
                                    RazaoL_sup = Ressalto_hidraulico.RelacaoL_Y2_ressalto5(Froude_montante, profundidade_jusante)
                                    RAZAOLI = Ressalto_hidraulico.RelacaoL_Y2_ressaltoI(RazaoL_inf, RazaoL_sup, declividade)
                                    comprimento_ressalto = Ressalto_hidraulico.Compr_L_ressalto_inclinacao(RAZAOLI, profundidade_jusante)
                                    'Verificação do comprimento
                                    If comprimento_ressalto <= 0 Then GoTo erro
                                    ' The loss uses the same two-depth routine as the flat
                                    ' channel, so the slope affects it only through the derived
                                    ' y2.
                                    perda_carga = Ressalto_hidraulico.Perda_de_carga_ressalto(profundidade_montante, profundidade_jusante)
                                    area_jusante = Ressalto_hidraulico.Area_ressalto(base1, profundidade_jusante, 0, "Retangular")
                                    velocidade_jusante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_jusante)
                                    froude_jusante = Ressalto_hidraulico.Froude_ressalto(velocidade_jusante, profundidade_jusante)
                                End If
                                'Razão de declividade entre 5 e 10%
                                If declividade > 0.05 And declividade <= 0.1 Then
                                    ' This is the slope band (0.05, 0.1]. It runs the same
                                    ' sequence with the 5% and 10% routines as the bracketing pair
                                    ' and a narrower Fr1 range.
                                    area_montante = Ressalto_hidraulico.Area_ressalto(base1, profundidade_montante, 0, "Retangular")
                                    velocidade_montante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_montante)
                                    Froude_montante = Ressalto_hidraulico.Froude_ressalto(velocidade_montante, profundidade_montante)
                                    ' The upper Fr1 limit is 15.3 here instead of 18. For example,
                                    ' Fr1 = 16 passes in the lower band but goes to ErroRazaoL5 in
                                    ' this one.
                                    If Froude_montante < 1.5 Or Froude_montante > 15.3 Then GoTo ErroRazaoL5
                                    'Classificação do ressalto:
                                    If Froude_montante >= 1.2 And Froude_montante < 1.7 Then lblClassif_ressalto.Text = "Falso ressalto (Onduloso)"
                                    If Froude_montante >= 1.7 And Froude_montante < 2.5 Then lblClassif_ressalto.Text = "Pré-ressalto"
                                    If Froude_montante >= 2.5 And Froude_montante < 4.5 Then lblClassif_ressalto.Text = "Ressalto oscilante (Fraco)"
                                    If Froude_montante >= 4.5 And Froude_montante < 10 Then lblClassif_ressalto.Text = "Ressalto verdadeiro (Estacionário)"
                                    If Froude_montante >= 10 Then lblClassif_ressalto.Text = "Ressalto forte"
                                    ' The lower routine of this band is the upper routine of the
                                    ' previous one. A slope of exactly 0.05 is taken by the first
                                    ' band, where the 5% value is RY1D_sup.
                                    RY1D_inf = Ressalto_hidraulico.RelacaoY2_Y1_ressalto5(Froude_montante, profundidade_montante)
                                    RY1D_sup = Ressalto_hidraulico.RelacaoY2_Y1_ressalto10(Froude_montante, profundidade_montante)
                                    'Razao entre y2 e y1 com inclinação
                                    RAZAOY2 = Ressalto_hidraulico.RelacaoY2_Y1_ressaltoI(RY1D_inf, RY1D_sup, declividade)
                                    'Calculo da profundidade conjugada
                                    profundidade_jusante = Ressalto_hidraulico.Prof_Y2_ressalto_inclinacao(RAZAOY2, profundidade_montante)
                                    'Calculo da profundidade critica
                                    profundidade_critica = Ressalto_hidraulico.Prof_critica_ressalto(vazao, base1, "Retangular")
                                    ' y2 is tested against yc here before any length is derived.
                                    If profundidade_jusante <= profundidade_critica Then GoTo Erro5JusanteMontante
                                    'Calculo do comprimento do ressalto
                                    RazaoL_inf = Ressalto_hidraulico.RelacaoL_Y2_ressalto5(Froude_montante, profundidade_jusante)
                                    ' The length ratios use the 5% and 10% routines, mirroring the
                                    ' depth ratios above.
                                    RazaoL_sup = Ressalto_hidraulico.RelacaoL_Y2_ressalto10(Froude_montante, profundidade_jusante)
                                    RAZAOLI = Ressalto_hidraulico.RelacaoL_Y2_ressaltoI(RazaoL_inf, RazaoL_sup, declividade)
                                    comprimento_ressalto = Ressalto_hidraulico.Compr_L_ressalto_inclinacao(RAZAOLI, profundidade_jusante)
                                    'Verificação do comprimento
                                    If comprimento_ressalto <= 0 Then GoTo erro
                                    perda_carga = Ressalto_hidraulico.Perda_de_carga_ressalto(profundidade_montante, profundidade_jusante)
                                    area_jusante = Ressalto_hidraulico.Area_ressalto(base1, profundidade_jusante, 0, "Retangular")
                                    velocidade_jusante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_jusante)
                                    froude_jusante = Ressalto_hidraulico.Froude_ressalto(velocidade_jusante, profundidade_jusante)
                                End If
                                ' Slopes above 0.1 match neither band above and reach ErroRazaoI.
                                If declividade > 0.1 Then GoTo ErroRazaoI
                        End Select
                        'Impressão dos resultados
                        Impressão_de_resultados_ressalto(Math.Round(profundidade_jusante, 2), Math.Round(perda_carga, 2), Math.Round(comprimento_ressalto, 2), Math.Round(velocidade_montante, 2), Math.Round(velocidade_jusante, 2), Math.Round(Froude_montante, 2), Math.Round(froude_jusante, 2), Math.Round(profundidade_critica, 2), Math.Round(profundidade_montante, 2))
                        'Relatório
                        Call Relatório_ressalto()
                        ' Exit Sub after the report keeps the sloped path out of the error labels.
                        Exit Sub
                End Select
                '----------------------------------------------------------------------------------'
                ' Caso 2: Canal trapezoidal  ------------------------------------------------------'
                '----------------------------------------------------------------------------------'
            Case 2
                'exibição do cheque nos dados de entrada
                txtRessalto1.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto1.Text)
                txtRessalto2.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto2.Text)
                txtRessalto3.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto3.Text)
                txtRessalto4.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto4.Text)
                Select Case opcao1
                    '----------------------------------------------------------------------------------'
                    ' Caso 2.1: Canal Trapezoidal, dados de entrada;  ----------------------------'
                    ' Dados de entrada: Q, B, Z, Y2.  ---------------------------------------------'
                    '----------------------------------------------------------------------------------'
                    Case 5   'opcao figura tipo I
                        'leitura dos dados de entrada
                        vazao = txtRessalto1.Text
                        ' The trapezoid boxes are read in the order Q, bottom width B, side slope
                        ' Z, then the known depth.
                        base_trapezio = txtRessalto2.Text
                        Z = txtRessalto3.Text
                        profundidade_jusante = txtRessalto4.Text
                        ' Area_ressalto receives B, y2 and Z with the Trapezoidal tag; the
                        ' rectangular calls pass 0 in the slope slot.
                        area_jusante = Ressalto_hidraulico.Area_ressalto(base_trapezio, profundidade_jusante, Z, "Trapezoidal")
                        velocidade_jusante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_jusante)
                        ' Fr2 here passes y2 itself as the depth argument of the Froude call.
                        froude_jusante = Ressalto_hidraulico.Froude_ressalto(velocidade_jusante, profundidade_jusante)
                        base_superficial = Ressalto_hidraulico.Largura_superficial_ressalto(base_trapezio, profundidade_jusante, Z, "Trapezoidal")
                        ' The top width is fed into Centro_gravidade_ressalto together with B and
                        ' y2.
                        centro_gravidade_jusante = Ressalto_hidraulico.Centro_gravidade_ressalto(base_trapezio, base_superficial, profundidade_jusante, "Trapezoidal")
                        ' The value handed on is y2 minus the Centro_gravidade_ressalto result.
                        ' The triangular branch hands on that routine's result unchanged, so the
                        ' two shapes use it differently.
                        base2_gravidade_jusante = profundidade_jusante - centro_gravidade_jusante

                        ' Equacao_nao_retangular_ressalto combines Q, the downstream area and that
                        ' distance. Its result, stored in perda_carga_jusante, is the known-side
                        ' value passed to CalcY1_ressalto.
                        perda_carga_jusante = Ressalto_hidraulico.Equacao_nao_retangular_ressalto(vazao, area_jusante, base2_gravidade_jusante)
                        ''calcula y1 para compara com yc
                        profundidade_exterior_minima = 0.00001
                        ' The search for y1 is confined between a tiny positive depth and
                        ' 0.999·y2, keeping it below y2. For example, y2 = 2 gives the interval
                        ' [0.00001, 1.998].
                        profundidade_exterior_maxima = 0.999 * profundidade_jusante

                        ' limites de criterio de parada
                        tol = 0.00001
                        ' The tolerance here is 0.00001, ten times tighter than every other
                        ' CalcY1_ressalto call in this method, which use 0.0001.
                        profundidade_montante = Ressalto_hidraulico.CalcY1_ressalto(profundidade_exterior_minima, profundidade_exterior_maxima, tol, base_trapezio, Z, perda_carga_jusante, vazao, "Trapezoidal")

                        '------Cálculo de yc
                        pol_p(6) = Math.Pow(Z, 3)
                        ' pol_p holds A³ − Q²·T/g with A = (B + Z·y)·y and T = B + 2·Z·y.
                        ' Expanding y³·(B + Z·y)³ gives the coefficients of powers 3 to 6, and
                        ' Q²·T/g gives the negative terms at powers 0 and 1. With B = 2, Z = 1 and
                        ' Q = 5, powers 6 to 3 get 1, 6, 12 and 8, and powers 1 and 0 get about
                        ' −5.097 each.
                        pol_p(5) = 3 * base_trapezio * Math.Pow(Z, 2)
                        pol_p(4) = 3 * Math.Pow(base_trapezio, 2) * Z
                        pol_p(3) = Math.Pow(base_trapezio, 3)
                        pol_p(1) = -(2 * Math.Pow(vazao, 2) * Z / 9.81)
                        pol_p(0) = -(Math.Pow(vazao, 2) * base_trapezio) / 9.81

                        ' Each coefficient is replaced by the result of Esc_Livres.Verificação_An,
                        ' which receives the array, the coefficient and the degree. The Bn, An and
                        ' Grau calls below see the replaced values.
                        For z0 = 0 To 6
                            pol_p(z0) = Esc_Livres.Verificação_An(pol_p, pol_p(z0), 6)
                        Next

                        ' The bn, an and grau values obtained from pol_p feed LimSuperior. Its
                        ' result, y1v_Max, is the first limit later given to Calculo_Profundidade.
                        bn = Esc_Livres.Bn_Calculo(pol_p, 6)
                        an = Esc_Livres.An_Calculo(pol_p, 6)
                        grau = Esc_Livres.Grau_Calculo(pol_p, 6)

                        ' Y'(max - min) para Y.
                        y1v_Max = Esc_Livres.LimSuperior(bn, an, grau)

                        ' pol_q is pol_p with the coefficient order reversed (pol_q(k) = pol_p(6 −
                        ' k)), so its nonzero roots are the reciprocals of those of pol_p. With
                        ' the example coefficients as built, pol_q from power 6 down is −5.097,
                        ' −5.097, 0, 8, 12, 6, 1.
                        pol_q(6) = pol_p(0)
                        pol_q(5) = pol_p(1)
                        pol_q(3) = pol_p(3)
                        pol_q(2) = pol_p(4)
                        pol_q(1) = pol_p(5)
                        pol_q(0) = pol_p(6)

                        For z0 = 0 To 6
                            pol_q(z0) = Esc_Livres.Verificação_An(pol_q, pol_q(z0), 6)
                        Next

                        bn = Esc_Livres.Bn_Calculo(pol_q, 6)
                        an = Esc_Livres.An_Calculo(pol_q, 6)
                        grau = Esc_Livres.Grau_Calculo(pol_q, 6)

                        ' The same LimSuperior call on the reversed polynomial gives y1v_min.
                        ' LimInferior then derives y1v_inf from it, the second limit handed to
                        ' Calculo_Profundidade.
                        y1v_min = Esc_Livres.LimSuperior(bn, an, grau)

                        y1v_inf = Esc_Livres.LimInferior(y1v_min)
                        ' yc comes from Calculo_Profundidade applied to pol_p with the two limits.
                        ' It is obtained after y1 has been solved, so both depth tests below
                        ' follow the search.
                        profundidade_critica = Esc_Livres.Calculo_Profundidade(pol_p, y1v_Max, y1v_inf, 6)

                        'verificação se Yc > y2
                        If profundidade_jusante <= profundidade_critica Then GoTo Erro5JusanteMontante

                        'verificação se Y1 >= Yc
                        If profundidade_montante >= profundidade_critica Then GoTo Erro4Montante

                        ' Loss and length use only the two depths, with the same routines as the
                        ' rectangular case.
                        perda_carga = Ressalto_hidraulico.Perda_de_carga_ressalto(profundidade_montante, profundidade_jusante)
                        comprimento_ressalto = Ressalto_hidraulico.Comprimento_do_ressalto(profundidade_montante, profundidade_jusante)

                        If comprimento_ressalto <= 0 Then GoTo erro

                        ' The upstream section uses the trapezoid area at the solved y1. Fr1 is
                        ' then formed with y1 itself as the depth argument.
                        area_montante = Ressalto_hidraulico.Area_ressalto(base_trapezio, profundidade_montante, Z, "Trapezoidal")
                        velocidade_montante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_montante)
                        Froude_montante = Ressalto_hidraulico.Froude_ressalto(velocidade_montante, profundidade_montante)

                        ' These label strings differ from the rectangular ones in capitalisation
                        ' and spacing, for example "Ressalto verdadeiro(estacionário)" has no
                        ' space. Code that compares label text must allow for both forms.
                        If Froude_montante >= 1.2 And Froude_montante < 1.7 Then
                            lblClassif_ressalto.Text = "Falso ressalto (onduloso)"
                        End If
                        If Froude_montante >= 1.7 And Froude_montante < 2.5 Then
                            lblClassif_ressalto.Text = "Pré-ressalto"
                        End If
                        If Froude_montante >= 2.5 And Froude_montante < 4.5 Then
                            lblClassif_ressalto.Text = "Ressalto oscilante (fraco)"
                        End If
                        If Froude_montante >= 4.5 And Froude_montante < 10 Then
                            lblClassif_ressalto.Text = "Ressalto verdadeiro(estacionário)"
                        End If
                        If Froude_montante >= 10 Then
                            lblClassif_ressalto.Text = "Ressalto forte"
                        End If

                        'Impressão dos resultados ressalto hidráulico: jusante e montante
                        Impressão_de_resultados_ressalto(Math.Round(profundidade_montante, 2), Math.Round(perda_carga, 2), Math.Round(comprimento_ressalto, 2), Math.Round(velocidade_montante, 2), Math.Round(velocidade_jusante, 2), Math.Round(Froude_montante, 2), Math.Round(froude_jusante, 2), Math.Round(profundidade_critica, 2), Math.Round(profundidade_jusante, 2))
                        'Relatório
                        Relatório_ressalto()
                        Exit Sub

                    '----------------------------------------------------------------------------------'
                    ' Caso 2.2: Canal Trapezoidal, dados de entrada;  ----------------------------'
                    ' Dados de entrada: Q, B, Z, Y1.  ---------------------------------------------'
                    '----------------------------------------------------------------------------------'
                    Case 6  'opcao figura tipo II
                        'leitura dos dados de entrada
                        vazao = txtRessalto1.Text
                        base_trapezio = txtRessalto2.Text
                        Z = txtRessalto3.Text
                        profundidade_montante = txtRessalto4.Text
                        ' The upstream area and velocity come from the entered y1 and the
                        ' trapezoid geometry.
                        area_montante = Ressalto_hidraulico.Area_ressalto(base_trapezio, profundidade_montante, Z, "Trapezoidal")
                        velocidade_montante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_montante)
                        ' A_Dezenas gets the top width and A_Unidades the area at y1; with B = 2,
                        ' Z = 1 and y1 = 0.5 they are 3 and 1.25. Profundidade_Hidráulica receives
                        ' both, and its result takes the place of y1 in the Froude call, unlike
                        ' tipo I, which passes the depth itself.
                        A_Dezenas = base_trapezio + 2 * Z * profundidade_montante
                        A_Unidades = base_trapezio * profundidade_montante + Z * Math.Pow(profundidade_montante, 2)
                        raio_montante = Esc_Livres.Profundidade_Hidráulica(A_Unidades, A_Dezenas)
                        Froude_montante = Ressalto_hidraulico.Froude_ressalto(velocidade_montante, raio_montante)

                        base_superficial = Ressalto_hidraulico.Largura_superficial_ressalto(base_trapezio, profundidade_montante, Z, "Trapezoidal")
                        centro_gravidade_montante = Ressalto_hidraulico.Centro_gravidade_ressalto(base_trapezio, base_superficial, profundidade_montante, "Trapezoidal")
                        base2_gravidade_montante = profundidade_montante - centro_gravidade_montante

                        ' perda_carga_montante is the known-side value handed to CalcY1_ressalto,
                        ' which in this branch searches for y2 rather than y1.
                        perda_carga_montante = Ressalto_hidraulico.Equacao_nao_retangular_ressalto(vazao, area_montante, base2_gravidade_montante)
                        ''calcula y2
                        ''estimativa inicial
                        profundidade_exterior_minima = profundidade_montante + 0.1
                        ' The upper end of the y2 bracket is estimated by treating the section as
                        ' a rectangle of width B. Area, velocity and Froude number of that
                        ' rectangle at y1 feed Prof_conjugada_ressalto. The lower end of the
                        ' bracket sits 0.1 above the entered y1.
                        area_1 = Ressalto_hidraulico.Area_ressalto(base_trapezio, profundidade_montante, 0, "Retangular")
                        velocidade_minima = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_1)
                        Froude_minimo = Ressalto_hidraulico.Froude_ressalto(velocidade_minima, profundidade_montante)
                        profundidade_conjugada_minimo = Ressalto_hidraulico.Prof_conjugada_ressalto(Froude_minimo, profundidade_montante)
                        ' The rectangular conjugate estimate is tripled. For example, an estimate
                        ' of 1.2 gives an upper bound of 3.6. The triangular branch multiplies by
                        ' 4 instead.
                        profundidade_exterior_maxima = profundidade_conjugada_minimo * 3
                        tol = 0.0001
                        ' The routine named CalcY1_ressalto is used here to solve for y2. The
                        ' bracket, lying above y1 + 0.1, decides that the deeper conjugate is
                        ' sought.
                        profundidade_jusante = Ressalto_hidraulico.CalcY1_ressalto(profundidade_exterior_minima, profundidade_exterior_maxima, tol, base_trapezio, Z, perda_carga_montante, vazao, "Trapezoidal")

                        '------Verificação de yc com y1
                        pol_p(6) = Math.Pow(Z, 3)
                        ' yc is built from the same degree-6 polynomial and limit sequence as tipo
                        ' I, with coefficients at the same indices.
                        pol_p(5) = 3 * base_trapezio * Math.Pow(Z, 2)
                        pol_p(4) = 3 * Math.Pow(base_trapezio, 2) * Z
                        pol_p(3) = Math.Pow(base_trapezio, 3)
                        pol_p(1) = -(2 * Math.Pow(vazao, 2) * Z / 9.81)
                        pol_p(0) = -(Math.Pow(vazao, 2) * base_trapezio) / 9.81

                        For z0 = 0 To 6
                            pol_p(z0) = Esc_Livres.Verificação_An(pol_p, pol_p(z0), 6)
                        Next

                        bn = Esc_Livres.Bn_Calculo(pol_p, 6)
                        an = Esc_Livres.An_Calculo(pol_p, 6)
                        grau = Esc_Livres.Grau_Calculo(pol_p, 6)

                        ' Y'(max - min) para Y.
                        y1v_Max = Esc_Livres.LimSuperior(bn, an, grau)

                        pol_q(6) = pol_p(0)
                        pol_q(5) = pol_p(1)
                        pol_q(3) = pol_p(3)
                        pol_q(2) = pol_p(4)
                        pol_q(1) = pol_p(5)
                        pol_q(0) = pol_p(6)

                        For z0 = 0 To 6
                            pol_q(z0) = Esc_Livres.Verificação_An(pol_q, pol_q(z0), 6)
                        Next

                        bn = Esc_Livres.Bn_Calculo(pol_q, 6)
                        an = Esc_Livres.An_Calculo(pol_q, 6)
                        grau = Esc_Livres.Grau_Calculo(pol_q, 6)

                        y1v_min = Esc_Livres.LimSuperior(bn, an, grau)

                        y1v_inf = Esc_Livres.LimInferior(y1v_min)
                        profundidade_critica = Esc_Livres.Calculo_Profundidade(pol_p, y1v_Max, y1v_inf, 6)

                        ' y1 is tested against yc only after y2 has been solved, so an entered y1
                        ' at or above yc still runs the full search before the message.
                        If profundidade_montante >= profundidade_critica Then GoTo Erro4Montante

                        perda_carga = Ressalto_hidraulico.Perda_de_carga_ressalto(profundidade_montante, profundidade_jusante)
                        comprimento_ressalto = Ressalto_hidraulico.Comprimento_do_ressalto(profundidade_montante, profundidade_jusante)

                        If comprimento_ressalto <= 0 Then GoTo erro

                        ' Fr2 passes y2 itself as the depth, while Fr1 above used the
                        ' hydraulic-depth result.
                        area_jusante = Ressalto_hidraulico.Area_ressalto(base_trapezio, profundidade_jusante, Z, "Trapezoidal")
                        velocidade_jusante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_jusante)
                        froude_jusante = Ressalto_hidraulico.Froude_ressalto(velocidade_jusante, profundidade_jusante)

                        'Classificação do ressalto:
                        If Froude_montante >= 1.2 And Froude_montante < 1.7 Then
                            lblClassif_ressalto.Text = "Falso ressalto (onduloso)"
                        End If
                        If Froude_montante >= 1.7 And Froude_montante < 2.5 Then
                            lblClassif_ressalto.Text = "Pré-ressalto"
                        End If
                        If Froude_montante >= 2.5 And Froude_montante < 4.5 Then
                            lblClassif_ressalto.Text = "Ressalto oscilante (fraco)"
                        End If
                        If Froude_montante >= 4.5 And Froude_montante < 10 Then
                            lblClassif_ressalto.Text = "Ressalto verdadeiro(estacionário)"
                        End If
                        If Froude_montante >= 10 Then
                            lblClassif_ressalto.Text = "Ressalto forte"
                        End If

                        'Impressão dos resultados
                        Impressão_de_resultados_ressalto(Math.Round(profundidade_jusante, 2), Math.Round(perda_carga, 2), Math.Round(comprimento_ressalto, 2), Math.Round(velocidade_montante, 2), Math.Round(velocidade_jusante, 2), Math.Round(Froude_montante, 2), Math.Round(froude_jusante, 2), Math.Round(profundidade_critica, 2), Math.Round(profundidade_montante, 2))
                        'Relatório
                        Relatório_ressalto()
                        ' Exit Sub keeps the completed tipo II path out of the error labels.
                        Exit Sub
                End Select
                '----------------------------------------------------------------------------------'
                ' Caso 3: Canal Triangular  ------------------------------------------------------'
                '----------------------------------------------------------------------------------'
            Case 3
                'exibição do cheque nos dados de entrada
                txtRessalto1.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto1.Text)
                txtRessalto2.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto2.Text)
                txtRessalto3.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto3.Text)
                ' Three boxes are read: Q, side slope Z and the known depth. There is no bottom
                ' width, so Z comes from the second box and base arguments of shared routines are
                ' passed as 0.
                Select Case opcao1
                    '----------------------------------------------------------------------------------'
                    ' Caso 3.1: Canal Triangular, dados de entrada;  -----------------------------'
                    ' Dados de entrada: Q, Z, Y2.  ------------------------------------------------'
                    '----------------------------------------------------------------------------------'
                    Case 5   'opcao figura tipo I
                        vazao = txtRessalto1.Text
                        Z = txtRessalto2.Text
                        profundidade_jusante = txtRessalto3.Text
                        ' Prof_critica_ressalto receives Z where the rectangular case passes the
                        ' width, with the Triangular tag selecting the shape.
                        profundidade_critica = Ressalto_hidraulico.Prof_critica_ressalto(vazao, Z, "Triangular")
                        'Condição essencial para a ocorrência de um ressalto: y2 > yc > y1
                        If profundidade_jusante <= profundidade_critica Then GoTo Erro5JusanteMontante
                        ' For triangles, Area_ressalto receives Z first and y2 second, with 0 in
                        ' the slope slot.
                        area_jusante = Ressalto_hidraulico.Area_ressalto(Z, profundidade_jusante, 0, "Triangular")
                        velocidade_jusante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_jusante)
                        froude_jusante = Ressalto_hidraulico.Froude_ressalto(velocidade_jusante, profundidade_jusante)

                        ' The argument order differs from the trapezoid:
                        ' Largura_superficial_ressalto gets y2 then Z, and
                        ' Centro_gravidade_ressalto gets y2 alone.
                        base_superficial = Ressalto_hidraulico.Largura_superficial_ressalto(profundidade_jusante, Z, 0, "Triangular")
                        centro_gravidade_jusante = Ressalto_hidraulico.Centro_gravidade_ressalto(profundidade_jusante, 0, 0, "Triangular")
                        ' The centroid result is passed on as it is, without the subtraction the
                        ' trapezoid branches apply.
                        base2_gravidade_jusante = centro_gravidade_jusante

                        perda_carga_jusante = Ressalto_hidraulico.Equacao_nao_retangular_ressalto(vazao, area_jusante, base2_gravidade_jusante)
                        ''calcula y1 para compara com yc
                        profundidade_exterior_minima = 0.00001
                        ' The bracket has the same shape as in the trapezoid tipo I, below
                        ' 0.999·y2, but the tolerance set next is 0.0001.
                        profundidade_exterior_maxima = 0.999 * profundidade_jusante
                        'porcentagem de 0.1%
                        tol = 0.0001

                        ' 0 goes in the bottom-width slot of CalcY1_ressalto for the triangle.
                        profundidade_montante = Ressalto_hidraulico.CalcY1_ressalto(profundidade_exterior_minima, profundidade_exterior_maxima, tol, 0, Z, perda_carga_jusante, vazao, "Triangular")

                        ' Only y1 < yc remains to be checked, since y2 > yc was tested right after
                        ' yc was computed.
                        If profundidade_montante >= profundidade_critica Then GoTo Erro4Montante

                        perda_carga = Ressalto_hidraulico.Perda_de_carga_ressalto(profundidade_montante, profundidade_jusante)
                        comprimento_ressalto = Ressalto_hidraulico.Comprimento_do_ressalto(profundidade_montante, profundidade_jusante)
                        If comprimento_ressalto <= 0 Then GoTo erro
                        area_montante = Ressalto_hidraulico.Area_ressalto(Z, profundidade_montante, 0, "Triangular")
                        velocidade_montante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_montante)
                        Froude_montante = Ressalto_hidraulico.Froude_ressalto(velocidade_montante, profundidade_montante)

                        'Classificação do ressalto:
                        If Froude_montante >= 1.2 And Froude_montante < 1.7 Then
                            lblClassif_ressalto.Text = "Falso ressalto (onduloso)"
                        End If
                        If Froude_montante >= 1.7 And Froude_montante < 2.5 Then
                            lblClassif_ressalto.Text = "Pré-ressalto"
                        End If
                        If Froude_montante >= 2.5 And Froude_montante < 4.5 Then
                            lblClassif_ressalto.Text = "Ressalto oscilante (fraco)"
                        End If
                        If Froude_montante >= 4.5 And Froude_montante < 10 Then
                            lblClassif_ressalto.Text = "Ressalto verdadeiro(estacionário)"
                        End If
                        If Froude_montante >= 10 Then
                            lblClassif_ressalto.Text = "Ressalto forte"
                        End If
                        Impressão_de_resultados_ressalto(Math.Round(profundidade_montante, 2), Math.Round(perda_carga, 2), Math.Round(comprimento_ressalto, 2), Math.Round(velocidade_montante, 2), Math.Round(velocidade_jusante, 2), Math.Round(Froude_montante, 2), Math.Round(froude_jusante, 2), Math.Round(profundidade_critica, 2), Math.Round(profundidade_jusante, 2))

                    '----------------------------------------------------------------------------------'
                    ' Caso 3.2: Canal Triangular, dados de entrada;  -----------------------------'
                    ' Dados de entrada: Q, Z, Y1.  ------------------------------------------------'
                    '----------------------------------------------------------------------------------'
                    Case 6  'opcao figura tipo II
                        vazao = txtRessalto1.Text
                        Z = txtRessalto2.Text
                        profundidade_montante = txtRessalto3.Text
                        ' The entered y1 is tested against yc before any other work.
                        profundidade_critica = Ressalto_hidraulico.Prof_critica_ressalto(vazao, Z, "Triangular")
                        If profundidade_montante >= profundidade_critica Then GoTo Erro4Montante
                        area_montante = Ressalto_hidraulico.Area_ressalto(Z, profundidade_montante, 0, "Triangular")
                        velocidade_montante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_montante)
                        Froude_montante = Ressalto_hidraulico.Froude_ressalto(velocidade_montante, profundidade_montante)

                        base_superficial = Ressalto_hidraulico.Largura_superficial_ressalto(profundidade_montante, Z, 0, "Triangular")
                        centro_gravidade_montante = Ressalto_hidraulico.Centro_gravidade_ressalto(profundidade_montante, 0, 0, "Triangular")
                        base2_gravidade_montante = centro_gravidade_montante

                        perda_carga_montante = Ressalto_hidraulico.Equacao_nao_retangular_ressalto(vazao, area_montante, base2_gravidade_montante)

                        ''calcula y2
                        ''estimativa inicial
                        profundidade_exterior_minima = profundidade_montante + 0.1
                        ' The upper end of the y2 bracket comes from a rectangle as wide as the
                        ' triangle's top width at y1. Its conjugate depth from
                        ' Prof_conjugada_ressalto is multiplied by 4. The lower end is y1 + 0.1.
                        area_1 = Ressalto_hidraulico.Area_ressalto(base_superficial, profundidade_montante, 0, "Retangular")
                        velocidade_minima = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_1)
                        Froude_minimo = Ressalto_hidraulico.Froude_ressalto(velocidade_minima, profundidade_montante)
                        profundidade_conjugada_minimo = Ressalto_hidraulico.Prof_conjugada_ressalto(Froude_minimo, profundidade_montante)
                        profundidade_exterior_maxima = profundidade_conjugada_minimo * 4

                        tol = 0.0001
                        ' CalcY1_ressalto again solves for y2, with 0 for the base and tolerance
                        ' 0.0001.
                        profundidade_jusante = Ressalto_hidraulico.CalcY1_ressalto(profundidade_exterior_minima, profundidade_exterior_maxima, tol, 0, Z, perda_carga_montante, vazao, "Triangular")

                        ' y2 is tested against yc before classification, so the label is set only
                        ' when y2 passes.
                        If profundidade_jusante <= profundidade_critica Then GoTo Erro5JusanteMontante

                        'Classificação do ressalto:
                        If Froude_montante >= 1.2 And Froude_montante < 1.7 Then
                            lblClassif_ressalto.Text = "Falso ressalto (onduloso)"
                        End If
                        If Froude_montante >= 1.7 And Froude_montante < 2.5 Then
                            lblClassif_ressalto.Text = "Pré-ressalto"
                        End If
                        If Froude_montante >= 2.5 And Froude_montante < 4.5 Then
                            lblClassif_ressalto.Text = "Ressalto oscilante (fraco)"
                        End If
                        If Froude_montante >= 4.5 And Froude_montante < 10 Then
                            lblClassif_ressalto.Text = "Ressalto verdadeiro(estacionário)"
                        End If
                        If Froude_montante >= 10 Then
                            lblClassif_ressalto.Text = "Ressalto forte"
                        End If

                        If profundidade_jusante <= profundidade_critica Then GoTo Erro5JusanteMontante

                        ' Loss and length depend only on the two depths.
                        perda_carga = Ressalto_hidraulico.Perda_de_carga_ressalto(profundidade_montante, profundidade_jusante)
                        comprimento_ressalto = Ressalto_hidraulico.Comprimento_do_ressalto(profundidade_montante, profundidade_jusante)

                        If comprimento_ressalto <= 0 Then GoTo erro

                        ' The downstream section is evaluated last. Its Froude number is rounded
                        ' to three places in the print call below, whereas the other branches
                        ' round it to two.
                        area_jusante = Ressalto_hidraulico.Area_ressalto(Z, profundidade_jusante, 0, "Triangular")
                        velocidade_jusante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_jusante)
                        froude_jusante = Ressalto_hidraulico.Froude_ressalto(velocidade_jusante, profundidade_jusante)

                        'Impressão dos resultados ressalto hidráulico: jusante e montante
                        Impressão_de_resultados_ressalto(Math.Round(profundidade_jusante, 2), Math.Round(perda_carga, 2), Math.Round(comprimento_ressalto, 2), Math.Round(velocidade_montante, 2), Math.Round(velocidade_jusante, 2), Math.Round(Froude_montante, 2), Math.Round(froude_jusante, 3), Math.Round(profundidade_critica, 2), Math.Round(profundidade_montante, 2))

                End Select
                'Relatório
                Relatório_ressalto()
                ' Exit Sub after the shared report keeps both triangular paths out of the error
                ' labels.
                Exit Sub

                '----------------------------------------------------------------------------------'
                ' Caso 4: Canal Circular  ------------------------------------------------------'
                '----------------------------------------------------------------------------------'
            Case 4
                ' The circular section handles only tipo II (opcao1 = 6), and the boxes are
                ' reformatted inside that case.
                Select Case opcao1
                    '----------------------------------------------------------------------------------'
                    ' Caso 4.1: Canal Circular, dados de entrada;  -------------------------------'
                    ' Dados de entrada: Q, D, Y1.  ------------------------------------------------'
                    '----------------------------------------------------------------------------------'
                    Case 6
                        'exibição do cheque nos dados de entrada
                        txtRessalto1.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto1.Text)
                        txtRessalto2.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto2.Text)
                        txtRessalto3.Text = Ressalto_hidraulico.Configuração_PV_Ressalto(txtRessalto3.Text)
                        'leitura dos dados de entrada
                        vazao = txtRessalto1.Text
                        ' The boxes are read in the order Q, diameter D, y1.
                        diametro = txtRessalto2.Text
                        profundidade_montante = txtRessalto3.Text
                        'verifica a situação de Y1 com D
                        If profundidade_montante > diametro Then GoTo ErroMontante
                        ' y1 above D has already gone to ErroMontante, and y1 equal to D fails the
                        ' Y1/D range below. altura_ressalto holds D/2 and decides which half of
                        ' the circle the water surface lies in.
                        altura_ressalto = diametro / 2
                        ' Y1/D must lie in [0.02, 0.85]. For example, D = 1 and y1 = 0.9 give 0.9,
                        ' which goes to ErroRY1D.
                        RY1D = profundidade_montante / diametro
                        If RY1D >= 0.02 And RY1D <= 0.85 Then
                            ' razao_altura = y1/(D/2) equals 2·Y1/D, so it exceeds 1 exactly when
                            ' the water is above the centre.
                            razao_altura = profundidade_montante / altura_ressalto
                            'Determinar o ângulo em radianos
                            If razao_altura > 1 Then
                                ' For water above the centre, aux = 2·Y1/D − 1, and since
                                ' atan(x/√(1 − x²)) equals asin(x), ANG = π + 2·asin(aux). For
                                ' Y1/D = 0.75, aux = 0.5, asin is π/6 and ANG = 4π/3, which is
                                ' 240°.
                                aux_ang = 2 * RY1D - 1
                                ANG = 3.141592654 + 2 * Math.Atan(aux_ang / Math.Sqrt(-aux_ang * aux_ang + 1))
                            ElseIf razao_altura = 1 Then
                                ANG = 3.141592654
                            ElseIf razao_altura < 1 Then
                                ' For water below the centre, aux = 1 − 2·Y1/D and ANG = π −
                                ' 2·asin(aux). For Y1/D = 0.25, aux = 0.5 and ANG = 2π/3, which is
                                ' 120°; both forms equal 2·acos(1 − 2·Y1/D). aux stays below 1
                                ' over the accepted range, so the square root is never zero.
                                aux_ang = 1 - 2 * RY1D
                                ANG = 3.141592654 - 2 * Math.Atan(aux_ang / Math.Sqrt(-aux_ang * aux_ang + 1))
                            End If
                            'Converter angulo para graus
                            ANG = ANG * 180 / 3.141592654
                            'Determinar a área
                            area_montante = Ressalto_hidraulico.Area_ressalto(ANG, diametro, 0, "Circular")
                            ' The angle reaches Area_ressalto in degrees, with D as the second
                            ' argument and the Circular tag.
                            velocidade_montante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_montante)
                            ' The circular critical depth has its own routine, which takes Q and
                            ' D.
                            profundidade_critica = Ressalto_hidraulico.Prof_critica_ressalto_circular(vazao, diametro)

                            ' y1 must be below yc before Fr1 is formed.
                            If profundidade_montante >= profundidade_critica Then GoTo Erro4Montante
                            ' Fr1 for the circle comes from yc and y1, not from the velocity
                            ' computed above; velocidade_montante is used only in the printed
                            ' results.
                            Froude_montante = Ressalto_hidraulico.Froude_ressalto_circular(profundidade_critica, profundidade_montante)
                            'Classificação do ressalto:
                            If Froude_montante >= 1.2 And Froude_montante < 1.7 Then
                                lblClassif_ressalto.Text = "Falso ressalto (onduloso)"
                            End If
                            If Froude_montante >= 1.7 And Froude_montante < 2.5 Then
                                lblClassif_ressalto.Text = "Pré-ressalto"
                            End If
                            If Froude_montante >= 2.5 And Froude_montante < 4.5 Then
                                lblClassif_ressalto.Text = "Ressalto oscilante (fraco)"
                            End If
                            If Froude_montante >= 4.5 And Froude_montante < 10 Then
                                lblClassif_ressalto.Text = "Ressalto verdadeiro(estacionário)"
                            End If
                            If Froude_montante >= 10 Then
                                lblClassif_ressalto.Text = "Ressalto forte"
                            End If
                            ' y2 comes from yc, y1 and Fr1 through the circular conjugate routine.
                            ' The classification label has already been set from Fr1.
                            profundidade_jusante = Ressalto_hidraulico.Prof_conjugada_circular_ressalto(profundidade_critica, profundidade_montante, Froude_montante)
                            'verifica a situação de Y2 com D
                            If profundidade_jusante < diametro Then
                                ' y2 must be strictly below D; y2 equal to D goes to Erro2. The
                                ' downstream angle is then built exactly as for y1, using Y2/D and
                                ' y2/(D/2).
                                RY2D = profundidade_jusante / diametro
                                razao_altura2 = profundidade_jusante / altura_ressalto

                                'Determinar o ângulo em radianos
                                If razao_altura2 > 1 Then
                                    aux_ang = 2 * RY2D - 1
                                    ANG = 3.141592654 + 2 * Math.Atan(aux_ang / Math.Sqrt(-aux_ang * aux_ang + 1))
                                ElseIf razao_altura2 = 1 Then
                                    ANG = 3.141592654
                                ElseIf razao_altura2 < 1 Then
                                    aux_ang = 1 - 2 * RY2D
                                    ANG = 3.141592654 - 2 * Math.Atan(aux_ang / Math.Sqrt(-aux_ang * aux_ang + 1))
                                End If

                                'Passar o Ang para Graus
                                ANG = ANG * 180 / 3.141592654
                                'calculo da área:
                                area_jusante = Ressalto_hidraulico.Area_ressalto(ANG, diametro, 0, "Circular")
                                ' The downstream velocity uses the circular area at y2. No
                                ' downstream Froude number is computed in this branch.
                                velocidade_jusante = Ressalto_hidraulico.Velocidade_ressalto(vazao, area_jusante)
                                perda_carga = Ressalto_hidraulico.Perda_de_carga_ressalto(profundidade_montante, profundidade_jusante)
                                comprimento_ressalto = Ressalto_hidraulico.Comprimento_do_ressalto(profundidade_montante, profundidade_jusante)
                                If comprimento_ressalto <= 0 Then GoTo erro
                            Else
                                ' Erro2 covers a computed y2 at or above D.
                                GoTo Erro2
                            End If
                        Else
                            ' Y1/D outside [0.02, 0.85] lands here.
                            GoTo ErroRY1D
                        End If
                        'impressão dos resultados
                        Impressão_de_resultados_ressalto(Math.Round(profundidade_jusante, 2), Math.Round(perda_carga, 2), Math.Round(comprimento_ressalto, 2), Math.Round(velocidade_montante, 2), Math.Round(velocidade_jusante, 2), Math.Round(Froude_montante, 2), Math.Round(profundidade_critica, 2), Math.Round(profundidade_montante, 2), Math.Round(RY1D, 2))
                        ' The report runs after the printed results, and Exit Sub keeps the
                        ' circular path out of the error labels.
                        Relatório_ressalto()
                        Exit Sub
                End Select
        End Select
        '------------------------------------------------------------------------------------------------------------------------------------'
        ' Mensagem de erros
        '------------------------------------------------------------------------------------------------------------------------------------'
ErroRazaoL0:
        ' Every label below returns the form to tab 0, shows its message, sets controleRessalto to
        ' 1 and focuses txtRessalto1 before leaving; nothing else in this method sets
        ' controleRessalto. This label is for Fr1 outside [1.5, 18] in the 0–5% slope band.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("O cálculo é válido para a faixa de Fr1 entre 1.5 e 18!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        controleRessalto = 1
        txtRessalto1.Focus()
        Exit Sub
erro:
        ' Reached when a computed jump length is zero or negative, in any shape.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("Dados incompatíveis para a simulação de acordo com as variáveis de entrada!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        controleRessalto = 1
        txtRessalto1.Focus()
        Exit Sub
ErroRazaoL5:
        ' Reached when Fr1 is outside [1.5, 15.3] in the 5–10% slope band.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("O cálculo é válido para a faixa de Fr1 entre 1.5 e 15.3!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        controleRessalto = 1
        txtRessalto1.Focus()
        Exit Sub
ErroRazaoI:
        ' Reached when the rectangular bed slope is above 0.1.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("O cálculo é válido para a faixa de declividades entre 0 e 10%!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        controleRessalto = 1
        txtRessalto1.Focus()
        Exit Sub
ErroRY1D:
        ' Reached when the circular Y1/D is outside its accepted range.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("O cálculo é válido para a faixa de Y1/D entre 0.02 e 0.85!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        controleRessalto = 1
        txtRessalto1.Focus()
        Exit Sub
Erro2:
        ' Reached when the circular y2 is at or above D.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("Não foi possível completar o cálculo solicitado, uma vez que a profundidade a jusante(Y2) é maior que o diâmetro(D)", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        controleRessalto = 1
        txtRessalto1.Focus()
        Exit Sub
Erro4Montante:
        ' Shared by every branch where the entered or solved y1 is at or above yc.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("Não foi possível completar o cálculo solicitado, uma vez que a profundidade a montante (Y1) é maior que a profundidade crítica (Yc), impedindo assim, a formação do ressalto hidráulico.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        controleRessalto = 1
        txtRessalto1.Focus()
        Exit Sub
Erro5JusanteMontante:
        ' Shared by every branch where the entered or solved y2 is at or below yc.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("Não foi possível completar o cálculo solicitado, uma vez que a profundidade a jusante (Y2) é menor que a profundidade crítica (Yc), impedindo assim, a formação do ressalto hidráulico.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        controleRessalto = 1
        txtRessalto1.Focus()
        Exit Sub
ErroMontante:
        ' Reached when the circular y1 exceeds D. As the last label it runs into End Sub, so it
        ' needs no Exit Sub.
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        MessageBox.Show("Não foi possível completar o cálculo solicitado, uma vez que a profundidade a montante(Y1) é maior que o diâmetro(D)", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        controleRessalto = 1
        txtRessalto1.Focus()
    End Sub
End Class
