' Computes pipe-flow results for the form from the values typed into its text boxes. After
' Hf_rotina runs, optcs_FUniversal.CausesValidation selects one of two branches: a three-input
' branch whose loss formula has the Hazen-Williams form, or a four-input branch using
' Darcy-Weisbach with the Colebrook friction factor. Within each branch, the form-level W decides
' which quantity is solved for, and therefore what each input box means. Every case echoes its
' inputs to lblcs_resultados22, 33 and 44 (and 55 in the four-input branch), writes results to 66
' and 77 (and the friction factor to 88), then calls Relatório.
Partial Friend Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    Sub Cálculo()
        ' i is the counter for the fixed five-pass friction iterations in the four-input branch.
        Dim i As Object
        ' Hf_rotina runs before any input is read, even when W matches no case.
        Hf_rotina()
        If optcs_FUniversal.CausesValidation = False Then
            ' Each box is rewritten through Esc_Livres.Configuração_PV and written back before
            ' CSng parses it, so the form keeps the rewritten text even if a later CSng throws on
            ' a non-numeric entry.
            txtcs_variável1.Text = Esc_Livres.Configuração_PV(txtcs_variável1.Text)
            txtcs_variável2.Text = Esc_Livres.Configuração_PV(txtcs_variável2.Text)
            txtcs_variável3.Text = Esc_Livres.Configuração_PV(txtcs_variável3.Text)
            ' W picks the unknown; any value outside 1 to 6 matches no case, so no label changes
            ' and Relatório is not called. Local names do not keep one meaning across cases: in
            ' case 1, D holds the flow, m the diameter and b the coefficient in J =
            ' 10.64·Q^1.85/(C^1.85·D^4.87).
            Select Case W
                Case 1
                    Dim D As Single, b As Single, m As Single, J1 As Single, Vazão As Single
                    D = CSng(txtcs_variável1.Text)
                    m = CSng(txtcs_variável2.Text)
                    b = CSng(txtcs_variável3.Text)
                    J1 = 10.64 * D ^ 1.85 / (b ^ 1.85 * m ^ 4.87)
                    ' Vazão here holds a velocity: the flow divided by the pipe area.
                    Vazão = 4 * D / (3.141592654 * m ^ 2)
                    lblcs_resultados22.Text = D
                    lblcs_resultados33.Text = m
                    lblcs_resultados44.Text = b
                    lblcs_resultados66.Text = Vazão
                    lblcs_resultados77.Text = J1
                    Relatório()
                Case 2
                    Dim D As Single, Y As Single
                    Dim b As Single, m As Single, J1 As Single
                    D = CSng(txtcs_variável1.Text)
                    Y = CSng(txtcs_variável2.Text)
                    b = CSng(txtcs_variável3.Text)
                    ' Y is a velocity here, and m is the diameter √(4Q/(πV)); for example, Q =
                    ' 0.01 and V = 1 give m ≈ 0.1128.
                    m = (4 * D / (3.141592654 * Y)) ^ 0.5
                    J1 = 10.64 * D ^ 1.85 / (b ^ 1.85 * m ^ 4.87)
                    lblcs_resultados22.Text = D
                    lblcs_resultados33.Text = Y
                    lblcs_resultados44.Text = b
                    lblcs_resultados66.Text = m
                    lblcs_resultados77.Text = J1
                    Relatório()
                Case 3
                    Dim b As Single, m As Single, D As Single
                    Dim y As Single
                    Dim J1 As Single
                    D = CSng(txtcs_variável1.Text)
                    m = CSng(txtcs_variável2.Text)
                    b = CSng(txtcs_variável3.Text)
                    ' Velocity m and diameter D give the flow y, which then takes the flow
                    ' position in the loss formula.
                    y = m * 3.141592654 * D ^ 2 / 4
                    J1 = 10.64 * y ^ 1.85 / (b ^ 1.85 * D ^ 4.87)
                    lblcs_resultados22.Text = D
                    lblcs_resultados33.Text = m
                    lblcs_resultados44.Text = b
                    lblcs_resultados66.Text = y
                    lblcs_resultados77.Text = J1
                    Relatório()
                Case 4
                    Dim b As Single, D As Single
                    Dim y As Single, Vazão As Single
                    Dim J1 As Single
                    D = CSng(txtcs_variável1.Text)
                    J1 = CSng(txtcs_variável2.Text)
                    b = CSng(txtcs_variável3.Text)
                    ' The loss formula is inverted for flow as (J·C^1.85·D^4.87/10.64)^(1/1.85),
                    ' and the result is divided by the area to give velocity.
                    y = (J1 * b ^ 1.85 * D ^ 4.87 / 10.64) ^ (1 / 1.85)
                    Vazão = 4 * y / (3.141592654 * D ^ 2)
                    lblcs_resultados22.Text = D
                    lblcs_resultados33.Text = J1
                    lblcs_resultados44.Text = b
                    lblcs_resultados66.Text = y
                    lblcs_resultados77.Text = Vazão
                    Relatório()
                Case 5
                    Dim y As Single
                    Dim m As Single, D As Single, b As Single
                    Dim Vazão As Single
                    y = CSng(txtcs_variável1.Text)
                    m = CSng(txtcs_variável2.Text)
                    D = CSng(txtcs_variável3.Text)
                    ' Here the formula is inverted for diameter, with y as flow, m as loss and D
                    ' as coefficient; Vazão is then the velocity through that diameter.
                    b = (10.64 * y ^ 1.85 / (D ^ 1.85 * m)) ^ (1 / 4.87)
                    Vazão = 4 * y / (3.141592654 * b ^ 2)
                    lblcs_resultados22.Text = y
                    lblcs_resultados33.Text = m
                    lblcs_resultados44.Text = D
                    lblcs_resultados66.Text = b
                    lblcs_resultados77.Text = Vazão
                    Relatório()
                Case 6
                    Dim y As Single
                    Dim m As Single, D As Single, b As Single
                    Dim Q As Single
                    y = CSng(txtcs_variável1.Text)
                    m = CSng(txtcs_variável2.Text)
                    D = CSng(txtcs_variável3.Text)
                    ' Flow comes from velocity y, loss m and coefficient D in one closed form
                    ' after the diameter is eliminated. The exponents are fractions of 1.85 and
                    ' 4.87: 0.7597535934291582 = 3.7/4.87, 0.4106776180698152 = 2/4.87 and
                    ' -4.162393162393163 = -4.87/1.17.
                    Q = (4 * D ^ 0.7597535934291582 * (m / 10.64) ^ 0.4106776180698152 / (y * 3.141592654)) ^ (-4.162393162393163)
                    ' The diameter follows from that flow and velocity y through the area
                    ' relation.
                    b = (4 * Q / (3.141592654 * y)) ^ 0.5
                    lblcs_resultados22.Text = y
                    lblcs_resultados33.Text = m
                    lblcs_resultados44.Text = D
                    lblcs_resultados66.Text = Q
                    lblcs_resultados77.Text = b
                    Relatório()
            End Select
        Else 'FórmulaUniversal
            ' The fourth box holds the kinematic viscosity v, which divides velocity times
            ' diameter to give Re for the Colebrook term 2.51/(Re·√f) + k/(3.71·D).
            If optcs_FUniversal.CausesValidation = True Then
                txtcs_variável1.Text = Esc_Livres.Configuração_PV(txtcs_variável1.Text)
                txtcs_variável2.Text = Esc_Livres.Configuração_PV(txtcs_variável2.Text)
                txtcs_variável3.Text = Esc_Livres.Configuração_PV(txtcs_variável3.Text)
                txtcs_variável4.Text = Esc_Livres.Configuração_PV(txtcs_variável4.Text)
                Select Case W
                    Case 1
                        Dim E As Single
                        Dim D As Single, y As Single, b As Single, v As Single, Vazão As Single
                        Dim Re As Single, J1 As Single, p As Single, g As Single
                        D = CSng(txtcs_variável1.Text)
                        y = CSng(txtcs_variável2.Text)
                        b = CSng(txtcs_variável3.Text)
                        v = CSng(txtcs_variável4.Text)
                        ' Roughness is divided by 1000 before use (mm to m); lblcs_resultados44
                        ' shows it back in mm.
                        b = b / 1000
                        ' Vazão again holds a velocity: flow D over the area of diameter y.
                        Vazão = 4 * D / (3.141592654 * y ^ 2)
                        Re = Vazão * y / v
                        ' f starts at 0.02 and is updated by plain substitution exactly five
                        ' times, with no convergence test. With b = 0 and Re = 100000, the passes
                        ' give 0.0200, 0.0178, 0.0180, 0.0180 and 0.0180.
                        J1 = 0.02
                        For i = 1 To 5
                            p = 2.51 / (Re * J1 ^ 0.5) + b / (3.71 * y)
                            ' This is a base-10 log built from natural logs; p stays positive
                            ' while Re is positive and b is not negative.
                            g = Math.Log(p) / Math.Log(10)
                            J1 = (-2 * g) ^ (-2)
                        Next
                        ' E is the Darcy-Weisbach loss per unit length, f·V²/(2g·D), with 2g
                        ' written as 19.62; it uses the unrounded f.
                        E = J1 * Vazão ^ 2 / (19.62 * y)
                        lblcs_resultados22.Text = D
                        lblcs_resultados33.Text = y
                        ' Multiplying b back makes label 44 repeat the entered roughness, while
                        ' label 88 shows f rounded to five decimals.
                        lblcs_resultados44.Text = b * 1000
                        lblcs_resultados55.Text = v
                        lblcs_resultados66.Text = Vazão
                        lblcs_resultados77.Text = E
                        lblcs_resultados88.Text = Math.Round(J1, 5)
                        Relatório()
                    Case 2
                        Dim E As Single
                        Dim D As Single, Y As Single, b As Single, v As Single, Diam As Single
                        Dim Re As Single, J1 As Single, p As Single, g As Single
                        D = CSng(txtcs_variável1.Text)
                        Y = CSng(txtcs_variável2.Text)
                        b = CSng(txtcs_variável3.Text)
                        v = CSng(txtcs_variável4.Text)
                        b = b / 1000
                        ' The diameter comes from flow D and velocity Y, and both Re and the
                        ' roughness term then use that derived diameter.
                        Diam = (4 * D / (3.141592654 * Y)) ^ 0.5
                        Re = Y * Diam / v
                        J1 = 0.02
                        For i = 1 To 5
                            p = 2.51 / (Re * J1 ^ 0.5) + b / (3.71 * Diam)
                            g = Math.Log(p) / Math.Log(10)
                            J1 = (-2 * g) ^ (-2)
                        Next
                        E = J1 * Y ^ 2 / (19.62 * Diam)
                        lblcs_resultados22.Text = D
                        lblcs_resultados33.Text = Y
                        lblcs_resultados44.Text = b * 1000
                        lblcs_resultados55.Text = v
                        lblcs_resultados66.Text = Diam
                        lblcs_resultados77.Text = E
                        lblcs_resultados88.Text = Math.Round(J1, 5)
                        Relatório()
                    Case 3
                        Dim E As Single
                        Dim D As Single, y As Single, b As Single, v As Single, Vazão As Single
                        Dim Re As Single, J1 As Single, p As Single, g As Single
                        D = CSng(txtcs_variável1.Text)
                        y = CSng(txtcs_variável2.Text)
                        b = CSng(txtcs_variável3.Text)
                        v = CSng(txtcs_variável4.Text)
                        b = b / 1000
                        ' Diameter D and velocity y are both given, so flow follows directly from
                        ' the area and only f needs iterating.
                        Vazão = y * 3.141592654 * D ^ 2 / 4
                        Re = y * D / v
                        J1 = 0.02
                        For i = 1 To 5
                            p = 2.51 / (Re * J1 ^ 0.5) + b / (3.71 * D)
                            g = Math.Log(p) / Math.Log(10)
                            J1 = (-2 * g) ^ (-2)
                        Next
                        E = J1 * y ^ 2 / (19.62 * D)
                        lblcs_resultados22.Text = D
                        lblcs_resultados33.Text = y
                        lblcs_resultados44.Text = b * 1000
                        lblcs_resultados55.Text = v
                        lblcs_resultados66.Text = Vazão
                        lblcs_resultados77.Text = E
                        lblcs_resultados88.Text = Math.Round(J1, 5)
                        Relatório()
                    Case 4
                        Dim D As Single
                        Dim b As Single, m As Single, Vazão As Single, p As Single, g As Single, v As Single
                        Dim Vel As Single, J1 As Single
                        D = CSng(txtcs_variável1.Text)
                        m = CSng(txtcs_variável2.Text)
                        b = CSng(txtcs_variável3.Text)
                        v = CSng(txtcs_variável4.Text)
                        b = b / 1000
                        ' With diameter D and loss m known, f can be eliminated through f =
                        ' 2g·D·J/V², which leaves V = −2√(2gDJ)·log10(k/(3.71D) +
                        ' 2.51v/(D√(2gDJ))), so no loop is needed.
                        p = b / (3.71 * D) + 2.51 * v / (D * Math.Sqrt(19.62 * D * m))
                        g = Math.Log(p) / Math.Log(10)
                        Vel = -2 * Math.Sqrt(19.62 * D * m) * g
                        Vazão = Vel * 3.141592654 * D ^ 2 / 4
                        ' f is recovered from that same Darcy relation, which makes f and Vel
                        ' consistent with each other.
                        J1 = 19.62 * (D * m) / Vel ^ 2
                        lblcs_resultados22.Text = D
                        lblcs_resultados33.Text = m
                        lblcs_resultados44.Text = b * 1000
                        lblcs_resultados55.Text = v
                        lblcs_resultados66.Text = Vazão
                        lblcs_resultados77.Text = Vel
                        lblcs_resultados88.Text = Math.Round(J1, 5)
                        Relatório()
                    Case 5
                        Dim m As Single, Y As Single, b As Single, v As Single, D As Single
                        Dim J1 As Single, p As Single, g As Single, Re As Single, k As Single
                        Dim Vazão As Single
                        m = CSng(txtcs_variável1.Text)
                        Y = CSng(txtcs_variável2.Text)
                        b = CSng(txtcs_variável3.Text)
                        v = CSng(txtcs_variável4.Text)
                        b = b / 1000
                        ' Flow m and loss Y are given and the diameter is unknown. Each pass
                        ' solves Darcy for diameter, D = (8fQ²/(π²gJ))^(1/5), where
                        ' 9.869604403666765 is 3.141592654 squared, and then updates f from the
                        ' new Re.
                        J1 = 0.02
                        For i = 1 To 5
                            k = 8 * J1 * m ^ 2 / (9.869604403666765 * (9.81 * Y))
                            D = k ^ 0.2
                            Vazão = 4 * m / (3.141592654 * D ^ 2)
                            Re = Vazão * D / v
                            p = 2.51 / (Re * J1 ^ 0.5) + b / (3.71 * D)
                            g = Math.Log(p) / Math.Log(10)
                            J1 = (-2 * g) ^ (-2)
                        Next
                        ' D and Vazão come from the f used at the start of the fifth pass, while
                        ' label 88 shows f after its final update.
                        lblcs_resultados22.Text = m
                        lblcs_resultados33.Text = Y
                        lblcs_resultados44.Text = b * 1000
                        lblcs_resultados55.Text = v
                        lblcs_resultados66.Text = D
                        lblcs_resultados77.Text = Vazão
                        lblcs_resultados88.Text = Math.Round(J1, 5)
                        Relatório()
                    Case 6
                        Dim y As Single
                        Dim b As Single, D As Single, Re As Single, Q As Single
                        Dim p As Single, g As Single, Diam As Single, J1 As Single, v As Single
                        D = CSng(txtcs_variável1.Text)
                        y = CSng(txtcs_variável2.Text)
                        b = CSng(txtcs_variável3.Text)
                        v = CSng(txtcs_variável4.Text)
                        b = b / 1000
                        ' Velocity D and loss y are given. Each pass gets the diameter from Darcy
                        ' as Diam = f·V²/(2g·J), then flow and Re from that diameter, before
                        ' updating f.
                        J1 = 0.02
                        For i = 1 To 5
                            Diam = J1 * D ^ 2 / (19.62 * y)
                            Q = D * 3.141592654 * Diam ^ 2 / 4
                            Re = D * Diam / v
                            p = 2.51 / (Re * J1 ^ 0.5) + b / (3.71 * Diam)
                            g = Math.Log(p) / Math.Log(10)
                            J1 = (-2 * g) ^ (-2)
                        Next
                        ' As in case 5, Diam and Q reflect the f used at the start of the last
                        ' pass, one update behind the f shown in label 88.
                        lblcs_resultados22.Text = D
                        lblcs_resultados33.Text = y
                        lblcs_resultados44.Text = b * 1000
                        lblcs_resultados55.Text = v
                        lblcs_resultados66.Text = Diam
                        lblcs_resultados77.Text = Q
                        lblcs_resultados88.Text = Math.Round(J1, 5)
                        Relatório()
                End Select
            End If
        End If
    End Sub
End Class
