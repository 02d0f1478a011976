' Computes critical flow for an open channel, choosing the section shape with K (1 rectangular, 2
' trapezoidal, 3 triangular, 4 circular) and the direction with W (1 takes the discharge and finds
' the critical depth, 2 takes a depth and finds the discharge that would be critical there). Each
' branch reads the input boxes and derives area, top width, velocity, hydraulic depth, Froude
' number and specific energy through the shared helper functions. It then passes rounded values to
' Impressão_de_resultados and calls Relatório. Control leaves through labels: 1 for invalid or
' unparsable input, 2 for success, 4 when the result would fill a closed section or no root is
' found, and 5 to exit. Both error labels set controleCritico to 1 and bring tab 0 of SSTabcr
' forward, with BT deciding whether the message is shown.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.IO.Ports
Imports Microsoft.Office.Interop


Partial Friend Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gravity is taken as 9.81 throughout, and Option Strict Off lets the Object-typed loop
    ''' counters and MIN1 act as numbers and array indexes through late binding.
    ''' </summary>
    Sub Cálculo()
'
'*****************************************************************************************
'****************************Cálculo do escoamento crítico********************************
'********************************************************************************************
    Dim variável1 As Single, variável2 As Single, variável3 As Single
    Dim An As Single, Tr As Single, Yc As Single, V As Single, Et As Single, Fg As Single, Q As Single
    Dim da As Single, v1 As Single, v2 As Single, Va As Single, Vb As Single, Vatmp As Single
    Dim s1 As Single, s2 As Single, grau As Short
    Dim n As Object
    Dim X As Single, XB As Object, CC1 As Single
    Dim XQ As Double, XV As Double, X1 As Double, X2 As Double, QC As Double
    Dim I As Object, II As Object, JI As Object, I2 As Object
    Dim MIN1 As Object, ZZ As Object
    Dim R As Single, S As Single, SS As Single, T As Double
    Dim bq(2) As Single 'vetor do ponto mais baixo
    Dim bn(10) As Single, ann(10) As Single
    Dim CC(361) As Single
    ' Any runtime error from here on, including CSng failing on text that is not a number, jumps
    ' to label 1 and is reported as incompatible data.
    On Error GoTo 1

    ' A K or W value that matches no branch drops out of both Select blocks straight into label 1,
    ' so it is also reported as incompatible data.
    Select Case K
    Case (1)
        ' Each box's text is replaced by what Configuração_PV returns before CSng parses it, so
        ' the box shows the value actually used.
        txtcr_variável1.Text = Configuração_PV(txtcr_variável1.Text)
        txtcr_variável2.Text = Configuração_PV(txtcr_variável2.Text)
        Select Case (W)
        Case (1)
'*************************************************************************************
            'CANAL RETANGULAR
            'variável1= Vazao        : variável2= largura (B)
            variável1 = CSng(txtcr_variável1.Text)
            variável2 = CSng(txtcr_variável2.Text)
            ' Only negative values are rejected here; zero passes through.
            If (variável1 < 0 Or variável2 < 0) Then
                GoTo 1
            End If
            ' Rectangular critical depth Yc = (Q²/(g·B²))^(1/3); for Q = 2 and B = 1 this is
            ' (4/9.81)^(1/3) ≈ 0.741.
            Yc = ((variável1 ^ 2) / (9.81 * variável2 ^ 2)) ^ (1 / 3)
            An = Área(variável2, Yc, 0, "Retangular")
            'tr= talude => não é o caso, por isto tr=0
            V = Velocidade(variável1, An)
            Tr = Profundidade_Hidráulica(An, variável2)
            Fg = Froude(V, Tr)
            Et = Energia_Específica(Yc, V)
            'imprima a área, a profundidade hidráulica, o número de froude, a profundidade, amanning, a vazão, umidecido, declividade e velocidade
            Impressão_de_resultados(Math.Round(An, 3), variável2, Math.Round(Fg, 3), Math.Round(Yc, 4), Math.Round(variável1, 3), Math.Round(V, 3), Math.Round(Et, 3), 0, 0)
            Call Relatório()
            GoTo 2
'*************************************************************************************
        Case (2)
            'CANAL RETANGULAR
            'variável1 => profundidade crítica variável2 => largura (B)
            Yc = CSng(txtcr_variável1.Text)
            variável2 = CSng(txtcr_variável2.Text)
            If (Yc < 0 Or variável2 < 0) Then
                GoTo 1
            End If
            An = Área(variável2, Yc, 0, "Retangular")
            ' With the depth given, the discharge comes from Crítico on the area and top width;
            ' for a rectangle the top width is the width B itself.
            Q = Crítico(An, variável2, "Vazão")
            V = Velocidade(Q, An)
            Tr = Profundidade_Hidráulica(An, variável2)
            Fg = Froude(V, Tr)
            Et = Energia_Específica(Yc, V)
            Impressão_de_resultados(Math.Round(An, 3), variável2, Math.Round(Fg, 3), Yc, Math.Round(Q, 4), Math.Round(V, 3), Math.Round(Et, 3), 0, 0)
            Call Relatório()
            GoTo 2
        Case Else
        End Select
    Case (2)
        txtcr_variável1.Text = Configuração_PV(txtcr_variável1.Text)
        txtcr_variável2.Text = Configuração_PV(txtcr_variável2.Text)
        txtcr_variável3.Text = Configuração_PV(txtcr_variável3.Text)
        Select Case (W)
        Case (1)
            ' trapezória
            'variável1=Vazao  variável2 = =>talude         variável3 = largura (B)
            variável1 = CSng(txtcr_variável1.Text)
            variável2 = CSng(txtcr_variável2.Text)
            variável3 = CSng(txtcr_variável3.Text)
            If (variável1 < 0 Or variável2 < 0 Or variável3 < 0) Then
                GoTo 1
            End If
            'came o cálculo do polinômio do canal trapezoidal
            bn(6) = variável3 ^ (3)
            bn(5) = 3 * variável2 * variável3 ^ (2)
            bn(4) = 3 * variável2 ^ (2) * variável3
            bn(3) = variável2 ^ (3)
            bn(1) = -2 * variável1 ^ (2) * variável3 / 9.81
            bn(0) = -variável1 ^ (2) * variável2 / 9.81
            ' Each coefficient is replaced in place by what Verificação_An returns for it, given
            ' the whole array.
            For n = 0 To 6 Step 1
                bn(n) = Verificação_An(bn, bn(n), 6)
            Next
            ' Bn_Calculo, An_Calculo and Grau_Calculo feed LimSuperior, which gives Vb, the upper
            ' end of the search interval.
            s1 = Bn_Calculo(bn, 6)
            s2 = An_Calculo(bn, 6)
            grau = Grau_Calculo(bn, 6)
            Vb = LimSuperior(s1, s2, grau)
            ' fim do cálculo bn(x)
            ' iniciando o calculo de an(x)
            ann(6) = bn(0)
            ann(5) = bn(1)
            ann(3) = bn(3)
            ann(2) = bn(4)
            ann(1) = bn(5)
            ann(0) = bn(6)
            'aqui é o corpo da função an(x)
            For n = 0 To 6 Step 1
                ann(n) = Verificação_An(ann, ann(n), 6)
            Next
            'fim do cálculo an(x)
            s1 = Bn_Calculo(ann, 6)
            s2 = An_Calculo(ann, 6)
            grau = Grau_Calculo(ann, 6)
            Vatmp = LimSuperior(s1, s2, grau)
            Va = LimInferior(Vatmp)
            'Calculo da profundidade
            da = Calculo_Profundidade(bn, Vb, Va, 6)
            'calculo da area
            An = Área(variável2, da, variável3, "Trapezoidal")
            'calculo base superior
            v1 = Largura_Superficial(variável2, da, variável3, "Trapezoidal")
            'verificar se rah curva fica em seção plena e algumas outras coisas

            X = Math.Abs(variável1 - Crítico(An, v1, "Vazão"))
            If (X > 0.01) Then
                'B é o ponto mais baixo iniciando o calculo de B e A pra o processo bisseção
                bq(1) = da - 0.8
                bq(2) = da + 0.5
                XB = Bisseção(bn, bq, 1, 6)
                If (XB = 0) Then
                    GoTo 4
                Else
                    da = XB
                    An = Área(variável2, da, variável3, "Trapezoidal")
                End If            'ituar o ponto mais baixo
            End If
            ' The top width is recomputed because da may have changed in the bisection step.
            v1 = Largura_Superficial(variável2, da, variável3, "Trapezoidal")
            V = Velocidade(variável1, An)
            Tr = Profundidade_Hidráulica(An, v1)
            Fg = Froude(V, Tr)
            Et = Energia_Específica(da, V)
            'imprima a área, a profundidade hidráulica, o número de froude, a profundidade, amanning, a vazão, umidecido, declividade e velocidade
            Impressão_de_resultados(Math.Round(An, 3), variável3, Math.Round(v1, 3), variável2, Math.Round(Fg, 3), Math.Round(da, 4), variável1, Math.Round(V, 3), Math.Round(Et, 3))
            Call Relatório()
            GoTo 2
'*************************************************************************************
        Case (2)
            ' trapezória
            'variável1=profundidade crítica  variável2 = =>talude variável3 = largura (B)
            variável1 = CSng(txtcr_variável1.Text)
            variável2 = CSng(txtcr_variável2.Text)
            variável3 = CSng(txtcr_variável3.Text)
            If (variável1 < 0 Or variável2 < 0 Or variável3 < 0) Then
                GoTo 1
            End If
            ' Here variável1 is the depth, so the area and top width come straight from it and the
            ' discharge from Crítico.
            An = Área(variável2, variável1, variável3, "Trapezoidal")
            v1 = Largura_Superficial(variável2, variável1, variável3, "Trapezoidal")
            Q = Crítico(An, v1, "Vazão")
            V = Velocidade(Q, An)
            Tr = Profundidade_Hidráulica(An, v1)
            Fg = Froude(V, Tr)
            Et = Energia_Específica(variável1, V)
            'imprima a área, a profundidade hidráulica, o número de froude, a profundidade, amanning, a vazão, umidecido, declividade e velocidade
            Impressão_de_resultados(Math.Round(An, 3), variável3, Math.Round(v1, 3), variável2, Math.Round(Fg, 3), variável1, Math.Round(Q, 4), Math.Round(V, 3), Math.Round(Et, 3))
            Call Relatório()
            GoTo 2
        Case Else
        End Select
'*********************************************************************************************************************************************************************
    Case (3)
        txtcr_variável1.Text = Configuração_PV(txtcr_variável1.Text)
        txtcr_variável2.Text = Configuração_PV(txtcr_variável2.Text)
        Select Case (W)
        Case (1)
            ' triângular
            'variável1 => vazão variável2 => talude
            variável1 = CSng(txtcr_variável1.Text)
            variável2 = CSng(txtcr_variável2.Text)
            If (variável1 < 0 Or variável2 < 0) Then
                GoTo 1
            End If
            ' Triangular critical depth Yc = (2Q²/(g·z²))^(1/5); for Q = 1 and z = 1 this is
            ' (2/9.81)^0.2 ≈ 0.728.
            Yc = (2 * variável1 ^ 2 / (9.81 * variável2 ^ 2)) ^ 0.2
            ' For the triangular and circular shapes, Área and Largura_Superficial take the depth
            ' or angle first and the second dimension after, the reverse of the rectangular call.
            An = Área(Yc, variável2, 0, "Triangular")
            v1 = Largura_Superficial(Yc, variável2, 0, "Triangular")
            V = Velocidade(variável1, An)
            Tr = Profundidade_Hidráulica(An, v1)
            Fg = Froude(V, Tr)
            Et = Energia_Específica(Yc, V)
            Impressão_de_resultados(Math.Round(An, 3), variável2, Math.Round(v1, 3), Math.Round(Fg, 3), Math.Round(Yc, 4), variável1, Math.Round(V, 3), Math.Round(Et, 3), 0)
            Call Relatório()
            GoTo 2
        Case (2)
            ' triângular
            'variável1 => profundidade crítica variável2 => talude
            Yc = CSng(txtcr_variável1.Text)
            variável2 = CSng(txtcr_variável2.Text)
            If (Yc < 0 Or variável2 < 0) Then
                GoTo 1
            End If
            An = Área(Yc, variável2, 0, "Triangular")
            v1 = Largura_Superficial(Yc, variável2, 0, "Triangular")
            Q = Crítico(An, v1, "Vazão")
            V = Velocidade(Q, An)
            Tr = Profundidade_Hidráulica(An, v1)
            Fg = Froude(V, Tr)
            Et = Energia_Específica(Yc, V)
            Impressão_de_resultados(Math.Round(An, 3), variável2, Math.Round(v1, 3), Math.Round(Fg, 3), Yc, Math.Round(Q, 4), Math.Round(V, 3), Math.Round(Et, 3), 0)
            Call Relatório()
            GoTo 2
        Case Else
        End Select
'*********************************************************************************************************************************************************************
    Case (4)
        txtcr_variável1.Text = Configuração_PV(txtcr_variável1.Text)
        txtcr_variável2.Text = Configuração_PV(txtcr_variável2.Text)
        Select Case (W)
        Case (1)
            'canal circular
            'variável1 => vazão  variável2 => diametro
            variável1 = CSng(txtcr_variável1.Text)
            variável2 = CSng(txtcr_variável2.Text)
            If (variável1 < 0 Or variável2 < 0) Then
                GoTo 1
            End If
            ' The circular section is searched by its central angle in degrees. CC(0) holds the
            ' discharge itself, which is the mismatch at angle 0 where the area is zero. CC(1) to
            ' CC(359) hold the mismatch |Q − Qc| at each whole degree.
            CC(0) = variável1
            For JI = 1 To 359 Step 1
                XQ = JI
                An = Área(XQ, variável2, 0, "Circular")
                v1 = Largura_Superficial(XQ, variável2, 0, "Circular")
                QC = Crítico(An, v1, "Vazão")
                X = Math.Abs(variável1 - QC)
                CC(JI) = X
            Next
            'vou colocar aqui o programa mais interno
            MIN1 = Minimo(CC, 359)
            For II = 0 To 359 Step 1
                If MIN1 = Math.Abs(CC(II)) Then
                    I = II
                End If
            Next
            ' Mismatches 0.1° either side of the best degree decide the start: XQ becomes I − 1 if
            ' the lower side is closer, otherwise I. Ties go to the lower side because the first
            ' Case that matches wins.
            X1 = I - 0.1
            An = Área(X1, variável2, 0, "Circular")
            v1 = Largura_Superficial(X1, variável2, 0, "Circular")
            QC = Crítico(An, v1, "Vazão")
            CC(0) = Math.Abs(variável1 - QC)
            'verificar diferença
            X2 = I + 0.1
            An = Área(X2, variável2, 0, "Circular")
            v1 = Largura_Superficial(X2, variável2, 0, "Circular")
            QC = Crítico(An, v1, "Vazão")
            CC(1) = Math.Abs(variável1 - QC)
            'verificar número
            CC1 = Minimo(CC, 1)
            Select Case CC1
                Case (Math.Abs(CC(0)))
                    XQ = I - 1
                Case (Math.Abs(CC(1)))
                    XQ = I
            End Select
            XV = XQ
            I2 = 0
            ZZ = 10
            ' Eight refining passes follow, each sampling ten angles from XV in steps of 1/ZZ,
            ' where ZZ grows tenfold per pass; pass one steps 0.1°, pass two 0.01°, and so on.
            For I2 = 1 To 8 Step 1
                For JI = 0 To 9 Step 1
                    XQ = XV + JI / ZZ
                    An = Área(XQ, variável2, 0, "Circular")
                    v1 = Largura_Superficial(XQ, variável2, 0, "Circular")
                    QC = Crítico(An, v1, "Vazão")
                    X = Math.Abs(variável1 - QC)
                    CC(JI) = X
                Next
                MIN1 = Minimo(CC, 9)
                For II = 0 To 9 Step 1
                    If MIN1 = CC(II) Then
                        I = II / ZZ
                    End If
                Next
                ' Neighbours a tenth of a step away on each side are tried; a mismatch of 1e-6 or
                ' less ends the search at once with that angle.
                X1 = XV + (I - 1 / (10 * ZZ))
                An = Área(X1, variável2, 0, "Circular")
                v1 = Largura_Superficial(X1, variável2, 0, "Circular")
                QC = Crítico(An, v1, "Vazão")
                CC(0) = Math.Abs(variável1 - QC)
                If (CC(0) <= 0.000001) Then
                    XQ = X1
                    GoTo 3
                End If
                X2 = XV + (I + 1 / (10 * ZZ))
                An = Área(X2, variável2, 0, "Circular")
                v1 = Largura_Superficial(X2, variável2, 0, "Circular")
                QC = Crítico(An, v1, "Vazão")
                CC(1) = Math.Abs(variável1 - QC)
                If (CC(1) <= 0.000001) Then
                    XQ = X2
                    GoTo 3
                End If
                ' XV moves toward the better neighbour before the next, finer pass, and X keeps
                ' the mismatch at the new XV for the check after the loop.
                CC1 = Minimo(CC, 1)
                Select Case CC1
                    Case (Math.Abs(CC(0)))
                        XV = XV + I - 1 / ZZ
                    Case (Math.Abs(CC(1)))
                        XV = XV + I
                End Select
                An = Área(XV, variável2, 0, "Circular")
                v1 = Largura_Superficial(XV, variável2, 0, "Circular")
                QC = Crítico(An, v1, "Vazão")
                X = Math.Abs(variável1 - QC)
                ZZ = 10 * ZZ
            Next I2
            ' If eight passes leave the mismatch above 0.01, no critical angle was found and the
            ' full-section warning is shown.
            If Math.Abs(X) > 0.01 Then
                GoTo 4
            End If
3:
            ' Depth from the central angle is y = (1 − cos(θ/2))·D/2, where the π/360 factor
            ' halves θ while converting it to radians; θ = 180° gives y = D/2.
            v2 = (1 - Math.Cos(XQ * 3.141592654 / 360)) * (0.5 * variável2)
            'verificar o limite
            'vou verificar se a profundidade lida fica em sessão plena, por isto vou testar
            If v2 / variável2 > 0.999 Then
                GoTo 4
            End If
            '**************************************************
            'calculo normal
            An = Área(XQ, variável2, 0, "Circular")
            v1 = Largura_Superficial(XQ, variável2, 0, "Circular")
            V = Velocidade(variável1, An)
            Tr = Profundidade_Hidráulica(An, v1)
            Fg = Froude(V, Tr)
            ' Specific energy uses the depth v2, not the angle XQ that the section helpers take.
            Et = Energia_Específica(v2, V)
            '.... imprima a área, a profundidade hidráulica, o número de froude, a profundidade, amanning, a vazão, umidecido, declividade e velocidade
            Impressão_de_resultados(Math.Round(An, 3), variável2, Math.Round(Fg, 3), Math.Round(v2, 4), Math.Round(v2 / variável2, 3), variável1, Math.Round(V, 3), Math.Round(Et, 3), 0)
            Call Relatório()
            GoTo 2
'*****************************************************************************************************************
        Case (2)
            'calculo da profundidade em tubos circulares parcialmente cheios pela fórmula analítica
            'variável1 = profundidade variável2 = diametro
            variável1 = CSng(txtcr_variável1.Text)
            variável2 = CSng(txtcr_variável2.Text)
            If (variável1 < 0 Or variável2 < 0) Then
                GoTo 1
            End If
            ' Given depth and diameter, the central angle is found in closed form; both branches
            ' equal π + 2·asin(2S − 1) written with Atan. S = 0.75 gives 2·asin(0.5) = 60°, so T =
            ' 240°, which the depth formula in the W = 1 branch turns back into 0.75·D.
            R = variável2 / 2
            S = variável1 / variável2
            ' A ratio above 0.999 is treated as a full pipe before any trigonometry, which also
            ' keeps the square-root argument from reaching zero at the top of the pipe.
            If (S > 0.999) Then
                GoTo 4
            End If
            SS = variável1 / R
            If (SS > 1) Then
                T = 3.141592654 + 2 * Math.Atan((2 * S - 1) / Math.Sqrt(-(2 * S - 1) * (2 * S - 1) + 1))
            ElseIf (SS = 1) Then
                T = 3.141592654
            ElseIf (SS < 1) Then
                T = 3.141592654 - 2 * Math.Atan((1 - 2 * S) / Math.Sqrt(-(1 - 2 * S) * (1 - 2 * S) + 1))
            End If
            'vou calcular o ângulo
            T = T * 180 / 3.141592654
            'Calculo da profundidade => PYA
            An = Área(T, variável2, 0, "Circular")
            v1 = Largura_Superficial(T, variável2, 0, "Circular")
            Q = Crítico(An, v1, "Vazão")
            V = Velocidade(Q, An)
            Tr = Profundidade_Hidráulica(An, v1)
            Fg = Froude(V, Tr)
            Et = Energia_Específica(variável1, V)
            Impressão_de_resultados(Math.Round(An, 3), variável2, Math.Round(Fg, 3), variável1, Math.Round(variável1 / variável2, 3), Math.Round(Q, 4), Math.Round(V, 3), Math.Round(Et, 3), 0)
            Call Relatório()
            GoTo 2
        End Select
    End Select
1:
    '=============================================================================================================1
    Select Case BT
        Case (0)
            SSTabcr.SelectedIndex = 0
            MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleCritico = 1
        Case (1)
            If SSTabcr.SelectedIndex <> 0 Then
                SSTabcr.SelectedIndex = 0
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleCritico = 1
            End If
    End Select
    GoTo 5
2:
    '*********************************************************************************************************************************************
    If BT = 0 Then
        Me.cmdOk.Focus()
        'Rotina de saída
    End If
    GoTo 5
4:
    '===================================================================================================================
    Select Case BT
        Case (0)
            SSTabcr.SelectedIndex = 0
            MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleCritico = 1
        Case (1)
            If SSTabcr.SelectedIndex <> 0 Then
                SSTabcr.SelectedIndex = 0
                MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleCritico = 1
            End If
    End Select
5:
    End Sub

End Class
