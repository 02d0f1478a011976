Partial Class frmBaciasDissipacao
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaciasDissipacao))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SSTabBacias = New System.Windows.Forms.TabControl
        Me._SSTabBacias_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdCancelar_bacias = New System.Windows.Forms.Button
        Me.cmdCalcular_bacias = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lbllegenda_bacias = New System.Windows.Forms.Label
        Me.frabacias1 = New System.Windows.Forms.GroupBox
        Me.txtLargura_bacias = New System.Windows.Forms.TextBox
        Me.txtVazao_Bacias = New System.Windows.Forms.TextBox
        Me.txtY1_bacias = New System.Windows.Forms.TextBox
        Me.lblLargura_montante_bacias = New System.Windows.Forms.Label
        Me.lblY1_bacias = New System.Windows.Forms.Label
        Me.lblVazao_Bacias = New System.Windows.Forms.Label
        Me._SSTabBacias_TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdTerminar1_bacias = New System.Windows.Forms.Button
        Me.cmdRelatorio1_bacias = New System.Windows.Forms.Button
        Me.cmdVisualizar_bacias = New System.Windows.Forms.Button
        Me.frabacias3 = New System.Windows.Forms.GroupBox
        Me.cmdBLHelp = New System.Windows.Forms.Button
        Me.lblVelocidadeEntradaResp = New System.Windows.Forms.Label
        Me.lblVelocidadeEntrada = New System.Windows.Forms.Label
        Me.lblAlturaParedeResp = New System.Windows.Forms.Label
        Me.lblAlturaParede = New System.Windows.Forms.Label
        Me.lblBordaLivreResp = New System.Windows.Forms.Label
        Me.lblBordaLivre = New System.Windows.Forms.Label
        Me.lblRespVelocidade_saida_bacias = New System.Windows.Forms.Label
        Me.lblVelocidade_saida_bacias = New System.Windows.Forms.Label
        Me.lblResp_Tipo_bacias = New System.Windows.Forms.Label
        Me.lblResp_lL_bacias = New System.Windows.Forms.Label
        Me.lblResp_Y2_bacias = New System.Windows.Forms.Label
        Me.lblResp_Froude_bacias = New System.Windows.Forms.Label
        Me.lblResp_Energia_bacias = New System.Windows.Forms.Label
        Me.lblTipo_bacias = New System.Windows.Forms.Label
        Me.lblL_bacias = New System.Windows.Forms.Label
        Me.lblY2_bacias = New System.Windows.Forms.Label
        Me.lblFroude_bacias = New System.Windows.Forms.Label
        Me.lblEnergia_bacias = New System.Windows.Forms.Label
        Me._SSTabBacias_TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdRelatorio2_bacias = New System.Windows.Forms.Button
        Me.cmdTerminar2_bacias = New System.Windows.Forms.Button
        Me.fraEscadas5 = New System.Windows.Forms.GroupBox
        Me.lblClassificacao_bacia = New System.Windows.Forms.Label
        Me.imgTipoIV = New System.Windows.Forms.PictureBox
        Me.imgTipoIII = New System.Windows.Forms.PictureBox
        Me.imgTipoII = New System.Windows.Forms.PictureBox
        Me.imgTipoI = New System.Windows.Forms.PictureBox
        Me.lblm9_bacias = New System.Windows.Forms.Label
        Me.lblIII_bacias = New System.Windows.Forms.Label
        Me.lblL3_bacias = New System.Windows.Forms.Label
        Me.lblRespLIII_bacias = New System.Windows.Forms.Label
        Me.lblRespD_bacias = New System.Windows.Forms.Label
        Me.lblD_bacias = New System.Windows.Forms.Label
        Me.lblm8_bacias = New System.Windows.Forms.Label
        Me.lbl4_bacias = New System.Windows.Forms.Label
        Me.lblh4_bacias = New System.Windows.Forms.Label
        Me.lblm7_bacias = New System.Windows.Forms.Label
        Me.lbl333_bacias = New System.Windows.Forms.Label
        Me.lblh3_bacias = New System.Windows.Forms.Label
        Me.lblResph3_bacias = New System.Windows.Forms.Label
        Me.lblm6_bacias = New System.Windows.Forms.Label
        Me.lbl111_bacias = New System.Windows.Forms.Label
        Me.lblh1_bacias = New System.Windows.Forms.Label
        Me.lblRespS3_bacias = New System.Windows.Forms.Label
        Me.lblm5_bacias = New System.Windows.Forms.Label
        Me.lbl33_bacias = New System.Windows.Forms.Label
        Me.lblS3_bacias = New System.Windows.Forms.Label
        Me.lbl1_bacias = New System.Windows.Forms.Label
        Me.lblw1_bacias = New System.Windows.Forms.Label
        Me.lblm1_bacias = New System.Windows.Forms.Label
        Me.lblRespw1_bacias = New System.Windows.Forms.Label
        Me.lblA_bacias = New System.Windows.Forms.Label
        Me.lblB_bacias = New System.Windows.Forms.Label
        Me.lblC_bacias = New System.Windows.Forms.Label
        Me.lblS1_bacias = New System.Windows.Forms.Label
        Me.lbl11_bacias = New System.Windows.Forms.Label
        Me.lblm4_bacias = New System.Windows.Forms.Label
        Me.lblm2_bacias = New System.Windows.Forms.Label
        Me.lblw3_bacias = New System.Windows.Forms.Label
        Me.lbl3_bacias = New System.Windows.Forms.Label
        Me.lblRespA_bacias = New System.Windows.Forms.Label
        Me.lblRespw3_bacias = New System.Windows.Forms.Label
        Me.lblResph4_bacias = New System.Windows.Forms.Label
        Me.lblRespB_bacias = New System.Windows.Forms.Label
        Me.lblRespS1_bacias = New System.Windows.Forms.Label
        Me.lblRespC_bacias = New System.Windows.Forms.Label
        Me.lblResph1_bacias = New System.Windows.Forms.Label
        Me._SSTabBacias_TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cmdExcel = New System.Windows.Forms.Button
        Me.cmdTerminar3_bacias = New System.Windows.Forms.Button
        Me.fraEscadas7 = New System.Windows.Forms.GroupBox
        Me.lblEntradaDados = New System.Windows.Forms.Label
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SSTabBacias.SuspendLayout()
        Me._SSTabBacias_TabPage0.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.frabacias1.SuspendLayout()
        Me._SSTabBacias_TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.frabacias3.SuspendLayout()
        Me._SSTabBacias_TabPage2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.fraEscadas5.SuspendLayout()
        CType(Me.imgTipoIV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgTipoIII, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgTipoII, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgTipoI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabBacias_TabPage3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.fraEscadas7.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabBacias
        '
        Me.SSTabBacias.Controls.Add(Me._SSTabBacias_TabPage0)
        Me.SSTabBacias.Controls.Add(Me._SSTabBacias_TabPage1)
        Me.SSTabBacias.Controls.Add(Me._SSTabBacias_TabPage2)
        Me.SSTabBacias.Controls.Add(Me._SSTabBacias_TabPage3)
        Me.SSTabBacias.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabBacias.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabBacias.Location = New System.Drawing.Point(-2, 1)
        Me.SSTabBacias.Name = "SSTabBacias"
        Me.SSTabBacias.SelectedIndex = 0
        Me.SSTabBacias.Size = New System.Drawing.Size(520, 461)
        Me.SSTabBacias.TabIndex = 0
        '
        '_SSTabBacias_TabPage0
        '
        Me._SSTabBacias_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBacias_TabPage0.Controls.Add(Me.GroupBox2)
        Me._SSTabBacias_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabBacias_TabPage0.Controls.Add(Me.frabacias1)
        Me._SSTabBacias_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabBacias_TabPage0.Name = "_SSTabBacias_TabPage0"
        Me._SSTabBacias_TabPage0.Size = New System.Drawing.Size(512, 435)
        Me._SSTabBacias_TabPage0.TabIndex = 0
        Me._SSTabBacias_TabPage0.Text = "Dados"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdCancelar_bacias)
        Me.GroupBox2.Controls.Add(Me.cmdCalcular_bacias)
        Me.GroupBox2.Controls.Add(Me.cmdOk)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 300)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(496, 127)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdCancelar_bacias
        '
        Me.cmdCancelar_bacias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar_bacias.ForeColor = System.Drawing.Color.Black
        Me.cmdCancelar_bacias.Location = New System.Drawing.Point(264, 31)
        Me.cmdCancelar_bacias.Name = "cmdCancelar_bacias"
        Me.cmdCancelar_bacias.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar_bacias.TabIndex = 9
        Me.cmdCancelar_bacias.Text = "Cancelar"
        Me.cmdCancelar_bacias.UseVisualStyleBackColor = True
        '
        'cmdCalcular_bacias
        '
        Me.cmdCalcular_bacias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular_bacias.ForeColor = System.Drawing.Color.Black
        Me.cmdCalcular_bacias.Location = New System.Drawing.Point(137, 31)
        Me.cmdCalcular_bacias.Name = "cmdCalcular_bacias"
        Me.cmdCalcular_bacias.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular_bacias.TabIndex = 8
        Me.cmdCalcular_bacias.Text = "Calcular"
        Me.cmdCalcular_bacias.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(220, 96)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(75, 23)
        Me.cmdOk.TabIndex = 7
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(137, 67)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(239, 23)
        Me.ProgressBar1.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.lbllegenda_bacias)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(496, 127)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Informações"
        '
        'lbllegenda_bacias
        '
        Me.lbllegenda_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbllegenda_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbllegenda_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllegenda_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbllegenda_bacias.Location = New System.Drawing.Point(21, 19)
        Me.lbllegenda_bacias.Name = "lbllegenda_bacias"
        Me.lbllegenda_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbllegenda_bacias.Size = New System.Drawing.Size(459, 102)
        Me.lbllegenda_bacias.TabIndex = 7
        Me.lbllegenda_bacias.Text = resources.GetString("lbllegenda_bacias.Text")
        Me.lbllegenda_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frabacias1
        '
        Me.frabacias1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frabacias1.Controls.Add(Me.txtLargura_bacias)
        Me.frabacias1.Controls.Add(Me.txtVazao_Bacias)
        Me.frabacias1.Controls.Add(Me.txtY1_bacias)
        Me.frabacias1.Controls.Add(Me.lblLargura_montante_bacias)
        Me.frabacias1.Controls.Add(Me.lblY1_bacias)
        Me.frabacias1.Controls.Add(Me.lblVazao_Bacias)
        Me.frabacias1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frabacias1.ForeColor = System.Drawing.Color.MediumBlue
        Me.frabacias1.Location = New System.Drawing.Point(8, 136)
        Me.frabacias1.Name = "frabacias1"
        Me.frabacias1.Padding = New System.Windows.Forms.Padding(0)
        Me.frabacias1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frabacias1.Size = New System.Drawing.Size(496, 158)
        Me.frabacias1.TabIndex = 37
        Me.frabacias1.TabStop = False
        Me.frabacias1.Text = "Dados necessários:"
        '
        'txtLargura_bacias
        '
        Me.txtLargura_bacias.AcceptsReturn = True
        Me.txtLargura_bacias.BackColor = System.Drawing.SystemColors.Window
        Me.txtLargura_bacias.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLargura_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLargura_bacias.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLargura_bacias.Location = New System.Drawing.Point(301, 71)
        Me.txtLargura_bacias.MaxLength = 0
        Me.txtLargura_bacias.Name = "txtLargura_bacias"
        Me.txtLargura_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLargura_bacias.Size = New System.Drawing.Size(131, 27)
        Me.txtLargura_bacias.TabIndex = 2
        '
        'txtVazao_Bacias
        '
        Me.txtVazao_Bacias.AcceptsReturn = True
        Me.txtVazao_Bacias.BackColor = System.Drawing.SystemColors.Window
        Me.txtVazao_Bacias.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVazao_Bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazao_Bacias.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVazao_Bacias.Location = New System.Drawing.Point(301, 31)
        Me.txtVazao_Bacias.MaxLength = 0
        Me.txtVazao_Bacias.Name = "txtVazao_Bacias"
        Me.txtVazao_Bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVazao_Bacias.Size = New System.Drawing.Size(131, 27)
        Me.txtVazao_Bacias.TabIndex = 1
        '
        'txtY1_bacias
        '
        Me.txtY1_bacias.AcceptsReturn = True
        Me.txtY1_bacias.BackColor = System.Drawing.SystemColors.Window
        Me.txtY1_bacias.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtY1_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtY1_bacias.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtY1_bacias.Location = New System.Drawing.Point(301, 111)
        Me.txtY1_bacias.MaxLength = 0
        Me.txtY1_bacias.Name = "txtY1_bacias"
        Me.txtY1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtY1_bacias.Size = New System.Drawing.Size(131, 27)
        Me.txtY1_bacias.TabIndex = 3
        '
        'lblLargura_montante_bacias
        '
        Me.lblLargura_montante_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblLargura_montante_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLargura_montante_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargura_montante_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLargura_montante_bacias.Location = New System.Drawing.Point(50, 71)
        Me.lblLargura_montante_bacias.Name = "lblLargura_montante_bacias"
        Me.lblLargura_montante_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLargura_montante_bacias.Size = New System.Drawing.Size(213, 26)
        Me.lblLargura_montante_bacias.TabIndex = 77
        Me.lblLargura_montante_bacias.Text = "Largura a montante (m)"
        Me.lblLargura_montante_bacias.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblY1_bacias
        '
        Me.lblY1_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblY1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblY1_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblY1_bacias.Location = New System.Drawing.Point(50, 111)
        Me.lblY1_bacias.Name = "lblY1_bacias"
        Me.lblY1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblY1_bacias.Size = New System.Drawing.Size(235, 26)
        Me.lblY1_bacias.TabIndex = 39
        Me.lblY1_bacias.Text = "Profundidade montante D1 (m)"
        Me.lblY1_bacias.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblVazao_Bacias
        '
        Me.lblVazao_Bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVazao_Bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVazao_Bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazao_Bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVazao_Bacias.Location = New System.Drawing.Point(50, 31)
        Me.lblVazao_Bacias.Name = "lblVazao_Bacias"
        Me.lblVazao_Bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVazao_Bacias.Size = New System.Drawing.Size(213, 26)
        Me.lblVazao_Bacias.TabIndex = 38
        Me.lblVazao_Bacias.Text = "Vazão (m³/s)"
        Me.lblVazao_Bacias.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_SSTabBacias_TabPage1
        '
        Me._SSTabBacias_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBacias_TabPage1.Controls.Add(Me.GroupBox4)
        Me._SSTabBacias_TabPage1.Controls.Add(Me.frabacias3)
        Me._SSTabBacias_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabBacias_TabPage1.Name = "_SSTabBacias_TabPage1"
        Me._SSTabBacias_TabPage1.Size = New System.Drawing.Size(512, 435)
        Me._SSTabBacias_TabPage1.TabIndex = 1
        Me._SSTabBacias_TabPage1.Text = "Resultados"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmdTerminar1_bacias)
        Me.GroupBox4.Controls.Add(Me.cmdRelatorio1_bacias)
        Me.GroupBox4.Controls.Add(Me.cmdVisualizar_bacias)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(9, 347)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(495, 80)
        Me.GroupBox4.TabIndex = 36
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comandos"
        '
        'cmdTerminar1_bacias
        '
        Me.cmdTerminar1_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar1_bacias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar1_bacias.Location = New System.Drawing.Point(322, 31)
        Me.cmdTerminar1_bacias.Name = "cmdTerminar1_bacias"
        Me.cmdTerminar1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar1_bacias.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar1_bacias.TabIndex = 3
        Me.cmdTerminar1_bacias.Text = "&Terminar"
        Me.cmdTerminar1_bacias.UseVisualStyleBackColor = True
        '
        'cmdRelatorio1_bacias
        '
        Me.cmdRelatorio1_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio1_bacias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio1_bacias.Location = New System.Drawing.Point(192, 31)
        Me.cmdRelatorio1_bacias.Name = "cmdRelatorio1_bacias"
        Me.cmdRelatorio1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio1_bacias.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio1_bacias.TabIndex = 2
        Me.cmdRelatorio1_bacias.Text = "&Relatório"
        Me.cmdRelatorio1_bacias.UseVisualStyleBackColor = True
        '
        'cmdVisualizar_bacias
        '
        Me.cmdVisualizar_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdVisualizar_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVisualizar_bacias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVisualizar_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVisualizar_bacias.Location = New System.Drawing.Point(61, 31)
        Me.cmdVisualizar_bacias.Name = "cmdVisualizar_bacias"
        Me.cmdVisualizar_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVisualizar_bacias.Size = New System.Drawing.Size(112, 30)
        Me.cmdVisualizar_bacias.TabIndex = 1
        Me.cmdVisualizar_bacias.Text = "&Visualizar"
        Me.cmdVisualizar_bacias.UseVisualStyleBackColor = True
        '
        'frabacias3
        '
        Me.frabacias3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frabacias3.Controls.Add(Me.cmdBLHelp)
        Me.frabacias3.Controls.Add(Me.lblVelocidadeEntradaResp)
        Me.frabacias3.Controls.Add(Me.lblVelocidadeEntrada)
        Me.frabacias3.Controls.Add(Me.lblAlturaParedeResp)
        Me.frabacias3.Controls.Add(Me.lblAlturaParede)
        Me.frabacias3.Controls.Add(Me.lblBordaLivreResp)
        Me.frabacias3.Controls.Add(Me.lblBordaLivre)
        Me.frabacias3.Controls.Add(Me.lblRespVelocidade_saida_bacias)
        Me.frabacias3.Controls.Add(Me.lblVelocidade_saida_bacias)
        Me.frabacias3.Controls.Add(Me.lblResp_Tipo_bacias)
        Me.frabacias3.Controls.Add(Me.lblResp_lL_bacias)
        Me.frabacias3.Controls.Add(Me.lblResp_Y2_bacias)
        Me.frabacias3.Controls.Add(Me.lblResp_Froude_bacias)
        Me.frabacias3.Controls.Add(Me.lblResp_Energia_bacias)
        Me.frabacias3.Controls.Add(Me.lblTipo_bacias)
        Me.frabacias3.Controls.Add(Me.lblL_bacias)
        Me.frabacias3.Controls.Add(Me.lblY2_bacias)
        Me.frabacias3.Controls.Add(Me.lblFroude_bacias)
        Me.frabacias3.Controls.Add(Me.lblEnergia_bacias)
        Me.frabacias3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frabacias3.ForeColor = System.Drawing.Color.MediumBlue
        Me.frabacias3.Location = New System.Drawing.Point(9, 3)
        Me.frabacias3.Name = "frabacias3"
        Me.frabacias3.Padding = New System.Windows.Forms.Padding(0)
        Me.frabacias3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frabacias3.Size = New System.Drawing.Size(495, 338)
        Me.frabacias3.TabIndex = 35
        Me.frabacias3.TabStop = False
        Me.frabacias3.Text = "Parâmetros Hidráulicos:"
        '
        'cmdBLHelp
        '
        Me.cmdBLHelp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdBLHelp.BackgroundImage = CType(resources.GetObject("cmdBLHelp.BackgroundImage"), System.Drawing.Image)
        Me.cmdBLHelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdBLHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdBLHelp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBLHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdBLHelp.Location = New System.Drawing.Point(440, 179)
        Me.cmdBLHelp.Name = "cmdBLHelp"
        Me.cmdBLHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdBLHelp.Size = New System.Drawing.Size(26, 25)
        Me.cmdBLHelp.TabIndex = 86
        Me.cmdBLHelp.UseVisualStyleBackColor = False
        '
        'lblVelocidadeEntradaResp
        '
        Me.lblVelocidadeEntradaResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidadeEntradaResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeEntradaResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVelocidadeEntradaResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeEntradaResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVelocidadeEntradaResp.Location = New System.Drawing.Point(316, 119)
        Me.lblVelocidadeEntradaResp.Name = "lblVelocidadeEntradaResp"
        Me.lblVelocidadeEntradaResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVelocidadeEntradaResp.Size = New System.Drawing.Size(121, 20)
        Me.lblVelocidadeEntradaResp.TabIndex = 85
        Me.lblVelocidadeEntradaResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocidadeEntrada
        '
        Me.lblVelocidadeEntrada.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVelocidadeEntrada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeEntrada.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVelocidadeEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeEntrada.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVelocidadeEntrada.Location = New System.Drawing.Point(55, 119)
        Me.lblVelocidadeEntrada.Name = "lblVelocidadeEntrada"
        Me.lblVelocidadeEntrada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVelocidadeEntrada.Size = New System.Drawing.Size(255, 20)
        Me.lblVelocidadeEntrada.TabIndex = 84
        Me.lblVelocidadeEntrada.Text = "Velocidade de entrada (m/s)"
        Me.lblVelocidadeEntrada.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAlturaParedeResp
        '
        Me.lblAlturaParedeResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAlturaParedeResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaParedeResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlturaParedeResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaParedeResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlturaParedeResp.Location = New System.Drawing.Point(316, 203)
        Me.lblAlturaParedeResp.Name = "lblAlturaParedeResp"
        Me.lblAlturaParedeResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlturaParedeResp.Size = New System.Drawing.Size(121, 20)
        Me.lblAlturaParedeResp.TabIndex = 83
        Me.lblAlturaParedeResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAlturaParede
        '
        Me.lblAlturaParede.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAlturaParede.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaParede.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAlturaParede.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaParede.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAlturaParede.Location = New System.Drawing.Point(55, 203)
        Me.lblAlturaParede.Name = "lblAlturaParede"
        Me.lblAlturaParede.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAlturaParede.Size = New System.Drawing.Size(255, 20)
        Me.lblAlturaParede.TabIndex = 82
        Me.lblAlturaParede.Text = "Altura de referência da parede (m)"
        Me.lblAlturaParede.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBordaLivreResp
        '
        Me.lblBordaLivreResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblBordaLivreResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBordaLivreResp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBordaLivreResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBordaLivreResp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBordaLivreResp.Location = New System.Drawing.Point(316, 182)
        Me.lblBordaLivreResp.Name = "lblBordaLivreResp"
        Me.lblBordaLivreResp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBordaLivreResp.Size = New System.Drawing.Size(121, 20)
        Me.lblBordaLivreResp.TabIndex = 81
        Me.lblBordaLivreResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBordaLivre
        '
        Me.lblBordaLivre.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBordaLivre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBordaLivre.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBordaLivre.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBordaLivre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBordaLivre.Location = New System.Drawing.Point(55, 182)
        Me.lblBordaLivre.Name = "lblBordaLivre"
        Me.lblBordaLivre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBordaLivre.Size = New System.Drawing.Size(255, 20)
        Me.lblBordaLivre.TabIndex = 80
        Me.lblBordaLivre.Text = "Borda livre calculada (m)"
        Me.lblBordaLivre.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRespVelocidade_saida_bacias
        '
        Me.lblRespVelocidade_saida_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespVelocidade_saida_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespVelocidade_saida_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespVelocidade_saida_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespVelocidade_saida_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespVelocidade_saida_bacias.Location = New System.Drawing.Point(316, 245)
        Me.lblRespVelocidade_saida_bacias.Name = "lblRespVelocidade_saida_bacias"
        Me.lblRespVelocidade_saida_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespVelocidade_saida_bacias.Size = New System.Drawing.Size(121, 20)
        Me.lblRespVelocidade_saida_bacias.TabIndex = 79
        Me.lblRespVelocidade_saida_bacias.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocidade_saida_bacias
        '
        Me.lblVelocidade_saida_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblVelocidade_saida_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidade_saida_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVelocidade_saida_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidade_saida_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVelocidade_saida_bacias.Location = New System.Drawing.Point(55, 245)
        Me.lblVelocidade_saida_bacias.Name = "lblVelocidade_saida_bacias"
        Me.lblVelocidade_saida_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVelocidade_saida_bacias.Size = New System.Drawing.Size(255, 20)
        Me.lblVelocidade_saida_bacias.TabIndex = 78
        Me.lblVelocidade_saida_bacias.Text = "Velocidade de saída (m/s)"
        Me.lblVelocidade_saida_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResp_Tipo_bacias
        '
        Me.lblResp_Tipo_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Tipo_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Tipo_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Tipo_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Tipo_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Tipo_bacias.Location = New System.Drawing.Point(316, 77)
        Me.lblResp_Tipo_bacias.Name = "lblResp_Tipo_bacias"
        Me.lblResp_Tipo_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Tipo_bacias.Size = New System.Drawing.Size(121, 20)
        Me.lblResp_Tipo_bacias.TabIndex = 49
        Me.lblResp_Tipo_bacias.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_lL_bacias
        '
        Me.lblResp_lL_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_lL_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_lL_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_lL_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_lL_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_lL_bacias.Location = New System.Drawing.Point(316, 161)
        Me.lblResp_lL_bacias.Name = "lblResp_lL_bacias"
        Me.lblResp_lL_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_lL_bacias.Size = New System.Drawing.Size(121, 20)
        Me.lblResp_lL_bacias.TabIndex = 48
        Me.lblResp_lL_bacias.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Y2_bacias
        '
        Me.lblResp_Y2_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Y2_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Y2_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Y2_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Y2_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Y2_bacias.Location = New System.Drawing.Point(316, 140)
        Me.lblResp_Y2_bacias.Name = "lblResp_Y2_bacias"
        Me.lblResp_Y2_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Y2_bacias.Size = New System.Drawing.Size(121, 20)
        Me.lblResp_Y2_bacias.TabIndex = 47
        Me.lblResp_Y2_bacias.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Froude_bacias
        '
        Me.lblResp_Froude_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Froude_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Froude_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Froude_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Froude_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Froude_bacias.Location = New System.Drawing.Point(316, 98)
        Me.lblResp_Froude_bacias.Name = "lblResp_Froude_bacias"
        Me.lblResp_Froude_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Froude_bacias.Size = New System.Drawing.Size(121, 20)
        Me.lblResp_Froude_bacias.TabIndex = 46
        Me.lblResp_Froude_bacias.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResp_Energia_bacias
        '
        Me.lblResp_Energia_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResp_Energia_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResp_Energia_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResp_Energia_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResp_Energia_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResp_Energia_bacias.Location = New System.Drawing.Point(316, 224)
        Me.lblResp_Energia_bacias.Name = "lblResp_Energia_bacias"
        Me.lblResp_Energia_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResp_Energia_bacias.Size = New System.Drawing.Size(121, 20)
        Me.lblResp_Energia_bacias.TabIndex = 45
        Me.lblResp_Energia_bacias.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTipo_bacias
        '
        Me.lblTipo_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTipo_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTipo_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTipo_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipo_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTipo_bacias.Location = New System.Drawing.Point(55, 77)
        Me.lblTipo_bacias.Name = "lblTipo_bacias"
        Me.lblTipo_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTipo_bacias.Size = New System.Drawing.Size(255, 20)
        Me.lblTipo_bacias.TabIndex = 44
        Me.lblTipo_bacias.Text = "Tipo de Bacia"
        '
        'lblL_bacias
        '
        Me.lblL_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblL_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblL_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL_bacias.Location = New System.Drawing.Point(55, 161)
        Me.lblL_bacias.Name = "lblL_bacias"
        Me.lblL_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL_bacias.Size = New System.Drawing.Size(255, 20)
        Me.lblL_bacias.TabIndex = 43
        Me.lblL_bacias.Text = "Comprimento da bacia (m)"
        Me.lblL_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblY2_bacias
        '
        Me.lblY2_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblY2_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblY2_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblY2_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblY2_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblY2_bacias.Location = New System.Drawing.Point(55, 140)
        Me.lblY2_bacias.Name = "lblY2_bacias"
        Me.lblY2_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblY2_bacias.Size = New System.Drawing.Size(255, 20)
        Me.lblY2_bacias.TabIndex = 42
        Me.lblY2_bacias.Text = "Profundidade jusante D2 (m)"
        Me.lblY2_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFroude_bacias
        '
        Me.lblFroude_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFroude_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFroude_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFroude_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFroude_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFroude_bacias.Location = New System.Drawing.Point(55, 98)
        Me.lblFroude_bacias.Name = "lblFroude_bacias"
        Me.lblFroude_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFroude_bacias.Size = New System.Drawing.Size(255, 20)
        Me.lblFroude_bacias.TabIndex = 41
        Me.lblFroude_bacias.Text = "Número de Froude a montante"
        Me.lblFroude_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEnergia_bacias
        '
        Me.lblEnergia_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEnergia_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergia_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnergia_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergia_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnergia_bacias.Location = New System.Drawing.Point(55, 224)
        Me.lblEnergia_bacias.Name = "lblEnergia_bacias"
        Me.lblEnergia_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnergia_bacias.Size = New System.Drawing.Size(255, 20)
        Me.lblEnergia_bacias.TabIndex = 40
        Me.lblEnergia_bacias.Text = "Energia dissipada (m)"
        Me.lblEnergia_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_SSTabBacias_TabPage2
        '
        Me._SSTabBacias_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBacias_TabPage2.Controls.Add(Me.GroupBox5)
        Me._SSTabBacias_TabPage2.Controls.Add(Me.fraEscadas5)
        Me._SSTabBacias_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabBacias_TabPage2.Name = "_SSTabBacias_TabPage2"
        Me._SSTabBacias_TabPage2.Size = New System.Drawing.Size(512, 435)
        Me._SSTabBacias_TabPage2.TabIndex = 2
        Me._SSTabBacias_TabPage2.Text = "Visualização"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdRelatorio2_bacias)
        Me.GroupBox5.Controls.Add(Me.cmdTerminar2_bacias)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Location = New System.Drawing.Point(8, 347)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(496, 80)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Comandos"
        '
        'cmdRelatorio2_bacias
        '
        Me.cmdRelatorio2_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio2_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio2_bacias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio2_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio2_bacias.Location = New System.Drawing.Point(137, 31)
        Me.cmdRelatorio2_bacias.Name = "cmdRelatorio2_bacias"
        Me.cmdRelatorio2_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio2_bacias.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio2_bacias.TabIndex = 1
        Me.cmdRelatorio2_bacias.Text = "&Relatório"
        Me.cmdRelatorio2_bacias.UseVisualStyleBackColor = True
        '
        'cmdTerminar2_bacias
        '
        Me.cmdTerminar2_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar2_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar2_bacias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar2_bacias.Location = New System.Drawing.Point(264, 31)
        Me.cmdTerminar2_bacias.Name = "cmdTerminar2_bacias"
        Me.cmdTerminar2_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar2_bacias.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2_bacias.TabIndex = 2
        Me.cmdTerminar2_bacias.Text = "&Terminar"
        Me.cmdTerminar2_bacias.UseVisualStyleBackColor = True
        '
        'fraEscadas5
        '
        Me.fraEscadas5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraEscadas5.Controls.Add(Me.lblClassificacao_bacia)
        Me.fraEscadas5.Controls.Add(Me.imgTipoIV)
        Me.fraEscadas5.Controls.Add(Me.imgTipoIII)
        Me.fraEscadas5.Controls.Add(Me.imgTipoII)
        Me.fraEscadas5.Controls.Add(Me.imgTipoI)
        Me.fraEscadas5.Controls.Add(Me.lblm9_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblIII_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblL3_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblRespLIII_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblRespD_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblD_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblm8_bacias)
        Me.fraEscadas5.Controls.Add(Me.lbl4_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblh4_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblm7_bacias)
        Me.fraEscadas5.Controls.Add(Me.lbl333_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblh3_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblResph3_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblm6_bacias)
        Me.fraEscadas5.Controls.Add(Me.lbl111_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblh1_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblRespS3_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblm5_bacias)
        Me.fraEscadas5.Controls.Add(Me.lbl33_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblS3_bacias)
        Me.fraEscadas5.Controls.Add(Me.lbl1_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblw1_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblm1_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblRespw1_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblA_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblB_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblC_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblS1_bacias)
        Me.fraEscadas5.Controls.Add(Me.lbl11_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblm4_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblm2_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblw3_bacias)
        Me.fraEscadas5.Controls.Add(Me.lbl3_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblRespA_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblRespw3_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblResph4_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblRespB_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblRespS1_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblRespC_bacias)
        Me.fraEscadas5.Controls.Add(Me.lblResph1_bacias)
        Me.fraEscadas5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEscadas5.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraEscadas5.Location = New System.Drawing.Point(8, 3)
        Me.fraEscadas5.Name = "fraEscadas5"
        Me.fraEscadas5.Padding = New System.Windows.Forms.Padding(0)
        Me.fraEscadas5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraEscadas5.Size = New System.Drawing.Size(496, 338)
        Me.fraEscadas5.TabIndex = 14
        Me.fraEscadas5.TabStop = False
        Me.fraEscadas5.Text = "Dimensionamento da bacia de dissipação:"
        '
        'lblClassificacao_bacia
        '
        Me.lblClassificacao_bacia.BackColor = System.Drawing.Color.White
        Me.lblClassificacao_bacia.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClassificacao_bacia.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClassificacao_bacia.ForeColor = System.Drawing.Color.Red
        Me.lblClassificacao_bacia.Location = New System.Drawing.Point(61, 118)
        Me.lblClassificacao_bacia.Name = "lblClassificacao_bacia"
        Me.lblClassificacao_bacia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClassificacao_bacia.Size = New System.Drawing.Size(382, 29)
        Me.lblClassificacao_bacia.TabIndex = 76
        Me.lblClassificacao_bacia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgTipoIV
        '
        Me.imgTipoIV.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTipoIV.Image = CType(resources.GetObject("imgTipoIV.Image"), System.Drawing.Image)
        Me.imgTipoIV.Location = New System.Drawing.Point(61, 139)
        Me.imgTipoIV.Name = "imgTipoIV"
        Me.imgTipoIV.Size = New System.Drawing.Size(381, 181)
        Me.imgTipoIV.TabIndex = 77
        Me.imgTipoIV.TabStop = False
        '
        'imgTipoIII
        '
        Me.imgTipoIII.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTipoIII.Image = CType(resources.GetObject("imgTipoIII.Image"), System.Drawing.Image)
        Me.imgTipoIII.Location = New System.Drawing.Point(62, 140)
        Me.imgTipoIII.Name = "imgTipoIII"
        Me.imgTipoIII.Size = New System.Drawing.Size(381, 181)
        Me.imgTipoIII.TabIndex = 78
        Me.imgTipoIII.TabStop = False
        '
        'imgTipoII
        '
        Me.imgTipoII.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTipoII.Image = CType(resources.GetObject("imgTipoII.Image"), System.Drawing.Image)
        Me.imgTipoII.Location = New System.Drawing.Point(61, 139)
        Me.imgTipoII.Name = "imgTipoII"
        Me.imgTipoII.Size = New System.Drawing.Size(381, 181)
        Me.imgTipoII.TabIndex = 79
        Me.imgTipoII.TabStop = False
        '
        'imgTipoI
        '
        Me.imgTipoI.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgTipoI.Image = CType(resources.GetObject("imgTipoI.Image"), System.Drawing.Image)
        Me.imgTipoI.Location = New System.Drawing.Point(61, 140)
        Me.imgTipoI.Name = "imgTipoI"
        Me.imgTipoI.Size = New System.Drawing.Size(381, 181)
        Me.imgTipoI.TabIndex = 80
        Me.imgTipoI.TabStop = False
        '
        'lblm9_bacias
        '
        Me.lblm9_bacias.AutoSize = True
        Me.lblm9_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblm9_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblm9_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm9_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblm9_bacias.Location = New System.Drawing.Point(401, 81)
        Me.lblm9_bacias.Name = "lblm9_bacias"
        Me.lblm9_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblm9_bacias.Size = New System.Drawing.Size(31, 19)
        Me.lblm9_bacias.TabIndex = 0
        Me.lblm9_bacias.Text = "(m)"
        '
        'lblIII_bacias
        '
        Me.lblIII_bacias.AutoSize = True
        Me.lblIII_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblIII_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIII_bacias.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIII_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIII_bacias.Location = New System.Drawing.Point(385, 88)
        Me.lblIII_bacias.Name = "lblIII_bacias"
        Me.lblIII_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIII_bacias.Size = New System.Drawing.Size(16, 13)
        Me.lblIII_bacias.TabIndex = 74
        Me.lblIII_bacias.Text = "III"
        '
        'lblL3_bacias
        '
        Me.lblL3_bacias.AutoSize = True
        Me.lblL3_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblL3_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL3_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL3_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL3_bacias.Location = New System.Drawing.Point(374, 81)
        Me.lblL3_bacias.Name = "lblL3_bacias"
        Me.lblL3_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL3_bacias.Size = New System.Drawing.Size(16, 19)
        Me.lblL3_bacias.TabIndex = 73
        Me.lblL3_bacias.Text = "L"
        '
        'lblRespLIII_bacias
        '
        Me.lblRespLIII_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespLIII_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespLIII_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespLIII_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespLIII_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespLIII_bacias.Location = New System.Drawing.Point(432, 82)
        Me.lblRespLIII_bacias.Name = "lblRespLIII_bacias"
        Me.lblRespLIII_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespLIII_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblRespLIII_bacias.TabIndex = 0
        Me.lblRespLIII_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRespD_bacias
        '
        Me.lblRespD_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespD_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespD_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespD_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespD_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespD_bacias.Location = New System.Drawing.Point(307, 82)
        Me.lblRespD_bacias.Name = "lblRespD_bacias"
        Me.lblRespD_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespD_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblRespD_bacias.TabIndex = 0
        Me.lblRespD_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD_bacias
        '
        Me.lblD_bacias.AutoSize = True
        Me.lblD_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblD_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblD_bacias.Location = New System.Drawing.Point(254, 80)
        Me.lblD_bacias.Name = "lblD_bacias"
        Me.lblD_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblD_bacias.Size = New System.Drawing.Size(53, 19)
        Me.lblD_bacias.TabIndex = 70
        Me.lblD_bacias.Text = "D   (m)"
        '
        'lblm8_bacias
        '
        Me.lblm8_bacias.AutoSize = True
        Me.lblm8_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblm8_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblm8_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm8_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblm8_bacias.Location = New System.Drawing.Point(157, 80)
        Me.lblm8_bacias.Name = "lblm8_bacias"
        Me.lblm8_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblm8_bacias.Size = New System.Drawing.Size(31, 19)
        Me.lblm8_bacias.TabIndex = 69
        Me.lblm8_bacias.Text = "(m)"
        '
        'lbl4_bacias
        '
        Me.lbl4_bacias.AutoSize = True
        Me.lbl4_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl4_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl4_bacias.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl4_bacias.Location = New System.Drawing.Point(148, 88)
        Me.lbl4_bacias.Name = "lbl4_bacias"
        Me.lbl4_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl4_bacias.Size = New System.Drawing.Size(13, 13)
        Me.lbl4_bacias.TabIndex = 68
        Me.lbl4_bacias.Text = "4"
        '
        'lblh4_bacias
        '
        Me.lblh4_bacias.AutoSize = True
        Me.lblh4_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblh4_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblh4_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh4_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblh4_bacias.Location = New System.Drawing.Point(136, 80)
        Me.lblh4_bacias.Name = "lblh4_bacias"
        Me.lblh4_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblh4_bacias.Size = New System.Drawing.Size(17, 19)
        Me.lblh4_bacias.TabIndex = 67
        Me.lblh4_bacias.Text = "h"
        '
        'lblm7_bacias
        '
        Me.lblm7_bacias.AutoSize = True
        Me.lblm7_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblm7_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblm7_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm7_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblm7_bacias.Location = New System.Drawing.Point(36, 81)
        Me.lblm7_bacias.Name = "lblm7_bacias"
        Me.lblm7_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblm7_bacias.Size = New System.Drawing.Size(31, 19)
        Me.lblm7_bacias.TabIndex = 66
        Me.lblm7_bacias.Text = "(m)"
        '
        'lbl333_bacias
        '
        Me.lbl333_bacias.AutoSize = True
        Me.lbl333_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl333_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl333_bacias.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl333_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl333_bacias.Location = New System.Drawing.Point(28, 89)
        Me.lbl333_bacias.Name = "lbl333_bacias"
        Me.lbl333_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl333_bacias.Size = New System.Drawing.Size(13, 13)
        Me.lbl333_bacias.TabIndex = 65
        Me.lbl333_bacias.Text = "3"
        '
        'lblh3_bacias
        '
        Me.lblh3_bacias.AutoSize = True
        Me.lblh3_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblh3_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblh3_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh3_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblh3_bacias.Location = New System.Drawing.Point(14, 78)
        Me.lblh3_bacias.Name = "lblh3_bacias"
        Me.lblh3_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblh3_bacias.Size = New System.Drawing.Size(17, 19)
        Me.lblh3_bacias.TabIndex = 64
        Me.lblh3_bacias.Text = "h"
        '
        'lblResph3_bacias
        '
        Me.lblResph3_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResph3_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResph3_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResph3_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResph3_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResph3_bacias.Location = New System.Drawing.Point(69, 82)
        Me.lblResph3_bacias.Name = "lblResph3_bacias"
        Me.lblResph3_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResph3_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblResph3_bacias.TabIndex = 0
        Me.lblResph3_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblm6_bacias
        '
        Me.lblm6_bacias.AutoSize = True
        Me.lblm6_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblm6_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblm6_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm6_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblm6_bacias.Location = New System.Drawing.Point(401, 56)
        Me.lblm6_bacias.Name = "lblm6_bacias"
        Me.lblm6_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblm6_bacias.Size = New System.Drawing.Size(31, 19)
        Me.lblm6_bacias.TabIndex = 62
        Me.lblm6_bacias.Text = "(m)"
        '
        'lbl111_bacias
        '
        Me.lbl111_bacias.AutoSize = True
        Me.lbl111_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl111_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl111_bacias.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl111_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl111_bacias.Location = New System.Drawing.Point(385, 63)
        Me.lbl111_bacias.Name = "lbl111_bacias"
        Me.lbl111_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl111_bacias.Size = New System.Drawing.Size(13, 13)
        Me.lbl111_bacias.TabIndex = 61
        Me.lbl111_bacias.Text = "1"
        '
        'lblh1_bacias
        '
        Me.lblh1_bacias.AutoSize = True
        Me.lblh1_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblh1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblh1_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblh1_bacias.Location = New System.Drawing.Point(374, 57)
        Me.lblh1_bacias.Name = "lblh1_bacias"
        Me.lblh1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblh1_bacias.Size = New System.Drawing.Size(17, 19)
        Me.lblh1_bacias.TabIndex = 60
        Me.lblh1_bacias.Text = "h"
        '
        'lblRespS3_bacias
        '
        Me.lblRespS3_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespS3_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespS3_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespS3_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespS3_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespS3_bacias.Location = New System.Drawing.Point(307, 56)
        Me.lblRespS3_bacias.Name = "lblRespS3_bacias"
        Me.lblRespS3_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespS3_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblRespS3_bacias.TabIndex = 0
        Me.lblRespS3_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblm5_bacias
        '
        Me.lblm5_bacias.AutoSize = True
        Me.lblm5_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblm5_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblm5_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm5_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblm5_bacias.Location = New System.Drawing.Point(275, 54)
        Me.lblm5_bacias.Name = "lblm5_bacias"
        Me.lblm5_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblm5_bacias.Size = New System.Drawing.Size(31, 19)
        Me.lblm5_bacias.TabIndex = 58
        Me.lblm5_bacias.Text = "(m)"
        '
        'lbl33_bacias
        '
        Me.lbl33_bacias.AutoSize = True
        Me.lbl33_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl33_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl33_bacias.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl33_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl33_bacias.Location = New System.Drawing.Point(267, 63)
        Me.lbl33_bacias.Name = "lbl33_bacias"
        Me.lbl33_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl33_bacias.Size = New System.Drawing.Size(13, 13)
        Me.lbl33_bacias.TabIndex = 57
        Me.lbl33_bacias.Text = "3"
        '
        'lblS3_bacias
        '
        Me.lblS3_bacias.AutoSize = True
        Me.lblS3_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblS3_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS3_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS3_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS3_bacias.Location = New System.Drawing.Point(254, 55)
        Me.lblS3_bacias.Name = "lblS3_bacias"
        Me.lblS3_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS3_bacias.Size = New System.Drawing.Size(16, 19)
        Me.lblS3_bacias.TabIndex = 56
        Me.lblS3_bacias.Text = "S"
        '
        'lbl1_bacias
        '
        Me.lbl1_bacias.AutoSize = True
        Me.lbl1_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl1_bacias.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1_bacias.Location = New System.Drawing.Point(387, 38)
        Me.lbl1_bacias.Name = "lbl1_bacias"
        Me.lbl1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl1_bacias.Size = New System.Drawing.Size(13, 13)
        Me.lbl1_bacias.TabIndex = 55
        Me.lbl1_bacias.Text = "1"
        '
        'lblw1_bacias
        '
        Me.lblw1_bacias.AutoSize = True
        Me.lblw1_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblw1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblw1_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblw1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblw1_bacias.Location = New System.Drawing.Point(372, 31)
        Me.lblw1_bacias.Name = "lblw1_bacias"
        Me.lblw1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblw1_bacias.Size = New System.Drawing.Size(20, 19)
        Me.lblw1_bacias.TabIndex = 54
        Me.lblw1_bacias.Text = "w"
        '
        'lblm1_bacias
        '
        Me.lblm1_bacias.AutoSize = True
        Me.lblm1_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblm1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblm1_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblm1_bacias.Location = New System.Drawing.Point(401, 31)
        Me.lblm1_bacias.Name = "lblm1_bacias"
        Me.lblm1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblm1_bacias.Size = New System.Drawing.Size(31, 19)
        Me.lblm1_bacias.TabIndex = 53
        Me.lblm1_bacias.Text = "(m)"
        '
        'lblRespw1_bacias
        '
        Me.lblRespw1_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespw1_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespw1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespw1_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespw1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespw1_bacias.Location = New System.Drawing.Point(432, 30)
        Me.lblRespw1_bacias.Name = "lblRespw1_bacias"
        Me.lblRespw1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespw1_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblRespw1_bacias.TabIndex = 0
        Me.lblRespw1_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA_bacias
        '
        Me.lblA_bacias.AutoSize = True
        Me.lblA_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblA_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblA_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblA_bacias.Location = New System.Drawing.Point(17, 29)
        Me.lblA_bacias.Name = "lblA_bacias"
        Me.lblA_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblA_bacias.Size = New System.Drawing.Size(52, 19)
        Me.lblA_bacias.TabIndex = 30
        Me.lblA_bacias.Text = "A   (m)"
        '
        'lblB_bacias
        '
        Me.lblB_bacias.AutoSize = True
        Me.lblB_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblB_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblB_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblB_bacias.Location = New System.Drawing.Point(137, 29)
        Me.lblB_bacias.Name = "lblB_bacias"
        Me.lblB_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblB_bacias.Size = New System.Drawing.Size(52, 19)
        Me.lblB_bacias.TabIndex = 29
        Me.lblB_bacias.Text = "B   (m)"
        '
        'lblC_bacias
        '
        Me.lblC_bacias.AutoSize = True
        Me.lblC_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblC_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblC_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblC_bacias.Location = New System.Drawing.Point(254, 29)
        Me.lblC_bacias.Name = "lblC_bacias"
        Me.lblC_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblC_bacias.Size = New System.Drawing.Size(52, 19)
        Me.lblC_bacias.TabIndex = 28
        Me.lblC_bacias.Text = "C   (m)"
        '
        'lblS1_bacias
        '
        Me.lblS1_bacias.AutoSize = True
        Me.lblS1_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblS1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblS1_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblS1_bacias.Location = New System.Drawing.Point(137, 54)
        Me.lblS1_bacias.Name = "lblS1_bacias"
        Me.lblS1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblS1_bacias.Size = New System.Drawing.Size(16, 19)
        Me.lblS1_bacias.TabIndex = 27
        Me.lblS1_bacias.Text = "S"
        '
        'lbl11_bacias
        '
        Me.lbl11_bacias.AutoSize = True
        Me.lbl11_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl11_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl11_bacias.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl11_bacias.Location = New System.Drawing.Point(149, 65)
        Me.lbl11_bacias.Name = "lbl11_bacias"
        Me.lbl11_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl11_bacias.Size = New System.Drawing.Size(13, 13)
        Me.lbl11_bacias.TabIndex = 26
        Me.lbl11_bacias.Text = "1"
        '
        'lblm4_bacias
        '
        Me.lblm4_bacias.AutoSize = True
        Me.lblm4_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblm4_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblm4_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm4_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblm4_bacias.Location = New System.Drawing.Point(158, 54)
        Me.lblm4_bacias.Name = "lblm4_bacias"
        Me.lblm4_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblm4_bacias.Size = New System.Drawing.Size(31, 19)
        Me.lblm4_bacias.TabIndex = 25
        Me.lblm4_bacias.Text = "(m)"
        '
        'lblm2_bacias
        '
        Me.lblm2_bacias.AutoSize = True
        Me.lblm2_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblm2_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblm2_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblm2_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblm2_bacias.Location = New System.Drawing.Point(37, 55)
        Me.lblm2_bacias.Name = "lblm2_bacias"
        Me.lblm2_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblm2_bacias.Size = New System.Drawing.Size(31, 19)
        Me.lblm2_bacias.TabIndex = 24
        Me.lblm2_bacias.Text = "(m)"
        '
        'lblw3_bacias
        '
        Me.lblw3_bacias.AutoSize = True
        Me.lblw3_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblw3_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblw3_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblw3_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblw3_bacias.Location = New System.Drawing.Point(17, 51)
        Me.lblw3_bacias.Name = "lblw3_bacias"
        Me.lblw3_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblw3_bacias.Size = New System.Drawing.Size(20, 19)
        Me.lblw3_bacias.TabIndex = 23
        Me.lblw3_bacias.Text = "w"
        '
        'lbl3_bacias
        '
        Me.lbl3_bacias.AutoSize = True
        Me.lbl3_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl3_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl3_bacias.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl3_bacias.Location = New System.Drawing.Point(26, 67)
        Me.lbl3_bacias.Name = "lbl3_bacias"
        Me.lbl3_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl3_bacias.Size = New System.Drawing.Size(13, 13)
        Me.lbl3_bacias.TabIndex = 22
        Me.lbl3_bacias.Text = "3"
        '
        'lblRespA_bacias
        '
        Me.lblRespA_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespA_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespA_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespA_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespA_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespA_bacias.Location = New System.Drawing.Point(69, 30)
        Me.lblRespA_bacias.Name = "lblRespA_bacias"
        Me.lblRespA_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespA_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblRespA_bacias.TabIndex = 0
        Me.lblRespA_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRespw3_bacias
        '
        Me.lblRespw3_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespw3_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespw3_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespw3_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespw3_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespw3_bacias.Location = New System.Drawing.Point(69, 56)
        Me.lblRespw3_bacias.Name = "lblRespw3_bacias"
        Me.lblRespw3_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespw3_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblRespw3_bacias.TabIndex = 0
        Me.lblRespw3_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResph4_bacias
        '
        Me.lblResph4_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResph4_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResph4_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResph4_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResph4_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResph4_bacias.Location = New System.Drawing.Point(189, 82)
        Me.lblResph4_bacias.Name = "lblResph4_bacias"
        Me.lblResph4_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResph4_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblResph4_bacias.TabIndex = 0
        Me.lblResph4_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRespB_bacias
        '
        Me.lblRespB_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespB_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespB_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespB_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespB_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespB_bacias.Location = New System.Drawing.Point(189, 30)
        Me.lblRespB_bacias.Name = "lblRespB_bacias"
        Me.lblRespB_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespB_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblRespB_bacias.TabIndex = 0
        Me.lblRespB_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRespS1_bacias
        '
        Me.lblRespS1_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespS1_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespS1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespS1_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespS1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespS1_bacias.Location = New System.Drawing.Point(189, 56)
        Me.lblRespS1_bacias.Name = "lblRespS1_bacias"
        Me.lblRespS1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespS1_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblRespS1_bacias.TabIndex = 0
        Me.lblRespS1_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRespC_bacias
        '
        Me.lblRespC_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRespC_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRespC_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRespC_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRespC_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRespC_bacias.Location = New System.Drawing.Point(307, 30)
        Me.lblRespC_bacias.Name = "lblRespC_bacias"
        Me.lblRespC_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRespC_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblRespC_bacias.TabIndex = 0
        Me.lblRespC_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResph1_bacias
        '
        Me.lblResph1_bacias.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResph1_bacias.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResph1_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResph1_bacias.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResph1_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResph1_bacias.Location = New System.Drawing.Point(432, 56)
        Me.lblResph1_bacias.Name = "lblResph1_bacias"
        Me.lblResph1_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResph1_bacias.Size = New System.Drawing.Size(45, 21)
        Me.lblResph1_bacias.TabIndex = 0
        Me.lblResph1_bacias.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_SSTabBacias_TabPage3
        '
        Me._SSTabBacias_TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBacias_TabPage3.Controls.Add(Me.GroupBox6)
        Me._SSTabBacias_TabPage3.Controls.Add(Me.fraEscadas7)
        Me._SSTabBacias_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTabBacias_TabPage3.Name = "_SSTabBacias_TabPage3"
        Me._SSTabBacias_TabPage3.Size = New System.Drawing.Size(512, 435)
        Me._SSTabBacias_TabPage3.TabIndex = 3
        Me._SSTabBacias_TabPage3.Text = "Relatório"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdExcel)
        Me.GroupBox6.Controls.Add(Me.cmdTerminar3_bacias)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Location = New System.Drawing.Point(8, 347)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(496, 80)
        Me.GroupBox6.TabIndex = 51
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Comandos"
        '
        'cmdExcel
        '
        Me.cmdExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExcel.Location = New System.Drawing.Point(137, 31)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExcel.TabIndex = 2
        Me.cmdExcel.Text = "Exportar para Excel"
        Me.cmdExcel.UseVisualStyleBackColor = True
        '
        'cmdTerminar3_bacias
        '
        Me.cmdTerminar3_bacias.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar3_bacias.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar3_bacias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar3_bacias.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar3_bacias.Location = New System.Drawing.Point(267, 31)
        Me.cmdTerminar3_bacias.Name = "cmdTerminar3_bacias"
        Me.cmdTerminar3_bacias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar3_bacias.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar3_bacias.TabIndex = 3
        Me.cmdTerminar3_bacias.Text = "&Terminar"
        Me.cmdTerminar3_bacias.UseVisualStyleBackColor = True
        '
        'fraEscadas7
        '
        Me.fraEscadas7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraEscadas7.Controls.Add(Me.lblEntradaDados)
        Me.fraEscadas7.Controls.Add(Me.GridRelatorioDados)
        Me.fraEscadas7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraEscadas7.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraEscadas7.Location = New System.Drawing.Point(8, 3)
        Me.fraEscadas7.Name = "fraEscadas7"
        Me.fraEscadas7.Padding = New System.Windows.Forms.Padding(0)
        Me.fraEscadas7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraEscadas7.Size = New System.Drawing.Size(496, 338)
        Me.fraEscadas7.TabIndex = 50
        Me.fraEscadas7.TabStop = False
        Me.fraEscadas7.Text = "Relatório:"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(22, 41)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(453, 60)
        Me.lblEntradaDados.TabIndex = 7
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Estruturas Hidráulicas - Bacia" & _
            " de Dissipação por Ressalto Hidráulico"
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
        Me.GridRelatorioDados.Location = New System.Drawing.Point(22, 99)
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
        Me.GridRelatorioDados.Size = New System.Drawing.Size(453, 218)
        Me.GridRelatorioDados.TabIndex = 6
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 330
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 110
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
        Me.DataGridViewTextBoxColumn1.Width = 350
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 110
        '
        'frmBaciasDissipacao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(515, 460)
        Me.Controls.Add(Me.SSTabBacias)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximizeBox = False
        Me.Name = "frmBaciasDissipacao"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estruturas Hidráulicas - Bacias de Dissipação por Ressalto Hidráulico"
        Me.SSTabBacias.ResumeLayout(False)
        Me._SSTabBacias_TabPage0.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.frabacias1.ResumeLayout(False)
        Me.frabacias1.PerformLayout()
        Me._SSTabBacias_TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.frabacias3.ResumeLayout(False)
        Me._SSTabBacias_TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.fraEscadas5.ResumeLayout(False)
        Me.fraEscadas5.PerformLayout()
        CType(Me.imgTipoIV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgTipoIII, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgTipoII, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgTipoI, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabBacias_TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.fraEscadas7.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
