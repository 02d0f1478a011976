' Windows form for an irregular channel section that checks the inputs for Manning flow
' calculations and builds the section from points typed or pasted into a grid. Option buttons pick
' the unknown among flow, depth, slope and Manning coefficient, and rotinaErro reads the other
' three boxes into the shared fields vazao, profundidade, declividade and coefManningCalha. It
' compares them with minpt, maxprof and maxvaz. The section is built in two steps: btnMontaSecao
' only starts TimerSecao, and the timer later runs the spreadsheet and chart routines.
' btnLimpaGrid resets the points and zeroes the limits, and both finish buttons close any Excel
' instance this form recorded.
Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the three known values and the computed one. The Manning coefficient takes the last
    ''' pair (Label10/Label6), and interface_declividade swaps it with the slope; slope uses four
    ''' decimals, so 0.00052 shows as 0.0005.
    ''' </summary>
    Private Sub interface_coef()
        Label16.Text = "Vazão (m³/s)"
        Label4.Text = Format(vazao, "F3")
        Label15.Text = "El. da Profundidade de Escoamento (m)"
        Label3.Text = Format(profundidade, "F3")
        Label14.Text = "Declividade (m/m)"
        Label2.Text = Format(declividade, "F4")
        Label10.Text = "Coeficiente de Manning - n(C)"
        Label6.Text = Format(coefManningCalha, "F3")
    End Sub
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
    ''' Shows a message and returns False at the first failing check, and returns True only when
    ''' every check passes. The fields are assigned before their range checks, so a rejected input
    ''' still leaves its values in the shared fields.
    ''' </summary>
    Public Function rotinaErro() As Boolean

        Dim b1 As Boolean

        ' The option not chosen as the unknown decides which field each of the three boxes fills,
        ' so at least one option must be set.
        b1 = (Not optVazao.Checked) And (Not optProfundidade.Checked) And (Not optDeclividade.Checked) And (Not optCManning.Checked)
        If b1 Then
            MessageBox.Show("Entrada de dados incompleta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If

        ' Or does not short-circuit, so all three boxes are compared with the empty string every
        ' time.
        b1 = txtVariavel01.Text = vbNullString Or txtVariavel02.Text = vbNullString Or txtVariavel03.Text = vbNullString
        If b1 Then
            MessageBox.Show("Entrada de dados incompleta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        ' The converted text is written back into the boxes before IsNumeric and CDbl read it, so
        ' the user sees the text that was actually checked.
        txtVariavel01.Text = Configuração_PV(txtVariavel01.Text)
        txtVariavel02.Text = Configuração_PV(txtVariavel02.Text)
        txtVariavel03.Text = Configuração_PV(txtVariavel03.Text)
        If Not IsNumeric(txtVariavel01.Text) Or Not IsNumeric(txtVariavel02.Text) Or Not IsNumeric(txtVariavel03.Text) Then
            MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        ' Flow is the unknown: box 1 is slope, box 2 is depth and box 3 is Manning n.
        If optVazao.Checked Then
            declividade = CDbl(txtVariavel01.Text)
            profundidade = CDbl(txtVariavel02.Text)
            coefManningCalha = CDbl(txtVariavel03.Text)
            ' A depth below minpt is rejected with the general message. A depth above maxprof gets
            ' its own bank-top message, so with maxprof 2.5 a depth of 3 reaches it.
            If profundidade <= 0 Or declividade <= 0 Or coefManningCalha <= 0 Or profundidade < minpt Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False

            End If
            If profundidade > maxprof Then
                MessageBox.Show("Atenção! A Profundidade de escoamento fornecida excede o topo da margem do canal. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        ElseIf optCManning.Checked Then
            vazao = CDbl(txtVariavel01.Text)
            profundidade = CDbl(txtVariavel02.Text)
            declividade = CDbl(txtVariavel03.Text)
            If vazao <= 0 Or declividade <= 0 Or profundidade <= 0 Or profundidade < minpt Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False

            End If
            ' The flow-capacity message appears even when only the depth is above maxprof.
            If vazao > maxvaz Or profundidade > maxprof Then
                MessageBox.Show("Atenção! A vazão fornecida excede a capacidade máxima de vazão do canal. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False

            End If

        ElseIf optProfundidade.Checked Then
            vazao = CDbl(txtVariavel01.Text)
            declividade = CDbl(txtVariavel02.Text)
            coefManningCalha = CDbl(txtVariavel03.Text)
            If coefManningCalha <= 0 Or declividade <= 0 Or vazao <= 0 Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            If vazao > maxvaz Then
                MessageBox.Show("Atenção! A vazão fornecida excede a capacidade máxima de vazão do canal. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False

            End If
        Else
            optDeclividade.Checked = True

            vazao = CDbl(txtVariavel01.Text)
            profundidade = CDbl(txtVariavel02.Text)
            coefManningCalha = CDbl(txtVariavel03.Text)
            If vazao <= 0 Or profundidade <= 0 Or coefManningCalha <= 0 Or profundidade < minpt Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False

            End If
            If vazao > maxvaz Or profundidade > maxprof Then
                MessageBox.Show("Atenção! A vazão fornecida excede a capacidade máxima de vazão do canal. Digite outro valor.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False

            End If
        End If

        ' With the floodplain box checked, four more boxes are required. Both floodplain
        ' coefficients must be positive, but ladoesq and ladodir only have to be numeric.
        If CheckPlanice.Checked Then
            Dim bx As Boolean
            bx = txtVariavel04.Text = vbNullString Or txtVariavel05.Text = vbNullString Or txtVariavel06.Text = vbNullString Or coefplan.Text = vbNullString
            If bx Then
                MessageBox.Show("Entrada de dados incompleta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            Else
                txtVariavel04.Text = Configuração_PV(txtVariavel04.Text)
                txtVariavel05.Text = Configuração_PV(txtVariavel05.Text)
                txtVariavel06.Text = Configuração_PV(txtVariavel06.Text)
                coefplan.Text = Configuração_PV(coefplan.Text)
                If Not IsNumeric(txtVariavel04.Text) Or Not IsNumeric(txtVariavel05.Text) Or Not IsNumeric(txtVariavel06.Text) Or Not IsNumeric(coefplan.Text) Then
                    MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
                coefManningPlanicie = CDbl(txtVariavel04.Text)
                ladoesq = CDbl(txtVariavel05.Text)
                ladodir = CDbl(txtVariavel06.Text)
                coefMaaningPlanicieE = CDbl(coefplan.Text)
                If coefManningPlanicie <= 0 Or coefMaaningPlanicieE <= 0 Then
                    MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If
            End If

        End If
        Return True
    End Function

    ''' <summary>
    ''' All four option handlers call formataDadosEntrada, so switching the unknown updates the
    ''' input area the same way.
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
    ''' Only processes whose Id is in excelDoFormulario are candidates, so Excel instances this form
    ''' did not record are left running.
    ''' </summary>
    Private Sub btnTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminar.Click
        Me.Dispose()
        ' The EXCEL process this form started is killed when its window title is empty.
        For Each objProcess As Process In Process.GetProcessesByName("EXCEL")
            If objProcess.MainWindowTitle.Trim = "" And excelDoFormulario.Contains(objProcess.Id) Then
                objProcess.Kill()
            End If
        Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moves to the second tab; btnOk is enabled only once TimerModulo fills its bar.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        TabControl.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Resets the points, the chart and the progress, and turns building back on. Because maxvaz
    ''' and maxprof go to 0, rotinaErro rejects any positive flow, and in most modes any positive
    ''' depth, until the section is built again.
    ''' </summary>
    Private Sub btnLimpaGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpaGrid.Click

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


    Private Sub btnMontaSecao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMontaSecao.Click
        ' A grid with a single row counts as empty, because that last row is taken to be the
        ' editing row rather than a point.
        If GridPontos.RowCount - 1 = 0 Then
            MessageBox.Show("Entrada de dados incompleta! Insira os pontos na tabela.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ProgressBarSecao.Maximum = 100
        ProgressBarSecao.Minimum = 0
        ProgressBarSecao.Value = 0
        ' The section is not built here; TimerSecao_Tick does the work once the bar is full.
        TimerSecao.Enabled = True
        lblStatus.Text = "Carregando Pontos ..."

    End Sub

    Private Sub TimerModulo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerModulo.Tick
        ' Adds 10 per tick, so with a Maximum of 100 the bar fills after ten ticks and btnOk
        ' becomes available.
        ProgressBarModulo.Value += 10

        If ProgressBarModulo.Value = ProgressBarModulo.Maximum Then
            TimerModulo.Enabled = False
            btnOk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The bar starts at 0 and gains 10 per tick. It shows the axes status at 80, and on the tick
    ''' that finds it at 100 (the eleventh) it builds the section once.
    ''' </summary>
    Private Sub TimerSecao_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerSecao.Tick
        Me.Cursor = Cursors.WaitCursor
        If ProgressBarSecao.Value = 80 Then
            lblStatus.Text = "Calculando Eixos ..."
        End If
        If ProgressBarSecao.Value = ProgressBarSecao.Maximum Then
            picGraphic.BackgroundImage = Nothing

            ' The folder in path is created before the spreadsheet and chart routines run.
            If System.IO.Directory.Exists(path) = False Then
                System.IO.Directory.CreateDirectory(path)
            End If
            ' The calls run in a fixed order: consultaPlanilha, setPontos, ZeraNA, LimpaLados,
            ' carregaGrafico. Only after them is the variable frame enabled and the timer stopped,
            ' so this block runs only once.
            consultaPlanilha()
            setPontos()
            ZeraNA()
            LimpaLados()
            carregaGrafico()
            btnMontaSecao.Enabled = False
            TimerSecao.Enabled = False
            frameVariavel.Enabled = True
            lblStatus.Text = "Ok!"
            Me.Cursor = Cursors.Default
            Exit Sub
        Else
            ProgressBarSecao.Value += 10
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Does the same as btnTerminar_Click, killing only recorded Excel processes whose window title
    ''' is blank.
    ''' </summary>
    Private Sub cmdTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar.Click
        Me.Dispose()
        For Each objProcess As Process In Process.GetProcessesByName("EXCEL")
            If objProcess.MainWindowTitle.Trim = "" And excelDoFormulario.Contains(objProcess.Id) Then
                objProcess.Kill()
            End If
        Next
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hands the export to exportarExcel.
    ''' </summary>
    Private Sub cmdSalvarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarExcel.Click
        exportarExcel()
    End Sub

    Private Sub GridPontos_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles GridPontos.KeyDown
        ' Ctrl+V pressed on the points grid loads the clipboard through getClipboard.
        If e.KeyCode = Keys.V And e.Control Then
            getClipboard()
        End If
    End Sub

End Class
