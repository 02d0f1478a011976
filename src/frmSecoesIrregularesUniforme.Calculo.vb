' Runs an open-channel flow calculation for an irregular cross-section by driving an Excel
' workbook through interop. The click handler checks the input, shows or hides the floodplain
' controls, and then calls the calculation routine for the selected option. Each routine shown
' writes its inputs into fixed cells, may run workbook macros, reads the results back into form
' fields, and then saves and closes the workbook. The shared falhaCalculo flag tells the handler
' that a routine stopped early, and in that case no results, report or chart are produced.
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.Office.Interop
Imports Microsoft.Office

Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reset before each dispatch. The routines here set it True when a workbook macro throws,
    ''' after closing the workbook without saving.
    ''' </summary>
    Private falhaCalculo As Boolean = False

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click

        ' A disabled frameDados is treated as incomplete data entry.
        If frameDados.Enabled = False Then
            MessageBox.Show("Entrada de dados incompleta!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else

            ' The floodplain checkbox decides which side-limit controls are visible and, further
            ' down, whether CorrectLados runs or the side macros do.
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

            ' The calculation goes ahead only when rotinaErro returns True.
            If rotinaErro() = False Then
            Else

                TimerModulo.Enabled = True
                ProgressBarModulo.Value = 0
                ProgressBarModulo.Maximum = 100

                consultaPlanilha()

                ' CorrectLados runs only without floodplain; with floodplain, the side values come
                ' from the LDpt and LEpt macros instead.
                If CheckPlanice.Checked = False Then
                    CorrectLados()
                End If

                falhaCalculo = False
                If optProfundidade.Checked = True Then
                    calcularProfundidade()
                ElseIf optVazao.Checked = True Then
                    calcularVazao()
                ElseIf optCManning.Checked = True Then
                    calcularManning()
                ElseIf optDeclividade.Checked = True Then
                    calcularDeclividade()
                End If

                ' Leaving here keeps flag, Button5 and Button8 as they were.
                If falhaCalculo = True Then
                    Exit Sub
                End If

                ' Called again because the calculation routine has already saved and closed the
                ' workbook.
                consultaPlanilha()
                ResultadosTab()
                Relatório()
                carregaGrafico2()

                flag = True
                Button5.Enabled = True
                Button8.Enabled = True
            End If

        End If

    End Sub

    Sub calcularProfundidade()

        consultaPlanilha()

        ' Flow goes to O3, slope to H3, and the channel coefficient to I3, J3 and J2, so without
        ' floodplain all three roughness cells hold the same value.
        xl.Cells(3, 15).Value = vazao
        xl.Cells(3, 8).Value = declividade
        xl.Cells(3, 9).Value = coefManningCalha
        xl.Cells(3, 10).Value = coefManningCalha
        xl.Cells(2, 10).Value = coefManningCalha

        If CheckPlanice.Checked = True Then
            ' With floodplain, J3 and J2 are overwritten with the two floodplain coefficients, and
            ' the current side limits go to Q45 and Q50 as macro input.
            xl.Cells(3, 10).Value = coefManningPlanicie
            xl.Cells(2, 10).Value = coefMaaningPlanicieE
            xl.Cells(45, 17).Value = ladoesq
            xl.Cells(50, 17).Value = ladodir
            ' A failing macro shows its message and ends the calculation without saving.
            Try
                xl.Run("LDpt")
            Catch Ex As Exception
                MessageBox.Show(Ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try
            Try
                xl.Run("LEpt")
            Catch Ex As Exception
                MessageBox.Show(Ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try
            ' After the macros run, the updated side limits are read from K4 and K5.
            ladoesq = xl.Cells(4, 11).Value
            ladodir = xl.Cells(5, 11).Value
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If

        Try
            ' The results below are read only after this macro has completed.
            xl.Run("ynormal")
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            falhaCalculo = True
            xlw.Close(False)
            Exit Sub
        End Try

        ' Depth is read from Q3, area from F3, perimeter from G3, hydraulic depth from K3, the
        ' Froude number from N2 and velocity from M1.
        profundidade = xl.Cells(3, 17).Value
        area = xl.Cells(3, 6).Value
        perimetro = xl.Cells(3, 7).Value
        prof_hid = xl.Cells(3, 11).Value
        n_froude = xl.Cells(2, 14).Value
        velocidade = xl.Cells(1, 13).Value
        profluxo = xl.Cells(1, 5).Value
        nivelagua = xl.Cells(3, 5).Value
        Label24.Text = (Format(nivelagua, "F3"))

        ' Without floodplain, the labels show ladoesq and ladodir as they stood before this
        ' routine.
        If CheckPlanice.Checked = False Then
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If

        xlw.Save()
        xlw.Close()

    End Sub

    Sub calcularVazao()

        consultaPlanilha()

        ' The depth input goes to E3, the same cell that nivelagua is read from in
        ' calcularProfundidade.
        xl.Cells(3, 5).Value = profundidade
        xl.Cells(3, 8).Value = declividade
        xl.Cells(3, 9).Value = coefManningCalha
        xl.Cells(3, 10).Value = coefManningCalha
        xl.Cells(2, 10).Value = coefManningCalha

        If CheckPlanice.Checked = True Then

            xl.Cells(3, 10).Value = coefManningPlanicie
            xl.Cells(2, 10).Value = coefMaaningPlanicieE
            ' The left limit is lowered slightly before it is written; for example, 12.5 is sent
            ' as 12.49999.
            ladoesq = ladoesq - 0.00001
            xl.Cells(45, 17).Value = ladoesq
            xl.Cells(50, 17).Value = ladodir
            Try
                xl.Run("LDpt")
            Catch Ex As Exception
                MessageBox.Show(Ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try
            Try
                xl.Run("LEpt")
            Catch Ex As Exception
                MessageBox.Show(Ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
                falhaCalculo = True
                xlw.Close(False)
                Exit Sub
            End Try
            ladoesq = xl.Cells(4, 11).Value
            ladodir = xl.Cells(5, 11).Value
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If


        ' With floodplain off, no macro runs on this path. Flow is read from M3, and the other
        ' results come from the same cells the depth routine uses.
        vazao = xl.Cells(3, 13).Value
        area = xl.Cells(3, 6).Value
        perimetro = xl.Cells(3, 7).Value
        prof_hid = xl.Cells(3, 11).Value
        n_froude = xl.Cells(2, 14).Value
        velocidade = xl.Cells(1, 13).Value
        profluxo = xl.Cells(1, 5).Value
        ' The side limits are read again from K4 and K5, replacing whatever values they held
        ' before.
        ladoesq = xl.Cells(4, 11).Value
        ladodir = xl.Cells(5, 11).Value
        ' E3 holds the depth written above, so the level shown matches that input unless a macro
        ' changed the cell.
        nivelagua = xl.Cells(3, 5).Value
        Label24.Text = (Format(nivelagua, "F3"))


        If CheckPlanice.Checked = False Then
            Label21.Text = ladoesq
            Label22.Text = ladodir
        End If

        xlw.Save()
        xlw.Close()

    End Sub

End Class
