<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCondutosForcados
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCondutosForcados))
        Me.optCSimples = New System.Windows.Forms.RadioButton
        Me.optCCompostos = New System.Windows.Forms.RadioButton
        Me.cmdOk = New System.Windows.Forms.Button
        Me.frameCF = New System.Windows.Forms.GroupBox
        Me.optRMalhadas = New System.Windows.Forms.RadioButton
        Me.optRRamifacadas = New System.Windows.Forms.RadioButton
        Me.frameCS = New System.Windows.Forms.GroupBox
        Me.optEscTransitorio = New System.Windows.Forms.RadioButton
        Me.optEscPermanente = New System.Windows.Forms.RadioButton
        Me.frameCC = New System.Windows.Forms.GroupBox
        Me.frameFinal = New System.Windows.Forms.GroupBox
        Me.cmdSair = New System.Windows.Forms.Button
        Me.frameCF.SuspendLayout()
        Me.frameCS.SuspendLayout()
        Me.frameCC.SuspendLayout()
        Me.frameFinal.SuspendLayout()
        Me.SuspendLayout()
        '
        'optCSimples
        '
        Me.optCSimples.AutoSize = True
        Me.optCSimples.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCSimples.ForeColor = System.Drawing.Color.Black
        Me.optCSimples.Location = New System.Drawing.Point(12, 33)
        Me.optCSimples.Name = "optCSimples"
        Me.optCSimples.Size = New System.Drawing.Size(142, 23)
        Me.optCSimples.TabIndex = 1
        Me.optCSimples.TabStop = True
        Me.optCSimples.Text = "Condutos Simples"
        Me.optCSimples.UseVisualStyleBackColor = True
        '
        'optCCompostos
        '
        Me.optCCompostos.AutoSize = True
        Me.optCCompostos.Enabled = False
        Me.optCCompostos.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCCompostos.ForeColor = System.Drawing.Color.Black
        Me.optCCompostos.Location = New System.Drawing.Point(243, 33)
        Me.optCCompostos.Name = "optCCompostos"
        Me.optCCompostos.Size = New System.Drawing.Size(164, 23)
        Me.optCCompostos.TabIndex = 2
        Me.optCCompostos.TabStop = True
        Me.optCCompostos.Text = "Condutos Compostos"
        Me.optCCompostos.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(94, 22)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(112, 30)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'frameCF
        '
        Me.frameCF.Controls.Add(Me.optCSimples)
        Me.frameCF.Controls.Add(Me.optCCompostos)
        Me.frameCF.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameCF.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameCF.Location = New System.Drawing.Point(12, 12)
        Me.frameCF.Name = "frameCF"
        Me.frameCF.Size = New System.Drawing.Size(416, 75)
        Me.frameCF.TabIndex = 4
        Me.frameCF.TabStop = False
        Me.frameCF.Text = "Condutos Forçados"
        '
        'optRMalhadas
        '
        Me.optRMalhadas.AutoSize = True
        Me.optRMalhadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRMalhadas.ForeColor = System.Drawing.Color.Silver
        Me.optRMalhadas.Location = New System.Drawing.Point(14, 31)
        Me.optRMalhadas.Name = "optRMalhadas"
        Me.optRMalhadas.Size = New System.Drawing.Size(135, 23)
        Me.optRMalhadas.TabIndex = 5
        Me.optRMalhadas.TabStop = True
        Me.optRMalhadas.Text = "Redes Malhadas"
        Me.optRMalhadas.UseVisualStyleBackColor = True
        '
        'optRRamifacadas
        '
        Me.optRRamifacadas.AutoSize = True
        Me.optRRamifacadas.Enabled = False
        Me.optRRamifacadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRRamifacadas.ForeColor = System.Drawing.Color.Silver
        Me.optRRamifacadas.Location = New System.Drawing.Point(14, 70)
        Me.optRRamifacadas.Name = "optRRamifacadas"
        Me.optRRamifacadas.Size = New System.Drawing.Size(150, 23)
        Me.optRRamifacadas.TabIndex = 4
        Me.optRRamifacadas.TabStop = True
        Me.optRRamifacadas.Text = "Redes Ramificadas"
        Me.optRRamifacadas.UseVisualStyleBackColor = True
        '
        'frameCS
        '
        Me.frameCS.Controls.Add(Me.optEscTransitorio)
        Me.frameCS.Controls.Add(Me.optEscPermanente)
        Me.frameCS.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameCS.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameCS.Location = New System.Drawing.Point(12, 93)
        Me.frameCS.Name = "frameCS"
        Me.frameCS.Size = New System.Drawing.Size(223, 105)
        Me.frameCS.TabIndex = 6
        Me.frameCS.TabStop = False
        Me.frameCS.Text = "Condutos Simples"
        '
        'optEscTransitorio
        '
        Me.optEscTransitorio.AutoSize = True
        Me.optEscTransitorio.Enabled = False
        Me.optEscTransitorio.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEscTransitorio.ForeColor = System.Drawing.Color.DarkGray
        Me.optEscTransitorio.Location = New System.Drawing.Point(12, 70)
        Me.optEscTransitorio.Name = "optEscTransitorio"
        Me.optEscTransitorio.Size = New System.Drawing.Size(193, 23)
        Me.optEscTransitorio.TabIndex = 1
        Me.optEscTransitorio.TabStop = True
        Me.optEscTransitorio.Text = "Escoamentos Transitórios"
        Me.optEscTransitorio.UseVisualStyleBackColor = True
        '
        'optEscPermanente
        '
        Me.optEscPermanente.AutoSize = True
        Me.optEscPermanente.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEscPermanente.ForeColor = System.Drawing.Color.Black
        Me.optEscPermanente.Location = New System.Drawing.Point(12, 31)
        Me.optEscPermanente.Name = "optEscPermanente"
        Me.optEscPermanente.Size = New System.Drawing.Size(202, 23)
        Me.optEscPermanente.TabIndex = 0
        Me.optEscPermanente.TabStop = True
        Me.optEscPermanente.Text = "Escoamentos Permanentes"
        Me.optEscPermanente.UseVisualStyleBackColor = True
        '
        'frameCC
        '
        Me.frameCC.Controls.Add(Me.optRMalhadas)
        Me.frameCC.Controls.Add(Me.optRRamifacadas)
        Me.frameCC.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameCC.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameCC.Location = New System.Drawing.Point(241, 93)
        Me.frameCC.Name = "frameCC"
        Me.frameCC.Size = New System.Drawing.Size(187, 105)
        Me.frameCC.TabIndex = 7
        Me.frameCC.TabStop = False
        Me.frameCC.Text = "Condutos Compostos"
        '
        'frameFinal
        '
        Me.frameFinal.Controls.Add(Me.cmdSair)
        Me.frameFinal.Controls.Add(Me.cmdOk)
        Me.frameFinal.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameFinal.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameFinal.Location = New System.Drawing.Point(12, 204)
        Me.frameFinal.Name = "frameFinal"
        Me.frameFinal.Size = New System.Drawing.Size(416, 65)
        Me.frameFinal.TabIndex = 8
        Me.frameFinal.TabStop = False
        Me.frameFinal.Text = "Comando"
        '
        'cmdSair
        '
        Me.cmdSair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSair.ForeColor = System.Drawing.Color.Black
        Me.cmdSair.Location = New System.Drawing.Point(212, 22)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(112, 30)
        Me.cmdSair.TabIndex = 2
        Me.cmdSair.Text = "Sair"
        Me.cmdSair.UseVisualStyleBackColor = True
        '
        'frmCondutosForcados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(440, 282)
        Me.Controls.Add(Me.frameFinal)
        Me.Controls.Add(Me.frameCC)
        Me.Controls.Add(Me.frameCS)
        Me.Controls.Add(Me.frameCF)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCondutosForcados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Condutos Forçados"
        Me.frameCF.ResumeLayout(False)
        Me.frameCF.PerformLayout()
        Me.frameCS.ResumeLayout(False)
        Me.frameCS.PerformLayout()
        Me.frameCC.ResumeLayout(False)
        Me.frameCC.PerformLayout()
        Me.frameFinal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents optCSimples As System.Windows.Forms.RadioButton
    Friend WithEvents optCCompostos As System.Windows.Forms.RadioButton
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents frameCF As System.Windows.Forms.GroupBox
    Friend WithEvents optRMalhadas As System.Windows.Forms.RadioButton
    Friend WithEvents optRRamifacadas As System.Windows.Forms.RadioButton
    Friend WithEvents frameCS As System.Windows.Forms.GroupBox
    Friend WithEvents frameCC As System.Windows.Forms.GroupBox
    Friend WithEvents optEscPermanente As System.Windows.Forms.RadioButton
    Friend WithEvents frameFinal As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSair As System.Windows.Forms.Button
    Friend WithEvents optEscTransitorio As System.Windows.Forms.RadioButton
End Class
