' Sets up and checks a flow, depth, slope or Manning-coefficient calculation for an irregular
' channel section. The user loads section points into GridPontos and builds the section through a
' timer-driven progress bar, after which the variable frame is enabled. rotinaErro copies the
' three shared text boxes into form-level fields according to the checked option, and compares
' them with the limits maxprof and maxvaz that the section build keeps. It also checks the
' optional floodplain fields. Both close buttons also kill windowless Excel processes whose ids
' are listed in excelDoFormulario.
Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form

    'Variáveis

    Private Sub interface_coef()
        ' Label layout for solving with Manning's n shown last: Label6 shows the coefficient to
        ' three decimals, while the slope uses F4 so small values survive, e.g. 0.00049 shows as
        ' 0.0005 rather than 0.000.
        Label16.Text = "Vazão (m³/s)"
        Label4.Text = Format(vazao, "F3")
        Label15.Text = "El. da Profundidade de Escoamento (m)"
        Label3.Text = Format(profundidade, "F3")
        Label14.Text = "Declividade (m/m)"
        Label2.Text = Format(declividade, "F4")
        Label10.Text = "Coeficiente de Manning - n(C)"
        Label6.Text = Format(coefManningCalha, "F3")
    End Sub
    ''' <summary>
    ''' Same four rows as interface_coef but with slope and Manning swapped, so Label2 holds the
    ''' coefficient and Label6 the slope.
    ''' </summary>
    Private Sub interface_declividade()
        Label16.Text = "Vazão (m³/s)"
        Label4.Text = Format(vazao, "F3")
        Label15.Text = "El. da Profundidade de Escoamento (m)"
        Label3.Text = Format(profundidade, "F3")
        Label14.Text = "Coeficiente de Manning - n(C)"
        Label2.Text = Format(coefManningCalha, "F3")
        Label10.Text = "Declividade (m/m)"
        Label6.Text = Format(declividade, "F4")
    End Sub

    ''' <summary>
    ''' Returns True only when every check passes. var holds each error flag, so a True var leads to
    ''' a message box and a False return.
    ''' </summary>
    Function rotinaErro() As Boolean
        Dim var As Boolean 'True - Erro

        ' At least one of the four solve options must be checked, so every later branch can rely
        ' on one being set.
        var = optVazao.Checked = False And optProfundidade.Checked = False And optDeclividade.Checked = False And optCManning.Checked = False
        If var = True Then
            MessageBox.Show("Entrada de dados incompleta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' In VB a String compared with Nothing is also equal when it is empty, so blank boxes
        ' count as missing.
        var = txtVariavel01.Text = Nothing Or txtVariavel02.Text = Nothing Or txtVariavel03.Text = Nothing
        If var = True Then
            MessageBox.Show("Entrada de dados incompleta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' The rewritten text goes back into each box, so the user sees the value that IsNumeric
        ' then tests.
        txtVariavel01.Text = Configuração_PV(txtVariavel01.Text)
        txtVariavel02.Text = Configuração_PV(txtVariavel02.Text)
        txtVariavel03.Text = Configuração_PV(txtVariavel03.Text)
        var = Not IsNumeric(txtVariavel01.Text) Or Not IsNumeric(txtVariavel02.Text) Or Not IsNumeric(txtVariavel03.Text)
        If var = True Then
            MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' Each option maps the three boxes to different fields. Here box 1 is slope, box 2 depth
        ' and box 3 Manning's n. Depth must be at least minpt and no more than maxprof.
        If optVazao.Checked = True Then
            ' The implicit String-to-Double conversion uses the current culture.
            declividade = txtVariavel01.Text
            profundidade = txtVariavel02.Text
            coefManningCalha = txtVariavel03.Text
            var = profundidade <= 0 Or declividade <= 0 Or coefManningCalha <= 0 Or profundidade < minpt
            If var = True Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            var = profundidade > maxprof
            If var Then
                MessageBox.Show("Atenção! A Profundidade de escoamento fornecida excede o topo da margem do canal. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

        ElseIf optCManning.Checked = True Then
            ' Solving for Manning's n: box 1 is flow, box 2 depth and box 3 slope. Flow above
            ' maxvaz and depth above maxprof both trigger the capacity message.
            vazao = txtVariavel01.Text
            profundidade = txtVariavel02.Text
            declividade = txtVariavel03.Text
            var = vazao <= 0 Or declividade <= 0 Or profundidade <= 0 Or profundidade < minpt
            If var = True Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            var = vazao > maxvaz Or profundidade > maxprof
            If var Then
                MessageBox.Show("Atenção! A vazão fornecida excede a capacidade máxima de vazão do canal. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        ElseIf optProfundidade.Checked = True Then
            ' Solving for depth: box 1 is flow, box 2 slope and box 3 Manning's n. Depth is the
            ' unknown, so it is not read from the boxes and has no positivity or minpt test.
            vazao = txtVariavel01.Text
            declividade = txtVariavel02.Text
            coefManningCalha = txtVariavel03.Text
            var = coefManningCalha <= 0 Or declividade <= 0 Or vazao <= 0
            If var = True Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            var = vazao > maxvaz Or profundidade > maxprof
            If var Then
                MessageBox.Show("Atenção! A vazão fornecida excede a capacidade máxima de vazão do canal. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        Else
            ' The first check guarantees an option is checked, so reaching here means the slope
            ' option. Box 1 is flow, box 2 depth and box 3 Manning's n.
            optDeclividade.Checked = True
            vazao = txtVariavel01.Text
            profundidade = txtVariavel02.Text
            coefManningCalha = txtVariavel03.Text
            var = vazao <= 0 Or profundidade <= 0 Or coefManningCalha <= 0 Or profundidade < minpt
            If var = True Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            var = vazao > maxvaz Or profundidade > maxprof
            If var Then
                MessageBox.Show("Atenção! A vazão fornecida excede a capacidade máxima de vazão do canal. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        End If


        ' Floodplain inputs are read only when CheckPlanice is ticked. Otherwise
        ' coefManningPlanicie, ladoesq, ladodir and coefMaaningPlanicieE keep whatever values they
        ' already held.
        If CheckPlanice.Checked = True Then

            Dim ctrl As Boolean

            ctrl = txtVariavel04.Text = Nothing Or txtVariavel05.Text = Nothing Or txtVariavel06.Text = Nothing Or coefplan.Text = Nothing

            If ctrl Then
                MessageBox.Show("Entrada de dados incompleta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            txtVariavel04.Text = Configuração_PV(txtVariavel04.Text)
            txtVariavel05.Text = Configuração_PV(txtVariavel05.Text)
            txtVariavel06.Text = Configuração_PV(txtVariavel06.Text)
            coefplan.Text = Configuração_PV(coefplan.Text)
            ctrl = Not IsNumeric(txtVariavel04.Text) Or Not IsNumeric(txtVariavel05.Text) Or Not IsNumeric(txtVariavel06.Text) Or Not IsNumeric(coefplan.Text)
            If ctrl = True Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ' The implicit conversions are safe to run here because all four texts passed
            ' IsNumeric just above.
            coefManningPlanicie = txtVariavel04.Text
            ladoesq = txtVariavel05.Text
            ladodir = txtVariavel06.Text
            coefMaaningPlanicieE = coefplan.Text

            ' Only the two floodplain coefficients must be positive. ladoesq and ladodir just need
            ' to be numeric, so zero or negative values pass.
            ctrl = coefManningPlanicie <= 0 Or coefMaaningPlanicieE <= 0
            If ctrl = True Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

        End If


        Return True
    End Function

    ''' <summary>
    ''' All four option handlers share formataDadosEntrada, so each selection change reformats the
    ''' inputs the same way.
    ''' </summary>
    Private Sub optProfundidade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optProfundidade.CheckedChanged
        formataDadosEntrada()
    End Sub
    Private Sub optVazao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVazao.CheckedChanged
        formataDadosEntrada()
    End Sub
    Private Sub optCManning_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCManning.CheckedChanged
        formataDadosEntrada()
    End Sub
    Private Sub optDeclividade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDeclividade.CheckedChanged
        formataDadosEntrada()
    End Sub

    ''' <summary>
    ''' The Excel test needs both a blank main window title and an id recorded in excelDoFormulario.
    ''' Excel windows the user opened, or visible ones, are left running.
    ''' </summary>
    Private Sub btnTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminar.Click
        Me.Dispose()
        ' Kills the EXCEL process this form started, when it has no visible main window.
        For Each prc As Process In Process.GetProcessesByName("EXCEL")

            If prc.MainWindowTitle.Trim = "" And excelDoFormulario.Contains(prc.Id) Then
                prc.Kill()
            End If
        Next
        Me.Close()

    End Sub

    ''' <summary>
    ''' Moves to the second tab. The button is enabled only after TimerModulo fills
    ''' ProgressBarModulo.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        TabControl.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Clearing also zeroes maxprof and maxvaz. Until a section is rebuilt, any positive depth or
    ''' flow exceeds these limits and rotinaErro rejects it.
    ''' </summary>
    Private Sub btnLimpaGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpaGrid.Click
        GridPontos.Rows.Clear()
        DataGridView1.Rows.Clear()
        picGraphic.BackgroundImage = Nothing
        picGraphic.BorderStyle = BorderStyle.FixedSingle
        ProgressBarSecao.Value = 0
        btnMontaSecao.Enabled = True
        lblStatus.Text = "Insira os pontos na tabela ..."
        consultaPlanilha()
        limpaPontosPlanilha()
        maxprof = 0
        maxvaz = 0
        profundidade = 0
        vazao = 0
    End Sub

    Private Sub btnMontaSecao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMontaSecao.Click
        ' RowCount counts the editable new row that a DataGridView shows when users can add rows,
        ' so RowCount − 1 = 0 means no data rows were entered.
        If (GridPontos.RowCount - 1) = 0 Then
            MessageBox.Show("Entrada de dados incompleta! Insira os pontos na tabela.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ProgressBarSecao.Maximum = 100
        ProgressBarSecao.Minimum = 0
        ProgressBarSecao.Value = 0
        ' The section is not built here. This only resets the bar and starts TimerSecao, whose
        ' ticks do the work.
        TimerSecao.Enabled = True
        lblStatus.Text = "Carregando Pontos ..."
    End Sub

    Private Sub TimerModulo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerModulo.Tick
        ' The equality test relies on steps of 10 landing exactly on Maximum. For example, from 0
        ' with Maximum 100 the timer stops on the tenth tick.
        ProgressBarModulo.Value += 10
        If ProgressBarModulo.Value = ProgressBarModulo.Maximum Then
            TimerModulo.Enabled = False
            btnOk.Enabled = True
        End If
    End Sub

    Private Sub TimerSecao_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSecao.Tick
        Me.Cursor = Cursors.WaitCursor
        ' Each tick that does not finish adds 10, so the value is 80 at the start of the ninth
        ' tick. The label changes then, and the build runs on the eleventh tick, when the value
        ' has reached 100.
        If ProgressBarSecao.Value = 80 Then
            lblStatus.Text = "Calculando Eixos ..."
        End If

        If ProgressBarSecao.Value = ProgressBarSecao.Maximum Then
            ' The chart image is cleared before consultaPlanilha, setPontos, ZeraNA, LimpaLados
            ' and carregaGrafico run in that order. A folder at path is created first if it does
            ' not exist.
            picGraphic.BackgroundImage = Nothing

            If Not (System.IO.Directory.Exists(path)) Then
                System.IO.Directory.CreateDirectory(path)
            End If

            consultaPlanilha()


            setPontos()
            ZeraNA()
            LimpaLados()
            carregaGrafico()

            ' Disabling the timer stops further ticks. Disabling btnMontaSecao blocks a second
            ' build until btnLimpaGrid_Click re-enables it, and enabling frameVariavel lets the
            ' user start entering the variables.
            btnMontaSecao.Enabled = False
            TimerSecao.Enabled = False
            frameVariavel.Enabled = True
            lblStatus.Text = "Ok!"
            Me.Cursor = Cursors.Default

        Else
            ProgressBarSecao.Value += 10
        End If
    End Sub

    Private Sub GridPontos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridPontos.KeyDown
        ' Ctrl+V in the points grid goes through getClipboard rather than the grid's default paste
        ' handling.
        If e.KeyCode = Keys.V And e.Control = True Then
            getClipboard()
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Same shutdown as btnTerminar_Click, attached to a second button.
    ''' </summary>
    Private Sub cmdTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar.Click
        Me.Dispose()
        For Each prc As Process In Process.GetProcessesByName("EXCEL")

            If prc.MainWindowTitle.Trim = "" And excelDoFormulario.Contains(prc.Id) Then
                prc.Kill()
            End If
        Next
        Me.Close()

    End Sub
    ''' <summary>
    ''' Export is handled entirely by exportarExcel.
    ''' </summary>
    Private Sub cmdSalvarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarExcel.Click
        exportarExcel()
    End Sub


End Class
