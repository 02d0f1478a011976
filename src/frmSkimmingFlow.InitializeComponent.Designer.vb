Partial Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSkimmingFlow))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SSTabEscadas = New System.Windows.Forms.TabControl
        Me._SSTabEscadas_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdOk = New System.Windows.Forms.Button
        Me.cmdCancelar_Escadas = New System.Windows.Forms.Button
        Me.cmdCalcular_Escadas = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lbllegenda_Escadas = New System.Windows.Forms.Label
        Me.fraEscadas1 = New System.Windows.Forms.GroupBox
        Me.txtAltura_degr_Escadas = New System.Windows.Forms.TextBox
        Me.txtLargura_Escadas = New System.Windows.Forms.TextBox
        Me.txtComprimento_Escada = New System.Windows.Forms.TextBox
        Me.txtAltura_Escadas = New System.Windows.Forms.TextBox
        Me.txtVazao_Escadas = New System.Windows.Forms.TextBox
        Me.lblAltura_degr_Escadas = New System.Windows.Forms.Label
        Me.lblLargura_Escadas = New System.Windows.Forms.Label
        Me.lblComprimento_Escadas = New System.Windows.Forms.Label
        Me.lblVazao_Escadas = New System.Windows.Forms.Label
        Me.lblAltura_Total_Escadas = New System.Windows.Forms.Label
        Me._SSTabEscadas_TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdInicioEscoamento = New System.Windows.Forms.Button
        Me.cmdRelatorio1_Escadas = New System.Windows.Forms.Button
        Me.cmdTerminar1_Escadas = New System.Windows.Forms.Button
        Me.cmdVisualizar_Escadas = New System.Windows.Forms.Button
        Me.fraEscadas3 = New System.Windows.Forms.GroupBox
        Me.lblProfFinalEscText = New System.Windows.Forms.Label
        Me.lblProfFinalEscResp = New System.Windows.Forms.Label
        Me.lblVelocidadeAeradoText = New System.Windows.Forms.Label
        Me.lblVelocidadeAeradoResp = New System.Windows.Forms.Label
        Me.lblResp_Atrito_Escadas = New System.Windows.Forms.Label
        Me.lblAtrito_Escadas = New System.Windows.Forms.Label
        Me.lblParametros_Estradas = New System.Windows.Forms.Label
        Me.lblq_Escadas = New System.Windows.Forms.Label
        Me.lblYc_Escadas = New System.Windows.Forms.Label
        Me.lblConcent_Escadas = New System.Windows.Forms.Label
        Me.lblY09_Escadas = New System.Windows.Forms.Label
        Me.lblAlt_parede_Escadas = New System.Windows.Forms.Label
        Me.lblVeloc_Escadas = New System.Windows.Forms.Label
        Me.lblEnergia_Escadas = New System.Windows.Forms.Label
        Me.lblResp_q_Escadas = New System.Windows.Forms.Label
        Me.lblResp_Yc_Escadas = New System.Windows.Forms.Label
        Me.lblResp_Concent_Escadas = New System.Windows.Forms.Label
        Me.lblResp_Y09_Escadas = New System.Windows.Forms.Label
        Me.lblResp_Alt_parede_Escadas = New System.Windows.Forms.Label
        Me.lblResp_Veloc_Escadas = New System.Windows.Forms.Label
        Me.lblResp_Energia_Escadas = New System.Windows.Forms.Label
        Me.lblAngulo_Escadas = New System.Windows.Forms.Label
        Me.lblResp_Angulo_Escadas = New System.Windows.Forms.Label
        Me._SSTabEscadas_TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdInicioEscoamento2 = New System.Windows.Forms.Button
        Me.cmdRiscoCavitacao = New System.Windows.Forms.Button
        Me.cmdRelatorio2_Escadas = New System.Windows.Forms.Button
        Me.cmdTerminar2_Escadas = New System.Windows.Forms.Button
        Me.fraEscadas5 = New System.Windows.Forms.GroupBox
        Me.lblL2_Escadas = New System.Windows.Forms.Label
        Me.lblS2_Escadas = New System.Windows.Forms.Label
        Me.lblHw2_Escadas = New System.Windows.Forms.Label
        Me.lblAlt_Total2_Escadas = New System.Windows.Forms.Label
        Me.lblAngulo2_Escadas = New System.Windows.Forms.Label
        Me.lblProfVertice2_Escadas = New System.Windows.Forms.Label
        Me.lblProf_critica2_Escadas = New System.Windows.Forms.Label
        Me.lblClassificacao_Escadas = New System.Windows.Forms.Label
        Me.imgTipoA19 = New System.Windows.Forms.PictureBox
        Me.imgTipoB = New System.Windows.Forms.PictureBox
        Me.imgTipoA55 = New System.Windows.Forms.PictureBox
        Me.lbl09_Escadas = New System.Windows.Forms.Label
        Me.lblProfVertice_Escadas = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblM4_Escadas = New System.Windows.Forms.Label
        Me.lblW_Escadas = New System.Windows.Forms.Label
        Me.lblH_Escadas = New System.Windows.Forms.Label
        Me.lblL_Escadas = New System.Windows.Forms.Label
        Me.lblS_Escadas = New System.Windows.Forms.Label
        Me.lblgrau_Escadas = New System.Windows.Forms.Label
        Me.lblteta_Escadas = New System.Windows.Forms.Label
        Me.lblM2_Escadas = New System.Windows.Forms.Label
        Me.lbldam_Escadas = New System.Windows.Forms.Label
        Me.lblAlt_Total_Escadas = New System.Windows.Forms.Label
        Me.lblM_Escadas = New System.Windows.Forms.Label
        Me.lblC_escadas = New System.Windows.Forms.Label
        Me.lblProf_critica_Escadas = New System.Windows.Forms.Label
        Me._SSTabEscadas_TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.cmdRelatorio3 = New System.Windows.Forms.Button
        Me.cmdTerminar4 = New System.Windows.Forms.Button
        Me.cmdRiscoCavitacao2 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblYaResp = New System.Windows.Forms.Label
        Me.lblYaText = New System.Windows.Forms.Label
        Me.lblkText = New System.Windows.Forms.Label
        Me.lblLaText = New System.Windows.Forms.Label
        Me.lblkResp = New System.Windows.Forms.Label
        Me.lblLaResp = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me._SSTabEscadas_TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.cmdInfo = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.lblcondicaoProjeto = New System.Windows.Forms.Label
        Me.marcacaoPonto = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lblVelocidadeInicioAeracaoText = New System.Windows.Forms.Label
        Me.lblVelocidadeCriticaAeracaoText = New System.Windows.Forms.Label
        Me.lblVelocidadeInicioAeracaoResp = New System.Windows.Forms.Label
        Me.lblVelocidadeCriticaAeracaoResp = New System.Windows.Forms.Label
        Me._SSTabEscadas_TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdExcel = New System.Windows.Forms.Button
        Me.cmdTerminar3_Escadas = New System.Windows.Forms.Button
        Me.fraEscadas7 = New System.Windows.Forms.GroupBox
        Me.lblEntradaDados = New System.Windows.Forms.Label
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.SSTabEscadas.SuspendLayout()
        Me._SSTabEscadas_TabPage0.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.fraEscadas1.SuspendLayout()
        Me._SSTabEscadas_TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.fraEscadas3.SuspendLayout()
        Me._SSTabEscadas_TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.fraEscadas5.SuspendLayout()
        CType(Me.imgTipoA19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgTipoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgTipoA55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabEscadas_TabPage3.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me._SSTabEscadas_TabPage4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.marcacaoPonto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabEscadas_TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.fraEscadas7.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabEscadas
        '
        Me.SSTabEscadas.Controls.Add(Me._SSTabEscadas_TabPage0)
        Me.SSTabEscadas.Controls.Add(Me._SSTabEscadas_TabPage1)
        Me.SSTabEscadas.Controls.Add(Me._SSTabEscadas_TabPage2)
        Me.SSTabEscadas.Controls.Add(Me._SSTabEscadas_TabPage3)
        Me.SSTabEscadas.Controls.Add(Me._SSTabEscadas_TabPage4)
        Me.SSTabEscadas.Controls.Add(Me._SSTabEscadas_TabPage5)
        Me.SSTabEscadas.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabEscadas.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabEscadas.Location = New System.Drawing.Point(0, 1)
        Me.SSTabEscadas.Name = "SSTabEscadas"
        Me.SSTabEscadas.SelectedIndex = 0
        Me.SSTabEscadas.Size = New System.Drawing.Size(567, 531)
        Me.SSTabEscadas.TabIndex = 0
        '
        '_SSTabEscadas_TabPage0
        '
        Me._SSTabEscadas_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabEscadas_TabPage0.Controls.Add(Me.GroupBox2)
        Me._SSTabEscadas_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabEscadas_TabPage0.Controls.Add(Me.fraEscadas1)
        Me._SSTabEscadas_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabEscadas_TabPage0.Name = "_SSTabEscadas_TabPage0"
        Me._SSTabEscadas_TabPage0.Size = New System.Drawing.Size(559, 505)
        Me._SSTabEscadas_TabPage0.TabIndex = 0
        Me._SSTabEscadas_TabPage0.Text = "Dados"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Controls.Add(Me.cmdOk)
        Me.GroupBox2.Controls.Add(Me.cmdCancelar_Escadas)
        Me.GroupBox2.Controls.Add(Me.cmdCalcular_Escadas)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(7, 369)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(541, 128)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(147, 61)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(248, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 9
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(229, 90)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 8
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmdCancelar_Escadas
        '
        Me.cmdCancelar_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelar_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancelar_Escadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar_Escadas.Location = New System.Drawing.Point(283, 25)
        Me.cmdCancelar_Escadas.Name = "cmdCancelar_Escadas"
        Me.cmdCancelar_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancelar_Escadas.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar_Escadas.TabIndex = 2
        Me.cmdCancelar_Escadas.Text = "&Cancelar"
        Me.cmdCancelar_Escadas.UseVisualStyleBackColor = True
        '
        'cmdCalcular_Escadas
        '
        Me.cmdCalcular_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcular_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcular_Escadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular_Escadas.Location = New System.Drawing.Point(147, 25)
        Me.cmdCalcular_Escadas.Name = "cmdCalcular_Escadas"
        Me.cmdCalcular_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcular_Escadas.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular_Escadas.TabIndex = 1
        Me.cmdCalcular_Escadas.Text = "C&alcular"
        Me.cmdCalcular_Escadas.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lbllegenda_Escadas)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(541, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informação"
        '
        'lbllegenda_Escadas
        '
        Me.lbllegenda_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbllegenda_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbllegenda_Escadas.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllegenda_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllegenda_Escadas.Location = New System.Drawing.Point(22, 20)
        Me.lbllegenda_Escadas.Name = "lbllegenda_Escadas"
        Me.lbllegenda_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllegenda_Escadas.Size = New System.Drawing.Size(494, 73)
        Me.lbllegenda_Escadas.TabIndex = 59
        Me.lbllegenda_Escadas.Text = resources.GetString("lbllegenda_Escadas.Text")
        Me.lbllegenda_Escadas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fraEscadas1
        '
        Me.fraEscadas1.BackColor = System.Drawing.Color.Transparent
        Me.fraEscadas1.Controls.Add(Me.txtAltura_degr_Escadas)
        Me.fraEscadas1.Controls.Add(Me.txtLargura_Escadas)
        Me.fraEscadas1.Controls.Add(Me.txtComprimento_Escada)
        Me.fraEscadas1.Controls.Add(Me.txtAltura_Escadas)
        Me.fraEscadas1.Controls.Add(Me.txtVazao_Escadas)
        Me.fraEscadas1.Controls.Add(Me.lblAltura_degr_Escadas)
        Me.fraEscadas1.Controls.Add(Me.lblLargura_Escadas)
        Me.fraEscadas1.Controls.Add(Me.lblComprimento_Escadas)
        Me.fraEscadas1.Controls.Add(Me.lblVazao_Escadas)
        Me.fraEscadas1.Controls.Add(Me.lblAltura_Total_Escadas)
        Me.fraEscadas1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEscadas1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraEscadas1.Location = New System.Drawing.Point(7, 113)
        Me.fraEscadas1.Name = "fraEscadas1"
        Me.fraEscadas1.Padding = New System.Windows.Forms.Padding(0)
        Me.fraEscadas1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraEscadas1.Size = New System.Drawing.Size(541, 250)
        Me.fraEscadas1.TabIndex = 1
        Me.fraEscadas1.TabStop = False
        Me.fraEscadas1.Text = "Dados necessários:"
        '
        'txtAltura_degr_Escadas
        '
        Me.txtAltura_degr_Escadas.AcceptsReturn = True
        Me.txtAltura_degr_Escadas.BackColor = System.Drawing.SystemColors.Window
        Me.txtAltura_degr_Escadas.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAltura_degr_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltura_degr_Escadas.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAltura_degr_Escadas.Location = New System.Drawing.Point(324, 118)
        Me.txtAltura_degr_Escadas.MaxLength = 0
        Me.txtAltura_degr_Escadas.Multiline = True
        Me.txtAltura_degr_Escadas.Name = "txtAltura_degr_Escadas"
        Me.txtAltura_degr_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAltura_degr_Escadas.Size = New System.Drawing.Size(161, 23)
        Me.txtAltura_degr_Escadas.TabIndex = 3
        '
        'txtLargura_Escadas
        '
        Me.txtLargura_Escadas.AcceptsReturn = True
        Me.txtLargura_Escadas.BackColor = System.Drawing.SystemColors.Window
        Me.txtLargura_Escadas.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLargura_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLargura_Escadas.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLargura_Escadas.Location = New System.Drawing.Point(324, 86)
        Me.txtLargura_Escadas.MaxLength = 0
        Me.txtLargura_Escadas.Multiline = True
        Me.txtLargura_Escadas.Name = "txtLargura_Escadas"
        Me.txtLargura_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLargura_Escadas.Size = New System.Drawing.Size(161, 23)
        Me.txtLargura_Escadas.TabIndex = 2
        '
        'txtComprimento_Escada
        '
        Me.txtComprimento_Escada.AcceptsReturn = True
        Me.txtComprimento_Escada.BackColor = System.Drawing.SystemColors.Window
        Me.txtComprimento_Escada.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtComprimento_Escada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComprimento_Escada.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtComprimento_Escada.Location = New System.Drawing.Point(324, 150)
        Me.txtComprimento_Escada.MaxLength = 0
        Me.txtComprimento_Escada.Multiline = True
        Me.txtComprimento_Escada.Name = "txtComprimento_Escada"
        Me.txtComprimento_Escada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtComprimento_Escada.Size = New System.Drawing.Size(161, 23)
        Me.txtComprimento_Escada.TabIndex = 4
        '
        'txtAltura_Escadas
        '
        Me.txtAltura_Escadas.AcceptsReturn = True
        Me.txtAltura_Escadas.BackColor = System.Drawing.SystemColors.Window
        Me.txtAltura_Escadas.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAltura_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAltura_Escadas.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAltura_Escadas.Location = New System.Drawing.Point(324, 182)
        Me.txtAltura_Escadas.MaxLength = 0
        Me.txtAltura_Escadas.Multiline = True
        Me.txtAltura_Escadas.Name = "txtAltura_Escadas"
        Me.txtAltura_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAltura_Escadas.Size = New System.Drawing.Size(161, 23)
        Me.txtAltura_Escadas.TabIndex = 5
        '
        'txtVazao_Escadas
        '
        Me.txtVazao_Escadas.AcceptsReturn = True
        Me.txtVazao_Escadas.BackColor = System.Drawing.SystemColors.Window
        Me.txtVazao_Escadas.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVazao_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazao_Escadas.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVazao_Escadas.Location = New System.Drawing.Point(324, 55)
        Me.txtVazao_Escadas.MaxLength = 0
        Me.txtVazao_Escadas.Multiline = True
        Me.txtVazao_Escadas.Name = "txtVazao_Escadas"
        Me.txtVazao_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVazao_Escadas.Size = New System.Drawing.Size(161, 23)
        Me.txtVazao_Escadas.TabIndex = 1
        '
        'lblAltura_degr_Escadas
        '
        Me.lblAltura_degr_Escadas.AutoSize = True
        Me.lblAltura_degr_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAltura_degr_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAltura_degr_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura_degr_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAltura_degr_Escadas.Location = New System.Drawing.Point(47, 122)
        Me.lblAltura_degr_Escadas.Name = "lblAltura_degr_Escadas"
        Me.lblAltura_degr_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAltura_degr_Escadas.Size = New System.Drawing.Size(149, 19)
        Me.lblAltura_degr_Escadas.TabIndex = 57
        Me.lblAltura_degr_Escadas.Text = "Altura do Degrau  (m)"
        '
        'lblLargura_Escadas
        '
        Me.lblLargura_Escadas.AutoSize = True
        Me.lblLargura_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLargura_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLargura_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargura_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLargura_Escadas.Location = New System.Drawing.Point(47, 91)
        Me.lblLargura_Escadas.Name = "lblLargura_Escadas"
        Me.lblLargura_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLargura_Escadas.Size = New System.Drawing.Size(149, 19)
        Me.lblLargura_Escadas.TabIndex = 19
        Me.lblLargura_Escadas.Text = "Largura do Canal  (m)"
        '
        'lblComprimento_Escadas
        '
        Me.lblComprimento_Escadas.AutoSize = True
        Me.lblComprimento_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblComprimento_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblComprimento_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimento_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblComprimento_Escadas.Location = New System.Drawing.Point(47, 154)
        Me.lblComprimento_Escadas.Name = "lblComprimento_Escadas"
        Me.lblComprimento_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblComprimento_Escadas.Size = New System.Drawing.Size(271, 19)
        Me.lblComprimento_Escadas.TabIndex = 18
        Me.lblComprimento_Escadas.Text = "Comprimento do Patamar do Degrau (m)"
        '
        'lblVazao_Escadas
        '
        Me.lblVazao_Escadas.AutoSize = True
        Me.lblVazao_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVazao_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVazao_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazao_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVazao_Escadas.Location = New System.Drawing.Point(47, 60)
        Me.lblVazao_Escadas.Name = "lblVazao_Escadas"
        Me.lblVazao_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVazao_Escadas.Size = New System.Drawing.Size(93, 19)
        Me.lblVazao_Escadas.TabIndex = 17
        Me.lblVazao_Escadas.Text = "Vazão  (m³/s)"
        '
        'lblAltura_Total_Escadas
        '
        Me.lblAltura_Total_Escadas.AutoSize = True
        Me.lblAltura_Total_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAltura_Total_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAltura_Total_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltura_Total_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAltura_Total_Escadas.Location = New System.Drawing.Point(47, 186)
        Me.lblAltura_Total_Escadas.Name = "lblAltura_Total_Escadas"
        Me.lblAltura_Total_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAltura_Total_Escadas.Size = New System.Drawing.Size(162, 19)
        Me.lblAltura_Total_Escadas.TabIndex = 16
        Me.lblAltura_Total_Escadas.Text = "Desnível do Trecho  (m)"
        '
        '_SSTabEscadas_TabPage1
        '
        Me._SSTabEscadas_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabEscadas_TabPage1.Controls.Add(Me.GroupBox3)
        Me._SSTabEscadas_TabPage1.Controls.Add(Me.fraEscadas3)
        Me._SSTabEscadas_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabEscadas_TabPage1.Name = "_SSTabEscadas_TabPage1"
        Me._SSTabEscadas_TabPage1.Size = New System.Drawing.Size(559, 505)
        Me._SSTabEscadas_TabPage1.TabIndex = 1
        Me._SSTabEscadas_TabPage1.Text = "Resultados"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdInicioEscoamento)
        Me.GroupBox3.Controls.Add(Me.cmdRelatorio1_Escadas)
        Me.GroupBox3.Controls.Add(Me.cmdTerminar1_Escadas)
        Me.GroupBox3.Controls.Add(Me.cmdVisualizar_Escadas)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(7, 397)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(541, 100)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comandos"
        '
        'cmdInicioEscoamento
        '
        Me.cmdInicioEscoamento.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdInicioEscoamento.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInicioEscoamento.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInicioEscoamento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInicioEscoamento.Location = New System.Drawing.Point(120, 60)
        Me.cmdInicioEscoamento.Name = "cmdInicioEscoamento"
        Me.cmdInicioEscoamento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInicioEscoamento.Size = New System.Drawing.Size(112, 30)
        Me.cmdInicioEscoamento.TabIndex = 4
        Me.cmdInicioEscoamento.Text = "&Início Escoamento"
        Me.cmdInicioEscoamento.UseVisualStyleBackColor = True
        '
        'cmdRelatorio1_Escadas
        '
        Me.cmdRelatorio1_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio1_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio1_Escadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio1_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio1_Escadas.Location = New System.Drawing.Point(313, 24)
        Me.cmdRelatorio1_Escadas.Name = "cmdRelatorio1_Escadas"
        Me.cmdRelatorio1_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio1_Escadas.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio1_Escadas.TabIndex = 2
        Me.cmdRelatorio1_Escadas.Text = "&Relatório"
        Me.cmdRelatorio1_Escadas.UseVisualStyleBackColor = True
        '
        'cmdTerminar1_Escadas
        '
        Me.cmdTerminar1_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar1_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar1_Escadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar1_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar1_Escadas.Location = New System.Drawing.Point(313, 60)
        Me.cmdTerminar1_Escadas.Name = "cmdTerminar1_Escadas"
        Me.cmdTerminar1_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar1_Escadas.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar1_Escadas.TabIndex = 3
        Me.cmdTerminar1_Escadas.Text = "&Terminar"
        Me.cmdTerminar1_Escadas.UseVisualStyleBackColor = True
        '
        'cmdVisualizar_Escadas
        '
        Me.cmdVisualizar_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdVisualizar_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVisualizar_Escadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVisualizar_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVisualizar_Escadas.Location = New System.Drawing.Point(120, 24)
        Me.cmdVisualizar_Escadas.Name = "cmdVisualizar_Escadas"
        Me.cmdVisualizar_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVisualizar_Escadas.Size = New System.Drawing.Size(112, 30)
        Me.cmdVisualizar_Escadas.TabIndex = 1
        Me.cmdVisualizar_Escadas.Text = "&Visualizar"
        Me.cmdVisualizar_Escadas.UseVisualStyleBackColor = True
        '
        'fraEscadas3
        '
        Me.fraEscadas3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraEscadas3.Controls.Add(Me.lblProfFinalEscText)
        Me.fraEscadas3.Controls.Add(Me.lblProfFinalEscResp)
        Me.fraEscadas3.Controls.Add(Me.lblVelocidadeAeradoText)
        Me.fraEscadas3.Controls.Add(Me.lblVelocidadeAeradoResp)
        Me.fraEscadas3.Controls.Add(Me.lblResp_Atrito_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblAtrito_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblParametros_Estradas)
        Me.fraEscadas3.Controls.Add(Me.lblq_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblYc_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblConcent_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblY09_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblAlt_parede_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblVeloc_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblEnergia_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblResp_q_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblResp_Yc_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblResp_Concent_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblResp_Y09_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblResp_Alt_parede_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblResp_Veloc_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblResp_Energia_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblAngulo_Escadas)
        Me.fraEscadas3.Controls.Add(Me.lblResp_Angulo_Escadas)
        Me.fraEscadas3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEscadas3.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraEscadas3.Location = New System.Drawing.Point(7, 7)
        Me.fraEscadas3.Name = "fraEscadas3"
        Me.fraEscadas3.Padding = New System.Windows.Forms.Padding(0)
        Me.fraEscadas3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraEscadas3.Size = New System.Drawing.Size(541, 384)
        Me.fraEscadas3.TabIndex = 0
        Me.fraEscadas3.TabStop = False
        Me.fraEscadas3.Text = "Parâmetros Hidráulicos:"
        '
        'lblProfFinalEscText
        '
        Me.lblProfFinalEscText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfFinalEscText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalEscText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfFinalEscText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalEscText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProfFinalEscText.Location = New System.Drawing.Point(81, 252)
        Me.lblProfFinalEscText.Name = "lblProfFinalEscText"
        Me.lblProfFinalEscText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfFinalEscText.Size = New System.Drawing.Size(286, 20)
        Me.lblProfFinalEscText.TabIndex = 66
        Me.lblProfFinalEscText.Text = "Profundidade Final do Escoamento (m)"
        '
        'lblProfFinalEscResp
        '
        Me.lblProfFinalEscResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalEscResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalEscResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfFinalEscResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalEscResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProfFinalEscResp.Location = New System.Drawing.Point(373, 252)
        Me.lblProfFinalEscResp.Name = "lblProfFinalEscResp"
        Me.lblProfFinalEscResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfFinalEscResp.Size = New System.Drawing.Size(78, 20)
        Me.lblProfFinalEscResp.TabIndex = 65
        Me.lblProfFinalEscResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocidadeAeradoText
        '
        Me.lblVelocidadeAeradoText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVelocidadeAeradoText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeAeradoText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVelocidadeAeradoText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeAeradoText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVelocidadeAeradoText.Location = New System.Drawing.Point(81, 231)
        Me.lblVelocidadeAeradoText.Name = "lblVelocidadeAeradoText"
        Me.lblVelocidadeAeradoText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVelocidadeAeradoText.Size = New System.Drawing.Size(286, 20)
        Me.lblVelocidadeAeradoText.TabIndex = 64
        Me.lblVelocidadeAeradoText.Text = "Velocidade do Escoamento Aerado (m/s)"
        '
        'lblVelocidadeAeradoResp
        '
        Me.lblVelocidadeAeradoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidadeAeradoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeAeradoResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVelocidadeAeradoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeAeradoResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVelocidadeAeradoResp.Location = New System.Drawing.Point(373, 231)
        Me.lblVelocidadeAeradoResp.Name = "lblVelocidadeAeradoResp"
        Me.lblVelocidadeAeradoResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVelocidadeAeradoResp.Size = New System.Drawing.Size(78, 20)
        Me.lblVelocidadeAeradoResp.TabIndex = 63
        Me.lblVelocidadeAeradoResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Atrito_Escadas
        '
        Me.lblResp_Atrito_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Atrito_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Atrito_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Atrito_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Atrito_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Atrito_Escadas.Location = New System.Drawing.Point(373, 150)
        Me.lblResp_Atrito_Escadas.Name = "lblResp_Atrito_Escadas"
        Me.lblResp_Atrito_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Atrito_Escadas.Size = New System.Drawing.Size(78, 20)
        Me.lblResp_Atrito_Escadas.TabIndex = 62
        Me.lblResp_Atrito_Escadas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAtrito_Escadas
        '
        Me.lblAtrito_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAtrito_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAtrito_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAtrito_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAtrito_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAtrito_Escadas.Location = New System.Drawing.Point(81, 150)
        Me.lblAtrito_Escadas.Name = "lblAtrito_Escadas"
        Me.lblAtrito_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAtrito_Escadas.Size = New System.Drawing.Size(286, 20)
        Me.lblAtrito_Escadas.TabIndex = 61
        Me.lblAtrito_Escadas.Text = "Coeficiente de Atrito"
        '
        'lblParametros_Estradas
        '
        Me.lblParametros_Estradas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblParametros_Estradas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblParametros_Estradas.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParametros_Estradas.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblParametros_Estradas.Location = New System.Drawing.Point(78, 185)
        Me.lblParametros_Estradas.Name = "lblParametros_Estradas"
        Me.lblParametros_Estradas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblParametros_Estradas.Size = New System.Drawing.Size(285, 25)
        Me.lblParametros_Estradas.TabIndex = 60
        Me.lblParametros_Estradas.Text = "Dados para dimensionamento:"
        Me.lblParametros_Estradas.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblq_Escadas
        '
        Me.lblq_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblq_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblq_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblq_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblq_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblq_Escadas.Location = New System.Drawing.Point(81, 87)
        Me.lblq_Escadas.Name = "lblq_Escadas"
        Me.lblq_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblq_Escadas.Size = New System.Drawing.Size(286, 20)
        Me.lblq_Escadas.TabIndex = 37
        Me.lblq_Escadas.Text = "Vazão (m³/s.m)"
        '
        'lblYc_Escadas
        '
        Me.lblYc_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblYc_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYc_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYc_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYc_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYc_Escadas.Location = New System.Drawing.Point(81, 108)
        Me.lblYc_Escadas.Name = "lblYc_Escadas"
        Me.lblYc_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYc_Escadas.Size = New System.Drawing.Size(286, 20)
        Me.lblYc_Escadas.TabIndex = 36
        Me.lblYc_Escadas.Text = "Profundidade Crítica (m)"
        '
        'lblConcent_Escadas
        '
        Me.lblConcent_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblConcent_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConcent_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblConcent_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConcent_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblConcent_Escadas.Location = New System.Drawing.Point(81, 129)
        Me.lblConcent_Escadas.Name = "lblConcent_Escadas"
        Me.lblConcent_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblConcent_Escadas.Size = New System.Drawing.Size(286, 20)
        Me.lblConcent_Escadas.TabIndex = 35
        Me.lblConcent_Escadas.Text = "Concentração Média de Ar"
        '
        'lblY09_Escadas
        '
        Me.lblY09_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblY09_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblY09_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblY09_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY09_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblY09_Escadas.Location = New System.Drawing.Point(81, 210)
        Me.lblY09_Escadas.Name = "lblY09_Escadas"
        Me.lblY09_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblY09_Escadas.Size = New System.Drawing.Size(286, 20)
        Me.lblY09_Escadas.TabIndex = 34
        Me.lblY09_Escadas.Text = "Profundidade Aerada do Escoamento (m)"
        '
        'lblAlt_parede_Escadas
        '
        Me.lblAlt_parede_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAlt_parede_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlt_parede_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlt_parede_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt_parede_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlt_parede_Escadas.Location = New System.Drawing.Point(81, 315)
        Me.lblAlt_parede_Escadas.Name = "lblAlt_parede_Escadas"
        Me.lblAlt_parede_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlt_parede_Escadas.Size = New System.Drawing.Size(286, 20)
        Me.lblAlt_parede_Escadas.TabIndex = 33
        Me.lblAlt_parede_Escadas.Text = "Altura de Referência da Parede (m)"
        '
        'lblVeloc_Escadas
        '
        Me.lblVeloc_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVeloc_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVeloc_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVeloc_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVeloc_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVeloc_Escadas.Location = New System.Drawing.Point(81, 273)
        Me.lblVeloc_Escadas.Name = "lblVeloc_Escadas"
        Me.lblVeloc_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVeloc_Escadas.Size = New System.Drawing.Size(285, 20)
        Me.lblVeloc_Escadas.TabIndex = 32
        Me.lblVeloc_Escadas.Text = "Velocidade Final (m/s)"
        '
        'lblEnergia_Escadas
        '
        Me.lblEnergia_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEnergia_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergia_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnergia_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergia_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnergia_Escadas.Location = New System.Drawing.Point(81, 294)
        Me.lblEnergia_Escadas.Name = "lblEnergia_Escadas"
        Me.lblEnergia_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnergia_Escadas.Size = New System.Drawing.Size(286, 20)
        Me.lblEnergia_Escadas.TabIndex = 31
        Me.lblEnergia_Escadas.Text = "Energia Residual (m)"
        '
        'lblResp_q_Escadas
        '
        Me.lblResp_q_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_q_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_q_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_q_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_q_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_q_Escadas.Location = New System.Drawing.Point(373, 87)
        Me.lblResp_q_Escadas.Name = "lblResp_q_Escadas"
        Me.lblResp_q_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_q_Escadas.Size = New System.Drawing.Size(78, 20)
        Me.lblResp_q_Escadas.TabIndex = 30
        Me.lblResp_q_Escadas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Yc_Escadas
        '
        Me.lblResp_Yc_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Yc_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Yc_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Yc_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Yc_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Yc_Escadas.Location = New System.Drawing.Point(373, 108)
        Me.lblResp_Yc_Escadas.Name = "lblResp_Yc_Escadas"
        Me.lblResp_Yc_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Yc_Escadas.Size = New System.Drawing.Size(78, 20)
        Me.lblResp_Yc_Escadas.TabIndex = 29
        Me.lblResp_Yc_Escadas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Concent_Escadas
        '
        Me.lblResp_Concent_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Concent_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Concent_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Concent_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Concent_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Concent_Escadas.Location = New System.Drawing.Point(373, 129)
        Me.lblResp_Concent_Escadas.Name = "lblResp_Concent_Escadas"
        Me.lblResp_Concent_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Concent_Escadas.Size = New System.Drawing.Size(78, 20)
        Me.lblResp_Concent_Escadas.TabIndex = 28
        Me.lblResp_Concent_Escadas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Y09_Escadas
        '
        Me.lblResp_Y09_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Y09_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Y09_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Y09_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Y09_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Y09_Escadas.Location = New System.Drawing.Point(373, 210)
        Me.lblResp_Y09_Escadas.Name = "lblResp_Y09_Escadas"
        Me.lblResp_Y09_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Y09_Escadas.Size = New System.Drawing.Size(78, 20)
        Me.lblResp_Y09_Escadas.TabIndex = 27
        Me.lblResp_Y09_Escadas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Alt_parede_Escadas
        '
        Me.lblResp_Alt_parede_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Alt_parede_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Alt_parede_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Alt_parede_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Alt_parede_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Alt_parede_Escadas.Location = New System.Drawing.Point(373, 315)
        Me.lblResp_Alt_parede_Escadas.Name = "lblResp_Alt_parede_Escadas"
        Me.lblResp_Alt_parede_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Alt_parede_Escadas.Size = New System.Drawing.Size(78, 20)
        Me.lblResp_Alt_parede_Escadas.TabIndex = 26
        Me.lblResp_Alt_parede_Escadas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Veloc_Escadas
        '
        Me.lblResp_Veloc_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Veloc_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Veloc_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Veloc_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Veloc_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Veloc_Escadas.Location = New System.Drawing.Point(373, 273)
        Me.lblResp_Veloc_Escadas.Name = "lblResp_Veloc_Escadas"
        Me.lblResp_Veloc_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Veloc_Escadas.Size = New System.Drawing.Size(78, 20)
        Me.lblResp_Veloc_Escadas.TabIndex = 25
        Me.lblResp_Veloc_Escadas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Energia_Escadas
        '
        Me.lblResp_Energia_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Energia_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Energia_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Energia_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Energia_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Energia_Escadas.Location = New System.Drawing.Point(373, 294)
        Me.lblResp_Energia_Escadas.Name = "lblResp_Energia_Escadas"
        Me.lblResp_Energia_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Energia_Escadas.Size = New System.Drawing.Size(78, 20)
        Me.lblResp_Energia_Escadas.TabIndex = 24
        Me.lblResp_Energia_Escadas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAngulo_Escadas
        '
        Me.lblAngulo_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAngulo_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAngulo_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAngulo_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAngulo_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAngulo_Escadas.Location = New System.Drawing.Point(81, 66)
        Me.lblAngulo_Escadas.Name = "lblAngulo_Escadas"
        Me.lblAngulo_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAngulo_Escadas.Size = New System.Drawing.Size(286, 20)
        Me.lblAngulo_Escadas.TabIndex = 23
        Me.lblAngulo_Escadas.Text = "Ângulo com a Horizontal (graus)"
        '
        'lblResp_Angulo_Escadas
        '
        Me.lblResp_Angulo_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Angulo_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Angulo_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Angulo_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Angulo_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Angulo_Escadas.Location = New System.Drawing.Point(373, 66)
        Me.lblResp_Angulo_Escadas.Name = "lblResp_Angulo_Escadas"
        Me.lblResp_Angulo_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Angulo_Escadas.Size = New System.Drawing.Size(78, 20)
        Me.lblResp_Angulo_Escadas.TabIndex = 22
        Me.lblResp_Angulo_Escadas.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_SSTabEscadas_TabPage2
        '
        Me._SSTabEscadas_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabEscadas_TabPage2.Controls.Add(Me.GroupBox4)
        Me._SSTabEscadas_TabPage2.Controls.Add(Me.fraEscadas5)
        Me._SSTabEscadas_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabEscadas_TabPage2.Name = "_SSTabEscadas_TabPage2"
        Me._SSTabEscadas_TabPage2.Size = New System.Drawing.Size(559, 505)
        Me._SSTabEscadas_TabPage2.TabIndex = 2
        Me._SSTabEscadas_TabPage2.Text = "Visualização"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmdInicioEscoamento2)
        Me.GroupBox4.Controls.Add(Me.cmdRiscoCavitacao)
        Me.GroupBox4.Controls.Add(Me.cmdRelatorio2_Escadas)
        Me.GroupBox4.Controls.Add(Me.cmdTerminar2_Escadas)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(7, 397)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(541, 100)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comandos"
        '
        'cmdInicioEscoamento2
        '
        Me.cmdInicioEscoamento2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdInicioEscoamento2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInicioEscoamento2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInicioEscoamento2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInicioEscoamento2.Location = New System.Drawing.Point(120, 24)
        Me.cmdInicioEscoamento2.Name = "cmdInicioEscoamento2"
        Me.cmdInicioEscoamento2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInicioEscoamento2.Size = New System.Drawing.Size(112, 30)
        Me.cmdInicioEscoamento2.TabIndex = 3
        Me.cmdInicioEscoamento2.Text = "Início Escoamento"
        Me.cmdInicioEscoamento2.UseVisualStyleBackColor = True
        '
        'cmdRiscoCavitacao
        '
        Me.cmdRiscoCavitacao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRiscoCavitacao.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRiscoCavitacao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRiscoCavitacao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRiscoCavitacao.Location = New System.Drawing.Point(120, 60)
        Me.cmdRiscoCavitacao.Name = "cmdRiscoCavitacao"
        Me.cmdRiscoCavitacao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRiscoCavitacao.Size = New System.Drawing.Size(112, 30)
        Me.cmdRiscoCavitacao.TabIndex = 4
        Me.cmdRiscoCavitacao.Text = "Risco de Cavitação"
        Me.cmdRiscoCavitacao.UseVisualStyleBackColor = True
        '
        'cmdRelatorio2_Escadas
        '
        Me.cmdRelatorio2_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio2_Escadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio2_Escadas.Location = New System.Drawing.Point(313, 24)
        Me.cmdRelatorio2_Escadas.Name = "cmdRelatorio2_Escadas"
        Me.cmdRelatorio2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio2_Escadas.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio2_Escadas.TabIndex = 1
        Me.cmdRelatorio2_Escadas.Text = "&Relatório"
        Me.cmdRelatorio2_Escadas.UseVisualStyleBackColor = True
        '
        'cmdTerminar2_Escadas
        '
        Me.cmdTerminar2_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar2_Escadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar2_Escadas.Location = New System.Drawing.Point(313, 60)
        Me.cmdTerminar2_Escadas.Name = "cmdTerminar2_Escadas"
        Me.cmdTerminar2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar2_Escadas.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2_Escadas.TabIndex = 2
        Me.cmdTerminar2_Escadas.Text = "&Terminar"
        Me.cmdTerminar2_Escadas.UseVisualStyleBackColor = True
        '
        'fraEscadas5
        '
        Me.fraEscadas5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraEscadas5.Controls.Add(Me.lblL2_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblS2_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblHw2_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblAlt_Total2_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblAngulo2_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblProfVertice2_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblProf_critica2_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblClassificacao_Escadas)
        Me.fraEscadas5.Controls.Add(Me.imgTipoA19)
        Me.fraEscadas5.Controls.Add(Me.imgTipoB)
        Me.fraEscadas5.Controls.Add(Me.imgTipoA55)
        Me.fraEscadas5.Controls.Add(Me.lbl09_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblProfVertice_Escadas)
        Me.fraEscadas5.Controls.Add(Me.Label4)
        Me.fraEscadas5.Controls.Add(Me.lblM4_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblW_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblH_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblL_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblS_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblgrau_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblteta_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblM2_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lbldam_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblAlt_Total_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblM_Escadas)
        Me.fraEscadas5.Controls.Add(Me.lblC_escadas)
        Me.fraEscadas5.Controls.Add(Me.lblProf_critica_Escadas)
        Me.fraEscadas5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEscadas5.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraEscadas5.Location = New System.Drawing.Point(7, 7)
        Me.fraEscadas5.Name = "fraEscadas5"
        Me.fraEscadas5.Padding = New System.Windows.Forms.Padding(0)
        Me.fraEscadas5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraEscadas5.Size = New System.Drawing.Size(541, 384)
        Me.fraEscadas5.TabIndex = 0
        Me.fraEscadas5.TabStop = False
        Me.fraEscadas5.Text = "Esquema geral do escoamento em canais com degrau:"
        '
        'lblL2_Escadas
        '
        Me.lblL2_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblL2_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblL2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL2_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL2_Escadas.Location = New System.Drawing.Point(412, 72)
        Me.lblL2_Escadas.Name = "lblL2_Escadas"
        Me.lblL2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL2_Escadas.Size = New System.Drawing.Size(49, 21)
        Me.lblL2_Escadas.TabIndex = 73
        '
        'lblS2_Escadas
        '
        Me.lblS2_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblS2_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblS2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS2_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS2_Escadas.Location = New System.Drawing.Point(412, 39)
        Me.lblS2_Escadas.Name = "lblS2_Escadas"
        Me.lblS2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS2_Escadas.Size = New System.Drawing.Size(49, 21)
        Me.lblS2_Escadas.TabIndex = 72
        '
        'lblHw2_Escadas
        '
        Me.lblHw2_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHw2_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHw2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHw2_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHw2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHw2_Escadas.Location = New System.Drawing.Point(274, 72)
        Me.lblHw2_Escadas.Name = "lblHw2_Escadas"
        Me.lblHw2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHw2_Escadas.Size = New System.Drawing.Size(49, 21)
        Me.lblHw2_Escadas.TabIndex = 71
        '
        'lblAlt_Total2_Escadas
        '
        Me.lblAlt_Total2_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlt_Total2_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlt_Total2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlt_Total2_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt_Total2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlt_Total2_Escadas.Location = New System.Drawing.Point(274, 39)
        Me.lblAlt_Total2_Escadas.Name = "lblAlt_Total2_Escadas"
        Me.lblAlt_Total2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlt_Total2_Escadas.Size = New System.Drawing.Size(49, 21)
        Me.lblAlt_Total2_Escadas.TabIndex = 70
        '
        'lblAngulo2_Escadas
        '
        Me.lblAngulo2_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAngulo2_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAngulo2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAngulo2_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAngulo2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAngulo2_Escadas.Location = New System.Drawing.Point(125, 105)
        Me.lblAngulo2_Escadas.Name = "lblAngulo2_Escadas"
        Me.lblAngulo2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAngulo2_Escadas.Size = New System.Drawing.Size(49, 21)
        Me.lblAngulo2_Escadas.TabIndex = 69
        '
        'lblProfVertice2_Escadas
        '
        Me.lblProfVertice2_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfVertice2_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfVertice2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfVertice2_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfVertice2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProfVertice2_Escadas.Location = New System.Drawing.Point(125, 72)
        Me.lblProfVertice2_Escadas.Name = "lblProfVertice2_Escadas"
        Me.lblProfVertice2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfVertice2_Escadas.Size = New System.Drawing.Size(49, 21)
        Me.lblProfVertice2_Escadas.TabIndex = 68
        '
        'lblProf_critica2_Escadas
        '
        Me.lblProf_critica2_Escadas.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProf_critica2_Escadas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProf_critica2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProf_critica2_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_critica2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProf_critica2_Escadas.Location = New System.Drawing.Point(125, 39)
        Me.lblProf_critica2_Escadas.Name = "lblProf_critica2_Escadas"
        Me.lblProf_critica2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProf_critica2_Escadas.Size = New System.Drawing.Size(49, 21)
        Me.lblProf_critica2_Escadas.TabIndex = 67
        '
        'lblClassificacao_Escadas
        '
        Me.lblClassificacao_Escadas.BackColor = System.Drawing.Color.White
        Me.lblClassificacao_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClassificacao_Escadas.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClassificacao_Escadas.ForeColor = System.Drawing.Color.Red
        Me.lblClassificacao_Escadas.Location = New System.Drawing.Point(81, 168)
        Me.lblClassificacao_Escadas.Name = "lblClassificacao_Escadas"
        Me.lblClassificacao_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClassificacao_Escadas.Size = New System.Drawing.Size(374, 22)
        Me.lblClassificacao_Escadas.TabIndex = 66
        Me.lblClassificacao_Escadas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgTipoA19
        '
        Me.imgTipoA19.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTipoA19.Image = CType(resources.GetObject("imgTipoA19.Image"), System.Drawing.Image)
        Me.imgTipoA19.Location = New System.Drawing.Point(81, 190)
        Me.imgTipoA19.Name = "imgTipoA19"
        Me.imgTipoA19.Size = New System.Drawing.Size(374, 160)
        Me.imgTipoA19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgTipoA19.TabIndex = 74
        Me.imgTipoA19.TabStop = False
        '
        'imgTipoB
        '
        Me.imgTipoB.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTipoB.Image = CType(resources.GetObject("imgTipoB.Image"), System.Drawing.Image)
        Me.imgTipoB.Location = New System.Drawing.Point(81, 190)
        Me.imgTipoB.Name = "imgTipoB"
        Me.imgTipoB.Size = New System.Drawing.Size(374, 160)
        Me.imgTipoB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgTipoB.TabIndex = 75
        Me.imgTipoB.TabStop = False
        '
        'imgTipoA55
        '
        Me.imgTipoA55.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTipoA55.Image = CType(resources.GetObject("imgTipoA55.Image"), System.Drawing.Image)
        Me.imgTipoA55.Location = New System.Drawing.Point(81, 190)
        Me.imgTipoA55.Name = "imgTipoA55"
        Me.imgTipoA55.Size = New System.Drawing.Size(374, 160)
        Me.imgTipoA55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgTipoA55.TabIndex = 76
        Me.imgTipoA55.TabStop = False
        '
        'lbl09_Escadas
        '
        Me.lbl09_Escadas.AutoSize = True
        Me.lbl09_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl09_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl09_Escadas.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl09_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl09_Escadas.Location = New System.Drawing.Point(77, 85)
        Me.lbl09_Escadas.Name = "lbl09_Escadas"
        Me.lbl09_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl09_Escadas.Size = New System.Drawing.Size(22, 13)
        Me.lbl09_Escadas.TabIndex = 65
        Me.lbl09_Escadas.Text = "0,9"
        '
        'lblProfVertice_Escadas
        '
        Me.lblProfVertice_Escadas.AutoSize = True
        Me.lblProfVertice_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfVertice_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProfVertice_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfVertice_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProfVertice_Escadas.Location = New System.Drawing.Point(68, 75)
        Me.lblProfVertice_Escadas.Name = "lblProfVertice_Escadas"
        Me.lblProfVertice_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProfVertice_Escadas.Size = New System.Drawing.Size(17, 19)
        Me.lblProfVertice_Escadas.TabIndex = 64
        Me.lblProfVertice_Escadas.Text = "Y"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(94, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(31, 19)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "(m)"
        '
        'lblM4_Escadas
        '
        Me.lblM4_Escadas.AutoSize = True
        Me.lblM4_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblM4_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblM4_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM4_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblM4_Escadas.Location = New System.Drawing.Point(244, 75)
        Me.lblM4_Escadas.Name = "lblM4_Escadas"
        Me.lblM4_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblM4_Escadas.Size = New System.Drawing.Size(31, 19)
        Me.lblM4_Escadas.TabIndex = 53
        Me.lblM4_Escadas.Text = "(m)"
        '
        'lblW_Escadas
        '
        Me.lblW_Escadas.AutoSize = True
        Me.lblW_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblW_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblW_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblW_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblW_Escadas.Location = New System.Drawing.Point(228, 80)
        Me.lblW_Escadas.Name = "lblW_Escadas"
        Me.lblW_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblW_Escadas.Size = New System.Drawing.Size(20, 19)
        Me.lblW_Escadas.TabIndex = 52
        Me.lblW_Escadas.Text = "w"
        '
        'lblH_Escadas
        '
        Me.lblH_Escadas.AutoSize = True
        Me.lblH_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblH_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblH_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblH_Escadas.Location = New System.Drawing.Point(215, 75)
        Me.lblH_Escadas.Name = "lblH_Escadas"
        Me.lblH_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblH_Escadas.Size = New System.Drawing.Size(19, 19)
        Me.lblH_Escadas.TabIndex = 51
        Me.lblH_Escadas.Text = "H"
        '
        'lblL_Escadas
        '
        Me.lblL_Escadas.AutoSize = True
        Me.lblL_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblL_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL_Escadas.Location = New System.Drawing.Point(370, 76)
        Me.lblL_Escadas.Name = "lblL_Escadas"
        Me.lblL_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL_Escadas.Size = New System.Drawing.Size(39, 19)
        Me.lblL_Escadas.TabIndex = 50
        Me.lblL_Escadas.Text = "l (m)"
        '
        'lblS_Escadas
        '
        Me.lblS_Escadas.AutoSize = True
        Me.lblS_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblS_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS_Escadas.Location = New System.Drawing.Point(368, 42)
        Me.lblS_Escadas.Name = "lblS_Escadas"
        Me.lblS_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS_Escadas.Size = New System.Drawing.Size(42, 19)
        Me.lblS_Escadas.TabIndex = 49
        Me.lblS_Escadas.Text = "S (m)"
        '
        'lblgrau_Escadas
        '
        Me.lblgrau_Escadas.AutoSize = True
        Me.lblgrau_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblgrau_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgrau_Escadas.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgrau_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgrau_Escadas.Location = New System.Drawing.Point(105, 109)
        Me.lblgrau_Escadas.Name = "lblgrau_Escadas"
        Me.lblgrau_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgrau_Escadas.Size = New System.Drawing.Size(14, 13)
        Me.lblgrau_Escadas.TabIndex = 48
        Me.lblgrau_Escadas.Text = "O"
        '
        'lblteta_Escadas
        '
        Me.lblteta_Escadas.AutoSize = True
        Me.lblteta_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblteta_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblteta_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblteta_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblteta_Escadas.Location = New System.Drawing.Point(92, 108)
        Me.lblteta_Escadas.Name = "lblteta_Escadas"
        Me.lblteta_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblteta_Escadas.Size = New System.Drawing.Size(18, 19)
        Me.lblteta_Escadas.TabIndex = 47
        Me.lblteta_Escadas.Text = "θ"
        '
        'lblM2_Escadas
        '
        Me.lblM2_Escadas.AutoSize = True
        Me.lblM2_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblM2_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblM2_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM2_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblM2_Escadas.Location = New System.Drawing.Point(244, 42)
        Me.lblM2_Escadas.Name = "lblM2_Escadas"
        Me.lblM2_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblM2_Escadas.Size = New System.Drawing.Size(31, 19)
        Me.lblM2_Escadas.TabIndex = 46
        Me.lblM2_Escadas.Text = "(m)"
        '
        'lbldam_Escadas
        '
        Me.lbldam_Escadas.AutoSize = True
        Me.lbldam_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbldam_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbldam_Escadas.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldam_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbldam_Escadas.Location = New System.Drawing.Point(223, 56)
        Me.lbldam_Escadas.Name = "lbldam_Escadas"
        Me.lbldam_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbldam_Escadas.Size = New System.Drawing.Size(31, 14)
        Me.lbldam_Escadas.TabIndex = 45
        Me.lbldam_Escadas.Text = "dam"
        '
        'lblAlt_Total_Escadas
        '
        Me.lblAlt_Total_Escadas.AutoSize = True
        Me.lblAlt_Total_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAlt_Total_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlt_Total_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlt_Total_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlt_Total_Escadas.Location = New System.Drawing.Point(210, 42)
        Me.lblAlt_Total_Escadas.Name = "lblAlt_Total_Escadas"
        Me.lblAlt_Total_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlt_Total_Escadas.Size = New System.Drawing.Size(19, 19)
        Me.lblAlt_Total_Escadas.TabIndex = 44
        Me.lblAlt_Total_Escadas.Text = "H"
        '
        'lblM_Escadas
        '
        Me.lblM_Escadas.AutoSize = True
        Me.lblM_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblM_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblM_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblM_Escadas.Location = New System.Drawing.Point(94, 41)
        Me.lblM_Escadas.Name = "lblM_Escadas"
        Me.lblM_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblM_Escadas.Size = New System.Drawing.Size(31, 19)
        Me.lblM_Escadas.TabIndex = 43
        Me.lblM_Escadas.Text = "(m)"
        '
        'lblC_escadas
        '
        Me.lblC_escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblC_escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC_escadas.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC_escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC_escadas.Location = New System.Drawing.Point(81, 53)
        Me.lblC_escadas.Name = "lblC_escadas"
        Me.lblC_escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC_escadas.Size = New System.Drawing.Size(12, 12)
        Me.lblC_escadas.TabIndex = 42
        Me.lblC_escadas.Text = "C"
        '
        'lblProf_critica_Escadas
        '
        Me.lblProf_critica_Escadas.AutoSize = True
        Me.lblProf_critica_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblProf_critica_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProf_critica_Escadas.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_critica_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProf_critica_Escadas.Location = New System.Drawing.Point(69, 41)
        Me.lblProf_critica_Escadas.Name = "lblProf_critica_Escadas"
        Me.lblProf_critica_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProf_critica_Escadas.Size = New System.Drawing.Size(17, 19)
        Me.lblProf_critica_Escadas.TabIndex = 41
        Me.lblProf_critica_Escadas.Text = "Y"
        '
        '_SSTabEscadas_TabPage3
        '
        Me._SSTabEscadas_TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabEscadas_TabPage3.Controls.Add(Me.GroupBox8)
        Me._SSTabEscadas_TabPage3.Controls.Add(Me.GroupBox7)
        Me._SSTabEscadas_TabPage3.Controls.Add(Me.GroupBox6)
        Me._SSTabEscadas_TabPage3.ForeColor = System.Drawing.Color.Black
        Me._SSTabEscadas_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTabEscadas_TabPage3.Name = "_SSTabEscadas_TabPage3"
        Me._SSTabEscadas_TabPage3.Size = New System.Drawing.Size(559, 505)
        Me._SSTabEscadas_TabPage3.TabIndex = 4
        Me._SSTabEscadas_TabPage3.Text = "Início do Escoamento"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.cmdRelatorio3)
        Me.GroupBox8.Controls.Add(Me.cmdTerminar4)
        Me.GroupBox8.Controls.Add(Me.cmdRiscoCavitacao2)
        Me.GroupBox8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox8.Location = New System.Drawing.Point(7, 397)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(541, 100)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Comandos"
        '
        'cmdRelatorio3
        '
        Me.cmdRelatorio3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio3.Location = New System.Drawing.Point(214, 39)
        Me.cmdRelatorio3.Name = "cmdRelatorio3"
        Me.cmdRelatorio3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio3.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio3.TabIndex = 2
        Me.cmdRelatorio3.Text = "&Relatório"
        Me.cmdRelatorio3.UseVisualStyleBackColor = True
        '
        'cmdTerminar4
        '
        Me.cmdTerminar4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar4.Location = New System.Drawing.Point(332, 39)
        Me.cmdTerminar4.Name = "cmdTerminar4"
        Me.cmdTerminar4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar4.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar4.TabIndex = 3
        Me.cmdTerminar4.Text = "&Terminar"
        Me.cmdTerminar4.UseVisualStyleBackColor = True
        '
        'cmdRiscoCavitacao2
        '
        Me.cmdRiscoCavitacao2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRiscoCavitacao2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRiscoCavitacao2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRiscoCavitacao2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRiscoCavitacao2.Location = New System.Drawing.Point(96, 39)
        Me.cmdRiscoCavitacao2.Name = "cmdRiscoCavitacao2"
        Me.cmdRiscoCavitacao2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRiscoCavitacao2.Size = New System.Drawing.Size(112, 30)
        Me.cmdRiscoCavitacao2.TabIndex = 1
        Me.cmdRiscoCavitacao2.Text = "Risco de Cavitação"
        Me.cmdRiscoCavitacao2.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.PictureBox1)
        Me.GroupBox7.Controls.Add(Me.lblYaResp)
        Me.GroupBox7.Controls.Add(Me.lblYaText)
        Me.GroupBox7.Controls.Add(Me.lblkText)
        Me.GroupBox7.Controls.Add(Me.lblLaText)
        Me.GroupBox7.Controls.Add(Me.lblkResp)
        Me.GroupBox7.Controls.Add(Me.lblLaResp)
        Me.GroupBox7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox7.Location = New System.Drawing.Point(7, 72)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(541, 319)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Cálculo do Ponto de Início do Escoamento Aerado"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(156, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 23)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "Posição de Início da Aeração"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(156, 123)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(224, 190)
        Me.PictureBox1.TabIndex = 71
        Me.PictureBox1.TabStop = False
        '
        'lblYaResp
        '
        Me.lblYaResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblYaResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYaResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYaResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYaResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYaResp.Location = New System.Drawing.Point(377, 77)
        Me.lblYaResp.Name = "lblYaResp"
        Me.lblYaResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYaResp.Size = New System.Drawing.Size(78, 20)
        Me.lblYaResp.TabIndex = 70
        Me.lblYaResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYaText
        '
        Me.lblYaText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblYaText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYaText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYaText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYaText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYaText.Location = New System.Drawing.Point(85, 77)
        Me.lblYaText.Name = "lblYaText"
        Me.lblYaText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYaText.Size = New System.Drawing.Size(286, 20)
        Me.lblYaText.TabIndex = 69
        Me.lblYaText.Text = "Profundidade do Início da Aeração - Ya (m)"
        '
        'lblkText
        '
        Me.lblkText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblkText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblkText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblkText.Location = New System.Drawing.Point(85, 35)
        Me.lblkText.Name = "lblkText"
        Me.lblkText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblkText.Size = New System.Drawing.Size(286, 20)
        Me.lblkText.TabIndex = 68
        Me.lblkText.Text = "Altura da rugosidade do degrau - k (m)"
        '
        'lblLaText
        '
        Me.lblLaText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLaText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLaText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLaText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLaText.Location = New System.Drawing.Point(85, 56)
        Me.lblLaText.Name = "lblLaText"
        Me.lblLaText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLaText.Size = New System.Drawing.Size(286, 20)
        Me.lblLaText.TabIndex = 66
        Me.lblLaText.Text = "Posição do Início da Aeração - LA (m)"
        '
        'lblkResp
        '
        Me.lblkResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblkResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblkResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblkResp.Location = New System.Drawing.Point(377, 35)
        Me.lblkResp.Name = "lblkResp"
        Me.lblkResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblkResp.Size = New System.Drawing.Size(78, 20)
        Me.lblkResp.TabIndex = 65
        Me.lblkResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLaResp
        '
        Me.lblLaResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLaResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLaResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLaResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLaResp.Location = New System.Drawing.Point(377, 56)
        Me.lblLaResp.Name = "lblLaResp"
        Me.lblLaResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLaResp.Size = New System.Drawing.Size(78, 20)
        Me.lblLaResp.TabIndex = 63
        Me.lblLaResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(541, 63)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Referência"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(19, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(500, 45)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "CHANSON. Hydraulics of skimming flows over stepped channels and spillways. Journa" & _
            "l of Hydraulic Research, IAHR, Delft, v.32, n. 3, p. 445-460, 1994."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_SSTabEscadas_TabPage4
        '
        Me._SSTabEscadas_TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabEscadas_TabPage4.Controls.Add(Me.GroupBox10)
        Me._SSTabEscadas_TabPage4.Controls.Add(Me.GroupBox9)
        Me._SSTabEscadas_TabPage4.Location = New System.Drawing.Point(4, 22)
        Me._SSTabEscadas_TabPage4.Name = "_SSTabEscadas_TabPage4"
        Me._SSTabEscadas_TabPage4.Size = New System.Drawing.Size(559, 505)
        Me._SSTabEscadas_TabPage4.TabIndex = 5
        Me._SSTabEscadas_TabPage4.Text = "Risco de Cavitação"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.cmdInfo)
        Me.GroupBox10.Controls.Add(Me.Button1)
        Me.GroupBox10.Controls.Add(Me.Button2)
        Me.GroupBox10.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox10.Location = New System.Drawing.Point(8, 397)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(540, 100)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Comandos"
        '
        'cmdInfo
        '
        Me.cmdInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInfo.Image = CType(resources.GetObject("cmdInfo.Image"), System.Drawing.Image)
        Me.cmdInfo.Location = New System.Drawing.Point(486, 33)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInfo.Size = New System.Drawing.Size(44, 42)
        Me.cmdInfo.TabIndex = 4
        Me.cmdInfo.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(123, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(112, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&Relatório"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(291, 39)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(112, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "&Terminar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblcondicaoProjeto)
        Me.GroupBox9.Controls.Add(Me.marcacaoPonto)
        Me.GroupBox9.Controls.Add(Me.PictureBox3)
        Me.GroupBox9.Controls.Add(Me.lblVelocidadeInicioAeracaoText)
        Me.GroupBox9.Controls.Add(Me.lblVelocidadeCriticaAeracaoText)
        Me.GroupBox9.Controls.Add(Me.lblVelocidadeInicioAeracaoResp)
        Me.GroupBox9.Controls.Add(Me.lblVelocidadeCriticaAeracaoResp)
        Me.GroupBox9.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox9.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(540, 388)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Cálculo do Risco de Cavitação"
        '
        'lblcondicaoProjeto
        '
        Me.lblcondicaoProjeto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcondicaoProjeto.ForeColor = System.Drawing.Color.White
        Me.lblcondicaoProjeto.Location = New System.Drawing.Point(25, 76)
        Me.lblcondicaoProjeto.Name = "lblcondicaoProjeto"
        Me.lblcondicaoProjeto.Size = New System.Drawing.Size(489, 20)
        Me.lblcondicaoProjeto.TabIndex = 71
        Me.lblcondicaoProjeto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'marcacaoPonto
        '
        Me.marcacaoPonto.BackColor = System.Drawing.Color.White
        Me.marcacaoPonto.Image = CType(resources.GetObject("marcacaoPonto.Image"), System.Drawing.Image)
        Me.marcacaoPonto.Location = New System.Drawing.Point(72, 310)
        Me.marcacaoPonto.Name = "marcacaoPonto"
        Me.marcacaoPonto.Size = New System.Drawing.Size(9, 9)
        Me.marcacaoPonto.TabIndex = 70
        Me.marcacaoPonto.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(26, 97)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(488, 283)
        Me.PictureBox3.TabIndex = 69
        Me.PictureBox3.TabStop = False
        '
        'lblVelocidadeInicioAeracaoText
        '
        Me.lblVelocidadeInicioAeracaoText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVelocidadeInicioAeracaoText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeInicioAeracaoText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVelocidadeInicioAeracaoText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeInicioAeracaoText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVelocidadeInicioAeracaoText.Location = New System.Drawing.Point(9, 28)
        Me.lblVelocidadeInicioAeracaoText.Name = "lblVelocidadeInicioAeracaoText"
        Me.lblVelocidadeInicioAeracaoText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVelocidadeInicioAeracaoText.Size = New System.Drawing.Size(437, 20)
        Me.lblVelocidadeInicioAeracaoText.TabIndex = 68
        Me.lblVelocidadeInicioAeracaoText.Text = "Velocidade no Início da Aeração - Va (m/s)"
        '
        'lblVelocidadeCriticaAeracaoText
        '
        Me.lblVelocidadeCriticaAeracaoText.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVelocidadeCriticaAeracaoText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeCriticaAeracaoText.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVelocidadeCriticaAeracaoText.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeCriticaAeracaoText.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVelocidadeCriticaAeracaoText.Location = New System.Drawing.Point(9, 49)
        Me.lblVelocidadeCriticaAeracaoText.Name = "lblVelocidadeCriticaAeracaoText"
        Me.lblVelocidadeCriticaAeracaoText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVelocidadeCriticaAeracaoText.Size = New System.Drawing.Size(437, 20)
        Me.lblVelocidadeCriticaAeracaoText.TabIndex = 66
        Me.lblVelocidadeCriticaAeracaoText.Text = "Velocidade Crítica de Cavitação no Início da Aeração - Vcra (m/s)"
        '
        'lblVelocidadeInicioAeracaoResp
        '
        Me.lblVelocidadeInicioAeracaoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidadeInicioAeracaoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeInicioAeracaoResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVelocidadeInicioAeracaoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeInicioAeracaoResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVelocidadeInicioAeracaoResp.Location = New System.Drawing.Point(452, 28)
        Me.lblVelocidadeInicioAeracaoResp.Name = "lblVelocidadeInicioAeracaoResp"
        Me.lblVelocidadeInicioAeracaoResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVelocidadeInicioAeracaoResp.Size = New System.Drawing.Size(78, 20)
        Me.lblVelocidadeInicioAeracaoResp.TabIndex = 65
        Me.lblVelocidadeInicioAeracaoResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocidadeCriticaAeracaoResp
        '
        Me.lblVelocidadeCriticaAeracaoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidadeCriticaAeracaoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeCriticaAeracaoResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVelocidadeCriticaAeracaoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeCriticaAeracaoResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVelocidadeCriticaAeracaoResp.Location = New System.Drawing.Point(452, 49)
        Me.lblVelocidadeCriticaAeracaoResp.Name = "lblVelocidadeCriticaAeracaoResp"
        Me.lblVelocidadeCriticaAeracaoResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVelocidadeCriticaAeracaoResp.Size = New System.Drawing.Size(78, 20)
        Me.lblVelocidadeCriticaAeracaoResp.TabIndex = 63
        Me.lblVelocidadeCriticaAeracaoResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_SSTabEscadas_TabPage5
        '
        Me._SSTabEscadas_TabPage5.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabEscadas_TabPage5.Controls.Add(Me.GroupBox5)
        Me._SSTabEscadas_TabPage5.Controls.Add(Me.fraEscadas7)
        Me._SSTabEscadas_TabPage5.Location = New System.Drawing.Point(4, 22)
        Me._SSTabEscadas_TabPage5.Name = "_SSTabEscadas_TabPage5"
        Me._SSTabEscadas_TabPage5.Size = New System.Drawing.Size(559, 505)
        Me._SSTabEscadas_TabPage5.TabIndex = 3
        Me._SSTabEscadas_TabPage5.Text = "Relatório"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox5.Controls.Add(Me.cmdExcel)
        Me.GroupBox5.Controls.Add(Me.cmdTerminar3_Escadas)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Location = New System.Drawing.Point(7, 397)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(541, 100)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Comandos"
        '
        'cmdExcel
        '
        Me.cmdExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExcel.Location = New System.Drawing.Point(164, 39)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExcel.TabIndex = 2
        Me.cmdExcel.Text = "Exportar para Excel"
        Me.cmdExcel.UseVisualStyleBackColor = True
        '
        'cmdTerminar3_Escadas
        '
        Me.cmdTerminar3_Escadas.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar3_Escadas.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar3_Escadas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar3_Escadas.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar3_Escadas.Location = New System.Drawing.Point(282, 39)
        Me.cmdTerminar3_Escadas.Name = "cmdTerminar3_Escadas"
        Me.cmdTerminar3_Escadas.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar3_Escadas.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar3_Escadas.TabIndex = 3
        Me.cmdTerminar3_Escadas.Text = "&Terminar"
        Me.cmdTerminar3_Escadas.UseVisualStyleBackColor = True
        '
        'fraEscadas7
        '
        Me.fraEscadas7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraEscadas7.Controls.Add(Me.lblEntradaDados)
        Me.fraEscadas7.Controls.Add(Me.GridRelatorioDados)
        Me.fraEscadas7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEscadas7.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraEscadas7.Location = New System.Drawing.Point(7, 7)
        Me.fraEscadas7.Name = "fraEscadas7"
        Me.fraEscadas7.Padding = New System.Windows.Forms.Padding(0)
        Me.fraEscadas7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraEscadas7.Size = New System.Drawing.Size(541, 384)
        Me.fraEscadas7.TabIndex = 0
        Me.fraEscadas7.TabStop = False
        Me.fraEscadas7.Text = "Relatório:"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(16, 32)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(510, 60)
        Me.lblEntradaDados.TabIndex = 69
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Estruturas Hidráulicas" & _
            " - Escoamentos em Degrau - Regime Skimming Flow"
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
        Me.GridRelatorioDados.Location = New System.Drawing.Point(16, 90)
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
        Me.GridRelatorioDados.Size = New System.Drawing.Size(510, 279)
        Me.GridRelatorioDados.TabIndex = 68
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 380
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 130
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
        Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(419, 73)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(101, 107)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 23)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Posição de Início da Aeração"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(101, 123)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(224, 190)
        Me.PictureBox2.TabIndex = 71
        Me.PictureBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(322, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(78, 20)
        Me.Label6.TabIndex = 70
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(30, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(286, 20)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Profundidade do Início da Aeração - Ya (m)"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(30, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(286, 20)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Altura da rugosidade do degrau - k (m)"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(30, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(286, 20)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "Posição do Início da Aeração - La (m)"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Gainsboro
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(322, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(78, 20)
        Me.Label10.TabIndex = 65
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Gainsboro
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(322, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(78, 20)
        Me.Label11.TabIndex = 63
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSkimmingFlow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(564, 530)
        Me.Controls.Add(Me.SSTabEscadas)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximizeBox = False
        Me.Name = "frmSkimmingFlow"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estruturas Hidráulicas - Escoamentos em Degrau - Regime Skimming Flow"
        Me.SSTabEscadas.ResumeLayout(False)
        Me._SSTabEscadas_TabPage0.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.fraEscadas1.ResumeLayout(False)
        Me.fraEscadas1.PerformLayout()
        Me._SSTabEscadas_TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.fraEscadas3.ResumeLayout(False)
        Me._SSTabEscadas_TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.fraEscadas5.ResumeLayout(False)
        Me.fraEscadas5.PerformLayout()
        CType(Me.imgTipoA19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgTipoB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgTipoA55, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabEscadas_TabPage3.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me._SSTabEscadas_TabPage4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.marcacaoPonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabEscadas_TabPage5.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.fraEscadas7.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
