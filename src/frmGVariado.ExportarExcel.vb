' Exports the form's input labels, their values and the results grid to a new, visible Excel
' workbook through COM interop, after the user confirms. It also handles the export and close
' buttons, and filters keystrokes in three numeric text boxes. The sheet layout depends on K. When
' K - 1 is 0, 2 or 3, six input rows fill rows 5 to 10. When it is 1, seven input rows fill rows 5
' to 11. In both cases the results header sits on row 13 and the grid data starts at row 14. The
' key handlers clear GridPontosGV and disable cmdOk, so an export after an edit carries no stale
' results.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmGVariado
    Inherits System.Windows.Forms.Form

    Private Sub exportarExcel()
        ' Answering No leaves Excel untouched. Only Yes starts the COM instance below.
        Dim resultado As DialogResult = MessageBox.Show("Deseja exportar o relatório para uma planilha do Excel?", "Aviso!", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If resultado = Windows.Forms.DialogResult.Yes Then
            ' Excel is made visible and is never quit in this method, so the workbook stays open
            ' for the user to inspect or save.
            Dim novaPlanilha As New Microsoft.Office.Interop.Excel.Application
            novaPlanilha.Application.Visible = True
            Dim caderno As Microsoft.Office.Interop.Excel.Workbook
            caderno = novaPlanilha.Workbooks.Add
            ' Sheets(1) returns Object. The implicit conversion to Worksheet, and the late-bound
            ' cell assignments below, depend on Option Strict Off.
            Dim planilha As Microsoft.Office.Interop.Excel.Worksheet = caderno.Sheets(1)
            ' The titles are centred with padding spaces rather than by merging or alignment.
            planilha.Cells(1, 1) = "                MiviLor - Sistema para Cálculos de Componentes Hidráulicos     "
            planilha.Cells(2, 1) = "                                                  Regime Gradualmente Variado                                         "
            ' Row 3 is merged across columns 1 to 8 as an empty separator between the titles and
            ' the input block.
            planilha.Range(planilha.Cells(3, 1), planilha.Cells(3, 8)).Merge()

            'Tirando 1 da variável posição, antes da verificação, para facilitar o entendimento pelo usuário
            Select Case K - 1

                ' This layout writes six inputs: variável1 to 5, then variável7 paired with
                ' txtgv_intervalo on row 10. variável6 is left out. Labels are merged across
                ' columns 1 to 6 and values across columns 7 to 8.
                Case 0, 2, 3

                    planilha.Cells(4, 1) = "                                                               Dados de Entrada                                                       "
                    planilha.Cells(5, 1) = lblgv_variável1.Text
                    planilha.Range(planilha.Cells(5, 1), planilha.Cells(5, 6)).Merge()
                    planilha.Cells(6, 1) = lblgv_variável2.Text
                    planilha.Range(planilha.Cells(6, 1), planilha.Cells(6, 6)).Merge()
                    planilha.Cells(7, 1) = lblgv_variável3.Text
                    planilha.Range(planilha.Cells(7, 1), planilha.Cells(7, 6)).Merge()
                    planilha.Cells(8, 1) = lblgv_variável4.Text
                    planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                    planilha.Cells(9, 1) = lblgv_variável5.Text
                    planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
                    planilha.Cells(10, 1) = lblgv_variável7.Text
                    planilha.Range(planilha.Cells(10, 1), planilha.Cells(10, 6)).Merge()
                    planilha.Cells(5, 7) = txtgv_variável1.Text
                    planilha.Range(planilha.Cells(5, 7), planilha.Cells(5, 8)).Merge()
                    planilha.Cells(6, 7) = txtgv_variável2.Text
                    planilha.Range(planilha.Cells(6, 7), planilha.Cells(6, 8)).Merge()
                    planilha.Cells(7, 7) = txtgv_variável3.Text
                    planilha.Range(planilha.Cells(7, 7), planilha.Cells(7, 8)).Merge()
                    planilha.Cells(8, 7) = txtgv_variável4.Text
                    planilha.Range(planilha.Cells(8, 7), planilha.Cells(8, 8)).Merge()
                    planilha.Cells(9, 7) = txtgv_variável5.Text
                    planilha.Range(planilha.Cells(9, 7), planilha.Cells(9, 8)).Merge()
                    planilha.Cells(10, 7) = txtgv_intervalo.Text
                    planilha.Range(planilha.Cells(10, 7), planilha.Cells(10, 8)).Merge()

                    ' Row 11 is unused in this layout, so it is merged as a blank separator. This
                    ' keeps "Resultados" on row 12 in both layouts.
                    planilha.Range(planilha.Cells(11, 1), planilha.Cells(11, 8)).Merge()
                    planilha.Cells(12, 1) = "                                                                    Resultados                                                                 "
                    planilha.Cells(13, 1) = "Distância (m)"
                    planilha.Range(planilha.Cells(13, 1), planilha.Cells(13, 2)).Merge()
                    planilha.Cells(13, 3) = "Profundidade (m)"
                    planilha.Range(planilha.Cells(13, 3), planilha.Cells(13, 4)).Merge()
                    planilha.Cells(13, 5) = "Velocidade (m/s)"
                    planilha.Range(planilha.Cells(13, 5), planilha.Cells(13, 6)).Merge()
                    planilha.Cells(13, 7) = "Nº de Froude"
                    planilha.Range(planilha.Cells(13, 7), planilha.Cells(13, 8)).Merge()
                ' This layout adds variável6 on row 10, which pushes variável7 and txtgv_intervalo
                ' down to row 11. There is no separator row here because row 11 is taken.
                Case 1
                    planilha.Cells(4, 1) = "                                                               Dados de Entrada                                                       "
                    planilha.Cells(5, 1) = lblgv_variável1.Text
                    planilha.Range(planilha.Cells(5, 1), planilha.Cells(5, 6)).Merge()
                    planilha.Cells(6, 1) = lblgv_variável2.Text
                    planilha.Range(planilha.Cells(6, 1), planilha.Cells(6, 6)).Merge()
                    planilha.Cells(7, 1) = lblgv_variável3.Text
                    planilha.Range(planilha.Cells(7, 1), planilha.Cells(7, 6)).Merge()
                    planilha.Cells(8, 1) = lblgv_variável4.Text
                    planilha.Range(planilha.Cells(8, 1), planilha.Cells(8, 6)).Merge()
                    planilha.Cells(9, 1) = lblgv_variável5.Text
                    planilha.Range(planilha.Cells(9, 1), planilha.Cells(9, 6)).Merge()
                    planilha.Cells(10, 1) = lblgv_variável6.Text
                    planilha.Range(planilha.Cells(10, 1), planilha.Cells(10, 6)).Merge()
                    planilha.Cells(11, 1) = lblgv_variável7.Text
                    planilha.Range(planilha.Cells(11, 1), planilha.Cells(11, 6)).Merge()
                    planilha.Cells(5, 7) = txtgv_variável1.Text
                    planilha.Range(planilha.Cells(5, 7), planilha.Cells(5, 8)).Merge()
                    planilha.Cells(6, 7) = txtgv_variável2.Text
                    planilha.Range(planilha.Cells(6, 7), planilha.Cells(6, 8)).Merge()
                    planilha.Cells(7, 7) = txtgv_variável3.Text
                    planilha.Range(planilha.Cells(7, 7), planilha.Cells(7, 8)).Merge()
                    planilha.Cells(8, 7) = txtgv_variável4.Text
                    planilha.Range(planilha.Cells(8, 7), planilha.Cells(8, 8)).Merge()
                    planilha.Cells(9, 7) = txtgv_variável5.Text
                    planilha.Range(planilha.Cells(9, 7), planilha.Cells(9, 8)).Merge()
                    planilha.Cells(10, 7) = txtgv_variável6.Text
                    planilha.Range(planilha.Cells(10, 7), planilha.Cells(10, 8)).Merge()
                    planilha.Cells(11, 7) = txtgv_intervalo.Text
                    planilha.Range(planilha.Cells(11, 7), planilha.Cells(11, 8)).Merge()

                    planilha.Cells(12, 1) = "                                                                      Resultados                                                                 "
                    planilha.Cells(13, 1) = "Distância (m)"
                    planilha.Range(planilha.Cells(13, 1), planilha.Cells(13, 2)).Merge()
                    planilha.Cells(13, 3) = "Profundidade (m)"
                    planilha.Range(planilha.Cells(13, 3), planilha.Cells(13, 4)).Merge()
                    planilha.Cells(13, 5) = "Velocidade (m/s)"
                    planilha.Range(planilha.Cells(13, 5), planilha.Cells(13, 6)).Merge()
                    planilha.Cells(13, 7) = "Nº de Froude"
                    planilha.Range(planilha.Cells(13, 7), planilha.Cells(13, 8)).Merge()
            End Select

            ' Grid row i lands on sheet row i + 14, directly under the header on row 13. For
            ' example, grid row 0 goes to row 14 and grid row 5 to row 19. Grid columns 0 to 3
            ' each fill a two-cell merge: columns 1–2, 3–4, 5–6 and 7–8. If K - 1 matches no case,
            ' the header rows stay empty but the data is still written from row 14.
            For i As Integer = 0 To GridPontosGV.Rows.Count - 1
                planilha.Cells(i + 14, 1) = GridPontosGV.Item(0, i).Value
                planilha.Range(planilha.Cells(i + 14, 1), planilha.Cells(i + 14, 2)).Merge()
                planilha.Cells(i + 14, 3) = GridPontosGV.Item(1, i).Value
                planilha.Range(planilha.Cells(i + 14, 3), planilha.Cells(i + 14, 4)).Merge()
                planilha.Cells(i + 14, 5) = GridPontosGV.Item(2, i).Value
                planilha.Range(planilha.Cells(i + 14, 5), planilha.Cells(i + 14, 6)).Merge()
                planilha.Cells(i + 14, 7) = GridPontosGV.Item(3, i).Value
                planilha.Range(planilha.Cells(i + 14, 7), planilha.Cells(i + 14, 8)).Merge()
            Next

            ' Only the local references are dropped. Excel keeps running with the workbook open,
            ' since Quit is never called.
            planilha = Nothing
            caderno = Nothing
            novaPlanilha = Nothing
        Else
            Exit Sub
        End If
    End Sub

    Private Sub cmdgv_salvarcomo_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SalvarComo()
    End Sub

    Private Sub cmdExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExcel.Click
        exportarExcel()
    End Sub

    ''' <summary>
    ''' Clears only GridRelatorioDados. GridPontosGV and the progress bar are untouched.
    ''' </summary>
    Private Sub limparelatório()
        GridRelatorioDados.Rows.Clear()
    End Sub

    Private Sub cmdgv_terminar2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgv_terminar2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Limits the box to digits, backspace and a single decimal comma. It also resets progress,
    ''' disables cmdOk and clears the results for almost any keystroke, so results can't outlive an
    ''' edited input.
    ''' </summary>
    Private Sub txtgv_variável1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável1.KeyPress
        ' A period is turned into a comma, so either key enters the decimal separator used by this
        ' form.
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        ' InStr returns 0 when the text has no comma yet. So a second comma is swallowed by
        ' setting KeyChar to Chr(0), and only this case skips the reset below.
        If eventArgs.KeyChar = ","c And InStr(txtgv_variável1.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            ' Any other character is suppressed the same way. The reset in this Else branch still
            ' runs for it. For example, typing "a" is discarded, yet the grid is cleared and cmdOk
            ' disabled.
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ControlChars.Back And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ' These three steps force the calculation to be rerun before results or the export
            ' reflect the new input.
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            GridPontosGV.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Same filtering and reset as txtgv_variável1, checking this box's own text for an existing
    ''' comma.
    ''' </summary>
    Private Sub txtgv_variável2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável2.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtgv_variável2.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ControlChars.Back And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            GridPontosGV.Rows.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Same filtering and reset as txtgv_variável1, applied to txtgv_variável3.
    ''' </summary>
    Private Sub txtgv_variável3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtgv_variável3.KeyPress
        If eventArgs.KeyChar = "."c Then
            eventArgs.KeyChar = ","c
        End If
        If eventArgs.KeyChar = ","c And InStr(txtgv_variável3.Text, ",") <> 0 Then
            eventArgs.KeyChar = Chr(0)
        Else
            If (eventArgs.KeyChar < "0"c Or eventArgs.KeyChar > "9"c) And eventArgs.KeyChar <> ControlChars.Back And eventArgs.KeyChar <> ","c Then
                eventArgs.KeyChar = Chr(0)
            End If
            ProgressBar1.Value = 0
            cmdOk.Enabled = False
            GridPontosGV.Rows.Clear()
        End If
    End Sub
End Class
