' Runs the hydraulic steps for a branched water network whose data and results live in the grids
' of frmRedesRamificadas: segment flows, recommended diameters, velocities, head losses and
' pressures, plus checks on the form's input boxes. Steps hand results to each other through grid
' cells. CalQji and Confere fill the flow columns of GridVazoes. Caldia and CalUmax read column 1
' of GridVazoes for diameters and velocities. Calhf1 or Calhf2 turns column 4 into head losses in
' GridPressao column 7, which Pressao chains from the highest start elevation down the segments,
' and ClassUmax and ClassPres then colour cells outside their limits.
Option Strict Off
Option Explicit On

Module Redes
	''' <summary>
	''' numt holds the segment count read from Textrecho. Confere, Caldia, ClassUmax and ClassPres
	''' do not read it themselves, so they use whatever an earlier routine left there, and they loop
	''' zero times while it is still 0.
	''' </summary>
	Private Numno, numt As Integer
	Private A As Double
	Private T As String
	''' <summary>
	''' Pressao, ClassUmax and CalUmax name m, j and H in For statements without As, so those loops
	''' count with these module fields and leave their final values here.
	''' </summary>
	Private X, m, j, H, R As Integer
	Private o As Long
	Private co As Double
	Private s As Long
	Private num, MJA1 As Integer
	''' <summary>
	''' Finds the current decimal separator by turning 2.5 into text and taking its second
	''' character. When that separator is a comma, it swaps the first '.' in the argument for ',';
	''' otherwise it swaps the first ',' for '.'. Only one occurrence changes, so under a comma
	''' culture '1.234,5' becomes '1,234,5', and an argument with neither character comes back as it
	''' was.
	''' </summary>
	Function Configuração_PV11(ByVal Variável As Object) As Object
		Dim Numero, Pont As Object
		Dim Vírgu As String
		Dim V, Num As Byte
		Dim Y As String
		Numero = 2.5
		Numero = Left(Numero, 2)
		Vírgu = Right(Numero, 1)
		If ","=Vírgu Then
			V = InStr(Variável, ".")
			If V > 0 Then
				Y = Variável
				Mid(Y, V, 1) = ","
				Variável = Y
			End If
			Configuração_PV11 = Variável
		Else
			V = InStr(Variável, ",")
			If V > 0 Then
				Y = Variável
				Mid(Y, V, 1) = "."
				Variável = Y
			End If
			Configuração_PV11 = Variável
		End If
	End Function
    ''' <summary>
    ''' Computes each segment's head loss by Hazen-Williams, hf = 10.64·Q^1.85·L / (C^1.85·D^4.87),
    ''' with L from GridTrechos column 3, D from column 4, C from column 5 and Q from GridVazoes
    ''' column 4. Q and D are divided by 1000 to reach m³/s and m, so they are entered in L/s and
    ''' mm. Example: Q = 10, D = 100, L = 100, C = 100 gives about 3.14, written to GridPressao
    ''' column 7 for Pressao.
    ''' </summary>
    Public Sub Calhf1()

        numt = CInt(frmRedesRamificadas.Textrecho.Text)
        frmRedesRamificadas.SSTab1.SelectedIndex = 3
        For Numno As Integer = 0 To numt - 1
            ' lt and e are Integer, so a fractional length or C from the grid is rounded to a
            ' whole number on assignment.
            Dim lt, e As Integer
            Dim dt, vt, hfb As Double
            lt = frmRedesRamificadas.GridTrechos(3, Numno).Value
            dt = frmRedesRamificadas.GridTrechos(4, Numno).Value
            e = frmRedesRamificadas.GridTrechos(5, Numno).Value
            vt = frmRedesRamificadas.GridVazoes(4, Numno).Value
            vt = Configuração_PV(vt)

            vt = vt / 1000
            dt = dt / 1000
            hfb = 10.64 * vt ^ 1.85 * lt / (e ^ 1.85 * dt ^ 4.87)
            hfb = Math.Round(hfb, 2)
            Dim Arr3 As Double
            ' Format yields a two-decimal string, which the assignment parses back to Double with
            ' the current culture before it is stored in the grid.
            Arr3 = CStr(Format(hfb, "###0.00"))
            frmRedesRamificadas.GridPressao(7, Numno).Value = Arr3

        Next Numno

    End Sub
    ''' <summary>
    ''' Computes head loss by Darcy-Weisbach instead, using a Swamee-Jain friction factor.
    ''' GridTrechos column 5 gives the roughness and tempag gives the viscosity used for Reynolds.
    ''' It writes the same GridPressao column 7 as Calhf1, so whichever of the two ran last supplies
    ''' the losses Pressao reads.
    ''' </summary>
    Public Sub Calhf2()

        numt = CInt(frmRedesRamificadas.Textrecho.Text)
        frmRedesRamificadas.SSTab1.SelectedIndex = 3
        For Numno As Integer = 0 To numt - 1
            Dim lt As Integer
            ' This local T hides the module's String field T inside the loop.
            Dim DT, Rt, vt, hfb, T As Double
            lt = frmRedesRamificadas.GridTrechos(3, Numno).Value
            DT = frmRedesRamificadas.GridTrechos(4, Numno).Value
            Rt = Configuração_PV(frmRedesRamificadas.GridTrechos(5, Numno).Value)
            vt = Configuração_PV(frmRedesRamificadas.GridVazoes(4, Numno).Value)
            T = Configuração_PV(frmRedesRamificadas.tempag.Text)
            ' The pipe area in m² is kept in the module field A. Velocity is flow in m³/s over
            ' this area, and Re = v·D/T with D in metres, so T must be a kinematic viscosity in
            ' m²/s.
            A = 3.141592654 * (DT / 1000) ^ 2 / 4
            Dim v, RE, f As Double
            v = vt / 1000 / A
            RE = v * (DT / 1000) / T
            ' Roughness and diameter are both in mm here, so their ratio needs no conversion.
            ' Math.Log is the natural logarithm, which is why the factor is 1.325 and not the 0.25
            ' used with log10: 0.25·(ln 10)² ≈ 1.325.
            f = 1.325 / (Math.Log((Rt / (3.7 * DT) + 5.74 / (RE ^ 0.9)))) ^ 2
            ' The divisor equals 9.81·π², giving hf = 8·f·L·Q² / (g·π²·D⁵) with Q in m³/s and D in
            ' m.
            hfb = (((8 * f) * ((vt / 1000) ^ 2)) / (96.82081919997097 * ((DT / 1000) ^ 5))) * lt
            hfb = Math.Round(hfb, 2)
            hfb = CStr(Format(hfb, "###0.00"))
            frmRedesRamificadas.GridPressao(7, Numno).Value = hfb
        Next Numno

    End Sub
    ''' <summary>
    ''' Builds the flows of every segment in GridVazoes. Column 2 is the flow taken along the
    ''' segment, length times the per-metre flow in GridVazaoMarcha column 1. Column 3 is the flow
    ''' leaving its end, column 1 is the entering flow (column 2 plus column 3), and column 4 is the
    ''' mean of columns 1 and 3. A second pass from the last row to the first adds, to each row's
    ''' end flow, the entering flow of every row that starts at its end node, so demand accumulates
    ''' toward the source.
    ''' </summary>
    Public Sub CalQji()

        Dim qjali As Double
        frmRedesRamificadas.SSTab1.SelectedIndex = 2
        numt = CInt(frmRedesRamificadas.Textrecho.Text)
        For j As Integer = 0 To numt - 1
            Dim QM, lt, Qjm, qjournt, Qjl, qjourntFmt, QjmFmt As Double
            QM = Configuração_PV(frmRedesRamificadas.GridVazaoMarcha(1, j).Value)
            lt = frmRedesRamificadas.GridTrechos(3, j).Value
            qjournt = (lt * QM)
            qjourntFmt = CStr(Format(qjournt, "###0.00"))
            frmRedesRamificadas.GridVazoes(2, j).Value = qjourntFmt
            ' The user's end flow is read from the Tag of column 3, where Comcon keeps it, because
            ' the value is added to below and a second run would add the branch flows again. A
            ' blank end flow counts as zero.
            qjali = 0
            If CStr(frmRedesRamificadas.GridVazoes(3, j).Tag) <> "" Then
                qjali = frmRedesRamificadas.GridVazoes(3, j).Tag
            End If

            Qjm = qjournt + qjali
            QjmFmt = CStr(Format(Qjm, "###0.00"))
            frmRedesRamificadas.GridVazoes(1, j).Value = QjmFmt


            ' With no end flow this mean is half the flow taken along the segment. For example,
            ' 100 m at 0.01 per metre gives column 2 = 1.00, column 1 = 1.00 and column 4 = 0.50.
            Qjl = CDec((Qjm + qjali) / 2)
            Qjl = CStr(Format(Qjl, "###0.00"))
            frmRedesRamificadas.GridVazoes(4, j).Value = Qjl
            frmRedesRamificadas.GridVazoes(3, j).Value = CStr(Format(qjali, "###0.00"))
        Next j
        'Loop para fazer a correção das vazões do último para o primeiro trecho.
        For R As Integer = numt - 1 To 0 Step -1
            Dim rt, rjust1 As Integer
            ' Row R's end node is rjust1. Any row q whose start node rq equals it is fed through
            ' R.
            rt = frmRedesRamificadas.GridTrechos(1, R).Value
            rjust1 = frmRedesRamificadas.GridTrechos(2, R).Value
            For q As Integer = 0 To numt - 1
                Dim rq, rjust2 As Integer
                Dim QM1, QM2, QMMD, QL As Double
                rq = frmRedesRamificadas.GridTrechos(1, q).Value
                rjust2 = frmRedesRamificadas.GridTrechos(2, q).Value
                QM1 = frmRedesRamificadas.GridVazoes(1, q).Value
                QM2 = frmRedesRamificadas.GridVazoes(3, q).Value
                QMMD = (QM1 + QM2) / 2
                QL = frmRedesRamificadas.GridVazoes(4, q).Value
                ' When an earlier R has raised row q's end flow, its stored mean no longer
                ' matches. The mean and entering flow are then rebuilt from column 3, so with rows
                ' listed upstream first, q's entering flow is current before it is added to its
                ' feeder. QM is Integer here, so this mean is rounded to a whole number.
                If QL <> QMMD Then

                    Dim QM As Integer
                    Dim V1, VAj, QMFmt As Double

                    V1 = frmRedesRamificadas.GridVazoes(1, q).Value
                    VAj = frmRedesRamificadas.GridVazoes(3, q).Value

                    QM = CInt((V1 + VAj) / 2)
                    QMFmt = CStr(Format(QM, "###0.00"))
                    frmRedesRamificadas.GridVazoes(4, q).Value = QMFmt
                    Dim QP, qj As Double
                    qj = frmRedesRamificadas.GridVazoes(2, q).Value
                    QP = qj + VAj
                    QP = CStr(Format(QP, "###0.00"))
                    frmRedesRamificadas.GridVazoes(1, q).Value = QP
                End If

                ' Row q starts where row R ends, so q's entering flow is added to R's end flow.
                ' For rows 1→2 and 2→3, each with 1.00 taken, R = 0 with q = 1 sets row 0's end
                ' flow to 1.00, while its columns 1 and 4 stay 1.00 and 0.50 until Confere. If the
                ' cell is blank, qjali keeps its previous value, but the first loop wrote column 3
                ' for every row.
                If rjust1 = rq Then
                    Dim Qmrt, Qma2, Qmat As Double
                    Qmrt = CDec(frmRedesRamificadas.GridVazoes(1, q).Value)
                    If CStr(frmRedesRamificadas.GridVazoes(3, R).Value) <> "" Then
                        qjali = frmRedesRamificadas.GridVazoes(3, R).Value
                    End If
                    Qma2 = qjali + Qmrt
                    Qmat = CStr(Format(Qma2, "###0.00"))
                    frmRedesRamificadas.GridVazoes(3, R).Value = Qmat
                End If


            Next q
        Next R

    End Sub
    ''' <summary>
    ''' Makes one pass in row order to reconcile each row's mean flow. If column 4 differs, at two
    ''' decimals, from (column 1 + column 3)/2, column 1 is rebuilt as column 3 + column 2 and
    ''' column 4 as the new mean. Continuing the CalQji example, row 0 has 1.00, 1.00 and 0.50, so
    ''' column 1 becomes 2.00 and column 4 becomes 1.50.
    ''' </summary>
    Public Sub Confere()
        Dim V1, Vaj, QM, Qj, FimQ, FimQ1, Qlcorr As Double
        For R As Integer = 0 To numt - 1
            V1 = Configuração_PV(frmRedesRamificadas.GridVazoes(1, R).Value)
            Vaj = Configuração_PV(frmRedesRamificadas.GridVazoes(3, R).Value)
            FimQ = (V1 + Vaj) / 2
            FimQ = Math.Round(FimQ, 3)
            ' Both sides pass through Format and back to Double, so the test compares values at
            ' two decimals, and tiny floating-point differences cause no rewrite.
            FimQ1 = Format(FimQ, "###0.00")
            Qlcorr = Configuração_PV(Math.Round(frmRedesRamificadas.GridVazoes(4, R).Value, 3))
            Qlcorr = Format(Qlcorr, "###0.00")

            If Qlcorr <> FimQ1 Then
                frmRedesRamificadas.GridVazoes(4, R).Value = FimQ1
                QM = frmRedesRamificadas.GridVazoes(3, R).Value
                Qj = frmRedesRamificadas.GridVazoes(2, R).Value
                Dim k, W As Double
                k = QM + Qj
                W = Format(k, "###0.00")
                frmRedesRamificadas.GridVazoes(1, R).Value = W
                V1 = Configuração_PV(frmRedesRamificadas.GridVazoes(1, R).Value)
                Vaj = Configuração_PV(frmRedesRamificadas.GridVazoes(3, R).Value)
                FimQ = (V1 + Vaj) / 2
                FimQ = Math.Round(FimQ, 3)
                FimQ1 = Format(FimQ, "###0.00")
                frmRedesRamificadas.GridVazoes(4, R).Value = FimQ1
            Else
            End If
        Next
    End Sub
    ''' <summary>
    ''' Fills GridPressao. A row whose column 1 elevation equals the highest elevation gets that
    ''' elevation as its start head in column 3. Column 4 is the end head, start head minus the
    ''' column 7 loss, and any row starting at another row's end node takes that end head as its
    ''' start head. Columns 5 and 6 are the pressures at each end: head minus the column 1 or column
    ''' 2 elevation.
    ''' </summary>
    Public Sub Pressao()

        numt = CInt(frmRedesRamificadas.Textrecho.Text)

        'Declaração as variáveis.
        Dim N1, N2, J2, Maiorcota As Double
        Dim J1 As Integer
        Dim qq, qq2 As Double
        Maiorcota = 0
        ' qq and qq2 are not reset per row, so each row is compared with values left by earlier
        ' rows. When qq equals qq2, neither test below changes Maiorcota.
        For m = 0 To numt - 1
            N1 = frmRedesRamificadas.GridPressao(1, m).Value
            N2 = frmRedesRamificadas.GridPressao(2, m).Value
            If N1 = N2 Then
                qq = N1
            End If
            If N1 > N2 Then
                qq = N1
            End If
            If N2 > N1 Then
                qq2 = N2
            End If
            If (qq > qq2) And (qq > Maiorcota) Then
                Maiorcota = qq
            End If
            If (qq2 > qq) And (qq2 > Maiorcota) Then
                Maiorcota = qq2
            End If
        Next
        'J1 indica o número de junção inicial do loop e J2 o número de junção final do loop
        For j = 0 To numt - 1
            ' The start head is set only where column 1 matches the maximum exactly. Row 0 must be
            ' one of these rows to pass the check that follows.
            If Maiorcota = CDec(frmRedesRamificadas.GridPressao(1, j).Value) Then

                frmRedesRamificadas.GridPressao(3, j).Value = CStr(Format(Maiorcota, "###0.00"))
            End If
        Next

        'Considerando-se de antemão que no expediente que o usuário entrará com coerência daos as cotas putativas do LGH,
        'os lançamentos serão efetuados à esquerda, envolvendo pois as 2 expressões mais abaixo.
        'E aqui paraproceder um teste simples.
        Dim EscPres As String
        Dim EscprCot As Double
        EscPres = CStr(frmRedesRamificadas.GridPressao(3, 0).Value)

        ' Row 0 must have received a start head in the step above. Otherwise a message is shown
        ' and the form closes.
        If EscPres = "" Then
            MsgBox("Entre com valores apropriados para as cotas.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            frmRedesRamificadas.Close()
            Exit Sub
        Else
            Dim PSmar, Hfa, Xlast, Pexit As Double

            PSmar = frmRedesRamificadas.GridPressao(3, 0).Value
            Hfa = frmRedesRamificadas.GridPressao(7, 0).Value
            ' Example: a start head of 100.00 and a loss of 3.14 give an end head of 96.86.
            Xlast = CDec(PSmar - Hfa)
            Xlast = CStr(Format(Xlast, "###0.00"))
            frmRedesRamificadas.GridPressao(4, 0).Value = Xlast

            ' This is a single forward pass. Each row's end head is copied into the rows that
            ' start at its end node. Heads reach every row only when each row's feeder appears
            ' above it in the grid; otherwise Pexit is read before that row's end head has been
            ' set.
            For J1 = 0 To numt - 1
                Dim J22 As Double
                J22 = frmRedesRamificadas.GridTrechos(1, J1).Value
                J2 = frmRedesRamificadas.GridTrechos(2, J1).Value
                Pexit = frmRedesRamificadas.GridPressao(4, J1).Value
                For i As Integer = 0 To numt - 1
                    Dim J11, J00 As Double
                    J11 = frmRedesRamificadas.GridTrechos(1, i).Value
                    J00 = frmRedesRamificadas.GridTrechos(2, i).Value
                    If J2 = J11 Then

                        frmRedesRamificadas.GridPressao(3, i).Value = CStr(Format(Pexit, "###0.00"))
                        Dim Hj As Double
                        Dim Xb As Decimal
                        Hj = frmRedesRamificadas.GridPressao(7, i).Value
                        Xb = (Pexit - Hj)
                        frmRedesRamificadas.GridPressao(4, i).Value = CStr(Format(Xb, "###0.00"))
                    End If

                Next

            Next

            Dim cotaP1, cotaP2, cotaTer1, cotaTer2 As Double

            For i As Integer = 0 To numt - 1
                cotaP1 = frmRedesRamificadas.GridPressao(1, i).Value
                cotaP2 = frmRedesRamificadas.GridPressao(3, i).Value
                ' Pressure head is head minus elevation; for example, an end head of 96.86 over an
                ' elevation of 80 gives 16.86. ClassPres later marks these two columns.
                EscprCot = Math.Round((cotaP2 - cotaP1), 2)
                frmRedesRamificadas.GridPressao(5, i).Value = CStr(Format(EscprCot, "###0.00"))
                cotaTer1 = frmRedesRamificadas.GridPressao(2, i).Value
                cotaTer2 = frmRedesRamificadas.GridPressao(4, i).Value
                EscprCot = Math.Round((cotaTer2 - cotaTer1), 2)
                frmRedesRamificadas.GridPressao(6, i).Value = CStr(Format(EscprCot, "###0.00"))

            Next i
        End If

    End Sub
    ''' <summary>
    ''' Chooses a recommended diameter for each row from flow bands applied to GridVazoes column 1,
    ''' rounded to one decimal. The choice is written to GridDRecomendado column 1 and, when needed,
    ''' to GridTrechos column 4, which CalUmax, ClassUmax and the head-loss routines read. Bands are
    ''' half-open, low ≤ Q &lt; high: 1.26 rounds to 1.3 and falls in [1.3, 2), giving 60.
    ''' </summary>
    Public Sub Caldia()
        frmRedesRamificadas.SSTab1.SelectedIndex = 1
        For m As Integer = 0 To numt - 1
            Dim Qjmm, d As Double
            Qjmm = frmRedesRamificadas.GridVazoes(1, m).Value
            Qjmm = CDec(Qjmm)
            ' Math.Round defaults to rounding half to even, so 1.25 becomes 1.2 and lands in the
            ' 50 band rather than the 60 band.
            Qjmm = Math.Round(Qjmm, 1)

            ' A negative flow matches no band, and both grids are left as they were for that row.
            If 0 <= Qjmm And Qjmm < 0.2 Then
                d = 20
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                ' A positive diameter already in GridTrechos column 4 is kept. Only an empty or
                ' non-positive value is replaced by the table diameter.
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    ' Jumping to sairfora skips the remaining bands. The bands do not overlap, so
                    ' at most one of them can match a row.
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 0.2 <= Qjmm And Qjmm < 0.3 Then
                d = 25
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 0.3 <= Qjmm And Qjmm < 1.3 Then
                d = 50
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 1.3 <= Qjmm And Qjmm < 2 Then
                d = 60
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 2 <= Qjmm And Qjmm < 3.6 Then
                d = 80
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 3.6 <= Qjmm And Qjmm < 5.9 Then
                d = 100
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 5.9 <= Qjmm And Qjmm < 14.6 Then
                d = 150
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 14.6 <= Qjmm And Qjmm < 28.3 Then
                d = 200
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 28.3 <= Qjmm And Qjmm < 47.9 Then
                d = 250
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 47.9 <= Qjmm And Qjmm < 74.2 Then
                d = 300
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 74.2 <= Qjmm And Qjmm < 108.2 Then
                d = 350
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 108.2 <= Qjmm And Qjmm < 150.8 Then
                d = 400
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 150.8 <= Qjmm And Qjmm < 202.8 Then
                d = 450
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 202.8 <= Qjmm And Qjmm < 265.1 Then
                d = 500
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 265.1 <= Qjmm And Qjmm < 424.1 Then
                d = 600
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 424.1 <= Qjmm And Qjmm < 635 Then
                d = 700
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 635 <= Qjmm And Qjmm < 904.8 Then
                d = 800
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 904.8 <= Qjmm And Qjmm < 1240.5 Then
                d = 900
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 1240.5 <= Qjmm And Qjmm < 1649.3 Then
                d = 1000
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 1649.3 <= Qjmm And Qjmm < 2714.3 Then
                d = 1200
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 2714.3 <= Qjmm And Qjmm < 4156.3 Then
                d = 1400
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 4156.3 <= Qjmm And Qjmm < 5036.4 Then
                d = 1500
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 5036.4 <= Qjmm And Qjmm < 6031.9 Then
                d = 1600
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 6031.9 <= Qjmm And Qjmm < 8397.5 Then
                d = 1800
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If 8397.5 <= Qjmm And Qjmm < 11309.7 Then
                d = 2000
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If

            If Qjmm > 11309.7 Then
                d = 2000
                frmRedesRamificadas.GridDRecomendado(1, m).Value = d
                If frmRedesRamificadas.GridTrechos(4, m).Value > 0 Then
                    GoTo sairfora
                Else
                    frmRedesRamificadas.GridTrechos(4, m).Value = d
                End If
            Else
            End If
sairfora:
        Next m
    End Sub

    ''' <summary>
    ''' Marks red each velocity in GridVelocidade column 1 that exceeds 0.6 + 1.5·D, with D the
    ''' GridTrechos column 4 diameter divided by 1000. For example, D = 100 gives a limit of 0.75,
    ''' so a velocity of 1.27 is marked. This routine only sets red and never restores another
    ''' colour.
    ''' </summary>
    Public Sub ClassUmax()
        Dim Dg As Integer
        Dim Umax As Double
        For j = 0 To numt - 1
            Dg = frmRedesRamificadas.GridTrechos(4, j).Value
            Umax = 0.6 + (1.5 * (Dg / 1000))
            Dim v As Double
            v = frmRedesRamificadas.GridVelocidade(1, j).Value
            If v > Umax Then
                frmRedesRamificadas.GridVelocidade(1, j).Style.BackColor = Color.Red
            Else
            End If
        Next j
    End Sub
    ''' <summary>
    ''' Computes each row's velocity as 4·Q / (π·D²), with the GridVazoes column 1 flow and the
    ''' GridTrechos column 4 diameter each divided by 1000. The result, rounded to two decimals,
    ''' goes to GridVelocidade column 1 for ClassUmax. Example: 10 and 100 give 0.04 / 0.0314 ≈
    ''' 1.27.
    ''' </summary>
    Public Sub CalUmax()

        Dim QL, Dg As Double
        numt = CInt(frmRedesRamificadas.Textrecho.Text)
        frmRedesRamificadas.SSTab1.SelectedIndex = 1
        For H = 0 To numt - 1
            Dg = frmRedesRamificadas.GridTrechos(4, H).Value
            QL = frmRedesRamificadas.GridVazoes(1, H).Value
            Dim vel As Double
            vel = (((QL / 1000) * 4) / (3.141592654 * ((Dg / 1000) ^ 2)))
            vel = Math.Round(vel, 2)
            Dim Vel2 As Double
            Vel2 = CStr(Format(vel, "###0.00"))
            frmRedesRamificadas.GridVelocidade(1, H).Value = Vel2
        Next H

    End Sub

    ''' <summary>
    ''' Marks yellow each pressure in GridPressao columns 5 and 6 that is above 50 or below 10.
    ''' Exactly 10 or 50 stays unmarked, and no colour is cleared here. The tab switch sits inside
    ''' the loop, so it repeats for every row with the same effect.
    ''' </summary>
    Public Sub ClassPres()
        For R As Integer = 0 To numt - 1
            frmRedesRamificadas.SSTab1.SelectedIndex = 3
            Dim Pres, Pres2 As Double
            Pres = frmRedesRamificadas.GridPressao(5, R).Value
            If Pres > 50 Then
                frmRedesRamificadas.GridPressao(5, R).Style.BackColor = Color.Yellow
            End If
            If Pres < 10 Then
                frmRedesRamificadas.GridPressao(5, R).Style.BackColor = Color.Yellow
            End If
            Pres2 = frmRedesRamificadas.GridPressao(6, R).Value
            If Pres2 > 50 Then
                frmRedesRamificadas.GridPressao(6, R).Style.BackColor = Color.Yellow
            End If
            If Pres2 < 10 Then
                frmRedesRamificadas.GridPressao(6, R).Style.BackColor = Color.Yellow
            End If
        Next R
    End Sub
    ''' <summary>
    ''' Checks the C text box. A blank box or a value outside 60 to 140 shows a message and puts 60
    ''' back; an out-of-range entry also moves focus to the box first. A value within range leaves
    ''' the box untouched.
    ''' </summary>
    Public Sub roterro1()
        If frmRedesRamificadas.Textc.Text = "" Then
            MsgBox("Entre com valores apropriados para C. Valores entre 60 e 140.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            frmRedesRamificadas.Textc.Text = CStr(60)
            Exit Sub
        Else
            ' The bounds are inclusive, so 60 and 140 themselves pass.
            If CType(frmRedesRamificadas.Textc.Text, Double) < 60 Or CType(frmRedesRamificadas.Textc.Text, Double) > 140 Then
                MsgBox("Entre com valores apropriados para C. Valores entre 60 e 140.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
                frmRedesRamificadas.Textc.Focus()
                frmRedesRamificadas.Textc.Text = CStr(60)
            Else
                Exit Sub
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks the roughness box first, which must lie from 0.0015 to 13 after Configuração_PV, and
    ''' then the water-temperature list. The temperature is examined only when the roughness passes.
    ''' Each failure shows a message and writes a default: 0.0015 for roughness, or 20 for the
    ''' temperature text.
    ''' </summary>
    Public Sub roterro2()
        Dim e As Double
        If frmRedesRamificadas.Texte.Text = "" Then
            MsgBox("Entre com valores apropriados para e. Valores entre 0.0015 e 13.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
            frmRedesRamificadas.Texte.Text = CStr(0.0015)
        Else
            e = Configuração_PV(frmRedesRamificadas.Texte.Text)
            If e < 0.0015 Or e > 13 Then
                MsgBox("Entre com valores apropriados para e. Valores entre 0.0015 e 13.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
                frmRedesRamificadas.Texte.Focus()
                frmRedesRamificadas.Texte.Text = CStr(0.0015)
            Else
                If frmRedesRamificadas.tempa.SelectedIndex = -1 Then
                    MsgBox("Selecione a temperatura da água. A mais indicada é de 20 graus C.", MsgBoxStyle.Exclamation, "Entrada incorreta de dados!")
                    frmRedesRamificadas.tempa.Text = CStr(20)
                Else
                    Exit Sub
                End If

            End If
        End If
    End Sub
End Module
