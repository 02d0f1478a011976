<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNappeFlow
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtVazao As System.Windows.Forms.TextBox
    Friend WithEvents txtLarguraCanal As System.Windows.Forms.TextBox
    Friend WithEvents txtAlturaDegrau As System.Windows.Forms.TextBox
    Friend WithEvents txtComprimentoDegrau As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtVazao = New System.Windows.Forms.TextBox()
        Me.txtLarguraCanal = New System.Windows.Forms.TextBox()
        Me.txtAlturaDegrau = New System.Windows.Forms.TextBox()
        Me.txtComprimentoDegrau = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtVazao
        '
        Me.txtVazao.Location = New System.Drawing.Point(12, 12)
        Me.txtVazao.Name = "txtVazao"
        Me.txtVazao.Size = New System.Drawing.Size(100, 23)
        Me.txtVazao.TabIndex = 0
        '
        'txtLarguraCanal
        '
        Me.txtLarguraCanal.Location = New System.Drawing.Point(12, 42)
        Me.txtLarguraCanal.Name = "txtLarguraCanal"
        Me.txtLarguraCanal.Size = New System.Drawing.Size(100, 23)
        Me.txtLarguraCanal.TabIndex = 1
        '
        'txtAlturaDegrau
        '
        Me.txtAlturaDegrau.Location = New System.Drawing.Point(12, 72)
        Me.txtAlturaDegrau.Name = "txtAlturaDegrau"
        Me.txtAlturaDegrau.Size = New System.Drawing.Size(100, 23)
        Me.txtAlturaDegrau.TabIndex = 2
        '
        'txtComprimentoDegrau
        '
        Me.txtComprimentoDegrau.Location = New System.Drawing.Point(12, 102)
        Me.txtComprimentoDegrau.Name = "txtComprimentoDegrau"
        Me.txtComprimentoDegrau.Size = New System.Drawing.Size(100, 23)
        Me.txtComprimentoDegrau.TabIndex = 3
        '
        'frmNappeFlow
        '
        Me.ClientSize = New System.Drawing.Size(240, 144)
        Me.Controls.Add(Me.txtVazao)
        Me.Controls.Add(Me.txtLarguraCanal)
        Me.Controls.Add(Me.txtAlturaDegrau)
        Me.Controls.Add(Me.txtComprimentoDegrau)
        Me.Name = "frmNappeFlow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Regime Nappe Flow"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
