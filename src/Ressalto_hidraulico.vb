''' <summary>
''' Computes hydraulic-jump quantities for open-channel sections chosen by a shape string
''' ("Retangular", "Trapezoidal", "Triangular", "Circular"): area, top width, velocity, Froude
''' number, conjugate depth, head loss, jump length, critical depth, and fitted ratio curves with
''' linear interpolation across slope. The one iterative path solves Q²/(gA) + A·h = Eq for depth.
''' CalcY1_ressalto calls rtsafe, which repeatedly evaluates Fy and dFdy. Those two build A, h and
''' their derivatives from Area_ressalto, AlturaH, dAdy and dHdy. Gravity, wherever it appears
''' explicitly, is the literal 9.81. The area, width, centroid, critical-depth and derivative
''' helpers return 0 for a shape string that no Case handles.
''' </summary>
Module Ressalto_hidraulico
    Public SaidaNewton(2) As Single

    ''' <summary>
    ''' Converts the first "." in the input to "," or the first "," to ".", whichever matches the
    ''' separator the current culture uses. For example, under a comma culture "3.75" becomes
    ''' "3,75". Only the first occurrence is changed, and input without the other separator comes
    ''' back as given.
    ''' </summary>
    Function Configuração_PV_Ressalto(ByVal Variável)
        Dim Separador_decimal_usado, Separador_decimal_usado2
        Dim Separador_decimal As String
        Dim Variável2 As String
        Dim Pos As Byte

        ' Left on the number 2.5 converts it to text with the current culture, giving "2,5" or
        ' "2.5". Taking two characters and then the last one yields the culture's decimal
        ' separator.
        Separador_decimal_usado = 2.5
        Separador_decimal_usado2 = Left(Separador_decimal_usado, 2)
        Separador_decimal = Right(Separador_decimal_usado2, 1)

        If "," = Separador_decimal Then
            Pos = InStr(Variável, ".")
            If Pos > 0 Then
                Variável2 = Variável
                ' The Mid statement overwrites exactly one character in place at Pos, so the
                ' string length never changes.
                Mid(Variável2, Pos, 1) = ","
                Variável = Variável2
            End If
            Configuração_PV_Ressalto = Variável
        Else
            Pos = InStr(Variável, ",")
            If Pos > 0 Then
                Variável2 = Variável
                Mid(Variável2, Pos, 1) = "."
                Variável = Variável2
            End If
            Configuração_PV_Ressalto = Variável
        End If
    End Function

    ''' <summary>
    ''' Returns the free-surface width. Trapezoidal takes (b, y, Z) and gives b + 2Zy; for b=2, y=1,
    ''' Z=1.5 that is 5. Triangular takes (y, Z) and gives 2Zy. Any other shape returns 0.
    ''' </summary>
    Function Largura_superficial_ressalto(ByVal Var_ressalto1 As Single, ByVal Var_ressalto2 As Single, ByVal Var_ressalto3 As Single, ByVal Var_ressalto4 As String) As Single
        Dim b, y, Z As Single
        Select Case Var_ressalto4
            Case "Trapezoidal"
                b = Var_ressalto1
                y = Var_ressalto2
                Z = Var_ressalto3
                Largura_superficial_ressalto = b + 2 * Z * y
            Case "Triangular"
                y = Var_ressalto1
                Z = Var_ressalto2
                Largura_superficial_ressalto = 2 * Z * y
        End Select
    End Function

    ''' <summary>
    ''' The meaning of the arguments shifts with the shape. Rectangular takes (B, y). Trapezoidal
    ''' takes (b, y, Z) and gives (b+Zy)·y, for example (2+1.5·1)·1 = 3.5. Triangular takes (Z, y)
    ''' and gives Z·y². Circular takes (angle in degrees, y) and uses the segment form y²(θ − sin
    ''' θ)/8.
    ''' </summary>
    Function Area_ressalto(ByVal Var_ressalto1 As Single, ByVal Var_ressalto2 As Single, ByVal Var_ressalto3 As Single, ByVal Var_ressalto4 As String) As Single
        Dim B1, B2, Z, y As Single
        Dim TETA As Double
        Select Case Var_ressalto4
            Case "Retangular"
                B1 = Var_ressalto1
                y = Var_ressalto2
                Area_ressalto = B1 * y
            Case "Trapezoidal"
                B2 = Var_ressalto1
                y = Var_ressalto2
                Z = Var_ressalto3
                Area_ressalto = (B2 + Z * y) * y
            Case "Triangular"
                Z = Var_ressalto1
                y = Var_ressalto2
                Area_ressalto = Z * y ^ 2
            Case "Circular"
                TETA = Var_ressalto1
                y = Var_ressalto2
                ' Converts degrees to radians before Math.Sin. With 180° the result is π·y²/8,
                ' half of the circle whose diameter is y.
                TETA = TETA * 3.141592654 / 180
                Area_ressalto = y ^ 2 * (TETA - Math.Sin(TETA)) * (1 / 8)
            Case Else

        End Select
    End Function

    ''' <summary>
    ''' A zero area makes this Single division yield infinity or NaN instead of raising an error.
    ''' </summary>
    Function Velocidade_ressalto(ByRef Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim Q, A As Single
        Q = Var_ressalto1
        A = Var_ressalto2
        Velocidade_ressalto = Q / A
    End Function

    ''' <summary>
    ''' Computes V/√(9.81·y). For example, V=5 and y=0.5 give 5/2.2147 ≈ 2.26.
    ''' </summary>
    Function Froude_ressalto(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim V, y As Single
        V = Var_ressalto1
        y = Var_ressalto2
        Froude_ressalto = V / (9.81 * y) ^ 0.5
    End Function

    ''' <summary>
    ''' Uses an empirical power of Q/y instead of a velocity-based ratio, so the result is not
    ''' comparable with Froude_ressalto.
    ''' </summary>
    Function Froude_ressalto_circular(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim Q, y As Single
        Q = Var_ressalto1
        y = Var_ressalto2
        Froude_ressalto_circular = (Q / y) ^ 1.93
    End Function

    ''' <summary>
    ''' Computes Y2 = (Y1/2)(√(1+8F1²) − 1). With F1=3 and Y1=0.5: √73 = 8.544, minus 1 is 7.544,
    ''' times 0.25 gives 1.886.
    ''' </summary>
    Function Prof_conjugada_ressalto(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim F1, Y1 As Single
        F1 = Var_ressalto1
        Y1 = Var_ressalto2
        Prof_conjugada_ressalto = (Y1 / 2) * ((1 + 8 * F1 ^ 2) ^ 0.5 - 1)
    End Function

    ''' <summary>
    ''' Arguments are (Q, Y1, F1). F1 ≤ 1.7 selects Q²/Y1; larger values select Q^1.8/Y1^0.73.
    ''' </summary>
    Function Prof_conjugada_circular_ressalto(ByVal Var_ressalto1, ByVal Var_ressalto2, ByVal Var_ressalto3) As Single
        Dim Q, Y1, F1 As Single
        Q = Var_ressalto1
        Y1 = Var_ressalto2
        F1 = Var_ressalto3
        If F1 <= 1.7 Then
            Prof_conjugada_circular_ressalto = Q ^ 2 / Y1
        Else
            Prof_conjugada_circular_ressalto = Q ^ 1.8 / Y1 ^ 0.73
        End If
    End Function

    ''' <summary>
    ''' With y1=0.5 and y2=1.886: 1.386³ = 2.663 divided by (4·0.943) gives ≈ 0.706. y1 or y2 equal
    ''' to zero divides by zero.
    ''' </summary>
    Function Perda_de_carga_ressalto(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim y1, y2 As Single
        y1 = Var_ressalto1
        y2 = Var_ressalto2
        Perda_de_carga_ressalto = (y2 - y1) ^ 3 / (4 * y1 * y2)
    End Function

    ''' <summary>
    ''' Has no declared return type, so the Single product comes back as Object. With y1=0.5 and
    ''' y2=1.886 the result is 6.9·1.386 ≈ 9.56.
    ''' </summary>
    Function Comprimento_do_ressalto(ByVal Var_ressalto1, ByVal Var_ressalto2)
        Dim y1, y2 As Single
        y1 = Var_ressalto1
        y2 = Var_ressalto2
        Comprimento_do_ressalto = 6.9 * (y2 - y1)
    End Function

    ''' <summary>
    ''' Rectangular takes (Q, b) and gives (Q²/(b²·9.81))^(1/3). For Q=4 and b=2: (16/39.24)^(1/3) ≈
    ''' 0.741. Triangular takes (Q, Z) and uses the fifth root. The Trapezoidal case assigns nothing
    ''' and returns 0.
    ''' </summary>
    Function Prof_critica_ressalto(ByVal Var_ressalto1, ByVal Var_ressalto2, ByVal Var_ressalto3) As Single
        Dim Q, b, Z As Single
        Select Case Var_ressalto3
            Case "Retangular"
                Q = Var_ressalto1
                b = Var_ressalto2
                Prof_critica_ressalto = (Q ^ 2 / (b ^ 2 * 9.81)) ^ (1 / 3)
            Case "Trapezoidal"

            Case "Triangular"
                Q = Var_ressalto1
                Z = Var_ressalto2
                Prof_critica_ressalto = (2 * Q ^ 2 / (9.81 * Z ^ 2)) ^ 0.2
        End Select
    End Function

    ''' <summary>
    ''' Empirical power form in Q and N. Because N is in a denominator, N=0 gives infinity.
    ''' </summary>
    Function Prof_critica_ressalto_circular(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim Q, N As Single
        Q = Var_ressalto1
        N = Var_ressalto2
        Prof_critica_ressalto_circular = 1.01 / N ^ 0.264 * (Q / 3.132091952673165) ^ 0.506
    End Function

    ''' <summary>
    ''' Linear fit in F1 only. For example, F1=4 gives 1.3333·4 − 0.3332 ≈ 5.0.
    ''' </summary>
    Function RelacaoY2_Y1_ressalto0(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim F1, L_I As Single
        F1 = Var_ressalto1
        L_I = Var_ressalto2

        RelacaoY2_Y1_ressalto0 = 1.3333 * F1 - 0.3332
    End Function

    ''' <summary>
    ''' Linear fit in F1. For F1=4 the result is ≈ 6.0.
    ''' </summary>
    Function RelacaoY2_Y1_ressalto5(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim F1, L_I As Single
        F1 = Var_ressalto1
        L_I = Var_ressalto2

        RelacaoY2_Y1_ressalto5 = 1.7143 * F1 - 0.8572
    End Function

    ''' <summary>
    ''' Linear fit in F1. For F1=4 the result is ≈ 7.0, so the three fits differ by about one unit
    ''' at that F1.
    ''' </summary>
    Function RelacaoY2_Y1_ressalto10(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim F1, L_I As Single
        F1 = Var_ressalto1
        L_I = Var_ressalto2

        RelacaoY2_Y1_ressalto10 = 2.0667 * F1 - 1.2668
    End Function

    ''' <summary>
    ''' Linearly interpolates between the first argument (value at the lower slope breakpoint) and
    ''' the second (value at the upper breakpoint). The breakpoints are 0, 0.05 and 0.1. For
    ''' example, 5.0 and 6.0 with slope 0.03 give 5 + 1·0.6 = 5.6. The caller must pass the pair
    ''' that brackets the slope's interval. A slope ≤ 0 or &gt; 0.1 matches neither If and returns
    ''' 0.
    ''' </summary>
    Function RelacaoY2_Y1_ressaltoI(ByVal Var_ressalto1, ByVal Var_ressalto2, ByVal Var_ressalto3) As Single
        Dim F1, L_I, Inclinação As Single
        F1 = Var_ressalto1
        L_I = Var_ressalto2
        Inclinação = Var_ressalto3

        If Inclinação > 0 And Inclinação <= 0.05 Then
            ' At a slope of exactly 0.05 this branch returns the second argument. The next branch
            ' starts just above 0.05.
            RelacaoY2_Y1_ressaltoI = (L_I - F1) * Inclinação / (0.05) + F1
        End If

        If Inclinação > 0.05 And Inclinação <= 0.1 Then
            RelacaoY2_Y1_ressaltoI = (L_I - F1) * (Inclinação - 0.05) / (0.05) + F1
        End If
    End Function

    ''' <summary>
    ''' Returns the product of its two arguments.
    ''' </summary>
    Function Prof_Y2_ressalto_inclinacao(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim Inclinação, B_Y2 As Single

        Inclinação = Var_ressalto1
        B_Y2 = Var_ressalto2
        Prof_Y2_ressalto_inclinacao = B_Y2 * Inclinação
    End Function

    ''' <summary>
    ''' Sixth-degree polynomial in F1 evaluated with Double coefficients and narrowed to Single on
    ''' return. For example, F1=1 gives ≈ 2.67 and F1=0 gives the constant ≈ −0.129.
    ''' </summary>
    Function RelacaoL_Y2_ressalto0(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim F1, L_I As Single
        F1 = Var_ressalto1
        L_I = Var_ressalto2
        RelacaoL_Y2_ressalto0 = -3.7766386227E-06 * F1 ^ 6 _
                        + 0.0002570383045936 * F1 ^ 5 - 0.0071151376627197 * F1 ^ 4 _
                        + 0.102849575071368 * F1 ^ 3 - 0.826935310361037 * F1 ^ 2 _
                        + 3.53195786560683 * F1 - 0.12934636510105
    End Function

    ''' <summary>
    ''' Same polynomial form with different coefficients. Its constant term (≈ 0.461) is the value
    ''' at F1=0.
    ''' </summary>
    Function RelacaoL_Y2_ressalto5(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim F1, L_I As Single
        F1 = Var_ressalto1
        L_I = Var_ressalto2
        RelacaoL_Y2_ressalto5 = -2.5905733023E-06 * F1 ^ 6 _
                        + 0.0001760132383468 * F1 ^ 5 - 0.004854014465797 * F1 ^ 4 _
                        + 0.0699692077975992 * F1 ^ 3 - 0.566662581948743 * F1 ^ 2 _
                        + 2.4964798150768 * F1 + 0.460653041307167
    End Function

    ''' <summary>
    ''' Same polynomial form again. At F1=0 it returns ≈ 0.714.
    ''' </summary>
    Function RelacaoL_Y2_ressalto10(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim F1, L_I As Single
        F1 = Var_ressalto1
        L_I = Var_ressalto2
        RelacaoL_Y2_ressalto10 = -1.6953673838E-06 * F1 ^ 6 _
                        + 0.0001190510653575 * F1 ^ 5 - 0.0034111816953076 * F1 ^ 4 _
                        + 0.051117357147261 * F1 ^ 3 - 0.42771498437524 * F1 ^ 2 _
                        + 1.92415826761722 * F1 + 0.713915757469442
    End Function

    ''' <summary>
    ''' Same two-interval interpolation as RelacaoY2_Y1_ressaltoI. It also returns 0 outside slopes
    ''' in (0, 0.1].
    ''' </summary>
    Function RelacaoL_Y2_ressaltoI(ByVal Var_ressalto1, ByVal Var_ressalto2, ByVal Var_ressalto3) As Single
        Dim F1, L_I, Inclinação, Valor_interpolação As Single
        F1 = Var_ressalto1
        L_I = Var_ressalto2
        Inclinação = Var_ressalto3
        If Inclinação > 0 And Inclinação <= 0.05 Then
            Valor_interpolação = (L_I - F1) * Inclinação / (0.05) + F1
            RelacaoL_Y2_ressaltoI = Valor_interpolação
        End If

        If Inclinação > 0.05 And Inclinação <= 0.1 Then
            Valor_interpolação = (L_I - F1) * (Inclinação - 0.05) / (0.05) + F1
            RelacaoL_Y2_ressaltoI = Valor_interpolação
        End If
    End Function

    ''' <summary>
    ''' Returns the product of its two arguments.
    ''' </summary>
    Function Compr_L_ressalto_inclinacao(ByVal Var_ressalto1, ByVal Var_ressalto2) As Single
        Dim Inclinação, LB As Single
        Inclinação = Var_ressalto1
        LB = Var_ressalto2

        Compr_L_ressalto_inclinacao = LB * Inclinação
    End Function

    ''' <summary>
    ''' Trapezoidal takes (b, B1, y) and gives y/3·(2B1+b)/(B1+b). For example, b=2, B1=5, y=1 gives
    ''' 12/21 ≈ 0.571. When b = B1 it reduces to y/2. Triangular takes y alone and gives y/3.
    ''' </summary>
    Function Centro_gravidade_ressalto(ByVal Var_ressalto1, ByVal Var_ressalto2, ByVal Var_ressalto3, ByRef Var_ressalto4) As Single
        Dim b, B1, y, CG As Single

        Select Case Var_ressalto4
            Case "Trapezoidal"
                b = Var_ressalto1
                B1 = Var_ressalto2
                y = Var_ressalto3
                CG = y / 3 * ((2 * B1 + b) / (B1 + b))
                Centro_gravidade_ressalto = CG
            Case "Triangular"
                y = Var_ressalto1
                CG = y / 3
                Centro_gravidade_ressalto = CG
            Case Else

        End Select
    End Function

    ''' <summary>
    ''' Trapezoidal form y(3b + 2Zy)/(6(b + Zy)), returned as Object. It reduces to y/2 for Z=0 and
    ''' to y/3 for b=0, which matches the Triangular branch. For example, b=2, Z=1.5, y=1 gives 9/21
    ''' ≈ 0.4286. Other shapes return 0.
    ''' </summary>
    Function AlturaH(ByVal LI As Single, ByVal Inc As Single, ByVal Y As Single, ByRef Secao As String)
        Dim H As Double

        Select Case Secao
            Case "Trapezoidal"
                H = Y / 6 * ((3 * LI + 2 * Inc * Y) / (LI + Inc * Y))
                Return H
            Case "Triangular"
                H = Y / 3
                Return H
            Case Else
                Return H
        End Select
    End Function

    ''' <summary>
    ''' Computes the momentum function Q²/(9.81·A) + A·h. For example, Q=4, A=3.5, h=0.4286 gives
    ''' 0.466 + 1.5 ≈ 1.966.
    ''' </summary>
    Function Equacao_nao_retangular_ressalto(ByVal Var_ressalto1, ByVal Var_ressalto2, ByVal Var_ressalto3)
        Dim Q, A, hH As Single
        Q = Var_ressalto1
        A = Var_ressalto2
        hH = Var_ressalto3

        Equacao_nao_retangular_ressalto = Q ^ 2 / (9.81 * A) + A * hH
    End Function

    ''' <summary>
    ''' The derivative of the area with respect to depth is the top width, so this matches
    ''' Largura_superficial_ressalto. For example, b=2, Z=1.5, y=1 gives 5.
    ''' </summary>
    Function dAdy(ByVal Binf As Single, ByVal Z As Single, ByVal Y As Single, ByRef Secao As String)
        Dim dA As Double

        Select Case Secao
            Case "Trapezoidal"
                dA = Binf + 2 * Z * Y
                Return dA
            Case "Triangular"
                dA = 2 * Z * Y
                Return dA
            Case Else
                Return dA
        End Select
    End Function

    ''' <summary>
    ''' Exact derivative of AlturaH. Expanding both gives (3b² + 4bZy + 2Z²y²)/(6(b+Zy)²). dFdy
    ''' relies on this for Newton steps.
    ''' </summary>
    Function dHdy(ByVal Binf As Single, ByVal Z As Single, ByVal Y As Single, ByRef Secao As String)
        Dim B1 As Single
        Dim dH As Double

        Select Case Secao
            Case "Trapezoidal"
                B1 = Binf + Z * Y
                dH = 1 / (6 * B1) * (3 * Binf + 2 * Z * Y - Z * Binf * Y / B1)
                Return dH
            Case "Triangular"
                ' VB's "/" is floating-point division, so this is 0.333…, the derivative of y/3.
                dH = 1 / 3
                Return dH
            Case Else
                Return dH
        End Select
    End Function

    ''' <summary>
    ''' Residual whose zero is the depth at which the momentum function equals Eq. The arguments are
    ''' reordered for each shape to fit Area_ressalto's per-shape positions. Triangular passes 0 as
    ''' the bottom width.
    ''' </summary>
    Function Fy(ByVal LI As Single, ByVal Inc As Single, ByVal Y As Single, ByVal Eq As Single, ByVal Q As Single, ByRef Secao As String)
        Dim A
        Dim hH As Single
        Select Case Secao
            Case "Trapezoidal"
                A = Area_ressalto(LI, Y, Inc, "Trapezoidal")
                hH = AlturaH(LI, Inc, Y, "Trapezoidal")
            Case "Triangular"
                A = Area_ressalto(Inc, Y, 0, "Triangular")
                hH = AlturaH(0, Inc, Y, "Triangular")
            Case Else

        End Select

        Fy = Q * Q / (9.81 * A) + A * hH - Eq
    End Function

    ''' <summary>
    ''' Derivative of Fy with respect to Y: −Q²·A′/(9.81·A²) + A′·h + h′·A. The constant Eq drops
    ''' out.
    ''' </summary>
    Function dFdy(ByVal LI As Single, ByVal Inc As Single, ByVal Y As Single, ByVal Eq As Single, ByVal Q As Single, ByRef Secao As String)
        Dim A, dAdy_, hH
        Dim dHdy_ As Single
        A = Nothing
        dAdy_ = Nothing
        Select Case Secao
            Case "Trapezoidal"
                A = Area_ressalto(LI, Y, Inc, "Trapezoidal")
                hH = AlturaH(LI, Inc, Y, "Trapezoidal")
                dAdy_ = dAdy(LI, Inc, Y, "Trapezoidal")
                dHdy_ = dHdy(LI, Inc, Y, "Trapezoidal")
            Case "Triangular"
                A = Area_ressalto(Inc, Y, 0, "Triangular")
                hH = AlturaH(0, Inc, Y, "Triangular")
                dAdy_ = dAdy(0, Inc, Y, "Triangular")
                dHdy_ = dHdy(0, Inc, Y, "Triangular")
            Case Else

        End Select

        dFdy = -Q * Q * dAdy_ / (9.81 * A * A) + dAdy_ * hH + dHdy_ * A
    End Function

    ''' <summary>
    ''' Safeguarded Newton–bisection search for the zero of Fy within [x1, x2]. It requires the
    ''' residuals at x1 and x2 to have opposite signs. Otherwise it shows a message and returns
    ''' Nothing. It stops once a step falls below xacc or stops changing the estimate, with at most
    ''' 100 iterations.
    ''' </summary>
    Function rtsafe(ByVal x1 As Single, ByVal x2 As Single, ByVal xacc As Single, _
                    ByVal LI As Single, ByVal Inc As Single, ByVal Eq As Single, _
                    ByVal Q As Single, ByRef Secao As String)

        Dim df, dx, dxold, f, fh, fl, temp, xh
        Dim xl As Single
        Dim jj As Short
        Dim MAXIT As Short = 100
        fh = Nothing
        fl = Nothing
        df = Nothing
        f = Nothing

        Select Case Secao
            Case "Trapezoidal"
                ' The endpoint residuals are rounded to 5 decimals, so a value within about 5e-6
                ' of zero counts as an exact root in the checks below.
                fl = Math.Round(Fy(LI, Inc, x1, Eq, Q, "Trapezoidal"), 5)
                fh = Math.Round(Fy(LI, Inc, x2, Eq, Q, "Trapezoidal"), 5)
            Case "Triangular"
                fl = Math.Round(Fy(0, Inc, x1, Eq, Q, "Triangular"), 5)
                fh = Math.Round(Fy(0, Inc, x2, Eq, Q, "Triangular"), 5)
        End Select

        Dim Rcondition As Boolean = _
        ((fl > 0) And (fh > 0)) Or _
        ((fl < 0) And (fh < 0))

        If Rcondition Then
            MsgBox("root must be bracketed in rtsafe")
            Exit Function
        End If

        ' Orders the bracket so that Fy(xl) < 0 < Fy(xh). The update at the end of the loop relies
        ' on this orientation.
        If fl = 0 Then
            rtsafe = x1
            Exit Function
        ElseIf fh = 0 Then
            rtsafe = x2
            Exit Function
        ElseIf fl < 0 Then
            xl = x1
            xh = x2
        Else
            xh = x1
            xl = x2
        End If

        ' Starts from the midpoint. dxold is set to the full width so that the first Newton step
        ' is judged against it.
        rtsafe = 0.5 * (x1 + x2)
        dxold = Math.Abs(x2 - x1)
        dx = dxold

        Select Case Secao
            Case "Trapezoidal"
                f = Fy(LI, Inc, rtsafe, Eq, Q, "Trapezoidal")
                df = dFdy(LI, Inc, rtsafe, Eq, Q, "Trapezoidal")
            Case "Triangular"
                f = Fy(0, Inc, rtsafe, Eq, Q, "Triangular")
                df = dFdy(0, Inc, rtsafe, Eq, Q, "Triangular")
            Case Else

        End Select

        For jj = 1 To MAXIT
            ' Rejects the Newton step when it would leave [xl, xh] (both offsets have the same
            ' sign). It also rejects it when the step exceeds half of the step before last, i.e.
            ' |2f| > |dxold·df|. Either case falls back to bisection.
            Rcondition = _
            (((rtsafe - xh) * df - f) * ((rtsafe - xl) * df - f) > 0) _
            Or (Math.Abs(2 * f) > Math.Abs(dxold * df))

            If Rcondition Then
                dxold = dx
                dx = 0.5 * (xh - xl)
                rtsafe = xl + dx
                ' When bisection no longer moves the estimate at Single/Double resolution, it
                ' exits with the current value.
                If xl = rtsafe Then
                    GoTo 1
                End If
            Else
                dxold = dx
                dx = f / df
                temp = rtsafe
                rtsafe = rtsafe - dx
                If temp = rtsafe Then
                    GoTo 1
                End If
            End If

            ' Converged: the jump to label 1 returns the current estimate.
            If Math.Abs(dx) < xacc Then
                GoTo 1
            End If

            Select Case Secao
                Case "Trapezoidal"
                    f = Fy(LI, Inc, rtsafe, Eq, Q, "Trapezoidal")
                    df = dFdy(LI, Inc, rtsafe, Eq, Q, "Trapezoidal")
                Case "Triangular"
                    f = Fy(0, Inc, rtsafe, Eq, Q, "Triangular")
                    df = dFdy(0, Inc, rtsafe, Eq, Q, "Triangular")
                Case Else

            End Select

            ' Replaces the bracket end that has the same residual sign, which keeps Fy(xl) < 0 and
            ' Fy(xh) ≥ 0.
            If f < 0 Then
                xl = rtsafe
            Else
                xh = rtsafe
            End If
        Next jj

        ' After 100 iterations it warns and still returns the last estimate.
        MsgBox("rtsafe exceeding maximum iterations")

1:
    End Function

    ''' <summary>
    ''' Dispatches to rtsafe and forces a bottom width of 0 for triangular sections. Assigning to
    ''' the Single Y1 turns a Nothing from a failed bracket into 0. Unhandled shapes also return 0.
    ''' </summary>
    Function CalcY1_ressalto(ByVal x1 As Single, ByVal x2 As Single, ByVal xacc As Single, _
                             ByVal LI As Single, ByVal Inc As Single, ByVal Eq As Single, _
                             ByVal Q As Single, ByRef Secao As String)
        Dim Y1 As Single

        Select Case (Secao)
            Case "Trapezoidal"
                Y1 = rtsafe(x1, x2, xacc, LI, Inc, Eq, Q, "Trapezoidal")
                Return Y1
            Case "Triangular"
                Y1 = rtsafe(x1, x2, xacc, 0, Inc, Eq, Q, "Triangular")
                Return Y1
            Case Else
                Return Y1
        End Select
    End Function
End Module
