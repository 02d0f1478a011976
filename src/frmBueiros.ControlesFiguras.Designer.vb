Partial Friend Class frmBueiros
    Inherits System.Windows.Forms.Form
#Region "Código gerado pelo Windows Form Designer "
    Public WithEvents imgOrificio_transitorio As System.Windows.Forms.PictureBox
    Public WithEvents imgOrificio_normal As System.Windows.Forms.PictureBox
    Public WithEvents imgCanal_supercritico As System.Windows.Forms.PictureBox
    Public WithEvents imgConduto_forcado As System.Windows.Forms.PictureBox
    Public WithEvents pctbase_bueiro As System.Windows.Forms.Panel
    Public WithEvents lblHHH_bueiros As System.Windows.Forms.Label
    Public WithEvents lblHm2_bueiros As System.Windows.Forms.Label
    Public WithEvents lblH_aterro_bueiro As System.Windows.Forms.Label
    Public WithEvents lblaterro_bueiros As System.Windows.Forms.Label
    Public WithEvents lblHaterro_bueiros As System.Windows.Forms.Label
    Public WithEvents lblMaterro_bueiros As System.Windows.Forms.Label
    Public WithEvents lblL2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblh2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblU2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblProf_critica2_bueiro As System.Windows.Forms.Label
    Public WithEvents lblD_H_bueiro As System.Windows.Forms.Label
    Public WithEvents lblD1_H1_bueiro As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblL2_bueiros As System.Windows.Forms.Label
    Public WithEvents lbh2_bueiros As System.Windows.Forms.Label
    Public WithEvents lblU2_bueiros As System.Windows.Forms.Label
    Public WithEvents lblYc_bueiros As System.Windows.Forms.Label
    Public WithEvents lblHJ_bueiros As System.Windows.Forms.Label
    Public WithEvents lblj_bueiros As System.Windows.Forms.Label
    Public WithEvents lblMi_bueiros As System.Windows.Forms.Label
    Public WithEvents lblHj_bueiro As System.Windows.Forms.Label
    Public WithEvents H As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBueiros_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents cmdTerminar3_bueiro As System.Windows.Forms.Button
    Public WithEvents frabueiro9 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabBueiros_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents SSTabBueiros As System.Windows.Forms.TabControl
#End Region
End Class
