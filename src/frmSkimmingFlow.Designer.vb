Partial Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdRelatorio1_Escadas As System.Windows.Forms.Button
    Public WithEvents cmdVisualizar_Escadas As System.Windows.Forms.Button
    Public WithEvents cmdTerminar1_Escadas As System.Windows.Forms.Button
    Public WithEvents fraEscadas3 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabEscadas_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents cmdRelatorio2_Escadas As System.Windows.Forms.Button
    Public WithEvents cmdTerminar2_Escadas As System.Windows.Forms.Button
    Public WithEvents lblL2_Escadas As System.Windows.Forms.Label
    Public WithEvents lblS2_Escadas As System.Windows.Forms.Label
    Public WithEvents lblHw2_Escadas As System.Windows.Forms.Label
    Public WithEvents lblAlt_Total2_Escadas As System.Windows.Forms.Label
    Public WithEvents lblAngulo2_Escadas As System.Windows.Forms.Label
    Public WithEvents lblProfVertice2_Escadas As System.Windows.Forms.Label
    Public WithEvents lblProf_critica2_Escadas As System.Windows.Forms.Label
    Public WithEvents lblClassificacao_Escadas As System.Windows.Forms.Label
    Public WithEvents imgTipoA19 As System.Windows.Forms.PictureBox
    Public WithEvents imgTipoB As System.Windows.Forms.PictureBox
    Public WithEvents imgTipoA55 As System.Windows.Forms.PictureBox
    Public WithEvents lbl09_Escadas As System.Windows.Forms.Label
    Public WithEvents lblProfVertice_Escadas As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblM4_Escadas As System.Windows.Forms.Label
    Public WithEvents lblW_Escadas As System.Windows.Forms.Label
    Public WithEvents lblH_Escadas As System.Windows.Forms.Label
    Public WithEvents lblL_Escadas As System.Windows.Forms.Label
    Public WithEvents lblS_Escadas As System.Windows.Forms.Label
    Public WithEvents lblgrau_Escadas As System.Windows.Forms.Label
    Public WithEvents lblteta_Escadas As System.Windows.Forms.Label
    Public WithEvents lblM2_Escadas As System.Windows.Forms.Label
    Public WithEvents lbldam_Escadas As System.Windows.Forms.Label
    Public WithEvents lblAlt_Total_Escadas As System.Windows.Forms.Label
    Public WithEvents lblM_Escadas As System.Windows.Forms.Label
    Public WithEvents lblC_escadas As System.Windows.Forms.Label
    Public WithEvents lblProf_critica_Escadas As System.Windows.Forms.Label
    Public WithEvents fraEscadas5 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabEscadas_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents cmdTerminar3_Escadas As System.Windows.Forms.Button
    Public WithEvents fraEscadas7 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabEscadas_TabPage5 As System.Windows.Forms.TabPage
    Public WithEvents SSTabEscadas As System.Windows.Forms.TabControl
End Class
