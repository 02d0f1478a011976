' Reconfigures the five input slots of the frmcn_sr form when the slope option or the Y/D check
' box changes, by relabelling the captions and clearing the inputs and results. Both handlers read
' the shared values K and W. The slope handler sets W to 4 and then calls Interface2, which uses W
' to place cmdsr_TabManning, so W must be set before that call. Interface2 also resets the inputs
' and enables chksr_relYD only for the circular option. Interface3 writes the five captions, and
' every non-blank branch then focuses the first text box and makes all five labels transparent.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmcn_sr
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' CheckedChanged fires on both checking and unchecking. The test on the late-bound Checked
	''' property, allowed by Option Strict Off, makes the handler act only when the option becomes
	''' selected.
	''' </summary>
	Private Sub optsr_declividade_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_declividade.CheckedChanged
		
		If eventSender.Checked Then
			
			' W is set before Interface2 because Interface2 reads it to place cmdsr_TabManning.
			' With W = 4 the button sits 400 twips lower than for W = 1 or 2: when K is 1 or 3,
			' 1050 becomes 1450.
			W = 4
			Interface2()
			
			' Captions depend on K. K = 2 names five inputs, while K = 1, 3 and 4 name four and
			' set the fifth caption to a single space. Any other K leaves the captions unchanged
			' after Interface2 has cleared the inputs.
			Select Case K
				Case 1
					Interface3("Vazão (m³/s)", "Profundidade (m)", "Coeficiente de Manning", "Largura (m)", " ")
					txtsr_variável1.Focus()
					' Resetting all five label backgrounds removes any colour applied to them
					' elsewhere, so every branch leaves the labels looking the same.
					lblsr_variável1.BackColor = System.Drawing.Color.Transparent
					lblsr_variável2.BackColor = System.Drawing.Color.Transparent
					lblsr_variável3.BackColor = System.Drawing.Color.Transparent
					lblsr_variável4.BackColor = System.Drawing.Color.Transparent
					lblsr_variável5.BackColor = System.Drawing.Color.Transparent
				Case 2
					Interface3("Vazão (m³/s)", "Profundidade (m)", "Coeficiente de Manning", "Largura inferior (m)", "Inclinação lateral (h/v) ")
					txtsr_variável1.Focus()
					lblsr_variável1.BackColor = System.Drawing.Color.Transparent
					lblsr_variável2.BackColor = System.Drawing.Color.Transparent
					lblsr_variável3.BackColor = System.Drawing.Color.Transparent
					lblsr_variável4.BackColor = System.Drawing.Color.Transparent
					lblsr_variável5.BackColor = System.Drawing.Color.Transparent
				Case 3
					Interface3("Vazão (m³/s)", "Profundidade (m)", "Coeficiente de Manning", "Inclinação lateral (h/v)", " ")
					txtsr_variável1.Focus()
					lblsr_variável1.BackColor = System.Drawing.Color.Transparent
					lblsr_variável2.BackColor = System.Drawing.Color.Transparent
					lblsr_variável3.BackColor = System.Drawing.Color.Transparent
					lblsr_variável4.BackColor = System.Drawing.Color.Transparent
					lblsr_variável5.BackColor = System.Drawing.Color.Transparent
				Case 4
					' For K = 4 the second input is a maximum Y/D ratio when the box is checked
					' (CheckState 1) or a diameter when it is unchecked (0). The indeterminate
					' state, value 2, matches neither case and leaves the captions as they were.
					Select Case chksr_relYD.CheckState
						Case 1
							txtsr_variável1.Text = vbNullString
							txtsr_variável2.Text = vbNullString
							txtsr_variável3.Text = vbNullString
							txtsr_variável4.Text = vbNullString
							txtsr_variável5.Text = vbNullString
							Interface3("Vazão (m³/s)", "Relação máxima Y/D", "Profundidade (m)", "Coeficiente de Manning", " ")
							txtsr_variável1.Focus()
							lblsr_variável1.BackColor = System.Drawing.Color.Transparent
							lblsr_variável2.BackColor = System.Drawing.Color.Transparent
							lblsr_variável3.BackColor = System.Drawing.Color.Transparent
							lblsr_variável4.BackColor = System.Drawing.Color.Transparent
							lblsr_variável5.BackColor = System.Drawing.Color.Transparent
						Case 0
							Interface3("Vazão (m³/s)", "Diâmetro (m)", "Profundidade (m)", "Coeficiente de Manning", " ")
							txtsr_variável1.Focus()
							lblsr_variável1.BackColor = System.Drawing.Color.Transparent
							lblsr_variável2.BackColor = System.Drawing.Color.Transparent
							lblsr_variável3.BackColor = System.Drawing.Color.Transparent
							lblsr_variável4.BackColor = System.Drawing.Color.Transparent
							lblsr_variável5.BackColor = System.Drawing.Color.Transparent
					End Select
			End Select
			
		End If
	End Sub
	''' <summary>
	''' Toggling the Y/D box discards typed inputs and displayed results and zeroes Qp, since the
	''' second slot changes meaning. It does not call Interface2, so enabled states, label borders
	''' and the Manning button keep their current settings.
	''' </summary>
	Private Sub chksr_relYD_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chksr_relYD.CheckStateChanged
		
		Qp = 0
		txtsr_variável1.Text = vbNullString
		txtsr_variável2.Text = vbNullString
		txtsr_variável3.Text = vbNullString
		txtsr_variável4.Text = vbNullString
		txtsr_variável5.Text = vbNullString
		txtsr_bordalivre.Text = ""
		lblsr_profF_resultados.Text = ""
		lblsr_ASup_resultados.Text = ""
		lblsr_ARev_resultados.Text = ""
		lblsr_Vcorte_resultados.Text = ""
		
		' Captions are chosen from the check state and W only. K is not read here, so the Diâmetro
		' or Y/D captions appear regardless of K. For example, checked with W = 3 gives Vazão,
		' Relação máxima Y/D, Profundidade, Declividade.
		Select Case chksr_relYD.CheckState
			Case 1
				' For W = 1 to 4 the four captions are one fixed set minus one quantity: W = 1
				' leaves out Profundidade, W = 2 Vazão, W = 3 Coeficiente de Manning and W = 4
				' Declividade.
				Select Case W
					' W = 0 blanks every caption and sets no focus. A W outside 0 to 4 leaves the
					' captions unchanged.
					Case 0
						Interface3("", "", "", "", "")
					Case 1
						Interface3("Vazão (m³/s)", "Relação máxima Y/D", "Coeficiente de Manning", "Declividade (m/m)", " ")
						txtsr_variável1.Focus()
						lblsr_variável1.BackColor = System.Drawing.Color.Transparent
						lblsr_variável2.BackColor = System.Drawing.Color.Transparent
						lblsr_variável3.BackColor = System.Drawing.Color.Transparent
						lblsr_variável4.BackColor = System.Drawing.Color.Transparent
						lblsr_variável5.BackColor = System.Drawing.Color.Transparent
					Case 2
						Interface3("Profundidade (m)", "Relação máxima Y/D", "Coeficiente de Manning", "Declividade (m/m)", " ")
						txtsr_variável1.Focus()
						lblsr_variável1.BackColor = System.Drawing.Color.Transparent
						lblsr_variável2.BackColor = System.Drawing.Color.Transparent
						lblsr_variável3.BackColor = System.Drawing.Color.Transparent
						lblsr_variável4.BackColor = System.Drawing.Color.Transparent
						lblsr_variável5.BackColor = System.Drawing.Color.Transparent
					Case 3
						Interface3("Vazão (m³/s)", "Relação máxima Y/D", "Profundidade (m)", "Declividade (m/m)", " ")
						txtsr_variável1.Focus()
						lblsr_variável1.BackColor = System.Drawing.Color.Transparent
						lblsr_variável2.BackColor = System.Drawing.Color.Transparent
						lblsr_variável3.BackColor = System.Drawing.Color.Transparent
						lblsr_variável4.BackColor = System.Drawing.Color.Transparent
						lblsr_variável5.BackColor = System.Drawing.Color.Transparent
					Case 4
						Interface3("Vazão (m³/s)", "Relação máxima Y/D", "Profundidade (m)", "Coeficiente de Manning", " ")
						txtsr_variável1.Focus()
						lblsr_variável1.BackColor = System.Drawing.Color.Transparent
						lblsr_variável2.BackColor = System.Drawing.Color.Transparent
						lblsr_variável3.BackColor = System.Drawing.Color.Transparent
						lblsr_variável4.BackColor = System.Drawing.Color.Transparent
						lblsr_variável5.BackColor = System.Drawing.Color.Transparent
				End Select
				
			' The unchecked branch mirrors the checked one, with Diâmetro in the second slot
			' instead of the Y/D ratio.
			Case 0
				Select Case W
					Case 0
						Interface3("", "", "", "", "")
					Case 1
						Interface3("Vazão (m³/s)", "Diâmetro (m)", "Coeficiente de Manning", "Declividade (m/m)", " ")
						txtsr_variável1.Focus()
						lblsr_variável1.BackColor = System.Drawing.Color.Transparent
						lblsr_variável2.BackColor = System.Drawing.Color.Transparent
						lblsr_variável3.BackColor = System.Drawing.Color.Transparent
						lblsr_variável4.BackColor = System.Drawing.Color.Transparent
						lblsr_variável5.BackColor = System.Drawing.Color.Transparent
					Case 2
						Interface3("Profundidade (m)", "Diâmetro (m)", "Coeficiente de Manning", "Declividade (m/m)", " ")
						txtsr_variável1.Focus()
						lblsr_variável1.BackColor = System.Drawing.Color.Transparent
						lblsr_variável2.BackColor = System.Drawing.Color.Transparent
						lblsr_variável3.BackColor = System.Drawing.Color.Transparent
						lblsr_variável4.BackColor = System.Drawing.Color.Transparent
						lblsr_variável5.BackColor = System.Drawing.Color.Transparent
					Case 3
						Interface3("Vazão (m³/s)", "Diâmetro (m)", "Profundidade (m)", "Declividade (m/m)", " ")
						txtsr_variável1.Focus()
						lblsr_variável1.BackColor = System.Drawing.Color.Transparent
						lblsr_variável2.BackColor = System.Drawing.Color.Transparent
						lblsr_variável3.BackColor = System.Drawing.Color.Transparent
						lblsr_variável4.BackColor = System.Drawing.Color.Transparent
						lblsr_variável5.BackColor = System.Drawing.Color.Transparent
					Case 4
						Interface3("Vazão (m³/s)", "Diâmetro (m)", "Profundidade (m)", "Coeficiente de Manning", " ")
						txtsr_variável1.Focus()
						lblsr_variável1.BackColor = System.Drawing.Color.Transparent
						lblsr_variável2.BackColor = System.Drawing.Color.Transparent
						lblsr_variável3.BackColor = System.Drawing.Color.Transparent
						lblsr_variável4.BackColor = System.Drawing.Color.Transparent
						lblsr_variável5.BackColor = System.Drawing.Color.Transparent
				End Select
		End Select
	End Sub
	''' <summary>
	''' Puts the form into a fresh input state: zeroes Qp, enables and empties the five boxes,
	''' clears the free-board box and the four result labels, and removes the caption borders.
	''' </summary>
	Public Sub Interface2()
		' Teste is always True, so the second Case below matches exactly when optsr_circular is
		' checked. As a result, chksr_relYD is usable only with that option.
		Dim Teste As Boolean
		
		Teste = True
		Qp = 0
		
		txtsr_variável1.Enabled = True
		txtsr_variável2.Enabled = True
		txtsr_variável3.Enabled = True
		txtsr_variável4.Enabled = True
		txtsr_variável5.Enabled = True
		txtsr_variável1.Text = vbNullString
		txtsr_variável2.Text = vbNullString
		txtsr_variável3.Text = vbNullString
		txtsr_variável4.Text = vbNullString
		txtsr_variável5.Text = vbNullString
		txtsr_bordalivre.Text = ""
		lblsr_profF_resultados.Text = ""
		lblsr_ASup_resultados.Text = ""
		lblsr_ARev_resultados.Text = ""
		lblsr_Vcorte_resultados.Text = ""
		
		Select Case optsr_circular.Checked
			Case False
				chksr_relYD.Enabled = False
			Case Teste
				chksr_relYD.Enabled = True
		End Select
		
		lblsr_variável1.BorderStyle = System.Windows.Forms.BorderStyle.None
		lblsr_variável2.BorderStyle = System.Windows.Forms.BorderStyle.None
		lblsr_variável3.BorderStyle = System.Windows.Forms.BorderStyle.None
		lblsr_variável4.BorderStyle = System.Windows.Forms.BorderStyle.None
		lblsr_variável5.BorderStyle = System.Windows.Forms.BorderStyle.None
		
		cmdsr_TabManning.Enabled = True
		' Button Top in twips for W = 1 or 2 and for W = 4 is 1050 and 1450 when K = 1 or 3, 850
		' and 1250 when K = 2, and 1450 and 1850 when K = 4. W = 3 hides the button for every
		' listed K. Any other K or W leaves its position unchanged.
		Select Case K
			Case 1, 3
				cmdsr_TabManning.Visible = True
				Select Case W
					Case 1
						' TwipsToPixelsY converts using the current vertical screen resolution. At
						' 96 DPI one pixel is 15 twips, so 1050 twips becomes 70 pixels.
						cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1050)
					Case 2
						cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1050)
					Case 3
						cmdsr_TabManning.Visible = False
					Case 4
						cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1450)
				End Select
			Case 2
				cmdsr_TabManning.Visible = True
				Select Case W
					Case 1
						cmdsr_TabManning.Top = VB6.TwipsToPixelsY(850)
					Case 2
						cmdsr_TabManning.Top = VB6.TwipsToPixelsY(850)
					Case 3
						cmdsr_TabManning.Visible = False
					Case 4
						cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1250)
				End Select
			Case 4
				cmdsr_TabManning.Visible = True
				Select Case W
					Case 1
						cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1450)
					Case 2
						cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1450)
					Case 3
						cmdsr_TabManning.Visible = False
					Case 4
						cmdsr_TabManning.Top = VB6.TwipsToPixelsY(1850)
				End Select
		End Select
	End Sub
	
	''' <summary>
	''' Writes the five captions in slot order. The arguments are only read and never assigned, so
	''' callers passing literals through these ByRef parameters see no change.
	''' </summary>
	Public Sub Interface3(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, ByRef Variável4 As String, ByRef Variável5 As String)
		lblsr_variável1.Text = Variável1
		lblsr_variável2.Text = variável2
		lblsr_variável3.Text = Variável3
		lblsr_variável4.Text = Variável4
		lblsr_variável5.Text = Variável5
	End Sub
End Class
