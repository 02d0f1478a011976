' Checks the critical-flow inputs before calculating. If a section shape and depth or flow are
' chosen, and the text boxes that K needs are filled, it runs Cálculo and skips the warning.
' Otherwise BT decides whether it returns to the first tab, warns and sets controleCritico to 1.
' Any controleCritico other than 1 then resets the progress bar and starts Timer1.
Imports System.Windows.Forms
Imports System.Threading
Imports System.Windows.Forms.DataVisualization
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic

Partial Friend Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

    Public Sub Rotina_de_erros()
        'Verificação de opções preenchidas no frame correspondente, seguindo verificação referente
        'a entradas de texto
        If optcr_retangular.Checked Or optcr_trapezoidal.Checked Or optcr_triangular.Checked Or optcr_circular.Checked Then
            If optcr_profundidade.Checked Or optcr_vazão.Checked Then
                ' K values 1, 3 and 4 need two filled boxes and 2 needs three; any other K goes to
                ' the warning.
                Select Case K
                    Case 1, 3, 4
                        numerotxt = 2
                        If txtcr_variável1.Text = "" Or txtcr_variável2.Text = "" Then
                        Else
                            Cálculo()
                            ' A complete form skips the warning, so controleCritico keeps the
                            ' value left by Cálculo or earlier runs.
                            GoTo VerificarErro
                        End If
                    Case 2
                        numerotxt = 3
                        If txtcr_variável1.Text = "" Or txtcr_variável2.Text = "" Or txtcr_variável3.Text = "" Then
                        Else
                            Cálculo()
                            GoTo VerificarErro
                        End If
                End Select
            End If
        End If
        ' BT 0 always warns, and BT 1 warns only when another tab is shown. Other BT values leave
        ' controleCritico unchanged.
        Select Case BT
            Case 0
                SSTabcr.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleCritico = 1
            Case 1
                If SSTabcr.SelectedIndex <> 0 Then
                    SSTabcr.SelectedIndex = 0
                    MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleCritico = 1
                End If
        End Select
VerificarErro:
        'Verificando se há erro ou não.
        If controleCritico = 0 Then
            'Parâmetros de entrada de dados corretos. Escoamento sendo calculado...
        ElseIf controleCritico = 1 Then
            'Parâmetros inseridos incorretamente.
            Exit Sub
        End If
        'Implementando barra de progresso

        ProgressBar1.Minimum = 0
        ' The bar restarts empty on a 0 to 100 scale each time the inputs pass, before Timer1 is
        ' enabled.
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then ProgressBar1.Value = ProgressBar1.Minimum

    End Sub

End Class
