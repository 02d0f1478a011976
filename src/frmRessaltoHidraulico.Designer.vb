Partial Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    Public WithEvents lblResposta7_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResposta6_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResposta5_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResposta4_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResposta3_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResposta2_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResultado8_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResultado7_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResultado6_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResultado5_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResultado4_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResultado3_ressalto As System.Windows.Forms.Label
    Public WithEvents lblResultado2_ressalto As System.Windows.Forms.Label
    Public WithEvents fraRessalto5 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabRessalto_Hidraulico_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents lblPerda_carga As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lblClassif_ressalto As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents lbVeloc2_ressalto As System.Windows.Forms.Label
    Public WithEvents lbVeloc1_ressalto As System.Windows.Forms.Label
    Public WithEvents lbFroud2_ressalto As System.Windows.Forms.Label
    Public WithEvents lbFroud1_ressalto As System.Windows.Forms.Label
    Public WithEvents lbCompr_ressalto As System.Windows.Forms.Label
    Public WithEvents lbProf_jusante_ressalto As System.Windows.Forms.Label
    Public WithEvents lbProf_montante_ressalto As System.Windows.Forms.Label
    Public WithEvents fraRessalto7 As System.Windows.Forms.GroupBox
    Public WithEvents cmdRelatorio2_ressalto As System.Windows.Forms.Button
    Public WithEvents cmdTerminar2_ressalto As System.Windows.Forms.Button
    Public WithEvents _SSTabRessalto_Hidraulico_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents cmdTerminar3_ressalto As System.Windows.Forms.Button
    Public WithEvents fraRessalto9 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabRessalto_Hidraulico_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents SSTabRessalto_Hidraulico As System.Windows.Forms.TabControl
End Class
