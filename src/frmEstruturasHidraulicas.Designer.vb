<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEstruturasHidraulicas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEstruturasHidraulicas))
        Me.frameEH = New System.Windows.Forms.GroupBox
        Me.optBaciasDissipacaoEnro = New System.Windows.Forms.RadioButton
        Me.optBaciasDissipacao = New System.Windows.Forms.RadioButton
        Me.optBueiros = New System.Windows.Forms.RadioButton
        Me.optVertedores = New System.Windows.Forms.RadioButton
        Me.optPontes = New System.Windows.Forms.RadioButton
        Me.optEscoamentoDegraus = New System.Windows.Forms.RadioButton
        Me.frameFinal = New System.Windows.Forms.GroupBox
        Me.cmdSair = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.framED = New System.Windows.Forms.GroupBox
        Me.optQS = New System.Windows.Forms.RadioButton
        Me.optRE = New System.Windows.Forms.RadioButton
        Me.optSF = New System.Windows.Forms.RadioButton
        Me.optNF = New System.Windows.Forms.RadioButton
        Me.optCTD = New System.Windows.Forms.RadioButton
        Me.frameEH.SuspendLayout()
        Me.frameFinal.SuspendLayout()
        Me.framED.SuspendLayout()
        Me.SuspendLayout()
        '
        'frameEH
        '
        Me.frameEH.Controls.Add(Me.optBaciasDissipacaoEnro)
        Me.frameEH.Controls.Add(Me.optBaciasDissipacao)
        Me.frameEH.Controls.Add(Me.optBueiros)
        Me.frameEH.Controls.Add(Me.optVertedores)
        Me.frameEH.Controls.Add(Me.optPontes)
        Me.frameEH.Controls.Add(Me.optEscoamentoDegraus)
        Me.frameEH.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameEH.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameEH.Location = New System.Drawing.Point(12, 12)
        Me.frameEH.Name = "frameEH"
        Me.frameEH.Size = New System.Drawing.Size(507, 152)
        Me.frameEH.TabIndex = 0
        Me.frameEH.TabStop = False
        Me.frameEH.Text = "Estruturas Hidráulicas"
        '
        'optBaciasDissipacaoEnro
        '
        Me.optBaciasDissipacaoEnro.AutoSize = True
        Me.optBaciasDissipacaoEnro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaciasDissipacaoEnro.ForeColor = System.Drawing.Color.Black
        Me.optBaciasDissipacaoEnro.Location = New System.Drawing.Point(214, 111)
        Me.optBaciasDissipacaoEnro.Name = "optBaciasDissipacaoEnro"
        Me.optBaciasDissipacaoEnro.Size = New System.Drawing.Size(278, 23)
        Me.optBaciasDissipacaoEnro.TabIndex = 6
        Me.optBaciasDissipacaoEnro.TabStop = True
        Me.optBaciasDissipacaoEnro.Text = "Bacias de Dissipação em Enrocamento"
        Me.optBaciasDissipacaoEnro.UseVisualStyleBackColor = True
        '
        'optBaciasDissipacao
        '
        Me.optBaciasDissipacao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBaciasDissipacao.ForeColor = System.Drawing.Color.Black
        Me.optBaciasDissipacao.Location = New System.Drawing.Point(24, 99)
        Me.optBaciasDissipacao.Name = "optBaciasDissipacao"
        Me.optBaciasDissipacao.Size = New System.Drawing.Size(184, 46)
        Me.optBaciasDissipacao.TabIndex = 4
        Me.optBaciasDissipacao.TabStop = True
        Me.optBaciasDissipacao.Text = "Bacias de Dissipação por Ressalto Hidráulico"
        Me.optBaciasDissipacao.UseVisualStyleBackColor = True
        '
        'optBueiros
        '
        Me.optBueiros.AutoSize = True
        Me.optBueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBueiros.ForeColor = System.Drawing.Color.Black
        Me.optBueiros.Location = New System.Drawing.Point(24, 32)
        Me.optBueiros.Name = "optBueiros"
        Me.optBueiros.Size = New System.Drawing.Size(76, 23)
        Me.optBueiros.TabIndex = 1
        Me.optBueiros.TabStop = True
        Me.optBueiros.Text = "Bueiros"
        Me.optBueiros.UseVisualStyleBackColor = True
        '
        'optVertedores
        '
        Me.optVertedores.AutoSize = True
        Me.optVertedores.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVertedores.ForeColor = System.Drawing.Color.Black
        Me.optVertedores.Location = New System.Drawing.Point(24, 71)
        Me.optVertedores.Name = "optVertedores"
        Me.optVertedores.Size = New System.Drawing.Size(97, 23)
        Me.optVertedores.TabIndex = 3
        Me.optVertedores.TabStop = True
        Me.optVertedores.Text = "Vertedores"
        Me.optVertedores.UseVisualStyleBackColor = True
        '
        'optPontes
        '
        Me.optPontes.AutoSize = True
        Me.optPontes.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPontes.ForeColor = System.Drawing.Color.Black
        Me.optPontes.Location = New System.Drawing.Point(214, 32)
        Me.optPontes.Name = "optPontes"
        Me.optPontes.Size = New System.Drawing.Size(71, 23)
        Me.optPontes.TabIndex = 2
        Me.optPontes.TabStop = True
        Me.optPontes.Text = "Pontes"
        Me.optPontes.UseVisualStyleBackColor = True
        '
        'optEscoamentoDegraus
        '
        Me.optEscoamentoDegraus.AutoSize = True
        Me.optEscoamentoDegraus.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEscoamentoDegraus.ForeColor = System.Drawing.Color.Black
        Me.optEscoamentoDegraus.Location = New System.Drawing.Point(214, 71)
        Me.optEscoamentoDegraus.Name = "optEscoamentoDegraus"
        Me.optEscoamentoDegraus.Size = New System.Drawing.Size(188, 23)
        Me.optEscoamentoDegraus.TabIndex = 5
        Me.optEscoamentoDegraus.TabStop = True
        Me.optEscoamentoDegraus.Text = "Escoamento em Degraus"
        Me.optEscoamentoDegraus.UseVisualStyleBackColor = True
        '
        'frameFinal
        '
        Me.frameFinal.Controls.Add(Me.cmdSair)
        Me.frameFinal.Controls.Add(Me.cmdOk)
        Me.frameFinal.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameFinal.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameFinal.Location = New System.Drawing.Point(12, 298)
        Me.frameFinal.Name = "frameFinal"
        Me.frameFinal.Size = New System.Drawing.Size(507, 67)
        Me.frameFinal.TabIndex = 1
        Me.frameFinal.TabStop = False
        Me.frameFinal.Text = "Comando"
        '
        'cmdSair
        '
        Me.cmdSair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSair.ForeColor = System.Drawing.Color.Black
        Me.cmdSair.Location = New System.Drawing.Point(255, 24)
        Me.cmdSair.Name = "cmdSair"
        Me.cmdSair.Size = New System.Drawing.Size(112, 30)
        Me.cmdSair.TabIndex = 2
        Me.cmdSair.Text = "Sair"
        Me.cmdSair.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(137, 24)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(112, 30)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'framED
        '
        Me.framED.Controls.Add(Me.optQS)
        Me.framED.Controls.Add(Me.optRE)
        Me.framED.Controls.Add(Me.optSF)
        Me.framED.Controls.Add(Me.optNF)
        Me.framED.Controls.Add(Me.optCTD)
        Me.framED.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.framED.ForeColor = System.Drawing.Color.MediumBlue
        Me.framED.Location = New System.Drawing.Point(12, 170)
        Me.framED.Name = "framED"
        Me.framED.Size = New System.Drawing.Size(507, 122)
        Me.framED.TabIndex = 7
        Me.framED.TabStop = False
        Me.framED.Text = "Escoamento em Degraus"
        '
        'optQS
        '
        Me.optQS.AutoSize = True
        Me.optQS.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optQS.ForeColor = System.Drawing.Color.Black
        Me.optQS.Location = New System.Drawing.Point(24, 85)
        Me.optQS.Name = "optQS"
        Me.optQS.Size = New System.Drawing.Size(148, 23)
        Me.optQS.TabIndex = 6
        Me.optQS.TabStop = True
        Me.optQS.Text = "Quedas Singulares"
        Me.optQS.UseVisualStyleBackColor = True
        '
        'optRE
        '
        Me.optRE.AutoSize = True
        Me.optRE.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRE.ForeColor = System.Drawing.Color.Black
        Me.optRE.Location = New System.Drawing.Point(214, 27)
        Me.optRE.Name = "optRE"
        Me.optRE.Size = New System.Drawing.Size(261, 23)
        Me.optRE.TabIndex = 1
        Me.optRE.TabStop = True
        Me.optRE.Text = "Regime de Escoamento em Degraus"
        Me.optRE.UseVisualStyleBackColor = True
        '
        'optSF
        '
        Me.optSF.AutoSize = True
        Me.optSF.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSF.ForeColor = System.Drawing.Color.Black
        Me.optSF.Location = New System.Drawing.Point(24, 56)
        Me.optSF.Name = "optSF"
        Me.optSF.Size = New System.Drawing.Size(176, 23)
        Me.optSF.TabIndex = 3
        Me.optSF.TabStop = True
        Me.optSF.Text = "Regime Skimming Flow"
        Me.optSF.UseVisualStyleBackColor = True
        '
        'optNF
        '
        Me.optNF.AutoSize = True
        Me.optNF.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNF.ForeColor = System.Drawing.Color.Black
        Me.optNF.Location = New System.Drawing.Point(24, 27)
        Me.optNF.Name = "optNF"
        Me.optNF.Size = New System.Drawing.Size(156, 23)
        Me.optNF.TabIndex = 2
        Me.optNF.TabStop = True
        Me.optNF.Text = "Regime Nappe Flow"
        Me.optNF.UseVisualStyleBackColor = True
        '
        'optCTD
        '
        Me.optCTD.AutoSize = True
        Me.optCTD.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCTD.ForeColor = System.Drawing.Color.Black
        Me.optCTD.Location = New System.Drawing.Point(214, 56)
        Me.optCTD.Name = "optCTD"
        Me.optCTD.Size = New System.Drawing.Size(218, 23)
        Me.optCTD.TabIndex = 5
        Me.optCTD.TabStop = True
        Me.optCTD.Text = "Canais com Trechos Distintos"
        Me.optCTD.UseVisualStyleBackColor = True
        '
        'frmEstruturasHidraulicas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(531, 377)
        Me.Controls.Add(Me.framED)
        Me.Controls.Add(Me.frameFinal)
        Me.Controls.Add(Me.frameEH)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEstruturasHidraulicas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estruturas Hidráulicas"
        Me.frameEH.ResumeLayout(False)
        Me.frameEH.PerformLayout()
        Me.frameFinal.ResumeLayout(False)
        Me.framED.ResumeLayout(False)
        Me.framED.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frameEH As System.Windows.Forms.GroupBox
    Friend WithEvents optEscoamentoDegraus As System.Windows.Forms.RadioButton
    Friend WithEvents optBaciasDissipacao As System.Windows.Forms.RadioButton
    Friend WithEvents optBueiros As System.Windows.Forms.RadioButton
    Friend WithEvents optVertedores As System.Windows.Forms.RadioButton
    Friend WithEvents optPontes As System.Windows.Forms.RadioButton
    Friend WithEvents frameFinal As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents optBaciasDissipacaoEnro As System.Windows.Forms.RadioButton
    Friend WithEvents cmdSair As System.Windows.Forms.Button
    Friend WithEvents framED As System.Windows.Forms.GroupBox
    Friend WithEvents optRE As System.Windows.Forms.RadioButton
    Friend WithEvents optSF As System.Windows.Forms.RadioButton
    Friend WithEvents optNF As System.Windows.Forms.RadioButton
    Friend WithEvents optCTD As System.Windows.Forms.RadioButton
    Friend WithEvents optQS As System.Windows.Forms.RadioButton
End Class
