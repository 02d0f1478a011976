' Moves the water level of an irregular channel section up or down by running workbook macros in
' Excel, then reads the resulting hydraulic values back from fixed cells. Button5 and Button8
' follow the same sequence: warn once, call consultaPlanilha (which must leave xl and xlw ready),
' run "NAcorrect" then a level macro, read cells, save and close, and refresh the chart, results
' table and report. Each button disables itself when the level passes its limit (maxprof or minpt)
' and the other button re-enables it. The handlers share form-level state such as nivelagua, the
' section values and the open workbook.
Imports Microsoft.Office.Interop


Partial Public Class frmSecoesIrregularesUniforme
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

	Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

		' The warning appears once, and only again if something else sets flag back to True.
		If flag = True Then
			MessageBox.Show("Entrada de dados e resultados serão modificados.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
			flag = False
		End If

		consultaPlanilha()
		Try
			' "NAcorrect" runs before the level macro. A macro error shows a message and closes the
			' workbook without saving, so no cells are read afterwards.
			xl.Run("NAcorrect")
		Catch ex As Exception
			MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
			xlw.Close(False)
			Exit Sub
		End Try

		Try
			xl.Run("namais")
		Catch ex As Exception
			MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
			xlw.Close(False)
			Exit Sub
		End Try


		' Cells are read through Application.Cells, so they come from the active sheet after the
		' macros run.
		coefManningCalha = xlw.Application.Cells(3, 9).Value

		If CheckPlanice.Checked Then
			coefManningPlanicie = xlw.Application.Cells(3, 10).Value

		End If
		nivelagua = xlw.Application.Cells(3, 5).Value

		' A level above maxprof is rejected: the button is disabled, area and the other values
		' keep those from the last accepted step, and only the displayed level steps back by 0.1.
		' For example, with maxprof 2.0 and a cell value of 2.05, the label shows 1.950.
		If nivelagua > maxprof Then
			MessageBox.Show("Atenção! A Profundidade de escoamento fornecida excede o topo da margem do canal", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
			Button5.Enabled = False
			nivelagua -= 0.1
		Else


			area = xlw.Application.Cells(3, 6).Value
			perimetro = xlw.Application.Cells(3, 7).Value
			prof_hid = xlw.Application.Cells(3, 11).Value
			profundidade = xlw.Application.Cells(3, 5).Value
			vazao = xlw.Application.Cells(3, 13).Value
			n_froude = xlw.Application.Cells(2, 14).Value
			velocidade = xlw.Application.Cells(1, 13).Value
			profluxo = xlw.Application.Cells(1, 5).Value
			If nivelagua < maxprof Then
				Button5.Enabled = True
			End If
		End If

		' After a successful raise, lowering becomes possible again once the level is above minpt.
		If nivelagua > minpt Then
			Button8.Enabled = True
		End If

		' Every cell read has to come before this point, because the workbook is closed here.
		xlw.Save()
		xlw.Close()


		' The hydraulic radius is area over wetted perimeter. For example, area 3.0 and perimetro
		' 6.0 give 0.5.
		raiohid = area / perimetro

		' "F3" gives three decimal places, so 1.95 is shown as 1.950.
		Label24.Text = Format(nivelagua, "F3")

		' These three calls run after every field has been updated, so they all show the same
		' step.
		carregaGrafico2()
		ResultadosTab()
		Relatório()
	End Sub
	''' <summary>
	''' This mirrors Button5 for lowering the level. It re-enables raising first, because a lower
	''' level leaves room to go up again.
	''' </summary>
	Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click


		If nivelagua < maxprof Then
			Button5.Enabled = True
		End If

		If flag = True Then
			MessageBox.Show("Entrada de dados e resultados serão modificados.", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
			flag = False
		End If

		consultaPlanilha()
		Try
			xl.Run("NAcorrect")
		Catch ex As Exception
			MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
			xlw.Close(False)
			Exit Sub
		End Try

		Try
			xl.Run("namenos1")
		Catch ex As Exception
			MessageBox.Show(ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
			xlw.Close(False)
			Exit Sub
		End Try

		coefManningCalha = xlw.Application.Cells(3, 9).Value

		If CheckPlanice.Checked Then
			coefManningPlanicie = xlw.Application.Cells(3, 10).Value
		End If
		nivelagua = xlw.Application.Cells(3, 5).Value

		' A level below minpt is rejected in the same way, with the displayed value stepped back
		' up by 0.1.
		If nivelagua < minpt Then
			Button8.Enabled = False
			nivelagua += 0.1
		Else


			area = xlw.Application.Cells(3, 6).Value
			perimetro = xlw.Application.Cells(3, 7).Value
			prof_hid = xlw.Application.Cells(3, 11).Value
			profundidade = xlw.Application.Cells(3, 5).Value
			vazao = xlw.Application.Cells(3, 13).Value
			n_froude = xlw.Application.Cells(2, 14).Value
			velocidade = xlw.Application.Cells(1, 13).Value
			profluxo = xlw.Application.Cells(1, 5).Value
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

	''' <summary>
	''' This opens the frmSecoesIrregularesTabMP form. The Button10 handler further down opens
	''' frmSecoesIrregularesTabMPP.
	''' </summary>
	Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
		frmSecoesIrregularesTabMP.Show()
	End Sub

	Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Dim p As Process
		For Each p In System.Diagnostics.Process.GetProcessesByName("EXCEL")
			If p.MainWindowTitle.Trim = "" And excelDoFormulario.Contains(p.Id) Then
				p.Kill()
			End If
		Next
		Me.Close()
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
		frmSecoesIrregularesTabMPP.Show()
	End Sub
	Private Sub GridRelatorioDados_CellContentClick_1(ByVal sender As System.Object, ByVal e As DataGridViewCellEventArgs) Handles GridRelatorioDados.CellContentClick

	End Sub
	Private Sub txtVariavel03_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVariavel03.TextChanged

	End Sub

	Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click

	End Sub
End Class
