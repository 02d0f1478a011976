' Form logic for a calculator that lays out its inputs and results according to the shared mode
' value K, and that keeps the user on the first tab until the inputs are complete and a
' calculation has been run. The Calcular click resets the shared counters, empties the progress
' bar, disables cmdOk and hands control to Rotina_erros. Interface4 writes ten result strings to
' the labels and moves and shows controls for the current K. The tab handler reads the same state:
' the option buttons, the text boxes, K and cmdOk.Enabled. A disabled cmdOk means that no
' calculation has been run for the current inputs.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmcn_sr
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Sets up a fresh run and then calls Rotina_erros, so the counters and progress bar must be
	''' reset before that call.
	''' </summary>
	Private Sub cmdsr_calcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_calcular.Click
		
		' BT and controleSecoes are shared with other code, and each click sets both to zero
		' before the routine starts.
		BT = 0
		ProgressBar1.Value = 0
		
		controleSecoes = 0
		
		' cmdOk.Enabled doubles as the "calculated" flag: while it is False,
		' SSTabcn_sr_SelectedIndexChanged sends the user back to tab 0 with the "Clique em
		' Calcular" message. This click only clears the flag, so whatever turns it back on decides
		' when the other tabs can be opened.
		cmdOk.Enabled = False
		Rotina_erros()

	End Sub
	
	''' <summary>
	''' The parameters are ByRef but only read, so the caller's strings are not changed. The texts
	''' are always assigned, even when K is outside 1 to 4 and no layout case matches. Labels for
	''' rows that the current K hides still receive their text.
	''' </summary>
	Public Sub Interface4(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, ByRef Variável4 As String, ByRef Variável5 As String, ByRef Variável6 As String, ByRef Variável7 As String, ByRef Variável8 As String, ByRef Variável9 As String, ByRef Variávelx1 As String)
		
		lblsr_resultados1.Text = Variável1
		lblsr_resultados2.Text = variável2
		lblsr_resultados3.Text = Variável3
		lblsr_resultados4.Text = Variável4
		lblsr_resultados5.Text = Variável5
		lblsr_resultados6.Text = Variável6
		lblsr_resultados7.Text = Variável7
		lblsr_resultados8.Text = Variável8
		lblsr_resultados9.Text = Variável9
		lblsr_resultadosx1.Text = Variávelx1
		
		' The input rows are 400 twips apart. VB6.TwipsToPixelsY converts twips using the screen's
		' vertical DPI; at 96 DPI, 15 twips make one pixel, so 400 twips is about 26.7 pixels.
		Select Case K
			' "K" executa o "Case" serviço
			Case Is = 1, 3, 4
				
				
				' For K = 1, 3 or 4 only four inputs are used, so the fifth input is hidden and
				' the four rows start at 650 to 665 twips.
				lblsr_variável1.Top = VB6.TwipsToPixelsY(665)
				lblsr_variável2.Top = VB6.TwipsToPixelsY(1065)
				lblsr_variável3.Top = VB6.TwipsToPixelsY(1465)
				lblsr_variável4.Top = VB6.TwipsToPixelsY(1865)
				
				txtsr_variável1.Top = VB6.TwipsToPixelsY(650)
				txtsr_variável2.Top = VB6.TwipsToPixelsY(1050)
				txtsr_variável3.Top = VB6.TwipsToPixelsY(1450)
				txtsr_variável4.Top = VB6.TwipsToPixelsY(1850)
				
				lblsr_variável5.Visible = False
				txtsr_variável5.Visible = False
				cmdsr_TabManning.Visible = True
				cmdsr_TabManning.Enabled = False
				' The button sits at 1065 twips, level with the second label row of this layout,
				' so it appears beside the second input.
				cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1065)
				
			' K = 2 needs a fifth input, so all rows move up 200 twips (665 to 465) to fit the
			' extra row. The fifth row goes at 2050/2035, which is 400 twips below the fourth.
			Case 2
				
				
				lblsr_variável1.Top = VB6.TwipsToPixelsY(465)
				lblsr_variável2.Top = VB6.TwipsToPixelsY(865)
				lblsr_variável3.Top = VB6.TwipsToPixelsY(1265)
				lblsr_variável4.Top = VB6.TwipsToPixelsY(1665)
				
				txtsr_variável1.Top = VB6.TwipsToPixelsY(450)
				txtsr_variável2.Top = VB6.TwipsToPixelsY(850)
				txtsr_variável3.Top = VB6.TwipsToPixelsY(1250)
				txtsr_variável4.Top = VB6.TwipsToPixelsY(1650)
				
				lblsr_variável5.Visible = True
				txtsr_variável5.Visible = True
				lblsr_variável5.Top = VB6.TwipsToPixelsY(2050)
				txtsr_variável5.Top = VB6.TwipsToPixelsY(2035)
				
				cmdsr_TabManning.Visible = True
				cmdsr_TabManning.Enabled = False
				' The button moves to 850 twips here, the height of the second text box in this
				' layout.
				cmdsr_TabManning.Top = VB6.TwipsToPixelsY(850)
				
		End Select
		' The result rows run from 1800 twips in 300-twip steps, about 20 pixels at 96 DPI, and
		' each value label has a partner label (11, 22, … x11) at the same height. K sets how many
		' rows are shown: 8 for K = 1, 10 for K = 2 and 9 for K = 3 or 4.
		Select Case K
			' "K" executa o "Case" serviço
			Case 1
				
				lblsr_resultados1.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados2.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados3.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados4.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados5.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados6.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados7.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados8.BackColor = System.Drawing.Color.Transparent
				
				lblsr_resultados1.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados2.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados3.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados4.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados5.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados6.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados7.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados8.Top = VB6.TwipsToPixelsY(3900)
				
				lblsr_resultados11.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados22.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados33.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados44.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados55.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados66.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados77.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados88.Top = VB6.TwipsToPixelsY(3900)
				
				' Rows 9 and x1 and their partner labels are hidden for K = 1, so their position
				' and colour are left as they were.
				lblsr_resultados9.Visible = False
				lblsr_resultadosx1.Visible = False
				lblsr_resultados99.Visible = False
				lblsr_resultadosx11.Visible = False
				
			' Only K = 2 uses the tenth row, placed at 4500 twips (1800 + 9 × 300).
			Case 2
				
				
				lblsr_resultados1.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados2.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados3.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados4.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados5.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados6.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados7.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados8.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados9.BackColor = System.Drawing.Color.Transparent
				
				
				lblsr_resultadosx1.BackColor = System.Drawing.Color.Transparent
				
				
				
				lblsr_resultados1.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados2.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados3.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados4.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados5.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados6.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados7.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados8.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados9.Top = VB6.TwipsToPixelsY(4200)
				lblsr_resultadosx1.Top = VB6.TwipsToPixelsY(4500)
				
				
				
				lblsr_resultados11.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados22.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados33.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados44.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados55.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados66.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados77.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados88.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados99.Top = VB6.TwipsToPixelsY(4200)
				lblsr_resultadosx11.Top = VB6.TwipsToPixelsY(4500)
				
				
				lblsr_resultados9.Visible = True
				lblsr_resultadosx1.Visible = True
				lblsr_resultados99.Visible = True
				lblsr_resultadosx11.Visible = True
				
			' K = 3 and K = 4 have identical code: nine rows, with x1 and x11 hidden.
			Case 3
				
				
				lblsr_resultados1.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados2.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados3.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados4.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados5.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados6.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados7.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados8.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados9.BackColor = System.Drawing.Color.Transparent
				
				
				
				
				lblsr_resultados1.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados2.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados3.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados4.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados5.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados6.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados7.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados8.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados9.Top = VB6.TwipsToPixelsY(4200)
				
				
				
				lblsr_resultados11.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados22.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados33.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados44.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados55.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados66.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados77.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados88.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados99.Top = VB6.TwipsToPixelsY(4200)
				
				
				lblsr_resultados9.Visible = True
				lblsr_resultadosx1.Visible = False
				lblsr_resultados99.Visible = True
				lblsr_resultadosx11.Visible = False
				
			Case 4
				
				
				lblsr_resultados1.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados2.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados3.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados4.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados5.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados6.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados7.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados8.BackColor = System.Drawing.Color.Transparent
				lblsr_resultados9.BackColor = System.Drawing.Color.Transparent
				
				
				
				
				lblsr_resultados1.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados2.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados3.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados4.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados5.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados6.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados7.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados8.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados9.Top = VB6.TwipsToPixelsY(4200)
				
				
				
				lblsr_resultados11.Top = VB6.TwipsToPixelsY(1800)
				lblsr_resultados22.Top = VB6.TwipsToPixelsY(2100)
				lblsr_resultados33.Top = VB6.TwipsToPixelsY(2400)
				lblsr_resultados44.Top = VB6.TwipsToPixelsY(2700)
				lblsr_resultados55.Top = VB6.TwipsToPixelsY(3000)
				lblsr_resultados66.Top = VB6.TwipsToPixelsY(3300)
				lblsr_resultados77.Top = VB6.TwipsToPixelsY(3600)
				lblsr_resultados88.Top = VB6.TwipsToPixelsY(3900)
				lblsr_resultados99.Top = VB6.TwipsToPixelsY(4200)
				
				
				lblsr_resultados9.Visible = True
				lblsr_resultadosx1.Visible = False
				lblsr_resultados99.Visible = True
				lblsr_resultadosx11.Visible = False
				
		End Select
	End Sub
	
	''' <summary>
	''' Setting SelectedIndex inside this handler raises SelectedIndexChanged again, so the handler
	''' re-enters with the new index. The "&lt;&gt; 0" guards make that nested call pass without
	''' showing another message. Any check that fails therefore returns the user to tab 0, or to tab
	''' 1 for the circular case, before the message box appears.
	''' </summary>
	Private Sub SSTabcn_sr_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabcn_sr.SelectedIndexChanged
		Static aq As Short = SSTabcn_sr.SelectedIndex
		
		' Leaving tab 0 requires one section option and one variable option to be checked;
		' otherwise the later Else branches send the user back. For K values other than 1 to 4 no
		' input check runs, and any tab can be opened.
		If optsr_retangular.Checked = True Or optsr_trapezoidal.Checked = True Or optsr_triangular.Checked = True Or optsr_circular.Checked = True Then
			
			If optsr_Profundidade.Checked = True Or optsr_Vazao.Checked = True Or optsr_CManning.Checked = True Or optsr_declividade.Checked = True Then
				
				Select Case K
					' "K" executa o "Case" serviço
					Case Is = 1, 3
						
						' Only exactly empty text counts as missing. A box holding spaces passes
						' and is checked no further here.
						If txtsr_variável1.Text = "" Or txtsr_variável2.Text = "" Or txtsr_variável3.Text = "" Or txtsr_variável4.Text = "" Then
							If SSTabcn_sr.SelectedIndex <> 0 Then
								SSTabcn_sr.SelectedIndex = 0
								MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
								Exit Sub
							End If
						Else
							' Complete inputs are still not enough. While cmdOk is disabled, the
							' user is held on tab 0 until a calculation has been run.
							If cmdOk.Enabled = False Then
								If SSTabcn_sr.SelectedIndex <> 0 Then
									SSTabcn_sr.SelectedIndex = 0
									MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
									Exit Sub
								End If
							End If
						End If
						
					Case 2
						
						' K = 2 uses the fifth input as well, so all five boxes must be filled.
						If txtsr_variável1.Text = "" Or txtsr_variável2.Text = "" Or txtsr_variável3.Text = "" Or txtsr_variável4.Text = "" Or txtsr_variável5.Text = "" Then
							If SSTabcn_sr.SelectedIndex <> 0 Then
								SSTabcn_sr.SelectedIndex = 0
								MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
								Exit Sub
							End If
						Else
							If cmdOk.Enabled = False Then
								If SSTabcn_sr.SelectedIndex <> 0 Then
									SSTabcn_sr.SelectedIndex = 0
									MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
									Exit Sub
								End If
							End If
						End If
						
					Case 4
						
						' With the circular section checked, tab 2 is redirected to tab 1. Setting
						' index 1 first re-enters this handler with index 1, which runs the field
						' and cmdOk checks. If those fail, the user ends on tab 0 and sees the
						' "incompleta" or "Calcular" message before the circular-section message.
						If optsr_circular.Checked = True Then
							If SSTabcn_sr.SelectedIndex = 2 Then
								SSTabcn_sr.SelectedIndex = 1
								MessageBox.Show("O programa não fornece os quantitativos de projeto para a seção circular!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
								Exit Sub
							End If
						End If
						
						' Under K = 4 the four-input checks run only when the circular redirect
						' did not happen, so they apply to every tab except tab 2 with a circular
						' section.
						If txtsr_variável1.Text = "" Or txtsr_variável2.Text = "" Or txtsr_variável3.Text = "" Or txtsr_variável4.Text = "" Then
							If SSTabcn_sr.SelectedIndex <> 0 Then
								SSTabcn_sr.SelectedIndex = 0
								MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
								Exit Sub
							End If
						Else
							If cmdOk.Enabled = False Then
								If SSTabcn_sr.SelectedIndex <> 0 Then
									SSTabcn_sr.SelectedIndex = 0
									MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
									Exit Sub
								End If
							End If
						End If
						
				End Select
				
			Else
				
				' No variable option is checked, so any tab other than 0 is refused. The
				' re-entrant call with index 0 falls into the empty Else and shows nothing.
				If SSTabcn_sr.SelectedIndex <> 0 Then
					SSTabcn_sr.SelectedIndex = 0
					MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
				Else
				End If
				
			End If
		Else
			
			' No section option is checked, so the same refusal applies before the variable
			' options are even considered.
			If SSTabcn_sr.SelectedIndex <> 0 Then
				SSTabcn_sr.SelectedIndex = 0
				MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
			Else
			End If
			
		End If

	End Sub
End Class
