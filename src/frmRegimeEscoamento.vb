''' <summary>
''' Classifies the flow regime over a stepped channel from four typed values (flow, channel width,
''' step height, step length) by handing them to an Excel reference workbook and reading back the
''' flow ranges for each regime. Work is split over two buttons: cmdCalcular_Click validates the
''' input, starts the progress timer, writes the inputs into the workbook and stores the returned
''' limits in form fields; cmdMostrar only becomes enabled when the timer finishes, and its handler
''' prints those limits, places a marker on a design chart, fills the report grids and picks the
''' regime. The flags controle and controle2 carry validation failures from the checking routines
''' back to these handlers. Any keystroke in an input box resets the progress bar and disables
''' cmdMostrar, so results are always recomputed after an edit; the report tab and the Excel export
''' read whatever the labels hold at that moment.
''' </summary>
Public Class frmRegimeEscoamento
    ''' <summary>
    ''' Error flag: rotinaErros01 and rotinaErros02 set it to 1, cmdCalcular_Click clears it, and a
    ''' value of 1 stops both the calculation and the classification step.
    ''' </summary>
    Dim controle As Integer
    ''' <summary>
    ''' Set to 1 by the warning branches of marcacaoPonto when the point falls outside the chart's
    ''' range; only cmdCalcular_Click resets it, so the classification stays blocked until the next
    ''' calculation.
    ''' </summary>
    Dim controle2 As Integer = 0
    Dim vazao As Double
    Dim largura As Double
    Dim alturaD As Double
    Dim comprimento As Double
    Dim graus As Double
    Dim Altura_Prof As Double
    ''' <summary>
    ''' Ratio read from the workbook; marcacaoPonto uses it to choose the chart and check its range,
    ''' and cmdMostrar_Click rejects values below 0.1.
    ''' </summary>
    Dim S_yc As Double
    ''' <summary>
    ''' Flow limits for the nappe, transition and skimming regimes, filled by cmdCalcular_Click from
    ''' the workbook and read by cmdMostrar_Click and rotinaErros02.
    ''' </summary>
    Dim nappeQmin As Single
    Dim nappeQmax As Single
    Dim transicaoQmin As Single
    Dim transicaoQmax As Single
    Dim skimmingQmin As Single
    Dim skimmingQmax As Single

    Dim limiteColuna As Integer = 2800

    Private Sub frmRegimeEscoamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '' configurações iniciais da tela
        cmdMostrar.Enabled = False
        ' Only Calcular is usable at start; the other buttons are enabled step by step as the
        ' calculation and the display run.
        cmdClassificacao.Enabled = False
        cmdRelatorio.Enabled = False
        cmdClassificacao.Text = vbNullString
        txtVazao.Text = vbNullString
        txtLarguraCanal.Text = vbNullString
        txtAlturaDegrau.Text = vbNullString
        txtComprimentoDegrau.Text = vbNullString
        condicaoProjeto.Visible = False
        lblStatus.Text = vbNullString
        configuraDataGrid(GridRelatorioDados)
        configuraDataGrid(GridRelatorioResp)
        txtVazao.Focus()
    End Sub
    '------------------------------------------------------------------------------------------------------------
    Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        ' The style objects are the grid's own, so the changes made through these locals apply
        ' straight to the grid.
        Dim dgcs As DataGridViewCellStyle = dataGrid.DefaultCellStyle
        dgcs.Font = New Font("Calibri", 11, FontStyle.Regular)
        dgcs.ForeColor = Color.Black
        dgcs.BackColor = Color.White
        ' Selection colours equal the normal colours, so selecting a row leaves the report looking
        ' unchanged.
        dgcs.SelectionBackColor = Color.White
        dgcs.SelectionForeColor = Color.Black
        dgcs = Nothing

        Dim dgch As DataGridViewCellStyle = dataGrid.ColumnHeadersDefaultCellStyle
        dgch.Font = New Font("Calibri", 12, FontStyle.Regular)
        dgch = Nothing
    End Sub
    '' Caixas de Diálogo para Entrada de números
    Private Sub txtVazao_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazao.KeyPress

        ' A dot is turned into a comma, so typing 1.5 yields 1,5 and the boxes always hold a comma
        ' as decimal separator.
        If eventArgs.KeyChar = ("."c) Then
            eventArgs.KeyChar = (","c)
        End If

        ' A second comma is dropped: with "0,25" in the box, another "," or "." is replaced by a
        ' null char and never reaches the text.
        If eventArgs.KeyChar = (","c) And
            InStr(txtVazao.Text, ",") <> 0 Then
            eventArgs.KeyChar = vbNullChar
        Else
            ' Anything other than a digit, backspace (ChrW(8)) or comma is swallowed.
            If ((eventArgs.KeyChar < "0"c Or
                eventArgs.KeyChar > "9"c) And
                eventArgs.KeyChar <> ChrW(8) And
                eventArgs.KeyChar <> (","c)) Then
                eventArgs.KeyChar = vbNullChar
            End If
            ' Runs for every key except a duplicate comma, so any edit voids the last calculation
            ' and forces Calcular again before Mostrar can be used.
            Me.ProgressBar1.Value = 0
            Me.cmdMostrar.Enabled = False
        End If

    End Sub
    '-----------------------------------------------------------------------------------------------------------------
    Private Sub txtLarguraCanal_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLarguraCanal.KeyPress
        ' Same filter as txtVazao_KeyPress: dot becomes comma, one comma at most, digits and
        ' backspace only, and any edit resets the progress and disables Mostrar.
        If eventArgs.KeyChar = ("."c) Then
            eventArgs.KeyChar = (","c)
        End If
        If eventArgs.KeyChar = (","c) And
            InStr(txtLarguraCanal.Text, ",") <> 0 Then
            eventArgs.KeyChar = vbNullChar
        Else
            If ((eventArgs.KeyChar < "0"c Or
                eventArgs.KeyChar > "9"c) And
                eventArgs.KeyChar <> ChrW(8) And
                eventArgs.KeyChar <> (","c)) Then
                eventArgs.KeyChar = vbNullChar
            End If
            Me.ProgressBar1.Value = 0
            Me.cmdMostrar.Enabled = False
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------------------
    Private Sub txtAlturaDegrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAlturaDegrau.KeyPress
        ' Same filter as txtVazao_KeyPress for the step height box.
        If eventArgs.KeyChar = ("."c) Then
            eventArgs.KeyChar = (","c)
        End If
        If eventArgs.KeyChar = (","c) And
            InStr(txtAlturaDegrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = vbNullChar
        Else
            If ((eventArgs.KeyChar < "0"c Or
                eventArgs.KeyChar > "9"c) And
                eventArgs.KeyChar <> ChrW(8) And
                eventArgs.KeyChar <> (","c)) Then
                eventArgs.KeyChar = vbNullChar
            End If
            Me.ProgressBar1.Value = 0
            Me.cmdMostrar.Enabled = False
        End If
    End Sub
    '---------------------------------------------------------------------------------------------------------------------------------
    Private Sub txtComprimentoDegrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtComprimentoDegrau.KeyPress
        ' Same filter as txtVazao_KeyPress for the step length box.
        If eventArgs.KeyChar = ("."c) Then
            eventArgs.KeyChar = (","c)
        End If
        If eventArgs.KeyChar = (","c) And
            InStr(txtComprimentoDegrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = vbNullChar
        Else
            If ((eventArgs.KeyChar < "0"c Or
                eventArgs.KeyChar > "9"c) And
                eventArgs.KeyChar <> ChrW(8) And
                eventArgs.KeyChar <> (","c)) Then
                eventArgs.KeyChar = vbNullChar
            End If
            Me.ProgressBar1.Value = 0
            Me.cmdMostrar.Enabled = False
        End If
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------------
    Private Sub cmdCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcular.Click

        cmdClassificacao.Enabled = False
        cmdRelatorio.Enabled = False
        ' Both flags are cleared before validation, because rotinaErros01 only sets controle and
        ' never clears it.
        controle = 0
        controle2 = 0

        '' Zera leituras anteriores e limpa campos
        lblQMinNappe.Text = vbNullString
        lblQMaxNappe.Text = vbNullString
        lblQMinTrans.Text = vbNullString
        lblQMaxTrans.Text = vbNullString
        lblQMinSkim.Text = vbNullString
        lblQMaxSkim.Text = vbNullString

        lblClassificacaoRegime.Text = vbNullString
        lblClassificacaoRegime.BackColor = Color.WhiteSmoke

        cmdMostrar.Enabled = False

        cmdClassificacao.Text = vbNullString
        cmdClassificacao.BackColor = Color.WhiteSmoke
        condicaoProjeto.Visible = False

        ProgressBar1.Value = 0

        lblStatus.Text = " "

        Me.txtVazao.Focus()
        ' Validation must run first; if it sets controle to 1 the branch below is skipped and no
        ' workbook is opened.
        Call rotinaErros01()

        If controle = 1 Then
        Else

            lblStatus.Text = "Simulando ..."
            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = 100
            ProgressBar1.Value = 0

            ' The timer drives the progress bar to 100 and only then enables Mostrar, so the
            ' values read below must be in the fields before the user can show them.
            Timer1.Enabled = True

            If ProgressBar1.Value = ProgressBar1.Maximum Then
                ProgressBar1.Value = ProgressBar1.Minimum
            End If

            condicaoProjeto.Visible = False

            ' The reference workbooks are looked up in a MiviLor folder under the user's roaming
            ' application data, named without an extension.
            Dim DiretorioRaiz As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData).ToString
            ' The reference workbooks live in a folder under the roaming application data path,
            ' opened by name without an extension.
            Dim guia_Principal As String = DiretorioRaiz & "\" & "MiviLor"

            Dim Arquivo_Camal_Livre01 As String = "Escoamento em Degraus_Chamani e Rajaratnam_01"
            Dim Arquivo_Camal_Livre02 As String = "Escoamento em Degraus_Chamani e Rajaratnam_02"

            Dim caminho As String = Nothing
            Dim AbaPlanilha As String = " "
            Dim AbaPlanilha2 As String = " "

            Dim objExcel01 As New Microsoft.Office.Interop.Excel.Application

            Dim objPastadeTrabalho As Microsoft.Office.Interop.Excel.Workbook = Nothing
            Dim objPlanilha As Microsoft.Office.Interop.Excel.Worksheet = Nothing
            Dim FaixasdeAlcance As Microsoft.Office.Interop.Excel.Range = Nothing
            Dim GrafAlturaProjeto As Microsoft.Office.Interop.Excel.Chart = Nothing

            caminho = " "
            ''------------------------------------------------------------------------------------------------------------------------------
            txtVazao.Text = Esc_Livres.Configuração_PV(txtVazao.Text)
            txtLarguraCanal.Text = Esc_Livres.Configuração_PV(txtLarguraCanal.Text)
            txtAlturaDegrau.Text = Esc_Livres.Configuração_PV(txtAlturaDegrau.Text)
            txtComprimentoDegrau.Text = Esc_Livres.Configuração_PV(txtComprimentoDegrau.Text)
            ''------------------------------------------------------------------------------------------------------------------------------------------
            vazao = CDbl(txtVazao.Text)
            largura = CDbl(txtLarguraCanal.Text)
            alturaD = CDbl(txtAlturaDegrau.Text)
            comprimento = CDbl(txtComprimentoDegrau.Text)
            Dim Limite_I As Double = alturaD / comprimento

            If (Limite_I) >= 0.1 Then
                caminho = guia_Principal & "\" & Arquivo_Camal_Livre01
                AbaPlanilha = "Eres. Nappe (I>=10%)"
                Try
                    ' If the file cannot be opened, End ends the whole program right after the
                    ' message, not just this handler.
                    objPastadeTrabalho = objExcel01.Workbooks.Open(caminho)
                Catch ex As Exception
                    MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End
                End Try

                ' The worksheet is only used for unprotecting and protecting; the writes and reads
                ' below go through Application.Cells, which addresses the active sheet of this
                ' Excel instance.
                objPlanilha = objPastadeTrabalho.Sheets(AbaPlanilha)

                objPlanilha.Unprotect("ehpa")
                ''--------------------------------------------------------------------------------------------------------------------------------------
                objPastadeTrabalho.Application.Cells(3, 3).Value = vazao
                objPastadeTrabalho.Application.Cells(4, 3).Value = largura
                objPastadeTrabalho.Application.Cells(5, 3).Value = alturaD
                objPastadeTrabalho.Application.Cells(6, 3).Value = comprimento

                objPlanilha.Protect("ehpa")

                ''-----------------------------------------------------------------GRÁFICO Altura de Projeto------------------------------------------------------
                nappeQmin = 0
                ' Limits read back from the sheet: F14..G16 hold the range bounds, C15 the value
                ' passed to marcacaoPonto as its first argument, C18 the value stored in both
                ' Altura_Prof and S_yc.
                nappeQmax = objPastadeTrabalho.Application.Cells(14, 7).Value
                transicaoQmin = objPastadeTrabalho.Application.Cells(15, 6).Value
                transicaoQmax = objPastadeTrabalho.Application.Cells(15, 7).Value
                skimmingQmin = objPastadeTrabalho.Application.Cells(16, 6).Value
                ' Cell C3 holds the flow just written, so the upper skimming limit equals the
                ' entered flow.
                skimmingQmax = objPastadeTrabalho.Application.Cells(3, 3).Value

                graus = objPastadeTrabalho.Application.Cells(15, 3).Value
                Altura_Prof = (objPastadeTrabalho.Application.Cells(18, 3).Value)
                S_yc = (objPastadeTrabalho.Application.Cells(18, 3).Value)

            ElseIf Limite_I < 0.1 Then
                caminho = guia_Principal & "\" & Arquivo_Camal_Livre02
                AbaPlanilha2 = "Eres. Nappe (I <10%)"

                Try
                    ' Attributes of the file are set to normal before opening it, in the same Try,
                    ' so a missing file also ends the program here.
                    SetAttr(caminho, vbNormal)
                    objPastadeTrabalho = objExcel01.Workbooks.Open(caminho)
                Catch ex As Exception
                    MessageBox.Show("Arquivo de consulta de dados não encontrado!", "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End
                End Try

                objPlanilha = objPastadeTrabalho.Sheets(AbaPlanilha2)

                objPlanilha.Unprotect("ehpa")
                ''---------------------------------------------------------------------------------------------------------------------------------
                objPastadeTrabalho.Application.Cells(3, 3).Value = vazao
                objPastadeTrabalho.Application.Cells(4, 3).Value = largura
                objPastadeTrabalho.Application.Cells(5, 3).Value = alturaD
                objPastadeTrabalho.Application.Cells(6, 3).Value = comprimento

                objPlanilha.Protect("ehpa")

                ''-----------------------------------------------------------------GRÁFICO Altura de Projeto------------------------------------------------------
                nappeQmin = 0
                ' For gentle slopes the sheet gives one boundary in F6, used as both the nappe
                ' maximum and the transition minimum, and the transition maximum is 0; in
                ' cmdMostrar_Click the transition test can then only pass for a flow of zero or
                ' less.
                nappeQmax = objPastadeTrabalho.Application.Cells(6, 6).Value
                transicaoQmin = objPastadeTrabalho.Application.Cells(6, 6).Value
                transicaoQmax = 0

                graus = objPastadeTrabalho.Application.Cells(15, 3).Value
                Altura_Prof = (objPastadeTrabalho.Application.Cells(18, 3).Value)
                S_yc = (objPastadeTrabalho.Application.Cells(18, 3).Value)
            End If
            ''-----------------------------------------------------------------------------------------------------------------------------------------------
            objPastadeTrabalho.Save()
            objPastadeTrabalho.Close()

        End If
    End Sub
    ''' <summary>
    ''' Places the marker condicaoProjeto over the chart image chosen by S_yc and slope, mapping
    ''' dado1 to the horizontal pixel and dado2 to the vertical one. Out-of-range values jump to a
    ''' warning label that hides the marker, clears the classification and sets controle2.
    ''' </summary>
    Private Sub marcacaoPonto(ByVal dado1 As Double, ByVal dado2 As Double, ByVal S_yc As Double, ByVal declividade As Double)
        ''---------------------------------------------------Grafico 10 --------------------------------------------------------------

        If (S_yc > 3 And declividade >= 0.1) Then
            Grafico2.Visible = False
            Grafico3.Visible = False
            Grafico10.Visible = True
            condicaoProjeto.Visible = True

            ' The chart covers dado1 from 5 to 55; outside that range the first warning is shown.
            If dado1 < 5 Or dado1 > 55 Then
                GoTo Msg
            Else
                If S_yc > 10 Then
                    GoTo Msg2
                Else
                    Dim valorX As Double
                    Dim valorY As Double

                    Dim Y As Double
                    Dim X As Double

                    ' Linear map of dado1 over 5..55 to 588 pixels from x = 68; for example 30
                    ' gives (30 - 5) * 588 / 50 = 294, so x = 362.
                    Y = ((dado1 - 5) * 588 / (50))
                    valorY = Y + 68

                    ' Linear map of dado2 from 10 at the top (y = 67) to 0 at the bottom (y =
                    ' 399); for example 4 gives 6 * 332 / 10 = 199.2, so y = 266.2.
                    X = (((10 - dado2) * 332) / (10))
                    valorX = X + 67

                    ' Point takes integers, so the doubles are converted to whole pixels here; the
                    ' first argument is the horizontal one.
                    condicaoProjeto.Location = New Point(valorY, valorX)
                    Exit Sub

                End If
            End If

        ElseIf (S_yc < 3 And declividade >= 0.1) Then

            Grafico3.Visible = True
            Grafico10.Visible = False
            condicaoProjeto.Visible = True

            If dado1 < 5 Or dado1 > 55 Then
                GoTo Msg
            Else
                If S_yc > 10 Then
                    GoTo Msg2
                Else
                    Dim valorX As Double
                    Dim valorY As Double

                    Dim Y As Double
                    Dim X As Double

                    Y = ((dado1 - 5) * 588 / (50))
                    valorY = Y + 68

                    ' Same horizontal map; the vertical scale here runs from dado2 = 3 at y = 67
                    ' down to 0 at y = 400.
                    X = (((3 - dado2) * 333) / (3))
                    valorX = X + 67

                    condicaoProjeto.Location = New Point(valorY, valorX)
                    Exit Sub

                End If
            End If
        ElseIf declividade < 0.1 Then

            Grafico2.Visible = True
            Grafico3.Visible = False
            Grafico10.Visible = False
            condicaoProjeto.Visible = True

            ' The gentle-slope chart only covers dado1 between 2.862 and 5.71 and S_yc between
            ' 1.1494 and 7.
            If dado1 < 2.862 Or dado1 > 5.71 Then
                GoTo Msg3
            Else
                If S_yc < 1.1494 Or S_yc > 7 Then
                    GoTo Msg4
                Else
                    Dim valorX As Double
                    Dim valorY As Double

                    Dim Y As Double
                    Dim X As Double

                    ' Horizontal map for this chart: dado1 = 2.862 gives about 79 and 5.71 gives
                    ' about 603 pixels.
                    Y = ((dado1 - 2.8) * 588 / (3.2))
                    valorY = Y + 68

                    ' Vertical map: dado2 = 7 sits at y = 67 and each unit moves the marker 333 /
                    ' 6.6, about 50.5 pixels, down.
                    X = (((7 - dado2) * 333) / (6.6))
                    valorX = X + 67

                    condicaoProjeto.Location = New Point(valorY, valorX)
                    Exit Sub

                End If
            End If

        End If
' Each warning label ends with Exit Sub, so control never falls from one message into the next.
Msg:
        MessageBox.Show("O cálculo é válido para a faixa de inclinações com ângulos entre 5,7° e 55º.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        condicaoProjeto.Visible = False
        cmdClassificacao.BackColor = Color.WhiteSmoke
        cmdClassificacao.Text = vbNullString
        lblClassificacaoRegime.BackColor = Color.WhiteSmoke
        lblClassificacaoRegime.Text = vbNullString
        Me.txtVazao.Focus()
        ' controle2 = 1 makes cmdMostrar_Click return before it classifies the regime.
        controle2 = 1
        Exit Sub
Msg2:
        MessageBox.Show("S/yc maior que 10. Tente outros valores!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        condicaoProjeto.Visible = False
        cmdClassificacao.BackColor = Color.WhiteSmoke
        cmdClassificacao.Text = vbNullString
        lblClassificacaoRegime.BackColor = Color.WhiteSmoke
        lblClassificacaoRegime.Text = vbNullString
        Me.txtVazao.Focus()
        controle2 = 1
        Exit Sub
Msg3:
        MessageBox.Show("O cálculo é válido para a faixa de inclinações com ângulos entre 2.86° e 5.71º.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        condicaoProjeto.Visible = False
        cmdClassificacao.BackColor = Color.WhiteSmoke
        cmdClassificacao.Text = vbNullString
        lblClassificacaoRegime.BackColor = Color.WhiteSmoke
        lblClassificacaoRegime.Text = vbNullString
        Me.txtVazao.Focus()
        controle2 = 1
        Exit Sub
Msg4:
        MessageBox.Show("S/yc menor que 1.14 ou S/yc maior que 7. Tente outros valores!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        condicaoProjeto.Visible = False
        cmdClassificacao.BackColor = Color.WhiteSmoke
        cmdClassificacao.Text = vbNullString
        lblClassificacaoRegime.BackColor = Color.WhiteSmoke
        lblClassificacaoRegime.Text = vbNullString
        Me.txtVazao.Focus()
        controle2 = 1
    End Sub
    Private Sub cmdCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub
    Private Sub cmdClassificacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClassificacao.Click
        ' The action depends on the button text set by the classification in cmdMostrar_Click; an
        ' empty text, as after a transition result, does nothing.
        If cmdClassificacao.Text = "Abrir Módulo Skimming Flow" Then
            ' The form is shown first and then the four inputs are copied into its boxes, so the
            ' other module opens with the same data.
            frmSkimmingFlow.Show()
            frmSkimmingFlow.txtVazao_Escadas.Text = txtVazao.Text
            frmSkimmingFlow.txtLargura_Escadas.Text = txtLarguraCanal.Text
            frmSkimmingFlow.txtAltura_degr_Escadas.Text = txtAlturaDegrau.Text
            frmSkimmingFlow.txtComprimento_Escada.Text = txtComprimentoDegrau.Text

        ElseIf cmdClassificacao.Text = "Abrir Módulo Nappe Flow" Then
            frmNappeFlow.Show()
            frmNappeFlow.txtVazao.Text = txtVazao.Text
            frmNappeFlow.txtLarguraCanal.Text = txtLarguraCanal.Text
            frmNappeFlow.txtAlturaDegrau.Text = txtAlturaDegrau.Text
            frmNappeFlow.txtComprimentoDegrau.Text = txtComprimentoDegrau.Text
        End If
    End Sub
    ''' <summary>
    ''' Returns the form to its starting state, so Mostrar, Classificação and Relatório must be
    ''' earned again through Calcular.
    ''' </summary>
    Private Sub cmdLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLimpar.Click
        txtVazao.Text = vbNullString
        txtLarguraCanal.Text = vbNullString
        txtAlturaDegrau.Text = vbNullString
        txtComprimentoDegrau.Text = vbNullString
        lblQMinNappe.Text = vbNullString
        lblQMaxNappe.Text = vbNullString
        lblQMinTrans.Text = vbNullString
        lblQMaxTrans.Text = vbNullString
        lblQMinSkim.Text = vbNullString
        lblQMaxSkim.Text = vbNullString
        lblClassificacaoRegime.Text = vbNullString
        lblClassificacaoRegime.BackColor = Color.WhiteSmoke
        cmdClassificacao.Text = vbNullString
        cmdClassificacao.BackColor = Color.WhiteSmoke
        cmdClassificacao.Enabled = False
        cmdRelatorio.Enabled = False
        cmdMostrar.Enabled = False
        condicaoProjeto.Visible = False
        ProgressBar1.Value = 0
        lblStatus.Text = " "
        Me.txtVazao.Focus()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Steps of 2 from 0 reach the maximum of 100 after 50 ticks, at which point the timer
        ' stops and Mostrar is enabled.
        ProgressBar1.Value += 2
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            lblStatus.Text = "Concluído!"
            cmdMostrar.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Rounds each limit to three decimals before it becomes label text, for the steep-slope case
    ''' with all six bounds.
    ''' </summary>
    Private Sub ImpressaoResultados1(ByVal nappeQmin As Double, ByVal nappeQmax As Double, ByVal transicaoQmin As Double, ByVal transicaoQmax As Double, ByVal skimmingQmin As Double, ByVal skimmingQmax As Double)
        lblQMinNappe.Text = Math.Round(nappeQmin, 3)
        lblQMaxNappe.Text = Math.Round(nappeQmax, 3)
        lblQMinTrans.Text = Math.Round(transicaoQmin, 3)
        lblQMaxTrans.Text = Math.Round(transicaoQmax, 3)
        lblQMinSkim.Text = Math.Round(skimmingQmin, 3)
        lblQMaxSkim.Text = Math.Round(skimmingQmax, 3)
    End Sub
    ''' <summary>
    ''' Gentle-slope output: only the nappe bounds are shown, and transition and skimming show a
    ''' dash.
    ''' </summary>
    Private Sub ImpressaoResultados2(ByVal nappeQmin As Double, ByVal nappeQmax As Double, ByVal transicaoQmin As Double)
        lblQMinNappe.Text = Math.Round(nappeQmin, 3)
        lblQMaxNappe.Text = Math.Round(nappeQmax, 3)
        lblQMinTrans.Text = " - "
        lblQMaxTrans.Text = " - "
        lblQMinSkim.Text = " - "
        lblQMaxSkim.Text = " - "
    End Sub
    Private Sub cmdMostrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMostrar.Click
        ' S_yc below 0.1 is rejected before anything is displayed or enabled.
        If S_yc < 0.1 Then
            MessageBox.Show("Os cálculos são válidos para o intervalo 0.1 <= (S/Yc) < (S/Yc)s", "Informação", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            cmdClassificacao.Enabled = True
            cmdRelatorio.Enabled = True
            ' The inputs are parsed again from the boxes, which the KeyPress handlers kept
            ' unchanged since the calculation.
            vazao = CDbl(txtVazao.Text)
            largura = CDbl(txtLarguraCanal.Text)
            alturaD = CDbl(txtAlturaDegrau.Text)
            comprimento = CDbl(txtComprimentoDegrau.Text)
            Dim Limite_I As Double = alturaD / comprimento

            If Limite_I >= 0.1 Then
                ' Order matters: the limits are printed first, rotinaErros02 may then blank them,
                ' marcacaoPonto checks the chart range, and relatorioRegimes copies the label
                ' texts into the report.
                Call ImpressaoResultados1(nappeQmin, nappeQmax, transicaoQmin, transicaoQmax, skimmingQmin, skimmingQmax)
                Call rotinaErros02()
                Call marcacaoPonto(graus, Altura_Prof, S_yc, Limite_I)
                Call relatorioRegimes()

                ' A failed check in rotinaErros02 or marcacaoPonto stops here, so no regime is
                ' named.
                If controle2 = 1 Or controle = 1 Then
                    Exit Sub
                End If

            ElseIf Limite_I < 0.1 Then
                Call ImpressaoResultados2(nappeQmin, nappeQmax, transicaoQmin)
                Call rotinaErros02()
                Call marcacaoPonto(graus, Altura_Prof, S_yc, Limite_I)
                Call relatorioRegimes()

                If controle2 = 1 Or controle = 1 Then
                    Exit Sub
                End If
            End If
            ''-----------------------------------------Classificação----------------------------------------------------
            If vazao >= nappeQmin And vazao <= nappeQmax Then
                cmdClassificacao.Text = "Abrir Módulo Nappe Flow"
                cmdClassificacao.BackColor = Color.LightGreen

            ElseIf vazao >= transicaoQmin And vazao <= transicaoQmax Then
                cmdClassificacao.Text = vbNullString
                cmdClassificacao.Enabled = False
                ' The report grid was filled above, before these label changes, so the report
                ' keeps the earlier label text.
                lblQMaxSkim.Text = "-"

            ElseIf vazao >= skimmingQmin Then
                cmdClassificacao.Text = "Abrir Módulo Skimming Flow"
                cmdClassificacao.BackColor = Color.LightGreen
            End If
            ''--------------------------------------Classificação----------------------------------------------------
            If vazao >= nappeQmin And vazao <= nappeQmax Then
                lblClassificacaoRegime.Text = "Regime Nappe Flow"
                lblClassificacaoRegime.BackColor = Color.DarkOrange
                lblQMaxSkim.Text = " - "

            ElseIf vazao >= transicaoQmin And vazao <= transicaoQmax Then
                lblClassificacaoRegime.Text = "Regime em Transição"
                lblClassificacaoRegime.BackColor = Color.Red
                MessageBox.Show("Escoamento na faixa de transição. Tente outros valores!", "Alerta!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            ElseIf vazao >= skimmingQmin Then
                lblClassificacaoRegime.Text = "Regime Skimming Flow"
                lblClassificacaoRegime.BackColor = Color.Navy
                lblClassificacaoRegime.ForeColor = Color.WhiteSmoke
            End If
        End If
    End Sub

    Private Sub cmdReferencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReferencia.Click
        frmReferenciasRegEsc.Show()
    End Sub
    Private Sub cmdImagens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImagens.Click
        frmImagensEscoamento.Show()
    End Sub

    Private Sub cmdRelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRelatorio.Click
        ' This button is only enabled after a successful Mostrar, so the tab guard in
        ' TabControl1_SelectedIndexChanged lets the switch through.
        TabControl1.SelectedIndex = 1
        TabControl1.TabPages.Item(1).Enabled = True
    End Sub
    '' controle de erros na entrada de dados
    Public Sub rotinaErros01()
        Dim vazao As Double
        Dim largura As Double
        Dim alturaD As Double
        Dim comprimento As Double

        ' A blank box counts as 0 so that CDbl is never called on an empty string.
        If txtVazao.Text = "" Then
            vazao = 0
        Else
            vazao = CDbl(txtVazao.Text)
        End If

        If txtLarguraCanal.Text = "" Then
            largura = 0
        Else
            largura = CDbl(txtLarguraCanal.Text)
        End If

        If txtAlturaDegrau.Text = "" Then
            alturaD = 0
        Else
            alturaD = CDbl(txtAlturaDegrau.Text)
        End If

        If txtComprimentoDegrau.Text = "" Then
            comprimento = 0
        Else
            comprimento = CDbl(txtComprimentoDegrau.Text)
        End If

        ' The empty Then branch is on purpose: any blank box skips the zero test and falls through
        ' to the incomplete-data message below.
        If txtVazao.Text = vbNullString Or
        txtLarguraCanal.Text = vbNullString Or
        txtAlturaDegrau.Text = vbNullString Or
        txtComprimentoDegrau.Text = vbNullString Then

        Else
            If vazao = 0 Or largura = 0 Or alturaD = 0 Or comprimento = 0 Then
                GoTo Msg2
            Else
                ' Only a fully filled set with no zero value returns without a message.
                Exit Sub
            End If
        End If
Proximo:
        MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        TabControl1.SelectedIndex = 0
        ' On failure the report tab is disabled and the progress timer stopped, so Mostrar cannot
        ' be enabled by a run already in progress.
        TabControl1.TabPages.Item(1).Enabled = False
        Timer1.Enabled = False
        txtVazao.Focus()
        controle = 1
        Exit Sub
Msg2:
        MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        TabControl1.SelectedIndex = 0
        TabControl1.TabPages.Item(1).Enabled = False
        Timer1.Enabled = False
        txtVazao.Focus()
        controle = 1
    End Sub
    ''' <summary>
    ''' Checks the six limits read from the workbook; any negative one blanks all range labels,
    ''' shows a message and sets controle so that cmdMostrar_Click stops.
    ''' </summary>
    Public Sub rotinaErros02()
        If nappeQmin < 0 Or nappeQmax < 0 Or transicaoQmin < 0 Or transicaoQmax < 0 Or skimmingQmin < 0 Or skimmingQmax < 0 Then
            lblClassificacaoRegime.BackColor = Color.WhiteSmoke
            lblClassificacaoRegime.Text = "Faixas de Vazão não Calculada!"
            cmdClassificacao.BackColor = Color.WhiteSmoke
            cmdClassificacao.Text = vbNullString
            lblQMinNappe.BackColor = Color.Gainsboro
            lblQMinNappe.Text = vbNullString
            lblQMaxNappe.BackColor = Color.Gainsboro
            lblQMaxNappe.Text = vbNullString
            lblQMinTrans.BackColor = Color.Gainsboro
            lblQMinTrans.Text = vbNullString
            lblQMaxTrans.BackColor = Color.Gainsboro
            lblQMaxTrans.Text = vbNullString
            lblQMinSkim.BackColor = Color.Gainsboro
            lblQMinSkim.Text = vbNullString
            lblQMaxSkim.BackColor = Color.Gainsboro
            lblQMaxSkim.Text = vbNullString
        Else
            Exit Sub
        End If
        MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        TabControl1.SelectedIndex = 0
        TabControl1.TabPages.Item(1).Enabled = False
        Me.txtVazao.Focus()
        controle = 1
    End Sub

    ''' <summary>
    ''' Keeps the user on the input tab until every box is filled, a calculation has finished
    ''' (Mostrar enabled) and results were shown (Relatório enabled).
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Static indiceAba As Short = TabControl1.SelectedIndex

        If txtVazao.Text = "" Or txtLarguraCanal.Text = "" Or txtAlturaDegrau.Text = "" Or txtComprimentoDegrau.Text = "" Then
            If Not TabControl1.SelectedIndex = 0 Then
                ' Setting the index back to 0 raises this event again; on that call the index is
                ' already 0, so it returns without a second message.
                TabControl1.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Exit Sub
            End If
        Else
            If Not cmdMostrar.Enabled = True Then
                If Not TabControl1.SelectedIndex = 0 Then
                    TabControl1.SelectedIndex = 0
                    MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Exit Sub
                End If
            ElseIf Not cmdRelatorio.Enabled = True Then
                If Not TabControl1.SelectedIndex = 0 Then
                    TabControl1.SelectedIndex = 0
                    MessageBox.Show("Clique em Ok para visualizar os resultados.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds both report grids from the current label and text box contents; the grids are
    ''' indexed as (column, row).
    ''' </summary>
    Public Sub relatorioRegimes()


        GridRelatorioDados.Rows.Clear()
        GridRelatorioResp.Rows.Clear()

        Dim cell As HMergedCell

        ' Four rows per grid: input names and values in the first, a header row plus one row per
        ' regime in the second.
        For Contador As Integer = 0 To 3
            GridRelatorioDados.Rows.Add()
            GridRelatorioResp.Rows.Add()
        Next
        '' entrada de dados
        GridRelatorioDados(0, 0).Value = lblVazao.Text
        GridRelatorioDados(0, 1).Value = lblLarguraCanal.Text
        GridRelatorioDados(0, 2).Value = lblAlturaDegrau.Text
        GridRelatorioDados(0, 3).Value = lblComprimentoDegrau.Text
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

        GridRelatorioDados(1, 0).Value = txtVazao.Text
        GridRelatorioDados(1, 1).Value = txtLarguraCanal.Text
        GridRelatorioDados(1, 2).Value = txtAlturaDegrau.Text
        GridRelatorioDados(1, 3).Value = txtComprimentoDegrau.Text
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' Row 4 of the input grid gets a cell spanning columns 0 to 1 in both its cells, so it
        ' shows as one wide row.
        For Contador As Integer = 0 To 1
            GridRelatorioDados.Rows(4).Cells(Contador) = New HMergedCell
            cell = CType(GridRelatorioDados.Rows(4).Cells(Contador), HMergedCell)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next
        GridRelatorioDados(0, 4).Value = "   "
        '' Resultados
        GridRelatorioResp(0, 0).Value = "Regime de Escoamento"
        GridRelatorioResp(0, 1).Value = "Napple Flow"
        GridRelatorioResp(0, 2).Value = "Transição"
        GridRelatorioResp(0, 3).Value = "Skimming Flow"

        ' Column 1 holds the minimum flows and column 2 the maximum flows, each row matching the
        ' regime named in column 0.
        GridRelatorioResp(1, 0).Value = lblQMinima.Text
        GridRelatorioResp(1, 1).Value = lblQMinNappe.Text
        GridRelatorioResp(1, 2).Value = lblQMinTrans.Text
        GridRelatorioResp(1, 3).Value = lblQMinSkim.Text

        GridRelatorioResp(2, 0).Value = lblQMaxima.Text
        GridRelatorioResp(2, 1).Value = lblQMaxNappe.Text
        GridRelatorioResp(2, 2).Value = lblQMaxTrans.Text
        GridRelatorioResp(2, 3).Value = lblQMaxSkim.Text

        GridRelatorioResp.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioResp.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        GridRelatorioResp.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        GridRelatorioResp.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        GridRelatorioDados.SelectionMode = DataGridViewSelectionMode.FullRowSelect

    End Sub

    Private Sub cmdTerminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerminar.Click
        Me.Close()
    End Sub

    Private Sub cmdSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdSalvarExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalvarExcel.Click
        Call exportarExcel()

    End Sub
    Private Sub exportarExcel()

        ' Nothing is written unless the user answers Yes.
        Dim decisao As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If decisao = DialogResult.Yes Then

            Dim objExcel07 As New Microsoft.Office.Interop.Excel.Application
            ' A new visible Excel instance with a blank workbook receives the report; the user
            ' sees and saves it there.
            objExcel07.Application.Visible = True
            Dim objTrabalhoExcel As Microsoft.Office.Interop.Excel.Workbook = objExcel07.Workbooks.Add
            Dim objPlanilha As Microsoft.Office.Interop.Excel.Worksheet = objTrabalhoExcel.Sheets(1)

            objPlanilha.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            objPlanilha.Cells(2, 1) = "    Escoamento em Degraus - Caracterização do Regime de Escoamento"

            ' Merged blank rows (3, 9, 12, 18, 19) serve as spacers between the sections of the
            ' sheet.
            objPlanilha.Range(objPlanilha.Cells(3, 1), objPlanilha.Cells(3, 7)).Merge()

            objPlanilha.Cells(4, 1) = "                                                    Dados de Entrada                                                       "
            ' Input names are merged across A:F with their values in column G, one row each from
            ' row 5 to row 8.
            objPlanilha.Cells(5, 1) = lblVazao.Text
            objPlanilha.Range(objPlanilha.Cells(5, 1), objPlanilha.Cells(5, 6)).Merge()
            objPlanilha.Cells(6, 1) = lblLarguraCanal.Text
            objPlanilha.Range(objPlanilha.Cells(6, 1), objPlanilha.Cells(6, 6)).Merge()
            objPlanilha.Cells(7, 1) = lblAlturaDegrau.Text
            objPlanilha.Range(objPlanilha.Cells(7, 1), objPlanilha.Cells(7, 6)).Merge()
            objPlanilha.Cells(8, 1) = lblComprimentoDegrau.Text
            objPlanilha.Range(objPlanilha.Cells(8, 1), objPlanilha.Cells(8, 6)).Merge()

            objPlanilha.Cells(5, 7) = txtVazao.Text
            objPlanilha.Cells(6, 7) = txtLarguraCanal.Text
            objPlanilha.Cells(7, 7) = txtAlturaDegrau.Text
            objPlanilha.Cells(8, 7) = txtComprimentoDegrau.Text

            objPlanilha.Range(objPlanilha.Cells(9, 1), objPlanilha.Cells(9, 7)).Merge()

            objPlanilha.Cells(10, 1) = "                                                          Resultados                                                             "
            objPlanilha.Cells(11, 1) = "                              Tipo de Regime: " & lblClassificacaoRegime.Text
            objPlanilha.Range(objPlanilha.Cells(11, 1), objPlanilha.Cells(11, 7)).Merge()
            objPlanilha.Range(objPlanilha.Cells(12, 1), objPlanilha.Cells(12, 7)).Merge()

            objPlanilha.Cells(13, 1) = "                                              Faixas de Vazões (m³/s)                                            "

            objPlanilha.Cells(14, 1) = "Regime de Escoamento         "
            objPlanilha.Cells(14, 4) = "          Q Minima"
            objPlanilha.Cells(14, 6) = "          Q Máxima"

            ' Each regime row has its name merged over A:C, its minimum over D:E and its maximum
            ' over F:G, copied as the label texts shown on screen.
            objPlanilha.Cells(15, 1) = "Nappe Flow"
            objPlanilha.Range(objPlanilha.Cells(15, 1), objPlanilha.Cells(15, 3)).Merge()
            objPlanilha.Cells(15, 4) = lblQMinNappe.Text
            objPlanilha.Range(objPlanilha.Cells(15, 4), objPlanilha.Cells(15, 5)).Merge()
            objPlanilha.Cells(15, 6) = lblQMaxNappe.Text
            objPlanilha.Range(objPlanilha.Cells(15, 6), objPlanilha.Cells(15, 7)).Merge()


            objPlanilha.Cells(16, 1) = "Transição"
            objPlanilha.Range(objPlanilha.Cells(16, 1), objPlanilha.Cells(16, 3)).Merge()
            objPlanilha.Cells(16, 4) = lblQMinTrans.Text
            objPlanilha.Range(objPlanilha.Cells(16, 4), objPlanilha.Cells(16, 5)).Merge()
            objPlanilha.Cells(16, 6) = lblQMaxTrans.Text
            objPlanilha.Range(objPlanilha.Cells(16, 6), objPlanilha.Cells(16, 7)).Merge()

            objPlanilha.Cells(17, 1) = "Skimming Flow"
            objPlanilha.Range(objPlanilha.Cells(17, 1), objPlanilha.Cells(17, 3)).Merge()
            objPlanilha.Cells(17, 4) = lblQMinSkim.Text
            objPlanilha.Range(objPlanilha.Cells(17, 4), objPlanilha.Cells(17, 5)).Merge()
            objPlanilha.Cells(17, 6) = lblQMaxSkim.Text
            objPlanilha.Range(objPlanilha.Cells(17, 6), objPlanilha.Cells(17, 7)).Merge()

            objPlanilha.Range(objPlanilha.Cells(18, 1), objPlanilha.Cells(18, 7)).Merge()
            objPlanilha.Range(objPlanilha.Cells(19, 1), objPlanilha.Cells(19, 7)).Merge()

            ' Only the references are dropped; the workbook and Excel stay open for the user.
            objPlanilha = Nothing
            objTrabalhoExcel = Nothing
            objExcel07 = Nothing
        Else
            Exit Sub
        End If

    End Sub
    Private Sub cmdLegenda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLegenda.Click
        frmRegimeEscoamentoLegenda.Show()
    End Sub
End Class
