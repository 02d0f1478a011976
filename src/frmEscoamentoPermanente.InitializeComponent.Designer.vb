Partial Class frmEscoamentoPermanente
    Inherits System.Windows.Forms.Form

    'O designer do Windows Forms necessita do seguinte procedimento
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEscoamentoPermanente))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SSTabcs = New System.Windows.Forms.TabControl
        Me._SSTabcs_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdOk = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdcs_calcular = New System.Windows.Forms.Button
        Me.cmdcs_cancelar = New System.Windows.Forms.Button
        Me.fracs_1 = New System.Windows.Forms.GroupBox
        Me.optcs_FUniversal = New System.Windows.Forms.RadioButton
        Me.optcs_HazenWilliams = New System.Windows.Forms.RadioButton
        Me.cmdcs_ajuda = New System.Windows.Forms.Button
        Me.fracs_2 = New System.Windows.Forms.GroupBox
        Me.optcs_vazãoD = New System.Windows.Forms.RadioButton
        Me.optcs_diâmetroV = New System.Windows.Forms.RadioButton
        Me.optcs_vzv = New System.Windows.Forms.RadioButton
        Me.optcs_vzpcu = New System.Windows.Forms.RadioButton
        Me.optcs_dpcu = New System.Windows.Forms.RadioButton
        Me.optcs_vpcu = New System.Windows.Forms.RadioButton
        Me.fracs_3 = New System.Windows.Forms.GroupBox
        Me.txtcs_variável4 = New System.Windows.Forms.TextBox
        Me.txtcs_variável3 = New System.Windows.Forms.TextBox
        Me.txtcs_variável2 = New System.Windows.Forms.TextBox
        Me.txtcs_variável1 = New System.Windows.Forms.TextBox
        Me.cmdcs_Tab2 = New System.Windows.Forms.Button
        Me.cmdcs_Tab1 = New System.Windows.Forms.Button
        Me.lblcs_variável4 = New System.Windows.Forms.Label
        Me.lblcs_variável3 = New System.Windows.Forms.Label
        Me.lblcs_variável2 = New System.Windows.Forms.Label
        Me.lblcs_variável1 = New System.Windows.Forms.Label
        Me._SSTabcs_TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblcs_Hf1 = New System.Windows.Forms.Label
        Me.lblcs_Hf3 = New System.Windows.Forms.Label
        Me.lblcs_Hf2 = New System.Windows.Forms.Label
        Me.cmdcs_calcularHf = New System.Windows.Forms.Button
        Me.txtcs_Hf = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdcs_relatório = New System.Windows.Forms.Button
        Me.cmdcs_terminar = New System.Windows.Forms.Button
        Me.fracs_4 = New System.Windows.Forms.GroupBox
        Me.lblcs_resultados11 = New System.Windows.Forms.Label
        Me.lblcs_resultados22 = New System.Windows.Forms.Label
        Me.lblcs_resultados33 = New System.Windows.Forms.Label
        Me.lblcs_resultados1 = New System.Windows.Forms.Label
        Me.lblcs_resultados2 = New System.Windows.Forms.Label
        Me.lblcs_resultados3 = New System.Windows.Forms.Label
        Me.lblcs_resultados4 = New System.Windows.Forms.Label
        Me.lblcs_resultados5 = New System.Windows.Forms.Label
        Me.lblcs_resultados6 = New System.Windows.Forms.Label
        Me.lblcs_resultados7 = New System.Windows.Forms.Label
        Me.lblcs_resultados8 = New System.Windows.Forms.Label
        Me.lblcs_resultados77 = New System.Windows.Forms.Label
        Me.lblcs_resultados88 = New System.Windows.Forms.Label
        Me.lblcs_resultados66 = New System.Windows.Forms.Label
        Me.lblcs_resultados55 = New System.Windows.Forms.Label
        Me.lblcs_resultados44 = New System.Windows.Forms.Label
        Me._SSTabcs_TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmdcs_terminar2 = New System.Windows.Forms.Button
        Me.fracs_11 = New System.Windows.Forms.GroupBox
        Me.lblEntradaDados = New System.Windows.Forms.Label
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SSTabcs.SuspendLayout()
        Me._SSTabcs_TabPage0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.fracs_1.SuspendLayout()
        Me.fracs_2.SuspendLayout()
        Me.fracs_3.SuspendLayout()
        Me._SSTabcs_TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fracs_4.SuspendLayout()
        Me._SSTabcs_TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.fracs_11.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabcs
        '
        Me.SSTabcs.Controls.Add(Me._SSTabcs_TabPage0)
        Me.SSTabcs.Controls.Add(Me._SSTabcs_TabPage1)
        Me.SSTabcs.Controls.Add(Me._SSTabcs_TabPage2)
        Me.SSTabcs.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabcs.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabcs.Location = New System.Drawing.Point(0, 0)
        Me.SSTabcs.Name = "SSTabcs"
        Me.SSTabcs.SelectedIndex = 0
        Me.SSTabcs.Size = New System.Drawing.Size(484, 525)
        Me.SSTabcs.TabIndex = 0
        '
        '_SSTabcs_TabPage0
        '
        Me._SSTabcs_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabcs_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabcs_TabPage0.Controls.Add(Me.fracs_1)
        Me._SSTabcs_TabPage0.Controls.Add(Me.fracs_2)
        Me._SSTabcs_TabPage0.Controls.Add(Me.fracs_3)
        Me._SSTabcs_TabPage0.ForeColor = System.Drawing.Color.MediumBlue
        Me._SSTabcs_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabcs_TabPage0.Name = "_SSTabcs_TabPage0"
        Me._SSTabcs_TabPage0.Size = New System.Drawing.Size(476, 499)
        Me._SSTabcs_TabPage0.TabIndex = 0
        Me._SSTabcs_TabPage0.Text = "Dados"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdOk)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.cmdcs_calcular)
        Me.GroupBox1.Controls.Add(Me.cmdcs_cancelar)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 380)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(458, 111)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(195, 82)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(75, 23)
        Me.cmdOk.TabIndex = 4
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(112, 54)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(240, 23)
        Me.ProgressBar1.TabIndex = 3
        '
        'cmdcs_calcular
        '
        Me.cmdcs_calcular.BackColor = System.Drawing.Color.Transparent
        Me.cmdcs_calcular.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcs_calcular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_calcular.Location = New System.Drawing.Point(112, 18)
        Me.cmdcs_calcular.Name = "cmdcs_calcular"
        Me.cmdcs_calcular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_calcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdcs_calcular.TabIndex = 1
        Me.cmdcs_calcular.Text = "C&alcular"
        Me.cmdcs_calcular.UseVisualStyleBackColor = False
        '
        'cmdcs_cancelar
        '
        Me.cmdcs_cancelar.BackColor = System.Drawing.Color.Transparent
        Me.cmdcs_cancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcs_cancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_cancelar.Location = New System.Drawing.Point(240, 18)
        Me.cmdcs_cancelar.Name = "cmdcs_cancelar"
        Me.cmdcs_cancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_cancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdcs_cancelar.TabIndex = 2
        Me.cmdcs_cancelar.Text = "&Cancelar"
        Me.cmdcs_cancelar.UseVisualStyleBackColor = False
        '
        'fracs_1
        '
        Me.fracs_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fracs_1.Controls.Add(Me.optcs_FUniversal)
        Me.fracs_1.Controls.Add(Me.optcs_HazenWilliams)
        Me.fracs_1.Controls.Add(Me.cmdcs_ajuda)
        Me.fracs_1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fracs_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fracs_1.Location = New System.Drawing.Point(8, 3)
        Me.fracs_1.Name = "fracs_1"
        Me.fracs_1.Padding = New System.Windows.Forms.Padding(0)
        Me.fracs_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fracs_1.Size = New System.Drawing.Size(458, 82)
        Me.fracs_1.TabIndex = 1
        Me.fracs_1.TabStop = False
        Me.fracs_1.Text = "Fórmula para cálculo da perda de carga:"
        '
        'optcs_FUniversal
        '
        Me.optcs_FUniversal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optcs_FUniversal.CausesValidation = False
        Me.optcs_FUniversal.Cursor = System.Windows.Forms.Cursors.Default
        Me.optcs_FUniversal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcs_FUniversal.ForeColor = System.Drawing.Color.Black
        Me.optcs_FUniversal.Location = New System.Drawing.Point(8, 50)
        Me.optcs_FUniversal.Name = "optcs_FUniversal"
        Me.optcs_FUniversal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optcs_FUniversal.Size = New System.Drawing.Size(132, 23)
        Me.optcs_FUniversal.TabIndex = 3
        Me.optcs_FUniversal.TabStop = True
        Me.optcs_FUniversal.Text = "Universal"
        Me.optcs_FUniversal.UseVisualStyleBackColor = False
        '
        'optcs_HazenWilliams
        '
        Me.optcs_HazenWilliams.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optcs_HazenWilliams.CausesValidation = False
        Me.optcs_HazenWilliams.Cursor = System.Windows.Forms.Cursors.Default
        Me.optcs_HazenWilliams.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcs_HazenWilliams.ForeColor = System.Drawing.Color.Black
        Me.optcs_HazenWilliams.Location = New System.Drawing.Point(8, 23)
        Me.optcs_HazenWilliams.Name = "optcs_HazenWilliams"
        Me.optcs_HazenWilliams.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optcs_HazenWilliams.Size = New System.Drawing.Size(132, 27)
        Me.optcs_HazenWilliams.TabIndex = 2
        Me.optcs_HazenWilliams.TabStop = True
        Me.optcs_HazenWilliams.Text = "Hazen Williams"
        Me.optcs_HazenWilliams.UseVisualStyleBackColor = False
        '
        'cmdcs_ajuda
        '
        Me.cmdcs_ajuda.BackColor = System.Drawing.SystemColors.Control
        Me.cmdcs_ajuda.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_ajuda.Enabled = False
        Me.cmdcs_ajuda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_ajuda.Image = CType(resources.GetObject("cmdcs_ajuda.Image"), System.Drawing.Image)
        Me.cmdcs_ajuda.Location = New System.Drawing.Point(340, 23)
        Me.cmdcs_ajuda.Name = "cmdcs_ajuda"
        Me.cmdcs_ajuda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_ajuda.Size = New System.Drawing.Size(42, 50)
        Me.cmdcs_ajuda.TabIndex = 1
        Me.cmdcs_ajuda.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdcs_ajuda.UseVisualStyleBackColor = False
        '
        'fracs_2
        '
        Me.fracs_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fracs_2.Controls.Add(Me.optcs_vazãoD)
        Me.fracs_2.Controls.Add(Me.optcs_diâmetroV)
        Me.fracs_2.Controls.Add(Me.optcs_vzv)
        Me.fracs_2.Controls.Add(Me.optcs_vzpcu)
        Me.fracs_2.Controls.Add(Me.optcs_dpcu)
        Me.fracs_2.Controls.Add(Me.optcs_vpcu)
        Me.fracs_2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fracs_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fracs_2.Location = New System.Drawing.Point(8, 91)
        Me.fracs_2.Name = "fracs_2"
        Me.fracs_2.Padding = New System.Windows.Forms.Padding(0)
        Me.fracs_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fracs_2.Size = New System.Drawing.Size(458, 133)
        Me.fracs_2.TabIndex = 2
        Me.fracs_2.TabStop = False
        Me.fracs_2.Text = "Variáveis a serem calculadas:"
        '
        'optcs_vazãoD
        '
        Me.optcs_vazãoD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optcs_vazãoD.CausesValidation = False
        Me.optcs_vazãoD.Cursor = System.Windows.Forms.Cursors.Default
        Me.optcs_vazãoD.Enabled = False
        Me.optcs_vazãoD.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcs_vazãoD.ForeColor = System.Drawing.Color.Black
        Me.optcs_vazãoD.Location = New System.Drawing.Point(282, 96)
        Me.optcs_vazãoD.Name = "optcs_vazãoD"
        Me.optcs_vazãoD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optcs_vazãoD.Size = New System.Drawing.Size(148, 27)
        Me.optcs_vazãoD.TabIndex = 6
        Me.optcs_vazãoD.TabStop = True
        Me.optcs_vazãoD.Text = "Vazão e Diâmetro"
        Me.optcs_vazãoD.UseVisualStyleBackColor = False
        '
        'optcs_diâmetroV
        '
        Me.optcs_diâmetroV.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optcs_diâmetroV.CausesValidation = False
        Me.optcs_diâmetroV.Cursor = System.Windows.Forms.Cursors.Default
        Me.optcs_diâmetroV.Enabled = False
        Me.optcs_diâmetroV.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcs_diâmetroV.ForeColor = System.Drawing.Color.Black
        Me.optcs_diâmetroV.Location = New System.Drawing.Point(282, 53)
        Me.optcs_diâmetroV.Name = "optcs_diâmetroV"
        Me.optcs_diâmetroV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optcs_diâmetroV.Size = New System.Drawing.Size(173, 45)
        Me.optcs_diâmetroV.TabIndex = 5
        Me.optcs_diâmetroV.TabStop = True
        Me.optcs_diâmetroV.Text = "Diâmetro e Velocidade"
        Me.optcs_diâmetroV.UseVisualStyleBackColor = False
        '
        'optcs_vzv
        '
        Me.optcs_vzv.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optcs_vzv.CausesValidation = False
        Me.optcs_vzv.Cursor = System.Windows.Forms.Cursors.Default
        Me.optcs_vzv.Enabled = False
        Me.optcs_vzv.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcs_vzv.ForeColor = System.Drawing.Color.Black
        Me.optcs_vzv.Location = New System.Drawing.Point(282, 30)
        Me.optcs_vzv.Name = "optcs_vzv"
        Me.optcs_vzv.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optcs_vzv.Size = New System.Drawing.Size(163, 27)
        Me.optcs_vzv.TabIndex = 4
        Me.optcs_vzv.TabStop = True
        Me.optcs_vzv.Text = "Vazão e Velocidade"
        Me.optcs_vzv.UseVisualStyleBackColor = False
        '
        'optcs_vzpcu
        '
        Me.optcs_vzpcu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optcs_vzpcu.CausesValidation = False
        Me.optcs_vzpcu.Cursor = System.Windows.Forms.Cursors.Default
        Me.optcs_vzpcu.Enabled = False
        Me.optcs_vzpcu.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcs_vzpcu.ForeColor = System.Drawing.Color.Black
        Me.optcs_vzpcu.Location = New System.Drawing.Point(8, 98)
        Me.optcs_vzpcu.Name = "optcs_vzpcu"
        Me.optcs_vzpcu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optcs_vzpcu.Size = New System.Drawing.Size(241, 22)
        Me.optcs_vzpcu.TabIndex = 3
        Me.optcs_vzpcu.TabStop = True
        Me.optcs_vzpcu.Text = "Vazão e Perda de Carga Unitária"
        Me.optcs_vzpcu.UseVisualStyleBackColor = False
        '
        'optcs_dpcu
        '
        Me.optcs_dpcu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optcs_dpcu.CausesValidation = False
        Me.optcs_dpcu.Cursor = System.Windows.Forms.Cursors.Default
        Me.optcs_dpcu.Enabled = False
        Me.optcs_dpcu.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcs_dpcu.ForeColor = System.Drawing.Color.Black
        Me.optcs_dpcu.Location = New System.Drawing.Point(8, 64)
        Me.optcs_dpcu.Name = "optcs_dpcu"
        Me.optcs_dpcu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optcs_dpcu.Size = New System.Drawing.Size(262, 22)
        Me.optcs_dpcu.TabIndex = 2
        Me.optcs_dpcu.TabStop = True
        Me.optcs_dpcu.Text = "Diâmetro e Perda de Carga Unitária"
        Me.optcs_dpcu.UseVisualStyleBackColor = False
        '
        'optcs_vpcu
        '
        Me.optcs_vpcu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optcs_vpcu.CausesValidation = False
        Me.optcs_vpcu.Cursor = System.Windows.Forms.Cursors.Default
        Me.optcs_vpcu.Enabled = False
        Me.optcs_vpcu.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optcs_vpcu.ForeColor = System.Drawing.Color.Black
        Me.optcs_vpcu.Location = New System.Drawing.Point(8, 29)
        Me.optcs_vpcu.Name = "optcs_vpcu"
        Me.optcs_vpcu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optcs_vpcu.Size = New System.Drawing.Size(271, 28)
        Me.optcs_vpcu.TabIndex = 1
        Me.optcs_vpcu.TabStop = True
        Me.optcs_vpcu.Text = "Velocidade e Perda de Carga Unitária"
        Me.optcs_vpcu.UseVisualStyleBackColor = False
        '
        'fracs_3
        '
        Me.fracs_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fracs_3.Controls.Add(Me.txtcs_variável4)
        Me.fracs_3.Controls.Add(Me.txtcs_variável3)
        Me.fracs_3.Controls.Add(Me.txtcs_variável2)
        Me.fracs_3.Controls.Add(Me.txtcs_variável1)
        Me.fracs_3.Controls.Add(Me.cmdcs_Tab2)
        Me.fracs_3.Controls.Add(Me.cmdcs_Tab1)
        Me.fracs_3.Controls.Add(Me.lblcs_variável4)
        Me.fracs_3.Controls.Add(Me.lblcs_variável3)
        Me.fracs_3.Controls.Add(Me.lblcs_variável2)
        Me.fracs_3.Controls.Add(Me.lblcs_variável1)
        Me.fracs_3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fracs_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.fracs_3.Location = New System.Drawing.Point(8, 230)
        Me.fracs_3.Name = "fracs_3"
        Me.fracs_3.Padding = New System.Windows.Forms.Padding(0)
        Me.fracs_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fracs_3.Size = New System.Drawing.Size(458, 144)
        Me.fracs_3.TabIndex = 3
        Me.fracs_3.TabStop = False
        Me.fracs_3.Text = "Dados necessários:"
        '
        'txtcs_variável4
        '
        Me.txtcs_variável4.AcceptsReturn = True
        Me.txtcs_variável4.BackColor = System.Drawing.SystemColors.Window
        Me.txtcs_variável4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtcs_variável4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcs_variável4.ForeColor = System.Drawing.Color.Black
        Me.txtcs_variável4.Location = New System.Drawing.Point(260, 107)
        Me.txtcs_variável4.MaxLength = 0
        Me.txtcs_variável4.Multiline = True
        Me.txtcs_variável4.Name = "txtcs_variável4"
        Me.txtcs_variável4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcs_variável4.Size = New System.Drawing.Size(161, 23)
        Me.txtcs_variável4.TabIndex = 5
        '
        'txtcs_variável3
        '
        Me.txtcs_variável3.AcceptsReturn = True
        Me.txtcs_variável3.BackColor = System.Drawing.SystemColors.Window
        Me.txtcs_variável3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtcs_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcs_variável3.ForeColor = System.Drawing.Color.Black
        Me.txtcs_variável3.Location = New System.Drawing.Point(260, 79)
        Me.txtcs_variável3.MaxLength = 0
        Me.txtcs_variável3.Multiline = True
        Me.txtcs_variável3.Name = "txtcs_variável3"
        Me.txtcs_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcs_variável3.Size = New System.Drawing.Size(161, 23)
        Me.txtcs_variável3.TabIndex = 3
        '
        'txtcs_variável2
        '
        Me.txtcs_variável2.AcceptsReturn = True
        Me.txtcs_variável2.BackColor = System.Drawing.SystemColors.Window
        Me.txtcs_variável2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtcs_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcs_variável2.ForeColor = System.Drawing.Color.Black
        Me.txtcs_variável2.Location = New System.Drawing.Point(260, 51)
        Me.txtcs_variável2.MaxLength = 0
        Me.txtcs_variável2.Multiline = True
        Me.txtcs_variável2.Name = "txtcs_variável2"
        Me.txtcs_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcs_variável2.Size = New System.Drawing.Size(161, 23)
        Me.txtcs_variável2.TabIndex = 2
        '
        'txtcs_variável1
        '
        Me.txtcs_variável1.AcceptsReturn = True
        Me.txtcs_variável1.BackColor = System.Drawing.SystemColors.Window
        Me.txtcs_variável1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtcs_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcs_variável1.ForeColor = System.Drawing.Color.Black
        Me.txtcs_variável1.Location = New System.Drawing.Point(260, 23)
        Me.txtcs_variável1.MaxLength = 0
        Me.txtcs_variável1.Multiline = True
        Me.txtcs_variável1.Name = "txtcs_variável1"
        Me.txtcs_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcs_variável1.Size = New System.Drawing.Size(161, 23)
        Me.txtcs_variável1.TabIndex = 1
        '
        'cmdcs_Tab2
        '
        Me.cmdcs_Tab2.BackColor = System.Drawing.Color.Transparent
        Me.cmdcs_Tab2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_Tab2.Enabled = False
        Me.cmdcs_Tab2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcs_Tab2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_Tab2.Image = CType(resources.GetObject("cmdcs_Tab2.Image"), System.Drawing.Image)
        Me.cmdcs_Tab2.Location = New System.Drawing.Point(427, 105)
        Me.cmdcs_Tab2.Name = "cmdcs_Tab2"
        Me.cmdcs_Tab2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_Tab2.Size = New System.Drawing.Size(24, 25)
        Me.cmdcs_Tab2.TabIndex = 6
        Me.cmdcs_Tab2.UseVisualStyleBackColor = False
        '
        'cmdcs_Tab1
        '
        Me.cmdcs_Tab1.BackColor = System.Drawing.Color.Transparent
        Me.cmdcs_Tab1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_Tab1.Enabled = False
        Me.cmdcs_Tab1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcs_Tab1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_Tab1.Image = CType(resources.GetObject("cmdcs_Tab1.Image"), System.Drawing.Image)
        Me.cmdcs_Tab1.Location = New System.Drawing.Point(427, 79)
        Me.cmdcs_Tab1.Name = "cmdcs_Tab1"
        Me.cmdcs_Tab1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_Tab1.Size = New System.Drawing.Size(24, 25)
        Me.cmdcs_Tab1.TabIndex = 4
        Me.cmdcs_Tab1.UseVisualStyleBackColor = False
        '
        'lblcs_variável4
        '
        Me.lblcs_variável4.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_variável4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_variável4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_variável4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_variável4.ForeColor = System.Drawing.Color.Black
        Me.lblcs_variável4.Location = New System.Drawing.Point(8, 110)
        Me.lblcs_variável4.Name = "lblcs_variável4"
        Me.lblcs_variável4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_variável4.Size = New System.Drawing.Size(238, 26)
        Me.lblcs_variável4.TabIndex = 15
        Me.lblcs_variável4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcs_variável3
        '
        Me.lblcs_variável3.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_variável3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_variável3.ForeColor = System.Drawing.Color.Black
        Me.lblcs_variável3.Location = New System.Drawing.Point(8, 81)
        Me.lblcs_variável3.Name = "lblcs_variável3"
        Me.lblcs_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_variável3.Size = New System.Drawing.Size(238, 26)
        Me.lblcs_variável3.TabIndex = 14
        Me.lblcs_variável3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcs_variável2
        '
        Me.lblcs_variável2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_variável2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_variável2.ForeColor = System.Drawing.Color.Black
        Me.lblcs_variável2.Location = New System.Drawing.Point(8, 52)
        Me.lblcs_variável2.Name = "lblcs_variável2"
        Me.lblcs_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_variável2.Size = New System.Drawing.Size(238, 26)
        Me.lblcs_variável2.TabIndex = 13
        Me.lblcs_variável2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblcs_variável1
        '
        Me.lblcs_variável1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_variável1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_variável1.ForeColor = System.Drawing.Color.Black
        Me.lblcs_variável1.Location = New System.Drawing.Point(8, 23)
        Me.lblcs_variável1.Name = "lblcs_variável1"
        Me.lblcs_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_variável1.Size = New System.Drawing.Size(238, 26)
        Me.lblcs_variável1.TabIndex = 12
        Me.lblcs_variável1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_SSTabcs_TabPage1
        '
        Me._SSTabcs_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabcs_TabPage1.Controls.Add(Me.GroupBox3)
        Me._SSTabcs_TabPage1.Controls.Add(Me.GroupBox2)
        Me._SSTabcs_TabPage1.Controls.Add(Me.fracs_4)
        Me._SSTabcs_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabcs_TabPage1.Name = "_SSTabcs_TabPage1"
        Me._SSTabcs_TabPage1.Size = New System.Drawing.Size(476, 499)
        Me._SSTabcs_TabPage1.TabIndex = 1
        Me._SSTabcs_TabPage1.Text = "Resultados"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.lblcs_Hf1)
        Me.GroupBox3.Controls.Add(Me.lblcs_Hf3)
        Me.GroupBox3.Controls.Add(Me.lblcs_Hf2)
        Me.GroupBox3.Controls.Add(Me.cmdcs_calcularHf)
        Me.GroupBox3.Controls.Add(Me.txtcs_Hf)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox3.Location = New System.Drawing.Point(8, 262)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(458, 142)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Perda de Carga por Trecho"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(351, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(14, 15)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "h"
        '
        'lblcs_Hf1
        '
        Me.lblcs_Hf1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblcs_Hf1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Hf1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Hf1.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Hf1.Location = New System.Drawing.Point(6, 50)
        Me.lblcs_Hf1.Name = "lblcs_Hf1"
        Me.lblcs_Hf1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Hf1.Size = New System.Drawing.Size(144, 20)
        Me.lblcs_Hf1.TabIndex = 51
        Me.lblcs_Hf1.Text = "Comprimento (m)"
        '
        'lblcs_Hf3
        '
        Me.lblcs_Hf3.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_Hf3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_Hf3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Hf3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Hf3.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Hf3.Location = New System.Drawing.Point(342, 73)
        Me.lblcs_Hf3.Name = "lblcs_Hf3"
        Me.lblcs_Hf3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Hf3.Size = New System.Drawing.Size(92, 23)
        Me.lblcs_Hf3.TabIndex = 56
        Me.lblcs_Hf3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblcs_Hf2
        '
        Me.lblcs_Hf2.BackColor = System.Drawing.Color.Transparent
        Me.lblcs_Hf2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_Hf2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_Hf2.ForeColor = System.Drawing.Color.Black
        Me.lblcs_Hf2.Location = New System.Drawing.Point(339, 50)
        Me.lblcs_Hf2.Name = "lblcs_Hf2"
        Me.lblcs_Hf2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_Hf2.Size = New System.Drawing.Size(19, 15)
        Me.lblcs_Hf2.TabIndex = 55
        Me.lblcs_Hf2.Text = "Δ"
        '
        'cmdcs_calcularHf
        '
        Me.cmdcs_calcularHf.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdcs_calcularHf.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_calcularHf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcs_calcularHf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_calcularHf.Location = New System.Drawing.Point(174, 73)
        Me.cmdcs_calcularHf.Name = "cmdcs_calcularHf"
        Me.cmdcs_calcularHf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_calcularHf.Size = New System.Drawing.Size(112, 30)
        Me.cmdcs_calcularHf.TabIndex = 2
        Me.cmdcs_calcularHf.Text = "&Calcular"
        Me.cmdcs_calcularHf.UseVisualStyleBackColor = True
        '
        'txtcs_Hf
        '
        Me.txtcs_Hf.AcceptsReturn = True
        Me.txtcs_Hf.BackColor = System.Drawing.SystemColors.Window
        Me.txtcs_Hf.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtcs_Hf.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcs_Hf.ForeColor = System.Drawing.Color.Black
        Me.txtcs_Hf.Location = New System.Drawing.Point(9, 73)
        Me.txtcs_Hf.MaxLength = 0
        Me.txtcs_Hf.Multiline = True
        Me.txtcs_Hf.Name = "txtcs_Hf"
        Me.txtcs_Hf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtcs_Hf.Size = New System.Drawing.Size(92, 23)
        Me.txtcs_Hf.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdcs_relatório)
        Me.GroupBox2.Controls.Add(Me.cmdcs_terminar)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 410)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(458, 81)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdcs_relatório
        '
        Me.cmdcs_relatório.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdcs_relatório.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_relatório.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcs_relatório.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_relatório.Location = New System.Drawing.Point(112, 31)
        Me.cmdcs_relatório.Name = "cmdcs_relatório"
        Me.cmdcs_relatório.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_relatório.Size = New System.Drawing.Size(112, 30)
        Me.cmdcs_relatório.TabIndex = 1
        Me.cmdcs_relatório.Text = "&Relatório"
        Me.cmdcs_relatório.UseVisualStyleBackColor = True
        '
        'cmdcs_terminar
        '
        Me.cmdcs_terminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdcs_terminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_terminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcs_terminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_terminar.Location = New System.Drawing.Point(240, 31)
        Me.cmdcs_terminar.Name = "cmdcs_terminar"
        Me.cmdcs_terminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_terminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdcs_terminar.TabIndex = 2
        Me.cmdcs_terminar.Text = "&Terminar"
        Me.cmdcs_terminar.UseVisualStyleBackColor = True
        '
        'fracs_4
        '
        Me.fracs_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fracs_4.Controls.Add(Me.lblcs_resultados11)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados22)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados33)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados1)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados2)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados3)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados4)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados5)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados6)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados7)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados8)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados77)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados88)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados66)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados55)
        Me.fracs_4.Controls.Add(Me.lblcs_resultados44)
        Me.fracs_4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fracs_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.fracs_4.Location = New System.Drawing.Point(8, 3)
        Me.fracs_4.Name = "fracs_4"
        Me.fracs_4.Padding = New System.Windows.Forms.Padding(0)
        Me.fracs_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fracs_4.Size = New System.Drawing.Size(458, 253)
        Me.fracs_4.TabIndex = 0
        Me.fracs_4.TabStop = False
        Me.fracs_4.Text = "Resultados:"
        '
        'lblcs_resultados11
        '
        Me.lblcs_resultados11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_resultados11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados11.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados11.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados11.Location = New System.Drawing.Point(233, 49)
        Me.lblcs_resultados11.Name = "lblcs_resultados11"
        Me.lblcs_resultados11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados11.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados11.TabIndex = 37
        Me.lblcs_resultados11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblcs_resultados22
        '
        Me.lblcs_resultados22.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_resultados22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados22.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados22.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados22.Location = New System.Drawing.Point(233, 69)
        Me.lblcs_resultados22.Name = "lblcs_resultados22"
        Me.lblcs_resultados22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados22.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados22.TabIndex = 36
        Me.lblcs_resultados22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblcs_resultados33
        '
        Me.lblcs_resultados33.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_resultados33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados33.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados33.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados33.Location = New System.Drawing.Point(233, 89)
        Me.lblcs_resultados33.Name = "lblcs_resultados33"
        Me.lblcs_resultados33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados33.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados33.TabIndex = 35
        Me.lblcs_resultados33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblcs_resultados1
        '
        Me.lblcs_resultados1.BackColor = System.Drawing.Color.Transparent
        Me.lblcs_resultados1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados1.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados1.Location = New System.Drawing.Point(25, 49)
        Me.lblcs_resultados1.Name = "lblcs_resultados1"
        Me.lblcs_resultados1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados1.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados1.TabIndex = 34
        Me.lblcs_resultados1.Text = "Fórmula utilizada           "
        Me.lblcs_resultados1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblcs_resultados2
        '
        Me.lblcs_resultados2.BackColor = System.Drawing.Color.Transparent
        Me.lblcs_resultados2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados2.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados2.Location = New System.Drawing.Point(25, 69)
        Me.lblcs_resultados2.Name = "lblcs_resultados2"
        Me.lblcs_resultados2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados2.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados2.TabIndex = 33
        Me.lblcs_resultados2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblcs_resultados3
        '
        Me.lblcs_resultados3.BackColor = System.Drawing.Color.Transparent
        Me.lblcs_resultados3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados3.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados3.Location = New System.Drawing.Point(25, 89)
        Me.lblcs_resultados3.Name = "lblcs_resultados3"
        Me.lblcs_resultados3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados3.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados3.TabIndex = 32
        Me.lblcs_resultados3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblcs_resultados4
        '
        Me.lblcs_resultados4.BackColor = System.Drawing.Color.Transparent
        Me.lblcs_resultados4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados4.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados4.Location = New System.Drawing.Point(25, 109)
        Me.lblcs_resultados4.Name = "lblcs_resultados4"
        Me.lblcs_resultados4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados4.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados4.TabIndex = 31
        Me.lblcs_resultados4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblcs_resultados5
        '
        Me.lblcs_resultados5.BackColor = System.Drawing.Color.Transparent
        Me.lblcs_resultados5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados5.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados5.Location = New System.Drawing.Point(25, 129)
        Me.lblcs_resultados5.Name = "lblcs_resultados5"
        Me.lblcs_resultados5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados5.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados5.TabIndex = 30
        Me.lblcs_resultados5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblcs_resultados6
        '
        Me.lblcs_resultados6.BackColor = System.Drawing.Color.Transparent
        Me.lblcs_resultados6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados6.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados6.Location = New System.Drawing.Point(25, 149)
        Me.lblcs_resultados6.Name = "lblcs_resultados6"
        Me.lblcs_resultados6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados6.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados6.TabIndex = 29
        Me.lblcs_resultados6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblcs_resultados7
        '
        Me.lblcs_resultados7.BackColor = System.Drawing.Color.Transparent
        Me.lblcs_resultados7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados7.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados7.Location = New System.Drawing.Point(25, 169)
        Me.lblcs_resultados7.Name = "lblcs_resultados7"
        Me.lblcs_resultados7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados7.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados7.TabIndex = 28
        Me.lblcs_resultados7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblcs_resultados8
        '
        Me.lblcs_resultados8.BackColor = System.Drawing.Color.Transparent
        Me.lblcs_resultados8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados8.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados8.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados8.Location = New System.Drawing.Point(25, 189)
        Me.lblcs_resultados8.Name = "lblcs_resultados8"
        Me.lblcs_resultados8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados8.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados8.TabIndex = 27
        Me.lblcs_resultados8.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblcs_resultados77
        '
        Me.lblcs_resultados77.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_resultados77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados77.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados77.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados77.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados77.Location = New System.Drawing.Point(233, 169)
        Me.lblcs_resultados77.Name = "lblcs_resultados77"
        Me.lblcs_resultados77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados77.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados77.TabIndex = 26
        Me.lblcs_resultados77.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblcs_resultados88
        '
        Me.lblcs_resultados88.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_resultados88.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados88.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados88.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados88.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados88.Location = New System.Drawing.Point(233, 189)
        Me.lblcs_resultados88.Name = "lblcs_resultados88"
        Me.lblcs_resultados88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados88.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados88.TabIndex = 25
        Me.lblcs_resultados88.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblcs_resultados66
        '
        Me.lblcs_resultados66.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_resultados66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados66.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados66.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados66.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados66.Location = New System.Drawing.Point(233, 149)
        Me.lblcs_resultados66.Name = "lblcs_resultados66"
        Me.lblcs_resultados66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados66.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados66.TabIndex = 24
        Me.lblcs_resultados66.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblcs_resultados55
        '
        Me.lblcs_resultados55.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_resultados55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados55.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados55.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados55.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados55.Location = New System.Drawing.Point(233, 129)
        Me.lblcs_resultados55.Name = "lblcs_resultados55"
        Me.lblcs_resultados55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados55.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados55.TabIndex = 23
        Me.lblcs_resultados55.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblcs_resultados44
        '
        Me.lblcs_resultados44.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_resultados44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_resultados44.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_resultados44.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_resultados44.ForeColor = System.Drawing.Color.Black
        Me.lblcs_resultados44.Location = New System.Drawing.Point(233, 109)
        Me.lblcs_resultados44.Name = "lblcs_resultados44"
        Me.lblcs_resultados44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_resultados44.Size = New System.Drawing.Size(201, 20)
        Me.lblcs_resultados44.TabIndex = 22
        Me.lblcs_resultados44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_SSTabcs_TabPage2
        '
        Me._SSTabcs_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabcs_TabPage2.Controls.Add(Me.GroupBox4)
        Me._SSTabcs_TabPage2.Controls.Add(Me.fracs_11)
        Me._SSTabcs_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabcs_TabPage2.Name = "_SSTabcs_TabPage2"
        Me._SSTabcs_TabPage2.Size = New System.Drawing.Size(476, 499)
        Me._SSTabcs_TabPage2.TabIndex = 2
        Me._SSTabcs_TabPage2.Text = "Relatório"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.cmdcs_terminar2)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(8, 410)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(458, 81)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Comandos"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(118, 31)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(112, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Exportar para Excel"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'cmdcs_terminar2
        '
        Me.cmdcs_terminar2.BackColor = System.Drawing.Color.Transparent
        Me.cmdcs_terminar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_terminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcs_terminar2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_terminar2.Location = New System.Drawing.Point(236, 31)
        Me.cmdcs_terminar2.Name = "cmdcs_terminar2"
        Me.cmdcs_terminar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_terminar2.Size = New System.Drawing.Size(112, 30)
        Me.cmdcs_terminar2.TabIndex = 3
        Me.cmdcs_terminar2.Text = "&Terminar"
        Me.cmdcs_terminar2.UseVisualStyleBackColor = False
        '
        'fracs_11
        '
        Me.fracs_11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fracs_11.Controls.Add(Me.lblEntradaDados)
        Me.fracs_11.Controls.Add(Me.GridRelatorioDados)
        Me.fracs_11.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fracs_11.ForeColor = System.Drawing.Color.MediumBlue
        Me.fracs_11.Location = New System.Drawing.Point(8, 3)
        Me.fracs_11.Name = "fracs_11"
        Me.fracs_11.Padding = New System.Windows.Forms.Padding(0)
        Me.fracs_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fracs_11.Size = New System.Drawing.Size(458, 401)
        Me.fracs_11.TabIndex = 0
        Me.fracs_11.TabStop = False
        Me.fracs_11.Text = "Relatório:"
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(13, 24)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(432, 60)
        Me.lblEntradaDados.TabIndex = 7
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento Permanente - Condutos Si" & _
            "mples"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridRelatorioDados
        '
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
        Me.GridRelatorioDados.Location = New System.Drawing.Point(13, 82)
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
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(432, 304)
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
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
        Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
        '
        'frmEscoamentoPermanente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(482, 525)
        Me.Controls.Add(Me.SSTabcs)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.Name = "frmEscoamentoPermanente"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamento Permanente - Condutos Simples"
        Me.SSTabcs.ResumeLayout(False)
        Me._SSTabcs_TabPage0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.fracs_1.ResumeLayout(False)
        Me.fracs_2.ResumeLayout(False)
        Me.fracs_3.ResumeLayout(False)
        Me.fracs_3.PerformLayout()
        Me._SSTabcs_TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.fracs_4.ResumeLayout(False)
        Me._SSTabcs_TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.fracs_11.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
