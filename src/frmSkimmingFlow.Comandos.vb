' Handles the buttons, the form load and the keystrokes of the entry boxes on this form. Each
' entry box accepts only digits and one decimal comma, and any keystroke that passes the comma
' check resets ProgressBar1 and disables cmdOk. The calculate button sets controleSkimming to 0
' and runs Rotina_erros_Escadas. That routine validates the five boxes, calls Calculo_Escadas, and
' continues to start Timer1 and enable tabs 1 to 3 only while controleSkimming is not 1. The
' shared flag controleSkimming carries a validation failure to the end of that routine, so it has
' to be cleared before each run.
Option Strict Off
Option Explicit On

Partial Friend Class frmSkimmingFlow
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 

    Private Sub cmdCalcular_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_Escadas.Click
        ' Without this reset, a 1 left by an earlier failed attempt would make a valid run exit at
        ' Saida after Calculo_Escadas, so Timer1 would never start and the result tabs would stay
        ' disabled.
        controleSkimming = 0
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        Rotina_erros_Escadas()
    End Sub

    Private Sub cmdCancelar_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_Escadas.Click
        Me.Close()
    End Sub

    Private Sub cmdRelatorio1_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio1_Escadas.Click
        ' Both report buttons go to the same tab, at index 5.
        SSTabEscadas.SelectedIndex = 5
    End Sub

    Private Sub cmdRelatorio2_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio2_Escadas.Click
        SSTabEscadas.SelectedIndex = 5
    End Sub
	
	Private Sub cmdSalvar_como_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Salvar_como_Escadas()
	End Sub
	
    Private Sub cmdTerminar1_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar1_Escadas.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar2_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2_Escadas.Click
        Me.Close()
    End Sub
	
    Private Sub cmdTerminar3_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar3_Escadas.Click
        Me.Close()
    End Sub

    Private Sub cmdVisualizar_Escadas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_Escadas.Click
        SSTabEscadas.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' Input boxes are cleared to empty, but result labels are set to a single space, so only the
    ''' inputs count as blank for the check in Rotina_erros_Escadas.
    ''' </summary>
    Private Sub frmEscadas_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.ToolTip1.SetToolTip(cmdInfo, "Referência") 
        cmdOk.Enabled = False
        SSTabEscadas.SelectedIndex = 0
        txtVazao_Escadas.Text = Nothing
        txtAltura_Escadas.Text = Nothing
        txtComprimento_Escada.Text = Nothing
        txtLargura_Escadas.Text = Nothing
        txtAltura_degr_Escadas.Text = Nothing
        lblProf_critica2_Escadas.Text = " "
        lblProfVertice2_Escadas.Text = " "
        lblAngulo2_Escadas.Text = " "
        lblAlt_Total2_Escadas.Text = " "
        lblHw2_Escadas.Text = " "
        lblS2_Escadas.Text = " "
        lblL2_Escadas.Text = " "
        lblResp_Angulo_Escadas.Text = " "
        lblResp_q_Escadas.Text = " "
        lblResp_Yc_Escadas.Text = " "
        lblResp_Concent_Escadas.Text = " "
        lblResp_Atrito_Escadas.Text = " "
        lblResp_Y09_Escadas.Text = " "
        lblResp_Alt_parede_Escadas.Text = " "
        lblResp_Veloc_Escadas.Text = " "
        lblResp_Energia_Escadas.Text = " "
    End Sub

    Private Sub txtVazao_Escadas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazao_Escadas.KeyPress
        ' A typed period becomes a comma, so typing 2, then a period, then 5 leaves "2,5" in the
        ' box.
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = Chr(44)
        ' A second comma is dropped. In that case the progress bar and cmdOk are left as they
        ' were, because the reset below runs only in the Else branch.
        If eventArgs.KeyChar = Chr(44) And InStr(txtVazao_Escadas.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Setting KeyChar to Chr(0) cancels the key. Digits 48 to 57, backspace and the comma
            ' pass through.
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)

            ' This runs for every key reaching the Else branch, including keys just cancelled
            ' above, so a stale result is cleared as soon as the input changes.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Same rules as the txtVazao_Escadas handler.
    ''' </summary>
    Private Sub txtAltura_Escadas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltura_Escadas.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = Chr(44)
        If eventArgs.KeyChar = Chr(44) And InStr(txtAltura_Escadas.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)

            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the txtVazao_Escadas handler.
    ''' </summary>
    Private Sub txtComprimento_Escada_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtComprimento_Escada.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = Chr(44)
        If eventArgs.KeyChar = Chr(44) And InStr(txtComprimento_Escada.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)

            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the txtVazao_Escadas handler.
    ''' </summary>
    Private Sub txtLargura_Escadas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLargura_Escadas.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = Chr(44)
        If eventArgs.KeyChar = Chr(44) And InStr(txtLargura_Escadas.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)

            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the txtVazao_Escadas handler.
    ''' </summary>
    Private Sub txtAltura_degr_Escadas_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltura_degr_Escadas.KeyPress
        If eventArgs.KeyChar = Chr(46) Then eventArgs.KeyChar = Chr(44)
        If eventArgs.KeyChar = Chr(44) And InStr(txtAltura_degr_Escadas.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < Chr(48) Or eventArgs.KeyChar > Chr(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> Chr(44) Then eventArgs.KeyChar = Chr(0)

            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Control reaches one of three ends: the incomplete-input message, the Incompativel message,
    ''' or Saida. The first two set controleSkimming to 1, which stops the routine before the
    ''' progress and tab steps.
    ''' </summary>
    Public Sub Rotina_erros_Escadas()
        Dim vazao As Double, lado_vertical As Double, lado_horizontal As Double, largura As Double, theta As Double
        Dim ProgressBar1_value As Integer
        ' If any box is blank, the empty Then branch falls straight through to the
        ' incomplete-input message below.
        If txtVazao_Escadas.Text = vbNullString Or txtAltura_Escadas.Text = vbNullString Or txtComprimento_Escada.Text = vbNullString Or txtLargura_Escadas.Text = vbNullString Or txtAltura_degr_Escadas.Text = vbNullString Then

        Else
            ' Because Option Strict is Off, the text converts to Double implicitly, using the
            ' current culture's rules for the comma. Text that cannot convert (a lone comma) gets the
            ' incompatible-data message instead.
            If Not IsNumeric(txtVazao_Escadas.Text) Or Not IsNumeric(txtAltura_Escadas.Text) Or Not IsNumeric(txtComprimento_Escada.Text) Or Not IsNumeric(txtLargura_Escadas.Text) Or Not IsNumeric(txtAltura_degr_Escadas.Text) Then GoTo Incompativel
            ' These assignments rely on the implicit String to Double conversion allowed by Option
            ' Strict Off.
            vazao = txtVazao_Escadas.Text
            lado_vertical = txtAltura_Escadas.Text
            lado_horizontal = txtComprimento_Escada.Text
            largura = txtLargura_Escadas.Text
            theta = txtAltura_degr_Escadas.Text

            ' Only these three values must be positive. largura and theta reach Calculo_Escadas
            ' after passing just the numeric check.
            If vazao <= 0 Or lado_vertical <= 0 Or lado_horizontal <= 0 Then
                GoTo Incompativel
            Else
                ' controleSkimming is not changed here, so it still holds the 0 set by the
                ' calculate button when execution arrives at Saida.
                Call Calculo_Escadas()
                GoTo Saida
            End If
        End If

        ' This block is reached only from the blank-input branch, because every other path jumps
        ' past it.
        SSTabEscadas.SelectedIndex = 0
        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        txtVazao_Escadas.Focus()
        controleSkimming = 1
        GoTo Saida

' Reached when a box is not numeric, or when one of the three checked values is zero or negative.
Incompativel:
        SSTabEscadas.SelectedIndex = 0
        MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        txtVazao_Escadas.Focus()
        controleSkimming = 1
Saida:
        ' Only a value of exactly 1 stops the routine here; any other value continues to the
        ' progress setup.
        If controleSkimming = 0 Then

        Else
            If controleSkimming = 1 Then
                Exit Sub
            End If
        End If

        ' The bar is set to a 0 to 100 range and cleared before Timer1 is enabled.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous

        Timer1.Enabled = True

        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If


        ' Tabs 1 to 3 are enabled only on the path that passed validation and ran Calculo_Escadas.
        SSTabEscadas.TabPages(1).Enabled = True
        SSTabEscadas.TabPages(2).Enabled = True
        SSTabEscadas.TabPages(3).Enabled = True

    End Sub
End Class
