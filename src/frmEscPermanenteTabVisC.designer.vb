<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEscPermanenteTabVisC
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdcs_VisC_Cancelar As System.Windows.Forms.Button
	Public WithEvents cmdcs_TabVisC_Inserir As System.Windows.Forms.Button
	Public WithEvents optcs_TabVisC_1 As System.Windows.Forms.RadioButton
	Public WithEvents lblcs_TabVisC_1 As System.Windows.Forms.Label
	Public WithEvents fracs_TabVisC_2 As System.Windows.Forms.GroupBox
	Public WithEvents cbocs_TabVisC_1 As System.Windows.Forms.ComboBox
	Public WithEvents fracs_TabVisC_1 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEscPermanenteTabVisC))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdcs_VisC_Cancelar = New System.Windows.Forms.Button
        Me.cmdcs_TabVisC_Inserir = New System.Windows.Forms.Button
        Me.fracs_TabVisC_2 = New System.Windows.Forms.GroupBox
        Me.optcs_TabVisC_1 = New System.Windows.Forms.RadioButton
        Me.lblcs_TabVisC_1 = New System.Windows.Forms.Label
        Me.fracs_TabVisC_1 = New System.Windows.Forms.GroupBox
        Me.cbocs_TabVisC_1 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.fracs_TabVisC_2.SuspendLayout()
        Me.fracs_TabVisC_1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdcs_VisC_Cancelar
        '
        Me.cmdcs_VisC_Cancelar.BackColor = System.Drawing.Color.Transparent
        Me.cmdcs_VisC_Cancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_VisC_Cancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdcs_VisC_Cancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_VisC_Cancelar.Location = New System.Drawing.Point(142, 23)
        Me.cmdcs_VisC_Cancelar.Name = "cmdcs_VisC_Cancelar"
        Me.cmdcs_VisC_Cancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_VisC_Cancelar.Size = New System.Drawing.Size(112, 30)
        Me.cmdcs_VisC_Cancelar.TabIndex = 2
        Me.cmdcs_VisC_Cancelar.Text = "&Cancelar"
        Me.cmdcs_VisC_Cancelar.UseVisualStyleBackColor = False
        '
        'cmdcs_TabVisC_Inserir
        '
        Me.cmdcs_TabVisC_Inserir.BackColor = System.Drawing.Color.Transparent
        Me.cmdcs_TabVisC_Inserir.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdcs_TabVisC_Inserir.Enabled = False
        Me.cmdcs_TabVisC_Inserir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdcs_TabVisC_Inserir.Location = New System.Drawing.Point(22, 23)
        Me.cmdcs_TabVisC_Inserir.Name = "cmdcs_TabVisC_Inserir"
        Me.cmdcs_TabVisC_Inserir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdcs_TabVisC_Inserir.Size = New System.Drawing.Size(112, 30)
        Me.cmdcs_TabVisC_Inserir.TabIndex = 1
        Me.cmdcs_TabVisC_Inserir.Text = "&Inserir"
        Me.cmdcs_TabVisC_Inserir.UseVisualStyleBackColor = False
        '
        'fracs_TabVisC_2
        '
        Me.fracs_TabVisC_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fracs_TabVisC_2.Controls.Add(Me.optcs_TabVisC_1)
        Me.fracs_TabVisC_2.Controls.Add(Me.lblcs_TabVisC_1)
        Me.fracs_TabVisC_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fracs_TabVisC_2.ForeColor = System.Drawing.Color.MediumBlue
        Me.fracs_TabVisC_2.Location = New System.Drawing.Point(154, 8)
        Me.fracs_TabVisC_2.Name = "fracs_TabVisC_2"
        Me.fracs_TabVisC_2.Padding = New System.Windows.Forms.Padding(0)
        Me.fracs_TabVisC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fracs_TabVisC_2.Size = New System.Drawing.Size(133, 51)
        Me.fracs_TabVisC_2.TabIndex = 2
        Me.fracs_TabVisC_2.TabStop = False
        Me.fracs_TabVisC_2.Text = "Viscosidade Cinemática"
        '
        'optcs_TabVisC_1
        '
        Me.optcs_TabVisC_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.optcs_TabVisC_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optcs_TabVisC_1.Enabled = False
        Me.optcs_TabVisC_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optcs_TabVisC_1.Location = New System.Drawing.Point(101, 17)
        Me.optcs_TabVisC_1.Name = "optcs_TabVisC_1"
        Me.optcs_TabVisC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optcs_TabVisC_1.Size = New System.Drawing.Size(17, 25)
        Me.optcs_TabVisC_1.TabIndex = 7
        Me.optcs_TabVisC_1.TabStop = True
        Me.optcs_TabVisC_1.UseVisualStyleBackColor = False
        '
        'lblcs_TabVisC_1
        '
        Me.lblcs_TabVisC_1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblcs_TabVisC_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblcs_TabVisC_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblcs_TabVisC_1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcs_TabVisC_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblcs_TabVisC_1.Location = New System.Drawing.Point(14, 19)
        Me.lblcs_TabVisC_1.Name = "lblcs_TabVisC_1"
        Me.lblcs_TabVisC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblcs_TabVisC_1.Size = New System.Drawing.Size(81, 21)
        Me.lblcs_TabVisC_1.TabIndex = 6
        '
        'fracs_TabVisC_1
        '
        Me.fracs_TabVisC_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.fracs_TabVisC_1.Controls.Add(Me.cbocs_TabVisC_1)
        Me.fracs_TabVisC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fracs_TabVisC_1.ForeColor = System.Drawing.Color.MediumBlue
        Me.fracs_TabVisC_1.Location = New System.Drawing.Point(12, 8)
        Me.fracs_TabVisC_1.Name = "fracs_TabVisC_1"
        Me.fracs_TabVisC_1.Padding = New System.Windows.Forms.Padding(0)
        Me.fracs_TabVisC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fracs_TabVisC_1.Size = New System.Drawing.Size(136, 51)
        Me.fracs_TabVisC_1.TabIndex = 0
        Me.fracs_TabVisC_1.TabStop = False
        Me.fracs_TabVisC_1.Text = "Temperatura"
        '
        'cbocs_TabVisC_1
        '
        Me.cbocs_TabVisC_1.BackColor = System.Drawing.Color.White
        Me.cbocs_TabVisC_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbocs_TabVisC_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbocs_TabVisC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbocs_TabVisC_1.ForeColor = System.Drawing.Color.Black
        Me.cbocs_TabVisC_1.Location = New System.Drawing.Point(7, 19)
        Me.cbocs_TabVisC_1.Name = "cbocs_TabVisC_1"
        Me.cbocs_TabVisC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbocs_TabVisC_1.Size = New System.Drawing.Size(122, 21)
        Me.cbocs_TabVisC_1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdcs_VisC_Cancelar)
        Me.GroupBox1.Controls.Add(Me.cmdcs_TabVisC_Inserir)
        Me.GroupBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(275, 70)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comandos"
        '
        'frmEscPermanenteTabVisC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.cmdcs_VisC_Cancelar
        Me.ClientSize = New System.Drawing.Size(299, 148)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.fracs_TabVisC_2)
        Me.Controls.Add(Me.fracs_TabVisC_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(488, 109)
        Me.MaximizeBox = False
        Me.Name = "frmEscPermanenteTabVisC"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Viscosidade Cinemática"
        Me.fracs_TabVisC_2.ResumeLayout(False)
        Me.fracs_TabVisC_1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
#End Region 
End Class
