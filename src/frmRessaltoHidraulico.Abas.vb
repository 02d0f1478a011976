' Keeps the hydraulic jump form on its first tab until its inputs are ready, and drives the
' progress bar that unlocks cmdOk. Every tab change re-runs the checks: a cross-section option and
' a Y1/Y2 option must be chosen, the text boxes that the class fields opcao and cheque require
' must be filled, and cmdOk must be enabled. A failed check resets the tab to index 0 and shows a
' notice. Timer1 enables cmdOk once ProgressBar1 is full, and clicking cmdOk requests tab 1, which
' passes back through these checks.
#Region "Imports"



Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing

#End Region

Partial Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    Private Sub SSTabRessalto_Hidraulico_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabRessalto_Hidraulico.SelectedIndexChanged
        Static ai As Short = SSTabRessalto_Hidraulico.SelectedIndex
        ' With no cross-section option checked, control jumps to Inicio, which sends the user back
        ' to tab 0 with the incomplete-data notice.
        If Not (optRetangular_Ressalto.Checked = True Or _
            optTrapezoidal_ressalto.Checked = True Or _
            optTriangular_ressalto.Checked = True Or _
            optCircular_ressalto.Checked = True) Then GoTo Inicio
        ' The same redirect applies when neither Y1 nor Y2 is checked.
        If Not (optY1.Checked = True Or _
            optY2.Checked = True) Then GoTo Inicio
        ' opcao decides how many text boxes are required. Option 2 needs four, and options 3 and 4
        ' need three. Option 1 needs three when cheque is 0 and four when it is 1. Any other opcao
        ' or cheque value skips every check and lets the tab change stand.
        Select Case opcao
            Case 1
                Select Case cheque
                    Case 0
                        If txtRessalto1.Text = "" Or
                            txtRessalto2.Text = "" Or
                            txtRessalto3.Text = "" Then
                            ' Setting SelectedIndex to 0 raises this handler again. On that second
                            ' pass the index is already 0, so this test fails and no second
                            ' message appears.
                            If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                                SSTabRessalto_Hidraulico.SelectedIndex = 0
                                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        ElseIf cmdOk.Enabled = False Then
                            ' The fields are filled but cmdOk is still disabled, so the tab change
                            ' is refused until calculation has run.
                            If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                                SSTabRessalto_Hidraulico.SelectedIndex = 0
                                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        End If
                    Case 1
                        If txtRessalto1.Text = "" Or
                            txtRessalto2.Text = "" Or
                            txtRessalto3.Text = "" Or
                            txtRessalto4.Text = "" Then
                            ' The same two-step rule applies here, with txtRessalto4 also
                            ' required.
                            If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                                SSTabRessalto_Hidraulico.SelectedIndex = 0
                                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        ElseIf cmdOk.Enabled = False Then
                            If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                                SSTabRessalto_Hidraulico.SelectedIndex = 0
                                MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        End If
                End Select
            Case 2
                If txtRessalto1.Text = "" Or
                    txtRessalto2.Text = "" Or
                    txtRessalto3.Text = "" Or
                    txtRessalto4.Text = "" Then
                    ' Same check as option 1 with cheque 1: four fields are required.
                    If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                        SSTabRessalto_Hidraulico.SelectedIndex = 0
                        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                ElseIf cmdOk.Enabled = False Then
                    If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                        SSTabRessalto_Hidraulico.SelectedIndex = 0
                        MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                End If
            Case 3
                If txtRessalto1.Text = "" Or
                    txtRessalto2.Text = "" Or
                    txtRessalto3.Text = "" Then
                    ' Options 3 and 4 both require only the first three fields.
                    If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                        SSTabRessalto_Hidraulico.SelectedIndex = 0
                        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                ElseIf cmdOk.Enabled = False Then
                    If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                        SSTabRessalto_Hidraulico.SelectedIndex = 0
                        MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                End If
            Case 4
                If txtRessalto1.Text = "" Or
                    txtRessalto2.Text = "" Or
                    txtRessalto3.Text = "" Then
                    If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                        SSTabRessalto_Hidraulico.SelectedIndex = 0
                        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                ElseIf cmdOk.Enabled = False Then
                    If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
                        SSTabRessalto_Hidraulico.SelectedIndex = 0
                        MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                End If
        End Select
        ' Reaching this point means every check for the current option passed, so the new tab
        ' stays selected.
        Exit Sub
' This shared failure path only redirects when the user is off tab 0. On tab 0, including the
' re-raised event from the reset, it simply exits.
Inicio: If SSTabRessalto_Hidraulico.SelectedIndex <> 0 Then
            SSTabRessalto_Hidraulico.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Each tick adds 5 to the bar. For example, a bar starting at 0 with a Maximum of 100 reaches
    ''' full after 20 ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Value = ProgressBar1.Value + 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ' Stopping the timer here ends the increments once the bar is full. Enabling cmdOk is
            ' what lets the tab checks above pass.
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Requesting tab 1 raises SelectedIndexChanged. Since cmdOk is already enabled at this point,
    ''' only an unchecked option or an empty required field can send the user back to tab 0.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        SSTabRessalto_Hidraulico.SelectedIndex = 1
    End Sub

End Class
