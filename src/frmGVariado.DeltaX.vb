' Computes a gradually varied flow surface profile by advancing a fixed distance step at a time
' and solving for the depth at each step, then passes the distances, depths, velocities and Froude
' numbers to Impressão. GV_DeltaX first classifies the profile (M, S, C, H or A, with zone 1–3)
' from the normal, critical and initial depths, then picks a flow regime and a starting depth. Its
' loop gets each new depth from Newton_Raphson and reads the channel section from the form's text
' boxes to get area, wetted perimeter, velocity, specific energy and Froude number. A step that
' would cross the limiting depth is clamped and its length recomputed by an energy balance. The
' form-level Tipo, K, BT, ProfNormal and ProfCrítico are shared with the rest of the class.
Imports System.Math
Imports System.Windows.Forms
Imports System.Windows
Imports System.Drawing.Printing
Imports System.IO.File
Imports System.IO.StreamReader

Imports System.Runtime.InteropServices


Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form


#Region "subrotinas associadas ao cálculo do PAV Gradualmente Variado"

    ''' <summary>
    ''' Cte is the distance added per step, K selects the section shape and Tipo receives the
    ''' profile code. Yc, Yi and i are ByRef, so snapping Yc or Yi and re-reading i from the text
    ''' box change the caller's values.
    ''' </summary>
    Sub GV_DeltaX(ByVal Yn As Single, ByRef Yc As Single, ByRef Yi As Single, ByRef Cte As Single, ByRef i As Single)

        Dim LarguraFundo, A1, A2, g, B1, B2 As Single
        Dim Rh1, Rh2, Rhmed As Single
        Dim Y, z As Double
        Dim Yb() As Single
        Dim flag As Short
        Dim Talude, CEI, CEF, Amed, imed As Single
        Dim h() As Single
        Dim Y2 As Object
        Dim R2 As Object = Nothing
        Dim Dist() As Single ' declara como varíavel a distância entre os tramos
        Dim n2 As Integer
        Dim g1 As Object
        Dim Cont As Object
        Dim Vel1() As Single
        Dim Nomes() As Single
        Dim R1 As Object = Nothing
        Dim BB As String = Nothing
        Dim V1, V2, Froud, K1, T1 As Single
        Dim Teta1, Teta2, Aux As Double
        Dim Vazão, Rugosidade As Single
        Dim Msg, Estilo, Título As Object


        ' The arrays use indexes 1 to Ki-1, so a profile can hold up to about 100000 stations;
        ' index 0 is never written and stays zero.
        ReDim Yb(100000)
        ReDim h(100000)
        Dim Velocidades() As Single
        ReDim Velocidades(100000)
        Dim Froudes() As Single
        ReDim Froudes(100000)
        Dim crit() As Single
        ReDim Dist(100000)
        ReDim crit(100000)
        ReDim Vel1(100000)
        ReDim Nomes(100000)
        ' Yn equal to this value means there is no normal depth, which selects the horizontal (i =
        ' 0) or adverse (i < 0) families.
        n2 = 10000
        Dim Ki As Short


        ' The sentinel case is tested first, so Yn = 10000 never reaches the comparisons with Yc.
        Select Case Yn
            Case n2
                Select Case i
                    Case 0
                        Tipo = "H"
                        If Yi > Yc Then
                            Tipo = Tipo & "2"
                        End If
                        If Yi < Yc Then
                            Tipo = Tipo & "3"
                        End If
                    Case Is < 0
                        Tipo = "A"
                        If Yi > Yc Then
                            Tipo = Tipo & "2"
                        End If
                        If Yi < Yc Then
                            Tipo = Tipo & "3"
                        End If
                End Select
            Case Is > Yc
                ' A normal depth within 0.001 of critical jumps to label 1 and is classified as
                ' critical (C). For example, Yn = 1.2004 and Yc = 1.2 give C.
                If Math.Abs(Yn - Yc) < 0.001 Then GoTo 1
                Tipo = "M"
                If Yi > Yn Then
                    Tipo = Tipo & "1"
                End If
                If Yi > Yc And Yi < Yn Then
                    Tipo = Tipo & "2"
                End If
                If Yi < Yc Then
                    Tipo = Tipo & "3"
                End If
            ' Steep channel: zone 1 lies above Yc, zone 2 between Yn and Yc, and zone 3 below Yn.
            Case Is < Yc
                If (Math.Abs(Yn - Yc) < 0.001) Then GoTo 1
                Tipo = "S"
                If Yi > Yc Then
                    Tipo = Tipo & "1"
                End If
                If Yi > Yn And Yi < Yc Then
                    Tipo = Tipo & "2"
                End If
                If Yi < Yn Then
                    Tipo = Tipo & "3"
                End If
                'igual a ycr 
            Case Yc
1:
                Tipo = "C"
                If Yi > Yc Then
                    Tipo = Tipo & "1"
                End If
                If Yi < Yc Then
                    Tipo = Tipo & "3"
                End If
        End Select
        '-------------------------------
        Select Case Tipo
            ' An initial depth within 0.01 of the depth the profile tends toward is snapped onto
            ' it, so the exact-equality test below catches it.
            Case "M1", "S2", "S3"
                If Math.Abs(Yi - Yn) < 0.01 Then Yi = Yn
            Case "M2", "M3", "S1", "H2", "H3", "A2", "A3"
                If Math.Abs(Yi - Yc) < 0.01 Then Yi = Yc
            Case "C1", "C3"
                If (Math.Abs(Yi - Yn) < 0.01 Or Math.Abs(Yi - Yc) < 0.01) Then
                    ' For C1 and C3 the critical depth is overwritten with the normal depth, which
                    ' also reaches the caller through ByRef.
                    Yc = Yn
                    Yi = Yc
                End If
        End Select
        '---------------------------------
        If Yi = Yc Or Yi = Yn Then
            Y = Yi
            z = Yi
            Yb(1) = Yi
            h(1) = 0
            Ki = 2
            flag = 1
            GoTo 2 'como flag = 1, então o cálculo não será realizado
        End If

        ' Zone 1 and the M2, H2 and A2 curves are listed as subcritical, and the zone 3 curves and
        ' S2 as supercritical.
        Select Case Tipo
            Case "M1", "M2", "S1", "H2", "A2", "C1"
                BB = "Subcrítico"
            Case "M3", "S2", "S3", "H3", "A3", "C3"
                BB = "Supercrítico"
        End Select
        flag = 0
        Ki = 2
        z = 0
        h(1) = 0
        Select Case BB
            Case "Subcrítico"
                Select Case Tipo
                    Case "M1", "S1", "C1"
                        Yb(1) = Yi
                        Y = Yi
                    ' These curves are marched from critical depth toward Yi rather than from Yi.
                    Case "M2", "H2", "A2"
                        Yb(1) = Yc
                        Y = Yc
                End Select
            Case "Supercrítico"
                Yb(1) = Yi
                Y = Yi
        End Select

        ' The test uses exact equality, so the loop ends only because every branch that reaches a
        ' limit assigns Yn, Yc or Yi exactly to z.
        Do While z <> Yn And z <> Yc And z <> Yi

            Select Case BB 'realiza o cáculo para SubCrítico
                Case "Subcrítico"
                    Select Case Tipo
                        Case "M1", "C1"
                            ' Y2 is passed to Newton_Raphson with the current depth. It is moved
                            ' 0.01 past Yn when Y lies on the other side of Yn.
                            Y2 = Yn
                            If Y < Yn Then
                                Y2 = Yn + 0.01
                            End If
                            ' The new depth z is solved for a step of length Cte from depth Y.
                            z = Newton_Raphson(K, Cte, Y, Y2)
                            ' A result within 0.0001 of the target ends the march with a full step
                            ' of length Cte.
                            If (Math.Abs(z - Yn) < 0.0001) Then
                                z = Yn
                                h(Ki) = h(Ki - 1) + Cte
                                Yb(Ki) = z
                                GoTo 2
                            End If
                            ' An overshoot past Yn is clamped to Yn, and flag = 2 makes label 2
                            ' compute the last step's true length.
                            If (z < Yn) Then
                                z = Yn
                                flag = 2
                                GoTo 2
                            End If

                        Case "S1"
                            Y2 = Yc
                            If Y < Yc Then
                                Y2 = Y + 0.01
                            End If
                            z = Newton_Raphson(K, Cte, Y, Y2)
                            If Math.Abs(z - Yc) < 0.0001 Then
                                z = Yc
                                h(Ki) = h(Ki - 1) + Cte
                                Yb(Ki) = z
                                GoTo 2
                            End If
                            If (z < Yc) Then
                                z = Yc
                                flag = 2
                                GoTo 2
                            End If
                        Case "M2", "H2", "A2"
                            Y2 = Yi
                            If (Y > Yi) Then
                                Y2 = Y + 0.01
                            End If
                            z = Newton_Raphson(K, Cte, Y, Y2)
                            If (Math.Abs(z - Yi) < 0.0001) Then
                                z = Yi
                                h(Ki) = h(Ki - 1) + Cte
                                Yb(Ki) = z
                                GoTo 2
                            End If
                            ' A return of -1 from Newton_Raphson is handled like an overshoot.
                            If (z > Yi) Or z = -1 Then
                                z = Yi
                                flag = 2 'quebra o cálculo
                                GoTo 2
                            End If
                    End Select
                    ' On an ordinary step the distance grows by exactly Cte; z is stored at this
                    ' station.
                    h(Ki) = h(Ki - 1) + Cte
                    Yb(Ki) = z
                Case "Supercrítico"
                    Select Case Tipo
                        Case "S3", "C3"
                            Y2 = Yn
                            If Y > Yn Then
                                Y2 = Yn + 0.01
                            End If
                            z = Newton_Raphson(K, Cte, Y, Y2)
                            If (Math.Abs(z - Yn) < 0.0001) Then
                                z = Yn
                                h(Ki) = h(Ki - 1) + Cte
                                Yb(Ki) = z
                                GoTo 2
                            End If
                            If (z > Yn) Or (z = -1) Then
                                z = Yn
                                flag = 2
                                GoTo 2
                            End If

                        Case "M3", "H3", "A3"
                            Y2 = Yc
                            If (Y > Yc) Then
                                Y2 = Yc + 0.01
                            End If
                            z = Newton_Raphson(K, Cte, Y, Y2)
                            If (Math.Abs(z - Yc) < 0.0001) Then
                                z = Yc
                                h(Ki) = h(Ki - 1) + Cte
                                Yb(Ki) = z
                                GoTo 2
                            End If
                            If (z > Yc) Or (z = -1) Then
                                z = Yc
                                flag = 2
                                GoTo 2
                            End If

                        ' S2 is marched downward toward Yn, so Y2 is moved below Y when Y is under
                        ' Yn.
                        Case "S2"
                            Y2 = Yn
                            If (Y < Yn) Then
                                Y2 = Y - 0.01
                            End If
                            z = Newton_Raphson(K, Cte, Y, Y2)
                            If (Math.Abs(z - Yn) < 0.0001) Then
                                z = Yn
                                h(Ki) = h(Ki - 1) + Cte
                                Yb(Ki) = z
                                GoTo 2
                            End If
                            If (z < Yn) Then
                                z = Yn
                                flag = 2
                                GoTo 2
                            End If
                    End Select

                    h(Ki) = h(Ki - 1) + Cte
                    Yb(Ki) = z
                ' Reached only when BB was never set, meaning Tipo did not match either regime
                ' list.
                Case Else
                    If z = Yn Or z = Yc Then GoTo 2 Else GoTo 3
            End Select

2:
            ' K - 1 selects rectangular (0), trapezoidal (1), triangular (2) or circular (3).
            ' Inputs are re-read from the text boxes on every pass.
            Select Case K - 1
                Case 0
                    Vazão = txtgv_variável1.Text
                    Rugosidade = txtgv_variável2.Text
                    i = txtgv_variável3.Text
                    ' For the rectangle, imed holds the bottom width, which also serves as its top
                    ' width in the Froude calculation below.
                    imed = txtgv_variável4.Text
                    If flag <> 1 Then
                        A1 = Área(imed, Y, Nothing, "Retangular")
                        B1 = Perímetro_Molhado(imed, Y, Nothing, "Retangular")
                        A2 = Área(imed, z, Nothing, "Retangular")
                        B2 = Perímetro_Molhado(imed, z, Nothing, "Retangular")
                    Else
                        A1 = Área(imed, Y, Nothing, "Retangular")
                        B1 = Perímetro_Molhado(imed, Y, Nothing, "Retangular")
                    End If
                Case 1
                    Vazão = txtgv_variável1.Text
                    Rugosidade = txtgv_variável2.Text
                    i = txtgv_variável3.Text
                    LarguraFundo = txtgv_variável4.Text
                    Talude = txtgv_variável5.Text
                    If flag <> 1 Then
                        A1 = Área(LarguraFundo, Y, Talude, "Trapezoidal")
                        B1 = Perímetro_Molhado(LarguraFundo, Y, Talude, "Trapezoidal")
                        A2 = Área(LarguraFundo, z, Talude, "Trapezoidal")
                        B2 = Perímetro_Molhado(LarguraFundo, z, Talude, "Trapezoidal")
                        ' imed is reused as the top width at the new depth z.
                        imed = Largura_Superficial(LarguraFundo, z, Talude, "Trapezoidal")
                    Else
                        A1 = Área(LarguraFundo, Y, Talude, "Trapezoidal")
                        B1 = Perímetro_Molhado(LarguraFundo, Y, Talude, "Trapezoidal")
                    End If
                Case 2 'identifica o tipo de seção e variáveis que a caracterizam
                    Vazão = txtgv_variável1.Text
                    Rugosidade = txtgv_variável2.Text
                    i = txtgv_variável3.Text
                    Talude = txtgv_variável4.Text
                    If flag <> 1 Then
                        A1 = Área(Y, Talude, Nothing, "Triangular")
                        B1 = Perímetro_Molhado(Y, Talude, Nothing, "Triangular")
                        A2 = Área(z, Talude, Nothing, "Triangular")
                        B2 = Perímetro_Molhado(z, Talude, Nothing, "Triangular")
                        imed = Largura_Superficial(z, Talude, Nothing, "Triangular")
                    Else
                        A1 = Área(Y, Talude, Nothing, "Triangular")
                        B1 = Perímetro_Molhado(Y, Talude, Nothing, "Triangular")
                    End If
                Case 3
                    Vazão = txtgv_variável1.Text
                    Rugosidade = txtgv_variável2.Text
                    i = txtgv_variável3.Text
                    g = txtgv_variável4.Text
                    If flag <> 1 Then
                        ' Aux = 1 - 2y/D, where g holds the diameter. The Atan expression is
                        ' arccos(Aux) written with Atan, and it needs 0 < y < D to keep the root
                        ' nonzero. For y = D/2, Aux = 0, giving 2·(π/2) rad = 180°.
                        Aux = 1 - 2 * (Y / g)
                        Teta1 = 2 * (Atan(-Aux / Sqrt(-Aux * Aux + 1)) + 2 * Atan(1))
                        Teta1 = Teta1 * 180 / 3.141592654
                        A1 = Área(Teta1, g, Nothing, "Circular")
                        B1 = Perímetro_Molhado(Teta1, g, Nothing, "Circular")
                        Aux = 1 - 2 * (z / g)
                        Teta2 = 2 * (Atan(-Aux / Sqrt(-Aux * Aux + 1)) + 2 * Atan(1))
                        Teta2 = Teta2 * 180 / 3.141592654
                        A2 = Área(Teta2, g, Nothing, "Circular")
                        B2 = Perímetro_Molhado(Teta2, g, Nothing, "Circular")
                        imed = Largura_Superficial(Teta2, g, Nothing, "Circular")
                    Else
                        Aux = 1 - 2 * (Y / g)
                        Teta1 = 2 * (Atan(-Aux / Sqrt(-Aux * Aux + 1)) + 2 * Atan(1))
                        Teta1 = Teta1 * 180 / 3.141592654
                        A1 = Área(Teta1, g, Nothing, "Circular")
                        B1 = Perímetro_Molhado(Teta1, g, Nothing, "Circular")
                    End If
            End Select


            ' Hydraulic radius, velocity and specific energy come from the step's starting depth
            ' Y.
            Rh1 = Raio_Hidráulico(A1, B1)

            V1 = Velocidade(Vazão, A1)
            CEI = Energia_Específica(Y, V1)

            ' On the first pass the starting station's own velocity and Froude number are stored
            ' at index 1.
            If Ki = 2 Then
                Velocidades(1) = V1
                T1 = imed
                ' The offset here is K - 2, so 0 is trapezoidal, 1 triangular and 2 circular. A
                ' rectangle keeps T1 = imed, its width.
                Select Case K - 2
                    Case 0
                        T1 = Largura_Superficial(LarguraFundo, Y, Talude, "Trapezoidal")
                    Case 1
                        T1 = Largura_Superficial(Y, Talude, Nothing, "Triangular")
                    Case 2
                        T1 = Largura_Superficial(Teta1, g, Nothing, "Circular")
                End Select
                ' Froud temporarily holds the hydraulic depth A/T before it is turned into a
                ' Froude number.
                Froud = Profundidade_Hidráulica(A1, T1)
                Froudes(1) = Froude(V1, Froud)
                If flag = 1 Then Exit Do
            End If

            If flag <> 1 Then
                Rh2 = Raio_Hidráulico(A2, B2)
                V2 = Velocidade(Vazão, A2)
                CEF = Energia_Específica(z, V2)
                Velocidades(Ki) = V2
                Froud = Profundidade_Hidráulica(A2, imed)
                Froudes(Ki) = Froude(V2, Froud)
                ' Mean area and mean hydraulic radius give the Manning friction slope K1 =
                ' (nQ)²/(Rh^(4/3)A²). For n = 0.015, Q = 2, Rh = 0.5 and A = 2, this gives
                ' 0.0009/1.587 ≈ 0.000567.
                If flag = 2 Then
                    Amed = Média(A1, A2)

                    Rhmed = Média(Rh1, Rh2)
                    K1 = ((Rugosidade * Vazão) ^ 2) / ((Rhmed ^ (4 / 3)) * (Amed ^ 2))
                    ' The clamped step's length is |ΔE/(i - K1)|, added to the previous distance
                    ' in place of Cte.
                    h(Ki) = Math.Abs(((CEF - CEI) / (i - K1))) + h(Ki - 1)
                    Yb(Ki) = z
                End If
            End If

3:
            ' The new depth becomes the start of the next step, and Ki advances to the next
            ' station.
            Y = z
            Ki = Ki + 1

        Loop

        If flag <> 1 Then
            For g1 = 1 To Ki - 1 Step 1
                ' Horizontal and adverse profiles have no normal depth, so their ProfNormal
                ' entries are left unset.
                If Tipo <> "H2" And Tipo <> "H3" And Tipo <> "A2" And Tipo <> "A3" Then ProfNormal(g1) = Yn
                ProfCrítico(g1) = Yc
            Next
            ' For these subcritical curves the stations are reversed, and distances are rebuilt
            ' from zero at the far end.
            If Tipo = "M1" Or Tipo = "S1" Or Tipo = "C1" Or Tipo = "M2" _
                Or Tipo = "H2" Or Tipo = "A2" Then
                Cont = Ki
                For g1 = 1 To Ki - 1 Step 1
                    If (Cont <> 2) Then
                        ' Step lengths are taken in reverse order, and the last step length is
                        ' h(1) = 0. With h = 0, 10, 18 this gives Dist = 8, 10, 0.
                        Dist(g1) = h(Cont - 1) - h(Cont - 2)

                    Else
                        Dist(g1) = h(Cont - 1)
                    End If
                    ' Station g1 moves to index Ki - g1, so the first computed depth ends up last.
                    crit(Cont - 1) = Yb(g1)
                    Vel1(Cont - 1) = Velocidades(g1)
                    Nomes(Cont - 1) = Froudes(g1)
                    Cont = Cont - 1
                Next
                Cont = Ki
                For g1 = 1 To Ki - 1 Step 1
                    ' h(0) and Dist(0) are zero, so the rebuilt distances start at 0. In the
                    ' example above they become 0, 8, 18.
                    h(g1) = Dist(g1 - 1) + h(g1 - 1)
                    Yb(g1) = crit(g1)
                    Velocidades(g1) = Vel1(g1)
                    Froudes(g1) = Nomes(g1)
                    Cont = Cont - 1
                Next
            End If

        End If

        ' Ki - 1 is the number of stations filled.
        Impressão(h, Yb, Velocidades, Froudes, Ki - 1)

        ' Ki = 3 with flag = 2 means the very first step already crossed the limiting depth, so
        ' only the start point and the clamped point exist.
        If flag = 2 And Ki = 3 Then

            ' With BT = 0 the warning always appears; with BT = 1 it is skipped while tab index 1
            ' of SSTabgv is selected.
            Select Case BT
                Case 0
                    If BB = "Subcrítico" Then
                        R1 = "inferior"
                        Select Case Tipo
                            Case "M1", "C1"
                                R2 = "a normal"
                            Case "M2", "H2", "A2", "S1"
                                R2 = "a crítica"

                        End Select
                    End If
                    If BB = "Supercrítico" Then
                        Select Case Tipo
                            Case "M3", "H3", "A3"
                                R1 = "superior"
                                R2 = "a crítica"
                            Case "S3", "C3"
                                R1 = "superior"
                                R2 = "a normal"
                            Case "S2"
                                R1 = "inferior"
                                R2 = "a normal"
                        End Select
                    End If
                    ' R1 says whether the step would go below (inferior) or above (superior) the
                    ' limit, and R2 names that limit as normal or critical.
                    Msg = "O intervalo de discretização arbitrado para o cálculo não pode ser utilizado, pois obteríamos uma profundidade" _
  & Space(1) & R1 & Space(1) & R2 & Space(1) & ", como se verifica no resultado!"
                    Estilo = vbInformation
                    Título = "Aviso!"
                    MsgBox(Msg, Estilo, Título)

                Case 1
                    If SSTabgv.SelectedIndex = 1 Then
                    Else
                        If BB = "Subcrítico" Then
                            R1 = "inferior"
                            Select Case Tipo
                                Case "M1", "C1"
                                    R2 = "a normal"
                                Case "M2", "H2", "A2", "S1"
                                    R2 = "a crítica"

                            End Select
                        End If
                        If BB = "Supercrítico" Then
                            Select Case Tipo
                                Case "M3", "H3", "A3"
                                    R1 = "superior"
                                    R2 = "a crítica"
                                Case "S3", "C3"
                                    R1 = "superior"
                                    R2 = "a normal"
                                Case "S2"
                                    R1 = "inferior"
                                    R2 = "a normal"
                            End Select
                        End If

                        Msg = "O intervalo de discretização arbitrado para o cálculo não pode ser utilizado, pois obteríamos uma profundidade" _
      & Space(1) & R1 & Space(1) & R2 & Space(1) & ", como se verifica no resultado!"
                        Estilo = vbInformation
                        Título = "Aviso!"
                        MsgBox(Msg, Estilo, Título)

                    End If
            End Select
        End If
        ' Impressão has already run, so the profile is output whether or not the warning was
        ' shown.
        Exit Sub

    End Sub
#End Region


End Class
