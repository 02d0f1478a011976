' Drives the hydraulic-jump form's buttons, option buttons and text boxes, which share the fields
' opcao, opcao1 and cheque. Picking a section option calls Apresentacao1 to reset the inputs, then
' stores a section code in opcao. Picking optY1 or optY2 stores opcao1 and uses opcao, and cheque
' for optY2, to choose the caption sets passed to Apresentacao3 and Apresentacao4. The slope check
' box sets cheque, and only optY2 reads it. The four KeyPress handlers limit typing to a
' decimal-comma number and turn cmdOk off after a keystroke, and the calculate button hands
' control to Rotina_erros_ressalto.
Partial Friend Class frmRessaltoHidraulico
	Inherits System.Windows.Forms.Form
#Region "Código gerado pelo Windows Form Designer "
	Public WithEvents cmdExcel As System.Windows.Forms.Button
	''' <summary>
	''' Disabled at load and again by each text-box KeyPress that reaches its Else branch, so an
	''' edit to any input leaves it off until something enables it again.
	''' </summary>
	Public WithEvents cmdOk As System.Windows.Forms.Button
#End Region

    ''' <summary>
    ''' Brings tab 0 to the front before the modal notice. The button is enabled only by
    ''' chkInclinacao_ressalto_CheckStateChanged.
    ''' </summary>
    Private Sub cmdInformacao_declividade_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        SSTabRessalto_Hidraulico.SelectedIndex = 0
        Dim message, buttons, title As String
        message = "Os cálculos realizados são obtidos através de formulações empíricas para declividades de 0 a 10 %"
        buttons = MsgBoxStyle.Information
        title = "Informação!" ' Define title.
        MsgBox(message, buttons, title)
    End Sub

    Private Sub cmdCalcular_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_ressalto.Click
        ' controleRessalto is zeroed before every run of Rotina_erros_ressalto, so a click never
        ' starts from a value left by an earlier run.
        controleRessalto = 0
        Rotina_erros_ressalto()
    End Sub


    Private Sub cmdCancelar_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_ressalto.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Both report buttons open the same tab, index 3.
    ''' </summary>
    Private Sub cmdRelatorio1_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio1_ressalto.Click
        SSTabRessalto_Hidraulico.SelectedIndex = 3
    End Sub

    Private Sub cmdRelatorio2_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio2_ressalto.Click
        SSTabRessalto_Hidraulico.SelectedIndex = 3
    End Sub

    Private Sub cmdSalvar_como_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Salvar_como_ressalto()

    End Sub
    ''' <summary>
    ''' Each Terminar button, like Cancelar, only closes the form.
    ''' </summary>
    Private Sub cmdTerminar1_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar1_ressalto.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar2_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2_ressalto.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar3_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar3_ressalto.Click
        Me.Close()
    End Sub

    Private Sub cmdVisualizar_ressalto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_ressalto.Click
        SSTabRessalto_Hidraulico.SelectedIndex = 2
    End Sub




    ''' <summary>
    ''' The slope box, its info button and both Y options stay off until a section is picked,
    ''' because only Apresentacao1 enables them.
    ''' </summary>
    Private Sub frmRessalto_hidraulico_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        cmdOk.Enabled = False

        SSTabRessalto_Hidraulico.SelectedIndex = 0

        chkInclinacao_ressalto.Enabled = False
        cmdInformacao_declividade.Enabled = False
        optY1.Enabled = False
        optY2.Enabled = False

    End Sub

    ''' <summary>
    ''' Radio buttons raise CheckedChanged for the button being cleared as well as the one being
    ''' set, so the Checked test lets only the newly selected section act.
    ''' </summary>
    Private Sub optCircular_ressalto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCircular_ressalto.CheckedChanged
        If eventSender.Checked Then
            ' Gainsboro marks the four caption labels before a Y option is chosen. optY1 and optY2
            ' switch them to Transparent.
            lblRessalto1.BackColor = Color.Gainsboro
            lblRessalto2.BackColor = Color.Gainsboro
            lblRessalto3.BackColor = Color.Gainsboro
            lblRessalto4.BackColor = Color.Gainsboro
            ' Apresentacao1 re-enables optY1 and the slope box, so the lines after it must stay
            ' after it. With code 4 only optY2 can be picked, which matches the Case 4 layout with
            ' Diâmetro that exists only in optY2_CheckedChanged.
            Call Apresentacao1()
            opcao = 4

            chkInclinacao_ressalto.Enabled = False
            optY1.Enabled = False
        End If
    End Sub

    Private Sub optRetangular_Ressalto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optRetangular_Ressalto.CheckedChanged
        If eventSender.Checked Then
            lblRessalto1.BackColor = Color.Gainsboro
            lblRessalto2.BackColor = Color.Gainsboro
            lblRessalto3.BackColor = Color.Gainsboro
            lblRessalto4.BackColor = Color.Gainsboro
            Call Apresentacao1()
            opcao = 1
            ' Only the rectangular section (opcao 1) leaves the slope box enabled.
            chkInclinacao_ressalto.Enabled = True

        End If
    End Sub

    Private Sub optTrapezoidal_ressalto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTrapezoidal_ressalto.CheckedChanged
        If eventSender.Checked Then
            lblRessalto1.BackColor = Color.Gainsboro
            lblRessalto2.BackColor = Color.Gainsboro
            lblRessalto3.BackColor = Color.Gainsboro
            lblRessalto4.BackColor = Color.Gainsboro
            Call Apresentacao1()
            opcao = 2

            ' These lines must follow Apresentacao1. If the slope box was checked, Apresentacao1
            ' clears it, which raises CheckStateChanged, and that handler re-enables the info
            ' button.
            chkInclinacao_ressalto.Enabled = False
            cmdInformacao_declividade.Enabled = False
        End If
    End Sub

    Private Sub optTriangular_ressalto_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTriangular_ressalto.CheckedChanged
        If eventSender.Checked Then
            lblRessalto1.BackColor = Color.Gainsboro
            lblRessalto2.BackColor = Color.Gainsboro
            lblRessalto3.BackColor = Color.Gainsboro
            lblRessalto4.BackColor = Color.Gainsboro
            Call Apresentacao1()
            opcao = 3
            chkInclinacao_ressalto.Enabled = False
            cmdInformacao_declividade.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on every state change, including the reset inside Apresentacao1, so the info button is
    ''' enabled even when the user did not touch the box.
    ''' </summary>
    Private Sub chkInclinacao_ressalto_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkInclinacao_ressalto.CheckStateChanged
        cmdInformacao_declividade.Enabled = True

        ' For any other section the handler stops here and leaves cheque unchanged.
        If optRetangular_Ressalto.Checked = False Then
            Exit Sub
        Else

            ' A Y1 layout can't be combined with the slope, so optY1 is cleared and disabled and
            ' optY2 is cleared. cheque = 1 then makes optY2 pick its sloped layout.
            If chkInclinacao_ressalto.CheckState = 1 Then

                optY1.Checked = False
                optY1.Enabled = False
                optY2.Checked = False
                cheque = 1
            Else

                ' When the box is unchecked, Y1 becomes selectable again and the rectangular
                ' inputs are reset. The reset inside Apresentacao1 sets the box to 0, and since it
                ' is already 0 no second event fires.
                optY1.Enabled = True
                Select Case opcao
                    Case 1
                        Call Apresentacao1()
                End Select
                cheque = 0
            End If
        End If

    End Sub

    Private Sub optY1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optY1.CheckedChanged
        If eventSender.Checked Then


            lblRessalto1.BackColor = Color.Transparent
            lblRessalto2.BackColor = Color.Transparent
            lblRessalto3.BackColor = Color.Transparent
            lblRessalto4.BackColor = Color.Transparent

            ' Raises CheckStateChanged only if the box was checked. Afterwards the state is 0, so
            ' the test below always sets cheque to 0.
            chkInclinacao_ressalto.CheckState = 0

            ' opcao1 5 goes with the layouts that take Y2 as an input and list Y1 first among the
            ' results. optY2 uses 6 for the reverse.
            opcao1 = 5
            Call Apresentacao2()


            If chkInclinacao_ressalto.CheckState = 0 Then
                cheque = 0
            End If


            ' There is no Case 4 because optCircular disables optY1. A " " caption fills the
            ' unused fourth input slot.
            Select Case opcao
                Case 1
                    Call Apresentacao3("Vazão (m³/s)", "Largura (m)", "Profundidade jusante Y2 (m)", " ")
                    Call Apresentacao4("Profundidade montante Y1 (m)", "Perda de carga (m)", "Comprimento do ressalto (m)", "Velocidade a montante (m/s)", "Velocidade a jusante (m/s)", "Núm. de Froude a montante", "Núm. de Froude a jusante", "Profundidade crítica (m)")

                Case 2
                    Call Apresentacao3("Vazão (m³/s)", "Largura inferior (m)", "Inclinação lateral (h/v) ", "Profundidade jusante Y2")
                    Call Apresentacao4("Profundidade montante Y1 (m)", "Perda de carga (m)", "Comprimento do ressalto (m)", "Velocidade a montante (m/s)", "Velocidade a jusante (m/s)", "Núm. de Froude a montante", "Núm. de Froude a jusante", "Profundidade crítica (m)")

                Case 3
                    Call Apresentacao3("Vazão (m³/s)", "Inclinação lateral (h/v)", "Profundidade jusante Y2 (m) ", " ")
                    Call Apresentacao4("Profundidade montante Y1 (m)", "Perda de carga (m)", "Comprimento do ressalto (m)", "Velocidade a montante (m/s)", "Velocidade a jusante (m/s)", "Núm. de Froude a montante", "Núm. de Froude a jusante", "Profundidade crítica (m)")


            End Select
        End If
    End Sub

    Private Sub optY2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optY2.CheckedChanged
        If eventSender.Checked Then


            lblRessalto1.BackColor = Color.Transparent
            lblRessalto2.BackColor = Color.Transparent
            lblRessalto3.BackColor = Color.Transparent
            lblRessalto4.BackColor = Color.Transparent
            opcao1 = 6
            Call Apresentacao2()

            If chkInclinacao_ressalto.CheckState = 1 Then
                cheque = 1
            Else
                cheque = 0
            End If


            ' Case 1 And cheque = 0 is evaluated as a number. cheque = 0 gives True (-1) or False
            ' (0), and 1 And -1 = 1 while 1 And 0 = 0. With cheque 0 the first case equals 1 and
            ' catches opcao 1. With cheque 1 it equals 0, the second case equals 1, and opcao 1
            ' gets the layout with Declividade.
            Select Case opcao
                Case 1 And cheque = 0

                    Call Apresentacao3("Vazão (m³/s)", "Largura (m)", "Profundidade montante Y1 (m)", " ")
                    Call Apresentacao4("Profundidade jusante Y2 (m)", "Perda de carga (m)", "Comprimento do ressalto (m)", "Velocidade a montante (m/s)", "Velocidade a jusante (m/s)", "Núm. de Froude a montante", "Núm. de Froude a jusante", "Profundidade crítica (m)")

                Case 1 And cheque = 1

                    Call Apresentacao3("Vazão (m³/s)", "Largura (m)", "Declividade (m/m)", "Profundidade montante Y1 (m)")
                    Call Apresentacao4("Profundidade jusante Y2 (m)", "Perda de carga (m)", "Comprimento do ressalto (m)", "Velocidade a montante (m/s)", "Velocidade a jusante (m/s)", "Núm. de Froude a montante", "Núm. de Froude a jusante", "Profundidade crítica (m)")

                Case 2

                    Call Apresentacao3("Vazão (m³/s)", "Largura inferior (m)", "Inclinação lateral (h/v) ", "Profundidade montante Y1")

                    Call Apresentacao4("Profundidade jusante Y2 (m)", "Perda de carga (m)", "Comprimento do ressalto (m)", "Velocidade a montante (m/s)", "Velocidade a jusante (m/s)", "Núm. de Froude a montante", "Núm. de Froude a jusante", "Profundidade crítica (m)")

                Case 3
                    Call Apresentacao3("Vazão (m³/s)", "Inclinação lateral (h/v)", "Profundidade montante Y1(m) ", " ")
                    Call Apresentacao4("Profundidade jusante Y2 (m)", "Perda de carga (m)", "Comprimento do ressalto (m)", "Velocidade a montante (m/s)", "Velocidade a jusante (m/s)", "Núm. de Froude a montante", "Núm. de Froude a jusante", "Profundidade crítica (m)")

                ' In the circular layout, critical depth takes the slot of the downstream Froude
                ' number, and Y1/D is added last.
                Case 4
                    Call Apresentacao3("Vazão (m³/s)", "Diâmetro (m)", "Profundidade montante Y1 (m)", " ")
                    Call Apresentacao4("Profundidade jusante Y2 (m)", "Perda de carga (m)", "Comprimento do ressalto (m)", "Velocidade a montante (m/s)", "Velocidade a jusante (m/s)", "Núm. de Froude a montante", "Profundidade crítica (m)", "Y1/D")


            End Select
        End If
    End Sub

    ''' <summary>
    ''' Accepts only digits, backspace (Chr(8)) and one decimal comma. A typed period becomes a
    ''' comma, and a rejected key is cancelled by setting KeyChar to Chr(0).
    ''' </summary>
    Private Sub txtRessalto1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRessalto1.KeyPress

        If eventArgs.KeyChar = "." Then
            eventArgs.KeyChar = ","
        End If

        ' InStr returns a 1-based position, or 0 when nothing is found. With "3,5" in the box, a
        ' typed "." becomes ",", InStr returns 2, and the key is cancelled. This path skips the
        ' reset below.
        If eventArgs.KeyChar = "," And InStr(txtRessalto1.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)

        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") _
              And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' Every key that reaches this point, whether it was accepted or cancelled above,
            ' zeroes the progress bar and disables cmdOk.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same filtering as txtRessalto1_KeyPress, applied to the second input.
    ''' </summary>
    Private Sub txtRessalto2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRessalto2.KeyPress

        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","


        If eventArgs.KeyChar = "," And InStr(txtRessalto2.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)

        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") _
              And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Same filtering as txtRessalto1_KeyPress, applied to the third input.
    ''' </summary>
    Private Sub txtRessalto3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRessalto3.KeyPress

        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","


        If eventArgs.KeyChar = "," And InStr(txtRessalto3.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") _
              And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = Chr(0)
            End If

            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Same filtering as txtRessalto1_KeyPress, applied to the fourth input.
    ''' </summary>
    Private Sub txtRessalto4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtRessalto4.KeyPress

        If eventArgs.KeyChar = "." Then eventArgs.KeyChar = ","


        If eventArgs.KeyChar = "," And InStr(txtRessalto4.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0" Or eventArgs.KeyChar > "9") _
              And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> "," Then
                eventArgs.KeyChar = Chr(0)
            End If

            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Resets the form for a new section. It always re-enables the slope box and both Y options, so
    ''' callers disable what they must after it returns. Clearing optY1 and optY2 raises their
    ''' CheckedChanged, but those handlers do nothing while Checked is False.
    ''' </summary>
    Public Sub Apresentacao1()

        chkInclinacao_ressalto.Enabled = True

        optY1.Enabled = True
        optY2.Enabled = True

        chkInclinacao_ressalto.CheckState = 0
        optY1.Checked = False
        optY2.Checked = False

        txtRessalto1.Enabled = False
        txtRessalto2.Enabled = False
        txtRessalto3.Enabled = False
        txtRessalto4.Enabled = False


        lblProf_montante_ressalto.Enabled = False
        lblProf_jusante_ressalto.Enabled = False
        lblVeloc1_ressalto.Enabled = False
        lblVeloc2_ressalto.Enabled = False
        lblPerda_carga_ressalto.Enabled = False
        lblCompr_ressalto.Enabled = False
        lblFroud1_ressalto.Enabled = False
        lblFroud2_ressalto.Enabled = False

        ' Input boxes are emptied with Nothing, while the result and caption labels below get a
        ' single space.
        txtRessalto1.Text = Nothing
        txtRessalto2.Text = Nothing
        txtRessalto3.Text = Nothing
        txtRessalto4.Text = Nothing

        lblProf_montante_ressalto.Text = " "
        lblProf_jusante_ressalto.Text = " "
        lblVeloc1_ressalto.Text = " "
        lblVeloc2_ressalto.Text = " "
        lblCompr_ressalto.Text = " "
        lblPerda_carga_ressalto.Text = " "
        lblFroud1_ressalto.Text = " "
        lblFroud2_ressalto.Text = " "

        lblRessalto1.Text = " "
        lblRessalto2.Text = " "
        lblRessalto3.Text = " "
        lblRessalto4.Text = " "
        lblRessalto1.BorderStyle = BorderStyle.Fixed3D
        lblRessalto2.BorderStyle = BorderStyle.Fixed3D
        lblRessalto3.BorderStyle = BorderStyle.Fixed3D
        lblRessalto4.BorderStyle = BorderStyle.Fixed3D

        lblResultado1_ressalto.Text = " "
        lblResultado2_ressalto.Text = " "
        lblResultado3_ressalto.Text = " "
        lblResultado4_ressalto.Text = " "
        lblResultado5_ressalto.Text = " "
        lblResultado6_ressalto.Text = " "
        lblResultado7_ressalto.Text = " "
        lblResultado8_ressalto.Text = " "
        lblClassif_ressalto.Text = " "

    End Sub

End Class
