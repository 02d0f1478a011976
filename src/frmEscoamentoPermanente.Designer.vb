Partial Class frmEscoamentoPermanente
	Inherits System.Windows.Forms.Form

    Public WithEvents lblcs_resultados4 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados5 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados6 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados7 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados8 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados77 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados88 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados66 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados55 As System.Windows.Forms.Label
    Public WithEvents lblcs_resultados44 As System.Windows.Forms.Label
    Public WithEvents fracs_4 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcs_calcularHf As System.Windows.Forms.Button
    Public WithEvents txtcs_Hf As System.Windows.Forms.TextBox
    Public WithEvents lblcs_Hf1 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblcs_Hf3 As System.Windows.Forms.Label
    Public WithEvents lblcs_Hf2 As System.Windows.Forms.Label
    Public WithEvents _SSTabcs_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents fracs_11 As System.Windows.Forms.GroupBox
    Public WithEvents cmdcs_terminar2 As System.Windows.Forms.Button
    Public WithEvents _SSTabcs_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents SSTabcs As System.Windows.Forms.TabControl
End Class
