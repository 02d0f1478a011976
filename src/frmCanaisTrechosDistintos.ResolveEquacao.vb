' Solves cubic equations and shows the hydraulic results of a multi-reach calculation on this
' form. resolveEquacaoCanaisDistintos takes four coefficients and writes the three roots as text
' into out(1..3). It also passes the roots and a target value to FindCloserRoot, whose result
' comes back through rootResp. A timer advances a progress bar and, once the bar fills, enables OK
' and disables Calcular. Two routines write final and per-reach figures into labels, rounded to
' three decimals; the per-reach figures are read from the worksheet behind xlw.
Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The equation a·x³ + b·x² + c·x + d is divided by a to give x³ + S·x² + R·x + T (held in _S,
    ''' _R and Thetazero), then shifted to t³ + Q·t + R with x = t − S/3. The sign of SSS = R²/4 +
    ''' Q³/27 then picks the solution method. When a or d is zero, a message box appears and the
    ''' method returns without touching out or rootResp.
    ''' </summary>
    Sub resolveEquacaoCanaisDistintos(ByVal C1 As Double, ByVal C2 As Double, ByVal C3 As Double, ByVal C4 As Double, ByRef out() As String, ByVal root As Double, ByRef rootResp As Double)
        Dim a, b, c, d As Object
        Dim _S, _R, Thetazero, SSS, Q, R As Object
        Dim x1, x2 As Object
        Dim x3 As Double
        Dim x1_, x2_ As Object
        Dim x3_ As String
        Dim coefX(3) As Double

        a = C1
        b = C2
        c = C3
        d = C4
        If (a = 0) Then
            MsgBox("Se a=0, a equação não é do terceiro grau.")
            Exit Sub
        End If
        If (d = 0) Then
            MsgBox("Se d=0, a equação do terceiro grau tem uma raiz nula e a equação pode ser fatorada na forma x.(ax^2+bx+c)=0.")
            Exit Sub
        End If
        _S = a
        _R = b
        Thetazero = c
        SSS = d
        _S = _R / a
        _R = Thetazero / a
        Thetazero = SSS / a
        ' Example: x³ − 6x² + 11x − 6, whose roots are 1, 2 and 3, gives S = −6, R = 11 and T =
        ' −6. That yields Q = −1 and R = 0, so SSS = −1/27 and the trigonometric branch runs.
        Q = _R - (_S * _S) / 3
        R = Thetazero - (_S * _R) / 3 + (2 * _S * _S * _S) / 27
        SSS = R * R / 4 + Q * Q * Q / 27
        Dim pi As Double
        pi = 3.14159265359

        ' A negative SSS means three distinct real roots. aaangle equals sqrt(−Q³/27). In the
        ' example, aaangle = 0.19245 and anglethird = Acos(0) = π/2. Then 2·0.57735·cos(π/6) + 2 =
        ' 3, and cos(5π/6) and cos(3π/2) give the roots 1 and 2.
        If (SSS < 0) Then
            Dim rroot2, aaangle, anglethird As Object

            rroot2 = Math.Sqrt(-SSS)
            aaangle = Math.Sqrt(R * R / 4 + rroot2 * rroot2)
            anglethird = Acos((-R / 2) / aaangle)
            x1 = 2 * Pow(aaangle, 0.3333333333333333) * Math.Cos(anglethird / 3) - (_S / 3)
            x2 = 2 * Pow(aaangle, 0.3333333333333333) * Math.Cos((anglethird + 2 * pi) / 3) - (_S / 3)
            x3 = 2 * Pow(aaangle, 0.3333333333333333) * Math.Cos((anglethird + 4 * pi) / 3) - (_S / 3)

            ' Each root is first snapped to a multiple of 1/70000000 and then rounded to five
            ' decimals.
            x1_ = Math.Round(Math.Round(x1 * 70000000) / 70000000, 5)
            x2_ = Math.Round(Math.Round(x2 * 70000000) / 70000000, 5)
            x3_ = Math.Round(Math.Round(x3 * 70000000) / 70000000, 5)
            coefX(1) = x1_
            coefX(2) = x2_
            coefX(3) = x3_
            rootResp = FindCloserRoot(coefX, root)
        Else
            Dim rroot3, root3, rroot4, root4 As Object
            Dim delta, deltaAbs, parteImag, raizMais As Object
            Dim parteReal, raizMenos As Double

            ' This branch uses Cardano's form for the single real root. Each cube root is taken of
            ' the magnitude, and the sign is then restored, so a negative radicand gives a
            ' negative real cube root.
            rroot3 = -R / 2 + Math.Sqrt(SSS)
            If rroot3 < 0 Then
                root3 = -(Pow(-rroot3, 0.3333333333333333))
            Else
                root3 = Pow(rroot3, 0.3333333333333333)
            End If
            rroot4 = -R / 2 - Math.Sqrt(SSS)
            If rroot4 < 0 Then
                root4 = -(Pow(-rroot4, 0.3333333333333333))
            Else
                root4 = Pow(rroot4, 0.3333333333333333)
            End If
            x1 = root3 + root4 - (_S / 3)
            x1 = Math.Round(x1 * 100000000) / 100000000
            ' Dividing out x1 leaves x² + (S + x1)·x − T/x1, because the three roots multiply to
            ' −T. Its discriminant is (S + x1)² + 4T/x1. Since d ≠ 0, x1 is nonzero in exact
            ' arithmetic.
            delta = (_S + x1) * (_S + x1) + 4 * Thetazero / x1
            parteReal = -(_S + x1) / 2
            parteReal = Math.Round(parteReal * 100000000) / 100000000
            deltaAbs = Math.Abs(delta)

            parteImag = Math.Sqrt(deltaAbs) / 2
            parteImag = Math.Round(parteImag * 100000000) / 100000000
            ' A negative discriminant gives a complex pair, which is written as "re + im*i" text.
            ' In this case coefX holds −1 in slots 2 and 3 in place of the pair.
            If delta < 0 Then
                x1_ = Math.Round(x1, 5)
                x2_ = Math.Round(parteReal, 5) & " + " & Math.Round(parteImag, 5) & "*i "
                x3_ = Math.Round(parteReal, 5) & " - " & Math.Round(parteImag, 5) & "*i "
                coefX(1) = x1_
                coefX(2) = -1
                coefX(3) = -1
                rootResp = FindCloserRoot(coefX, root)
            Else
                raizMais = parteReal + parteImag
                raizMenos = parteReal - parteImag
                x1_ = Math.Round(x1, 5)
                x2_ = Math.Round(raizMais, 5)
                x3_ = Math.Round(raizMenos, 5)
                coefX(1) = x1_
                coefX(2) = x2_
                coefX(3) = x3_
                rootResp = FindCloserRoot(coefX, root)
            End If
        End If

        ' out must accept indices 1 to 3. Roots arrive here as rounded numbers or, for the complex
        ' pair, as text.
        out(1) = x1_
        out(2) = x2_
        out(3) = x3_

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Each tick adds 4 to the bar. The timer stops and the buttons switch only when Value
        ' lands exactly on Maximum.
        ProgressBar1.Value += 4
        If (ProgressBar1.Value = ProgressBar1.Maximum) Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
            cmdCalcular.Enabled = False
        End If
    End Sub

    Private Sub ImpressaoResultadosFinais(ByVal energiaTotal As Double, ByVal energiaResidual As Double, ByVal profFinalTrecho As Double, ByVal velocidadeFinal As Double, ByVal numeroFroude As Double)
        lblEnergiaTotalResp.Text = Math.Round(energiaTotal, 3)
        lblEnergiaResidualCanalResp.Text = Math.Round(energiaResidual, 3)
        lblProfFinalTrechoResp.Text = Math.Round(profFinalTrecho, 3)
        lblVelocidadeFinalCanalResp.Text = Math.Round(velocidadeFinal, 3)
        lblNumeroFroudeResp.Text = Math.Round(numeroFroude, 3)
    End Sub

    ''' <summary>
    ''' Fills the result row of each listed reach from the sheet. Reach n's results sit in its own
    ''' column, 2n + 2, right below its five inputs (rows 4 to 8): total energy in row 9 and head
    ''' loss in row 10.
    ''' </summary>
    Private Sub ImpressaoResultadosporTrecho()
        For trecho As Integer = 1 To cmboxTrecho.Items.Count
            ' Labels are found by name with a two-digit suffix. For example, reach 3 fills
            ' lblResultadoTrecho03 and reads worksheet column 8.
            frameResultados2.Controls("lblResultadoTrecho" & Format(trecho, "00")).Text = "Trecho " & Format(trecho, "00")
            frameResultados2.Controls("lblResultadoEnergiaTotal" & Format(trecho, "00")).Text = Math.Round(CDbl(xlw.Application.Cells(9, 2 * trecho + 2).Value), 3)
            frameResultados2.Controls("lblResultadoPerdaCarga" & Format(trecho, "00")).Text = Math.Round(CDbl(xlw.Application.Cells(10, 2 * trecho + 2).Value), 3)
        Next
    End Sub

End Class
