Imports Xunit

Public Class MenusTests

    ''' <summary>
    ''' Abre snapshots the visible forms, fires the control inside Responder so any message box is
    ''' answered OK, and returns the names of forms that became visible. controle is typed Object,
    ''' so PerformClick is bound at run time.
    ''' </summary>
    Private Shared Function Abre(ByVal controle As Object) As String()
        ' The snapshot is copied into a list so later comparisons use the forms as they were
        ' before the click, not a live collection.
        Dim antes = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
        ' A label has no PerformClick: its Click is raised as a user's click raises it.
        Responder(Sub()
                      If TypeOf controle Is Label Then
                          GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controle, {EventArgs.Empty})
                      Else
                          controle.PerformClick()
                      End If
                  End Sub)
        ' A form that was already visible before the click is not counted. That is why each route
        ' first hides everything else; otherwise a target left open from an earlier route would
        ' give an empty array.
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not antes.Contains(f)).Select(Function(f) f.Name).ToArray()
    End Function

    ''' <summary>
    ''' FechaTudo hides rather than closes, so the default instances survive with their state, such
    ''' as checked options, from one route to the next. The option rows below depend on that.
    ''' </summary>
    Private Shared Sub FechaTudo()
        ' The visible forms are copied into a list first, so the loop walks a fixed set while
        ' forms are being hidden.
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.Name <> "frmPrincipal").ToList()
            f.Hide()
        Next
    End Sub

    <Fact>
    Public Sub CadaMenuBotaoEOpcaoAbreSeuFormulario()
        Dim p = Forms.frmPrincipal
        ' The main form is shown before any route so that Abre records it as already visible and
        ' never reports it as opened.
        p.Show()
        ' Each pair holds a control on the main form and the one form it must open. A button and
        ' its label lead to the same window, cmdHelp opens frmHistorico as the menu item does, and
        ' cmdAbout opens frmApresentação.
        Dim rotas As New List(Of Tuple(Of Object, String)) From {
            Tuple.Create(Of Object, String)(p.EscoamentoPermanenteToolStripMenuItem, "frmEscoamentoPermanente"),
            Tuple.Create(Of Object, String)(p.RedesRamificadasToolStripMenuItem, "frmRedesRamificadas"),
            Tuple.Create(Of Object, String)(p.MáximaEficiênciaToolStripMenuItem, "frmMaxEf"),
            Tuple.Create(Of Object, String)(p.UniformeToolStripMenuItem1, "frmcn_sr"),
            Tuple.Create(Of Object, String)(p.CríticoToolStripMenuItem1, "frmEscoamentoCritico"),
            Tuple.Create(Of Object, String)(p.GradualmenteToolStripMenuItem1, "frmGVariado"),
            Tuple.Create(Of Object, String)(p.CaracterizaçãoToolStripMenuItem1, "frmRessaltoHidraulico"),
            Tuple.Create(Of Object, String)(p.CanaisEmEnrocamentoToolStripMenuItem1, "frmCanaisEmEnrocamento"),
            Tuple.Create(Of Object, String)(p.BueirosToolStripMenuItem, "frmBueiros"),
            Tuple.Create(Of Object, String)(p.QuedasToolStripMenuItem, "frmRegimeEscoamento"),
            Tuple.Create(Of Object, String)(p.RegimeNappeFlowToolStripMenuItem, "frmNappeFlow"),
            Tuple.Create(Of Object, String)(p.RegimeSkimmingFlowToolStripMenuItem, "frmSkimmingFlow"),
            Tuple.Create(Of Object, String)(p.CanaisComTrechosDistintosToolStripMenuItem, "frmCanaisTrechosDistintos"),
            Tuple.Create(Of Object, String)(p.QuedasToolStripMenuItem1, "frmQuedas"),
            Tuple.Create(Of Object, String)(p.BaciasDeDissipaçãoToolStripMenuItem, "frmBaciasDissipacao"),
            Tuple.Create(Of Object, String)(p.BaciasDeDissipaçãoEmEnrocamentoToolStripMenuItem, "frmBaciasEmEnrocamento"),
            Tuple.Create(Of Object, String)(p.ConfluênciaDeCanaisToolStripMenuItem, "frmConfluencias"),
            Tuple.Create(Of Object, String)(p.CurvasEmCanaisToolStripMenuItem, "frmCurvas"),
            Tuple.Create(Of Object, String)(p.HistóricoToolStripMenuItem, "frmHistorico"),
            Tuple.Create(Of Object, String)(p.cmdConForcados, "frmCondutosForcados"),
            Tuple.Create(Of Object, String)(p.lblCondutosForcados, "frmCondutosForcados"),
            Tuple.Create(Of Object, String)(p.cmdEscLivres, "frmEscoamentosLivres"),
            Tuple.Create(Of Object, String)(p.lblEscoamentosLivres, "frmEscoamentosLivres"),
            Tuple.Create(Of Object, String)(p.cmdEstruHidraulicas, "frmEstruturasHidraulicas"),
            Tuple.Create(Of Object, String)(p.lblEstruturasHidraulicas, "frmEstruturasHidraulicas"),
            Tuple.Create(Of Object, String)(p.cmdSingularidades, "frmSingularidades"),
            Tuple.Create(Of Object, String)(p.lblSingularidades, "frmSingularidades"),
            Tuple.Create(Of Object, String)(p.cmdHelp, "frmHistorico"),
            Tuple.Create(Of Object, String)(p.cmdAbout, "frmApresentação"),
            Tuple.Create(Of Object, String)(p.cmdDownload, "frmDownload")}
        For Each rota In rotas
            FechaTudo()
            ' Comparing against a one-element array fails if the control opens nothing, opens the
            ' wrong form, or opens an extra window beside the expected one.
            Assert.Equal({rota.Item2}, Abre(rota.Item1))
        Next
        ' The option windows: each option with Ok opens its calculator. Options left checked from an
        ' earlier choice open nothing more, and Ok is on when such an option's parent is chosen again.
        Dim l = Forms.frmEscoamentosLivres, h = Forms.frmEstruturasHidraulicas, s = Forms.frmSingularidades, c = Forms.frmCondutosForcados
        ' Each row holds the parent window, the options to check in that order, its Ok button and
        ' the calculator expected. Later checks can clear earlier ones in the same group. For
        ' example, optVariado, optGradualmente, optUniforme, optVariado ends with optVariado on
        ' and optGradualmente still set, giving frmGVariado. The row optBueiros,
        ' optEscoamentoDegraus gives frmQuedas because optQS stayed checked from the row before.
        Dim opcoes As New List(Of Tuple(Of Form, Object(), Object, String)) From {
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optMaxEf}, l.cmdOk, "frmMaxEf"),
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optSR, l.optUniforme}, l.cmdOk, "frmcn_sr"),
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optSR, l.optCritico}, l.cmdOk, "frmEscoamentoCritico"),
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optSR, l.optVariado, l.optGradualmente}, l.cmdOk, "frmGVariado"),
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optSR, l.optVariado, l.optBruscamente, l.optCaracterizacao}, l.cmdOk, "frmRessaltoHidraulico"),
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optSR, l.optCanaisEnro}, l.cmdOk, "frmCanaisEmEnrocamento"),
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optSR, l.optUniforme, l.optMaxEf}, l.cmdOk, "frmMaxEf"),
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optSR}, l.cmdOk, "frmcn_sr"),
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optVariado, l.optGradualmente, l.optUniforme, l.optVariado}, l.cmdOk, "frmGVariado"),
            Tuple.Create(Of Form, Object(), Object, String)(l, {l.optBruscamente, l.optCaracterizacao, l.optUniforme, l.optVariado, l.optGradualmente, l.optBruscamente}, l.cmdOk, "frmRessaltoHidraulico"),
            Tuple.Create(Of Form, Object(), Object, String)(h, {h.optBueiros}, h.cmdOk, "frmBueiros"),
            Tuple.Create(Of Form, Object(), Object, String)(h, {h.optBaciasDissipacao}, h.cmdOk, "frmBaciasDissipacao"),
            Tuple.Create(Of Form, Object(), Object, String)(h, {h.optBaciasDissipacaoEnro}, h.cmdOk, "frmBaciasEmEnrocamento"),
            Tuple.Create(Of Form, Object(), Object, String)(h, {h.optEscoamentoDegraus, h.optNF}, h.cmdOk, "frmNappeFlow"),
            Tuple.Create(Of Form, Object(), Object, String)(h, {h.optEscoamentoDegraus, h.optSF}, h.cmdOk, "frmSkimmingFlow"),
            Tuple.Create(Of Form, Object(), Object, String)(h, {h.optEscoamentoDegraus, h.optRE}, h.cmdOk, "frmRegimeEscoamento"),
            Tuple.Create(Of Form, Object(), Object, String)(h, {h.optEscoamentoDegraus, h.optCTD}, h.cmdOk, "frmCanaisTrechosDistintos"),
            Tuple.Create(Of Form, Object(), Object, String)(h, {h.optEscoamentoDegraus, h.optQS}, h.cmdOk, "frmQuedas"),
            Tuple.Create(Of Form, Object(), Object, String)(h, {h.optBueiros, h.optEscoamentoDegraus}, h.cmdOk, "frmQuedas"),
            Tuple.Create(Of Form, Object(), Object, String)(s, {s.optCurvasCanais}, s.cmdOk, "frmCurvas"),
            Tuple.Create(Of Form, Object(), Object, String)(s, {s.optConfluCanais}, s.cmdOk, "frmConfluencias"),
            Tuple.Create(Of Form, Object(), Object, String)(c, {c.optCSimples, c.optEscPermanente}, c.cmdOk, "frmEscoamentoPermanente")}
        For Each o In opcoes
            FechaTudo()
            ' The parent must be visible before its options are set and Ok is clicked. FechaTudo
            ' has just hidden it if an earlier row left it open.
            o.Item1.Show()
            For Each opcao In o.Item2
                ' opcao is an Object, so Checked is set through late binding. Rows mix option
                ' controls from different windows.
                opcao.Checked = True
            Next
            Assert.Equal({o.Item4}, Abre(o.Item3))
        Next
        FechaTudo()
        ' Compound conduits with branched networks have no calculator. Ok must show only the
        ' development notice, answered by Responder, rather than opening a form.
        c.Show()
        c.optCCompostos.Checked = True
        c.optRRamifacadas.Checked = True
        Assert.Equal({"Aviso!: Módulo em fase de desenvolvimento!"}, Responder(Sub() c.cmdOk.PerformClick()))
        ' Hiding everything at the end leaves only frmPrincipal visible for whichever test runs
        ' next.
        FechaTudo()
    End Sub

End Class
