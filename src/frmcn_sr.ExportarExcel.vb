Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmcn_sr
	Inherits System.Windows.Forms.Form

	Private Sub cmdExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
		exportarExcel()
	End Sub

#Region "Exportação de Dados para Excel"

	''' <summary>
	''' Asks before starting Excel. A No answer returns at once and leaves no workbook behind. A Yes
	''' answer opens a new workbook, laid out as the report tab, that is left open for the user.
	''' </summary>
	Private Sub exportarExcel()

		Dim msgbtx As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

		If msgbtx = Windows.Forms.DialogResult.Yes Then

			Dim appxls As New Microsoft.Office.Interop.Excel.Application
			appxls.Application.Visible = True

			Dim wb As Microsoft.Office.Interop.Excel.Workbook 'Pasta de trabalho
			Dim ws As Microsoft.Office.Interop.Excel.Worksheet 'Folha

			wb = appxls.Workbooks.Add
			ws = wb.Sheets(1)

			ws.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
			ws.Cells(2, 1) = "                                                          Regime Uniforme                                                   "
			ws.Range(ws.Cells(3, 1), ws.Cells(3, 7)).Merge()
			ws.Cells(4, 1) = "                                                       Dados de Entrada                                                    "
			ws.Cells(11, 1) = "                                                             Resultados                                                       "

			' Each input row merges columns 1 to 6 for the label text and puts the value in column
			' 7. The trapezoidal section (K = 2) has five inputs, the others four; the rows left before
			' the results title in row 11 are blank separators. Results start at row 12 the same way:
			' eight for the rectangular section, nine for the triangular and circular ones and ten for
			' the trapezoidal one.
			If K >= 1 And K <= 4 Then
				Dim linha As Integer
				Dim rotulos() As Control = {lblsr_variável1, lblsr_variável2, lblsr_variável3, lblsr_variável4, lblsr_variável5}
				Dim valores() As Control = {txtsr_variável1, txtsr_variável2, txtsr_variável3, txtsr_variável4, txtsr_variável5}
				For linha = 5 To If(K = 2, 9, 8)
					ws.Cells(linha, 1) = rotulos(linha - 5).Text
					ws.Range(ws.Cells(linha, 1), ws.Cells(linha, 6)).Merge()
					ws.Cells(linha, 7) = valores(linha - 5).Text
				Next
				For linha = linha To 10
					ws.Range(ws.Cells(linha, 1), ws.Cells(linha, 7)).Merge()
				Next

				rotulos = {lblsr_resultados1, lblsr_resultados2, lblsr_resultados3, lblsr_resultados4, lblsr_resultados5, lblsr_resultados6, lblsr_resultados7, lblsr_resultados8, lblsr_resultados9, lblsr_resultadosx1}
				valores = {lblsr_resultados11, lblsr_resultados22, lblsr_resultados33, lblsr_resultados44, lblsr_resultados55, lblsr_resultados66, lblsr_resultados77, lblsr_resultados88, lblsr_resultados99, lblsr_resultadosx11}
				For linha = 12 To 11 + {8, 10, 9, 9}(K - 1)
					ws.Cells(linha, 1) = rotulos(linha - 12).Text
					ws.Range(ws.Cells(linha, 1), ws.Cells(linha, 6)).Merge()
					ws.Cells(linha, 7) = valores(linha - 12).Text
				Next
			End If

			' The design quantities follow only when they were calculated, as in the report tab.
			If lblsr_profF_resultados.Text <> "" Then
				ws.Range(ws.Cells(22, 1), ws.Cells(22, 7)).Merge()
				ws.Cells(23, 1) = "                                                    Quantitativos de Projeto                                                "
				ws.Cells(24, 1) = lblsr_BLivre.Text
				ws.Range(ws.Cells(24, 1), ws.Cells(24, 6)).Merge()
				ws.Cells(24, 7) = txtsr_bordalivre.Text
				ws.Cells(25, 1) = lblsr_ProfFluxo.Text
				ws.Range(ws.Cells(25, 1), ws.Cells(25, 6)).Merge()
				ws.Cells(25, 7) = lblsr_profF_resultados.Text
				ws.Cells(26, 1) = lblsr_ASuperficial.Text
				ws.Range(ws.Cells(26, 1), ws.Cells(26, 6)).Merge()
				ws.Cells(26, 7) = lblsr_ASup_resultados.Text
				ws.Cells(27, 1) = lblsr_ARevestimento.Text
				ws.Range(ws.Cells(27, 1), ws.Cells(27, 6)).Merge()
				ws.Cells(27, 7) = lblsr_ARev_resultados.Text
				ws.Cells(28, 1) = lblsr_VCorte.Text
				ws.Range(ws.Cells(28, 1), ws.Cells(28, 6)).Merge()
				ws.Cells(28, 7) = lblsr_Vcorte_resultados.Text
			End If

			' Clearing these references only drops the managed handles. The visible Excel instance
			' stays open with the report.
			ws = Nothing
			wb = Nothing
			appxls = Nothing
		Else
			Exit Sub
		End If

		Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
	End Sub
#End Region
	
	Private Sub txtsr_bordalivre_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtsr_bordalivre.KeyPress
		'Aceita apenas números e a vírgula
		If eventArgs.KeyChar = "."c Then
			' The period is converted before the checks below, so it is also held to the
			' single-comma rule.
			eventArgs.KeyChar = ","c
		End If
		If eventArgs.KeyChar = ","c And InStr(txtsr_bordalivre.Text, ",") <> 0 Then
			' A zero character discards the keystroke.
			eventArgs.KeyChar = Chr(0)
		Else
			' Chr(8) lets backspace through.
			If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ","c Then
				eventArgs.KeyChar = Chr(0)
			End If
		End If
	End Sub
	
	Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		' The bar reaches Maximum exactly only if Maximum minus Minimum is a multiple of 5; from 0
		' to 100 that takes 20 ticks before OK is enabled.
		ProgressBar1.Value += 5
		If ProgressBar1.Value = ProgressBar1.Maximum Then
			Timer1.Enabled = False
			cmdOk.Enabled = True
		End If
	End Sub
	
	Private Sub cmdOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOk.Click
		SSTabcn_sr.SelectedIndex = 1
	End Sub
	
	Private Sub GridRelatorioDados_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridRelatorioDados.CellContentClick
		
	End Sub
End Class
