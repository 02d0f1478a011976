''' <summary>
''' Lets the user pick one of two top-level options and then a sub-option that belongs to it, and
''' acts on that pair when cmdOk is clicked. Checking optCSimples or optCCompostos enables its own
''' frame, disables the other frame and disables cmdOk. Each sub-option handler enables cmdOk again
''' only while its parent option is checked. cmdOk_Click then opens frmEscoamentoPermanente for
''' optCSimples with optEscPermanente, and shows an information message for optCCompostos with
''' either of its sub-options.
''' </summary>
Public Class frmCondutosForcados


    Private Sub frmCondutosForcados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three frames start disabled, so no sub-option can be reached until a top-level
        ' option is chosen.
        optCSimples.Checked = False
        optRMalhadas.Enabled = False
        optRRamifacadas.Enabled = True
        frameCS.Enabled = False
        frameCC.Enabled = False
        frameFinal.Enabled = False
    End Sub

    '********************
    Private Sub optCCompostos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCCompostos.CheckedChanged
        If sender.checked = True Then
            frameCC.Enabled = True
            frameCS.Enabled = False
            frameFinal.Enabled = True
            ' cmdOk is disabled on every switch of group, so a sub-option still checked from the
            ' other group cannot leave it enabled. Unchecking the other group's sub-option also
            ' clears that leftover choice.
            cmdOk.Enabled = False
            optEscPermanente.Checked = False
        End If
    End Sub

    '*******************
    Private Sub optCSimples_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCSimples.CheckedChanged
        If sender.checked = True Then
            frameCS.Enabled = True
            frameCC.Enabled = False
            frameFinal.Enabled = True
            cmdOk.Enabled = False
            optRRamifacadas.Checked = False
        End If
    End Sub

    '*****************
    Private Sub optRMalhadas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRMalhadas.CheckedChanged
        If sender.checked = True And optCCompostos.Checked Then cmdOk.Enabled = True
    End Sub

    '***************
    Private Sub optRRamifacadas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRRamifacadas.CheckedChanged
        If sender.checked = True And optCCompostos.Checked Then cmdOk.Enabled = True
    End Sub

    '*******************
    Private Sub optEscPermanente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEscPermanente.CheckedChanged
        If sender.checked = True And optCSimples.Checked Then cmdOk.Enabled = True

    End Sub

    Private Sub optEscTransitorio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEscTransitorio.CheckedChanged
        ' Unlike the other sub-option handlers, this one only enables frameFinal, so checking
        ' optEscTransitorio leaves cmdOk disabled.
        If sender.checked = True And optCSimples.Checked Then frameFinal.Enabled = True
    End Sub

    '*********************
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Each pair is tested in its own If. No branch handles optEscTransitorio.
        If optRRamifacadas.Checked And optCCompostos.Checked Then
            MessageBox.Show("Módulo em fase de desenvolvimento!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        If optEscPermanente.Checked And optCSimples.Checked Then frmEscoamentoPermanente.Show()

        If optRMalhadas.checked = True And optCCompostos.Checked Then
            MessageBox.Show("Módulo em fase de desenvolvimento!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    '*******************
    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        Me.Close()
    End Sub

End Class
