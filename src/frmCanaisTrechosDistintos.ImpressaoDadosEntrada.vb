Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Color
Imports System.Math
Imports System.Data.OleDb

Partial Public Class frmCanaisTrechosDistintos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For the reach picked in cmboxTrecho, normalises the five input boxes, parses them, shows
    ''' them on that reach's labels and writes them to rows 4 to 8 of that reach's sheet column. The
    ''' column is 2 × reach + 2, so reach 1 uses column 4 and reach 20 uses column 42, one column
    ''' apart each time.
    ''' </summary>
    Private Sub ImpressaoDadosEntradaTabela()

        ' The boxes are rewritten with the normalised text before anything is parsed, because the
        ' CDbl calls below read these same Text properties. Swapping the two blocks would parse
        ' the raw entry instead.
        txtVazaoEntrada.Text = Esc_Livres.Configuração_PV(txtVazaoEntrada.Text)
        ' Each of the five boxes goes through the same Esc_Livres.Configuração_PV call and gets
        ' the result written back. Once this method has run, the boxes show that result rather
        ' than the text that was typed, and a later call repeats the work on text that has already
        ' been processed.
        txtLarguraInicialEntrada.Text = Esc_Livres.Configuração_PV(txtLarguraInicialEntrada.Text)
        txtAlturaTrechoEntrada.Text = Esc_Livres.Configuração_PV(txtAlturaTrechoEntrada.Text)
        txtEnergiaResidualEntrada.Text = Esc_Livres.Configuração_PV(txtEnergiaResidualEntrada.Text)
        txtProfFinalEntrada.Text = Esc_Livres.Configuração_PV(txtProfFinalEntrada.Text)

        ' CDbl parses with the current culture and throws on empty or non-numeric text. Any such
        ' failure happens here, before the sheet is unprotected, so neither the sheet nor the
        ' labels change. These fields keep the parsed values even when no reach case matches.
        vazaoPlanilha = CDbl(txtVazaoEntrada.Text)
        ' The sheet writes below read these fields, not the boxes. The fields are not local, so
        ' their values outlive the call. Parsing stops at the first box that fails, so a failure
        ' on the height box leaves flow and width already updated while energy and depth keep
        ' their older values.
        larguraInicialCanalPlanilha = CDbl(txtLarguraInicialEntrada.Text)
        alturaAterroPlanilha = CDbl(txtAlturaTrechoEntrada.Text)
        EresidualPlanilha = CDbl(txtEnergiaResidualEntrada.Text)
        profFinalTrechoPlanilha = CDbl(txtProfFinalEntrada.Text)

        ' Cells cannot be written while the sheet is protected. The password here must stay
        ' identical to the one passed to Protect at the end, or re-protecting locks the sheet
        ' under a different password.
        xsheet.Unprotect("ehpa")

        ' The combo text is compared against integer cases, so only a reach from 1 to 20 writes
        ' anything. Any other text skips every case, but the sheet is still unprotected and
        ' protected again.
        Select Case cmboxTrecho.Text
            ' The combo text is converted to a number for each comparison, so text such as "03"
            ' matches Case 3 just as "3" does.
            Case 1
                ' Each label receives the Double back as text, not the typed string. Trailing
                ' zeros are dropped, so an entry of 2.50 shows as 2.5, formatted by the current
                ' culture.
                lblVazaoTrecho01.Text = CDbl(txtVazaoEntrada.Text)
                ' The same text was already parsed into the fields above, so each label ends up
                ' showing the same number as its sheet cell.
                lblLarguraInicialTrecho01.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho01.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho01.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho01.Text = CDbl(txtProfFinalEntrada.Text)

                ' The row order is fixed for every reach: row 4 flow, 5 initial width, 6 height, 7
                ' residual energy and 8 final depth. Application.Cells addresses the active
                ' worksheet, so xsheet must be the active sheet when this runs.
                xlw.Application.Cells(4, 4).Value = vazaoPlanilha
                ' Column 4 is column D. Each Value receives a Double, so Excel stores a number
                ' rather than text, and formulas that read these cells get numeric input.
                xlw.Application.Cells(5, 4).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 4).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 4).Value = EresidualPlanilha
                xlw.Application.Cells(8, 4).Value = profFinalTrechoPlanilha


            ' In every case the labels are set before the cells. A failed cell write therefore
            ' leaves the labels showing the new values while the reach's column may be only partly
            ' written.
            Case 2
                ' These labels are what cmboxTrecho_SelectedValueChanged copies back into the
                ' boxes when reach 2 is picked again. The parsed form of each value reappears
                ' there, not the typed form.
                lblVazaoTrecho02.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho02.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho02.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho02.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho02.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 2 maps to column 6, which is 2 × 2 + 2.
                xlw.Application.Cells(4, 6).Value = vazaoPlanilha
                xlw.Application.Cells(5, 6).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 6).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 6).Value = EresidualPlanilha
                xlw.Application.Cells(8, 6).Value = profFinalTrechoPlanilha

            Case 3
                ' Assigning a Double to Text converts it with the current culture, so in a
                ' comma-decimal culture 2.5 appears as 2,5. When that text comes back through the
                ' boxes, CDbl above parses it with the same culture.
                lblVazaoTrecho03.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho03.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho03.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho03.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho03.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 3 maps to column 8 (H), which is 2 × 3 + 2. The odd columns between
                ' reaches, 5, 7, 9 and so on, are never written by this method.
                xlw.Application.Cells(4, 8).Value = vazaoPlanilha
                xlw.Application.Cells(5, 8).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 8).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 8).Value = EresidualPlanilha
                xlw.Application.Cells(8, 8).Value = profFinalTrechoPlanilha

            Case 4
                ' Each label line runs CDbl again on the box text instead of reusing the field.
                ' Both read the same text, so the label and the field hold the same value.
                lblVazaoTrecho04.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho04.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho04.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho04.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho04.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 4 maps to column 10. A call touches only rows 4 to 8 of one column, so
                ' other reaches' columns keep whatever earlier calls wrote, and reaches can be
                ' entered in any order.
                xlw.Application.Cells(4, 10).Value = vazaoPlanilha
                xlw.Application.Cells(5, 10).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 10).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 10).Value = EresidualPlanilha
                xlw.Application.Cells(8, 10).Value = profFinalTrechoPlanilha

            Case 5
                lblVazaoTrecho05.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho05.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho05.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho05.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho05.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 5 maps to column 12, which is 2 × 5 + 2.
                xlw.Application.Cells(4, 12).Value = vazaoPlanilha
                xlw.Application.Cells(5, 12).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 12).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 12).Value = EresidualPlanilha
                xlw.Application.Cells(8, 12).Value = profFinalTrechoPlanilha

            Case 6
                ' Label names carry the reach as two digits, so reach 6 uses the Trecho06 labels.
                ' A label name that does not exist on the form stops compilation rather than
                ' failing at run time.
                lblVazaoTrecho06.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho06.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho06.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho06.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho06.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 6 maps to column 14 (N).
                xlw.Application.Cells(4, 14).Value = vazaoPlanilha
                xlw.Application.Cells(5, 14).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 14).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 14).Value = EresidualPlanilha
                xlw.Application.Cells(8, 14).Value = profFinalTrechoPlanilha

            Case 7
                lblVazaoTrecho07.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho07.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho07.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho07.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho07.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 7 maps to column 16, which is 2 × 7 + 2.
                xlw.Application.Cells(4, 16).Value = vazaoPlanilha
                xlw.Application.Cells(5, 16).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 16).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 16).Value = EresidualPlanilha
                xlw.Application.Cells(8, 16).Value = profFinalTrechoPlanilha

            Case 8
                lblVazaoTrecho08.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho08.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho08.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho08.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho08.Text = CDbl(txtProfFinalEntrada.Text)


                ' Reach 8 maps to column 18. The rows stay 4 to 8, with flow first and final depth
                ' last.
                xlw.Application.Cells(4, 18).Value = vazaoPlanilha
                xlw.Application.Cells(5, 18).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 18).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 18).Value = EresidualPlanilha
                xlw.Application.Cells(8, 18).Value = profFinalTrechoPlanilha


            Case 9
                lblVazaoTrecho09.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho09.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho09.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho09.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho09.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 9 maps to column 20 (T).
                xlw.Application.Cells(4, 20).Value = vazaoPlanilha
                xlw.Application.Cells(5, 20).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 20).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 20).Value = EresidualPlanilha
                xlw.Application.Cells(8, 20).Value = profFinalTrechoPlanilha


            Case 10
                ' From reach 10 on, the label suffix is the plain two-digit number; reaches 1 to 9
                ' carry a leading zero, as in Trecho09.
                lblVazaoTrecho10.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho10.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho10.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho10.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho10.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 10 maps to column 22, which is 2 × 10 + 2.
                xlw.Application.Cells(4, 22).Value = vazaoPlanilha
                xlw.Application.Cells(5, 22).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 22).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 22).Value = EresidualPlanilha
                xlw.Application.Cells(8, 22).Value = profFinalTrechoPlanilha

            Case 11
                lblVazaoTrecho11.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho11.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho11.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho11.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho11.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 11 maps to column 24, which is 2 × 11 + 2.
                xlw.Application.Cells(4, 24).Value = vazaoPlanilha
                xlw.Application.Cells(5, 24).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 24).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 24).Value = EresidualPlanilha
                xlw.Application.Cells(8, 24).Value = profFinalTrechoPlanilha

            Case 12
                lblVazaoTrecho12.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho12.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho12.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho12.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho12.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 12 maps to column 26 (Z), the last column with a single letter.
                xlw.Application.Cells(4, 26).Value = vazaoPlanilha
                xlw.Application.Cells(5, 26).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 26).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 26).Value = EresidualPlanilha
                xlw.Application.Cells(8, 26).Value = profFinalTrechoPlanilha

            Case 13
                lblVazaoTrecho13.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho13.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho13.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho13.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho13.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 13 maps to column 28, which Excel letters AB.
                xlw.Application.Cells(4, 28).Value = vazaoPlanilha
                xlw.Application.Cells(5, 28).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 28).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 28).Value = EresidualPlanilha
                xlw.Application.Cells(8, 28).Value = profFinalTrechoPlanilha

            Case 14
                lblVazaoTrecho14.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho14.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho14.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho14.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho14.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 14 maps to column 30 (AD).
                xlw.Application.Cells(4, 30).Value = vazaoPlanilha
                xlw.Application.Cells(5, 30).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 30).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 30).Value = EresidualPlanilha
                xlw.Application.Cells(8, 30).Value = profFinalTrechoPlanilha

            Case 15
                lblVazaoTrecho15.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho15.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho15.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho15.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho15.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 15 maps to column 32, which is 2 × 15 + 2.
                xlw.Application.Cells(4, 32).Value = vazaoPlanilha
                xlw.Application.Cells(5, 32).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 32).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 32).Value = EresidualPlanilha
                xlw.Application.Cells(8, 32).Value = profFinalTrechoPlanilha

            Case 16
                lblVazaoTrecho16.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho16.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho16.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho16.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho16.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 16 maps to column 34.
                xlw.Application.Cells(4, 34).Value = vazaoPlanilha
                xlw.Application.Cells(5, 34).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 34).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 34).Value = EresidualPlanilha
                xlw.Application.Cells(8, 34).Value = profFinalTrechoPlanilha

            Case 17
                lblVazaoTrecho17.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho17.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho17.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho17.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho17.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 17 maps to column 36.
                xlw.Application.Cells(4, 36).Value = vazaoPlanilha
                xlw.Application.Cells(5, 36).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 36).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 36).Value = EresidualPlanilha
                xlw.Application.Cells(8, 36).Value = profFinalTrechoPlanilha

            Case 18
                lblVazaoTrecho18.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho18.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho18.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho18.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho18.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 18 maps to column 38.
                xlw.Application.Cells(4, 38).Value = vazaoPlanilha
                xlw.Application.Cells(5, 38).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 38).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 38).Value = EresidualPlanilha
                xlw.Application.Cells(8, 38).Value = profFinalTrechoPlanilha

            Case 19
                lblVazaoTrecho19.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho19.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho19.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho19.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho19.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 19 maps to column 40, leaving column 42 for the last case.
                xlw.Application.Cells(4, 40).Value = vazaoPlanilha
                xlw.Application.Cells(5, 40).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 40).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 40).Value = EresidualPlanilha
                xlw.Application.Cells(8, 40).Value = profFinalTrechoPlanilha

            Case 20
                ' These are the labels cmboxTrecho_SelectedValueChanged reads when 20 is picked,
                ' so a value saved here for reach 20 comes back into the boxes the next time that
                ' reach is chosen.
                lblVazaoTrecho20.Text = CDbl(txtVazaoEntrada.Text)
                lblLarguraInicialTrecho20.Text = CDbl(txtLarguraInicialEntrada.Text)
                lblAlturaTrecho20.Text = CDbl(txtAlturaTrechoEntrada.Text)
                lblEnergiaResidualTrecho20.Text = CDbl(txtEnergiaResidualEntrada.Text)
                lblProfFinalTrecho20.Text = CDbl(txtProfFinalEntrada.Text)

                ' Reach 20 is the last case, at column 42. A reach 21 would need its own case, its
                ' own labels and column 44 to keep the two-column spacing.
                xlw.Application.Cells(4, 42).Value = vazaoPlanilha
                ' Column 42 is lettered AP in Excel.
                xlw.Application.Cells(5, 42).Value = larguraInicialCanalPlanilha
                xlw.Application.Cells(6, 42).Value = alturaAterroPlanilha
                xlw.Application.Cells(7, 42).Value = EresidualPlanilha
                xlw.Application.Cells(8, 42).Value = profFinalTrechoPlanilha


        End Select

        ' This line is reached only when every conversion and write above succeeds. An exception
        ' after the unprotect leaves the method with the sheet still unprotected.
        xsheet.Protect("ehpa")

    End Sub

End Class
