' Runs the hydraulic calculation for an irregular section by writing known inputs into fixed cells
' of an Excel workbook, running its macros, and reading the computed results back. The click
' handler validates input, sets the floodplain controls, then calls one solver according to the
' selected option. Each solver writes its inputs and, when floodplain is checked, runs LDpt then
' LEpt. It then reads the results, saves and closes the workbook. The shared flag falhaCalculo
' tells the handler whether a solver failed, and it then skips results, report and chart.
Imports System.Drawing.Printing
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset to False before each dispatch; set to True only when a workbook macro throws.
    ''' </summary>
    Private falhaCalculo As Boolean


    Private Sub btnCalcular_Click(sender As System.Object, e As System.EventArgs) Handles btnCalcular.Click

        ' A disabled data frame marks incomplete input, so nothing in the workbook is touched.
        If frameDados.Enabled = False Then
            MessageBox.Show("Entrada de dados incompleta!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If CheckPlanice.Checked = True Then
            Button6.Visible = True
            Button7.Visible = True
            Button1.Visible = True
            Button2.Visible = True
            Label22.Enabled = True
            Label21.Enabled = True
        Else
            Button6.Visible = False
            Button7.Visible = False
            Button1.Visible = False
            Button2.Visible = False
            Label21.Enabled = False
            Label22.Enabled = False
        End If

        ' A False result stops here, before the progress timer starts or the workbook is
        ' consulted.
        If Not rotinaErro() Then Exit Sub

        TimerModulo.Enabled = True
        ProgressBarModulo.Value = 0
        ProgressBarModulo.Maximum = 100

        consultaPlanilha()

        If CheckPlanice.Checked = False Then
            CorrectLados()

        End If

        ' If no option is checked, no solver runs, the flag stays False and the result steps still
        ' run.
        falhaCalculo = False
        If optProfundidade.Checked Then
            Call calcularProfundidade()
        ElseIf optVazao.Checked Then
            Call calcularVazao()
        ElseIf optCManning.Checked Then
            Call calcularManning()
        ElseIf optDeclividade.Checked Then
            Call calcularDeclividade()
        End If
        ' A failed solver has already closed the workbook without saving, so results are not
        ' refreshed.
        If falhaCalculo Then Exit Sub

        ' Consulted again because the solver closed the workbook before returning.
        consultaPlanilha()
        ResultadosTab()
        Relatório()
        carregaGrafico2()

        ' These are set only after a run where no solver failed.
        flag = True
        Button5.Enabled = True
        Button8.Enabled = True

    End Sub
    ''' <summary>
    ''' Writes discharge, slope and Manning coefficients, then runs ynormal to solve for depth.
    ''' </summary>
    Public Sub calcularProfundidade()

        Call consultaPlanilha()

        '-----gravar incognitas na planilha--------

        xlw.Application.Cells(3, 15).Value = vazao

        xlw.Application.Cells(3, 8).Value = declividade

        '----------manning------
        xlw.Application.Cells(3, 9).Value = coefManningCalha
        ' The channel coefficient fills all three Manning cells first; with floodplain checked,
        ' cells (3,10) and (2,10) are overwritten by the floodplain values below.
        xlw.Application.Cells(3, 10).Value = coefManningCalha
        xlw.Application.Cells(2, 10).Value = coefManningCalha
        If CheckPlanice.Checked = True Then
            xlw.Application.Cells(3, 10).Value = coefManningPlanicie
            xlw.Application.Cells(2, 10).Value = coefMaaningPlanicieE
            ' Current side limits go to (45,17) and (50,17) as macro input.
            xlw.Application.Cells(45, 17).Value = ladoesq
            xlw.Application.Cells(50, 17).Value = ladodir
            Try

                ' LDpt must run before LEpt; a failure in either skips ynormal.
                xl.Run("LDpt")
            Catch ex As Exception

                MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try
            ' A macro failure shows its message and ends the calculation without saving.
            Try
                xl.Run("LEpt")
            Catch ex As Exception

                MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try

            ' The limits are replaced by what the macros left in (4,11) and (5,11).
            ladoesq = CType(xlw.Application.Cells(4, 11), Excel.Range).Value
            ladodir = CType(xlw.Application.Cells(5, 11), Excel.Range).Value
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If


        Try
            ' Runs whether or not floodplain is checked.
            xl.Run("ynormal")
        Catch ex As Exception

            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            falhaCalculo = True
            xlw.Close(False)
            Exit Sub
        End Try

        ' These reads run only when ynormal succeeded.
        profundidade = CType(xlw.Application.Cells(3, 17), Excel.Range).Value
        area = CType(xlw.Application.Cells(3, 6), Excel.Range).Value
        perimetro = CType(xlw.Application.Cells(3, 7), Excel.Range).Value
        prof_hid = CType(xlw.Application.Cells(3, 11), Excel.Range).Value
        n_froude = CType(xlw.Application.Cells(2, 14), Excel.Range).Value
        velocidade = CType(xlw.Application.Cells(1, 13), Excel.Range).Value
        profluxo = CType(xlw.Application.Cells(1, 5), Excel.Range).Value
        ' Label24 shows three decimals, so a level of 1.23456 reads "1.235".
        nivelagua = CType(xlw.Application.Cells(3, 5), Excel.Range).Value
        Label24.Text = Format(nivelagua, "F3")
        ' Without floodplain, the labels show the limits as they stood before this solver, since
        ' no macro changed them.
        If CheckPlanice.Checked = False Then
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If

        ' Saving happens only on the path where every macro succeeded.
        xlw.Save()
        xlw.Close()

    End Sub
    ''' <summary>
    ''' Takes depth as input and reads discharge from (3,13); it runs no ynormal macro.
    ''' </summary>
    Public Sub calcularVazao()

        Call consultaPlanilha()

        '-----gravar incognitas na planilha--------
        xlw.Application.Cells(3, 5).Value = profundidade
        xlw.Application.Cells(3, 8).Value = declividade
        xlw.Application.Cells(3, 9).Value = coefManningCalha
        xlw.Application.Cells(3, 10).Value = coefManningCalha
        xlw.Application.Cells(2, 10).Value = coefManningCalha
        If CheckPlanice.Checked = True Then
            xlw.Application.Cells(3, 10).Value = coefManningPlanicie
            xlw.Application.Cells(2, 10).Value = coefMaaningPlanicieE
            ' The left limit is lowered by 0.00001 before being written, so 12.5 becomes 12.49999.
            ladoesq = ladoesq - 0.00001
            xlw.Application.Cells(45, 17).Value = ladoesq
            xlw.Application.Cells(50, 17).Value = ladodir
            Try
                xl.Run("LDpt")
            Catch ex As Exception

                MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try
            Try
                xl.Run("LEpt")
            Catch ex As Exception

                MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try
            ladoesq = CType(xlw.Application.Cells(4, 11), Excel.Range).Value
            ladodir = CType(xlw.Application.Cells(5, 11), Excel.Range).Value
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If

        ' Without floodplain, no macro runs in this method, so these values are read straight
        ' after the input writes.
        vazao = CType(xlw.Application.Cells(3, 13), Excel.Range).Value
        area = CType(xlw.Application.Cells(3, 6), Excel.Range).Value
        perimetro = CType(xlw.Application.Cells(3, 7), Excel.Range).Value
        prof_hid = CType(xlw.Application.Cells(3, 11), Excel.Range).Value
        n_froude = CType(xlw.Application.Cells(2, 14), Excel.Range).Value
        velocidade = CType(xlw.Application.Cells(1, 13), Excel.Range).Value
        profluxo = CType(xlw.Application.Cells(1, 5), Excel.Range).Value
        ' Read again here in both cases, so the labels below show the workbook's limits even
        ' without floodplain.
        ladoesq = CType(xlw.Application.Cells(4, 11), Excel.Range).Value
        ladodir = CType(xlw.Application.Cells(5, 11), Excel.Range).Value
        nivelagua = CType(xlw.Application.Cells(3, 5), Excel.Range).Value
        Label24.Text = Format(nivelagua, "F3")
        If CheckPlanice.Checked = False Then
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If

        ' Reached only when both floodplain macros succeeded or were not needed.
        xlw.Save()
        xlw.Close()


    End Sub


End Class
