' Drives a Windows Forms screen that takes channel-bend inputs for a rectangular or trapezoidal
' section, shows superelevation results and controls which tabs can be opened. The shared field
' controleSecao is set by the two section option buttons and decides which layout, validation and
' result routine applies, while numeroFroude separates subcritical output (below 1) from
' supercritical output (1 or more). Typing in the depth box or changing the section resets
' ProgressBar1 and disables OK, and Timer1 re-enables OK only when the bar is full. OK then writes
' values already held in shared fields (ynormal, deltaYsub, deltaYsuper, L and the others) into
' labels, because none of them are computed in this file.
Imports MiviLor.diretorios
Imports MiviLor.funcoesProprias
Imports MiviLor.inputBoxes
Imports System.Math
Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form
    
    ''' <summary>
    ''' Closes the form without writing any results to the labels.
    ''' </summary>
    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub
    
    ''' <summary>
    ''' Each branch fills the result labels first, then calls relatorioCurvas, then shows the
    ''' matching drawing and moves to tab 1. If controleSecao is neither 1 nor 2, nothing happens.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        'Seleção do tipo de seção e chamada da sub que irá traçar a representação gráfica no PictureBox correspondente
        Select Case controleSecao
            ' The shared numeroFroude is passed in and shadows the routine's parameter, so the
            ' Froude value stored earlier decides between the subcritical and supercritical
            ' labels.
            Case 1 'Seção Retangular
                impressaoResultadosRetangular(numeroFroude)
                relatorioCurvas()
                ' Only one of the two PictureBoxes is visible at a time, so a drawing left over
                ' from the other section type never stays on screen.
                PictureBoxRetangular.Visible = True
                PictureBoxTrapezoidal.Visible = False
                ' Changing SelectedIndex raises SSTabCurvas_SelectedIndexChanged again. That
                ' handler lets tab 1 through because cmdOk is enabled at this point.
                SSTabCurvas.SelectedIndex = 1
            Case 2 'Seção Trapezoidal
                impressaoResultadosTrapezoidal(numeroFroude)
                relatorioCurvas()
                PictureBoxRetangular.Visible = False
                PictureBoxTrapezoidal.Visible = True
                SSTabCurvas.SelectedIndex = 1
        End Select
    End Sub
    
    ''' <summary>
    ''' Guards every tab change. Tabs other than 0 are refused while inputs are missing or OK is
    ''' still disabled, tabs 2 and 3 are refused for subcritical flow, and tab 2 is refused for
    ''' trapezoidal sections. Each refusal sets SelectedIndex again, which raises this handler once
    ''' more on tab 0 or tab 1, and both of those pass without a message.
    ''' </summary>
    Private Sub SSTabCurvas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabCurvas.SelectedIndexChanged
        Static w As Short = SSTabCurvas.SelectedIndex

        ' When neither section option is checked, controleSecao has no valid choice, so the Else
        ' branch sends the user back to the input tab.
        If optRetangular.Checked = True Or optTrapezoidal.Checked = True Then
            
            Select Case controleSecao
                Case 1
                    ' A disabled cmdOk counts as incomplete input. This keeps the result tabs
                    ' closed until Timer1 has filled the progress bar after the last edit.
                    If txtVelocidade.Text = "" Or txtLarguraCanal.Text = "" Or txtRaioEixo.Text = "" Or txtNumeroFroude.Text = "" Or cmdOk.Enabled = False Then
                        Select Case SSTabCurvas.SelectedIndex
                            ' Tab 0 is the input tab, so it is always allowed and needs no
                            ' message.
                            Case 0
                                
                            Case Else
                                SSTabCurvas.SelectedIndex = 0
                                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                        End Select
                    End If
                    ' The subcritical test uses the stored numeroFroude, not the text box. For
                    ' example, Fr = 0.8 stored from the last calculation still blocks tabs 2 and 3
                    ' even if the box now shows 1.5.
                    Select Case numeroFroude
                        Case Is < 1
                            Select Case SSTabCurvas.SelectedIndex
                                Case 3
                                    SSTabCurvas.SelectedIndex = 1
                                    MessageBox.Show("Resultados não disponíveis para Regimes Subcríticos!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Case 2
                                    SSTabCurvas.SelectedIndex = 1
                                    MessageBox.Show("Resultados não disponíveis para Regimes Subcríticos!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End Select
                        ' Supercritical flow (Fr of 1 or more) allows every tab in the rectangular
                        ' case.
                        Case Is >= 1
                            
                    End Select
                    
                Case 2
                    ' The trapezoidal check also needs txtInclinacao, because that field only
                    ' exists for this section type.
                    If txtVelocidade.Text = "" Or txtLarguraCanal.Text = "" Or txtRaioEixo.Text = "" Or txtNumeroFroude.Text = "" _
                    Or txtInclinacao.Text = "" Or cmdOk.Enabled = False Then
                        Select Case SSTabCurvas.SelectedIndex
                            Case 0
                            Case Else
                                SSTabCurvas.SelectedIndex = 0
                                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                        End Select
                    End If
                    ' Only tab 3 is refused here for subcritical flow. Tab 2 is handled by the
                    ' trapezoidal test below, which refuses it whatever the Froude number.
                    Select Case numeroFroude
                        Case Is < 1
                            Select Case SSTabCurvas.SelectedIndex
                                Case 3
                                    SSTabCurvas.SelectedIndex = 1
                                    MessageBox.Show("Resultados não disponíveis para Regimes Subcríticos!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    Exit Sub
                            End Select
                    End Select
                    ' Tab 2, opened by cmdPontosSobrelevacao in the rectangular case, has no
                    ' trapezoidal content, so it is redirected to the results tab.
                    If SSTabCurvas.SelectedIndex = 2 Then
                        SSTabCurvas.SelectedIndex = 1
                        MessageBox.Show("Resultados não disponíveis para seções trapezoidais!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
            End Select
        Else
            Select Case SSTabCurvas.SelectedIndex
                Case 0
                Case Else
                    SSTabCurvas.SelectedIndex = 0
                    MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
        End If
    
    End Sub
    
    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked, so the late-bound sender.Checked
    ''' test makes only the newly selected option run this code.
    ''' </summary>
    Private Sub optRetangular_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRetangular.CheckedChanged
        If sender.Checked Then
            Dim resposta As Windows.Forms.DialogResult
            ' controleSecao is set before anything else, so the tab guard, rotinaErro and cmdOk
            ' use the rectangular rules from this point on.
            controleSecao = 1
            
            ' When all six boxes are empty there is nothing to keep, so the layout changes without
            ' asking the user.
            If txtYnormal.Text = "" And txtVelocidade.Text = "" And txtNumeroFroude.Text = "" And txtLarguraCanal.Text = "" And txtRaioEixo.Text = "" And txtInclinacao.Text = "" Then
                Call secaoRetangular() 'Se não houve preenchimento no textbox, não há necessidade de pergunta ao usuário
                Exit Sub
            End If
            resposta = MessageBox.Show("Deseja manter os dados de entrada?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If resposta = DialogResult.Yes Then
                ' Keeping the inputs still resets the progress bar and disables OK. The user must
                ' wait for Timer1 again before the results can be shown for the new section type.
                Call secaoRetangular() 'Se não quiser perder as entradas de textbox, o usuário pode fazer com que elas sejam mantidas
                ProgressBar1.Value = 0
                cmdOk.Enabled = False
            ElseIf resposta = DialogResult.No Then
                ' Switching the layout before clearing is harmless, because secaoRetangular only
                ' moves and shows controls and never reads their text.
                Call secaoRetangular() 'Se quiser perder as entradas de textbox, o usuário pode fazer com que elas não sejam mantidas
                txtYnormal.Text = Nothing
                txtVelocidade.Text = Nothing
                txtNumeroFroude.Text = Nothing
                txtLarguraCanal.Text = Nothing
                txtRaioEixo.Text = Nothing
                ProgressBar1.Value = 0
                cmdOk.Enabled = False
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Mirrors optRetangular_CheckedChanged for the trapezoidal section: it sets controleSecao to 2
    ''' and rebuilds the form with the inclination and bottom-width rows.
    ''' </summary>
    Private Sub optTrapezoidal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTrapezoidal.CheckedChanged
        If sender.Checked Then
            Dim resposta As Windows.Forms.DialogResult
            ' Set first so that every later check uses the trapezoidal rules, which require
            ' txtInclinacao and txtBaseMenor.
            controleSecao = 2
            
            If txtYnormal.Text = "" And txtVelocidade.Text = "" And txtNumeroFroude.Text = "" And txtLarguraCanal.Text = "" And txtRaioEixo.Text = "" And txtInclinacao.Text = "" Then
                Call secaoTrapezoidal() 'Se não houve preenchimento no textbox, não há necessidade de pergunta ao usuário
                Exit Sub
            End If
            resposta = MessageBox.Show("Deseja manter os dados de entrada?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
            If resposta = DialogResult.Yes Then
                Call secaoTrapezoidal() 'Mantem as informações já preenchidas nas textbox nas respectivas caixas depois de alterar o tipo de seção
                ProgressBar1.Value = 0
                cmdOk.Enabled = False
            ElseIf resposta = DialogResult.No Then
                Call secaoTrapezoidal() 'Apaga as informações já preenchidas nas textbox depois de alterar o tipo de seção
                txtYnormal.Text = Nothing
                txtVelocidade.Text = Nothing
                txtNumeroFroude.Text = Nothing
                txtLarguraCanal.Text = Nothing
                txtRaioEixo.Text = Nothing
                ' txtBaseMenor is not part of this clearing, so a bottom width typed earlier is
                ' kept even when the user chooses not to keep the inputs.
                txtInclinacao.Text = Nothing
                ProgressBar1.Value = 0
                cmdOk.Enabled = False
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Lays out five input rows, 29 pixels apart from y = 55 to y = 171, with labels at x = 30 and
    ''' boxes at x = 432. The inclination and bottom-width rows are hidden, because a rectangular
    ''' section has neither.
    ''' </summary>
    Private Sub secaoRetangular()
        txtYnormal.Visible = True
        txtVelocidade.Visible = True
        txtLarguraCanal.Visible = True
        txtRaioEixo.Visible = True
        txtNumeroFroude.Visible = True
        txtInclinacao.Visible = False
        txtBaseMenor.Visible = False
        lblYnormal.Visible = True
        lblVelocidade.Visible = True
        lblLarguraCanal.Visible = True
        lblRaioEixo.Visible = True
        lblNumeroFroude.Visible = True
        lblInclinacao.Visible = False
        lblBaseMenor.Visible = False
        'Mudar local dos textboxes e labels correspondentes, para uniformidade com secao trapezoidal
        lblYnormal.Location = New System.Drawing.Point(30, 55)
        ' The label text is rewritten on every call because secaoTrapezoidal changes the width
        ' label's wording. Setting all of them keeps the two layouts independent of the order in
        ' which they are called.
        lblYnormal.Text = "Profundidade de Escoamento no Inicio da Curva - Y (m)"
        lblYnormal.BackColor = System.Drawing.Color.Transparent
        lblYnormal.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtYnormal.Location = New System.Drawing.Point(432, 55)
        lblVelocidade.Location = New System.Drawing.Point(30, 84)
        lblVelocidade.Text = "Velocidade no Início da Curva - U (m/s)"
        lblVelocidade.BackColor = System.Drawing.Color.Transparent
        lblVelocidade.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtVelocidade.Location = New System.Drawing.Point(432, 84)
        lblNumeroFroude.Location = New System.Drawing.Point(30, 113)
        lblNumeroFroude.Text = "Numero de Froude no Inicio da Curva - Fr"
        lblNumeroFroude.BackColor = System.Drawing.Color.Transparent
        lblNumeroFroude.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtNumeroFroude.Location = New System.Drawing.Point(432, 113)
        lblLarguraCanal.Location = New System.Drawing.Point(30, 142)
        ' In the rectangular layout the width is described as the channel top width, while the
        ' trapezoidal layout calls the same txtLarguraCanal the flow surface width.
        lblLarguraCanal.Text = "Largura no Topo do Canal - T(m)"
        lblLarguraCanal.BackColor = System.Drawing.Color.Transparent
        lblLarguraCanal.BorderStyle = System.Windows.Forms.BorderStyle.None
        
        txtLarguraCanal.Location = New System.Drawing.Point(432, 142)
        lblRaioEixo.Location = New System.Drawing.Point(30, 171)
        lblRaioEixo.Text = "Raio de Curvatura do Eixo do Canal - Rc (m)"
        lblRaioEixo.BackColor = System.Drawing.Color.Transparent
        lblRaioEixo.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRaioEixo.Location = New System.Drawing.Point(432, 171)
        
        ' Puts the cursor in the first box after the controls have moved, so typing starts at the
        ' depth.
        txtYnormal.Focus()
    End Sub
    ''' <summary>
    ''' Lays out seven input rows, 29 pixels apart from y = 40 to y = 214. It starts 15 pixels
    ''' higher than the rectangular layout so the two extra rows, inclination z and bottom width b,
    ''' fit below the radius.
    ''' </summary>
    Private Sub secaoTrapezoidal()
        txtYnormal.Visible = True
        txtVelocidade.Visible = True
        txtLarguraCanal.Visible = True
        txtRaioEixo.Visible = True
        txtNumeroFroude.Visible = True
        txtInclinacao.Visible = True
        txtBaseMenor.Visible = True
        lblYnormal.Visible = True
        lblVelocidade.Visible = True
        lblLarguraCanal.Visible = True
        lblRaioEixo.Visible = True
        lblNumeroFroude.Visible = True
        lblInclinacao.Visible = True
        lblBaseMenor.Visible = True
        'Mudar local dos textboxes e labels correspondentes, para a seção trapezoidal
        lblYnormal.Location = New System.Drawing.Point(30, 40)
        lblYnormal.Text = "Profundidade de Escoamento no Inicio da Curva - Y (m)"
        lblYnormal.BackColor = System.Drawing.Color.Transparent
        lblYnormal.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtYnormal.Location = New System.Drawing.Point(432, 40)
        lblVelocidade.Location = New System.Drawing.Point(30, 69)
        lblVelocidade.Text = "Velocidade no Início da Curva - U (m/s)"
        lblVelocidade.BackColor = System.Drawing.Color.Transparent
        lblVelocidade.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtVelocidade.Location = New System.Drawing.Point(432, 69)
        lblNumeroFroude.Location = New System.Drawing.Point(30, 98)
        lblNumeroFroude.Text = "Numero de Froude no Inicio da Curva - Fr"
        lblNumeroFroude.BackColor = System.Drawing.Color.Transparent
        lblNumeroFroude.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtNumeroFroude.Location = New System.Drawing.Point(432, 98)
        lblLarguraCanal.Location = New System.Drawing.Point(30, 127)
        lblLarguraCanal.Text = "Largura da Superfície do Escoamento - T(m)"
        lblLarguraCanal.BackColor = System.Drawing.Color.Transparent
        lblLarguraCanal.BorderStyle = System.Windows.Forms.BorderStyle.None
        
        txtLarguraCanal.Location = New System.Drawing.Point(432, 127)
        lblRaioEixo.Location = New System.Drawing.Point(30, 156)
        lblRaioEixo.Text = "Raio de Curvatura do Eixo do Canal - Rc (m)"
        lblRaioEixo.BackColor = System.Drawing.Color.Transparent
        lblRaioEixo.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtRaioEixo.Location = New System.Drawing.Point(432, 156)
        lblInclinacao.Location = New System.Drawing.Point(30, 185)
        ' The inclination z is entered as a horizontal-to-vertical ratio in m/m, according to the
        ' label unit.
        lblInclinacao.Text = "Inclinação - z (m/m)"
        lblInclinacao.BackColor = System.Drawing.Color.Transparent
        lblInclinacao.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtInclinacao.Location = New System.Drawing.Point(432, 185)
        lblBaseMenor.Location = New System.Drawing.Point(30, 214)
        lblBaseMenor.Text = "Largura inferior - b (m)"
        lblBaseMenor.BackColor = System.Drawing.Color.Transparent
        lblBaseMenor.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtBaseMenor.Location = New System.Drawing.Point(432, 214)
        
        txtYnormal.Focus()
    End Sub
    ''' <summary>
    ''' Checks that every field of the current section is filled and numeric. On the first failure
    ''' it shows a message, sets the shared controleErro to 1 and returns. When every check passes,
    ''' controleErro is left unchanged, so any earlier value stays in place.
    ''' </summary>
    Private Sub rotinaErro()
        If optRetangular.Checked = True Or optTrapezoidal.Checked = True Then
            'Teste para seção Retangular
            Select Case controleSecao
                Case 1
                    ' Unlike the tab guard, this check also requires txtYnormal, because the depth
                    ' is a required input for the results.
                    If txtVelocidade.Text = "" Or txtLarguraCanal.Text = "" Or txtRaioEixo.Text = "" _
                       Or txtNumeroFroude.Text = "" Or txtYnormal.Text = "" Then
                        ' Only the empty-field failure moves the view back to tab 0. The
                        ' non-numeric failure below keeps the current tab.
                        SSTabCurvas.SelectedIndex = 0
                        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        controleErro = 1
                        Exit Sub
                    End If
                    ' IsNumeric follows the current culture. This matters because the KeyPress
                    ' handler turns '.' into ',' so that decimals are entered with a comma.
                    If Not IsNumeric(txtVelocidade.Text) Or Not IsNumeric(txtLarguraCanal.Text) Or Not IsNumeric(txtRaioEixo.Text) _
                       Or Not IsNumeric(txtNumeroFroude.Text) Or Not IsNumeric(txtYnormal.Text) Then
                        MessageBox.Show("Dados incompatíveis para resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        controleErro = 1
                        Exit Sub
                    End If
                    'Teste para secao trapezoidal
                Case 2
                    ' Seven fields are required for a trapezoidal section, which adds inclination
                    ' z and bottom width b to the five rectangular ones.
                    If txtVelocidade.Text = "" Or txtLarguraCanal.Text = "" _
                    Or txtRaioEixo.Text = "" Or txtNumeroFroude.Text = "" Or txtInclinacao.Text = "" _
                    Or txtYnormal.Text = "" Or txtBaseMenor.Text = "" Then
                        SSTabCurvas.SelectedIndex = 0
                        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        controleErro = 1
                        Exit Sub
                    End If
                    If Not IsNumeric(txtVelocidade.Text) Or Not IsNumeric(txtLarguraCanal.Text) _
                        Or Not IsNumeric(txtRaioEixo.Text) Or Not IsNumeric(txtNumeroFroude.Text) Or Not IsNumeric(txtInclinacao.Text) _
                        Or Not IsNumeric(txtYnormal.Text) Or Not IsNumeric(txtBaseMenor.Text) Then
                        MessageBox.Show("Dados incompatíveis para resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        controleErro = 1
                        Exit Sub
                    End If
            End Select
        Else
            ' With no section selected there is no set of fields to check, so this branch is
            ' always reported as incomplete input.
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleErro = 1
            Exit Sub
        End If
    End Sub
        
    ''' <summary>
    ''' Writes the stored rectangular results into the labels, rounded to 3 decimals. For example,
    ''' Round(1.23456, 3) gives 1.235, which is then shown as text. Ytotal is also stored here as
    ''' the initial depth plus the superelevation.
    ''' </summary>
    Private Sub impressaoResultadosRetangular(ByVal numeroFroude As Double)
        lblYinicioText.Text = "Profundidade de Escoamento - y(m)"
        lblYinicioResp.Text = Round(ynormal, 3)
        lblLarguraResp.Text = Round(larguraTopo, 3)
        ' Select Case with Is < 1 and Is >= 1 leaves Case Else only for a NaN Froude value. In
        ' that case both result buttons are disabled and no other label changes.
        Select Case numeroFroude
            Case Is < 1
                frameAlturaSobrelevacao.Text = "Altura da Sobrelevação do Canal Retangular Subcrítico"
                lbldeltaYText.Text = "Sobrelevação do Escoamento - ∆ysubcrítico (m)"
                lbldeltaYResp.Text = Round(deltaYsub, 3)
                ' Total depth is the initial depth plus the subcritical rise. For example, ynormal
                ' = 1.2 and deltaYsub = 0.05 give Ytotal = 1.25.
                Ytotal = ynormal + deltaYsub
                lblYtotalResp.Text = Round(Ytotal, 3)
                ' The subcritical branch does not change cmdPontosSobrelevacao or
                ' cmdComprimentoSobrelevacao, so their state from a previous supercritical run is
                ' kept. The tab guard still refuses tabs 2 and 3.
                cmdComprimentoSobrelevacao2.Enabled = False
                cmdComprimentoSobrelevacao2.Visible = False
            Case Is >= 1
                frameAlturaSobrelevacao.Text = "Altura da Sobrelevação do Canal Retangular Supercrítico"
                lbldeltaYText.Text = "Sobrelevação do Escoamento - ∆ysupercrítico (m)"
                lbldeltaYResp.Text = Round(deltaYsuper, 3)
                ' For supercritical flow the rise deltaYsuper replaces deltaYsub. The wave angle
                ' and the L, 2L, 3L and 5L distances are only filled in this branch.
                Ytotal = ynormal + deltaYsuper
                lblYtotalResp.Text = Round(Ytotal, 3)
                lbllarguraTopoResp.Text = Round(larguraTopo, 3)
                lblAnguloOndaResp.Text = Round(anguloOnda, 3)
                lblLResp.Text = Round(L, 3)
                lbl2LResp.Text = Round(L2, 3)
                lbl3LResp.Text = Round(L3, 3)
                lbl5LResp.Text = Round(L5, 3)
                    
                lblAnguloPontoResp.Text = Round(AnguloPonto, 3)
                            
                lblAnguloOnda2Resp.Text = Round(anguloOnda2, 3)
                lblDistanciaCDResp.Text = Round(distanciaCD, 3)
                ' lblDistanciaFGResp receives distanciaEF.
                lblDistanciaFGResp.Text = Round(distanciaEF, 3)
                cmdPontosSobrelevacao.Enabled = True
                cmdPontosSobrelevacao.Visible = True
                cmdComprimentoSobrelevacao.Enabled = True
                cmdComprimentoSobrelevacao.Visible = True
                ' The second length button is hidden in the rectangular case, because only the
                ' trapezoidal routine offers it.
                cmdComprimentoSobrelevacao2.Enabled = False
                cmdComprimentoSobrelevacao2.Visible = False
            Case Else
                cmdPontosSobrelevacao.Enabled = False
                cmdComprimentoSobrelevacao.Enabled = False
        End Select
                
    End Sub
    
    ''' <summary>
    ''' Trapezoidal counterpart of impressaoResultadosRetangular. It fills the same depth and length
    ''' labels but leaves the points tab button hidden, because the tab guard refuses tab 2 for
    ''' trapezoidal sections anyway.
    ''' </summary>
    Private Sub impressaoResultadosTrapezoidal(ByVal numeroFroude As Double)
        lblYinicioText.Text = "Profundidade de Escoamento - y(m)"
        lblYinicioResp.Text = Round(ynormal, 3)
        lblLarguraResp.Text = Round(larguraTopo, 3)
        Select Case numeroFroude
            Case Is < 1
                frameAlturaSobrelevacao.Text = "Altura da Sobrelevação do Canal Trapezoidal Subcrítico"
                lbldeltaYText.Text = "Sobrelevação do Escoamento - ∆ysubcrítico (m)"
                lbldeltaYResp.Text = Round(deltaYsub, 3)
                ' Same rule as the rectangular case: Ytotal is the initial depth plus the
                ' subcritical rise, and this branch leaves the button states unchanged.
                Ytotal = ynormal + deltaYsub
                lblYtotalResp.Text = Round(Ytotal, 3)
            Case Is >= 1
                frameAlturaSobrelevacao.Text = "Altura da Sobrelevação do Canal Trapezoidal Supercrítico"
                lbldeltaYText.Text = "Sobrelevação do Escoamento - ∆ysupercrítico (m)"
                lbldeltaYResp.Text = Round(deltaYsuper, 3)
                Ytotal = ynormal + deltaYsuper
                lblYtotalResp.Text = Round(Ytotal, 3)
                lbllarguraTopoResp.Text = Round(larguraTopo, 3)
                lblAnguloOndaResp.Text = Round(anguloOnda, 3)
                lblLResp.Text = Round(L, 3)
                lbl2LResp.Text = Round(L2, 3)
                lbl3LResp.Text = Round(L3, 3)
                lbl5LResp.Text = Round(L5, 3)
                        
                ' For trapezoidal sections, only the two length buttons are offered, and the
                ' points button is hidden.
                cmdPontosSobrelevacao.Enabled = False
                cmdPontosSobrelevacao.Visible = False
                cmdComprimentoSobrelevacao.Enabled = True
                cmdComprimentoSobrelevacao.Visible = True
                cmdComprimentoSobrelevacao2.Enabled = True
                cmdComprimentoSobrelevacao2.Visible = True
            ' Reached only for a NaN Froude value, because the two cases above cover every other
            ' Double. All three result buttons are disabled.
            Case Else
                cmdComprimentoSobrelevacao.Enabled = False
                cmdComprimentoSobrelevacao2.Enabled = False
                cmdPontosSobrelevacao.Enabled = False
        End Select
    End Sub
    
    ''' <summary>
    ''' Fills the progress bar in steps of 4 and re-enables OK when it is full. For example, with
    ''' Maximum = 100 this takes 25 ticks. Because the test is an exact equality, the bar must land
    ''' exactly on Maximum for OK to return.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.value = ProgressBar1.value + 4
        If ProgressBar1.value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If
    End Sub
    
    ''' <summary>
    ''' Opens tab 2. The change still goes through SSTabCurvas_SelectedIndexChanged, which can send
    ''' the user back to tab 1.
    ''' </summary>
    Private Sub cmdPontosSobrelevacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPontosSobrelevacao.Click
        SSTabCurvas.SelectedIndex = 2
    End Sub
    
    ''' <summary>
    ''' Opens tab 3, which the tab guard refuses for subcritical flow.
    ''' </summary>
    Private Sub cmdComprimentoSobrelevacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdComprimentoSobrelevacao.Click
        SSTabCurvas.SelectedIndex = 3
    End Sub
    
    ''' <summary>
    ''' Tab 4 is not tested by the tab guard, so it opens whenever the input is complete and OK is
    ''' enabled.
    ''' </summary>
    Private Sub cmdRelatorio1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio1.Click
        SSTabCurvas.SelectedIndex = 4
    End Sub
    
    ''' <summary>
    ''' Each tab has its own close button, and all of them simply close the form.
    ''' </summary>
    Private Sub cmdTerminar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar1.Click
        Me.Close()
    End Sub
    
    ''' <summary>
    ''' Same as cmdRelatorio1_Click, placed on another tab.
    ''' </summary>
    Private Sub cmdRelatorio3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio3.Click
        SSTabCurvas.SelectedIndex = 4
    End Sub
    
    Private Sub cmdTerminar3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar3.Click
        Me.Close()
    End Sub
    
    ''' <summary>
    ''' Same as cmdRelatorio1_Click, placed on another tab.
    ''' </summary>
    Private Sub cmdRelatorio2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio2.Click
        SSTabCurvas.SelectedIndex = 4
    End Sub
    Private Sub cmdTerminar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar2.Click
        Me.Close()
    End Sub
    Private Sub cmdTerminar4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar4.Click
        Me.Close()
    End Sub
    
    
    ''' <summary>
    ''' Filters keys in the depth box. It turns '.' (46) into ',' (44), allows only one comma, and
    ''' accepts only digits 48–57, backspace (8) and the comma. Any other key is replaced with
    ''' Chr(0), so it is never inserted.
    ''' </summary>
    Private Sub txtYnormal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtYnormal.KeyPress
        If eventArgs.KeyChar = ChrW(46) Then eventArgs.KeyChar = ChrW(44)
        ' InStr returns 0 when the text has no comma yet. So a second comma is suppressed, and the
        ' progress reset in the Else branch is skipped for it.
        If eventArgs.KeyChar = ChrW(44) And InStr(txtYnormal.Text, ChrW(44), CompareMethod.Binary) <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' A rejected key still runs the two lines below, so even a rejected letter resets the
            ' progress bar and disables OK.
            If (eventArgs.KeyChar < ChrW(48) Or eventArgs.KeyChar > ChrW(57)) And eventArgs.KeyChar <> Chr(8) And eventArgs.KeyChar <> ChrW(44) Then eventArgs.KeyChar = Chr(0)
            'não permitirá que outro valor seja inserido
            ProgressBar1.value = 0
            cmdOk.Enabled = False
        End If
    End Sub
End Class
