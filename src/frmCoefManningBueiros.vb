' A picker form that lists six culvert types when it loads, shows a fixed coefficient for the
' chosen one, and on Insert copies that value into frmBueiros.txtbueiro2 before closing.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmCoefManningBueiros
	Inherits System.Windows.Forms.Form
	
	Private Sub cboManning_bueiro_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboManning_bueiro.SelectedIndexChanged
		
		' Indexes 0 and 1 both give 0.015, and 4 and 5 both give 0.024; any other index leaves the
		' label as it was.
		If cboManning_bueiro.SelectedIndex = 0 Then
			
			' With Option Strict Off, the number becomes text in the current culture's format, so
			' it may show as "0,015".
			lblManning_bueiro_11.Text = 0.015
			
		ElseIf cboManning_bueiro.SelectedIndex = 1 Then 
			
			lblManning_bueiro_11.Text = 0.015
			
		ElseIf cboManning_bueiro.SelectedIndex = 2 Then 
			
			lblManning_bueiro_11.Text = 0.019
			
		ElseIf cboManning_bueiro.SelectedIndex = 3 Then 
			
			lblManning_bueiro_11.Text = 0.021
			
		ElseIf cboManning_bueiro.SelectedIndex = 4 Then 
			
			lblManning_bueiro_11.Text = 0.024
			
		ElseIf cboManning_bueiro.SelectedIndex = 5 Then 
			
			lblManning_bueiro_11.Text = 0.024
			
		End If
		
		cmdsr_TM_Inserir.Enabled = True
		
	End Sub
	
	Private Sub cmdsr_TM_Inserir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TM_Inserir.Click
		
		frmBueiros.txtbueiro2.Text = lblManning_bueiro_11.Text
		Me.Close()
		
		' BoundsSpecified.X makes only the left edge change, to 6000 twips in pixels; the zero
		' sizes are ignored.
		frmBueiros.SetBounds(VB6.TwipsToPixelsX(6000), 0, 0, 0, System.Windows.Forms.BoundsSpecified.X)
		
	End Sub
	
	Private Sub frmCoef_manning_bueiros_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		cboManning_bueiro.Items.Clear()
		cboManning_bueiro.Enabled = True
		' Insert stays disabled until a selection has written a value.
		cmdsr_TM_Inserir.Enabled = False
		
		lblManning_bueiro_11.Text = ""
		lblManning_bueiro_11.Enabled = True
		
		' The order here must match the index checks in the selection handler.
		With cboManning_bueiro
			.Items.Add("Tubular de Concreto")
			.Items.Add("Celular de Concreto")
			.Items.Add("Metálico - Aço Corrugado (66mm x 12,7mm)")
			.Items.Add("Metálico - Aço Corrugado (76mm x 25,4mm)")
			.Items.Add("Metálico - Aço Corrugado (152mm x 51mm)")
			.Items.Add("Metálico - Aço Corrugado (Bueiros para processo não destrutivo)")
		End With
		
	End Sub
End Class
