' Computes a gradually varied flow profile for one of four channel sections: rectangular,
' trapezoidal, triangular or circular, chosen by K. The routine reads the discharge, roughness,
' slope, section dimensions and starting depth from the form's text boxes. It finds a normal depth
' from Manning's equation when the slope is positive, and a critical depth. It then hands both
' depths, with the starting depth and the step size, to GV_Profundidade or GV_DeltaX, depending on
' the selected option. Outcomes are reported through the form-level Erro code, and BT decides
' whether a warning box is shown and whether the first tab is selected.
Imports VB = Microsoft.VisualBasic

Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the form-level K, Calcular and BT and writes Erro, which is 0 on entry. Erro ends as 1
    ''' to 5 on the failure paths, and a called GV routine may set 6. When Calcular is 1, it does no
    ''' profile calculation and returns early. In the circular case, though, it still computes both
    ''' depths and runs their checks first.
    ''' </summary>
    Public Sub Cálculo()

        ' Coef holds polynomial coefficients indexed by power of depth, d holds the same
        ' coefficients in reversed order, and Verifica uses only slots 1 and 2 as a bisection
        ' bracket.
        Dim Coef(), d(), Verifica() As Single
        Dim Q, Rug, w, B, BaseT, z, Ca, Diam, h As Single
        Dim A, v, y, ys, xs, op, Classificação, temp, escala, menor As Single
        Dim n, Qt, lamb, ry, Fr, qc, i As Single
        Dim F1(), F2() As Single
        Dim teta, y1, y2, save_y As Double
        Dim ngrau, PASS, ang, j As Short
        Dim cont As Integer
        Dim TrimCoef As Object
        Dim ÂNGULO() As Single

        ' ReDim zero-fills each array, so every power a case does not assign keeps a zero
        ' coefficient; the cases rely on this and set only the nonzero terms.
        ReDim Coef(11)
        ReDim d(11)
        ReDim Verifica(2)
        ReDim ÂNGULO(361)
        ReDim F1(100000)
        ReDim F2(100000)
        ' cont (10000) is passed to the GV routines where the normal depth qc would go whenever
        ' the slope w is zero or negative.
        cont = 10000
        ' Any runtime error from here on, such as CSng on non-numeric text, lands in Trata_Erro
        ' unless a narrower handler is active.
        On Error GoTo Trata_Erro

        Erro = 0

        ' K picks the section shape, as the shape strings passed to Área show. A K outside 1 to 4
        ' matches no Case and falls straight into Trata_Erro below End Select.
        Select Case K
            Case 1
                txtgv_variável1.Text = Configuração_PV(Me.txtgv_variável1.Text)
                txtgv_variável2.Text = Configuração_PV(Me.txtgv_variável2.Text)
                txtgv_variável3.Text = Configuração_PV(Me.txtgv_variável3.Text)
                txtgv_variável4.Text = Configuração_PV(Me.txtgv_variável4.Text)
                txtgv_variável5.Text = Configuração_PV(Me.txtgv_variável5.Text)

                Q = CSng(txtgv_variável1.Text)

                Rug = CSng(txtgv_variável2.Text)

                w = CSng(txtgv_variável3.Text)

                B = CSng(txtgv_variável4.Text)

                Ca = CSng(txtgv_variável5.Text)

                ' The slope w is deliberately not checked here: zero or negative slopes are
                ' accepted and only skip the normal-depth step further down.
                If Q <= 0 Or Rug <= 0 Or B <= 0 Or Ca <= 0 Then GoTo Trata_Erro

                ' With Calcular equal to 1 this whole branch is skipped and the routine exits
                ' through Continuar02 without reading the step or calling a GV routine.
                If Calcular <> 1 Then
                    txtgv_intervalo.Text = Configuração_PV(Me.txtgv_intervalo.Text)
                    ' A missing or empty step field sets Erro 4 and stops before any conversion is
                    ' attempted.
                    If IsNothing(txtgv_intervalo.Text) Then
                        Erro = 4
                        Exit Sub
                    End If
                    TrimCoef = Trim(txtgv_intervalo.Text)
                    If txtgv_intervalo.Text = "" Then Erro = 4 : Exit Sub
                    On Error GoTo 0
                    ' The previous handler is cleared first so that a failed CSng jumps to Campo04
                    ' inside the If block. Non-numeric text and a value of zero or less therefore
                    ' both end with Erro 5.
                    On Error GoTo Campo04
                    TrimCoef = CSng(txtgv_intervalo.Text)
                    If TrimCoef <= 0 Then
Campo04:                Erro = 5
                        Exit Sub
                    End If
                    On Error GoTo 0
                    ' The general handler is restored before h is read, so later errors again go
                    ' to Trata_Erro.
                    On Error GoTo Trata_Erro
                    h = CSng(txtgv_intervalo.Text)
                    If Calcular = 1 Then GoTo Continuar02

                    ' Without a positive slope Manning's equation has no normal depth, so the
                    ' polynomial work is skipped and qc stays unset; cont is used in its place
                    ' below.
                    If w <= 0 Then GoTo PMS
                    ' Manning's equation Q = A·R^(2/3)·S^(1/2)/n cubed gives (Q·n/√S)³ =
                    ' Area⁵/Perimeter². For a rectangle, area is B·y and perimeter is B+2y.
                    ' Dividing through by A leaves (B⁵/A)·y⁵ − 4y² − 4B·y − B² = 0, whose
                    ' coefficients fill Coef(5), Coef(2), Coef(1) and Coef(0).
                    A = (Q * Rug / w ^ 0.5) ^ (3)
                    ' Example: Q=1, Rug=0.015 and w=0.001 give Q·Rug/√w ≈ 0.4743 and A ≈ 0.1067.
                    ' With B=2, Coef(5) = 32/0.1067 ≈ 299.9.
                    Coef(5) = B ^ 5 / A
                    Coef(2) = -4
                    Coef(1) = -4 * B
                    Coef(0) = -B ^ 2

                    'Cálculo de yn:
                    For i = 0 To 5
                        ' Each adjusted coefficient is written back into Coef before the next
                        ' call, so later calls receive the already-updated array.
                        Coef(i) = Verificação_An(Coef, Coef(i), 5)
                    Next
                    v = Bn_Calculo(Coef, 5)
                    y = An_Calculo(Coef, 5)

                    'Grau do polinômio
                    ngrau = Grau_Calculo(Coef, 5)
                    ' ys comes from the original polynomial and is later passed to
                    ' Calculo_Profundidade as its second argument.
                    ys = LimSuperior(v, y, ngrau)

                    ' Setting d(k) = Coef(5−k) reverses the polynomial, and the nonzero roots of a
                    ' reversed polynomial are the reciprocals of the original roots. d(1) and d(2)
                    ' stay zero, matching Coef(4) and Coef(3).
                    d(5) = Coef(0) 'invertendo a ordem original do polinômio
                    d(4) = Coef(1)
                    d(3) = Coef(2)
                    d(0) = Coef(5)

                    For i = 0 To 5
                        d(i) = Verificação_An(d, d(i), 5)
                    Next
                    v = Bn_Calculo(d, 5)
                    y = An_Calculo(d, 5)
                    ngrau = Grau_Calculo(d, 5)
                    xs = LimSuperior(v, y, ngrau)
                    ' op, derived from the reversed polynomial, is the third argument to
                    ' Calculo_Profundidade alongside ys.
                    op = LimInferior(xs)
                    qc = Calculo_Profundidade(Coef, ys, op, 5)

                    ' The root is checked by feeding qc back through area, wetted perimeter,
                    ' hydraulic radius and Manning. This recomputes the discharge it implies.
                    Fr = Área(B, qc, 0, "Retangular")
                    lamb = Perímetro_Molhado(B, qc, 0, "Retangular")
                    ry = Raio_Hidráulico(Fr, lamb)
                    n = Manning(Rug, Fr, ry, w, "Vazão")
                    menor = Math.Abs(Q - n)
                    ' A mismatch above 0.01 in discharge triggers a bisection search instead of
                    ' accepting qc.
                    If menor > 0.01 Then
                        ' Example: qc=1.2 gives a bracket from 0.4 to 1.7 in Verifica(1) and
                        ' Verifica(2).
                        Verifica(1) = qc - 0.8 ' >> O cálculo de yn como raiz de polinômios oferece maior precisão para valores mais baixos que os obtidos pelo método de Newton-Raphson. O roteiro abaixo foi aplicada para corrigir esta tendência com carater automático.
                        Verifica(2) = qc + 0.5
                        qc = Bisseção(Coef, Verifica, 1, 5)
                        ' A bisection result of exactly 0 is treated as failure and reported
                        ' through coef000.
                        If qc = 0 Then GoTo coef000
                        Fr = Área(B, qc, 0, "Retangular")
                    End If
PMS:
                    ' Rectangular critical depth yc = (Q²/(g·B²))^(1/3) with g = 9.81; e.g. Q=2,
                    ' B=1 gives (4/9.81)^(1/3) ≈ 0.742.
                    Classificação = (Q ^ 2 / (9.81 * B ^ 2)) ^ (1 / 3)
                    ' The option button picks the output routine. Only GV_Profundidade receives K.
                    ' Both receive the normal depth, or cont, then critical depth, starting depth
                    ' Ca, step h and slope w.
                    If optgv_Profundidade.Checked = True Then
                        If w <= 0 Then
                            GV_Profundidade(K, cont, Classificação, Ca, h, w)
                        Else
                            GV_Profundidade(K, qc, Classificação, Ca, h, w)
                        End If
                    Else
                        If w <= 0 Then
                            GV_DeltaX(cont, Classificação, Ca, h, w)
                        Else
                            GV_DeltaX(qc, Classificação, Ca, h, w)
                        End If
                    End If
                    ' An Erro of 6 left by the GV routine ends the routine immediately.
                    If Erro = 6 Then Exit Sub
                    GoTo Continuar02
                Else
                    GoTo Continuar02
                End If

            Case 2
                txtgv_variável1.Text = Configuração_PV(Me.txtgv_variável1.Text)
                txtgv_variável2.Text = Configuração_PV(Me.txtgv_variável2.Text)
                txtgv_variável3.Text = Configuração_PV(Me.txtgv_variável3.Text)
                txtgv_variável4.Text = Configuração_PV(Me.txtgv_variável4.Text)
                txtgv_variável5.Text = Configuração_PV(Me.txtgv_variável5.Text)
                txtgv_variável6.Text = Configuração_PV(Me.txtgv_variável6.Text)

                Q = CSng(txtgv_variável1.Text)

                Rug = CSng(txtgv_variável2.Text)

                w = CSng(txtgv_variável3.Text)

                BaseT = CSng(txtgv_variável4.Text)

                z = CSng(txtgv_variável5.Text)

                Ca = CSng(txtgv_variável6.Text)

                ' The side slope z must also be positive here, because it appears in the area, the
                ' perimeter and the critical-depth polynomial.
                If Q <= 0 Or Rug <= 0 Or BaseT <= 0 Or z <= 0 Or Ca <= 0 Then GoTo Trata_Erro

                If Calcular <> 1 Then
                    txtgv_intervalo.Text = Configuração_PV(Me.txtgv_intervalo.Text)
                    If IsNothing(txtgv_intervalo.Text) Then
                        Erro = 4
                        Exit Sub
                    End If
                    TrimCoef = Trim(txtgv_intervalo.Text)
                    If txtgv_intervalo.Text = "" Then Erro = 4 : Exit Sub

                    On Error GoTo 0
                    On Error GoTo Campo05
                    TrimCoef = CSng(txtgv_intervalo.Text)
                    If TrimCoef <= 0 Then
Campo05:                Erro = 5
                        Exit Sub
                    End If
                    On Error GoTo 0
                    On Error GoTo Trata_Erro
                    h = CSng(txtgv_intervalo.Text)

                    ' Without a positive slope the normal-depth polynomial is skipped and
                    ' execution resumes at the critical-depth step labelled ESC.
                    If w <= 0 Then GoTo ESC
                    A = (Q * Rug / w ^ 0.5) ^ (3)
                    ' The trapezoid has area (BaseT+z·y)·y and perimeter BaseT+2y·√(1+z²).
                    ' Expanding ((BaseT+z·y)·y)⁵ gives the binomial terms from y⁵ up to y¹⁰ in
                    ' Coef(5) to Coef(10).
                    Coef(10) = z ^ 5
                    Coef(9) = 5 * BaseT * z ^ 4
                    Coef(8) = 10 * BaseT ^ 2 * z ^ 3
                    Coef(7) = 10 * BaseT ^ 3 * z ^ 2
                    Coef(6) = 5 * BaseT ^ 4 * z
                    Coef(5) = BaseT ^ 5

                    ' These three terms are A times the squared wetted perimeter,
                    ' (BaseT+2y√(1+z²))², moved to the left side. That is why they carry negative
                    ' signs.
                    Coef(2) = -4 * A * (1 + z ^ 2)
                    Coef(1) = -4 * A * BaseT * (1 + z ^ 2) ^ 0.5
                    Coef(0) = -BaseT ^ 2 * A

                    'Cálculo de yn:
                    For i = 0 To 10
                        Coef(i) = Verificação_An(Coef, Coef(i), 10)
                    Next
                    v = Bn_Calculo(Coef, 10)
                    y = An_Calculo(Coef, 10)

                    'Grau do polinômio
                    ngrau = Grau_Calculo(Coef, 10)
                    ys = LimSuperior(v, y, ngrau)

                    ' Reversal for degree 10: d(k) = Coef(10−k). d(6) and d(7) stay zero because
                    ' Coef(4) and Coef(3) are zero.
                    d(10) = Coef(0) 'invertendo a ordem original do polinômio
                    d(9) = Coef(1)
                    d(8) = Coef(2)

                    d(5) = Coef(5)
                    d(4) = Coef(6)
                    d(3) = Coef(7)
                    d(2) = Coef(8)
                    d(1) = Coef(9)
                    d(0) = Coef(10)

                    For i = 0 To 10
                        d(i) = Verificação_An(d, d(i), 10)
                    Next
                    v = Bn_Calculo(d, 10)
                    y = An_Calculo(d, 10)
                    ngrau = Grau_Calculo(d, 10)
                    xs = LimSuperior(v, y, ngrau)
                    op = LimInferior(xs)
                    qc = Calculo_Profundidade(Coef, ys, op, 10)

                    Fr = Área(BaseT, qc, z, "Trapezoidal")
                    lamb = Perímetro_Molhado(BaseT, qc, z, "Trapezoidal")
                    ry = Raio_Hidráulico(Fr, lamb)
                    n = Manning(Rug, Fr, ry, w, "Vazão")
                    menor = Math.Abs(Q - n)
                    If menor > 0.01 Then
                        Verifica(1) = qc - 0.8
                        Verifica(2) = qc + 0.5
                        qc = Bisseção(Coef, Verifica, 1, 10)
                        If qc = 0 Then GoTo coef000
                        Fr = Área(BaseT, qc, z, "Trapezoidal")
                    End If
                    ' Coef and d are reused for the critical-depth polynomial, so the higher slots
                    ' are cleared first. Slot 0 is simply overwritten below. When w is not
                    ' positive this clearing is skipped, but the arrays are then still zero from
                    ' ReDim.
                    For i = 1 To 10
                        Coef(i) = 0
                        d(i) = 0
                    Next
ESC:
                    ' Critical flow requires Q²/g = Area³/TopWidth. With area (BaseT+z·y)·y and
                    ' top width BaseT+2z·y, expanding gives a degree-6 polynomial, with the Q²
                    ' terms moved to the left.
                    Coef(6) = z ^ 3
                    Coef(5) = 3 * BaseT * z ^ 2
                    Coef(4) = 3 * BaseT ^ 2 * z
                    Coef(3) = BaseT ^ 3
                    Coef(1) = -2 * Q ^ 2 * z / 9.81
                    Coef(0) = -(Q ^ 2 * BaseT) / 9.81

                    For i = 0 To 6
                        Coef(i) = Verificação_An(Coef, Coef(i), 6)
                    Next
                    v = Bn_Calculo(Coef, 6)
                    y = An_Calculo(Coef, 6)
                    ngrau = Grau_Calculo(Coef, 6)
                    ys = LimSuperior(v, y, ngrau)

                    ' Reversal for degree 6: d(k) = Coef(6−k), with d(4) left zero because Coef(2)
                    ' is zero.
                    d(6) = Coef(0) 'invertendo a ordem original do polinômio
                    d(5) = Coef(1)
                    d(3) = Coef(3)
                    d(2) = Coef(4)
                    d(1) = Coef(5)
                    d(0) = Coef(6)

                    For i = 0 To 6
                        d(i) = Verificação_An(d, d(i), 6)
                    Next
                    v = Bn_Calculo(d, 6)
                    y = An_Calculo(d, 6)
                    ngrau = Grau_Calculo(d, 6)
                    xs = LimSuperior(v, y, ngrau)
                    op = LimInferior(xs)
                    Classificação = Calculo_Profundidade(Coef, ys, op, 6)

                    Fr = Área(BaseT, Classificação, z, "Trapezoidal")
                    B = Largura_Superficial(BaseT, Classificação, z, "Trapezoidal")
                    ' The critical-depth root is checked by recomputing a discharge from area and
                    ' top width through Crítico, using the same 0.01 tolerance as the normal
                    ' depth.
                    n = Crítico(Fr, B, "Vazão")
                    menor = Math.Abs(Q - n)
                    If menor > 0.01 Then
                        Verifica(1) = Classificação - 0.8
                        Verifica(2) = Classificação + 0.5
                        Classificação = Bisseção(Coef, Verifica, 1, 6)
                        If Classificação = 0 Then GoTo coef000
                        Fr = Área(BaseT, Classificação, z, "Trapezoidal")
                    End If
                    If optgv_Profundidade.Checked = True Then
                        If w <= 0 Then
                            GV_Profundidade(K, cont, Classificação, Ca, h, w)
                        Else
                            GV_Profundidade(K, qc, Classificação, Ca, h, w)
                        End If
                    Else
                        If w <= 0 Then
                            GV_DeltaX(cont, Classificação, Ca, h, w)
                        Else
                            GV_DeltaX(qc, Classificação, Ca, h, w)
                        End If
                    End If
                    GoTo Continuar02
                Else
                    GoTo Continuar02
                End If

            Case 3
                txtgv_variável1.Text = Configuração_PV(Me.txtgv_variável1.Text)
                txtgv_variável2.Text = Configuração_PV(Me.txtgv_variável2.Text)
                txtgv_variável3.Text = Configuração_PV(Me.txtgv_variável3.Text)
                txtgv_variável4.Text = Configuração_PV(Me.txtgv_variável4.Text)
                txtgv_variável5.Text = Configuração_PV(Me.txtgv_variável5.Text)

                Q = CSng(txtgv_variável1.Text)

                Rug = CSng(txtgv_variável2.Text)

                w = CSng(txtgv_variável3.Text)

                z = CSng(txtgv_variável4.Text)

                Ca = CSng(txtgv_variável5.Text)

                If Q <= 0 Or Rug <= 0 Or z <= 0 Or Ca <= 0 Then GoTo Trata_Erro

                If Calcular <> 1 Then
                    txtgv_intervalo.Text = Configuração_PV(Me.txtgv_intervalo.Text)
                    If IsNothing(txtgv_intervalo.Text) Then
                        Erro = 4
                        Exit Sub
                    End If
                    TrimCoef = Trim(txtgv_intervalo.Text)
                    If txtgv_intervalo.Text = "" Then Erro = 4 : Exit Sub

                    On Error GoTo 0
                    On Error GoTo Campo07
                    TrimCoef = CSng(txtgv_intervalo.Text)
                    If TrimCoef <= 0 Then
Campo07:                Erro = 5
                        Exit Sub
                    End If
                    On Error GoTo 0
                    On Error GoTo Trata_Erro
                    h = CSng(txtgv_intervalo.Text)

                    If w <= 0 Then GoTo TRI
                    A = (Q * Rug / w ^ 0.5) ^ (3)
                    ' The triangle has area z·y² and perimeter 2y·√(1+z²). The Manning relation
                    ' reduces to z⁵·y¹⁰ − 4A(1+z²)·y² = 0, with only two nonzero coefficients.
                    Coef(10) = z ^ 5
                    Coef(2) = -4 * A * (1 + z ^ 2)

                    'Cálculo de yn:
                    For i = 0 To 10
                        Coef(i) = Verificação_An(Coef, Coef(i), 10)
                    Next
                    v = Bn_Calculo(Coef, 10)
                    y = An_Calculo(Coef, 10)

                    'Grau do polinômio
                    ngrau = Grau_Calculo(Coef, 10)
                    ys = LimSuperior(v, y, ngrau)

                    ' Only two reversed coefficients are nonzero, with d(8) taking Coef(2) and
                    ' d(0) taking Coef(10), and this pass works with degree 8.
                    d(8) = Coef(2) 'invertendo a ordem original do polinômio
                    d(0) = Coef(10)

                    For i = 0 To 8
                        d(i) = Verificação_An(d, d(i), 8)
                    Next
                    v = Bn_Calculo(d, 8)
                    y = An_Calculo(d, 8)
                    ngrau = Grau_Calculo(d, 8)
                    xs = LimSuperior(v, y, ngrau)
                    op = LimInferior(xs)
                    qc = Calculo_Profundidade(Coef, ys, op, 10)

                    Fr = Área(qc, z, 0, "Triangular")
                    lamb = Perímetro_Molhado(qc, z, 0, "Triangular")
                    ry = Raio_Hidráulico(Fr, lamb)
                    n = Manning(Rug, Fr, ry, w, "Vazão")
                    menor = Math.Abs(Q - n)
                    If menor > 0.01 Then
                        Verifica(1) = qc - 0.8
                        Verifica(2) = qc + 0.5
                        qc = Bisseção(Coef, Verifica, 1, 10)
                        If qc = 0 Then GoTo coef000
                        Fr = Área(BaseT, qc, z, "Trapezoidal")
                    End If
TRI:
                    ' Triangular critical depth yc = (2Q²/(g·z²))^(1/5); e.g. Q=1, z=1 gives
                    ' (2/9.81)^(0.2) ≈ 0.728.
                    Classificação = (2 * Q ^ 2 / (9.81 * z ^ 2)) ^ (1 / 5)
                    If optgv_Profundidade.Checked = True Then
                        If w <= 0 Then
                            GV_Profundidade(K, cont, Classificação, Ca, h, w)
                        Else
                            GV_Profundidade(K, qc, Classificação, Ca, h, w)
                        End If
                    Else
                        If w <= 0 Then
                            GV_DeltaX(cont, Classificação, Ca, h, w)
                        Else
                            GV_DeltaX(qc, Classificação, Ca, h, w)
                        End If
                    End If
                    GoTo Continuar02
                Else
                    GoTo Continuar02
                End If

            Case 4
                txtgv_variável1.Text = Configuração_PV(Me.txtgv_variável1.Text)
                txtgv_variável2.Text = Configuração_PV(Me.txtgv_variável2.Text)
                txtgv_variável3.Text = Configuração_PV(Me.txtgv_variável3.Text)
                txtgv_variável4.Text = Configuração_PV(Me.txtgv_variável4.Text)
                txtgv_variável5.Text = Configuração_PV(Me.txtgv_variável5.Text)

                Q = CSng(txtgv_variável1.Text)

                Rug = CSng(txtgv_variável2.Text)

                w = CSng(txtgv_variável3.Text)

                Diam = CSng(txtgv_variável4.Text)

                Ca = CSng(txtgv_variável5.Text)

                If Q <= 0 Or Rug <= 0 Or Diam <= 0 Or Ca <= 0 Then GoTo Trata_Erro

                ' The circular section is searched by central angle in degrees rather than by
                ' depth. With no positive slope, the normal-depth search is skipped and only the
                ' critical depth is found.
                If w <= 0 Then GoTo BiTrapezoidal

                ÂNGULO(0) = Q 'Valor em termos de ângulo
                ' The coarse pass tries every whole degree from 1 to 360 and stores the discharge
                ' mismatch |Q − Qt| for each one. Slot 0 is outside this scan and holds Q rather
                ' than its initial zero.
                For ang = 1 To 360
                    teta = ang
                    Fr = Área(teta, Diam, 0, "Circular")
                    lamb = Perímetro_Molhado(teta, Diam, 0, "Circular")
                    ry = Raio_Hidráulico(Fr, lamb)
                    Qt = Manning(Rug, Fr, ry, w, "Vazão")
                    menor = Math.Abs(Q - Qt)
                    ÂNGULO(ang) = menor
                Next
                'Mínimo
                escala = Minimo(ÂNGULO, 360) 'Corresponde à menor distancia da raiz
                'Caso existam valores iguais, o contador não trabalhará, logo faz se necessário a constante temp. Não é o caso desse canal. Logo, basta usar escala
                For j = 0 To 360
                    ' On equal mismatches the last matching index wins, because later matches
                    ' overwrite i.
                    If escala = Math.Abs(ÂNGULO(j)) Then
                        i = j 'Valor equivalente ao angulo
                    End If
                Next
                ' The angles 0.1° either side of the best whole degree are tested to decide which
                ' side the refinement should start from.
                y1 = i - 0.1
                Fr = Área(y1, Diam, 0, "Circular")
                lamb = Perímetro_Molhado(y1, Diam, 0, "Circular")
                ry = Raio_Hidráulico(Fr, lamb)
                Qt = Manning(Rug, Fr, ry, w, "Vazão")
                ÂNGULO(0) = Math.Abs(Q - Qt)

                y2 = i + 0.1
                Fr = Área(y2, Diam, 0, "Circular")
                lamb = Perímetro_Molhado(y2, Diam, 0, "Circular")
                ry = Raio_Hidráulico(Fr, lamb)
                Qt = Manning(Rug, Fr, ry, w, "Vazão")
                ÂNGULO(1) = Math.Abs(Q - Qt)
                menor = Minimo(ÂNGULO, 1)
                ' Select Case takes the first matching Case, so a tie goes to the left side.
                ' Example: best degree 120 with a better left neighbour starts refining at 119;
                ' otherwise it starts at 120.
                Select Case menor

                    Case Math.Abs(ÂNGULO(0))
                        teta = i - 1
                    Case Math.Abs(ÂNGULO(1))
                        teta = i
                End Select
                save_y = teta

                PASS = 0
                escala = 10
                ' Each of the 8 passes scans ten sub-steps above save_y and narrows the step
                ' tenfold, from 0.1° in the first pass, then 0.01°, and so on.
                For PASS = 1 To 8

                    For ang = 0 To 9
                        teta = save_y + ang / escala 'Estabelecer a igualdade em termos de angulo
                        Fr = Área(teta, Diam, 0, "Circular")
                        lamb = Perímetro_Molhado(teta, Diam, 0, "Circular")
                        ry = Raio_Hidráulico(Fr, lamb)
                        Qt = Manning(Rug, Fr, ry, w, "Vazão")
                        menor = Math.Abs(Q - Qt)
                        ÂNGULO(ang) = menor
                    Next

                    temp = Minimo(ÂNGULO, 9) 'Corresponde à menor distancia da raiz
                    For j = 0 To 9
                        If temp = ÂNGULO(j) Then
                            ' i becomes the offset of the best sub-step, e.g. index 3 with escala
                            ' 10 gives i = 0.3.
                            i = j / escala
                        End If
                    Next

                    ' The points a tenth of a step either side of the best sub-step are tried.
                    ' With save_y=119, i=0.3 and escala=10, these are 119.29 and 119.31.
                    y1 = save_y + (i - 1 / (10 * escala))
                    Fr = Área(y1, Diam, 0, "Circular")
                    lamb = Perímetro_Molhado(y1, Diam, 0, "Circular")
                    ry = Raio_Hidráulico(Fr, lamb)
                    Qt = Manning(Rug, Fr, ry, w, "Vazão")
                    ÂNGULO(0) = Math.Abs(Q - Qt)
                    ' A mismatch of 1e-6 or less is accepted immediately and the remaining passes
                    ' are skipped.
                    If ÂNGULO(0) <= 0.000001 Then
                        teta = y1
                        GoTo PP
                    End If

                    y2 = save_y + (i + 1 / (10 * escala))
                    Fr = Área(y2, Diam, 0, "Circular")
                    lamb = Perímetro_Molhado(y2, Diam, 0, "Circular")
                    ry = Raio_Hidráulico(Fr, lamb)
                    Qt = Manning(Rug, Fr, ry, w, "Vazão")
                    ÂNGULO(1) = Math.Abs(Q - Qt)
                    If ÂNGULO(1) <= 0.000001 Then
                        teta = y2
                        GoTo PP
                    End If

                    menor = Minimo(ÂNGULO, 1)
                    ' The next pass starts at the new save_y. If the left probe won, that is
                    ' save_y+i−1/escala (e.g. 119.2, scanning 119.20–119.29). Otherwise it is
                    ' save_y+i (119.3, scanning 119.30–119.39).
                    Select Case menor

                        Case Math.Abs(ÂNGULO(0))
                            save_y = save_y + i - 1 / escala
                        Case Math.Abs(ÂNGULO(1))
                            save_y = save_y + i
                    End Select

                    Fr = Área(save_y, Diam, 0, "Circular")
                    lamb = Perímetro_Molhado(save_y, Diam, 0, "Circular")
                    ry = Raio_Hidráulico(Fr, lamb)
                    Qt = Manning(Rug, Fr, ry, w, "Vazão")
                    menor = Math.Abs(Q - Qt)
                    escala = escala * 10

                Next
                ' If the discharge still differs by more than 0.01 after all passes, the routine
                ' reports that the channel flows full.
                If menor > 0.01 Then GoTo coernecesrio
                teta = save_y
PP:

                ' Depth from central angle θ in degrees is (1 − cos(θ·π/360))·D/2. For example,
                ' θ=180 gives D/2 and θ=360 gives the full diameter.
                qc = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diam) 'Cálculo da altura d'água a partir do ângulo
                ' A depth above 99.9% of the diameter is reported as a full-section condition.
                If qc / Diam > 0.999 Then GoTo coernecesrio
' The critical depth is found with the same coarse-then-refine angle search, but through Crítico
' with the top width in place of Manning.
BiTrapezoidal:
                ÂNGULO(0) = Q
                ' This scan runs only to 359 degrees, one short of the normal-depth scan.
                For ang = 1 To 359
                    teta = ang
                    Fr = Área(teta, Diam, 0, "Circular")
                    B = Largura_Superficial(teta, Diam, 0, "Circular")
                    Qt = Crítico(Fr, B, "Vazão")
                    menor = Math.Abs(Q - Qt)
                    ÂNGULO(ang) = menor
                Next
                'Mínimo
                escala = Minimo(ÂNGULO, 359) 'Corresponde à menor distância da raiz
                'Caso existam valores iguais, o contador não trabalhará, logo faz se necessário a constante temp. Não é o caso desse canal. Logo, basta usar escala
                For j = 0 To 359
                    If escala = Math.Abs(ÂNGULO(j)) Then
                        i = j 'Valor equivalente ao angulo
                    End If
                Next
                y1 = i - 0.1
                Fr = Área(y1, Diam, 0, "Circular")
                B = Largura_Superficial(y1, Diam, 0, "Circular")
                Qt = Crítico(Fr, B, "Vazão")
                ÂNGULO(0) = Math.Abs(Q - Qt)

                y2 = i + 0.1
                Fr = Área(y2, Diam, 0, "Circular")
                B = Largura_Superficial(y2, Diam, 0, "Circular")
                Qt = Crítico(Fr, B, "Vazão")
                ÂNGULO(1) = Math.Abs(Q - Qt)
                menor = Minimo(ÂNGULO, 1)
                Select Case menor

                    Case Math.Abs(ÂNGULO(0))
                        teta = i - 1
                    Case Math.Abs(ÂNGULO(1))
                        teta = i
                End Select
                save_y = teta

                PASS = 0
                escala = 10
                For PASS = 1 To 8

                    For ang = 0 To 9
                        teta = save_y + ang / escala 'Estabelecer a igualdade em termos de angulo
                        Fr = Área(teta, Diam, 0, "Circular")
                        B = Largura_Superficial(teta, Diam, 0, "Circular")
                        Qt = Crítico(Fr, B, "Vazão")
                        menor = Math.Abs(Q - Qt)
                        ÂNGULO(ang) = menor
                    Next

                    temp = Minimo(ÂNGULO, 9) 'Corresponde à menor distância da raiz
                    For j = 0 To 9
                        If temp = ÂNGULO(j) Then
                            i = j / escala
                        End If
                    Next

                    y1 = save_y + (i - 1 / (10 * escala))
                    Fr = Área(y1, Diam, 0, "Circular")
                    B = Largura_Superficial(y1, Diam, 0, "Circular")
                    Qt = Crítico(Fr, B, "Vazão")
                    ÂNGULO(0) = Math.Abs(Q - Qt)
                    If ÂNGULO(0) <= 0.000001 Then
                        teta = y1
                        GoTo PPP1
                    End If

                    y2 = save_y + (i + 1 / (10 * escala))
                    Fr = Área(y2, Diam, 0, "Circular")
                    B = Largura_Superficial(y2, Diam, 0, "Circular")
                    Qt = Crítico(Fr, B, "Vazão")
                    ÂNGULO(1) = Math.Abs(Q - Qt)
                    If ÂNGULO(1) <= 0.000001 Then
                        teta = y2
                        GoTo PPP1
                    End If

                    menor = Minimo(ÂNGULO, 1)
                    Select Case menor

                        Case Math.Abs(ÂNGULO(0))
                            save_y = save_y + i - 1 / escala
                        Case Math.Abs(ÂNGULO(1))
                            save_y = save_y + i
                    End Select

                    Fr = Área(save_y, Diam, 0, "Circular")
                    B = Largura_Superficial(save_y, Diam, 0, "Circular")
                    Qt = Crítico(Fr, B, "Vazão")
                    menor = Math.Abs(Q - Qt)
                    escala = escala * 10

                Next
                If menor > 0.01 Then GoTo coernecesrio
PPP1:

                ' Critical depth is converted from the angle by the same formula used for qc.
                Classificação = (1 - Math.Cos(teta * 3.141592654 / 360)) * (0.5 * Diam)
                If Classificação / Diam > 0.999 Then GoTo coernecesrio
                ' A starting depth Ca within 0.001 of the diameter, or larger, is rejected through
                ' maiorquediam with Erro 2.
                If Diam - Ca <= 0.001 Then GoTo maiorquediam
                ' Even with Calcular equal to 1 the circular case has already run both searches
                ' and checks above, so input problems are still reported. The step h is read only
                ' when Calcular is 2.
                If Calcular <> 1 Then
                    If Calcular = 2 Then
                        txtgv_intervalo.Text = Configuração_PV(Me.txtgv_intervalo.Text)
                        If IsNothing(txtgv_intervalo.Text) Then
                            Erro = 4
                            Exit Sub
                        End If
                        TrimCoef = Trim(txtgv_intervalo.Text)
                        If txtgv_intervalo.Text = "" Then Erro = 4 : Exit Sub

                        On Error GoTo 0
                        On Error GoTo Campo06
                        TrimCoef = CSng(txtgv_intervalo.Text)
                        If TrimCoef <= 0 Then
Campo06:                    Erro = 5
                            Exit Sub
                        End If
                        On Error GoTo 0
                        On Error GoTo Trata_Erro
                        h = CSng(txtgv_intervalo.Text)
                    End If
                    If optgv_Profundidade.Checked = True Then
                        If w <= 0 Then
                            GV_Profundidade(K, cont, Classificação, Ca, h, w)
                        Else
                            GV_Profundidade(K, qc, Classificação, Ca, h, w)
                        End If
                    Else
                        If w <= 0 Then
                            GV_DeltaX(cont, Classificação, Ca, h, w)
                        Else
                            GV_DeltaX(qc, Classificação, Ca, h, w)
                        End If
                    End If
                    GoTo Continuar02
                Else : GoTo Continuar02
                End If

        End Select

' Reached through On Error, through failed input validation, or by falling out of Select Case K.
Trata_Erro:
        ' With BT 0 the warning is always shown, Erro becomes 1 and the first tab is selected.
        ' With BT 1, Erro becomes 3 and the message appears only if the first tab was not already
        ' showing. Any other BT value falls through to Continuar02.
        Select Case BT
            Case 0
                Erro = 1
                SSTabgv.SelectedIndex = 0
                MsgBox("Dados incompatíveis para a resolução do problema!", 64, "Aviso!")
            Case 1
                Erro = 3
                If SSTabgv.SelectedIndex <> 0 Then
                    SSTabgv.SelectedIndex = 0
                    MsgBox("Dados incompatíveis para a resolução do problema!", 64, "Aviso!")
                    Exit Sub
                Else : Exit Sub
                End If
        End Select

' Normal exit point for every case; both branches simply leave the routine.
Continuar02:
        If BT = 0 Then
            Exit Sub
        Else : Exit Sub
        End If
' Reached when a bisection returns 0. The BT handling matches Trata_Erro, with Erro 1 or 3.
coef000:
        Select Case BT
            Case 0
                Erro = 1
                SSTabgv.SelectedIndex = 0
                MsgBox("Os métodos numéricos adotados não resultaram em saídas que traduzam a realidade dos dados apresentados. As entradas fornecidas não correspondem a valores reais observados na prática!", 64, "Aviso!")
                Exit Sub
            Case 1
                Erro = 3
                If SSTabgv.SelectedIndex <> 0 Then
                    SSTabgv.SelectedIndex = 0
                    MsgBox("Os métodos numéricos adotados não resultaram em saídas que traduzam a realidade dos dados apresentados. As entradas fornecidas não correspondem a valores reais observados na prática!", 64, "Aviso!")
                    Exit Sub
                Else : Exit Sub
                End If
        End Select

' Full-section failure from the circular searches. Unlike the other labels, both BT branches set
' Erro 1.
coernecesrio:
        Select Case BT
            Case 0
                Erro = 1
                SSTabgv.SelectedIndex = 0
                MsgBox("O canal funciona a seção plena!", 64, "Aviso!")
                Exit Sub
            Case 1
                Erro = 1
                If SSTabgv.SelectedIndex <> 0 Then
                    SSTabgv.SelectedIndex = 0
                    MsgBox("O canal funciona a seção plena!", 64, "Aviso!")
                    Exit Sub
                Else : Exit Sub
                End If
        End Select

' Starting depth too close to the diameter. Erro is 2 for both BT values, and the routine ends by
' falling through to End Sub.
maiorquediam:
        Select Case BT
            Case 0
                Erro = 2
                SSTabgv.SelectedIndex = 0
                MsgBox("Profundidade inicial superior a 99.9% do diâmetro da seção!", 64, "Aviso!")
            Case 1
                Erro = 2
                If SSTabgv.SelectedIndex <> 0 Then
                    SSTabgv.SelectedIndex = 0
                    MsgBox("Profundidade inicial superior a 99.9% do diâmetro da seção!", 64, "Aviso!")
                End If
        End Select

    End Sub

End Class
