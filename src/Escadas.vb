''' <summary>
''' Computes design quantities for stepped spillway flow and its walls from plain numeric inputs:
''' critical depth, friction coefficient, relative height, mean air concentration, flow depth, wall
''' height and residual energy. Each formula function converts its loosely typed arguments itself
''' and returns a Single; an unmatched selector string or an out-of-range angle returns 0. The
''' caller chains them, passing one function's result into the next. A cubic solver, with its Pow
''' and Acos helpers, returns all roots as text and uses FindCloserRoot to pick the real root
''' nearest a given guess.
''' </summary>
Module Escadas
    Function Configuração_PV_Escadas(ByVal Variável)
        'Essa função verifica a separação decimal do Sistema e substitui o simbolo conforme necessidade.
        'entrada Variável(variável), Saida Variável conforme local (variável)

        Dim Texto_Exemplo As Object = 2.5
        ' Assigning 2.5 to a String formats it with the system culture, as "2,5" or "2.5", so the
        ' second character shows the decimal separator in use.
        Dim Identifica_Separação As Object = Left(Texto_Exemplo, 2)
        Dim COM As String = Right(Identifica_Separação, 1)

        If "," = COM Then

            ' Only the first separator found is swapped; for example, on a comma system "1.5"
            ' becomes "1,5", and text without a dot comes back unchanged.
            Dim IDX As Byte = InStr(Variável, ".")
            If IDX > 0 Then Mid(Variável, IDX, 1) = ","

        Else

            Dim IDX As Byte = InStr(Variável, ",")
            If IDX > 0 Then Mid(Variável, IDX, 1) = "."

        End If

        Return Variável

    End Function

    Function Prof_critica_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2) As Single
        Dim Q As Single = CSng(Var_Escadas1)
        Dim b As Single = CSng(Var_Escadas2)
        Dim dc As Single

        ' Critical depth with g = 9.81; for example, Q = 2 and b = 1 give (4 / 9.81)^(1/3) ≈
        ' 0.741.
        dc = ((Q ^ 2 / (b ^ 2 * 9.81)) ^ (1 / 3))
        Return dc

    End Function

    Function Lim_superior_Escadas(ByVal Var_Escadas1) As Single
        Dim Theta As Double = CDbl(Var_Escadas1)
        Dim limit_sup As Single

        ' Math.Tan reads Theta in radians, and ^ binds before *, so this is 7/6 times the sixth
        ' root; Theta = 0.5 gives about 1.055.
        limit_sup = (7 / 6 * Math.Tan(Theta) ^ (1 / 6))

        Return limit_sup
    End Function

    Function Curva_limite_Escadas(ByVal Var_Escadas1) As Single
        Dim Theta As Double = CDbl(Var_Escadas1)
        Dim c_limit As Single

        ' A quadratic in tan(Theta), with Theta again in radians.
        c_limit = 13 * Math.Tan(Theta) ^ 2 - 2.73 * Math.Tan(Theta) + 0.373

        Return c_limit
    End Function

    Function Altura_relativa_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2) As Single
        Dim Theta As Double = CDbl(Var_Escadas1)
        Dim PontoCritico As Single = CSng(Var_Escadas2)
        Dim zs_H As Single

        ' The first factor is the reciprocal of a cubic in Theta, since -12.1 * 10^-6 is -1.21e-5;
        ' Theta = 0 and PontoCritico = 0 give 12.4 / 1.3 ≈ 9.54.
        zs_H = (((-12.1 * 10 ^ -06 * Theta ^ 3 + 0.0016 * Theta ^ 2 - 0.0713 * Theta + 1.3) ^ -1) * (5.7 + 6.7 * Math.Exp(-6.5 * PontoCritico)))

        Return zs_H

    End Function

    ''' <summary>
    ''' Theta picks the polynomial set, split at 19, and Var_Escadas2 picks "Coef_max" or
    ''' "Coef_max_A"; any other string leaves the result at its default 0. Var_Escadas3 is only
    ''' read.
    ''' </summary>
    Function coef_atrito_Escadas(ByVal Var_Escadas1 As Object, ByVal Var_Escadas2 As String, ByRef Var_Escadas3 As Object) As Single

        Dim kteta, coefatrito_max, coefatrito_curvatura, ycritico As Single
        Dim Theta As Double = Var_Escadas1
        Dim Req_kteta As String
        Req_kteta = Var_Escadas2
        ycritico = Var_Escadas3

        Select Case Theta

            Case Is <= 19
                Select Case Req_kteta
                    Case "Coef_max"
                        kteta = -0.00042 * Theta ^ 2 + 0.016 * Theta + 0.032
                        coef_atrito_Escadas = kteta
                    Case "Coef_max_A"
                        coefatrito_max = -0.00042 * Theta ^ 2 + 0.016 * Theta + 0.032
                        coefatrito_curvatura = -0.0017 * Theta ^ 2 + 0.064 * Theta - 0.15
                        ' The curvature term vanishes when ycritico = 0.5, so the adjusted value
                        ' then equals the maximum.
                        kteta = coefatrito_max - coefatrito_curvatura * (0.5 - ycritico) ^ 2
                        coef_atrito_Escadas = kteta
                    Case Else
                End Select
            Case Is > 19
                Select Case Req_kteta
                    Case "Coef_max"
                        ' For example, Theta = 30 gives 0.02088 - 0.0825 + 0.231 ≈ 0.1694.
                        kteta = (0.0000232 * Theta ^ 2 - 0.00275 * Theta + 0.231)
                        coef_atrito_Escadas = kteta
                    Case "Coef_max_A"
                        coefatrito_max = (0.0000232 * Theta ^ 2 - 0.00275 * Theta + 0.231)
                        coefatrito_curvatura = 0.452
                        kteta = coefatrito_max - coefatrito_curvatura * (0.5 - ycritico) ^ 2
                        coef_atrito_Escadas = kteta
                    Case Else
                End Select
            Case Else
        End Select

    End Function

    Function Prof_representativa_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2, ByRef Var_Escadas3) As Single
        Dim Q As Single = CSng(Var_Escadas1)
        Dim b As Single = CSng(Var_Escadas2)
        Dim dc As Double = CDbl(Var_Escadas3)
        Dim a As Single
        ' Math.Sin takes dc as an angle in radians.
        a = Q * (b / (8 * Math.Sin(dc))) ^ (1 / 3)

        Return a
    End Function

    Function Conc_media_ar_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2) As Single
        Dim Theta As Double = CDbl(Var_Escadas1)
        Dim Maximo_Coefic As Single
        Dim temp_c As Single
        Dim zs_H = CSng(Var_Escadas2)

        ' Only 5.7 <= Theta <= 55 gives a value; any other Theta returns 0. With zs_H = 0 the
        ' exponential is 1, so the result is the maximum minus 0.3.
        If (Theta >= 5.7 And Theta < 19) Then
            Maximo_Coefic = 0.3
            temp_c = Maximo_Coefic - 0.3 * Math.Exp(-5 * zs_H ^ 2 - 4 * zs_H)
            Conc_media_ar_Escadas = temp_c

        ElseIf (Theta >= 19 And Theta <= 55) Then
            ' For example, Theta = 30 gives a maximum of -0.18 + 0.642 - 0.0357 ≈ 0.426.
            Maximo_Coefic = -0.0002 * Theta ^ 2 + 0.0214 * Theta - 0.0357
            temp_c = Maximo_Coefic - 0.3 * Math.Exp(-5 * zs_H ^ 2 - 4 * zs_H)
            Conc_media_ar_Escadas = temp_c
        Else
        End If
    End Function

    Function Prof_escoamento_Escadas(ByVal Var_Escadas1, ByVal Var_Escadas2) As Single
        Dim a As Single = CSng(Var_Escadas1)
        Dim c As Single = CSng(Var_Escadas2)
        Dim yw As Single

        ' For example, a = 0.1 and c = 0.3 give 0.1 / 0.7 ≈ 0.143; c = 1 divides by zero.
        yw = a / (1 - c)

        Return yw

    End Function

    Function Altura_muro_Escadas(ByRef Var_Escadas1) As Single
        Dim yw = CSng(Var_Escadas1)
        Dim yWL As Single

        ' The wall height is the flow depth plus 40 percent.
        yWL = 1.4 * yw

        Return yWL
    End Function

    Function Energ_residual_Escadas(ByVal Var_Escadas1 As Object, ByVal Var_Escadas2 As Object, ByVal Var_Escadas3 As Object, ByVal Var_Escadas4 As Object, ByVal Var_Escadas5 As Object, ByVal Var_Escadas6 As Object, ByVal Var_Escadas7 As String, ByVal Var_Escadas8 As String) As Single
        Dim H = CSng(Var_Escadas1)
        Dim Hvs, H1, H2, Nw As Single
        Dim Zwl As Double
        Dim L = CSng(Var_Escadas2)
        Dim Theta = CDbl(Var_Escadas3)
        Dim alfa = CDbl(Var_Escadas4)
        Dim Zw = CSng(Var_Escadas5)
        Dim zout_zwl = CSng(Var_Escadas6)
        Dim Caixa = CStr(Var_Escadas7)
        Dim Req_Nw = CStr(Var_Escadas8)

        ' Var_Escadas8 picks uniform or non-uniform flow and Var_Escadas7 picks the box type; any
        ' other string returns 0.
        Select Case Req_Nw
            Case "Aproxi_uniforme"
                Select Case Caixa
                    Case "Tipo A"
                        ' "Tipo A" scales the H / L term by cos(alfa), with alfa in radians, and
                        ' "Tipo B" leaves that term unscaled.
                        Hvs = L * (H / L * Math.Cos(alfa) + 0.5 * (L / H) ^ 2)
                        Nw = Hvs
                    Case "Tipo B"
                        Hvs = L * (H / L + 0.5 * (L / H) ^ 2)
                        Nw = Hvs
                    Case Else
                End Select
            Case "Nao_uniforme"
                Select Case Caixa
                    Case "Tipo A"
                        H1 = (H / L * Math.Cos(alfa) + 0.5 * (L / H) ^ 2)
                        H2 = L * Zw
                        ' The exponent falls with Theta; Theta = 25 gives 3. When zout_zwl equals
                        ' H2 the result is L * H1, and when zout_zwl is 0 it is 1.5 * L.
                        Zwl = -Theta / 25 + 4
                        Hvs = L * (1.5 + (H1 - 1.5) * (1 - (1 - zout_zwl / H2) ^ Zwl))
                        Nw = Hvs
                    Case "Tipo B"
                        H1 = (H / L + 0.5 * (L / H) ^ 2)
                        H2 = L * Zw
                        Zwl = -Theta / 25 + 4
                        Hvs = L * (1.5 + (H1 - 1.5) * (1 - (1 - zout_zwl / H2) ^ Zwl))
                        Nw = Hvs
                    Case Else
                End Select
            Case Else
        End Select
        Return Nw

    End Function

    ''' <summary>
    ''' Solves C1 x³ + C2 x² + C3 x + C4 = 0. The roots go as text into out(1) to out(3), and
    ''' rootResp gets the real root nearest to root. If C1 or C4 is zero, it only shows a message,
    ''' and out and rootResp stay unchanged.
    ''' </summary>
    Sub resolve_equacao(ByVal C1 As Double, ByVal C2 As Double, ByVal C3 As Double, ByVal C4 As Double, ByRef out As String(), ByVal root As Double, ByRef rootResp As Double)
        'Considerando o número PI  como 3,14159265359

        Dim a, b, c, D As Object
        Dim p, q As Object
        Dim DiscrimantGeral As Object
        Dim temp, Raiz1_x, Raiz2_x As Object
        Dim Raiz3_x As Double
        Dim temp1, temp2, Raiz1RE, Raiz2RE, Raiz2IM, Raiz3RE As Object
        Dim Raiz3IM As Double
        Dim Raiz1, Raiz2 As Object
        Dim Raiz3 As String
        Dim RaizesComplexas As Double
        Dim vetRaizes(3) As Double

        a = C1
        b = C2
        c = C3
        D = C4

        If a = 0 Then
            MsgBox("Se a=0, a equação não é do terceiro grau.")
            Exit Sub
        End If

        If D = 0 Then
            MsgBox("Se d=0, a equação do terceiro grau tem uma raiz nula e a equação pode ser fatorada na forma x.(ax^2+bx+c)=0.")
            Exit Sub
        End If

        '### Encontra o discriminante da equação
        Dim PI = 3.14159265359

        a = C1
        b = C2
        c = C3
        D = C4

        'a*x³+b*x²+c*x+d=0
        b = b / a
        c = c / a
        D = D / a
        p = c - b * b / 3
        q = D - b * c / 3 + 2 * b * b * b / 27
        DiscrimantGeral = q * q / 4 + p * p * p / 27

        ' A negative discriminant means three distinct real roots, found by the cosine method; for
        ' x³ - 6x² + 11x - 6, p = -1, q = 0, and the roots come out as 1, 2 and 3.
        If DiscrimantGeral < 0 Then
            temp = Math.Sqrt(-DiscrimantGeral)
            Raiz1RE = Math.Sqrt(q * q / 4 + temp * temp)

            temp = Acos(-q / 2 / Raiz1RE)
            Raiz1_x = 2 * Pow(Raiz1RE, 1 / 3) * Math.Cos(temp / 3) - b / 3
            Raiz2_x = 2 * Pow(Raiz1RE, 1 / 3) * Math.Cos((temp + 2 * PI) / 3) - b / 3
            Raiz3_x = 2 * Pow(Raiz1RE, 1 / 3) * Math.Cos((temp + 4 * PI) / 3) - b / 3

            ' Each root is snapped to a multiple of 1/70000000 and then rounded to 5 decimals.
            Raiz1 = Math.Round(Math.Round(Raiz1_x * 70000000) / 70000000, 5)
            Raiz2 = Math.Round(Math.Round(Raiz2_x * 70000000) / 70000000, 5)
            Raiz3 = Math.Round(Math.Round(Raiz3_x * 70000000) / 70000000, 5)

            vetRaizes(1) = Raiz1
            vetRaizes(2) = Raiz2
            vetRaizes(3) = Raiz3

            rootResp = FindCloserRoot(vetRaizes, root)

        Else
            ' Cube roots are taken on the absolute value and the sign is put back, because a
            ' fractional power of a negative number is not a real value.
            temp1 = -q / 2 + Math.Sqrt(DiscrimantGeral)
            If temp1 < 0 Then
                Raiz2IM = -Pow(-temp1, 1 / 3)
            Else
                Raiz2IM = Pow(temp1, 1 / 3)
            End If
            temp2 = -q / 2 - Math.Sqrt(DiscrimantGeral)
            If temp2 < 0 Then
                Raiz2RE = -Pow(-temp2, 1 / 3)
            Else
                Raiz2RE = Pow(temp2, 1 / 3)
            End If

            Raiz1_x = Raiz2IM + Raiz2RE - b / 3
            Raiz1_x = Math.Round(Raiz1_x * 100000000) / 100000000

            ' Dividing out the real root x1 leaves x² + (b + x1) x - D / x1; p is reused for that
            ' quadratic's discriminant.
            p = (b + Raiz1_x) * (b + Raiz1_x) + 4 * D / Raiz1_x

            RaizesComplexas = -(b + Raiz1_x) / 2
            RaizesComplexas = Math.Round(RaizesComplexas * 100000000) / 100000000

            temp = Math.Abs(p)

            temp = Math.Sqrt(temp) / 2
            temp = Math.Round(temp * 100000000) / 100000000

            If p < 0 Then
                Raiz1 = Math.Round(Raiz1_x, 5)

                Raiz2 = Math.Round(RaizesComplexas, 5) & " + " & Math.Round(temp, 5) & "*i "
                Raiz3 = Math.Round(RaizesComplexas, 5) & " - " & Math.Round(temp, 5) & "*i "

                vetRaizes(1) = Raiz1
                ' -1 marks the complex pair, so FindCloserRoot does not use those entries.
                vetRaizes(2) = -1
                vetRaizes(3) = -1

                rootResp = FindCloserRoot(vetRaizes, root)
            Else
                Raiz3RE = RaizesComplexas + temp
                Raiz3IM = RaizesComplexas - temp

                Raiz1 = Math.Round(Raiz1_x, 5)
                Raiz2 = Math.Round(Raiz3RE, 5)
                Raiz3 = Math.Round(Raiz3IM, 5)

                vetRaizes(1) = Raiz1
                vetRaizes(2) = Raiz2
                vetRaizes(3) = Raiz3

                rootResp = FindCloserRoot(vetRaizes, root)
            End If
        End If

        ' out is indexed from 1 to 3, so the caller's array needs at least four elements; complex
        ' roots go in as "re + im*i" text.
        out(1) = Raiz1
        out(2) = Raiz2
        out(3) = Raiz3


    End Sub

    Function Pow(ByRef A, ByRef B)

        ' A late-bound ^ on Object arguments, which returns a Double.
        Pow = A ^ B

    End Function

    Function Acos(ByRef X)

        Dim T As Double
        T = 3.14159265359

        ' ±1 are handled first, because the formula below would divide by sqrt(0) for them.
        If X = -1 Then
            Acos = T
            Exit Function
        End If
        If X = 1 Then
            Acos = 0
            Exit Function
        End If

        On Error GoTo 10

        ' Uses acos x = π/2 - atan(x / sqrt(1 - x²)); if an error is raised, the handler shows a
        ' message and returns 0.
        Acos = T / 2 - Math.Atan(X / Math.Sqrt(1 - X * X))

        Exit Function

10:
        MsgBox("Erro em Acos")
        Acos = 0

    End Function

    Function FindCloserRoot(ByRef vet() As Double, ByRef root As Double)
        Dim i As Short
        Dim temp As Double
        Dim idx As Short

        ' Negative entries count as absent, so a negative real root is never chosen; if all three
        ' are negative, the result is -1.
        If vet(1) < 0 And vet(2) < 0 And vet(3) < 0 Then
            FindCloserRoot = -1
            Exit Function
        End If

        Dim vetAbs(3) As Double

        If vet(1) < 0 Then
            vetAbs(1) = 1.0E+20
        Else
            vetAbs(1) = Math.Abs(vet(1) - root)
        End If
        If vet(2) < 0 Then
            vetAbs(2) = 1.0E+20
        Else
            vetAbs(2) = Math.Abs(vet(2) - root)
        End If
        If vet(3) < 0 Then
            vetAbs(3) = 1.0E+20
        Else
            vetAbs(3) = Math.Abs(vet(3) - root)
        End If

        temp = 1000000000000000.0#
        idx = -1

        For i = 1 To 3
            ' Because the test is <=, a tie goes to the later index, and the 1e20 fillers lose to
            ' any distance up to 1e15.
            If (vetAbs(i) <= temp) Then
                temp = vetAbs(i)
                idx = i
            End If
        Next i

        If idx = -1 Then
            FindCloserRoot = -1
            Exit Function
        End If

        ' The result is returned through an Object, although the caller stores it in a Double.
        FindCloserRoot = vet(idx)
    End Function

End Module
