' Lets the user pick a material and a surface condition, shows three candidate values in
' lblcs_AspR_Rug1 to lblcs_AspR_Rug3, and copies the value for the checked level into
' frmEscoamentoPermanente.txtcs_variável3. Control runs in a fixed order. Checking a material
' option (optcs_AspR_1 to optcs_AspR_7) clears the level options optcs_AspR_8 to optcs_AspR_10,
' disables the insert button, and either refills cbocs_AspR_1 or writes the values directly. For
' materials with a list, choosing an entry fills the labels and enables the level options.
' Checking a level enables the insert button, and the insert handler reads the labels, so the
' labels are the state these steps share.
Option Strict Off
Option Explicit On
Friend Class frmEscPermanenteTabAsp
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills the three labels from a table chosen by the checked material option and the selected
	''' list index; each Case number must follow the order in which the material handlers add their
	''' list items.
	''' </summary>
	Private Sub cbocs_AspR_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbocs_AspR_1.SelectedIndexChanged
        Const bVerdadeiro As Boolean = True
        Dim bConcreto As Boolean
        Dim bFerro As Boolean
        Dim bAco As Boolean

        ' The level options are enabled before any lookup, so they become available even when no
        ' Case matches and the labels keep the text they already had, such as the blanks a
        ' material handler wrote.
        optcs_AspR_8.Enabled = True
        optcs_AspR_9.Enabled = True
        optcs_AspR_10.Enabled = True

        ' The checks run in the order optcs_AspR_1, optcs_AspR_2, optcs_AspR_4, and the first
        ' option found checked picks the table; when none of these three is checked, the labels
        ' are left unchanged.
        bAco = optcs_AspR_1.Checked
        If bAco = False Then
            bConcreto = optcs_AspR_2.Checked
            If bConcreto = False Then
                bFerro = optcs_AspR_4.Checked
                If bFerro Then


                    ' Example: with optcs_AspR_4 checked and index 2 selected (the third item
                    ' added), the labels become 1, 1.5 and 3.
                    Select Case cbocs_AspR_1.SelectedIndex()


                        Case 0

                            ' Under Option Strict Off these numbers are converted to label text
                            ' with the current culture's decimal separator, as are the numbers
                            ' the material handlers assign.
                            lblcs_AspR_Rug1.Text = 0.06
                            lblcs_AspR_Rug2.Text = 0.15
                            lblcs_AspR_Rug3.Text = 0.3


                        Case 1

                            lblcs_AspR_Rug1.Text = 0.25
                            lblcs_AspR_Rug2.Text = 0.5
                            lblcs_AspR_Rug3.Text = 1


                        Case 2

                            lblcs_AspR_Rug1.Text = 1
                            lblcs_AspR_Rug2.Text = 1.5
                            lblcs_AspR_Rug3.Text = 3


                        Case 3

                            lblcs_AspR_Rug1.Text = 1
                            lblcs_AspR_Rug2.Text = 2
                            lblcs_AspR_Rug3.Text = 4

                    End Select

                End If
            Else

                If bConcreto = bVerdadeiro Then


                    ' Only indexes 0 and 1 occur here, matching the two items the optcs_AspR_2
                    ' handler adds.
                    Select Case cbocs_AspR_1.SelectedIndex()


                        Case 0

                            lblcs_AspR_Rug1.Text = 0.15
                            lblcs_AspR_Rug2.Text = 0.3
                            lblcs_AspR_Rug3.Text = 0.5


                        Case 1

                            lblcs_AspR_Rug1.Text = 0.06
                            lblcs_AspR_Rug2.Text = 0.1
                            lblcs_AspR_Rug3.Text = 0.18

                    End Select

                End If

            End If
        Else

            If bAco = bVerdadeiro Then


                ' There are seven cases, one for each item the optcs_AspR_1 handler adds, in the
                ' same order; an index of -1 matches none of them and leaves the labels as they
                ' are.
                Select Case cbocs_AspR_1.SelectedIndex()


                    Case 0

                        lblcs_AspR_Rug1.Text = 2.4
                        lblcs_AspR_Rug2.Text = 7
                        lblcs_AspR_Rug3.Text = 12.2


                    Case 1

                        lblcs_AspR_Rug1.Text = 0.9
                        lblcs_AspR_Rug2.Text = 1.5
                        lblcs_AspR_Rug3.Text = 2.4


                    Case 2

                        lblcs_AspR_Rug1.Text = 0.3
                        lblcs_AspR_Rug2.Text = 0.6
                        lblcs_AspR_Rug3.Text = 0.9


                    Case 3

                        lblcs_AspR_Rug1.Text = 0.15
                        lblcs_AspR_Rug2.Text = 0.2
                        lblcs_AspR_Rug3.Text = 0.3


                    Case 4

                        lblcs_AspR_Rug1.Text = 0.06
                        lblcs_AspR_Rug2.Text = 0.1
                        lblcs_AspR_Rug3.Text = 0.15


                    Case 5

                        lblcs_AspR_Rug1.Text = 0.05
                        lblcs_AspR_Rug2.Text = 0.1
                        lblcs_AspR_Rug3.Text = 0.15


                    Case 6

                        lblcs_AspR_Rug1.Text = 0.01
                        lblcs_AspR_Rug2.Text = 0.06
                        lblcs_AspR_Rug3.Text = 0.3

                End Select

            End If

        End If
	
	End Sub
	
	
	''' <summary>
	''' Copies the text of the label for the checked level into the steady-flow form, exactly as
	''' shown. If no level is checked, nothing is copied and the dialog still closes.
	''' </summary>
	Private Sub cmdcs_AspR_inserir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_AspR_inserir.Click
        Const bVerdadeiro As Boolean = True
        Dim bMinimo As Boolean
        Dim bUsual As Boolean
        Dim bMaximo As Boolean

        ' Levels are tested as optcs_AspR_8, then optcs_AspR_9, then optcs_AspR_10, and the first
        ' checked one picks lblcs_AspR_Rug1, Rug2 or Rug3 respectively; for example, with
        ' optcs_AspR_5 and optcs_AspR_9 checked, the target box receives the label text written
        ' for 0.007.
        bMinimo = optcs_AspR_8.Checked
        If bMinimo = False Then
            bUsual = optcs_AspR_9.Checked
            If bUsual = False Then
                bMaximo = optcs_AspR_10.Checked

                If bMaximo Then
                    frmEscoamentoPermanente.txtcs_variável3.Text = lblcs_AspR_Rug3.Text

                End If
            Else
                If bUsual = bVerdadeiro Then

                    frmEscoamentoPermanente.txtcs_variável3.Text = lblcs_AspR_Rug2.Text

                End If
            End If
        Else
            If bMinimo = bVerdadeiro Then

                frmEscoamentoPermanente.txtcs_variável3.Text = lblcs_AspR_Rug1.Text

            End If
        End If

        Me.Close()

    End Sub
	
	''' <summary>
	''' Closes without writing anything to frmEscoamentoPermanente.
	''' </summary>
	Private Sub cmdcs_TabAspR_Cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_TabAspR_Cancelar.Click
		Me.Close()
	End Sub
	
	
	''' <summary>
	''' Each material handler resets the later steps: it unchecks the level options, enables only
	''' those the material uses, disables the insert button, and either refills the list or writes
	''' the three values directly.
	''' </summary>
	Private Sub optcs_AspR_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_1.CheckedChanged
        ' eventSender is typed Object, so Checked is resolved at run time, which Option Strict Off
        ' permits; the handler also runs when the option becomes unchecked, and this test skips
        ' that case.
        If eventSender.Checked Then

            ' The insert button stays disabled until a level option is checked, so a value cannot
            ' be copied from a material whose labels are still blank.
            cmdcs_AspR_inserir.Enabled = False

            optcs_AspR_8.Checked = False
            optcs_AspR_9.Checked = False
            optcs_AspR_10.Checked = False

            optcs_AspR_8.Enabled = False
            optcs_AspR_9.Enabled = False
            optcs_AspR_10.Enabled = False

            cbocs_AspR_1.Enabled = True

            ' Clearing before adding keeps the new items at indexes 0 to 6, the same numbers the
            ' Case blocks in cbocs_AspR_1_SelectedIndexChanged expect.
            cbocs_AspR_1.Items.Clear()

            cbocs_AspR_1.Items.Add("Grandes incrustações ou tuberculizações")
            cbocs_AspR_1.Items.Add("Tuberculização geral de 1 a 3 mm")
            cbocs_AspR_1.Items.Add("Pintura à brocha, com asfalto, esmalte ou betume")
            cbocs_AspR_1.Items.Add("Leve enferrujamento")
            cbocs_AspR_1.Items.Add("Revestimento obtido por imersão em asfalto quente")
            cbocs_AspR_1.Items.Add("Revestimento com argamassa de cimento obtida por centrifug.")
            cbocs_AspR_1.Items.Add("Tubo revestido de esmalte")

            ' The blank labels remain until a list entry is chosen, since the level options stay
            ' disabled until then.
            lblcs_AspR_Rug1.Text = " "
            lblcs_AspR_Rug2.Text = " "
            lblcs_AspR_Rug3.Text = " "

        End If

    End Sub
	
	Private Sub optcs_AspR_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_2.CheckedChanged
		
		If eventSender.Checked Then
			
			cmdcs_AspR_inserir.Enabled = False
			
			optcs_AspR_8.Checked = False
			optcs_AspR_9.Checked = False
			optcs_AspR_10.Checked = False
			
			optcs_AspR_8.Enabled = False
			optcs_AspR_9.Enabled = False
			optcs_AspR_10.Enabled = False
			
			cbocs_AspR_1.Enabled = True
			
			cbocs_AspR_1.Items.Clear()
			
            cbocs_AspR_1.Items.Add("Superfície obtida por centrifugação")
            cbocs_AspR_1.Items.Add("Superfície interna bastante lisa, executado com formas metál.")

            lblcs_AspR_Rug1.Text = " "
            lblcs_AspR_Rug2.Text = " "
            lblcs_AspR_Rug3.Text = " "

        End If
		
	End Sub
	
	''' <summary>
	''' This material has no list, so the values are written directly; only optcs_AspR_9 and
	''' optcs_AspR_10 are enabled, and lblcs_AspR_Rug1 is blank because its level cannot be chosen.
	''' </summary>
	Private Sub optcs_AspR_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_3.CheckedChanged
		
		If eventSender.Checked Then
			
			cmdcs_AspR_inserir.Enabled = False
			
			optcs_AspR_8.Checked = False
			optcs_AspR_9.Checked = False
			optcs_AspR_10.Checked = False
			
			optcs_AspR_8.Enabled = False
			optcs_AspR_9.Enabled = True
			optcs_AspR_10.Enabled = True
			
			cbocs_AspR_1.Enabled = False
			
			cbocs_AspR_1.Items.Clear()
			
			lblcs_AspR_Rug1.Text = " "
			lblcs_AspR_Rug2.Text = 0.015
			lblcs_AspR_Rug3.Text = 0.025
			
		End If
		
	End Sub
	
	''' <summary>
	''' Same pattern as optcs_AspR_1, with four items that Cases 0 to 3 in the bFerro branch of the
	''' list handler match by position.
	''' </summary>
	Private Sub optcs_AspR_4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_4.CheckedChanged
		
		If eventSender.Checked Then
			
			cmdcs_AspR_inserir.Enabled = False
			
			optcs_AspR_8.Checked = False
			optcs_AspR_9.Checked = False
			optcs_AspR_10.Checked = False
			
			optcs_AspR_8.Enabled = False
			optcs_AspR_9.Enabled = False
			optcs_AspR_10.Enabled = False
			
			cbocs_AspR_1.Enabled = True
			
			cbocs_AspR_1.Items.Clear()
			
            cbocs_AspR_1.Items.Add("Ferro galvanizado, fundido e revestido")
            cbocs_AspR_1.Items.Add("Ferro fundido, não revestido, novo")
            cbocs_AspR_1.Items.Add("Ferro fundido com corrosão")
            cbocs_AspR_1.Items.Add("Ferro fundido com depósito")

            lblcs_AspR_Rug1.Text = " "
            lblcs_AspR_Rug2.Text = " "
            lblcs_AspR_Rug3.Text = " "

        End If
		
	End Sub
	
	''' <summary>
	''' All three levels are usable for this material, so each label gets a value while the list is
	''' emptied and disabled.
	''' </summary>
	Private Sub optcs_AspR_5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_5.CheckedChanged
		
		If eventSender.Checked Then
			
			cmdcs_AspR_inserir.Enabled = False
			
			optcs_AspR_8.Checked = False
			optcs_AspR_9.Checked = False
			optcs_AspR_10.Checked = False
			
			optcs_AspR_8.Enabled = True
			optcs_AspR_9.Enabled = True
			optcs_AspR_10.Enabled = True
			
			cbocs_AspR_1.Enabled = False
			
			cbocs_AspR_1.Items.Clear()
			
            lblcs_AspR_Rug1.Text = 0.004
            lblcs_AspR_Rug2.Text = 0.007
            lblcs_AspR_Rug3.Text = 0.01

        End If
		
	End Sub
	
	Private Sub optcs_AspR_6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_6.CheckedChanged
		
		If eventSender.Checked Then
			
			cmdcs_AspR_inserir.Enabled = False
			
			optcs_AspR_8.Checked = False
			optcs_AspR_9.Checked = False
			optcs_AspR_10.Checked = False
			
			optcs_AspR_8.Enabled = True
			optcs_AspR_9.Enabled = True
			optcs_AspR_10.Enabled = True
			
			cbocs_AspR_1.Enabled = False
			
			cbocs_AspR_1.Items.Clear()
			
            lblcs_AspR_Rug1.Text = 0.0015
            lblcs_AspR_Rug2.Text = 0.004
            lblcs_AspR_Rug3.Text = 0.005

        End If
		
	End Sub
	
	''' <summary>
	''' Only optcs_AspR_8 and optcs_AspR_9 are enabled, so lblcs_AspR_Rug3 is set to an empty string
	''' and its value can never be copied.
	''' </summary>
	Private Sub optcs_AspR_7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_7.CheckedChanged
		
		If eventSender.Checked Then
			
			cmdcs_AspR_inserir.Enabled = False
			
			optcs_AspR_8.Checked = False
			optcs_AspR_9.Checked = False
			optcs_AspR_10.Checked = False
			
			optcs_AspR_8.Enabled = True
			optcs_AspR_9.Enabled = True
			optcs_AspR_10.Enabled = False
			
			cbocs_AspR_1.Enabled = False
			
			cbocs_AspR_1.Items.Clear()
			
            lblcs_AspR_Rug1.Text = 0.003
            lblcs_AspR_Rug2.Text = 0.035
            lblcs_AspR_Rug3.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Any checked level enables the insert button; only the material handlers disable it again, so
    ''' the button remains enabled when the user moves between levels.
    ''' </summary>
    Private Sub optcs_AspR_8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_8.CheckedChanged
        If eventSender.Checked Then
            cmdcs_AspR_inserir.Enabled = True
        End If
    End Sub

    Private Sub optcs_AspR_9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_9.CheckedChanged
        If eventSender.Checked Then
            cmdcs_AspR_inserir.Enabled = True
        End If
    End Sub

    Private Sub optcs_AspR_10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_AspR_10.CheckedChanged
        If eventSender.Checked Then
            cmdcs_AspR_inserir.Enabled = True
        End If
    End Sub

End Class
