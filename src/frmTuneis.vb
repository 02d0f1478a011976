''' <summary>
''' Opens the uniform-flow tunnel form when optUniforme is checked; the critical, gradually varied
''' and discharge-curve options do nothing.
''' </summary>
Public Class frmTuneis

    Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOk.Click

        'Escoamento Uniforme e Crítico em Túneis

        If optUniforme.Checked = True Then
            frmTuneisUniformes.Show()
        ElseIf optCritico.Checked = True Then
            Exit Sub
        ElseIf optGradVariado.Checked = True Then
            Exit Sub
        ElseIf optCurvasDescarga.Checked = True Then
        End If
    End Sub

End Class
