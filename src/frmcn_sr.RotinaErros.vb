' Checks the form's inputs before a calculation, then either runs Cálculo or stops with a warning.
' Rotina_erros first requires a checked option button in each of two groups of four. Then, by K,
' it requires the needed txtsr_variável boxes to be filled, and for K = 4 it also rejects a ratio
' above 0.999. Whenever a warning is shown, SSTabcn_sr is switched to its first tab and
' controleSecoes is set to 1. Every path ends at L4, where controleSecoes decides whether
' ProgressBar1 is reset and Timer1 enabled.
Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form

#Region "Rotinas"

    Public Sub Rotina_erros()
        Dim V1, V2, V3, V4, YD As Object
        Dim ni, rtli As Boolean
        Dim nchtcn_sr, nopttcn_sr As Boolean
        ' True when any of the four first-group option buttons is checked; if none is, neither
        ' branch runs and control falls through the End Select chain straight into L1, the
        ' incomplete-data warning.
        nopttcn_sr = optsr_retangular.Checked Or optsr_trapezoidal.Checked Or optsr_triangular.Checked Or optsr_circular.Checked


        Select Case nopttcn_sr
            Case False
            Case True
                ' Same test on the second group; False again falls through to L1.
                nchtcn_sr = optsr_Profundidade.Checked Or optsr_Vazao.Checked Or optsr_CManning.Checked Or optsr_declividade.Checked

                Select Case nchtcn_sr
                    Case False
                    Case True
                        ' K sets how many boxes must be filled: 1 and 3 need four, 2 needs five,
                        ' and 4 needs four plus the ratio check. A K outside 1–4 matches no case
                        ' and reaches L1.
                        Select Case K

                            Case 1, 3

                                ' The Or chain evaluates every comparison, and any single empty
                                ' box makes rtli True.
                                rtli = txtsr_variável1.Text = "" Or txtsr_variável2.Text = "" Or txtsr_variável3.Text = "" _
                                         Or txtsr_variável4.Text = ""

                                If rtli = True Then GoTo L1
                                ' GoTo L4 skips all warning blocks, but L4 still exits if
                                ' controleSecoes is 1 at that point.
                                Call Cálculo()
                                GoTo L4

                            Case 2

                                rtli = txtsr_variável1.Text = "" Or txtsr_variável2.Text = "" Or txtsr_variável3.Text = "" _
                                         Or txtsr_variável4.Text = "" Or txtsr_variável5.Text = ""

                                If rtli = True Then GoTo L1
                                Call Cálculo()
                                GoTo L4

                            Case 4

                                rtli = txtsr_variável1.Text = "" Or txtsr_variável2.Text = "" Or txtsr_variável3.Text = "" _
                                             Or txtsr_variável4.Text = ""

                                If rtli = True Then GoTo L1

                                ' Each box is passed through Configuração_PV and written back
                                ' before CSng reads it, so the converted value is the text left on
                                ' screen.
                                txtsr_variável1.Text = Configuração_PV(txtsr_variável1.Text)
                                txtsr_variável2.Text = Configuração_PV(txtsr_variável2.Text)
                                txtsr_variável3.Text = Configuração_PV(txtsr_variável3.Text)
                                txtsr_variável4.Text = Configuração_PV(txtsr_variável4.Text)

                                V1 = CSng(txtsr_variável1.Text)
                                V2 = CSng(txtsr_variável2.Text)
                                V3 = CSng(txtsr_variável3.Text)
                                V4 = CSng(txtsr_variável4.Text)


                                ' Unchecked, the ratio is computed from two boxes chosen by W;
                                ' checked, the second box is taken as the ratio itself.
                                Select Case chksr_relYD.CheckState

                                    Case CheckState.Unchecked
                                        Select Case W
                                            ' W = 1 calculates with no ratio check; a W outside
                                            ' 1–4 matches no case and falls through to L1.
                                            Case 1
                                                Call Cálculo()
                                                GoTo L4
                                            Case 2
                                                ' Example: V1 = 1.2 and V2 = 1.2 give YD = 1.0,
                                                ' above 0.999, so L5 warns instead of calculating;
                                                ' V1 = 0.9 gives 0.75 and Cálculo runs.
                                                YD = V1 / V2
                                                ni = YD > 0.999
                                                If ni = True Then GoTo L5
                                                Call Cálculo()
                                                GoTo L4
                                            Case 3, 4
                                                YD = V3 / V2
                                                ni = YD > 0.999
                                                If ni = True Then GoTo L5
                                                Call Cálculo()
                                                GoTo L4
                                        End Select

                                    Case CheckState.Checked
                                        ' A value of 1 is rejected here, while 0.95 passes to
                                        ' Cálculo.
                                        YD = V2
                                        ni = YD > 0.999
                                        If ni = True Then GoTo L5
                                        Call Cálculo()
                                        GoTo L4

                                End Select
                        End Select


                End Select
        End Select


L1:
        ' BT 0 (set by Calcular) or 1 always shows the warning; BT 2 warns only if the first tab
        ' was not already selected, so nothing is shown there while that tab is open.
        Select Case BT
            Case 0, 1
                SSTabcn_sr.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleSecoes = 1
                GoTo L4
            Case 2
                If SSTabcn_sr.SelectedIndex <> 0 Then
                    SSTabcn_sr.SelectedIndex = 0
                    MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleSecoes = 1
                End If
                ' Reached whether or not the message was shown; with no message controleSecoes
                ' keeps its earlier value, so L4 may still go on to start the progress bar.
                GoTo L4
        End Select


L2:
        Select Case BT
            Case 1
                SSTabcn_sr.SelectedIndex = 0
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleSecoes = 1
                GoTo L4
            Case 2
                If SSTabcn_sr.SelectedIndex <> 0 Then
                    SSTabcn_sr.SelectedIndex = 0
                    MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleSecoes = 1
                End If
                GoTo L4
        End Select


' Reached only from the ratio checks; with no GoTo at the end, control runs on into L4.
L5:
        Select Case BT
            Case 0, 1
                SSTabcn_sr.SelectedIndex = 0
                MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleSecoes = 1
            Case 2
                If SSTabcn_sr.SelectedIndex <> 0 Then
                    SSTabcn_sr.SelectedIndex = 0
                    MessageBox.Show("O canal funciona a seção plena!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    controleSecoes = 1
                Else
                End If
        End Select

' Common exit for every path; controleSecoes = 1 ends the routine before the progress bar is
' touched.
L4:
        '---------- inicia a barra de progresso -------------------------------
        If controleSecoes = 0 Then
        ElseIf controleSecoes = 1 Then
            Exit Sub
        End If


        ' Resets ProgressBar1 to 0 on a 0–100 scale before Timer1 is enabled, so each run starts
        ' from an empty bar.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If

    End Sub

#End Region
End Class
