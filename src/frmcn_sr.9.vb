Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmcn_sr
	Inherits System.Windows.Forms.Form

	Private Sub cmdExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
		exportarExcel()
	End Sub
	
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
