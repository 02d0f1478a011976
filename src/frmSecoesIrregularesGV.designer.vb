Partial Class frmSecoesIrregularesGV
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSecoesIrregularesGV))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage00 = New System.Windows.Forms.TabPage()
        Me.frameComandosSecao = New System.Windows.Forms.GroupBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.ProgressBarSecao = New System.Windows.Forms.ProgressBar()
        Me.btnLimpaGrid = New System.Windows.Forms.Button()
        Me.btnMontaSecao = New System.Windows.Forms.Button()
        Me.GridPontos = New System.Windows.Forms.DataGridView()
        Me.distancia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.elevacao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.picGraphic = New System.Windows.Forms.PictureBox()
        Me.frameComandos = New System.Windows.Forms.GroupBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnTerminar = New System.Windows.Forms.Button()
        Me.ProgressBarModulo = New System.Windows.Forms.ProgressBar()
        Me.btnCalcular = New System.Windows.Forms.Button()
        Me.frameVariavel = New System.Windows.Forms.GroupBox()
        Me.optProfundidade = New System.Windows.Forms.RadioButton()
        Me.optVazao = New System.Windows.Forms.RadioButton()
        Me.optCManning = New System.Windows.Forms.RadioButton()
        Me.optDeclividade = New System.Windows.Forms.RadioButton()
        Me.frameDados = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.coefplan = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.imgLimiteLateral = New System.Windows.Forms.PictureBox()
        Me.txtVariavel06 = New System.Windows.Forms.TextBox()
        Me.txtVariavel05 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.cmdsir_TabManning = New System.Windows.Forms.Button()
        Me.CheckPlanice = New System.Windows.Forms.CheckBox()
        Me.txtVariavel04 = New System.Windows.Forms.TextBox()
        Me.lblVariavel04 = New System.Windows.Forms.Label()
        Me.txtVariavel03 = New System.Windows.Forms.TextBox()
        Me.txtVariavel02 = New System.Windows.Forms.TextBox()
        Me.txtVariavel01 = New System.Windows.Forms.TextBox()
        Me.lblVariavel03 = New System.Windows.Forms.Label()
        Me.lblVariavel02 = New System.Windows.Forms.Label()
        Me.lblVariavel01 = New System.Windows.Forms.Label()
        Me.TabPage01 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage02 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdSalvarExcel = New System.Windows.Forms.Button()
        Me.cmdTerminar = New System.Windows.Forms.Button()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.TimerModulo = New System.Windows.Forms.Timer(Me.components)
        Me.TimerSecao = New System.Windows.Forms.Timer(Me.components)
        Me.cmdcr_relatório = New System.Windows.Forms.Button()
        Me.cmdcr_terminar = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TabControl.SuspendLayout()
        Me.TabPage00.SuspendLayout()
        Me.frameComandosSecao.SuspendLayout()
        CType(Me.GridPontos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGraphic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frameComandos.SuspendLayout()
        Me.frameVariavel.SuspendLayout()
        Me.frameDados.SuspendLayout()
        CType(Me.imgLimiteLateral, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage01.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage02.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.TabPage00)
        Me.TabControl.Controls.Add(Me.TabPage01)
        Me.TabControl.Controls.Add(Me.TabPage02)
        Me.TabControl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(968, 648)
        Me.TabControl.TabIndex = 2
        '
        'TabPage00
        '
        Me.TabPage00.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage00.Controls.Add(Me.GroupBox9)
        Me.TabPage00.Controls.Add(Me.frameComandosSecao)
        Me.TabPage00.Controls.Add(Me.GridPontos)
        Me.TabPage00.Controls.Add(Me.picGraphic)
        Me.TabPage00.Controls.Add(Me.frameComandos)
        Me.TabPage00.Controls.Add(Me.frameVariavel)
        Me.TabPage00.Controls.Add(Me.frameDados)
        Me.TabPage00.Location = New System.Drawing.Point(4, 27)
        Me.TabPage00.Name = "TabPage00"
        Me.TabPage00.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage00.Size = New System.Drawing.Size(960, 617)
        Me.TabPage00.TabIndex = 0
        Me.TabPage00.Text = "Entrada de Dados"
        '
        'frameComandosSecao
        '
        Me.frameComandosSecao.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frameComandosSecao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frameComandosSecao.Controls.Add(Me.lblStatus)
        Me.frameComandosSecao.Controls.Add(Me.ProgressBarSecao)
        Me.frameComandosSecao.Controls.Add(Me.btnLimpaGrid)
        Me.frameComandosSecao.Controls.Add(Me.btnMontaSecao)
        Me.frameComandosSecao.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameComandosSecao.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameComandosSecao.Location = New System.Drawing.Point(334, 4)
        Me.frameComandosSecao.Name = "frameComandosSecao"
        Me.frameComandosSecao.Padding = New System.Windows.Forms.Padding(0)
        Me.frameComandosSecao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameComandosSecao.Size = New System.Drawing.Size(223, 196)
        Me.frameComandosSecao.TabIndex = 2
        Me.frameComandosSecao.TabStop = False
        Me.frameComandosSecao.Text = "Ações da Seção"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Black
        Me.lblStatus.Location = New System.Drawing.Point(16, 137)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(43, 15)
        Me.lblStatus.TabIndex = 34
        Me.lblStatus.Text = "Label1"
        '
        'ProgressBarSecao
        '
        Me.ProgressBarSecao.Location = New System.Drawing.Point(19, 155)
        Me.ProgressBarSecao.Name = "ProgressBarSecao"
        Me.ProgressBarSecao.Size = New System.Drawing.Size(186, 23)
        Me.ProgressBarSecao.TabIndex = 33
        '
        'btnLimpaGrid
        '
        Me.btnLimpaGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLimpaGrid.ForeColor = System.Drawing.Color.Black
        Me.btnLimpaGrid.Image = CType(resources.GetObject("btnLimpaGrid.Image"), System.Drawing.Image)
        Me.btnLimpaGrid.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLimpaGrid.Location = New System.Drawing.Point(19, 44)
        Me.btnLimpaGrid.Name = "btnLimpaGrid"
        Me.btnLimpaGrid.Size = New System.Drawing.Size(90, 70)
        Me.btnLimpaGrid.TabIndex = 90
        Me.btnLimpaGrid.Text = "Nova Seção"
        Me.btnLimpaGrid.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnLimpaGrid.UseVisualStyleBackColor = True
        '
        'btnMontaSecao
        '
        Me.btnMontaSecao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnMontaSecao.ForeColor = System.Drawing.Color.Black
        Me.btnMontaSecao.Image = CType(resources.GetObject("btnMontaSecao.Image"), System.Drawing.Image)
        Me.btnMontaSecao.Location = New System.Drawing.Point(115, 44)
        Me.btnMontaSecao.Name = "btnMontaSecao"
        Me.btnMontaSecao.Size = New System.Drawing.Size(90, 70)
        Me.btnMontaSecao.TabIndex = 91
        Me.btnMontaSecao.Text = "Montar Seção"
        Me.btnMontaSecao.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMontaSecao.UseVisualStyleBackColor = True
        '
        'GridPontos
        '
        Me.GridPontos.AllowUserToDeleteRows = False
        Me.GridPontos.AllowUserToResizeColumns = False
        Me.GridPontos.AllowUserToResizeRows = False
        Me.GridPontos.BackgroundColor = System.Drawing.Color.White
        Me.GridPontos.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridPontos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.GridPontos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridPontos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.distancia, Me.elevacao})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridPontos.DefaultCellStyle = DataGridViewCellStyle14
        Me.GridPontos.GridColor = System.Drawing.Color.Silver
        Me.GridPontos.Location = New System.Drawing.Point(8, 6)
        Me.GridPontos.MultiSelect = False
        Me.GridPontos.Name = "GridPontos"
        Me.GridPontos.RowHeadersVisible = False
        Me.GridPontos.Size = New System.Drawing.Size(320, 196)
        Me.GridPontos.TabIndex = 73
        '
        'distancia
        '
        Me.distancia.FillWeight = 80.0!
        Me.distancia.Frozen = True
        Me.distancia.HeaderText = "Distância Transversal (m)"
        Me.distancia.Name = "distancia"
        Me.distancia.Width = 160
        '
        'elevacao
        '
        Me.elevacao.FillWeight = 80.0!
        Me.elevacao.Frozen = True
        Me.elevacao.HeaderText = "Elevação (m)"
        Me.elevacao.Name = "elevacao"
        Me.elevacao.Width = 160
        '
        'picGraphic
        '
        Me.picGraphic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picGraphic.BackColor = System.Drawing.Color.WhiteSmoke
        Me.picGraphic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picGraphic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picGraphic.Location = New System.Drawing.Point(8, 208)
        Me.picGraphic.Name = "picGraphic"
        Me.picGraphic.Size = New System.Drawing.Size(549, 400)
        Me.picGraphic.TabIndex = 72
        Me.picGraphic.TabStop = False
        '
        'frameComandos
        '
        Me.frameComandos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frameComandos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frameComandos.Controls.Add(Me.btnOk)
        Me.frameComandos.Controls.Add(Me.btnTerminar)
        Me.frameComandos.Controls.Add(Me.ProgressBarModulo)
        Me.frameComandos.Controls.Add(Me.btnCalcular)
        Me.frameComandos.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameComandos.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameComandos.Location = New System.Drawing.Point(563, 502)
        Me.frameComandos.Name = "frameComandos"
        Me.frameComandos.Padding = New System.Windows.Forms.Padding(0)
        Me.frameComandos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameComandos.Size = New System.Drawing.Size(387, 109)
        Me.frameComandos.TabIndex = 1
        Me.frameComandos.TabStop = False
        Me.frameComandos.Text = "Comandos"
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOk.Location = New System.Drawing.Point(155, 83)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOk.Size = New System.Drawing.Size(84, 23)
        Me.btnOk.TabIndex = 13
        Me.btnOk.Text = "&Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnTerminar
        '
        Me.btnTerminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTerminar.ForeColor = System.Drawing.Color.Black
        Me.btnTerminar.Location = New System.Drawing.Point(198, 22)
        Me.btnTerminar.Name = "btnTerminar"
        Me.btnTerminar.Size = New System.Drawing.Size(112, 30)
        Me.btnTerminar.TabIndex = 12
        Me.btnTerminar.Text = "Terminar"
        Me.btnTerminar.UseVisualStyleBackColor = True
        '
        'ProgressBarModulo
        '
        Me.ProgressBarModulo.Location = New System.Drawing.Point(80, 55)
        Me.ProgressBarModulo.Name = "ProgressBarModulo"
        Me.ProgressBarModulo.Size = New System.Drawing.Size(230, 23)
        Me.ProgressBarModulo.TabIndex = 71
        '
        'btnCalcular
        '
        Me.btnCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalcular.ForeColor = System.Drawing.Color.Black
        Me.btnCalcular.Location = New System.Drawing.Point(80, 22)
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.Size = New System.Drawing.Size(112, 30)
        Me.btnCalcular.TabIndex = 11
        Me.btnCalcular.Text = "Calcular"
        Me.btnCalcular.UseVisualStyleBackColor = True
        '
        'frameVariavel
        '
        Me.frameVariavel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frameVariavel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frameVariavel.Controls.Add(Me.optProfundidade)
        Me.frameVariavel.Controls.Add(Me.optVazao)
        Me.frameVariavel.Controls.Add(Me.optCManning)
        Me.frameVariavel.Controls.Add(Me.optDeclividade)
        Me.frameVariavel.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameVariavel.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameVariavel.Location = New System.Drawing.Point(563, 4)
        Me.frameVariavel.Name = "frameVariavel"
        Me.frameVariavel.Padding = New System.Windows.Forms.Padding(0)
        Me.frameVariavel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frameVariavel.Size = New System.Drawing.Size(387, 89)
        Me.frameVariavel.TabIndex = 90
        Me.frameVariavel.TabStop = False
        Me.frameVariavel.Text = "Variável a ser calculada"
        '
        'optProfundidade
        '
        Me.optProfundidade.AutoSize = True
        Me.optProfundidade.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optProfundidade.Cursor = System.Windows.Forms.Cursors.Default
        Me.optProfundidade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optProfundidade.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optProfundidade.Location = New System.Drawing.Point(17, 20)
        Me.optProfundidade.Name = "optProfundidade"
        Me.optProfundidade.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optProfundidade.Size = New System.Drawing.Size(113, 23)
        Me.optProfundidade.TabIndex = 92
        Me.optProfundidade.TabStop = True
        Me.optProfundidade.Text = "Profundidade"
        Me.optProfundidade.UseVisualStyleBackColor = False
        '
        'optVazao
        '
        Me.optVazao.AutoSize = True
        Me.optVazao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optVazao.Cursor = System.Windows.Forms.Cursors.Default
        Me.optVazao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVazao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optVazao.Location = New System.Drawing.Point(227, 19)
        Me.optVazao.Name = "optVazao"
        Me.optVazao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optVazao.Size = New System.Drawing.Size(65, 23)
        Me.optVazao.TabIndex = 94
        Me.optVazao.TabStop = True
        Me.optVazao.Text = "Vazão"
        Me.optVazao.UseVisualStyleBackColor = False
        '
        'optCManning
        '
        Me.optCManning.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optCManning.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCManning.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCManning.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCManning.Location = New System.Drawing.Point(17, 42)
        Me.optCManning.Name = "optCManning"
        Me.optCManning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCManning.Size = New System.Drawing.Size(186, 45)
        Me.optCManning.TabIndex = 93
        Me.optCManning.TabStop = True
        Me.optCManning.Text = "Coeficiente de Manning"
        Me.optCManning.UseVisualStyleBackColor = False
        '
        'optDeclividade
        '
        Me.optDeclividade.AutoSize = True
        Me.optDeclividade.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optDeclividade.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDeclividade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optDeclividade.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDeclividade.Location = New System.Drawing.Point(227, 52)
        Me.optDeclividade.Name = "optDeclividade"
        Me.optDeclividade.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDeclividade.Size = New System.Drawing.Size(103, 23)
        Me.optDeclividade.TabIndex = 95
        Me.optDeclividade.TabStop = True
        Me.optDeclividade.Text = "Declividade"
        Me.optDeclividade.UseVisualStyleBackColor = False
        '
        'frameDados
        '
        Me.frameDados.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frameDados.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frameDados.Controls.Add(Me.Button10)
        Me.frameDados.Controls.Add(Me.coefplan)
        Me.frameDados.Controls.Add(Me.Label31)
        Me.frameDados.Controls.Add(Me.Label26)
        Me.frameDados.Controls.Add(Me.Label25)
        Me.frameDados.Controls.Add(Me.imgLimiteLateral)
        Me.frameDados.Controls.Add(Me.txtVariavel06)
        Me.frameDados.Controls.Add(Me.txtVariavel05)
        Me.frameDados.Controls.Add(Me.Button9)
        Me.frameDados.Controls.Add(Me.cmdsir_TabManning)
        Me.frameDados.Controls.Add(Me.CheckPlanice)
        Me.frameDados.Controls.Add(Me.txtVariavel04)
        Me.frameDados.Controls.Add(Me.lblVariavel04)
        Me.frameDados.Controls.Add(Me.txtVariavel03)
        Me.frameDados.Controls.Add(Me.txtVariavel02)
        Me.frameDados.Controls.Add(Me.txtVariavel01)
        Me.frameDados.Controls.Add(Me.lblVariavel03)
        Me.frameDados.Controls.Add(Me.lblVariavel02)
        Me.frameDados.Controls.Add(Me.lblVariavel01)
        Me.frameDados.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameDados.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameDados.Location = New System.Drawing.Point(563, 185)
        Me.frameDados.Name = "frameDados"
        Me.frameDados.Size = New System.Drawing.Size(387, 318)
        Me.frameDados.TabIndex = 0
        Me.frameDados.TabStop = False
        Me.frameDados.Text = "Dados de Entrada"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.Location = New System.Drawing.Point(354, 160)
        Me.Button10.Name = "Button10"
        Me.Button10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button10.Size = New System.Drawing.Size(24, 25)
        Me.Button10.TabIndex = 8
        Me.Button10.UseVisualStyleBackColor = False
        '
        'coefplan
        '
        Me.coefplan.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coefplan.ForeColor = System.Drawing.Color.Black
        Me.coefplan.Location = New System.Drawing.Point(272, 159)
        Me.coefplan.Name = "coefplan"
        Me.coefplan.Size = New System.Drawing.Size(76, 27)
        Me.coefplan.TabIndex = 7
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Gainsboro
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label31.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(14, 158)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(252, 27)
        Me.Label31.TabIndex = 109
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(225, 185)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 21)
        Me.Label26.TabIndex = 106
        Me.Label26.Text = "LD"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(125, 184)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(25, 21)
        Me.Label25.TabIndex = 105
        Me.Label25.Text = "LE"
        '
        'imgLimiteLateral
        '
        Me.imgLimiteLateral.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLimiteLateral.Image = CType(resources.GetObject("imgLimiteLateral.Image"), System.Drawing.Image)
        Me.imgLimiteLateral.Location = New System.Drawing.Point(14, 235)
        Me.imgLimiteLateral.Name = "imgLimiteLateral"
        Me.imgLimiteLateral.Size = New System.Drawing.Size(349, 77)
        Me.imgLimiteLateral.TabIndex = 104
        Me.imgLimiteLateral.TabStop = False
        '
        'txtVariavel06
        '
        Me.txtVariavel06.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariavel06.ForeColor = System.Drawing.Color.Black
        Me.txtVariavel06.Location = New System.Drawing.Point(198, 206)
        Me.txtVariavel06.Name = "txtVariavel06"
        Me.txtVariavel06.Size = New System.Drawing.Size(76, 27)
        Me.txtVariavel06.TabIndex = 10
        '
        'txtVariavel05
        '
        Me.txtVariavel05.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariavel05.ForeColor = System.Drawing.Color.Black
        Me.txtVariavel05.Location = New System.Drawing.Point(100, 206)
        Me.txtVariavel05.Name = "txtVariavel05"
        Me.txtVariavel05.Size = New System.Drawing.Size(76, 27)
        Me.txtVariavel05.TabIndex = 9
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button9.Enabled = False
        Me.Button9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button9.Image = CType(resources.GetObject("Button9.Image"), System.Drawing.Image)
        Me.Button9.Location = New System.Drawing.Point(354, 132)
        Me.Button9.Name = "Button9"
        Me.Button9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button9.Size = New System.Drawing.Size(24, 25)
        Me.Button9.TabIndex = 6
        Me.Button9.UseVisualStyleBackColor = False
        '
        'cmdsir_TabManning
        '
        Me.cmdsir_TabManning.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdsir_TabManning.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsir_TabManning.Enabled = False
        Me.cmdsir_TabManning.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsir_TabManning.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsir_TabManning.Image = CType(resources.GetObject("cmdsir_TabManning.Image"), System.Drawing.Image)
        Me.cmdsir_TabManning.Location = New System.Drawing.Point(354, 103)
        Me.cmdsir_TabManning.Name = "cmdsir_TabManning"
        Me.cmdsir_TabManning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsir_TabManning.Size = New System.Drawing.Size(24, 25)
        Me.cmdsir_TabManning.TabIndex = 4
        Me.cmdsir_TabManning.UseVisualStyleBackColor = False
        '
        'CheckPlanice
        '
        Me.CheckPlanice.AutoSize = True
        Me.CheckPlanice.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.CheckPlanice.ForeColor = System.Drawing.Color.Black
        Me.CheckPlanice.Location = New System.Drawing.Point(14, 22)
        Me.CheckPlanice.Name = "CheckPlanice"
        Me.CheckPlanice.Size = New System.Drawing.Size(170, 23)
        Me.CheckPlanice.TabIndex = 0
        Me.CheckPlanice.Text = "Planície de Inundação"
        Me.CheckPlanice.UseVisualStyleBackColor = True
        '
        'txtVariavel04
        '
        Me.txtVariavel04.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariavel04.ForeColor = System.Drawing.Color.Black
        Me.txtVariavel04.Location = New System.Drawing.Point(272, 130)
        Me.txtVariavel04.Name = "txtVariavel04"
        Me.txtVariavel04.Size = New System.Drawing.Size(76, 27)
        Me.txtVariavel04.TabIndex = 5
        '
        'lblVariavel04
        '
        Me.lblVariavel04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVariavel04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVariavel04.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVariavel04.ForeColor = System.Drawing.Color.Black
        Me.lblVariavel04.Location = New System.Drawing.Point(14, 129)
        Me.lblVariavel04.Name = "lblVariavel04"
        Me.lblVariavel04.Size = New System.Drawing.Size(252, 27)
        Me.lblVariavel04.TabIndex = 12
        Me.lblVariavel04.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtVariavel03
        '
        Me.txtVariavel03.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariavel03.ForeColor = System.Drawing.Color.Black
        Me.txtVariavel03.Location = New System.Drawing.Point(272, 101)
        Me.txtVariavel03.Name = "txtVariavel03"
        Me.txtVariavel03.Size = New System.Drawing.Size(76, 27)
        Me.txtVariavel03.TabIndex = 3
        '
        'txtVariavel02
        '
        Me.txtVariavel02.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariavel02.ForeColor = System.Drawing.Color.Black
        Me.txtVariavel02.Location = New System.Drawing.Point(272, 73)
        Me.txtVariavel02.Name = "txtVariavel02"
        Me.txtVariavel02.Size = New System.Drawing.Size(76, 27)
        Me.txtVariavel02.TabIndex = 2
        '
        'txtVariavel01
        '
        Me.txtVariavel01.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariavel01.ForeColor = System.Drawing.Color.Black
        Me.txtVariavel01.Location = New System.Drawing.Point(272, 45)
        Me.txtVariavel01.Name = "txtVariavel01"
        Me.txtVariavel01.Size = New System.Drawing.Size(76, 27)
        Me.txtVariavel01.TabIndex = 1
        '
        'lblVariavel03
        '
        Me.lblVariavel03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVariavel03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVariavel03.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVariavel03.ForeColor = System.Drawing.Color.Black
        Me.lblVariavel03.Location = New System.Drawing.Point(14, 101)
        Me.lblVariavel03.Name = "lblVariavel03"
        Me.lblVariavel03.Size = New System.Drawing.Size(252, 27)
        Me.lblVariavel03.TabIndex = 8
        Me.lblVariavel03.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblVariavel02
        '
        Me.lblVariavel02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVariavel02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVariavel02.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVariavel02.ForeColor = System.Drawing.Color.Black
        Me.lblVariavel02.Location = New System.Drawing.Point(14, 73)
        Me.lblVariavel02.Name = "lblVariavel02"
        Me.lblVariavel02.Size = New System.Drawing.Size(252, 27)
        Me.lblVariavel02.TabIndex = 7
        Me.lblVariavel02.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblVariavel01
        '
        Me.lblVariavel01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVariavel01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVariavel01.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVariavel01.ForeColor = System.Drawing.Color.Black
        Me.lblVariavel01.Location = New System.Drawing.Point(14, 45)
        Me.lblVariavel01.Name = "lblVariavel01"
        Me.lblVariavel01.Size = New System.Drawing.Size(252, 27)
        Me.lblVariavel01.TabIndex = 6
        Me.lblVariavel01.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TabPage01
        '
        Me.TabPage01.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage01.Controls.Add(Me.GroupBox8)
        Me.TabPage01.Controls.Add(Me.GroupBox7)
        Me.TabPage01.Controls.Add(Me.GroupBox6)
        Me.TabPage01.Controls.Add(Me.GroupBox5)
        Me.TabPage01.Controls.Add(Me.GroupBox4)
        Me.TabPage01.Controls.Add(Me.DataGridView1)
        Me.TabPage01.Controls.Add(Me.PictureBox1)
        Me.TabPage01.Controls.Add(Me.GroupBox2)
        Me.TabPage01.Location = New System.Drawing.Point(4, 27)
        Me.TabPage01.Name = "TabPage01"
        Me.TabPage01.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage01.Size = New System.Drawing.Size(960, 617)
        Me.TabPage01.TabIndex = 1
        Me.TabPage01.Text = "Resultados"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.Label6)
        Me.GroupBox8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox8.Location = New System.Drawing.Point(567, 465)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(387, 59)
        Me.GroupBox8.TabIndex = 87
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Varíavel Calculada"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(6, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(278, 23)
        Me.Label10.TabIndex = 27
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(286, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 23)
        Me.Label6.TabIndex = 19
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button8)
        Me.GroupBox7.Controls.Add(Me.Button5)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Location = New System.Drawing.Point(334, 128)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(222, 76)
        Me.GroupBox7.TabIndex = 86
        Me.GroupBox7.TabStop = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.Location = New System.Drawing.Point(167, 36)
        Me.Button8.Name = "Button8"
        Me.Button8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button8.Size = New System.Drawing.Size(44, 30)
        Me.Button8.TabIndex = 85
        Me.Button8.Text = "-"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.Location = New System.Drawing.Point(124, 36)
        Me.Button5.Name = "Button5"
        Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button5.Size = New System.Drawing.Size(44, 30)
        Me.Button5.TabIndex = 85
        Me.Button5.Text = "+"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Gainsboro
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(13, 39)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(105, 23)
        Me.Label24.TabIndex = 85
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(5, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(99, 19)
        Me.Label23.TabIndex = 85
        Me.Label23.Text = "Nível da Água"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox6.Controls.Add(Me.Button7)
        Me.GroupBox6.Controls.Add(Me.Button1)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Button6)
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Location = New System.Drawing.Point(334, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(223, 125)
        Me.GroupBox6.TabIndex = 25
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Limites Laterais"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button7.Image = CType(resources.GetObject("Button7.Image"), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(167, 39)
        Me.Button7.Name = "Button7"
        Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button7.Size = New System.Drawing.Size(44, 30)
        Me.Button7.TabIndex = 86
        Me.Button7.Text = "-"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(124, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(44, 30)
        Me.Button1.TabIndex = 85
        Me.Button1.Text = "+"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Gainsboro
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(12, 88)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(106, 23)
        Me.Label22.TabIndex = 78
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gainsboro
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(12, 43)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(106, 23)
        Me.Label21.TabIndex = 78
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(6, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 19)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "Limite Direito"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 19)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Limite Esquerdo"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.Location = New System.Drawing.Point(167, 83)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button6.Size = New System.Drawing.Size(44, 30)
        Me.Button6.TabIndex = 81
        Me.Button6.Text = "-"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(124, 83)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(44, 30)
        Me.Button2.TabIndex = 79
        Me.Button2.Text = "+"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Location = New System.Drawing.Point(567, 259)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(387, 207)
        Me.GroupBox5.TabIndex = 77
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Resultados"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Gainsboro
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label34.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(288, 174)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(91, 23)
        Me.Label34.TabIndex = 93
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(8, 174)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(278, 23)
        Me.Label35.TabIndex = 92
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Gainsboro
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(288, 124)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(91, 23)
        Me.Label29.TabIndex = 91
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Gainsboro
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(288, 149)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(91, 23)
        Me.Label27.TabIndex = 89
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(8, 124)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(278, 23)
        Me.Label30.TabIndex = 90
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Gainsboro
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(288, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 23)
        Me.Label20.TabIndex = 80
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(8, 149)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(278, 23)
        Me.Label28.TabIndex = 88
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Gainsboro
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(288, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 23)
        Me.Label19.TabIndex = 79
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(8, 99)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(278, 23)
        Me.Label18.TabIndex = 78
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(8, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(278, 23)
        Me.Label9.TabIndex = 28
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(8, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(278, 23)
        Me.Label11.TabIndex = 26
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(8, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(278, 23)
        Me.Label12.TabIndex = 25
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(288, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 23)
        Me.Label8.TabIndex = 17
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Gainsboro
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(288, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 23)
        Me.Label7.TabIndex = 18
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(567, 524)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(387, 85)
        Me.GroupBox4.TabIndex = 76
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comandos"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(59, 34)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(112, 30)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "&Relatório"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(216, 34)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(112, 30)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "&Terminar"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView1.GridColor = System.Drawing.Color.Silver
        Me.DataGridView1.Location = New System.Drawing.Point(9, 6)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(320, 196)
        Me.DataGridView1.TabIndex = 75
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Distância Transversal (m)"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 160
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "Elevação (m) "
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 160
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(8, 208)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(549, 400)
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(567, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 161)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dados de Entrada"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Gainsboro
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(289, 127)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(91, 23)
        Me.Label33.TabIndex = 26
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(8, 128)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(278, 23)
        Me.Label32.TabIndex = 25
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(8, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(278, 23)
        Me.Label13.TabIndex = 24
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(8, 78)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(278, 23)
        Me.Label14.TabIndex = 23
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(8, 54)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(278, 23)
        Me.Label15.TabIndex = 22
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(8, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(278, 23)
        Me.Label16.TabIndex = 21
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(289, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 23)
        Me.Label1.TabIndex = 16
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(289, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(289, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 23)
        Me.Label3.TabIndex = 14
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(289, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 23)
        Me.Label4.TabIndex = 13
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage02
        '
        Me.TabPage02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage02.Controls.Add(Me.GroupBox1)
        Me.TabPage02.Location = New System.Drawing.Point(4, 27)
        Me.TabPage02.Name = "TabPage02"
        Me.TabPage02.Size = New System.Drawing.Size(958, 576)
        Me.TabPage02.TabIndex = 2
        Me.TabPage02.Text = "Relatório"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.GridRelatorioDados)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.lblEntradaDados)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(940, 561)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Relatório"
        '
        'GridRelatorioDados
        '
        Me.GridRelatorioDados.AllowUserToAddRows = False
        Me.GridRelatorioDados.AllowUserToDeleteRows = False
        Me.GridRelatorioDados.AllowUserToOrderColumns = True
        Me.GridRelatorioDados.AllowUserToResizeColumns = False
        Me.GridRelatorioDados.AllowUserToResizeRows = False
        Me.GridRelatorioDados.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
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
        Me.GridRelatorioDados.Location = New System.Drawing.Point(188, 105)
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
        Me.GridRelatorioDados.Size = New System.Drawing.Size(598, 294)
        Me.GridRelatorioDados.TabIndex = 67
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 310
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 310
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdSalvarExcel)
        Me.GroupBox3.Controls.Add(Me.cmdTerminar)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(188, 449)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(598, 82)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comandos"
        '
        'cmdSalvarExcel
        '
        Me.cmdSalvarExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalvarExcel.ForeColor = System.Drawing.Color.Black
        Me.cmdSalvarExcel.Location = New System.Drawing.Point(170, 34)
        Me.cmdSalvarExcel.Name = "cmdSalvarExcel"
        Me.cmdSalvarExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdSalvarExcel.TabIndex = 2
        Me.cmdSalvarExcel.Text = "Exportar para &Excel"
        Me.cmdSalvarExcel.UseVisualStyleBackColor = True
        '
        'cmdTerminar
        '
        Me.cmdTerminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar.ForeColor = System.Drawing.Color.Black
        Me.cmdTerminar.Location = New System.Drawing.Point(287, 34)
        Me.cmdTerminar.Name = "cmdTerminar"
        Me.cmdTerminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar.TabIndex = 3
        Me.cmdTerminar.Text = "&Terminar"
        Me.cmdTerminar.UseVisualStyleBackColor = True
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(188, 46)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(598, 60)
        Me.lblEntradaDados.TabIndex = 6
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamentos Livres - Se" & _
            "ções Irregulares - Uniforme"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdcr_relatório
        '
        Me.cmdcr_relatório.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdcr_relatório.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcr_relatório.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcr_relatório.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcr_relatório.Location = New System.Drawing.Point(117, 34)
        Me.cmdcr_relatório.Name = "cmdcr_relatório"
        Me.cmdcr_relatório.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcr_relatório.Size = New System.Drawing.Size(112, 30)
        Me.cmdcr_relatório.TabIndex = 1
        Me.cmdcr_relatório.Text = "&Relatório"
        Me.cmdcr_relatório.UseVisualStyleBackColor = True
        '
        'cmdcr_terminar
        '
        Me.cmdcr_terminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdcr_terminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcr_terminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcr_terminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcr_terminar.Location = New System.Drawing.Point(256, 34)
        Me.cmdcr_terminar.Name = "cmdcr_terminar"
        Me.cmdcr_terminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcr_terminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdcr_terminar.TabIndex = 2
        Me.cmdcr_terminar.Text = "&Terminar"
        Me.cmdcr_terminar.UseVisualStyleBackColor = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "Distância (m)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 160
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn4.Frozen = True
        Me.DataGridViewTextBoxColumn4.HeaderText = "Elevação (m)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 160
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Coluna1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 370
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 190
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox9.Controls.Add(Me.RadioButton1)
        Me.GroupBox9.Controls.Add(Me.RadioButton2)
        Me.GroupBox9.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox9.Location = New System.Drawing.Point(563, 99)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(387, 83)
        Me.GroupBox9.TabIndex = 91
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Condição de Contorno"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(17, 35)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton1.Size = New System.Drawing.Size(130, 23)
        Me.RadioButton1.TabIndex = 92
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "El. de Montante"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(227, 34)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton2.Size = New System.Drawing.Size(116, 23)
        Me.RadioButton2.TabIndex = 94
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "El. de Jusante"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'frmSecoesIrregularesGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 651)
        Me.Controls.Add(Me.TabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSecoesIrregularesGV"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamentos Livres - Seções Irregulares - Gradualmente Variado"
        Me.TabControl.ResumeLayout(False)
        Me.TabPage00.ResumeLayout(False)
        Me.frameComandosSecao.ResumeLayout(False)
        Me.frameComandosSecao.PerformLayout()
        CType(Me.GridPontos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGraphic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frameComandos.ResumeLayout(False)
        Me.frameVariavel.ResumeLayout(False)
        Me.frameVariavel.PerformLayout()
        Me.frameDados.ResumeLayout(False)
        Me.frameDados.PerformLayout()
        CType(Me.imgLimiteLateral, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage01.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.TabPage02.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
