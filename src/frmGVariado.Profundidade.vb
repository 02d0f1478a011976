' Computes a gradually varied flow surface profile for an open channel by stepping the depth in
' fixed increments. It first classifies the curve from normal depth, critical depth, initial depth
' and bed slope. It then checks the chosen step against the distance to the limiting depth and
' steps from the initial depth until the limiting depth is reached. Each section's area, wetted
' perimeter, hydraulic radius, velocity, specific energy and Froude number come from Esc_Livres,
' and the cumulative distance comes from the energy change divided by the difference between bed
' slope and friction slope. Results are passed to Impressão and stored in the shared fields;
' incompatible data instead ends in a warning that sets Erro and existeErro.
Imports System
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports System.Math
Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' K picks the section shape (1 rectangular, 2 trapezoidal, 3 triangular, 4 circular, per Forma
    ''' below). Yi and Yc can be changed when the start depth is snapped onto a limit, and i is
    ''' overwritten from txtgv_variável3, so callers see those ByRef values change.
    ''' </summary>
    Public Sub GV_Profundidade(ByRef K As Short, ByVal Yn As Object, ByRef Yc As Single, ByRef Yi As Single, ByRef Cte As Single, ByRef i As Single)
        Dim Ai As Single, Af As Single, Vi As Single, Vf As Single, Ds As Single
        Dim Tempx As Short, Posição As Short, Segue As Short, contador As Short
        Dim Diâmetro As Single, Variável1 As Single, Variável2 As Single, Variável4 As Single, Variável6 As Single
        Dim Pii As Double, Pif As Double, Sei As Double, Sef As Double, Cosseno As Double
        Dim BInicial As Single, B As Single, Bs As Single, Bf As Single, Largura As Single
        Dim EnergiaI As Single, EnergiaF As Single, AreaMédia As Single, RhMédio As Single, Sa As Single
        Dim PerímetroI As Single, PerímetroF As Single, Rhi As Single, Rhf As Single
        Dim Estilo As Object, Mensagem As Object, Título As Object
        Dim Texto As Object = Nothing
        Dim Intervalo As Object = Nothing
        Dim Temp3 As Object = Nothing
        ' All arrays are indexed by section number starting at 1. Index 0 stays zero and serves as
        ' the base of the cumulative distance sums. Segue must stay below the array bound.
        Dim DifY(100000) As Single, Yf(100000) As Single, Vv(100000) As Single, Freude(100000) As Single
        Dim DifAux(100000) As Single, Perfil(100000) As Single, VvAux(100000) As Single, FreudeAux(100000) As Single
        Dim Forma As String = Nothing
        ' Sentinel: a Yn of exactly 10000 sends classification to the horizontal/adverse branch,
        ' which uses only the sign of i.
        Dim Ve As Integer = 10000
        ' Temp drops to 0 only in the single-section case, where the curve label shows "-" instead
        ' of Tipo.
        Dim Temp As Integer = 1

        ' With the sentinel, i = 0 gives "H" and i < 0 gives "A", plus suffix 2 above Yc or 3
        ' below it. Yi equal to Yc leaves the bare letter, and a positive i leaves Tipo as it was.
        If Ve = Yn Then
            If i = 0 Then
                Tipo = "H"
                If Yi > Yc Then Tipo = Tipo & "2"
                If Yi < Yc Then Tipo = Tipo & "3"
            ElseIf i < 0 Then
                Tipo = "A"
                If Yi > Yc Then Tipo = Tipo & "2"
                If Yi < Yc Then Tipo = Tipo & "3"
            End If
        ElseIf Yn > Yc Then
            ' Yn and Yc closer than 0.001 are handled as the critical case at label 1, e.g. Yn =
            ' 1.0004 with Yc = 1.0.
            If Abs(Yn - Yc) < 0.001 Then GoTo 1
            Tipo = "M"
            ' Mild zones: 1 at or above Yn, 2 from Yc up to Yn, 3 below Yc. Example: Yn = 1.2, Yc
            ' = 0.8, Yi = 1.0 gives "M2".
            If Yi >= Yn Then Tipo = Tipo & "1"
            If ((Yi >= Yc) And (Yi < Yn)) Then Tipo = Tipo & "2"
            If Yi < Yc Then Tipo = Tipo & "3"
        ElseIf Yn < Yc Then
            If Abs(Yn - Yc) < 0.001 Then GoTo 1
            ' Steep zones (Yn < Yc): 1 at or above Yc, 2 from Yn up to Yc, 3 below Yn.
            Tipo = "S"
            If Yi >= Yc Then Tipo = Tipo & "1"
            If ((Yi >= Yn) And (Yi < Yc)) Then Tipo = Tipo & "2"
            If Yi < Yn Then Tipo = Tipo & "3"
        ElseIf Yn = Yc Then
1:          Tipo = "C"
            ' Yi equal to Yc here leaves "C", which matches none of the later cases, so no profile
            ' is stepped.
            If Yi > Yc Then Tipo = Tipo & "1"
            If Yi < Yc Then Tipo = Tipo & "3"
        End If
        'Se existir erro, ou se a variação entre Yn e Yc for muito pequena
        'a variável será arbitrada.
        Select Case Tipo
            ' These curves approach Yn. If the step exceeds the gap, a start within 0.01 of Yn is
            ' snapped onto Yn (single-section result); otherwise the error block runs. Example: Yi
            ' = 1.005, Yn = 1.0, Cte = 0.05 snaps; Yi = 1.2 with Cte = 0.5 errors.
            Case "M1", "S2", "S3"
                If Cte > Abs(Yi - Yn) Then
                    If Abs(Yi - Yn) < 0.01 Then Yi = Yn Else GoTo 2
                End If
                ' Steps below 0.0099 are rejected even when they fit the gap.
                If Cte < 0.0099 Then GoTo 2
            ' Same check for curves that approach Yc.
            Case "M2", "M3", "S1", "H2", "H3", "A2", "A3"
                If Cte > Abs(Yi - Yc) Then
                    If Abs(Yi - Yc) < 0.01 Then Yi = Yc Else GoTo 2
                End If
                If Cte < 0.0099 Then GoTo 2
            Case "C1", "C3"
                ' C1 and C3 are checked against both limits. Snapping sets Yc to Yn as well, so
                ' Yi, Yc and Yn end up equal.
                If (Cte > Abs(Yi - Yn)) Or (Cte > Abs(Yi - Yc)) Then
                    If (Abs(Yi - Yn) < 0.01) Or (Abs(Yi - Yc) < 0.01) Then
                        Yc = Yn
                        Yi = Yc
                    Else
                        GoTo 2
                    End If
                End If
                If Cte < 0.0099 Then GoTo 2
        End Select

        Select Case Tipo
            ' Curves whose depth falls toward the limit; Tempx = 3 marks decreasing steps.
            Case "M1", "M2", "S1", "S2", "H2", "A2", "C1"
                ' Start already on a limit: no stepping is done. Section 1 gets the limiting
                ' depth, and the jump to label 3 reads the section inputs before the block after
                ' it computes that one section and prints.
                If (Yi = Yc) Or (Yi = Yn) Then
                    'Inicialização das variáveis:
                    Temp = 0
                    Sei = Yi
                    Sef = Yi
                    'Y inicial na seção 1:
                    Select Case Tipo
                        Case "M1", "S2", "C1"
                            Yf(1) = Yn
                        Case "M2", "S1", "H2", "A2"
                            Yf(1) = Yc
                    End Select
                    'Y intermediárias nas seções subsequentes:
                    DifY(1) = 0
                    Segue = 2
                    GoTo 3
                End If
                ' The first target depth is one step below the start.
                Sei = Yi
                Sef = Yi - Cte
                Tempx = 3
            ' Curves whose depth rises toward the limit; Tempx = 1 marks increasing steps.
            Case "M3", "S3", "H3", "A3", "C3"
                If (Yi = Yc) Or (Yi = Yn) Then
                    'Inicialização das variáveis:
                    Temp = 0
                    Sei = Yi
                    Sef = Yi
                    'Y inicial na seção 1:
                    Select Case Tipo
                        Case "S3", "C3"
                            Yf(1) = Yn
                        Case "M3", "H3", "A3"
                            Yf(1) = Yc
                    End Select
                    'Y intermediárias nas seções subsequentes:
                    DifY(1) = 0
                    Segue = 2
                    GoTo 3
                End If
                Sei = Yi
                Sef = Yi + Cte
                Tempx = 1
        End Select
        ' Temp3 becomes 1 once a depth has been clamped onto the limit. Nothing resets it, so it
        ' ends the stepping loops.
        Temp3 = 0
        'Anulando eventual erro de cálculo no valor da profundidade inicial Y1:
        Segue = 2
        ' This test is false only when Sef equals both Yn and Yc. Section 1 is the start depth at
        ' zero distance.
        If (Sef <> Yn) Or Not (Sef = Yc) Then
            Yf(1) = Yi
            DifY(1) = 0
        End If
3:
        ' Argument roles for Esc_Livres.Área differ by shape. Rectangular gets (width, depth, 0),
        ' trapezoidal gets (txt4, depth, txt5), triangular gets (depth, txt4, 0), and circular
        ' gets (angle, diameter, 0).
        Select Case K - 1
            Case 0
                Variável1 = CSng(Me.txtgv_variável1.Text)
                Variável2 = CSng(Me.txtgv_variável2.Text)
                i = CSng(Me.txtgv_variável3.Text)
                Largura = CSng(Me.txtgv_variável4.Text)
                BInicial = Largura
                B = Sei
                Bs = 0
                Forma = "Retangular"
                Bf = Sef
            Case 1
                Variável1 = CSng(Me.txtgv_variável1.Text)
                Variável2 = CSng(Me.txtgv_variável2.Text)
                i = CSng(Me.txtgv_variável3.Text)
                Variável4 = CSng(Me.txtgv_variável4.Text)
                Variável6 = CSng(Me.txtgv_variável5.Text)
                BInicial = Variável4
                B = Sei
                Bs = Variável6
                Forma = "Trapezoidal"
                Bf = Sef
            Case 2
                Variável1 = CSng(Me.txtgv_variável1.Text)
                Variável2 = CSng(Me.txtgv_variável2.Text)
                i = CSng(Me.txtgv_variável3.Text)
                Variável6 = CSng(Me.txtgv_variável4.Text)
                BInicial = Sei
                B = Variável6
                Bs = 0
                Forma = "Triangular"
                Bf = Sef
            Case 3
                Variável1 = CSng(Me.txtgv_variável1.Text)
                Variável2 = CSng(Me.txtgv_variável2.Text)
                i = CSng(Me.txtgv_variável3.Text)
                Diâmetro = CSng(Me.txtgv_variável4.Text)
                ' For the circle, BInicial and Bf start from Pii and Pif. The angle is computed
                ' from the depth before each area call below.
                BInicial = Pii
                B = Diâmetro
                Bs = 0
                Forma = "Circular"
                Bf = Pif
        End Select
        ' Single-section case: only velocity and Froude number of section 1 are needed, with
        ' distance already zero.
        If (Yi = Yc) Or (Yi = Yn) Then
            'Inicialização das variáveis:
            Select Case K - 1
                Case 0, 1
                    Ai = Esc_Livres.Área(BInicial, B, Bs, Forma)
                    Vi = Esc_Livres.Velocidade(Variável1, Ai)
                    Vv(1) = Vi
                    ' A rectangle's hydraulic depth uses the width itself, while the trapezoid
                    ' first computes its surface width.
                    If K = 1 Then Ds = Esc_Livres.Profundidade_Hidráulica(Ai, BInicial) Else Largura = Esc_Livres.Largura_Superficial(BInicial, B, Bs, Forma) : Ds = Esc_Livres.Profundidade_Hidráulica(Ai, Largura)
                    Freude(1) = Esc_Livres.Froude(Vi, Ds)
                    GoTo 4
                Case 2, 3
                    If K = 4 Then
                        ' The wetted angle is 2·arccos(1 − 2y/D) converted to degrees. For
                        ' example, y = D/2 gives a cosine of 0 and an angle of 180.
                        Cosseno = 1 - (2 * (Sei / Diâmetro))
                        BInicial = 2 * (System.Math.Atan(-Cosseno / System.Math.Sqrt(-Cosseno * Cosseno + 1)) + 2 * System.Math.Atan(1))
                        BInicial = (BInicial * 180) / 3.141592654#
                    End If
                    Ai = Esc_Livres.Área(BInicial, B, Bs, Forma)
                    Vi = Esc_Livres.Velocidade(Variável1, Ai)
                    Vv(1) = Vi
                    Largura = Esc_Livres.Largura_Superficial(BInicial, B, Bs, Forma)
                    Ds = Esc_Livres.Profundidade_Hidráulica(Ai, Largura)
                    Freude(1) = Esc_Livres.Froude(Vi, Ds)
                    GoTo 4
            End Select
        End If
        ' Step loop for rectangular and trapezoidal shapes, where B is the start depth and Bf the
        ' end depth of the current reach.
        Select Case K - 1
            Case 0, 1
                ' Ends only when Bf equals Yn or Yc exactly, which the clamps below ensure by
                ' assigning those values directly.
                Do While (Bf <> Yn) And Not (Bf = Yc)
                    Do
                        'Cálculo das grandezas na primeira seção:
                        Ai = Esc_Livres.Área(BInicial, B, Bs, Forma)
                        PerímetroI = Esc_Livres.Perímetro_Molhado(BInicial, B, Bs, Forma)
                        Rhi = Esc_Livres.Raio_Hidráulico(Ai, PerímetroI)
                        Vi = Esc_Livres.Velocidade(Variável1, Ai)
                        EnergiaI = Esc_Livres.Energia_Específica(B, Vi)
                        ' Segue = 2 means the first reach, so the start section's velocity and
                        ' Froude number fill slot 1.
                        If Segue = 2 Then
                            Vv(1) = Vi
                            Select Case K - 1
                                Case 0
                                    Ds = Esc_Livres.Profundidade_Hidráulica(Ai, BInicial)
                                Case 1
                                    Largura = Esc_Livres.Largura_Superficial(BInicial, B, Bs, Forma)
                                    Ds = Esc_Livres.Profundidade_Hidráulica(Ai, Largura)
                            End Select
                            Freude(1) = Esc_Livres.Froude(Vi, Ds)
                        End If
                        Do
                            Af = Esc_Livres.Área(BInicial, Bf, Bs, Forma)
                            PerímetroF = Esc_Livres.Perímetro_Molhado(BInicial, Bf, Bs, Forma)
                            Rhf = Esc_Livres.Raio_Hidráulico(Af, PerímetroF)
                            Vf = Esc_Livres.Velocidade(Variável1, Af)
                            EnergiaF = Esc_Livres.Energia_Específica(Bf, Vf)
                            Vv(Segue) = Vf
                            Select Case K - 1
                                Case 0
                                    Ds = Esc_Livres.Profundidade_Hidráulica(Af, BInicial)
                                Case 1
                                    Largura = Esc_Livres.Largura_Superficial(BInicial, Bf, Bs, Forma)
                                    Ds = Esc_Livres.Profundidade_Hidráulica(Af, Largura)
                            End Select
                            Freude(Segue) = Esc_Livres.Froude(Vf, Ds)
                            AreaMédia = Esc_Livres.Média(Ai, Af)
                            RhMédio = Esc_Livres.Média(Rhi, Rhf)
                            ' Friction slope from Variável2, Variável1, the mean hydraulic radius
                            ' and the mean area of the two sections.
                            Sa = (Variável2 * Variável1) ^ 2 / (RhMédio ^ (4 / 3) * AreaMédia ^ 2)
                            ' Reach length is |ΔE / (i − Sa)|, added to the previous total.
                            ' Example: ΔE = −0.02, i = 0.001, Sa = 0.003 gives 10 more length
                            ' units.
                            DifY(Segue) = Abs((EnergiaF - EnergiaI) / (i - Sa)) + DifY(Segue - 1)
                            Yf(Segue) = Bf
                            ' A falling depth that passed its limit is clamped onto it. GoTo Mudar
                            ' repeats the inner loop at the same Segue, so the clamped section
                            ' overwrites the overshooting one.
                            If Tempx = 3 Then
                                Select Case Tipo
                                    Case "M1", "C1", "S2"
                                        If Bf < Yn Then
                                            Bf = Yn
                                            Temp3 = 1
                                            GoTo Mudar
                                        End If
                                    Case "M2", "S1", "H2", "A2"
                                        If Bf < Yc Then
                                            Bf = Yc
                                            Temp3 = 1
                                            GoTo Mudar
                                        End If
                                End Select
                            End If
                            ' A rising depth that passed its limit is clamped and recomputed the
                            ' same way. On the repeat pass Bf equals the limit and the loop exits.
                            If Tempx = 1 Then
                                Select Case Tipo
                                    Case "M3", "H3", "A3"
                                        If Bf > Yc Then
                                            Bf = Yc
                                            Temp3 = 1
                                        Else
                                            Exit Do
                                        End If
                                    Case "S3", "C3"
                                        If Bf > Yn Then
                                            Bf = Yn
                                            Temp3 = 1
                                        Else
                                            Exit Do
                                        End If
                                    Case Else
                                        Exit Do
                                End Select
                            Else
                                Exit Do
                            End If
Mudar:
                        Loop
                        ' When not clamped, the end depth becomes the next start and the target
                        ' moves one more step.
                        If Temp3 = 0 Then
                            B = Bf
                            If Tempx = 1 Then Bf = B + Cte
                            If Tempx = 3 Then Bf = B - Cte
                            ' A target at or below zero is replaced by the limiting depth. Segue
                            ' advances first, so that final reach gets its own slot.
                            If Bf <= 0 Then
                                Select Case Tipo
                                    Case "M1", "S2", "C1"
                                        Bf = Yn
                                        Temp3 = 1
                                        Segue = Segue + 1
                                    Case "M2", "S1", "H2", "A2"
                                        Bf = Yc
                                        Temp3 = 1
                                        Segue = Segue + 1
                                    Case Else
                                        Exit Do
                                End Select
                            Else
                                Exit Do
                            End If
                        Else
                            Exit Do
                        End If
                    Loop
                    ' One slot per completed reach; the outer test then checks whether Bf reached
                    ' a limit.
                    Segue = Segue + 1
                Loop
            Case 2, 3
                ' For triangle and circle the depths are carried in Sei and Sef, while BInicial
                ' and Bf hold the triangle's depths or the circle's angles.
                Do While Not (Sef = Yc) And (Sef <> Yn)
                    Do
                        ' The circle's start angle is recomputed from Sei on every pass because
                        ' Sei changes each reach.
                        If K = 4 Then
                            Cosseno = 1 - (2 * (Sei / Diâmetro))
                            BInicial = 2 * (System.Math.Atan(-Cosseno / System.Math.Sqrt(-Cosseno * Cosseno + 1)) + 2 * System.Math.Atan(1))
                            BInicial = (BInicial * 180) / 3.141592654#
                        End If
                        Ai = Esc_Livres.Área(BInicial, B, Bs, Forma)
                        PerímetroI = Esc_Livres.Perímetro_Molhado(BInicial, B, Bs, Forma)
                        Rhi = Esc_Livres.Raio_Hidráulico(Ai, PerímetroI)
                        Vi = Esc_Livres.Velocidade(Variável1, Ai)
                        ' Specific energy uses the depths Sei and Sef, since B holds the side
                        ' value or the diameter for these shapes.
                        EnergiaI = Esc_Livres.Energia_Específica(Sei, Vi)
                        If Segue = 2 Then
                            Vv(1) = Vi
                            Largura = Esc_Livres.Largura_Superficial(BInicial, B, Bs, Forma)
                            Ds = Esc_Livres.Profundidade_Hidráulica(Ai, Largura)
                            Freude(1) = Esc_Livres.Froude(Vi, Ds)
                        End If
                        Do
                            If K = 4 Then
                                Cosseno = 1 - (2 * (Sef / Diâmetro))
                                Bf = 2 * (System.Math.Atan(-Cosseno / System.Math.Sqrt(-Cosseno * Cosseno + 1)) + 2 * System.Math.Atan(1))
                                Bf = (Bf * 180) / 3.141592654#
                            End If
                            Af = Esc_Livres.Área(Bf, B, Bs, Forma)
                            PerímetroF = Esc_Livres.Perímetro_Molhado(Bf, B, Bs, Forma)
                            Rhf = Esc_Livres.Raio_Hidráulico(Af, PerímetroF)
                            Vf = Esc_Livres.Velocidade(Variável1, Af)
                            EnergiaF = Esc_Livres.Energia_Específica(Sef, Vf)
                            Vv(Segue) = Vf
                            Largura = Esc_Livres.Largura_Superficial(Bf, B, Bs, Forma)
                            Ds = Esc_Livres.Profundidade_Hidráulica(Af, Largura)
                            Freude(Segue) = Esc_Livres.Froude(Vf, Ds)
                            AreaMédia = Esc_Livres.Média(Ai, Af)
                            RhMédio = Esc_Livres.Média(Rhi, Rhf)
                            Sa = (Variável2 * Variável1) ^ 2 / (RhMédio ^ (4 / 3) * AreaMédia ^ 2)
                            DifY(Segue) = Abs((EnergiaF - EnergiaI) / (i - Sa)) + DifY(Segue - 1)
                            Yf(Segue) = Sef
                            If Tempx = 3 Then
                                Select Case Tipo
                                    Case "M1", "C1", "S2"
                                        If Sef < Yn Then
                                            Sef = Yn
                                            ' The triangle keeps Bf equal to the clamped depth
                                            ' because its area takes depth as the first argument.
                                            If K = 3 Then Bf = Sef
                                            Temp3 = 1
                                            GoTo Aqui
                                        End If
                                    Case "M2", "S1", "H2", "A2"
                                        If Sef < Yc Then
                                            Sef = Yc
                                            If K = 3 Then Bf = Sef
                                            Temp3 = 1
                                            GoTo Aqui
                                        End If
                                End Select
                            End If
                            If Tempx = 1 Then
                                Select Case Tipo
                                    Case "M3", "H3", "A3"
                                        If Sef > Yc Then
                                            Sef = Yc
                                            If K = 3 Then Bf = Sef
                                            Temp3 = 1
                                        Else
                                            Exit Do
                                        End If
                                    Case "S3", "C3"
                                        If Sef > Yn Then
                                            Sef = Yn
                                            If K = 3 Then Bf = Sef
                                            Temp3 = 1
                                        Else
                                            Exit Do
                                        End If
                                    Case Else
                                        Exit Do
                                End Select
                            Else
                                Exit Do
                            End If
Aqui:
                        Loop
                        ' Same advance as above, using Sei and Sef.
                        If Temp3 = 0 Then
                            Sei = Sef
                            If Tempx = 1 Then Sef = Sei + Cte
                            If Tempx = 3 Then Sef = Sei - Cte
                            If Sef <= 0 Then
                                Select Case Tipo
                                    Case "M1", "C1", "S2"
                                        Sef = Yn
                                        ' For the triangle both depth arguments follow the new
                                        ' reach.
                                        If K = 3 Then BInicial = Sei : Bf = Sef
                                        Temp3 = 1
                                        Segue = Segue + 1
                                    Case "M2", "S1", "H2", "A2"
                                        Sef = Yc
                                        If K = 3 Then BInicial = Sei : Bf = Sef
                                        Temp3 = 1
                                        Segue = Segue + 1
                                    Case Else
                                        Exit Do
                                End Select
                            Else
                                Exit Do
                            End If
                        Else
                            ' After a clamp the update at the next statement is skipped and the
                            ' loop only advances Segue.
                            GoTo Seguir
                        End If
                    Loop
                    ' Tempx is always 1 or 3 here, so this applies to the triangle alone, moving
                    ' its area arguments to the next reach.
                    If (Tempx = 1 And K = 3) Or (Tempx = 3 And K = 3) Then BInicial = Sei : Bf = Sef
Seguir:
                    Segue = Segue + 1
                Loop
        End Select
        ' Fills the shared depth arrays for each computed section.
        For contador = 1 To Segue - 1
            ' H and A curves arise only with the sentinel Yn, so no normal depth is stored for
            ' them.
            If Not Tipo = "H2" And Not Tipo = "H3" And Not Tipo = "A2" And Not Tipo = "A3" Then ProfNormal(contador) = Yn
            ProfCrítico(contador) = Yc
        Next
        'Transferência de valores para vetores somente utilizados no programa Profundidade:
        If Tipo = "M1" Or Tipo = "S1" Or Tipo = "C1" Then
            ' For M1, S1 and C1 the sections are reversed. Reach lengths are taken back to front
            ' and the depths, velocities and Froude numbers are mirrored. Example: totals 0, 2, 5
            ' become lengths 3, 2, 0.
            Posição = Segue
            For contador = 1 To Segue - 1
                If Not Posição = 2 Then DifAux(contador) = DifY(Posição - 1) - DifY(Posição - 2) Else DifAux(contador) = DifY(Posição - 1)
                Perfil(Posição - 1) = Yf(contador)
                VvAux(Posição - 1) = Vv(contador)
                FreudeAux(Posição - 1) = Freude(contador)
                Posição = Posição - 1
            Next
            Posição = Segue
            For contador = 1 To Segue - 1
                ' Rebuilds the running totals from the reversed lengths; index 0 is zero. The
                ' example above gives 0, 3, 5.
                DifY(contador) = DifAux(contador - 1) + DifY(contador - 1)
                Yf(contador) = Perfil(contador)
                Vv(contador) = VvAux(contador)
                Freude(contador) = FreudeAux(contador)
                Posição = Posição - 1
            Next
        End If
4:
        'Impressão dos valores calculados:
        Call Impressão(DifY, Yf, Vv, Freude, Segue - 1)
        ' The "-" label marks the single-section case.
        If Temp = 0 Then
            lblgv_tipocurva.Text = "-"
        Else
            lblgv_tipocurva.Text = Tipo
        End If
        profundidadeNormal = Yn
        profundidadeCritica = Yc
        ' Keeps the success path out of the warning block.
        Exit Sub
2:
        ' With BT = 0 the warning is always shown; with BT = 1 it appears, and existeErro is set,
        ' only when tab 1 is selected. Both cases set Erro to 6.
        Select Case BT
            Case 0
                Select Case Tipo
                    Case "M1", "S2", "S3", "C1", "C3"
                        ' Upper bound offered is the gap minus 0.001, e.g. Yi = 1.2, Yn = 1.0
                        ' gives 0.199. A gap of 0.011 or less asks for exactly 0.01.
                        If Abs(Yi - Yn) - 0.001 > 0.01 Then
                            Intervalo = CSng(Abs(Yi - Yn) - 0.001)
                            Texto = "estar entre 0.01 e"
                        Else
                            Intervalo = 0.01
                            Texto = "ser igual a"
                        End If
                    Case "M2", "M3", "S1", "H2", "H3", "A2", "A3"
                        If Abs(Yi - Yc) - 0.001 > 0.01 Then
                            Intervalo = CSng(Abs(Yi - Yc) - 0.001)
                            Texto = "estar entre 0.01 e"
                        Else
                            Intervalo = 0.01
                            Texto = "ser igual a"
                        End If
                End Select
                Erro = 6
                Mensagem = "Dados incompatíveis para resolução do problema! O intervalo a ser arbitrado deve" & Space(1) & Texto & Space(1) & Round(Intervalo, 3) & Space(1) & "!"
                Estilo = MsgBoxStyle.Information
                Título = "Aviso!"
                MsgBox(Mensagem, Estilo, Título)
                existeErro = True
            Case 1
                Erro = 6
                Select Case Tipo
                    Case "M1", "S2", "S3", "C1", "C3"
                        If Abs(Yi - Yn) - 0.001 > 0.01 Then
                            Intervalo = CSng(Abs(Yi - Yn) - 0.001)
                            Texto = "estar entre 0.01 e"
                        Else
                            Intervalo = 0.01
                            Texto = "ser igual a"
                        End If
                    Case "M2", "M3", "S1", "H2", "H3", "A2", "A3"
                        ' Same bound for curves limited by Yc.
                        If Abs(Yi - Yc) - 0.001 > 0.01 Then
                            Intervalo = CSng(Abs(Yi - Yc) - 0.001)
                            Texto = "estar entre 0.01 e"
                        Else
                            Intervalo = 0.01
                            Texto = "ser igual a"
                        End If
                End Select
                ' Only this tab index produces the message and the error flag.
                If SSTabgv.SelectedIndex = 1 Then
                    Mensagem = "Dados incompatíveis para resolução do problema! O intervalo a ser arbitrado deve" & Space(1) & Texto & Space(1) & Round(Intervalo, 3) & Space(1) & "!"
                    Estilo = MsgBoxStyle.Information
                    Título = "Aviso!"
                    MsgBox(Mensagem, Estilo, Título)
                    existeErro = True
                End If
        End Select
    End Sub

End Class
