''' <summary>
''' Lets the user narrow a choice through radio options spread over frames, then opens the
''' calculation form that matches the checked options. Each option's CheckedChanged handler sets
''' which frames are enabled and whether Ok is available. frameEL and frameFinal are enabled and
''' frameSIV is disabled in every handler. cmdOk_Click only reads the checked options, so these
''' handlers are what keep Ok off until a choice is complete. The controls themselves hold all
''' shared state; the class has no fields.
''' </summary>
Public Class frmEscoamentosLivres
    Private Sub frmEscoamentosLivres_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only frameEL and frameFinal start open and Ok starts off, so no form can be opened until
        ' an option handler turns Ok on.
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = False

        optteste.Checked = True
    End Sub

    ''' <summary>
    ''' These are independent Ifs. A disabled box keeps its checked option, so options in separate
    ''' boxes can be checked together; each If also tests the options that lead to its own.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' Tested without any parent option, so frmMaxEf opens whenever optMaxEf is checked.
        ' Several Ifs can pass on one click, and each one that passes opens its own form.
        If optMaxEf.Checked = True Then
            frmMaxEf.Show()
        End If
        If optGradualmente.Checked = True And optVariado.Checked = True And optSR.Checked = True Then
            frmGVariado.Show()
        End If
        If optUniforme.Checked = True And optSR.Checked = True Then
            frmcn_sr.Show()
        End If
        If optCritico.Checked = True And optSR.Checked = True Then
            frmEscoamentoCritico.Show()
        End If
        If optCanaisEnro.Checked = True And optSR.Checked = True Then
            frmCanaisEmEnrocamento.Show()
        End If
        ' Needs the whole chain SR, Variado, Bruscamente and Caracterizacao, the same chain the Ok
        ' rule in optSR_CheckedChanged requires.
        If optCaracterizacao.Checked = True And optBruscamente.Checked = True And optVariado.Checked = True And optSR.Checked = True Then
            frmRessaltoHidraulico.Show()
        End If
        ' Like optMaxEf, this branch tests no parent option, so it opens its form whenever
        ' optirruniforme is checked, even if frameSI has since been disabled.
        If optirruniforme.Checked = True Then
            frmSecoesIrregularesUniforme.Show()
        End If
    End Sub

    Private Sub cmdSair_Click(sender As Object, e As EventArgs) Handles cmdSair.Click
        Me.Close()
    End Sub

    Private Sub optMaxEf_CheckedChanged(sender As Object, e As EventArgs) Handles optMaxEf.CheckedChanged
        ' Like every handler here, this one does not test whether its option is being checked or
        ' cleared, because CheckedChanged fires both ways. The last handler to run sets the
        ' layout.
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Ok stays off unless a flow type in frameSR is picked.
    ''' </summary>
    Private Sub optSR_CheckedChanged(sender As Object, e As EventArgs) Handles optSR.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        ' frameSRV and frameRH reopen only if the earlier Variado and Bruscamente choices are
        ' still checked, so returning to SR restores the old path.
        frameSRV.Enabled = optVariado.Checked
        frameSIV.Enabled = False
        frameRH.Enabled = optVariado.Checked And optBruscamente.Checked
        frameFinal.Enabled = True
        ' Example: with Variado and Bruscamente checked but not Caracterizacao, frameRH stays open
        ' and Ok stays off until Caracterizacao is picked.
        cmdOk.Enabled = optUniforme.Checked Or optCritico.Checked Or optCanaisEnro.Checked Or (optVariado.Checked And (optGradualmente.Checked Or (optBruscamente.Checked And optCaracterizacao.Checked)))
    End Sub

    Private Sub optUniforme_CheckedChanged(sender As Object, e As EventArgs) Handles optUniforme.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        ' Uniforme is a complete choice on its own, so the deeper frames close and Ok turns on.
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optCritico_CheckedChanged(sender As Object, e As EventArgs) Handles optCritico.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Ok waits for Gradualmente or Bruscamente in frameSRV, unless the choice already checked there is complete.
    ''' </summary>
    Private Sub optVariado_CheckedChanged(sender As Object, e As EventArgs) Handles optVariado.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = True
        frameSIV.Enabled = False
        ' Example: coming back to Variado with Bruscamente and Caracterizacao still checked
        ' reopens frameRH and enables Ok at once.
        frameRH.Enabled = optBruscamente.Checked
        frameFinal.Enabled = True
        cmdOk.Enabled = optGradualmente.Checked Or (optBruscamente.Checked And optCaracterizacao.Checked)
    End Sub

    Private Sub optCanaisEnro_CheckedChanged(sender As Object, e As EventArgs) Handles optCanaisEnro.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optGradualmente_CheckedChanged(sender As Object, e As EventArgs) Handles optGradualmente.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = True
        frameSIV.Enabled = False
        ' frameRH closes because Gradualmente needs no further choice before Ok.
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    ''' <summary>
    ''' Ok waits for an option in frameRH, unless Caracterizacao is already checked there.
    ''' </summary>
    Private Sub optBruscamente_CheckedChanged(sender As Object, e As EventArgs) Handles optBruscamente.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = True
        frameSIV.Enabled = False
        frameRH.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = optCaracterizacao.Checked
    End Sub

    Private Sub optCaracterizacao_CheckedChanged(sender As Object, e As EventArgs) Handles optCaracterizacao.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = True
        frameSI.Enabled = False
        frameSRV.Enabled = False
        ' frameSRV closes once Caracterizacao is picked, so switching between Gradualmente and
        ' Bruscamente goes back through Variado or SR, whose handlers reopen it.
        frameSIV.Enabled = False
        frameRH.Enabled = True
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub optirruniforme_CheckedChanged(sender As Object, e As EventArgs) Handles optirruniforme.CheckedChanged
        frameEL.Enabled = True
        ' frameSR closes and frameSI opens. Ok turns on because optirruniforme alone is enough for
        ' cmdOk_Click to open a form.
        frameSR.Enabled = False
        frameSI.Enabled = True
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        cmdOk.Enabled = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        frameEL.Enabled = True
        frameSR.Enabled = False
        frameSI.Enabled = True
        frameSRV.Enabled = False
        frameSIV.Enabled = False
        frameRH.Enabled = False
        frameFinal.Enabled = True
        ' Opens frameSI like optirruniforme but keeps Ok off, and cmdOk_Click has no branch for
        ' RadioButton1.
        cmdOk.Enabled = False
    End Sub


    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged

    End Sub
End Class
