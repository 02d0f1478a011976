''' <summary>
''' Stateless numeric helpers for a hydraulic calculation, plus a routine that rewrites a number
''' string so its decimal mark matches the current culture. Each formula converts its untyped
''' arguments to Single, so callers must pass values convertible to numbers. Results combine only
''' through the caller; for example, the Froude_Bacias result is passed as the first argument of
''' Prof_conjugada_bacias.
''' </summary>
Module Bacias

    Public Function Configuração_PV_Bacias(ByVal Variável)
        ' Formatting 2.5 as text under the current culture and taking its second character reveals
        ' the separator: "2,5" yields a comma and "2.5" a point.
        Dim a = 2.5
        Dim operador As Object = Left(a, 2)
        Dim VíruglaOuPonto As String = Right(operador, 1)
        If "," = VíruglaOuPonto Then
            Dim Posição As Byte, Vírgula As String
            ' Only the first opposite separator is swapped, so "3.14" becomes "3,14" under a comma
            ' culture; strings without one come back unchanged.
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

    Public Function Froude_Bacias(ByVal Var_Bacias1, ByVal Var_Bacias2) As Single
        Dim v1 As Single = Var_Bacias1
        Dim h As Single = Var_Bacias2
        ' For example, v1 = 5 and h = 0.5 give 5 / sqrt(4.905) ≈ 2.258.
        Froude_Bacias = v1 / (9.81 * h) ^ 0.5
    End Function

    Public Function Prof_conjugada_bacias(ByVal Var_Bacias1, ByVal Var_Bacias2) As Single
        Dim Fr As Single = Var_Bacias1
        Dim hd As Single = Var_Bacias2
        ' With Fr ≈ 2.258 and hd = 0.5: sqrt(1 + 8 × 5.098) ≈ 6.464, and 0.25 × 5.464 ≈ 1.366.
        Prof_conjugada_bacias = hd / 2 * ((1 + 8 * Fr ^ 2) ^ 0.5 - 1)
    End Function

    Public Function Relacao_h3(ByVal Var_Bacias1, ByVal Var_Bacias2) As Single
        Dim hd As Single = Var_Bacias1
        Dim Lt2L1 As Single = Var_Bacias2
        Relacao_h3 = hd * (Lt2L1 * 0.1652 + 0.6768)
    End Function

    Public Function Relacao_h4(ByVal Var_Bacias1, ByVal Var_Bacias2) As Single
        Dim hd As Single = Var_Bacias1
        Dim Lt2L1 As Single = Var_Bacias2
        Relacao_h4 = hd * (Lt2L1 * 0.054 + 1.0167)
    End Function

    Public Function Compri_bacia(ByVal Var_Bacias1, ByVal Var_Bacias2) As Double
        Dim hd As Single = Var_Bacias1
        Dim Lt2L1 As Single = Var_Bacias2
        ' Math.Log is the natural logarithm, so Lt2L1 = 1 gives hd × 2.8865, and values at or
        ' below zero give non-finite results.
        Compri_bacia = hd * (Math.Log(Lt2L1) * 2.0543 + 2.8865)
    End Function

    Public Function Delta_H(ByVal Var_Bacias1, ByVal Var_Bacias2) As Single
        Dim hc As Single = Var_Bacias1
        Dim h1 As Single = Var_Bacias2
        ' hc = 0.5 and h1 = 1.5 give 1³ / (4 × 0.5 × 1.5) ≈ 0.333.
        Delta_H = (h1 - hc) ^ 3 / (4 * hc * h1)
    End Function

End Module
