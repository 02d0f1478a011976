' Drives a tabbed input form for culvert calculations, where each choice resets the later inputs
' before the next step is offered. The user picks a cell layout, then a material, then the "Não"
' answer, which enables the Manning button and sets the field captions. Several module-level
' values carry those choices between handlers: opcao_tipo (4, 5 or 6 from the cellular options),
' opcao_material (1 for concrete, 2 for metallic) and opcao_condição. The string Nova_alternativa
' ("Não" or "Sim") decides whether a cellular option does the full reset or goes straight to
' Apresentacao33. The calculate, view and report buttons then move between tab pages by index.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmBueiros
	Inherits System.Windows.Forms.Form

#Region "Código gerado pelo Windows Form Designer "
    ''' <summary>
    ''' Declared Public WithEvents, so handlers in this class can attach to these labels' events
    ''' through Handles clauses.
    ''' </summary>
    Public WithEvents lblResultado7_bueiro As System.Windows.Forms.Label
    Public WithEvents lblResposta7_bueiro As System.Windows.Forms.Label
#End Region

	''' <summary>
	''' Fills the entry loss coefficient box from a fixed value per combo index, with the table
	''' chosen by opcao_material. If opcao_material is neither 1 nor 2, or no index matches, the box
	''' is left as it was.
	''' </summary>
	Private Sub cbocs_TabCoefCe_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbocs_TabCoefCe.SelectedIndexChanged
        ' opcao_material is set to 1 by the concrete option and to 2 by the metallic option, so
        ' the same combo index can mean a different coefficient, e.g. index 0 gives 0.2 for
        ' concrete but 0.9 for metallic.
        Select Case opcao_material
            Case 1

                'BUEIROS DE CONCRETO
                Select Case cbocs_TabCoefCe.SelectedIndex
                    Case 0
                        ' Assigning a Double to Text relies on Option Strict Off for the implicit
                        ' conversion to a string in the current culture. Focus then moves to the
                        ' exit coefficient, since the entry value is already filled.
                        txtCoef_entrada.Text = 0.2
                        txtCoef_saida.Focus()
                    Case 1
                        txtCoef_entrada.Text = 0.5
                        txtCoef_saida.Focus()
                    Case 2
                        txtCoef_entrada.Text = 0.2
                        txtCoef_saida.Focus()
                    Case 3
                        txtCoef_entrada.Text = 0.7
                        txtCoef_saida.Focus()
                    Case 4
                        txtCoef_entrada.Text = 0.5
                        txtCoef_saida.Focus()
                End Select

            Case 2
                Select Case cbocs_TabCoefCe.SelectedIndex

                    'Bueiro metálico revestidos com betumes

                    Case 0
                        txtCoef_entrada.Text = 0.9
                        txtCoef_saida.Focus()
                    Case 1
                        txtCoef_entrada.Text = 0.5
                        txtCoef_saida.Focus()
                    Case 2
                        txtCoef_entrada.Text = 0.7
                        txtCoef_saida.Focus()
                    Case 3
                        txtCoef_entrada.Text = 0.5
                        txtCoef_saida.Focus()
                    Case 4
                        ' The last metallic entry has no preset value. It returns to the first
                        ' tab, shows the advisory range and puts focus in the entry box so the
                        ' user types the coefficient by hand.
                        SSTabBueiros.SelectedIndex = 0
                        ' The style argument 64 is the Information icon style of MsgBox.
                        MsgBox("Os coeficientes de perda de carga nas entradas variam de 0,2 a 0,5, sendo recomendado o valor de 0,4.", CObj(64), "Informação!")
                        txtCoef_entrada.Focus()
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Help button that explains the entry coefficient range for box culverts. It switches to tab 0
    ''' first so the focused text box is visible when the message closes.
    ''' </summary>
    Private Sub cmdbueiro_Coef_entrada_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdbueiro_Coef_entrada.Click

        SSTabBueiros.SelectedIndex = 0
		MsgBox("Para bueiros celulares, os coeficientes de perda de carga nas entradas variam de 0,2 a 0,7, sendo recomendado o valor de 0,2 (U.S. Army Corps of Engineers,1998).", CObj(64), "Informação!")

        txtCoef_entrada.Focus()

    End Sub

	''' <summary>
	''' Same pattern as the entry help button, but for the exit coefficient, using MessageBox.Show
	''' with an explicit Information icon.
	''' </summary>
	Private Sub cmdbueiro_Coef_saida_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdbueiro_Coef_saida.Click
		
		SSTabBueiros.SelectedIndex = 0
        MessageBox.Show("Os coeficientes de perda de carga nas saídas variam de 0,3 a 1,0, sendo usualmente adotado o valor de 1,0 (U.S. Army Corps of Engineers,1998) para todos os tipos de bueiros.", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)

        txtCoef_saida.Focus()

    End Sub

    ''' <summary>
    ''' Disables cmdOk and zeroes the progress bar before the error-check and calculation routine
    ''' runs, so a stale value from an earlier run is not shown. The new-attempt button is enabled
    ''' only after that routine returns.
    ''' </summary>
    Private Sub cmdCalcular_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_bueiro.Click
        cmdOk.Enabled = False
        ProgressBar1.Value = 0
        Rotina_erros_bueiros()
        cmdVisualizar_bueiro.Focus() 'novo focus

        cmdNova_Tentativa_bueiros.Enabled = True

    End Sub

	Private Sub cmdCancelar_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_bueiro.Click
		Me.Close()
	End Sub

	Private Sub cmdManning_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdManning_bueiro.Click
        ' The mode argument 1 shows the Manning coefficient form modally, so this form waits until
        ' it is closed.
        VB6.ShowForm(frmCoefManningBueiros, 1, Nothing)
	End Sub

    ''' <summary>
    ''' Starts a new attempt: the material and yes/no options are disabled, and every tubular and
    ''' cellular option is unchecked so that picking one again raises CheckedChanged. With
    ''' Nova_alternativa set to "Sim", the cellular handlers then take their short path instead of
    ''' resetting everything.
    ''' </summary>
    Private Sub cmdNova_Tentativa_bueiros_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNova_Tentativa_bueiros.Click
        cmdOk.Enabled = False
        Nova_alternativa = "Sim"
        optConcreto.Enabled = False
        optMetalico.Enabled = False
        optSim.Enabled = False
        optNao.Enabled = False
        ' Unchecking raises CheckedChanged on these options, but their handlers act only when
        ' Checked is True, so these lines only clear the selection.
        optTubular_Simples.Checked = False
        optTubular_duplo.Checked = False
        optTubular_triplo.Checked = False
        optCelular_simples.Checked = False
        optCelular_duplo.Checked = False
        optCelular_triplo.Checked = False
        ' The field labels lose any highlight colour from the previous attempt.
        lbbueiro1.BackColor = System.Drawing.Color.Transparent
        lbbueiro2.BackColor = System.Drawing.Color.Transparent
        lbbueiro3.BackColor = System.Drawing.Color.Transparent
        lbbueiro4.BackColor = System.Drawing.Color.Transparent
        lbbueiro5.BackColor = System.Drawing.Color.Transparent
        lbbueiro6.BackColor = System.Drawing.Color.Transparent
        lbbueiro7.BackColor = System.Drawing.Color.Transparent
        lbbueiro8.BackColor = System.Drawing.Color.Transparent

    End Sub

	''' <summary>
	''' Moves to tab 3 and enables pages 1 to 3. The pages start disabled only if something else
	''' disabled them, since Load touches only page 0's selection.
	''' </summary>
	Private Sub cmdRelatorio1_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio1_bueiro.Click
		
		SSTabBueiros.SelectedIndex = 3
		
		SSTabBueiros.TabPages(1).Enabled = True
		SSTabBueiros.TabPages(2).Enabled = True
		SSTabBueiros.TabPages(3).Enabled = True
		
	End Sub
	
	
	
    ''' <summary>
    ''' Same effect as the first report button: select tab 3 and unlock pages 1 to 3. The two
    ''' buttons sit on different tabs but lead to the same place.
    ''' </summary>
    Private Sub cmdRelatorio2_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio2_bueiro.Click

        SSTabBueiros.SelectedIndex = 3

        SSTabBueiros.TabPages(1).Enabled = True
        SSTabBueiros.TabPages(2).Enabled = True
        SSTabBueiros.TabPages(3).Enabled = True

	
	End Sub
	
	Private Sub cmdSalvar_como_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        ' Passes straight to Salvar_como_bueiro with no checks of its own.
        Salvar_como_bueiro()

    End Sub

	Private Sub cmdTerminar1_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar1_bueiro.Click
		Me.Close()
	End Sub
	
	Private Sub cmdTerminar2_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2_bueiro.Click
		Me.Close()
	End Sub
	
	Private Sub cmdTerminar3_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar3_bueiro.Click
		Me.Close()
	End Sub
	
    ''' <summary>
    ''' Shows tab 2 and moves focus to the second report button, which is the next step from there.
    ''' </summary>
    Private Sub cmdVisualizar_bueiro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_bueiro.Click

        SSTabBueiros.SelectedIndex = 2
        cmdRelatorio2_bueiro.Focus() 'novo focus

	End Sub
	
    ''' <summary>
    ''' Puts the form in its starting state: tab 0, Nova_alternativa at "Não", the new-attempt
    ''' button off, and every control after the cell layout choice disabled. The user must start
    ''' with a layout option.
    ''' </summary>
    Private Sub frmBueiros_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        cmdOk.Enabled = False
        ' This must be "Não" before the first cellular option is picked, or that handler would
        ' skip the full reset.
        Nova_alternativa = "Não"

        SSTabBueiros.SelectedIndex = 0

        cmdNova_Tentativa_bueiros.Enabled = False

        optConcreto.Enabled = False
        optMetalico.Enabled = False

        optSim.Enabled = False
        optNao.Enabled = False

        FraBueiro4.Enabled = False
        lbltipo1.Enabled = False

        cbocs_TabCoefCe.Enabled = False
        txtCoef_entrada.Enabled = False
        txtCoef_saida.Enabled = False

        LabeCe.Enabled = False
        lblCs.Enabled = False

        cmdbueiro_Coef_entrada.Enabled = False
        cmdbueiro_Coef_saida.Enabled = False

        cmdManning_bueiro.Enabled = False

        ' The eight value boxes stay disabled until later steps enable them; Apresentacao1,
        ' Apresentacao2 and Apresentacao3 are called from those steps.
        txtbueiro1.Enabled = False
        txtbueiro2.Enabled = False
        txtbueiro3.Enabled = False
        txtbueiro4.Enabled = False
        txtbueiro5.Enabled = False
        txtbueiro6.Enabled = False
        txtbueiro7.Enabled = False
        txtbueiro8.Enabled = False

    End Sub
	
    ''' <summary>
    ''' Double cellular layout; it sets opcao_tipo to 5. eventSender is Object, so reading Checked
    ''' is late bound, which Option Strict Off permits.
    ''' </summary>
    Private Sub optCelular_duplo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCelular_duplo.CheckedChanged

        ' CheckedChanged also fires when the option is cleared, so nothing runs unless it is now
        ' checked.
        If eventSender.Checked Then

            ' "Não" fully resets the material, condition and coefficient controls. "Sim", set by
            ' the new-attempt button, only switches the flag back and calls Apresentacao33. Any
            ' other value does nothing.
            Select Case Nova_alternativa
                Case "Não"
                    cmdNova_Tentativa_bueiros.Enabled = False

                    ' Clearing the material and yes/no options forces the user to choose them
                    ' again for the new layout. These controls stay disabled here; only the
                    ' cellular "Sim" path and the material handlers' own logic touch them next.
                    optConcreto.Checked = False
                    optMetalico.Checked = False
                    optSim.Checked = False
                    optNao.Checked = False

                    FraBueiro4.Enabled = False
                    lbltipo1.Enabled = False
                    ' Items are cleared, not just deselected, so an old material's list cannot
                    ' feed cbocs_TabCoefCe_SelectedIndexChanged.
                    cbocs_TabCoefCe.Items.Clear()
                    cbocs_TabCoefCe.Enabled = False
                    txtCoef_entrada.Enabled = False
                    txtCoef_saida.Enabled = False
                    LabeCe.Enabled = False
                    txtCoef_entrada.Text = ""
                    lblCs.Enabled = False
                    txtCoef_saida.Text = ""

                    cmdbueiro_Coef_entrada.Enabled = False
                    cmdbueiro_Coef_saida.Enabled = False

                    cmdManning_bueiro.Enabled = False
                    Apresentacao1() 'Apresenta os dados iniciais
                    ' opcao_tipo is set after Apresentacao1 runs, so that routine sees the
                    ' previous layout's value, if it reads one at all.
                    opcao_tipo = 5
                Case "Sim"

                    ' The flag is switched back at once, so only the first layout picked after a
                    ' new attempt takes the short path.
                    Nova_alternativa = "Não"
                    opcao_tipo = 5

                    Apresentacao33()
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Single cellular layout; same flow as the double handler but with opcao_tipo = 4, which
    ''' optNao_CheckedChanged maps to the width and height captions.
    ''' </summary>
    Private Sub optCelular_simples_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCelular_simples.CheckedChanged

        If eventSender.Checked Then

            Select Case Nova_alternativa
                Case "Não"
                    cmdNova_Tentativa_bueiros.Enabled = False

                    optConcreto.Checked = False
                    optMetalico.Checked = False
                    optSim.Checked = False
                    optNao.Checked = False

                    FraBueiro4.Enabled = False
                    lbltipo1.Enabled = False
                    cbocs_TabCoefCe.Items.Clear()
                    cbocs_TabCoefCe.Enabled = False
                    txtCoef_entrada.Enabled = False
                    txtCoef_saida.Enabled = False
                    LabeCe.Enabled = False
                    txtCoef_entrada.Text = ""
                    lblCs.Enabled = False
                    txtCoef_saida.Text = ""

                    cmdbueiro_Coef_entrada.Enabled = False
                    cmdbueiro_Coef_saida.Enabled = False

                    cmdManning_bueiro.Enabled = False
                    Apresentacao1() 'Apresenta os dados iniciais
                    opcao_tipo = 4
                Case "Sim"

                    Nova_alternativa = "Não"
                    opcao_tipo = 4

                    Apresentacao33()
                Case Else
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Triple cellular layout; same flow with opcao_tipo = 6.
    ''' </summary>
    Private Sub optCelular_triplo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCelular_triplo.CheckedChanged

        If eventSender.Checked Then

            Select Case Nova_alternativa
                Case "Não"
                    cmdNova_Tentativa_bueiros.Enabled = False


                    optConcreto.Checked = False
                    optMetalico.Checked = False
                    optSim.Checked = False
                    optNao.Checked = False

                    FraBueiro4.Enabled = False
                    lbltipo1.Enabled = False
                    cbocs_TabCoefCe.Items.Clear()
                    cbocs_TabCoefCe.Enabled = False
                    txtCoef_entrada.Enabled = False
                    txtCoef_saida.Enabled = False
                    LabeCe.Enabled = False
                    txtCoef_entrada.Text = ""
                    lblCs.Enabled = False
                    txtCoef_saida.Text = ""

                    cmdbueiro_Coef_entrada.Enabled = False
                    cmdbueiro_Coef_saida.Enabled = False

                    cmdManning_bueiro.Enabled = False
                    Apresentacao1() 'Apresenta os dados iniciais
                    opcao_tipo = 6
                Case "Sim"

                    Nova_alternativa = "Não"
                    opcao_tipo = 6

                    Apresentacao33()
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Concrete material: clears the yes/no answer and the coefficient inputs, then enables the
    ''' yes/no options and records opcao_material = 1. The coefficient combo handler reads that
    ''' value to pick its table.
    ''' </summary>
    Private Sub optConcreto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optConcreto.CheckedChanged

        If eventSender.Checked Then
            optSim.Checked = False
            optNao.Checked = False
            FraBueiro4.Enabled = False
            lbltipo1.Enabled = False
            cbocs_TabCoefCe.Items.Clear()
            cbocs_TabCoefCe.Enabled = False
            txtCoef_entrada.Enabled = False
            txtCoef_saida.Enabled = False
            txtCoef_entrada.Text = ""
            txtCoef_saida.Text = ""
            LabeCe.Enabled = False
            lblCs.Enabled = False

            cmdbueiro_Coef_entrada.Enabled = False
            cmdbueiro_Coef_saida.Enabled = False

            cmdManning_bueiro.Enabled = False
            Apresentacao1() 'Apresenta os dados iniciais

            ' The yes/no options are enabled only after a material is chosen, which keeps the
            ' order layout, material, answer.
            optSim.Enabled = True
            optNao.Enabled = True
            opcao_material = 1
        End If

    End Sub

    ''' <summary>
    ''' Metallic material; identical reset to the concrete handler, but sets opcao_material = 2.
    ''' That makes the coefficient combo use the metallic values, including the manual-entry case.
    ''' </summary>
    Private Sub optMetalico_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optMetalico.CheckedChanged

        If eventSender.Checked Then
            optSim.Checked = False
            optNao.Checked = False
            FraBueiro4.Enabled = False
            lbltipo1.Enabled = False
            cbocs_TabCoefCe.Items.Clear()
            cbocs_TabCoefCe.Enabled = False
            txtCoef_entrada.Enabled = False
            txtCoef_saida.Enabled = False
            txtCoef_entrada.Text = ""
            txtCoef_saida.Text = ""
            LabeCe.Enabled = False
            lblCs.Enabled = False

            cmdbueiro_Coef_entrada.Enabled = False
            cmdbueiro_Coef_saida.Enabled = False

            cmdManning_bueiro.Enabled = False
            Apresentacao1() 'Apresenta os dados iniciais

            optSim.Enabled = True
            optNao.Enabled = True
            opcao_material = 2

        End If
    End Sub

    ''' <summary>
    ''' The "Não" answer: keeps the coefficient controls disabled and empty, enables the Manning
    ''' help, sets opcao_condição = 2, then sets the field captions by opcao_tipo. For example,
    ''' opcao_tipo 4 gives seven captions ending with width, height and embankment height, with the
    ''' eighth left blank.
    ''' </summary>
    Private Sub optNao_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optNao.CheckedChanged

        If eventSender.Checked Then
            FraBueiro4.Enabled = False
            lbltipo1.Enabled = False
            cbocs_TabCoefCe.Items.Clear()
            cbocs_TabCoefCe.Enabled = False
            txtCoef_entrada.Enabled = False
            txtCoef_saida.Enabled = False
            LabeCe.Enabled = False
            txtCoef_entrada.Text = ""
            lblCs.Enabled = False
            txtCoef_saida.Text = ""

            cmdbueiro_Coef_entrada.Enabled = False
            cmdbueiro_Coef_saida.Enabled = False

            cmdManning_bueiro.Enabled = True
            ' opcao_condição is set before Apresentacao2 and Apresentacao3 run, so both can read
            ' the new value.
            opcao_condição = 2

            Apresentacao2()

            ' Cases 1 to 3 pass six captions with a diameter and two blank ones; cases 4 to 6 pass
            ' seven with a separate width and height. Any other opcao_tipo, such as 0 before a
            ' layout is chosen, changes no captions and no focus.
            Select Case opcao_tipo
                Case 1
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Diâmetro (m)", "Altura do aterro em Relação ao emboque (m)", "", "")
                    ' Each case clears the highlight on all eight labels and then focuses the
                    ' first value box, whose caption is the inflow discharge in every case.
                    lbbueiro1.BackColor = System.Drawing.Color.Transparent
                    lbbueiro2.BackColor = System.Drawing.Color.Transparent
                    lbbueiro3.BackColor = System.Drawing.Color.Transparent
                    lbbueiro4.BackColor = System.Drawing.Color.Transparent
                    lbbueiro5.BackColor = System.Drawing.Color.Transparent
                    lbbueiro6.BackColor = System.Drawing.Color.Transparent
                    lbbueiro7.BackColor = System.Drawing.Color.Transparent
                    lbbueiro8.BackColor = System.Drawing.Color.Transparent
                    txtbueiro1.Focus()

                Case 2
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Diâmetro (m)", "Altura do aterro em Relação ao emboque (m)", "", "")
                    lbbueiro1.BackColor = System.Drawing.Color.Transparent
                    lbbueiro2.BackColor = System.Drawing.Color.Transparent
                    lbbueiro3.BackColor = System.Drawing.Color.Transparent
                    lbbueiro4.BackColor = System.Drawing.Color.Transparent
                    lbbueiro5.BackColor = System.Drawing.Color.Transparent
                    lbbueiro6.BackColor = System.Drawing.Color.Transparent
                    lbbueiro7.BackColor = System.Drawing.Color.Transparent
                    lbbueiro8.BackColor = System.Drawing.Color.Transparent
                    txtbueiro1.Focus()

                Case 3
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Diâmetro (m)", "Altura do aterro em Relação ao emboque (m)", "", "")
                    lbbueiro1.BackColor = System.Drawing.Color.Transparent
                    lbbueiro2.BackColor = System.Drawing.Color.Transparent
                    lbbueiro3.BackColor = System.Drawing.Color.Transparent
                    lbbueiro4.BackColor = System.Drawing.Color.Transparent
                    lbbueiro5.BackColor = System.Drawing.Color.Transparent
                    lbbueiro6.BackColor = System.Drawing.Color.Transparent
                    lbbueiro7.BackColor = System.Drawing.Color.Transparent
                    lbbueiro8.BackColor = System.Drawing.Color.Transparent
                    txtbueiro1.Focus()

                Case 4
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Largura do bueiro (m)", "Altura do bueiro (m)", "Altura do aterro em Relação ao emboque (m)", "")
                    lbbueiro1.BackColor = System.Drawing.Color.Transparent
                    lbbueiro2.BackColor = System.Drawing.Color.Transparent
                    lbbueiro3.BackColor = System.Drawing.Color.Transparent
                    lbbueiro4.BackColor = System.Drawing.Color.Transparent
                    lbbueiro5.BackColor = System.Drawing.Color.Transparent
                    lbbueiro6.BackColor = System.Drawing.Color.Transparent
                    lbbueiro7.BackColor = System.Drawing.Color.Transparent
                    lbbueiro8.BackColor = System.Drawing.Color.Transparent
                    txtbueiro1.Focus()

                Case 5
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Largura do bueiro (m)", "Altura do bueiro (m)", "Altura do aterro em Relação ao emboque (m)", "")
                    lbbueiro1.BackColor = System.Drawing.Color.Transparent
                    lbbueiro2.BackColor = System.Drawing.Color.Transparent
                    lbbueiro3.BackColor = System.Drawing.Color.Transparent
                    lbbueiro4.BackColor = System.Drawing.Color.Transparent
                    lbbueiro5.BackColor = System.Drawing.Color.Transparent
                    lbbueiro6.BackColor = System.Drawing.Color.Transparent
                    lbbueiro7.BackColor = System.Drawing.Color.Transparent
                    lbbueiro8.BackColor = System.Drawing.Color.Transparent
                    txtbueiro1.Focus()

                Case 6
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Largura do bueiro (m)", "Altura do bueiro (m)", "Altura do aterro em Relação ao emboque (m)", "")
                    lbbueiro1.BackColor = System.Drawing.Color.Transparent
                    lbbueiro2.BackColor = System.Drawing.Color.Transparent
                    lbbueiro3.BackColor = System.Drawing.Color.Transparent
                    lbbueiro4.BackColor = System.Drawing.Color.Transparent
                    lbbueiro5.BackColor = System.Drawing.Color.Transparent
                    lbbueiro6.BackColor = System.Drawing.Color.Transparent
                    lbbueiro7.BackColor = System.Drawing.Color.Transparent
                    lbbueiro8.BackColor = System.Drawing.Color.Transparent

                    txtbueiro1.Focus()

            End Select
        End If
    End Sub


End Class
