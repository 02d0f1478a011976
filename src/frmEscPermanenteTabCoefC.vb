' Lets the user pick a pipe material from a list and sends a numeric value for it to
' frmEscoamentoPermanente. Load fills the combo box, and each selection puts that material's value
' in the label. The user must then check the option button before the insert button is enabled.
' Insert copies the label text to the other form and closes this one.
Option Strict Off
Option Explicit On
Friend Class frmEscPermanenteTabCoefC
    Inherits System.Windows.Forms.Form
    
Private Sub cbocs_TabCoefC_1_SelectedIndexChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cbocs_TabCoefC_1.SelectedIndexChanged
	
	' Each new selection clears the option and disables insert, so the user confirms again before
	' sending a value.
	optcs_TabCoefC_1.Enabled = True
	optcs_TabCoefC_1.Checked = False
	
	cmdcs_TabCoefC_inserir.Enabled = False
	
	' Indexes follow the item order added in Load, so reordering items breaks the mapping; for
	' example, index 1 ("Aço galvanizado") shows 125. An index of -1 matches no case and leaves
	' the label unchanged.
	Select Case cbocs_TabCoefC_1.SelectedIndex
	Case 0
		lblcs_TabCoefC_1.Text = 60
	Case 1
		lblcs_TabCoefC_1.Text = 125
	Case 2
		lblcs_TabCoefC_1.Text = 110
	Case 3
		lblcs_TabCoefC_1.Text = 85
	Case 4
		lblcs_TabCoefC_1.Text = 130
	Case 5
		lblcs_TabCoefC_1.Text = 90
	Case 6
		lblcs_TabCoefC_1.Text = 130
	Case 7
		lblcs_TabCoefC_1.Text = 130
	Case 8
		lblcs_TabCoefC_1.Text = 140
	Case 9
		lblcs_TabCoefC_1.Text = 130
	Case 10
		lblcs_TabCoefC_1.Text = 120
	Case 11
		lblcs_TabCoefC_1.Text = 130
	Case 12
		lblcs_TabCoefC_1.Text = 100
	Case 13
		lblcs_TabCoefC_1.Text = 90
	Case 14
		lblcs_TabCoefC_1.Text = 130
	Case 15
		lblcs_TabCoefC_1.Text = 130
	Case 16
		lblcs_TabCoefC_1.Text = 110
	Case 17
		lblcs_TabCoefC_1.Text = 140
	Case 18
		lblcs_TabCoefC_1.Text = 100
	Case 19
		lblcs_TabCoefC_1.Text = 140
	End Select
	
End Sub

Private Sub cmdcs_TabCoefC_inserir_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdcs_TabCoefC_inserir.Click
	
	' Writes to the default instance of frmEscoamentoPermanente.
	frmEscoamentoPermanente.txtcs_variável3.Text = lblcs_TabCoefC_1.Text
	Me.Close()
	
End Sub

Private Sub frmcs_TabCoefC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
	
	
	With cbocs_TabCoefC_1
		.Items.Add("Aço corrugado (chapa ondulada)")
		.Items.Add("Aço galvanizado")
		.Items.Add("Aço rebitado novo")
		.Items.Add("Aço rebitado em uso")
		.Items.Add("Aço soldado novo")
		.Items.Add("Aço soldado em uso")
		.Items.Add("Aço soldado com revestimento espec.")
		.Items.Add("Chumbo")
		.Items.Add("Cimento amianto")
		.Items.Add("Cobre")
		.Items.Add("Concreto com acabamento comum")
		.Items.Add("Ferro fundido novo")
		.Items.Add("Ferro fundido de 15 a 20 anos de uso")
		.Items.Add("Ferro fundido usado")
		.Items.Add("Ferro fundido revestido de cimento")
		.Items.Add(" Latão")
		.Items.Add("Manilha cerâmica vidrada")
		.Items.Add("Plástico")
		.Items.Add("Tijolos bem executados")
		.Items.Add("Vidro")
	End With
	
End Sub

Private Sub optcs_TabCoefC_1_CheckedChanged(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles optcs_TabCoefC_1.CheckedChanged
	
	' Late-bound access to Checked works because Option Strict is Off. Unchecking leaves the
	' button as it is.
	If eventSender.Checked Then
		cmdcs_TabCoefC_inserir.Enabled = True
	End If
	
End Sub

Private Sub cmdcs_TabCoefC_Cancelar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcs_TabCoefC_Cancelar.Click
    Me.Close()
End Sub
End Class
