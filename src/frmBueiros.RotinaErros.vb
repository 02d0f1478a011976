' Checks the form's entry boxes before a calculation is run. First a shape option and a material
' option must be checked; then the boxes needed for the chosen opcao_tipo and opcao_condição must
' be filled, numeric and above zero. Inputs that pass are read as Double and Calculo_bueiros is
' called. Failures jump to one of two labels that show a warning, return to the first tab and
' disable cmdNova_Tentativa_bueiros. The shared field controleBueiros carries the outcome, 0 for
' pass and 1 for fail, and the Fim block reads it to decide whether to reset ProgressBar1 and
' start Timer1.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class frmBueiros
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Control leaves through GoTo to the labels at the end rather than by early returns, so every
	''' path ends at Fim.
	''' </summary>
	Sub Rotina_erros_bueiros()
		' Reset here so that a failure from an earlier run does not keep the progress bar from
		' starting when this run passes.
		controleBueiros = 0

		Dim tr1 As Double
		Dim tr2 As Double
		Dim pms1 As Double
		Dim pms2 As Double
		Dim dm1 As Double
		Dim dm2 As Double
		Dim vm1 As Double
		Dim vm2 As Double
		Dim r3 As Double
		Dim t3 As Double

		' If no shape option or no material option is checked, both If blocks are skipped and
		' execution runs straight into SemDados, so the user sees the incomplete-data warning. The
		' same happens when opcao_tipo is outside 1 to 6 or opcao_condição is neither 1 nor 2,
		' since no Case matches.
		If (optTubular_Simples.Checked = True Or optTubular_duplo.Checked = True Or optTubular_triplo.Checked = True Or optCelular_simples.Checked = True Or optCelular_duplo.Checked = True Or optCelular_triplo.Checked = True) Then

		If (optConcreto.Checked = True Or optMetalico.Checked = True) Then

			' Types 1 to 3 need seven dimension boxes with condition 1 and six with condition 2.
			' Types 4 to 6 need one more box in each case, txtbueiro8 and txtbueiro7 respectively.
			' Condition 1 also needs both coefficient boxes.
			Select Case (opcao_tipo)
				Case 1, 2, 3
					Select Case (opcao_condição)
					Case 1
						If IsNothing(txtCoef_entrada.Text) Or IsNothing(txtCoef_saida.Text) Or IsNothing(txtbueiro1.Text) Or IsNothing(txtbueiro2.Text) Or IsNothing(txtbueiro3.Text) Or IsNothing(txtbueiro4.Text) Or IsNothing(txtbueiro5.Text) Or IsNothing(txtbueiro6.Text) Or IsNothing(txtbueiro7.Text) Then GoTo SemDados   'verifica se todas as variáveil estão preenchidas
						' Trim makes a box holding only spaces count as empty, so it goes to
						' SemDados rather than Dados_incompativeis.
						If (Trim(txtCoef_entrada.Text) = "" Or Trim(txtCoef_saida.Text) = "" Or Trim(txtbueiro1.Text) = "" Or Trim(txtbueiro2.Text) = "" Or Trim(txtbueiro3.Text) = "" Or Trim(txtbueiro4.Text) = "" Or Trim(txtbueiro5.Text) = "" Or Trim(txtbueiro6.Text) = "" Or Trim(txtbueiro7.Text) = "") Then GoTo SemDados
						' A non-numeric entry, such as a lone comma, would make CSng throw, so it goes to
						' Dados_incompativeis first.
						If Not IsNumeric(txtCoef_entrada.Text) Or Not IsNumeric(txtCoef_saida.Text) Or Not IsNumeric(txtbueiro1.Text) Or Not IsNumeric(txtbueiro2.Text) Or Not IsNumeric(txtbueiro3.Text) Or Not IsNumeric(txtbueiro4.Text) Or Not IsNumeric(txtbueiro5.Text) Or Not IsNumeric(txtbueiro6.Text) Or Not IsNumeric(txtbueiro7.Text) Then GoTo Dados_incompativeis
						tr1 = CSng(txtCoef_entrada.Text)
						tr2 = CSng(txtCoef_saida.Text)
						pms1 = CSng(txtbueiro1.Text)
						pms2 = CSng(txtbueiro2.Text)
						dm1 = CSng(txtbueiro3.Text)
						dm2 = CSng(txtbueiro4.Text)
						vm1 = CSng(txtbueiro5.Text)
						vm2 = CSng(txtbueiro6.Text)
						r3 = CSng(txtbueiro7.Text)


						' These Double readings of the trimmed text are the values that the range
						' test below checks.
						tr1 = CDbl(Trim(txtCoef_entrada.Text))
						tr2 = CDbl(Trim(txtCoef_saida.Text))
						pms1 = CDbl(Trim(txtbueiro1.Text))
						pms2 = CDbl(Trim(txtbueiro2.Text))
						dm1 = CDbl(Trim(txtbueiro3.Text))
						dm2 = CDbl(Trim(txtbueiro4.Text))
						vm1 = CDbl(Trim(txtbueiro5.Text))
						vm2 = CDbl(Trim(txtbueiro6.Text))
						r3 = CDbl(Trim(txtbueiro7.Text))
						' Every value must be strictly positive. For example, a box holding 0 or
						' -1.5 gives a value of 0 or -1.5, fails this test and sends the user to
						' Dados_incompativeis instead of the calculation.
						If (tr1 <= 0 Or tr2 <= 0 Or pms1 <= 0 Or pms2 <= 0 Or dm1 <= 0 Or dm2 <= 0 Or vm1 <= 0 Or vm2 <= 0 Or r3 <= 0) Then GoTo Dados_incompativeis
						' Calculo_bueiros runs only after all checks pass, and the GoTo then skips
						' both warning blocks.
						Calculo_bueiros()
						GoTo Fim

					Case 2
						If IsNothing(txtbueiro1.Text) Or IsNothing(txtbueiro2.Text) Or IsNothing(txtbueiro3.Text) Or IsNothing(txtbueiro4.Text) Or IsNothing(txtbueiro5.Text) Or IsNothing(txtbueiro6.Text) Then GoTo SemDados
						If (Trim(txtbueiro1.Text) = "" Or Trim(txtbueiro2.Text) = "" Or Trim(txtbueiro3.Text) = "" Or Trim(txtbueiro4.Text) = "" Or Trim(txtbueiro5.Text) = "" Or Trim(txtbueiro6.Text) = "") Then GoTo SemDados
						If Not IsNumeric(txtbueiro1.Text) Or Not IsNumeric(txtbueiro2.Text) Or Not IsNumeric(txtbueiro3.Text) Or Not IsNumeric(txtbueiro4.Text) Or Not IsNumeric(txtbueiro5.Text) Or Not IsNumeric(txtbueiro6.Text) Then GoTo Dados_incompativeis

						pms1 = CSng(txtbueiro1.Text)
						pms2 = CSng(txtbueiro2.Text)
						dm1 = CSng(txtbueiro3.Text)
						dm2 = CSng(txtbueiro4.Text)
						vm1 = CSng(txtbueiro5.Text)
						vm2 = CSng(txtbueiro6.Text)

						pms1 = CDbl(Trim(txtbueiro1.Text))
						pms2 = CDbl(Trim(txtbueiro2.Text))
						dm1 = CDbl(Trim(txtbueiro3.Text))
						dm2 = CDbl(Trim(txtbueiro4.Text))
						vm1 = CDbl(Trim(txtbueiro5.Text))
						vm2 = CDbl(Trim(txtbueiro6.Text))

						' In condition 2 the coefficients are neither read nor tested, so tr1 and
						' tr2 stay at their initial 0 on this path.
						If pms1 <= 0 Or pms2 <= 0 Or dm1 <= 0 Or dm2 <= 0 Or vm1 <= 0 Or vm2 <= 0 Then GoTo Dados_incompativeis
						Calculo_bueiros()
						GoTo Fim
					End Select

				Case 4, 5, 6
					Select Case (opcao_condição)
					Case 1
						If IsNothing(txtCoef_entrada.Text) Or IsNothing(txtCoef_saida.Text) Or IsNothing(txtbueiro1.Text) Or IsNothing(txtbueiro2.Text) Or IsNothing(txtbueiro3.Text) Or IsNothing(txtbueiro4.Text) Or IsNothing(txtbueiro5.Text) Or IsNothing(txtbueiro6.Text) Or IsNothing(txtbueiro7.Text) Or IsNothing(txtbueiro8.Text) Then GoTo SemDados   'verifica se todas as variáveil estão preenchidas
						' In VB, comparing a string with Nothing is also true for "". So here an
						' empty coefficient box counts as missing, and so does a dimension box that
						' is empty or holds only spaces.
						If (txtCoef_entrada.Text = Nothing Or txtCoef_saida.Text = Nothing Or Trim(txtbueiro1.Text) = "" Or Trim(txtbueiro2.Text) = "" Or Trim(txtbueiro3.Text) = "" Or Trim(txtbueiro4.Text) = "" Or Trim(txtbueiro5.Text) = "" Or Trim(txtbueiro6.Text) = "" Or Trim(txtbueiro7.Text) = "" Or Trim(txtbueiro8.Text) = "") Then GoTo SemDados
						If Not IsNumeric(txtCoef_entrada.Text) Or Not IsNumeric(txtCoef_saida.Text) Or Not IsNumeric(txtbueiro1.Text) Or Not IsNumeric(txtbueiro2.Text) Or Not IsNumeric(txtbueiro3.Text) Or Not IsNumeric(txtbueiro4.Text) Or Not IsNumeric(txtbueiro5.Text) Or Not IsNumeric(txtbueiro6.Text) Or Not IsNumeric(txtbueiro7.Text) Or Not IsNumeric(txtbueiro8.Text) Then GoTo Dados_incompativeis
						tr1 = CSng(txtCoef_entrada.Text)
						tr2 = CSng(txtCoef_saida.Text)
						pms1 = CSng(txtbueiro1.Text)
						pms2 = CSng(txtbueiro2.Text)
						dm1 = CSng(txtbueiro3.Text)
						dm2 = CSng(txtbueiro4.Text)
						vm1 = CSng(txtbueiro5.Text)
						vm2 = CSng(txtbueiro6.Text)
						r3 = CSng(txtbueiro7.Text)
						t3 = CSng(txtbueiro8.Text)

						tr1 = CDbl(Trim(txtCoef_entrada.Text))
						tr2 = CDbl(Trim(txtCoef_saida.Text))
						pms1 = CDbl(Trim(txtbueiro1.Text))
						pms2 = CDbl(Trim(txtbueiro2.Text))
						dm1 = CDbl(Trim(txtbueiro3.Text))
						dm2 = CDbl(Trim(txtbueiro4.Text))
						vm1 = CDbl(Trim(txtbueiro5.Text))
						vm2 = CDbl(Trim(txtbueiro6.Text))
						r3 = CDbl(Trim(txtbueiro7.Text))
						t3 = CDbl(Trim(txtbueiro8.Text))


						If (tr1 <= 0 Or tr2 <= 0 Or pms1 <= 0 Or pms2 <= 0 Or dm1 <= 0 Or dm2 <= 0 Or vm1 <= 0 Or vm2 <= 0 Or r3 <= 0 Or t3 <= 0) Then GoTo Dados_incompativeis
						Calculo_bueiros()
						GoTo Fim

					Case 2

						' Same checks as condition 2 of types 1 to 3, plus txtbueiro7, which is
						' read into r3; t3 is left at 0.
						If IsNothing(txtbueiro1.Text) Or IsNothing(txtbueiro2.Text) Or IsNothing(txtbueiro3.Text) Or IsNothing(txtbueiro4.Text) Or IsNothing(txtbueiro5.Text) Or IsNothing(txtbueiro6.Text) Or IsNothing(txtbueiro7.Text) Then GoTo SemDados
						If (Trim(txtbueiro1.Text) = "" Or Trim(txtbueiro2.Text) = "" Or Trim(txtbueiro3.Text) = "" Or Trim(txtbueiro4.Text) = "" Or Trim(txtbueiro5.Text) = "" Or Trim(txtbueiro6.Text) = "" Or Trim(txtbueiro7.Text) = "") Then GoTo SemDados
						If Not IsNumeric(txtbueiro1.Text) Or Not IsNumeric(txtbueiro2.Text) Or Not IsNumeric(txtbueiro3.Text) Or Not IsNumeric(txtbueiro4.Text) Or Not IsNumeric(txtbueiro5.Text) Or Not IsNumeric(txtbueiro6.Text) Or Not IsNumeric(txtbueiro7.Text) Then GoTo Dados_incompativeis
						pms1 = CSng(txtbueiro1.Text)
						pms2 = CSng(txtbueiro2.Text)
						dm1 = CSng(txtbueiro3.Text)
						dm2 = CSng(txtbueiro4.Text)
						vm1 = CSng(txtbueiro5.Text)
						vm2 = CSng(txtbueiro6.Text)
						r3 = CSng(txtbueiro7.Text)

						pms1 = CDbl(Trim(txtbueiro1.Text))
						pms2 = CDbl(Trim(txtbueiro2.Text))
						dm1 = CDbl(Trim(txtbueiro3.Text))
						dm2 = CDbl(Trim(txtbueiro4.Text))
						vm1 = CDbl(Trim(txtbueiro5.Text))
						vm2 = CDbl(Trim(txtbueiro6.Text))
						r3 = CDbl(Trim(txtbueiro7.Text))
						If pms1 <= 0 Or pms2 <= 0 Or dm1 <= 0 Or dm2 <= 0 Or vm1 <= 0 Or vm2 <= 0 Or r3 <= 0 Then GoTo Dados_incompativeis
						Calculo_bueiros()
						GoTo Fim
					End Select
				End Select
			End If
		End If

' Reached by GoTo from any empty box, and also by falling out of the option checks above when
' nothing matched.
SemDados:

		SSTabBueiros.SelectedIndex = 0
		MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
		' The retry button stays disabled after a failed check, and controleBueiros = 1 makes Fim
		' skip the progress bar.
		cmdNova_Tentativa_bueiros.Enabled = False
		controleBueiros = 1
		GoTo Fim

Dados_incompativeis:
		SSTabBueiros.SelectedIndex = 0
		MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
		cmdNova_Tentativa_bueiros.Enabled = False
		' No GoTo follows, so this block falls straight into Fim with controleBueiros already 1.
		controleBueiros = 1

Fim:
		' Only a run that leaves controleBueiros at something other than 1 reaches the
		' progress-bar setup. On a passing run the value is read after Calculo_bueiros has run.
		If controleBueiros = 1 Then

		Else
			If controleBueiros = 0 Then
			Else
			End If

			' The bar is set back to an empty 0 to 100 range before Timer1 is enabled, so each
			' passing run starts the bar from zero.
			ProgressBar1.Minimum = 0
			ProgressBar1.Maximum = 100
			ProgressBar1.Value = 0
			ProgressBar1.Style = ProgressBarStyle.Continuous
			Timer1.Enabled = True
			If ProgressBar1.Value = ProgressBar1.Maximum Then
				ProgressBar1.Value = ProgressBar1.Minimum
			End If
		End If
	End Sub

End Class
