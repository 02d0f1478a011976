' Lets the user pick a coefficient from a fixed table and writes it into the coefplan text box of
' frmSecoesIrregularesUniforme. Checking the artificial or natural radio fills cbosr_TM_1 with
' that group's descriptions, and picking a description writes three values into lblsr_TM_11,
' lblsr_TM_22 and lblsr_TM_33. Checking one of optsr_TM_1, optsr_TM_2 or optsr_TM_3 enables
' Insert, which copies the matching label and closes the form. Each step resets the choices that
' come after it and disables Insert, so a value is picked again after any earlier change.
Option Strict Off
Option Explicit On
Friend Class frmSecoesIrregularesTabMPP
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Holds 1, 2 or 3 for whichever of the three value option buttons was last checked.
	''' </summary>
	Dim Y As Short
	
	'----3°m2
	
	Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
		' CheckedChanged fires for the radio being cleared as well as the one being set, so only
		' the newly checked radio rebuilds the list.
		If eventSender.Checked Then
			
			' The value buttons stay disabled until a description is chosen, because their labels
			' have no values yet.
			optsr_TM_1.Enabled = False
			optsr_TM_2.Enabled = False
			optsr_TM_3.Enabled = False
			
			frasr_TM_2.Text = " Revestimento "
			
			cbosr_TM_1.Enabled = True
			
			cmdsr_TM_Inserir.Enabled = False
			
			' Clearing first keeps the lists from piling up when the user switches between the two
			' groups.
			cbosr_TM_1.Items.Clear()
			
			lblsr_TM_11.Text = ""
			
			lblsr_TM_22.Text = ""
			
			lblsr_TM_33.Text = ""
			
			optsr_TM_1.Checked = False
			
			optsr_TM_2.Checked = False
			
			optsr_TM_3.Checked = False
			
			' The order of these entries fixes the SelectedIndex that
			' cbosr_TM_1_SelectedIndexChanged looks up, so reordering them means renumbering the
			' Case True branch.
			With cbosr_TM_1.Items
				.Add("Concreto pré-moldado")
				.Add("Concreto com acabamento")
				.Add("Concreto sem acabamento")
				.Add("Concreto projetado")
				
				.Add("Gabiões")
				
				.Add("Espécies vegetais")
				
				.Add("Rocha sem revestimento")
				
			End With
			
		End If
	End Sub
	''' <summary>
	''' Mirrors the artificial handler with the nine natural entries, whose indices 0 to 8 match the
	''' Case False branch of cbosr_TM_1_SelectedIndexChanged.
	''' </summary>
	Private Sub optsr_TM_natural_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_natural.CheckedChanged
		If eventSender.Checked Then
			
			optsr_TM_1.Enabled = False
			optsr_TM_2.Enabled = False
			optsr_TM_3.Enabled = False
			
			
			frasr_TM_2.Text = "Tipo - Características"
			
			cbosr_TM_1.Enabled = True
			
			cmdsr_TM_Inserir.Enabled = False
			
			cbosr_TM_1.Items.Clear()
			
			lblsr_TM_11.Text = ""
			
			lblsr_TM_22.Text = ""
			
			lblsr_TM_33.Text = ""
			
			optsr_TM_1.Checked = False
			optsr_TM_2.Checked = False
			optsr_TM_3.Checked = False
			
			With cbosr_TM_1.Items
				
				.Add("Canais estreitos em planície - Limpos")
				
				.Add("Canais estreitos em planície - Com obstáculos")
				
				.Add("Canais estreitos em trechos íngrimes - Limpos")
				
				.Add("Canais estreitos em trechos íngrimes - Com obstáculos")
				
				.Add("Canais de grande porte - Seções regulares")
				
				.Add("Canais de grande porte - Seções irregulares")
				
				.Add("Planícies de inundação - Pastagens")
				
				.Add("Planícies de inundação - Culturas")
				
				.Add("Planícies de inundação - Vegetação densa")
				
				
			End With
			
		End If
	End Sub
	
	'----3°_cbo
	
	Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged
		
		' Case cond1 is the same as Case True, so the second branch serves the artificial list.
		Const cond1 As Boolean = True
		
		optsr_TM_1.Enabled = True
		optsr_TM_2.Enabled = True
		optsr_TM_3.Enabled = True
		
		' Unchecking all three forces a new column choice, so Insert cannot send a value left over
		' from the previous description.
		optsr_TM_1.Checked = False
		optsr_TM_2.Checked = False
		optsr_TM_3.Checked = False
		cmdsr_TM_Inserir.Enabled = False
		
		Select Case optsr_TM_artificial.Checked
			
			Case False
				
				With cbosr_TM_1
					
					Select Case .SelectedIndex
						
						Case 0 '___1
							
							' CStr formats with the current culture, so under a comma-decimal
							' culture 0.025 shows as "0,025", and that text is what Insert copies.
							lblsr_TM_11.Text = CStr(0.025)
							
							lblsr_TM_22.Text = CStr(0.033)
							
							lblsr_TM_33.Text = CStr(0.045)
							
						Case 1 '___2
							
							lblsr_TM_11.Text = CStr(0.05)
							
							lblsr_TM_22.Text = CStr(0.07)
							
							lblsr_TM_33.Text = CStr(0.08)
							
						Case 2 '___3
							
							lblsr_TM_11.Text = CStr(0.03)
							
							lblsr_TM_22.Text = CStr(0.04)
							
							lblsr_TM_33.Text = CStr(0.05)
							
						Case 3 '___4
							
							lblsr_TM_11.Text = CStr(0.04)
							
							lblsr_TM_22.Text = CStr(0.05)
							
							lblsr_TM_33.Text = CStr(0.07)
							
						Case 4 '___5
							
							lblsr_TM_11.Text = CStr(0.025)
							
							' This entry has no middle value, so its button is disabled below and
							' only the first and third columns can be inserted.
							lblsr_TM_22.Text = " - "
							
							lblsr_TM_33.Text = CStr(0.06)
							
							optsr_TM_2.Enabled = False
							
						Case 5 '___6
							
							lblsr_TM_11.Text = CStr(0.035)
							
							lblsr_TM_22.Text = " - "
							
							lblsr_TM_33.Text = CStr(0.1)
							
							optsr_TM_2.Enabled = False
							
						Case 6 '___7
							
							lblsr_TM_11.Text = CStr(0.025)
							
							lblsr_TM_22.Text = CStr(0.03)
							
							lblsr_TM_33.Text = CStr(0.035)
							
						Case 7 '___7
							
							lblsr_TM_11.Text = CStr(0.02)
							
							lblsr_TM_22.Text = CStr(0.04)
							
							lblsr_TM_33.Text = CStr(0.05)
							
						Case 8 '___8
							
							lblsr_TM_11.Text = CStr(0.045)
							
							lblsr_TM_22.Text = CStr(0.07)
							
							lblsr_TM_33.Text = CStr(0.16)
							
					End Select
					
				End With
				
			Case cond1
				
				With cbosr_TM_1
					
					Select Case .SelectedIndex
						
						Case 0 '___9
							' For example, "Concreto pré-moldado" at index 0 shows 0.011, 0.013
							' and 0.015 across the three labels.
							lblsr_TM_11.Text = CStr(0.011)
							lblsr_TM_22.Text = CStr(0.013)
							lblsr_TM_33.Text = CStr(0.015)
							
						Case 1 '___10
							lblsr_TM_11.Text = CStr(0.013)
							lblsr_TM_22.Text = CStr(0.015)
							lblsr_TM_33.Text = CStr(0.018)
							
						Case 2 '___11
							lblsr_TM_11.Text = CStr(0.014)
							lblsr_TM_22.Text = CStr(0.017)
							lblsr_TM_33.Text = CStr(0.02)
							
						Case 3 '___12
							lblsr_TM_11.Text = CStr(0.018)
							lblsr_TM_22.Text = CStr(0.02)
							lblsr_TM_33.Text = CStr(0.022)
							
						Case 4 '___13
							lblsr_TM_11.Text = CStr(0.022)
							lblsr_TM_22.Text = CStr(0.03)
							lblsr_TM_33.Text = CStr(0.035)
							
						Case 5 '___14
							lblsr_TM_11.Text = CStr(0.025)
							lblsr_TM_22.Text = CStr(0.035)
							lblsr_TM_33.Text = CStr(0.07)
							
						Case 10 '__15
							lblsr_TM_11.Text = CStr(0.01)
							lblsr_TM_22.Text = CStr(0.012)
							lblsr_TM_33.Text = CStr(0.014)
							
						Case 7 '__16
							lblsr_TM_11.Text = CStr(0.011)
							lblsr_TM_22.Text = CStr(0.014)
							lblsr_TM_33.Text = CStr(0.016)
							
						Case 8 '__17
							lblsr_TM_11.Text = CStr(0.019)
							lblsr_TM_22.Text = CStr(0.022)
							lblsr_TM_33.Text = CStr(0.028)
							
						Case 9 '__18
							lblsr_TM_11.Text = CStr(0.016)
							lblsr_TM_22.Text = CStr(0.023)
							lblsr_TM_33.Text = CStr(0.028)
							
						' Select Case matches by value, not by position, so this case still serves
						' index 6, "Rocha sem revestimento".
						Case 6 '____19
							lblsr_TM_11.Text = CStr(0.025)
							lblsr_TM_22.Text = CStr(0.035)
							lblsr_TM_33.Text = CStr(0.04)
							
					End Select
					
				End With
				
		End Select
		
	End Sub
	
	'----3°_opt
	
	Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
		' Same checked-only guard as the group radios; each value button records its column in Y
		' and enables Insert.
		If eventSender.Checked Then
			
			Y = 1
			cmdsr_TM_Inserir.Enabled = True
		End If
	End Sub
	
	
	Private Sub optsr_TM_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_2.CheckedChanged
		If eventSender.Checked Then
			
			Y = 2
			cmdsr_TM_Inserir.Enabled = True
		End If
	End Sub
	
	
	Private Sub optsr_TM_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_3.CheckedChanged
		If eventSender.Checked Then
			
			Y = 3
			cmdsr_TM_Inserir.Enabled = True
		End If
	End Sub
	
	
	'----Botões
	
	Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
		
		' Closes without writing anything to the target form.
		Me.Close()
		
	End Sub
	
	
	Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
	End Sub
	
	
	Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
		
		' With "Concreto pré-moldado" and the second button checked, lblsr_TM_22 holds 0.013 and
		' that text is copied. If no button is checked, nothing is written, but the form still
		' closes.
		If optsr_TM_1.Checked = True Then
			
			' Reaches the other form through its Visual Basic default instance, so the value lands
			' on that shared instance.
			frmSecoesIrregularesUniforme.coefplan.Text = lblsr_TM_11.Text
		ElseIf optsr_TM_2.Checked = True Then 
			
			frmSecoesIrregularesUniforme.coefplan.Text = lblsr_TM_22.Text
		ElseIf optsr_TM_3.Checked = True Then 
			
			frmSecoesIrregularesUniforme.coefplan.Text = lblsr_TM_33.Text
		End If
		
		
		Me.Close()
		
	End Sub
	
End Class
