' Drives an irregular channel section form whose hydraulic calculations run as macros in an Excel
' workbook. Each water-level handler calls consultaPlanilha, runs macros through xl, reads the
' results from fixed cells of xlw, then saves and closes the workbook before refreshing the chart,
' the results tab and the report. The results are level, area, wetted perimeter, hydraulic depth,
' discharge, Froude number and velocity. Fields such as flag, nivelagua, maxprof, minpt and these
' results carry state from one click to the next. maxprof and minpt bound the raise and lower
' buttons, which re-enable each other.
Partial Public Class frmSecoesIrregularesCritico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unlike the level handlers below, a failed macro here is only reported; the remaining macros
    ''' and the cell reads still run.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The warning about changed input and results appears once, because clearing flag
        ' suppresses it on later clicks until flag is set True again.
        If flag = True Then
            MessageBox.Show("Entrada de dados e resultados serão modificados.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            flag = False
        End If
        ' consultaPlanilha runs before any macro or cell read, since every handler here ends by
        ' closing xlw.
        consultaPlanilha()
        Try
            xl.Run("NAcorrect")
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Try
            xl.Run("subNA")
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        Try
            xl.Run("namais")
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

        ' Results come from fixed cells: row 3 holds level (column 5), area (6), perimeter (7),
        ' hydraulic depth (11) and discharge (12); the Froude number is in row 2, column 14.
        coefManningCalha = xlw.Application.Cells(3, 9).Value
        area = xlw.Application.Cells(3, 6).Value
        perimetro = xlw.Application.Cells(3, 7).Value
        prof_hid = xlw.Application.Cells(3, 11).Value
        nivelagua = xlw.Application.Cells(3, 5).Value
        profundidade = xlw.Application.Cells(3, 5).Value
        vazao = xlw.Application.Cells(3, 12).Value
        n_froude = xlw.Application.Cells(2, 14).Value
        velocidade = xlw.Application.Cells(1, 15).Value

        ' After Close, xlw can't be read again until the next handler calls consultaPlanilha.
        xlw.Save()
        xlw.Close()

        raiohid = area / profundidade

        ' "F3" shows three decimals, so 1.23456 is displayed as 1.235.
        Label24.Text = Format(nivelagua, "F3")

        ' The chart, the results tab and the report are refreshed in that order, after every
        ' shared result field has been updated.
        carregaGrafico2()
        ResultadosTab()
        Relatório()

    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click

    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click

    End Sub

    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSecoesIrregularesTabMP.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim proc As Process
        ' Only EXCEL processes with a blank main window title whose Id is in excelDoFormulario are
        ' killed; Excel windows with a title are left running.
        For Each proc In Process.GetProcessesByName("EXCEL")

            If proc.MainWindowTitle.Trim = "" And excelDoFormulario.Contains(proc.Id) Then
                proc.Kill()
            End If

        Next
        Close()


    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub

    Private Sub txtVariavel05_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnMontaSecao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMontaSecao.Click
        ' RowCount minus one is taken as the number of entered points, so a grid with a single row
        ' counts as empty.
        If GridPontos.RowCount - 1 = 0 Then
            MessageBox.Show("Entrada de dados incompleta! Insira os pontos na tabela.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ProgressBarSecao.Maximum = 100          'define o valor maximo da barra
            ProgressBarSecao.Minimum = 0            'define o valor minimo da barra
            ProgressBarSecao.Value = 0              'barra começa do zero
            ' Enabling TimerSecao starts the progress bar on its 0 to 100 range.
            TimerSecao.Enabled = True              'ativa o timer
            lblStatus.Text = "Carregando Pontos ..."

        End If
    End Sub

    Private Sub btnLimpaGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpaGrid.Click
        GridPontos.Rows.Clear()
        picGraphic.BackgroundImage = Nothing
        picGraphic.BorderStyle = BorderStyle.FixedSingle
        ProgressBarSecao.Value = 0             'barra começa do zero
        btnMontaSecao.Enabled = True
        lblStatus.Text = "Insira os pontos na tabela ..."
        ' consultaPlanilha runs before limpaPontosPlanilha so the points are cleared in the
        ' workbook as well as in the grid.
        consultaPlanilha()
        limpaPontosPlanilha()
        ' With maxprof at 0, any positive level read by the raise handler counts as over the bank
        ' top until maxprof is set again.
        maxprof = 0
        maxvaz = 0
        profundidade = 0
        vazao = 0
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If flag = True Then
            MessageBox.Show("Entrada de dados e resultados serão modificados.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            flag = False
        End If
        consultaPlanilha()

        ' A failed macro shows its message, and the workbook is then closed without saving, so
        ' no values left over from before are read or shown.
        Try
            xl.Run("NAcorrect")
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            xlw.Close(False)
            Exit Sub
        End Try

        Try
            xl.Run("namais")
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            xlw.Close(False)
            Exit Sub
        End Try
        ' The level is read before the bound check, which decides whether the other result cells
        ' are read at all.
        nivelagua = xlw.Application.Cells(3, 5).Value

        ' Crossing maxprof disables raising, and area, perimeter and the other results keep the
        ' values from the previous click.
        If nivelagua > maxprof Then
            MessageBox.Show("Atenção! A Profundidade de escoamento fornecida excede o topo da margem do canal", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Button5.Enabled = False
            ' The shown level is pulled back 0.1 below the level read, so 3.05 read against a
            ' maxprof of 3.0 displays 2.950.
            nivelagua = nivelagua - 0.1
        Else
            area = xlw.Application.Cells(3, 6).Value
            perimetro = xlw.Application.Cells(3, 7).Value
            prof_hid = xlw.Application.Cells(3, 11).Value

            profundidade = xlw.Application.Cells(3, 5).Value
            vazao = xlw.Application.Cells(3, 12).Value
            n_froude = xlw.Application.Cells(2, 14).Value
            ' Velocity is read from row 1, column 13, and profluxo from row 1, column 5.
            velocidade = xlw.Application.Cells(1, 13).Value
            profluxo = xlw.Application.Cells(1, 5).Value
            ' Raising stays enabled only while the new level is strictly below maxprof.
            If nivelagua < maxprof Then
                Button5.Enabled = True
            End If

        End If

        ' Any level above minpt, including one pulled back after crossing maxprof, re-enables
        ' lowering.
        If nivelagua > minpt Then
            Button8.Enabled = True
        End If

        xlw.Save()
        xlw.Close()

        ' A wetted perimeter of 0 gives Infinity or NaN here, not an error, since both values are Double.
        ' Example: 2.4 / 0.8 = 3.0.
        raiohid = area / perimetro

        Label24.Text = Format(nivelagua, "F3")

        carregaGrafico2()
        ResultadosTab()
        Relatório()

    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Lowering from any level below maxprof makes raising possible again, before any macro
        ' runs.
        If nivelagua < maxprof Then
            Button5.Enabled = True
        End If

        If flag = True Then
            MessageBox.Show("Entrada de dados e resultados serão modificados.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            flag = False
        End If
        consultaPlanilha()

        Try
            xl.Run("NAcorrect")
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            xlw.Close(False)
            Exit Sub
        End Try

        Try
            ' After the level macro a failed run closes the workbook without saving, as in the
            ' raise handler.
            xl.Run("namenos1")
        Catch exc As Exception
            MessageBox.Show(exc.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            xlw.Close(False)
            Exit Sub
        End Try
        nivelagua = xlw.Application.Cells(3, 5).Value

        ' Going below minpt disables lowering, and the other result fields keep their previous
        ' values.
        If nivelagua < minpt Then
            Button8.Enabled = False
            ' The shown level is moved back up 0.1, so 0.45 read against a minpt of 0.5 displays
            ' 0.550.
            nivelagua = nivelagua + 0.1
        Else

            area = xlw.Application.Cells(3, 6).Value
            perimetro = xlw.Application.Cells(3, 7).Value
            prof_hid = xlw.Application.Cells(3, 11).Value
            profundidade = xlw.Application.Cells(3, 5).Value
            vazao = xlw.Application.Cells(3, 12).Value
            n_froude = xlw.Application.Cells(2, 14).Value
            velocidade = xlw.Application.Cells(1, 13).Value
            profluxo = xlw.Application.Cells(1, 5).Value
            If nivelagua > minpt Then
                Button8.Enabled = True
            End If
        End If

        ' The workbook is saved even when the bound was crossed and only the level was read.
        xlw.Save()
        xlw.Close()

        raiohid = area / perimetro

        Label24.Text = Format(nivelagua, "F3")

        carregaGrafico2()
        ResultadosTab()
        Relatório()


    End Sub
End Class
