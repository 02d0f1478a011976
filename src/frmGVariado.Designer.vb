Partial Class frmGVariado
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdgv_relatório2 As System.Windows.Forms.Button
    Public WithEvents cmdgv_terminar2 As System.Windows.Forms.Button
    Public WithEvents lblgv_tipocurva As System.Windows.Forms.Label
    Public WithEvents lblgv_curva As System.Windows.Forms.Label
    Public WithEvents fragv_8 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabgv_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents cmdgv_terminar3 As System.Windows.Forms.Button
    Public WithEvents fragv_12 As System.Windows.Forms.GroupBox
    Public WithEvents fragv_10 As System.Windows.Forms.GroupBox
    Public WithEvents _SSTabgv_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents SSTabgv As System.Windows.Forms.TabControl
End Class
