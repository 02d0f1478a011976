<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTuneisUniformes
    Inherits System.Windows.Forms.Form

    'Pasta dos arquivos temporários do cálculo de túneis
    Public Shared path As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "MiviLorTuneis")

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmTuneisUniformes
        '
        Me.ClientSize = New System.Drawing.Size(240, 100)
        Me.Name = "frmTuneisUniformes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Túneis - Escoamento Uniforme"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
