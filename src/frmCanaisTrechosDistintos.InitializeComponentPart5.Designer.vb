Partial Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique com o editor de códigos.
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCanaisTrechosDistintos))
        '
        'lblVelocidadeFinalCanalResp
        '
        Me.lblVelocidadeFinalCanalResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVelocidadeFinalCanalResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeFinalCanalResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeFinalCanalResp.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeFinalCanalResp.Location = New System.Drawing.Point(328, 234)
        Me.lblVelocidadeFinalCanalResp.Name = "lblVelocidadeFinalCanalResp"
        Me.lblVelocidadeFinalCanalResp.Size = New System.Drawing.Size(74, 20)
        Me.lblVelocidadeFinalCanalResp.TabIndex = 101
        Me.lblVelocidadeFinalCanalResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVelocidadeFinalCanal
        '
        Me.lblVelocidadeFinalCanal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVelocidadeFinalCanal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVelocidadeFinalCanal.ForeColor = System.Drawing.Color.Black
        Me.lblVelocidadeFinalCanal.Location = New System.Drawing.Point(34, 234)
        Me.lblVelocidadeFinalCanal.Name = "lblVelocidadeFinalCanal"
        Me.lblVelocidadeFinalCanal.Size = New System.Drawing.Size(288, 20)
        Me.lblVelocidadeFinalCanal.TabIndex = 100
        Me.lblVelocidadeFinalCanal.Text = "Velocidade Final do Canal - UF Canal (m/s)"
        '
        'lblProfFinalTrechoResp
        '
        Me.lblProfFinalTrechoResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblProfFinalTrechoResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrechoResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrechoResp.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrechoResp.Location = New System.Drawing.Point(328, 213)
        Me.lblProfFinalTrechoResp.Name = "lblProfFinalTrechoResp"
        Me.lblProfFinalTrechoResp.Size = New System.Drawing.Size(74, 20)
        Me.lblProfFinalTrechoResp.TabIndex = 99
        Me.lblProfFinalTrechoResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblProfFinalTrecho
        '
        Me.lblProfFinalTrecho.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTrecho.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTrecho.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalTrecho.Location = New System.Drawing.Point(34, 213)
        Me.lblProfFinalTrecho.Name = "lblProfFinalTrecho"
        Me.lblProfFinalTrecho.Size = New System.Drawing.Size(288, 20)
        Me.lblProfFinalTrecho.TabIndex = 98
        Me.lblProfFinalTrecho.Text = "Profundidade Final do Trecho - yF Canal (m)"
        '
        'lblEnergiaResidualCanalResp
        '
        Me.lblEnergiaResidualCanalResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaResidualCanalResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualCanalResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualCanalResp.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualCanalResp.Location = New System.Drawing.Point(328, 192)
        Me.lblEnergiaResidualCanalResp.Name = "lblEnergiaResidualCanalResp"
        Me.lblEnergiaResidualCanalResp.Size = New System.Drawing.Size(74, 20)
        Me.lblEnergiaResidualCanalResp.TabIndex = 97
        Me.lblEnergiaResidualCanalResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEnergiaResidualCanal
        '
        Me.lblEnergiaResidualCanal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualCanal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualCanal.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualCanal.Location = New System.Drawing.Point(34, 192)
        Me.lblEnergiaResidualCanal.Name = "lblEnergiaResidualCanal"
        Me.lblEnergiaResidualCanal.Size = New System.Drawing.Size(288, 20)
        Me.lblEnergiaResidualCanal.TabIndex = 96
        Me.lblEnergiaResidualCanal.Text = "Energia Residual do Canal - Eres. Canal (m)"
        '
        'lblEnergiaTotalResp
        '
        Me.lblEnergiaTotalResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnergiaTotalResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaTotalResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaTotalResp.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaTotalResp.Location = New System.Drawing.Point(328, 171)
        Me.lblEnergiaTotalResp.Name = "lblEnergiaTotalResp"
        Me.lblEnergiaTotalResp.Size = New System.Drawing.Size(74, 20)
        Me.lblEnergiaTotalResp.TabIndex = 95
        Me.lblEnergiaTotalResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEnergiaTotal
        '
        Me.lblEnergiaTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaTotal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaTotal.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaTotal.Location = New System.Drawing.Point(34, 171)
        Me.lblEnergiaTotal.Name = "lblEnergiaTotal"
        Me.lblEnergiaTotal.Size = New System.Drawing.Size(288, 20)
        Me.lblEnergiaTotal.TabIndex = 94
        Me.lblEnergiaTotal.Text = "Energia Total do Canal - ETot. Canal (m)"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(962, 563)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Relatório"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GridRelatorioResult)
        Me.GroupBox4.Controls.Add(Me.lblEntradaDados)
        Me.GroupBox4.Controls.Add(Me.GridRelatorioDados)
        Me.GroupBox4.Controls.Add(Me.cmdexportarExcel)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.GridRelatorioTrechos)
        Me.GroupBox4.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox4.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(944, 552)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Relatório"
        '
        'GridRelatorioResult
        '
        Me.GridRelatorioResult.AllowUserToAddRows = False
        Me.GridRelatorioResult.AllowUserToDeleteRows = False
        Me.GridRelatorioResult.AllowUserToOrderColumns = True
        Me.GridRelatorioResult.AllowUserToResizeColumns = False
        Me.GridRelatorioResult.AllowUserToResizeRows = False
        Me.GridRelatorioResult.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GridRelatorioResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioResult.ColumnHeadersVisible = False
        Me.GridRelatorioResult.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioResult.DefaultCellStyle = DataGridViewCellStyle2
        Me.GridRelatorioResult.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioResult.Location = New System.Drawing.Point(178, 405)
        Me.GridRelatorioResult.Name = "GridRelatorioResult"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioResult.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GridRelatorioResult.RowHeadersVisible = False
        Me.GridRelatorioResult.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioResult.Size = New System.Drawing.Size(602, 84)
        Me.GridRelatorioResult.TabIndex = 67
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Coluna1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 375
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Coluna2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 110
        '
        'lblEntradaDados
        '
        Me.lblEntradaDados.BackColor = System.Drawing.Color.White
        Me.lblEntradaDados.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblEntradaDados.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntradaDados.ForeColor = System.Drawing.Color.Black
        Me.lblEntradaDados.Location = New System.Drawing.Point(178, 26)
        Me.lblEntradaDados.Name = "lblEntradaDados"
        Me.lblEntradaDados.Size = New System.Drawing.Size(602, 60)
        Me.lblEntradaDados.TabIndex = 65
        Me.lblEntradaDados.Text = "MiviLor - Sistema para Cálculos de Componentes Hidráulicos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escoamento em Degraus -" & _
            " Regime de Escoamento"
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
        Me.GridRelatorioDados.Location = New System.Drawing.Point(178, 84)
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
        Me.GridRelatorioDados.Size = New System.Drawing.Size(602, 84)
        Me.GridRelatorioDados.TabIndex = 64
        '
        'Coluna1
        '
        Me.Coluna1.HeaderText = "Coluna1"
        Me.Coluna1.Name = "Coluna1"
        Me.Coluna1.ReadOnly = True
        Me.Coluna1.Width = 375
        '
        'Coluna2
        '
        Me.Coluna2.HeaderText = "Coluna2"
        Me.Coluna2.Name = "Coluna2"
        Me.Coluna2.ReadOnly = True
        Me.Coluna2.Width = 110
        '
        'cmdexportarExcel
        '
        Me.cmdexportarExcel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cmdexportarExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdexportarExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdexportarExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdexportarExcel.Location = New System.Drawing.Point(360, 511)
        Me.cmdexportarExcel.Name = "cmdexportarExcel"
        Me.cmdexportarExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdexportarExcel.Size = New System.Drawing.Size(112, 30)
        Me.cmdexportarExcel.TabIndex = 58
        Me.cmdexportarExcel.Text = "Exportar para Excel"
        Me.cmdexportarExcel.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(478, 511)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(112, 30)
        Me.Button3.TabIndex = 59
        Me.Button3.Text = "&Terminar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GridRelatorioTrechos
        '
        Me.GridRelatorioTrechos.AllowUserToDeleteRows = False
        Me.GridRelatorioTrechos.AllowUserToOrderColumns = True
        Me.GridRelatorioTrechos.AllowUserToResizeColumns = False
        Me.GridRelatorioTrechos.AllowUserToResizeRows = False
        Me.GridRelatorioTrechos.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioTrechos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.GridRelatorioTrechos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridRelatorioTrechos.ColumnHeadersVisible = False
        Me.GridRelatorioTrechos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.MediumBlue
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GridRelatorioTrechos.DefaultCellStyle = DataGridViewCellStyle8
        Me.GridRelatorioTrechos.GridColor = System.Drawing.Color.DimGray
        Me.GridRelatorioTrechos.Location = New System.Drawing.Point(178, 166)
        Me.GridRelatorioTrechos.Name = "GridRelatorioTrechos"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridRelatorioTrechos.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.GridRelatorioTrechos.RowHeadersVisible = False
        Me.GridRelatorioTrechos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.GridRelatorioTrechos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridRelatorioTrechos.Size = New System.Drawing.Size(602, 240)
        Me.GridRelatorioTrechos.TabIndex = 66
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 120
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 120
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 120
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 120
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 120
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Documento do Word(*.doc)|*.doc|Text(*.txt)|*.txt"
        Me.SaveFileDialog1.InitialDirectory = "C:\meus documentos\"
        '
        'frmCanaisTrechosDistintos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(966, 592)
        Me.Controls.Add(Me.SSTabCanaisDistintos)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCanaisTrechosDistintos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estruturas Hidráulicas - Escoamentos em Degraus - Canais com Trechos Distintos"
        Me.SSTabCanaisDistintos.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.frameInformacao.ResumeLayout(False)
        Me.frameTabela.ResumeLayout(False)
        Me.frameDadosEntrada.ResumeLayout(False)
        Me.frameDadosEntrada.PerformLayout()
        Me.frameNumeroTrechos.ResumeLayout(False)
        Me.frameNumeroTrechos.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.frameResultados2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.GridRelatorioResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridRelatorioDados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridRelatorioTrechos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
