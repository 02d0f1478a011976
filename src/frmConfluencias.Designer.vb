<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfluencias
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtCoefRugosidade As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtCoefRugosidade = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtCoefRugosidade
        '
        Me.txtCoefRugosidade.Location = New System.Drawing.Point(12, 12)
        Me.txtCoefRugosidade.Name = "txtCoefRugosidade"
        Me.txtCoefRugosidade.Size = New System.Drawing.Size(100, 23)
        Me.txtCoefRugosidade.TabIndex = 0
        '
        'frmConfluencias
        '
        Me.ClientSize = New System.Drawing.Size(240, 54)
        Me.Controls.Add(Me.txtCoefRugosidade)
        Me.Name = "frmConfluencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Confluência de Canais"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
