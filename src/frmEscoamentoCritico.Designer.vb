Partial Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

    Public WithEvents cmdcr_terminar2 As System.Windows.Forms.Button
    Public WithEvents _SSTabcr_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents SSTabcr As System.Windows.Forms.TabControl
End Class
