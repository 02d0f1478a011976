<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSingularidades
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSingularidades))
        Me.frameSing = New System.Windows.Forms.GroupBox
        Me.optTransiCanais = New System.Windows.Forms.RadioButton
        Me.optCurvasCanais = New System.Windows.Forms.RadioButton
        Me.optConfluCanais = New System.Windows.Forms.RadioButton
        Me.frameFinal = New System.Windows.Forms.GroupBox
        Me.cmdSair = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.frameSing.SuspendLayout()
        Me.frameFinal.SuspendLayout()
        Me.SuspendLayout()
        '
        'frameSing
        '
        Me.frameSing.Controls.Add(Me.optTransiCanais)
        Me.frameSing.Controls.Add(Me.optCurvasCanais)
        Me.frameSing.Controls.Add(Me.optConfluCanais)
        Me.frameSing.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameSing.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameSing.Location = New System.Drawing.Point(12, 12)
        Me.frameSing.Name = "frameSing"
        Me.frameSing.Size = New System.Drawing.Size(267, 131)
        Me.frameSing.TabIndex = 0
        Me.frameSing.TabStop = False
        Me.frameSing.Text = "Singularidades"
        '
        'optTransiCanais
        '
        Me.optTransiCanais.AutoSize = True
        Me.optTransiCanais.Enabled = False
        Me.optTransiCanais.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTransiCanais.ForeColor = System.Drawing.Color.Black
        Me.optTransiCanais.Location = New System.Drawing.Point(17, 92)
        Me.optTransiCanais.Name = "optTransiCanais"
        Me.optTransiCanais.Size = New System.Drawing.Size(168, 23)
        Me.optTransiCanais.TabIndex = 2
        Me.optTransiCanais.TabStop = True
        Me.optTransiCanais.Text = "Transições em Canais"
        Me.optTransiCanais.UseVisualStyleBackColor = True
        '
        'optCurvasCanais
        '
        Me.optCurvasCanais.AutoSize = True
        Me.optCurvasCanais.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCurvasCanais.ForeColor = System.Drawing.Color.Black
        Me.optCurvasCanais.Location = New System.Drawing.Point(17, 62)
        Me.optCurvasCanais.Name = "optCurvasCanais"
        Me.optCurvasCanais.Size = New System.Drawing.Size(143, 23)
        Me.optCurvasCanais.TabIndex = 1
        Me.optCurvasCanais.TabStop = True
        Me.optCurvasCanais.Text = "Curvas em Canais"
        Me.optCurvasCanais.UseVisualStyleBackColor = True
        '
        'optConfluCanais
        '
        Me.optConfluCanais.AutoSize = True
        Me.optConfluCanais.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optConfluCanais.ForeColor = System.Drawing.Color.Black
        Me.optConfluCanais.Location = New System.Drawing.Point(17, 32)
        Me.optConfluCanais.Name = "optConfluCanais"
        Me.optConfluCanais.Size = New System.Drawing.Size(171, 23)
        Me.optConfluCanais.TabIndex = 0
        Me.optConfluCanais.TabStop = True
        Me.optConfluCanais.Text = "Confluência de Canais"
        Me.optConfluCanais.UseVisualStyleBackColor = True
        '
        'frameFinal
        '
        Me.frameFinal.Controls.Add(Me.cmdSair)
        Me.frameFinal.Controls.Add(Me.cmdOk)
        Me.frameFinal.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameFinal.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameFinal.Location = New System.Drawing.Point(12, 149)
        Me.frameFinal.Name = "frameFinal"
        Me.frameFinal.Size = New System.Drawing.Size(267, 72)
        Me.frameFinal.TabIndex = 1
        Me.frameFinal.TabStop = False
        Me.frameFinal.Text = "Comando"
        '
        'cmdSair
        '
        Me.cmdSair.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSair.ForeColor = System.Drawing.Color.Black
        Me.cmdSair.Location = New System.Drawing.Point(136, 26)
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
        Me.cmdOk.Location = New System.Drawing.Point(18, 26)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(112, 30)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'frmSingularidades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(291, 234)
        Me.Controls.Add(Me.frameFinal)
        Me.Controls.Add(Me.frameSing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSingularidades"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Singularidades"
        Me.frameSing.ResumeLayout(False)
        Me.frameSing.PerformLayout()
        Me.frameFinal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frameSing As System.Windows.Forms.GroupBox
    Friend WithEvents frameFinal As System.Windows.Forms.GroupBox
    Friend WithEvents optTransiCanais As System.Windows.Forms.RadioButton
    Friend WithEvents optCurvasCanais As System.Windows.Forms.RadioButton
    Friend WithEvents optConfluCanais As System.Windows.Forms.RadioButton
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdSair As System.Windows.Forms.Button
End Class
