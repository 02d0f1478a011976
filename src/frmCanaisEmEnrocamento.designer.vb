Partial Class frmCanaisEmEnrocamento
    Inherits System.Windows.Forms.Form

    'NOTE: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCanaisEmEnrocamento))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SSTabCanaisEnrocamento = New System.Windows.Forms.TabControl()
        Me._SSTabCanaisEnrocamento0 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cmdCalcular = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.frameEntradaDados = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdCu = New System.Windows.Forms.Button()
        Me.txtCu = New System.Windows.Forms.TextBox()
        Me.lblCu = New System.Windows.Forms.Label()
        Me.txtBaseMenor = New System.Windows.Forms.TextBox()
        Me.txtInclinacaoLateral = New System.Windows.Forms.TextBox()
        Me.txtDeclividade = New System.Windows.Forms.TextBox()
        Me.txtVazaoProjeto = New System.Windows.Forms.TextBox()
        Me.lblDeclividade = New System.Windows.Forms.Label()
        Me.lblInclinacaoLateral = New System.Windows.Forms.Label()
        Me.lblBaseMenor = New System.Windows.Forms.Label()
        Me.lblVazaoProjeto = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmdInfo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._SSTabCanaisEnrocamento1 = New System.Windows.Forms.TabPage()
        Me.frameDmaxDmin = New System.Windows.Forms.GroupBox()
        Me.txtd100Adotado = New System.Windows.Forms.TextBox()
        Me.lblD100Resp = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtd0Adotado = New System.Windows.Forms.TextBox()
        Me.lblD0Resp = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmdCalcResultados = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtd50Adotado = New System.Windows.Forms.TextBox()
        Me.lblD50Resp = New System.Windows.Forms.Label()
        Me.cmdOkD50 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmdTerminar = New System.Windows.Forms.Button()
        Me.cmdRelatorio = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblEenroc2Resp = New System.Windows.Forms.Label()
        Me.lblVelocidadeEscoamento = New System.Windows.Forms.Label()
        Me.lblVelocidadeEscoamentoResp = New System.Windows.Forms.Label()
        Me.cmdManningHelp = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblNumeroManning = New System.Windows.Forms.Label()
        Me.lblNumeroManningResp = New System.Windows.Forms.Label()
        Me.lblEenrocamento = New System.Windows.Forms.Label()
        Me.lblEenrocamentoResp = New System.Windows.Forms.Label()
        Me.lblBaseSuperior = New System.Windows.Forms.Label()
        Me.lblBaseSuperiorResp = New System.Windows.Forms.Label()
        Me.lblBaseInferior = New System.Windows.Forms.Label()
        Me.lblBaseInferiorResp = New System.Windows.Forms.Label()
        Me.PictureTrapezoidal = New System.Windows.Forms.PictureBox()
        Me.lblProfNormal = New System.Windows.Forms.Label()
        Me.lblProfNormalResp = New System.Windows.Forms.Label()
        Me._SSTabCanaisEnrocamento2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmdTerminar2 = New System.Windows.Forms.Button()
        Me.cmdExportarExcel = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSTabCanaisEnrocamento.SuspendLayout()
        Me._SSTabCanaisEnrocamento0.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.frameEntradaDados.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me._SSTabCanaisEnrocamento1.SuspendLayout()
        Me.frameDmaxDmin.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureTrapezoidal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabCanaisEnrocamento2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabCanaisEnrocamento
        '
        Me.SSTabCanaisEnrocamento.Controls.Add(Me._SSTabCanaisEnrocamento0)
        Me.SSTabCanaisEnrocamento.Controls.Add(Me._SSTabCanaisEnrocamento1)
        Me.SSTabCanaisEnrocamento.Controls.Add(Me._SSTabCanaisEnrocamento2)
        Me.SSTabCanaisEnrocamento.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabCanaisEnrocamento.Location = New System.Drawing.Point(0, 0)
        Me.SSTabCanaisEnrocamento.Name = "SSTabCanaisEnrocamento"
        Me.SSTabCanaisEnrocamento.SelectedIndex = 0
        Me.SSTabCanaisEnrocamento.Size = New System.Drawing.Size(573, 624)
        Me.SSTabCanaisEnrocamento.TabIndex = 1
        '
        '_SSTabCanaisEnrocamento0
        '
        Me._SSTabCanaisEnrocamento0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabCanaisEnrocamento0.Controls.Add(Me.GroupBox3)
        Me._SSTabCanaisEnrocamento0.Controls.Add(Me.frameEntradaDados)
        Me._SSTabCanaisEnrocamento0.Controls.Add(Me.GroupBox1)
        Me._SSTabCanaisEnrocamento0.Location = New System.Drawing.Point(4, 27)
        Me._SSTabCanaisEnrocamento0.Name = "_SSTabCanaisEnrocamento0"
        Me._SSTabCanaisEnrocamento0.Padding = New System.Windows.Forms.Padding(3)
        Me._SSTabCanaisEnrocamento0.Size = New System.Drawing.Size(565, 593)
        Me._SSTabCanaisEnrocamento0.TabIndex = 0
        Me._SSTabCanaisEnrocamento0.Text = "Dados"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdCancelar)
        Me.GroupBox3.Controls.Add(Me.cmdCalcular)
        Me.GroupBox3.Controls.Add(Me.cmdOk)
        Me.GroupBox3.Controls.Add(Me.ProgressBar1)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(8, 411)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(545, 172)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comandos"
        '
        'cmdCancelar
        '
        Me.cmdCancelar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar.Location = New System.Drawing.Point(274, 50)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar.TabIndex = 9
        Me.cmdCancelar.Text = "&Cancelar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cmdCalcular
        '
        Me.cmdCalcular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcular.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular.Location = New System.Drawing.Point(156, 50)
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular.TabIndex = 7
        Me.cmdCalcular.Text = "C&alcular"
        Me.cmdCalcular.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(231, 115)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 8
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(156, 86)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(230, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 17
        '
        'frameEntradaDados
        '
        Me.frameEntradaDados.Controls.Add(Me.Label4)
        Me.frameEntradaDados.Controls.Add(Me.cmdCu)
        Me.frameEntradaDados.Controls.Add(Me.txtCu)
        Me.frameEntradaDados.Controls.Add(Me.lblCu)
        Me.frameEntradaDados.Controls.Add(Me.txtBaseMenor)
        Me.frameEntradaDados.Controls.Add(Me.txtInclinacaoLateral)
        Me.frameEntradaDados.Controls.Add(Me.txtDeclividade)
        Me.frameEntradaDados.Controls.Add(Me.txtVazaoProjeto)
        Me.frameEntradaDados.Controls.Add(Me.lblDeclividade)
        Me.frameEntradaDados.Controls.Add(Me.lblInclinacaoLateral)
        Me.frameEntradaDados.Controls.Add(Me.lblBaseMenor)
        Me.frameEntradaDados.Controls.Add(Me.lblVazaoProjeto)
        Me.frameEntradaDados.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameEntradaDados.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameEntradaDados.Location = New System.Drawing.Point(8, 192)
        Me.frameEntradaDados.Name = "frameEntradaDados"
        Me.frameEntradaDados.Size = New System.Drawing.Size(545, 213)
        Me.frameEntradaDados.TabIndex = 2
        Me.frameEntradaDados.TabStop = False
        Me.frameEntradaDados.Text = "Dados Necessários"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(291, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 14)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "u"
        '
        'cmdCu
        '
        Me.cmdCu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCu.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCu.Enabled = False
        Me.cmdCu.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCu.Image = CType(resources.GetObject("cmdCu.Image"), System.Drawing.Image)
        Me.cmdCu.Location = New System.Drawing.Point(455, 164)
        Me.cmdCu.Name = "cmdCu"
        Me.cmdCu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCu.Size = New System.Drawing.Size(24, 25)
        Me.cmdCu.TabIndex = 6
        Me.cmdCu.UseVisualStyleBackColor = False
        '
        'txtCu
        '
        Me.txtCu.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCu.Location = New System.Drawing.Point(320, 162)
        Me.txtCu.Name = "txtCu"
        Me.txtCu.Size = New System.Drawing.Size(129, 27)
        Me.txtCu.TabIndex = 5
        '
        'lblCu
        '
        Me.lblCu.AutoSize = True
        Me.lblCu.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCu.ForeColor = System.Drawing.Color.Black
        Me.lblCu.Location = New System.Drawing.Point(77, 170)
        Me.lblCu.Name = "lblCu"
        Me.lblCu.Size = New System.Drawing.Size(220, 19)
        Me.lblCu.TabIndex = 18
        Me.lblCu.Text = "Coeficiente de Uniformidade -  C"
        '
        'txtBaseMenor
        '
        Me.txtBaseMenor.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaseMenor.Location = New System.Drawing.Point(320, 69)
        Me.txtBaseMenor.Name = "txtBaseMenor"
        Me.txtBaseMenor.Size = New System.Drawing.Size(129, 27)
        Me.txtBaseMenor.TabIndex = 2
        '
        'txtInclinacaoLateral
        '
        Me.txtInclinacaoLateral.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInclinacaoLateral.Location = New System.Drawing.Point(320, 100)
        Me.txtInclinacaoLateral.Name = "txtInclinacaoLateral"
        Me.txtInclinacaoLateral.Size = New System.Drawing.Size(129, 27)
        Me.txtInclinacaoLateral.TabIndex = 3
        '
        'txtDeclividade
        '
        Me.txtDeclividade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeclividade.Location = New System.Drawing.Point(320, 131)
        Me.txtDeclividade.Name = "txtDeclividade"
        Me.txtDeclividade.Size = New System.Drawing.Size(129, 27)
        Me.txtDeclividade.TabIndex = 4
        '
        'txtVazaoProjeto
        '
        Me.txtVazaoProjeto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazaoProjeto.Location = New System.Drawing.Point(320, 38)
        Me.txtVazaoProjeto.Name = "txtVazaoProjeto"
        Me.txtVazaoProjeto.Size = New System.Drawing.Size(129, 27)
        Me.txtVazaoProjeto.TabIndex = 0
        '
        'lblDeclividade
        '
        Me.lblDeclividade.AutoSize = True
        Me.lblDeclividade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeclividade.ForeColor = System.Drawing.Color.Black
        Me.lblDeclividade.Location = New System.Drawing.Point(77, 139)
        Me.lblDeclividade.Name = "lblDeclividade"
        Me.lblDeclividade.Size = New System.Drawing.Size(146, 19)
        Me.lblDeclividade.TabIndex = 4
        Me.lblDeclividade.Text = "Declividade - I (m/m)"
        '
        'lblInclinacaoLateral
        '
        Me.lblInclinacaoLateral.AutoSize = True
        Me.lblInclinacaoLateral.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInclinacaoLateral.ForeColor = System.Drawing.Color.Black
        Me.lblInclinacaoLateral.Location = New System.Drawing.Point(77, 108)
        Me.lblInclinacaoLateral.Name = "lblInclinacaoLateral"
        Me.lblInclinacaoLateral.Size = New System.Drawing.Size(180, 19)
        Me.lblInclinacaoLateral.TabIndex = 3
        Me.lblInclinacaoLateral.Text = "Inclinação Lateral - Z (h/v)"
        '
        'lblBaseMenor
        '
        Me.lblBaseMenor.AutoSize = True
        Me.lblBaseMenor.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseMenor.ForeColor = System.Drawing.Color.Black
        Me.lblBaseMenor.Location = New System.Drawing.Point(77, 77)
        Me.lblBaseMenor.Name = "lblBaseMenor"
        Me.lblBaseMenor.Size = New System.Drawing.Size(156, 19)
        Me.lblBaseMenor.TabIndex = 2
        Me.lblBaseMenor.Text = "Largura Inferior - b (m)"
        '
        'lblVazaoProjeto
        '
        Me.lblVazaoProjeto.AutoSize = True
        Me.lblVazaoProjeto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoProjeto.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoProjeto.Location = New System.Drawing.Point(77, 46)
        Me.lblVazaoProjeto.Name = "lblVazaoProjeto"
        Me.lblVazaoProjeto.Size = New System.Drawing.Size(191, 19)
        Me.lblVazaoProjeto.TabIndex = 0
        Me.lblVazaoProjeto.Text = "Vazão de Projeto - Qp (m³/s)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.cmdInfo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(545, 180)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Referência"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(226, 57)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 18)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "et al."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(478, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 18)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "et al."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(365, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 18)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "et al."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(114, 93)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 18)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "et al."
        '
        'cmdInfo
        '
        Me.cmdInfo.Image = CType(resources.GetObject("cmdInfo.Image"), System.Drawing.Image)
        Me.cmdInfo.Location = New System.Drawing.Point(476, 137)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.Size = New System.Drawing.Size(33, 33)
        Me.cmdInfo.TabIndex = 2
        Me.cmdInfo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(533, 136)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        '_SSTabCanaisEnrocamento1
        '
        Me._SSTabCanaisEnrocamento1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabCanaisEnrocamento1.Controls.Add(Me.frameDmaxDmin)
        Me._SSTabCanaisEnrocamento1.Controls.Add(Me.GroupBox2)
        Me._SSTabCanaisEnrocamento1.Controls.Add(Me.GroupBox6)
        Me._SSTabCanaisEnrocamento1.Controls.Add(Me.GroupBox5)
        Me._SSTabCanaisEnrocamento1.Location = New System.Drawing.Point(4, 27)
        Me._SSTabCanaisEnrocamento1.Name = "_SSTabCanaisEnrocamento1"
        Me._SSTabCanaisEnrocamento1.Padding = New System.Windows.Forms.Padding(3)
        Me._SSTabCanaisEnrocamento1.Size = New System.Drawing.Size(565, 593)
        Me._SSTabCanaisEnrocamento1.TabIndex = 1
        Me._SSTabCanaisEnrocamento1.Text = "Resultados"
        '
        'frameDmaxDmin
        '
        Me.frameDmaxDmin.Controls.Add(Me.txtd100Adotado)
        Me.frameDmaxDmin.Controls.Add(Me.lblD100Resp)
        Me.frameDmaxDmin.Controls.Add(Me.Label13)
        Me.frameDmaxDmin.Controls.Add(Me.Label14)
        Me.frameDmaxDmin.Controls.Add(Me.Label15)
        Me.frameDmaxDmin.Controls.Add(Me.Label16)
        Me.frameDmaxDmin.Controls.Add(Me.txtd0Adotado)
        Me.frameDmaxDmin.Controls.Add(Me.lblD0Resp)
        Me.frameDmaxDmin.Controls.Add(Me.Label8)
        Me.frameDmaxDmin.Controls.Add(Me.Label9)
        Me.frameDmaxDmin.Controls.Add(Me.Label10)
        Me.frameDmaxDmin.Controls.Add(Me.Label11)
        Me.frameDmaxDmin.Controls.Add(Me.cmdCalcResultados)
        Me.frameDmaxDmin.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameDmaxDmin.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameDmaxDmin.Location = New System.Drawing.Point(236, 6)
        Me.frameDmaxDmin.Name = "frameDmaxDmin"
        Me.frameDmaxDmin.Size = New System.Drawing.Size(316, 119)
        Me.frameDmaxDmin.TabIndex = 60
        Me.frameDmaxDmin.TabStop = False
        Me.frameDmaxDmin.Text = "Definição do D0 e D100 (m)"
        '
        'txtd100Adotado
        '
        Me.txtd100Adotado.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtd100Adotado.Location = New System.Drawing.Point(123, 89)
        Me.txtd100Adotado.Multiline = True
        Me.txtd100Adotado.Name = "txtd100Adotado"
        Me.txtd100Adotado.Size = New System.Drawing.Size(67, 23)
        Me.txtd100Adotado.TabIndex = 2
        '
        'lblD100Resp
        '
        Me.lblD100Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD100Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblD100Resp.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD100Resp.ForeColor = System.Drawing.Color.Black
        Me.lblD100Resp.Location = New System.Drawing.Point(123, 38)
        Me.lblD100Resp.Name = "lblD100Resp"
        Me.lblD100Resp.Size = New System.Drawing.Size(67, 23)
        Me.lblD100Resp.TabIndex = 88
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(130, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 13)
        Me.Label13.TabIndex = 87
        Me.Label13.Text = "100"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(120, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 15)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "D        Adotado"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(127, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 13)
        Me.Label15.TabIndex = 85
        Me.Label15.Text = "100"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(117, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 15)
        Me.Label16.TabIndex = 84
        Me.Label16.Text = "D        Calculado"
        '
        'txtd0Adotado
        '
        Me.txtd0Adotado.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtd0Adotado.Location = New System.Drawing.Point(15, 90)
        Me.txtd0Adotado.Multiline = True
        Me.txtd0Adotado.Name = "txtd0Adotado"
        Me.txtd0Adotado.Size = New System.Drawing.Size(67, 23)
        Me.txtd0Adotado.TabIndex = 1
        '
        'lblD0Resp
        '
        Me.lblD0Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD0Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblD0Resp.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD0Resp.ForeColor = System.Drawing.Color.Black
        Me.lblD0Resp.Location = New System.Drawing.Point(15, 39)
        Me.lblD0Resp.Name = "lblD0Resp"
        Me.lblD0Resp.Size = New System.Drawing.Size(67, 23)
        Me.lblD0Resp.TabIndex = 82
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(22, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(12, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 15)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "D    Adotado"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(19, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(9, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 15)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "D    Calculado"
        '
        'cmdCalcResultados
        '
        Me.cmdCalcResultados.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcResultados.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcResultados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcResultados.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcResultados.Location = New System.Drawing.Point(212, 52)
        Me.cmdCalcResultados.Name = "cmdCalcResultados"
        Me.cmdCalcResultados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcResultados.Size = New System.Drawing.Size(87, 30)
        Me.cmdCalcResultados.TabIndex = 3
        Me.cmdCalcResultados.Text = "Calcular"
        Me.cmdCalcResultados.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtd50Adotado)
        Me.GroupBox2.Controls.Add(Me.lblD50Resp)
        Me.GroupBox2.Controls.Add(Me.cmdOkD50)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(222, 119)
        Me.GroupBox2.TabIndex = 59
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Definição do D50 (m)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(131, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "50"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(121, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 15)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "D      Adotado"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(19, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "50"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 15)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "D      Calculado"
        '
        'txtd50Adotado
        '
        Me.txtd50Adotado.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtd50Adotado.Location = New System.Drawing.Point(128, 55)
        Me.txtd50Adotado.Multiline = True
        Me.txtd50Adotado.Name = "txtd50Adotado"
        Me.txtd50Adotado.Size = New System.Drawing.Size(67, 23)
        Me.txtd50Adotado.TabIndex = 0
        '
        'lblD50Resp
        '
        Me.lblD50Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD50Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblD50Resp.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD50Resp.ForeColor = System.Drawing.Color.Black
        Me.lblD50Resp.Location = New System.Drawing.Point(16, 56)
        Me.lblD50Resp.Name = "lblD50Resp"
        Me.lblD50Resp.Size = New System.Drawing.Size(67, 23)
        Me.lblD50Resp.TabIndex = 52
        '
        'cmdOkD50
        '
        Me.cmdOkD50.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOkD50.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOkD50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOkD50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOkD50.Location = New System.Drawing.Point(77, 87)
        Me.cmdOkD50.Name = "cmdOkD50"
        Me.cmdOkD50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOkD50.Size = New System.Drawing.Size(62, 25)
        Me.cmdOkD50.TabIndex = 10
        Me.cmdOkD50.Text = "Ok"
        Me.cmdOkD50.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdTerminar)
        Me.GroupBox6.Controls.Add(Me.cmdRelatorio)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Location = New System.Drawing.Point(8, 522)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(544, 65)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Comandos"
        '
        'cmdTerminar
        '
        Me.cmdTerminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar.Location = New System.Drawing.Point(290, 22)
        Me.cmdTerminar.Name = "cmdTerminar"
        Me.cmdTerminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar.TabIndex = 6
        Me.cmdTerminar.Text = "Terminar"
        Me.cmdTerminar.UseVisualStyleBackColor = True
        '
        'cmdRelatorio
        '
        Me.cmdRelatorio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio.Location = New System.Drawing.Point(143, 22)
        Me.cmdRelatorio.Name = "cmdRelatorio"
        Me.cmdRelatorio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio.TabIndex = 5
        Me.cmdRelatorio.Text = "Relatório"
        Me.cmdRelatorio.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.lblEenroc2Resp)
        Me.GroupBox5.Controls.Add(Me.lblVelocidadeEscoamento)
        Me.GroupBox5.Controls.Add(Me.lblVelocidadeEscoamentoResp)
        Me.GroupBox5.Controls.Add(Me.cmdManningHelp)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.lblNumeroManning)
        Me.GroupBox5.Controls.Add(Me.lblNumeroManningResp)
        Me.GroupBox5.Controls.Add(Me.lblEenrocamento)
        Me.GroupBox5.Controls.Add(Me.lblEenrocamentoResp)
        Me.GroupBox5.Controls.Add(Me.lblBaseSuperior)
        Me.GroupBox5.Controls.Add(Me.lblBaseSuperiorResp)
        Me.GroupBox5.Controls.Add(Me.lblBaseInferior)
        Me.GroupBox5.Controls.Add(Me.lblBaseInferiorResp)
        Me.GroupBox5.Controls.Add(Me.PictureTrapezoidal)
        Me.GroupBox5.Controls.Add(Me.lblProfNormal)
        Me.GroupBox5.Controls.Add(Me.lblProfNormalResp)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Location = New System.Drawing.Point(8, 131)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(544, 388)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Parâmetros Hidráulicos"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(250, 178)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 14)
        Me.Label23.TabIndex = 77
        Me.Label23.Text = "50"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(262, 153)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(25, 14)
        Me.Label22.TabIndex = 76
        Me.Label22.Text = "100"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(295, 178)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 14)
        Me.Label20.TabIndex = 75
        Me.Label20.Text = "enroc"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(36, 170)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(323, 19)
        Me.Label21.TabIndex = 74
        Me.Label21.Text = "Espessura do Enrocamento (2*D     ) - e         (m)"
        '
        'lblEenroc2Resp
        '
        Me.lblEenroc2Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEenroc2Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEenroc2Resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEenroc2Resp.ForeColor = System.Drawing.Color.Black
        Me.lblEenroc2Resp.Location = New System.Drawing.Point(394, 166)
        Me.lblEenroc2Resp.Name = "lblEenroc2Resp"
        Me.lblEenroc2Resp.Size = New System.Drawing.Size(106, 23)
        Me.lblEenroc2Resp.TabIndex = 73
        '
        'lblVelocidadeEscoamento
        '
        Me.lblVelocidadeEscoamento.AutoSize = True
        Me.lblVelocidadeEscoamento.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeEscoamento.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeEscoamento.Location = New System.Drawing.Point(36, 122)
        Me.lblVelocidadeEscoamento.Name = "lblVelocidadeEscoamento"
        Me.lblVelocidadeEscoamento.Size = New System.Drawing.Size(245, 19)
        Me.lblVelocidadeEscoamento.TabIndex = 72
        Me.lblVelocidadeEscoamento.Text = "Velocidade de Escoamento - U (m/s)"
        '
        'lblVelocidadeEscoamentoResp
        '
        Me.lblVelocidadeEscoamentoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidadeEscoamentoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeEscoamentoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeEscoamentoResp.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeEscoamentoResp.Location = New System.Drawing.Point(394, 118)
        Me.lblVelocidadeEscoamentoResp.Name = "lblVelocidadeEscoamentoResp"
        Me.lblVelocidadeEscoamentoResp.Size = New System.Drawing.Size(106, 23)
        Me.lblVelocidadeEscoamentoResp.TabIndex = 71
        '
        'cmdManningHelp
        '
        Me.cmdManningHelp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdManningHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdManningHelp.Enabled = False
        Me.cmdManningHelp.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdManningHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdManningHelp.Image = CType(resources.GetObject("cmdManningHelp.Image"), System.Drawing.Image)
        Me.cmdManningHelp.Location = New System.Drawing.Point(506, 68)
        Me.cmdManningHelp.Name = "cmdManningHelp"
        Me.cmdManningHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdManningHelp.Size = New System.Drawing.Size(24, 25)
        Me.cmdManningHelp.TabIndex = 4
        Me.cmdManningHelp.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(316, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 14)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "enroc"
        '
        'lblNumeroManning
        '
        Me.lblNumeroManning.AutoSize = True
        Me.lblNumeroManning.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroManning.ForeColor = System.Drawing.Color.Black
        Me.lblNumeroManning.Location = New System.Drawing.Point(36, 74)
        Me.lblNumeroManning.Name = "lblNumeroManning"
        Me.lblNumeroManning.Size = New System.Drawing.Size(308, 19)
        Me.lblNumeroManning.TabIndex = 68
        Me.lblNumeroManning.Text = "Coeficiente de Manning Associado ao D50 - n "
        '
        'lblNumeroManningResp
        '
        Me.lblNumeroManningResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNumeroManningResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroManningResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroManningResp.ForeColor = System.Drawing.Color.Black
        Me.lblNumeroManningResp.Location = New System.Drawing.Point(394, 70)
        Me.lblNumeroManningResp.Name = "lblNumeroManningResp"
        Me.lblNumeroManningResp.Size = New System.Drawing.Size(106, 23)
        Me.lblNumeroManningResp.TabIndex = 67
        '
        'lblEenrocamento
        '
        Me.lblEenrocamento.AutoSize = True
        Me.lblEenrocamento.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEenrocamento.ForeColor = System.Drawing.Color.Black
        Me.lblEenrocamento.Location = New System.Drawing.Point(36, 146)
        Me.lblEenrocamento.Name = "lblEenrocamento"
        Me.lblEenrocamento.Size = New System.Drawing.Size(343, 19)
        Me.lblEenrocamento.TabIndex = 66
        Me.lblEenrocamento.Text = "Espessura do Enrocamento (1.5*D       ) - e         (m)"
        '
        'lblEenrocamentoResp
        '
        Me.lblEenrocamentoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEenrocamentoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEenrocamentoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEenrocamentoResp.ForeColor = System.Drawing.Color.Black
        Me.lblEenrocamentoResp.Location = New System.Drawing.Point(394, 142)
        Me.lblEenrocamentoResp.Name = "lblEenrocamentoResp"
        Me.lblEenrocamentoResp.Size = New System.Drawing.Size(106, 23)
        Me.lblEenrocamentoResp.TabIndex = 65
        '
        'lblBaseSuperior
        '
        Me.lblBaseSuperior.AutoSize = True
        Me.lblBaseSuperior.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseSuperior.ForeColor = System.Drawing.Color.Black
        Me.lblBaseSuperior.Location = New System.Drawing.Point(36, 50)
        Me.lblBaseSuperior.Name = "lblBaseSuperior"
        Me.lblBaseSuperior.Size = New System.Drawing.Size(266, 19)
        Me.lblBaseSuperior.TabIndex = 64
        Me.lblBaseSuperior.Text = "Largura Superior do Escoamento - B (m)"
        '
        'lblBaseSuperiorResp
        '
        Me.lblBaseSuperiorResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblBaseSuperiorResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBaseSuperiorResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseSuperiorResp.ForeColor = System.Drawing.Color.Black
        Me.lblBaseSuperiorResp.Location = New System.Drawing.Point(394, 46)
        Me.lblBaseSuperiorResp.Name = "lblBaseSuperiorResp"
        Me.lblBaseSuperiorResp.Size = New System.Drawing.Size(106, 23)
        Me.lblBaseSuperiorResp.TabIndex = 63
        '
        'lblBaseInferior
        '
        Me.lblBaseInferior.AutoSize = True
        Me.lblBaseInferior.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseInferior.ForeColor = System.Drawing.Color.Black
        Me.lblBaseInferior.Location = New System.Drawing.Point(36, 26)
        Me.lblBaseInferior.Name = "lblBaseInferior"
        Me.lblBaseInferior.Size = New System.Drawing.Size(156, 19)
        Me.lblBaseInferior.TabIndex = 62
        Me.lblBaseInferior.Text = "Largura Inferior - b (m)"
        '
        'lblBaseInferiorResp
        '
        Me.lblBaseInferiorResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblBaseInferiorResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBaseInferiorResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseInferiorResp.ForeColor = System.Drawing.Color.Black
        Me.lblBaseInferiorResp.Location = New System.Drawing.Point(394, 22)
        Me.lblBaseInferiorResp.Name = "lblBaseInferiorResp"
        Me.lblBaseInferiorResp.Size = New System.Drawing.Size(106, 23)
        Me.lblBaseInferiorResp.TabIndex = 61
        '
        'PictureTrapezoidal
        '
        Me.PictureTrapezoidal.BackgroundImage = CType(resources.GetObject("PictureTrapezoidal.BackgroundImage"), System.Drawing.Image)
        Me.PictureTrapezoidal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureTrapezoidal.Location = New System.Drawing.Point(88, 198)
        Me.PictureTrapezoidal.Name = "PictureTrapezoidal"
        Me.PictureTrapezoidal.Size = New System.Drawing.Size(369, 177)
        Me.PictureTrapezoidal.TabIndex = 59
        Me.PictureTrapezoidal.TabStop = False
        '
        'lblProfNormal
        '
        Me.lblProfNormal.AutoSize = True
        Me.lblProfNormal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfNormal.ForeColor = System.Drawing.Color.Black
        Me.lblProfNormal.Location = New System.Drawing.Point(36, 98)
        Me.lblProfNormal.Name = "lblProfNormal"
        Me.lblProfNormal.Size = New System.Drawing.Size(192, 19)
        Me.lblProfNormal.TabIndex = 57
        Me.lblProfNormal.Text = "Profundidade Normal - y (m)"
        '
        'lblProfNormalResp
        '
        Me.lblProfNormalResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfNormalResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfNormalResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfNormalResp.ForeColor = System.Drawing.Color.Black
        Me.lblProfNormalResp.Location = New System.Drawing.Point(394, 94)
        Me.lblProfNormalResp.Name = "lblProfNormalResp"
        Me.lblProfNormalResp.Size = New System.Drawing.Size(106, 23)
        Me.lblProfNormalResp.TabIndex = 56
        '
        '_SSTabCanaisEnrocamento2
        '
        Me._SSTabCanaisEnrocamento2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabCanaisEnrocamento2.Controls.Add(Me.GroupBox4)
        Me._SSTabCanaisEnrocamento2.Location = New System.Drawing.Point(4, 27)
        Me._SSTabCanaisEnrocamento2.Name = "_SSTabCanaisEnrocamento2"
        Me._SSTabCanaisEnrocamento2.Size = New System.Drawing.Size(565, 593)
        Me._SSTabCanaisEnrocamento2.TabIndex = 2
        Me._SSTabCanaisEnrocamento2.Text = "Relatório"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblEntradaDados)
        Me.GroupBox4.Controls.Add(Me.GridRelatorioDados)
        Me.GroupBox4.Controls.Add(Me.cmdTerminar2)
        Me.GroupBox4.Controls.Add(Me.cmdExportarExcel)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(547, 580)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Relatório"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(27, 43)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(494, 60)
        Me.lblEntradaDados.TabIndex = 63
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamentos Livres - Seções Reg" & _
            "ulares - Canais em Enrocamento"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridRelatorioDados
        '
        Me.GridRelatorioDados.AllowUserToAddRows = False
        Me.GridRelatorioDados.AllowUserToDeleteRows = False
        Me.GridRelatorioDados.AllowUserToOrderColumns = True
        Me.GridRelatorioDados.AllowUserToResizeColumns = False
        Me.GridRelatorioDados.AllowUserToResizeRows = False
        Me.GridRelatorioDados.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridRelatorioDados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(27, 101)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(494, 412)
        Me.GridRelatorioDados.TabIndex = 62
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 375
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 110
        '
        'cmdTerminar2
        '
        Me.cmdTerminar2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar2.Location = New System.Drawing.Point(275, 531)
        Me.cmdTerminar2.Name = "cmdTerminar2"
        Me.cmdTerminar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar2.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2.TabIndex = 58
        Me.cmdTerminar2.Text = "Terminar"
        Me.cmdTerminar2.UseVisualStyleBackColor = True
        '
        'cmdExportarExcel
        '
        Me.cmdExportarExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExportarExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExportarExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExportarExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExportarExcel.Location = New System.Drawing.Point(157, 531)
        Me.cmdExportarExcel.Name = "cmdExportarExcel"
        Me.cmdExportarExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExportarExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExportarExcel.TabIndex = 57
        Me.cmdExportarExcel.Text = "Exportar para Excel"
        Me.cmdExportarExcel.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
        Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Coluna1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 330
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 110
        '
        'frmCanaisEmEnrocamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(571, 622)
        Me.Controls.Add(Me.SSTabCanaisEnrocamento)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCanaisEmEnrocamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamentos Livres - Seções Regulares - Canais em Enrocamento"
        Me.SSTabCanaisEnrocamento.ResumeLayout(False)
        Me._SSTabCanaisEnrocamento0.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.frameEntradaDados.ResumeLayout(False)
        Me.frameEntradaDados.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me._SSTabCanaisEnrocamento1.ResumeLayout(False)
        Me.frameDmaxDmin.ResumeLayout(False)
        Me.frameDmaxDmin.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureTrapezoidal, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabCanaisEnrocamento2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
