Partial Class frmRessaltoHidraulico
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRessaltoHidraulico))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SSTabRessalto_Hidraulico = New System.Windows.Forms.TabControl
        Me._SSTabRessalto_Hidraulico_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdOk = New System.Windows.Forms.Button
        Me.cmdCancelar_ressalto = New System.Windows.Forms.Button
        Me.cmdCalcular_ressalto = New System.Windows.Forms.Button
        Me.fraRessalto1 = New System.Windows.Forms.GroupBox
        Me.optCircular_ressalto = New System.Windows.Forms.RadioButton
        Me.optTriangular_ressalto = New System.Windows.Forms.RadioButton
        Me.optTrapezoidal_ressalto = New System.Windows.Forms.RadioButton
        Me.optRetangular_Ressalto = New System.Windows.Forms.RadioButton
        Me.fraRessalto2 = New System.Windows.Forms.GroupBox
        Me.cmdInformacao_declividade = New System.Windows.Forms.Button
        Me.chkInclinacao_ressalto = New System.Windows.Forms.CheckBox
        Me.optY2 = New System.Windows.Forms.RadioButton
        Me.optY1 = New System.Windows.Forms.RadioButton
        Me.fraRessalto3 = New System.Windows.Forms.GroupBox
        Me.txtRessalto4 = New System.Windows.Forms.TextBox
        Me.txtRessalto3 = New System.Windows.Forms.TextBox
        Me.txtRessalto2 = New System.Windows.Forms.TextBox
        Me.txtRessalto1 = New System.Windows.Forms.TextBox
        Me.lblRessalto4 = New System.Windows.Forms.Label
        Me.lblRessalto3 = New System.Windows.Forms.Label
        Me.lblRessalto2 = New System.Windows.Forms.Label
        Me.lblRessalto1 = New System.Windows.Forms.Label
        Me._SSTabRessalto_Hidraulico_TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdTerminar1_ressalto = New System.Windows.Forms.Button
        Me.cmdRelatorio1_ressalto = New System.Windows.Forms.Button
        Me.cmdVisualizar_ressalto = New System.Windows.Forms.Button
        Me.fraRessalto5 = New System.Windows.Forms.GroupBox
        Me.lblResposta1_ressalto = New System.Windows.Forms.Label
        Me.lblResultado1_ressalto = New System.Windows.Forms.Label
        Me.lblResposta8_ressalto = New System.Windows.Forms.Label
        Me.lblResposta7_ressalto = New System.Windows.Forms.Label
        Me.lblResposta6_ressalto = New System.Windows.Forms.Label
        Me.lblResposta5_ressalto = New System.Windows.Forms.Label
        Me.lblResposta4_ressalto = New System.Windows.Forms.Label
        Me.lblResposta3_ressalto = New System.Windows.Forms.Label
        Me.lblResposta2_ressalto = New System.Windows.Forms.Label
        Me.lblResultado8_ressalto = New System.Windows.Forms.Label
        Me.lblResultado7_ressalto = New System.Windows.Forms.Label
        Me.lblResultado6_ressalto = New System.Windows.Forms.Label
        Me.lblResultado5_ressalto = New System.Windows.Forms.Label
        Me.lblResultado4_ressalto = New System.Windows.Forms.Label
        Me.lblResultado3_ressalto = New System.Windows.Forms.Label
        Me.lblResultado2_ressalto = New System.Windows.Forms.Label
        Me._SSTabRessalto_Hidraulico_TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdRelatorio2_ressalto = New System.Windows.Forms.Button
        Me.cmdTerminar2_ressalto = New System.Windows.Forms.Button
        Me.fraRessalto7 = New System.Windows.Forms.GroupBox
        Me.lblFroud1_ressalto = New System.Windows.Forms.Label
        Me.lblFroud2_ressalto = New System.Windows.Forms.Label
        Me.lblPerda_carga_ressalto = New System.Windows.Forms.Label
        Me.lblCompr_ressalto = New System.Windows.Forms.Label
        Me.lblVeloc2_ressalto = New System.Windows.Forms.Label
        Me.lblVeloc1_ressalto = New System.Windows.Forms.Label
        Me.lblProf_jusante_ressalto = New System.Windows.Forms.Label
        Me.lblProf_montante_ressalto = New System.Windows.Forms.Label
        Me.lblPerda_carga = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblClassif_ressalto = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.lbVeloc2_ressalto = New System.Windows.Forms.Label
        Me.lbVeloc1_ressalto = New System.Windows.Forms.Label
        Me.lbFroud2_ressalto = New System.Windows.Forms.Label
        Me.lbFroud1_ressalto = New System.Windows.Forms.Label
        Me.lbCompr_ressalto = New System.Windows.Forms.Label
        Me.lbProf_jusante_ressalto = New System.Windows.Forms.Label
        Me.lbProf_montante_ressalto = New System.Windows.Forms.Label
        Me._SSTabRessalto_Hidraulico_TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdExcel = New System.Windows.Forms.Button
        Me.cmdTerminar3_ressalto = New System.Windows.Forms.Button
        Me.fraRessalto9 = New System.Windows.Forms.GroupBox
        Me.lblEntradaDados = New System.Windows.Forms.Label
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SSTabRessalto_Hidraulico.SuspendLayout()
        Me._SSTabRessalto_Hidraulico_TabPage0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.fraRessalto1.SuspendLayout()
        Me.fraRessalto2.SuspendLayout()
        Me.fraRessalto3.SuspendLayout()
        Me._SSTabRessalto_Hidraulico_TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fraRessalto5.SuspendLayout()
        Me._SSTabRessalto_Hidraulico_TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.fraRessalto7.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabRessalto_Hidraulico_TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.fraRessalto9.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabRessalto_Hidraulico
        '
        Me.SSTabRessalto_Hidraulico.Controls.Add(Me._SSTabRessalto_Hidraulico_TabPage0)
        Me.SSTabRessalto_Hidraulico.Controls.Add(Me._SSTabRessalto_Hidraulico_TabPage1)
        Me.SSTabRessalto_Hidraulico.Controls.Add(Me._SSTabRessalto_Hidraulico_TabPage2)
        Me.SSTabRessalto_Hidraulico.Controls.Add(Me._SSTabRessalto_Hidraulico_TabPage3)
        Me.SSTabRessalto_Hidraulico.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabRessalto_Hidraulico.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabRessalto_Hidraulico.Location = New System.Drawing.Point(1, 1)
        Me.SSTabRessalto_Hidraulico.Name = "SSTabRessalto_Hidraulico"
        Me.SSTabRessalto_Hidraulico.SelectedIndex = 0
        Me.SSTabRessalto_Hidraulico.Size = New System.Drawing.Size(522, 497)
        Me.SSTabRessalto_Hidraulico.TabIndex = 0
        '
        '_SSTabRessalto_Hidraulico_TabPage0
        '
        Me._SSTabRessalto_Hidraulico_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabRessalto_Hidraulico_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabRessalto_Hidraulico_TabPage0.Controls.Add(Me.fraRessalto1)
        Me._SSTabRessalto_Hidraulico_TabPage0.Controls.Add(Me.fraRessalto2)
        Me._SSTabRessalto_Hidraulico_TabPage0.Controls.Add(Me.fraRessalto3)
        Me._SSTabRessalto_Hidraulico_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabRessalto_Hidraulico_TabPage0.Name = "_SSTabRessalto_Hidraulico_TabPage0"
        Me._SSTabRessalto_Hidraulico_TabPage0.Size = New System.Drawing.Size(514, 471)
        Me._SSTabRessalto_Hidraulico_TabPage0.TabIndex = 0
        Me._SSTabRessalto_Hidraulico_TabPage0.Text = "Dados"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.cmdOk)
        Me.GroupBox1.Controls.Add(Me.cmdCancelar_ressalto)
        Me.GroupBox1.Controls.Add(Me.cmdCalcular_ressalto)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 347)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(498, 114)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(118, 57)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(264, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 9
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(211, 86)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 8
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmdCancelar_ressalto
        '
        Me.cmdCancelar_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelar_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancelar_ressalto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar_ressalto.Location = New System.Drawing.Point(270, 21)
        Me.cmdCancelar_ressalto.Name = "cmdCancelar_ressalto"
        Me.cmdCancelar_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancelar_ressalto.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar_ressalto.TabIndex = 2
        Me.cmdCancelar_ressalto.Text = "&Cancelar"
        Me.cmdCancelar_ressalto.UseVisualStyleBackColor = True
        '
        'cmdCalcular_ressalto
        '
        Me.cmdCalcular_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcular_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcular_ressalto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular_ressalto.Location = New System.Drawing.Point(118, 21)
        Me.cmdCalcular_ressalto.Name = "cmdCalcular_ressalto"
        Me.cmdCalcular_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcular_ressalto.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular_ressalto.TabIndex = 1
        Me.cmdCalcular_ressalto.Text = "C&alcular"
        Me.cmdCalcular_ressalto.UseVisualStyleBackColor = True
        '
        'fraRessalto1
        '
        Me.fraRessalto1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRessalto1.Controls.Add(Me.optCircular_ressalto)
        Me.fraRessalto1.Controls.Add(Me.optTriangular_ressalto)
        Me.fraRessalto1.Controls.Add(Me.optTrapezoidal_ressalto)
        Me.fraRessalto1.Controls.Add(Me.optRetangular_Ressalto)
        Me.fraRessalto1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRessalto1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRessalto1.Location = New System.Drawing.Point(8, 3)
        Me.fraRessalto1.Name = "fraRessalto1"
        Me.fraRessalto1.Padding = New System.Windows.Forms.Padding(0)
        Me.fraRessalto1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRessalto1.Size = New System.Drawing.Size(245, 137)
        Me.fraRessalto1.TabIndex = 0
        Me.fraRessalto1.TabStop = False
        Me.fraRessalto1.Text = "Tipo de seção:"
        '
        'optCircular_ressalto
        '
        Me.optCircular_ressalto.AutoSize = True
        Me.optCircular_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optCircular_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.optCircular_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCircular_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optCircular_ressalto.Location = New System.Drawing.Point(134, 86)
        Me.optCircular_ressalto.Name = "optCircular_ressalto"
        Me.optCircular_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optCircular_ressalto.Size = New System.Drawing.Size(77, 23)
        Me.optCircular_ressalto.TabIndex = 0
        Me.optCircular_ressalto.TabStop = True
        Me.optCircular_ressalto.Text = "Circular"
        Me.optCircular_ressalto.UseVisualStyleBackColor = False
        '
        'optTriangular_ressalto
        '
        Me.optTriangular_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optTriangular_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTriangular_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTriangular_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTriangular_ressalto.Location = New System.Drawing.Point(134, 41)
        Me.optTriangular_ressalto.Name = "optTriangular_ressalto"
        Me.optTriangular_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTriangular_ressalto.Size = New System.Drawing.Size(102, 26)
        Me.optTriangular_ressalto.TabIndex = 0
        Me.optTriangular_ressalto.TabStop = True
        Me.optTriangular_ressalto.Text = "Triangular"
        Me.optTriangular_ressalto.UseVisualStyleBackColor = False
        '
        'optTrapezoidal_ressalto
        '
        Me.optTrapezoidal_ressalto.AutoSize = True
        Me.optTrapezoidal_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optTrapezoidal_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTrapezoidal_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTrapezoidal_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTrapezoidal_ressalto.Location = New System.Drawing.Point(8, 86)
        Me.optTrapezoidal_ressalto.Name = "optTrapezoidal_ressalto"
        Me.optTrapezoidal_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTrapezoidal_ressalto.Size = New System.Drawing.Size(101, 23)
        Me.optTrapezoidal_ressalto.TabIndex = 0
        Me.optTrapezoidal_ressalto.TabStop = True
        Me.optTrapezoidal_ressalto.Text = "Trapezoidal"
        Me.optTrapezoidal_ressalto.UseVisualStyleBackColor = False
        '
        'optRetangular_Ressalto
        '
        Me.optRetangular_Ressalto.AutoSize = True
        Me.optRetangular_Ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optRetangular_Ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.optRetangular_Ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optRetangular_Ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optRetangular_Ressalto.Location = New System.Drawing.Point(8, 41)
        Me.optRetangular_Ressalto.Name = "optRetangular_Ressalto"
        Me.optRetangular_Ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optRetangular_Ressalto.Size = New System.Drawing.Size(98, 23)
        Me.optRetangular_Ressalto.TabIndex = 0
        Me.optRetangular_Ressalto.TabStop = True
        Me.optRetangular_Ressalto.Text = "Retangular"
        Me.optRetangular_Ressalto.UseVisualStyleBackColor = False
        '
        'fraRessalto2
        '
        Me.fraRessalto2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRessalto2.Controls.Add(Me.cmdInformacao_declividade)
        Me.fraRessalto2.Controls.Add(Me.chkInclinacao_ressalto)
        Me.fraRessalto2.Controls.Add(Me.optY2)
        Me.fraRessalto2.Controls.Add(Me.optY1)
        Me.fraRessalto2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRessalto2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRessalto2.Location = New System.Drawing.Point(259, 3)
        Me.fraRessalto2.Name = "fraRessalto2"
        Me.fraRessalto2.Padding = New System.Windows.Forms.Padding(0)
        Me.fraRessalto2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRessalto2.Size = New System.Drawing.Size(247, 137)
        Me.fraRessalto2.TabIndex = 0
        Me.fraRessalto2.TabStop = False
        Me.fraRessalto2.Text = "Variável desejada:"
        '
        'cmdInformacao_declividade
        '
        Me.cmdInformacao_declividade.Image = CType(resources.GetObject("cmdInformacao_declividade.Image"), System.Drawing.Image)
        Me.cmdInformacao_declividade.Location = New System.Drawing.Point(66, 35)
        Me.cmdInformacao_declividade.Name = "cmdInformacao_declividade"
        Me.cmdInformacao_declividade.Size = New System.Drawing.Size(44, 42)
        Me.cmdInformacao_declividade.TabIndex = 66
        Me.cmdInformacao_declividade.UseVisualStyleBackColor = True
        '
        'chkInclinacao_ressalto
        '
        Me.chkInclinacao_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkInclinacao_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkInclinacao_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInclinacao_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkInclinacao_ressalto.Location = New System.Drawing.Point(8, 51)
        Me.chkInclinacao_ressalto.Name = "chkInclinacao_ressalto"
        Me.chkInclinacao_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkInclinacao_ressalto.Size = New System.Drawing.Size(61, 26)
        Me.chkInclinacao_ressalto.TabIndex = 0
        Me.chkInclinacao_ressalto.Text = "I ≠ 0"
        Me.chkInclinacao_ressalto.UseVisualStyleBackColor = False
        '
        'optY2
        '
        Me.optY2.AutoSize = True
        Me.optY2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optY2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optY2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optY2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optY2.Location = New System.Drawing.Point(8, 105)
        Me.optY2.Name = "optY2"
        Me.optY2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optY2.Size = New System.Drawing.Size(185, 23)
        Me.optY2.TabIndex = 0
        Me.optY2.TabStop = True
        Me.optY2.Text = "Profundidade jusante Y2"
        Me.optY2.UseVisualStyleBackColor = False
        '
        'optY1
        '
        Me.optY1.AutoSize = True
        Me.optY1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optY1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optY1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optY1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optY1.Location = New System.Drawing.Point(8, 79)
        Me.optY1.Name = "optY1"
        Me.optY1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optY1.Size = New System.Drawing.Size(199, 23)
        Me.optY1.TabIndex = 0
        Me.optY1.TabStop = True
        Me.optY1.Text = "Profundidade montante Y1"
        Me.optY1.UseVisualStyleBackColor = False
        '
        'fraRessalto3
        '
        Me.fraRessalto3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRessalto3.Controls.Add(Me.txtRessalto4)
        Me.fraRessalto3.Controls.Add(Me.txtRessalto3)
        Me.fraRessalto3.Controls.Add(Me.txtRessalto2)
        Me.fraRessalto3.Controls.Add(Me.txtRessalto1)
        Me.fraRessalto3.Controls.Add(Me.lblRessalto4)
        Me.fraRessalto3.Controls.Add(Me.lblRessalto3)
        Me.fraRessalto3.Controls.Add(Me.lblRessalto2)
        Me.fraRessalto3.Controls.Add(Me.lblRessalto1)
        Me.fraRessalto3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRessalto3.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRessalto3.Location = New System.Drawing.Point(8, 146)
        Me.fraRessalto3.Name = "fraRessalto3"
        Me.fraRessalto3.Padding = New System.Windows.Forms.Padding(0)
        Me.fraRessalto3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRessalto3.Size = New System.Drawing.Size(498, 195)
        Me.fraRessalto3.TabIndex = 1
        Me.fraRessalto3.TabStop = False
        Me.fraRessalto3.Text = "Dados necessários:"
        '
        'txtRessalto4
        '
        Me.txtRessalto4.AcceptsReturn = True
        Me.txtRessalto4.BackColor = System.Drawing.SystemColors.Window
        Me.txtRessalto4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRessalto4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRessalto4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRessalto4.Location = New System.Drawing.Point(317, 132)
        Me.txtRessalto4.MaxLength = 0
        Me.txtRessalto4.Multiline = True
        Me.txtRessalto4.Name = "txtRessalto4"
        Me.txtRessalto4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRessalto4.Size = New System.Drawing.Size(162, 23)
        Me.txtRessalto4.TabIndex = 4
        '
        'txtRessalto3
        '
        Me.txtRessalto3.AcceptsReturn = True
        Me.txtRessalto3.BackColor = System.Drawing.SystemColors.Window
        Me.txtRessalto3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRessalto3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRessalto3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRessalto3.Location = New System.Drawing.Point(317, 102)
        Me.txtRessalto3.MaxLength = 0
        Me.txtRessalto3.Multiline = True
        Me.txtRessalto3.Name = "txtRessalto3"
        Me.txtRessalto3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRessalto3.Size = New System.Drawing.Size(162, 23)
        Me.txtRessalto3.TabIndex = 3
        '
        'txtRessalto2
        '
        Me.txtRessalto2.AcceptsReturn = True
        Me.txtRessalto2.BackColor = System.Drawing.SystemColors.Window
        Me.txtRessalto2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRessalto2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRessalto2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRessalto2.Location = New System.Drawing.Point(317, 72)
        Me.txtRessalto2.MaxLength = 0
        Me.txtRessalto2.Multiline = True
        Me.txtRessalto2.Name = "txtRessalto2"
        Me.txtRessalto2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRessalto2.Size = New System.Drawing.Size(162, 23)
        Me.txtRessalto2.TabIndex = 2
        '
        'txtRessalto1
        '
        Me.txtRessalto1.AcceptsReturn = True
        Me.txtRessalto1.BackColor = System.Drawing.SystemColors.Window
        Me.txtRessalto1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRessalto1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRessalto1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRessalto1.Location = New System.Drawing.Point(317, 42)
        Me.txtRessalto1.MaxLength = 0
        Me.txtRessalto1.Multiline = True
        Me.txtRessalto1.Name = "txtRessalto1"
        Me.txtRessalto1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRessalto1.Size = New System.Drawing.Size(162, 23)
        Me.txtRessalto1.TabIndex = 1
        '
        'lblRessalto4
        '
        Me.lblRessalto4.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRessalto4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRessalto4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRessalto4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRessalto4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRessalto4.Location = New System.Drawing.Point(20, 132)
        Me.lblRessalto4.Name = "lblRessalto4"
        Me.lblRessalto4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRessalto4.Size = New System.Drawing.Size(291, 26)
        Me.lblRessalto4.TabIndex = 13
        Me.lblRessalto4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblRessalto3
        '
        Me.lblRessalto3.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRessalto3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRessalto3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRessalto3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRessalto3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRessalto3.Location = New System.Drawing.Point(20, 102)
        Me.lblRessalto3.Name = "lblRessalto3"
        Me.lblRessalto3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRessalto3.Size = New System.Drawing.Size(291, 26)
        Me.lblRessalto3.TabIndex = 12
        Me.lblRessalto3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblRessalto2
        '
        Me.lblRessalto2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRessalto2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRessalto2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRessalto2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRessalto2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRessalto2.Location = New System.Drawing.Point(20, 72)
        Me.lblRessalto2.Name = "lblRessalto2"
        Me.lblRessalto2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRessalto2.Size = New System.Drawing.Size(291, 26)
        Me.lblRessalto2.TabIndex = 11
        Me.lblRessalto2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblRessalto1
        '
        Me.lblRessalto1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRessalto1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRessalto1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRessalto1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRessalto1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRessalto1.Location = New System.Drawing.Point(20, 42)
        Me.lblRessalto1.Name = "lblRessalto1"
        Me.lblRessalto1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRessalto1.Size = New System.Drawing.Size(291, 26)
        Me.lblRessalto1.TabIndex = 10
        Me.lblRessalto1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_SSTabRessalto_Hidraulico_TabPage1
        '
        Me._SSTabRessalto_Hidraulico_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabRessalto_Hidraulico_TabPage1.Controls.Add(Me.GroupBox2)
        Me._SSTabRessalto_Hidraulico_TabPage1.Controls.Add(Me.fraRessalto5)
        Me._SSTabRessalto_Hidraulico_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabRessalto_Hidraulico_TabPage1.Name = "_SSTabRessalto_Hidraulico_TabPage1"
        Me._SSTabRessalto_Hidraulico_TabPage1.Size = New System.Drawing.Size(514, 471)
        Me._SSTabRessalto_Hidraulico_TabPage1.TabIndex = 1
        Me._SSTabRessalto_Hidraulico_TabPage1.Text = "Resultados"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdTerminar1_ressalto)
        Me.GroupBox2.Controls.Add(Me.cmdRelatorio1_ressalto)
        Me.GroupBox2.Controls.Add(Me.cmdVisualizar_ressalto)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 371)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(498, 90)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdTerminar1_ressalto
        '
        Me.cmdTerminar1_ressalto.BackColor = System.Drawing.Color.Transparent
        Me.cmdTerminar1_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar1_ressalto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar1_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar1_ressalto.Location = New System.Drawing.Point(334, 37)
        Me.cmdTerminar1_ressalto.Name = "cmdTerminar1_ressalto"
        Me.cmdTerminar1_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar1_ressalto.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar1_ressalto.TabIndex = 3
        Me.cmdTerminar1_ressalto.Text = "&Terminar"
        Me.cmdTerminar1_ressalto.UseVisualStyleBackColor = False
        '
        'cmdRelatorio1_ressalto
        '
        Me.cmdRelatorio1_ressalto.BackColor = System.Drawing.Color.Transparent
        Me.cmdRelatorio1_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio1_ressalto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio1_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio1_ressalto.Location = New System.Drawing.Point(193, 37)
        Me.cmdRelatorio1_ressalto.Name = "cmdRelatorio1_ressalto"
        Me.cmdRelatorio1_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio1_ressalto.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio1_ressalto.TabIndex = 2
        Me.cmdRelatorio1_ressalto.Text = "&Relatório"
        Me.cmdRelatorio1_ressalto.UseVisualStyleBackColor = False
        '
        'cmdVisualizar_ressalto
        '
        Me.cmdVisualizar_ressalto.BackColor = System.Drawing.Color.Transparent
        Me.cmdVisualizar_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVisualizar_ressalto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVisualizar_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVisualizar_ressalto.Location = New System.Drawing.Point(52, 37)
        Me.cmdVisualizar_ressalto.Name = "cmdVisualizar_ressalto"
        Me.cmdVisualizar_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVisualizar_ressalto.Size = New System.Drawing.Size(112, 30)
        Me.cmdVisualizar_ressalto.TabIndex = 1
        Me.cmdVisualizar_ressalto.Text = "&Visualizar"
        Me.cmdVisualizar_ressalto.UseVisualStyleBackColor = False
        '
        'fraRessalto5
        '
        Me.fraRessalto5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRessalto5.Controls.Add(Me.lblResposta1_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResultado1_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResposta8_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResposta7_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResposta6_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResposta5_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResposta4_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResposta3_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResposta2_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResultado8_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResultado7_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResultado6_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResultado5_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResultado4_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResultado3_ressalto)
        Me.fraRessalto5.Controls.Add(Me.lblResultado2_ressalto)
        Me.fraRessalto5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRessalto5.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRessalto5.Location = New System.Drawing.Point(8, 33)
        Me.fraRessalto5.Name = "fraRessalto5"
        Me.fraRessalto5.Padding = New System.Windows.Forms.Padding(0)
        Me.fraRessalto5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRessalto5.Size = New System.Drawing.Size(498, 332)
        Me.fraRessalto5.TabIndex = 0
        Me.fraRessalto5.TabStop = False
        Me.fraRessalto5.Text = "Parâmetros Hidráulicos:"
        '
        'lblResposta1_ressalto
        '
        Me.lblResposta1_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta1_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta1_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta1_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta1_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta1_ressalto.Location = New System.Drawing.Point(363, 69)
        Me.lblResposta1_ressalto.Name = "lblResposta1_ressalto"
        Me.lblResposta1_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta1_ressalto.Size = New System.Drawing.Size(117, 20)
        Me.lblResposta1_ressalto.TabIndex = 41
        Me.lblResposta1_ressalto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResultado1_ressalto
        '
        Me.lblResultado1_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultado1_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado1_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado1_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado1_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado1_ressalto.Location = New System.Drawing.Point(17, 69)
        Me.lblResultado1_ressalto.Name = "lblResultado1_ressalto"
        Me.lblResultado1_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado1_ressalto.Size = New System.Drawing.Size(340, 20)
        Me.lblResultado1_ressalto.TabIndex = 40
        Me.lblResultado1_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResposta8_ressalto
        '
        Me.lblResposta8_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta8_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta8_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta8_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta8_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta8_ressalto.Location = New System.Drawing.Point(363, 209)
        Me.lblResposta8_ressalto.Name = "lblResposta8_ressalto"
        Me.lblResposta8_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta8_ressalto.Size = New System.Drawing.Size(117, 20)
        Me.lblResposta8_ressalto.TabIndex = 35
        Me.lblResposta8_ressalto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta7_ressalto
        '
        Me.lblResposta7_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta7_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta7_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta7_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta7_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta7_ressalto.Location = New System.Drawing.Point(363, 189)
        Me.lblResposta7_ressalto.Name = "lblResposta7_ressalto"
        Me.lblResposta7_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta7_ressalto.Size = New System.Drawing.Size(117, 20)
        Me.lblResposta7_ressalto.TabIndex = 34
        Me.lblResposta7_ressalto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta6_ressalto
        '
        Me.lblResposta6_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta6_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta6_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta6_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta6_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta6_ressalto.Location = New System.Drawing.Point(363, 169)
        Me.lblResposta6_ressalto.Name = "lblResposta6_ressalto"
        Me.lblResposta6_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta6_ressalto.Size = New System.Drawing.Size(117, 20)
        Me.lblResposta6_ressalto.TabIndex = 33
        Me.lblResposta6_ressalto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta5_ressalto
        '
        Me.lblResposta5_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta5_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta5_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta5_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta5_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta5_ressalto.Location = New System.Drawing.Point(363, 149)
        Me.lblResposta5_ressalto.Name = "lblResposta5_ressalto"
        Me.lblResposta5_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta5_ressalto.Size = New System.Drawing.Size(117, 20)
        Me.lblResposta5_ressalto.TabIndex = 32
        Me.lblResposta5_ressalto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta4_ressalto
        '
        Me.lblResposta4_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta4_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta4_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta4_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta4_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta4_ressalto.Location = New System.Drawing.Point(363, 129)
        Me.lblResposta4_ressalto.Name = "lblResposta4_ressalto"
        Me.lblResposta4_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta4_ressalto.Size = New System.Drawing.Size(117, 20)
        Me.lblResposta4_ressalto.TabIndex = 31
        Me.lblResposta4_ressalto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta3_ressalto
        '
        Me.lblResposta3_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta3_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta3_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta3_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta3_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta3_ressalto.Location = New System.Drawing.Point(363, 109)
        Me.lblResposta3_ressalto.Name = "lblResposta3_ressalto"
        Me.lblResposta3_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta3_ressalto.Size = New System.Drawing.Size(117, 20)
        Me.lblResposta3_ressalto.TabIndex = 30
        Me.lblResposta3_ressalto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResposta2_ressalto
        '
        Me.lblResposta2_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResposta2_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResposta2_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResposta2_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResposta2_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResposta2_ressalto.Location = New System.Drawing.Point(363, 89)
        Me.lblResposta2_ressalto.Name = "lblResposta2_ressalto"
        Me.lblResposta2_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResposta2_ressalto.Size = New System.Drawing.Size(117, 20)
        Me.lblResposta2_ressalto.TabIndex = 29
        Me.lblResposta2_ressalto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblResultado8_ressalto
        '
        Me.lblResultado8_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultado8_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado8_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado8_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado8_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado8_ressalto.Location = New System.Drawing.Point(17, 209)
        Me.lblResultado8_ressalto.Name = "lblResultado8_ressalto"
        Me.lblResultado8_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado8_ressalto.Size = New System.Drawing.Size(340, 20)
        Me.lblResultado8_ressalto.TabIndex = 28
        Me.lblResultado8_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResultado7_ressalto
        '
        Me.lblResultado7_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultado7_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado7_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado7_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado7_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado7_ressalto.Location = New System.Drawing.Point(17, 189)
        Me.lblResultado7_ressalto.Name = "lblResultado7_ressalto"
        Me.lblResultado7_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado7_ressalto.Size = New System.Drawing.Size(340, 20)
        Me.lblResultado7_ressalto.TabIndex = 27
        Me.lblResultado7_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResultado6_ressalto
        '
        Me.lblResultado6_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultado6_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado6_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado6_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado6_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado6_ressalto.Location = New System.Drawing.Point(17, 169)
        Me.lblResultado6_ressalto.Name = "lblResultado6_ressalto"
        Me.lblResultado6_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado6_ressalto.Size = New System.Drawing.Size(340, 20)
        Me.lblResultado6_ressalto.TabIndex = 26
        Me.lblResultado6_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResultado5_ressalto
        '
        Me.lblResultado5_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultado5_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado5_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado5_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado5_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado5_ressalto.Location = New System.Drawing.Point(17, 149)
        Me.lblResultado5_ressalto.Name = "lblResultado5_ressalto"
        Me.lblResultado5_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado5_ressalto.Size = New System.Drawing.Size(340, 20)
        Me.lblResultado5_ressalto.TabIndex = 25
        Me.lblResultado5_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResultado4_ressalto
        '
        Me.lblResultado4_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultado4_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado4_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado4_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado4_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado4_ressalto.Location = New System.Drawing.Point(17, 129)
        Me.lblResultado4_ressalto.Name = "lblResultado4_ressalto"
        Me.lblResultado4_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado4_ressalto.Size = New System.Drawing.Size(340, 20)
        Me.lblResultado4_ressalto.TabIndex = 24
        Me.lblResultado4_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResultado3_ressalto
        '
        Me.lblResultado3_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultado3_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado3_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado3_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado3_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado3_ressalto.Location = New System.Drawing.Point(17, 109)
        Me.lblResultado3_ressalto.Name = "lblResultado3_ressalto"
        Me.lblResultado3_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado3_ressalto.Size = New System.Drawing.Size(340, 20)
        Me.lblResultado3_ressalto.TabIndex = 23
        Me.lblResultado3_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResultado2_ressalto
        '
        Me.lblResultado2_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultado2_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultado2_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResultado2_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultado2_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblResultado2_ressalto.Location = New System.Drawing.Point(17, 89)
        Me.lblResultado2_ressalto.Name = "lblResultado2_ressalto"
        Me.lblResultado2_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblResultado2_ressalto.Size = New System.Drawing.Size(340, 20)
        Me.lblResultado2_ressalto.TabIndex = 22
        Me.lblResultado2_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_SSTabRessalto_Hidraulico_TabPage2
        '
        Me._SSTabRessalto_Hidraulico_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabRessalto_Hidraulico_TabPage2.Controls.Add(Me.GroupBox3)
        Me._SSTabRessalto_Hidraulico_TabPage2.Controls.Add(Me.fraRessalto7)
        Me._SSTabRessalto_Hidraulico_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabRessalto_Hidraulico_TabPage2.Name = "_SSTabRessalto_Hidraulico_TabPage2"
        Me._SSTabRessalto_Hidraulico_TabPage2.Size = New System.Drawing.Size(514, 471)
        Me._SSTabRessalto_Hidraulico_TabPage2.TabIndex = 2
        Me._SSTabRessalto_Hidraulico_TabPage2.Text = "Visualização"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdRelatorio2_ressalto)
        Me.GroupBox3.Controls.Add(Me.cmdTerminar2_ressalto)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(8, 371)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(498, 90)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Comandos"
        '
        'cmdRelatorio2_ressalto
        '
        Me.cmdRelatorio2_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio2_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio2_ressalto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio2_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio2_ressalto.Location = New System.Drawing.Point(118, 37)
        Me.cmdRelatorio2_ressalto.Name = "cmdRelatorio2_ressalto"
        Me.cmdRelatorio2_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio2_ressalto.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio2_ressalto.TabIndex = 1
        Me.cmdRelatorio2_ressalto.Text = "&Relatório"
        Me.cmdRelatorio2_ressalto.UseVisualStyleBackColor = True
        '
        'cmdTerminar2_ressalto
        '
        Me.cmdTerminar2_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTerminar2_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar2_ressalto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar2_ressalto.Location = New System.Drawing.Point(270, 37)
        Me.cmdTerminar2_ressalto.Name = "cmdTerminar2_ressalto"
        Me.cmdTerminar2_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar2_ressalto.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2_ressalto.TabIndex = 2
        Me.cmdTerminar2_ressalto.Text = "&Terminar"
        Me.cmdTerminar2_ressalto.UseVisualStyleBackColor = True
        '
        'fraRessalto7
        '
        Me.fraRessalto7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRessalto7.Controls.Add(Me.lblFroud1_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lblFroud2_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lblPerda_carga_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lblCompr_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lblVeloc2_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lblVeloc1_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lblProf_jusante_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lblProf_montante_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lblPerda_carga)
        Me.fraRessalto7.Controls.Add(Me.Label2)
        Me.fraRessalto7.Controls.Add(Me.lblClassif_ressalto)
        Me.fraRessalto7.Controls.Add(Me.Image1)
        Me.fraRessalto7.Controls.Add(Me.lbVeloc2_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lbVeloc1_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lbFroud2_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lbFroud1_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lbCompr_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lbProf_jusante_ressalto)
        Me.fraRessalto7.Controls.Add(Me.lbProf_montante_ressalto)
        Me.fraRessalto7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRessalto7.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRessalto7.Location = New System.Drawing.Point(8, 3)
        Me.fraRessalto7.Name = "fraRessalto7"
        Me.fraRessalto7.Padding = New System.Windows.Forms.Padding(0)
        Me.fraRessalto7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRessalto7.Size = New System.Drawing.Size(498, 362)
        Me.fraRessalto7.TabIndex = 0
        Me.fraRessalto7.TabStop = False
        Me.fraRessalto7.Text = "Esquema das condições hidráulicas do ressalto hidráulico:"
        '
        'lblFroud1_ressalto
        '
        Me.lblFroud1_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblFroud1_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFroud1_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFroud1_ressalto.ForeColor = System.Drawing.Color.Black
        Me.lblFroud1_ressalto.Location = New System.Drawing.Point(393, 25)
        Me.lblFroud1_ressalto.Name = "lblFroud1_ressalto"
        Me.lblFroud1_ressalto.Size = New System.Drawing.Size(49, 22)
        Me.lblFroud1_ressalto.TabIndex = 79
        Me.lblFroud1_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFroud2_ressalto
        '
        Me.lblFroud2_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblFroud2_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFroud2_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFroud2_ressalto.ForeColor = System.Drawing.Color.Black
        Me.lblFroud2_ressalto.Location = New System.Drawing.Point(393, 49)
        Me.lblFroud2_ressalto.Name = "lblFroud2_ressalto"
        Me.lblFroud2_ressalto.Size = New System.Drawing.Size(49, 22)
        Me.lblFroud2_ressalto.TabIndex = 78
        Me.lblFroud2_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPerda_carga_ressalto
        '
        Me.lblPerda_carga_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPerda_carga_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPerda_carga_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerda_carga_ressalto.ForeColor = System.Drawing.Color.Black
        Me.lblPerda_carga_ressalto.Location = New System.Drawing.Point(117, 73)
        Me.lblPerda_carga_ressalto.Name = "lblPerda_carga_ressalto"
        Me.lblPerda_carga_ressalto.Size = New System.Drawing.Size(49, 22)
        Me.lblPerda_carga_ressalto.TabIndex = 77
        Me.lblPerda_carga_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCompr_ressalto
        '
        Me.lblCompr_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCompr_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCompr_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompr_ressalto.ForeColor = System.Drawing.Color.Black
        Me.lblCompr_ressalto.Location = New System.Drawing.Point(272, 73)
        Me.lblCompr_ressalto.Name = "lblCompr_ressalto"
        Me.lblCompr_ressalto.Size = New System.Drawing.Size(49, 22)
        Me.lblCompr_ressalto.TabIndex = 76
        Me.lblCompr_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVeloc2_ressalto
        '
        Me.lblVeloc2_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVeloc2_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVeloc2_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVeloc2_ressalto.ForeColor = System.Drawing.Color.Black
        Me.lblVeloc2_ressalto.Location = New System.Drawing.Point(272, 49)
        Me.lblVeloc2_ressalto.Name = "lblVeloc2_ressalto"
        Me.lblVeloc2_ressalto.Size = New System.Drawing.Size(49, 22)
        Me.lblVeloc2_ressalto.TabIndex = 75
        Me.lblVeloc2_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVeloc1_ressalto
        '
        Me.lblVeloc1_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVeloc1_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVeloc1_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVeloc1_ressalto.ForeColor = System.Drawing.Color.Black
        Me.lblVeloc1_ressalto.Location = New System.Drawing.Point(272, 25)
        Me.lblVeloc1_ressalto.Name = "lblVeloc1_ressalto"
        Me.lblVeloc1_ressalto.Size = New System.Drawing.Size(49, 22)
        Me.lblVeloc1_ressalto.TabIndex = 74
        Me.lblVeloc1_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProf_jusante_ressalto
        '
        Me.lblProf_jusante_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProf_jusante_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProf_jusante_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_jusante_ressalto.ForeColor = System.Drawing.Color.Black
        Me.lblProf_jusante_ressalto.Location = New System.Drawing.Point(117, 49)
        Me.lblProf_jusante_ressalto.Name = "lblProf_jusante_ressalto"
        Me.lblProf_jusante_ressalto.Size = New System.Drawing.Size(49, 22)
        Me.lblProf_jusante_ressalto.TabIndex = 73
        Me.lblProf_jusante_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProf_montante_ressalto
        '
        Me.lblProf_montante_ressalto.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProf_montante_ressalto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProf_montante_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProf_montante_ressalto.ForeColor = System.Drawing.Color.Black
        Me.lblProf_montante_ressalto.Location = New System.Drawing.Point(117, 25)
        Me.lblProf_montante_ressalto.Name = "lblProf_montante_ressalto"
        Me.lblProf_montante_ressalto.Size = New System.Drawing.Size(49, 22)
        Me.lblProf_montante_ressalto.TabIndex = 72
        Me.lblProf_montante_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPerda_carga
        '
        Me.lblPerda_carga.AutoSize = True
        Me.lblPerda_carga.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPerda_carga.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPerda_carga.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerda_carga.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPerda_carga.Location = New System.Drawing.Point(76, 75)
        Me.lblPerda_carga.Name = "lblPerda_carga"
        Me.lblPerda_carga.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPerda_carga.Size = New System.Drawing.Size(43, 19)
        Me.lblPerda_carga.TabIndex = 70
        Me.lblPerda_carga.Text = "h (m)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(61, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(18, 19)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "∆"
        '
        'lblClassif_ressalto
        '
        Me.lblClassif_ressalto.BackColor = System.Drawing.Color.White
        Me.lblClassif_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClassif_ressalto.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClassif_ressalto.ForeColor = System.Drawing.Color.Red
        Me.lblClassif_ressalto.Location = New System.Drawing.Point(68, 113)
        Me.lblClassif_ressalto.Name = "lblClassif_ressalto"
        Me.lblClassif_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClassif_ressalto.Size = New System.Drawing.Size(365, 28)
        Me.lblClassif_ressalto.TabIndex = 66
        Me.lblClassif_ressalto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(68, 141)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(365, 176)
        Me.Image1.TabIndex = 71
        Me.Image1.TabStop = False
        '
        'lbVeloc2_ressalto
        '
        Me.lbVeloc2_ressalto.AutoSize = True
        Me.lbVeloc2_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbVeloc2_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbVeloc2_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVeloc2_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbVeloc2_ressalto.Location = New System.Drawing.Point(207, 51)
        Me.lbVeloc2_ressalto.Name = "lbVeloc2_ressalto"
        Me.lbVeloc2_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbVeloc2_ressalto.Size = New System.Drawing.Size(66, 19)
        Me.lbVeloc2_ressalto.TabIndex = 49
        Me.lbVeloc2_ressalto.Text = "U2 (m/s)"
        '
        'lbVeloc1_ressalto
        '
        Me.lbVeloc1_ressalto.AutoSize = True
        Me.lbVeloc1_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbVeloc1_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbVeloc1_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVeloc1_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbVeloc1_ressalto.Location = New System.Drawing.Point(208, 27)
        Me.lbVeloc1_ressalto.Name = "lbVeloc1_ressalto"
        Me.lbVeloc1_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbVeloc1_ressalto.Size = New System.Drawing.Size(66, 19)
        Me.lbVeloc1_ressalto.TabIndex = 48
        Me.lbVeloc1_ressalto.Text = "U1 (m/s)"
        '
        'lbFroud2_ressalto
        '
        Me.lbFroud2_ressalto.AutoSize = True
        Me.lbFroud2_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbFroud2_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbFroud2_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFroud2_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbFroud2_ressalto.Location = New System.Drawing.Point(360, 52)
        Me.lbFroud2_ressalto.Name = "lbFroud2_ressalto"
        Me.lbFroud2_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbFroud2_ressalto.Size = New System.Drawing.Size(29, 19)
        Me.lbFroud2_ressalto.TabIndex = 47
        Me.lbFroud2_ressalto.Text = "Fr2"
        '
        'lbFroud1_ressalto
        '
        Me.lbFroud1_ressalto.AutoSize = True
        Me.lbFroud1_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbFroud1_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbFroud1_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFroud1_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbFroud1_ressalto.Location = New System.Drawing.Point(360, 28)
        Me.lbFroud1_ressalto.Name = "lbFroud1_ressalto"
        Me.lbFroud1_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbFroud1_ressalto.Size = New System.Drawing.Size(29, 19)
        Me.lbFroud1_ressalto.TabIndex = 46
        Me.lbFroud1_ressalto.Text = "Fr1"
        '
        'lbCompr_ressalto
        '
        Me.lbCompr_ressalto.AutoSize = True
        Me.lbCompr_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbCompr_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbCompr_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCompr_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbCompr_ressalto.Location = New System.Drawing.Point(208, 75)
        Me.lbCompr_ressalto.Name = "lbCompr_ressalto"
        Me.lbCompr_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbCompr_ressalto.Size = New System.Drawing.Size(47, 19)
        Me.lbCompr_ressalto.TabIndex = 45
        Me.lbCompr_ressalto.Text = "Lr (m)"
        '
        'lbProf_jusante_ressalto
        '
        Me.lbProf_jusante_ressalto.AutoSize = True
        Me.lbProf_jusante_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbProf_jusante_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbProf_jusante_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProf_jusante_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbProf_jusante_ressalto.Location = New System.Drawing.Point(61, 52)
        Me.lbProf_jusante_ressalto.Name = "lbProf_jusante_ressalto"
        Me.lbProf_jusante_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbProf_jusante_ressalto.Size = New System.Drawing.Size(51, 19)
        Me.lbProf_jusante_ressalto.TabIndex = 44
        Me.lbProf_jusante_ressalto.Text = "Y2 (m)"
        '
        'lbProf_montante_ressalto
        '
        Me.lbProf_montante_ressalto.AutoSize = True
        Me.lbProf_montante_ressalto.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lbProf_montante_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbProf_montante_ressalto.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProf_montante_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbProf_montante_ressalto.Location = New System.Drawing.Point(61, 28)
        Me.lbProf_montante_ressalto.Name = "lbProf_montante_ressalto"
        Me.lbProf_montante_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbProf_montante_ressalto.Size = New System.Drawing.Size(51, 19)
        Me.lbProf_montante_ressalto.TabIndex = 43
        Me.lbProf_montante_ressalto.Text = "Y1 (m)"
        '
        '_SSTabRessalto_Hidraulico_TabPage3
        '
        Me._SSTabRessalto_Hidraulico_TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabRessalto_Hidraulico_TabPage3.Controls.Add(Me.GroupBox4)
        Me._SSTabRessalto_Hidraulico_TabPage3.Controls.Add(Me.fraRessalto9)
        Me._SSTabRessalto_Hidraulico_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTabRessalto_Hidraulico_TabPage3.Name = "_SSTabRessalto_Hidraulico_TabPage3"
        Me._SSTabRessalto_Hidraulico_TabPage3.Size = New System.Drawing.Size(514, 471)
        Me._SSTabRessalto_Hidraulico_TabPage3.TabIndex = 3
        Me._SSTabRessalto_Hidraulico_TabPage3.Text = "Relatório"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Controls.Add(Me.cmdExcel)
        Me.GroupBox4.Controls.Add(Me.cmdTerminar3_ressalto)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(8, 371)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(498, 90)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comandos"
        '
        'cmdExcel
        '
        Me.cmdExcel.BackColor = System.Drawing.Color.Transparent
        Me.cmdExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExcel.Location = New System.Drawing.Point(133, 36)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExcel.TabIndex = 2
        Me.cmdExcel.Text = "Exportar para Excel"
        Me.cmdExcel.UseVisualStyleBackColor = False
        '
        'cmdTerminar3_ressalto
        '
        Me.cmdTerminar3_ressalto.BackColor = System.Drawing.Color.Transparent
        Me.cmdTerminar3_ressalto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTerminar3_ressalto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar3_ressalto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTerminar3_ressalto.Location = New System.Drawing.Point(251, 36)
        Me.cmdTerminar3_ressalto.Name = "cmdTerminar3_ressalto"
        Me.cmdTerminar3_ressalto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar3_ressalto.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar3_ressalto.TabIndex = 3
        Me.cmdTerminar3_ressalto.Text = "&Terminar"
        Me.cmdTerminar3_ressalto.UseVisualStyleBackColor = False
        '
        'fraRessalto9
        '
        Me.fraRessalto9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fraRessalto9.Controls.Add(Me.lblEntradaDados)
        Me.fraRessalto9.Controls.Add(Me.GridRelatorioDados)
        Me.fraRessalto9.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraRessalto9.ForeColor = System.Drawing.Color.MediumBlue
        Me.fraRessalto9.Location = New System.Drawing.Point(8, 3)
        Me.fraRessalto9.Name = "fraRessalto9"
        Me.fraRessalto9.Padding = New System.Windows.Forms.Padding(0)
        Me.fraRessalto9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraRessalto9.Size = New System.Drawing.Size(498, 362)
        Me.fraRessalto9.TabIndex = 0
        Me.fraRessalto9.TabStop = False
        Me.fraRessalto9.Text = "Relatório:"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(13, 30)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(468, 60)
        Me.lblEntradaDados.TabIndex = 67
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamentos Livres - Ressalto Hidráulico - C" & _
            "aracterização"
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridRelatorioDados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(13, 88)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(468, 262)
        Me.GridRelatorioDados.TabIndex = 66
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
        Me.Coluna2.Width = 130
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
        Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
        '
        'frmRessaltoHidraulico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(523, 496)
        Me.Controls.Add(Me.SSTabRessalto_Hidraulico)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximizeBox = False
        Me.Name = "frmRessaltoHidraulico"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamentos Livres - Ressalnto Hidráulico - Caracterização"
        Me.SSTabRessalto_Hidraulico.ResumeLayout(False)
        Me._SSTabRessalto_Hidraulico_TabPage0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.fraRessalto1.ResumeLayout(False)
        Me.fraRessalto1.PerformLayout()
        Me.fraRessalto2.ResumeLayout(False)
        Me.fraRessalto2.PerformLayout()
        Me.fraRessalto3.ResumeLayout(False)
        Me.fraRessalto3.PerformLayout()
        Me._SSTabRessalto_Hidraulico_TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.fraRessalto5.ResumeLayout(False)
        Me._SSTabRessalto_Hidraulico_TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.fraRessalto7.ResumeLayout(False)
        Me.fraRessalto7.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabRessalto_Hidraulico_TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.fraRessalto9.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
