' Controls moving between the tabs of SSTabBueiros. The user can leave tab 0 only when three
' things hold: a shape option and a material option are checked, the text boxes required by
' opcao_tipo and opcao_condição are filled, and cmdOk is enabled. Otherwise the form snaps back to
' tab 0 with a warning. Timer1 advances ProgressBar1 and enables cmdOk once the bar is full. cmdOk
' then switches to tab 1, which runs the same check again. cmdExcel just delegates to
' exportarExcel.
Partial Friend Class frmBueiros
    Inherits System.Windows.Forms.Form

    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()

    End Sub


    ''' <summary>
    ''' Runs on every tab change, including the changes this handler makes itself by resetting
    ''' SelectedIndex to 0.
    ''' </summary>
    Private Sub SSTabBueiros_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SSTabBueiros.SelectedIndexChanged
        Static cont As Short = SSTabBueiros.SelectedIndex


        If optTubular_Simples.Checked = True Or optTubular_duplo.Checked = True Or optTubular_triplo.Checked = True Or optCelular_simples.Checked = True Or optCelular_duplo.Checked = True Or optCelular_triplo.Checked = True Then
            If optConcreto.Checked = True Or optMetalico.Checked = True Then

                ' Types 4–6 also require txtbueiro8, or txtbueiro7 under condition 2. A type
                ' outside 1–6, or a condition other than 1 or 2, skips every check and reaches
                ' Exit Sub, so the new tab stays selected.
                Select Case opcao_tipo

                    Case 1, 2, 3

                        Select Case opcao_condição
                            Case 1
                                ' Comparing Text = Nothing is true for an empty box, because
                                ' Visual Basic string equality treats Nothing as "". Condition 1
                                ' also requires both coefficient boxes.
                                If txtCoef_entrada.Text = Nothing Or txtCoef_saida.Text = Nothing Or txtbueiro1.Text = Nothing Or _
                                txtbueiro2.Text = Nothing Or txtbueiro3.Text = Nothing Or txtbueiro4.Text = Nothing Or _
                                txtbueiro5.Text = Nothing Or txtbueiro6.Text = Nothing Or txtbueiro7.Text = Nothing Then

                                    GoTo mensagem_entrada_incompleta_dados
                                Else

                                    ' Even with complete data, the tab change only stands once
                                    ' cmdOk is enabled, which Timer1 does when the progress bar
                                    ' fills.
                                    If cmdOk.Enabled = False Then GoTo clique_calcular Else : Exit Sub

                                End If
                            Case 2
                                If txtbueiro1.Text = Nothing Or txtbueiro2.Text = Nothing Or txtbueiro3.Text = Nothing Or _
                                 txtbueiro4.Text = Nothing Or txtbueiro5.Text = Nothing Or _
                                 txtbueiro6.Text = Nothing Then

                                    GoTo mensagem_entrada_incompleta_dados
                                Else

                                    If cmdOk.Enabled = False Then GoTo clique_calcular Else : Exit Sub

                                End If

                        End Select

                    Case 4, 5, 6

                        Select Case opcao_condição
                            Case 1
                                If txtCoef_entrada.Text = Nothing Or txtCoef_saida.Text = Nothing Or txtbueiro1.Text = Nothing Or _
                                 txtbueiro2.Text = Nothing Or txtbueiro3.Text = Nothing Or txtbueiro4.Text = Nothing Or _
                                 txtbueiro5.Text = Nothing Or txtbueiro6.Text = Nothing Or txtbueiro7.Text = Nothing Or txtbueiro8.Text = Nothing Then

                                    GoTo mensagem_entrada_incompleta_dados
                                Else

                                    If cmdOk.Enabled = False Then GoTo clique_calcular Else : Exit Sub

                                End If
                            Case 2
                                If txtbueiro1.Text = Nothing Or txtbueiro2.Text = Nothing Or txtbueiro3.Text = Nothing Or _
                                txtbueiro4.Text = Nothing Or txtbueiro5.Text = Nothing Or _
                                txtbueiro6.Text = Nothing Or txtbueiro7.Text = Nothing Then

                                    GoTo mensagem_entrada_incompleta_dados
                                Else

                                    If cmdOk.Enabled = False Then GoTo clique_calcular Else : Exit Sub

                                End If

                        End Select
                End Select

            Else
                GoTo mensagem_entrada_incompleta_dados
            End If
        Else
            GoTo mensagem_entrada_incompleta_dados
        End If


        Exit Sub

' If the user is already on tab 0, execution falls through into clique_calcular. Its test is the
' same and also does nothing, so no message is shown.
mensagem_entrada_incompleta_dados:

        If Me.SSTabBueiros.SelectedIndex = 0 Then
        Else
            ' Setting SelectedIndex re-enters this handler. That nested call sees index 0 and ends
            ' silently before the message box below appears, so only one warning shows.
            SSTabBueiros.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            Exit Sub
        End If
clique_calcular:
        If Me.SSTabBueiros.SelectedIndex = 0 Then
        Else
            SSTabBueiros.SelectedIndex = 0
            MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            Exit Sub
        End If
    End Sub


    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click

        ' Moving to tab 1 fires SSTabBueiros_SelectedIndexChanged. That handler keeps tab 1 only
        ' if the inputs are complete, since cmdOk is enabled by this point.
        SSTabBueiros.SelectedIndex = 1
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The bar grows 5 per tick. For example, going from 0 to a Maximum of 100 takes 20 ticks.
        ' The stop test below needs an exact match with Maximum.
        ProgressBar1.Value = ProgressBar1.Value + 5

        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            ' Enabling cmdOk is what lets the tab handler accept leaving tab 0.
            cmdOk.Enabled = True

        End If
    End Sub

    Private Sub lblResposta6_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblResposta6_bueiro.Click

    End Sub

    Private Sub lblResposta7_bueiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblResposta7_bueiro.Click

    End Sub


End Class
