' Drives the culvert data-entry form: it enables, clears and relabels controls as the user picks a
' tubular shape and then checks optSim. Checking a tubular option stores a shape code in
' opcao_tipo (1, 2 or 3). When Nova_alternativa is "Não" it also puts the form back to its locked
' state through Apresentacao1. Checking optSim unlocks the coefficient controls, calls
' Apresentacao2 to open the eight inputs, then calls Apresentacao3 with captions chosen by
' opcao_tipo, so the shape code must already be set at that point. Ten KeyPress handlers share one
' filter that admits digits, backspace and a single decimal comma; every key other than a rejected
' second comma zeroes ProgressBar1 and disables cmdOk. The fields Nova_alternativa, opcao_tipo and
' opcao_condição carry this state between the handlers.
Partial Friend Class frmBueiros
    Inherits System.Windows.Forms.Form

#Region "Código gerado pelo Windows Form Designer "
#End Region

#Region "Aviso_Ajuda_bueiros"

#End Region
#Region "OptSim_clique"
    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so the guard below lets only the option
    ''' being checked do the work. Reading Checked from an Object parameter is late-bound and needs
    ''' Option Strict Off.
    ''' </summary>
    Private Sub optSim_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSim.CheckedChanged
        Dim Index As Short
        If eventSender.Checked Then

            FraBueiro4.Enabled = True
            lbltipo1.Enabled = True
            ' The combo is emptied and both coefficient boxes are blanked, so values from an
            ' earlier pass do not survive when optSim is checked again.
            cbocs_TabCoefCe.Items.Clear()
            cbocs_TabCoefCe.Enabled = True
            txtCoef_entrada.Enabled = True
            txtCoef_saida.Enabled = True
            LabeCe.Enabled = True
            txtCoef_entrada.Text = ""
            lblCs.Enabled = True
            txtCoef_saida.Text = ""
            cmdbueiro_Coef_entrada.Enabled = True
            cmdbueiro_Coef_saida.Enabled = True
            cmdManning_bueiro.Enabled = True
            ' Records that optSim was chosen; nothing in this handler ever sets it back.
            opcao_condição = 1
            ' Apresentacao2 runs before the shape-specific step, so all eight inputs are enabled
            ' and emptied before Apresentacao3 receives its captions and txtbueiro1 takes focus.
            Apresentacao2()

            ' Codes 1 to 3 pass seven captions ending in downstream depth plus an empty eighth,
            ' while codes 4 to 6 pass eight captions with width and height in place of diameter.
            ' Any other value, such as 0 when no shape code has been stored, matches no case. The
            ' form then stays in the blank state left by Apresentacao2, with no captions and no
            ' focus change.
            Select Case opcao_tipo
                Case 1
                    ' With a diameter as the only section dimension, the fill height and
                    ' downstream depth sit in slots 6 and 7, and the last caption is empty.
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Diâmetro (m)", "Altura do aterro (Relação ao emboque) (m)", "Profundidade jusante (m) ", "")
                    ' All eight caption labels are reset to a transparent background every time
                    ' optSim is checked, whatever colour they had before.
                    lbbueiro1.BackColor = Color.Transparent
                    lbbueiro2.BackColor = Color.Transparent
                    lbbueiro3.BackColor = Color.Transparent
                    lbbueiro4.BackColor = Color.Transparent
                    lbbueiro5.BackColor = Color.Transparent
                    lbbueiro6.BackColor = Color.Transparent
                    lbbueiro7.BackColor = Color.Transparent
                    lbbueiro8.BackColor = Color.Transparent
                    ' Focus goes to the first input, which Apresentacao2 has just enabled; a
                    ' disabled control could not take it.
                    txtbueiro1.Focus()
                Case 2
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Diâmetro (m)", "Altura do aterro (Relação ao emboque) (m)", "Profundidade jusante (m) ", "")
                    lbbueiro1.BackColor = Color.Transparent
                    lbbueiro2.BackColor = Color.Transparent
                    lbbueiro3.BackColor = Color.Transparent
                    lbbueiro4.BackColor = Color.Transparent
                    lbbueiro5.BackColor = Color.Transparent
                    lbbueiro6.BackColor = Color.Transparent
                    lbbueiro7.BackColor = Color.Transparent
                    lbbueiro8.BackColor = Color.Transparent
                    txtbueiro1.Focus()
                Case 3
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Diâmetro (m)", "Altura do aterro (Relação ao emboque) (m)", "Profundidade jusante (m) ", "")
                    lbbueiro1.BackColor = Color.Transparent
                    lbbueiro2.BackColor = Color.Transparent
                    lbbueiro3.BackColor = Color.Transparent
                    lbbueiro4.BackColor = Color.Transparent
                    lbbueiro5.BackColor = Color.Transparent
                    lbbueiro6.BackColor = Color.Transparent
                    lbbueiro7.BackColor = Color.Transparent
                    lbbueiro8.BackColor = Color.Transparent
                    txtbueiro1.Focus()
                Case 4
                    ' For these codes, width and height take slots 5 and 6, which pushes fill
                    ' height and downstream depth to slots 7 and 8.
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Largura do bueiro (m)", "Altura do bueiro (m)", "Altura do aterro (Relação ao emboque) (m)", "Profundidade jusante (m) ")
                    lbbueiro1.BackColor = Color.Transparent
                    lbbueiro2.BackColor = Color.Transparent
                    lbbueiro3.BackColor = Color.Transparent
                    lbbueiro4.BackColor = Color.Transparent
                    lbbueiro5.BackColor = Color.Transparent
                    lbbueiro6.BackColor = Color.Transparent
                    lbbueiro7.BackColor = Color.Transparent
                    lbbueiro8.BackColor = Color.Transparent
                    txtbueiro1.Focus()
                Case 5
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Largura do bueiro (m)", "Altura do bueiro (m)", "Altura do aterro (Relação ao emboque) (m)", "Profundidade jusante (m) ")
                    lbbueiro1.BackColor = Color.Transparent
                    lbbueiro2.BackColor = Color.Transparent
                    lbbueiro3.BackColor = Color.Transparent
                    lbbueiro4.BackColor = Color.Transparent
                    lbbueiro5.BackColor = Color.Transparent
                    lbbueiro6.BackColor = Color.Transparent
                    lbbueiro7.BackColor = Color.Transparent
                    lbbueiro8.BackColor = Color.Transparent
                    txtbueiro1.Focus()
                Case 6
                    Apresentacao3("Vazão afluente (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Comprimento do bueiro (m)", "Largura do bueiro (m)", "Altura do bueiro (m)", "Altura do aterro (Relação ao emboque) (m)", "Profundidade jusante (m) ")
                    lbbueiro1.BackColor = Color.Transparent
                    lbbueiro2.BackColor = Color.Transparent
                    lbbueiro3.BackColor = Color.Transparent
                    lbbueiro4.BackColor = Color.Transparent
                    lbbueiro5.BackColor = Color.Transparent
                    lbbueiro6.BackColor = Color.Transparent
                    lbbueiro7.BackColor = Color.Transparent
                    lbbueiro8.BackColor = Color.Transparent
                    txtbueiro1.Focus()
            End Select
        End If
    End Sub
#End Region

#Region "OptTubular_duplo_clique"
    ''' <summary>
    ''' Same logic as the single and triple tubular handlers; only the shape code stored (2)
    ''' differs.
    ''' </summary>
    Private Sub optTubular_duplo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTubular_duplo.CheckedChanged
        Dim Index As Integer

        If eventSender.Checked Then

            ' Nova_alternativa picks between a full reset ("Não") and keeping the current entries
            ' ("Sim"). Any other value, Nothing included, falls to Case Else. In that case nothing
            ' happens and opcao_tipo keeps its previous code.
            Select Case Nova_alternativa

                Case "Não"

                    ' Unchecking optSim here raises its CheckedChanged, but that handler does
                    ' nothing while unchecked, so the reset is not undone.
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
                    ' Apresentacao1 does not read opcao_tipo, so storing the code after it gives
                    ' the same result as storing it before.
                    Apresentacao1()
                    opcao_tipo = 2
                Case "Sim"
                    ' The "Sim" flag is used up once: it is put back to "Não" so the next shape
                    ' pick performs the full reset.
                    Nova_alternativa = "Não"
                    opcao_tipo = 2
                    ' opcao_tipo is stored before Apresentacao33 is called, so that call sees the
                    ' newly picked shape.
                    Apresentacao33()
                Case Else

            End Select
        End If
    End Sub
#End Region

#Region "OptTubular_simples_clique"
    ''' <summary>
    ''' Identical to the double tubular handler except that it stores shape code 1.
    ''' </summary>
    Private Sub optTubular_Simples_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTubular_Simples.CheckedChanged
        Dim Index As Integer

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
                    Apresentacao1()
                    opcao_tipo = 1
                Case "Sim"
                    ' As in the other tubular handlers, the flag is cleared before the call so
                    ' only one shape pick skips the reset.
                    Nova_alternativa = "Não"
                    opcao_tipo = 1
                    Apresentacao33()
                Case Else
            End Select
        End If
    End Sub
#End Region

#Region "OptTubular_triplo_clique"
    ''' <summary>
    ''' Identical to the double tubular handler except that it stores shape code 3.
    ''' </summary>
    Private Sub optTubular_triplo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optTubular_triplo.CheckedChanged
        Dim Index As Integer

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
                    Apresentacao1()
                    opcao_tipo = 3
                Case "Sim"
                    Nova_alternativa = "Não"
                    opcao_tipo = 3

                    Apresentacao33()
                Case Else
            End Select
        End If
    End Sub
#End Region

#Region "txtbueiro1_prq"
    ''' <summary>
    ''' Shared numeric filter. For example, typing '.' into "2,5" becomes ',' and is then rejected
    ''' because a comma exists. Typing '7' into "2,5" is kept and gives "2,57".
    ''' </summary>
    Private Sub txtbueiro1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtbueiro1.KeyPress
        ' Both '.' and ',' produce the comma decimal separator, so a user typing 1.5 ends with
        ' "1,5" in the box.
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        ' InStr returns the 1-based position of the first comma, or 0 when there is none. The
        ' check looks at the whole text, so a comma inside a selection about to be overwritten
        ' still blocks a new one.
        If eventArgs.KeyChar = ","c And InStr(txtbueiro1.Text, ",") <> 0 Then
            ' Replacing KeyChar with Chr(0) swallows the keystroke. This branch skips the progress
            ' reset below, so a rejected second comma leaves cmdOk as it was.
            eventArgs.KeyChar = Chr(0)
        Else
            ' Only digits, backspace (ChrW(8)) and the comma survive. Minus signs, spaces and
            ' letters are swallowed, so negative values cannot be typed.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' These two lines also run when a letter has just been swallowed; only the
            ' duplicate-comma case above avoids them.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "txtbueiro2_prq"
    ''' <summary>
    ''' Same filter as txtbueiro1_KeyPress, applied to txtbueiro2.
    ''' </summary>
    Private Sub txtbueiro2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtbueiro2.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtbueiro2.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "txtbueiro3_prq"
    ''' <summary>
    ''' Same filter, applied to txtbueiro3.
    ''' </summary>
    Private Sub txtbueiro3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtbueiro3.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtbueiro3.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "txtbueiro4_prq"
    ''' <summary>
    ''' Same filter, applied to txtbueiro4.
    ''' </summary>
    Private Sub txtbueiro4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtbueiro4.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtbueiro4.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "txtbueiro5_prq"
    ''' <summary>
    ''' Same filter, applied to txtbueiro5.
    ''' </summary>
    Private Sub txtbueiro5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtbueiro5.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtbueiro5.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "txtbueiro6_prq"
    ''' <summary>
    ''' Same filter, applied to txtbueiro6.
    ''' </summary>
    Private Sub txtbueiro6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtbueiro6.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtbueiro6.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "txtbueiro7_prq"
    ''' <summary>
    ''' Same filter, applied to txtbueiro7.
    ''' </summary>
    Private Sub txtbueiro7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtbueiro7.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtbueiro7.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "txtbueiro8_prq"
    ''' <summary>
    ''' Same filter, applied to txtbueiro8.
    ''' </summary>
    Private Sub txtbueiro8_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtbueiro8.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtbueiro8.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "txtCoef_entrada_prq"
    ''' <summary>
    ''' Same filter for the entry coefficient box, which optSim enables and empties.
    ''' </summary>
    Private Sub txtCoef_entrada_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCoef_entrada.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtCoef_entrada.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "txtCoef_saida_prq"
    ''' <summary>
    ''' Same filter for the exit coefficient box; any accepted key likewise zeroes ProgressBar1 and
    ''' disables cmdOk.
    ''' </summary>
    Private Sub txtCoef_saida_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtCoef_saida.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtCoef_saida.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
#End Region

#Region "apresentacao_1"
    ''' <summary>
    ''' Puts the data area into its locked state: material options on, yes/no options off, and all
    ''' inputs and derived-value labels disabled and blanked. The tubular handlers call it on the
    ''' "Não" path before storing the shape code.
    ''' </summary>
    Public Sub Apresentacao1()
        optConcreto.Enabled = True
        optMetalico.Enabled = True
        ' The yes/no options are disabled here; nothing in this document enables them again.
        optSim.Enabled = False
        optNao.Enabled = False
        txtbueiro1.Enabled = False
        txtbueiro2.Enabled = False
        txtbueiro3.Enabled = False
        txtbueiro4.Enabled = False
        txtbueiro5.Enabled = False
        txtbueiro6.Enabled = False
        txtbueiro7.Enabled = False
        txtbueiro8.Enabled = False
        lblHj_bueiro.Enabled = False
        lblD_H_bueiro.Enabled = False
        lblProf_critica2_bueiro.Enabled = False
        lblH_aterro_bueiro.Enabled = False
        lblHm2_bueiros.Enabled = False
        lblh2_bueiro.Enabled = False
        lblL2_bueiro.Enabled = False
        ' Inputs are blanked to a single space, except txtbueiro7, which gets an empty string;
        ' Apresentacao2 later empties all eight with "".
        txtbueiro1.Text = " "
        txtbueiro2.Text = " "
        txtbueiro3.Text = " "
        txtbueiro4.Text = " "
        txtbueiro5.Text = " "
        txtbueiro6.Text = " "
        txtbueiro7.Text = ""
        txtbueiro8.Text = " "
        lblHj_bueiro.Text = " "
        lblD_H_bueiro.Text = " "
        lblProf_critica2_bueiro.Text = " "
        lblH_aterro_bueiro.Text = " "
        lblHm2_bueiros.Text = " "
        lblh2_bueiro.Text = " "
        lblL2_bueiro.Text = " "
        lbbueiro1.Text = " "
        lbbueiro2.Text = " "
        lbbueiro3.Text = " "
        lbbueiro4.Text = " "
        lbbueiro5.Text = " "
        lbbueiro6.Text = " "
        lbbueiro7.Text = " "
        lbbueiro8.Text = " "
        ' The locked state gives the eight caption labels a 3D border; Apresentacao2 removes it
        ' again with BorderStyle.None.
        lbbueiro1.BorderStyle = BorderStyle.Fixed3D
        lbbueiro2.BorderStyle = BorderStyle.Fixed3D
        lbbueiro3.BorderStyle = BorderStyle.Fixed3D
        lbbueiro4.BorderStyle = BorderStyle.Fixed3D
        lbbueiro5.BorderStyle = BorderStyle.Fixed3D
        lbbueiro6.BorderStyle = BorderStyle.Fixed3D
        lbbueiro7.BorderStyle = BorderStyle.Fixed3D
        lbbueiro8.BorderStyle = BorderStyle.Fixed3D
        ' Of the two display routines, only Apresentacao1 clears lblResultado1 to lblResultado6;
        ' Apresentacao2 leaves them untouched.
        lblResultado1_bueiro.Text = " "
        lblResultado2_bueiro.Text = " "
        lblResultado3_bueiro.Text = " "
        lblResultado4_bueiro.Text = " "
        lblResultado5_bueiro.Text = " "
        lblResultado6_bueiro.Text = " "
    End Sub
#End Region

#Region "apresentacao_2"
    ''' <summary>
    ''' Reverses the input side of Apresentacao1: it enables the eight inputs and the derived-value
    ''' labels and empties them with "". It leaves the material options and the result labels as
    ''' they are. optSim calls it before Apresentacao3.
    ''' </summary>
    Public Sub Apresentacao2()
        txtbueiro1.Enabled = True
        txtbueiro2.Enabled = True
        txtbueiro3.Enabled = True
        txtbueiro4.Enabled = True
        txtbueiro5.Enabled = True
        txtbueiro6.Enabled = True
        txtbueiro7.Enabled = True
        txtbueiro8.Enabled = True
        lblHj_bueiro.Enabled = True
        lblD_H_bueiro.Enabled = True
        lblProf_critica2_bueiro.Enabled = True
        lblH_aterro_bueiro.Enabled = True
        lblHm2_bueiros.Enabled = True
        lblh2_bueiro.Enabled = True
        lblL2_bueiro.Enabled = True
        txtbueiro1.Text = ""
        txtbueiro2.Text = ""
        txtbueiro3.Text = ""
        txtbueiro4.Text = ""
        txtbueiro5.Text = ""
        txtbueiro6.Text = ""
        txtbueiro7.Text = ""
        txtbueiro8.Text = ""
        ' The caption labels are emptied here and left without a border; in the optSim handler,
        ' Apresentacao3 is called with the caption texts right afterwards.
        lbbueiro1.Text = ""
        lbbueiro2.Text = ""
        lbbueiro3.Text = ""
        lbbueiro4.Text = ""
        lbbueiro5.Text = ""
        lbbueiro6.Text = ""
        lbbueiro7.Text = ""
        lbbueiro8.Text = ""
        lbbueiro1.BorderStyle = BorderStyle.None
        lbbueiro2.BorderStyle = BorderStyle.None
        lbbueiro3.BorderStyle = BorderStyle.None
        lbbueiro4.BorderStyle = BorderStyle.None
        lbbueiro5.BorderStyle = BorderStyle.None
        lbbueiro6.BorderStyle = BorderStyle.None
        lbbueiro7.BorderStyle = BorderStyle.None
        lbbueiro8.BorderStyle = BorderStyle.None
        ' Apresentacao1 never disables the caption labels, so these lines only matter if they were
        ' disabled by some other route.
        lbbueiro1.Enabled = True
        lbbueiro2.Enabled = True
        lbbueiro3.Enabled = True
        lbbueiro4.Enabled = True
        lbbueiro5.Enabled = True
        lbbueiro6.Enabled = True
        lbbueiro7.Enabled = True
        lbbueiro8.Enabled = True
    End Sub
#End Region
End Class
