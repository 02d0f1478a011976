' Solves Manning's equation for one open-channel problem. The outer Select Case on K picks the
' section shape passed to Esc_Livres, and the inner one on W picks whether depth, flow, roughness
' or slope is the unknown. Each branch rewrites and parses the text boxes and validates them. It
' then derives area, perimeter, hydraulic radius, velocity, hydraulic depth and Froude number
' through Esc_Livres, and calls Impressão and Relatório. Depth from flow needs a numeric root:
' prismatic sections bound and bisect a polynomial, and circles search the central angle. Exits
' run through labels 2 (success), 1 (bad input or runtime error), 4 (failed root) and 5 (full
' section) before reaching 3.
Partial Friend Class frmcn_sr
	Inherits System.Windows.Forms.Form
	
	'Esta rotina calcula a equação de Manning para os diferentes tipos de
	'seção e de problema do programa e apresenta os respectivos resultados
	Public Sub Cálculo()
		' Ang, Aux, Cont, obj and QObj are Object, so arithmetic, comparisons and loops on them
		' are late-bound. Cont serves both as a loop counter and as the best angle or offset found
		' in the circular search.
		Dim Ang As Object
		Dim LarguraFundo As Single
		Dim Teta As Double
		Dim A As Single
		Dim Xn As Single
		Dim MinValor As Single
		Dim D As Single
		Dim E As Short
		Dim Yn As Single
		Dim Diametro As Single
		Dim Aux As Object
		Dim Fr As Single
		Dim Grau As Short
		Dim Decliv As Single
		Dim obj As Object
		Dim LimInf As Single
		Dim LimSup1 As Single
		Dim LimSup2 As Single
		Dim Largura As Single
		Dim CoefN As Single
		Dim Cont As Object
		Dim Perim As Single
		Dim Dif As Single
		Dim Yo As Single
		Dim Vazao As Single
		Dim Qc As Single
		Dim QObj As Object
		Dim Raio As Single
		Dim Rh As Single
		Dim TetaInf As Double
		Dim TetaSup As Double
		Dim TetaBase As Double
		Dim Vel As Single
		' Valores holds absolute flow differences. Indices 1 to 360 take the whole-degree scan,
		' then 0 to 9 are reused in each refinement round, and 0 and 1 are reused again for the
		' two probes around the current best angle.
		Dim Valores(361) As Single
		Dim Rel As Single
		Dim Prof As Single
		Dim ProfHid As Single
		Dim Talude As Single
		Dim Eta As Double
		
		' z holds polynomial coefficients indexed by the power of depth, and y holds the same
		' coefficients in reverse order. x carries the bisection bracket in elements 1 and 2, and
		' x(0) is never set.
		Dim z(11) As Single
		Dim y(11) As Single
		Dim x(2) As Single
		
		Qc = 0
		
		' Any runtime error below, including CSng on text that is not a number, jumps to label 1
		' and is reported as incompatible data, the same as a failed range check.
		On Error GoTo 1
		
		' Branches 1 to 4 pass "Retangular", "Trapezoidal", "Triangular" and "Circular" to the
		' section helpers. A value outside 1 to 4 here, or in any inner Select on W, runs past
		' every branch into label 1.
		Select Case K
			Case 1
				
				' Each input box is overwritten with the text Configuração_PV returns before any
				' parsing. The CSng calls below therefore read the rewritten text, and that text
				' stays visible in the form.
				txtsr_variável1.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável1.Text))
				txtsr_variável2.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável2.Text))
				txtsr_variável3.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável3.Text))
				txtsr_variável4.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável4.Text))
				
				Call QP_Rotina()
				
				' W 1 to 4 make depth, flow, roughness coefficient and slope the unknown. This
				' matches the mode string given to Manning: "Vazão" for checking or computing
				' flow, "Coef_Manning" and "Declividade".
				Select Case W
					Case 1
						
						Vazao = CSng(txtsr_variável1.Text)
						CoefN = CSng(txtsr_variável2.Text)
						Decliv = CSng(txtsr_variável3.Text)
						Largura = CSng(txtsr_variável4.Text)
						
						' Roughness and slope may be zero here, but flow and width must be
						' positive. Failing values jump to label 1 exactly like a parse error.
						If Vazao <= 0 Or CoefN < 0 Or Decliv < 0 Or Largura <= 0 Then GoTo 1
						
						' Yo is (Q·n/√S)³, the cube of the section factor A^(5/3)/P^(2/3) that
						' Manning's equation requires. For example, Q = 2, n = 0.015 and S =
						' 0.0004 give √S = 0.02, 2·0.015/0.02 = 1.5 and Yo = 3.375.
						Yo = (Vazao * CoefN / Decliv ^ (1 / 2)) ^ 3
						' For width b and depth y, the condition A⁵ = Yo·P² with A = b·y and P = b
						' + 2y becomes (b⁵/Yo)y⁵ − 4y² − 4by − b² = 0 after dividing by Yo. z(5),
						' z(2), z(1) and z(0) are those coefficients, and z(3) and z(4) stay 0.
						z(5) = (Largura ^ 5) / Yo
						z(2) = -4
						z(1) = -4 * Largura
						z(0) = -Largura ^ 2
						
						For Cont = 0 To 5
							z(Cont) = Esc_Livres.Verificação_An(z, z(Cont), 5)
						Next Cont
						
						' Yn, Xn and Grau are recomputed for each polynomial because LimSuperior
						' takes exactly these three values. LimSup1, from z, becomes the upper
						' limit handed to Calculo_Profundidade.
						Yn = Esc_Livres.Bn_Calculo(z, 5)
						Xn = Esc_Livres.An_Calculo(z, 5)
						
						Grau = Esc_Livres.Grau_Calculo(z, 5)
						
						LimSup1 = Esc_Livres.LimSuperior(Yn, Xn, Grau)
						
						' y is z reversed, so y(i) = z(5 − i). That polynomial has the reciprocals
						' of z's roots as its roots, so a bound on it relates to the smallest
						' roots of z. LimInf is obtained from LimSup2 alone.
						y(5) = z(0)
						y(4) = z(1)
						y(3) = z(2)
						y(0) = z(5)
						
						For Cont = 0 To 5
							y(Cont) = Esc_Livres.Verificação_An(y, y(Cont), 5)
						Next Cont
						
						Yn = Esc_Livres.Bn_Calculo(y, 5)
						Xn = Esc_Livres.An_Calculo(y, 5)
						
						Grau = Esc_Livres.Grau_Calculo(y, 5)
						
						LimSup2 = Esc_Livres.LimSuperior(Yn, Xn, Grau)
						
						LimInf = Esc_Livres.LimInferior(LimSup2)
						
						' The depth search runs on z, not y, between LimInf and LimSup1 with the
						' degree of z.
						Prof = Esc_Livres.Calculo_Profundidade(z, LimSup1, LimInf, 5)
						
						A = Esc_Livres.Área(Largura, Prof, 0, "Retangular")
						
						Perim = Esc_Livres.Perímetro_Molhado(Largura, Prof, 0, "Retangular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						
						' The depth is checked by recomputing the flow with Manning. QObj is
						' Object, so the subtraction below is late-bound.
						QObj = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
						
						Dif = System.Math.Abs(Vazao - QObj)
						' A mismatch above 0.01 triggers a second search by bisection on a bracket
						' from 0.8 below to 0.5 above the first depth; for example, 1.2 gives
						' [0.4, 1.7]. A returned 0 is treated as failure and goes to label 4.
						If Dif > 0.01 Then
							
							x(1) = Prof - 0.8
							x(2) = Prof + 0.5
							
							Prof = Esc_Livres.Bisseção(z, x, 1, 5)
							If Prof = 0 Then GoTo 4
							' Only the area is refreshed after bisection, because velocity,
							' hydraulic depth and Froude below depend on area and width, not on
							' perimeter.
							A = Esc_Livres.Área(Largura, Prof, 0, "Retangular")
							
						End If
						
						' Velocity uses the user's flow, not QObj, so the reported velocity
						' matches the given discharge.
						Vel = Esc_Livres.Velocidade(Vazao, A)
						
						' In a rectangle the top width equals the bottom width, so Largura is used
						' directly for the hydraulic depth.
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						' Impressão takes ten positional arguments whose meaning differs per
						' section; here the last two are 0. Area, Froude and velocity are rounded
						' to 3 places, while the input flow and depth pass unrounded.
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, Largura, System.Math.Round(Fr, 3), Prof, Vazao, System.Math.Round(Vel, 3), 0, 0)
						Call Relatório()
						GoTo 2
						
					Case 2
						' Flow has a closed form once depth is known: area, perimeter and
						' hydraulic radius feed Manning directly, and the computed flow is rounded
						' to 4 places for display.
						Prof = CSng(txtsr_variável1.Text)
						CoefN = CSng(txtsr_variável2.Text)
						Decliv = CSng(txtsr_variável3.Text)
						Largura = CSng(txtsr_variável4.Text)
						
						If Prof <= 0 Or CoefN < 0 Or Decliv < 0 Or Largura <= 0 Then GoTo 1
						
						A = Esc_Livres.Área(Largura, Prof, 0, "Retangular")
						Perim = Esc_Livres.Perímetro_Molhado(Largura, Prof, 0, "Retangular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						Vazao = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, Largura, System.Math.Round(Fr, 3), Prof, System.Math.Round(Vazao, 4), System.Math.Round(Vel, 3), 0, 0)
						Call Relatório()
						GoTo 2
						
					Case 3
						
						Vazao = CSng(txtsr_variável1.Text)
						Prof = CSng(txtsr_variável2.Text)
						Decliv = CSng(txtsr_variável3.Text)
						Largura = CSng(txtsr_variável4.Text)
						
						If Vazao <= 0 Or Prof <= 0 Or Decliv < 0 Or Largura <= 0 Then GoTo 1
						
						A = Esc_Livres.Área(Largura, Prof, 0, "Retangular")
						Perim = Esc_Livres.Perímetro_Molhado(Largura, Prof, 0, "Retangular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						' In "Coef_Manning" mode the flow occupies the first argument, the slot
						' that holds n in "Vazão" mode.
						CoefN = Esc_Livres.Manning(Vazao, A, Rh, Decliv, "Coef_Manning")
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), System.Math.Round(CoefN, 3), Decliv, Largura, System.Math.Round(Fr, 3), Prof, Vazao, System.Math.Round(Vel, 3), 0, 0)
						Call Relatório()
						GoTo 2
						
					Case 4
						
						Vazao = CSng(txtsr_variável1.Text)
						Prof = CSng(txtsr_variável2.Text)
						CoefN = CSng(txtsr_variável3.Text)
						Largura = CSng(txtsr_variável4.Text)
						
						If Vazao <= 0 Or Prof <= 0 Or CoefN < 0 Or Largura <= 0 Then GoTo 1
						
						A = Esc_Livres.Área(Largura, Prof, 0, "Retangular")
						Perim = Esc_Livres.Perímetro_Molhado(Largura, Prof, 0, "Retangular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						' In "Declividade" mode the arguments run flow, n, area, radius, an order
						' different from the other two modes.
						Decliv = Esc_Livres.Manning(Vazao, CoefN, A, Rh, "Declividade")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, Largura, System.Math.Round(Fr, 3), Prof, Vazao, System.Math.Round(Vel, 3), 0, 0)
						Call Relatório()
						GoTo 2
				End Select
			Case 2
				
				txtsr_variável1.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável1.Text))
				txtsr_variável2.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável2.Text))
				txtsr_variável3.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável3.Text))
				txtsr_variável4.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável4.Text))
				txtsr_variável5.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável5.Text))
				
				Call QP_Rotina()
				
				Select Case W
					Case 1
						Vazao = CSng(txtsr_variável1.Text)
						CoefN = CSng(txtsr_variável2.Text)
						Decliv = CSng(txtsr_variável3.Text)
						LarguraFundo = CSng(txtsr_variável4.Text)
						Talude = CSng(txtsr_variável5.Text)
						
						' This branch rejects zero slope as well as negative slope, unlike the
						' rectangular and triangular depth branches.
						If Vazao <= 0 Or CoefN < 0 Or Decliv <= 0 Or LarguraFundo <= 0 Or Talude <= 0 Then GoTo 1
						
						Yo = (Vazao * CoefN / Decliv ^ (1 / 2)) ^ 3
						
						' With A = (b + m·y)·y and P = b + 2y√(1 + m²), A⁵ expands binomially into
						' m⁵y¹⁰ through b⁵y⁵, filling z(10) down to z(5). −Yo·P² gives z(2), z(1)
						' and z(0), and z(3) and z(4) stay 0. Yo is kept in the low terms rather
						' than divided out.
						z(10) = Talude ^ 5
						z(9) = 5 * LarguraFundo * (Talude ^ 4)
						z(8) = 10 * (LarguraFundo ^ 2) * (Talude ^ 3)
						z(7) = 10 * (LarguraFundo ^ 3) * (Talude ^ 2)
						z(6) = 5 * (LarguraFundo ^ 4) * Talude
						z(5) = LarguraFundo ^ 5
						z(2) = -4 * Yo * (1 + Talude ^ 2)
						z(1) = -4 * Yo * LarguraFundo * ((1 + Talude ^ 2) ^ (1 / 2))
						z(0) = -(LarguraFundo ^ 2) * Yo
						
						For Cont = 0 To 10
							z(Cont) = Esc_Livres.Verificação_An(z, z(Cont), 10)
						Next Cont
						
						Yn = Esc_Livres.Bn_Calculo(z, 10)
						Xn = Esc_Livres.An_Calculo(z, 10)
						
						Grau = Esc_Livres.Grau_Calculo(z, 10)
						
						LimSup1 = Esc_Livres.LimSuperior(Yn, Xn, Grau)
						
						' The reversal for degree 10 is y(i) = z(10 − i). y(6) and y(7) stay 0 to
						' mirror z(4) and z(3).
						y(10) = z(0)
						y(9) = z(1)
						y(8) = z(2)
						y(5) = z(5)
						y(4) = z(6)
						y(3) = z(7)
						y(2) = z(8)
						y(1) = z(9)
						y(0) = z(10)
						
						For Cont = 0 To 10
							y(Cont) = Esc_Livres.Verificação_An(y, y(Cont), 10)
						Next Cont
						
						Yn = Esc_Livres.Bn_Calculo(y, 10)
						Xn = Esc_Livres.An_Calculo(y, 10)
						
						Grau = Esc_Livres.Grau_Calculo(y, 10)
						
						LimSup2 = Esc_Livres.LimSuperior(Yn, Xn, Grau)
						
						LimInf = Esc_Livres.LimInferior(LimSup2)
						
						Prof = Esc_Livres.Calculo_Profundidade(z, LimSup1, LimInf, 10)
						
						A = Esc_Livres.Área(LarguraFundo, Prof, Talude, "Trapezoidal")
						
						Perim = Esc_Livres.Perímetro_Molhado(LarguraFundo, Prof, Talude, "Trapezoidal")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						
						QObj = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
						
						Dif = System.Math.Abs(Vazao - QObj)
						If Dif > 0.01 Then
							
							x(1) = Prof - 0.8
							x(2) = Prof + 0.5
							
							Prof = Esc_Livres.Bisseção(z, x, 1, 10)
							If Prof = 0 Then GoTo 4
							
							A = Esc_Livres.Área(LarguraFundo, Prof, Talude, "Trapezoidal")
							
						End If
						
						' The top width must come from the final depth, after any bisection,
						' because the hydraulic depth A/T uses it.
						Largura = Esc_Livres.Largura_Superficial(LarguraFundo, Prof, Talude, "Trapezoidal")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						' The trapezoidal argument list carries the slope ratio, top width and
						' bottom width, so all ten positions hold values.
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, Talude, System.Math.Round(Largura, 3), LarguraFundo, System.Math.Round(Fr, 3), Prof, Vazao, System.Math.Round(Vel, 3))
						Call Relatório()
						GoTo 2
						
					Case 2
						
						Prof = CSng(txtsr_variável1.Text)
						CoefN = CSng(txtsr_variável2.Text)
						Decliv = CSng(txtsr_variável3.Text)
						LarguraFundo = CSng(txtsr_variável4.Text)
						Talude = CSng(txtsr_variável5.Text)
						
						If Prof <= 0 Or CoefN < 0 Or Decliv <= 0 Or LarguraFundo <= 0 Or Talude <= 0 Then GoTo 1
						
						' The top width is computed alongside area and perimeter because the
						' hydraulic depth needs it even though Manning does not.
						A = Esc_Livres.Área(LarguraFundo, Prof, Talude, "Trapezoidal")
						Largura = Esc_Livres.Largura_Superficial(LarguraFundo, Prof, Talude, "Trapezoidal")
						Perim = Esc_Livres.Perímetro_Molhado(LarguraFundo, Prof, Talude, "Trapezoidal")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						Vazao = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, Talude, System.Math.Round(Largura, 3), LarguraFundo, System.Math.Round(Fr, 3), Prof, System.Math.Round(Vazao, 4), System.Math.Round(Vel, 3))
						Call Relatório()
						GoTo 2
						
					Case 3
						
						Vazao = CSng(txtsr_variável1.Text)
						Prof = CSng(txtsr_variável2.Text)
						Decliv = CSng(txtsr_variável3.Text)
						LarguraFundo = CSng(txtsr_variável4.Text)
						Talude = CSng(txtsr_variável5.Text)
						
						If Vazao <= 0 Or Prof <= 0 Or Decliv < 0 Or LarguraFundo <= 0 Or Talude <= 0 Then GoTo 1
						
						A = Esc_Livres.Área(LarguraFundo, Prof, Talude, "Trapezoidal")
						Largura = Esc_Livres.Largura_Superficial(LarguraFundo, Prof, Talude, "Trapezoidal")
						Perim = Esc_Livres.Perímetro_Molhado(LarguraFundo, Prof, Talude, "Trapezoidal")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						CoefN = Esc_Livres.Manning(Vazao, A, Rh, Decliv, "Coef_Manning")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						' In this mode the input flow is also rounded, to 3 places, before
						' printing.
						Call Impressão(System.Math.Round(A, 3), System.Math.Round(CoefN, 3), Decliv, Talude, System.Math.Round(Largura, 3), LarguraFundo, System.Math.Round(Fr, 3), Prof, System.Math.Round(Vazao, 3), System.Math.Round(Vel, 3))
						Call Relatório()
						GoTo 2
						
					Case 4
						
						Vazao = CSng(txtsr_variável1.Text)
						Prof = CSng(txtsr_variável2.Text)
						CoefN = CSng(txtsr_variável3.Text)
						LarguraFundo = CSng(txtsr_variável4.Text)
						Talude = CSng(txtsr_variável5.Text)
						
						If Vazao <= 0 Or Prof <= 0 Or CoefN < 0 Or LarguraFundo <= 0 Or Talude <= 0 Then GoTo 1
						
						A = Esc_Livres.Área(LarguraFundo, Prof, Talude, "Trapezoidal")
						Largura = Esc_Livres.Largura_Superficial(LarguraFundo, Prof, Talude, "Trapezoidal")
						Perim = Esc_Livres.Perímetro_Molhado(LarguraFundo, Prof, Talude, "Trapezoidal")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						Decliv = Esc_Livres.Manning(Vazao, CoefN, A, Rh, "Declividade")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, Talude, System.Math.Round(Largura, 3), LarguraFundo, System.Math.Round(Fr, 3), Prof, Vazao, System.Math.Round(Vel, 3))
						Call Relatório()
						GoTo 2
						
				End Select
			Case 3
				
				txtsr_variável1.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável1.Text))
				txtsr_variável2.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável2.Text))
				txtsr_variável3.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável3.Text))
				txtsr_variável4.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável4.Text))
				
				Call QP_Rotina()
				
				Select Case W
					Case 1
						Vazao = CSng(txtsr_variável1.Text)
						CoefN = CSng(txtsr_variável2.Text)
						Decliv = CSng(txtsr_variável3.Text)
						Talude = CSng(txtsr_variável4.Text)
						
						If Vazao <= 0 Or CoefN < 0 Or Decliv < 0 Or Talude <= 0 Then GoTo 1
						
						Yo = (Vazao * CoefN / Decliv ^ (1 / 2)) ^ 3
						
						' For a triangle, A = m·y² and P = 2y√(1 + m²), so A⁵ − Yo·P² = m⁵y¹⁰ −
						' 4Yo(1 + m²)y². Only z(10) and z(2) are nonzero.
						z(10) = Talude ^ 5
						z(2) = -4 * Yo * (1 + Talude ^ 2)
						
						For Cont = 0 To 10
							z(Cont) = Esc_Livres.Verificação_An(z, z(Cont), 10)
						Next Cont
						
						Yn = Esc_Livres.Bn_Calculo(z, 10)
						Xn = Esc_Livres.An_Calculo(z, 10)
						
						Grau = Esc_Livres.Grau_Calculo(z, 10)
						
						LimSup1 = Esc_Livres.LimSuperior(Yn, Xn, Grau)
						
						' Dividing out y² leaves m⁵y⁸ − 4Yo(1 + m²), whose reversal has degree 8:
						' y(8) = z(2) and y(0) = z(10). The bound calls below use degree 8, while
						' the depth search still uses z with degree 10.
						y(8) = z(2)
						y(0) = z(10)
						
						For Cont = 0 To 8
							y(Cont) = Esc_Livres.Verificação_An(y, y(Cont), 8)
						Next Cont
						
						Yn = Esc_Livres.Bn_Calculo(y, 8)
						Xn = Esc_Livres.An_Calculo(y, 8)
						
						Grau = Esc_Livres.Grau_Calculo(y, 8)
						
						LimSup2 = Esc_Livres.LimSuperior(Yn, Xn, Grau)
						
						LimInf = Esc_Livres.LimInferior(LimSup2)
						
						Prof = Esc_Livres.Calculo_Profundidade(z, LimSup1, LimInf, 10)
						
						' Triangular calls pass depth and slope ratio in the first two positions,
						' with 0 in the third.
						A = Esc_Livres.Área(Prof, Talude, 0, "Triangular")
						
						Perim = Esc_Livres.Perímetro_Molhado(Prof, Talude, 0, "Triangular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						
						QObj = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
						
						Dif = System.Math.Abs(Vazao - QObj)
						If Dif > 0.01 Then
							
							x(1) = Prof - 0.8
							x(2) = Prof + 0.5
							
							Prof = Esc_Livres.Bisseção(z, x, 1, 10)
							If Prof = 0 Then GoTo 4
							
							A = Esc_Livres.Área(LarguraFundo, Prof, Talude, "Trapezoidal")
							
						End If
						
						Largura = Esc_Livres.Largura_Superficial(Prof, Talude, 0, "Triangular")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, Talude, System.Math.Round(Largura, 3), System.Math.Round(Fr, 3), Prof, Vazao, System.Math.Round(Vel, 3), 0)
						Call Relatório()
						GoTo 2
						
					Case 2
						
						Prof = CSng(txtsr_variável1.Text)
						CoefN = CSng(txtsr_variável2.Text)
						Decliv = CSng(txtsr_variável3.Text)
						Talude = CSng(txtsr_variável4.Text)
						
						If Prof <= 0 Or CoefN < 0 Or Decliv < 0 Or Talude <= 0 Then GoTo 1
						
						' With no search needed, area, top width and perimeter come straight from
						' the given depth.
						A = Esc_Livres.Área(Prof, Talude, 0, "Triangular")
						Largura = Esc_Livres.Largura_Superficial(Prof, Talude, 0, "Triangular")
						Perim = Esc_Livres.Perímetro_Molhado(Prof, Talude, 0, "Triangular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						Vazao = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, Talude, System.Math.Round(Largura, 3), System.Math.Round(Fr, 3), Prof, System.Math.Round(Vazao, 4), System.Math.Round(Vel, 3), 0)
						Call Relatório()
						GoTo 2
						
					Case 3
						
						Vazao = CSng(txtsr_variável1.Text)
						Prof = CSng(txtsr_variável2.Text)
						Decliv = CSng(txtsr_variável3.Text)
						Talude = CSng(txtsr_variável4.Text)
						
						If Vazao <= 0 Or Prof <= 0 Or Decliv < 0 Or Talude <= 0 Then GoTo 1
						
						A = Esc_Livres.Área(Prof, Talude, 0, "Triangular")
						Largura = Esc_Livres.Largura_Superficial(Prof, Talude, 0, "Triangular")
						Perim = Esc_Livres.Perímetro_Molhado(Prof, Talude, 0, "Triangular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						CoefN = Esc_Livres.Manning(Vazao, A, Rh, Decliv, "Coef_Manning")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), System.Math.Round(CoefN, 3), Decliv, Talude, System.Math.Round(Largura, 3), System.Math.Round(Fr, 3), Prof, Vazao, System.Math.Round(Vel, 3), 0)
						Call Relatório()
						GoTo 2
						
					Case 4
						
						Vazao = CSng(txtsr_variável1.Text)
						Prof = CSng(txtsr_variável2.Text)
						CoefN = CSng(txtsr_variável3.Text)
						Talude = CSng(txtsr_variável4.Text)
						
						If Vazao <= 0 Or Prof <= 0 Or CoefN < 0 Or Talude <= 0 Then GoTo 1
						
						A = Esc_Livres.Área(Prof, Talude, 0, "Triangular")
						Largura = Esc_Livres.Largura_Superficial(Prof, Talude, 0, "Triangular")
						Perim = Esc_Livres.Perímetro_Molhado(Prof, Talude, 0, "Triangular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						Decliv = Esc_Livres.Manning(Vazao, CoefN, A, Rh, "Declividade")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, Talude, System.Math.Round(Largura, 3), System.Math.Round(Fr, 3), Prof, Vazao, System.Math.Round(Vel, 3), 0)
						Call Relatório()
						GoTo 2
						
				End Select
			Case 4
				
				txtsr_variável1.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável1.Text))
				txtsr_variável2.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável2.Text))
				txtsr_variável3.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável3.Text))
				txtsr_variável4.Text = CStr(Esc_Livres.Configuração_PV(txtsr_variável4.Text))
				
				' Circular sections skip the polynomial route. Angles here are central angles in
				' degrees, as the radian-to-degree conversion and the cos(Teta·π/360) depth
				' formula below show.
				Select Case W
					Case 1
						Vazao = CSng(txtsr_variável1.Text)
						Diametro = CSng(txtsr_variável2.Text)
						CoefN = CSng(txtsr_variável3.Text)
						Decliv = CSng(txtsr_variável4.Text)
						
						If Vazao <= 0 Or Diametro <= 0 Or CoefN < 0 Or Decliv < 0 Then GoTo 1
						
						' Valores(0) is set to the flow itself, the difference a zero-flow angle
						' would give, while indices 1 to 360 receive the scan results.
						Valores(0) = Vazao
						
						' The coarse scan compares, for each whole degree from 1 to 360, the
						' Manning flow at that angle with the target flow.
						For Ang = 1 To 360
							Teta = CDbl(Ang)
							A = Esc_Livres.Área(Teta, Diametro, 0, "Circular")
							Perim = Esc_Livres.Perímetro_Molhado(Teta, Diametro, 0, "Circular")
							Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
							Qc = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
							
							Dif = System.Math.Abs(Vazao - Qc)
							
							Valores(Ang) = Dif
						Next Ang
						
						D = Esc_Livres.Minimo(Valores, 360)
						' The loop keeps the last index whose value equals the minimum D, so on
						' ties the larger angle wins. Cont becomes that angle in whole degrees.
						For E = 0 To 360
							If D = System.Math.Abs(Valores(E)) Then Cont = E
						Next E
						
						' Probes 0.1 degree either side of the best whole degree set the starting
						' base. If the lower probe is closer, the base becomes Cont − 1; otherwise
						' it is Cont. For example, Cont = 150 probes 149.9 and 150.1.
						TetaInf = Cont - 0.1
						
						A = Esc_Livres.Área(TetaInf, Diametro, 0, "Circular")
						Perim = Esc_Livres.Perímetro_Molhado(TetaInf, Diametro, 0, "Circular")
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						Qc = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
						
						Valores(0) = System.Math.Abs(Vazao - Qc)
						
						TetaSup = Cont + 0.1
						
						A = Esc_Livres.Área(TetaSup, Diametro, 0, "Circular")
						Perim = Esc_Livres.Perímetro_Molhado(TetaSup, Diametro, 0, "Circular")
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						Qc = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
						
						Valores(1) = System.Math.Abs(Vazao - Qc)
						
						Dif = Esc_Livres.Minimo(Valores, 1)
						' Select Case tests the cases in order, so when both probe differences are
						' equal the lower probe wins.
						Select Case Dif
							Case System.Math.Abs(Valores(0))
								Teta = Cont - 1
							Case System.Math.Abs(Valores(1))
								Teta = Cont
						End Select
						
						TetaBase = Teta
						
						' Eight refinement rounds use step 1/D with D = 10, 100, up to 10⁸. Each
						' round scans ten angles from TetaBase, picks the best offset, probes a
						' tenth of a step either side, then moves TetaBase. For example, the first
						' round tries TetaBase + 0.0 to 0.9 and probes ±0.01.
						obj = 0
						D = 10
						
						For obj = 1 To 8
							For Ang = 0 To 9
								Teta = TetaBase + Ang / D
								
								A = Esc_Livres.Área(Teta, Diametro, 0, "Circular")
								Perim = Esc_Livres.Perímetro_Molhado(Teta, Diametro, 0, "Circular")
								Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
								Qc = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
								
								Dif = System.Math.Abs(Vazao - Qc)
								
								Valores(Ang) = Dif
								
							Next Ang
							
							MinValor = Esc_Livres.Minimo(Valores, 9)
							
							For E = 0 To 9
								' Cont becomes the best offset in degrees, E/D, with ties going to
								' the last index.
								If MinValor = Valores(E) Then Cont = E / D
							Next E
							
							TetaInf = TetaBase + (Cont - (1 / (10 * D)))
							
							A = Esc_Livres.Área(TetaInf, Diametro, 0, "Circular")
							Perim = Esc_Livres.Perímetro_Molhado(TetaInf, Diametro, 0, "Circular")
							Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
							Qc = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
							
							Valores(0) = System.Math.Abs(Vazao - Qc)
							
							' A probe within 0.000001 of the target flow ends the search at that
							' angle, skipping the remaining rounds and the 0.01 test.
							If Valores(0) <= 0.000001 Then
								Teta = TetaInf
								GoTo Correto
							End If
							
							TetaSup = TetaBase + (Cont + (1 / (10 * D)))
							
							A = Esc_Livres.Área(TetaSup, Diametro, 0, "Circular")
							Perim = Esc_Livres.Perímetro_Molhado(TetaSup, Diametro, 0, "Circular")
							Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
							Qc = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
							
							Valores(1) = System.Math.Abs(Vazao - Qc)
							
							If Valores(1) <= 0.000001 Then
								Teta = TetaSup
								GoTo Correto
							End If
							
							Dif = Esc_Livres.Minimo(Valores, 1)
							
							Select Case Dif
								Case System.Math.Abs(Valores(0))
									' If the lower probe is closer, the base steps back one full
									' step, so the next, finer scan covers the step below the best
									' point. Otherwise the scan starts at the best point.
									TetaBase = TetaBase + Cont - (1 / D)
								Case System.Math.Abs(Valores(1))
									TetaBase = TetaBase + Cont
							End Select
							
							' Dif is recomputed at the new base each round, so after the last
							' round it measures the final angle for the 0.01 test.
							A = Esc_Livres.Área(TetaBase, Diametro, 0, "Circular")
							Perim = Esc_Livres.Perímetro_Molhado(TetaBase, Diametro, 0, "Circular")
							Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
							Qc = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
							
							Dif = System.Math.Abs(Vazao - Qc)
							
							D = D * 10
						Next obj
						
						' If eight rounds still leave the flow more than 0.01 off, no angle
						' matched, and the case is reported as full section through label 5.
						If Dif > 0.01 Then GoTo 5
						
						Teta = TetaBase
Correto: 
						
						' Depth from the central angle is y = (D/2)(1 − cos(θ/2)), with θ/2 in
						' radians equal to Teta·π/360. For example, 180° gives D/2 and 240° gives
						' 0.75·D.
						Prof = (1 - System.Math.Cos((Teta * 3.141592654) / 360)) * (1 / 2 * Diametro)
						Eta = Prof / Diametro
						
						' Relative depths from 0.8 to 1 are also sent to the full-section message
						' instead of printing results; for example, 260° gives about 0.82.
						If Eta >= 0.8 And Eta <= 1 Then GoTo 5
						
						A = Esc_Livres.Área(Teta, Diametro, 0, "Circular")
						Largura = Esc_Livres.Largura_Superficial(Teta, Diametro, 0, "Circular")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						' For circles, Impressão receives the diameter and the ratio Prof/Diametro
						' rounded to 4 places.
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, System.Math.Round(Diametro, 3), System.Math.Round(Fr, 3), Prof, System.Math.Round(Prof / Diametro, 4), Vazao, System.Math.Round(Vel, 3), 0)
						Call Relatório()
						GoTo 2
						
					Case 2
						Prof = CSng(txtsr_variável1.Text)
						' With chksr_relYD unchecked, the second box is the diameter. When it is
						' checked, the box holds the ratio depth/diameter and the diameter is
						' derived from it; for example, depth 0.3 with ratio 0.6 gives 0.5.
						If chksr_relYD.CheckState = CheckState.Unchecked Then
							Diametro = CSng(txtsr_variável2.Text)
							Raio = Diametro / 2
							Rel = Prof / Diametro
						Else
							Rel = CSng(txtsr_variável2.Text)
							Diametro = Prof / Rel
							Raio = Diametro / 2
						End If
						
						CoefN = CSng(txtsr_variável3.Text)
						Decliv = CSng(txtsr_variável4.Text)
						
						If Prof <= 0 Or Diametro <= 0 Or CoefN < 0 Or Decliv < 0 Then GoTo 1
						
						' Prof/Raio equals 2·Rel, so the cases split at half-full. Atan(x/√(1 −
						' x²)) is arcsin x, giving θ = π ± 2·arcsin|2·Rel − 1|, the same as
						' 2·arccos(1 − 2·Rel). For example, Rel = 0.25 gives π − 2·(π/6), which is
						' 120°.
						Select Case Prof / Raio
							Case Is > 1
								Aux = 2 * Rel - 1
								Teta = 3.141592654 + 2 * System.Math.Atan(Aux / System.Math.Sqrt(-Aux * Aux + 1))
							Case 1
								Teta = 3.141592654
							Case Is < 1
								Aux = 1 - 2 * Rel
								Teta = 3.141592654 - 2 * System.Math.Atan(Aux / System.Math.Sqrt(-Aux * Aux + 1))
						End Select
						
						' The angle is converted to degrees because every section helper in this
						' file is called with degrees.
						Teta = (Teta * 180) / 3.141592654
						
						A = Esc_Livres.Área(Teta, Diametro, 0, "Circular")
						Largura = Esc_Livres.Largura_Superficial(Teta, Diametro, 0, "Circular")
						Perim = Esc_Livres.Perímetro_Molhado(Teta, Diametro, 0, "Circular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						Vazao = Esc_Livres.Manning(CoefN, A, Rh, Decliv, "Vazão")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, System.Math.Round(Diametro, 3), System.Math.Round(Fr, 3), Prof, System.Math.Round(Prof / Diametro, 4), System.Math.Round(Vazao, 4), System.Math.Round(Vel, 3), 0)
						Call Relatório()
						GoTo 2
						
					Case 3
						Vazao = CSng(txtsr_variável1.Text)
						' In this mode the depth comes from the third box, and the second box
						' holds the diameter or the ratio.
						Prof = CSng(txtsr_variável3.Text)
						If chksr_relYD.CheckState = CheckState.Unchecked Then
							Diametro = CSng(txtsr_variável2.Text)
							Raio = Diametro / 2
							Rel = Prof / Diametro
						Else
							Rel = CSng(txtsr_variável2.Text)
							Diametro = Prof / Rel
							Raio = Diametro / 2
						End If
						
						Decliv = CSng(txtsr_variável4.Text)
						
						If Vazao <= 0 Or Prof <= 0 Or Diametro <= 0 Or Decliv < 0 Then GoTo 1
						
						Select Case Prof / Raio
							Case Is > 1
								Aux = 2 * Rel - 1
								Teta = 3.141592654 + 2 * System.Math.Atan(Aux / System.Math.Sqrt(-Aux * Aux + 1))
							Case 1
								Teta = 3.141592654
							Case Is < 1
								Aux = 1 - 2 * Rel
								Teta = 3.141592654 - 2 * System.Math.Atan(Aux / System.Math.Sqrt(-Aux * Aux + 1))
						End Select
						
						Teta = (Teta * 180) / 3.141592654
						
						A = Esc_Livres.Área(Teta, Diametro, 0, "Circular")
						Largura = Esc_Livres.Largura_Superficial(Teta, Diametro, 0, "Circular")
						Perim = Esc_Livres.Perímetro_Molhado(Teta, Diametro, 0, "Circular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						' Roughness is solved directly from the closed-form angle, with no search.
						CoefN = Esc_Livres.Manning(Vazao, A, Rh, Decliv, "Coef_Manning")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, System.Math.Round(Diametro, 3), System.Math.Round(Fr, 3), Prof, System.Math.Round(Prof / Diametro, 4), Vazao, System.Math.Round(Vel, 3), 0)
						Call Relatório()
						GoTo 2
						
					Case 4
						Vazao = CSng(txtsr_variável1.Text)
						Prof = CSng(txtsr_variável3.Text)
						If chksr_relYD.CheckState = CheckState.Unchecked Then
							Diametro = CSng(txtsr_variável2.Text)
							Raio = Diametro / 2
							Rel = Prof / Diametro
						Else
							Rel = CSng(txtsr_variável2.Text)
							Diametro = Prof / Rel
							Raio = Diametro / 2
						End If
						
						CoefN = CSng(txtsr_variável4.Text)
						
						If Vazao <= 0 Or Prof <= 0 Or Diametro <= 0 Or CoefN < 0 Then GoTo 1
						
						Select Case Prof / Raio
							Case Is > 1
								Aux = 2 * Rel - 1
								Teta = 3.141592654 + 2 * System.Math.Atan(Aux / System.Math.Sqrt(-Aux * Aux + 1))
							Case 1
								Teta = 3.141592654
							Case Is < 1
								Aux = 1 - 2 * Rel
								Teta = 3.141592654 - 2 * System.Math.Atan(Aux / System.Math.Sqrt(-Aux * Aux + 1))
						End Select
						
						Teta = (Teta * 180) / 3.141592654
						
						A = Esc_Livres.Área(Teta, Diametro, 0, "Circular")
						Largura = Esc_Livres.Largura_Superficial(Teta, Diametro, 0, "Circular")
						Perim = Esc_Livres.Perímetro_Molhado(Teta, Diametro, 0, "Circular")
						
						Rh = Esc_Livres.Raio_Hidráulico(A, Perim)
						Decliv = Esc_Livres.Manning(Vazao, CoefN, A, Rh, "Declividade")
						
						Vel = Esc_Livres.Velocidade(Vazao, A)
						ProfHid = Esc_Livres.Profundidade_Hidráulica(A, Largura)
						Fr = Esc_Livres.Froude(Vel, ProfHid)
						
						Call Impressão(System.Math.Round(A, 3), CoefN, Decliv, System.Math.Round(Diametro, 3), System.Math.Round(Fr, 3), Prof, System.Math.Round(Prof / Diametro, 4), Vazao, System.Math.Round(Vel, 3), 0)
						Call Relatório()
						GoTo 2
						
				End Select
		End Select
		
1: 
		' Label 1 is reached by failed validation, any runtime error via On Error, or no matching
		' branch. With BT 0 the form always returns to the first tab and warns. With BT 1 it warns
		' only when another tab is showing, so staying on the first tab produces no message.
		Select Case BT
			Case 0
				' ao resolver problema, em caso de erro.
				' cursor: vai para primeira aba
				SSTabcn_sr.SelectedIndex = 0
				' aviso: dados incompativeis
				MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
				' controleSecoes is set to 1 alongside every warning shown in labels 1, 4 and 5.
				controleSecoes = 1
				GoTo 3
			Case 1
				If SSTabcn_sr.SelectedIndex <> 0 Then ' o cursor fica na primeira aba
					SSTabcn_sr.SelectedIndex = 0
					MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
					controleSecoes = 1
				End If
				GoTo 3
		End Select
		
2: 
		' On the success path, BT 0 also moves focus to the Ok button; either way control ends at
		' label 3.
		If BT = 0 Then cmdOk.Focus() ' foca botao Ok
		GoTo 3
		
4: 
		' Label 4 follows a bisection that returned 0 and uses the same BT rules as label 1, with
		' a different message.
		Select Case BT
			Case 0
				' ao resolver problema, em caso que os métodos numéricos
				' adotados não resultaram em saídas que traduzam a realidade
				' de as entradas fornecidas não correspodem a valores reais
				' observados na prática.
				' cursor: vai para primeira aba
				SSTabcn_sr.SelectedIndex = 0
				' aviso: métodos numéricos nao resultaram
				MessageBox.Show("Os métodos numéricos adotados não resultaram em saídas que traduzam a realidade dos dados apresentados. As entradas fornecidas não correspondem a valores reais observados na prática!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
				controleSecoes = 1
				GoTo 3
			Case 1
				If SSTabcn_sr.SelectedIndex <> 0 Then ' o cursor fica na primeira aba
					SSTabcn_sr.SelectedIndex = 0
					MessageBox.Show("Os métodos numéricos adotados não resultaram em saídas que traduzam a realidade dos dados apresentados. As entradas fornecidas não correspondem a valores reais observados na prática!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
					controleSecoes = 1
				End If
				GoTo 3
		End Select
		
5: 
		' Label 5 covers the circular full-section outcomes and falls through to label 3 without a
		' GoTo.
		Select Case BT
			Case 0
				' ao resolver problema, em caso que o canal funciona a seção plena
				' cursor: vai para primeira aba
				SSTabcn_sr.SelectedIndex = 0
				' aviso: o canal funciona a seção plena.
				MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
				controleSecoes = 1
			Case 1
				If SSTabcn_sr.SelectedIndex <> 0 Then ' o cursor fica na primeira aba
					SSTabcn_sr.SelectedIndex = 0
					MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
					controleSecoes = 1
				End If
		End Select
		
3: 
	End Sub
End Class
