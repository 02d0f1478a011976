' Computes either the critical flow depth or the discharge for an irregular channel cross-section
' by driving an Excel workbook, then shows the results and a chart on the form. The section is
' built first: btnMontaSecao_Click starts TimerSecao, whose last tick loads the points and enables
' frameVariavel. btnCalcular_Click then validates the input with rotinaErro, calls
' calcularProfundidade or calcularVazao, which write one cell, read results back into shared form
' fields, and save and close xlw, and finally fills the labels and loads the chart. Form-level
' fields such as vazao, profundidade, area and perimetro carry values between these steps.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports System.Math
Imports System.IO
Imports Aspose.Cells

Partial Public Class frmSecoesIrregularesCritico
    Inherits System.Windows.Forms.Form

    'Carrega variaveis do excel

    'Declara'E7'E3o Variaveis 


    Private Sub carregaGrafico2()
        'esta sub disponibiliza o grafico gerado no excel pelo aspose para a tela
        Dim wbAS As New Aspose.Cells.Workbook(caminhoExcel)
        Dim grafAS As Aspose.Cells.Charts.Chart
        ' Worksheets(0) is the first sheet and Charts(1) is its second chart, since Aspose
        ' collections are zero-based.
        grafAS = wbAS.Worksheets(0).Charts(1)

        ' The PNG is only a temporary file under path; it is deleted once the image has been
        ' copied into the PictureBox.
        caminhoGrafico = path & "\Chart.png"
        grafAS.ToImage(caminhoGrafico, System.Drawing.Imaging.ImageFormat.Png)


        ' Image.FromStream needs its stream to stay open for the image's lifetime, so a separate
        ' Bitmap copy is assigned; that lets fs be closed and the file deleted in the Finally
        ' block.
        fs = New FileStream(caminhoGrafico, FileMode.Open, FileAccess.Read)
        Try
            Using img As Image = Image.FromStream(fs)
                PictureBox1.BackgroundImage = New System.Drawing.Bitmap(img)
            End Using
            PictureBox1.BorderStyle = BorderStyle.None
        Finally
            fs.Close()
            File.Delete(caminhoGrafico)
        End Try
    End Sub
    ''' <summary>
    ''' Set by calcularProfundidade when either macro throws; btnCalcular_Click checks it to stop
    ''' before reading results from a workbook that has already been closed.
    ''' </summary>
    Private macroFalhou As Boolean

    Private Sub formataDadosEntrada()
        'This function enables frameDados

        frameDados.Enabled = True

        ' The chosen option decides which value the user types: the discharge when the depth is to
        ' be found, and the critical depth elevation when the discharge is to be found.
        If optProfundidade.Checked Then
            lblVariavel01.Text = "Vazão - (m³/s)"
            lblVariavel01.BorderStyle = BorderStyle.None
            lblVariavel01.BackColor = Color.WhiteSmoke
            ' The text box is cleared on every option change, so a value typed for one mode is
            ' never parsed as the other quantity.
            txtVariavel01.Text = Nothing

        ElseIf optVazao.Checked Then
            lblVariavel01.Text = "El. da Prof. Crítica - (m)"
            lblVariavel01.BorderStyle = BorderStyle.None
            lblVariavel01.BackColor = Color.WhiteSmoke
            txtVariavel01.Text = Nothing

        End If

    End Sub


    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click

        ' frameDados is enabled by formataDadosEntrada once an option is chosen; before that, the
        ' click is refused.
        If frameDados.Enabled = False Then
            MessageBox.Show("Entrada de dados incompleta!", _
                            "Aviso", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If rotinaErro() = False Then
            Exit Sub
        End If

        ' TimerModulo adds 10 per tick, so the bar reaches its maximum of 100 after ten ticks and
        ' then enables btnOk; it does not track the calculation itself.
        TimerModulo.Enabled = True
        ProgressBarModulo.Value = 0
        ProgressBarModulo.Maximum = 100

        consultaPlanilha()

        CorrectLados()
        'Calcula 
        If optProfundidade.Checked Then
            calcularProfundidade()
            If macroFalhou Then Exit Sub

        ElseIf optVazao.Checked Then
            calcularVazao()

        End If
        ' consultaPlanilha is called again because both calcular routines end by closing xlw.
        consultaPlanilha()
        ResultadosTab()
        'Botões

        Relatório()

        carregaGrafico2()

        flag = True

        ' The two buttons become available only after a full calculation and chart load have run.
        Button5.Enabled = True
        Button8.Enabled = True
        flag = True

    End Sub

    Public Sub calcularProfundidade()

        consultaPlanilha()

        ' Cells(row, column): the discharge goes into O3 before the macros run.
        xlw.Application.Cells(3, 15).Value = vazao
        macroFalhou = False
        Try

            ' "inicio" must succeed before "ycritico" is run; if either one throws, the workbook
            ' is closed without saving and macroFalhou is set.
            xl.Run("inicio")
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                            "Aviso", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            macroFalhou = True
            xlw.Close(False)
            Exit Sub
        End Try

        Try
            xl.Run("ycritico")
        Catch ey As Exception
            MessageBox.Show(ey.Message, _
                            "Aviso", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            macroFalhou = True
            xlw.Close(False)
            Exit Sub
        End Try

        ' The results are read from fixed cells: depth P3, area F3, perimeter G3, hydraulic depth
        ' K3, Froude number N2, velocity M4, E1 into profluxo and E3 into nivelagua.
        profundidade = xlw.Application.Cells(3, 16).Value
        area = xlw.Application.Cells(3, 6).Value
        perimetro = xlw.Application.Cells(3, 7).Value
        prof_hid = xlw.Application.Cells(3, 11).Value
        n_froude = xlw.Application.Cells(2, 14).Value
        velocidade = xlw.Application.Cells(4, 13).Value

        profluxo = xlw.Application.Cells(1, 5).Value
        nivelagua = xlw.Application.Cells(3, 5).Value
        Label24.Text = Format(nivelagua, "F3")
        Label21.Text = ladoesq
        Label22.Text = ladodir

        xlw.Save()
        xlw.Close()
    End Sub

    Public Sub calcularVazao()

        consultaPlanilha()

        ' No macro is run in this mode; the depth is written to E3 and the discharge and the other
        ' results are read straight back, so nivelagua ends up equal to the value just written.
        xlw.Application.Cells(3, 5).Value = profundidade
        vazao = xlw.Application.Cells(3, 12).Value
        area = xlw.Application.Cells(3, 6).Value
        perimetro = xlw.Application.Cells(3, 7).Value
        prof_hid = xlw.Application.Cells(3, 11).Value
        n_froude = xlw.Application.Cells(2, 14).Value
        velocidade = xlw.Application.Cells(4, 13).Value
        profluxo = xlw.Application.Cells(1, 5).Value
        ' Unlike calcularProfundidade, this routine reads the side values from K4 and K5 before
        ' showing them.
        ladoesq = xlw.Application.Cells(4, 11).Value
        ladodir = xlw.Application.Cells(5, 11).Value

        nivelagua = xlw.Application.Cells(3, 5).Value
        Label24.Text = Format(nivelagua, "F3")
        Label21.Text = ladoesq
        Label22.Text = ladodir
        xlw.Save()
        xlw.Close()

    End Sub

    Private Sub ResultadosTab()

        ' Example: area 2.5 and perimetro 5.0 give raiohid 0.5, shown with "F3" as 0.500.
        raiohid = area / perimetro

        Label12.Text = "Àrea Molhada (m²)"
        Label11.Text = "Perimetro Molhado (m)"
        Label9.Text = "Raio Hidráulico (m) "
        Label18.Text = "Profundidade Hidráulica (m)"

        Label28.Text = "Número de Froude"
        Label30.Text = "Velocidade de Escoamento (m/s)"
        Label13.Text = "Profundidade de Escoamento (m)"

        Label8.Text = Format(area, "F3")
        Label7.Text = Format(perimetro, "F3")
        Label19.Text = Format(raiohid, "F3")
        Label20.Text = Format(prof_hid, "F3")
        Label27.Text = Format(n_froude, "F2")
        Label29.Text = Format(velocidade, "F3")
        Label3.Text = Format(profluxo, "F3")

        ' The generic labels are set first; interface_prof then overwrites Label13 and Label3, so
        ' this call must stay after the block above.
        If optProfundidade.Checked = True Then
            interface_prof()

        ElseIf optVazao.Checked Then
            interface_vazao()

        End If

        Relatório()
    End Sub

    Private Sub interface_prof()

        Label16.Text = "Vazão(m³/s)"
        Label4.Text = Format(vazao, "F3")

        Label13.Text = "El. da Prof. de Escoamento (m)"
        Label3.Text = Format(profundidade, "F3")

        Label10.Text = "Profundidade de Escoamento Crítica(m)"
        Label6.Text = Format(profluxo, "F3")

    End Sub

    Private Sub interface_vazao()

        Label16.Text = "El. da Prof. de Escoamento Crítica (m)"
        Label4.Text = Format(profundidade, "F3")

        Label10.Text = "Vazão(m³/s)"
        Label6.Text = Format(vazao, "F3")
    End Sub

    Public Function rotinaErro() As Boolean

        'Fun'E7'E3o que verifica se a entrada de dados das vari'E1veis da equa'E7'E3o est'E1 correta

        If optVazao.Checked = False And optProfundidade.Checked = False Then
            MessageBox.Show("Entrada de dados incompleta.", _
                            "Aviso", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        If txtVariavel01.Text = Nothing Then
            MessageBox.Show("Entrada de dados incompleta.", _
                            "Aviso", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False

        End If

        ' The text is replaced by the result of Esc_Livres.Configuração_PV before parsing, so
        ' TryParse sees that returned text.
        txtVariavel01.Text = Esc_Livres.Configuração_PV(txtVariavel01.Text)
        If optVazao.Checked = True Then

            ' The text is parsed as Double. Non-numeric text returns False.
            If Not Double.TryParse(txtVariavel01.Text, profundidade) Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            ' The depth must be positive and at least minpt; for example, with minpt 100.2 an
            ' entry of 99.5 is rejected.
            If profundidade <= 0 Or profundidade < minpt Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            ' A depth equal to maxprof is accepted; only a greater one is refused.
            If profundidade > maxprof Then
                MessageBox.Show("Atenção! A Profundidade de escoamento fornecida excede o topo da margem do canal. Digite outro valor.", _
                                "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

        ElseIf optProfundidade.Checked = True Then
            ' In this mode the typed text is the discharge and is parsed into the field vazao.
            If Not Double.TryParse(txtVariavel01.Text, vazao) Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
            If vazao <= 0 Then
                MessageBox.Show("Entrada de dados incorreta.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ' A discharge equal to maxvaz is accepted; only a greater one is refused.
            If vazao > maxvaz Then
                MessageBox.Show("Atenção! A vazão fornecida excede a capacidade máxima de vazão do canal. Digite outro valor.", _
                                "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        End If

        Return True

    End Function


    Private Sub optProfundidade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optProfundidade.CheckedChanged
        formataDadosEntrada()
    End Sub

    Private Sub optVazao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optVazao.CheckedChanged
        formataDadosEntrada()
    End Sub

    Private Sub optCManning_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        formataDadosEntrada()
    End Sub

    Private Sub optDeclividade_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        formataDadosEntrada()
    End Sub

    Private Sub btnTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminar.Click
        Dispose()
        ' The EXCEL process this form opened is killed when its window title is empty.
        Dim TaskList As Process() = Process.GetProcessesByName("EXCEL")
        Dim aProcess As Process
        For Each aProcess In TaskList
            If aProcess.MainWindowTitle.Trim() = "" And excelDoFormulario.Contains(aProcess.Id) Then aProcess.Kill()
        Next
        Close()

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        TabControl.SelectedIndex = 1
    End Sub

    Private Sub btnLimpaGrid_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GridPontos.Rows.Clear()
        picGraphic.BackgroundImage = Nothing
        picGraphic.BorderStyle = BorderStyle.FixedSingle
        ProgressBarSecao.Value = 0
        btnMontaSecao.Enabled = True
        lblStatus.Text = "Insira os pontos na tabela ..."

        consultaPlanilha()
        limpaPontosPlanilha()
    End Sub

    Private Sub btnMontaSecao_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' A RowCount of 1 is taken to mean that no points have been entered.
        If GridPontos.RowCount - 1 = 0 Then
            MessageBox.Show("Entrada de dados incompleta! Insira os pontos na tabela.", _
                            "Aviso", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ProgressBarSecao.Maximum = 100
        ProgressBarSecao.Minimum = 0
        ProgressBarSecao.Value = 0
        ' The real work is done by TimerSecao_Tick once the bar is full; this handler only resets
        ' the bar and starts the timer.
        TimerSecao.Enabled = True
        lblStatus.Text = "Carregando Pontos ..."

    End Sub


    Private Sub TimerModulo_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerModulo.Tick
        ProgressBarModulo.Value += 10
        If ProgressBarModulo.Value = ProgressBarModulo.Maximum Then
            TimerModulo.Enabled = False
            btnOk.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The check runs before the increment: ticks 1 to 10 raise the value from 0 to 100, the tick
    ''' that finds 80 changes the status text, and the section is built on tick 11.
    ''' </summary>
    Private Sub TimerSecao_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerSecao.Tick
        Cursor = Cursors.WaitCursor
        If ProgressBarSecao.Value = 80 Then
            lblStatus.Text = "Calculando Eixos ..."
        End If

        If ProgressBarSecao.Value = ProgressBarSecao.Maximum Then
            picGraphic.BackgroundImage = Nothing

            ' carregaGrafico2 later writes Chart.png under path, so the folder is created here if
            ' it is missing.
            If Not System.IO.Directory.Exists(path) Then
                System.IO.Directory.CreateDirectory(path)

            End If

            ' consultaPlanilha comes first, then setPontos, ZeraNA and LimpaLados, and
            ' carregaGrafico runs last; frameVariavel is enabled only after all of them finish.
            consultaPlanilha()
            setPontos()
            ZeraNA()
            LimpaLados()
            carregaGrafico()

            btnMontaSecao.Enabled = False
            TimerSecao.Enabled = False
            frameVariavel.Enabled = True
            lblStatus.Text = "Ok!"
            Cursor = Cursors.Default

            ' Exit Sub leaves the value at the maximum, so the increment below never pushes it
            ' past 100.
            Exit Sub
        End If
        ProgressBarSecao.Value += 10
    End Sub

    'Carrega Pontos do Clipboard
    Private Sub GridPontos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridPontos.KeyDown
        If e.KeyCode = Keys.V And e.Control Then
            getClipboard()
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' The cleanup matches btnTerminar_Click: an EXCEL process is killed only if its window title
    ''' is blank and its Id is in excelDoFormulario.
    ''' </summary>
    Private Sub cmdTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar.Click
        Dispose()
        Dim TaskList As Process() = Process.GetProcessesByName("EXCEL")
        Dim aProcess As Process
        For Each aProcess In TaskList
            If aProcess.MainWindowTitle.Trim() = "" And excelDoFormulario.Contains(aProcess.Id) Then aProcess.Kill()
        Next
        Close()
    End Sub

    Private Sub cmdSalvarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarExcel.Click
        exportarExcel()
    End Sub
End Class
