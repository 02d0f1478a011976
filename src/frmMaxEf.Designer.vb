<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaxEf
    Inherits System.Windows.Forms.Form

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents optme_retangular As System.Windows.Forms.RadioButton
    Friend WithEvents optme_trapezoidal As System.Windows.Forms.RadioButton
    Friend WithEvents optme_triangular As System.Windows.Forms.RadioButton
    Friend WithEvents optme_circular As System.Windows.Forms.RadioButton
    Friend WithEvents txtme_variável2 As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.optme_retangular = New System.Windows.Forms.RadioButton()
        Me.optme_trapezoidal = New System.Windows.Forms.RadioButton()
        Me.optme_triangular = New System.Windows.Forms.RadioButton()
        Me.optme_circular = New System.Windows.Forms.RadioButton()
        Me.txtme_variável2 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'optme_retangular
        '
        Me.optme_retangular.Location = New System.Drawing.Point(12, 12)
        Me.optme_retangular.Name = "optme_retangular"
        Me.optme_retangular.Size = New System.Drawing.Size(200, 23)
        Me.optme_retangular.TabIndex = 0
        Me.optme_retangular.Text = "Retangular"
        '
        'optme_trapezoidal
        '
        Me.optme_trapezoidal.Location = New System.Drawing.Point(12, 42)
        Me.optme_trapezoidal.Name = "optme_trapezoidal"
        Me.optme_trapezoidal.Size = New System.Drawing.Size(200, 23)
        Me.optme_trapezoidal.TabIndex = 1
        Me.optme_trapezoidal.Text = "Trapezoidal"
        '
        'optme_triangular
        '
        Me.optme_triangular.Location = New System.Drawing.Point(12, 72)
        Me.optme_triangular.Name = "optme_triangular"
        Me.optme_triangular.Size = New System.Drawing.Size(200, 23)
        Me.optme_triangular.TabIndex = 2
        Me.optme_triangular.Text = "Triangular"
        '
        'optme_circular
        '
        Me.optme_circular.Location = New System.Drawing.Point(12, 102)
        Me.optme_circular.Name = "optme_circular"
        Me.optme_circular.Size = New System.Drawing.Size(200, 23)
        Me.optme_circular.TabIndex = 3
        Me.optme_circular.Text = "Circular"
        '
        'txtme_variável2
        '
        Me.txtme_variável2.Location = New System.Drawing.Point(12, 132)
        Me.txtme_variável2.Name = "txtme_variável2"
        Me.txtme_variável2.Size = New System.Drawing.Size(100, 23)
        Me.txtme_variável2.TabIndex = 4
        '
        'frmMaxEf
        '
        Me.ClientSize = New System.Drawing.Size(240, 174)
        Me.Controls.Add(Me.optme_retangular)
        Me.Controls.Add(Me.optme_trapezoidal)
        Me.Controls.Add(Me.optme_triangular)
        Me.Controls.Add(Me.optme_circular)
        Me.Controls.Add(Me.txtme_variável2)
        Me.Name = "frmMaxEf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Máxima Eficiência"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
