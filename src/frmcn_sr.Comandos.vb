' Handles the commands and option choices of the uniform-flow form for regular sections: picking a
' cross-section shape, picking which quantity is unknown, and moving between tabs. Picking a shape
' stores 1 to 4 in K, clears every input and result through Interface1, and passes the result
' captions to Interface4. Picking the unknown then stores 1 to 3 in W and, branching on K, passes
' five input captions to Interface3. The shape must be chosen first, because Interface1 zeroes W
' and unchecks every unknown option. Option Strict Off is what lets the handlers read
' eventSender.Checked on a plain Object through late binding.
Option Strict Off
Option Explicit On
Partial Friend Class frmcn_sr
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents cmdExcel As System.Windows.Forms.Button
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Public WithEvents Button1 As System.Windows.Forms.Button
#End Region 
'___________________________________________________
'Salvar como
'____________________________________________________
    Private Sub cmdsr_salvarcomo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        SalvarComo()
    End Sub
    Private Sub frmcn_sr_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' cmdOk is disabled as soon as the form loads, and each shape handler disables it again;
        ' nothing in this file turns it back on.
        cmdOk.Enabled = False
    End Sub

    ''' <summary>
    ''' This handler and the three cmdsr_terminar handlers do the same thing, closing the form, so
    ''' any of them can be changed without affecting the others.
    ''' </summary>
    Private Sub cmdsr_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_cancelar.Click
        'Estados (comando)
        'cmdsr_cancelar - fecha pagina
        Me.Close()
    End Sub
    Private Sub cmdsr_TabManning_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_TabManning.Click
        'Estados (comando)
        'cmdsr_TabManning - chama a tabela de manning empírica
        Esc_Livres.Form = "Uniforme - Seções regulares"
        frmSecoesRegularesTabM.Show()
    End Sub
    Private Sub cmdsr_terminar1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_terminar1.Click
        'Estados (comando)
        'cmdsr_terminar1 programa fecha pagina
        Me.Close()
    End Sub
    Private Sub cmdsr_terminar2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_terminar2.Click
        'Estados (comando)
        'cmdsr_terminar1 programa fecha pagina
        Me.Close()
    End Sub
    Private Sub cmdsr_terminar3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_terminar3.Click
        'Estados (comando)
        'cmdsr_terminar1 programa fecha pagina
        Me.Close()
    End Sub
    Private Sub cmdsr_Qp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_Qp.Click
        'Estados (comando)
        'cmdsr_Qp - acresce a visibilidade do tableti
        If K = 4 Then
            SSTabcn_sr.SelectedIndex = 1
            MessageBox.Show("O programa não fornece os quantitativos de projeto para a seção circular!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            SSTabcn_sr.SelectedIndex = 2
        End If
    End Sub
    Private Sub cmdsr_Relatório1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_Relatório1.Click
        'Estados (comando)
        'cmdsr_Relatório1-  acresce visibilidade
        SSTabcn_sr.SelectedIndex = 3
    End Sub
    Private Sub cmdsr_Relatório2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsr_Relatório2.Click
        'Estados (comando)
        'cmdsr_Relatório2 - acresce a visibilidade
        SSTabcn_sr.SelectedIndex = 3
    End Sub
    Private Sub optsr_circular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_circular.CheckedChanged
        'Estados (opção)
        'optsr_circular - define geometria circular
        If eventSender.Checked Then
            Call Interface1()
            ' K is set after Interface1 has run, and the unknown-variable handlers below branch on
            ' this value; 4 is also the value cmdsr_Qp_Click tests.
            K = 4
            ' The ten captions are in alphabetical order; circular uses nine, so the last slot is
            ' an empty string.
            Me.Interface4("Área molhada (m²)", "Coeficiente de Manning", "Declividade (m/m)", "Diâmetro (m)", "Número de Froude", "Profundidade do fluxo (m)", "Relação Y/D", "Vazão (m³/s)", "Velocidade (m/s)", "")
            ' The progress bar is zeroed on every shape change, together with disabling cmdOk.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    Private Sub optsr_retangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_retangular.CheckedChanged
        'Estados (opção)
        'optsr_retangular - define geometria retangular
        If eventSender.Checked Then
            Call Interface1()
            K = 1
            ' Rectangular uses eight captions, so the last two slots are padded with empty
            ' strings.
            Me.Interface4("Área molhada (m²)", "Coeficiente de Manning", "Declividade (m/m)", "Largura superficial (m)", "Número de Froude", "Profundidade do fluxo (m)", "Vazão (m³/s)", "Velocidade (m/s)", "", "")
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    Private Sub optsr_trapezoidal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_trapezoidal.CheckedChanged
        'Estados (opção)
        'optsr_trapezoidal - define geometria trapezoidal
        If eventSender.Checked Then
            Call Interface1()
            K = 2
            ' Trapezoidal is the only shape that fills all ten caption slots.
            Me.Interface4("Área molhada (m²)", "Coeficiente de Manning", "Declividade (m/m)", "Inclinação lateral (h/v)", "Largura superior (m)", "Largura do fundo (m)", "Número de Froude", "Profundidade do fluxo (m)", "Vazão (m³/s)", "Velocidade (m/s)")
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    Private Sub optsr_triangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_triangular.CheckedChanged
        'Estados (opção)
        'optsr_triangular - define geometria triangular
        If eventSender.Checked Then
            Call Interface1()
            K = 3
            ' Triangular uses nine captions, like circular, with Largura superior in place of the
            ' diameter and Y/D ratio.
            Me.Interface4("Área molhada (m²)", "Coeficiente de Manning", "Declividade (m/m)", "Inclinação lateral (h/v)", "Largura superior (m)", "Número de Froude", "Profundidade do fluxo (m)", "Vazão (m³/s)", "Velocidade (m/s)", "")
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Puts the form back to its blank state for a new shape: W and Qp are zeroed, the four unknown
    ''' options are enabled but unchecked, all inputs, captions and results are emptied, and the Y/D
    ''' check box is enabled only for the circular shape.
    ''' </summary>
    Sub Interface1()
        Dim cond As Boolean
        ' cond is always True, so the Select Case below is an if/else on optsr_circular.Checked;
        ' both branches uncheck the Y/D box and differ only in whether it stays enabled.
        cond = True
        'Geometria
        'Reinicia variáveis
        W = 0
        ' Zeroing W means no unknown is selected until one of the options below is checked again.
        Qp = 0
        optsr_Profundidade.Enabled = True
        optsr_Vazao.Enabled = True
        optsr_CManning.Enabled = True
        optsr_declividade.Enabled = True

        ' Unchecking these options fires their CheckedChanged handlers, but each handler acts only
        ' when Checked is True, so nothing further runs here.
        optsr_Profundidade.Checked = False
        optsr_Vazao.Checked = False
        optsr_CManning.Checked = False
        optsr_declividade.Checked = False
        Select Case optsr_circular.Checked
            Case False
                chksr_relYD.Enabled = False
                chksr_relYD.CheckState = System.Windows.Forms.CheckState.Unchecked
            Case cond
                chksr_relYD.Enabled = True
                chksr_relYD.CheckState = System.Windows.Forms.CheckState.Unchecked
        End Select
        'Limpa as labels e textos de entrada
        txtsr_variável1.Enabled = False
        txtsr_variável2.Enabled = False
        txtsr_variável3.Enabled = False
        txtsr_variável4.Enabled = False
        txtsr_variável5.Enabled = False
        txtsr_variável1.Text = Nothing
        txtsr_variável2.Text = Nothing
        txtsr_variável3.Text = Nothing
        txtsr_variável4.Text = Nothing
        txtsr_variável5.Text = Nothing
        ' The captions are set to a single space rather than to an empty string.
        lblsr_variável1.Text = " "
        lblsr_variável2.Text = " "
        lblsr_variável3.Text = " "
        lblsr_variável4.Text = " "
        lblsr_variável5.Text = " "
        ' A Fixed3D border is set on all five caption labels.
        lblsr_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblsr_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblsr_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblsr_variável4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblsr_variável5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        'Limpa labels de resultados
        lblsr_resultados1.Text = " "
        lblsr_resultados2.Text = " "
        lblsr_resultados3.Text = " "
        lblsr_resultados4.Text = " "
        lblsr_resultados5.Text = " "
        lblsr_resultados6.Text = " "
        lblsr_resultados7.Text = " "
        lblsr_resultados8.Text = " "
        lblsr_resultados9.Text = " "
        lblsr_resultadosx1.Text = " "
        'Botão Tabela de Manning desabilitado
        cmdsr_TabManning.Enabled = False
        'Quantitativos de projeto
        txtsr_bordalivre.Text = ""
        lblsr_profF_resultados.Text = ""
        lblsr_ASup_resultados.Text = ""
        lblsr_ARev_resultados.Text = ""
        lblsr_Vcorte_resultados.Text = ""
    End Sub
    Private Sub optsr_Profundidade_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_Profundidade.CheckedChanged
        'Estados (opção)
        'optsr_Profundidade - variável desconhecida no cálculo
        If eventSender.Checked Then
            ' W = 1 is stored before the captions are set; the other unknown options store 2 and 3
            ' in the same way.
            W = 1
            Call Interface2()
            ' When K is still 0 no Case matches, so only W and Interface2 take effect and no
            ' captions are passed.
            Select Case K
                'Rinterface

                'Retangular
                Case 1
                    ' Captions passed for each shape keep discharge in field 1, followed by the
                    ' Manning coefficient and slope, then the shape's own dimensions; a blank
                    ' fifth caption is " ".
                    Me.Interface3("Vazão (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Largura (m)", " ")
                    txtsr_variável1.Focus()
                    ' Every branch in these handlers clears the background of all five caption
                    ' labels after setting the captions.
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    'Trapezoidal
                Case 2
                    ' Trapezoidal is the only shape that needs all five fields, with bottom width
                    ' in field 4 and side slope in field 5.
                    Me.Interface3("Vazão (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Largura inferior (m)", "Inclinação lateral (h/v)")
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    'Triangular
                Case 3
                    Me.Interface3("Vazão (m³/s)", "Coeficiente de Manning", "Declividade (m/m)", "Inclinação lateral (h/v)", " ")
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    'Circular
                Case 4
                    ' With depth unknown for a circular section, the Y/D option is both unchecked
                    ' and disabled, so a later switch to another unknown takes the Unchecked
                    ' branch unless the shape is picked again.
                    chksr_relYD.CheckState = System.Windows.Forms.CheckState.Unchecked
                    chksr_relYD.Enabled = False
                    ' For the circular shape the diameter moves to field 2, ahead of the Manning
                    ' coefficient and slope.
                    Me.Interface3("Vazão (m³/s)", "Diâmetro (m)", "Coeficiente de Manning", "Declividade (m/m)", " ")
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
            End Select
        End If
    End Sub
    Private Sub optsr_Vazao_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_Vazao.CheckedChanged
        'Estados (opção)
        'optsr_Vazao - variavel desconhecida do calculo
        If eventSender.Checked Then
            ' W = 2 is stored here; the circular branch below additionally depends on the Y/D
            ' check box.
            W = 2
            Call Interface2()
            Select Case K
                'Rinterface

                'Retangular
                Case 1
                    ' Depth takes field 1 here, in the place discharge holds when depth is the
                    ' unknown.
                    Me.Interface3("Profundidade (m)", "Coeficiente de Manning", "Declividade (m/m)", "Largura (m)", " ")
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    'Trapezoidal
                Case 2
                    Me.Interface3("Profundidade (m)", "Coeficiente de Manning", "Declividade (m/m)", "Largura inferior (m)", "Inclinação lateral (h/v)")
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    'Triangular
                Case 3
                    Me.Interface3("Profundidade (m)", "Coeficiente de Manning", "Declividade (m/m)", "Inclinação lateral (h/v)", " ")
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    'Circular
                Case 4
                    ' Only Checked and Unchecked are handled; an Indeterminate state matches
                    ' neither Case, so no captions are passed for it.
                    Select Case chksr_relYD.CheckState
                        Case System.Windows.Forms.CheckState.Checked
                            'Limpa entradas de dados
                            txtsr_variável1.Text = Nothing
                            txtsr_variável2.Text = Nothing
                            txtsr_variável3.Text = Nothing
                            txtsr_variável4.Text = Nothing
                            txtsr_variável5.Text = Nothing
                            ' Example: with the Y/D box checked, field 2 is captioned with the
                            ' maximum Y/D ratio, and fields 3 and 4 hold the Manning coefficient
                            ' and slope.
                            Me.Interface3("Profundidade (m)", "Relação máxima Y/D", "Coeficiente de Manning", "Declividade (m/m)", " ")
                            txtsr_variável1.Focus()
                            lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                        Case System.Windows.Forms.CheckState.Unchecked
                            ' The Unchecked path keeps whatever is already typed, since field 2
                            ' still holds the diameter, as it does in the depth-unknown case.
                            Me.Interface3("Profundidade (m)", "Diâmetro (m)", "Coeficiente de Manning", "Declividade (m/m)", " ")
                            txtsr_variável1.Focus()
                            lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                    End Select
            End Select
        End If
    End Sub
    Private Sub optsr_CManning_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optsr_CManning.CheckedChanged
        'Estados (opção)
        'optsr_CManning - variavel desconhecida do calculo
        If eventSender.Checked Then
            ' W = 3 is stored here; the circular branch follows the same Y/D rule as the discharge
            ' handler.
            W = 3
            Call Interface2()
            Select Case K
                'Retangular
                Case 1
                    ' With the Manning coefficient unknown, depth moves into field 2 and the slope
                    ' stays in field 3.
                    Me.Interface3("Vazão (m³/s)", "Profundidade (m)", "Declividade (m/m)", "Largura (m)", " ")
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    'Trapezoidal
                Case 2
                    ' The side-slope caption here ends with a trailing space, unlike the same
                    ' caption in the other handlers.
                    Me.Interface3("Vazão (m³/s)", "Profundidade (m)", "Declividade (m/m)", "Largura inferior (m)", "Inclinação lateral (h/v) ")
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    'Triangular
                Case 3
                    Me.Interface3("Vazão (m³/s)", "Profundidade (m)", "Declividade (m/m)", "Inclinação lateral (h/v)", " ")
                    txtsr_variável1.Focus()
                    lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                    lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    'Circular
                Case 4
                    ' The Checked state swaps the diameter in field 2 for the Y/D ratio and clears
                    ' the inputs first; Indeterminate again matches neither Case.
                    Select Case chksr_relYD.CheckState
                        Case System.Windows.Forms.CheckState.Checked
                            'Limpa entradas de dados
                            txtsr_variável1.Text = Nothing
                            txtsr_variável2.Text = Nothing
                            txtsr_variável3.Text = Nothing
                            txtsr_variável4.Text = Nothing
                            txtsr_variável5.Text = Nothing
                            ' Field order here is discharge, maximum Y/D ratio, depth and slope,
                            ' so depth is in field 3 rather than field 2 as it is for the other
                            ' shapes.
                            Me.Interface3("Vazão (m³/s)", "Relação máxima Y/D", "Profundidade (m)", "Declividade (m/m)", " ")
                            txtsr_variável1.Focus()
                            lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável5.BackColor = System.Drawing.Color.Transparent

                        Case System.Windows.Forms.CheckState.Unchecked
                            ' Same layout as the Checked branch, but with the diameter in field 2
                            ' and no clearing of typed values.
                            Me.Interface3("Vazão (m³/s)", "Diâmetro (m)", "Profundidade (m)", "Declividade (m/m)", " ")
                            txtsr_variável1.Focus()
                            lblsr_variável1.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável2.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável3.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável4.BackColor = System.Drawing.Color.Transparent
                            lblsr_variável5.BackColor = System.Drawing.Color.Transparent
                    End Select
            End Select
        End If
    End Sub
End Class
