Partial Public Class frmSecoesIrregularesCritico
    Inherits System.Windows.Forms.Form

    'criando objetos que serão usadas em procedimentos da classe
    ''' <summary>
    ''' Left side: runs the area macro, then the LEcorr perimeter correction, shows both side values
    ''' and refreshes the chart, report and table.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'inserção da Áreas menores no lado esquerdo ——————————————————————————————
        consultaPlanilha() 'chamando procedimento consultaPlanilha()

        'somando áreas
        Try
            ' A failing macro only shows its message. The remaining macros and the cell reads
            ' still run, so the values read back may reflect a partial update.
            xl.Run("somaumesq")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        'calculando o perímetro
        Try
            xl.Run("LEcorr") 'chamando a simulação de macro de correção de perímetro
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        '------------declarando valores de célula transferidos para objetos que serão utilizados no procedimento
        ladoesq = xlw.Application.Cells(4, 11).Value
        ' Application.Cells addresses Excel's active worksheet rather than a sheet chosen here, so
        ' the right sheet must be active when these reads run.
        ladodir = xlw.Application.Cells(5, 11).Value
        ' When optVazao is unchecked, vazao keeps whatever value it held before.
        If optVazao.Checked = True Then vazao = xlw.Application.Cells(3, 13).Value

        Label21.Text = ladoesq
        Label22.Text = ladodir

        ' All cell reads must stay above this line, because after Close the workbook can no longer
        ' be read. The chart, report and table are refreshed after closing.
        xlw.Save()
        xlw.Close()

        carregaGrafico2()
        Relatório()
        ResultadosTab()
        'Fim do cálculo do perímetro
    End Sub

    ''' <summary>
    ''' Right side: same sequence as the left button, using the somaumdir and LDcorr macros.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'inserção da Áreas menores no lado direito ——————————————————————————————
        consultaPlanilha() 'chamando procedimento consultaPlanilha()

        'somando áreas
        Try
            xl.Run("somaumdir")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        'calculando o perímetro
        Try
            xl.Run("LDcorr") 'chamando a simulação de macro de correção de perímetro
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        '-----------declarando valores de célula transferidos para objetos que serão utilizados no procedimento
        ladoesq = xlw.Application.Cells(4, 11).Value
        ladodir = xlw.Application.Cells(5, 11).Value
        If optVazao.Checked = True Then vazao = xlw.Application.Cells(3, 13).Value

        Label21.Text = ladoesq
        Label22.Text = ladodir

        xlw.Save()
        xlw.Close()

        carregaGrafico2()
        Relatório()
        ResultadosTab()
        'Fim do cálculo do perímetro
    End Sub

    ''' <summary>
    ''' Right side with subumdir in place of somaumdir. The perimeter correction is still LDcorr.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'inserção da Áreas menores no lado direito ——————————————————————————————
        consultaPlanilha() 'chamando procedimento consultaPlanilha()

        'somando áreas
        Try
            xl.Run("subumdir")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        'calculando o perímetro
        Try
            xl.Run("LDcorr") 'chamando a simulação de macro de correção de perímetro
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        '-----------declarando valores de célula transferidos para objetos que serão utilizados no procedimento
        ladoesq = xlw.Application.Cells(4, 11).Value
        ladodir = xlw.Application.Cells(5, 11).Value
        If optVazao.Checked = True Then vazao = xlw.Application.Cells(3, 13).Value

        Label21.Text = ladoesq
        Label22.Text = ladodir

        xlw.Save()
        xlw.Close()

        carregaGrafico2()
        Relatório()
        ResultadosTab()
        'Fim do cálculo do perímetro
    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    Private Sub TabPage01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage01.Click

    End Sub

    Private Sub GroupBox7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox7.Enter

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'cálculo da linha de água ------————
        If flag = True Then
            ' Shown only while flag is True. Clearing it below means the warning appears once,
            ' until flag is set again.
            MessageBox.Show("Entrada de dados e resultados serão modificados.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            flag = False
        End If
        consultaPlanilha() 'chamando procedimento consultaPlanilha()

        'calculando nova larguraw e a profundidade
        Try
            ' The macros run in this order: water level correction, then area, then perimeter.
            xl.Run("NAcorrect")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        'calculando  area 
        Try
            xl.Run("somaNA") 'chamando a simulação de macro de soma de área
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

        'calculando o perímetro
        Try
            xl.Run("NAmais") 'chamando a simulação de macro de correção de perímetro
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try


        '-------- tratando dos valores de células que serão utilizados no calculo dos resultados———————
        coefManningCalha = xlw.Application.Cells(3, 9).Value
        nivelagua = xlw.Application.Cells(3, 5).Value
        area = xlw.Application.Cells(3, 6).Value
        perimetro = xlw.Application.Cells(3, 7).Value
        prof_hid = xlw.Application.Cells(3, 11).Value
        profundidade = xlw.Application.Cells(3, 5).Value
        ' Here the flow is read from column 12 unconditionally, while the side buttons read column
        ' 13 and only with optVazao checked.
        vazao = xlw.Application.Cells(3, 12).Value
        n_froude = xlw.Application.Cells(2, 14).Value
        velocidade = xlw.Application.Cells(1, 15).Value

        xlw.Save()
        xlw.Close()
        '——————————-resultados ——————————————————-
        raiohid = area / perimetro
        ' "F3" keeps three decimals, so 1.23456 shows as 1.235.
        Label24.Text = Format(nivelagua, "F3")

        '-- gerando gráfico de distribuição de tensões -- 
        carregaGrafico2()
        '-- resultados tabela fim -- 
        ResultadosTab()
        Relatório()
    End Sub

End Class
