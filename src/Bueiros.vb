''' <summary>
''' Culvert formulas in which a shape code from 1 to 6 picks the formula: codes 1–3 use a single
''' dimension and codes 4–6 use a width and a height, which matches how Tipo_de_bueiro formats its
''' labels. Generic Var_bueirosN parameters are reassigned to named locals, and the same position
''' can mean different quantities depending on the branch. The flow regime and mode arrive as exact
''' Portuguese strings. When a combination has no matching branch, the numeric functions return the
''' Single default of 0. The separator routine is the same as the one in Bacias.
''' </summary>
Module Bueiros

    ''' <summary>
    ''' Same culture-separator detection and first-occurrence swap as Configuração_PV_Bacias.
    ''' </summary>
    Public Function Configuração_PV_bueiros(ByVal Variável)
        Dim a = 2.5
        Dim operador As Object = Left(a, 2)
        Dim VíruglaOuPonto As String = Right(operador, 1)
        If "," = VíruglaOuPonto Then
            Dim Posição As Byte, Vírgula As String
            Posição = InStr(Variável, ".")
            If Posição > 0 Then
                Vírgula = Variável
                Mid(Vírgula, Posição, 1) = ","
                Variável = Vírgula
            End If
            Return Variável
        Else
            Dim Posição As Byte, Ponto As String
            Posição = InStr(Variável, ",")
            If Posição > 0 Then
                Ponto = Variável
                Mid(Ponto, Posição, 1) = "."
                Variável = Ponto
            End If
            Return Variável
        End If
    End Function

    Public Function Declividade_critica_bueiros(ByVal Var_bueiros1 As Single, ByVal Var_bueiros2 As Single, ByVal Var_bueiros3 As Single, ByVal Var_bueiros4 As Single) As Single
        Dim Q, n, Dc, d, L As Single
        ' Var_bueiros3 is the shape code, and Var_bueiros2 is read as n for codes 1–3 but as d for
        ' codes 4–6; any other code returns 0.
        Select Case Var_bueiros3
            Case 1, 2, 3
                Q = Var_bueiros1
                n = Var_bueiros2
                Dc = 32.82 * (Q ^ 2 / n ^ (1 / 3))
                Declividade_critica_bueiros = Dc
            Case 4, 5, 6
                Q = Var_bueiros1
                d = Var_bueiros2
                L = Var_bueiros4
                ' Q ^ 2 / d ^ (1 / 3) is evaluated first and then multiplied by the bracket; for
                ' example, Q = 1, d = 1 and L = 2 give 2.6 × 5^(4/3) ≈ 22.2.
                Dc = 2.6 * Q ^ 2 / d ^ (1 / 3) * (3 + 4 * d / L) ^ (4 / 3)
                Declividade_critica_bueiros = Dc
        End Select
    End Function

    Public Function Vazao_admissivel_bueiros(ByVal Var_bueiros1 As Single, ByVal Var_bueiros2 As Single, ByVal Var_bueiros3 As Single, ByVal Var_bueiros4 As Single, ByVal Var_bueiros5 As String, ByVal Var_bueiros6 As Single) As Single
        Dim Qa, ya, d, L, n As Single
        ' Var_bueiros4 is the shape code and Var_bueiros5 the regime. The regime text must match
        ' "Subcrítico" or "Supercrítico" exactly, accent and case included, or the result stays 0.
        Select Case Var_bueiros4
            Case 1, 2, 3
                Select Case Var_bueiros5
                    Case "Subcrítico"
                        ya = Var_bueiros1
                        d = Var_bueiros2
                        n = Var_bueiros3
                        ' For example, ya = 1, d = 0.01 and n = 0.015 give 0.305 / 0.015 × 1 × 0.1
                        ' ≈ 2.03.
                        Qa = 0.305 / n * ya ^ (8 / 3) * d ^ 0.5
                        Vazao_admissivel_bueiros = Qa
                    Case "Supercrítico"
                        ya = Var_bueiros1
                        Qa = 1.533 * ya ^ 2.5
                        Vazao_admissivel_bueiros = Qa
                End Select
            Case 4, 5, 6
                Select Case Var_bueiros5
                    Case "Subcrítico"
                        ya = Var_bueiros1
                        d = Var_bueiros2
                        L = Var_bueiros3
                        n = Var_bueiros6
                        ' For codes 4–6 the Manning coefficient moves to Var_bueiros6 because
                        ' Var_bueiros3 is taken by L. In the supercritical branch Var_bueiros2 is
                        ' L, not d.
                        Qa = ((0.8 * L * ya) ^ 5 / (L + 1.6 * ya) ^ 2) ^ (1 / 3) * (d ^ 0.5 / n)
                        Vazao_admissivel_bueiros = Qa
                    Case "Supercrítico"
                        ya = Var_bueiros1
                        L = Var_bueiros2
                        Qa = 1.705 * L * ya ^ 1.5
                        Vazao_admissivel_bueiros = Qa
                End Select
        End Select
    End Function

    Public Function Velocidade_bueiro(ByVal Var_bueiros1 As Single, ByVal Var_bueiros2 As Single, ByVal Var_bueiros3 As Single, ByVal Var_bueiros4 As Single, ByVal Var_bueiros5 As String, ByVal Var_bueiros6 As String) As Single
        Dim Q, ya, B, d, L, n As Single
        Dim A As Object
        ' Var_bueiros5 chooses the mode ("Canal", "Orifício" or "Conduto Forçado"), and inside
        ' "Canal" the shape code and the regime string both apply. Parameter positions shift
        ' meaning from branch to branch, as in the subcritical box case, where the first argument
        ' is Q rather than ya.
        Select Case Var_bueiros5
            Case "Canal"
                Select Case Var_bueiros4
                    Case 1, 2, 3
                        Select Case Var_bueiros6
                            Case "Subcrítico"
                                ya = Var_bueiros1
                                d = Var_bueiros2
                                n = Var_bueiros3
                                Dim Vel As Single
                                Vel = 0.452 / n * ya ^ (2 / 3) * d ^ 0.5
                                Velocidade_bueiro = Vel
                            Case "Supercrítico"
                                ya = Var_bueiros1
                                Dim Vel As Single
                                Vel = 2.56 * ya ^ 0.5
                                Velocidade_bueiro = Vel
                        End Select
                    Case 4, 5, 6
                        Select Case Var_bueiros6
                            Case "Subcrítico"
                                Q = Var_bueiros1
                                B = Var_bueiros2
                                d = Var_bueiros3
                                Dim Vel As Single
                                Vel = Q / (0.8 * d * B)
                                Velocidade_bueiro = Vel
                            Case "Supercrítico"
                                d = Var_bueiros3
                                Dim Vel As Single
                                ' The supercritical box branch reads its depth from Var_bueiros3
                                ' and ignores the first two arguments.
                                Vel = 2.56 * d ^ 0.5
                                Velocidade_bueiro = Vel
                        End Select
                    Case Else : ' Outro modos não é definidos
                End Select
            Case "Orifício"
                Select Case Var_bueiros4
                    Case 1, 2, 3, 4, 5, 6
                        L = Var_bueiros1
                        Dim Vel As Single
                        ' Every shape code from 1 to 6 shares this orifice formula, and the first
                        ' argument is read as L.
                        Vel = 2.79 * L ^ 0.5
                        Velocidade_bueiro = Vel
                    Case Else : ' Outro modos não é definidos
                End Select
            Case "Conduto Forçado"
                Q = Var_bueiros1
                A = Var_bueiros2
                Dim Vel As Single
                ' The pressure-flow branch ignores the shape code and the regime, and divides flow
                ' by the area passed in Var_bueiros2.
                Vel = Q / A
                Velocidade_bueiro = Vel
            Case Else : ' Outro modos não é definidos
        End Select
    End Function

    Public Function Altura_de_carga(ByVal Var_bueiros1 As Single, ByVal Var_bueiros2 As Single, ByVal Var_bueiros3 As Single, ByVal Var_bueiros4 As Single) As Single
        Dim Q, d, D0, L As Single
        ' Var_bueiros3 is the shape code. The box branch takes its width L from Var_bueiros4, and
        ' the Object result is converted back to Single on return.
        Select Case Var_bueiros3
            Case 1, 2, 3
                Q = Var_bueiros1
                d = Var_bueiros2
                Dim Hl As Object
                ' Q = 2.192 and d = 1 give (1)² = 1; halving d to 0.5 raises the result 16-fold,
                ' to 16.
                Hl = (Q / (2.192 * d ^ 2)) ^ 2
                Altura_de_carga = Hl
            Case 4, 5, 6
                Q = Var_bueiros1
                D0 = Var_bueiros2
                L = Var_bueiros4
                Dim Hl As Object
                Hl = (Q / (2.751 * L * D0)) ^ 2
                Altura_de_carga = Hl
        End Select
    End Function

    Public Function Perda_de_carga(ByVal Var_bueiros1 As Single, ByVal Var_bueiros2 As Single, ByVal Var_bueiros3 As Single, ByVal Var_bueiros4 As Single, ByVal Var_bueiros5 As Single, ByVal Var_bueiros6 As Single) As Single
        Dim a, b, n, L, Q, d As Single
        a = Var_bueiros1
        b = Var_bueiros2
        n = Var_bueiros3
        L = Var_bueiros4
        Q = Var_bueiros5
        d = Var_bueiros6
        ' All six inputs are positional, with no shape code. With a = b = 0, n = 1, L = 1, Q = 1
        ' and d = 1 the value is 19.62 / 19.62 = 1.
        Perda_de_carga = (a + b + 19.62 * Q ^ 2 * d / n ^ (4 / 3)) * (L ^ 2 / 19.62)
    End Function

    Public Function Profundidade_montante(ByVal Var_bueiros1 As Single, ByVal Var_bueiros2 As Single, ByVal Var_bueiros3 As Single, ByVal Var_bueiros4 As Single) As Single
        Dim ho, hc, dh, hl As Single
        ho = Var_bueiros1
        hc = Var_bueiros2
        dh = Var_bueiros3
        hl = Var_bueiros4
        ' Only the first and fourth arguments affect the result; for example, ho = 1.2 and hl =
        ' 0.3 return 1.5.
        Profundidade_montante = ho + hl
    End Function

    Public Function Tipo_de_bueiro(ByVal Var_bueiros1 As Single, ByVal Var_bueiros2 As Single, ByVal Var_bueiros3 As Single, ByVal Var_bueiros4 As Single) As String
        Dim B, d, L As Single
        Dim tipo As String
        ' Var_bueiros2 is the shape code from 1 to 6, and Var_bueiros3 picks the suffix, "C" for 1
        ' and "M" for 2. Codes 1–3 append the character with code 216 and one size, while codes
        ' 4–6 append "B x d".
        Select Case Var_bueiros2
            Case 1
                Select Case Var_bueiros3
                    Case 1
                        B = Var_bueiros1
                        tipo = "BSTC"
                        tipo = tipo & " " & Chr(216)
                        tipo = tipo & " " & B
                        Return tipo
                    Case 2
                        B = Var_bueiros1
                        tipo = "BSTM"
                        tipo = tipo & " " & Chr(216)
                        tipo = tipo & " " & B
                        Return tipo
                End Select
            Case 2
                Select Case Var_bueiros3
                    Case 1
                        B = Var_bueiros1
                        tipo = "BDTC"
                        tipo = tipo & " " & Chr(216)
                        tipo = tipo & " " & B
                        Return tipo
                    Case 2
                        B = Var_bueiros1
                        tipo = "BDTM"
                        tipo = tipo & " " & Chr(216)
                        tipo = tipo & " " & B
                        Return tipo
                End Select
            Case 3
                Select Case Var_bueiros3
                    Case 1
                        B = Var_bueiros1
                        tipo = "BTTC"
                        ' Codes 3 put two spaces before the symbol, whereas codes 1 and 2 use one.
                        tipo = tipo & "  " & Chr(216)
                        tipo = tipo & " " & B
                        Return tipo
                    Case 2
                        B = Var_bueiros1
                        tipo = "BTTM"
                        tipo = tipo & "  " & Chr(216)
                        tipo = tipo & " " & B
                        Return tipo
                End Select
            Case 4
                Select Case Var_bueiros3
                    Case 1
                        B = Var_bueiros1
                        d = Var_bueiros4
                        tipo = "BSCC"
                        ' The Single values are concatenated using current-culture formatting, so
                        ' 1.5 may appear as "1,5".
                        tipo = tipo & " " & B & " x " & d
                        Return tipo
                    Case 2
                        B = Var_bueiros1
                        d = Var_bueiros4
                        tipo = "BSCM"
                        tipo = tipo & " " & B & " x " & d
                        Return tipo
                End Select
            Case 5
                Select Case Var_bueiros3
                    Case 1
                        B = Var_bueiros1
                        d = Var_bueiros4
                        tipo = "BDCC"
                        tipo = tipo & " " & B & " x " & d
                        Return tipo
                    Case 2
                        B = Var_bueiros1
                        d = Var_bueiros4
                        tipo = "BDCM"
                        tipo = tipo & " " & B & " x " & d
                        Return tipo
                End Select
            Case 6
                Select Case Var_bueiros3
                    Case 1
                        B = Var_bueiros1
                        d = Var_bueiros4
                        tipo = "BTCC"
                        tipo = tipo & " " & B & " x " & d
                        Return tipo
                    Case 2
                        B = Var_bueiros1
                        d = Var_bueiros4
                        tipo = "BTCM"
                        tipo = tipo & " " & B & " x " & d
                        Return tipo
                End Select
        End Select
        ' Any unmatched shape or suffix code reaches this line, and the function returns the
        ' string "0" rather than an empty string.
        Return 0
    End Function

End Module
