Partial Class frmBueiros
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBueiros))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SSTabBueiros = New System.Windows.Forms.TabControl
        Me._SSTabBueiros_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdOk = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdNova_Tentativa_bueiros = New System.Windows.Forms.Button
        Me.cmdCalcular_bueiro = New System.Windows.Forms.Button
        Me.cmdCancelar_bueiro = New System.Windows.Forms.Button
        Me.fraBueiro2 = New System.Windows.Forms.GroupBox
        Me.optConcreto = New System.Windows.Forms.RadioButton
        Me.optMetalico = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.FraBueiro4 = New System.Windows.Forms.GroupBox
        Me.txtCoef_saida = New System.Windows.Forms.TextBox
        Me.txtCoef_entrada = New System.Windows.Forms.TextBox
        Me.cmdbueiro_Coef_saida = New System.Windows.Forms.Button
        Me.cmdbueiro_Coef_entrada = New System.Windows.Forms.Button
        Me.cbocs_TabCoefCe = New System.Windows.Forms.ComboBox
        Me.LabeCe = New System.Windows.Forms.Label
        Me.lblCs = New System.Windows.Forms.Label
        Me.lbltipo1 = New System.Windows.Forms.Label
        Me.fraBueiro1 = New System.Windows.Forms.GroupBox
        Me.optCelular_triplo = New System.Windows.Forms.RadioButton
        Me.optTubular_triplo = New System.Windows.Forms.RadioButton
        Me.optTubular_Simples = New System.Windows.Forms.RadioButton
        Me.optTubular_duplo = New System.Windows.Forms.RadioButton
        Me.optCelular_simples = New System.Windows.Forms.RadioButton
        Me.optCelular_duplo = New System.Windows.Forms.RadioButton
        Me.FraBueiro3 = New System.Windows.Forms.GroupBox
        Me.optNao = New System.Windows.Forms.RadioButton
        Me.optSim = New System.Windows.Forms.RadioButton
        Me.lbl1 = New System.Windows.Forms.Label
        Me.frabueiro44 = New System.Windows.Forms.GroupBox
        Me.cmdManning_bueiro = New System.Windows.Forms.Button
        Me.txtbueiro8 = New System.Windows.Forms.TextBox
        Me.txtbueiro7 = New System.Windows.Forms.TextBox
        Me.txtbueiro6 = New System.Windows.Forms.TextBox
        Me.txtbueiro5 = New System.Windows.Forms.TextBox
        Me.txtbueiro1 = New System.Windows.Forms.TextBox
        Me.txtbueiro2 = New System.Windows.Forms.TextBox
        Me.txtbueiro3 = New System.Windows.Forms.TextBox
        Me.txtbueiro4 = New System.Windows.Forms.TextBox
        Me.lbbueiro8 = New System.Windows.Forms.Label
        Me.lbbueiro7 = New System.Windows.Forms.Label
        Me.lbbueiro6 = New System.Windows.Forms.Label
        Me.lbbueiro5 = New System.Windows.Forms.Label
        Me.lbbueiro1 = New System.Windows.Forms.Label
        Me.lbbueiro2 = New System.Windows.Forms.Label
        Me.lbbueiro3 = New System.Windows.Forms.Label
        Me.lbbueiro4 = New System.Windows.Forms.Label
        Me._SSTabBueiros_TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdTerminar1_bueiro = New System.Windows.Forms.Button
        Me.cmdVisualizar_bueiro = New System.Windows.Forms.Button
        Me.cmdRelatorio1_bueiro = New System.Windows.Forms.Button
        Me.frabueiro5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblResultado7_bueiro = New System.Windows.Forms.Label
        Me.lblResposta7_bueiro = New System.Windows.Forms.Label
        Me.lblResultado2_bueiro = New System.Windows.Forms.Label
        Me.lblResultado3_bueiro = New System.Windows.Forms.Label
        Me.lblResultado4_bueiro = New System.Windows.Forms.Label
        Me.lblResultado5_bueiro = New System.Windows.Forms.Label
        Me.lblResultado6_bueiro = New System.Windows.Forms.Label
        Me.lblResposta2_bueiro = New System.Windows.Forms.Label
        Me.lblResposta3_bueiro = New System.Windows.Forms.Label
        Me.lblResposta4_bueiro = New System.Windows.Forms.Label
        Me.lblResposta5_bueiro = New System.Windows.Forms.Label
        Me.lblResposta6_bueiro = New System.Windows.Forms.Label
        Me.lblResultado1_bueiro = New System.Windows.Forms.Label
        Me.lblResposta1_bueiro = New System.Windows.Forms.Label
        Me._SSTabBueiros_TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdRelatorio2_bueiro = New System.Windows.Forms.Button
        Me.cmdTerminar2_bueiro = New System.Windows.Forms.Button
        Me.H = New System.Windows.Forms.GroupBox
        Me.lblLegenda2_figura = New System.Windows.Forms.Label
        Me.pctbase_bueiro = New System.Windows.Forms.Panel
        Me.imgCanal_subcritico = New System.Windows.Forms.PictureBox
        Me.imgCanal_supercritico = New System.Windows.Forms.PictureBox
        Me.imgOrificio_normal = New System.Windows.Forms.PictureBox
        Me.imgConduto_forcado = New System.Windows.Forms.PictureBox
        Me.imgOrificio_transitorio = New System.Windows.Forms.PictureBox
        Me.lblHHH_bueiros = New System.Windows.Forms.Label
        Me.lblLegenda1_figura = New System.Windows.Forms.Label
        Me.lblHm2_bueiros = New System.Windows.Forms.Label
        Me.lblH_aterro_bueiro = New System.Windows.Forms.Label
        Me.lblaterro_bueiros = New System.Windows.Forms.Label
        Me.lblHaterro_bueiros = New System.Windows.Forms.Label
        Me.lblMaterro_bueiros = New System.Windows.Forms.Label
        Me.lblL2_bueiro = New System.Windows.Forms.Label
        Me.lblh2_bueiro = New System.Windows.Forms.Label
        Me.lblU2_bueiro = New System.Windows.Forms.Label
        Me.lblProf_critica2_bueiro = New System.Windows.Forms.Label
        Me.lblD_H_bueiro = New System.Windows.Forms.Label
        Me.lblD1_H1_bueiro = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblL2_bueiros = New System.Windows.Forms.Label
        Me.lbh2_bueiros = New System.Windows.Forms.Label
        Me.lblU2_bueiros = New System.Windows.Forms.Label
        Me.lblYc_bueiros = New System.Windows.Forms.Label
        Me.lblHJ_bueiros = New System.Windows.Forms.Label
        Me.lblj_bueiros = New System.Windows.Forms.Label
        Me.lblMi_bueiros = New System.Windows.Forms.Label
        Me.lblHj_bueiro = New System.Windows.Forms.Label
        Me._SSTabBueiros_TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdExcel = New System.Windows.Forms.Button
        Me.cmdTerminar3_bueiro = New System.Windows.Forms.Button
        Me.frabueiro9 = New System.Windows.Forms.GroupBox
        Me.lblEntradaDados = New System.Windows.Forms.Label
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SSTabBueiros.SuspendLayout()
        Me._SSTabBueiros_TabPage0.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fraBueiro2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.FraBueiro4.SuspendLayout()
        Me.fraBueiro1.SuspendLayout()
        Me.FraBueiro3.SuspendLayout()
        Me.frabueiro44.SuspendLayout()
        Me._SSTabBueiros_TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.frabueiro5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me._SSTabBueiros_TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.H.SuspendLayout()
        Me.pctbase_bueiro.SuspendLayout()
        CType(Me.imgCanal_subcritico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgCanal_supercritico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgOrificio_normal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgConduto_forcado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgOrificio_transitorio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabBueiros_TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.frabueiro9.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabBueiros
        '
        Me.SSTabBueiros.Controls.Add(Me._SSTabBueiros_TabPage0)
        Me.SSTabBueiros.Controls.Add(Me._SSTabBueiros_TabPage1)
        Me.SSTabBueiros.Controls.Add(Me._SSTabBueiros_TabPage2)
        Me.SSTabBueiros.Controls.Add(Me._SSTabBueiros_TabPage3)
        Me.SSTabBueiros.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabBueiros.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabBueiros.Location = New System.Drawing.Point(-2, 1)
        Me.SSTabBueiros.Name = "SSTabBueiros"
        Me.SSTabBueiros.SelectedIndex = 0
        Me.SSTabBueiros.Size = New System.Drawing.Size(557, 592)
        Me.SSTabBueiros.TabIndex = 13
        '
        '_SSTabBueiros_TabPage0
        '
        Me._SSTabBueiros_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBueiros_TabPage0.Controls.Add(Me.GroupBox2)
        Me._SSTabBueiros_TabPage0.Controls.Add(Me.fraBueiro2)
        Me._SSTabBueiros_TabPage0.Controls.Add(Me.FraBueiro4)
        Me._SSTabBueiros_TabPage0.Controls.Add(Me.fraBueiro1)
        Me._SSTabBueiros_TabPage0.Controls.Add(Me.FraBueiro3)
        Me._SSTabBueiros_TabPage0.Controls.Add(Me.frabueiro44)
        Me._SSTabBueiros_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabBueiros_TabPage0.Name = "_SSTabBueiros_TabPage0"
        Me._SSTabBueiros_TabPage0.Size = New System.Drawing.Size(549, 566)
        Me._SSTabBueiros_TabPage0.TabIndex = 0
        Me._SSTabBueiros_TabPage0.Text = "Dados"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdOk)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Controls.Add(Me.cmdNova_Tentativa_bueiros)
        Me.GroupBox2.Controls.Add(Me.cmdCalcular_bueiro)
        Me.GroupBox2.Controls.Add(Me.cmdCancelar_bueiro)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 444)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(533, 117)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(227, 89)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(75, 23)
        Me.cmdOk.TabIndex = 14
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(137, 60)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(251, 23)
        Me.ProgressBar1.TabIndex = 13
        '
        'cmdNova_Tentativa_bueiros
        '
        Me.cmdNova_Tentativa_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdNova_Tentativa_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNova_Tentativa_bueiros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNova_Tentativa_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNova_Tentativa_bueiros.Location = New System.Drawing.Point(209, 24)
        Me.cmdNova_Tentativa_bueiros.Name = "cmdNova_Tentativa_bueiros"
        Me.cmdNova_Tentativa_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNova_Tentativa_bueiros.Size = New System.Drawing.Size(112, 30)
        Me.cmdNova_Tentativa_bueiros.TabIndex = 11
        Me.cmdNova_Tentativa_bueiros.Text = "N&ova Alternativa"
        Me.cmdNova_Tentativa_bueiros.UseVisualStyleBackColor = True
        '
        'cmdCalcular_bueiro
        '
        Me.cmdCalcular_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcular_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcular_bueiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular_bueiro.Location = New System.Drawing.Point(66, 24)
        Me.cmdCalcular_bueiro.Name = "cmdCalcular_bueiro"
        Me.cmdCalcular_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcular_bueiro.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular_bueiro.TabIndex = 10
        Me.cmdCalcular_bueiro.Text = "C&alcular"
        Me.cmdCalcular_bueiro.UseVisualStyleBackColor = True
        '
        'cmdCancelar_bueiro
        '
        Me.cmdCancelar_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelar_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancelar_bueiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar_bueiro.Location = New System.Drawing.Point(352, 24)
        Me.cmdCancelar_bueiro.Name = "cmdCancelar_bueiro"
        Me.cmdCancelar_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancelar_bueiro.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar_bueiro.TabIndex = 12
        Me.cmdCancelar_bueiro.Text = "&Cancelar"
        Me.cmdCancelar_bueiro.UseVisualStyleBackColor = True
        '
        'fraBueiro2
        '
        Me.fraBueiro2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraBueiro2.Controls.Add(Me.optConcreto)
        Me.fraBueiro2.Controls.Add(Me.optMetalico)
        Me.fraBueiro2.Controls.Add(Me.GroupBox1)
        Me.fraBueiro2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBueiro2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraBueiro2.Location = New System.Drawing.Point(293, 5)
        Me.fraBueiro2.Name = "fraBueiro2"
        Me.fraBueiro2.Padding = New System.Windows.Forms.Padding(0)
        Me.fraBueiro2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBueiro2.Size = New System.Drawing.Size(248, 51)
        Me.fraBueiro2.TabIndex = 2
        Me.fraBueiro2.TabStop = False
        Me.fraBueiro2.Text = "Material:"
        '
        'optConcreto
        '
        Me.optConcreto.AutoSize = True
        Me.optConcreto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optConcreto.Cursor = System.Windows.Forms.Cursors.Default
        Me.optConcreto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optConcreto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optConcreto.Location = New System.Drawing.Point(8, 22)
        Me.optConcreto.Name = "optConcreto"
        Me.optConcreto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optConcreto.Size = New System.Drawing.Size(85, 23)
        Me.optConcreto.TabIndex = 0
        Me.optConcreto.Text = "Concreto"
        Me.optConcreto.UseVisualStyleBackColor = False
        '
        'optMetalico
        '
        Me.optMetalico.AutoSize = True
        Me.optMetalico.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optMetalico.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMetalico.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMetalico.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMetalico.Location = New System.Drawing.Point(133, 22)
        Me.optMetalico.Name = "optMetalico"
        Me.optMetalico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMetalico.Size = New System.Drawing.Size(84, 23)
        Me.optMetalico.TabIndex = 0
        Me.optMetalico.TabStop = True
        Me.optMetalico.Text = "Metálico"
        Me.optMetalico.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(0, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(230, 81)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Condição de jusante:"
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(152, 56)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton1.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Não"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton2.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(8, 56)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButton2.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton2.TabIndex = 70
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Sim"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(217, 26)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Ocorre carga hidráulica a jusante?"
        '
        'FraBueiro4
        '
        Me.FraBueiro4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FraBueiro4.Controls.Add(Me.txtCoef_saida)
        Me.FraBueiro4.Controls.Add(Me.txtCoef_entrada)
        Me.FraBueiro4.Controls.Add(Me.cmdbueiro_Coef_saida)
        Me.FraBueiro4.Controls.Add(Me.cmdbueiro_Coef_entrada)
        Me.FraBueiro4.Controls.Add(Me.cbocs_TabCoefCe)
        Me.FraBueiro4.Controls.Add(Me.LabeCe)
        Me.FraBueiro4.Controls.Add(Me.lblCs)
        Me.FraBueiro4.Controls.Add(Me.lbltipo1)
        Me.FraBueiro4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FraBueiro4.ForeColor = System.Drawing.Color.MediumBlue
        Me.FraBueiro4.Location = New System.Drawing.Point(8, 139)
        Me.FraBueiro4.Name = "FraBueiro4"
        Me.FraBueiro4.Padding = New System.Windows.Forms.Padding(0)
        Me.FraBueiro4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FraBueiro4.Size = New System.Drawing.Size(533, 59)
        Me.FraBueiro4.TabIndex = 4
        Me.FraBueiro4.TabStop = False
        Me.FraBueiro4.Text = "Coeficientes de perda de carga na entrada e saída:"
        '
        'txtCoef_saida
        '
        Me.txtCoef_saida.AcceptsReturn = True
        Me.txtCoef_saida.BackColor = System.Drawing.SystemColors.Window
        Me.txtCoef_saida.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoef_saida.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoef_saida.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoef_saida.Location = New System.Drawing.Point(437, 26)
        Me.txtCoef_saida.MaxLength = 0
        Me.txtCoef_saida.Multiline = True
        Me.txtCoef_saida.Name = "txtCoef_saida"
        Me.txtCoef_saida.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoef_saida.Size = New System.Drawing.Size(41, 23)
        Me.txtCoef_saida.TabIndex = 2
        '
        'txtCoef_entrada
        '
        Me.txtCoef_entrada.AcceptsReturn = True
        Me.txtCoef_entrada.BackColor = System.Drawing.SystemColors.Window
        Me.txtCoef_entrada.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoef_entrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoef_entrada.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoef_entrada.Location = New System.Drawing.Point(298, 26)
        Me.txtCoef_entrada.MaxLength = 0
        Me.txtCoef_entrada.Multiline = True
        Me.txtCoef_entrada.Name = "txtCoef_entrada"
        Me.txtCoef_entrada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoef_entrada.Size = New System.Drawing.Size(41, 23)
        Me.txtCoef_entrada.TabIndex = 1
        '
        'cmdbueiro_Coef_saida
        '
        Me.cmdbueiro_Coef_saida.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdbueiro_Coef_saida.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdbueiro_Coef_saida.Enabled = False
        Me.cmdbueiro_Coef_saida.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdbueiro_Coef_saida.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdbueiro_Coef_saida.Image = CType(resources.GetObject("cmdbueiro_Coef_saida.Image"), System.Drawing.Image)
        Me.cmdbueiro_Coef_saida.Location = New System.Drawing.Point(484, 24)
        Me.cmdbueiro_Coef_saida.Name = "cmdbueiro_Coef_saida"
        Me.cmdbueiro_Coef_saida.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdbueiro_Coef_saida.Size = New System.Drawing.Size(24, 25)
        Me.cmdbueiro_Coef_saida.TabIndex = 51
        Me.cmdbueiro_Coef_saida.UseVisualStyleBackColor = False
        '
        'cmdbueiro_Coef_entrada
        '
        Me.cmdbueiro_Coef_entrada.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdbueiro_Coef_entrada.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdbueiro_Coef_entrada.Enabled = False
        Me.cmdbueiro_Coef_entrada.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdbueiro_Coef_entrada.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdbueiro_Coef_entrada.Image = CType(resources.GetObject("cmdbueiro_Coef_entrada.Image"), System.Drawing.Image)
        Me.cmdbueiro_Coef_entrada.Location = New System.Drawing.Point(345, 26)
        Me.cmdbueiro_Coef_entrada.Name = "cmdbueiro_Coef_entrada"
        Me.cmdbueiro_Coef_entrada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdbueiro_Coef_entrada.Size = New System.Drawing.Size(24, 25)
        Me.cmdbueiro_Coef_entrada.TabIndex = 50
        Me.cmdbueiro_Coef_entrada.UseVisualStyleBackColor = False
        '
        'cbocs_TabCoefCe
        '
        Me.cbocs_TabCoefCe.BackColor = System.Drawing.Color.White
        Me.cbocs_TabCoefCe.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbocs_TabCoefCe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbocs_TabCoefCe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbocs_TabCoefCe.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbocs_TabCoefCe.Location = New System.Drawing.Point(46, 29)
        Me.cbocs_TabCoefCe.Name = "cbocs_TabCoefCe"
        Me.cbocs_TabCoefCe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbocs_TabCoefCe.Size = New System.Drawing.Size(217, 21)
        Me.cbocs_TabCoefCe.TabIndex = 0
        '
        'LabeCe
        '
        Me.LabeCe.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabeCe.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabeCe.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabeCe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabeCe.Location = New System.Drawing.Point(269, 31)
        Me.LabeCe.Name = "LabeCe"
        Me.LabeCe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabeCe.Size = New System.Drawing.Size(33, 17)
        Me.LabeCe.TabIndex = 49
        Me.LabeCe.Text = "Ce:"
        '
        'lblCs
        '
        Me.lblCs.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCs.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCs.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCs.Location = New System.Drawing.Point(407, 31)
        Me.lblCs.Name = "lblCs"
        Me.lblCs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCs.Size = New System.Drawing.Size(33, 17)
        Me.lblCs.TabIndex = 47
        Me.lblCs.Text = "Cs:"
        '
        'lbltipo1
        '
        Me.lbltipo1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbltipo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbltipo1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltipo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbltipo1.Location = New System.Drawing.Point(4, 33)
        Me.lbltipo1.Name = "lbltipo1"
        Me.lbltipo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbltipo1.Size = New System.Drawing.Size(41, 17)
        Me.lbltipo1.TabIndex = 46
        Me.lbltipo1.Text = "Tipo:"
        '
        'fraBueiro1
        '
        Me.fraBueiro1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraBueiro1.Controls.Add(Me.optCelular_triplo)
        Me.fraBueiro1.Controls.Add(Me.optTubular_triplo)
        Me.fraBueiro1.Controls.Add(Me.optTubular_Simples)
        Me.fraBueiro1.Controls.Add(Me.optTubular_duplo)
        Me.fraBueiro1.Controls.Add(Me.optCelular_simples)
        Me.fraBueiro1.Controls.Add(Me.optCelular_duplo)
        Me.fraBueiro1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBueiro1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraBueiro1.Location = New System.Drawing.Point(8, 5)
        Me.fraBueiro1.Name = "fraBueiro1"
        Me.fraBueiro1.Padding = New System.Windows.Forms.Padding(0)
        Me.fraBueiro1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBueiro1.Size = New System.Drawing.Size(279, 128)
        Me.fraBueiro1.TabIndex = 1
        Me.fraBueiro1.TabStop = False
        Me.fraBueiro1.Text = "Tipo de bueiro:"
        '
        'optCelular_triplo
        '
        Me.optCelular_triplo.AutoSize = True
        Me.optCelular_triplo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optCelular_triplo.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCelular_triplo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCelular_triplo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCelular_triplo.Location = New System.Drawing.Point(150, 88)
        Me.optCelular_triplo.Name = "optCelular_triplo"
        Me.optCelular_triplo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCelular_triplo.Size = New System.Drawing.Size(111, 23)
        Me.optCelular_triplo.TabIndex = 0
        Me.optCelular_triplo.TabStop = True
        Me.optCelular_triplo.Text = "Celular triplo"
        Me.optCelular_triplo.UseVisualStyleBackColor = False
        '
        'optTubular_triplo
        '
        Me.optTubular_triplo.AutoSize = True
        Me.optTubular_triplo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optTubular_triplo.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTubular_triplo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTubular_triplo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTubular_triplo.Location = New System.Drawing.Point(8, 88)
        Me.optTubular_triplo.Name = "optTubular_triplo"
        Me.optTubular_triplo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTubular_triplo.Size = New System.Drawing.Size(113, 23)
        Me.optTubular_triplo.TabIndex = 0
        Me.optTubular_triplo.TabStop = True
        Me.optTubular_triplo.Text = "Tubular triplo"
        Me.optTubular_triplo.UseVisualStyleBackColor = False
        '
        'optTubular_Simples
        '
        Me.optTubular_Simples.AutoSize = True
        Me.optTubular_Simples.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optTubular_Simples.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTubular_Simples.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTubular_Simples.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTubular_Simples.Location = New System.Drawing.Point(8, 28)
        Me.optTubular_Simples.Name = "optTubular_Simples"
        Me.optTubular_Simples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTubular_Simples.Size = New System.Drawing.Size(129, 23)
        Me.optTubular_Simples.TabIndex = 0
        Me.optTubular_Simples.TabStop = True
        Me.optTubular_Simples.Text = "Tubular simples"
        Me.optTubular_Simples.UseVisualStyleBackColor = False
        '
        'optTubular_duplo
        '
        Me.optTubular_duplo.AutoSize = True
        Me.optTubular_duplo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optTubular_duplo.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTubular_duplo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTubular_duplo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTubular_duplo.Location = New System.Drawing.Point(8, 58)
        Me.optTubular_duplo.Name = "optTubular_duplo"
        Me.optTubular_duplo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTubular_duplo.Size = New System.Drawing.Size(115, 23)
        Me.optTubular_duplo.TabIndex = 0
        Me.optTubular_duplo.TabStop = True
        Me.optTubular_duplo.Text = "Tubular duplo"
        Me.optTubular_duplo.UseVisualStyleBackColor = False
        '
        'optCelular_simples
        '
        Me.optCelular_simples.AutoSize = True
        Me.optCelular_simples.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optCelular_simples.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCelular_simples.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCelular_simples.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCelular_simples.Location = New System.Drawing.Point(150, 28)
        Me.optCelular_simples.Name = "optCelular_simples"
        Me.optCelular_simples.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCelular_simples.Size = New System.Drawing.Size(127, 23)
        Me.optCelular_simples.TabIndex = 0
        Me.optCelular_simples.TabStop = True
        Me.optCelular_simples.Text = "Celular simples"
        Me.optCelular_simples.UseVisualStyleBackColor = False
        '
        'optCelular_duplo
        '
        Me.optCelular_duplo.AutoSize = True
        Me.optCelular_duplo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optCelular_duplo.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCelular_duplo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCelular_duplo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCelular_duplo.Location = New System.Drawing.Point(150, 58)
        Me.optCelular_duplo.Name = "optCelular_duplo"
        Me.optCelular_duplo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCelular_duplo.Size = New System.Drawing.Size(113, 23)
        Me.optCelular_duplo.TabIndex = 0
        Me.optCelular_duplo.TabStop = True
        Me.optCelular_duplo.Text = "Celular duplo"
        Me.optCelular_duplo.UseVisualStyleBackColor = False
        '
        'FraBueiro3
        '
        Me.FraBueiro3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FraBueiro3.Controls.Add(Me.optNao)
        Me.FraBueiro3.Controls.Add(Me.optSim)
        Me.FraBueiro3.Controls.Add(Me.lbl1)
        Me.FraBueiro3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FraBueiro3.ForeColor = System.Drawing.Color.MediumBlue
        Me.FraBueiro3.Location = New System.Drawing.Point(293, 59)
        Me.FraBueiro3.Name = "FraBueiro3"
        Me.FraBueiro3.Padding = New System.Windows.Forms.Padding(0)
        Me.FraBueiro3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FraBueiro3.Size = New System.Drawing.Size(248, 71)
        Me.FraBueiro3.TabIndex = 3
        Me.FraBueiro3.TabStop = False
        Me.FraBueiro3.Text = "Condição de jusante:"
        '
        'optNao
        '
        Me.optNao.AutoSize = True
        Me.optNao.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optNao.Cursor = System.Windows.Forms.Cursors.Default
        Me.optNao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNao.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNao.Location = New System.Drawing.Point(133, 45)
        Me.optNao.Name = "optNao"
        Me.optNao.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optNao.Size = New System.Drawing.Size(53, 23)
        Me.optNao.TabIndex = 0
        Me.optNao.TabStop = True
        Me.optNao.Text = "Não"
        Me.optNao.UseVisualStyleBackColor = False
        '
        'optSim
        '
        Me.optSim.AutoSize = True
        Me.optSim.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optSim.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSim.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optSim.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSim.Location = New System.Drawing.Point(8, 45)
        Me.optSim.Name = "optSim"
        Me.optSim.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSim.Size = New System.Drawing.Size(50, 23)
        Me.optSim.TabIndex = 0
        Me.optSim.TabStop = True
        Me.optSim.Text = "Sim"
        Me.optSim.UseVisualStyleBackColor = False
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl1.Location = New System.Drawing.Point(5, 24)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl1.Size = New System.Drawing.Size(232, 19)
        Me.lbl1.TabIndex = 44
        Me.lbl1.Text = "Ocorre carga hidráulica a jusante?"
        '
        'frabueiro44
        '
        Me.frabueiro44.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frabueiro44.Controls.Add(Me.cmdManning_bueiro)
        Me.frabueiro44.Controls.Add(Me.txtbueiro8)
        Me.frabueiro44.Controls.Add(Me.txtbueiro7)
        Me.frabueiro44.Controls.Add(Me.txtbueiro6)
        Me.frabueiro44.Controls.Add(Me.txtbueiro5)
        Me.frabueiro44.Controls.Add(Me.txtbueiro1)
        Me.frabueiro44.Controls.Add(Me.txtbueiro2)
        Me.frabueiro44.Controls.Add(Me.txtbueiro3)
        Me.frabueiro44.Controls.Add(Me.txtbueiro4)
        Me.frabueiro44.Controls.Add(Me.lbbueiro8)
        Me.frabueiro44.Controls.Add(Me.lbbueiro7)
        Me.frabueiro44.Controls.Add(Me.lbbueiro6)
        Me.frabueiro44.Controls.Add(Me.lbbueiro5)
        Me.frabueiro44.Controls.Add(Me.lbbueiro1)
        Me.frabueiro44.Controls.Add(Me.lbbueiro2)
        Me.frabueiro44.Controls.Add(Me.lbbueiro3)
        Me.frabueiro44.Controls.Add(Me.lbbueiro4)
        Me.frabueiro44.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frabueiro44.ForeColor = System.Drawing.Color.MediumBlue
        Me.frabueiro44.Location = New System.Drawing.Point(8, 200)
        Me.frabueiro44.Name = "frabueiro44"
        Me.frabueiro44.Padding = New System.Windows.Forms.Padding(0)
        Me.frabueiro44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frabueiro44.Size = New System.Drawing.Size(533, 240)
        Me.frabueiro44.TabIndex = 5
        Me.frabueiro44.TabStop = False
        Me.frabueiro44.Text = "Dados necessários:"
        '
        'cmdManning_bueiro
        '
        Me.cmdManning_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdManning_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdManning_bueiro.Enabled = False
        Me.cmdManning_bueiro.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdManning_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdManning_bueiro.Image = CType(resources.GetObject("cmdManning_bueiro.Image"), System.Drawing.Image)
        Me.cmdManning_bueiro.Location = New System.Drawing.Point(505, 53)
        Me.cmdManning_bueiro.Name = "cmdManning_bueiro"
        Me.cmdManning_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdManning_bueiro.Size = New System.Drawing.Size(24, 25)
        Me.cmdManning_bueiro.TabIndex = 3
        Me.cmdManning_bueiro.UseVisualStyleBackColor = False
        '
        'txtbueiro8
        '
        Me.txtbueiro8.AcceptsReturn = True
        Me.txtbueiro8.BackColor = System.Drawing.SystemColors.Window
        Me.txtbueiro8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbueiro8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbueiro8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbueiro8.Location = New System.Drawing.Point(338, 198)
        Me.txtbueiro8.MaxLength = 0
        Me.txtbueiro8.Multiline = True
        Me.txtbueiro8.Name = "txtbueiro8"
        Me.txtbueiro8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbueiro8.Size = New System.Drawing.Size(165, 23)
        Me.txtbueiro8.TabIndex = 9
        '
        'txtbueiro7
        '
        Me.txtbueiro7.AcceptsReturn = True
        Me.txtbueiro7.BackColor = System.Drawing.SystemColors.Window
        Me.txtbueiro7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbueiro7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbueiro7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbueiro7.Location = New System.Drawing.Point(338, 174)
        Me.txtbueiro7.MaxLength = 0
        Me.txtbueiro7.Multiline = True
        Me.txtbueiro7.Name = "txtbueiro7"
        Me.txtbueiro7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbueiro7.Size = New System.Drawing.Size(165, 23)
        Me.txtbueiro7.TabIndex = 8
        '
        'txtbueiro6
        '
        Me.txtbueiro6.AcceptsReturn = True
        Me.txtbueiro6.BackColor = System.Drawing.SystemColors.Window
        Me.txtbueiro6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbueiro6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbueiro6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbueiro6.Location = New System.Drawing.Point(338, 150)
        Me.txtbueiro6.MaxLength = 0
        Me.txtbueiro6.Multiline = True
        Me.txtbueiro6.Name = "txtbueiro6"
        Me.txtbueiro6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbueiro6.Size = New System.Drawing.Size(165, 23)
        Me.txtbueiro6.TabIndex = 7
        '
        'txtbueiro5
        '
        Me.txtbueiro5.AcceptsReturn = True
        Me.txtbueiro5.BackColor = System.Drawing.SystemColors.Window
        Me.txtbueiro5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbueiro5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbueiro5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbueiro5.Location = New System.Drawing.Point(338, 126)
        Me.txtbueiro5.MaxLength = 0
        Me.txtbueiro5.Multiline = True
        Me.txtbueiro5.Name = "txtbueiro5"
        Me.txtbueiro5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbueiro5.Size = New System.Drawing.Size(165, 23)
        Me.txtbueiro5.TabIndex = 6
        '
        'txtbueiro1
        '
        Me.txtbueiro1.AcceptsReturn = True
        Me.txtbueiro1.BackColor = System.Drawing.SystemColors.Window
        Me.txtbueiro1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbueiro1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbueiro1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbueiro1.Location = New System.Drawing.Point(338, 30)
        Me.txtbueiro1.MaxLength = 0
        Me.txtbueiro1.Multiline = True
        Me.txtbueiro1.Name = "txtbueiro1"
        Me.txtbueiro1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbueiro1.Size = New System.Drawing.Size(165, 23)
        Me.txtbueiro1.TabIndex = 1
        '
        'txtbueiro2
        '
        Me.txtbueiro2.AcceptsReturn = True
        Me.txtbueiro2.BackColor = System.Drawing.SystemColors.Window
        Me.txtbueiro2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbueiro2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbueiro2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbueiro2.Location = New System.Drawing.Point(338, 54)
        Me.txtbueiro2.MaxLength = 0
        Me.txtbueiro2.Multiline = True
        Me.txtbueiro2.Name = "txtbueiro2"
        Me.txtbueiro2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbueiro2.Size = New System.Drawing.Size(165, 23)
        Me.txtbueiro2.TabIndex = 2
        '
        'txtbueiro3
        '
        Me.txtbueiro3.AcceptsReturn = True
        Me.txtbueiro3.BackColor = System.Drawing.SystemColors.Window
        Me.txtbueiro3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbueiro3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbueiro3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbueiro3.Location = New System.Drawing.Point(338, 78)
        Me.txtbueiro3.MaxLength = 0
        Me.txtbueiro3.Multiline = True
        Me.txtbueiro3.Name = "txtbueiro3"
        Me.txtbueiro3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbueiro3.Size = New System.Drawing.Size(165, 23)
        Me.txtbueiro3.TabIndex = 4
        '
        'txtbueiro4
        '
        Me.txtbueiro4.AcceptsReturn = True
        Me.txtbueiro4.BackColor = System.Drawing.SystemColors.Window
        Me.txtbueiro4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtbueiro4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbueiro4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtbueiro4.Location = New System.Drawing.Point(338, 102)
        Me.txtbueiro4.MaxLength = 0
        Me.txtbueiro4.Multiline = True
        Me.txtbueiro4.Name = "txtbueiro4"
        Me.txtbueiro4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtbueiro4.Size = New System.Drawing.Size(165, 23)
        Me.txtbueiro4.TabIndex = 5
        '
        'lbbueiro8
        '
        Me.lbbueiro8.BackColor = System.Drawing.Color.Gainsboro
        Me.lbbueiro8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbbueiro8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbbueiro8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbueiro8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbbueiro8.Location = New System.Drawing.Point(6, 198)
        Me.lbbueiro8.Name = "lbbueiro8"
        Me.lbbueiro8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbbueiro8.Size = New System.Drawing.Size(326, 23)
        Me.lbbueiro8.TabIndex = 55
        Me.lbbueiro8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbbueiro7
        '
        Me.lbbueiro7.BackColor = System.Drawing.Color.Gainsboro
        Me.lbbueiro7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbbueiro7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbbueiro7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbueiro7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbbueiro7.Location = New System.Drawing.Point(6, 174)
        Me.lbbueiro7.Name = "lbbueiro7"
        Me.lbbueiro7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbbueiro7.Size = New System.Drawing.Size(326, 23)
        Me.lbbueiro7.TabIndex = 54
        Me.lbbueiro7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbbueiro6
        '
        Me.lbbueiro6.BackColor = System.Drawing.Color.Gainsboro
        Me.lbbueiro6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbbueiro6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbbueiro6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbueiro6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbbueiro6.Location = New System.Drawing.Point(6, 150)
        Me.lbbueiro6.Name = "lbbueiro6"
        Me.lbbueiro6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbbueiro6.Size = New System.Drawing.Size(326, 23)
        Me.lbbueiro6.TabIndex = 53
        Me.lbbueiro6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbbueiro5
        '
        Me.lbbueiro5.BackColor = System.Drawing.Color.Gainsboro
        Me.lbbueiro5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbbueiro5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbbueiro5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbueiro5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbbueiro5.Location = New System.Drawing.Point(6, 126)
        Me.lbbueiro5.Name = "lbbueiro5"
        Me.lbbueiro5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbbueiro5.Size = New System.Drawing.Size(326, 23)
        Me.lbbueiro5.TabIndex = 52
        Me.lbbueiro5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbbueiro1
        '
        Me.lbbueiro1.BackColor = System.Drawing.Color.Gainsboro
        Me.lbbueiro1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbbueiro1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbbueiro1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbueiro1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbbueiro1.Location = New System.Drawing.Point(6, 30)
        Me.lbbueiro1.Name = "lbbueiro1"
        Me.lbbueiro1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbbueiro1.Size = New System.Drawing.Size(326, 23)
        Me.lbbueiro1.TabIndex = 32
        Me.lbbueiro1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbbueiro2
        '
        Me.lbbueiro2.BackColor = System.Drawing.Color.Gainsboro
        Me.lbbueiro2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbbueiro2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbbueiro2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbueiro2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbbueiro2.Location = New System.Drawing.Point(6, 54)
        Me.lbbueiro2.Name = "lbbueiro2"
        Me.lbbueiro2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbbueiro2.Size = New System.Drawing.Size(326, 23)
        Me.lbbueiro2.TabIndex = 31
        Me.lbbueiro2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbbueiro3
        '
        Me.lbbueiro3.BackColor = System.Drawing.Color.Gainsboro
        Me.lbbueiro3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbbueiro3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbbueiro3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbueiro3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbbueiro3.Location = New System.Drawing.Point(6, 78)
        Me.lbbueiro3.Name = "lbbueiro3"
        Me.lbbueiro3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbbueiro3.Size = New System.Drawing.Size(326, 23)
        Me.lbbueiro3.TabIndex = 30
        Me.lbbueiro3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbbueiro4
        '
        Me.lbbueiro4.BackColor = System.Drawing.Color.Gainsboro
        Me.lbbueiro4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbbueiro4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbbueiro4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbueiro4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbbueiro4.Location = New System.Drawing.Point(6, 102)
        Me.lbbueiro4.Name = "lbbueiro4"
        Me.lbbueiro4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbbueiro4.Size = New System.Drawing.Size(326, 23)
        Me.lbbueiro4.TabIndex = 29
        Me.lbbueiro4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_SSTabBueiros_TabPage1
        '
        Me._SSTabBueiros_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBueiros_TabPage1.Controls.Add(Me.GroupBox3)
        Me._SSTabBueiros_TabPage1.Controls.Add(Me.frabueiro5)
        Me._SSTabBueiros_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabBueiros_TabPage1.Name = "_SSTabBueiros_TabPage1"
        Me._SSTabBueiros_TabPage1.Size = New System.Drawing.Size(549, 566)
        Me._SSTabBueiros_TabPage1.TabIndex = 1
        Me._SSTabBueiros_TabPage1.Text = "Resultados"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox3.Controls.Add(Me.cmdTerminar1_bueiro)
        Me.GroupBox3.Controls.Add(Me.cmdVisualizar_bueiro)
        Me.GroupBox3.Controls.Add(Me.cmdRelatorio1_bueiro)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(8, 494)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(533, 66)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comandos"
        '
        'cmdTerminar1_bueiro
        '
        Me.cmdTerminar1_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar1_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar1_bueiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar1_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar1_bueiro.Location = New System.Drawing.Point(352, 23)
        Me.cmdTerminar1_bueiro.Name = "cmdTerminar1_bueiro"
        Me.cmdTerminar1_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar1_bueiro.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar1_bueiro.TabIndex = 3
        Me.cmdTerminar1_bueiro.Text = "&Terminar"
        Me.cmdTerminar1_bueiro.UseVisualStyleBackColor = True
        '
        'cmdVisualizar_bueiro
        '
        Me.cmdVisualizar_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdVisualizar_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVisualizar_bueiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVisualizar_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVisualizar_bueiro.Location = New System.Drawing.Point(66, 23)
        Me.cmdVisualizar_bueiro.Name = "cmdVisualizar_bueiro"
        Me.cmdVisualizar_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVisualizar_bueiro.Size = New System.Drawing.Size(112, 30)
        Me.cmdVisualizar_bueiro.TabIndex = 1
        Me.cmdVisualizar_bueiro.Text = "&Visualizar"
        Me.cmdVisualizar_bueiro.UseVisualStyleBackColor = True
        '
        'cmdRelatorio1_bueiro
        '
        Me.cmdRelatorio1_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio1_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio1_bueiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio1_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio1_bueiro.Location = New System.Drawing.Point(209, 23)
        Me.cmdRelatorio1_bueiro.Name = "cmdRelatorio1_bueiro"
        Me.cmdRelatorio1_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio1_bueiro.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio1_bueiro.TabIndex = 2
        Me.cmdRelatorio1_bueiro.Text = "&Relatório"
        Me.cmdRelatorio1_bueiro.UseVisualStyleBackColor = True
        '
        'frabueiro5
        '
        Me.frabueiro5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frabueiro5.Controls.Add(Me.GroupBox6)
        Me.frabueiro5.Controls.Add(Me.lblResultado7_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResposta7_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResultado2_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResultado3_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResultado4_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResultado5_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResultado6_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResposta2_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResposta3_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResposta4_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResposta5_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResposta6_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResultado1_bueiro)
        Me.frabueiro5.Controls.Add(Me.lblResposta1_bueiro)
        Me.frabueiro5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frabueiro5.ForeColor = System.Drawing.Color.MediumBlue
        Me.frabueiro5.Location = New System.Drawing.Point(8, 3)
        Me.frabueiro5.Name = "frabueiro5"
        Me.frabueiro5.Padding = New System.Windows.Forms.Padding(0)
        Me.frabueiro5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frabueiro5.Size = New System.Drawing.Size(533, 485)
        Me.frabueiro5.TabIndex = 26
        Me.frabueiro5.TabStop = False
        Me.frabueiro5.Text = "Parâmetros Hidráulicos:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Location = New System.Drawing.Point(9, 373)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(515, 100)
        Me.GroupBox6.TabIndex = 70
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Informação"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(493, 64)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Os cálculos hidráulicos compostos para a condição operacional específica, podem s" & _
            "er realizados também com os módulos Seções Regulares e Regime Gradualmente Varia" & _
            "do." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblResultado7_bueiro
        '
        Me.lblResultado7_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultado7_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado7_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado7_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado7_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado7_bueiro.Location = New System.Drawing.Point(3, 309)
        Me.lblResultado7_bueiro.Name = "lblResultado7_bueiro"
        Me.lblResultado7_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado7_bueiro.Size = New System.Drawing.Size(400, 20)
        Me.lblResultado7_bueiro.TabIndex = 69
        '
        'lblResposta7_bueiro
        '
        Me.lblResposta7_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta7_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta7_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta7_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta7_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta7_bueiro.Location = New System.Drawing.Point(409, 310)
        Me.lblResposta7_bueiro.Name = "lblResposta7_bueiro"
        Me.lblResposta7_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta7_bueiro.Size = New System.Drawing.Size(120, 20)
        Me.lblResposta7_bueiro.TabIndex = 68
        Me.lblResposta7_bueiro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResultado2_bueiro
        '
        Me.lblResultado2_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultado2_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado2_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado2_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado2_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado2_bueiro.Location = New System.Drawing.Point(3, 204)
        Me.lblResultado2_bueiro.Name = "lblResultado2_bueiro"
        Me.lblResultado2_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado2_bueiro.Size = New System.Drawing.Size(400, 20)
        Me.lblResultado2_bueiro.TabIndex = 67
        '
        'lblResultado3_bueiro
        '
        Me.lblResultado3_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultado3_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado3_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado3_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado3_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado3_bueiro.Location = New System.Drawing.Point(3, 225)
        Me.lblResultado3_bueiro.Name = "lblResultado3_bueiro"
        Me.lblResultado3_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado3_bueiro.Size = New System.Drawing.Size(400, 20)
        Me.lblResultado3_bueiro.TabIndex = 66
        '
        'lblResultado4_bueiro
        '
        Me.lblResultado4_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultado4_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado4_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado4_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado4_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado4_bueiro.Location = New System.Drawing.Point(3, 246)
        Me.lblResultado4_bueiro.Name = "lblResultado4_bueiro"
        Me.lblResultado4_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado4_bueiro.Size = New System.Drawing.Size(400, 20)
        Me.lblResultado4_bueiro.TabIndex = 65
        '
        'lblResultado5_bueiro
        '
        Me.lblResultado5_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultado5_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado5_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado5_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado5_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado5_bueiro.Location = New System.Drawing.Point(3, 267)
        Me.lblResultado5_bueiro.Name = "lblResultado5_bueiro"
        Me.lblResultado5_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado5_bueiro.Size = New System.Drawing.Size(400, 20)
        Me.lblResultado5_bueiro.TabIndex = 64
        '
        'lblResultado6_bueiro
        '
        Me.lblResultado6_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultado6_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado6_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado6_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado6_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado6_bueiro.Location = New System.Drawing.Point(3, 288)
        Me.lblResultado6_bueiro.Name = "lblResultado6_bueiro"
        Me.lblResultado6_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado6_bueiro.Size = New System.Drawing.Size(400, 20)
        Me.lblResultado6_bueiro.TabIndex = 63
        '
        'lblResposta2_bueiro
        '
        Me.lblResposta2_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta2_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta2_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta2_bueiro.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta2_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta2_bueiro.Location = New System.Drawing.Point(409, 205)
        Me.lblResposta2_bueiro.Name = "lblResposta2_bueiro"
        Me.lblResposta2_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta2_bueiro.Size = New System.Drawing.Size(120, 20)
        Me.lblResposta2_bueiro.TabIndex = 62
        Me.lblResposta2_bueiro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta3_bueiro
        '
        Me.lblResposta3_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta3_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta3_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta3_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta3_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta3_bueiro.Location = New System.Drawing.Point(409, 226)
        Me.lblResposta3_bueiro.Name = "lblResposta3_bueiro"
        Me.lblResposta3_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta3_bueiro.Size = New System.Drawing.Size(120, 20)
        Me.lblResposta3_bueiro.TabIndex = 61
        Me.lblResposta3_bueiro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta4_bueiro
        '
        Me.lblResposta4_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta4_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta4_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta4_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta4_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta4_bueiro.Location = New System.Drawing.Point(409, 247)
        Me.lblResposta4_bueiro.Name = "lblResposta4_bueiro"
        Me.lblResposta4_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta4_bueiro.Size = New System.Drawing.Size(120, 20)
        Me.lblResposta4_bueiro.TabIndex = 60
        Me.lblResposta4_bueiro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta5_bueiro
        '
        Me.lblResposta5_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta5_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta5_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta5_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta5_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta5_bueiro.Location = New System.Drawing.Point(409, 268)
        Me.lblResposta5_bueiro.Name = "lblResposta5_bueiro"
        Me.lblResposta5_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta5_bueiro.Size = New System.Drawing.Size(120, 20)
        Me.lblResposta5_bueiro.TabIndex = 59
        Me.lblResposta5_bueiro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta6_bueiro
        '
        Me.lblResposta6_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta6_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta6_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta6_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta6_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta6_bueiro.Location = New System.Drawing.Point(409, 289)
        Me.lblResposta6_bueiro.Name = "lblResposta6_bueiro"
        Me.lblResposta6_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta6_bueiro.Size = New System.Drawing.Size(120, 20)
        Me.lblResposta6_bueiro.TabIndex = 58
        Me.lblResposta6_bueiro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResultado1_bueiro
        '
        Me.lblResultado1_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultado1_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado1_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado1_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado1_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado1_bueiro.Location = New System.Drawing.Point(3, 184)
        Me.lblResultado1_bueiro.Name = "lblResultado1_bueiro"
        Me.lblResultado1_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado1_bueiro.Size = New System.Drawing.Size(400, 20)
        Me.lblResultado1_bueiro.TabIndex = 57
        '
        'lblResposta1_bueiro
        '
        Me.lblResposta1_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta1_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta1_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta1_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta1_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta1_bueiro.Location = New System.Drawing.Point(409, 184)
        Me.lblResposta1_bueiro.Name = "lblResposta1_bueiro"
        Me.lblResposta1_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta1_bueiro.Size = New System.Drawing.Size(120, 20)
        Me.lblResposta1_bueiro.TabIndex = 56
        Me.lblResposta1_bueiro.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_SSTabBueiros_TabPage2
        '
        Me._SSTabBueiros_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBueiros_TabPage2.Controls.Add(Me.GroupBox4)
        Me._SSTabBueiros_TabPage2.Controls.Add(Me.H)
        Me._SSTabBueiros_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabBueiros_TabPage2.Name = "_SSTabBueiros_TabPage2"
        Me._SSTabBueiros_TabPage2.Size = New System.Drawing.Size(549, 566)
        Me._SSTabBueiros_TabPage2.TabIndex = 2
        Me._SSTabBueiros_TabPage2.Text = "Visualização"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Controls.Add(Me.cmdRelatorio2_bueiro)
        Me.GroupBox4.Controls.Add(Me.cmdTerminar2_bueiro)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(8, 496)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(533, 66)
        Me.GroupBox4.TabIndex = 69
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comandos"
        '
        'cmdRelatorio2_bueiro
        '
        Me.cmdRelatorio2_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio2_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio2_bueiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio2_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio2_bueiro.Location = New System.Drawing.Point(127, 23)
        Me.cmdRelatorio2_bueiro.Name = "cmdRelatorio2_bueiro"
        Me.cmdRelatorio2_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio2_bueiro.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio2_bueiro.TabIndex = 1
        Me.cmdRelatorio2_bueiro.Text = "&Relatório"
        Me.cmdRelatorio2_bueiro.UseVisualStyleBackColor = True
        '
        'cmdTerminar2_bueiro
        '
        Me.cmdTerminar2_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar2_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar2_bueiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar2_bueiro.Location = New System.Drawing.Point(289, 23)
        Me.cmdTerminar2_bueiro.Name = "cmdTerminar2_bueiro"
        Me.cmdTerminar2_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar2_bueiro.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2_bueiro.TabIndex = 2
        Me.cmdTerminar2_bueiro.Text = "&Terminar"
        Me.cmdTerminar2_bueiro.UseVisualStyleBackColor = True
        '
        'H
        '
        Me.H.BackColor = System.Drawing.Color.WhiteSmoke
        Me.H.Controls.Add(Me.lblLegenda2_figura)
        Me.H.Controls.Add(Me.pctbase_bueiro)
        Me.H.Controls.Add(Me.lblHHH_bueiros)
        Me.H.Controls.Add(Me.lblLegenda1_figura)
        Me.H.Controls.Add(Me.lblHm2_bueiros)
        Me.H.Controls.Add(Me.lblH_aterro_bueiro)
        Me.H.Controls.Add(Me.lblaterro_bueiros)
        Me.H.Controls.Add(Me.lblHaterro_bueiros)
        Me.H.Controls.Add(Me.lblMaterro_bueiros)
        Me.H.Controls.Add(Me.lblL2_bueiro)
        Me.H.Controls.Add(Me.lblh2_bueiro)
        Me.H.Controls.Add(Me.lblU2_bueiro)
        Me.H.Controls.Add(Me.lblProf_critica2_bueiro)
        Me.H.Controls.Add(Me.lblD_H_bueiro)
        Me.H.Controls.Add(Me.lblD1_H1_bueiro)
        Me.H.Controls.Add(Me.Label4)
        Me.H.Controls.Add(Me.lblL2_bueiros)
        Me.H.Controls.Add(Me.lbh2_bueiros)
        Me.H.Controls.Add(Me.lblU2_bueiros)
        Me.H.Controls.Add(Me.lblYc_bueiros)
        Me.H.Controls.Add(Me.lblHJ_bueiros)
        Me.H.Controls.Add(Me.lblj_bueiros)
        Me.H.Controls.Add(Me.lblMi_bueiros)
        Me.H.Controls.Add(Me.lblHj_bueiro)
        Me.H.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.H.ForeColor = System.Drawing.Color.MediumBlue
        Me.H.Location = New System.Drawing.Point(8, 3)
        Me.H.Name = "H"
        Me.H.Padding = New System.Windows.Forms.Padding(0)
        Me.H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.H.Size = New System.Drawing.Size(533, 487)
        Me.H.TabIndex = 68
        Me.H.TabStop = False
        Me.H.Text = "Esquema das condições hidráulicas do bueiro:"
        '
        'lblLegenda2_figura
        '
        Me.lblLegenda2_figura.BackColor = System.Drawing.Color.White
        Me.lblLegenda2_figura.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLegenda2_figura.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLegenda2_figura.ForeColor = System.Drawing.Color.Red
        Me.lblLegenda2_figura.Location = New System.Drawing.Point(37, 161)
        Me.lblLegenda2_figura.Name = "lblLegenda2_figura"
        Me.lblLegenda2_figura.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLegenda2_figura.Size = New System.Drawing.Size(460, 31)
        Me.lblLegenda2_figura.TabIndex = 99
        Me.lblLegenda2_figura.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pctbase_bueiro
        '
        Me.pctbase_bueiro.BackColor = System.Drawing.SystemColors.Window
        Me.pctbase_bueiro.Controls.Add(Me.imgCanal_subcritico)
        Me.pctbase_bueiro.Controls.Add(Me.imgCanal_supercritico)
        Me.pctbase_bueiro.Controls.Add(Me.imgOrificio_normal)
        Me.pctbase_bueiro.Controls.Add(Me.imgConduto_forcado)
        Me.pctbase_bueiro.Controls.Add(Me.imgOrificio_transitorio)
        Me.pctbase_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.pctbase_bueiro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pctbase_bueiro.Location = New System.Drawing.Point(37, 192)
        Me.pctbase_bueiro.Name = "pctbase_bueiro"
        Me.pctbase_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pctbase_bueiro.Size = New System.Drawing.Size(460, 266)
        Me.pctbase_bueiro.TabIndex = 97
        Me.pctbase_bueiro.TabStop = True
        '
        'imgCanal_subcritico
        '
        Me.imgCanal_subcritico.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgCanal_subcritico.Image = CType(resources.GetObject("imgCanal_subcritico.Image"), System.Drawing.Image)
        Me.imgCanal_subcritico.Location = New System.Drawing.Point(0, -1)
        Me.imgCanal_subcritico.Name = "imgCanal_subcritico"
        Me.imgCanal_subcritico.Size = New System.Drawing.Size(460, 267)
        Me.imgCanal_subcritico.TabIndex = 103
        Me.imgCanal_subcritico.TabStop = False
        '
        'imgCanal_supercritico
        '
        Me.imgCanal_supercritico.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgCanal_supercritico.Image = CType(resources.GetObject("imgCanal_supercritico.Image"), System.Drawing.Image)
        Me.imgCanal_supercritico.Location = New System.Drawing.Point(0, -1)
        Me.imgCanal_supercritico.Name = "imgCanal_supercritico"
        Me.imgCanal_supercritico.Size = New System.Drawing.Size(460, 267)
        Me.imgCanal_supercritico.TabIndex = 102
        Me.imgCanal_supercritico.TabStop = False
        '
        'imgOrificio_normal
        '
        Me.imgOrificio_normal.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgOrificio_normal.Image = CType(resources.GetObject("imgOrificio_normal.Image"), System.Drawing.Image)
        Me.imgOrificio_normal.Location = New System.Drawing.Point(0, 0)
        Me.imgOrificio_normal.Name = "imgOrificio_normal"
        Me.imgOrificio_normal.Size = New System.Drawing.Size(460, 267)
        Me.imgOrificio_normal.TabIndex = 101
        Me.imgOrificio_normal.TabStop = False
        '
        'imgConduto_forcado
        '
        Me.imgConduto_forcado.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgConduto_forcado.Image = CType(resources.GetObject("imgConduto_forcado.Image"), System.Drawing.Image)
        Me.imgConduto_forcado.Location = New System.Drawing.Point(0, -1)
        Me.imgConduto_forcado.Name = "imgConduto_forcado"
        Me.imgConduto_forcado.Size = New System.Drawing.Size(460, 267)
        Me.imgConduto_forcado.TabIndex = 104
        Me.imgConduto_forcado.TabStop = False
        '
        'imgOrificio_transitorio
        '
        Me.imgOrificio_transitorio.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgOrificio_transitorio.Image = CType(resources.GetObject("imgOrificio_transitorio.Image"), System.Drawing.Image)
        Me.imgOrificio_transitorio.Location = New System.Drawing.Point(0, 0)
        Me.imgOrificio_transitorio.Name = "imgOrificio_transitorio"
        Me.imgOrificio_transitorio.Size = New System.Drawing.Size(460, 267)
        Me.imgOrificio_transitorio.TabIndex = 100
        Me.imgOrificio_transitorio.TabStop = False
        '
        'lblHHH_bueiros
        '
        Me.lblHHH_bueiros.AutoSize = True
        Me.lblHHH_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHHH_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHHH_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHHH_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHHH_bueiros.Location = New System.Drawing.Point(22, 65)
        Me.lblHHH_bueiros.Name = "lblHHH_bueiros"
        Me.lblHHH_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHHH_bueiros.Size = New System.Drawing.Size(61, 19)
        Me.lblHHH_bueiros.TabIndex = 96
        Me.lblHHH_bueiros.Text = "Hm  (m)"
        '
        'lblLegenda1_figura
        '
        Me.lblLegenda1_figura.BackColor = System.Drawing.Color.White
        Me.lblLegenda1_figura.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLegenda1_figura.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLegenda1_figura.ForeColor = System.Drawing.Color.Red
        Me.lblLegenda1_figura.Location = New System.Drawing.Point(37, 130)
        Me.lblLegenda1_figura.Name = "lblLegenda1_figura"
        Me.lblLegenda1_figura.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLegenda1_figura.Size = New System.Drawing.Size(460, 31)
        Me.lblLegenda1_figura.TabIndex = 1
        Me.lblLegenda1_figura.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHm2_bueiros
        '
        Me.lblHm2_bueiros.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHm2_bueiros.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHm2_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHm2_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHm2_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHm2_bueiros.Location = New System.Drawing.Point(83, 62)
        Me.lblHm2_bueiros.Name = "lblHm2_bueiros"
        Me.lblHm2_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHm2_bueiros.Size = New System.Drawing.Size(49, 23)
        Me.lblHm2_bueiros.TabIndex = 93
        '
        'lblH_aterro_bueiro
        '
        Me.lblH_aterro_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblH_aterro_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH_aterro_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblH_aterro_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH_aterro_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblH_aterro_bueiro.Location = New System.Drawing.Point(450, 62)
        Me.lblH_aterro_bueiro.Name = "lblH_aterro_bueiro"
        Me.lblH_aterro_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblH_aterro_bueiro.Size = New System.Drawing.Size(49, 23)
        Me.lblH_aterro_bueiro.TabIndex = 92
        '
        'lblaterro_bueiros
        '
        Me.lblaterro_bueiros.AutoSize = True
        Me.lblaterro_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblaterro_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblaterro_bueiros.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaterro_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblaterro_bueiros.Location = New System.Drawing.Point(387, 76)
        Me.lblaterro_bueiros.Name = "lblaterro_bueiros"
        Me.lblaterro_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblaterro_bueiros.Size = New System.Drawing.Size(37, 13)
        Me.lblaterro_bueiros.TabIndex = 91
        Me.lblaterro_bueiros.Text = "aterro"
        '
        'lblHaterro_bueiros
        '
        Me.lblHaterro_bueiros.AutoSize = True
        Me.lblHaterro_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHaterro_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHaterro_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHaterro_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHaterro_bueiros.Location = New System.Drawing.Point(374, 68)
        Me.lblHaterro_bueiros.Name = "lblHaterro_bueiros"
        Me.lblHaterro_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHaterro_bueiros.Size = New System.Drawing.Size(19, 19)
        Me.lblHaterro_bueiros.TabIndex = 90
        Me.lblHaterro_bueiros.Text = "H"
        '
        'lblMaterro_bueiros
        '
        Me.lblMaterro_bueiros.AutoSize = True
        Me.lblMaterro_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMaterro_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMaterro_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaterro_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMaterro_bueiros.Location = New System.Drawing.Point(419, 67)
        Me.lblMaterro_bueiros.Name = "lblMaterro_bueiros"
        Me.lblMaterro_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMaterro_bueiros.Size = New System.Drawing.Size(31, 19)
        Me.lblMaterro_bueiros.TabIndex = 89
        Me.lblMaterro_bueiros.Text = "(m)"
        '
        'lblL2_bueiro
        '
        Me.lblL2_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblL2_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblL2_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL2_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL2_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL2_bueiro.Location = New System.Drawing.Point(450, 36)
        Me.lblL2_bueiro.Name = "lblL2_bueiro"
        Me.lblL2_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL2_bueiro.Size = New System.Drawing.Size(49, 23)
        Me.lblL2_bueiro.TabIndex = 88
        '
        'lblh2_bueiro
        '
        Me.lblh2_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblh2_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblh2_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblh2_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblh2_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblh2_bueiro.Location = New System.Drawing.Point(272, 88)
        Me.lblh2_bueiro.Name = "lblh2_bueiro"
        Me.lblh2_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblh2_bueiro.Size = New System.Drawing.Size(49, 23)
        Me.lblh2_bueiro.TabIndex = 87
        '
        'lblU2_bueiro
        '
        Me.lblU2_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblU2_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblU2_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblU2_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU2_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblU2_bueiro.Location = New System.Drawing.Point(272, 36)
        Me.lblU2_bueiro.Name = "lblU2_bueiro"
        Me.lblU2_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblU2_bueiro.Size = New System.Drawing.Size(49, 23)
        Me.lblU2_bueiro.TabIndex = 86
        '
        'lblProf_critica2_bueiro
        '
        Me.lblProf_critica2_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProf_critica2_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProf_critica2_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblProf_critica2_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_critica2_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblProf_critica2_bueiro.Location = New System.Drawing.Point(83, 88)
        Me.lblProf_critica2_bueiro.Name = "lblProf_critica2_bueiro"
        Me.lblProf_critica2_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblProf_critica2_bueiro.Size = New System.Drawing.Size(49, 23)
        Me.lblProf_critica2_bueiro.TabIndex = 85
        '
        'lblD_H_bueiro
        '
        Me.lblD_H_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD_H_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblD_H_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblD_H_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD_H_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblD_H_bueiro.Location = New System.Drawing.Point(83, 36)
        Me.lblD_H_bueiro.Name = "lblD_H_bueiro"
        Me.lblD_H_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblD_H_bueiro.Size = New System.Drawing.Size(49, 23)
        Me.lblD_H_bueiro.TabIndex = 84
        '
        'lblD1_H1_bueiro
        '
        Me.lblD1_H1_bueiro.AutoSize = True
        Me.lblD1_H1_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblD1_H1_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblD1_H1_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD1_H1_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblD1_H1_bueiro.Location = New System.Drawing.Point(22, 41)
        Me.lblD1_H1_bueiro.Name = "lblD1_H1_bueiro"
        Me.lblD1_H1_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblD1_H1_bueiro.Size = New System.Drawing.Size(19, 19)
        Me.lblD1_H1_bueiro.TabIndex = 83
        Me.lblD1_H1_bueiro.Text = "D"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(52, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(31, 19)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "(m)"
        '
        'lblL2_bueiros
        '
        Me.lblL2_bueiros.AutoSize = True
        Me.lblL2_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblL2_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblL2_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblL2_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblL2_bueiros.Location = New System.Drawing.Point(402, 43)
        Me.lblL2_bueiros.Name = "lblL2_bueiros"
        Me.lblL2_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblL2_bueiros.Size = New System.Drawing.Size(46, 19)
        Me.lblL2_bueiros.TabIndex = 81
        Me.lblL2_bueiros.Text = "L  (m)"
        '
        'lbh2_bueiros
        '
        Me.lbh2_bueiros.AutoSize = True
        Me.lbh2_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbh2_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbh2_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbh2_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbh2_bueiros.Location = New System.Drawing.Point(205, 90)
        Me.lbh2_bueiros.Name = "lbh2_bueiros"
        Me.lbh2_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbh2_bueiros.Size = New System.Drawing.Size(67, 19)
        Me.lbh2_bueiros.TabIndex = 80
        Me.lbh2_bueiros.Text = "h       (m)"
        '
        'lblU2_bueiros
        '
        Me.lblU2_bueiros.AutoSize = True
        Me.lblU2_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblU2_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblU2_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblU2_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblU2_bueiros.Location = New System.Drawing.Point(203, 39)
        Me.lblU2_bueiros.Name = "lblU2_bueiros"
        Me.lblU2_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblU2_bueiros.Size = New System.Drawing.Size(66, 19)
        Me.lblU2_bueiros.TabIndex = 79
        Me.lblU2_bueiros.Text = "U   (m/s)"
        '
        'lblYc_bueiros
        '
        Me.lblYc_bueiros.AutoSize = True
        Me.lblYc_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblYc_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYc_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYc_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYc_bueiros.Location = New System.Drawing.Point(23, 90)
        Me.lblYc_bueiros.Name = "lblYc_bueiros"
        Me.lblYc_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYc_bueiros.Size = New System.Drawing.Size(61, 19)
        Me.lblYc_bueiros.TabIndex = 77
        Me.lblYc_bueiros.Text = "Yc    (m)"
        '
        'lblHJ_bueiros
        '
        Me.lblHJ_bueiros.AutoSize = True
        Me.lblHJ_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblHJ_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHJ_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHJ_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHJ_bueiros.Location = New System.Drawing.Point(202, 64)
        Me.lblHJ_bueiros.Name = "lblHJ_bueiros"
        Me.lblHJ_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHJ_bueiros.Size = New System.Drawing.Size(19, 19)
        Me.lblHJ_bueiros.TabIndex = 75
        Me.lblHJ_bueiros.Text = "H"
        '
        'lblj_bueiros
        '
        Me.lblj_bueiros.AutoSize = True
        Me.lblj_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblj_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblj_bueiros.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblj_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblj_bueiros.Location = New System.Drawing.Point(218, 73)
        Me.lblj_bueiros.Name = "lblj_bueiros"
        Me.lblj_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblj_bueiros.Size = New System.Drawing.Size(11, 13)
        Me.lblj_bueiros.TabIndex = 74
        Me.lblj_bueiros.Text = "J"
        '
        'lblMi_bueiros
        '
        Me.lblMi_bueiros.AutoSize = True
        Me.lblMi_bueiros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMi_bueiros.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMi_bueiros.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMi_bueiros.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMi_bueiros.Location = New System.Drawing.Point(241, 65)
        Me.lblMi_bueiros.Name = "lblMi_bueiros"
        Me.lblMi_bueiros.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMi_bueiros.Size = New System.Drawing.Size(31, 19)
        Me.lblMi_bueiros.TabIndex = 73
        Me.lblMi_bueiros.Text = "(m)"
        '
        'lblHj_bueiro
        '
        Me.lblHj_bueiro.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHj_bueiro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHj_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHj_bueiro.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHj_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHj_bueiro.Location = New System.Drawing.Point(272, 62)
        Me.lblHj_bueiro.Name = "lblHj_bueiro"
        Me.lblHj_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHj_bueiro.Size = New System.Drawing.Size(49, 23)
        Me.lblHj_bueiro.TabIndex = 72
        '
        '_SSTabBueiros_TabPage3
        '
        Me._SSTabBueiros_TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBueiros_TabPage3.Controls.Add(Me.GroupBox5)
        Me._SSTabBueiros_TabPage3.Controls.Add(Me.frabueiro9)
        Me._SSTabBueiros_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTabBueiros_TabPage3.Name = "_SSTabBueiros_TabPage3"
        Me._SSTabBueiros_TabPage3.Size = New System.Drawing.Size(549, 566)
        Me._SSTabBueiros_TabPage3.TabIndex = 3
        Me._SSTabBueiros_TabPage3.Text = "Relatório"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdExcel)
        Me.GroupBox5.Controls.Add(Me.cmdTerminar3_bueiro)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Location = New System.Drawing.Point(8, 493)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(533, 66)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Comandos"
        '
        'cmdExcel
        '
        Me.cmdExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmdExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExcel.Location = New System.Drawing.Point(154, 22)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExcel.TabIndex = 2
        Me.cmdExcel.Text = "Exportar para Excel"
        Me.cmdExcel.UseVisualStyleBackColor = True
        '
        'cmdTerminar3_bueiro
        '
        Me.cmdTerminar3_bueiro.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar3_bueiro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar3_bueiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmdTerminar3_bueiro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar3_bueiro.Location = New System.Drawing.Point(272, 22)
        Me.cmdTerminar3_bueiro.Name = "cmdTerminar3_bueiro"
        Me.cmdTerminar3_bueiro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar3_bueiro.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar3_bueiro.TabIndex = 3
        Me.cmdTerminar3_bueiro.Text = "&Terminar"
        Me.cmdTerminar3_bueiro.UseVisualStyleBackColor = True
        '
        'frabueiro9
        '
        Me.frabueiro9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.frabueiro9.Controls.Add(Me.lblEntradaDados)
        Me.frabueiro9.Controls.Add(Me.GridRelatorioDados)
        Me.frabueiro9.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frabueiro9.ForeColor = System.Drawing.Color.MediumBlue
        Me.frabueiro9.Location = New System.Drawing.Point(8, 3)
        Me.frabueiro9.Name = "frabueiro9"
        Me.frabueiro9.Padding = New System.Windows.Forms.Padding(0)
        Me.frabueiro9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frabueiro9.Size = New System.Drawing.Size(533, 484)
        Me.frabueiro9.TabIndex = 17
        Me.frabueiro9.TabStop = False
        Me.frabueiro9.Text = "Relatório:"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(18, 35)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(497, 60)
        Me.lblEntradaDados.TabIndex = 9
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Estruturas Hidráulicas - Bueiros"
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
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridRelatorioDados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(18, 93)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(497, 373)
        Me.GridRelatorioDados.TabIndex = 8
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 390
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
        'frmBueiros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(554, 592)
        Me.Controls.Add(Me.SSTabBueiros)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximizeBox = False
        Me.Name = "frmBueiros"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estruturas Hidráulicas - Bueiros"
        Me.SSTabBueiros.ResumeLayout(False)
        Me._SSTabBueiros_TabPage0.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.fraBueiro2.ResumeLayout(False)
        Me.fraBueiro2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.FraBueiro4.ResumeLayout(False)
        Me.FraBueiro4.PerformLayout()
        Me.fraBueiro1.ResumeLayout(False)
        Me.fraBueiro1.PerformLayout()
        Me.FraBueiro3.ResumeLayout(False)
        Me.FraBueiro3.PerformLayout()
        Me.frabueiro44.ResumeLayout(False)
        Me.frabueiro44.PerformLayout()
        Me._SSTabBueiros_TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.frabueiro5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me._SSTabBueiros_TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.H.ResumeLayout(False)
        Me.H.PerformLayout()
        Me.pctbase_bueiro.ResumeLayout(False)
        CType(Me.imgCanal_subcritico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgCanal_supercritico, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgOrificio_normal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgConduto_forcado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgOrificio_transitorio, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabBueiros_TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.frabueiro9.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
