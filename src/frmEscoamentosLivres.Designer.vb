<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEscoamentosLivres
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEscoamentosLivres))
        Me.frameEL = New System.Windows.Forms.GroupBox()
        Me.optteste = New System.Windows.Forms.RadioButton()
        Me.optMaxEf = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.optSR = New System.Windows.Forms.RadioButton()
        Me.optCanaisEnro = New System.Windows.Forms.RadioButton()
        Me.optEscTransitorio = New System.Windows.Forms.RadioButton()
        Me.optVariado = New System.Windows.Forms.RadioButton()
        Me.optCritico = New System.Windows.Forms.RadioButton()
        Me.frameSR = New System.Windows.Forms.GroupBox()
        Me.optUniforme = New System.Windows.Forms.RadioButton()
        Me.frameSRV = New System.Windows.Forms.GroupBox()
        Me.optGradualmente = New System.Windows.Forms.RadioButton()
        Me.optBruscamente = New System.Windows.Forms.RadioButton()
        Me.frameRH = New System.Windows.Forms.GroupBox()
        Me.optPosicionamento = New System.Windows.Forms.RadioButton()
        Me.optCaracterizacao = New System.Windows.Forms.RadioButton()
        Me.frameFinal = New System.Windows.Forms.GroupBox()
        Me.cmdSair = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.frameSI = New System.Windows.Forms.GroupBox()
        Me.optirruniforme = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.frameSIV = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.frameEL.SuspendLayout()
        Me.frameSR.SuspendLayout()
        Me.frameSRV.SuspendLayout()
        Me.frameRH.SuspendLayout()
        Me.frameFinal.SuspendLayout()
        Me.frameSI.SuspendLayout()
        Me.frameSIV.SuspendLayout()
        Me.SuspendLayout()
        '
        'frameEL
        '
        Me.frameEL.Controls.Add(Me.optteste)
        Me.frameEL.Controls.Add(Me.optMaxEf)
        Me.frameEL.Controls.Add(Me.RadioButton1)
        Me.frameEL.Controls.Add(Me.optSR)
        Me.frameEL.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameEL.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameEL.Location = New System.Drawing.Point(12, 12)
        Me.frameEL.Name = "frameEL"
        Me.frameEL.Size = New System.Drawing.Size(439, 89)
        Me.frameEL.TabIndex = 0
        Me.frameEL.TabStop = False
        Me.frameEL.Text = "Escoamentos Livres"
        '
        'optteste
        '
        Me.optteste.AutoSize = True
        Me.optteste.Enabled = False
        Me.optteste.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optteste.ForeColor = System.Drawing.Color.Black
        Me.optteste.Location = New System.Drawing.Point(245, 56)
        Me.optteste.Name = "optteste"
        Me.optteste.Size = New System.Drawing.Size(60, 23)
        Me.optteste.TabIndex = 5
        Me.optteste.TabStop = True
        Me.optteste.Text = "teste"
        Me.optteste.UseVisualStyleBackColor = True
        Me.optteste.Visible = False
        '
        'optMaxEf
        '
        Me.optMaxEf.AutoSize = True
        Me.optMaxEf.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMaxEf.ForeColor = System.Drawing.Color.Black
        Me.optMaxEf.Location = New System.Drawing.Point(18, 27)
        Me.optMaxEf.Name = "optMaxEf"
        Me.optMaxEf.Size = New System.Drawing.Size(145, 23)
        Me.optMaxEf.TabIndex = 3
        Me.optMaxEf.TabStop = True
        Me.optMaxEf.Text = "Máxima Eficiência"
        Me.optMaxEf.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.Location = New System.Drawing.Point(18, 60)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(146, 23)
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Seções Irregulares"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'optSR
        '
        Me.optSR.AutoSize = True
        Me.optSR.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSR.ForeColor = System.Drawing.Color.Black
        Me.optSR.Location = New System.Drawing.Point(245, 27)
        Me.optSR.Name = "optSR"
        Me.optSR.Size = New System.Drawing.Size(141, 23)
        Me.optSR.TabIndex = 2
        Me.optSR.TabStop = True
        Me.optSR.Text = "Seções Regulares"
        Me.optSR.UseVisualStyleBackColor = True
        '
        'optCanaisEnro
        '
        Me.optCanaisEnro.AutoSize = True
        Me.optCanaisEnro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCanaisEnro.ForeColor = System.Drawing.Color.Black
        Me.optCanaisEnro.Location = New System.Drawing.Point(18, 143)
        Me.optCanaisEnro.Name = "optCanaisEnro"
        Me.optCanaisEnro.Size = New System.Drawing.Size(184, 23)
        Me.optCanaisEnro.TabIndex = 4
        Me.optCanaisEnro.TabStop = True
        Me.optCanaisEnro.Text = "Canais em Enrocamento"
        Me.optCanaisEnro.UseVisualStyleBackColor = True
        '
        'optEscTransitorio
        '
        Me.optEscTransitorio.AutoSize = True
        Me.optEscTransitorio.Enabled = False
        Me.optEscTransitorio.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEscTransitorio.ForeColor = System.Drawing.Color.Black
        Me.optEscTransitorio.Location = New System.Drawing.Point(18, 114)
        Me.optEscTransitorio.Name = "optEscTransitorio"
        Me.optEscTransitorio.Size = New System.Drawing.Size(193, 23)
        Me.optEscTransitorio.TabIndex = 3
        Me.optEscTransitorio.TabStop = True
        Me.optEscTransitorio.Text = "Escoamentos Transitórios"
        Me.optEscTransitorio.UseVisualStyleBackColor = True
        '
        'optVariado
        '
        Me.optVariado.AutoSize = True
        Me.optVariado.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVariado.ForeColor = System.Drawing.Color.Black
        Me.optVariado.Location = New System.Drawing.Point(18, 85)
        Me.optVariado.Name = "optVariado"
        Me.optVariado.Size = New System.Drawing.Size(76, 23)
        Me.optVariado.TabIndex = 2
        Me.optVariado.TabStop = True
        Me.optVariado.Text = "Variado"
        Me.optVariado.UseVisualStyleBackColor = True
        '
        'optCritico
        '
        Me.optCritico.AutoSize = True
        Me.optCritico.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCritico.ForeColor = System.Drawing.Color.Black
        Me.optCritico.Location = New System.Drawing.Point(18, 56)
        Me.optCritico.Name = "optCritico"
        Me.optCritico.Size = New System.Drawing.Size(69, 23)
        Me.optCritico.TabIndex = 1
        Me.optCritico.TabStop = True
        Me.optCritico.Text = "Crítico"
        Me.optCritico.UseVisualStyleBackColor = True
        '
        'frameSR
        '
        Me.frameSR.Controls.Add(Me.optCanaisEnro)
        Me.frameSR.Controls.Add(Me.optEscTransitorio)
        Me.frameSR.Controls.Add(Me.optUniforme)
        Me.frameSR.Controls.Add(Me.optVariado)
        Me.frameSR.Controls.Add(Me.optCritico)
        Me.frameSR.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameSR.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameSR.Location = New System.Drawing.Point(12, 107)
        Me.frameSR.Name = "frameSR"
        Me.frameSR.Size = New System.Drawing.Size(217, 173)
        Me.frameSR.TabIndex = 0
        Me.frameSR.TabStop = False
        Me.frameSR.Text = "Seções Regulares"
        '
        'optUniforme
        '
        Me.optUniforme.AutoSize = True
        Me.optUniforme.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optUniforme.ForeColor = System.Drawing.Color.Black
        Me.optUniforme.Location = New System.Drawing.Point(18, 27)
        Me.optUniforme.Name = "optUniforme"
        Me.optUniforme.Size = New System.Drawing.Size(87, 23)
        Me.optUniforme.TabIndex = 0
        Me.optUniforme.TabStop = True
        Me.optUniforme.Text = "Uniforme"
        Me.optUniforme.UseVisualStyleBackColor = True
        '
        'frameSRV
        '
        Me.frameSRV.Controls.Add(Me.optGradualmente)
        Me.frameSRV.Controls.Add(Me.optBruscamente)
        Me.frameSRV.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameSRV.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameSRV.Location = New System.Drawing.Point(12, 286)
        Me.frameSRV.Name = "frameSRV"
        Me.frameSRV.Size = New System.Drawing.Size(216, 89)
        Me.frameSRV.TabIndex = 0
        Me.frameSRV.TabStop = False
        Me.frameSRV.Text = "SR - Variado"
        '
        'optGradualmente
        '
        Me.optGradualmente.AutoSize = True
        Me.optGradualmente.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGradualmente.ForeColor = System.Drawing.Color.Black
        Me.optGradualmente.Location = New System.Drawing.Point(22, 27)
        Me.optGradualmente.Name = "optGradualmente"
        Me.optGradualmente.Size = New System.Drawing.Size(119, 23)
        Me.optGradualmente.TabIndex = 4
        Me.optGradualmente.TabStop = True
        Me.optGradualmente.Text = "Gradualmente"
        Me.optGradualmente.UseVisualStyleBackColor = True
        '
        'optBruscamente
        '
        Me.optBruscamente.AutoSize = True
        Me.optBruscamente.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBruscamente.ForeColor = System.Drawing.Color.Black
        Me.optBruscamente.Location = New System.Drawing.Point(22, 56)
        Me.optBruscamente.Name = "optBruscamente"
        Me.optBruscamente.Size = New System.Drawing.Size(112, 23)
        Me.optBruscamente.TabIndex = 5
        Me.optBruscamente.TabStop = True
        Me.optBruscamente.Text = "Bruscamente"
        Me.optBruscamente.UseVisualStyleBackColor = True
        '
        'frameRH
        '
        Me.frameRH.Controls.Add(Me.optPosicionamento)
        Me.frameRH.Controls.Add(Me.optCaracterizacao)
        Me.frameRH.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameRH.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameRH.Location = New System.Drawing.Point(12, 381)
        Me.frameRH.Name = "frameRH"
        Me.frameRH.Size = New System.Drawing.Size(439, 53)
        Me.frameRH.TabIndex = 0
        Me.frameRH.TabStop = False
        Me.frameRH.Text = "Ressalto Hidráulico"
        '
        'optPosicionamento
        '
        Me.optPosicionamento.AutoSize = True
        Me.optPosicionamento.Enabled = False
        Me.optPosicionamento.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPosicionamento.ForeColor = System.Drawing.Color.Black
        Me.optPosicionamento.Location = New System.Drawing.Point(245, 26)
        Me.optPosicionamento.Name = "optPosicionamento"
        Me.optPosicionamento.Size = New System.Drawing.Size(130, 23)
        Me.optPosicionamento.TabIndex = 5
        Me.optPosicionamento.TabStop = True
        Me.optPosicionamento.Text = "Posicionamento"
        Me.optPosicionamento.UseVisualStyleBackColor = True
        '
        'optCaracterizacao
        '
        Me.optCaracterizacao.AutoSize = True
        Me.optCaracterizacao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCaracterizacao.ForeColor = System.Drawing.Color.Black
        Me.optCaracterizacao.Location = New System.Drawing.Point(18, 26)
        Me.optCaracterizacao.Name = "optCaracterizacao"
        Me.optCaracterizacao.Size = New System.Drawing.Size(123, 23)
        Me.optCaracterizacao.TabIndex = 4
        Me.optCaracterizacao.TabStop = True
        Me.optCaracterizacao.Text = "Caracterização"
        Me.optCaracterizacao.UseVisualStyleBackColor = True
        '
        'frameFinal
        '
        Me.frameFinal.Controls.Add(Me.cmdSair)
        Me.frameFinal.Controls.Add(Me.cmdOk)
        Me.frameFinal.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameFinal.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameFinal.Location = New System.Drawing.Point(12, 438)
        Me.frameFinal.Name = "frameFinal"
        Me.frameFinal.Size = New System.Drawing.Size(439, 63)
        Me.frameFinal.TabIndex = 1
        Me.frameFinal.TabStop = False
        Me.frameFinal.Text = "Comandos"
        '
        'cmdSair
        '
        Me.cmdSair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSair.ForeColor = System.Drawing.Color.Black
        Me.cmdSair.Location = New System.Drawing.Point(221, 21)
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
        Me.cmdOk.Location = New System.Drawing.Point(103, 21)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(112, 30)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'frameSI
        '
        Me.frameSI.Controls.Add(Me.optirruniforme)
        Me.frameSI.Controls.Add(Me.RadioButton5)
        Me.frameSI.Controls.Add(Me.RadioButton6)
        Me.frameSI.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameSI.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameSI.Location = New System.Drawing.Point(235, 107)
        Me.frameSI.Name = "frameSI"
        Me.frameSI.Size = New System.Drawing.Size(217, 173)
        Me.frameSI.TabIndex = 2
        Me.frameSI.TabStop = False
        Me.frameSI.Text = "Seções Irregulares"
        '
        'optirruniforme
        '
        Me.optirruniforme.AutoSize = True
        Me.optirruniforme.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optirruniforme.ForeColor = System.Drawing.Color.Black
        Me.optirruniforme.Location = New System.Drawing.Point(22, 56)
        Me.optirruniforme.Name = "optirruniforme"
        Me.optirruniforme.Size = New System.Drawing.Size(87, 23)
        Me.optirruniforme.TabIndex = 0
        Me.optirruniforme.TabStop = True
        Me.optirruniforme.Text = "Uniforme"
        Me.optirruniforme.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Enabled = False
        Me.RadioButton5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.Color.Black
        Me.RadioButton5.Location = New System.Drawing.Point(22, 114)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(76, 23)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Variado"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Enabled = False
        Me.RadioButton6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.ForeColor = System.Drawing.Color.Black
        Me.RadioButton6.Location = New System.Drawing.Point(22, 85)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(69, 23)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Crítico"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'frameSIV
        '
        Me.frameSIV.Controls.Add(Me.RadioButton2)
        Me.frameSIV.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameSIV.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameSIV.Location = New System.Drawing.Point(235, 286)
        Me.frameSIV.Name = "frameSIV"
        Me.frameSIV.Size = New System.Drawing.Size(216, 89)
        Me.frameSIV.TabIndex = 6
        Me.frameSIV.TabStop = False
        Me.frameSIV.Text = "SI - Variado"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.Location = New System.Drawing.Point(22, 40)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(119, 23)
        Me.RadioButton2.TabIndex = 4
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Gradualmente"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'frmEscoamentosLivres
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(463, 513)
        Me.Controls.Add(Me.frameSIV)
        Me.Controls.Add(Me.frameSI)
        Me.Controls.Add(Me.frameFinal)
        Me.Controls.Add(Me.frameRH)
        Me.Controls.Add(Me.frameSRV)
        Me.Controls.Add(Me.frameSR)
        Me.Controls.Add(Me.frameEL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEscoamentosLivres"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamentos Livres"
        Me.frameEL.ResumeLayout(False)
        Me.frameEL.PerformLayout()
        Me.frameSR.ResumeLayout(False)
        Me.frameSR.PerformLayout()
        Me.frameSRV.ResumeLayout(False)
        Me.frameSRV.PerformLayout()
        Me.frameRH.ResumeLayout(False)
        Me.frameRH.PerformLayout()
        Me.frameFinal.ResumeLayout(False)
        Me.frameSI.ResumeLayout(False)
        Me.frameSI.PerformLayout()
        Me.frameSIV.ResumeLayout(False)
        Me.frameSIV.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frameEL As System.Windows.Forms.GroupBox
    Friend WithEvents frameSR As System.Windows.Forms.GroupBox
    Friend WithEvents optVariado As System.Windows.Forms.RadioButton
    Friend WithEvents optCritico As System.Windows.Forms.RadioButton
    Friend WithEvents frameSRV As System.Windows.Forms.GroupBox
    Friend WithEvents optSR As System.Windows.Forms.RadioButton
    Friend WithEvents optMaxEf As System.Windows.Forms.RadioButton
    Friend WithEvents optGradualmente As System.Windows.Forms.RadioButton
    Friend WithEvents optBruscamente As System.Windows.Forms.RadioButton
    Friend WithEvents frameRH As System.Windows.Forms.GroupBox
    Friend WithEvents frameFinal As System.Windows.Forms.GroupBox
    Friend WithEvents optCaracterizacao As System.Windows.Forms.RadioButton
    Friend WithEvents optPosicionamento As System.Windows.Forms.RadioButton
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents optCanaisEnro As System.Windows.Forms.RadioButton
    Friend WithEvents optEscTransitorio As System.Windows.Forms.RadioButton
    Friend WithEvents cmdSair As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents optUniforme As System.Windows.Forms.RadioButton
    Friend WithEvents frameSI As System.Windows.Forms.GroupBox
    Friend WithEvents optirruniforme As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents frameSIV As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents optteste As System.Windows.Forms.RadioButton
End Class
