' Shows, tabulates and exports the results of a dissipation-basin calculation on this form. The
' result labels are the shared state: Impressao_de_resultados_bacias writes answer strings into
' them, and both Relatório_Bacias and exportarExcel read them back, together with the input text
' boxes. So the report grid and the spreadsheet reflect only results already displayed. Tab
' navigation is guarded: the results tab stays closed until all three inputs are filled and the
' timer-driven progress bar has enabled cmdOk.
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Office.Interop


Partial Friend Class frmBaciasDissipacao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the answer strings into the result labels for the basin type named in resp1. The
    ''' meaning of each later resp argument depends on that type. For example, lblRespC_bacias
    ''' receives resp9 for Type II but resp8 for Types III and IV. Labels a case does not touch keep
    ''' their previous text. A type matching no case updates only Tipo_bacia.
    ''' </summary>
    Sub Impressao_de_resultados_bacias(ByRef resp1, ByRef resp2, ByRef resp3, ByRef resp4, ByRef resp5, ByRef resp6, ByRef resp7, ByRef resp8, ByRef resp9, ByRef resp10, ByRef resp11, ByRef resp12, ByRef resp13, ByRef resp14, ByRef resp15, ByRef resp16, ByRef resp17, ByRef resp18)
        'Resultados:
        Tipo_bacia = resp1
        ' The match is on the exact string, so any other spelling or casing leaves every label
        ' unchanged.
        Select Case Tipo_bacia

            Case "USBR Tipo I"
                lblResp_Tipo_bacias.Text = resp1
                lblResp_Froude_bacias.Text = resp2
                lblResp_Y2_bacias.Text = resp3
                lblResp_lL_bacias.Text = resp4
                lblResp_Energia_bacias.Text = resp5
                lblRespVelocidade_saida_bacias.Text = resp18
                lblRespw3_bacias.Text = resp17

            Case "USBR Tipo II"
                lblResp_Tipo_bacias.Text = resp1
                lblResp_Froude_bacias.Text = resp2
                lblResp_Y2_bacias.Text = resp3
                lblResp_lL_bacias.Text = resp4
                lblResp_Energia_bacias.Text = resp5
                lblRespVelocidade_saida_bacias.Text = resp18
                lblRespA_bacias.Text = resp6
                lblRespB_bacias.Text = resp7
                lblRespC_bacias.Text = resp9
                lblRespw1_bacias.Text = resp10
                lblRespw3_bacias.Text = resp11
                lblRespS1_bacias.Text = resp12
                lblRespS3_bacias.Text = resp13
                lblResph1_bacias.Text = resp14
                lblResph3_bacias.Text = resp17

            Case "USBR Tipo III"
                lblResp_Tipo_bacias.Text = resp1
                lblResp_Froude_bacias.Text = resp2
                lblResp_Y2_bacias.Text = resp3
                lblResp_lL_bacias.Text = resp4
                lblResp_Energia_bacias.Text = resp5
                lblRespVelocidade_saida_bacias.Text = resp18
                lblRespA_bacias.Text = resp6
                lblRespB_bacias.Text = resp7
                lblRespC_bacias.Text = resp8
                lblRespw1_bacias.Text = resp9
                lblRespw3_bacias.Text = resp10
                lblRespS1_bacias.Text = resp11
                lblRespS3_bacias.Text = resp12
                lblResph1_bacias.Text = resp13
                lblResph3_bacias.Text = resp14
                lblResph4_bacias.Text = resp15
                lblRespD_bacias.Text = resp16
                lblRespLIII_bacias.Text = resp17

            Case "USBR Tipo IV"
                lblResp_Tipo_bacias.Text = resp1
                lblResp_Froude_bacias.Text = resp2
                lblResp_Y2_bacias.Text = resp3
                lblResp_lL_bacias.Text = resp4
                lblResp_Energia_bacias.Text = resp5
                lblRespVelocidade_saida_bacias.Text = resp18
                lblRespA_bacias.Text = resp6
                lblRespB_bacias.Text = resp7
                lblRespC_bacias.Text = resp8
                lblRespw1_bacias.Text = resp9
                lblRespw3_bacias.Text = resp10
                lblRespS1_bacias.Text = resp11

        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the 15-row report grid from the input text boxes and the current result labels. It
    ''' therefore has to run after the results have been displayed. Rows 0, 4 and 5 are headings
    ''' spanning both columns; rows 1–3 are inputs and rows 6–14 are result name/value pairs.
    ''' </summary>
    Sub Relatório_Bacias()
        configuraDataGrid(GridRelatorioDados)
        ' Clearing first means repeated calls rebuild the table instead of appending another 15
        ' rows.
        GridRelatorioDados.Rows.Clear()
        Dim mc As HMergedCell
        'adiciona várias linhas 
        For i As Integer = 0 To 14
            ' Rows 0 to 14 must exist before any cell is addressed by index below.
            GridRelatorioDados.Rows.Add()
        Next

        'Dados de Entrada

        For i As Integer = 0 To 1
            ' Both cells of the heading row are replaced with HMergedCell instances sharing
            ' LeftColumn 0 and RightColumn 1, which groups columns 0 and 1 for this row.
            GridRelatorioDados.Rows(0).Cells(i) = New HMergedCell
            mc = GridRelatorioDados.Rows(0).Cells(i)
            mc.LeftColumn = 0
            mc.RightColumn = 1
        Next
        ' The DataGridView indexer takes (column, row), so (0, 1) is column 0 of row 1, not row 0
        ' of column 1.
        GridRelatorioDados(0, 0).Value = "Dados de Entrada"
        GridRelatorioDados(0, 1).Value = "Vazão (m³/s)"
        GridRelatorioDados(0, 2).Value = "Largura a montante (m)"
        GridRelatorioDados(0, 3).Value = "Profundidade montante D1 (m)"
        GridRelatorioDados.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        ' Inputs are copied as raw text, so the report shows exactly what was typed, including an
        ' empty string.
        GridRelatorioDados(1, 1).Value = txtVazao_Bacias.Text
        GridRelatorioDados(1, 2).Value = txtLargura_bacias.Text
        GridRelatorioDados(1, 3).Value = txtY1_bacias.Text
        'Center
        GridRelatorioDados.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        'Resultados:

        'linha em branco
        For i As Integer = 0 To 1
            ' The same two-cell HMergedCell pattern as row 0, used here for the blank spacer row.
            GridRelatorioDados.Rows(4).Cells(i) = New HMergedCell
            mc = GridRelatorioDados.Rows(4).Cells(i)
            mc.LeftColumn = 0
            mc.RightColumn = 1
        Next

        ' Resultados
        GridRelatorioDados(0, 4).Value = "   "
        For i As Integer = 0 To 1
            GridRelatorioDados.Rows(5).Cells(i) = New HMergedCell
            mc = GridRelatorioDados.Rows(5).Cells(i)
            mc.LeftColumn = 0
            mc.RightColumn = 1
        Next
        GridRelatorioDados(0, 5).Value = "Resultados"
        'nome dos dados de saída
        GridRelatorioDados(0, 6).Value = lblTipo_bacias.Text
        GridRelatorioDados(0, 7).Value = lblFroude_bacias.Text
        GridRelatorioDados(0, 8).Value = lblVelocidadeEntrada.Text
        GridRelatorioDados(0, 9).Value = lblY2_bacias.Text
        GridRelatorioDados(0, 10).Value = lblL_bacias.Text
        GridRelatorioDados(0, 11).Value = lblBordaLivre.Text
        GridRelatorioDados(0, 12).Value = lblAlturaParede.Text
        GridRelatorioDados(0, 13).Value = lblEnergia_bacias.Text
        GridRelatorioDados(0, 14).Value = lblVelocidade_saida_bacias.Text
        'dados de saída
        GridRelatorioDados(1, 6).Value = lblResp_Tipo_bacias.Text
        GridRelatorioDados(1, 7).Value = lblResp_Froude_bacias.Text
        GridRelatorioDados(1, 8).Value = lblVelocidadeEntradaResp.Text
        GridRelatorioDados(1, 9).Value = lblResp_Y2_bacias.Text
        GridRelatorioDados(1, 10).Value = lblResp_lL_bacias.Text
        GridRelatorioDados(1, 11).Value = lblBordaLivreResp.Text
        GridRelatorioDados(1, 12).Value = lblAlturaParedeResp.Text
        GridRelatorioDados(1, 13).Value = lblResp_Energia_bacias.Text
        GridRelatorioDados(1, 14).Value = lblRespVelocidade_saida_bacias.Text


    End Sub

    ''' <summary>
    ''' Sets the grid fonts and colours. Selection colours equal the normal colours, so selecting a
    ''' cell produces no visible highlight in the report.
    ''' </summary>
    Sub configuraDataGrid(ByVal dataGrid As DataGridView)
        With dataGrid.DefaultCellStyle
            .Font = New Font("Calibri", 11, FontStyle.Regular)
            .ForeColor = Color.Black
            .BackColor = Color.White
            .SelectionBackColor = Color.White
            .SelectionForeColor = Color.Black
        End With
        With dataGrid.ColumnHeadersDefaultCellStyle
            .Font = New Font("Calibri", 12, FontStyle.Regular)
        End With
    End Sub

    Private Sub Salvar_como_Bacias()

    End Sub


    ''' <summary>
    ''' The button only delegates; the confirmation and the export itself live in exportarExcel.
    ''' </summary>
    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click

        exportarExcel()

    End Sub

    ''' <summary>
    ''' After a Yes confirmation, starts Excel through COM interop, adds a workbook and writes a
    ''' fixed layout to its first sheet. Any other answer returns without creating anything.
    ''' </summary>
    Private Sub exportarExcel()
        Dim dialogResult As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If dialogResult = DialogResult.Yes Then
            Dim aplicacaoExcel As New Microsoft.Office.Interop.Excel.ApplicationClass
            ' Excel is made visible so the user can see and save the new workbook; the code never
            ' closes or saves it.
            aplicacaoExcel.Visible = True
            Dim obook As Microsoft.Office.Interop.Excel.Workbook
            obook = aplicacaoExcel.Workbooks.Add
            Dim olWks As Microsoft.Office.Interop.Excel.Worksheet
            ' Sheets and Cells are 1-based in Excel, so Sheets(1) is the first worksheet and
            ' Cells(row, column) starts at (1, 1).
            olWks = obook.Sheets(1)
            olWks.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos"
            olWks.Cells(2, 1) = "                                                    Bacias de Dissipação                                          "
            ' Rows 3, 8, 20 and 21 are merged across columns 1–7 to serve as blank separators.
            olWks.Range(olWks.Cells(3, 1), olWks.Cells(3, 7)).Merge()
            olWks.Cells(4, 1) = "                                                 Dados de Entrada                                                       "
            olWks.Cells(5, 1) = lblVazao_Bacias.Text
            ' Each input row follows one pattern: the caption in column 1, merged across columns
            ' 1–6, and the value alone in column 7.
            olWks.Range(olWks.Cells(5, 1), olWks.Cells(5, 6)).Merge()
            olWks.Cells(6, 1) = lblLargura_montante_bacias.Text
            olWks.Range(olWks.Cells(6, 1), olWks.Cells(6, 6)).Merge()
            olWks.Cells(7, 1) = lblY1_bacias.Text
            olWks.Range(olWks.Cells(7, 1), olWks.Cells(7, 6)).Merge()
            olWks.Cells(5, 7) = txtVazao_Bacias.Text
            olWks.Cells(6, 7) = txtLargura_bacias.Text
            olWks.Cells(7, 7) = txtY1_bacias.Text
            olWks.Range(olWks.Cells(8, 1), olWks.Cells(8, 7)).Merge()
            olWks.Cells(9, 1) = "                                                      Resultados                                                                 "
            olWks.Cells(10, 1) = "Tipo de Bacia"
            ' Unlike the other result rows, the basin type goes in column 6, with the caption
            ' merged only across columns 1–5.
            olWks.Cells(10, 6) = lblResp_Tipo_bacias.Text
            olWks.Range(olWks.Cells(10, 1), olWks.Cells(10, 5)).Merge()
            olWks.Cells(11, 1) = "Número de Froude à montante"
            olWks.Cells(11, 7) = lblResp_Froude_bacias.Text
            olWks.Range(olWks.Cells(11, 1), olWks.Cells(11, 6)).Merge()
            olWks.Cells(12, 1) = "Velocidade de entrada (m/s)"
            olWks.Cells(12, 7) = lblVelocidadeEntradaResp.Text
            olWks.Range(olWks.Cells(12, 1), olWks.Cells(12, 6)).Merge()
            ' Row 13 receives nothing, so a blank row sits between entry velocity and D2.
            olWks.Cells(14, 1) = "Profundidade jusante D2 (m)"
            olWks.Cells(14, 7) = lblResp_Y2_bacias.Text
            olWks.Range(olWks.Cells(14, 1), olWks.Cells(14, 6)).Merge()
            olWks.Cells(15, 1) = "Comprimento da bacia (m)"
            olWks.Cells(15, 7) = lblResp_lL_bacias.Text
            olWks.Range(olWks.Cells(15, 1), olWks.Cells(15, 6)).Merge()
            olWks.Cells(16, 1) = "Borda livre calculada (m)"
            olWks.Cells(16, 7) = lblBordaLivreResp.Text
            olWks.Range(olWks.Cells(16, 1), olWks.Cells(16, 6)).Merge()
            olWks.Cells(17, 1) = "Altura de referência da parede (m)"
            olWks.Cells(17, 7) = lblAlturaParedeResp.Text
            olWks.Range(olWks.Cells(17, 1), olWks.Cells(17, 6)).Merge()
            olWks.Cells(18, 1) = "Energia dissipada (m)"
            olWks.Cells(18, 7) = lblResp_Energia_bacias.Text
            olWks.Range(olWks.Cells(18, 1), olWks.Cells(18, 6)).Merge()
            olWks.Cells(19, 1) = "Velocidade de saída (m/s)"
            olWks.Cells(19, 7) = lblRespVelocidade_saida_bacias.Text
            olWks.Range(olWks.Cells(19, 1), olWks.Cells(19, 6)).Merge()
            olWks.Range(olWks.Cells(20, 1), olWks.Cells(20, 7)).Merge()
            olWks.Range(olWks.Cells(21, 1), olWks.Cells(21, 7)).Merge()
            ' Clearing the variables only drops this method's references; the Excel window stays
            ' open for the user.
            olWks = Nothing
            obook = Nothing
            aplicacaoExcel = Nothing
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Keeps the user on tab 0 until the inputs are complete and cmdOk has been enabled.
    ''' </summary>
    Private Sub SSTabBacias_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SSTabBacias.SelectedIndexChanged
        Static hMyF_Index As Short = SSTabBacias.SelectedIndex
        ' Or evaluates all three comparisons; any single empty box is enough to block navigation.
        If txtVazao_Bacias.Text = "" Or txtLargura_bacias.Text = "" Or txtY1_bacias.Text = "" Then
            If SSTabBacias.SelectedIndex <> 0 Then
                ' Setting SelectedIndex here raises this handler again. On that nested call the
                ' index is already 0, so no second message is shown and the calls do not loop.
                SSTabBacias.SelectedIndex = 0
                MessageBox.Show("Entrada incompleta de dados!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
            End If
        Else
            ' A disabled cmdOk means the progress bar has not finished, so the results tab stays
            ' blocked even with valid input.
            If cmdOk.Enabled = False Then
                If SSTabBacias.SelectedIndex <> 0 Then
                    SSTabBacias.SelectedIndex = 0
                    MessageBox.Show("Clique em Calcular para efetivar os cálculos.", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switching to tab 1 raises SelectedIndexChanged, so the input checks above still apply to
    ''' this button.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.SSTabBacias.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Advances the progress bar by 5 per tick and unlocks cmdOk when it reaches its maximum. With
    ''' a Maximum of 100, the 20th tick stops the timer and enables the button.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ProgressBar1.Value += 5
        If ProgressBar1.Value = ProgressBar1.Maximum Then
            Timer1.Enabled = False
            cmdOk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the bibliographic reference behind the basin method in an information box.
    ''' </summary>
    Private Sub cmdBLHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBLHelp.Click
        MessageBox.Show("USBR - United States Departament of the Interior-Bureau of Reclamation. Design of Small Dams. 2nd edition, Washington: Bureau of Reclamation, 1987. 859 p." _
                        , "Referência", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub txtVazao_Bacias_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVazao_Bacias.TextChanged
    End Sub

End Class
