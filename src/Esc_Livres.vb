''' <summary>
''' Provides the calculations for open-channel flow and a positive root finder for a polynomial
''' whose coefficients are stored from degree 0 to Num. Channel shapes are picked by the strings
''' "Retangular", "Trapezoidal", "Triangular" and "Circular", and any other string returns 0. Área,
''' Perímetro_Molhado and Largura_Superficial feed Profundidade_Hidráulica, Raio_Hidráulico,
''' Velocidade, Froude, Manning and Energia_Específica. For the root, Bn_Calculo, An_Calculo and
''' Grau_Calculo give the values for LimSuperior, and LimInferior takes its reciprocal.
''' Calculo_Profundidade then scans between the two limits for sign changes and hands those brackets
''' to Newton_Raphson.
''' </summary>
Module Esc_Livres

    Public Form As String

    '-----------------------------------------------------------------------------------------'
    '<SUMMARY>                                                                               '
    ' Função: Obtém a Variável com o separador decimal "," ou "."                           '
    '</SUMMARY>                                                                              '
    '-----------------------------------------------------------------------------------------'
    Public Function Configuração_PV(ByVal Variável) ' Em Caixa de Texto usar KeyPress['vb']
        ' Formats 2.5 with the current culture, so the second character of its text is the decimal
        ' separator in use ("2,5" gives ",").
        Dim Pos As Byte
        Dim Var_Numero = 2.5
        Dim Var_PV As String = Left(Var_Numero, 2)
        Dim Pv_ As String = Right(Var_PV, 1)
        ' Only the first opposite separator is swapped, so "1.000.5" on a comma culture becomes
        ' "1,000.5"; a string with no separator comes back unchanged.
        If "," = Pv_ Then
            Pos = InStr(Variável, ".")
            If Pos > 0 Then Mid$(Variável, Pos, 1) = ","
            Configuração_PV = Variável
        Else
            Pos = InStr(Variável, ",")
            If Pos > 0 Then Mid$(Variável, Pos, 1) = "."
            Configuração_PV = Variável
        End If
    End Function

    ''' <summary>
    ''' Valor is ByRef, so the caller's variable is negated as well when the leading coefficient is
    ''' negative; an all-zero polynomial gives An 0 and leaves Valor as it is.
    ''' </summary>
    Public Function Verificação_An(ByRef Coeficiente() As Single, ByRef Valor As Single, ByRef Num As Short) As Single
        Dim An As Single
        An = An_Calculo(Coeficiente, Num)
        If An < 0 Then
            Valor = -Valor
        End If
        Verificação_An = Valor
    End Function

    ''' <summary>
    ''' Returns the largest magnitude among the negative coefficients, e.g. {-4, 2, -7, 1} gives 7;
    ''' with no negative coefficient the result is SVariável(1), which is 0.
    ''' </summary>
    Public Function Bn_Calculo(ByRef Max() As Single, ByRef Num As Short) As Single
        Dim K As Short, I As Object
        Dim SVariável(11) As Single
        'Obtem vetor com o valores de Bns
        K = 1
        For I = 0 To Num
            If Max(I) < 0 Then
                SVariável(K) = Max(I)
                K = K + 1
            End If
        Next I
        For I = 1 To K - 1
            SVariável(I) = Math.Abs(SVariável(I))
        Next I
        Bn_Calculo = SVariável(1)
        For I = 2 To K - 1
            If SVariável(I) > Bn_Calculo Then Bn_Calculo = SVariável(I)
        Next I
    End Function

    ''' <summary>
    ''' Scans from the top index down, so the result is the highest-degree nonzero coefficient, or 0
    ''' when every coefficient is zero.
    ''' </summary>
    Public Function An_Calculo(ByRef Coeficiente() As Single, ByRef Num As Short) As Single
        Dim I As Object
        For I = Num To 0 Step -1
            If Coeficiente(I) <> 0 Then
                An_Calculo = Coeficiente(I)
                Exit For
            End If
        Next I
    End Function

    ''' <summary>
    ''' Gives the index of the highest nonzero coefficient minus the index of the highest negative
    ''' one; {-4, 2, -7, 1} with Num 3 gives 3 - 2 = 1.
    ''' </summary>
    Public Function Grau_Calculo(ByRef Coeficiente() As Single, ByRef Num As Short) As Short
        Dim I As Object, AuxI As Object, AuxS As Object
        AuxI = Nothing
        AuxS = Nothing
        For I = Num To 0 Step -1
            If Coeficiente(I) <> 0 Then
                AuxI = I
                Exit For
            End If
        Next
        For I = Num To 0 Step -1
            If Coeficiente(I) < 0 Then
                AuxS = I
                Exit For
            End If
        Next
        Grau_Calculo = AuxI - AuxS
    End Function

    ''' <summary>
    ''' With Bn 7, An 1 and Grau 1 this gives 1 + 7 = 8.
    ''' </summary>
    Public Function LimSuperior(ByRef Bn As Single, ByRef An As Single, ByRef Grau As Short) As Single
        LimSuperior = 1 + ((Bn / An) ^ (1 / Grau))
    End Function

    ''' <summary>
    ''' LimS1 of 8 gives 0.125.
    ''' </summary>
    Public Function LimInferior(ByRef LimS1 As Single) As Single
        LimInferior = 1 / LimS1
    End Function

    Public Function Calculo_Profundidade(ByRef CoefS() As Single, ByRef LimS As Single, ByRef LimI As Single, ByRef Num As Short) As Single
        Dim I As Short, A, B As Single, Y As Short, Var1, Var2 As Double
        Dim J As Short, Interv As Single
        Dim Intervalo(22) As Single, X As Single, Temp As Single
        Dim K As Short = 1
        ' A span of at most 100 is cut into 100 steps, and a wider span into 1000; LimS 8 and LimI
        ' 0.125 give steps of 0.07875.
        Temp = LimS - LimI
        If Temp <= 100 Then
            Interv = (LimS - LimI) / 100
            I = 100
        ElseIf Temp > 100 Then
            Interv = (LimS - LimI) / 1000
            I = 1000
        End If
        ' Steps run downward from LimS, so the first bracket stored lies nearest the upper limit;
        ' the loop stops once a lower end would be negative.
        For J = 0 To I
            A = LimS - J * Interv
            B = LimS - ((J + 1) * Interv)
            If B < 0 Then Exit For
            Var1 = 0
            For Y = 0 To Num
                Var1 = Var1 + CoefS(Y) * (B ^ Y)
            Next Y
            Var2 = 0
            For Y = 0 To Num
                Var2 = Var2 + CoefS(Y) * (A ^ Y)
            Next Y
            ' Var/|Var| is the sign; when either value is exactly 0 this becomes NaN and the test
            ' fails, so a root lying on a grid point is not bracketed.
            If (Var1 / Math.Abs(Var1)) * (Var2 / Math.Abs(Var2)) < 0 Then
                ' Pairs are stored from index 1 as (lower, upper), and the array holds at most 11
                ' pairs.
                Intervalo(K) = B
                Intervalo(K + 1) = A
                K = K + 2
            End If
        Next
        ' K ends at 2*pairs+1, so K-2 is the even start of the last pair; with no pair it is -1,
        ' the Newton loop does not run and 0 is returned.
        K = K - 2
        X = Newton_Raphson(CoefS, Intervalo, K, Num)
        Calculo_Profundidade = X
    End Function

    Public Function Bisseção(ByRef CoefS() As Single, ByRef Intervalo() As Single, ByRef J As Short, ByRef Num As Short) As Single
        Dim A, B As Single
        Dim Y As Double, I As Object, Var1 As Double, Var2 As Double
        Dim K, Cont, F_Max As Short
        Dim Ep, X As Single
        Dim Fx(11) As Single
        Cont = 0
        F_Max = 5000
        Ep = 0.001

        ' Each bracket starts from (Intervalo(K+1), Intervalo(K+2)); Fx(K) = X+1 differs from X,
        ' so the loop is entered at least once and ends when Fx(K) is set to X.
        For K = 0 To J Step 2
            A = Intervalo(K + 1)
            B = Intervalo(K + 2)
            X = (A + B) / 2
            Fx(K) = X + 1
            Do While Fx(K) <> X
                X = (A + B) / 2
                Y = 0
                For I = 0 To Num Step 1
                    Y = Y + (CoefS(I) * (X ^ I)) ' Resolvendo a equação
                Next I
                Var1 = Y ' Armazenando o valor de F(x)
                Y = 0
                For I = 0 To Num Step 1
                    Y = Y + (CoefS(I) * (A ^ I))
                Next I
                Var2 = Y ' Armazenando o valor de F(a)
                ' Opposite signs of f(X) and f(A) put the root in [A, X]; a half-width within Ep =
                ' 0.001 accepts X.
                If Var1 / Math.Abs(Var1) * (Var2 / Math.Abs(Var2)) < 0 Then
                    If X - A <= Ep Then
                        Fx(K) = X
                    Else
                        B = X
                    End If
                Else
                    If B - X <= Ep Then
                        Fx(K) = X
                    Else
                        A = X
                    End If
                End If
                ' Cont is never reset between brackets, so after 5000 iterations in total the
                ' current bracket and every later one give 0.
                Cont = Cont + 1
                If Cont > F_Max Then
                    X = 0
                    Fx(K) = X
                End If
            Loop
        Next K
        ' Only the first bracket's result is returned, which is the one found first in the scan.
        Bisseção = Fx(0)
    End Function

    Public Function Newton_Raphson(ByRef CoefS() As Single, ByRef Intervalo() As Single, ByRef J As Short, ByRef Num As Short) As Single
        Dim Y As Double, I As Object, K, Cont, F_Max As Short, Ep As Single, Dx() As Single, Fx(11) As Single
        Dim H As Double
        ReDim Dx(11)
        Cont = 0
        F_Max = 5000
        Ep = 0.000001
        For K = 0 To J Step 2
            Y = 0
            For I = 0 To Num Step 1
                Y = Y + (CoefS(I) * (Intervalo(K + 1) ^ I))
            Next I
            ' Starts at the lower end when f is positive there, otherwise at the upper end.
            If Y > 0 Then
                Dx(K) = Intervalo(K + 1)
            Else
                Dx(K) = Intervalo(K + 2)
            End If
            ' This sentinel makes the loop run until a Newton step smaller than 1e-6 copies Dx(K)
            ' into Fx(K).
            Fx(K) = Dx(K) + 1
            Do While Fx(K) <> Dx(K)
                Y = 0
                For I = 0 To Num Step 1
                    Y = Y + (CoefS(I) * (Dx(K) ^ I))
                Next I
                H = 0
                For I = 0 To Num Step 1
                    ' This sum is the derivative, Σ I·c_I·x^(I-1).
                    H = H + (I * CoefS(I) * (Dx(K) ^ (I - 1)))
                Next I
                Dx(K) = Dx(K) - (Y / H)
                If Math.Abs(Y / H) < Ep Then
                    Fx(K) = Dx(K)
                End If
                ' The shared counter ends the current bracket and every later one after 5000 steps
                ' in total, returning the last iterate.
                Cont = Cont + 1
                If Cont > F_Max Then
                    Fx(K) = Dx(K)
                End If
            Loop
        Next K
        ' Fx(0) comes from the first stored bracket, which is the highest sign change in the scan.
        Newton_Raphson = Fx(0)
    End Function

    Public Function Minimo(ByRef Min() As Single, ByRef Num As Short) As Single
        Dim I As Object
        ' Seeding with Min(0) keeps the result within the array's own values.
        Minimo = Min(0)
        For I = 0 To Num Step 1
            If Min(I) < Minimo Then Minimo = Min(I)
        Next I
    End Function

    Public Function Área(ByVal Variável1 As Object, ByVal variável2 As Object, ByRef Variável3 As Single, ByRef Variável4 As String) As Single
        Dim Scircular As Double
        Dim Retangular, Trapezoidal, Triangular, Circular As Single
        Select Case Variável4
            Case "Retangular"
                ' For "Retangular" the result is Variável1·variável2, and for "Trapezoidal" it is
                ' (Variável1 + Variável3·variável2)·variável2.
                Retangular = Variável1 * variável2
                Área = Retangular
            Case "Trapezoidal"
                Trapezoidal = (Variável1 + Variável3 * variável2) * variável2
                Área = Trapezoidal
            Case "Triangular"
                ' Here Variável1 is the squared term and variável2 the factor, the reverse of the
                ' trapezoid's order; Perímetro_Molhado and Largura_Superficial keep the same
                ' order.
                Triangular = variável2 * Variável1 ^ 2
                Área = Triangular
            Case "Circular"
                ' The angle comes in degrees and becomes radians; 180° with variável2 = 2 gives
                ' 4·π/8 ≈ 1.571.
                Scircular = ((Variável1 * 3.141592654) / 180)
                Circular = (variável2 ^ 2 * (Scircular - Math.Sin(Scircular))) / 8
                Área = Circular
            Case Else
        End Select
    End Function

    Public Function Perímetro_Molhado(ByVal Variável1 As Object, ByVal variável2 As Object, ByRef Variável3 As Single, ByRef Variável4 As String) As Single
        Dim Scircular As Double
        Dim Retangular, Trapezoidal, Triangular, Circular As Single
        Select Case Variável4
            Case "Retangular"
                Retangular = Variável1 + (2 * variável2)
                Perímetro_Molhado = Retangular
            Case "Trapezoidal"
                ' Computes Variável1 + 2·variável2·√(1 + Variável3²), so a base of 2, variável2 of
                ' 1 and Variável3 of 1 gives 2 + 2·1.414 ≈ 4.83.
                Trapezoidal = Variável1 + (2 * variável2 * (1 + Variável3 ^ 2) ^ 0.5)
                Perímetro_Molhado = Trapezoidal
            Case "Triangular"
                Triangular = 2 * Variável1 * (1 + variável2 ^ 2) ^ 0.5
                Perímetro_Molhado = Triangular
            Case "Circular"
                Scircular = (Variável1 * 3.141592654) / 180
                ' 180° with variável2 = 2 gives π·2/2 ≈ 3.142.
                Circular = (Scircular * variável2) / 2
                Perímetro_Molhado = Circular
            Case Else
        End Select
    End Function

    Public Function Largura_Superficial(ByVal Variável1 As Object, ByVal variável2 As Object, ByRef Variável3 As Single, ByRef Variável4 As String) As Single
        Dim Scircular As Double
        Dim Trapezoidal, Triangular, Circular As Single
        ' For "Retangular" the width is the channel base, Variável1.
        Select Case Variável4
            Case "Retangular"
                Largura_Superficial = Variável1
            Case "Trapezoidal"
                Trapezoidal = Variável1 + (2 * Variável3 * variável2)
                Largura_Superficial = Trapezoidal
            Case "Triangular"
                Triangular = 2 * variável2 * Variável1
                Largura_Superficial = Triangular
            Case "Circular"
                Scircular = (Variável1 * 3.141592654) / 180
                ' 180° gives variável2·sin(90°), so the result equals variável2.
                Circular = variável2 * Math.Sin(Scircular / 2)
                Largura_Superficial = Circular
        End Select
    End Function

    Public Function Profundidade_Hidráulica(ByRef Área As Single, ByRef Largura_Superficial As Single) As Single
        ' Single division, so a width of 0 (for example from an unknown shape) yields Infinity or
        ' NaN rather than an error.
        Profundidade_Hidráulica = Área / Largura_Superficial
    End Function

    Public Function Raio_Hidráulico(ByVal Área As Object, ByRef Perímetro As Single) As Single
        Raio_Hidráulico = Área / Perímetro
    End Function

    Public Function Manning(ByRef Variável1 As Single, ByRef variável2 As Single, ByRef Variável3 As Single, ByRef Variável4 As Single, ByRef Variável5 As String) As Single
        Dim Man, Area, HidR, Declividade As Single
        Select Case Variável5
            Case "Vazão"
                ' Computes (1/Variável1)·variável2·Variável3^(2/3)·√Variável4; the values 0.013,
                ' 2, 0.5 and 0.001 give about 3.07.
                Man = (1 / Variável1) * variável2 * (Variável3 ^ (2 / 3)) * (Variável4 ^ (0.5))
                Manning = Man
            Case "Coef_Manning"
                Area = (1 / Variável1) * variável2 * (Variável3 ^ (2 / 3)) * (Variável4 ^ (0.5))
                Manning = Area
            Case "Declividade"
                ' Computes (Variável1·variável2 / (Variável3·Variável4^(2/3)))², which is the same
                ' relation solved for the last factor.
                HidR = ((Variável1 * variável2) / (Variável3 * Variável4 ^ (2 / 3))) ^ 2
                Manning = HidR
        End Select
    End Function

    Public Function Froude(ByRef Velocidade As Single, ByRef ProfH As Single) As Single
        ' Uses g = 9.81, so a speed of 2 and a depth of 0.5 give 2/√4.905 ≈ 0.90.
        Froude = Velocidade / (9.81 * ProfH) ^ 0.5
    End Function

    Public Function Velocidade(ByRef Vazão As Single, ByRef Área As Single) As Single
        Velocidade = Vazão / Área
    End Function

    Public Function Crítico(ByVal Variável1 As Object, ByRef variável2 As Single, ByRef Incógnita As String) As Single
        Dim Y, Vazao As Single
        Select Case Incógnita
            Case "Vazão"
                Y = Variável1
                Vazao = variável2
                ' Only "Vazão" is handled, as √(9.81·Y³/Vazao); any other key returns 0.
                Crítico = ((9.81 * Y ^ 3) / Vazao) ^ (0.5)
            Case Else
        End Select
    End Function

    Public Function Energia_Específica(ByVal Profundidade As Object, ByRef Velocidade As Single) As Single
        Dim Y As Single
        Y = Profundidade
        ' A depth of 1 and a speed of 2 give 1 + 4/19.62 ≈ 1.204.
        Energia_Específica = Y + ((Velocidade ^ 2) / (2 * 9.81))
    End Function

    Public Function Média(ByRef Variável1 As Single, ByRef variável2 As Single) As Single
        Média = (Variável1 + variável2) / 2
    End Function

End Module
