Partial Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lblResultadoPerdaCarga18.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga18.TabIndex = 268
        Me.lblResultadoPerdaCarga18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga15
        '
        Me.lblResultadoPerdaCarga15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga15.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga15.Location = New System.Drawing.Point(292, 387)
        Me.lblResultadoPerdaCarga15.Name = "lblResultadoPerdaCarga15"
        Me.lblResultadoPerdaCarga15.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga15.TabIndex = 267
        Me.lblResultadoPerdaCarga15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga14
        '
        Me.lblResultadoPerdaCarga14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga14.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga14.Location = New System.Drawing.Point(292, 364)
        Me.lblResultadoPerdaCarga14.Name = "lblResultadoPerdaCarga14"
        Me.lblResultadoPerdaCarga14.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga14.TabIndex = 266
        Me.lblResultadoPerdaCarga14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga13
        '
        Me.lblResultadoPerdaCarga13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga13.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga13.Location = New System.Drawing.Point(292, 341)
        Me.lblResultadoPerdaCarga13.Name = "lblResultadoPerdaCarga13"
        Me.lblResultadoPerdaCarga13.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga13.TabIndex = 265
        Me.lblResultadoPerdaCarga13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga17
        '
        Me.lblResultadoPerdaCarga17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga17.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga17.Location = New System.Drawing.Point(292, 433)
        Me.lblResultadoPerdaCarga17.Name = "lblResultadoPerdaCarga17"
        Me.lblResultadoPerdaCarga17.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga17.TabIndex = 264
        Me.lblResultadoPerdaCarga17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga16
        '
        Me.lblResultadoPerdaCarga16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga16.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga16.Location = New System.Drawing.Point(292, 410)
        Me.lblResultadoPerdaCarga16.Name = "lblResultadoPerdaCarga16"
        Me.lblResultadoPerdaCarga16.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga16.TabIndex = 263
        Me.lblResultadoPerdaCarga16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga12
        '
        Me.lblResultadoPerdaCarga12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga12.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga12.Location = New System.Drawing.Point(292, 318)
        Me.lblResultadoPerdaCarga12.Name = "lblResultadoPerdaCarga12"
        Me.lblResultadoPerdaCarga12.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga12.TabIndex = 262
        Me.lblResultadoPerdaCarga12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga11
        '
        Me.lblResultadoPerdaCarga11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga11.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga11.Location = New System.Drawing.Point(292, 295)
        Me.lblResultadoPerdaCarga11.Name = "lblResultadoPerdaCarga11"
        Me.lblResultadoPerdaCarga11.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga11.TabIndex = 261
        Me.lblResultadoPerdaCarga11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho20
        '
        Me.lblResultadoTrecho20.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho20.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho20.Location = New System.Drawing.Point(62, 502)
        Me.lblResultadoTrecho20.Name = "lblResultadoTrecho20"
        Me.lblResultadoTrecho20.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho20.TabIndex = 260
        Me.lblResultadoTrecho20.Text = "Trecho 20"
        Me.lblResultadoTrecho20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho19
        '
        Me.lblResultadoTrecho19.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho19.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho19.Location = New System.Drawing.Point(62, 479)
        Me.lblResultadoTrecho19.Name = "lblResultadoTrecho19"
        Me.lblResultadoTrecho19.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho19.TabIndex = 259
        Me.lblResultadoTrecho19.Text = "Trecho 19"
        Me.lblResultadoTrecho19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho18
        '
        Me.lblResultadoTrecho18.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho18.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho18.Location = New System.Drawing.Point(62, 456)
        Me.lblResultadoTrecho18.Name = "lblResultadoTrecho18"
        Me.lblResultadoTrecho18.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho18.TabIndex = 258
        Me.lblResultadoTrecho18.Text = "Trecho 18"
        Me.lblResultadoTrecho18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho17
        '
        Me.lblResultadoTrecho17.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho17.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho17.Location = New System.Drawing.Point(62, 433)
        Me.lblResultadoTrecho17.Name = "lblResultadoTrecho17"
        Me.lblResultadoTrecho17.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho17.TabIndex = 257
        Me.lblResultadoTrecho17.Text = "Trecho 17"
        Me.lblResultadoTrecho17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho16
        '
        Me.lblResultadoTrecho16.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho16.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho16.Location = New System.Drawing.Point(62, 410)
        Me.lblResultadoTrecho16.Name = "lblResultadoTrecho16"
        Me.lblResultadoTrecho16.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho16.TabIndex = 256
        Me.lblResultadoTrecho16.Text = "Trecho 16"
        Me.lblResultadoTrecho16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho15
        '
        Me.lblResultadoTrecho15.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho15.Location = New System.Drawing.Point(62, 387)
        Me.lblResultadoTrecho15.Name = "lblResultadoTrecho15"
        Me.lblResultadoTrecho15.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho15.TabIndex = 255
        Me.lblResultadoTrecho15.Text = "Trecho 15"
        Me.lblResultadoTrecho15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho14
        '
        Me.lblResultadoTrecho14.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho14.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho14.Location = New System.Drawing.Point(62, 364)
        Me.lblResultadoTrecho14.Name = "lblResultadoTrecho14"
        Me.lblResultadoTrecho14.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho14.TabIndex = 254
        Me.lblResultadoTrecho14.Text = "Trecho 14"
        Me.lblResultadoTrecho14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho13
        '
        Me.lblResultadoTrecho13.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho13.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho13.Location = New System.Drawing.Point(62, 341)
        Me.lblResultadoTrecho13.Name = "lblResultadoTrecho13"
        Me.lblResultadoTrecho13.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho13.TabIndex = 253
        Me.lblResultadoTrecho13.Text = "Trecho 13"
        Me.lblResultadoTrecho13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal20
        '
        Me.lblResultadoEnergiaTotal20.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal20.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal20.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal20.Location = New System.Drawing.Point(146, 502)
        Me.lblResultadoEnergiaTotal20.Name = "lblResultadoEnergiaTotal20"
        Me.lblResultadoEnergiaTotal20.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal20.TabIndex = 252
        Me.lblResultadoEnergiaTotal20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal19
        '
        Me.lblResultadoEnergiaTotal19.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal19.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal19.Location = New System.Drawing.Point(146, 479)
        Me.lblResultadoEnergiaTotal19.Name = "lblResultadoEnergiaTotal19"
        Me.lblResultadoEnergiaTotal19.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal19.TabIndex = 251
        Me.lblResultadoEnergiaTotal19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal18
        '
        Me.lblResultadoEnergiaTotal18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal18.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal18.Location = New System.Drawing.Point(146, 456)
        Me.lblResultadoEnergiaTotal18.Name = "lblResultadoEnergiaTotal18"
        Me.lblResultadoEnergiaTotal18.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal18.TabIndex = 250
        Me.lblResultadoEnergiaTotal18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal15
        '
        Me.lblResultadoEnergiaTotal15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal15.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal15.Location = New System.Drawing.Point(146, 387)
        Me.lblResultadoEnergiaTotal15.Name = "lblResultadoEnergiaTotal15"
        Me.lblResultadoEnergiaTotal15.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal15.TabIndex = 249
        Me.lblResultadoEnergiaTotal15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal14
        '
        Me.lblResultadoEnergiaTotal14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal14.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal14.Location = New System.Drawing.Point(146, 364)
        Me.lblResultadoEnergiaTotal14.Name = "lblResultadoEnergiaTotal14"
        Me.lblResultadoEnergiaTotal14.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal14.TabIndex = 248
        Me.lblResultadoEnergiaTotal14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal13
        '
        Me.lblResultadoEnergiaTotal13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal13.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal13.Location = New System.Drawing.Point(146, 341)
        Me.lblResultadoEnergiaTotal13.Name = "lblResultadoEnergiaTotal13"
        Me.lblResultadoEnergiaTotal13.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal13.TabIndex = 247
        Me.lblResultadoEnergiaTotal13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal17
        '
        Me.lblResultadoEnergiaTotal17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal17.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal17.Location = New System.Drawing.Point(146, 433)
        Me.lblResultadoEnergiaTotal17.Name = "lblResultadoEnergiaTotal17"
        Me.lblResultadoEnergiaTotal17.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal17.TabIndex = 246
        Me.lblResultadoEnergiaTotal17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal16
        '
        Me.lblResultadoEnergiaTotal16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal16.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal16.Location = New System.Drawing.Point(146, 410)
        Me.lblResultadoEnergiaTotal16.Name = "lblResultadoEnergiaTotal16"
        Me.lblResultadoEnergiaTotal16.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal16.TabIndex = 245
        Me.lblResultadoEnergiaTotal16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho12
        '
        Me.lblResultadoTrecho12.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho12.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho12.Location = New System.Drawing.Point(62, 318)
        Me.lblResultadoTrecho12.Name = "lblResultadoTrecho12"
        Me.lblResultadoTrecho12.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho12.TabIndex = 244
        Me.lblResultadoTrecho12.Text = "Trecho 12"
        Me.lblResultadoTrecho12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal12
        '
        Me.lblResultadoEnergiaTotal12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal12.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal12.Location = New System.Drawing.Point(146, 318)
        Me.lblResultadoEnergiaTotal12.Name = "lblResultadoEnergiaTotal12"
        Me.lblResultadoEnergiaTotal12.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal12.TabIndex = 243
        Me.lblResultadoEnergiaTotal12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal11
        '
        Me.lblResultadoEnergiaTotal11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal11.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal11.Location = New System.Drawing.Point(146, 295)
        Me.lblResultadoEnergiaTotal11.Name = "lblResultadoEnergiaTotal11"
        Me.lblResultadoEnergiaTotal11.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal11.TabIndex = 242
        Me.lblResultadoEnergiaTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho11
        '
        Me.lblResultadoTrecho11.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho11.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho11.Location = New System.Drawing.Point(62, 295)
        Me.lblResultadoTrecho11.Name = "lblResultadoTrecho11"
        Me.lblResultadoTrecho11.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho11.TabIndex = 241
        Me.lblResultadoTrecho11.Text = "Trecho 11"
        Me.lblResultadoTrecho11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga10
        '
        Me.lblResultadoPerdaCarga10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga10.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga10.Location = New System.Drawing.Point(292, 272)
        Me.lblResultadoPerdaCarga10.Name = "lblResultadoPerdaCarga10"
        Me.lblResultadoPerdaCarga10.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga10.TabIndex = 210
        Me.lblResultadoPerdaCarga10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga09
        '
        Me.lblResultadoPerdaCarga09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga09.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga09.Location = New System.Drawing.Point(292, 249)
        Me.lblResultadoPerdaCarga09.Name = "lblResultadoPerdaCarga09"
        Me.lblResultadoPerdaCarga09.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga09.TabIndex = 209
        Me.lblResultadoPerdaCarga09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga08
        '
        Me.lblResultadoPerdaCarga08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga08.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga08.Location = New System.Drawing.Point(292, 226)
        Me.lblResultadoPerdaCarga08.Name = "lblResultadoPerdaCarga08"
        Me.lblResultadoPerdaCarga08.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga08.TabIndex = 208
        Me.lblResultadoPerdaCarga08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga05
        '
        Me.lblResultadoPerdaCarga05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga05.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga05.Location = New System.Drawing.Point(292, 157)
        Me.lblResultadoPerdaCarga05.Name = "lblResultadoPerdaCarga05"
        Me.lblResultadoPerdaCarga05.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga05.TabIndex = 207
        Me.lblResultadoPerdaCarga05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga04
        '
        Me.lblResultadoPerdaCarga04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga04.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga04.Location = New System.Drawing.Point(292, 134)
        Me.lblResultadoPerdaCarga04.Name = "lblResultadoPerdaCarga04"
        Me.lblResultadoPerdaCarga04.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga04.TabIndex = 206
        Me.lblResultadoPerdaCarga04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga03
        '
        Me.lblResultadoPerdaCarga03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga03.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga03.Location = New System.Drawing.Point(292, 111)
        Me.lblResultadoPerdaCarga03.Name = "lblResultadoPerdaCarga03"
        Me.lblResultadoPerdaCarga03.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga03.TabIndex = 205
        Me.lblResultadoPerdaCarga03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga07
        '
        Me.lblResultadoPerdaCarga07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga07.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga07.Location = New System.Drawing.Point(292, 203)
        Me.lblResultadoPerdaCarga07.Name = "lblResultadoPerdaCarga07"
        Me.lblResultadoPerdaCarga07.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga07.TabIndex = 204
        Me.lblResultadoPerdaCarga07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga06
        '
        Me.lblResultadoPerdaCarga06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga06.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga06.Location = New System.Drawing.Point(292, 180)
        Me.lblResultadoPerdaCarga06.Name = "lblResultadoPerdaCarga06"
        Me.lblResultadoPerdaCarga06.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga06.TabIndex = 203
        Me.lblResultadoPerdaCarga06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga02
        '
        Me.lblResultadoPerdaCarga02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga02.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga02.Location = New System.Drawing.Point(292, 88)
        Me.lblResultadoPerdaCarga02.Name = "lblResultadoPerdaCarga02"
        Me.lblResultadoPerdaCarga02.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga02.TabIndex = 202
        Me.lblResultadoPerdaCarga02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoPerdaCarga01
        '
        Me.lblResultadoPerdaCarga01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoPerdaCarga01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoPerdaCarga01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoPerdaCarga01.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoPerdaCarga01.Location = New System.Drawing.Point(292, 65)
        Me.lblResultadoPerdaCarga01.Name = "lblResultadoPerdaCarga01"
        Me.lblResultadoPerdaCarga01.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoPerdaCarga01.TabIndex = 201
        Me.lblResultadoPerdaCarga01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho10
        '
        Me.lblResultadoTrecho10.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho10.Location = New System.Drawing.Point(62, 272)
        Me.lblResultadoTrecho10.Name = "lblResultadoTrecho10"
        Me.lblResultadoTrecho10.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho10.TabIndex = 200
        Me.lblResultadoTrecho10.Text = "Trecho 10"
        Me.lblResultadoTrecho10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho09
        '
        Me.lblResultadoTrecho09.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho09.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho09.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho09.Location = New System.Drawing.Point(62, 249)
        Me.lblResultadoTrecho09.Name = "lblResultadoTrecho09"
        Me.lblResultadoTrecho09.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho09.TabIndex = 199
        Me.lblResultadoTrecho09.Text = "Trecho 09"
        Me.lblResultadoTrecho09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho08
        '
        Me.lblResultadoTrecho08.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho08.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho08.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho08.Location = New System.Drawing.Point(62, 226)
        Me.lblResultadoTrecho08.Name = "lblResultadoTrecho08"
        Me.lblResultadoTrecho08.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho08.TabIndex = 198
        Me.lblResultadoTrecho08.Text = "Trecho 08"
        Me.lblResultadoTrecho08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho07
        '
        Me.lblResultadoTrecho07.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho07.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho07.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho07.Location = New System.Drawing.Point(62, 203)
        Me.lblResultadoTrecho07.Name = "lblResultadoTrecho07"
        Me.lblResultadoTrecho07.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho07.TabIndex = 197
        Me.lblResultadoTrecho07.Text = "Trecho 07"
        Me.lblResultadoTrecho07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho06
        '
        Me.lblResultadoTrecho06.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho06.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho06.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho06.Location = New System.Drawing.Point(62, 180)
        Me.lblResultadoTrecho06.Name = "lblResultadoTrecho06"
        Me.lblResultadoTrecho06.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho06.TabIndex = 196
        Me.lblResultadoTrecho06.Text = "Trecho 06"
        Me.lblResultadoTrecho06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho05
        '
        Me.lblResultadoTrecho05.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho05.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho05.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho05.Location = New System.Drawing.Point(62, 157)
        Me.lblResultadoTrecho05.Name = "lblResultadoTrecho05"
        Me.lblResultadoTrecho05.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho05.TabIndex = 195
        Me.lblResultadoTrecho05.Text = "Trecho 05"
        Me.lblResultadoTrecho05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho04
        '
        Me.lblResultadoTrecho04.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho04.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho04.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho04.Location = New System.Drawing.Point(62, 134)
        Me.lblResultadoTrecho04.Name = "lblResultadoTrecho04"
        Me.lblResultadoTrecho04.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho04.TabIndex = 194
        Me.lblResultadoTrecho04.Text = "Trecho 04"
        Me.lblResultadoTrecho04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho03
        '
        Me.lblResultadoTrecho03.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho03.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho03.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho03.Location = New System.Drawing.Point(62, 111)
        Me.lblResultadoTrecho03.Name = "lblResultadoTrecho03"
        Me.lblResultadoTrecho03.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho03.TabIndex = 193
        Me.lblResultadoTrecho03.Text = "Trecho 03"
        Me.lblResultadoTrecho03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal10
        '
        Me.lblResultadoEnergiaTotal10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal10.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal10.Location = New System.Drawing.Point(146, 272)
        Me.lblResultadoEnergiaTotal10.Name = "lblResultadoEnergiaTotal10"
        Me.lblResultadoEnergiaTotal10.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal10.TabIndex = 192
        Me.lblResultadoEnergiaTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal09
        '
        Me.lblResultadoEnergiaTotal09.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal09.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal09.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal09.Location = New System.Drawing.Point(146, 249)
        Me.lblResultadoEnergiaTotal09.Name = "lblResultadoEnergiaTotal09"
        Me.lblResultadoEnergiaTotal09.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal09.TabIndex = 191
        Me.lblResultadoEnergiaTotal09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal08
        '
        Me.lblResultadoEnergiaTotal08.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal08.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal08.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal08.Location = New System.Drawing.Point(146, 226)
        Me.lblResultadoEnergiaTotal08.Name = "lblResultadoEnergiaTotal08"
        Me.lblResultadoEnergiaTotal08.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal08.TabIndex = 190
        Me.lblResultadoEnergiaTotal08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal05
        '
        Me.lblResultadoEnergiaTotal05.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal05.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal05.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal05.Location = New System.Drawing.Point(146, 157)
        Me.lblResultadoEnergiaTotal05.Name = "lblResultadoEnergiaTotal05"
        Me.lblResultadoEnergiaTotal05.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal05.TabIndex = 189
        Me.lblResultadoEnergiaTotal05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal04
        '
        Me.lblResultadoEnergiaTotal04.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal04.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal04.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal04.Location = New System.Drawing.Point(146, 134)
        Me.lblResultadoEnergiaTotal04.Name = "lblResultadoEnergiaTotal04"
        Me.lblResultadoEnergiaTotal04.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal04.TabIndex = 188
        Me.lblResultadoEnergiaTotal04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal03
        '
        Me.lblResultadoEnergiaTotal03.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal03.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal03.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal03.Location = New System.Drawing.Point(146, 111)
        Me.lblResultadoEnergiaTotal03.Name = "lblResultadoEnergiaTotal03"
        Me.lblResultadoEnergiaTotal03.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal03.TabIndex = 187
        Me.lblResultadoEnergiaTotal03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPerdaCargaTabela
        '
        Me.lblPerdaCargaTabela.BackColor = System.Drawing.Color.Gray
        Me.lblPerdaCargaTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPerdaCargaTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPerdaCargaTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPerdaCargaTabela.Location = New System.Drawing.Point(292, 42)
        Me.lblPerdaCargaTabela.Name = "lblPerdaCargaTabela"
        Me.lblPerdaCargaTabela.Size = New System.Drawing.Size(145, 23)
        Me.lblPerdaCargaTabela.TabIndex = 183
        Me.lblPerdaCargaTabela.Text = "Perda de Carga - ∆E (m)"
        Me.lblPerdaCargaTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEnergiaTotalTabela
        '
        Me.lblEnergiaTotalTabela.BackColor = System.Drawing.Color.Gray
        Me.lblEnergiaTotalTabela.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEnergiaTotalTabela.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnergiaTotalTabela.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblEnergiaTotalTabela.Location = New System.Drawing.Point(146, 42)
        Me.lblEnergiaTotalTabela.Name = "lblEnergiaTotalTabela"
        Me.lblEnergiaTotalTabela.Size = New System.Drawing.Size(145, 23)
        Me.lblEnergiaTotalTabela.TabIndex = 182
        Me.lblEnergiaTotalTabela.Text = "Energia Total - ETot. (m)"
        Me.lblEnergiaTotalTabela.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNumeroTrechosTabela2
        '
        Me.lblNumeroTrechosTabela2.BackColor = System.Drawing.Color.Gray
        Me.lblNumeroTrechosTabela2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroTrechosTabela2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTrechosTabela2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumeroTrechosTabela2.Location = New System.Drawing.Point(62, 42)
        Me.lblNumeroTrechosTabela2.Name = "lblNumeroTrechosTabela2"
        Me.lblNumeroTrechosTabela2.Size = New System.Drawing.Size(78, 23)
        Me.lblNumeroTrechosTabela2.TabIndex = 181
        Me.lblNumeroTrechosTabela2.Text = "Trechos"
        Me.lblNumeroTrechosTabela2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal07
        '
        Me.lblResultadoEnergiaTotal07.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal07.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal07.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal07.Location = New System.Drawing.Point(146, 203)
        Me.lblResultadoEnergiaTotal07.Name = "lblResultadoEnergiaTotal07"
        Me.lblResultadoEnergiaTotal07.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal07.TabIndex = 180
        Me.lblResultadoEnergiaTotal07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal06
        '
        Me.lblResultadoEnergiaTotal06.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal06.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal06.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal06.Location = New System.Drawing.Point(146, 180)
        Me.lblResultadoEnergiaTotal06.Name = "lblResultadoEnergiaTotal06"
        Me.lblResultadoEnergiaTotal06.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal06.TabIndex = 179
        Me.lblResultadoEnergiaTotal06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho02
        '
        Me.lblResultadoTrecho02.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho02.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho02.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho02.Location = New System.Drawing.Point(62, 88)
        Me.lblResultadoTrecho02.Name = "lblResultadoTrecho02"
        Me.lblResultadoTrecho02.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho02.TabIndex = 178
        Me.lblResultadoTrecho02.Text = "Trecho 02"
        Me.lblResultadoTrecho02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal02
        '
        Me.lblResultadoEnergiaTotal02.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal02.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal02.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal02.Location = New System.Drawing.Point(146, 88)
        Me.lblResultadoEnergiaTotal02.Name = "lblResultadoEnergiaTotal02"
        Me.lblResultadoEnergiaTotal02.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal02.TabIndex = 177
        Me.lblResultadoEnergiaTotal02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoEnergiaTotal01
        '
        Me.lblResultadoEnergiaTotal01.BackColor = System.Drawing.Color.Gainsboro
        Me.lblResultadoEnergiaTotal01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoEnergiaTotal01.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoEnergiaTotal01.ForeColor = System.Drawing.Color.Black
        Me.lblResultadoEnergiaTotal01.Location = New System.Drawing.Point(146, 65)
        Me.lblResultadoEnergiaTotal01.Name = "lblResultadoEnergiaTotal01"
        Me.lblResultadoEnergiaTotal01.Size = New System.Drawing.Size(145, 23)
        Me.lblResultadoEnergiaTotal01.TabIndex = 176
        Me.lblResultadoEnergiaTotal01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResultadoTrecho01
        '
        Me.lblResultadoTrecho01.BackColor = System.Drawing.Color.Gray
        Me.lblResultadoTrecho01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultadoTrecho01.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultadoTrecho01.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblResultadoTrecho01.Location = New System.Drawing.Point(62, 65)
        Me.lblResultadoTrecho01.Name = "lblResultadoTrecho01"
        Me.lblResultadoTrecho01.Size = New System.Drawing.Size(78, 23)
        Me.lblResultadoTrecho01.TabIndex = 175
        Me.lblResultadoTrecho01.Text = "Trecho 01"
        Me.lblResultadoTrecho01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNumeroFroudeResp)
        Me.GroupBox1.Controls.Add(Me.lblNumeroFroude)
        Me.GroupBox1.Controls.Add(Me.lblVelocidadeFinalCanalResp)
        Me.GroupBox1.Controls.Add(Me.lblVelocidadeFinalCanal)
        Me.GroupBox1.Controls.Add(Me.lblProfFinalTrechoResp)
        Me.GroupBox1.Controls.Add(Me.lblProfFinalTrecho)
        Me.GroupBox1.Controls.Add(Me.lblEnergiaResidualCanalResp)
        Me.GroupBox1.Controls.Add(Me.lblEnergiaResidualCanal)
        Me.GroupBox1.Controls.Add(Me.lblEnergiaTotalResp)
        Me.GroupBox1.Controls.Add(Me.lblEnergiaTotal)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(513, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(439, 443)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Resultados Finais"
        '
        'lblNumeroFroudeResp
        '
        Me.lblNumeroFroudeResp.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNumeroFroudeResp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroFroudeResp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroFroudeResp.ForeColor = System.Drawing.Color.Black
        Me.lblNumeroFroudeResp.Location = New System.Drawing.Point(328, 255)
        Me.lblNumeroFroudeResp.Name = "lblNumeroFroudeResp"
        Me.lblNumeroFroudeResp.Size = New System.Drawing.Size(74, 20)
        Me.lblNumeroFroudeResp.TabIndex = 103
        Me.lblNumeroFroudeResp.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNumeroFroude
        '
        Me.lblNumeroFroude.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumeroFroude.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroFroude.ForeColor = System.Drawing.Color.Black
        Me.lblNumeroFroude.Location = New System.Drawing.Point(34, 255)
        Me.lblNumeroFroude.Name = "lblNumeroFroude"
        Me.lblNumeroFroude.Size = New System.Drawing.Size(288, 20)
        Me.lblNumeroFroude.TabIndex = 102
        Me.lblNumeroFroude.Text = "Número de Froude - Fr"
    End Sub

End Class
