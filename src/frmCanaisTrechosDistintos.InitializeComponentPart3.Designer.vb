Partial Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'lblLarguraInicialTrecho04
        '
        Me.lblLarguraInicialTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho04.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho04.Location = New System.Drawing.Point(179, 117)
        Me.lblLarguraInicialTrecho04.Name = "lblLarguraInicialTrecho04"
        Me.lblLarguraInicialTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho04.TabIndex = 79
        Me.lblLarguraInicialTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho03
        '
        Me.lblLarguraInicialTrecho03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho03.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho03.Location = New System.Drawing.Point(179, 94)
        Me.lblLarguraInicialTrecho03.Name = "lblLarguraInicialTrecho03"
        Me.lblLarguraInicialTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho03.TabIndex = 78
        Me.lblLarguraInicialTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho07
        '
        Me.lblLarguraInicialTrecho07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho07.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho07.Location = New System.Drawing.Point(179, 186)
        Me.lblLarguraInicialTrecho07.Name = "lblLarguraInicialTrecho07"
        Me.lblLarguraInicialTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho07.TabIndex = 77
        Me.lblLarguraInicialTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho06
        '
        Me.lblLarguraInicialTrecho06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho06.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho06.Location = New System.Drawing.Point(179, 163)
        Me.lblLarguraInicialTrecho06.Name = "lblLarguraInicialTrecho06"
        Me.lblLarguraInicialTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho06.TabIndex = 76
        Me.lblLarguraInicialTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho02
        '
        Me.lblLarguraInicialTrecho02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho02.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho02.Location = New System.Drawing.Point(179, 71)
        Me.lblLarguraInicialTrecho02.Name = "lblLarguraInicialTrecho02"
        Me.lblLarguraInicialTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho02.TabIndex = 75
        Me.lblLarguraInicialTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTrecho01
        '
        Me.lblLarguraInicialTrecho01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblLarguraInicialTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTrecho01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTrecho01.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialTrecho01.Location = New System.Drawing.Point(179, 48)
        Me.lblLarguraInicialTrecho01.Name = "lblLarguraInicialTrecho01"
        Me.lblLarguraInicialTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTrecho01.TabIndex = 74
        Me.lblLarguraInicialTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho10
        '
        Me.lblTrecho10.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho10.Location = New System.Drawing.Point(16, 255)
        Me.lblTrecho10.Name = "lblTrecho10"
        Me.lblTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho10.TabIndex = 73
        Me.lblTrecho10.Text = "Trecho 10"
        Me.lblTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho09
        '
        Me.lblTrecho09.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho09.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho09.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho09.Location = New System.Drawing.Point(16, 232)
        Me.lblTrecho09.Name = "lblTrecho09"
        Me.lblTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho09.TabIndex = 70
        Me.lblTrecho09.Text = "Trecho 09"
        Me.lblTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho08
        '
        Me.lblTrecho08.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho08.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho08.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho08.Location = New System.Drawing.Point(16, 209)
        Me.lblTrecho08.Name = "lblTrecho08"
        Me.lblTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho08.TabIndex = 61
        Me.lblTrecho08.Text = "Trecho 08"
        Me.lblTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho07
        '
        Me.lblTrecho07.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho07.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho07.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho07.Location = New System.Drawing.Point(16, 186)
        Me.lblTrecho07.Name = "lblTrecho07"
        Me.lblTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho07.TabIndex = 58
        Me.lblTrecho07.Text = "Trecho 07"
        Me.lblTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho06
        '
        Me.lblTrecho06.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho06.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho06.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho06.Location = New System.Drawing.Point(16, 163)
        Me.lblTrecho06.Name = "lblTrecho06"
        Me.lblTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho06.TabIndex = 49
        Me.lblTrecho06.Text = "Trecho 06"
        Me.lblTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho05
        '
        Me.lblTrecho05.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho05.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho05.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho05.Location = New System.Drawing.Point(16, 140)
        Me.lblTrecho05.Name = "lblTrecho05"
        Me.lblTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho05.TabIndex = 46
        Me.lblTrecho05.Text = "Trecho 05"
        Me.lblTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho04
        '
        Me.lblTrecho04.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho04.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho04.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho04.Location = New System.Drawing.Point(16, 117)
        Me.lblTrecho04.Name = "lblTrecho04"
        Me.lblTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho04.TabIndex = 37
        Me.lblTrecho04.Text = "Trecho 04"
        Me.lblTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho03
        '
        Me.lblTrecho03.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho03.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho03.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho03.Location = New System.Drawing.Point(16, 94)
        Me.lblTrecho03.Name = "lblTrecho03"
        Me.lblTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho03.TabIndex = 34
        Me.lblTrecho03.Text = "Trecho 03"
        Me.lblTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho10
        '
        Me.lblVazaoTrecho10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho10.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho10.Location = New System.Drawing.Point(100, 255)
        Me.lblVazaoTrecho10.Name = "lblVazaoTrecho10"
        Me.lblVazaoTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho10.TabIndex = 33
        Me.lblVazaoTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho09
        '
        Me.lblVazaoTrecho09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho09.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho09.Location = New System.Drawing.Point(100, 232)
        Me.lblVazaoTrecho09.Name = "lblVazaoTrecho09"
        Me.lblVazaoTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho09.TabIndex = 32
        Me.lblVazaoTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho08
        '
        Me.lblVazaoTrecho08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho08.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho08.Location = New System.Drawing.Point(100, 209)
        Me.lblVazaoTrecho08.Name = "lblVazaoTrecho08"
        Me.lblVazaoTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho08.TabIndex = 31
        Me.lblVazaoTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho05
        '
        Me.lblVazaoTrecho05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho05.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho05.Location = New System.Drawing.Point(100, 140)
        Me.lblVazaoTrecho05.Name = "lblVazaoTrecho05"
        Me.lblVazaoTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho05.TabIndex = 30
        Me.lblVazaoTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho04
        '
        Me.lblVazaoTrecho04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho04.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho04.Location = New System.Drawing.Point(100, 117)
        Me.lblVazaoTrecho04.Name = "lblVazaoTrecho04"
        Me.lblVazaoTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho04.TabIndex = 29
        Me.lblVazaoTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho03
        '
        Me.lblVazaoTrecho03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho03.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho03.Location = New System.Drawing.Point(100, 94)
        Me.lblVazaoTrecho03.Name = "lblVazaoTrecho03"
        Me.lblVazaoTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho03.TabIndex = 28
        Me.lblVazaoTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaResidualTabela
        '
        Me.lblEnergiaResidualTabela.BackColor = System.Drawing.Color.Gray
        Me.lblEnergiaResidualTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaResidualTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblEnergiaResidualTabela.Location = New System.Drawing.Point(337, 25)
        Me.lblEnergiaResidualTabela.Name = "lblEnergiaResidualTabela"
        Me.lblEnergiaResidualTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblEnergiaResidualTabela.TabIndex = 27
        Me.lblEnergiaResidualTabela.Text = "Eres. (m)"
        Me.lblEnergiaResidualTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblProfFinalTabela
        '
        Me.lblProfFinalTabela.BackColor = System.Drawing.Color.Gray
        Me.lblProfFinalTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProfFinalTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblProfFinalTabela.Location = New System.Drawing.Point(416, 25)
        Me.lblProfFinalTabela.Name = "lblProfFinalTabela"
        Me.lblProfFinalTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblProfFinalTabela.TabIndex = 26
        Me.lblProfFinalTabela.Text = "yF (m)"
        Me.lblProfFinalTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAlturaTrechoTabela
        '
        Me.lblAlturaTrechoTabela.BackColor = System.Drawing.Color.Gray
        Me.lblAlturaTrechoTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAlturaTrechoTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrechoTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblAlturaTrechoTabela.Location = New System.Drawing.Point(258, 25)
        Me.lblAlturaTrechoTabela.Name = "lblAlturaTrechoTabela"
        Me.lblAlturaTrechoTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblAlturaTrechoTabela.TabIndex = 25
        Me.lblAlturaTrechoTabela.Text = "H (m)"
        Me.lblAlturaTrechoTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLarguraInicialTabela
        '
        Me.lblLarguraInicialTabela.BackColor = System.Drawing.Color.Gray
        Me.lblLarguraInicialTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLarguraInicialTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblLarguraInicialTabela.Location = New System.Drawing.Point(179, 25)
        Me.lblLarguraInicialTabela.Name = "lblLarguraInicialTabela"
        Me.lblLarguraInicialTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblLarguraInicialTabela.TabIndex = 24
        Me.lblLarguraInicialTabela.Text = "B (m)"
        Me.lblLarguraInicialTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTabela
        '
        Me.lblVazaoTabela.BackColor = System.Drawing.Color.Gray
        Me.lblVazaoTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblVazaoTabela.Location = New System.Drawing.Point(100, 25)
        Me.lblVazaoTabela.Name = "lblVazaoTabela"
        Me.lblVazaoTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTabela.TabIndex = 23
        Me.lblVazaoTabela.Text = "Q (m)"
        Me.lblVazaoTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNumeroTrechosTabela
        '
        Me.lblNumeroTrechosTabela.BackColor = System.Drawing.Color.Gray
        Me.lblNumeroTrechosTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroTrechosTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTrechosTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumeroTrechosTabela.Location = New System.Drawing.Point(16, 25)
        Me.lblNumeroTrechosTabela.Name = "lblNumeroTrechosTabela"
        Me.lblNumeroTrechosTabela.Size = New System.Drawing.Size(78, 23)
        Me.lblNumeroTrechosTabela.TabIndex = 22
        Me.lblNumeroTrechosTabela.Text = "Trechos"
        Me.lblNumeroTrechosTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho07
        '
        Me.lblVazaoTrecho07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho07.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho07.Location = New System.Drawing.Point(100, 186)
        Me.lblVazaoTrecho07.Name = "lblVazaoTrecho07"
        Me.lblVazaoTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho07.TabIndex = 18
        Me.lblVazaoTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho06
        '
        Me.lblVazaoTrecho06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho06.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho06.Location = New System.Drawing.Point(100, 163)
        Me.lblVazaoTrecho06.Name = "lblVazaoTrecho06"
        Me.lblVazaoTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho06.TabIndex = 17
        Me.lblVazaoTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho02
        '
        Me.lblTrecho02.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho02.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho02.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho02.Location = New System.Drawing.Point(16, 71)
        Me.lblTrecho02.Name = "lblTrecho02"
        Me.lblTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho02.TabIndex = 16
        Me.lblTrecho02.Text = "Trecho 02"
        Me.lblTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho02
        '
        Me.lblVazaoTrecho02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho02.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho02.Location = New System.Drawing.Point(100, 71)
        Me.lblVazaoTrecho02.Name = "lblVazaoTrecho02"
        Me.lblVazaoTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho02.TabIndex = 15
        Me.lblVazaoTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVazaoTrecho01
        '
        Me.lblVazaoTrecho01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVazaoTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblVazaoTrecho01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoTrecho01.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoTrecho01.Location = New System.Drawing.Point(100, 48)
        Me.lblVazaoTrecho01.Name = "lblVazaoTrecho01"
        Me.lblVazaoTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblVazaoTrecho01.TabIndex = 14
        Me.lblVazaoTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTrecho01
        '
        Me.lblTrecho01.BackColor = System.Drawing.Color.Gray
        Me.lblTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTrecho01.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrecho01.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTrecho01.Location = New System.Drawing.Point(16, 48)
        Me.lblTrecho01.Name = "lblTrecho01"
        Me.lblTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblTrecho01.TabIndex = 13
        Me.lblTrecho01.Text = "Trecho 01"
        Me.lblTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frameDadosEntrada
        '
        Me.frameDadosEntrada.Controls.Add(Me.cmboxTrecho)
        Me.frameDadosEntrada.Controls.Add(Me.Label6)
        Me.frameDadosEntrada.Controls.Add(Me.cmdConfirmar)
        Me.frameDadosEntrada.Controls.Add(Me.txtEnergiaResidualEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.txtProfFinalEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblProfFinalEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblEnergiaResidualEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.txtLarguraInicialEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.txtAlturaTrechoEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.txtVazaoEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblAlturaTrechoEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblLarguraInicialEntrada)
        Me.frameDadosEntrada.Controls.Add(Me.lblVazaoEntrada)
        Me.frameDadosEntrada.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameDadosEntrada.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameDadosEntrada.Location = New System.Drawing.Point(8, 279)
        Me.frameDadosEntrada.Name = "frameDadosEntrada"
        Me.frameDadosEntrada.Size = New System.Drawing.Size(423, 276)
        Me.frameDadosEntrada.TabIndex = 2
        Me.frameDadosEntrada.TabStop = False
        Me.frameDadosEntrada.Text = "Dados de Entrada"
        '
        'cmboxTrecho
        '
        Me.cmboxTrecho.BackColor = System.Drawing.Color.White
        Me.cmboxTrecho.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmboxTrecho.ForeColor = System.Drawing.Color.Black
        Me.cmboxTrecho.FormattingEnabled = True
        Me.cmboxTrecho.Location = New System.Drawing.Point(272, 28)
        Me.cmboxTrecho.Name = "cmboxTrecho"
        Me.cmboxTrecho.Size = New System.Drawing.Size(137, 27)
        Me.cmboxTrecho.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 19)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Número do Trecho"
        '
        'cmdConfirmar
        '
        Me.cmdConfirmar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConfirmar.ForeColor = System.Drawing.Color.Black
        Me.cmdConfirmar.Location = New System.Drawing.Point(159, 237)
        Me.cmdConfirmar.Name = "cmdConfirmar"
        Me.cmdConfirmar.Size = New System.Drawing.Size(112, 30)
        Me.cmdConfirmar.TabIndex = 6
        Me.cmdConfirmar.Text = "Confirmar"
        Me.cmdConfirmar.UseVisualStyleBackColor = True
        '
        'txtEnergiaResidualEntrada
        '
        Me.txtEnergiaResidualEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnergiaResidualEntrada.Location = New System.Drawing.Point(272, 161)
        Me.txtEnergiaResidualEntrada.Name = "txtEnergiaResidualEntrada"
        Me.txtEnergiaResidualEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtEnergiaResidualEntrada.TabIndex = 4
        '
        'txtProfFinalEntrada
        '
        Me.txtProfFinalEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProfFinalEntrada.Location = New System.Drawing.Point(272, 194)
        Me.txtProfFinalEntrada.Name = "txtProfFinalEntrada"
        Me.txtProfFinalEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtProfFinalEntrada.TabIndex = 5
        '
        'lblProfFinalEntrada
        '
        Me.lblProfFinalEntrada.AutoSize = True
        Me.lblProfFinalEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfFinalEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblProfFinalEntrada.Location = New System.Drawing.Point(6, 203)
        Me.lblProfFinalEntrada.Name = "lblProfFinalEntrada"
        Me.lblProfFinalEntrada.Size = New System.Drawing.Size(250, 19)
        Me.lblProfFinalEntrada.TabIndex = 12
        Me.lblProfFinalEntrada.Text = "Profundidade Final do Trecho - yF (m)"
        '
        'lblEnergiaResidualEntrada
        '
        Me.lblEnergiaResidualEntrada.AutoSize = True
        Me.lblEnergiaResidualEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaResidualEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblEnergiaResidualEntrada.Location = New System.Drawing.Point(6, 170)
        Me.lblEnergiaResidualEntrada.Name = "lblEnergiaResidualEntrada"
        Me.lblEnergiaResidualEntrada.Size = New System.Drawing.Size(256, 19)
        Me.lblEnergiaResidualEntrada.TabIndex = 9
        Me.lblEnergiaResidualEntrada.Text = "Energia Residual do Trecho - Eres. (m)"
        '
        'txtLarguraInicialEntrada
        '
        Me.txtLarguraInicialEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLarguraInicialEntrada.Location = New System.Drawing.Point(272, 95)
        Me.txtLarguraInicialEntrada.Name = "txtLarguraInicialEntrada"
        Me.txtLarguraInicialEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtLarguraInicialEntrada.TabIndex = 2
        '
        'txtAlturaTrechoEntrada
        '
        Me.txtAlturaTrechoEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAlturaTrechoEntrada.Location = New System.Drawing.Point(272, 128)
        Me.txtAlturaTrechoEntrada.Name = "txtAlturaTrechoEntrada"
        Me.txtAlturaTrechoEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtAlturaTrechoEntrada.TabIndex = 3
        '
        'txtVazaoEntrada
        '
        Me.txtVazaoEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVazaoEntrada.Location = New System.Drawing.Point(272, 62)
        Me.txtVazaoEntrada.Name = "txtVazaoEntrada"
        Me.txtVazaoEntrada.Size = New System.Drawing.Size(137, 27)
        Me.txtVazaoEntrada.TabIndex = 1
        '
        'lblAlturaTrechoEntrada
        '
        Me.lblAlturaTrechoEntrada.AutoSize = True
        Me.lblAlturaTrechoEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlturaTrechoEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblAlturaTrechoEntrada.Location = New System.Drawing.Point(6, 137)
        Me.lblAlturaTrechoEntrada.Name = "lblAlturaTrechoEntrada"
        Me.lblAlturaTrechoEntrada.Size = New System.Drawing.Size(164, 19)
        Me.lblAlturaTrechoEntrada.TabIndex = 8
        Me.lblAlturaTrechoEntrada.Text = "Altura do Trecho - H (m)"
        '
        'lblLarguraInicialEntrada
        '
        Me.lblLarguraInicialEntrada.AutoSize = True
        Me.lblLarguraInicialEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraInicialEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraInicialEntrada.Location = New System.Drawing.Point(6, 104)
        Me.lblLarguraInicialEntrada.Name = "lblLarguraInicialEntrada"
        Me.lblLarguraInicialEntrada.Size = New System.Drawing.Size(210, 19)
        Me.lblLarguraInicialEntrada.TabIndex = 5
        Me.lblLarguraInicialEntrada.Text = "Largura Inicial do Canal - B (m)"
        '
        'lblVazaoEntrada
        '
        Me.lblVazaoEntrada.AutoSize = True
        Me.lblVazaoEntrada.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVazaoEntrada.ForeColor = System.Drawing.Color.Black
        Me.lblVazaoEntrada.Location = New System.Drawing.Point(6, 71)
        Me.lblVazaoEntrada.Name = "lblVazaoEntrada"
        Me.lblVazaoEntrada.Size = New System.Drawing.Size(97, 19)
        Me.lblVazaoEntrada.TabIndex = 3
        Me.lblVazaoEntrada.Text = "Vazão - Q (m)"
        '
        'frameNumeroTrechos
        '
        Me.frameNumeroTrechos.Controls.Add(Me.Label3)
        Me.frameNumeroTrechos.Controls.Add(Me.Label2)
        Me.frameNumeroTrechos.Controls.Add(Me.cmdTerminar)
        Me.frameNumeroTrechos.Controls.Add(Me.cmdLimparTabela)
        Me.frameNumeroTrechos.Controls.Add(Me.cmdMontar)
        Me.frameNumeroTrechos.Controls.Add(Me.txtProfInicialCanal)
        Me.frameNumeroTrechos.Controls.Add(Me.txtLarguraFinalCanal)
        Me.frameNumeroTrechos.Controls.Add(Me.txtNumeroTrechos)
        Me.frameNumeroTrechos.Controls.Add(Me.lblLarguraFinalCanal)
        Me.frameNumeroTrechos.Controls.Add(Me.lblProfInicialCanal)
        Me.frameNumeroTrechos.Controls.Add(Me.lblNumeroTrechos)
        Me.frameNumeroTrechos.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameNumeroTrechos.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameNumeroTrechos.Location = New System.Drawing.Point(8, 97)
        Me.frameNumeroTrechos.Name = "frameNumeroTrechos"
        Me.frameNumeroTrechos.Size = New System.Drawing.Size(423, 180)
        Me.frameNumeroTrechos.TabIndex = 0
        Me.frameNumeroTrechos.TabStop = False
        Me.frameNumeroTrechos.Text = "Número de Trechos"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(175, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "inicio"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(177, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "final"
        '
        'cmdTerminar
        '
        Me.cmdTerminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar.ForeColor = System.Drawing.Color.Black
        Me.cmdTerminar.Location = New System.Drawing.Point(272, 141)
        Me.cmdTerminar.Name = "cmdTerminar"
        Me.cmdTerminar.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar.TabIndex = 5
        Me.cmdTerminar.Text = "Terminar"
        Me.cmdTerminar.UseVisualStyleBackColor = True
        '
        'cmdLimparTabela
        '
        Me.cmdLimparTabela.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLimparTabela.ForeColor = System.Drawing.Color.Black
        Me.cmdLimparTabela.Location = New System.Drawing.Point(154, 141)
        Me.cmdLimparTabela.Name = "cmdLimparTabela"
        Me.cmdLimparTabela.Size = New System.Drawing.Size(112, 30)
        Me.cmdLimparTabela.TabIndex = 4
        Me.cmdLimparTabela.Text = "Limpar Tabela"
        Me.cmdLimparTabela.UseVisualStyleBackColor = True
        '
        'cmdMontar
        '
        Me.cmdMontar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMontar.ForeColor = System.Drawing.Color.Black
        Me.cmdMontar.Location = New System.Drawing.Point(36, 141)
        Me.cmdMontar.Name = "cmdMontar"
        Me.cmdMontar.Size = New System.Drawing.Size(112, 30)
        Me.cmdMontar.TabIndex = 3
        Me.cmdMontar.Text = "Montar Tabela"
        Me.cmdMontar.UseVisualStyleBackColor = True
        '
        'txtProfInicialCanal
        '
        Me.txtProfInicialCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProfInicialCanal.Location = New System.Drawing.Point(272, 65)
        Me.txtProfInicialCanal.Name = "txtProfInicialCanal"
        Me.txtProfInicialCanal.Size = New System.Drawing.Size(137, 27)
        Me.txtProfInicialCanal.TabIndex = 1
        '
        'txtLarguraFinalCanal
        '
        Me.txtLarguraFinalCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLarguraFinalCanal.Location = New System.Drawing.Point(272, 98)
        Me.txtLarguraFinalCanal.Name = "txtLarguraFinalCanal"
        Me.txtLarguraFinalCanal.Size = New System.Drawing.Size(137, 27)
        Me.txtLarguraFinalCanal.TabIndex = 2
        '
        'txtNumeroTrechos
        '
        Me.txtNumeroTrechos.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroTrechos.Location = New System.Drawing.Point(272, 32)
        Me.txtNumeroTrechos.Name = "txtNumeroTrechos"
        Me.txtNumeroTrechos.Size = New System.Drawing.Size(137, 27)
        Me.txtNumeroTrechos.TabIndex = 0
        '
        'lblLarguraFinalCanal
        '
        Me.lblLarguraFinalCanal.AutoSize = True
        Me.lblLarguraFinalCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLarguraFinalCanal.ForeColor = System.Drawing.Color.Black
        Me.lblLarguraFinalCanal.Location = New System.Drawing.Point(6, 107)
        Me.lblLarguraFinalCanal.Name = "lblLarguraFinalCanal"
        Me.lblLarguraFinalCanal.Size = New System.Drawing.Size(230, 19)
        Me.lblLarguraFinalCanal.TabIndex = 2
        Me.lblLarguraFinalCanal.Text = "Largura Final do Canal - B        (m)"
        '
        'lblProfInicialCanal
        '
        Me.lblProfInicialCanal.AutoSize = True
        Me.lblProfInicialCanal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfInicialCanal.ForeColor = System.Drawing.Color.Black
        Me.lblProfInicialCanal.Location = New System.Drawing.Point(6, 74)
        Me.lblProfInicialCanal.Name = "lblProfInicialCanal"
        Me.lblProfInicialCanal.Size = New System.Drawing.Size(231, 19)
        Me.lblProfInicialCanal.TabIndex = 1
        Me.lblProfInicialCanal.Text = "Prof. Entrada do Canal - y         (m)"
        '
        'lblNumeroTrechos
        '
        Me.lblNumeroTrechos.AutoSize = True
        Me.lblNumeroTrechos.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTrechos.ForeColor = System.Drawing.Color.Black
        Me.lblNumeroTrechos.Location = New System.Drawing.Point(6, 41)
        Me.lblNumeroTrechos.Name = "lblNumeroTrechos"
        Me.lblNumeroTrechos.Size = New System.Drawing.Size(134, 19)
        Me.lblNumeroTrechos.TabIndex = 0
        Me.lblNumeroTrechos.Text = "Número de Trechos"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.frameResultados2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(962, 563)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Resultados"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdTerminar2)
        Me.GroupBox2.Controls.Add(Me.cmdRelatorio)
        Me.GroupBox2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox2.Location = New System.Drawing.Point(513, 449)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(439, 106)
        Me.GroupBox2.TabIndex = 272
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Comandos"
        '
        'cmdTerminar2
        '
        Me.cmdTerminar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTerminar2.ForeColor = System.Drawing.Color.Black
        Me.cmdTerminar2.Location = New System.Drawing.Point(241, 45)
        Me.cmdTerminar2.Name = "cmdTerminar2"
        Me.cmdTerminar2.Size = New System.Drawing.Size(112, 30)
        Me.cmdTerminar2.TabIndex = 271
        Me.cmdTerminar2.Text = "Terminar"
        Me.cmdTerminar2.UseVisualStyleBackColor = True
        '
        'cmdRelatorio
        '
        Me.cmdRelatorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRelatorio.ForeColor = System.Drawing.Color.Black
        Me.cmdRelatorio.Location = New System.Drawing.Point(95, 45)
        Me.cmdRelatorio.Name = "cmdRelatorio"
        Me.cmdRelatorio.Size = New System.Drawing.Size(112, 30)
        Me.cmdRelatorio.TabIndex = 174
        Me.cmdRelatorio.Text = "Relatório"
        Me.cmdRelatorio.UseVisualStyleBackColor = True
        '
        'frameResultados2
        '
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga20)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga19)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga18)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga15)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga14)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga13)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga17)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga16)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga12)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga11)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho20)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho19)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho18)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho17)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho16)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho15)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho14)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho13)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal20)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal19)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal18)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal15)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal14)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal13)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal17)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal16)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho12)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal12)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal11)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho11)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga10)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga09)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga08)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga05)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga04)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga03)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga07)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga06)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga02)
        Me.frameResultados2.Controls.Add(Me.lblResultadoPerdaCarga01)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho10)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho09)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho08)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho07)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho06)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho05)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho04)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho03)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal10)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal09)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal08)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal05)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal04)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal03)
        Me.frameResultados2.Controls.Add(Me.lblPerdaCargaTabela)
        Me.frameResultados2.Controls.Add(Me.lblEnergiaTotalTabela)
        Me.frameResultados2.Controls.Add(Me.lblNumeroTrechosTabela2)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal07)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal06)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho02)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal02)
        Me.frameResultados2.Controls.Add(Me.lblResultadoEnergiaTotal01)
        Me.frameResultados2.Controls.Add(Me.lblResultadoTrecho01)
        Me.frameResultados2.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frameResultados2.ForeColor = System.Drawing.Color.MediumBlue
        Me.frameResultados2.Location = New System.Drawing.Point(8, 0)
        Me.frameResultados2.Name = "frameResultados2"
        Me.frameResultados2.Size = New System.Drawing.Size(499, 556)
        Me.frameResultados2.TabIndex = 2
        Me.frameResultados2.TabStop = False
        Me.frameResultados2.Text = "Resultados por Trecho"
        '
        'lblResultadoPerdaCarga20
        '
        Me.lblResultadoPerdaCarga20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga20.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga20.Location = New System.Drawing.Point(292, 502)
        Me.lblResultadoPerdaCarga20.Name = "lblResultadoPerdaCarga20"
        Me.lblResultadoPerdaCarga20.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga20.TabIndex = 270
        Me.lblResultadoPerdaCarga20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga19
        '
        Me.lblResultadoPerdaCarga19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga19.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga19.Location = New System.Drawing.Point(292, 479)
        Me.lblResultadoPerdaCarga19.Name = "lblResultadoPerdaCarga19"
        Me.lblResultadoPerdaCarga19.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga19.TabIndex = 269
        Me.lblResultadoPerdaCarga19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga18
        '
        Me.lblResultadoPerdaCarga18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga18.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga18.Location = New System.Drawing.Point(292, 456)
        Me.lblResultadoPerdaCarga18.Name = "lblResultadoPerdaCarga18"
    End Sub
End Class
