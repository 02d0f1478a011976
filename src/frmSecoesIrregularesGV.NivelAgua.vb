' Steps the water level of an irregular section up or down by running spreadsheet macros and
' reading the recomputed hydraulic values into fields the form shares. Button5 raises the level
' and Button8 lowers it: each first gets the workbook ready, runs NAcorrect and then a direction
' macro, and copies results from fixed cells. It then saves and closes the workbook, derives the
' hydraulic radius, and redraws the chart, the results table and the report. Each button enables
' or disables the other at the top and bottom limits. The remaining handlers open other forms, end
' the form's spreadsheet processes, or are empty.
Imports System.Drawing.Printing
Imports Aspose.Cells

Partial Public Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' flag makes the warning about changing inputs and results appear only once.
        If flag = True Then
            MessageBox.Show("Entrada de dados e resultados serão modificados.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            flag = False
        End If

        ' The macros and cell reads below go through xl and xlw, so this call has to come first.
        consultaPlanilha()

        ' A failing macro shows its message, and the workbook is then closed without saving, so
        ' no values left over from before are read or shown.
        Try
            xl.Run("NAcorrect")
        Catch exception As Exception
            MessageBox.Show(exception.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            xlw.Close(False)
            Exit Sub
        End Try

        Try
            xl.Run("namais")
        Catch exception As Exception
            MessageBox.Show(exception.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            xlw.Close(False)
            Exit Sub
        End Try

        ' The Manning coefficient for the floodplain is read only when the floodplain option is
        ' checked. Otherwise it keeps its earlier value.
        coefManningCalha = CDbl(xlw.Application.Cells(3, 9).Value)
        If (CheckPlanice.Checked = True) Then
            coefManningPlanicie = CDbl(xlw.Application.Cells(3, 10).Value)
        End If

        nivelagua = CDbl(xlw.Application.Cells(3, 5).Value)
        ' Example: the macro returns 2.35 and maxprof is 2.30. The warning shows, Button5 is
        ' disabled and the shown level becomes 2.25. Area, perimeter and the other fields keep
        ' their previous values, but the workbook is still saved below.
        If (nivelagua > maxprof) Then
            MessageBox.Show("Atenção! A Profundidade de escoamento fornecida excede o topo da margem do canal", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Button5.Enabled = False
            nivelagua = nivelagua - 0.1
        Else
            area = CDbl(xlw.Application.Cells(3, 6).Value)
            perimetro = CDbl(xlw.Application.Cells(3, 7).Value)
            prof_hid = CDbl(xlw.Application.Cells(3, 11).Value)
            profundidade = CDbl(xlw.Application.Cells(3, 5).Value)
            vazao = CDbl(xlw.Application.Cells(3, 13).Value)
            n_froude = CDbl(xlw.Application.Cells(2, 14).Value)
            velocidade = CDbl(xlw.Application.Cells(1, 13).Value)
            profluxo = CDbl(xlw.Application.Cells(1, 5).Value)
            ' If the level equals maxprof exactly, Button5 stays as it was.
            If (nivelagua < maxprof) Then
                Button5.Enabled = True
            End If
        End If

        If nivelagua > minpt Then
            Button8.Enabled = True
        End If

        ' Every value is copied into fields before the workbook is closed.
        xlw.Save()
        xlw.Close()
        ' Double division, so a zero perimeter gives Infinity or NaN instead of raising an error.
        raiohid = area / perimetro

        ' For example, 2.25 is shown as "2.250".
        Label24.Text = Format(nivelagua, "F3")

        carregaGrafico2()
        ResultadosTab()
        Relatório()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' Lowering moves the level away from the top, so raising becomes possible again before the
        ' macros run.
        If (nivelagua < maxprof) Then
            Button5.Enabled = True
        End If

        If flag = True Then
            MessageBox.Show("Entrada de dados e resultados serão modificados.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            flag = False
        End If

        consultaPlanilha()

        Try
            xl.Run("NAcorrect")
        Catch exception As Exception
            MessageBox.Show(exception.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            xlw.Close(False)
            Exit Sub
        End Try

        Try
            xl.Run("namenos1")
        Catch exception As Exception
            MessageBox.Show(exception.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Information)
            xlw.Close(False)
            Exit Sub
        End Try

        coefManningCalha = CDbl(xlw.Application.Cells(3, 9).Value)
        If (CheckPlanice.Checked = True) Then
            coefManningPlanicie = CDbl(xlw.Application.Cells(3, 10).Value)
        End If

        nivelagua = CDbl(xlw.Application.Cells(3, 5).Value)
        ' Mirrors the top limit in Button5. Example: the macro returns 0.05 and minpt is 0.10.
        ' Button8 is disabled, 0.15 is shown, and the other fields keep their earlier values.
        If (nivelagua < minpt) Then
            Button8.Enabled = False
            nivelagua = nivelagua + 0.1
        Else
            area = CDbl(xlw.Application.Cells(3, 6).Value)
            perimetro = CDbl(xlw.Application.Cells(3, 7).Value)
            prof_hid = CDbl(xlw.Application.Cells(3, 11).Value)
            profundidade = CDbl(xlw.Application.Cells(3, 5).Value)
            vazao = CDbl(xlw.Application.Cells(3, 13).Value)
            n_froude = CDbl(xlw.Application.Cells(2, 14).Value)
            velocidade = CDbl(xlw.Application.Cells(1, 13).Value)
            profluxo = CDbl(xlw.Application.Cells(1, 5).Value)
            ' A level equal to minpt leaves Button8 as it was.
            If nivelagua > minpt Then
                Button8.Enabled = True
            End If
        End If

        xlw.Save()
        xlw.Close()
        raiohid = area / perimetro

        Label24.Text = Format(nivelagua, "F3")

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

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Opens the tabular view in frmSecoesIrregularesTabMP.
        frmSecoesIrregularesTabMP.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Kills only Excel processes that have a blank window title and whose Id is listed in
        ' excelDoFormulario, then closes this form.
        For Each p As System.Diagnostics.Process In System.Diagnostics.Process.GetProcessesByName("EXCEL")
            If p.MainWindowTitle.Trim() = "" And excelDoFormulario.Contains(p.Id) Then
                p.Kill()
            End If
        Next
        Close()

    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtVariavel04_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel04.TextChanged

    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub coefld_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles coefplan.TextChanged

    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' The Button10 click shows frmSecoesIrregularesTabMPP.
        frmSecoesIrregularesTabMPP.Show()
    End Sub

    Private Sub GridRelatorioDados_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridRelatorioDados.CellContentClick

    End Sub

    Private Sub txtVariavel03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel03.TextChanged

    End Sub

    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click

    End Sub
End Class
