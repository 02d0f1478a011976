' Lets the user pick a channel kind (natural or artificial), then a category from a list filled
' for that kind, and shows three candidate values for that category in three labels. Each of the
' three option buttons picks one of those labels, and Inserir copies the picked label's text into
' txtVariavel03 on the frmSecoesIrregularesUniforme default instance, then closes this form. The
' required order of steps is enforced through Enabled flags: the list opens once a kind is chosen,
' the options once a category is chosen, and Inserir once an option is checked. Option Strict Off
' is what lets the handlers read Checked from the untyped eventSender.
Option Strict Off
Option Explicit On
Friend Class frmSecoesIrregularesTabM
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Set to 1, 2 or 3 by the option handlers for the last option checked; Inserir does not use it
	''' and reads the options' Checked state directly.
	''' </summary>
	Dim Y As Short
	
	
	''' <summary>
	''' Acts only when its button becomes checked. It resets the options, labels and Inserir so no
	''' value from the other kind's list can be inserted, then refills the list. The position of
	''' each item added here is the index matched under Case Sela in
	''' cbosr_TM_1_SelectedIndexChanged, so adding, removing or reordering items must be mirrored
	''' there.
	''' </summary>
	Private Sub optsr_TM_artificial_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_artificial.CheckedChanged
		If eventSender.Checked Then
            With Me
                .optsr_TM_1.Enabled = False
                .optsr_TM_2.Enabled = False
                .optsr_TM_3.Enabled = False
                .frasr_TM_2.Text = " Revestimento "
                .cbosr_TM_1.Enabled = True
                .cmdsr_TM_Inserir.Enabled = False
                .cbosr_TM_1.Items.Clear()
                .lblsr_TM_11.Text = ""
                .lblsr_TM_22.Text = ""
                .lblsr_TM_33.Text = ""
                .optsr_TM_1.Checked = False
                .optsr_TM_2.Checked = False
                .optsr_TM_3.Checked = False
                With .cbosr_TM_1
                    .Items.Add("Concreto pré-moldado")
                    .Items.Add("Concreto com acabamento")
                    .Items.Add("Concreto sem acabamento")
                    .Items.Add("Concreto projetado")
                    .Items.Add("Gabiões")
                    .Items.Add("Espécies vegetais")
                    .Items.Add("Rocha sem revestimento")
                End With
            End With
		End If
	End Sub
	
	
	''' <summary>
	''' Same reset as the artificial handler but with the natural categories; each item's position
	''' here must match its Case number under Case False in cbosr_TM_1_SelectedIndexChanged.
	''' </summary>
	Private Sub optsr_TM_natural_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_natural.CheckedChanged
		If eventSender.Checked Then
            With Me
                .optsr_TM_1.Enabled = False
                .optsr_TM_2.Enabled = False
                .optsr_TM_3.Enabled = False
                .frasr_TM_2.Text = "Tipo - Características"
                .cbosr_TM_1.Enabled = True
                .cmdsr_TM_Inserir.Enabled = False
                .cbosr_TM_1.Items.Clear()
                .lblsr_TM_11.Text = ""
                .lblsr_TM_22.Text = ""
                .lblsr_TM_33.Text = ""
                .optsr_TM_1.Checked = False
                .optsr_TM_2.Checked = False
                .optsr_TM_3.Checked = False
                With .cbosr_TM_1
                    .Items.Add("Canais estreitos em planície - Limpos")
                    .Items.Add("Canais estreitos em planície - Com obstáculos")
                    .Items.Add("Canais estreitos em trechos íngrimes - Limpos")
                    .Items.Add("Canais estreitos em trechos íngrimes - Com obstáculos")
                    .Items.Add("Canais de grande porte - Seções regulares")
                    .Items.Add("Canais de grande porte - Seções irregulares")
                    .Items.Add("Planícies de inundação - Pastagens")
                    .Items.Add("Planícies de inundação - Culturas")
                    .Items.Add("Planícies de inundação - Vegetação densa")
                End With
            End With
		End If
	End Sub
	
	
	Private Sub cbosr_TM_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbosr_TM_1.SelectedIndexChanged
        ' Sela is always True and only serves as the Case label for the artificial branch below.
        Dim Sela As Boolean
		Sela = True
		
		' All three options are re-enabled and unchecked, so a choice made for the previous item
		' does not carry over. Inserir stays off until an option is checked again.
		optsr_TM_1.Enabled = True
		optsr_TM_2.Enabled = True
		optsr_TM_3.Enabled = True
		
		optsr_TM_1.Checked = False
		optsr_TM_2.Checked = False
		optsr_TM_3.Checked = False
		cmdsr_TM_Inserir.Enabled = False
		
		' Branches on a Boolean: Case False takes the natural table and Case Sela (True) the
		' artificial one, so the values follow whichever kind is currently checked.
		Select Case optsr_TM_artificial.Checked
			
			Case False 'Natural
                ' A SelectedIndex of -1 matches no case, and the labels then keep the empty text
                ' set by the kind handler.
                Select Case Me.cbosr_TM_1.SelectedIndex
                    Case 0 'Canais estreitos em planície - Limpos
                        ' CStr formats with the current culture, so 0.025 shows as "0,025" where
                        ' the comma is the decimal separator. That exact text is what Inserir
                        ' copies to the other form.
                        lblsr_TM_11.Text = CStr(0.025)
                        lblsr_TM_22.Text = CStr(0.033)
                        lblsr_TM_33.Text = CStr(0.045)
                    Case 1 'Canais estreitos em planície - Com obstáculos
                        lblsr_TM_11.Text = CStr(0.05)
                        lblsr_TM_22.Text = CStr(0.07)
                        lblsr_TM_33.Text = CStr(0.08)
                    Case 2 'Canais estreitos em trechos íngrimes - Limpos
                        lblsr_TM_11.Text = CStr(0.03)
                        lblsr_TM_22.Text = CStr(0.04)
                        lblsr_TM_33.Text = CStr(0.05)
                    Case 3 'Canais estreitos em trechos íngrimes - Com obstáculos
                        lblsr_TM_11.Text = CStr(0.04)
                        lblsr_TM_22.Text = CStr(0.05)
                        lblsr_TM_33.Text = CStr(0.07)
                    Case 4 'Canais de grande porte - Seções regulares
                        lblsr_TM_11.Text = CStr(0.025)
                        ' This category has no middle value. The label shows a dash, and option 2
                        ' is disabled so the dash can never be inserted.
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = CStr(0.06)
                        optsr_TM_2.Enabled = False
                    Case 5 'Canais de grande porte - Seções irregulares
                        ' Like case 4, only the first and third values exist here, so option 2 is
                        ' disabled again.
                        lblsr_TM_11.Text = CStr(0.035)
                        lblsr_TM_22.Text = " - "
                        lblsr_TM_33.Text = CStr(0.1)
                        optsr_TM_2.Enabled = False
                    Case 6 'Planícies de inundação - Pastagens
                        lblsr_TM_11.Text = CStr(0.025)
                        lblsr_TM_22.Text = CStr(0.03)
                        lblsr_TM_33.Text = CStr(0.035)
                    Case 7 'Planícies de inundação - Culturas
                        lblsr_TM_11.Text = CStr(0.02)
                        lblsr_TM_22.Text = CStr(0.04)
                        lblsr_TM_33.Text = CStr(0.05)
                    Case 8 'Planícies de inundação - Vegetação densa
                        lblsr_TM_11.Text = CStr(0.045)
                        lblsr_TM_22.Text = CStr(0.07)
                        lblsr_TM_33.Text = CStr(0.16)
                End Select
			
			Case Sela
                'Artificial
                Select Case Me.cbosr_TM_1.SelectedIndex
                    Case 0 'Concreto pré-moldado
                        lblsr_TM_11.Text = CStr(0.011)
                        lblsr_TM_22.Text = CStr(0.013)
                        lblsr_TM_33.Text = CStr(0.015)

                    Case 1 'Concreto com acabamento
                        lblsr_TM_11.Text = CStr(0.013)
                        lblsr_TM_22.Text = CStr(0.015)
                        lblsr_TM_33.Text = CStr(0.018)

                    Case 2 'Concreto sem acabamento
                        lblsr_TM_11.Text = CStr(0.014)
                        lblsr_TM_22.Text = CStr(0.017)
                        lblsr_TM_33.Text = CStr(0.02)

                    Case 3 'Concreto projetado
                        lblsr_TM_11.Text = CStr(0.018)
                        lblsr_TM_22.Text = CStr(0.02)
                        lblsr_TM_33.Text = CStr(0.022)

                    Case 4 'Gabiões
                        lblsr_TM_11.Text = CStr(0.022)
                        lblsr_TM_22.Text = CStr(0.03)
                        lblsr_TM_33.Text = CStr(0.035)

                    Case 5 'Espécies vegetais
                        lblsr_TM_11.Text = CStr(0.025)
                        lblsr_TM_22.Text = CStr(0.035)
                        lblsr_TM_33.Text = CStr(0.07)

                    Case 10
                        lblsr_TM_11.Text = CStr(0.01)
                        lblsr_TM_22.Text = CStr(0.012)
                        lblsr_TM_33.Text = CStr(0.014)

                    Case 7
                        lblsr_TM_11.Text = CStr(0.011)
                        lblsr_TM_22.Text = CStr(0.014)
                        lblsr_TM_33.Text = CStr(0.016)

                    Case 8
                        lblsr_TM_11.Text = CStr(0.019)
                        lblsr_TM_22.Text = CStr(0.022)
                        lblsr_TM_33.Text = CStr(0.028)
                    Case 9
                        lblsr_TM_11.Text = CStr(0.016)
                        lblsr_TM_22.Text = CStr(0.023)
                        lblsr_TM_33.Text = CStr(0.028)
                    ' Rocha sem revestimento is the seventh item added by the artificial handler,
                    ' so its index is 6.
                    Case 6 'Rocha sem revestimento
                        lblsr_TM_11.Text = CStr(0.025)
                        lblsr_TM_22.Text = CStr(0.035)
                        lblsr_TM_33.Text = CStr(0.04)
                End Select

        End Select
    End Sub
	
	 ''' <summary>
	 ''' Any checked option enables Inserir. Which label is copied is decided in
	 ''' cmdsr_TM_Inserir_Click from the options' Checked state, not from Y.
	 ''' </summary>
	 Private Sub optsr_TM_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_TM_1.CheckedChanged
        If eventSender.Checked Then
            Y = 1
            cmdsr_TM_Inserir.Enabled = True
        End If
    End Sub
	
	
	''' <summary>
	''' Stays reachable only for categories that have a middle value, since cases 4 and 5 of the
	''' natural table disable this option.
	''' </summary>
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
	
	
	''' <summary>
	''' Closes without writing anything to frmSecoesIrregularesUniforme, so txtVariavel03 keeps its
	''' previous text.
	''' </summary>
	Private Sub cmdsr_TM_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_cancelar.Click
		Me.Close()
	End Sub
	
	Private Sub frmSecoesIrregularesTabM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
	End Sub
	
	''' <summary>
	''' Tests options 1, 2 and 3 in that order and copies the label of the first one checked. For
	''' example, option 3 on "Planícies de inundação - Vegetação densa" writes the text of 0.16.
	''' Only a newly checked option enables Inserir, and every reset unchecks all options and
	''' disables it again. If no option were checked, txtVariavel03 would be left unchanged.
	''' </summary>
	Private Sub cmdsr_TM_Inserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsr_TM_Inserir.Click
		Select Case Me.optsr_TM_1.Checked
			Case True
                frmSecoesIrregularesUniforme.txtVariavel03.Text = lblsr_TM_11.Text
			Case Else
				Select Case optsr_TM_2.Checked
					Case True
						frmSecoesIrregularesUniforme.txtVariavel03.Text = lblsr_TM_22.Text 
					Case Else
						Select Case optsr_TM_3.Checked
							Case True
								frmSecoesIrregularesUniforme.txtVariavel03.Text = lblsr_TM_33.Text 
						End Select
				End Select
		End Select
        ' Closes whether or not a value was copied, so the caller sees the result only through
        ' txtVariavel03.
        Me.Close()
	End Sub
End Class
