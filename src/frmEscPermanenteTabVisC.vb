' Lets the user pick one of eleven table rows, labelled 0 to 100 in steps of 10, shows that row's
' constant in a label, and copies it into a text box on frmEscoamentoPermanente once confirmed.
' Each new selection needs the option button checked again before Insert is enabled.
Option Strict Off
Option Explicit On
Friend Class frmEscPermanenteTabVisC
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdcs_TabVisC_Inserir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_TabVisC_Inserir.Click
		' The label text is copied exactly as CStr formatted it, so the decimal separator follows
		' the current culture.
		frmEscoamentoPermanente.txtcs_variável4.Text = lblcs_TabVisC_1.Text
		Me.Close()
	End Sub
	
	Private Sub cmdcs_VisC_Cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcs_VisC_Cancelar.Click
		' Closes without writing anything back.
		Me.Close()
	End Sub
	
	Private Sub cbocs_TabVisC_1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cbocs_TabVisC_1.SelectedIndexChanged
		Dim Index As Integer = cbocs_TabVisC_1.SelectedIndex
		
		' Unchecking the option and disabling Insert forces a fresh confirmation after every
		' selection.
		optcs_TabVisC_1.Enabled = True
		optcs_TabVisC_1.Checked = False
		cmdcs_TabVisC_Inserir.Enabled = False
		Select Case Index
			Case 0
				lblcs_TabVisC_1.Text = CStr(1.79e-06)
			Case 1
				lblcs_TabVisC_1.Text = CStr(1.31e-06)
			Case 2
				lblcs_TabVisC_1.Text = CStr(1.01e-06)
			Case 3
				lblcs_TabVisC_1.Text = CStr(0.0000008)
			Case 4
				lblcs_TabVisC_1.Text = CStr(6.6e-07)
			Case 5
				lblcs_TabVisC_1.Text = CStr(5.6e-07)
			Case 6
				lblcs_TabVisC_1.Text = CStr(4.8e-07)
			Case 7
				lblcs_TabVisC_1.Text = CStr(4.2e-07)
			Case 8
				lblcs_TabVisC_1.Text = CStr(3.7e-07)
			Case 9
				lblcs_TabVisC_1.Text = CStr(3.3e-07)
			Case 10
				lblcs_TabVisC_1.Text = CStr(3.0e-07)
		End Select
	End Sub
	
	Private Sub frmcs_TabVisC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Item order must match the Case indexes in the selection handler, so item n maps to Case
		' n.
		With cbocs_TabVisC_1
			.Items.Add("0")
			.Items.Add("10")
			.Items.Add("20")
			.Items.Add("30")
			.Items.Add("40")
			.Items.Add("50")
			.Items.Add("60")
			.Items.Add("70")
			.Items.Add("80")
			.Items.Add("90")
			.Items.Add("100")
		End With
	End Sub
	
	Private Sub optcs_TabVisC_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcs_TabVisC_1.CheckedChanged
		' Reading Checked through an Object relies on Option Strict Off; unchecking never disables
		' Insert here.
		If eventSender.Checked Then
			cmdcs_TabVisC_Inserir.Enabled = True
		End If
	End Sub
End Class
