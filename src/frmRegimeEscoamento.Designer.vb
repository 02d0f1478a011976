<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegimeEscoamento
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegimeEscoamento))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FrameDadosEntrada = New System.Windows.Forms.GroupBox()
        Me.txtComprimentoDegrau = New System.Windows.Forms.TextBox()
        Me.txtLarguraCanal = New System.Windows.Forms.TextBox()
        Me.txtVazao = New System.Windows.Forms.TextBox()
        Me.txtAlturaDegrau = New System.Windows.Forms.TextBox()
        Me.lblComprimentoDegrau = New System.Windows.Forms.Label()
        Me.lblAlturaDegrau = New System.Windows.Forms.Label()
        Me.lblLarguraCanal = New System.Windows.Forms.Label()
        Me.lblVazao = New System.Windows.Forms.Label()
        Me.FrameFaixas = New System.Windows.Forms.GroupBox()
        Me.cmdMostrar = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cmdRelatorio = New System.Windows.Forms.Button()
        Me.lblClassificacaoRegime = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.cmdClassificacao = New System.Windows.Forms.Button()
        Me.lblSkimmingFlow = New System.Windows.Forms.Label()
        Me.lblTransitionFlow = New System.Windows.Forms.Label()
        Me.lblNappeFlow = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblQMinima = New System.Windows.Forms.Label()
        Me.lblFaixasVazoes = New System.Windows.Forms.Label()
        Me.lblQMaxima = New System.Windows.Forms.Label()
        Me.lblQMaxSkim = New System.Windows.Forms.Label()
        Me.lblQMaxTrans = New System.Windows.Forms.Label()
        Me.lblQMaxNappe = New System.Windows.Forms.Label()
        Me.lblQMinSkim = New System.Windows.Forms.Label()
        Me.lblQMinTrans = New System.Windows.Forms.Label()
        Me.lblQMinNappe = New System.Windows.Forms.Label()
        Me.FrameGraficoClassif = New System.Windows.Forms.GroupBox()
        Me.cmdLegenda = New System.Windows.Forms.Button()
        Me.cmdImagens = New System.Windows.Forms.Button()
        Me.condicaoProjeto = New System.Windows.Forms.PictureBox()
        Me.Grafico3 = New System.Windows.Forms.PictureBox()
        Me.Grafico10 = New System.Windows.Forms.PictureBox()
        Me.Grafico2 = New System.Windows.Forms.PictureBox()
        Me.cmdReferencia = New System.Windows.Forms.Button()
        Me.FrameComandos = New System.Windows.Forms.GroupBox()
        Me.cmdLimpar = New System.Windows.Forms.Button()
        Me.cmdCancelar = New System.Windows.Forms.Button()
        Me.cmdCalcular = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblEntradaDados = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdSalvarExcel = New System.Windows.Forms.Button()
        Me.cmdTerminar = New System.Windows.Forms.Button()
        Me.GridRelatorioDados = New System.Windows.Forms.DataGridView()
        Me.Coluna1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Coluna2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridRelatorioResp = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FrameDadosEntrada.SuspendLayout()
        Me.FrameFaixas.SuspendLayout()
        Me.FrameGraficoClassif.SuspendLayout()
        CType(Me.condicaoProjeto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grafico3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grafico10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grafico2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FrameComandos.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridRelatorioResp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FrameDadosEntrada
        '
        Me.FrameDadosEntrada.Controls.Add(Me.txtComprimentoDegrau)
        Me.FrameDadosEntrada.Controls.Add(Me.txtLarguraCanal)
        Me.FrameDadosEntrada.Controls.Add(Me.txtVazao)
        Me.FrameDadosEntrada.Controls.Add(Me.txtAlturaDegrau)
        Me.FrameDadosEntrada.Controls.Add(Me.lblComprimentoDegrau)
        Me.FrameDadosEntrada.Controls.Add(Me.lblAlturaDegrau)
        Me.FrameDadosEntrada.Controls.Add(Me.lblLarguraCanal)
        Me.FrameDadosEntrada.Controls.Add(Me.lblVazao)
        Me.FrameDadosEntrada.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameDadosEntrada.ForeColor = System.Drawing.Color.MediumBlue
        Me.FrameDadosEntrada.Location = New System.Drawing.Point(7, 6)
        Me.FrameDadosEntrada.Name = "FrameDadosEntrada"
        Me.FrameDadosEntrada.Size = New System.Drawing.Size(335, 175)
        Me.FrameDadosEntrada.TabIndex = 1
        Me.FrameDadosEntrada.TabStop = False
        Me.FrameDadosEntrada.Text = "Dados de Entrada"
        '
        'txtComprimentoDegrau
        '
        Me.txtComprimentoDegrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComprimentoDegrau.ForeColor = System.Drawing.Color.Black
        Me.txtComprimentoDegrau.Location = New System.Drawing.Point(242, 131)
        Me.txtComprimentoDegrau.Name = "txtComprimentoDegrau"
        Me.txtComprimentoDegrau.Size = New System.Drawing.Size(87, 27)
        Me.txtComprimentoDegrau.TabIndex = 4
        '
        'txtLarguraCanal
        '
        Me.txtLarguraCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLarguraCanal.ForeColor = System.Drawing.Color.Black
        Me.txtLarguraCanal.Location = New System.Drawing.Point(242, 61)
        Me.txtLarguraCanal.Name = "txtLarguraCanal"
        Me.txtLarguraCanal.Size = New System.Drawing.Size(87, 27)
        Me.txtLarguraCanal.TabIndex = 2
        '
        'txtVazao
        '
        Me.txtVazao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazao.ForeColor = System.Drawing.Color.Black
        Me.txtVazao.Location = New System.Drawing.Point(242, 26)
        Me.txtVazao.Name = "txtVazao"
        Me.txtVazao.Size = New System.Drawing.Size(87, 27)
        Me.txtVazao.TabIndex = 1
        '
        'txtAlturaDegrau
        '
        Me.txtAlturaDegrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlturaDegrau.ForeColor = System.Drawing.Color.Black
        Me.txtAlturaDegrau.Location = New System.Drawing.Point(242, 96)
        Me.txtAlturaDegrau.Name = "txtAlturaDegrau"
        Me.txtAlturaDegrau.Size = New System.Drawing.Size(87, 27)
        Me.txtAlturaDegrau.TabIndex = 3
        '
        'lblComprimentoDegrau
        '
        Me.lblComprimentoDegrau.AutoSize = True
        Me.lblComprimentoDegrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprimentoDegrau.ForeColor = System.Drawing.Color.Black
        Me.lblComprimentoDegrau.Location = New System.Drawing.Point(12, 139)
        Me.lblComprimentoDegrau.Name = "lblComprimentoDegrau"
        Me.lblComprimentoDegrau.Size = New System.Drawing.Size(224, 19)
        Me.lblComprimentoDegrau.TabIndex = 0
        Me.lblComprimentoDegrau.Text = "Comprimento dos Degraus - l (m)"
        '
        'lblAlturaDegrau
        '
        Me.lblAlturaDegrau.AutoSize = True
        Me.lblAlturaDegrau.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaDegrau.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaDegrau.Location = New System.Drawing.Point(12, 104)
        Me.lblAlturaDegrau.Name = "lblAlturaDegrau"
        Me.lblAlturaDegrau.Size = New System.Drawing.Size(179, 19)
        Me.lblAlturaDegrau.TabIndex = 0
        Me.lblAlturaDegrau.Text = "Altura dos Degraus - S (m)"
        '
        'lblLarguraCanal
        '
        Me.lblLarguraCanal.AutoSize = True
        Me.lblLarguraCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraCanal.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraCanal.Location = New System.Drawing.Point(12, 69)
        Me.lblLarguraCanal.Name = "lblLarguraCanal"
        Me.lblLarguraCanal.Size = New System.Drawing.Size(167, 19)
        Me.lblLarguraCanal.TabIndex = 0
        Me.lblLarguraCanal.Text = "Largura do Canal - B (m)"
        '
        'lblVazao
        '
        Me.lblVazao.AutoSize = True
        Me.lblVazao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazao.ForeColor = System.Drawing.Color.Black
        Me.lblVazao.Location = New System.Drawing.Point(12, 34)
        Me.lblVazao.Name = "lblVazao"
        Me.lblVazao.Size = New System.Drawing.Size(113, 19)
        Me.lblVazao.TabIndex = 0
        Me.lblVazao.Text = "Vazão - Q (m³/s)"
        '
        'FrameFaixas
        '
        Me.FrameFaixas.Controls.Add(Me.cmdMostrar)
        Me.FrameFaixas.Controls.Add(Me.lblStatus)
        Me.FrameFaixas.Controls.Add(Me.cmdRelatorio)
        Me.FrameFaixas.Controls.Add(Me.lblClassificacaoRegime)
        Me.FrameFaixas.Controls.Add(Me.ProgressBar1)
        Me.FrameFaixas.Controls.Add(Me.cmdClassificacao)
        Me.FrameFaixas.Controls.Add(Me.lblSkimmingFlow)
        Me.FrameFaixas.Controls.Add(Me.lblTransitionFlow)
        Me.FrameFaixas.Controls.Add(Me.lblNappeFlow)
        Me.FrameFaixas.Controls.Add(Me.Label3)
        Me.FrameFaixas.Controls.Add(Me.lblQMinima)
        Me.FrameFaixas.Controls.Add(Me.lblFaixasVazoes)
        Me.FrameFaixas.Controls.Add(Me.lblQMaxima)
        Me.FrameFaixas.Controls.Add(Me.lblQMaxSkim)
        Me.FrameFaixas.Controls.Add(Me.lblQMaxTrans)
        Me.FrameFaixas.Controls.Add(Me.lblQMaxNappe)
        Me.FrameFaixas.Controls.Add(Me.lblQMinSkim)
        Me.FrameFaixas.Controls.Add(Me.lblQMinTrans)
        Me.FrameFaixas.Controls.Add(Me.lblQMinNappe)
        Me.FrameFaixas.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameFaixas.ForeColor = System.Drawing.Color.MediumBlue
        Me.FrameFaixas.Location = New System.Drawing.Point(7, 265)
        Me.FrameFaixas.Name = "FrameFaixas"
        Me.FrameFaixas.Size = New System.Drawing.Size(335, 294)
        Me.FrameFaixas.TabIndex = 3
        Me.FrameFaixas.TabStop = False
        Me.FrameFaixas.Text = "Faixa de Vazões (m³/s)"
        '
        'cmdMostrar
        '
        Me.cmdMostrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMostrar.ForeColor = System.Drawing.Color.Black
        Me.cmdMostrar.Location = New System.Drawing.Point(247, 27)
        Me.cmdMostrar.Name = "cmdMostrar"
        Me.cmdMostrar.Size = New System.Drawing.Size(81, 25)
        Me.cmdMostrar.TabIndex = 1
        Me.cmdMostrar.Text = "Ok"
        Me.cmdMostrar.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Black
        Me.lblStatus.Location = New System.Drawing.Point(6, 51)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(48, 18)
        Me.lblStatus.TabIndex = 16
        Me.lblStatus.Text = "Label1"
        '
        'cmdRelatorio
        '
        Me.cmdRelatorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio.ForeColor = System.Drawing.Color.Black
        Me.cmdRelatorio.Location = New System.Drawing.Point(190, 235)
        Me.cmdRelatorio.Name = "cmdRelatorio"
        Me.cmdRelatorio.Size = New System.Drawing.Size(78, 49)
        Me.cmdRelatorio.TabIndex = 3
        Me.cmdRelatorio.Text = "&Relatório"
        Me.cmdRelatorio.UseVisualStyleBackColor = True
        '
        'lblClassificacaoRegime
        '
        Me.lblClassificacaoRegime.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblClassificacaoRegime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblClassificacaoRegime.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClassificacaoRegime.ForeColor = System.Drawing.Color.Black
        Me.lblClassificacaoRegime.Location = New System.Drawing.Point(7, 198)
        Me.lblClassificacaoRegime.Name = "lblClassificacaoRegime"
        Me.lblClassificacaoRegime.Size = New System.Drawing.Size(321, 30)
        Me.lblClassificacaoRegime.TabIndex = 13
        Me.lblClassificacaoRegime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 28)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(235, 23)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 15
        '
        'cmdClassificacao
        '
        Me.cmdClassificacao.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClassificacao.ForeColor = System.Drawing.Color.Black
        Me.cmdClassificacao.Location = New System.Drawing.Point(64, 235)
        Me.cmdClassificacao.Name = "cmdClassificacao"
        Me.cmdClassificacao.Size = New System.Drawing.Size(120, 49)
        Me.cmdClassificacao.TabIndex = 2
        Me.cmdClassificacao.UseVisualStyleBackColor = True
        '
        'lblSkimmingFlow
        '
        Me.lblSkimmingFlow.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSkimmingFlow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSkimmingFlow.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSkimmingFlow.ForeColor = System.Drawing.Color.Black
        Me.lblSkimmingFlow.Location = New System.Drawing.Point(7, 168)
        Me.lblSkimmingFlow.Name = "lblSkimmingFlow"
        Me.lblSkimmingFlow.Size = New System.Drawing.Size(147, 23)
        Me.lblSkimmingFlow.TabIndex = 12
        Me.lblSkimmingFlow.Text = "Skimming Flow"
        Me.lblSkimmingFlow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTransitionFlow
        '
        Me.lblTransitionFlow.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTransitionFlow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTransitionFlow.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransitionFlow.ForeColor = System.Drawing.Color.Black
        Me.lblTransitionFlow.Location = New System.Drawing.Point(7, 145)
        Me.lblTransitionFlow.Name = "lblTransitionFlow"
        Me.lblTransitionFlow.Size = New System.Drawing.Size(147, 23)
        Me.lblTransitionFlow.TabIndex = 11
        Me.lblTransitionFlow.Text = "Transição"
        Me.lblTransitionFlow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNappeFlow
        '
        Me.lblNappeFlow.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNappeFlow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNappeFlow.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNappeFlow.ForeColor = System.Drawing.Color.Black
        Me.lblNappeFlow.Location = New System.Drawing.Point(7, 122)
        Me.lblNappeFlow.Name = "lblNappeFlow"
        Me.lblNappeFlow.Size = New System.Drawing.Size(147, 23)
        Me.lblNappeFlow.TabIndex = 10
        Me.lblNappeFlow.Text = "Nappe Flow"
        Me.lblNappeFlow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gray
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(7, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Regime de Escoamento"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQMinima
        '
        Me.lblQMinima.BackColor = System.Drawing.Color.Gray
        Me.lblQMinima.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQMinima.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQMinima.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblQMinima.Location = New System.Drawing.Point(160, 99)
        Me.lblQMinima.Name = "lblQMinima"
        Me.lblQMinima.Size = New System.Drawing.Size(81, 23)
        Me.lblQMinima.TabIndex = 8
        Me.lblQMinima.Text = "Q Minima"
        Me.lblQMinima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFaixasVazoes
        '
        Me.lblFaixasVazoes.BackColor = System.Drawing.Color.Gray
        Me.lblFaixasVazoes.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFaixasVazoes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFaixasVazoes.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblFaixasVazoes.Location = New System.Drawing.Point(7, 71)
        Me.lblFaixasVazoes.Name = "lblFaixasVazoes"
        Me.lblFaixasVazoes.Size = New System.Drawing.Size(321, 23)
        Me.lblFaixasVazoes.TabIndex = 7
        Me.lblFaixasVazoes.Text = "Faixas de Vazões (m³/s)"
        Me.lblFaixasVazoes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQMaxima
        '
        Me.lblQMaxima.BackColor = System.Drawing.Color.Gray
        Me.lblQMaxima.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQMaxima.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQMaxima.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblQMaxima.Location = New System.Drawing.Point(247, 99)
        Me.lblQMaxima.Name = "lblQMaxima"
        Me.lblQMaxima.Size = New System.Drawing.Size(81, 23)
        Me.lblQMaxima.TabIndex = 6
        Me.lblQMaxima.Text = "Q Maxima"
        Me.lblQMaxima.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQMaxSkim
        '
        Me.lblQMaxSkim.BackColor = System.Drawing.Color.Gainsboro
        Me.lblQMaxSkim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQMaxSkim.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQMaxSkim.ForeColor = System.Drawing.Color.Black
        Me.lblQMaxSkim.Location = New System.Drawing.Point(247, 168)
        Me.lblQMaxSkim.Name = "lblQMaxSkim"
        Me.lblQMaxSkim.Size = New System.Drawing.Size(81, 23)
        Me.lblQMaxSkim.TabIndex = 5
        Me.lblQMaxSkim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQMaxTrans
        '
        Me.lblQMaxTrans.BackColor = System.Drawing.Color.Gainsboro
        Me.lblQMaxTrans.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQMaxTrans.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQMaxTrans.ForeColor = System.Drawing.Color.Black
        Me.lblQMaxTrans.Location = New System.Drawing.Point(247, 145)
        Me.lblQMaxTrans.Name = "lblQMaxTrans"
        Me.lblQMaxTrans.Size = New System.Drawing.Size(81, 23)
        Me.lblQMaxTrans.TabIndex = 4
        Me.lblQMaxTrans.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQMaxNappe
        '
        Me.lblQMaxNappe.BackColor = System.Drawing.Color.Gainsboro
        Me.lblQMaxNappe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQMaxNappe.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQMaxNappe.ForeColor = System.Drawing.Color.Black
        Me.lblQMaxNappe.Location = New System.Drawing.Point(247, 122)
        Me.lblQMaxNappe.Name = "lblQMaxNappe"
        Me.lblQMaxNappe.Size = New System.Drawing.Size(81, 23)
        Me.lblQMaxNappe.TabIndex = 3
        Me.lblQMaxNappe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQMinSkim
        '
        Me.lblQMinSkim.BackColor = System.Drawing.Color.Gainsboro
        Me.lblQMinSkim.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQMinSkim.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQMinSkim.ForeColor = System.Drawing.Color.Black
        Me.lblQMinSkim.Location = New System.Drawing.Point(160, 168)
        Me.lblQMinSkim.Name = "lblQMinSkim"
        Me.lblQMinSkim.Size = New System.Drawing.Size(81, 23)
        Me.lblQMinSkim.TabIndex = 2
        Me.lblQMinSkim.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQMinTrans
        '
        Me.lblQMinTrans.BackColor = System.Drawing.Color.Gainsboro
        Me.lblQMinTrans.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQMinTrans.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQMinTrans.ForeColor = System.Drawing.Color.Black
        Me.lblQMinTrans.Location = New System.Drawing.Point(160, 145)
        Me.lblQMinTrans.Name = "lblQMinTrans"
        Me.lblQMinTrans.Size = New System.Drawing.Size(81, 23)
        Me.lblQMinTrans.TabIndex = 1
        Me.lblQMinTrans.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQMinNappe
        '
        Me.lblQMinNappe.BackColor = System.Drawing.Color.Gainsboro
        Me.lblQMinNappe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblQMinNappe.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQMinNappe.ForeColor = System.Drawing.Color.Black
        Me.lblQMinNappe.Location = New System.Drawing.Point(160, 122)
        Me.lblQMinNappe.Name = "lblQMinNappe"
        Me.lblQMinNappe.Size = New System.Drawing.Size(81, 23)
        Me.lblQMinNappe.TabIndex = 0
        Me.lblQMinNappe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrameGraficoClassif
        '
        Me.FrameGraficoClassif.Controls.Add(Me.cmdLegenda)
        Me.FrameGraficoClassif.Controls.Add(Me.cmdImagens)
        Me.FrameGraficoClassif.Controls.Add(Me.condicaoProjeto)
        Me.FrameGraficoClassif.Controls.Add(Me.Grafico3)
        Me.FrameGraficoClassif.Controls.Add(Me.Grafico10)
        Me.FrameGraficoClassif.Controls.Add(Me.Grafico2)
        Me.FrameGraficoClassif.Controls.Add(Me.cmdReferencia)
        Me.FrameGraficoClassif.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameGraficoClassif.ForeColor = System.Drawing.Color.MediumBlue
        Me.FrameGraficoClassif.Location = New System.Drawing.Point(355, 6)
        Me.FrameGraficoClassif.Name = "FrameGraficoClassif"
        Me.FrameGraficoClassif.Size = New System.Drawing.Size(702, 553)
        Me.FrameGraficoClassif.TabIndex = 4
        Me.FrameGraficoClassif.TabStop = False
        Me.FrameGraficoClassif.Text = "Gráfico"
        '
        'cmdLegenda
        '
        Me.cmdLegenda.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLegenda.ForeColor = System.Drawing.Color.Black
        Me.cmdLegenda.Location = New System.Drawing.Point(380, 519)
        Me.cmdLegenda.Name = "cmdLegenda"
        Me.cmdLegenda.Size = New System.Drawing.Size(199, 28)
        Me.cmdLegenda.TabIndex = 11
        Me.cmdLegenda.Text = "Legenda Entrada de Dados"
        Me.cmdLegenda.UseVisualStyleBackColor = True
        '
        'cmdImagens
        '
        Me.cmdImagens.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImagens.ForeColor = System.Drawing.Color.Black
        Me.cmdImagens.Location = New System.Drawing.Point(68, 519)
        Me.cmdImagens.Name = "cmdImagens"
        Me.cmdImagens.Size = New System.Drawing.Size(306, 28)
        Me.cmdImagens.TabIndex = 1
        Me.cmdImagens.Text = "Ilustrações - Regimes de Escoamento"
        Me.cmdImagens.UseVisualStyleBackColor = True
        '
        'condicaoProjeto
        '
        Me.condicaoProjeto.BackgroundImage = CType(resources.GetObject("condicaoProjeto.BackgroundImage"), System.Drawing.Image)
        Me.condicaoProjeto.Location = New System.Drawing.Point(68, 400)
        Me.condicaoProjeto.Name = "condicaoProjeto"
        Me.condicaoProjeto.Size = New System.Drawing.Size(10, 10)
        Me.condicaoProjeto.TabIndex = 10
        Me.condicaoProjeto.TabStop = False
        '
        'Grafico3
        '
        Me.Grafico3.Image = CType(resources.GetObject("Grafico3.Image"), System.Drawing.Image)
        Me.Grafico3.Location = New System.Drawing.Point(15, 34)
        Me.Grafico3.Name = "Grafico3"
        Me.Grafico3.Size = New System.Drawing.Size(674, 477)
        Me.Grafico3.TabIndex = 9
        Me.Grafico3.TabStop = False
        '
        'Grafico10
        '
        Me.Grafico10.Image = CType(resources.GetObject("Grafico10.Image"), System.Drawing.Image)
        Me.Grafico10.Location = New System.Drawing.Point(15, 34)
        Me.Grafico10.Name = "Grafico10"
        Me.Grafico10.Size = New System.Drawing.Size(674, 477)
        Me.Grafico10.TabIndex = 8
        Me.Grafico10.TabStop = False
        '
        'Grafico2
        '
        Me.Grafico2.Image = CType(resources.GetObject("Grafico2.Image"), System.Drawing.Image)
        Me.Grafico2.Location = New System.Drawing.Point(15, 36)
        Me.Grafico2.Name = "Grafico2"
        Me.Grafico2.Size = New System.Drawing.Size(674, 477)
        Me.Grafico2.TabIndex = 7
        Me.Grafico2.TabStop = False
        '
        'cmdReferencia
        '
        Me.cmdReferencia.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReferencia.ForeColor = System.Drawing.Color.Black
        Me.cmdReferencia.Location = New System.Drawing.Point(585, 519)
        Me.cmdReferencia.Name = "cmdReferencia"
        Me.cmdReferencia.Size = New System.Drawing.Size(104, 28)
        Me.cmdReferencia.TabIndex = 2
        Me.cmdReferencia.Text = "Referências"
        Me.cmdReferencia.UseVisualStyleBackColor = True
        '
        'FrameComandos
        '
        Me.FrameComandos.Controls.Add(Me.cmdLimpar)
        Me.FrameComandos.Controls.Add(Me.cmdCancelar)
        Me.FrameComandos.Controls.Add(Me.cmdCalcular)
        Me.FrameComandos.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameComandos.ForeColor = System.Drawing.Color.MediumBlue
        Me.FrameComandos.Location = New System.Drawing.Point(7, 187)
        Me.FrameComandos.Name = "FrameComandos"
        Me.FrameComandos.Size = New System.Drawing.Size(335, 72)
        Me.FrameComandos.TabIndex = 2
        Me.FrameComandos.TabStop = False
        Me.FrameComandos.Text = "Comandos"
        '
        'cmdLimpar
        '
        Me.cmdLimpar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLimpar.ForeColor = System.Drawing.Color.Black
        Me.cmdLimpar.Location = New System.Drawing.Point(117, 27)
        Me.cmdLimpar.Name = "cmdLimpar"
        Me.cmdLimpar.Size = New System.Drawing.Size(102, 30)
        Me.cmdLimpar.TabIndex = 2
        Me.cmdLimpar.Text = "&Limpar Dados"
        Me.cmdLimpar.UseVisualStyleBackColor = True
        '
        'cmdCancelar
        '
        Me.cmdCancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancelar.ForeColor = System.Drawing.Color.Black
        Me.cmdCancelar.Location = New System.Drawing.Point(225, 27)
        Me.cmdCancelar.Name = "cmdCancelar"
        Me.cmdCancelar.Size = New System.Drawing.Size(102, 30)
        Me.cmdCancelar.TabIndex = 3
        Me.cmdCancelar.Text = "&Terminar"
        Me.cmdCancelar.UseVisualStyleBackColor = True
        '
        'cmdCalcular
        '
        Me.cmdCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.ForeColor = System.Drawing.Color.Black
        Me.cmdCalcular.Location = New System.Drawing.Point(9, 27)
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.Size = New System.Drawing.Size(102, 30)
        Me.cmdCalcular.TabIndex = 1
        Me.cmdCalcular.Text = "&Calcular"
        Me.cmdCalcular.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(1, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1074, 599)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.FrameDadosEntrada)
        Me.TabPage1.Controls.Add(Me.FrameGraficoClassif)
        Me.TabPage1.Controls.Add(Me.FrameComandos)
        Me.TabPage1.Controls.Add(Me.FrameFaixas)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1066, 568)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Caracterização do Escoamento de Canais em Degraus"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.lblEntradaDados)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.GridRelatorioDados)
        Me.TabPage2.Controls.Add(Me.GridRelatorioResp)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1066, 568)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Relatório"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(251, 265)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(562, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Faixa de Vazões (m/s³)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(251, 242)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(562, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Resultados"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(251, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(562, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Entrada de Dados"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(251, 50)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(562, 60)
        Me.lblEntradaDados.TabIndex = 3
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento em Degraus - Regime de Escoa" & _
            "mento"
        Me.lblEntradaDados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdSalvarExcel)
        Me.GroupBox1.Controls.Add(Me.cmdTerminar)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(251, 439)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(562, 82)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        'cmdSalvarExcel
        '
        Me.cmdSalvarExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSalvarExcel.ForeColor = System.Drawing.Color.Black
        Me.cmdSalvarExcel.Location = New System.Drawing.Point(174, 34)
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
        Me.cmdTerminar.Location = New System.Drawing.Point(292, 34)
        Me.cmdTerminar.Name = "cmdTerminar"
        Me.cmdTerminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar.TabIndex = 3
        Me.cmdTerminar.Text = "&Terminar"
        Me.cmdTerminar.UseVisualStyleBackColor = True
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioDados.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridRelatorioDados.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioDados.Location = New System.Drawing.Point(251, 131)
        Me.GridRelatorioDados.Name = "GridRelatorioDados"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridRelatorioDados.RowHeadersVisible = False
        Me.GridRelatorioDados.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.GridRelatorioDados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioDados.Size = New System.Drawing.Size(562, 120)
        Me.GridRelatorioDados.TabIndex = 2
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 370
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 190
        '
        'GridRelatorioResp
        '
        Me.GridRelatorioResp.AllowUserToDeleteRows = False
        Me.GridRelatorioResp.AllowUserToOrderColumns = True
        Me.GridRelatorioResp.AllowUserToResizeColumns = False
        Me.GridRelatorioResp.AllowUserToResizeRows = False
        Me.GridRelatorioResp.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioResp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridRelatorioResp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioResp.ColumnHeadersVisible = False
        Me.GridRelatorioResp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioResp.DefaultCellStyle = DataGridViewCellStyle5
        Me.GridRelatorioResp.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioResp.Location = New System.Drawing.Point(251, 287)
        Me.GridRelatorioResp.Name = "GridRelatorioResp"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioResp.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridRelatorioResp.RowHeadersVisible = False
        Me.GridRelatorioResp.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.GridRelatorioResp.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioResp.Size = New System.Drawing.Size(562, 146)
        Me.GridRelatorioResp.TabIndex = 4
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 185
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 185
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 190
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
        Me.DataGridViewTextBoxColumn1.Width = 400
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 180
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 180
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Coluna1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 190
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Coluna3"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 190
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 190
        '
        'frmRegimeEscoamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1073, 601)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmRegimeEscoamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Escoamento em Degraus - Regime de Escoamento"
        Me.FrameDadosEntrada.ResumeLayout(False)
        Me.FrameDadosEntrada.PerformLayout()
        Me.FrameFaixas.ResumeLayout(False)
        Me.FrameFaixas.PerformLayout()
        Me.FrameGraficoClassif.ResumeLayout(False)
        CType(Me.condicaoProjeto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grafico3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grafico10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Grafico2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FrameComandos.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridRelatorioResp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FrameDadosEntrada As System.Windows.Forms.GroupBox
    Friend WithEvents FrameFaixas As System.Windows.Forms.GroupBox
    Friend WithEvents FrameGraficoClassif As System.Windows.Forms.GroupBox
    Friend WithEvents FrameComandos As System.Windows.Forms.GroupBox
    Friend WithEvents lblComprimentoDegrau As System.Windows.Forms.Label
    Friend WithEvents lblAlturaDegrau As System.Windows.Forms.Label
    Friend WithEvents lblLarguraCanal As System.Windows.Forms.Label
    Friend WithEvents lblVazao As System.Windows.Forms.Label
    Friend WithEvents txtComprimentoDegrau As System.Windows.Forms.TextBox
    Friend WithEvents txtLarguraCanal As System.Windows.Forms.TextBox
    Friend WithEvents txtVazao As System.Windows.Forms.TextBox
    Friend WithEvents txtAlturaDegrau As System.Windows.Forms.TextBox
    Friend WithEvents cmdClassificacao As System.Windows.Forms.Button
    Friend WithEvents cmdCalcular As System.Windows.Forms.Button
    Friend WithEvents lblQMaxSkim As System.Windows.Forms.Label
    Friend WithEvents lblQMaxTrans As System.Windows.Forms.Label
    Friend WithEvents lblQMaxNappe As System.Windows.Forms.Label
    Friend WithEvents lblQMinSkim As System.Windows.Forms.Label
    Friend WithEvents lblQMinTrans As System.Windows.Forms.Label
    Friend WithEvents lblQMinNappe As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblQMinima As System.Windows.Forms.Label
    Friend WithEvents lblFaixasVazoes As System.Windows.Forms.Label
    Friend WithEvents lblQMaxima As System.Windows.Forms.Label
    Friend WithEvents lblSkimmingFlow As System.Windows.Forms.Label
    Friend WithEvents lblTransitionFlow As System.Windows.Forms.Label
    Friend WithEvents lblNappeFlow As System.Windows.Forms.Label
    Friend WithEvents cmdCancelar As System.Windows.Forms.Button
    Friend WithEvents lblClassificacaoRegime As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmdRelatorio As System.Windows.Forms.Button
    Friend WithEvents cmdReferencia As System.Windows.Forms.Button
    Friend WithEvents Grafico10 As System.Windows.Forms.PictureBox
    Friend WithEvents Grafico2 As System.Windows.Forms.PictureBox
    Friend WithEvents Grafico3 As System.Windows.Forms.PictureBox
    Friend WithEvents condicaoProjeto As System.Windows.Forms.PictureBox
    Friend WithEvents cmdLimpar As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cmdMostrar As System.Windows.Forms.Button
    Friend WithEvents cmdImagens As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdTerminar As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cmdSalvarExcel As System.Windows.Forms.Button
    Friend WithEvents cmdLegenda As System.Windows.Forms.Button
    Friend WithEvents GridRelatorioDados As System.Windows.Forms.DataGridView
    Friend WithEvents lblEntradaDados As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridRelatorioResp As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Coluna2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
