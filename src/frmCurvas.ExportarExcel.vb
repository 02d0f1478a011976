' Builds a spreadsheet report of the channel-bend calculation from what the form currently shows,
' using Excel through COM interop. The routine first asks the user to confirm. It then re-reads
' the Froude number from its text box into the shared field numeroFroude, opens a visible Excel
' instance with a new workbook and writes into that workbook's first sheet. Two pieces of form
' state decide which rows appear: controleSecao picks the section layout, and numeroFroude decides
' whether the longer results block is added. Every value is copied from label and text box
' captions, so the sheet holds whatever those controls contain at that moment, stale or empty ones
' included.
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Aspose.Cells

Partial Public Class frmCurvas
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each data row uses the same layout: the caption goes in column A, merged across A to F, and
    ''' its value goes in column G of that row. The routine never saves or closes anything, so the
    ''' finished workbook stays open in Excel for the user to keep or discard.
    ''' </summary>
    Private Sub exportarExcel()

        ' Answering No ends the routine with no side effects, and numeroFroude keeps its previous
        ' value.
        Dim resposta As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

        If resposta = System.Windows.Forms.DialogResult.Yes Then

            ' CDbl follows the current culture's decimal separator. Empty or non-numeric text is
            ' reported and the export stops before Excel is opened. The parsed value overwrites the
            ' field numeroFroude, so the branches below follow the text box and not any earlier
            ' calculation.
            Try
                numeroFroude = CDbl(txtNumeroFroude.Text)
            Catch ex As InvalidCastException
                MessageBox.Show("Dados incompatíveis para resolução do problema!", "Aviso!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End Try

            ' Creating the application object starts a new Excel process through COM, so this line
            ' fails at run time on a machine without Excel installed.
            Dim objExcel As New Microsoft.Office.Interop.Excel.ApplicationClass
            ' The instance is made visible before any cells are filled. Because nothing is saved
            ' afterwards, the user keeps the report through this open window.
            objExcel.Visible = True
            Dim objWB As Microsoft.Office.Interop.Excel.Workbook = objExcel.Workbooks.Add
            ' Sheets(1) is the first sheet of the freshly added workbook, and every write below
            ' targets it.
            Dim objWS As Microsoft.Office.Interop.Excel.Worksheet = objWB.Sheets(1)

            ' Rows 1, 2 and 4 are headings padded with spaces so they look centred in column A.
            ' Row 3 is an empty spacer merged from A to G.
            objWS.Cells(1, 1) = "     MiviLor - Sistema para Cálculos de Componentes Hidráulicos" 'cabeçalho do relatório
            objWS.Cells(2, 1) = "                         Singularidades - Curvas em Canais                     "
            objWS.Range(objWS.Cells(3, 1), objWS.Cells(3, 7)).Merge()
            objWS.Cells(4, 1) = "                                                    Dados de Entrada                                                       "
            ' Only the values 1 and 2 are handled. Any other value leaves just the heading rows in
            ' the sheet, with Excel still open.
            Select Case controleSecao

                Case 1   'seção trapezoidal


                    ' Row 5 uses a fixed caption, while every other input row copies the current
                    ' text of its label.
                    objWS.Cells(5, 1) = "Profundidade Normal - Ynormal (m)"
                    objWS.Range(objWS.Cells(5, 1), objWS.Cells(5, 6)).Merge()
                    objWS.Cells(6, 1) = lblVelocidade.Text
                    objWS.Range(objWS.Cells(6, 1), objWS.Cells(6, 6)).Merge()
                    objWS.Cells(7, 1) = lblNumeroFroude.Text
                    objWS.Range(objWS.Cells(7, 1), objWS.Cells(7, 6)).Merge()

                    objWS.Cells(8, 1) = lblLarguraCanal.Text
                    objWS.Range(objWS.Cells(8, 1), objWS.Cells(8, 6)).Merge()

                    objWS.Cells(9, 1) = lblRaioEixo.Text
                    objWS.Range(objWS.Cells(9, 1), objWS.Cells(9, 6)).Merge()

                    objWS.Cells(10, 1) = lblBaseMenor.Text
                    objWS.Range(objWS.Cells(10, 1), objWS.Cells(10, 6)).Merge()


                    ' The raw text of each input box goes into column G beside its caption,
                    ' filling rows 5 to 10.
                    objWS.Cells(5, 7) = txtYnormal.Text
                    objWS.Cells(6, 7) = txtVelocidade.Text
                    objWS.Cells(7, 7) = txtNumeroFroude.Text

                    objWS.Cells(8, 7) = txtLarguraCanal.Text
                    objWS.Cells(9, 7) = txtRaioEixo.Text
                    objWS.Cells(10, 7) = txtBaseMenor.Text


                    ' Only the trapezoidal layout writes this Resultados heading. The parabolic
                    ' layout needs row 11 for an extra input.
                    objWS.Cells(11, 1) = "                                                      Resultados                                                                 "

                    objWS.Cells(12, 1) = "                                          Altura da Sobrelevação                                                  "

                    ' For example, a Froude text of 0.8 (read in a culture that uses a point)
                    ' takes this branch and fills only rows 13 to 16. A value of exactly 1 goes to
                    ' the ElseIf.
                    If numeroFroude < 1 Then
                        objWS.Cells(13, 1) = lblYinicioText.Text
                        objWS.Range(objWS.Cells(13, 1), objWS.Cells(13, 6)).Merge()
                        objWS.Cells(13, 7) = lblYinicioResp.Text

                        objWS.Cells(14, 1) = lbldeltaYText.Text
                        objWS.Range(objWS.Cells(14, 1), objWS.Cells(14, 6)).Merge()
                        objWS.Cells(14, 7) = lbldeltaYResp.Text


                        objWS.Cells(15, 1) = lblYtotalText.Text
                        objWS.Range(objWS.Cells(15, 1), objWS.Cells(15, 6)).Merge()
                        objWS.Cells(15, 7) = lblYtotalResp.Text


                        objWS.Cells(16, 1) = lblLarguraText.Text
                        objWS.Range(objWS.Cells(16, 1), objWS.Cells(16, 6)).Merge()
                        objWS.Cells(16, 7) = lblLarguraResp.Text



                    ElseIf numeroFroude >= 1 Then

                        ' Rows 13 to 16 repeat the subcritical branch exactly, so any change to
                        ' these four rows has to be made in both branches of both cases.
                        objWS.Cells(13, 1) = lblYinicioText.Text
                        objWS.Range(objWS.Cells(13, 1), objWS.Cells(13, 6)).Merge()
                        objWS.Cells(13, 7) = lblYinicioResp.Text

                        objWS.Cells(14, 1) = lbldeltaYText.Text
                        objWS.Range(objWS.Cells(14, 1), objWS.Cells(14, 6)).Merge()
                        objWS.Cells(14, 7) = lbldeltaYResp.Text


                        objWS.Cells(15, 1) = lblYtotalText.Text
                        objWS.Range(objWS.Cells(15, 1), objWS.Cells(15, 6)).Merge()
                        objWS.Cells(15, 7) = lblYtotalResp.Text


                        objWS.Cells(16, 1) = lblLarguraText.Text
                        objWS.Range(objWS.Cells(16, 1), objWS.Cells(16, 6)).Merge()
                        objWS.Cells(16, 7) = lblLarguraResp.Text


                        ' The empty merged rows 17 and 23 separate the three result groups of this
                        ' layout.
                        objWS.Range(objWS.Cells(17, 1), objWS.Cells(17, 7)).Merge()

                        ' The Pontos de Sobrelevação group, rows 18 to 22, is written only for a
                        ' trapezoidal section with a Froude number of 1 or more.
                        objWS.Cells(18, 1) = "                                         Pontos de Sobrelevação                                                                 "
                        objWS.Cells(19, 1) = lblAnguloPontoText.Text
                        objWS.Range(objWS.Cells(19, 1), objWS.Cells(19, 6)).Merge()
                        objWS.Cells(19, 7) = lblAnguloPontoResp.Text

                        objWS.Cells(20, 1) = lblAnguloOnda2Text.Text
                        objWS.Range(objWS.Cells(20, 1), objWS.Cells(20, 6)).Merge()
                        objWS.Cells(20, 7) = lblAnguloOnda2Resp.Text

                        objWS.Cells(21, 1) = lblDistanciaCDText.Text
                        objWS.Range(objWS.Cells(21, 1), objWS.Cells(21, 6)).Merge()
                        objWS.Cells(21, 7) = lblDistanciaCDResp.Text

                        objWS.Cells(22, 1) = lblDistanciaFGText.Text
                        objWS.Range(objWS.Cells(22, 1), objWS.Cells(22, 6)).Merge()
                        objWS.Cells(22, 7) = lblDistanciaFGResp.Text


                        objWS.Range(objWS.Cells(23, 1), objWS.Cells(23, 7)).Merge()


                        ' The length group runs from row 24 to row 30, the last row this routine
                        ' writes for any layout.
                        objWS.Cells(24, 1) = "                                   Comprimento da Sobrelevação                                                            "
                        objWS.Cells(25, 1) = lbllarguraTopoText.Text
                        objWS.Range(objWS.Cells(25, 1), objWS.Cells(25, 6)).Merge()
                        objWS.Cells(25, 7) = lbllarguraTopoResp.Text


                        objWS.Cells(26, 1) = lblAnguloOndaText.Text
                        objWS.Range(objWS.Cells(26, 1), objWS.Cells(26, 6)).Merge()
                        objWS.Cells(26, 7) = lblAnguloOndaResp.Text

                        objWS.Cells(27, 1) = lblLText.Text
                        objWS.Range(objWS.Cells(27, 1), objWS.Cells(27, 6)).Merge()
                        objWS.Cells(27, 7) = lblLResp.Text

                        objWS.Cells(28, 1) = lbl2LText.Text
                        objWS.Range(objWS.Cells(28, 1), objWS.Cells(28, 6)).Merge()
                        objWS.Cells(28, 7) = lbl2LResp.Text

                        objWS.Cells(29, 1) = lbl3LText.Text
                        objWS.Range(objWS.Cells(29, 1), objWS.Cells(29, 6)).Merge()
                        objWS.Cells(29, 7) = lbl3LResp.Text


                        objWS.Cells(30, 1) = lbl5LText.Text
                        objWS.Range(objWS.Cells(30, 1), objWS.Cells(30, 6)).Merge()
                        objWS.Cells(30, 7) = lbl5LResp.Text

                    End If


                ' In the parabolic layout, one extra input row pushes the base row down to row 11,
                ' and there is no separate Resultados heading.
                Case 2   'seção parabólica

                    objWS.Cells(5, 1) = "Profundidade Normal - Ynormal (m)"
                    objWS.Range(objWS.Cells(5, 1), objWS.Cells(5, 6)).Merge()
                    objWS.Cells(6, 1) = lblVelocidade.Text
                    objWS.Range(objWS.Cells(6, 1), objWS.Cells(6, 6)).Merge()
                    objWS.Cells(7, 1) = lblNumeroFroude.Text
                    objWS.Range(objWS.Cells(7, 1), objWS.Cells(7, 6)).Merge()

                    objWS.Cells(8, 1) = lblLarguraCanal.Text
                    objWS.Range(objWS.Cells(8, 1), objWS.Cells(8, 6)).Merge()

                    objWS.Cells(9, 1) = lblRaioEixo.Text
                    objWS.Range(objWS.Cells(9, 1), objWS.Cells(9, 6)).Merge()

                    ' The inclination caption and its value appear only in this layout, at row 10.
                    objWS.Cells(10, 1) = lblInclinacao.Text
                    objWS.Range(objWS.Cells(10, 1), objWS.Cells(10, 6)).Merge()

                    objWS.Cells(11, 1) = lblBaseMenor.Text
                    objWS.Range(objWS.Cells(11, 1), objWS.Cells(11, 6)).Merge()


                    ' These are the values for rows 5 to 11, each placed in column G next to its
                    ' caption.
                    objWS.Cells(5, 7) = txtYnormal.Text
                    objWS.Cells(6, 7) = txtVelocidade.Text
                    objWS.Cells(7, 7) = txtNumeroFroude.Text

                    objWS.Cells(8, 7) = txtLarguraCanal.Text
                    objWS.Cells(9, 7) = txtRaioEixo.Text
                    objWS.Cells(10, 7) = txtInclinacao.Text
                    objWS.Cells(11, 7) = txtBaseMenor.Text


                    ' Row 12 starts the results immediately after the last input row, with no
                    ' spacer between them.
                    objWS.Cells(12, 1) = "                                               Altura da Sobrelevação                                                  "

                    ' This uses the same threshold as the trapezoidal case, so a value below 1
                    ' fills only rows 13 to 16.
                    If numeroFroude < 1 Then
                        objWS.Cells(13, 1) = lblYinicioText.Text
                        objWS.Range(objWS.Cells(13, 1), objWS.Cells(13, 6)).Merge()
                        objWS.Cells(13, 7) = lblYinicioResp.Text

                        objWS.Cells(14, 1) = lbldeltaYText.Text
                        objWS.Range(objWS.Cells(14, 1), objWS.Cells(14, 6)).Merge()
                        objWS.Cells(14, 7) = lbldeltaYResp.Text


                        objWS.Cells(15, 1) = lblYtotalText.Text
                        objWS.Range(objWS.Cells(15, 1), objWS.Cells(15, 6)).Merge()
                        objWS.Cells(15, 7) = lblYtotalResp.Text


                        objWS.Cells(16, 1) = lblLarguraText.Text
                        objWS.Range(objWS.Cells(16, 1), objWS.Cells(16, 6)).Merge()
                        objWS.Cells(16, 7) = lblLarguraResp.Text



                    ElseIf numeroFroude >= 1 Then

                        objWS.Cells(13, 1) = lblYinicioText.Text
                        objWS.Range(objWS.Cells(13, 1), objWS.Cells(13, 6)).Merge()
                        objWS.Cells(13, 7) = lblYinicioResp.Text

                        objWS.Cells(14, 1) = lbldeltaYText.Text
                        objWS.Range(objWS.Cells(14, 1), objWS.Cells(14, 6)).Merge()
                        objWS.Cells(14, 7) = lbldeltaYResp.Text


                        objWS.Cells(15, 1) = lblYtotalText.Text
                        objWS.Range(objWS.Cells(15, 1), objWS.Cells(15, 6)).Merge()
                        objWS.Cells(15, 7) = lblYtotalResp.Text


                        objWS.Cells(16, 1) = lblLarguraText.Text
                        objWS.Range(objWS.Cells(16, 1), objWS.Cells(16, 6)).Merge()
                        objWS.Cells(16, 7) = lblLarguraResp.Text


                        ' Row 17 is this layout's only spacer. With no points group here, the
                        ' length group moves up to rows 18 to 24.
                        objWS.Range(objWS.Cells(17, 1), objWS.Cells(17, 7)).Merge()


                        ' The length labels are the same controls used in the trapezoidal layout,
                        ' so both layouts show the same captions six rows apart.
                        objWS.Cells(18, 1) = "                                   Comprimento da Sobrelevação                                                            "
                        objWS.Cells(19, 1) = lbllarguraTopoText.Text
                        objWS.Range(objWS.Cells(19, 1), objWS.Cells(19, 6)).Merge()
                        objWS.Cells(19, 7) = lbllarguraTopoResp.Text


                        objWS.Cells(20, 1) = lblAnguloOndaText.Text
                        objWS.Range(objWS.Cells(20, 1), objWS.Cells(20, 6)).Merge()
                        objWS.Cells(20, 7) = lblAnguloOndaResp.Text

                        objWS.Cells(21, 1) = lblLText.Text
                        objWS.Range(objWS.Cells(21, 1), objWS.Cells(21, 6)).Merge()
                        objWS.Cells(21, 7) = lblLResp.Text

                        objWS.Cells(22, 1) = lbl2LText.Text
                        objWS.Range(objWS.Cells(22, 1), objWS.Cells(22, 6)).Merge()
                        objWS.Cells(22, 7) = lbl2LResp.Text

                        objWS.Cells(23, 1) = lbl3LText.Text
                        objWS.Range(objWS.Cells(23, 1), objWS.Cells(23, 6)).Merge()
                        objWS.Cells(23, 7) = lbl3LResp.Text


                        ' Row 24 is the last row written for a parabolic section.
                        objWS.Cells(24, 1) = lbl5LText.Text
                        objWS.Range(objWS.Cells(24, 1), objWS.Cells(24, 6)).Merge()
                        objWS.Cells(24, 7) = lbl5LResp.Text

                    End If

            End Select


        End If

    End Sub


End Class
