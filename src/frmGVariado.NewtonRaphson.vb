' Finds the unknown depth Y2 at a second channel section from a known depth y1, and plots the
' resulting profile. Newton_Raphson calls GV_Equação for the residual and GV_EqDerivada for its
' slope. Both evaluators read the same form text boxes and, for shape K, build section area,
' wetted perimeter, hydraulic radius and specific energy through Esc_Livres. Both must get the
' same K, Cte and y1, and the text boxes must hold numbers, or they return DBNull.Value.
' GV_Gráfico then draws the points in GridPontosGV with two depth arrays, and configuraDataGrid
' sets the grid's look.
Imports System.Math
Imports System.Drawing.Color
Imports System.Windows.Forms.DataVisualization.Charting

Partial Class frmGVariado
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the Y2 that makes GV_Equação zero, starting from the guess Y and stepping Raiz −
    ''' F/F' until a step is smaller than ea. It returns -1 when the slope is zero or after ei steps
    ''' without converging, so callers must treat -1 as failure.
    ''' </summary>
    Function Newton_Raphson(ByRef K As Int16, ByRef Cte As Single, ByRef y1 As Double, ByVal Y As Object)
        'Método de Newton-Raphson
        Dim Fxi, df As Double
        Dim i As Short
        Dim ei As Short
        Dim ea As Single
        Dim Neg_One As Double
        Dim Raiz As Double

        i = 1
        ei = 50
        ea = 0.000001
        Raiz = Y
        ' The stop marker starts one above the guess so the loop is entered; it is later set equal
        ' to Raiz to end with a root, or both are set to -1 to end with failure.
        Neg_One = CSng(Raiz + 1)

        Do While Raiz <> Neg_One
            Fxi = CDbl(GV_Equação(K, Cte, y1, Raiz))
            df = CDbl(GV_EqDerivada(K, Cte, y1, Raiz))
            ' vbEmpty is the constant 0, so both tests catch a flat slope, where the Newton step
            ' would divide by zero.
            If df = 0 Or df = vbEmpty Then
                Neg_One = -1
                Raiz = Neg_One
            Else
                Raiz = Raiz - Fxi / df
                ' The step is applied before the test, so the returned root already includes the
                ' last correction; e.g. F = 0.000001 and F' = 2 give a step of 0.0000005, below
                ' ea, so the loop ends.
                If Abs(Fxi / df) < ea Then Neg_One = Raiz
                i = i + 1
                ' i starts at 1 and grows after each step, so this limit trips after 50 Newton
                ' steps.
                If i > ei Then
                    Neg_One = -1
                    Raiz = Neg_One
                End If
            End If
        Loop

        Newton_Raphson = Raiz

    End Function

    ''' <summary>
    ''' Computes the residual for trial depth Y2 as b1 − m1 + u·Cte − Cte·t²·v²/(R̄^(4/3)·Ā²). Here
    ''' m1 and b1 are specific energies at y1 and Y2, R̄ and Ā are Esc_Livres.Média of the two
    ''' hydraulic radii and areas, and v, t, u come from the first three text boxes. The result is
    ''' an Object so the error path can return DBNull.Value.
    ''' </summary>
    Function GV_Equação(ByRef K As Int16, ByRef Cte As Single, ByRef y1 As Double, ByRef Y2 As Double)

        Dim m1, Qm1 As Single
        Dim b1, Qm2 As Single

        ' Any failure below, including text that cannot convert to Single, jumps to erro_.
        On Error GoTo erro_

        Dim a As Single
        Dim b As Single
        Dim c As Single
        Dim f As Single
        Dim v As Single
        Dim t As Single
        Dim u As Single
        Dim p As Single
        Dim d As Double
        Dim e As Double
        Dim g As Single
        Dim i As Single
        Dim k_ As Object
        Dim q As Single
        Dim r As Single
        Dim s As Single
        Dim EY1 As Single
        Dim h As Single
        Dim rH_1 As Single
        Dim rH_2 As Single

        Select Case K

            ' variável4 goes as the first argument of Área and Perímetro_Molhado, with 0 in the
            ' third slot.
            Case 1  'Retangular
                v = txtgv_variável1.Text
                t = txtgv_variável2.Text
                u = txtgv_variável3.Text
                p = txtgv_variável4.Text
                q = Esc_Livres.Área(p, y1, 0, "Retangular")
                r = Esc_Livres.Perímetro_Molhado(p, y1, 0, "Retangular")
                rH_1 = Esc_Livres.Raio_Hidráulico(q, r)
                Qm1 = Esc_Livres.Velocidade(v, q)
                m1 = Esc_Livres.Energia_Específica(y1, Qm1)
                s = Esc_Livres.Área(p, Y2, 0, "Retangular")
                h = Esc_Livres.Perímetro_Molhado(p, Y2, 0, "Retangular")
                rH_2 = Esc_Livres.Raio_Hidráulico(s, h)
                Qm2 = Esc_Livres.Velocidade(v, s)
                b1 = Esc_Livres.Energia_Específica(Y2, Qm2)

            Case 2  'Trapezoidal
                v = txtgv_variável1.Text
                t = txtgv_variável2.Text
                u = txtgv_variável3.Text
                p = txtgv_variável4.Text
                ' The trapezoid takes a fifth input, passed as the third argument of each section
                ' call.
                EY1 = txtgv_variável5.Text
                q = Esc_Livres.Área(p, y1, EY1, "Trapezoidal")
                r = Esc_Livres.Perímetro_Molhado(p, y1, EY1, "Trapezoidal")
                rH_1 = Esc_Livres.Raio_Hidráulico(q, r)
                Qm1 = Esc_Livres.Velocidade(v, q)
                m1 = Esc_Livres.Energia_Específica(y1, Qm1)
                s = Esc_Livres.Área(p, Y2, EY1, "Trapezoidal")
                h = Esc_Livres.Perímetro_Molhado(p, Y2, EY1, "Trapezoidal")
                rH_2 = Esc_Livres.Raio_Hidráulico(s, h)
                Qm2 = Esc_Livres.Velocidade(v, s)
                b1 = Esc_Livres.Energia_Específica(Y2, Qm2)

            Case 3  'Triangular
                v = txtgv_variável1.Text
                t = txtgv_variável2.Text
                u = txtgv_variável3.Text
                ' For the triangle the depth comes first and variável4 second, the reverse of the
                ' rectangle and trapezoid order.
                EY1 = txtgv_variável4.Text

                q = Esc_Livres.Área(y1, EY1, 0, "Triangular")
                r = Esc_Livres.Perímetro_Molhado(y1, EY1, 0, "Triangular")
                rH_1 = Esc_Livres.Raio_Hidráulico(q, r)
                Qm1 = Esc_Livres.Velocidade(v, q)
                m1 = Esc_Livres.Energia_Específica(y1, Qm1)
                s = Esc_Livres.Área(Y2, EY1, 0, "Triangular")
                h = Esc_Livres.Perímetro_Molhado(Y2, EY1, 0, "Triangular")
                rH_2 = Esc_Livres.Raio_Hidráulico(s, h)
                Qm2 = Esc_Livres.Velocidade(v, s)
                b1 = Esc_Livres.Energia_Específica(Y2, Qm2)

            Case 4  'Circular
                v = txtgv_variável1.Text
                t = txtgv_variável2.Text
                u = txtgv_variável3.Text
                EY1 = txtgv_variável4.Text
                ' Converts depth to the angle the circular calls take: Atan(-k/Sqrt(1-k²)) +
                ' 2·Atan(1) is the arccosine of k, so d = 2·acos(1 − 2·y1/EY1) in radians, then
                ' degrees; e.g. y1 = EY1/2 gives k = 0, d = π, so 180 degrees.
                k_ = 1 - 2 * (y1 / (EY1))
                d = 2 * (Atan(-k_ / (Sqrt(-k_ * k_ + 1))) + 2 * Atan(1))
                d = (d * 180) / 3.141592654

                q = Esc_Livres.Área(d, EY1, 0, "Circular")
                r = Esc_Livres.Perímetro_Molhado(d, EY1, 0, "Circular")
                rH_1 = Esc_Livres.Raio_Hidráulico(q, r)
                Qm1 = Esc_Livres.Velocidade(v, q)
                ' Specific energy still takes the depth y1, not the angle.
                m1 = Esc_Livres.Energia_Específica(y1, Qm1)
                k_ = 1 - 2 * (Y2 / (EY1))
                e = 2 * (Atan(-k_ / (Sqrt(-k_ * k_ + 1))) + 2 * Atan(1))
                e = (e * 180) / 3.141592654
                s = Esc_Livres.Área(e, EY1, 0, "Circular")
                h = Esc_Livres.Perímetro_Molhado(e, EY1, 0, "Circular")
                rH_2 = Esc_Livres.Raio_Hidráulico(s, h)
                Qm2 = Esc_Livres.Velocidade(v, s)
                b1 = Esc_Livres.Energia_Específica(Y2, Qm2)
        End Select

        a = b1
        b = Cte * t ^ 2 * v ^ 2
        c = Esc_Livres.Média(rH_1, rH_2) ^ (4 / 3)
        f = Esc_Livres.Média(q, s) ^ 2

        ' i gathers the terms that do not depend on Y2, which is why GV_EqDerivada has no
        ' counterpart for m1 or u·Cte.
        i = -m1 + u * Cte
        g = a - b / (c * f) + i
        GV_Equação = g

        Exit Function

erro_:
        ' DBNull.Value reaches the caller in place of a number to mark failure.
        GV_Equação = DBNull.Value

    End Function

    ''' <summary>
    ''' Returns the derivative of GV_Equação with respect to Y2 for the same K, using a closed form
    ''' per shape. The text boxes are read in the same order, with a, c and b playing the roles of
    ''' v, t and u in GV_Equação.
    ''' </summary>
    Function GV_EqDerivada(ByRef K As Int16, ByRef Cte As Single, ByRef y1 As Double, ByRef Y2 As Double)

        Dim m1, Qm1 As Single

        On Error GoTo erro_

        Dim a As Single
        Dim b As Single
        Dim c As Single
        Dim d As Single
        Dim e As Single
        Dim f As Single
        Dim g As Single
        Dim h As Single
        Dim i As Single
        Dim j As Single
        Dim j_ As Object
        Dim j1 As Single
        Dim k_ As Single
        Dim m As Single
        Dim n As Single
        Dim p As Single
        Dim q As Single
        Dim t As Single
        Dim Phi1 As Double
        Dim Phi As Double
        Dim A_ As Single
        Dim EY1 As Single
        Dim u As Single
        Dim Per_Mold_2, rH_1, rH_2 As Single

        Select Case K

            Case 1  'Retangular
                a = txtgv_variável1.Text
                c = txtgv_variável2.Text
                ' b matches u of GV_Equação, whose u·Cte term does not depend on Y2 and so drops
                ' out here; m1 likewise matters only to the residual.
                b = txtgv_variável3.Text
                t = txtgv_variável4.Text
                d = Esc_Livres.Área(t, y1, 0, "Retangular")
                e = Esc_Livres.Perímetro_Molhado(t, y1, 0, "Retangular")
                rH_1 = Esc_Livres.Raio_Hidráulico(d, e)
                Qm1 = Esc_Livres.Velocidade(a, d)
                m1 = Esc_Livres.Energia_Específica(y1, Qm1)
                f = Esc_Livres.Área(t, Y2, 0, "Retangular")
                Per_Mold_2 = Esc_Livres.Perímetro_Molhado(t, Y2, 0, "Retangular")
                rH_2 = Esc_Livres.Raio_Hidráulico(f, Per_Mold_2)
                ' g is the slope of the b1 term; the remaining terms differentiate the friction
                ' term through the means of hydraulic radius and area.
                g = (1 - (a ^ 2 / (9.81 * t ^ 2 * Y2 ^ 3)))
                i = (4 / 3 * Cte * c ^ 2 * a ^ 2)
                j1 = (Esc_Livres.Média(rH_1, rH_2) ^ (7 / 3) * Esc_Livres.Média(d, f) ^ 2)
                j = (0.5 * (rH_2 / Y2) - rH_2 / (t + 2 * Y2))
                m = Cte * (c * a) ^ 2 * t
                n = (Esc_Livres.Média(rH_1, rH_2) ^ (4 / 3) * Esc_Livres.Média(d, f) ^ 3)
                GV_EqDerivada = g + i / j1 * j + m / n
            Case 2  'Trapezoidal

                a = txtgv_variável1.Text
                c = txtgv_variável2.Text
                b = txtgv_variável3.Text
                t = txtgv_variável4.Text
                EY1 = txtgv_variável5.Text
                d = Esc_Livres.Área(t, y1, EY1, "Trapezoidal")
                e = Esc_Livres.Perímetro_Molhado(t, y1, EY1, "Trapezoidal")
                rH_1 = Esc_Livres.Raio_Hidráulico(d, e)
                Qm1 = Esc_Livres.Velocidade(a, d)
                m1 = Esc_Livres.Energia_Específica(y1, Qm1)
                f = Esc_Livres.Área(t, Y2, EY1, "Trapezoidal")
                u = Esc_Livres.Perímetro_Molhado(t, Y2, EY1, "Trapezoidal")
                rH_2 = Esc_Livres.Raio_Hidráulico(f, u)

                ' For the trapezoid the energy slope is split into g and h, and the perimeter
                ' change of the sloped sides enters through q.
                g = (1 - ((a ^ 2 * EY1) / (9.81 * (t + EY1 * Y2) ^ 3 * Y2 ^ 2)))
                h = (a ^ 2 / (9.81 * (t + EY1 * Y2) ^ 2 * Y2 ^ 3))
                i = (4 / 3 * Cte * (a * c) ^ 2)
                j1 = ((Esc_Livres.Média(rH_1, rH_2) ^ (7 / 3) * Esc_Livres.Média(d, f) ^ 2))
                j = (0.5 * EY1 * rH_2 / (t + EY1 * Y2) + 0.5 * rH_2 / Y2)
                q = rH_2 * (1 + EY1 ^ 2) ^ 0.5
                m = 2 * Cte * (a * c) ^ 2 * (EY1 * Y2 + 0.5 * t)
                n = (Esc_Livres.Média(rH_1, rH_2) ^ (4 / 3) * Esc_Livres.Média(d, f) ^ 3)
                GV_EqDerivada = (g - h) + i / j1 * (j - q) + m / n
            Case 3  'Triangular

                a = txtgv_variável1.Text
                c = txtgv_variável2.Text
                b = txtgv_variável3.Text
                EY1 = txtgv_variável4.Text

                d = Esc_Livres.Área(y1, EY1, 0, "Triangular")
                e = Esc_Livres.Perímetro_Molhado(y1, EY1, 0, "Triangular")
                rH_1 = Esc_Livres.Raio_Hidráulico(d, e)
                Qm1 = Esc_Livres.Velocidade(a, d)
                m1 = Esc_Livres.Energia_Específica(y1, Qm1)
                f = Esc_Livres.Área(Y2, EY1, 0, "Triangular")
                u = Esc_Livres.Perímetro_Molhado(Y2, EY1, 0, "Triangular")
                rH_2 = Esc_Livres.Raio_Hidráulico(f, u)

                ' The triangle form folds the radius and area rates into i and j, so no separate
                ' perimeter term appears.
                g = (1 - (2 * a ^ 2 / (9.81 * EY1 ^ 2 * Y2 ^ 5)))
                i = 1 / 3 * Cte * (c * a) ^ 2 * (2 * rH_2 / Y2)
                j1 = (Esc_Livres.Média(rH_1, rH_2) ^ (7 / 3) * Esc_Livres.Média(d, f) ^ 2)
                j = 2 * Cte * (c * a) ^ 2 * (f / Y2)
                n = (Esc_Livres.Média(rH_1, rH_2) ^ (4 / 3) * Esc_Livres.Média(d, f) ^ 3)
                GV_EqDerivada = g + i / j1 + j / n
            Case 4  'Circular
                a = txtgv_variável1.Text
                c = txtgv_variável2.Text
                b = txtgv_variável3.Text
                A_ = txtgv_variável4.Text
                ' Same depth-to-angle conversion as in GV_Equação, kept in degrees for the
                ' Esc_Livres calls.
                j_ = 1 - 2 * (y1 / (A_))
                Phi1 = 2 * (Atan(-j_ / (Sqrt(-j_ * j_ + 1))) + 2 * Atan(1))
                Phi1 = (Phi1 * 180) / 3.141592654
                d = Esc_Livres.Área(Phi1, A_, 0, "Circular")
                e = Esc_Livres.Perímetro_Molhado(Phi1, A_, 0, "Circular")
                rH_1 = Esc_Livres.Raio_Hidráulico(d, e)
                Qm1 = Esc_Livres.Velocidade(a, d)
                m1 = Esc_Livres.Energia_Específica(y1, Qm1)
                j_ = 1 - 2 * (Y2 / (A_))
                Phi = 2 * (Atan(-j_ / (Sqrt(-j_ * j_ + 1))) + 2 * Atan(1))
                Phi = (Phi * 180) / 3.141592654
                f = Esc_Livres.Área(Phi, A_, 0, "Circular")
                Per_Mold_2 = Esc_Livres.Perímetro_Molhado(Phi, A_, 0, "Circular")
                rH_2 = Esc_Livres.Raio_Hidráulico(f, Per_Mold_2)
                ' Back to radians for Sin and Cos; e.g. Y2 = A_/2 gives 180 degrees above and π
                ' after this line, so g = 0.25·A_·Sin(π/2) = 0.25·A_.
                Phi = (Phi * 3.141592654) / 180
                g = (0.25 * A_ * Sin(Phi / 2))
                i = (a ^ 2 * 0.125 * (1 - Cos(Phi)) / (9.81 * (0.125 * (Phi - Sin(Phi))) ^ 3 * A_ ^ 4))
                k_ = (4 / 3 * Cte * (c * a) ^ 2)
                j1 = (Esc_Livres.Média(rH_1, rH_2) ^ (7 / 3) * Esc_Livres.Média(d, f) ^ 2)
                m = ((0.125 * (1 - Cos(Phi)) * A_ / (Phi)) - ((rH_2) / (2 * (Phi))))
                n = (Cte * (a * c) ^ 2 * 0.125 * (1 - Cos(Phi)) * A_ ^ 2)
                p = (Esc_Livres.Média(rH_1, rH_2) ^ (4 / 3) * Esc_Livres.Média(d, f) ^ 3)
                ' The terms above are derivatives with respect to Phi; dividing by g, which is dY2/dPhi,
                ' gives the derivative with respect to Y2 that Newton_Raphson needs.
                GV_EqDerivada = ((g - i) + k_ * m / j1 + n / p) / g
        End Select
        Exit Function
erro_:
        ' As in GV_Equação, any error yields DBNull.Value.
        GV_EqDerivada = DBNull.Value
    End Function

    ''' <summary>
    ''' Rebuilds the chart with one spline point per grid row for the water line, plus matching
    ''' points from the two arrays. The arrays are read from index 1, so element 0 is skipped and
    ''' each needs at least Rows.Count + 1 elements.
    ''' </summary>
    Sub GV_Gráfico(ByRef ProfNormal() As Single, ByRef ProfCrítico() As Single)
        Dim Xn As Double
        Dim Yn, Yc As Double

        ' Clearing first keeps repeated calls from stacking old series on the chart.
        grafico.Series.Clear()
        Dim Série_Linha_de_Água As New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Série_Linha_do_Terreno As New System.Windows.Forms.DataVisualization.Charting.Series
        Dim Série_Linha_de_Energia As New System.Windows.Forms.DataVisualization.Charting.Series

        Série_Linha_de_Água.ChartType = SeriesChartType.Spline
        Série_Linha_do_Terreno.ChartType = SeriesChartType.Spline
        Série_Linha_de_Energia.ChartType = SeriesChartType.Spline

        Série_Linha_de_Água.Color = Blue
        Série_Linha_do_Terreno.Color = DarkCyan
        Série_Linha_de_Energia.Color = Red
        Série_Linha_de_Energia.BorderDashStyle = ChartDashStyle.DashDot
        Série_Linha_de_Água.BorderWidth = 2
        Série_Linha_do_Terreno.BorderWidth = 2
        Série_Linha_de_Energia.BorderWidth = 2

        With grafico.ChartAreas.Item(0)
            .AxisX.Title = "Distância (m)"
            .AxisY.Title = "Profundidade (m)"
        End With

        For i As Integer = 0 To GridPontosGV.Rows.Count - 1
            ' Column 0 holds the distance and column 1 the depth, whatever the variable names say,
            ' so Yn is the X value under the distance axis title.
            Yn = GridPontosGV.Item(0, i).Value
            Xn = GridPontosGV.Item(1, i).Value
            Série_Linha_de_Água.Points.AddXY(Yn, Xn)
            'Verifica se não é Redução abrupta sem transição, aumento abrupto sem transição, redução abrupta.
            If Tipo = "H2" Or Tipo = "H3" Or Tipo = "A2" Or Tipo = "A3" Then
            Else 'Caso nenhuma condição de exceção seja atendida, ele plota a linha de base.
                ' For profile types H2, H3, A2 and A3 this series gets no points and is drawn
                ' empty.
                Yc = ProfNormal(i + 1)
                Série_Linha_do_Terreno.Points.AddXY(Yn, Yc)
            End If
            Yc = ProfCrítico(i + 1)
            ' The ProfCrítico points are shifted 1.0 along X from the water line at the same row.
            Série_Linha_de_Energia.Points.AddXY(Yn + 1.0, Yc)
        Next i

        ' Series go in after all their points are set, in water, terrain, energy order.
        grafico.Series.Add(Série_Linha_de_Água)
        grafico.Series.Add(Série_Linha_do_Terreno)
        grafico.Series.Add(Série_Linha_de_Energia)

    End Sub

    ''' <summary>
    ''' Empties the point grid that GV_Gráfico reads.
    ''' </summary>
    Private Sub limpaFlexGrid()
        GridPontosGV.Rows.Clear()
    End Sub

    ''' <summary>
    ''' Selection colours equal the normal colours, so selected cells look the same as the rest.
    ''' </summary>
    Public Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With
    End Sub

End Class
