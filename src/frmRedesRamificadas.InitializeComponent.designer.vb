Partial Class frmRedesRamificadas
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado utilizando o Windows Form Designer. 
    'Não o modifique utilizando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRedesRamificadas))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Comsig = New System.Windows.Forms.Button
        Me.comajuda = New System.Windows.Forms.Button
        Me.Command6 = New System.Windows.Forms.Button
        Me.Comsal = New System.Windows.Forms.Button
        Me.Commandsalvarco = New System.Windows.Forms.Button
        Me.Comab = New System.Windows.Forms.Button
        Me._Label26_0 = New System.Windows.Forms.Label
        Me.DialogredeOpen = New System.Windows.Forms.OpenFileDialog
        Me.DialogredeSave = New System.Windows.Forms.SaveFileDialog
        Me.DialogpreOpen = New System.Windows.Forms.OpenFileDialog
        Me.DialogpreSave = New System.Windows.Forms.SaveFileDialog
        Me.Label26 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.cotano = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Comnumno = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Comnumtrecho = New System.Windows.Forms.Button
        Me.Textrecho = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.txtcotano = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Comentradados = New System.Windows.Forms.Button
        Me.Nos = New System.Windows.Forms.ComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Textcorred = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage
        Me.GridPressao = New System.Windows.Forms.DataGridView
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
        Me.Textcon = New System.Windows.Forms.TextBox
        Me.Comcon = New System.Windows.Forms.Button
        Me.No3 = New System.Windows.Forms.ComboBox
        Me.Textqm = New System.Windows.Forms.TextBox
        Me.Comcal = New System.Windows.Forms.Button
        Me.Combotre = New System.Windows.Forms.ComboBox
        Me.Commandesp = New System.Windows.Forms.Button
        Me.Commandgeral = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Labeltre = New System.Windows.Forms.Label
        Me.GridVazoes = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GridVazaoMarcha = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.No1 = New System.Windows.Forms.ComboBox
        Me.No2 = New System.Windows.Forms.ComboBox
        Me.Comcriatrecho = New System.Windows.Forms.Button
        Me.Trecho = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Labelv2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Labele = New System.Windows.Forms.Label
        Me.Labelt = New System.Windows.Forms.Label
        Me.Labelno = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Textcomtre = New System.Windows.Forms.TextBox
        Me.Command1 = New System.Windows.Forms.Button
        Me.textdia = New System.Windows.Forms.TextBox
        Me.tempa = New System.Windows.Forms.ComboBox
        Me.tempag = New System.Windows.Forms.TextBox
        Me.Combodados = New System.Windows.Forms.ComboBox
        Me.Texte = New System.Windows.Forms.TextBox
        Me.Textc = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GridTrechos = New System.Windows.Forms.DataGridView
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GridVelocidade = New System.Windows.Forms.DataGridView
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GridDRecomendado = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GridNos = New System.Windows.Forms.DataGridView
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SSTab1 = New System.Windows.Forms.TabControl
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cotano, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me._SSTab1_TabPage3.SuspendLayout()
        CType(Me.GridPressao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage2.SuspendLayout()
        CType(Me.GridVazoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridVazaoMarcha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.GridTrechos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridVelocidade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDRecomendado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SSTab1_TabPage0.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridNos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTab1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Comsig
        '
        Me.Comsig.BackColor = System.Drawing.Color.Transparent
        Me.Comsig.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comsig.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Comsig.Image = CType(resources.GetObject("Comsig.Image"), System.Drawing.Image)
        Me.Comsig.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Comsig.Location = New System.Drawing.Point(765, 519)
        Me.Comsig.Name = "Comsig"
        Me.Comsig.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comsig.Size = New System.Drawing.Size(60, 56)
        Me.Comsig.TabIndex = 84
        Me.Comsig.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Comsig.UseVisualStyleBackColor = False
        '
        'comajuda
        '
        Me.comajuda.BackColor = System.Drawing.Color.Transparent
        Me.comajuda.Cursor = System.Windows.Forms.Cursors.Default
        Me.comajuda.ForeColor = System.Drawing.SystemColors.ControlText
        Me.comajuda.Image = CType(resources.GetObject("comajuda.Image"), System.Drawing.Image)
        Me.comajuda.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.comajuda.Location = New System.Drawing.Point(669, 519)
        Me.comajuda.Name = "comajuda"
        Me.comajuda.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comajuda.Size = New System.Drawing.Size(60, 56)
        Me.comajuda.TabIndex = 59
        Me.comajuda.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.comajuda.UseVisualStyleBackColor = False
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.Color.Transparent
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Image = CType(resources.GetObject("Command6.Image"), System.Drawing.Image)
        Me.Command6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command6.Location = New System.Drawing.Point(862, 519)
        Me.Command6.Name = "Command6"
        Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command6.Size = New System.Drawing.Size(60, 56)
        Me.Command6.TabIndex = 58
        Me.Command6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Comsal
        '
        Me.Comsal.BackColor = System.Drawing.Color.Transparent
        Me.Comsal.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comsal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Comsal.Image = CType(resources.GetObject("Comsal.Image"), System.Drawing.Image)
        Me.Comsal.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Comsal.Location = New System.Drawing.Point(571, 519)
        Me.Comsal.Name = "Comsal"
        Me.Comsal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comsal.Size = New System.Drawing.Size(60, 56)
        Me.Comsal.TabIndex = 57
        Me.Comsal.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Comsal.UseVisualStyleBackColor = False
        '
        'Commandsalvarco
        '
        Me.Commandsalvarco.BackColor = System.Drawing.Color.Transparent
        Me.Commandsalvarco.Cursor = System.Windows.Forms.Cursors.Default
        Me.Commandsalvarco.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Commandsalvarco.Image = CType(resources.GetObject("Commandsalvarco.Image"), System.Drawing.Image)
        Me.Commandsalvarco.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Commandsalvarco.Location = New System.Drawing.Point(475, 519)
        Me.Commandsalvarco.Name = "Commandsalvarco"
        Me.Commandsalvarco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Commandsalvarco.Size = New System.Drawing.Size(60, 56)
        Me.Commandsalvarco.TabIndex = 56
        Me.Commandsalvarco.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Commandsalvarco.UseVisualStyleBackColor = False
        '
        'Comab
        '
        Me.Comab.BackColor = System.Drawing.Color.Transparent
        Me.Comab.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Comab.Image = CType(resources.GetObject("Comab.Image"), System.Drawing.Image)
        Me.Comab.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Comab.Location = New System.Drawing.Point(380, 519)
        Me.Comab.Name = "Comab"
        Me.Comab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comab.Size = New System.Drawing.Size(60, 56)
        Me.Comab.TabIndex = 55
        Me.Comab.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Comab.UseVisualStyleBackColor = False
        '
        '_Label26_0
        '
        Me._Label26_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label26_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label26_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.SetIndex(Me._Label26_0, CType(0, Short))
        Me._Label26_0.Location = New System.Drawing.Point(-112, 232)
        Me._Label26_0.Name = "_Label26_0"
        Me._Label26_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label26_0.Size = New System.Drawing.Size(33, 17)
        Me._Label26_0.TabIndex = 63
        Me._Label26_0.Text = "Nó:"
        '
        'DialogpreOpen
        '
        Me.DialogpreOpen.Title = "Dialogpre"
        '
        'DialogpreSave
        '
        Me.DialogpreSave.Title = "Dialogpre"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Text1)
        Me.GroupBox3.Controls.Add(Me.Comnumno)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 30)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(186, 86)
        Me.GroupBox3.TabIndex = 87
        Me.GroupBox3.TabStop = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label28.Location = New System.Drawing.Point(8, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(172, 39)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Entre com o número de nós:"
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.White
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text1.Location = New System.Drawing.Point(11, 52)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(80, 23)
        Me.Text1.TabIndex = 5
        '
        'Comnumno
        '
        Me.Comnumno.BackColor = System.Drawing.Color.Transparent
        Me.Comnumno.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comnumno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Comnumno.Location = New System.Drawing.Point(105, 50)
        Me.Comnumno.Name = "Comnumno"
        Me.Comnumno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comnumno.Size = New System.Drawing.Size(75, 26)
        Me.Comnumno.TabIndex = 4
        Me.Comnumno.Text = "Inserir"
        Me.Comnumno.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Comnumtrecho)
        Me.GroupBox4.Controls.Add(Me.Textrecho)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 119)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(186, 88)
        Me.GroupBox4.TabIndex = 88
        Me.GroupBox4.TabStop = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(8, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(172, 40)
        Me.Label29.TabIndex = 63
        Me.Label29.Text = "Entre com o número de trechos:"
        '
        'Comnumtrecho
        '
        Me.Comnumtrecho.BackColor = System.Drawing.Color.Transparent
        Me.Comnumtrecho.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comnumtrecho.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Comnumtrecho.Location = New System.Drawing.Point(105, 51)
        Me.Comnumtrecho.Name = "Comnumtrecho"
        Me.Comnumtrecho.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comnumtrecho.Size = New System.Drawing.Size(75, 26)
        Me.Comnumtrecho.TabIndex = 64
        Me.Comnumtrecho.Text = "Inserir"
        Me.Comnumtrecho.UseVisualStyleBackColor = False
        '
        'Textrecho
        '
        Me.Textrecho.AcceptsReturn = True
        Me.Textrecho.BackColor = System.Drawing.Color.White
        Me.Textrecho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Textrecho.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textrecho.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Textrecho.Location = New System.Drawing.Point(11, 53)
        Me.Textrecho.MaxLength = 0
        Me.Textrecho.Name = "Textrecho"
        Me.Textrecho.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Textrecho.Size = New System.Drawing.Size(80, 23)
        Me.Textrecho.TabIndex = 62
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtcotano)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Comentradados)
        Me.GroupBox5.Controls.Add(Me.Nos)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 213)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(186, 120)
        Me.GroupBox5.TabIndex = 89
        Me.GroupBox5.TabStop = False
        '
        'txtcotano
        '
        Me.txtcotano.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcotano.Location = New System.Drawing.Point(80, 51)
        Me.txtcotano.Name = "txtcotano"
        Me.txtcotano.Size = New System.Drawing.Size(100, 26)
        Me.txtcotano.TabIndex = 74
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(5, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(69, 19)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Cota (m):"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(8, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(172, 38)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "Entre com a cota e selecione o nó:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(8, 94)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(31, 19)
        Me.Label31.TabIndex = 69
        Me.Label31.Text = "Nó:"
        '
        'Comentradados
        '
        Me.Comentradados.BackColor = System.Drawing.Color.Transparent
        Me.Comentradados.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comentradados.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Comentradados.Location = New System.Drawing.Point(105, 87)
        Me.Comentradados.Name = "Comentradados"
        Me.Comentradados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comentradados.Size = New System.Drawing.Size(75, 26)
        Me.Comentradados.TabIndex = 71
        Me.Comentradados.Text = "Inserir"
        Me.Comentradados.UseVisualStyleBackColor = False
        '
        'Nos
        '
        Me.Nos.BackColor = System.Drawing.Color.White
        Me.Nos.Cursor = System.Windows.Forms.Cursors.Default
        Me.Nos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Nos.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Nos.Location = New System.Drawing.Point(41, 89)
        Me.Nos.Name = "Nos"
        Me.Nos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Nos.Size = New System.Drawing.Size(49, 24)
        Me.Nos.TabIndex = 70
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Option2)
        Me.GroupBox6.Controls.Add(Me.Option1)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 339)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(186, 89)
        Me.GroupBox6.TabIndex = 90
        Me.GroupBox6.TabStop = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(8, 11)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(172, 40)
        Me.Label32.TabIndex = 73
        Me.Label32.Text = "Selecione a perda de carga:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(8, 51)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(123, 19)
        Me.Label33.TabIndex = 74
        Me.Label33.Text = "Hazen - Williams:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(8, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(74, 19)
        Me.Label34.TabIndex = 76
        Me.Label34.Text = "Universal:"
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.Color.Transparent
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(151, 66)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(17, 17)
        Me.Option2.TabIndex = 77
        Me.Option2.Text = "Option2"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.Color.Transparent
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(151, 51)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(17, 15)
        Me.Option1.TabIndex = 75
        Me.Option1.Text = "Option1"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.Text5)
        Me.GroupBox7.Controls.Add(Me.Textcorred)
        Me.GroupBox7.Controls.Add(Me.Text4)
        Me.GroupBox7.Controls.Add(Me.Text3)
        Me.GroupBox7.Controls.Add(Me.Text2)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Black
        Me.GroupBox7.Location = New System.Drawing.Point(8, 434)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(186, 138)
        Me.GroupBox7.TabIndex = 91
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Legenda"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(35, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(94, 13)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "Entrada de dados."
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(35, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(99, 13)
        Me.Label37.TabIndex = 91
        Me.Label37.Text = "Relatório de dados."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(35, 72)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(86, 13)
        Me.Label38.TabIndex = 92
        Me.Label38.Text = "Saída de dados."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(35, 96)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(113, 13)
        Me.Label39.TabIndex = 93
        Me.Label39.Text = "Velocidade excessiva."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(35, 120)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(116, 13)
        Me.Label40.TabIndex = 94
        Me.Label40.Text = "Pressão fora de norma."
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.Color.Yellow
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(10, 113)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text5.Size = New System.Drawing.Size(25, 20)
        Me.Text5.TabIndex = 89
        '
        'Textcorred
        '
        Me.Textcorred.AcceptsReturn = True
        Me.Textcorred.BackColor = System.Drawing.Color.Red
        Me.Textcorred.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Textcorred.Enabled = False
        Me.Textcorred.ForeColor = System.Drawing.SystemColors.Menu
        Me.Textcorred.Location = New System.Drawing.Point(10, 89)
        Me.Textcorred.MaxLength = 0
        Me.Textcorred.Name = "Textcorred"
        Me.Textcorred.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Textcorred.Size = New System.Drawing.Size(25, 20)
        Me.Textcorred.TabIndex = 88
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Enabled = False
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(10, 65)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(25, 20)
        Me.Text4.TabIndex = 87
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Enabled = False
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(10, 41)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(25, 20)
        Me.Text3.TabIndex = 86
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.Color.White
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Enabled = False
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(10, 17)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(25, 20)
        Me.Text2.TabIndex = 85
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Montante (l/s)"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Distribuida (l/s)"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Jusante (l/s)"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Fictícia (l/s)"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Trechos"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 60
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Cota m (m)"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Cota j (m)"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 80
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "Cota P m (m)"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 80
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Cota P j (m)"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 80
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Pressão D m (m)"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 80
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Pressão D j  (m)"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Perda de Carga (m)"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 80
        '
        '_SSTab1_TabPage3
        '
        Me._SSTab1_TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTab1_TabPage3.Controls.Add(Me.GridPressao)
        Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
        Me._SSTab1_TabPage3.Size = New System.Drawing.Size(718, 474)
        Me._SSTab1_TabPage3.TabIndex = 3
        Me._SSTab1_TabPage3.Text = "Cotas - Pressões"
        '
        'GridPressao
        '
        Me.GridPressao.AllowUserToAddRows = False
        Me.GridPressao.AllowUserToDeleteRows = False
        Me.GridPressao.AllowUserToResizeColumns = False
        Me.GridPressao.AllowUserToResizeRows = False
        Me.GridPressao.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridPressao.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridPressao.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridPressao.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.Column11, Me.Column12})
        Me.GridPressao.Location = New System.Drawing.Point(47, 18)
        Me.GridPressao.Name = "GridPressao"
        Me.GridPressao.RowHeadersVisible = False
        Me.GridPressao.Size = New System.Drawing.Size(624, 441)
        Me.GridPressao.TabIndex = 1
        '
        'Column12
        '
        Me.Column12.HeaderText = "Perda de Carga (m)"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Width = 80
        '
        'Column11
        '
        Me.Column11.HeaderText = "Pressão D j  (m)"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 80
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Pressão D m (m)"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Cota P j (m)"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 80
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Cota P m (m)"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Cota j (m)"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Cota m (m)"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Trechos"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 60
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTab1_TabPage2.Controls.Add(Me.GridVazaoMarcha)
        Me._SSTab1_TabPage2.Controls.Add(Me.GridVazoes)
        Me._SSTab1_TabPage2.Controls.Add(Me.Labeltre)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label9)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label11)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label19)
        Me._SSTab1_TabPage2.Controls.Add(Me.Label20)
        Me._SSTab1_TabPage2.Controls.Add(Me.Commandgeral)
        Me._SSTab1_TabPage2.Controls.Add(Me.Commandesp)
        Me._SSTab1_TabPage2.Controls.Add(Me.Combotre)
        Me._SSTab1_TabPage2.Controls.Add(Me.Comcal)
        Me._SSTab1_TabPage2.Controls.Add(Me.Textqm)
        Me._SSTab1_TabPage2.Controls.Add(Me.Textcon)
        Me._SSTab1_TabPage2.Controls.Add(Me.No3)
        Me._SSTab1_TabPage2.Controls.Add(Me.Comcon)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(718, 474)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Vazões"
        '
        'Textcon
        '
        Me.Textcon.AcceptsReturn = True
        Me.Textcon.BackColor = System.Drawing.Color.White
        Me.Textcon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Textcon.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textcon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Textcon.Location = New System.Drawing.Point(15, 427)
        Me.Textcon.MaxLength = 0
        Me.Textcon.Name = "Textcon"
        Me.Textcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Textcon.Size = New System.Drawing.Size(65, 23)
        Me.Textcon.TabIndex = 27
        '
        'Comcon
        '
        Me.Comcon.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Comcon.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comcon.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Comcon.Location = New System.Drawing.Point(151, 436)
        Me.Comcon.Name = "Comcon"
        Me.Comcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comcon.Size = New System.Drawing.Size(73, 26)
        Me.Comcon.TabIndex = 26
        Me.Comcon.Text = "&Entra"
        Me.Comcon.UseVisualStyleBackColor = True
        '
        'No3
        '
        Me.No3.BackColor = System.Drawing.Color.White
        Me.No3.Cursor = System.Windows.Forms.Cursors.Default
        Me.No3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.No3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.No3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.No3.Location = New System.Drawing.Point(15, 371)
        Me.No3.Name = "No3"
        Me.No3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.No3.Size = New System.Drawing.Size(65, 24)
        Me.No3.TabIndex = 25
        '
        'Textqm
        '
        Me.Textqm.AcceptsReturn = True
        Me.Textqm.BackColor = System.Drawing.Color.White
        Me.Textqm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Textqm.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textqm.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Textqm.Location = New System.Drawing.Point(80, 67)
        Me.Textqm.MaxLength = 0
        Me.Textqm.Name = "Textqm"
        Me.Textqm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Textqm.Size = New System.Drawing.Size(65, 23)
        Me.Textqm.TabIndex = 22
        '
        'Comcal
        '
        Me.Comcal.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Comcal.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comcal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comcal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Comcal.Location = New System.Drawing.Point(151, 34)
        Me.Comcal.Name = "Comcal"
        Me.Comcal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comcal.Size = New System.Drawing.Size(73, 26)
        Me.Comcal.TabIndex = 16
        Me.Comcal.Text = "&Calcular"
        Me.Comcal.UseVisualStyleBackColor = True
        '
        'Combotre
        '
        Me.Combotre.BackColor = System.Drawing.Color.White
        Me.Combotre.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combotre.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combotre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combotre.Location = New System.Drawing.Point(80, 99)
        Me.Combotre.Name = "Combotre"
        Me.Combotre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combotre.Size = New System.Drawing.Size(65, 24)
        Me.Combotre.TabIndex = 10
        '
        'Commandesp
        '
        Me.Commandesp.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Commandesp.Cursor = System.Windows.Forms.Cursors.Default
        Me.Commandesp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commandesp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Commandesp.Location = New System.Drawing.Point(151, 98)
        Me.Commandesp.Name = "Commandesp"
        Me.Commandesp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Commandesp.Size = New System.Drawing.Size(73, 26)
        Me.Commandesp.TabIndex = 9
        Me.Commandesp.Text = "Específica"
        Me.Commandesp.UseVisualStyleBackColor = True
        '
        'Commandgeral
        '
        Me.Commandgeral.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Commandgeral.Cursor = System.Windows.Forms.Cursors.Default
        Me.Commandgeral.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commandgeral.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Commandgeral.Location = New System.Drawing.Point(151, 66)
        Me.Commandgeral.Name = "Commandgeral"
        Me.Commandgeral.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Commandgeral.Size = New System.Drawing.Size(73, 26)
        Me.Commandgeral.TabIndex = 8
        Me.Commandgeral.Text = "Geral"
        Me.Commandgeral.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(12, 407)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(144, 19)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "Consumo do nó (l/s):"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(12, 351)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(208, 19)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Nó com consumo concentrado:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(12, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(68, 19)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "q (l/m.s):"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(7, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(61, 23)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Vazão:"
        '
        'Labeltre
        '
        Me.Labeltre.AutoSize = True
        Me.Labeltre.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Labeltre.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labeltre.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeltre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labeltre.Location = New System.Drawing.Point(12, 105)
        Me.Labeltre.Name = "Labeltre"
        Me.Labeltre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labeltre.Size = New System.Drawing.Size(56, 19)
        Me.Labeltre.TabIndex = 37
        Me.Labeltre.Text = "Trecho:"
        '
        'GridVazoes
        '
        Me.GridVazoes.AllowUserToAddRows = False
        Me.GridVazoes.AllowUserToDeleteRows = False
        Me.GridVazoes.AllowUserToResizeColumns = False
        Me.GridVazoes.AllowUserToResizeRows = False
        Me.GridVazoes.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridVazoes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridVazoes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridVazoes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.GridVazoes.Location = New System.Drawing.Point(244, 34)
        Me.GridVazoes.Name = "GridVazoes"
        Me.GridVazoes.RowHeadersVisible = False
        Me.GridVazoes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridVazoes.Size = New System.Drawing.Size(460, 426)
        Me.GridVazoes.TabIndex = 51
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Fictícia (l/s)"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Jusante (l/s)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Distribuida (l/s)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Montante (l/s)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Trechos"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'GridVazaoMarcha
        '
        Me.GridVazaoMarcha.AllowUserToAddRows = False
        Me.GridVazaoMarcha.AllowUserToDeleteRows = False
        Me.GridVazaoMarcha.AllowUserToResizeColumns = False
        Me.GridVazaoMarcha.AllowUserToResizeRows = False
        Me.GridVazaoMarcha.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridVazaoMarcha.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.GridVazaoMarcha.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridVazaoMarcha.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.GridVazaoMarcha.Location = New System.Drawing.Point(15, 130)
        Me.GridVazaoMarcha.Name = "GridVazaoMarcha"
        Me.GridVazaoMarcha.RowHeadersVisible = False
        Me.GridVazaoMarcha.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridVazaoMarcha.Size = New System.Drawing.Size(208, 204)
        Me.GridVazaoMarcha.TabIndex = 60
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Vazão em Marcha (l/m.s)"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 160
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Trechos"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTab1_TabPage1.Controls.Add(Me.GridDRecomendado)
        Me._SSTab1_TabPage1.Controls.Add(Me.GridVelocidade)
        Me._SSTab1_TabPage1.Controls.Add(Me.GroupBox8)
        Me._SSTab1_TabPage1.Controls.Add(Me.GroupBox2)
        Me._SSTab1_TabPage1.Controls.Add(Me.GroupBox1)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(718, 474)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "Trechos - Parâmetros"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Trecho)
        Me.GroupBox1.Controls.Add(Me.Comcriatrecho)
        Me.GroupBox1.Controls.Add(Me.No2)
        Me.GroupBox1.Controls.Add(Me.No1)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(509, 98)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(251, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(83, 19)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "Nó jusante:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(133, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(97, 19)
        Me.Label5.TabIndex = 53
        Me.Label5.Text = "Nó montante:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(15, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(56, 19)
        Me.Label14.TabIndex = 54
        Me.Label14.Text = "Trecho:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(15, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(82, 19)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "No m - No j"
        '
        'No1
        '
        Me.No1.BackColor = System.Drawing.Color.White
        Me.No1.Cursor = System.Windows.Forms.Cursors.Default
        Me.No1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.No1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.No1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.No1.Location = New System.Drawing.Point(254, 48)
        Me.No1.Name = "No1"
        Me.No1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.No1.Size = New System.Drawing.Size(65, 24)
        Me.No1.TabIndex = 48
        '
        'No2
        '
        Me.No2.BackColor = System.Drawing.Color.White
        Me.No2.Cursor = System.Windows.Forms.Cursors.Default
        Me.No2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.No2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.No2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.No2.Location = New System.Drawing.Point(136, 48)
        Me.No2.Name = "No2"
        Me.No2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.No2.Size = New System.Drawing.Size(65, 24)
        Me.No2.TabIndex = 49
        '
        'Comcriatrecho
        '
        Me.Comcriatrecho.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Comcriatrecho.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comcriatrecho.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comcriatrecho.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Comcriatrecho.Location = New System.Drawing.Point(391, 43)
        Me.Comcriatrecho.Name = "Comcriatrecho"
        Me.Comcriatrecho.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comcriatrecho.Size = New System.Drawing.Size(112, 30)
        Me.Comcriatrecho.TabIndex = 50
        Me.Comcriatrecho.Text = "Criar"
        Me.Comcriatrecho.UseVisualStyleBackColor = True
        '
        'Trecho
        '
        Me.Trecho.BackColor = System.Drawing.Color.White
        Me.Trecho.Cursor = System.Windows.Forms.Cursors.Default
        Me.Trecho.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Trecho.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trecho.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Trecho.Location = New System.Drawing.Point(18, 49)
        Me.Trecho.Name = "Trecho"
        Me.Trecho.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Trecho.Size = New System.Drawing.Size(65, 24)
        Me.Trecho.TabIndex = 51
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Textc)
        Me.GroupBox2.Controls.Add(Me.Texte)
        Me.GroupBox2.Controls.Add(Me.Combodados)
        Me.GroupBox2.Controls.Add(Me.tempag)
        Me.GroupBox2.Controls.Add(Me.tempa)
        Me.GroupBox2.Controls.Add(Me.textdia)
        Me.GroupBox2.Controls.Add(Me.Command1)
        Me.GroupBox2.Controls.Add(Me.Textcomtre)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Labelno)
        Me.GroupBox2.Controls.Add(Me.Labelt)
        Me.GroupBox2.Controls.Add(Me.Labele)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Labelv2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 112)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(509, 168)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(280, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(19, 18)
        Me.Label7.TabIndex = 65
        Me.Label7.Text = "o "
        '
        'Labelv2
        '
        Me.Labelv2.AutoSize = True
        Me.Labelv2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Labelv2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelv2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelv2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labelv2.Location = New System.Drawing.Point(386, 65)
        Me.Labelv2.Name = "Labelv2"
        Me.Labelv2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelv2.Size = New System.Drawing.Size(21, 19)
        Me.Labelv2.TabIndex = 63
        Me.Labelv2.Text = "V:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(290, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(18, 19)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "C"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(154, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(191, 19)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "Comprimento do trecho (m):"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(15, 117)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(176, 19)
        Me.Label17.TabIndex = 67
        Me.Label17.Text = "Diâmetro do trecho (mm):"
        '
        'Labele
        '
        Me.Labele.AutoSize = True
        Me.Labele.BackColor = System.Drawing.Color.Transparent
        Me.Labele.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labele.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labele.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labele.Location = New System.Drawing.Point(15, 65)
        Me.Labele.Name = "Labele"
        Me.Labele.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labele.Size = New System.Drawing.Size(106, 16)
        Me.Labele.TabIndex = 68
        Me.Labele.Text = "Rugosidade e :"
        '
        'Labelt
        '
        Me.Labelt.AutoSize = True
        Me.Labelt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Labelt.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelt.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labelt.Location = New System.Drawing.Point(209, 117)
        Me.Labelt.Name = "Labelt"
        Me.Labelt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelt.Size = New System.Drawing.Size(151, 19)
        Me.Labelt.TabIndex = 69
        Me.Labelt.Text = "Temperatura da água:"
        '
        'Labelno
        '
        Me.Labelno.AutoSize = True
        Me.Labelno.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Labelno.Cursor = System.Windows.Forms.Cursors.Default
        Me.Labelno.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Labelno.Location = New System.Drawing.Point(15, 15)
        Me.Labelno.Name = "Labelno"
        Me.Labelno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Labelno.Size = New System.Drawing.Size(56, 19)
        Me.Labelno.TabIndex = 70
        Me.Labelno.Text = "Trecho:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(15, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(99, 19)
        Me.Label18.TabIndex = 71
        Me.Label18.Text = "Coeficiente C:"
        '
        'Textcomtre
        '
        Me.Textcomtre.AcceptsReturn = True
        Me.Textcomtre.BackColor = System.Drawing.Color.White
        Me.Textcomtre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Textcomtre.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textcomtre.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Textcomtre.Location = New System.Drawing.Point(157, 84)
        Me.Textcomtre.MaxLength = 0
        Me.Textcomtre.Name = "Textcomtre"
        Me.Textcomtre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Textcomtre.Size = New System.Drawing.Size(79, 23)
        Me.Textcomtre.TabIndex = 55
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(391, 132)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(112, 30)
        Me.Command1.TabIndex = 56
        Me.Command1.Text = "Entra"
        Me.Command1.UseVisualStyleBackColor = True
        '
        'textdia
        '
        Me.textdia.AcceptsReturn = True
        Me.textdia.BackColor = System.Drawing.Color.White
        Me.textdia.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.textdia.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textdia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.textdia.Location = New System.Drawing.Point(18, 135)
        Me.textdia.MaxLength = 0
        Me.textdia.Name = "textdia"
        Me.textdia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.textdia.Size = New System.Drawing.Size(79, 23)
        Me.textdia.TabIndex = 57
        '
        'tempa
        '
        Me.tempa.BackColor = System.Drawing.Color.White
        Me.tempa.Cursor = System.Windows.Forms.Cursors.Default
        Me.tempa.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tempa.Location = New System.Drawing.Point(212, 135)
        Me.tempa.Name = "tempa"
        Me.tempa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tempa.Size = New System.Drawing.Size(65, 24)
        Me.tempa.TabIndex = 58
        '
        'tempag
        '
        Me.tempag.AcceptsReturn = True
        Me.tempag.BackColor = System.Drawing.Color.White
        Me.tempag.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.tempag.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tempag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tempag.Location = New System.Drawing.Point(385, 84)
        Me.tempag.MaxLength = 0
        Me.tempag.Name = "tempag"
        Me.tempag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tempag.Size = New System.Drawing.Size(81, 23)
        Me.tempag.TabIndex = 59
        '
        'Combodados
        '
        Me.Combodados.BackColor = System.Drawing.Color.White
        Me.Combodados.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combodados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combodados.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combodados.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Combodados.Location = New System.Drawing.Point(18, 33)
        Me.Combodados.Name = "Combodados"
        Me.Combodados.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combodados.Size = New System.Drawing.Size(65, 24)
        Me.Combodados.TabIndex = 60
        '
        'Texte
        '
        Me.Texte.AcceptsReturn = True
        Me.Texte.BackColor = System.Drawing.Color.White
        Me.Texte.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Texte.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texte.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Texte.Location = New System.Drawing.Point(18, 84)
        Me.Texte.MaxLength = 0
        Me.Texte.Name = "Texte"
        Me.Texte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Texte.Size = New System.Drawing.Size(65, 23)
        Me.Texte.TabIndex = 61
        '
        'Textc
        '
        Me.Textc.AcceptsReturn = True
        Me.Textc.BackColor = System.Drawing.Color.White
        Me.Textc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Textc.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Textc.Location = New System.Drawing.Point(18, 84)
        Me.Textc.MaxLength = 0
        Me.Textc.Name = "Textc"
        Me.Textc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Textc.Size = New System.Drawing.Size(79, 23)
        Me.Textc.TabIndex = 62
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.GridTrechos)
        Me.GroupBox8.Location = New System.Drawing.Point(11, 286)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(508, 185)
        Me.GroupBox8.TabIndex = 58
        Me.GroupBox8.TabStop = False
        '
        'GridTrechos
        '
        Me.GridTrechos.AllowUserToAddRows = False
        Me.GridTrechos.AllowUserToDeleteRows = False
        Me.GridTrechos.AllowUserToResizeColumns = False
        Me.GridTrechos.AllowUserToResizeRows = False
        Me.GridTrechos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridTrechos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.GridTrechos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridTrechos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.GridTrechos.Location = New System.Drawing.Point(6, 22)
        Me.GridTrechos.Name = "GridTrechos"
        Me.GridTrechos.RowHeadersVisible = False
        Me.GridTrechos.Size = New System.Drawing.Size(496, 150)
        Me.GridTrechos.TabIndex = 0
        '
        'Column8
        '
        Me.Column8.HeaderText = "Rugosidade e"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 78
        '
        'Column7
        '
        Me.Column7.HeaderText = "Diâmetro (m)"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "L (m)"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 60
        '
        'Column5
        '
        Me.Column5.HeaderText = "Nó Jusante"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 95
        '
        'Column4
        '
        Me.Column4.HeaderText = "Nó Montante"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "Trechos"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 60
        '
        'GridVelocidade
        '
        Me.GridVelocidade.AllowUserToAddRows = False
        Me.GridVelocidade.AllowUserToDeleteRows = False
        Me.GridVelocidade.AllowUserToResizeColumns = False
        Me.GridVelocidade.AllowUserToResizeRows = False
        Me.GridVelocidade.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridVelocidade.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.GridVelocidade.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridVelocidade.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column10})
        Me.GridVelocidade.Location = New System.Drawing.Point(525, 19)
        Me.GridVelocidade.Name = "GridVelocidade"
        Me.GridVelocidade.RowHeadersVisible = False
        Me.GridVelocidade.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridVelocidade.Size = New System.Drawing.Size(180, 229)
        Me.GridVelocidade.TabIndex = 59
        '
        'Column10
        '
        Me.Column10.HeaderText = "Velocidade (m/s)"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 130
        '
        'Column9
        '
        Me.Column9.HeaderText = "Trechos"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 50
        '
        'GridDRecomendado
        '
        Me.GridDRecomendado.AllowUserToAddRows = False
        Me.GridDRecomendado.AllowUserToDeleteRows = False
        Me.GridDRecomendado.AllowUserToResizeColumns = False
        Me.GridDRecomendado.AllowUserToResizeRows = False
        Me.GridDRecomendado.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridDRecomendado.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GridDRecomendado.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridDRecomendado.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.GridDRecomendado.Location = New System.Drawing.Point(525, 254)
        Me.GridDRecomendado.Name = "GridDRecomendado"
        Me.GridDRecomendado.RowHeadersVisible = False
        Me.GridDRecomendado.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridDRecomendado.Size = New System.Drawing.Size(180, 204)
        Me.GridDRecomendado.TabIndex = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "D.Recomendado (mm)"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 130
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Trechos"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._SSTab1_TabPage0.Controls.Add(Me.GridNos)
        Me._SSTab1_TabPage0.Controls.Add(Me.PictureBox1)
        Me._SSTab1_TabPage0.Controls.Add(Me.PictureBox2)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label27)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label23)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(718, 474)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Nós - Cotas"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(245, 47)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(188, 25)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "Hazen - Williams"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(245, 246)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(110, 25)
        Me.Label27.TabIndex = 35
        Me.Label27.Text = "Universal"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(250, 274)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(346, 124)
        Me.PictureBox2.TabIndex = 37
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(250, 75)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(363, 122)
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'GridNos
        '
        Me.GridNos.AllowUserToAddRows = False
        Me.GridNos.AllowUserToDeleteRows = False
        Me.GridNos.AllowUserToResizeColumns = False
        Me.GridNos.AllowUserToResizeRows = False
        Me.GridNos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridNos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.GridNos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridNos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.GridNos.Location = New System.Drawing.Point(39, 52)
        Me.GridNos.Name = "GridNos"
        Me.GridNos.RowHeadersVisible = False
        Me.GridNos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridNos.Size = New System.Drawing.Size(183, 346)
        Me.GridNos.TabIndex = 39
        '
        'Column2
        '
        Me.Column2.HeaderText = "Cota (m)"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 90
        '
        'Column1
        '
        Me.Column1.HeaderText = "Nós"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 90
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage3)
        Me.SSTab1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SSTab1.Location = New System.Drawing.Point(200, 13)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(726, 500)
        Me.SSTab1.TabIndex = 5
        '
        'frmRedesRamificadas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(929, 583)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Comsig)
        Me.Controls.Add(Me.comajuda)
        Me.Controls.Add(Me.Command6)
        Me.Controls.Add(Me.Comsal)
        Me.Controls.Add(Me.Commandsalvarco)
        Me.Controls.Add(Me.Comab)
        Me.Controls.Add(Me.SSTab1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(11, 37)
        Me.MaximizeBox = False
        Me.Name = "frmRedesRamificadas"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Condutos Forçados - Condutos Compostos - Redes Ramificadas"
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cotano, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me._SSTab1_TabPage3.ResumeLayout(False)
        CType(Me.GridPressao, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage2.PerformLayout()
        CType(Me.GridVazoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridVazaoMarcha, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.GridTrechos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridVelocidade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDRecomendado, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage0.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridNos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTab1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
