<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaciasEmEnrocamento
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaciasEmEnrocamento))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.SSTabBaciasEnrocamento = New System.Windows.Forms.TabControl
        Me._SSTabBaciasEnrocamento_TabPage0 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.frameEntradaDados = New System.Windows.Forms.GroupBox
        Me.cmdYeHelp = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdOk = New System.Windows.Forms.Button
        Me.cmdCancelar = New System.Windows.Forms.Button
        Me.cmdCalcular = New System.Windows.Forms.Button
        Me.txtProfMontante = New System.Windows.Forms.TextBox
        Me.txtDiamentroMedioEnrocamento = New System.Windows.Forms.TextBox
        Me.txtNivelAguaJusante = New System.Windows.Forms.TextBox
        Me.txtVelocidadeMontante = New System.Windows.Forms.TextBox
        Me.txtLarguraMontante = New System.Windows.Forms.TextBox
        Me.lblD50 = New System.Windows.Forms.Label
        Me.lblV0 = New System.Windows.Forms.Label
        Me.lblYe = New System.Windows.Forms.Label
        Me.lblVelocidadeMontante = New System.Windows.Forms.Label
        Me.lblNivelAguaJusante = New System.Windows.Forms.Label
        Me.lblDiamentroMedioEnrocamento = New System.Windows.Forms.Label
        Me.lblProfMontante = New System.Windows.Forms.Label
        Me.lblLarguraMontante = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdTiposCurva = New System.Windows.Forms.Button
        Me.optEnvelopeCurve = New System.Windows.Forms.RadioButton
        Me.optBestFitCurve = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdInfo = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me._SSTabBaciasEnrocamento_TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cmdTerminar = New System.Windows.Forms.Button
        Me.cmdRelatorio = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblDMinResp = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblD50Resp = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.lblEspessuraHorizontalResp = New System.Windows.Forms.Label
        Me.lblEspessuraInclinadoResp = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblWbResp = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblLAResp = New System.Windows.Forms.Label
        Me.lblLbAdotadoResp = New System.Windows.Forms.Label
        Me.lblLsAdotadoResp = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblhsD50Resp = New System.Windows.Forms.Label
        Me.lblhsD50 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblhsResp = New System.Windows.Forms.Label
        Me.lblhs = New System.Windows.Forms.Label
        Me.lblFrResp = New System.Windows.Forms.Label
        Me.lblFr = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblD50YeResp = New System.Windows.Forms.Label
        Me.lblC0Resp = New System.Windows.Forms.Label
        Me.lblD50Ye = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblC0 = New System.Windows.Forms.Label
        Me.lblmax = New System.Windows.Forms.Label
        Me.lblDmaxResp = New System.Windows.Forms.Label
        Me.lblDmax = New System.Windows.Forms.Label
        Me._SSTabBaciasEnrocamento_TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblEntradaDados = New System.Windows.Forms.Label
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdTerminar2 = New System.Windows.Forms.Button
        Me.cmdExportarExcel = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SSTabBaciasEnrocamento.SuspendLayout()
        Me._SSTabBaciasEnrocamento_TabPage0.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frameEntradaDados.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me._SSTabBaciasEnrocamento_TabPage1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me._SSTabBaciasEnrocamento_TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SSTabBaciasEnrocamento
        '
        Me.SSTabBaciasEnrocamento.Controls.Add(Me._SSTabBaciasEnrocamento_TabPage0)
        Me.SSTabBaciasEnrocamento.Controls.Add(Me._SSTabBaciasEnrocamento_TabPage1)
        Me.SSTabBaciasEnrocamento.Controls.Add(Me._SSTabBaciasEnrocamento_TabPage2)
        Me.SSTabBaciasEnrocamento.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTabBaciasEnrocamento.Location = New System.Drawing.Point(0, 0)
        Me.SSTabBaciasEnrocamento.Name = "SSTabBaciasEnrocamento"
        Me.SSTabBaciasEnrocamento.SelectedIndex = 0
        Me.SSTabBaciasEnrocamento.Size = New System.Drawing.Size(918, 554)
        Me.SSTabBaciasEnrocamento.TabIndex = 0
        '
        '_SSTabBaciasEnrocamento_TabPage0
        '
        Me._SSTabBaciasEnrocamento_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBaciasEnrocamento_TabPage0.Controls.Add(Me.GroupBox8)
        Me._SSTabBaciasEnrocamento_TabPage0.Controls.Add(Me.frameEntradaDados)
        Me._SSTabBaciasEnrocamento_TabPage0.Controls.Add(Me.GroupBox2)
        Me._SSTabBaciasEnrocamento_TabPage0.Controls.Add(Me.GroupBox1)
        Me._SSTabBaciasEnrocamento_TabPage0.Location = New System.Drawing.Point(4, 27)
        Me._SSTabBaciasEnrocamento_TabPage0.Name = "_SSTabBaciasEnrocamento_TabPage0"
        Me._SSTabBaciasEnrocamento_TabPage0.Padding = New System.Windows.Forms.Padding(3)
        Me._SSTabBaciasEnrocamento_TabPage0.Size = New System.Drawing.Size(910, 523)
        Me._SSTabBaciasEnrocamento_TabPage0.TabIndex = 0
        Me._SSTabBaciasEnrocamento_TabPage0.Text = "Dados"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox3)
        Me.GroupBox8.Controls.Add(Me.PictureBox4)
        Me.GroupBox8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox8.Location = New System.Drawing.Point(465, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(436, 509)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Visualização"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(7, 278)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(426, 209)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(7, 33)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(425, 201)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'frameEntradaDados
        '
        Me.frameEntradaDados.Controls.Add(Me.cmdYeHelp)
        Me.frameEntradaDados.Controls.Add(Me.Label11)
        Me.frameEntradaDados.Controls.Add(Me.ProgressBar1)
        Me.frameEntradaDados.Controls.Add(Me.cmdOk)
        Me.frameEntradaDados.Controls.Add(Me.cmdCancelar)
        Me.frameEntradaDados.Controls.Add(Me.cmdCalcular)
        Me.frameEntradaDados.Controls.Add(Me.txtProfMontante)
        Me.frameEntradaDados.Controls.Add(Me.txtDiamentroMedioEnrocamento)
        Me.frameEntradaDados.Controls.Add(Me.txtNivelAguaJusante)
        Me.frameEntradaDados.Controls.Add(Me.txtVelocidadeMontante)
        Me.frameEntradaDados.Controls.Add(Me.txtLarguraMontante)
        Me.frameEntradaDados.Controls.Add(Me.lblD50)
        Me.frameEntradaDados.Controls.Add(Me.lblV0)
        Me.frameEntradaDados.Controls.Add(Me.lblYe)
        Me.frameEntradaDados.Controls.Add(Me.lblVelocidadeMontante)
        Me.frameEntradaDados.Controls.Add(Me.lblNivelAguaJusante)
        Me.frameEntradaDados.Controls.Add(Me.lblDiamentroMedioEnrocamento)
        Me.frameEntradaDados.Controls.Add(Me.lblProfMontante)
        Me.frameEntradaDados.Controls.Add(Me.lblLarguraMontante)
        Me.frameEntradaDados.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameEntradaDados.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameEntradaDados.Location = New System.Drawing.Point(8, 162)
        Me.frameEntradaDados.Name = "frameEntradaDados"
        Me.frameEntradaDados.Size = New System.Drawing.Size(451, 353)
        Me.frameEntradaDados.TabIndex = 2
        Me.frameEntradaDados.TabStop = False
        Me.frameEntradaDados.Text = "Dados Necessários"
        '
        'cmdYeHelp
        '
        Me.cmdYeHelp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdYeHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdYeHelp.Enabled = False
        Me.cmdYeHelp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdYeHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdYeHelp.Image = CType(resources.GetObject("cmdYeHelp.Image"), System.Drawing.Image)
        Me.cmdYeHelp.Location = New System.Drawing.Point(419, 68)
        Me.cmdYeHelp.Name = "cmdYeHelp"
        Me.cmdYeHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdYeHelp.Size = New System.Drawing.Size(26, 25)
        Me.cmdYeHelp.TabIndex = 70
        Me.cmdYeHelp.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(173, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 14)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "0"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(115, 266)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(230, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 17
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOk.Location = New System.Drawing.Point(190, 295)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOk.Size = New System.Drawing.Size(84, 23)
        Me.cmdOk.TabIndex = 6
        Me.cmdOk.Text = "&Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmdCancelar
        '
        Me.cmdCancelar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancelar.Location = New System.Drawing.Point(233, 230)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdCancelar.TabIndex = 7
        Me.cmdCancelar.Text = "&Cancelar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cmdCalcular
        '
        Me.cmdCalcular.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdCalcular.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCalcular.Location = New System.Drawing.Point(115, 230)
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCalcular.Size = New System.Drawing.Size(112, 30)
        Me.cmdCalcular.TabIndex = 5
        Me.cmdCalcular.Text = "C&alcular"
        Me.cmdCalcular.UseVisualStyleBackColor = True
        '
        'txtProfMontante
        '
        Me.txtProfMontante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProfMontante.Location = New System.Drawing.Point(305, 66)
        Me.txtProfMontante.Name = "txtProfMontante"
        Me.txtProfMontante.Size = New System.Drawing.Size(111, 27)
        Me.txtProfMontante.TabIndex = 1
        '
        'txtDiamentroMedioEnrocamento
        '
        Me.txtDiamentroMedioEnrocamento.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiamentroMedioEnrocamento.Location = New System.Drawing.Point(305, 97)
        Me.txtDiamentroMedioEnrocamento.Name = "txtDiamentroMedioEnrocamento"
        Me.txtDiamentroMedioEnrocamento.Size = New System.Drawing.Size(111, 27)
        Me.txtDiamentroMedioEnrocamento.TabIndex = 2
        '
        'txtNivelAguaJusante
        '
        Me.txtNivelAguaJusante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNivelAguaJusante.Location = New System.Drawing.Point(305, 128)
        Me.txtNivelAguaJusante.Name = "txtNivelAguaJusante"
        Me.txtNivelAguaJusante.Size = New System.Drawing.Size(111, 27)
        Me.txtNivelAguaJusante.TabIndex = 3
        '
        'txtVelocidadeMontante
        '
        Me.txtVelocidadeMontante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVelocidadeMontante.Location = New System.Drawing.Point(305, 160)
        Me.txtVelocidadeMontante.Name = "txtVelocidadeMontante"
        Me.txtVelocidadeMontante.Size = New System.Drawing.Size(111, 27)
        Me.txtVelocidadeMontante.TabIndex = 4
        '
        'txtLarguraMontante
        '
        Me.txtLarguraMontante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLarguraMontante.Location = New System.Drawing.Point(305, 35)
        Me.txtLarguraMontante.Name = "txtLarguraMontante"
        Me.txtLarguraMontante.Size = New System.Drawing.Size(111, 27)
        Me.txtLarguraMontante.TabIndex = 0
        '
        'lblD50
        '
        Me.lblD50.AutoSize = True
        Me.lblD50.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD50.ForeColor = System.Drawing.Color.Black
        Me.lblD50.Location = New System.Drawing.Point(256, 109)
        Me.lblD50.Name = "lblD50"
        Me.lblD50.Size = New System.Drawing.Size(19, 14)
        Me.lblD50.TabIndex = 8
        Me.lblD50.Text = "50"
        '
        'lblV0
        '
        Me.lblV0.AutoSize = True
        Me.lblV0.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblV0.ForeColor = System.Drawing.Color.Black
        Me.lblV0.Location = New System.Drawing.Point(191, 174)
        Me.lblV0.Name = "lblV0"
        Me.lblV0.Size = New System.Drawing.Size(13, 14)
        Me.lblV0.TabIndex = 7
        Me.lblV0.Text = "0"
        '
        'lblYe
        '
        Me.lblYe.AutoSize = True
        Me.lblYe.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYe.ForeColor = System.Drawing.Color.Black
        Me.lblYe.Location = New System.Drawing.Point(204, 82)
        Me.lblYe.Name = "lblYe"
        Me.lblYe.Size = New System.Drawing.Size(14, 14)
        Me.lblYe.TabIndex = 5
        Me.lblYe.Text = "e"
        '
        'lblVelocidadeMontante
        '
        Me.lblVelocidadeMontante.AutoSize = True
        Me.lblVelocidadeMontante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeMontante.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeMontante.Location = New System.Drawing.Point(15, 167)
        Me.lblVelocidadeMontante.Name = "lblVelocidadeMontante"
        Me.lblVelocidadeMontante.Size = New System.Drawing.Size(228, 19)
        Me.lblVelocidadeMontante.TabIndex = 4
        Me.lblVelocidadeMontante.Text = "Velocidade a Montante - V   (m/s)"
        '
        'lblNivelAguaJusante
        '
        Me.lblNivelAguaJusante.AutoSize = True
        Me.lblNivelAguaJusante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNivelAguaJusante.ForeColor = System.Drawing.Color.Black
        Me.lblNivelAguaJusante.Location = New System.Drawing.Point(15, 136)
        Me.lblNivelAguaJusante.Name = "lblNivelAguaJusante"
        Me.lblNivelAguaJusante.Size = New System.Drawing.Size(225, 19)
        Me.lblNivelAguaJusante.TabIndex = 3
        Me.lblNivelAguaJusante.Text = "Nível de Água a Jusante - TW (m)"
        '
        'lblDiamentroMedioEnrocamento
        '
        Me.lblDiamentroMedioEnrocamento.AutoSize = True
        Me.lblDiamentroMedioEnrocamento.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiamentroMedioEnrocamento.ForeColor = System.Drawing.Color.Black
        Me.lblDiamentroMedioEnrocamento.Location = New System.Drawing.Point(15, 105)
        Me.lblDiamentroMedioEnrocamento.Name = "lblDiamentroMedioEnrocamento"
        Me.lblDiamentroMedioEnrocamento.Size = New System.Drawing.Size(288, 19)
        Me.lblDiamentroMedioEnrocamento.TabIndex = 2
        Me.lblDiamentroMedioEnrocamento.Text = "Diâmetro Médio do Enrocamento - D     (m)"
        '
        'lblProfMontante
        '
        Me.lblProfMontante.AutoSize = True
        Me.lblProfMontante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfMontante.ForeColor = System.Drawing.Color.Black
        Me.lblProfMontante.Location = New System.Drawing.Point(15, 74)
        Me.lblProfMontante.Name = "lblProfMontante"
        Me.lblProfMontante.Size = New System.Drawing.Size(232, 19)
        Me.lblProfMontante.TabIndex = 1
        Me.lblProfMontante.Text = "Profundidade a Montante - y    (m)"
        '
        'lblLarguraMontante
        '
        Me.lblLarguraMontante.AutoSize = True
        Me.lblLarguraMontante.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraMontante.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraMontante.Location = New System.Drawing.Point(15, 43)
        Me.lblLarguraMontante.Name = "lblLarguraMontante"
        Me.lblLarguraMontante.Size = New System.Drawing.Size(198, 19)
        Me.lblLarguraMontante.TabIndex = 0
        Me.lblLarguraMontante.Text = "Largura a Montante - W   (m)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdTiposCurva)
        Me.GroupBox2.Controls.Add(Me.optEnvelopeCurve)
        Me.GroupBox2.Controls.Add(Me.optBestFitCurve)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 77)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(451, 79)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Curva de Ajuste para a Condição de Jusante da Bacia"
        '
        'cmdTiposCurva
        '
        Me.cmdTiposCurva.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdTiposCurva.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTiposCurva.Enabled = False
        Me.cmdTiposCurva.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTiposCurva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTiposCurva.Image = CType(resources.GetObject("cmdTiposCurva.Image"), System.Drawing.Image)
        Me.cmdTiposCurva.Location = New System.Drawing.Point(408, 38)
        Me.cmdTiposCurva.Name = "cmdTiposCurva"
        Me.cmdTiposCurva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTiposCurva.Size = New System.Drawing.Size(26, 25)
        Me.cmdTiposCurva.TabIndex = 69
        Me.cmdTiposCurva.UseVisualStyleBackColor = False
        '
        'optEnvelopeCurve
        '
        Me.optEnvelopeCurve.AutoSize = True
        Me.optEnvelopeCurve.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEnvelopeCurve.ForeColor = System.Drawing.Color.Black
        Me.optEnvelopeCurve.Location = New System.Drawing.Point(259, 41)
        Me.optEnvelopeCurve.Name = "optEnvelopeCurve"
        Me.optEnvelopeCurve.Size = New System.Drawing.Size(123, 22)
        Me.optEnvelopeCurve.TabIndex = 1
        Me.optEnvelopeCurve.TabStop = True
        Me.optEnvelopeCurve.Text = "Envelope Curve"
        Me.optEnvelopeCurve.UseVisualStyleBackColor = True
        '
        'optBestFitCurve
        '
        Me.optBestFitCurve.AutoSize = True
        Me.optBestFitCurve.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBestFitCurve.ForeColor = System.Drawing.Color.Black
        Me.optBestFitCurve.Location = New System.Drawing.Point(19, 41)
        Me.optBestFitCurve.Name = "optBestFitCurve"
        Me.optBestFitCurve.Size = New System.Drawing.Size(111, 22)
        Me.optBestFitCurve.TabIndex = 0
        Me.optBestFitCurve.TabStop = True
        Me.optBestFitCurve.Text = "Best Fit Curve"
        Me.optBestFitCurve.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdInfo)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(451, 65)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Referência"
        '
        'cmdInfo
        '
        Me.cmdInfo.Image = CType(resources.GetObject("cmdInfo.Image"), System.Drawing.Image)
        Me.cmdInfo.Location = New System.Drawing.Point(390, 18)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.Size = New System.Drawing.Size(44, 40)
        Me.cmdInfo.TabIndex = 2
        Me.cmdInfo.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(9, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(360, 36)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "As metodologias adotadas para a formulação dos cálculos foram preconizadas pelo s" & _
            "oftware HEC - 14 (2006)"
        '
        '_SSTabBaciasEnrocamento_TabPage1
        '
        Me._SSTabBaciasEnrocamento_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBaciasEnrocamento_TabPage1.Controls.Add(Me.GroupBox7)
        Me._SSTabBaciasEnrocamento_TabPage1.Controls.Add(Me.GroupBox6)
        Me._SSTabBaciasEnrocamento_TabPage1.Controls.Add(Me.GroupBox5)
        Me._SSTabBaciasEnrocamento_TabPage1.Location = New System.Drawing.Point(4, 27)
        Me._SSTabBaciasEnrocamento_TabPage1.Name = "_SSTabBaciasEnrocamento_TabPage1"
        Me._SSTabBaciasEnrocamento_TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me._SSTabBaciasEnrocamento_TabPage1.Size = New System.Drawing.Size(910, 523)
        Me._SSTabBaciasEnrocamento_TabPage1.TabIndex = 1
        Me._SSTabBaciasEnrocamento_TabPage1.Text = "Resultados"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.PictureBox2)
        Me.GroupBox7.Controls.Add(Me.PictureBox1)
        Me.GroupBox7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox7.Location = New System.Drawing.Point(375, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(526, 509)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Visualização"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(13, 254)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(501, 247)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(501, 224)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdTerminar)
        Me.GroupBox6.Controls.Add(Me.cmdRelatorio)
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox6.Location = New System.Drawing.Point(8, 405)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(361, 110)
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
        Me.cmdTerminar.Location = New System.Drawing.Point(196, 48)
        Me.cmdTerminar.Name = "cmdTerminar"
        Me.cmdTerminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTerminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar.TabIndex = 9
        Me.cmdTerminar.Text = "Terminar"
        Me.cmdTerminar.UseVisualStyleBackColor = True
        '
        'cmdRelatorio
        '
        Me.cmdRelatorio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdRelatorio.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRelatorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRelatorio.Location = New System.Drawing.Point(49, 48)
        Me.cmdRelatorio.Name = "cmdRelatorio"
        Me.cmdRelatorio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRelatorio.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio.TabIndex = 8
        Me.cmdRelatorio.Text = "Relatório"
        Me.cmdRelatorio.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.lblDMinResp)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.lblD50Resp)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.lblEspessuraHorizontalResp)
        Me.GroupBox5.Controls.Add(Me.lblEspessuraInclinadoResp)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.lblWbResp)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.lblLAResp)
        Me.GroupBox5.Controls.Add(Me.lblLbAdotadoResp)
        Me.GroupBox5.Controls.Add(Me.lblLsAdotadoResp)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.lblhsD50Resp)
        Me.GroupBox5.Controls.Add(Me.lblhsD50)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.lblhsResp)
        Me.GroupBox5.Controls.Add(Me.lblhs)
        Me.GroupBox5.Controls.Add(Me.lblFrResp)
        Me.GroupBox5.Controls.Add(Me.lblFr)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.lblD50YeResp)
        Me.GroupBox5.Controls.Add(Me.lblC0Resp)
        Me.GroupBox5.Controls.Add(Me.lblD50Ye)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.lblC0)
        Me.GroupBox5.Controls.Add(Me.lblmax)
        Me.GroupBox5.Controls.Add(Me.lblDmaxResp)
        Me.GroupBox5.Controls.Add(Me.lblDmax)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox5.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(361, 393)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Resultados"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(22, 75)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 15)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "min"
        '
        'lblDMinResp
        '
        Me.lblDMinResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblDMinResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDMinResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDMinResp.ForeColor = System.Drawing.Color.Black
        Me.lblDMinResp.Location = New System.Drawing.Point(84, 63)
        Me.lblDMinResp.Name = "lblDMinResp"
        Me.lblDMinResp.Size = New System.Drawing.Size(69, 23)
        Me.lblDMinResp.TabIndex = 54
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(9, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(69, 19)
        Me.Label19.TabIndex = 53
        Me.Label19.Text = "D       (m)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(22, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 15)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "50"
        '
        'lblD50Resp
        '
        Me.lblD50Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD50Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblD50Resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD50Resp.ForeColor = System.Drawing.Color.Black
        Me.lblD50Resp.Location = New System.Drawing.Point(84, 96)
        Me.lblD50Resp.Name = "lblD50Resp"
        Me.lblD50Resp.Size = New System.Drawing.Size(69, 23)
        Me.lblD50Resp.TabIndex = 51
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(9, 100)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 19)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "D       (m)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 333)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(266, 18)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Espessura Adotada - Fundo Horizontal (m)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 299)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(259, 18)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "Espessura Adotada - Fundo Inclinado (m)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(179, 206)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 15)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "A"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(186, 238)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 15)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "B"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(179, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 15)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "B"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(169, 166)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(107, 19)
        Me.Label25.TabIndex = 44
        Me.Label25.Text = "L   adotado (m)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(179, 139)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 15)
        Me.Label27.TabIndex = 43
        Me.Label27.Text = "S"
        '
        'lblEspessuraHorizontalResp
        '
        Me.lblEspessuraHorizontalResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEspessuraHorizontalResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEspessuraHorizontalResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEspessuraHorizontalResp.ForeColor = System.Drawing.Color.Black
        Me.lblEspessuraHorizontalResp.Location = New System.Drawing.Point(285, 328)
        Me.lblEspessuraHorizontalResp.Name = "lblEspessuraHorizontalResp"
        Me.lblEspessuraHorizontalResp.Size = New System.Drawing.Size(69, 23)
        Me.lblEspessuraHorizontalResp.TabIndex = 41
        '
        'lblEspessuraInclinadoResp
        '
        Me.lblEspessuraInclinadoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEspessuraInclinadoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEspessuraInclinadoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEspessuraInclinadoResp.ForeColor = System.Drawing.Color.Black
        Me.lblEspessuraInclinadoResp.Location = New System.Drawing.Point(285, 294)
        Me.lblEspessuraInclinadoResp.Name = "lblEspessuraInclinadoResp"
        Me.lblEspessuraInclinadoResp.Size = New System.Drawing.Size(69, 23)
        Me.lblEspessuraInclinadoResp.TabIndex = 38
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(169, 232)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 19)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "W    (m)"
        '
        'lblWbResp
        '
        Me.lblWbResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblWbResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWbResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWbResp.ForeColor = System.Drawing.Color.Black
        Me.lblWbResp.Location = New System.Drawing.Point(278, 228)
        Me.lblWbResp.Name = "lblWbResp"
        Me.lblWbResp.Size = New System.Drawing.Size(69, 23)
        Me.lblWbResp.TabIndex = 36
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(169, 199)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 19)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "L    (m)"
        '
        'lblLAResp
        '
        Me.lblLAResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLAResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLAResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLAResp.ForeColor = System.Drawing.Color.Black
        Me.lblLAResp.Location = New System.Drawing.Point(278, 195)
        Me.lblLAResp.Name = "lblLAResp"
        Me.lblLAResp.Size = New System.Drawing.Size(69, 23)
        Me.lblLAResp.TabIndex = 31
        '
        'lblLbAdotadoResp
        '
        Me.lblLbAdotadoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLbAdotadoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLbAdotadoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLbAdotadoResp.ForeColor = System.Drawing.Color.Black
        Me.lblLbAdotadoResp.Location = New System.Drawing.Point(278, 162)
        Me.lblLbAdotadoResp.Name = "lblLbAdotadoResp"
        Me.lblLbAdotadoResp.Size = New System.Drawing.Size(69, 23)
        Me.lblLbAdotadoResp.TabIndex = 30
        '
        'lblLsAdotadoResp
        '
        Me.lblLsAdotadoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLsAdotadoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLsAdotadoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLsAdotadoResp.ForeColor = System.Drawing.Color.Black
        Me.lblLsAdotadoResp.Location = New System.Drawing.Point(278, 129)
        Me.lblLsAdotadoResp.Name = "lblLsAdotadoResp"
        Me.lblLsAdotadoResp.Size = New System.Drawing.Size(69, 23)
        Me.lblLsAdotadoResp.TabIndex = 25
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(169, 133)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(107, 19)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "L   adotado (m)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(182, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 15)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "S"
        '
        'lblhsD50Resp
        '
        Me.lblhsD50Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblhsD50Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblhsD50Resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhsD50Resp.ForeColor = System.Drawing.Color.Black
        Me.lblhsD50Resp.Location = New System.Drawing.Point(279, 96)
        Me.lblhsD50Resp.Name = "lblhsD50Resp"
        Me.lblhsD50Resp.Size = New System.Drawing.Size(69, 23)
        Me.lblhsD50Resp.TabIndex = 21
        '
        'lblhsD50
        '
        Me.lblhsD50.AutoSize = True
        Me.lblhsD50.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhsD50.ForeColor = System.Drawing.Color.Black
        Me.lblhsD50.Location = New System.Drawing.Point(169, 100)
        Me.lblhsD50.Name = "lblhsD50"
        Me.lblhsD50.Size = New System.Drawing.Size(53, 19)
        Me.lblhsD50.TabIndex = 20
        Me.lblhsD50.Text = "h    / D"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(182, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "S"
        '
        'lblhsResp
        '
        Me.lblhsResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblhsResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblhsResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhsResp.ForeColor = System.Drawing.Color.Black
        Me.lblhsResp.Location = New System.Drawing.Point(279, 63)
        Me.lblhsResp.Name = "lblhsResp"
        Me.lblhsResp.Size = New System.Drawing.Size(69, 23)
        Me.lblhsResp.TabIndex = 18
        '
        'lblhs
        '
        Me.lblhs.AutoSize = True
        Me.lblhs.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhs.ForeColor = System.Drawing.Color.Black
        Me.lblhs.Location = New System.Drawing.Point(169, 67)
        Me.lblhs.Name = "lblhs"
        Me.lblhs.Size = New System.Drawing.Size(55, 19)
        Me.lblhs.TabIndex = 17
        Me.lblhs.Text = "h    (m)"
        '
        'lblFrResp
        '
        Me.lblFrResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblFrResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFrResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrResp.ForeColor = System.Drawing.Color.Black
        Me.lblFrResp.Location = New System.Drawing.Point(84, 228)
        Me.lblFrResp.Name = "lblFrResp"
        Me.lblFrResp.Size = New System.Drawing.Size(69, 23)
        Me.lblFrResp.TabIndex = 14
        '
        'lblFr
        '
        Me.lblFr.AutoSize = True
        Me.lblFr.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFr.ForeColor = System.Drawing.Color.Black
        Me.lblFr.Location = New System.Drawing.Point(9, 232)
        Me.lblFr.Name = "lblFr"
        Me.lblFr.Size = New System.Drawing.Size(21, 19)
        Me.lblFr.TabIndex = 13
        Me.lblFr.Text = "Fr"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(219, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 15)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "50"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(59, 206)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 15)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "e"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(22, 207)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "50"
        '
        'lblD50YeResp
        '
        Me.lblD50YeResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblD50YeResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblD50YeResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD50YeResp.ForeColor = System.Drawing.Color.Black
        Me.lblD50YeResp.Location = New System.Drawing.Point(84, 195)
        Me.lblD50YeResp.Name = "lblD50YeResp"
        Me.lblD50YeResp.Size = New System.Drawing.Size(69, 23)
        Me.lblD50YeResp.TabIndex = 7
        '
        'lblC0Resp
        '
        Me.lblC0Resp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblC0Resp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblC0Resp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC0Resp.ForeColor = System.Drawing.Color.Black
        Me.lblC0Resp.Location = New System.Drawing.Point(84, 162)
        Me.lblC0Resp.Name = "lblC0Resp"
        Me.lblC0Resp.Size = New System.Drawing.Size(69, 23)
        Me.lblC0Resp.TabIndex = 6
        '
        'lblD50Ye
        '
        Me.lblD50Ye.AutoSize = True
        Me.lblD50Ye.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD50Ye.ForeColor = System.Drawing.Color.Black
        Me.lblD50Ye.Location = New System.Drawing.Point(9, 199)
        Me.lblD50Ye.Name = "lblD50Ye"
        Me.lblD50Ye.Size = New System.Drawing.Size(61, 19)
        Me.lblD50Ye.TabIndex = 5
        Me.lblD50Ye.Text = "D     / Y "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(21, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 15)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "0"
        '
        'lblC0
        '
        Me.lblC0.AutoSize = True
        Me.lblC0.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC0.ForeColor = System.Drawing.Color.Black
        Me.lblC0.Location = New System.Drawing.Point(9, 166)
        Me.lblC0.Name = "lblC0"
        Me.lblC0.Size = New System.Drawing.Size(18, 19)
        Me.lblC0.TabIndex = 3
        Me.lblC0.Text = "C"
        '
        'lblmax
        '
        Me.lblmax.AutoSize = True
        Me.lblmax.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmax.ForeColor = System.Drawing.Color.Black
        Me.lblmax.Location = New System.Drawing.Point(22, 141)
        Me.lblmax.Name = "lblmax"
        Me.lblmax.Size = New System.Drawing.Size(30, 15)
        Me.lblmax.TabIndex = 2
        Me.lblmax.Text = "max"
        '
        'lblDmaxResp
        '
        Me.lblDmaxResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblDmaxResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDmaxResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDmaxResp.ForeColor = System.Drawing.Color.Black
        Me.lblDmaxResp.Location = New System.Drawing.Point(84, 129)
        Me.lblDmaxResp.Name = "lblDmaxResp"
        Me.lblDmaxResp.Size = New System.Drawing.Size(69, 23)
        Me.lblDmaxResp.TabIndex = 1
        '
        'lblDmax
        '
        Me.lblDmax.AutoSize = True
        Me.lblDmax.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDmax.ForeColor = System.Drawing.Color.Black
        Me.lblDmax.Location = New System.Drawing.Point(9, 133)
        Me.lblDmax.Name = "lblDmax"
        Me.lblDmax.Size = New System.Drawing.Size(69, 19)
        Me.lblDmax.TabIndex = 0
        Me.lblDmax.Text = "D       (m)"
        '
        '_SSTabBaciasEnrocamento_TabPage2
        '
        Me._SSTabBaciasEnrocamento_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTabBaciasEnrocamento_TabPage2.Controls.Add(Me.GroupBox4)
        Me._SSTabBaciasEnrocamento_TabPage2.Location = New System.Drawing.Point(4, 27)
        Me._SSTabBaciasEnrocamento_TabPage2.Name = "_SSTabBaciasEnrocamento_TabPage2"
        Me._SSTabBaciasEnrocamento_TabPage2.Size = New System.Drawing.Size(910, 523)
        Me._SSTabBaciasEnrocamento_TabPage2.TabIndex = 2
        Me._SSTabBaciasEnrocamento_TabPage2.Text = "Relatório"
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
        Me.GroupBox4.Size = New System.Drawing.Size(893, 512)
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
        Me.lblEntradaDados.Location = New System.Drawing.Point(221, 33)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(464, 60)
        Me.lblEntradaDados.TabIndex = 61
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento em Degraus - Regime de Es" & _
            "coamento"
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
        Me.GridRelatorioDados.Location = New System.Drawing.Point(221, 91)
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
        Me.GridRelatorioDados.Size = New System.Drawing.Size(464, 347)
        Me.GridRelatorioDados.TabIndex = 60
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 350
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
        Me.cmdTerminar2.Location = New System.Drawing.Point(458, 459)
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
        Me.cmdExportarExcel.Location = New System.Drawing.Point(340, 459)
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
        'frmBaciasEmEnrocamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(917, 552)
        Me.Controls.Add(Me.SSTabBaciasEnrocamento)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmBaciasEmEnrocamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estruturas Hidráulicas - Bacias de Dissipação em Enrocamento"
        Me.SSTabBaciasEnrocamento.ResumeLayout(False)
        Me._SSTabBaciasEnrocamento_TabPage0.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frameEntradaDados.ResumeLayout(False)
        Me.frameEntradaDados.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me._SSTabBaciasEnrocamento_TabPage1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me._SSTabBaciasEnrocamento_TabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
