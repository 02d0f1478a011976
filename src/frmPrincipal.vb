''' <summary>
''' Main menu form of a hydraulics calculation program. Most of its buttons, clickable labels and
''' menu items open one calculation or information form by calling Show on that form's default
''' instance, so an open window is reused rather than duplicated. Closing this form, or choosing
''' either exit command, ends the whole process. Each time the form regains focus while no tunnel
''' form is open, it empties the folder named by frmTuneisUniformes.path. Files that form leaves
''' there therefore last only while it is open.
''' </summary>
Friend Class frmPrincipal

    ''' <summary>
    ''' End stops the process at once, so closing this main window also closes every calculation
    ''' form still open. It does not just hide the menu.
    ''' </summary>
    Private Sub frmPrincipal_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        End

    End Sub
    ''' <summary>
    ''' The empty If branch means nothing is deleted while any frmTuneisUniformes instance is open.
    ''' Its files are cleared the first time focus comes back here after it closes, and again on
    ''' every later focus gain until the folder is empty.
    ''' </summary>
    Private Sub frmPrincipal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        ' The query is lazy. OpenForms is scanned only when Count runs on the next line, so the
        ' check reflects the forms open at that moment.
        Dim q = From f As frmTuneisUniformes In Application.OpenForms.OfType(Of frmTuneisUniformes)()

        ' Exists is tested first because GetFiles raises an error for a missing folder. The Length
        ' test matters because Kill raises an error when its pattern matches no file, which would
        ' happen on every focus gain once the folder is empty.
        If q.Count > 0 Then
        ElseIf IO.Directory.Exists(frmTuneisUniformes.path) AndAlso IO.Directory.GetFiles(frmTuneisUniformes.path).Length > 0 Then
            ' Deletes every file directly in that folder, when there is one. Subfolders are not touched.
            Kill(frmTuneisUniformes.path & "\*.*")
        End If
    End Sub

    ''' <summary>
    ''' Tool tips are set here only for these four buttons. The texts are in Portuguese, like the
    ''' rest of the interface.
    ''' </summary>
    Private Sub frmPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip1.SetToolTip(cmdDownload, "Sites para download do software")
        ToolTip1.SetToolTip(cmdAbout, "Exibe tela de apresentação")
        ToolTip1.SetToolTip(cmdHelp, "Exibe histórico do software")
        ToolTip1.SetToolTip(cmdSair, "Sai do software")


    End Sub

    ''' <summary>
    ''' The label click handler lblCondutosForcados_Click opens the same form. When changing what
    ''' this opens, change both handlers together.
    ''' </summary>
    Private Sub cmdConForcados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConForcados.Click

        frmCondutosForcados.Show()
    End Sub

    ''' <summary>
    ''' This is paired with lblEscoamentosLivres_Click, which opens the same form.
    ''' </summary>
    Private Sub cmdEscLivres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEscLivres.Click

        frmEscoamentosLivres.Show()

    End Sub

    ''' <summary>
    ''' This is paired with lblEstruturasHidraulicas_Click, which opens the same form.
    ''' </summary>
    Private Sub cmdEstruHidraulicas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEstruHidraulicas.Click

        frmEstruturasHidraulicas.Show()

    End Sub

    ''' <summary>
    ''' This ends the process the same way as the menu item's SairToolStripMenuItem_Click_1 and the
    ''' FormClosing handler.
    ''' </summary>
    Private Sub cmdSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSair.Click

        End

    End Sub

    ''' <summary>
    ''' The history form is also reachable from HistóricoToolStripMenuItem_Click.
    ''' </summary>
    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click

        frmHistorico.Show()

    End Sub

    ''' <summary>
    ''' This is paired with lblSingularidades_Click, which opens the same form.
    ''' </summary>
    Private Sub cmdSingularidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSingularidades.Click

        frmSingularidades.Show()

    End Sub

    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click

        frmApresentação.Show()

    End Sub

    Private Sub EscoamentoPermanenteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EscoamentoPermanenteToolStripMenuItem.Click

        frmEscoamentoPermanente.Show()

    End Sub

    Private Sub RedesRamificadasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedesRamificadasToolStripMenuItem.Click

        frmRedesRamificadas.Show()

    End Sub

    Private Sub BueirosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BueirosToolStripMenuItem.Click

        frmBueiros.Show()

    End Sub


    Private Sub RegimeSkimmingFlowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegimeSkimmingFlowToolStripMenuItem.Click

        frmSkimmingFlow.Show()

    End Sub


    ''' <summary>
    ''' This item, QuedasToolStripMenuItem1, opens frmQuedas. The similarly named
    ''' QuedasToolStripMenuItem opens a different form.
    ''' </summary>
    Private Sub QuedasToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuedasToolStripMenuItem1.Click

        frmQuedas.Show()

    End Sub

    Private Sub BaciasDeDissipaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaciasDeDissipaçãoToolStripMenuItem.Click

        frmBaciasDissipacao.Show()

    End Sub



    ''' <summary>
    ''' This menu exit behaves exactly like cmdSair: End quits the process immediately.
    ''' </summary>
    Private Sub SairToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        End

    End Sub


    Private Sub cmdDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDownload.Click

        frmDownload.Show()

    End Sub

    ''' <summary>
    ''' Despite its name, this item opens frmRegimeEscoamento and not frmQuedas.
    ''' </summary>
    Private Sub QuedasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuedasToolStripMenuItem.Click

        frmRegimeEscoamento.Show()

    End Sub

    Private Sub RegimeNappeFlowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegimeNappeFlowToolStripMenuItem.Click

        frmNappeFlow.Show()

    End Sub

    Private Sub lblCondutosForcados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCondutosForcados.Click

        frmCondutosForcados.Show()

    End Sub

    Private Sub lblEscoamentosLivres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEscoamentosLivres.Click

        frmEscoamentosLivres.Show()

    End Sub

    Private Sub lblEstruturasHidraulicas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEstruturasHidraulicas.Click

        frmEstruturasHidraulicas.Show()

    End Sub

    Private Sub lblSingularidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSingularidades.Click

        frmSingularidades.Show()

    End Sub

    Private Sub CanaisComTrechosDistintosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanaisComTrechosDistintosToolStripMenuItem.Click

        frmCanaisTrechosDistintos.Show()

    End Sub

    Private Sub CurvasEmCanaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurvasEmCanaisToolStripMenuItem.Click

        frmCurvas.Show()

    End Sub

    Private Sub ConfluênciaDeCanaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfluênciaDeCanaisToolStripMenuItem.Click

        frmConfluencias.Show()

    End Sub


    Private Sub MáximaEficiênciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        frmMaxEf.Show()

    End Sub


    Private Sub BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem.Click

        frmBaciasEmEnrocamento.Show()

    End Sub


    ''' <summary>
    ''' UniformeToolStripMenuItem1 opens frmcn_sr. The other two Uniforme items open the tunnel form
    ''' and the irregular-section form.
    ''' </summary>
    Private Sub UniformeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UniformeToolStripMenuItem1.Click

        frmcn_sr.Show()

    End Sub

    Private Sub CríticoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CríticoToolStripMenuItem1.Click

        frmEscoamentoCritico.Show()

    End Sub

    Private Sub GradualmenteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GradualmenteToolStripMenuItem1.Click

        frmGVariado.Show()

    End Sub



    Private Sub CaracterizaçãoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaracterizaçãoToolStripMenuItem1.Click

        frmRessaltoHidraulico.Show()

    End Sub

    Private Sub CanaisEmEnrocamentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanaisEmEnrocamentoToolStripMenuItem1.Click

        frmCanaisEmEnrocamento.Show()

    End Sub

    Private Sub UniformeToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UniformeToolStripMenuItem2.Click

        ' This opens the tunnel form whose path folder is emptied by frmPrincipal_GotFocus once
        ' the form has closed.
        frmTuneisUniformes.Show()

    End Sub

    ''' <summary>
    ''' This opens the uniform-flow form for irregular sections. Its critical-flow counterpart is
    ''' opened from CríticoToolStripMenuItem_Click.
    ''' </summary>
    Private Sub UniformeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UniformeToolStripMenuItem.Click

        frmSecoesIrregularesUniforme.Show()

    End Sub

    ''' <summary>
    ''' This is the handler actually wired to MáximaEficiênciaToolStripMenuItem. It opens frmMaxEf.
    ''' </summary>
    Private Sub MáximaEficiênciaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MáximaEficiênciaToolStripMenuItem.Click

        frmMaxEf.Show()

    End Sub

    Private Sub ManualDoUsuárioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualDoUsuárioToolStripMenuItem.Click

    End Sub

    Private Sub HistóricoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistóricoToolStripMenuItem.Click

        frmHistorico.Show()

    End Sub

    ''' <summary>
    ''' CríticoToolStripMenuItem opens the irregular-section critical form.
    ''' CríticoToolStripMenuItem1 opens frmEscoamentoCritico instead.
    ''' </summary>
    Private Sub CríticoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CríticoToolStripMenuItem.Click

        frmSecoesIrregularesCritico.Show()

    End Sub
End Class
