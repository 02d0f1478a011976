' Handles the dissipation-basin form's buttons and input boxes. The three numeric text boxes
' filter keystrokes down to digits, backspace and one decimal comma. Any edit clears the progress
' bar and disables cmdOk, so results must be recalculated. The calculate button clears the shared
' flag controle and runs Rotina_erros_bacias, then goes on only if controle is not 1, starting
' Timer1 and calling Calculo_Bacias. The other buttons switch SSTabBacias pages or close the form,
' and Load blanks the inputs and result labels.
Partial Friend Class frmBaciasDissipacao
    Inherits System.Windows.Forms.Form

    'BACIAS DE DISSIPAÇÃO"

    '**************************************************************************************
    '*******************************FUNÇÕES E ROTINAS**************************************
    '**************************************************************************************

    Private Sub cmdCalcular_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_bacias.Click
        ' controle is shared form state; it is cleared here so a 1 left by an earlier failed check
        ' cannot block this run.
        controle = 0
        ProgressBar1.Value = 0
        cmdOk.Enabled = False
        Rotina_erros_bacias()
        ' Rotina_erros_bacias is expected to set controle to 1 when an input fails, so the
        ' calculation stops here with cmdOk still disabled.
        If controle = 1 Then Exit Sub

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        ' Timer1 starts before Calculo_Bacias so the progress bar, reset to 0 out of 100 just
        ' above, can advance during the run.
        Timer1.Enabled = True
        If (ProgressBar1.Value = ProgressBar1.Maximum) Then ProgressBar1.Value = ProgressBar1.Minimum
        ' Enabling the three tab pages lets the user reach the result and report pages after a
        ' calculation.
        _SSTabBacias_TabPage1.Enabled = True
        _SSTabBacias_TabPage2.Enabled = True
        _SSTabBacias_TabPage3.Enabled = True
        Calculo_Bacias()
        cmdOk.Focus()
    End Sub


    Private Sub cmdCancelar_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_bacias.Click
        Me.Close()
    End Sub


    Private Sub cmdRelatorio1_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio1_bacias.Click
        ' Index 3 is the fourth tab page; both report buttons do exactly the same thing.
        SSTabBacias.SelectedIndex = 3
        _SSTabBacias_TabPage1.Enabled = True
        _SSTabBacias_TabPage2.Enabled = True
        _SSTabBacias_TabPage3.Enabled = True
    End Sub

    Private Sub cmdRelatorio2_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio2_bacias.Click
        SSTabBacias.SelectedIndex = 3
        _SSTabBacias_TabPage1.Enabled = True
        _SSTabBacias_TabPage2.Enabled = True
        _SSTabBacias_TabPage3.Enabled = True
    End Sub

    Private Sub cmdSalvar_como_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Salvar_como_Bacias()
    End Sub


    Private Sub cmdTerminar1_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar1_bacias.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar2_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2_bacias.Click
        Me.Close()
    End Sub


    Private Sub cmdTerminar3_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar3_bacias.Click
        Me.Close()
    End Sub


    Private Sub cmdVisualizar_bacias_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_bacias.Click
        ' The view button moves to index 2 and focuses the second report button, which leads on to
        ' index 3.
        SSTabBacias.SelectedIndex = 2
        _SSTabBacias_TabPage1.Enabled = True
        _SSTabBacias_TabPage2.Enabled = True
        _SSTabBacias_TabPage3.Enabled = True
        cmdRelatorio2_bacias.Focus()
    End Sub

    Private Sub frmBacias_de_dissipacao_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SSTabBacias.SelectedIndex = 0
        ' cmdOk stays disabled after loading, and every edit disables it again, so it cannot be
        ' used before a calculation.
        cmdOk.Enabled = False
        txtVazao_Bacias.Text = vbNullString
        txtLargura_bacias.Text = vbNullString
        txtY1_bacias.Text = vbNullString
        ' Result labels are set to a single space rather than an empty string.
        lblResp_Tipo_bacias.Text = " "
        lblResp_Froude_bacias.Text = " "
        lblResp_Y2_bacias.Text = " "
        lblResp_lL_bacias.Text = " "
        lblResp_Energia_bacias.Text = " "
        lblRespA_bacias.Text = " "
        lblRespB_bacias.Text = " "
        lblRespC_bacias.Text = " "
        lblRespw1_bacias.Text = " "
        lblRespw3_bacias.Text = " "
        lblRespS1_bacias.Text = " "
        lblRespS3_bacias.Text = " "
        lblResph1_bacias.Text = " "
        lblResph3_bacias.Text = " "
        lblResph4_bacias.Text = " "
        lblRespD_bacias.Text = " "
        lblRespLIII_bacias.Text = " "
        lblClassificacao_bacia.Text = " "
    End Sub

    Private Sub frmBacias_de_dissipacao_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' This runs each time the form becomes active, not only the first time, so focus always
        ' returns to txtVazao_Bacias.
        Me.txtVazao_Bacias.Focus()
    End Sub

    Private Sub txtVazao_Bacias_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazao_Bacias.KeyPress
        ' A period is turned into a comma, so either key gives the decimal separator these boxes
        ' use.
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        ' A second comma is dropped by setting KeyChar to ChrW(0); for example, with "12,5"
        ' already typed, pressing "." becomes "," and is discarded, leaving the progress bar and
        ' cmdOk untouched.
        If eventArgs.KeyChar = ","c And InStr(txtVazao_Bacias.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            ' Only digits, backspace (ChrW(8)) and the first comma pass; any other key is cleared
            ' to ChrW(0).
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If
            ' Every key that reaches this branch, even one just rejected, resets the progress bar
            ' and disables cmdOk, marking earlier results as stale.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same keystroke filter as txtVazao_Bacias_KeyPress, applied to txtLargura_bacias.
    ''' </summary>
    Private Sub txtLargura_bacias_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLargura_bacias.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtLargura_bacias.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same keystroke filter again, applied to txtY1_bacias.
    ''' </summary>
    Private Sub txtY1_bacias_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtY1_bacias.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtY1_bacias.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And Not (eventArgs.KeyChar = ChrW(8)) And Not (eventArgs.KeyChar = ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
End Class
