' Lets the user pick a kind of hydraulic structure with option buttons and, on Ok, opens the
' matching calculation form. Load greys out two options and the stepped-flow sub-option frame
' (framED), and keeps Ok off until a choice is made. Each CheckedChanged handler sets the enabled
' state of framED, frameFinal and Ok, ignoring whether its button was checked or unchecked.
' cmdOk_Click then shows the form for the checked option.
Imports System.Windows.Forms
Public Class frmEstruturasHidraulicas
    Private Sub frmEstruturasHidraulicas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '--- Mostrar somente obras de arte em que o programa está adequadamente programado
        optVertedores.Enabled = False
        optPontes.Enabled = False
        framED.Enabled = False
        frameFinal.Enabled = True
        ' Ok starts off so the first click must be a structure choice; the handlers below turn it
        ' on.
        cmdOk.Enabled = False
    End Sub
    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click
        '--- Sair
        Me.Close()
    End Sub
    Private Sub optBueiros_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBueiros.CheckedChanged
        ' Disabling framED leaves its sub-options' Checked values as they were, so cmdOk_Click
        ' must also test optEscoamentoDegraus before opening a stepped-flow form.
        framED.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub
    Private Sub optBaciasDissipacao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBaciasDissipacao.CheckedChanged
        framED.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub
    Private Sub optBaciasDissipacaoEnro_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBaciasDissipacaoEnro.CheckedChanged
        framED.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub
    Private Sub optEscoamentoDegraus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optEscoamentoDegraus.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        ' Ok waits for a stepped-flow sub-option. A sub-option still checked from earlier fires no
        ' CheckedChanged when clicked again, so Ok follows whichever one is already checked.
        cmdOk.Enabled = optNF.Checked Or optSF.Checked Or optRE.Checked Or optCTD.Checked Or optQS.Checked
    End Sub

    ''' <summary>
    ''' All five sub-option handlers do the same thing: choosing any of them makes Ok usable while
    ''' framED stays enabled.
    ''' </summary>
    Private Sub optNF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNF.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optSF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSF.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optRE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRE.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optCTD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCTD.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub
    Private Sub optQS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optQS.CheckedChanged
        framED.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub
    ''' <summary>
    ''' Stepped-flow forms need both the sub-option and optEscoamentoDegraus checked. For example,
    ''' with optSF left checked from an earlier choice and optBueiros now checked, only frmBueiros
    ''' opens.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If optBueiros.Checked = True Then frmBueiros.Show()
        If optBaciasDissipacao.Checked = True Then frmBaciasDissipacao.Show()
        If optBaciasDissipacaoEnro.Checked = True Then frmBaciasEmEnrocamento.Show()
        If optNF.Checked = True And optEscoamentoDegraus.Checked = True Then frmNappeFlow.Show()
        If optSF.Checked = True And optEscoamentoDegraus.Checked = True Then frmSkimmingFlow.Show()
        If optRE.Checked = True And optEscoamentoDegraus.Checked = True Then frmRegimeEscoamento.Show()
        If optCTD.Checked = True And optEscoamentoDegraus.Checked = True Then frmCanaisTrechosDistintos.Show()
        If optQS.Checked = True And optEscoamentoDegraus.Checked = True Then frmQuedas.Show()
    End Sub
End Class
