''' <summary>
''' Reads four decimal-comma numbers from filtered text boxes, checks them, and runs a chain of
''' hydraulic functions for a drop. The results are written, rounded, to result labels, to a report
''' grid and, on request, to an Excel sheet. A Calcular click resets the shared flag controleQuedas
''' and calls Rotina_erros_degrau, which calls Calculo_degrau; that in turn runs Verificação_degrau,
''' Impressão_de_resultados_quedas and Relatório_degrau in that order. Any check that fails sets
''' controleQuedas to 1, which stops the result tabs from being enabled and Timer1 from starting.
''' Timer1 fills ProgressBar1 and then enables cmdOk, and the tab-change handler needs cmdOk enabled
''' before it lets the user leave tab 0. Any keystroke in an input box disables cmdOk again, so the
''' user must recalculate.
''' </summary>
Friend Class frmQuedas

    Public Foco_degrau As String
    ''' <summary>
    ''' Failure flag shared across the calculation chain: 0 means the run succeeded and 1 means a
    ''' warning was shown. Only cmdCalcular_degrau_Click sets it back to 0.
    ''' </summary>
    Dim controleQuedas As Int32
    Dim limiteColuna As Int32 = 2090


    Private Sub cmdCalcular_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcular_degrau.Click
        ' Disabling cmdOk and clearing the bar before checking the inputs means a failed run
        ' leaves the form uncalculated, so SSTabDegrau_SelectedIndexChanged keeps the user on tab
        ' 0.
        cmdOk.Enabled = False
        ProgressBar1.Value = 0
        ' The reset must come before Rotina_erros_degrau, or a flag of 1 left by an earlier
        ' failure would make this run stop before the tabs and timer start.
        controleQuedas = 0
        Rotina_erros_degrau()

    End Sub

    Private Sub frmDegraus_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        txtVazao_degrau.Focus()
    End Sub

    ''' <summary>
    ''' Cancelar and each Terminar button below close the form without keeping any results.
    ''' </summary>
    Private Sub cmdCancelar_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar_degrau.Click
        Me.Close()
    End Sub

    Private Sub cmdSalvar_como_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Salvar_como_degrau()
    End Sub

    Private Sub cmdTerminar1_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar1_degrau.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar2_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar2_degrau.Click
        Me.Close()
    End Sub

    Private Sub cmdTerminar3_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTerminar3_degrau.Click
        Me.Close()
    End Sub


    Private Sub cmdVisualizar_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVisualizar_degrau.Click
        ' Tab changes made here and below go through SSTabDegrau_SelectedIndexChanged, which sends
        ' the user back to tab 0 unless all four inputs are filled and cmdOk is enabled.
        SSTabDegrau.SelectedIndex = 2
    End Sub

    Private Sub cmdRelatorio_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio_degrau.Click
        ' The tab is selected before tabs 1 to 3 are enabled, so the guard in
        ' SSTabDegrau_SelectedIndexChanged still decides whether the switch stands.
        SSTabDegrau.SelectedIndex = 3
        SSTabDegrau.TabPages(1).Enabled = True
        SSTabDegrau.TabPages(2).Enabled = True
        SSTabDegrau.TabPages(3).Enabled = True
    End Sub

    Private Sub cmdRelatorio2_degrau_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRelatorio2_degrau.Click
        SSTabDegrau.SelectedIndex = 3
        SSTabDegrau.TabPages(1).Enabled = True
        SSTabDegrau.TabPages(2).Enabled = True
        SSTabDegrau.TabPages(3).Enabled = True
    End Sub

    ''' <summary>
    ''' Key filter: a typed '.' is rewritten to ',' so the box always holds a comma decimal
    ''' separator. Setting KeyChar to ChrW(0) drops the key. For example, typing 1.5 gives "1,5",
    ''' and a later '.' becomes ',' and is dropped because a comma is already present.
    ''' </summary>
    Private Sub txtVazao_degrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtVazao_degrau.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        ' InStr returns 0 when the text has no comma, so only a second comma is blocked. This
        ' branch skips the reset below, so a blocked comma leaves an earlier result valid.
        If eventArgs.KeyChar = ","c And InStr(txtVazao_degrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            ' Allowed characters are the digits 0 to 9, backspace (ChrW(8)) and the single comma.
            ' Letters, signs and spaces are dropped, so negative numbers cannot be typed.
            If ((eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) _
                    And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If

            ' Every key that reaches this point, accepted or not, invalidates the last result: the
            ' bar is cleared, Timer1 stops and cmdOk is disabled until Calcular runs again.
            ProgressBar1.Value = 0
            Timer1.Enabled = False
            cmdOk.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Same filter and reset rules as txtVazao_degrau_KeyPress, applied to the width box.
    ''' </summary>
    Private Sub txtLargura_degrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtLargura_degrau.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtLargura_degrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If ((eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) _
                And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If

            ProgressBar1.Value = 0
            Timer1.Enabled = False
            cmdOk.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Same filter and reset rules as txtVazao_degrau_KeyPress, applied to the height box.
    ''' </summary>
    Private Sub txtAltura_degrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtAltura_degrau.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtAltura_degrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If ((eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) _
                And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If

            ProgressBar1.Value = 0
            Timer1.Enabled = False
            cmdOk.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Same filter and reset rules as txtVazao_degrau_KeyPress, applied to the upstream-depth box.
    ''' </summary>
    Private Sub txtProf_Montante_degrau_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtProf_Montante_degrau.KeyPress
        If eventArgs.KeyChar = "."c Then eventArgs.KeyChar = ","c
        If eventArgs.KeyChar = ","c And InStr(txtProf_Montante_degrau.Text, ",") <> 0 Then
            eventArgs.KeyChar = ChrW(0)
        Else
            If ((eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) _
                And eventArgs.KeyChar <> ChrW(8) And eventArgs.KeyChar <> ","c) Then
                eventArgs.KeyChar = ChrW(0)
            End If

            ProgressBar1.Value = 0
            Timer1.Enabled = False
            cmdOk.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Load starts the form on tab 0 with cmdOk disabled and all four inputs empty, so the tab
    ''' guard blocks navigation until a calculation finishes.
    ''' </summary>
    Private Sub frmDegraus_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        cmdOk.Enabled = False
        SSTabDegrau.SelectedIndex = 0

        txtVazao_degrau.Focus()

        txtVazao_degrau.Text = Nothing
        txtLargura_degrau.Text = Nothing
        txtAltura_degrau.Text = Nothing
        txtProf_Montante_degrau.Text = Nothing

    End Sub


    ''' <summary>
    ''' Checks the inputs, runs the calculation, and on success enables the result tabs and starts
    ''' the progress animation that leads to cmdOk. Each failure shows a message, returns to tab 0
    ''' and sets controleQuedas to 1.
    ''' </summary>
    Public Sub Rotina_erros_degrau()


        Dim h4 As Double
        Dim c As Double
        Dim altura_degrau As Double
        Dim vazao_degrau As Double
        Dim largura_degrau As Double
        Dim i, limiteColuna As Int32

        ' In Visual Basic, comparing a String with = Nothing also matches the empty string, so a
        ' cleared box counts as missing input.
        If txtVazao_degrau.Text = Nothing Or txtLargura_degrau.Text = Nothing Or txtAltura_degrau.Text = Nothing _
                          Or txtProf_Montante_degrau.Text = Nothing Then
            SSTabDegrau.SelectedIndex = 0
            MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleQuedas = 1


        Else

            ' The texts are converted implicitly to Double using the current culture, so a value
            ' such as "1,5" reads as 1.5 only where the comma is the decimal separator.
            vazao_degrau = txtVazao_degrau.Text
            largura_degrau = txtLargura_degrau.Text
            altura_degrau = txtAltura_degrau.Text

            h4 = txtProf_Montante_degrau.Text

            ' Calculo_degrau runs only when all four values are positive.
            If vazao_degrau > 0 And largura_degrau > 0 And altura_degrau > 0 And h4 > 0 Then

                Calculo_degrau()

            Else
                ' Reached when any value is zero, for example "0" or "0,0"; the key filter already
                ' keeps out negative signs.
                SSTabDegrau.SelectedIndex = 0
                MessageBox.Show("Dados incompatíveis para a resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                controleQuedas = 1

            End If

        End If

        ' controleQuedas can also be 1 here after Verificação_degrau finds a submerged step. In
        ' that case the labels and grid have already been filled, but the tabs stay locked and the
        ' timer does not start.
        If controleQuedas = 0 Then
            SSTabDegrau.TabPages(1).Enabled = True
            SSTabDegrau.TabPages(2).Enabled = True
            SSTabDegrau.TabPages(3).Enabled = True
        ElseIf controleQuedas = 1 Then
            Exit Sub
        End If

        ' With a 0 to 100 range and Timer1_Tick adding 5 per tick, cmdOk is enabled after 20
        ' ticks.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Style = ProgressBarStyle.Continuous
        Timer1.Enabled = True

        If ProgressBar1.Value = ProgressBar1.Maximum Then
            ProgressBar1.Value = ProgressBar1.Minimum
        End If

    End Sub


    ''' <summary>
    ''' Runs the drop calculation in a fixed order and then hands the results to the check, display
    ''' and report steps. Each later step reads values or labels written by the one before it.
    ''' </summary>
    Sub Calculo_degrau()

        ' Each input text is passed through Configuração_PV_Escadas and written back before it is
        ' read. The values used below and copied into the report are therefore the returned texts,
        ' not the typed ones.
        txtVazao_degrau.Text = Configuração_PV_Escadas(txtVazao_degrau.Text)
        txtLargura_degrau.Text = Configuração_PV_Escadas(txtLargura_degrau.Text)
        txtAltura_degrau.Text = Configuração_PV_Escadas(txtAltura_degrau.Text)
        txtProf_Montante_degrau.Text = Configuração_PV_Escadas(txtProf_Montante_degrau.Text)

        ' The calculation uses Single precision, unlike the Double values used for the checks in
        ' Rotina_erros_degrau.
        Dim Yc_degrau, Yq_degrau As Single
        Dim Q_degrau As Single
        Dim L_degrau As Single
        Dim N_degrau As Single
        Dim H_degrau As Single
        Dim Yo_degrau As Single
        Dim Yp_degrau As Single 'prof. a montante do degrau (Yp)
        Dim Y2_degrau As Single
        Dim LD_degrau As Single
        Dim Lr_degrau As Single

        Q_degrau = txtVazao_degrau.Text
        L_degrau = txtLargura_degrau.Text
        H_degrau = txtAltura_degrau.Text
        Yp_degrau = txtProf_Montante_degrau.Text

        'calculo do número de quedas
        N_degrau = Num_quedas(Q_degrau, H_degrau, L_degrau)

        ' N_degrau must be computed first because these four results each depend only on N_degrau
        ' and H_degrau.
        LD_degrau = Compr_queda(N_degrau, H_degrau)
        Yo_degrau = Prof_anterior_queda(N_degrau, H_degrau)
        Y2_degrau = Prof_posterior_queda(N_degrau, H_degrau)
        Yq_degrau = Prof_conjugada_queda(N_degrau, H_degrau)

        ' The ressalto length depends on two earlier results, so it must come after
        ' Prof_posterior_queda and Prof_conjugada_queda.
        Lr_degrau = Comprimento_do_ressalto(Y2_degrau, Yq_degrau)


        Dim A_degrau As Single

        Yc_degrau = Prof_critica_Escadas(Q_degrau, L_degrau)

        ' Worked example: with Yc_degrau = 0.5, A_degrau = Round(0.35, 2) = 0.35. This value is
        ' shown on lblProf_Yo_degrau.
        A_degrau = Math.Round(0.7 * Yc_degrau, 2)


        ' The arguments map by position: Yp_degrau goes in as Ym, Yo_degrau as Yp, and Yq_degrau
        ' as Y2. Inside Verificação_degrau the names therefore refer to different quantities than
        ' here.
        Verificação_degrau(Yp_degrau, Yc_degrau, Yo_degrau, Yq_degrau)

        ' The number of drops is rounded to 3 decimals and the other results to 2. Yp_degrau is
        ' passed as typed, and A_degrau is already rounded. This display step runs even when
        ' Verificação_degrau has just set controleQuedas to 1.
        Impressão_de_resultados_quedas(Math.Round(N_degrau, 3), Math.Round(LD_degrau, 2), Math.Round(Yo_degrau, 2), Math.Round(Y2_degrau, 2),
                                                   Math.Round(Yq_degrau, 2), Math.Round(Yc_degrau, 2), Math.Round(Lr_degrau, 2),
                                                    Yp_degrau, A_degrau)


        ' Must come after Impressão_de_resultados_quedas because the report copies the _resp
        ' labels that it fills.
        Relatório_degrau()


    End Sub

    ''' <summary>
    ''' Picks which diagram and critical-depth labels to show, then flags a submerged step. The
    ''' Object parameters hold boxed Singles, so the comparisons are made late-bound at run time.
    ''' </summary>
    Sub Verificação_degrau(ByRef Ym As Object, ByRef Yc As Object, ByRef Yp As Object, ByRef Y2 As Object)
        Dim i, limiteColuna As Int32

        ' Worked example: Ym 0.4 and Yc 0.5 show img1_degrau and hide both critical-depth labels.
        ' Ym 0.6 shows img2_degrau and those labels instead.
        If Ym <= Yc Then
            img1_degrau.Visible = True
            img2_degrau.Visible = False
            lblProf_critica2_degrau.Enabled = False
            lblAltura_critica_degrau.Enabled = False
            lblProf_critica2_degrau.Visible = False
            lblAltura_critica_degrau.Visible = False

        Else
            img1_degrau.Visible = False
            img2_degrau.Visible = True
            lblProf_critica2_degrau.Enabled = True
            lblAltura_critica_degrau.Enabled = True
            lblProf_critica2_degrau.Visible = True
            lblAltura_critica_degrau.Visible = True

        End If


        ' Compares the caller's Yo_degrau with its Yq_degrau. Setting controleQuedas to 1 makes
        ' Rotina_erros_degrau return before the tabs are enabled and the timer starts.
        If Yp > Y2 Then
            SSTabDegrau.SelectedIndex = 0
            MessageBox.Show("O degrau está submerso!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            controleQuedas = 1
        Else

        End If

    End Sub

    ''' <summary>
    ''' The untyped ByRef parameters are Object, and each value is turned into label text using the
    ''' current culture. Results go to two sets of labels: the _resp labels read by the report and
    ''' the Excel export, and the diagram labels. resp8 is the upstream depth, and resp9 is the
    ''' 0.7·Yc value.
    ''' </summary>
    Sub Impressão_de_resultados_quedas(ByRef resp1, ByRef resp2, ByRef resp3, ByRef resp4, ByRef resp5, ByRef resp6, ByRef resp7, ByRef resp8, ByRef resp9)
        lblNumero_de_quedas_resp.Text = resp1
        lblComprimento_de_queda_resp.Text = resp2
        lblProfundidade_anterior_resp.Text = resp3
        lblProfundidade_posterior_resp.Text = resp4
        lblProfundidade_conjugada_resp.Text = resp5
        lblProfundidade_critica_degrau_resp.Text = resp6
        lblComp_do_ressalto_degraus_resp.Text = resp7

        lblProf_Montante2_degrau.Text = resp8
        lblProf_Yo_degrau.Text = resp9

        lbProf_anterior_degrau.Text = resp3
        lblProf_posterior_degrau.Text = resp4
        lblProf_conjugada_degrau.Text = resp5
        lblCompr_queda.Text = resp2
        lblCompr_ressalto_degrau.Text = resp7


        lblAltura_critica_degrau.Text = resp6

    End Sub

    ''' <summary>
    ''' DefaultCellStyle and ColumnHeadersDefaultCellStyle return the grid's own style objects, so
    ''' the changes apply to the grid directly. Clearing the local variables only drops these
    ''' references. Selection colours match the normal colours, so selected cells look unselected.
    ''' </summary>
    Sub configuraDataGrid(ByVal dataGrid As DataGridView) 'procedimento para atribuir o estilo de fonte ao grid
        Dim estiloDataGrid As DataGridViewCellStyle = dataGrid.DefaultCellStyle
        estiloDataGrid.Font = New Font("Calibri", 11, FontStyle.Regular)
        estiloDataGrid.ForeColor = Color.Black
        estiloDataGrid.BackColor = Color.White
        estiloDataGrid.SelectionBackColor = Color.White
        estiloDataGrid.SelectionForeColor = Color.Black
        estiloDataGrid = Nothing

        Dim estiloDaLinha As DataGridViewCellStyle = dataGrid.ColumnHeadersDefaultCellStyle
        estiloDaLinha.Font = New Font("Calibri", 12, FontStyle.Regular)
        estiloDaLinha = Nothing
    End Sub

    Sub Relatório_degrau()
        Call configuraDataGrid(GridRelatorioDados)
        ' Clearing first means a recalculation rebuilds the report instead of adding rows to the
        ' old one.
        GridRelatorioDados.Rows.Clear()

        Dim cell As HMergedCell
        Dim i, coluna1 As Integer
        ' Adds 24 empty rows (0 to 23); the code below fills only rows 0 to 13.
        For i = 0 To 23
            GridRelatorioDados.Rows.Add()
        Next i

        ' Both cells of row 0 become HMergedCell with LeftColumn 0 and RightColumn 1, so they span
        ' both columns and the text set on column 0 serves as the heading.
        For coluna1 = 0 To 1
            GridRelatorioDados.Rows.Item(0).Cells(coluna1) = New HMergedCell
            cell = GridRelatorioDados.Rows.Item(0).Cells(coluna1)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next

        ' DataGridView.Item takes (column, row): column 0 holds the captions from the form's
        ' labels and column 1 the values.
        GridRelatorioDados.Item(0, 0).Value = "Dados de Entrada"
        GridRelatorioDados.Item(0, 1).Value = lblVazao_degrau.Text
        GridRelatorioDados.Item(0, 2).Value = lblLargura_degrau.Text
        GridRelatorioDados.Item(0, 3).Value = lblAltura_degrau.Text
        GridRelatorioDados.Item(0, 4).Value = lblPofundidade_montante_degrau.Text
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        GridRelatorioDados.Item(1, 1).Value = txtVazao_degrau.Text
        GridRelatorioDados.Item(1, 2).Value = txtLargura_degrau.Text
        GridRelatorioDados.Item(1, 3).Value = txtAltura_degrau.Text
        GridRelatorioDados.Item(1, 4).Value = txtProf_Montante_degrau.Text
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' Row 5 is a merged spacer row between the input block and the results block.
        For coluna1 = 0 To 1
            GridRelatorioDados.Rows.Item(5).Cells(coluna1) = New HMergedCell
            cell = GridRelatorioDados.Rows.Item(5).Cells(coluna1)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next
        GridRelatorioDados.Item(0, 5).Value = "   "

        For coluna1 = 0 To 1
            GridRelatorioDados.Rows.Item(6).Cells(coluna1) = New HMergedCell
            cell = GridRelatorioDados.Rows.Item(6).Cells(coluna1)
            cell.LeftColumn = 0
            cell.RightColumn = 1
        Next
        ' Row 6 is the merged Resultados heading; rows 7 to 13 pair each result caption with its
        ' _resp label filled by Impressão_de_resultados_quedas.
        GridRelatorioDados.Item(0, 6).Value = "Resultados"
        GridRelatorioDados.Item(0, 7).Value = lblNumero_quedas.Text
        GridRelatorioDados.Item(0, 8).Value = lblComprimento_de_queda.Text
        GridRelatorioDados.Item(0, 9).Value = lblProfundidade_anterior.Text
        GridRelatorioDados.Item(0, 10).Value = lblProfundidade_posterior.Text
        GridRelatorioDados.Item(0, 11).Value = lblProfundidade_conjugada.Text
        GridRelatorioDados.Item(0, 12).Value = lblProfundidade_critica_degrau.Text
        GridRelatorioDados.Item(0, 13).Value = lblComp_do_ressalto_degraus.Text

        GridRelatorioDados.Item(1, 7).Value = lblNumero_de_quedas_resp.Text
        GridRelatorioDados.Item(1, 8).Value = lblComprimento_de_queda_resp.Text
        GridRelatorioDados.Item(1, 9).Value = lblProfundidade_anterior_resp.Text
        GridRelatorioDados.Item(1, 10).Value = lblProfundidade_posterior_resp.Text
        GridRelatorioDados.Item(1, 11).Value = lblProfundidade_conjugada_resp.Text
        GridRelatorioDados.Item(1, 12).Value = lblProfundidade_critica_degrau_resp.Text
        GridRelatorioDados.Item(1, 13).Value = lblComp_do_ressalto_degraus_resp.Text

    End Sub

    Private Sub Salvar_como_degrau()

    End Sub

    ''' <summary>
    ''' After a Yes/No prompt, opens a visible Excel instance through Office Interop and adds a
    ''' workbook. It then writes the same captions and values as the report grid onto the first
    ''' sheet.
    ''' </summary>
    Private Sub exportarExcel()

        Dim resp As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If resp = DialogResult.Yes Then

            Dim appExcel As New Microsoft.Office.Interop.Excel.ApplicationClass
            appExcel.Application.Visible = True
            Dim wb As Microsoft.Office.Interop.Excel.Workbook
            Dim planilha As Microsoft.Office.Interop.Excel.Worksheet

            wb = appExcel.Workbooks.Add

            ' Cells takes (row, column). Each data row merges columns 1 to 6 for the caption and
            ' puts the value in column 7. Rows 3, 9, 18 and 19 are merged blank separators, row 4
            ' heads the inputs and row 10 heads the results.
            planilha = wb.Sheets(1)
            With planilha
                .Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
                .Cells(2, 1) = "                                                      Quedas Singulares                                                   "

                .Range(.Cells(3, 1), .Cells(3, 7)).Merge()

                .Cells(4, 1) = "                                                       Dados de Entrada                                                    "
                .Cells(5, 1) = lblVazao_degrau.Text
                .Range(.Cells(5, 1), .Cells(5, 6)).Merge()
                .Cells(5, 7) = txtVazao_degrau.Text

                .Cells(6, 1) = lblLargura_degrau.Text
                .Range(.Cells(6, 1), .Cells(6, 6)).Merge()
                .Cells(6, 7) = txtLargura_degrau.Text

                .Cells(7, 1) = lblAltura_degrau.Text
                .Range(.Cells(7, 1), .Cells(7, 6)).Merge()
                .Cells(7, 7) = txtAltura_degrau.Text

                .Cells(8, 1) = lblPofundidade_montante_degrau.Text
                .Range(.Cells(8, 1), .Cells(8, 6)).Merge()
                .Cells(8, 7) = txtProf_Montante_degrau.Text

                .Range(.Cells(9, 1), .Cells(9, 7)).Merge()

                .Cells(10, 1) = "                                                             Resultados                                                       "
                .Cells(11, 1) = lblNumero_quedas.Text
                .Range(.Cells(11, 1), .Cells(11, 6)).Merge()
                .Cells(11, 7) = lblNumero_de_quedas_resp.Text

                .Cells(12, 1) = lblComprimento_de_queda.Text
                .Range(.Cells(12, 1), .Cells(12, 6)).Merge()
                .Cells(12, 7) = lblComprimento_de_queda_resp.Text

                .Cells(13, 1) = lblProfundidade_anterior.Text
                .Range(.Cells(13, 1), .Cells(13, 6)).Merge()
                .Cells(13, 7) = lblProfundidade_anterior_resp.Text

                .Cells(14, 1) = lblProfundidade_posterior.Text
                .Range(.Cells(14, 1), .Cells(14, 6)).Merge()
                .Cells(14, 7) = lblProfundidade_posterior_resp.Text

                .Cells(15, 1) = lblProfundidade_conjugada.Text
                .Range(.Cells(15, 1), .Cells(15, 6)).Merge()
                .Cells(15, 7) = lblProfundidade_conjugada_resp.Text

                .Cells(16, 1) = lblProfundidade_critica_degrau.Text
                .Range(.Cells(16, 1), .Cells(16, 6)).Merge()
                .Cells(16, 7) = lblProfundidade_critica_degrau_resp.Text

                .Cells(17, 1) = lblComp_do_ressalto_degraus.Text
                .Range(.Cells(17, 1), .Cells(17, 6)).Merge()
                .Cells(17, 7) = lblComp_do_ressalto_degraus_resp.Text

                .Range(.Cells(18, 1), .Cells(18, 7)).Merge()
                .Range(.Cells(19, 1), .Cells(19, 7)).Merge()

            End With

            ' Only the .NET references are dropped; the workbook stays open and unsaved in the
            ' visible Excel window for the user.
            planilha = Nothing
            wb = Nothing
            appExcel = Nothing
        Else
            Exit Sub

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        exportarExcel()
    End Sub

    ''' <summary>
    ''' Guards tab changes: leaving tab 0 is allowed only when all four inputs are filled and cmdOk
    ''' is enabled. Setting SelectedIndex back to 0 raises this event again, and that second pass
    ''' exits quietly through the index 0 branches.
    ''' </summary>
    Private Sub SSTabDegrau_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabDegrau.SelectedIndexChanged
        Static SSTabIndex As Int16 = SSTabDegrau.SelectedIndex

        If txtVazao_degrau.Text = "" Or txtAltura_degrau.Text = "" Or txtLargura_degrau.Text = "" Or txtProf_Montante_degrau.Text = "" Then
            If SSTabDegrau.SelectedIndex <> 0 Then
                SSTabDegrau.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
        Else
            ' cmdOk is enabled only by Timer1_Tick after a successful Rotina_erros_degrau. Any
            ' keystroke in an input box or a new Calcular click disables it, so this check proves
            ' the shown results match the current inputs.
            If cmdOk.Enabled = False Then
                If SSTabDegrau.SelectedIndex <> 0 Then
                    SSTabDegrau.SelectedIndex = 0
                    MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End If

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Starting from 0 in steps of 5, the value reaches exactly 100, so the equality check
        ' matches before the next step could go past Maximum.
        ProgressBar1.Value += 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' Once the progress animation has finished, this goes to results tab 1, which the tab
        ' guard now allows because cmdOk is enabled.
        SSTabDegrau.SelectedIndex = 1
    End Sub

    Private Sub lblNumero_de_quedas_resp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNumero_de_quedas_resp.Click

    End Sub

End Class
