' Builds a report of the skimming-flow calculation in a new, visible Excel workbook after the user
' confirms a Yes/No prompt. It takes caption and value strings from the form's labels and text
' boxes and writes them into the first worksheet: title rows, five input rows, a results heading,
' then output sections whose row numbers depend on the form's Classificação value. Each row puts
' its caption in column 1, merged across columns 1 to 6, and its value in column 7. Values are
' copied as displayed text and are not recomputed, so the sheet holds whatever the form currently
' shows.
Imports Microsoft.Office.Interop
Partial Class frmSkimmingFlow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing; all output goes to Excel through COM Interop, and the method keeps no state
    ''' between calls.
    ''' </summary>
    Private Sub exportarExcel()
        ' The answer is tested once below, and Excel is only started inside the Yes branch, so
        ' answering No creates no Excel process or workbook.
        Dim result As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        ' These three references stay unassigned unless the user answers Yes.
        Dim oExcel As Excel.Application
        Dim oSheet As Excel.Worksheet
        Dim oBook As Excel.Workbook

        If result = DialogResult.Yes Then
            'Inicio uma nova Planilha
            oExcel = New Excel.ApplicationClass
            ' Excel is made visible before any cell is written, so the user watches the sheet
            ' fill. Nothing later calls Save, Close or Quit, so the workbook is left open and
            ' unsaved for the user to keep or discard.
            oExcel.Application.Visible = True
            ' Workbooks.Add creates a blank workbook, and Sheets(1) below takes its first sheet,
            ' using Excel's 1-based index.
            oBook = oExcel.Workbooks.Add

            'trabalhar com a primeira página
            oSheet = oBook.Sheets(1)
            'Inseri um títulos
            oSheet.Cells(1, 1) = ("     MiviLor - Sistema para Cálculos de Componentes Hidráulicos")
            ' Cells(row, column) is 1-based, so Cells(2, 1) is cell A2. The leading spaces in the
            ' title literals act as rough centering, because these title rows are not merged.
            oSheet.Cells(2, 1) = ("                    Escoamento em Degraus - Regime Skmming Flow                 ")
            ' Row 3 gets no text. Merging A3:G3 leaves an empty full-width row between the titles
            ' and the input block, and the blank merged rows further down play the same role.
            oSheet.Range(oSheet.Cells(3, 1), oSheet.Cells(3, 7)).Merge() 'unir celulas

            'Entradas de Dados
            oSheet.Cells(4, 1) = ("                                                     Dados de Entrada                                                       ")
            ' Input captions fill rows 5 to 9. Merging columns 1 to 6 gives a long caption room,
            ' so the matching value in column 7 lines up under one column.
            oSheet.Cells(5, 1) = (lblVazao_Escadas.Text)
            oSheet.Range(oSheet.Cells(5, 1), oSheet.Cells(5, 6)).Merge() 'unir celulas
            oSheet.Cells(6, 1) = (lblLargura_Escadas.Text)
            oSheet.Range(oSheet.Cells(6, 1), oSheet.Cells(6, 6)).Merge() 'unir celulas
            oSheet.Cells(7, 1) = (lblAltura_degr_Escadas.Text)
            oSheet.Range(oSheet.Cells(7, 1), oSheet.Cells(7, 6)).Merge() 'unir celulas
            oSheet.Cells(8, 1) = (lblComprimento_Escadas.Text)
            oSheet.Range(oSheet.Cells(8, 1), oSheet.Cells(8, 6)).Merge() 'unir celulas
            oSheet.Cells(9, 1) = (lblAltura_Total_Escadas.Text)
            oSheet.Range(oSheet.Cells(9, 1), oSheet.Cells(9, 6)).Merge() 'unir celulas

            ' These values are the raw text of the input boxes, written as strings rather than
            ' parsed numbers. They line up row for row with the captions above: row 5 is the flow
            ' rate, row 9 the total height.
            oSheet.Cells(5, 7) = (txtVazao_Escadas.Text)
            oSheet.Cells(6, 7) = (txtLargura_Escadas.Text)
            oSheet.Cells(7, 7) = (txtAltura_degr_Escadas.Text)
            oSheet.Cells(8, 7) = (txtComprimento_Escada.Text)
            oSheet.Cells(9, 7) = (txtAltura_Escadas.Text)

            ' Row 10 is a blank spacer, and row 11 carries the Resultados heading.
            oSheet.Range(oSheet.Cells(10, 1), oSheet.Cells(10, 7)).Merge() 'unir celulas
            oSheet.Cells(11, 1) = ("                                                           Resultados                                                                 ")
            ' The classification caption occupies all of row 12, merged A:G, with no separate
            ' value cell, because the label text is the whole result.
            oSheet.Cells(12, 1) = (lblClassificacao_Escadas.Text)
            oSheet.Range(oSheet.Cells(12, 1), oSheet.Cells(12, 7)).Merge() 'unir celulas

            ' Only the two exact strings below are handled. For any other value of Classificação,
            ' the sheet stops after row 12, with inputs and heading but no results, and the
            ' release code below still runs.
            Select Case Classificação
                ' In this layout the friction row sits at row 17, so every later section is one
                ' row lower than in the Nao_uniforme layout. For example, final velocity lands in
                ' row 23 here and row 22 there.
                Case "Aproxi_uniforme"
                    'Saidas de Dados
                    oSheet.Cells(13, 1) = (lblAngulo_Escadas.Text)
                    oSheet.Range(oSheet.Cells(13, 1), oSheet.Cells(13, 6)).Merge() 'unir celulas
                    oSheet.Cells(13, 7) = (lblResp_Angulo_Escadas.Text)
                    oSheet.Cells(14, 1) = (lblq_Escadas.Text)
                    oSheet.Range(oSheet.Cells(14, 1), oSheet.Cells(14, 6)).Merge() 'unir celulas
                    oSheet.Cells(14, 7) = (lblResp_q_Escadas.Text)
                    oSheet.Cells(15, 1) = (lblYc_Escadas.Text)
                    oSheet.Range(oSheet.Cells(15, 1), oSheet.Cells(15, 6)).Merge() 'unir celulas
                    oSheet.Cells(15, 7) = (lblResp_Yc_Escadas.Text)
                    oSheet.Cells(16, 1) = (lblConcent_Escadas.Text)
                    oSheet.Range(oSheet.Cells(16, 1), oSheet.Cells(16, 6)).Merge() 'unir celulas
                    oSheet.Cells(16, 7) = (lblResp_Concent_Escadas.Text)
                    ' Only this branch exports the friction caption and value.
                    oSheet.Cells(17, 1) = (lblAtrito_Escadas.Text)
                    oSheet.Range(oSheet.Cells(17, 1), oSheet.Cells(17, 6)).Merge() 'unir celulas
                    oSheet.Cells(17, 7) = (lblResp_Atrito_Escadas.Text)

                    ' Spacer at row 18, then the dimensioning heading at row 19 and its six value
                    ' rows from 20 to 25.
                    oSheet.Range(oSheet.Cells(18, 1), oSheet.Cells(18, 7)).Merge() 'unir celulas
                    oSheet.Cells(19, 1) = ("                                        Dados para dimensionamento                                              ")
                    oSheet.Cells(20, 1) = (lblY09_Escadas.Text)
                    oSheet.Range(oSheet.Cells(20, 1), oSheet.Cells(20, 6)).Merge() 'unir celulas
                    oSheet.Cells(20, 7) = (lblResp_Y09_Escadas.Text)

                    oSheet.Cells(21, 1) = (lblVelocidadeAeradoText.Text)
                    oSheet.Range(oSheet.Cells(21, 1), oSheet.Cells(21, 6)).Merge() 'unir celulas
                    oSheet.Cells(21, 7) = (lblVelocidadeAeradoResp.Text)

                    oSheet.Cells(22, 1) = (lblProfFinalEscText.Text)
                    oSheet.Range(oSheet.Cells(22, 1), oSheet.Cells(22, 6)).Merge() 'unir celulas
                    oSheet.Cells(22, 7) = (lblProfFinalEscResp.Text)

                    ' This row uses a fixed caption string instead of a label, so changing the
                    ' label on the form does not change it here.
                    oSheet.Cells(23, 1) = ("Velocidade Final do Escoamento )m/s)")
                    oSheet.Range(oSheet.Cells(23, 1), oSheet.Cells(23, 6)).Merge() 'unir celulas
                    oSheet.Cells(23, 7) = (lblResp_Veloc_Escadas.Text)

                    oSheet.Cells(24, 1) = (lblEnergia_Escadas.Text)
                    oSheet.Range(oSheet.Cells(24, 1), oSheet.Cells(24, 6)).Merge() 'unir celulas
                    oSheet.Cells(24, 7) = (lblResp_Energia_Escadas.Text)

                    oSheet.Cells(25, 1) = (lblAlt_parede_Escadas.Text)
                    oSheet.Range(oSheet.Cells(25, 1), oSheet.Cells(25, 6)).Merge() 'unir celulas
                    oSheet.Cells(25, 7) = (lblResp_Alt_parede_Escadas.Text)

                    ' Spacer at row 26, heading at 27, and the aeration-start point results in
                    ' rows 28 to 30.
                    oSheet.Range(oSheet.Cells(26, 1), oSheet.Cells(26, 7)).Merge() 'unir celulas
                    oSheet.Cells(27, 1) = ("                    Cálculo do Ponto de Início do Escoamento Aerado              ")
                    oSheet.Cells(28, 1) = (lblkText.Text)
                    oSheet.Range(oSheet.Cells(28, 1), oSheet.Cells(28, 6)).Merge() 'unir celulas
                    oSheet.Cells(28, 7) = (lblkResp.Text)
                    oSheet.Cells(29, 1) = (lblLaText.Text)
                    oSheet.Range(oSheet.Cells(29, 1), oSheet.Cells(29, 6)).Merge() 'unir celulas
                    oSheet.Cells(29, 7) = (lblLaResp.Text)
                    oSheet.Cells(30, 1) = (lblYaText.Text)
                    oSheet.Range(oSheet.Cells(30, 1), oSheet.Cells(30, 6)).Merge() 'unir celulas
                    oSheet.Cells(30, 7) = (lblYaResp.Text)


                    ' Spacer at row 31, heading at 32, then the two velocity rows at 33 and 34.
                    oSheet.Range(oSheet.Cells(31, 1), oSheet.Cells(31, 7)).Merge() 'unir celulas
                    oSheet.Cells(32, 1) = ("                          Risco de Cativação                      ")
                    oSheet.Cells(33, 1) = (lblVelocidadeInicioAeracaoText.Text)
                    oSheet.Range(oSheet.Cells(33, 1), oSheet.Cells(33, 6)).Merge() 'unir celulas
                    oSheet.Cells(33, 7) = (lblVelocidadeInicioAeracaoResp.Text)
                    oSheet.Cells(34, 1) = (lblVelocidadeCriticaAeracaoText.Text)
                    oSheet.Range(oSheet.Cells(34, 1), oSheet.Cells(34, 6)).Merge() 'unir celulas
                    oSheet.Cells(34, 7) = (lblVelocidadeCriticaAeracaoResp.Text)

                    ' Rows 35 and 36 are empty merged rows that close the report. Nothing is
                    ' written after them.
                    oSheet.Range(oSheet.Cells(35, 1), oSheet.Cells(35, 7)).Merge() 'unir celulas

                    oSheet.Range(oSheet.Cells(36, 1), oSheet.Cells(36, 7)).Merge() 'unir celulas

                ' Same sequence of sections as above, but without the friction row. From row 17
                ' on, each section starts one row earlier: spacer at 17, dimensioning heading at
                ' 18, risk rows at 32 and 33, closing spacers at 34 and 35.
                Case "Nao_uniforme"
                    oSheet.Cells(13, 1) = (lblAngulo_Escadas.Text)
                    oSheet.Range(oSheet.Cells(13, 1), oSheet.Cells(13, 6)).Merge() 'unir celulas
                    oSheet.Cells(13, 7) = (lblResp_Angulo_Escadas.Text)
                    oSheet.Cells(14, 1) = (lblq_Escadas.Text)
                    oSheet.Range(oSheet.Cells(14, 1), oSheet.Cells(14, 6)).Merge() 'unir celulas
                    oSheet.Cells(14, 7) = (lblResp_q_Escadas.Text)
                    oSheet.Cells(15, 1) = (lblYc_Escadas.Text)
                    oSheet.Range(oSheet.Cells(15, 1), oSheet.Cells(15, 6)).Merge() 'unir celulas
                    oSheet.Cells(15, 7) = (lblResp_Yc_Escadas.Text)
                    oSheet.Cells(16, 1) = (lblConcent_Escadas.Text)
                    oSheet.Range(oSheet.Cells(16, 1), oSheet.Cells(16, 6)).Merge() 'unir celulas
                    oSheet.Cells(16, 7) = (lblResp_Concent_Escadas.Text)
                    ' This spacer takes row 17, the row the friction value uses in the other
                    ' branch.
                    oSheet.Range(oSheet.Cells(17, 1), oSheet.Cells(17, 7)).Merge() 'unir celulas
                    oSheet.Cells(18, 1) = ("                                        Dados para dimensionamento                                              ")
                    oSheet.Cells(19, 1) = (lblY09_Escadas.Text)
                    oSheet.Range(oSheet.Cells(19, 1), oSheet.Cells(19, 6)).Merge() 'unir celulas
                    oSheet.Cells(19, 7) = (lblResp_Y09_Escadas.Text)
                    oSheet.Cells(20, 1) = (lblVelocidadeAeradoText.Text)
                    oSheet.Range(oSheet.Cells(20, 1), oSheet.Cells(20, 6)).Merge() 'unir celulas
                    oSheet.Cells(20, 7) = (lblVelocidadeAeradoResp.Text)
                    oSheet.Cells(21, 1) = (lblProfFinalEscText.Text)
                    oSheet.Range(oSheet.Cells(21, 1), oSheet.Cells(21, 6)).Merge() 'unir celulas
                    oSheet.Cells(21, 7) = (lblProfFinalEscResp.Text)
                    oSheet.Cells(22, 1) = ("Velocidade Final do Escoamento )m/s)")
                    oSheet.Range(oSheet.Cells(22, 1), oSheet.Cells(22, 6)).Merge() 'unir celulas
                    oSheet.Cells(22, 7) = (lblResp_Veloc_Escadas.Text)
                    oSheet.Cells(23, 1) = (lblEnergia_Escadas.Text)
                    oSheet.Range(oSheet.Cells(23, 1), oSheet.Cells(23, 6)).Merge() 'unir celulas
                    oSheet.Cells(23, 7) = (lblResp_Energia_Escadas.Text)
                    oSheet.Cells(24, 1) = (lblAlt_parede_Escadas.Text)
                    oSheet.Range(oSheet.Cells(24, 1), oSheet.Cells(24, 6)).Merge() 'unir celulas
                    oSheet.Cells(24, 7) = (lblResp_Alt_parede_Escadas.Text)
                    oSheet.Range(oSheet.Cells(25, 1), oSheet.Cells(25, 7)).Merge() 'unir celulas
                    ' Aeration-start heading at row 26, results in rows 27 to 29.
                    oSheet.Cells(26, 1) = ("                    Cálculo do Ponto de Início do Escoamento Aerado              ")
                    oSheet.Cells(27, 1) = (lblkText.Text)
                    oSheet.Range(oSheet.Cells(27, 1), oSheet.Cells(27, 6)).Merge() 'unir celulas
                    oSheet.Cells(27, 7) = (lblkResp.Text)
                    oSheet.Cells(28, 1) = (lblLaText.Text)
                    oSheet.Range(oSheet.Cells(28, 1), oSheet.Cells(28, 6)).Merge() 'unir celulas
                    oSheet.Cells(28, 7) = (lblLaResp.Text)
                    oSheet.Cells(29, 1) = (lblYaText.Text)
                    oSheet.Range(oSheet.Cells(29, 1), oSheet.Cells(29, 6)).Merge() 'unir celulas
                    oSheet.Cells(29, 7) = (lblYaResp.Text)
                    oSheet.Range(oSheet.Cells(30, 1), oSheet.Cells(30, 7)).Merge() 'unir celulas
                    ' Risk heading at row 31, with the two velocity rows following at 32 and 33.
                    oSheet.Cells(31, 1) = ("                                                 Risco de Cativação                                                  ")
                    oSheet.Cells(32, 1) = (lblVelocidadeInicioAeracaoText.Text)
                    oSheet.Range(oSheet.Cells(32, 1), oSheet.Cells(32, 6)).Merge() 'unir celulas
                    oSheet.Cells(32, 7) = (lblVelocidadeInicioAeracaoResp.Text)
                    oSheet.Cells(33, 1) = (lblVelocidadeCriticaAeracaoText.Text)
                    oSheet.Range(oSheet.Cells(33, 1), oSheet.Cells(33, 6)).Merge() 'unir celulas
                    oSheet.Cells(33, 7) = (lblVelocidadeCriticaAeracaoResp.Text)
                    oSheet.Range(oSheet.Cells(34, 1), oSheet.Cells(34, 7)).Merge() 'unir celulas
                    oSheet.Range(oSheet.Cells(35, 1), oSheet.Cells(35, 7)).Merge() 'unir celulas

                    ' Only this branch writes the methodology note. It starts at column 9 (I) with
                    ' each line merged across columns 9 to 16 (I:P), which leaves column 8 (H)
                    ' empty as a gap beside the report. Its rows 1 to 5 overlap the report's title
                    ' and input rows, but in separate columns.
                    oSheet.Cells(1, 9) = ("METODOLOGIA")
                    oSheet.Range(oSheet.Cells(1, 9), oSheet.Cells(1, 16)).Merge()
                    oSheet.Cells(2, 9) = ("A metodologia adotada para a formulação dos cálculos foi fundamentada em ")
                    oSheet.Range(oSheet.Cells(2, 9), oSheet.Cells(2, 16)).Merge()
                    oSheet.Cells(3, 9) = ("' Flow  Characteristics  of  Skimming Flows in Stepped Channels ' , de Ohtsu, ")
                    oSheet.Range(oSheet.Cells(3, 9), oSheet.Cells(3, 16)).Merge()
                    oSheet.Cells(4, 9) = ("Yasuda  e  Takahashi, publicado no Journal of Hydraulic Engineering - ASCE ")
                    oSheet.Range(oSheet.Cells(4, 9), oSheet.Cells(4, 16)).Merge()
                    oSheet.Cells(5, 9) = ("em Setembro de 2004; Páginas 860 - 869.")
                    oSheet.Range(oSheet.Cells(5, 9), oSheet.Cells(5, 16)).Merge()

            End Select
            'Libera as variáveis utilizadas
            oSheet = Nothing
            oBook = Nothing
            oExcel = Nothing
        Else
            ' Reached only after a No answer. Leaving here has the same effect as falling through
            ' to End Sub, since no Excel object was created.
            Exit Sub
        End If

    End Sub

End Class
