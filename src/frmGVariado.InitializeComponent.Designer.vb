Partial Class frmGVariado
#Region "Código gerado pelo Windows Form Designer"
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer. 
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGVariado))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SSTabgv = New System.Windows.Forms.TabControl
        Me._SSTabgv_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optgv_deltaX = New System.Windows.Forms.RadioButton
        Me.cmdOk = New System.Windows.Forms.Button
        Me.optgv_Profundidade = New System.Windows.Forms.RadioButton
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdgv_calcular = New System.Windows.Forms.Button
        Me.cmdgv_cancelar = New System.Windows.Forms.Button
        Me.fragv_1 = New System.Windows.Forms.GroupBox
        Me.optgv_retangular = New System.Windows.Forms.RadioButton
        Me.optgv_trapezoidal = New System.Windows.Forms.RadioButton
        Me.optgv_triangular = New System.Windows.Forms.RadioButton
        Me.optgv_circular = New System.Windows.Forms.RadioButton
        Me.fragv_2 = New System.Windows.Forms.GroupBox
        Me.txtgv_intervalo = New System.Windows.Forms.TextBox
        Me.lblgv_variável7 = New System.Windows.Forms.Label
        Me.cmdgv_TabManning = New System.Windows.Forms.Button
        Me.txtgv_variável6 = New System.Windows.Forms.TextBox
        Me.txtgv_variável5 = New System.Windows.Forms.TextBox
        Me.txtgv_variável4 = New System.Windows.Forms.TextBox
        Me.txtgv_variável3 = New System.Windows.Forms.TextBox
        Me.txtgv_variável2 = New System.Windows.Forms.TextBox
        Me.txtgv_variável1 = New System.Windows.Forms.TextBox
        Me.lblgv_variável6 = New System.Windows.Forms.Label
        Me.lblgv_variável5 = New System.Windows.Forms.Label
        Me.lblgv_variável4 = New System.Windows.Forms.Label
        Me.lblgv_variável3 = New System.Windows.Forms.Label
        Me.lblgv_variável2 = New System.Windows.Forms.Label
        Me.lblgv_variável1 = New System.Windows.Forms.Label
        Me._SSTabgv_TabPage1 = New System.Windows.Forms.TabPage
        Me.fragv_3 = New System.Windows.Forms.GroupBox
        Me.GridPontosGV = New System.Windows.Forms.DataGridView
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fragv_4 = New System.Windows.Forms.GroupBox
        Me.cmdgv_vizualizar = New System.Windows.Forms.Button
        Me.cmdgv_terminar = New System.Windows.Forms.Button
        Me.cmdgv_Relatório = New System.Windows.Forms.Button
        Me._SSTabgv_TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdgv_terminar2 = New System.Windows.Forms.Button
        Me.cmdgv_relatório2 = New System.Windows.Forms.Button
        Me.fragv_8 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.grafico = New System.Windows.Forms.DataVisualization.Charting.Chart
        Me.lblgv_tipocurva = New System.Windows.Forms.Label
        Me.lblgv_curva = New System.Windows.Forms.Label
        Me._SSTabgv_TabPage3 = New System.Windows.Forms.TabPage
        Me.fragv_12 = New System.Windows.Forms.GroupBox
        Me.cmdExcel = New System.Windows.Forms.Button
        Me.cmdgv_terminar3 = New System.Windows.Forms.Button
        Me.fragv_10 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GridRelatorioPontos = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblEntradaDados = New System.Windows.Forms.Label
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SSTabgv.SuspendLayout()
        Me._SSTabgv_TabPage0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.fragv_1.SuspendLayout()
        Me.fragv_2.SuspendLayout()
        Me._SSTabgv_TabPage1.SuspendLayout()
        Me.fragv_3.SuspendLayout()
        CType(Me.GridPontosGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fragv_4.SuspendLayout()
        Me._SSTabgv_TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.fragv_8.SuspendLayout()
        CType(Me.grafico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTabgv_TabPage3.SuspendLayout()
        Me.fragv_12.SuspendLayout()
        Me.fragv_10.SuspendLayout()
        CType(Me.GridRelatorioPontos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabgv
        '
        Me.SSTabgv.Controls.Add(Me._SSTabgv_TabPage0)
        Me.SSTabgv.Controls.Add(Me._SSTabgv_TabPage1)
        Me.SSTabgv.Controls.Add(Me._SSTabgv_TabPage2)
        Me.SSTabgv.Controls.Add(Me._SSTabgv_TabPage3)
        Me.SSTabgv.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabgv.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTabgv.Location = New System.Drawing.Point(1, 1)
        Me.SSTabgv.Name = "SSTabgv"
        Me.SSTabgv.SelectedIndex = 0
        Me.SSTabgv.Size = New System.Drawing.Size(481, 497)
        Me.SSTabgv.TabIndex = 0
        '
        '_SSTabgv_TabPage0
        '
        Me._SSTabgv_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabgv_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabgv_TabPage0.Controls.Add(Me.fragv_1)
        Me._SSTabgv_TabPage0.Controls.Add(Me.fragv_2)
        Me._SSTabgv_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTabgv_TabPage0.Name = "_SSTabgv_TabPage0"
        Me._SSTabgv_TabPage0.Size = New System.Drawing.Size(473, 471)
        Me._SSTabgv_TabPage0.TabIndex = 0
        Me._SSTabgv_TabPage0.Text = "Dados"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optgv_deltaX)
        Me.GroupBox1.Controls.Add(Me.cmdOk)
        Me.GroupBox1.Controls.Add(Me.optgv_Profundidade)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.cmdgv_calcular)
        Me.GroupBox1.Controls.Add(Me.cmdgv_cancelar)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 327)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 136)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        'optgv_deltaX
        '
        Me.optgv_deltaX.AutoSize = True
        Me.optgv_deltaX.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optgv_deltaX.ForeColor = System.Drawing.Color.Black
        Me.optgv_deltaX.Location = New System.Drawing.Point(309, 107)
        Me.optgv_deltaX.Name = "optgv_deltaX"
        Me.optgv_deltaX.Size = New System.Drawing.Size(134, 23)
        Me.optgv_deltaX.TabIndex = 5
        Me.optgv_deltaX.TabStop = True
        Me.optgv_deltaX.Text = "Profundidade - X"
        Me.optgv_deltaX.UseVisualStyleBackColor = True
        '
        'cmdOk
        '
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.Color.Black
        Me.cmdOk.Location = New System.Drawing.Point(191, 98)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(75, 23)
        Me.cmdOk.TabIndex = 4
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'optgv_Profundidade
        '
        Me.optgv_Profundidade.AutoSize = True
        Me.optgv_Profundidade.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optgv_Profundidade.ForeColor = System.Drawing.Color.Black
        Me.optgv_Profundidade.Location = New System.Drawing.Point(14, 107)
        Me.optgv_Profundidade.Name = "optgv_Profundidade"
        Me.optgv_Profundidade.Size = New System.Drawing.Size(134, 23)
        Me.optgv_Profundidade.TabIndex = 4
        Me.optgv_Profundidade.TabStop = True
        Me.optgv_Profundidade.Text = "Profundidade - Y"
        Me.optgv_Profundidade.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(108, 69)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(242, 23)
        Me.ProgressBar1.TabIndex = 3
        '
        'cmdgv_calcular
        '
        Me.cmdgv_calcular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdgv_calcular.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdgv_calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgv_calcular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdgv_calcular.Location = New System.Drawing.Point(108, 33)
        Me.cmdgv_calcular.Name = "cmdgv_calcular"
        Me.cmdgv_calcular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdgv_calcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdgv_calcular.TabIndex = 1
        Me.cmdgv_calcular.Text = "C&alcular"
        Me.cmdgv_calcular.UseVisualStyleBackColor = True
        '
        'cmdgv_cancelar
        '
        Me.cmdgv_cancelar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdgv_cancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdgv_cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdgv_cancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgv_cancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdgv_cancelar.Location = New System.Drawing.Point(238, 33)
        Me.cmdgv_cancelar.Name = "cmdgv_cancelar"
        Me.cmdgv_cancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdgv_cancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdgv_cancelar.TabIndex = 2
        Me.cmdgv_cancelar.Text = "&Cancelar"
        Me.cmdgv_cancelar.UseVisualStyleBackColor = True
        '
        'fragv_1
        '
        Me.fragv_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fragv_1.Controls.Add(Me.optgv_retangular)
        Me.fragv_1.Controls.Add(Me.optgv_trapezoidal)
        Me.fragv_1.Controls.Add(Me.optgv_triangular)
        Me.fragv_1.Controls.Add(Me.optgv_circular)
        Me.fragv_1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fragv_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fragv_1.Location = New System.Drawing.Point(8, 3)
        Me.fragv_1.Name = "fragv_1"
        Me.fragv_1.Padding = New System.Windows.Forms.Padding(0)
        Me.fragv_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fragv_1.Size = New System.Drawing.Size(456, 89)
        Me.fragv_1.TabIndex = 0
        Me.fragv_1.TabStop = False
        Me.fragv_1.Text = "Tipo de seção:"
        '
        'optgv_retangular
        '
        Me.optgv_retangular.AutoSize = True
        Me.optgv_retangular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optgv_retangular.Cursor = System.Windows.Forms.Cursors.Default
        Me.optgv_retangular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optgv_retangular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optgv_retangular.Location = New System.Drawing.Point(27, 27)
        Me.optgv_retangular.Name = "optgv_retangular"
        Me.optgv_retangular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optgv_retangular.Size = New System.Drawing.Size(98, 23)
        Me.optgv_retangular.TabIndex = 0
        Me.optgv_retangular.TabStop = True
        Me.optgv_retangular.Text = "Retangular"
        Me.optgv_retangular.UseVisualStyleBackColor = False
        '
        'optgv_trapezoidal
        '
        Me.optgv_trapezoidal.AutoSize = True
        Me.optgv_trapezoidal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optgv_trapezoidal.Cursor = System.Windows.Forms.Cursors.Default
        Me.optgv_trapezoidal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optgv_trapezoidal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optgv_trapezoidal.Location = New System.Drawing.Point(27, 57)
        Me.optgv_trapezoidal.Name = "optgv_trapezoidal"
        Me.optgv_trapezoidal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optgv_trapezoidal.Size = New System.Drawing.Size(101, 23)
        Me.optgv_trapezoidal.TabIndex = 0
        Me.optgv_trapezoidal.TabStop = True
        Me.optgv_trapezoidal.Text = "Trapezoidal"
        Me.optgv_trapezoidal.UseVisualStyleBackColor = False
        '
        'optgv_triangular
        '
        Me.optgv_triangular.AutoSize = True
        Me.optgv_triangular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optgv_triangular.Cursor = System.Windows.Forms.Cursors.Default
        Me.optgv_triangular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optgv_triangular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optgv_triangular.Location = New System.Drawing.Point(329, 27)
        Me.optgv_triangular.Name = "optgv_triangular"
        Me.optgv_triangular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optgv_triangular.Size = New System.Drawing.Size(92, 23)
        Me.optgv_triangular.TabIndex = 0
        Me.optgv_triangular.TabStop = True
        Me.optgv_triangular.Text = "Triangular"
        Me.optgv_triangular.UseVisualStyleBackColor = False
        '
        'optgv_circular
        '
        Me.optgv_circular.AutoSize = True
        Me.optgv_circular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optgv_circular.Cursor = System.Windows.Forms.Cursors.Default
        Me.optgv_circular.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optgv_circular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optgv_circular.Location = New System.Drawing.Point(329, 57)
        Me.optgv_circular.Name = "optgv_circular"
        Me.optgv_circular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optgv_circular.Size = New System.Drawing.Size(77, 23)
        Me.optgv_circular.TabIndex = 0
        Me.optgv_circular.TabStop = True
        Me.optgv_circular.Text = "Circular"
        Me.optgv_circular.UseVisualStyleBackColor = False
        '
        'fragv_2
        '
        Me.fragv_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fragv_2.Controls.Add(Me.txtgv_intervalo)
        Me.fragv_2.Controls.Add(Me.lblgv_variável7)
        Me.fragv_2.Controls.Add(Me.cmdgv_TabManning)
        Me.fragv_2.Controls.Add(Me.txtgv_variável6)
        Me.fragv_2.Controls.Add(Me.txtgv_variável5)
        Me.fragv_2.Controls.Add(Me.txtgv_variável4)
        Me.fragv_2.Controls.Add(Me.txtgv_variável3)
        Me.fragv_2.Controls.Add(Me.txtgv_variável2)
        Me.fragv_2.Controls.Add(Me.txtgv_variável1)
        Me.fragv_2.Controls.Add(Me.lblgv_variável6)
        Me.fragv_2.Controls.Add(Me.lblgv_variável5)
        Me.fragv_2.Controls.Add(Me.lblgv_variável4)
        Me.fragv_2.Controls.Add(Me.lblgv_variável3)
        Me.fragv_2.Controls.Add(Me.lblgv_variável2)
        Me.fragv_2.Controls.Add(Me.lblgv_variável1)
        Me.fragv_2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fragv_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fragv_2.Location = New System.Drawing.Point(8, 98)
        Me.fragv_2.Name = "fragv_2"
        Me.fragv_2.Padding = New System.Windows.Forms.Padding(0)
        Me.fragv_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fragv_2.Size = New System.Drawing.Size(456, 223)
        Me.fragv_2.TabIndex = 2
        Me.fragv_2.TabStop = False
        Me.fragv_2.Text = "Dados necessários:"
        '
        'txtgv_intervalo
        '
        Me.txtgv_intervalo.AcceptsReturn = True
        Me.txtgv_intervalo.BackColor = System.Drawing.SystemColors.Window
        Me.txtgv_intervalo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtgv_intervalo.Enabled = False
        Me.txtgv_intervalo.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgv_intervalo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtgv_intervalo.Location = New System.Drawing.Point(287, 189)
        Me.txtgv_intervalo.MaxLength = 0
        Me.txtgv_intervalo.Multiline = True
        Me.txtgv_intervalo.Name = "txtgv_intervalo"
        Me.txtgv_intervalo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtgv_intervalo.Size = New System.Drawing.Size(125, 23)
        Me.txtgv_intervalo.TabIndex = 55
        '
        'lblgv_variável7
        '
        Me.lblgv_variável7.BackColor = System.Drawing.Color.Gainsboro
        Me.lblgv_variável7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblgv_variável7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgv_variável7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgv_variável7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgv_variável7.Location = New System.Drawing.Point(39, 190)
        Me.lblgv_variável7.Name = "lblgv_variável7"
        Me.lblgv_variável7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgv_variável7.Size = New System.Drawing.Size(242, 22)
        Me.lblgv_variável7.TabIndex = 57
        '
        'cmdgv_TabManning
        '
        Me.cmdgv_TabManning.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdgv_TabManning.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdgv_TabManning.Enabled = False
        Me.cmdgv_TabManning.Font = New System.Drawing.Font("Times New Roman", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgv_TabManning.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdgv_TabManning.Image = CType(resources.GetObject("cmdgv_TabManning.Image"), System.Drawing.Image)
        Me.cmdgv_TabManning.Location = New System.Drawing.Point(417, 68)
        Me.cmdgv_TabManning.Name = "cmdgv_TabManning"
        Me.cmdgv_TabManning.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdgv_TabManning.Size = New System.Drawing.Size(24, 25)
        Me.cmdgv_TabManning.TabIndex = 3
        Me.cmdgv_TabManning.UseVisualStyleBackColor = False
        '
        'txtgv_variável6
        '
        Me.txtgv_variável6.AcceptsReturn = True
        Me.txtgv_variável6.BackColor = System.Drawing.SystemColors.Window
        Me.txtgv_variável6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtgv_variável6.Enabled = False
        Me.txtgv_variável6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgv_variável6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtgv_variável6.Location = New System.Drawing.Point(287, 165)
        Me.txtgv_variável6.MaxLength = 0
        Me.txtgv_variável6.Multiline = True
        Me.txtgv_variável6.Name = "txtgv_variável6"
        Me.txtgv_variável6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtgv_variável6.Size = New System.Drawing.Size(125, 23)
        Me.txtgv_variável6.TabIndex = 7
        '
        'txtgv_variável5
        '
        Me.txtgv_variável5.AcceptsReturn = True
        Me.txtgv_variável5.BackColor = System.Drawing.SystemColors.Window
        Me.txtgv_variável5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtgv_variável5.Enabled = False
        Me.txtgv_variável5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgv_variável5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtgv_variável5.Location = New System.Drawing.Point(287, 141)
        Me.txtgv_variável5.MaxLength = 0
        Me.txtgv_variável5.Multiline = True
        Me.txtgv_variável5.Name = "txtgv_variável5"
        Me.txtgv_variável5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtgv_variável5.Size = New System.Drawing.Size(125, 23)
        Me.txtgv_variável5.TabIndex = 6
        '
        'txtgv_variável4
        '
        Me.txtgv_variável4.AcceptsReturn = True
        Me.txtgv_variável4.BackColor = System.Drawing.SystemColors.Window
        Me.txtgv_variável4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtgv_variável4.Enabled = False
        Me.txtgv_variável4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgv_variável4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtgv_variável4.Location = New System.Drawing.Point(287, 117)
        Me.txtgv_variável4.MaxLength = 0
        Me.txtgv_variável4.Multiline = True
        Me.txtgv_variável4.Name = "txtgv_variável4"
        Me.txtgv_variável4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtgv_variável4.Size = New System.Drawing.Size(125, 23)
        Me.txtgv_variável4.TabIndex = 5
        '
        'txtgv_variável3
        '
        Me.txtgv_variável3.AcceptsReturn = True
        Me.txtgv_variável3.BackColor = System.Drawing.SystemColors.Window
        Me.txtgv_variável3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtgv_variável3.Enabled = False
        Me.txtgv_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgv_variável3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtgv_variável3.Location = New System.Drawing.Point(287, 93)
        Me.txtgv_variável3.MaxLength = 0
        Me.txtgv_variável3.Multiline = True
        Me.txtgv_variável3.Name = "txtgv_variável3"
        Me.txtgv_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtgv_variável3.Size = New System.Drawing.Size(125, 23)
        Me.txtgv_variável3.TabIndex = 4
        '
        'txtgv_variável2
        '
        Me.txtgv_variável2.AcceptsReturn = True
        Me.txtgv_variável2.BackColor = System.Drawing.SystemColors.Window
        Me.txtgv_variável2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtgv_variável2.Enabled = False
        Me.txtgv_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgv_variável2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtgv_variável2.Location = New System.Drawing.Point(287, 69)
        Me.txtgv_variável2.MaxLength = 0
        Me.txtgv_variável2.Multiline = True
        Me.txtgv_variável2.Name = "txtgv_variável2"
        Me.txtgv_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtgv_variável2.Size = New System.Drawing.Size(125, 23)
        Me.txtgv_variável2.TabIndex = 2
        '
        'txtgv_variável1
        '
        Me.txtgv_variável1.AcceptsReturn = True
        Me.txtgv_variável1.BackColor = System.Drawing.SystemColors.Window
        Me.txtgv_variável1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtgv_variável1.Enabled = False
        Me.txtgv_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtgv_variável1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtgv_variável1.Location = New System.Drawing.Point(287, 45)
        Me.txtgv_variável1.MaxLength = 0
        Me.txtgv_variável1.Multiline = True
        Me.txtgv_variável1.Name = "txtgv_variável1"
        Me.txtgv_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtgv_variável1.Size = New System.Drawing.Size(125, 23)
        Me.txtgv_variável1.TabIndex = 1
        '
        'lblgv_variável6
        '
        Me.lblgv_variável6.BackColor = System.Drawing.Color.Gainsboro
        Me.lblgv_variável6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblgv_variável6.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgv_variável6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgv_variável6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgv_variável6.Location = New System.Drawing.Point(39, 166)
        Me.lblgv_variável6.Name = "lblgv_variável6"
        Me.lblgv_variável6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgv_variável6.Size = New System.Drawing.Size(242, 22)
        Me.lblgv_variável6.TabIndex = 24
        Me.lblgv_variável6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblgv_variável5
        '
        Me.lblgv_variável5.BackColor = System.Drawing.Color.Gainsboro
        Me.lblgv_variável5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblgv_variável5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgv_variável5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgv_variável5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgv_variável5.Location = New System.Drawing.Point(39, 142)
        Me.lblgv_variável5.Name = "lblgv_variável5"
        Me.lblgv_variável5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgv_variável5.Size = New System.Drawing.Size(242, 22)
        Me.lblgv_variável5.TabIndex = 23
        Me.lblgv_variável5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblgv_variável4
        '
        Me.lblgv_variável4.BackColor = System.Drawing.Color.Gainsboro
        Me.lblgv_variável4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblgv_variável4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgv_variável4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgv_variável4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgv_variável4.Location = New System.Drawing.Point(39, 118)
        Me.lblgv_variável4.Name = "lblgv_variável4"
        Me.lblgv_variável4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgv_variável4.Size = New System.Drawing.Size(242, 22)
        Me.lblgv_variável4.TabIndex = 22
        Me.lblgv_variável4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblgv_variável3
        '
        Me.lblgv_variável3.BackColor = System.Drawing.Color.Gainsboro
        Me.lblgv_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblgv_variável3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgv_variável3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgv_variável3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgv_variável3.Location = New System.Drawing.Point(39, 94)
        Me.lblgv_variável3.Name = "lblgv_variável3"
        Me.lblgv_variável3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgv_variável3.Size = New System.Drawing.Size(242, 22)
        Me.lblgv_variável3.TabIndex = 21
        Me.lblgv_variável3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblgv_variável2
        '
        Me.lblgv_variável2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblgv_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblgv_variável2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgv_variável2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgv_variável2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgv_variável2.Location = New System.Drawing.Point(39, 70)
        Me.lblgv_variável2.Name = "lblgv_variável2"
        Me.lblgv_variável2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgv_variável2.Size = New System.Drawing.Size(242, 22)
        Me.lblgv_variável2.TabIndex = 20
        Me.lblgv_variável2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblgv_variável1
        '
        Me.lblgv_variável1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblgv_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblgv_variável1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgv_variável1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgv_variável1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgv_variável1.Location = New System.Drawing.Point(39, 46)
        Me.lblgv_variável1.Name = "lblgv_variável1"
        Me.lblgv_variável1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgv_variável1.Size = New System.Drawing.Size(242, 22)
        Me.lblgv_variável1.TabIndex = 19
        Me.lblgv_variável1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_SSTabgv_TabPage1
        '
        Me._SSTabgv_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabgv_TabPage1.Controls.Add(Me.fragv_3)
        Me._SSTabgv_TabPage1.Controls.Add(Me.fragv_4)
        Me._SSTabgv_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTabgv_TabPage1.Name = "_SSTabgv_TabPage1"
        Me._SSTabgv_TabPage1.Size = New System.Drawing.Size(473, 471)
        Me._SSTabgv_TabPage1.TabIndex = 1
        Me._SSTabgv_TabPage1.Text = "Resultados"
        '
        'fragv_3
        '
        Me.fragv_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fragv_3.Controls.Add(Me.GridPontosGV)
        Me.fragv_3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fragv_3.ForeColor = System.Drawing.Color.MediumBlue
        Me.fragv_3.Location = New System.Drawing.Point(8, 3)
        Me.fragv_3.Name = "fragv_3"
        Me.fragv_3.Padding = New System.Windows.Forms.Padding(0)
        Me.fragv_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fragv_3.Size = New System.Drawing.Size(456, 366)
        Me.fragv_3.TabIndex = 0
        Me.fragv_3.TabStop = False
        Me.fragv_3.Text = "Resultados:"
        '
        'GridPontosGV
        '
        Me.GridPontosGV.AllowUserToAddRows = False
        Me.GridPontosGV.AllowUserToDeleteRows = False
        Me.GridPontosGV.AllowUserToOrderColumns = True
        Me.GridPontosGV.AllowUserToResizeColumns = False
        Me.GridPontosGV.AllowUserToResizeRows = False
        Me.GridPontosGV.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.True
        Me.GridPontosGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridPontosGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridPontosGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Coluna1, Me.Coluna2, Me.Coluna3, Me.Coluna4})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridPontosGV.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridPontosGV.GridColor = System.Drawing.Color.DimGray
        Me.GridPontosGV.Location = New System.Drawing.Point(9, 34)
        Me.GridPontosGV.Name = "GridPontosGV"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.True
        Me.GridPontosGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridPontosGV.RowHeadersVisible = False
        Me.GridPontosGV.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridPontosGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridPontosGV.Size = New System.Drawing.Size(439, 315)
        Me.GridPontosGV.TabIndex = 67
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Distância (m)"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 107
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Profundidade (m)"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 107
        '
        'Coluna3
        '
        Me.Coluna3.HeaderText = "Velocidade (m/s)"
        Me.Coluna3.Name = "Coluna3"
        Me.Coluna3.ReadOnly = True
        Me.Coluna3.Width = 107
        '
        'Coluna4
        '
        Me.Coluna4.HeaderText = "Froude"
        Me.Coluna4.Name = "Coluna4"
        Me.Coluna4.ReadOnly = True
        Me.Coluna4.Width = 107
        '
        'fragv_4
        '
        Me.fragv_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fragv_4.Controls.Add(Me.cmdgv_vizualizar)
        Me.fragv_4.Controls.Add(Me.cmdgv_terminar)
        Me.fragv_4.Controls.Add(Me.cmdgv_Relatório)
        Me.fragv_4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fragv_4.ForeColor = System.Drawing.Color.MediumBlue
        Me.fragv_4.Location = New System.Drawing.Point(8, 375)
        Me.fragv_4.Name = "fragv_4"
        Me.fragv_4.Padding = New System.Windows.Forms.Padding(0)
        Me.fragv_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fragv_4.Size = New System.Drawing.Size(456, 88)
        Me.fragv_4.TabIndex = 3
        Me.fragv_4.TabStop = False
        Me.fragv_4.Text = "Comandos"
        '
        'cmdgv_vizualizar
        '
        Me.cmdgv_vizualizar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdgv_vizualizar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdgv_vizualizar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgv_vizualizar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdgv_vizualizar.Location = New System.Drawing.Point(40, 34)
        Me.cmdgv_vizualizar.Name = "cmdgv_vizualizar"
        Me.cmdgv_vizualizar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdgv_vizualizar.Size = New System.Drawing.Size(112, 30)
        Me.cmdgv_vizualizar.TabIndex = 1
        Me.cmdgv_vizualizar.Text = "&Visualizar"
        Me.cmdgv_vizualizar.UseVisualStyleBackColor = True
        '
        'cmdgv_terminar
        '
        Me.cmdgv_terminar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdgv_terminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdgv_terminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgv_terminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdgv_terminar.Location = New System.Drawing.Point(307, 34)
        Me.cmdgv_terminar.Name = "cmdgv_terminar"
        Me.cmdgv_terminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdgv_terminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdgv_terminar.TabIndex = 3
        Me.cmdgv_terminar.Text = "&Terminar"
        Me.cmdgv_terminar.UseVisualStyleBackColor = True
        '
        'cmdgv_Relatório
        '
        Me.cmdgv_Relatório.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdgv_Relatório.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdgv_Relatório.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgv_Relatório.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdgv_Relatório.Location = New System.Drawing.Point(174, 34)
        Me.cmdgv_Relatório.Name = "cmdgv_Relatório"
        Me.cmdgv_Relatório.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdgv_Relatório.Size = New System.Drawing.Size(112, 30)
        Me.cmdgv_Relatório.TabIndex = 2
        Me.cmdgv_Relatório.Text = "&Relatório"
        Me.cmdgv_Relatório.UseVisualStyleBackColor = True
        '
        '_SSTabgv_TabPage2
        '
        Me._SSTabgv_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabgv_TabPage2.Controls.Add(Me.GroupBox2)
        Me._SSTabgv_TabPage2.Controls.Add(Me.fragv_8)
        Me._SSTabgv_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTabgv_TabPage2.Name = "_SSTabgv_TabPage2"
        Me._SSTabgv_TabPage2.Size = New System.Drawing.Size(473, 471)
        Me._SSTabgv_TabPage2.TabIndex = 2
        Me._SSTabgv_TabPage2.Text = "Visualização"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdgv_terminar2)
        Me.GroupBox2.Controls.Add(Me.cmdgv_relatório2)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(7, 375)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(457, 88)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdgv_terminar2
        '
        Me.cmdgv_terminar2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdgv_terminar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdgv_terminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgv_terminar2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdgv_terminar2.Location = New System.Drawing.Point(237, 34)
        Me.cmdgv_terminar2.Name = "cmdgv_terminar2"
        Me.cmdgv_terminar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdgv_terminar2.Size = New System.Drawing.Size(112, 30)
        Me.cmdgv_terminar2.TabIndex = 2
        Me.cmdgv_terminar2.Text = "&Terminar"
        Me.cmdgv_terminar2.UseVisualStyleBackColor = True
        '
        'cmdgv_relatório2
        '
        Me.cmdgv_relatório2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdgv_relatório2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdgv_relatório2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgv_relatório2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdgv_relatório2.Location = New System.Drawing.Point(107, 34)
        Me.cmdgv_relatório2.Name = "cmdgv_relatório2"
        Me.cmdgv_relatório2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdgv_relatório2.Size = New System.Drawing.Size(112, 30)
        Me.cmdgv_relatório2.TabIndex = 1
        Me.cmdgv_relatório2.Text = "R&elatório"
        Me.cmdgv_relatório2.UseVisualStyleBackColor = True
        '
        'fragv_8
        '
        Me.fragv_8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fragv_8.Controls.Add(Me.Label12)
        Me.fragv_8.Controls.Add(Me.Label11)
        Me.fragv_8.Controls.Add(Me.Label10)
        Me.fragv_8.Controls.Add(Me.Label9)
        Me.fragv_8.Controls.Add(Me.Label8)
        Me.fragv_8.Controls.Add(Me.Label7)
        Me.fragv_8.Controls.Add(Me.Label6)
        Me.fragv_8.Controls.Add(Me.Label5)
        Me.fragv_8.Controls.Add(Me.grafico)
        Me.fragv_8.Controls.Add(Me.lblgv_tipocurva)
        Me.fragv_8.Controls.Add(Me.lblgv_curva)
        Me.fragv_8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fragv_8.ForeColor = System.Drawing.Color.MediumBlue
        Me.fragv_8.Location = New System.Drawing.Point(7, 2)
        Me.fragv_8.Name = "fragv_8"
        Me.fragv_8.Padding = New System.Windows.Forms.Padding(0)
        Me.fragv_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fragv_8.Size = New System.Drawing.Size(457, 367)
        Me.fragv_8.TabIndex = 0
        Me.fragv_8.TabStop = False
        Me.fragv_8.Text = "Gráfico"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(12, 271)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(430, 33)
        Me.Label12.TabIndex = 58
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Firebrick
        Me.Label11.Location = New System.Drawing.Point(291, 298)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 21)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "●"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.MediumAquamarine
        Me.Label10.Location = New System.Drawing.Point(128, 298)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 21)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "●"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 298)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 21)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "●"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(306, 300)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(141, 19)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Profundidade Crítica"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(143, 300)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 19)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "Profundidade Normal"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(27, 300)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 19)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "Linha d'água"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(149, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(159, 21)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Perfil da Linha d'água"
        '
        'grafico
        '
        Me.grafico.BorderSkin.BackColor = System.Drawing.Color.White
        Me.grafico.BorderSkin.BorderColor = System.Drawing.Color.Maroon
        ChartArea1.BorderColor = System.Drawing.Color.White
        ChartArea1.Name = "ChartArea1"
        Me.grafico.ChartAreas.Add(ChartArea1)
        Legend1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Legend1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend1"
        Me.grafico.Legends.Add(Legend1)
        Me.grafico.Location = New System.Drawing.Point(16, 59)
        Me.grafico.Name = "grafico"
        Me.grafico.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.None
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.grafico.Series.Add(Series1)
        Me.grafico.Size = New System.Drawing.Size(426, 242)
        Me.grafico.TabIndex = 50
        Me.grafico.Text = "Chart1"
        '
        'lblgv_tipocurva
        '
        Me.lblgv_tipocurva.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblgv_tipocurva.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgv_tipocurva.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgv_tipocurva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgv_tipocurva.Location = New System.Drawing.Point(216, 327)
        Me.lblgv_tipocurva.Name = "lblgv_tipocurva"
        Me.lblgv_tipocurva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgv_tipocurva.Size = New System.Drawing.Size(57, 20)
        Me.lblgv_tipocurva.TabIndex = 49
        Me.lblgv_tipocurva.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblgv_curva
        '
        Me.lblgv_curva.AutoSize = True
        Me.lblgv_curva.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblgv_curva.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblgv_curva.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgv_curva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblgv_curva.Location = New System.Drawing.Point(170, 328)
        Me.lblgv_curva.Name = "lblgv_curva"
        Me.lblgv_curva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblgv_curva.Size = New System.Drawing.Size(52, 19)
        Me.lblgv_curva.TabIndex = 48
        Me.lblgv_curva.Text = "Curva:"
        Me.lblgv_curva.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_SSTabgv_TabPage3
        '
        Me._SSTabgv_TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabgv_TabPage3.Controls.Add(Me.fragv_12)
        Me._SSTabgv_TabPage3.Controls.Add(Me.fragv_10)
        Me._SSTabgv_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTabgv_TabPage3.Name = "_SSTabgv_TabPage3"
        Me._SSTabgv_TabPage3.Size = New System.Drawing.Size(473, 471)
        Me._SSTabgv_TabPage3.TabIndex = 3
        Me._SSTabgv_TabPage3.Text = "Relatório"
        '
        'fragv_12
        '
        Me.fragv_12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fragv_12.Controls.Add(Me.cmdExcel)
        Me.fragv_12.Controls.Add(Me.cmdgv_terminar3)
        Me.fragv_12.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fragv_12.ForeColor = System.Drawing.Color.MediumBlue
        Me.fragv_12.Location = New System.Drawing.Point(8, 397)
        Me.fragv_12.Name = "fragv_12"
        Me.fragv_12.Padding = New System.Windows.Forms.Padding(0)
        Me.fragv_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fragv_12.Size = New System.Drawing.Size(456, 66)
        Me.fragv_12.TabIndex = 1
        Me.fragv_12.TabStop = False
        Me.fragv_12.Text = "Comandos"
        '
        'cmdExcel
        '
        Me.cmdExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExcel.Location = New System.Drawing.Point(124, 24)
        Me.cmdExcel.Name = "cmdExcel"
        Me.cmdExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdExcel.TabIndex = 2
        Me.cmdExcel.Text = "Exportar para Excel"
        Me.cmdExcel.UseVisualStyleBackColor = True
        '
        'cmdgv_terminar3
        '
        Me.cmdgv_terminar3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdgv_terminar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdgv_terminar3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdgv_terminar3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdgv_terminar3.Location = New System.Drawing.Point(242, 24)
        Me.cmdgv_terminar3.Name = "cmdgv_terminar3"
        Me.cmdgv_terminar3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdgv_terminar3.Size = New System.Drawing.Size(112, 30)
        Me.cmdgv_terminar3.TabIndex = 3
        Me.cmdgv_terminar3.Text = "&Terminar"
        Me.cmdgv_terminar3.UseVisualStyleBackColor = True
        '
        'fragv_10
        '
        Me.fragv_10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fragv_10.Controls.Add(Me.Label4)
        Me.fragv_10.Controls.Add(Me.Label3)
        Me.fragv_10.Controls.Add(Me.Label2)
        Me.fragv_10.Controls.Add(Me.Label1)
        Me.fragv_10.Controls.Add(Me.GridRelatorioPontos)
        Me.fragv_10.Controls.Add(Me.lblEntradaDados)
        Me.fragv_10.Controls.Add(Me.GridRelatorioDados)
        Me.fragv_10.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fragv_10.ForeColor = System.Drawing.Color.MediumBlue
        Me.fragv_10.Location = New System.Drawing.Point(6, 3)
        Me.fragv_10.Name = "fragv_10"
        Me.fragv_10.Padding = New System.Windows.Forms.Padding(0)
        Me.fragv_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fragv_10.Size = New System.Drawing.Size(458, 388)
        Me.fragv_10.TabIndex = 42
        Me.fragv_10.TabStop = False
        Me.fragv_10.Text = "Relatório:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(326, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(117, 22)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Froude"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(223, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(105, 22)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Velocidade (m/s)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(120, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(106, 22)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Profundidade (m)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 192)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(106, 22)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Distância (m)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridRelatorioPontos
        '
        Me.GridRelatorioPontos.AllowUserToAddRows = False
        Me.GridRelatorioPontos.AllowUserToDeleteRows = False
        Me.GridRelatorioPontos.AllowUserToOrderColumns = True
        Me.GridRelatorioPontos.AllowUserToResizeColumns = False
        Me.GridRelatorioPontos.AllowUserToResizeRows = False
        Me.GridRelatorioPontos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.True
        Me.GridRelatorioPontos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridRelatorioPontos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioPontos.ColumnHeadersVisible = False
        Me.GridRelatorioPontos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioPontos.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridRelatorioPontos.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioPontos.Location = New System.Drawing.Point(16, 213)
        Me.GridRelatorioPontos.Name = "GridRelatorioPontos"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.True
        Me.GridRelatorioPontos.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridRelatorioPontos.RowHeadersVisible = False
        Me.GridRelatorioPontos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioPontos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioPontos.Size = New System.Drawing.Size(427, 166)
        Me.GridRelatorioPontos.TabIndex = 70
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 103
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 103
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 103
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 103
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(16, 28)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(427, 60)
        Me.lblEntradaDados.TabIndex = 69
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seções Regulares - V" & _
            "ariado - Gradualmente"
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
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.True
        Me.GridRelatorioDados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridRelatorioDados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioDados.ColumnHeadersVisible = False
        Me.GridRelatorioDados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(16, 87)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.True
        Me.GridRelatorioDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(427, 99)
        Me.GridRelatorioDados.TabIndex = 68
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Coluna1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 300
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 110
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
        Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
        '
        'Timer1
        '
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Velocidade (m/s)"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 107
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Froude"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 107
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 103
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 103
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 103
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 103
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Coluna1"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 300
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 110
        '
        'frmGVariado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.cmdgv_cancelar
        Me.ClientSize = New System.Drawing.Size(481, 498)
        Me.Controls.Add(Me.SSTabgv)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 23)
        Me.MaximizeBox = False
        Me.Name = "frmGVariado"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seções Regulares - Variado - Gradualmente"
        Me.SSTabgv.ResumeLayout(False)
        Me._SSTabgv_TabPage0.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.fragv_1.ResumeLayout(False)
        Me.fragv_1.PerformLayout()
        Me.fragv_2.ResumeLayout(False)
        Me.fragv_2.PerformLayout()
        Me._SSTabgv_TabPage1.ResumeLayout(False)
        Me.fragv_3.ResumeLayout(False)
        CType(Me.GridPontosGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fragv_4.ResumeLayout(False)
        Me._SSTabgv_TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.fragv_8.ResumeLayout(False)
        Me.fragv_8.PerformLayout()
        CType(Me.grafico, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTabgv_TabPage3.ResumeLayout(False)
        Me.fragv_12.ResumeLayout(False)
        Me.fragv_10.ResumeLayout(False)
        CType(Me.GridRelatorioPontos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
