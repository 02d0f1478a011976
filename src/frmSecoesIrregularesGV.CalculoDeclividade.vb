' Uses an Excel workbook to solve an irregular channel section. Each calculation writes the form's
' inputs (vazao, profundidade, the Manning coefficients and, for floodplains, ladoesq and ladodir)
' into fixed cells, runs named workbook macros, and reads the hydraulic results back into the
' form's shared fields. calcularDeclividade solves for declividade and calcularManning solves for
' coefManningCalha. Both start with consultaPlanilha and end by saving and closing xlw, or by
' closing it unsaved with falhaCalculo set when a macro throws. ResultadosTab then turns the
' shared fields into label text and picks a layout from the selected option button.
Imports Aspose.Cells
Imports Microsoft.Office.Interop
Imports System.Drawing.Color
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Rebar

Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves declividade, area, perimetro, prof_hid, n_froude, velocidade, profluxo and nivelagua
    ''' in the form fields for ResultadosTab. When a macro fails those fields keep their earlier
    ''' values and falhaCalculo is True. Success does not reset falhaCalculo.
    ''' </summary>
    Public Sub calcularDeclividade()
        Dim a As Exception
        Dim b As Exception
        Dim c As Exception

        consultaPlanilha()

        ' Inputs are written before any macro runs, because the macros read them from these cells.
        ' Row 3 column 9 takes the channel coefficient as an input here, while calcularManning
        ' reads that same cell back as its result.
        xlw.Application.Cells(3, 15).Value = vazao
        xlw.Application.Cells(3, 5).Value = profundidade
        xlw.Application.Cells(3, 9).Value = coefManningCalha
        xlw.Application.Cells(3, 10).Value = coefManningCalha
        xlw.Application.Cells(2, 10).Value = coefManningCalha

        ' For a floodplain the channel coefficient just written to column 10, rows 3 and 2, is
        ' overwritten with coefManningPlanicie and coefMaaningPlanicieE, so these writes must come
        ' after the ones above.
        If CheckPlanice.Checked = True Then
            xlw.Application.Cells(3, 10).Value = coefManningPlanicie
            xlw.Application.Cells(2, 10).Value = coefMaaningPlanicieE
            xlw.Application.Cells(45, 17).Value = ladoesq
            xlw.Application.Cells(50, 17).Value = ladodir

            Try
                ' A failing macro shows its message and ends the calculation without saving.
                xl.Run("LDpt")
            Catch a

                MessageBox.Show(a.Message(), "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub

            End Try

            ' LEpt runs only after LDpt succeeds, and either failure also skips variaI.
            Try
                xl.Run("LEpt")
            Catch b

                MessageBox.Show(b.Message(), "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub

            End Try

            ' The macro results in column 11, rows 4 and 5, replace ladoesq and ladodir, so the
            ' next run writes these updated values into column 17, rows 45 and 50.
            ladoesq = CDbl(xlw.Application.Cells(4, 11).Value)
            ladodir = CDbl(xlw.Application.Cells(5, 11).Value)

            Label21.Text = CStr(ladoesq)
            Label22.Text = CStr(ladodir)

        End If

        Try
            xl.Run("variaI")
        Catch c

            MessageBox.Show(c.Message(), "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            falhaCalculo = True
            xlw.Close(False)
            Exit Sub

        End Try


        ' declividade is read from row 7 column 16, not from row 3 column 8, which calcularManning
        ' uses as its slope input.
        declividade = CDbl(xlw.Application.Cells(7, 16).Value)
        area = CDbl(xlw.Application.Cells(3, 6).Value)
        perimetro = CDbl(xlw.Application.Cells(3, 7).Value)
        prof_hid = CDbl(xlw.Application.Cells(3, 11).Value)
        n_froude = CDbl(xlw.Application.Cells(2, 14).Value)
        velocidade = CDbl(xlw.Application.Cells(1, 13).Value)
        profluxo = CDbl(xlw.Application.Cells(1, 5).Value)
        ' Row 3 column 5 is the cell that received profundidade, so nivelagua equals that input
        ' unless a macro changed the cell. F3 gives three decimals, so 1.23456 shows as "1.235".
        nivelagua = CDbl(xlw.Application.Cells(3, 5).Value)
        Label24.Text = Format(nivelagua, "F3")

        ' Without a floodplain no macro updated ladoesq and ladodir, so the labels show the values
        ' held before this call.
        If CheckPlanice.Checked = False Then

            Label21.Text = CStr(ladoesq)
            Label22.Text = CStr(ladodir)

        End If

        ' The workbook is saved only on full success, while the failure paths close it with False
        ' and discard the writes.
        xlw.Save()
        xlw.Close()

    End Sub

    ''' <summary>
    ''' Follows the same flow as calcularDeclividade, but here declividade is an input and the
    ''' channel coefficient is the unknown, so row 3 column 9 is not written and is read back after
    ''' Naequi.
    ''' </summary>
    Public Sub calcularManning()
        Dim a As Exception
        Dim b As Exception
        Dim C As Exception

        consultaPlanilha()

        xlw.Application.Cells(3, 15).Value = vazao
        xlw.Application.Cells(3, 8).Value = declividade
        xlw.Application.Cells(3, 5).Value = profundidade
        '                         ATENCAO
        If CheckPlanice.Checked = True Then
            ' Unlike calcularDeclividade, this method writes no channel value to column 10, so
            ' without a floodplain those cells keep whatever the workbook already held.
            xlw.Application.Cells(3, 10).Value = coefManningPlanicie
            xlw.Application.Cells(2, 10).Value = coefMaaningPlanicieE
            xlw.Application.Cells(45, 17).Value = ladoesq
            xlw.Application.Cells(50, 17).Value = ladodir
            Try
                xl.Run("LDpt")
            Catch a

                MessageBox.Show(a.Message(), "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub

            End Try

            Try
                xl.Run("LEpt")
            Catch b

                MessageBox.Show(b.Message(), "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub

            End Try
            ladoesq = CDbl(xlw.Application.Cells(4, 11).Value)
            ladodir = CDbl(xlw.Application.Cells(5, 11).Value)
            Label21.Text = CStr(ladoesq)
            Label22.Text = CStr(ladodir)
        End If

        Try
            xl.Run("Naequi")
        Catch C

            MessageBox.Show(C.Message(), "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            falhaCalculo = True
            xlw.Close(False)
            Exit Sub

        End Try

        ' coefManningCalha is overwritten with the solved value, which then feeds the result
        ' labels and any later calculation.
        coefManningCalha = CDbl(xlw.Application.Cells(3, 9).Value)
        area = CDbl(xlw.Application.Cells(3, 6).Value)
        perimetro = CDbl(xlw.Application.Cells(3, 7).Value)
        prof_hid = CDbl(xlw.Application.Cells(3, 11).Value)
        n_froude = CDbl(xlw.Application.Cells(2, 14).Value)
        velocidade = CDbl(xlw.Application.Cells(1, 13).Value)
        profluxo = CDbl(xlw.Application.Cells(1, 5).Value)
        nivelagua = CDbl(xlw.Application.Cells(3, 5).Value)
        Label24.Text = Format(nivelagua, "F3")

        If CheckPlanice.Checked = False Then

            Label21.Text = CStr(ladoesq)
            Label22.Text = CStr(ladodir)

        End If

        xlw.Save()
        xlw.Close()

    End Sub

    ''' <summary>
    ''' Needs the fields filled by a successful calculation. For example, area 2.0 and perimetro 4.0
    ''' give raiohid 0.5, shown as "0.500". Each call rewrites every label it sets, so repeated
    ''' calls give the same text.
    ''' </summary>
    Private Sub ResultadosTab()

        'Calculo do raio hidráulico
        raiohid = area / perimetro

        'renomeando as variaveis na aba resultados
        If CheckPlanice.Checked() = False Then
            ' The floodplain coefficient rows are hidden for a plain channel so that text from an
            ' earlier floodplain run does not stay visible.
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

        'colocando os valores referentes

        Label8.Text = Format(area, "F3")
        Label7.Text = Format(perimetro, "F3")
        Label19.Text = Format(raiohid, "F3")
        Label20.Text = Format(prof_hid, "F3")
        ' The Froude number is the only value shown with two decimals.
        Label27.Text = Format(n_froude, "F2")
        Label29.Text = Format(velocidade, "F3")
        Label34.Text = Format(profluxo, "F3")

        'confirmando qual grandeza calculada será exibida na interface de resultados
        If optProfundidade.Checked = True Then

            ' The option buttons are tested in order and only the first checked one picks a
            ' layout. With none checked, the rows these routines set keep their earlier text.
            interface_prof()

        ElseIf optVazao.Checked = True Then

            interface_vazao()

        ElseIf optCManning.Checked = True Then

            interface_coef()

        ElseIf optDeclividade.Checked = True Then

            interface_declividade()

        End If

        ' Relatório runs after every label has been set, whichever layout was chosen.
        Relatório()

    End Sub

    ''' <summary>
    ''' For a depth result the entered profundidade goes to Label34 as the flow-depth elevation,
    ''' replacing the profluxo value ResultadosTab put there, and profluxo moves to the result row
    ''' Label6.
    ''' </summary>
    Private Sub interface_prof()
        Label16.Text = "Vazão(m³/s)"
        Label4.Text = Format(vazao, "F3")
        Label15.Text = "Declividade (m/m)"
        Label3.Text = Format(declividade, "F4")
        Label14.Text = "Coeficiente de Manning - n(C)"
        Label2.Text = Format(coefManningCalha, "F3")
        Label35.Text = "El. da Profundidade de Escoamento (m)"
        Label34.Text = Format(profundidade, "F3")
        Label10.Text = "Profundidade de Escoamento (m)"
        Label6.Text = Format(profluxo, "F3")
    End Sub

    ''' <summary>
    ''' Moves declividade and profundidade to the input rows and puts vazao in the result row
    ''' Label6. Label34 and Label35 keep the text ResultadosTab gave them.
    ''' </summary>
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

End Class
