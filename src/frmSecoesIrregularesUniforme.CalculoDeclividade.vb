Imports Microsoft.Office.Interop
Imports System.Math
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form

    'Essa rotina tem como objetivo determinar o coeficiente de manning - n(C) calha, área, perimetro, raio hidráulico, profuncidade hidráulica, número de Froude e velocidade para 
    'uma dada seçaõ irregular utilizando o método das sub-áreas.

#Region "Calcular Declividade"
    ''' <summary>
    ''' Writes the inputs to the sheet, runs the sheet macros that solve for slope, reads the
    ''' results back, then saves and closes the workbook.
    ''' </summary>
    Sub calcularDeclividade()

        consultaPlanilha()

        'Fixando a Vazão
        xlw.Application.Cells(3, 15).Value = vazao
        ' The channel coefficient also goes into both floodplain cells, so without floodplain
        ' bands the whole section uses the channel roughness. The floodplain block below
        ' overwrites these two cells when it is enabled.
        xlw.Application.Cells(3, 5).Value = profundidade 'Fixando o nível de Água
        xlw.Application.Cells(3, 9).Value = coefManningCalha 'Fixando o coef. de Manning
        xlw.Application.Cells(3, 10).Value = coefManningCalha 'Fixando o coef. de Manning para a banda de planície
        xlw.Application.Cells(2, 10).Value = coefManningCalha 'Fixando o coef. de Manning para a banda de planície Esquerda

        ' The band widths must be written before LDpt and LEpt run, because the macros work from
        ' these cells.
        If CheckPlanice.Checked = True Then

            'Fixando o coef. de Manning
            xlw.Application.Cells(3, 10).Value = coefManningPlanicie
            'Fixando o coef. de Manning especifico das bandas de planicie esquerda
            xlw.Application.Cells(2, 10).Value = coefMaaningPlanicieE

            'Fixando a largura das bandas de planicie
            xlw.Application.Cells(45, 17).Value = ladoesq
            xlw.Application.Cells(50, 17).Value = ladodir

            'Chama a Macro
            Try : xl.Run("LDpt")
            Catch ex As Exception : MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try

            'Chama a macro que calcula as bandas de planicie para o lado esquerdo
            Try : xl.Run("LEpt")
            Catch ex As Exception : MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try

            ' The widths are read back after the macros, so the sheet's values replace the ones
            ' the user entered.
            ladoesq = xlw.Application.Cells(4, 11).Value
            ladodir = xlw.Application.Cells(5, 11).Value
            Label21.Text = ladoesq
            Label22.Text = ladodir

        End If

        'Chama a Macro para achar a Declividade
        Try : xl.Run("variaI")
        Catch ex As Exception : MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            falhaCalculo = True
            'Fecha o arquivo sem salvar
            xlw.Close(False)
            Exit Sub
        End Try


        ' These cells are only read after variaI has run, so they hold the solved state.
        declividade = xlw.Application.Cells(7, 16).Value
        area = xlw.Application.Cells(3, 6).Value
        perimetro = xlw.Application.Cells(3, 7).Value
        prof_hid = xlw.Application.Cells(3, 11).Value
        n_froude = xlw.Application.Cells(2, 14).Value
        velocidade = xlw.Application.Cells(1, 13).Value
        profluxo = xlw.Application.Cells(1, 5).Value
        ' Read back from the cell written above as the water level, so the label shows what the
        ' sheet holds after the macros.
        nivelagua = xlw.Application.Cells(3, 5).Value
        Label24.Text = Format(nivelagua, "F3")

        ' Without floodplain bands the widths were never sent to the sheet, so the entered values
        ' are shown unchanged.
        If CheckPlanice.Checked = False Then
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If

        'Salva o arquivo
        xlw.Save()

        'Fecha o arquivo
        xlw.Close()

    End Sub
#End Region

#Region "Calcular Manning"
    ''' <summary>
    ''' Same sequence as calcularDeclividade, but the slope is an input and the Naequi macro solves
    ''' for the channel coefficient.
    ''' </summary>
    Sub calcularManning()

        consultaPlanilha()

        'Fixando a Vazão
        xlw.Application.Cells(3, 15).Value = vazao
        'Fixando a declividade
        xlw.Application.Cells(3, 8).Value = declividade
        xlw.Application.Cells(3, 5).Value = profundidade 'Fixando o nível de Água

        If CheckPlanice.Checked = True Then
            'Fixando o coef. de Manning
            xlw.Application.Cells(3, 10).Value = coefManningPlanicie
            'Fixando o coef. de Manning especifico das bandas de planicie esquerda
            xlw.Application.Cells(2, 10).Value = coefMaaningPlanicieE

            'Fixando a largura das bandas de planicie
            xlw.Application.Cells(45, 17).Value = ladoesq
            xlw.Application.Cells(50, 17).Value = ladodir

            'Chama a Macro
            Try : xl.Run("LDpt")
            Catch ex As Exception : MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try

            'Chama a macro que calcula as bandas de planicie para o lado esquerdo
            Try : xl.Run("LEpt")
            Catch ex As Exception : MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try

            ladoesq = xlw.Application.Cells(4, 11).Value
            ladodir = xlw.Application.Cells(5, 11).Value
            Label21.Text = ladoesq
            Label22.Text = ladodir

        End If

        'Chama a Macro para achar a propriedade de Manning
        Try : xl.Run("Naequi")
        Catch ex As Exception : MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            falhaCalculo = True
            xlw.Close(False)
            Exit Sub
        End Try

        ' The solved channel coefficient replaces the value held in the form.
        coefManningCalha = xlw.Application.Cells(3, 9).Value
        area = xlw.Application.Cells(3, 6).Value
        perimetro = xlw.Application.Cells(3, 7).Value
        prof_hid = xlw.Application.Cells(3, 11).Value
        n_froude = xlw.Application.Cells(2, 14).Value
        velocidade = xlw.Application.Cells(1, 13).Value
        profluxo = xlw.Application.Cells(1, 5).Value
        nivelagua = xlw.Application.Cells(3, 5).Value
        Label24.Text = Format(nivelagua, "F3")

        If CheckPlanice.Checked = False Then
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If
        'Salva o arquivo
        xlw.Save()

        'Fecha o arquivo
        xlw.Close()

    End Sub
#End Region

    ''' <summary>
    ''' Hydraulic radius is wetted area over wetted perimeter. For example, 12 m² / 8 m gives 1.5 m.
    ''' </summary>
    Private Sub ResultadosTab()

        'Efetuando os Cáculos
        raiohid = area / perimetro

        If CheckPlanice.Checked = False Then
            Label13.Visible = False
            Label1.Visible = False
            Label32.Visible = False
            Label33.Visible = False
        Else
            Label13.Visible = True
            Label13.Text = "Coeficiente de Manning - n(D)"
            Label1.Visible = True
            Label1.Text = Format(coefManningPlanicie, "F3")
            Label32.Visible = True
            Label32.Text = "Coeficiente de Manning - n(E)"
            Label33.Visible = True
            Label33.Text = Format(coefMaaningPlanicieE, "F3")
        End If

        Label12.Text = "Àrea Molhada (m²)"
        Label11.Text = "Perimetro Molhado (m)"
        Label9.Text = "Raio Hidráulico (m) "
        Label18.Text = "Profundidade Hidráulica (m)"
        Label28.Text = "Número de Froude"
        Label30.Text = "Velocidade de Escoamento (m/s)"
        Label35.Text = "Profundidade de Escoamento (m)"
        Label8.Text = Format(area, "F3")
        Label7.Text = Format(perimetro, "F3")
        Label19.Text = Format(raiohid, "F3")
        Label20.Text = Format(prof_hid, "F3")
        Label27.Text = Format(n_froude, "F2")
        Label29.Text = Format(velocidade, "F3")
        Label34.Text = Format(profluxo, "F3")

        ' This must run after the shared labels above, because interface_prof replaces the text of
        ' Label35 and Label34.
        If optProfundidade.Checked = True Then
            interface_prof()
        ElseIf optVazao.Checked = True Then
            interface_vazao()
        ElseIf optCManning.Checked = True Then
            interface_coef()
        ElseIf optDeclividade.Checked = True Then
            interface_declividade()
        End If

        'Exibe o Relatório com todos os parâmetros
        Relatório()

    End Sub

#Region "Interface"
    Private Sub interface_prof()
        Label16.Text = "Vazão(m³/s)"
        Label4.Text = Format(vazao, "F3")
        Label15.Text = "Declividade (m/m)"
        Label3.Text = Format(declividade, "F4")
        Label14.Text = "Coeficiente de Manning - n(C)"
        Label2.Text = Format(coefManningCalha, "F3")
        ' In depth mode, Label34 shows the input elevation instead of the computed flow depth, and
        ' the flow depth moves to Label6.
        Label35.Text = "El. da Profundidade de Escoamento (m)"
        Label34.Text = Format(profundidade, "F3")
        Label10.Text = "Profundidade de Escoamento (m)"
        Label6.Text = Format(profluxo, "F3")
    End Sub

    Private Sub interface_vazao()
        Label16.Text = "Declividade (m/m)"
        Label4.Text = Format(declividade, "F4")
        Label15.Text = "El. da Profundidade de Escoamento (m)"
        Label3.Text = Format(profundidade, "F3")
        Label14.Text = "Coeficiente de Manning - n(C)"
        Label2.Text = Format(coefManningCalha, "F3")
        Label10.Text = "Vazão (m³/s)"
        Label6.Text = Format(vazao, "F3")
    End Sub
#End Region


    End Class
