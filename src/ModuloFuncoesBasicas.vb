''' <summary>
''' Computes open-channel flow quantities for a rectangular channel, using g = 9.81: critical depth,
''' Froude number, normal depth, velocity and area. Normal depth turns Manning's equation into a
''' fifth-degree polynomial and hands it, with limits derived from it, to a root solver. Several
''' functions narrow inputs to Single, so results carry single precision.
''' </summary>
Module ModuloFuncoesBasicas


    Public idioma As String

#Region "CALCULO PROFUNDIDADE CRITICA"
    Public Function CalcProfCritica(ByRef vazao As Double, ByRef largura As Double) As Double

        ' Critical depth yc = (Q²/(b²g))^(1/3); for example, Q = 9.81 and b = 1 give
        ' (96.24/9.81)^(1/3) ≈ 2.14.
        CalcProfCritica = ((vazao ^ 2) / ((largura ^ 2) * 9.81)) ^ (1 / 3)

    End Function
#End Region 'CALCULO PROFUNDIDADE CRITICA

#Region "CALCULO NUMERO DE FROUDE"
    Public Function CalcNumeroFroude(ByRef velocidade As Double, ByRef profNormal As Double) As Double

        Dim velocidade_ As Single
        velocidade_ = velocidade

        Dim profnormal_ As Single
        profnormal_ = profNormal

        ' Fr = V/√(g·y); V = 3.13 with y = 1 gives Fr ≈ 1, which is critical flow.
        CalcNumeroFroude = CSng(velocidade_ / (9.81 * profnormal_) ^ 0.5)

    End Function
#End Region 'CALCULO DO NUMERO DE FROUDE

#Region "CALCULO PROFUNDIDADE Normal"
    Public Function CalcProfNormal(ByRef vazao As Double, ByRef declividade As Double, ByRef largura As Double, ByRef coefRugosidade As Double) As Double

        Dim bn As Single, an As Single
        Dim grau As Integer
        Dim lim_superior As Single
        Dim an_fi As Single()
        Dim nova_equacao As Single()
        Dim lim_inferior As Single

        ReDim an_fi(5), nova_equacao(5)
        Dim coef As Double

        ' coef equals A⁵/P² under Manning; a zero slope divides by zero here.
        coef = (vazao * coefRugosidade / declividade ^ 0.5) ^ 3
        ' With A = b·y and P = b+2y, the equation becomes (b⁵/coef)y⁵ − 4y² − 4by − b² = 0, with
        ' each array index equal to its power.
        an_fi(5) = (largura ^ 5) / (coef)
        an_fi(2) = -4
        an_fi(1) = -4 * largura
        an_fi(0) = -largura ^ 2

        For i As Integer = 0 To 5
            an_fi(i) = Verificação_An(an_fi, an_fi(i), 5)
        Next

        bn = Bn_Calculo(an_fi, 5)
        an = An_Calculo(an_fi, 5)
        grau = Grau_Calculo(an_fi, 5)

        lim_superior = LimSuperior(bn, an, grau)

        ' Reversing the coefficients gives a polynomial whose roots are the reciprocals of the
        ' original's, so its bound relates to the smallest original root.
        nova_equacao(5) = an_fi(0)
        nova_equacao(4) = an_fi(1)
        nova_equacao(3) = an_fi(2)
        nova_equacao(0) = an_fi(5)

        For i As Integer = 0 To 5
            nova_equacao(i) = Verificação_An(nova_equacao, nova_equacao(i), 5)
        Next

        bn = Bn_Calculo(nova_equacao, 5)
        an = An_Calculo(nova_equacao, 5)
        grau = Grau_Calculo(nova_equacao, 5)

        lim_inferior = LimSuperior(bn, an, grau)
        lim_inferior = LimInferior(lim_inferior)
        CalcProfNormal = Calculo_Profundidade(an_fi, lim_superior, lim_inferior, 5)

    End Function
#End Region 'CALCULO PROFUNDIDADE NORMAL

#Region "CALCULO VELOCIDADE"
    Public Function CalcVelocidade(ByRef vazao As Single, ByRef area As Single) As Single

        Dim vazao_ As Single
        vazao_ = vazao

        Dim area_ As Single
        area_ = area

        ' A zero area is not guarded.
        CalcVelocidade = vazao_ / area_

    End Function
#End Region 'CALCULO VELOCIDADE

#Region "CALCULO AREA"
    Public Function CalcArea(ByVal largura As Double, ByVal ynormal As Double) As Single

        Dim largura_ As Single
        largura_ = largura

        Dim ynormal_ As Single
        ynormal_ = ynormal

        CalcArea = (largura_ * ynormal_)

    End Function
#End Region 'CALCULO AREA

End Module
