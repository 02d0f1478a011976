' Drives the critical-flow input form: four section options (rectangular, trapezoidal, triangular,
' circular) store a section code in the shared K, and two mode options store W, 1 when the depth
' is the unknown and 2 when the flow rate is. Choosing a section calls Interface2, which writes
' the result captions, unchecks the mode options and locks the input boxes, and then Interface3
' lays out the input and result rows for that K. Choosing a mode then calls Interface1, which
' captions and unlocks the inputs, so a section must be picked before a mode. The tab-change
' handler keeps the user on the first tab until a section, a mode, the needed inputs and an
' enabled cmdOk are all present.
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmEscoamentoCritico
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public WithEvents cmdExcel As System.Windows.Forms.Button
    ''' <summary>
    ''' Its Enabled state doubles as a gate: the tab guard below refuses to leave the first tab
    ''' while it is False, and the code here only ever sets it to False, at load and at the start of
    ''' each calculation.
    ''' </summary>
    Public WithEvents cmdOk As System.Windows.Forms.Button
#End Region

    '--------------------------------------------------------------------------------
    '| Ação/cálculo quando o botão "Ok" for pressionado a partir do botão   |
    '--------------------------------------------------------------------------------
    Private Sub cmdcr_calcular_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_calcular.Click
        ' The progress bar and the shared values are zeroed before each run, so a repeated click
        ' does not continue from the previous run's progress.
        BT = 0
        Me.ProgressBar1.Value = 0
        controleCritico = 0
        ' cmdOk is disabled before the calculation runs, so the other tabs stay locked by the tab
        ' guard unless the called routine enables it again.
        Me.cmdOk.Enabled = False
        Call Rotina_de_erros()
    End Sub
    '--------------------------------------------------------------------------------
    '| Ação/cálculo do botão "Ok" a partir das abas superiores             |
    '--------------------------------------------------------------------------------
    Private Sub cmdcr_relatório_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_relatório.Click
        ' Jumping straight to the third tab still raises SelectedIndexChanged, so the guard below
        ' may send the user back to the first tab with a warning when input is incomplete.
        Me.SSTabcr.SelectedIndex = 2
    End Sub
    '--------------------------------------------------------------------------------
    '| Ação/cálculo quando o botão "Salvar Como"                       |
    '--------------------------------------------------------------------------------
    Private Sub cmdcr_salvarcomo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Delegates to SalvarComo without changing any control first.
        Call SalvarComo()
    End Sub
    '--------------------------------------------------------------------------------
    '| Ação/cálculo quando o botão "Terminar" for pressionado (aba superior) |
    '--------------------------------------------------------------------------------
    Private Sub cmdcr_terminar2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_terminar2.Click
        ' Me.Close raises the form's normal closing events, the same path the cancel and lower-tab
        ' buttons take.
        Call Me.Close()
    End Sub

    Private Sub frmCrit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Starting with cmdOk disabled means the tab guard holds the user on the first tab from
        ' the moment the form opens.
        Me.cmdOk.Enabled = False
        ' Opens on the first tab, the only one the guard lets the user reach while input is empty.
        Me.SSTabcr.SelectedIndex = 0
    End Sub
    '--------------------------------------------------------------------------------
    '| Bloqueio das abas superiores quando os campos não estão preenchidos |
    '--------------------------------------------------------------------------------
    Private Sub SSTabcr_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SSTabcr.SelectedIndexChanged
        Static PreviousTab As Short = CShort(Me.SSTabcr.SelectedIndex)

        ' The guard passes only when a section option is checked, a mode option is checked and,
        ' for the current K, every visible input box is filled and cmdOk is enabled; each failure
        ' ends in an Exit Sub branch.
        If Me.optcr_retangular.Checked = True Or Me.optcr_trapezoidal.Checked = True Or _
           Me.optcr_triangular.Checked = True Or Me.optcr_circular.Checked = True Then

            ' Interface2 unchecks both mode options whenever the section changes, so after a new
            ' section is picked this test fails until a mode is chosen again.
            If Me.optcr_profundidade.Checked = True Or Me.optcr_vazão.Checked = True Then

                ' Seção parcialmente cheia e escoamento crítico
                Select Case K

                    ' Sections 1, 3 and 4 are checked on two boxes only, because Interface3 hides
                    ' the third box for them and it stays empty; a K outside 1 to 4 matches no
                    ' case and the new tab is kept.
                    Case 1, 3, 4
                        If Me.txtcr_variável1.Text = "" Or Me.txtcr_variável2.Text = "" Or Me.cmdOk.Enabled = False Then

                            ' Resetting SelectedIndex raises this handler again with index 0,
                            ' where this test fails and the nested call exits without a second
                            ' message; the test also avoids a warning when the user simply
                            ' reselects the first tab.
                            If SSTabcr.SelectedIndex <> 0 Then
                                SSTabcr.SelectedIndex = 0
                                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If

                            Exit Sub
                        End If

                    Case 2
                        ' For example, with K = 2 and the side slope box left empty, clicking the
                        ' third tab resets the index to 0 and shows the warning once.
                        If Me.txtcr_variável1.Text = "" Or Me.txtcr_variável2.Text = "" Or Me.txtcr_variável3.Text = "" Or Me.cmdOk.Enabled = False Then

                            If SSTabcr.SelectedIndex <> 0 Then
                                SSTabcr.SelectedIndex = 0
                                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            End If

                            Exit Sub
                        End If

                End Select

            Else

                ' No mode chosen yet: the same bounce back to the first tab applies, whatever the
                ' input boxes hold.
                If SSTabcr.SelectedIndex <> 0 Then
                    SSTabcr.SelectedIndex = 0
                    MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                End If

                Exit Sub
            End If

        Else

            ' No section chosen: every tab other than the first is refused.
            If SSTabcr.SelectedIndex <> 0 Then
                SSTabcr.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
            End If

            Exit Sub
        End If

    End Sub
    '--------------------------------------------------------------------------------
    '| Ação quando o botão "Cancelar" for pressionado (aba superior) |
    '--------------------------------------------------------------------------------
    Private Sub cmdcr_cancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_cancelar.Click
        Call Me.Close()
    End Sub
    '--------------------------------------------------------------------------------
    '| Ação quando o botão "Terminar" for pressionado (aba inferior) |
    '--------------------------------------------------------------------------------
    Private Sub cmdcr_terminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcr_terminar.Click
        Call Me.Close()
    End Sub

    '**********************************************************************************
    '* SEÇÕES DE ESCOAMENTO CRÍTICO - FLUXO GRADUALMENTE VARIADO                      *
    '*--------------------------------------------------------------------------------*
    '* Categoria: escoamento crítico                                     (ver ajuda)  *
    '*--------------------------------------------------------------------------------*
    '* Equações fundamentais e nomenclatura: Porto, R.M. - Hidráulica Básica          *
    '*                                       Chow, V.T. – Open Channel Hydraulics     *
    '**********************************************************************************
    Private Sub optcr_retangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_retangular.CheckedChanged

        ' CheckedChanged fires both for the option being unchecked and for the one being checked;
        ' reading Checked keeps only the newly selected section. eventSender is an Object, so
        ' Checked is resolved late-bound at run time.
        If eventSender.Checked Then

            ' K is the shared section code read by the tab guard, the mode handlers and
            ' Interface3: 1 rectangular, 2 trapezoidal, 3 triangular, 4 circular.
            K = 1


            ' Seven result captions are passed and the last two slots are empty, matching the
            ' seven result rows Interface3 shows for K = 1.
            Interface2("Área Molhada  (m²)", "Largura superficial  (m)", "Número de Froude", _
                       "Profundidade do fluxo  (m)", "Vazão  (m³/s)", "Velocidade  (m/s)", _
                       "Energia específica", "", "")

        End If

    End Sub
    ' Seção trapezoidal

    Private Sub optcr_trapezoidal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_trapezoidal.CheckedChanged

        If eventSender.Checked Then

            K = 2

            ' Trapezoidal is the only section that fills all nine caption slots, and Interface3
            ' shows all nine rows and three input boxes for it.
            Interface2("Área Molhada  (m²)", "Inclinação lateral  (h/v)", "Largura superficial  (m)", _
                       "Largura do fundo  (m)", "Número de Froude", "Profundidade do fluxo  (m)", _
                       "Vazão  (m³/s)", "Velocidade  (m/s)", "Energia específica")

        End If

    End Sub
    ' Seção triangular

    Private Sub optcr_triangular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_triangular.CheckedChanged

        If eventSender.Checked Then

            K = 3
            ' Eight captions plus one empty slot; Interface3 shows eight rows for K = 3 and 4, so
            ' the ninth label stays hidden.
            Interface2("Área Molhada  (m²)", "Inclinação lateral  (h/v)", "Largura superficial  (m)", _
                       "Número de Froude", "Profundidade do fluxo  (m)", "Vazão  (m³/s)", _
                       "Velocidade  (m/s)", "Energia específica", "")

        End If

    End Sub
    ' Seção circular

    Private Sub optcr_circular_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_circular.CheckedChanged

        If eventSender.Checked Then

            K = 4

            ' Circular lists the Y/D ratio among its eight results and shares the triangular
            ' layout.
            Interface2("Área Molhada  (m²)", "Diâmetro  (m)", "Número de Froude", _
                       "Profundidade do fluxo  (m)", "Relação  Y/D", "Vazão  (m³/s)", _
                       "Velocidade  (m/s)", "Energia específica", "")

        End If

    End Sub
    ' Escoamento crítico e profundidade como variável

    Private Sub optcr_profundidade_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_profundidade.CheckedChanged

        If eventSender.Checked Then

            ' W = 1 marks the depth as the unknown: the inputs asked for below are the flow rate
            ' and the section's dimensions, never the depth.
            W = 1
            ' With no section chosen, K matches no case, so only W changes and the input boxes are
            ' left as they were.
            Select Case K

                Case 1
                    ' Rectangular needs only flow and width; the empty third caption goes with the
                    ' third box that Interface3 hides.
                    Interface1("Vazão  (m³/s)", "Largura  (m)", "")

                    ' The same focus call and transparent label backgrounds follow every case,
                    ' here and in the flow-rate handler, so a change to that look must be made in
                    ' all eight places.
                    Me.txtcr_variável1.Focus()
                    lblcr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável3.BackColor = System.Drawing.Color.Transparent

                Case 2
                    ' Trapezoidal is the only section that asks for a third input, the side slope,
                    ' which Interface3 shows only for K = 2.
                    Interface1("Vazão  (m³/s)", "Largura inferior  (m)", "Inclinação lateral  (h/v)")

                    Me.txtcr_variável1.Focus()
                    lblcr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável3.BackColor = System.Drawing.Color.Transparent

                Case 3
                    Interface1("Vazão  (m³/s)", "Inclinação lateral  (h/v)", "")

                    Me.txtcr_variável1.Focus()
                    lblcr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável3.BackColor = System.Drawing.Color.Transparent

                Case 4
                    Interface1("Vazão  (m³/s)", "Diâmetro  (m)", "")

                    Me.txtcr_variável1.Focus()
                    lblcr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável3.BackColor = System.Drawing.Color.Transparent

            End Select

        End If

    End Sub
    ' Escoamento crítico e vazão como variável

    Private Sub optcr_vazão_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optcr_vazão.CheckedChanged

        If eventSender.Checked Then

            ' W = 2 marks the flow rate as the unknown, so the first input becomes the critical
            ' depth instead of the flow.
            W = 2

            ' The captions mirror the depth mode case by case; only the first input is swapped.
            Select Case K

                Case 1
                    Interface1("Profundidade crítica  (m)", "Largura  (m)", "")

                    Me.txtcr_variável1.Focus()
                    lblcr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável3.BackColor = System.Drawing.Color.Transparent

                Case 2
                    Interface1("Profundidade crítica  (m)", "Largura inferior  (m)", "Inclinação lateral  (h/v)")

                    Me.txtcr_variável1.Focus()
                    lblcr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável3.BackColor = System.Drawing.Color.Transparent

                Case 3
                    Interface1("Profundidade crítica  (m)", "Inclinação lateral  (h/v)", "")

                    Me.txtcr_variável1.Focus()
                    lblcr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável3.BackColor = System.Drawing.Color.Transparent

                Case 4

                    Interface1("Profundidade crítica  (m)", "Diâmetro  (m)", "")

                    Me.txtcr_variável1.Focus()
                    lblcr_variável1.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável2.BackColor = System.Drawing.Color.Transparent
                    lblcr_variável3.BackColor = System.Drawing.Color.Transparent

            End Select

        End If

    End Sub
    '--------------------------------------------------------------------------------
    '| Abrindo a entrada e saída de dados                                  |
    '--------------------------------------------------------------------------------
    Public Sub Interface1(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String)

        ' Especificação dos labels para entrada de dados

        lblcr_variável1.Text = Variável1
        ' Input captions are written first; an empty third caption leaves that label blank for
        ' sections with two inputs.
        lblcr_variável2.Text = variável2
        lblcr_variável3.Text = Variável3

        ' Drops the Fixed3D border that Interface2 puts on the input labels while the inputs are
        ' locked.
        lblcr_variável1.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcr_variável2.BorderStyle = System.Windows.Forms.BorderStyle.None
        lblcr_variável3.BorderStyle = System.Windows.Forms.BorderStyle.None


        ' Inicialização das textbox

        Me.txtcr_variável1.Focus()
        ' Setting Text to Nothing leaves each box empty, so values typed for the previous mode or
        ' section are not reused, and the tab guard sees empty boxes until new values are typed.
        Me.txtcr_variável1.Text = Nothing
        Me.txtcr_variável2.Text = Nothing
        Me.txtcr_variável3.Text = Nothing
        ' All three boxes are enabled even for sections with two inputs; the third is kept out of
        ' reach by being hidden in Interface3, not by being disabled.
        Me.txtcr_variável1.Enabled = True
        Me.txtcr_variável2.Enabled = True
        Me.txtcr_variável3.Enabled = True
    End Sub
    '--------------------------------------------------------------------------------
    '| Fechando a entrada e abrindo a saída de dados                       |
    '--------------------------------------------------------------------------------
    Public Sub Interface2(ByRef Variável1 As String, ByRef variável2 As String, ByRef Variável3 As String, _
                                               ByRef Variável4 As String, ByRef Variável5 As String, _
                                               ByRef Variável6 As String, ByRef Variável7 As String, _
                                               ByRef Variável8 As String, ByRef Variável9 As String)
        ' Especificação dos labels para saída de dados
        ' Labels para resultados calculados

        lblcr_resultados1.Text = Variável1
        ' All nine result captions are written on every call; empty strings blank the unused rows,
        ' which Interface3 then hides.
        lblcr_resultados2.Text = variável2
        lblcr_resultados3.Text = Variável3
        lblcr_resultados4.Text = Variável4
        lblcr_resultados5.Text = Variável5
        lblcr_resultados6.Text = Variável6
        lblcr_resultados7.Text = Variável7
        lblcr_resultados8.Text = Variável8
        lblcr_resultados9.Text = Variável9

        ' Assigning 0 to Checked converts to False; each option that was checked raises its
        ' CheckedChanged, which does nothing because Checked is now False. W keeps its old value,
        ' but the tab guard refuses every tab but the first until a mode is picked again.
        Me.optcr_profundidade.Checked = 0 ' esta linha desabilita qualquer opção que tenha sido
        Me.optcr_vazão.Checked = 0 ' solicitada em cálculo anterior.

        ' Especificação dos itens permitidos para troca de informação (entrada / saída )

        Me.optcr_profundidade.Enabled = True
        ' Both mode options are made selectable here, after the caller has set K, which the mode
        ' handlers need to choose their captions.
        Me.optcr_vazão.Enabled = True

        ' Especificação dos labels para saída de dados

        lblcr_variável1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' While locked, the input labels get a sunken border and empty text; Interface1 removes
        ' the border and writes captions once a mode is chosen.
        lblcr_variável2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblcr_variável3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D


        lblcr_variável1.Text = ""
        lblcr_variável2.Text = ""
        lblcr_variável3.Text = ""

        ' Inicialização das entradas da textbox

        Me.txtcr_variável1.Text = Nothing
        ' Clearing the boxes on a section change discards values whose meaning depends on the old
        ' section.
        Me.txtcr_variável2.Text = Nothing
        Me.txtcr_variável3.Text = Nothing

        ' Desabilitação da entrada de dados;
        'a saída é especificada automaticamente.

        Me.txtcr_variável1.Enabled = False
        ' The inputs stay disabled until a mode is picked, because their captions depend on both K
        ' and W.
        Me.txtcr_variável2.Enabled = False
        Me.txtcr_variável3.Enabled = False

        ' Interface3 runs last so that the layout matches the K the caller has just set.
        Call Interface3()

    End Sub
    '--------------------------------------------------------------------------------
    '| Fechando as variáveis de entrada de dados                           |
    '--------------------------------------------------------------------------------
    Public Sub Interface3()

        ' The first Select places the input rows: sections with two inputs use rows at 645 and
        ' 1150 twips and hide the third, while the trapezoid uses three rows 480 twips apart. A K
        ' outside 1 to 4 leaves the whole layout untouched.
        Select Case K

            Case 1, 3, 4
                ' TwipsToPixelsY converts using the screen's vertical resolution; at 96 dpi there
                ' are 15 twips per pixel, so 645 twips becomes 43 pixels.
                lblcr_variável1.Top = VB6.TwipsToPixelsY(645)
                lblcr_variável2.Top = VB6.TwipsToPixelsY(1150)
                Me.txtcr_variável1.Top = VB6.TwipsToPixelsY(645)
                Me.txtcr_variável2.Top = VB6.TwipsToPixelsY(1150)
                lblcr_variável3.Visible = False
                Me.txtcr_variável3.Visible = False

            ' The third row at 1440 twips is positioned only here, since the other sections keep
            ' it invisible.
            Case 2
                lblcr_variável1.Top = VB6.TwipsToPixelsY(480)
                lblcr_variável2.Top = VB6.TwipsToPixelsY(960)
                Me.txtcr_variável1.Top = VB6.TwipsToPixelsY(480)
                Me.txtcr_variável2.Top = VB6.TwipsToPixelsY(960)
                lblcr_variável3.Visible = True
                Me.txtcr_variável3.Visible = True
                lblcr_variável3.Top = VB6.TwipsToPixelsY(1440)
                Me.txtcr_variável3.Top = VB6.TwipsToPixelsY(1440)

        End Select

        ' The second Select lays out the result rows 300 twips apart and shows only as many rows
        ' as the section has captions; each block is centred on 1710 twips, e.g. K = 1 spans 810
        ' to 2610 and K = 2 spans 510 to 2910.
        Select Case K

            Case 1

                lblcr_resultados1.Top = VB6.TwipsToPixelsY(810)
                lblcr_resultados2.Top = VB6.TwipsToPixelsY(1110)
                lblcr_resultados3.Top = VB6.TwipsToPixelsY(1410)
                lblcr_resultados4.Top = VB6.TwipsToPixelsY(1710)
                lblcr_resultados5.Top = VB6.TwipsToPixelsY(2010)
                lblcr_resultados6.Top = VB6.TwipsToPixelsY(2310)
                lblcr_resultados7.Top = VB6.TwipsToPixelsY(2610)

                ' Each doubled-digit label gets the same Top as its single-digit partner, so the
                ' two columns stay aligned row by row.
                lblcr_resultados11.Top = VB6.TwipsToPixelsY(810)
                lblcr_resultados22.Top = VB6.TwipsToPixelsY(1110)
                lblcr_resultados33.Top = VB6.TwipsToPixelsY(1410)
                lblcr_resultados44.Top = VB6.TwipsToPixelsY(1710)
                lblcr_resultados55.Top = VB6.TwipsToPixelsY(2010)
                lblcr_resultados66.Top = VB6.TwipsToPixelsY(2310)
                lblcr_resultados77.Top = VB6.TwipsToPixelsY(2610)

                ' Hidden rows keep their last Top; only the visible rows are repositioned.
                lblcr_resultados8.Visible = False
                lblcr_resultados9.Visible = False
                lblcr_resultados88.Visible = False
                lblcr_resultados99.Visible = False

            ' All nine row pairs are shown for the trapezoid, from 510 to 2910 twips.
            Case 2

                lblcr_resultados8.Visible = True
                lblcr_resultados9.Visible = True
                lblcr_resultados88.Visible = True
                lblcr_resultados99.Visible = True


                lblcr_resultados1.Top = VB6.TwipsToPixelsY(510)
                lblcr_resultados2.Top = VB6.TwipsToPixelsY(810)
                lblcr_resultados3.Top = VB6.TwipsToPixelsY(1110)
                lblcr_resultados4.Top = VB6.TwipsToPixelsY(1410)
                lblcr_resultados5.Top = VB6.TwipsToPixelsY(1710)
                lblcr_resultados6.Top = VB6.TwipsToPixelsY(2010)
                lblcr_resultados7.Top = VB6.TwipsToPixelsY(2310)
                lblcr_resultados8.Top = VB6.TwipsToPixelsY(2610)
                lblcr_resultados9.Top = VB6.TwipsToPixelsY(2910)

                lblcr_resultados11.Top = VB6.TwipsToPixelsY(510)
                lblcr_resultados22.Top = VB6.TwipsToPixelsY(810)
                lblcr_resultados33.Top = VB6.TwipsToPixelsY(1110)
                lblcr_resultados44.Top = VB6.TwipsToPixelsY(1410)
                lblcr_resultados55.Top = VB6.TwipsToPixelsY(1710)
                lblcr_resultados66.Top = VB6.TwipsToPixelsY(2010)
                lblcr_resultados77.Top = VB6.TwipsToPixelsY(2310)
                lblcr_resultados88.Top = VB6.TwipsToPixelsY(2610)
                lblcr_resultados99.Top = VB6.TwipsToPixelsY(2910)

            ' Triangular and circular share eight rows, from 660 to 2760 twips, centred on the
            ' same 1710 twips.
            Case 3, 4

                lblcr_resultados1.Top = VB6.TwipsToPixelsY(660)
                lblcr_resultados2.Top = VB6.TwipsToPixelsY(960)
                lblcr_resultados3.Top = VB6.TwipsToPixelsY(1260)
                lblcr_resultados4.Top = VB6.TwipsToPixelsY(1560)
                lblcr_resultados5.Top = VB6.TwipsToPixelsY(1860)
                lblcr_resultados6.Top = VB6.TwipsToPixelsY(2160)
                lblcr_resultados7.Top = VB6.TwipsToPixelsY(2460)
                lblcr_resultados8.Top = VB6.TwipsToPixelsY(2760)

                lblcr_resultados11.Top = VB6.TwipsToPixelsY(660)
                lblcr_resultados22.Top = VB6.TwipsToPixelsY(960)
                lblcr_resultados33.Top = VB6.TwipsToPixelsY(1260)
                lblcr_resultados44.Top = VB6.TwipsToPixelsY(1560)
                lblcr_resultados55.Top = VB6.TwipsToPixelsY(1860)
                lblcr_resultados66.Top = VB6.TwipsToPixelsY(2160)
                lblcr_resultados77.Top = VB6.TwipsToPixelsY(2460)
                lblcr_resultados88.Top = VB6.TwipsToPixelsY(2760)

                ' Only the ninth pair is hidden here, matching the single empty caption these two
                ' sections pass to Interface2.
                lblcr_resultados8.Visible = True
                lblcr_resultados9.Visible = False
                lblcr_resultados88.Visible = True
                lblcr_resultados99.Visible = False

        End Select
    End Sub

End Class
